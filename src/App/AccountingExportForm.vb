Imports System.IO
Imports System.Text
Imports CapaDatos
Imports CapaDatos_Gestion
Imports CapaUtil
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Etiquetas
Imports Infragistics.Win.UltraWinEditors

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AccountingExportForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Declaración requerida por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Handlers with a Handles clause on these WithEvents fields stay attached to whatever control
    ''' the field holds, so assigning a new control to a field moves its handlers to that control.
    ''' </summary>
    Friend WithEvents _panelMain As System.Windows.Forms.Panel
    Friend WithEvents _textEditorFirst As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents _textEditorSecond As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents _buttonFirstClick As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelFormatFirst As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelSecond As System.Windows.Forms.Label
    Friend WithEvents _buttonSecondClick As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelFormatSecond As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelSixth As System.Windows.Forms.Label
    Friend WithEvents _textEditorThird As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents _startDateEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents _buttonThirdClick As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelFourth As System.Windows.Forms.Label
    Friend WithEvents _buttonFourthClick As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelThird As System.Windows.Forms.Label
    Friend WithEvents _calculator As CapaUtil.zCalculadora
    Friend WithEvents _checkBoxFirst As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBoxSecond As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBoxThird As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBoxFourth As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBoxFifth As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBoxSixth As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBoxSeventh As System.Windows.Forms.CheckBox
    Friend WithEvents _labelFormatThird As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelFifth As System.Windows.Forms.Label
    Friend WithEvents _buttonNoFocusFirst As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonNoFocusSecond As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonNoFocusThird As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonFifthClick As CapaUtil.TellaNoBotonClick
    Friend WithEvents _editorOptionFirst As CapaUtil.TellaNoEditorOption
    Friend WithEvents _buttonNoFocusFourth As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _editorOptionSecond As CapaUtil.TellaNoEditorOption
    Friend WithEvents _checkBoxEighth As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBoxNinth As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBoxTenth As System.Windows.Forms.CheckBox
    Friend WithEvents _focusTracker As CapaUtil.zClsFoco

    ''' <summary>
    ''' These arrays stay Nothing until code allocates them, so indexing one before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Private SalesAccountCodes() As String
    Private _lastLineIndex As Integer

    ''' <summary>
    ''' Decimal keeps money amounts exact in base ten, so adding many sale lines does not pick up
    ''' binary rounding errors.
    ''' </summary>
    Private SalesAccountBases() As Decimal
    Private SalesAccountTaxes() As Decimal
    Private VatRates() As Decimal
    Private VatBases() As Decimal
    Private VatAmounts() As Decimal
    Private _paymentTotals() As Decimal

    Private PendingMainRecord As String
    Private PendingSecondaryRecord As String
    Dim _apuntPath As String

    Dim _codeText As String
    Dim _firstNumber As String
    Dim _lastNumber As String
    Dim DocumentNumber As String

    Private IsFirstVatLine As Boolean

    Private LineFields() As String

    ''' <summary>
    ''' Closing a BinaryWriter also closes the stream it wraps, unless the writer was created with
    ''' leaveOpen.
    ''' </summary>
    Private _apuntStream As FileStream
    Private MainWriter As BinaryWriter

    Private OutputStream As FileStream
    Private SecondaryWriter As BinaryWriter

    ''' <summary>
    ''' Boolean fields start False, so these flags stay off until code sets them.
    ''' </summary>
    Private SuppressBoundaryNotes As Boolean
    Private WriteLinesEnabled As Boolean
    Private WriteRecordsEnabled As Boolean

    Private _textEncoding As Encoding

    Private _documentsTable As DataTable

    Private _isDirty As Boolean
    Private UseRangeDates As Boolean

#Region "Botones"

    ''' <summary>
    ''' The folder button picks the folder the APUNT and SCTA files are written to.
    ''' </summary>
    Private Sub FolderButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FolderButton.Click
        If FolderBrowser.ShowDialog() = DialogResult.OK Then NoteLabelFormat.Text = FolderBrowser.SelectedPath
    End Sub

    ''' <summary>
    ''' Histórico opens the history of the transfers.
    ''' </summary>
    Private Sub HistoryButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Dim Historico As New TransferHistoryForm
        Historico.ShowDialog()
    End Sub

    Private Sub ExitButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        Me.Close()
    End Sub

#End Region

#Region "Registros del fichero"

    ''' <summary>
    ''' Prepares a run: the VAT and payment totals (indexed by rate and by payment form code), the
    ''' text encoding of both files, and the series of every terminal (Terminal, Serie) that the
    ''' export walks.
    ''' </summary>
    Private Sub GenerarSeriesSALDOS()
        ReDim VatRates(100) : ReDim VatBases(100) : ReDim VatAmounts(100)
        ReDim _paymentTotals(99)
        _textEncoding = Encoding.GetEncoding(1252)
        _firstNumber = "" : _lastNumber = ""
        PendingMainRecord = "" : PendingSecondaryRecord = ""
        _documentsTable = New DataTable
        Using Ta As New zTableAdapter
            Ta.Fill(_documentsTable, "DISTINCT Terminal, Serie", "TerminalesSeries", "Serie IS NOT NULL AND Serie <> ''", "Terminal, Serie", True)
        End Using
    End Sub

    ''' <summary>
    ''' Writes what the writers hold to their files.
    ''' </summary>
    Private Sub Grabar()
        If MainWriter IsNot Nothing Then MainWriter.Flush()
        If SecondaryWriter IsNot Nothing Then SecondaryWriter.Flush()
    End Sub

    ''' <summary>
    ''' Clears the VAT and payment totals so the next entry starts from zero.
    ''' </summary>
    Private Sub ClearEntryTotals()
        If VatRates IsNot Nothing Then Array.Clear(VatRates, 0, VatRates.Length)
        If VatBases IsNot Nothing Then Array.Clear(VatBases, 0, VatBases.Length)
        If VatAmounts IsNot Nothing Then Array.Clear(VatAmounts, 0, VatAmounts.Length)
        If _paymentTotals IsNot Nothing Then Array.Clear(_paymentTotals, 0, _paymentTotals.Length)
    End Sub

    ''' <summary>
    ''' A note line (the start or end of a block) in the entries file.
    ''' </summary>
    Private Sub WriteBoundaryNote(ByVal Texto As String)
        PendingMainRecord &= Texto & vbCrLf
    End Sub

    ''' <summary>
    ''' One account record of the accounts file, fixed width: account 12, name 40, tax id 15,
    ''' address 40, town 30, province 30, postal code 5, VAT and surcharge rates 5 each, then the
    ''' flags VAT account, customer, with activity (T/F).
    ''' </summary>
    Private Sub WriteAccountRecord(ByVal Cuenta As String, ByVal Nombre As String, ByVal Nif As String, ByVal Direccion As String, ByVal Poblacion As String,
                                   ByVal Provincia As String, ByVal CodigoPostal As String, ByVal PorcentajeIva As String, ByVal PorcentajeRecargo As String,
                                   ByVal Reservado As String, ByVal EsIva As Boolean, ByVal EsCliente As Boolean, ByVal ConActividad As Boolean)
        Dim line As String = Campo(Cuenta, 12) & Campo(Nombre, 40) & Campo(Nif, 15) & Campo(Direccion, 40) & Campo(Poblacion, 30) &
            Campo(Provincia, 30) & Campo(CodigoPostal, 5) & Porcentaje(PorcentajeIva) & Porcentaje(PorcentajeRecargo) & Campo(Reservado, 10) &
            If(EsIva, "T", "F") & If(EsCliente, "T", "F") & If(ConActividad, "T", "F")
        PendingSecondaryRecord &= line & vbCrLf
    End Sub

    ''' <summary>
    ''' The account record of a customer (its fiscal data).
    ''' </summary>
    Private Sub WriteCustomerAccount(ByVal Cuenta As String, ByVal Nombre As String, ByVal Direccion As String, ByVal CodigoPostal As String,
                                     ByVal Poblacion As String, ByVal Provincia As String, ByVal Nif As String)
        WriteAccountRecord(Cuenta, Nombre, Nif, Direccion, Poblacion, Provincia, CodigoPostal, "", "", "", False, True, False)
    End Sub

    ''' <summary>
    ''' One journal line of the simple layout: entry date and document date (yyyyMMdd), account
    ''' 12, concept 25, D (debit) or H (credit), and the amount right-aligned in 16 with a dot.
    ''' </summary>
    Private Sub WriteJournalEntry(ByVal FechaAsiento As String, ByVal FechaDocumento As String, ByVal Cuenta As String, ByVal Concepto As String,
                                  ByVal DebeHaber As String, ByVal Importe As String)
        Dim line As String = CDate(FechaAsiento).ToString("yyyyMMdd") & CDate(FechaDocumento).ToString("yyyyMMdd") & Campo(Cuenta, 12) &
            Campo(Concepto, 25) & Campo(DebeHaber, 1)
        If Not IsNumeric(Importe) Then Importe = "0"
        line &= CDec(Importe).ToString("0.00", Globalization.CultureInfo.InvariantCulture).PadLeft(16, " "c)
        PendingMainRecord &= line & vbCrLf
    End Sub

    ''' <summary>
    ''' A journal line in the records layout of the entries file.
    ''' </summary>
    Private Sub AddEntryLine(ByVal Linea As EntryLine)
        PendingMainRecord &= Linea.ToRecord()
    End Sub

    ''' <summary>
    ''' An account in the records layout of the accounts file.
    ''' </summary>
    Private Sub AddEntrySummary(ByVal Cuenta As EntrySummary)
        PendingSecondaryRecord &= Cuenta.ToRecord()
    End Sub

    Private Shared Function Campo(ByVal Valor As String, ByVal Ancho As Integer) As String
        If Valor Is Nothing Then Valor = ""
        Return Valor.Trim().PadRight(Ancho, " "c).Substring(0, Ancho)
    End Function

    Private Shared Function Porcentaje(ByVal Valor As String) As String
        If Not IsNumeric(Valor) Then Valor = "0"
        Return CDec(Valor).ToString("0.00", Globalization.CultureInfo.InvariantCulture).PadLeft(5, " "c).Substring(0, 5)
    End Function

    ''' <summary>
    ''' With accounts by article, the sales bases grouped by account and VAT are brought to the
    ''' document VAT bases: the cents that the per-line rounding leaves go to the last account of
    ''' each rate, so the entry balances.
    ''' </summary>
    Private Sub CloseArticleAccountEntries()
        If SalesAccountCodes Is Nothing OrElse VatBases Is Nothing Then Exit Sub
        For Rate As Integer = 0 To VatBases.Length - 1
            Dim Suma As Decimal = 0
            Dim Ultima As Integer = -1
            For j As Integer = 0 To _lastLineIndex
                If SalesAccountTaxes(j) = Rate Then Suma += SalesAccountBases(j) : Ultima = j
            Next
            If Ultima >= 0 AndAlso Suma <> VatBases(Rate) Then SalesAccountBases(Ultima) += VatBases(Rate) - Suma
        Next
    End Sub

#End Region

#Region "Lecturas"

    ''' <summary>
    ''' The payments of the documents that Filtro (on Documentos_Cabecera) selects: form, amount,
    ''' deferred or not, with the document's series, number, system date (Fecha) and customer.
    ''' </summary>
    Private Function EstablecerFopaPdif(ByVal Filtro As String) As CapaDatosProcesos.DsInformesPuente.DtFPContabilidadDataTable
        Dim Tabla As New CapaDatosProcesos.DsInformesPuente.DtFPContabilidadDataTable
        Using Ta As New zTableAdapter
            Ta.Fill(Tabla, "Documentos_Pagos.Pago_Aplazado, Documentos_Pagos.Forma_Pago, Documentos_Pagos.Importe_Pago, Documentos_Pagos.Serie, " &
                    "Documentos_Cabecera.Fecha_Sistema AS Fecha, Documentos_Pagos.Numero, Documentos_Cabecera.Codigo_Cliente",
                    "Documentos_Pagos INNER JOIN Documentos_Cabecera ON Documentos_Pagos.Serie = Documentos_Cabecera.Serie AND Documentos_Pagos.Numero = Documentos_Cabecera.Numero",
                    Filtro, "Documentos_Pagos.Serie, Documentos_Pagos.Numero, Documentos_Pagos.Linea", True)
        End Using
        Return Tabla
    End Function

    ''' <summary>
    ''' The payment form of a cash sub-line (0 when it has none).
    ''' </summary>
    Private Function GetSubLinePaymentForm(ByVal SubLinea As DsCaja.Caja_SubLineasRow) As Decimal
        If SubLinea.IsNull("FormaPago") Then Return 0
        Return SubLinea.FormaPago
    End Function

    ''' <summary>
    ''' The document of a type and number issued on a day; Nothing when there is none.
    ''' </summary>
    Private Function GetRectifiedDocument(ByVal Tipo As Decimal, ByVal Fecha As Date, ByVal Numero As Decimal) As DsDocumentos.Documentos_CabeceraRow
        Dim Tabla As New DsDocumentos.Documentos_CabeceraDataTable
        Using Ta As New zTableAdapter
            Ta.FillConParametros(Tabla, "*", "Documentos_Cabecera", "Tipo = @Tipo AND Numero = @Numero AND Fecha >= @Dia AND Fecha < @DiaSiguiente",
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Tipo", Tipo), New SqlClient.SqlParameter("@Numero", Numero),
                                 New SqlClient.SqlParameter("@Dia", Fecha.Date), New SqlClient.SqlParameter("@DiaSiguiente", Fecha.Date.AddDays(1))}, "", True)
        End Using
        If Tabla.Count = 0 Then Return Nothing
        Return Tabla(0)
    End Function

    ''' <summary>
    ''' The sales and VAT accounts of a series for a VAT rate; Nothing when the series has none.
    ''' </summary>
    Private Function FindSeriesVatAccounts(ByVal Serie As String, ByVal Iva As Decimal) As DsSeriesTpv.SeriesTpv_IvasPGCRow
        Dim Tabla As New DsSeriesTpv.SeriesTpv_IvasPGCDataTable
        Using Ta As New zTableAdapter
            Ta.FillConParametros(Tabla, "*", "SeriesTpv_IvasPGC", "Serie = @Serie AND Iva = @Iva",
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", Serie), New SqlClient.SqlParameter("@Iva", Iva)}, "Linea", True)
        End Using
        If Tabla.Count = 0 Then Return Nothing
        Return Tabla(0)
    End Function

    ''' <summary>
    ''' The header of a SEPA remittance; Nothing when it does not exist.
    ''' </summary>
    Private Function FindRemittanceHeader(ByVal NumRemesa As Decimal) As CapaDatos_Gestion.DsRemesasSEPA.Remesas_Cabecera_SEPARow
        Dim Tabla As New CapaDatos_Gestion.DsRemesasSEPA.Remesas_Cabecera_SEPADataTable
        Using Ta As New zTableAdapter
            Ta.FillConParametros(Tabla, "*", "Remesas_Cabecera_SEPA", "Num_Remesa = @Num_Remesa",
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Num_Remesa", NumRemesa)}, "", True)
        End Using
        If Tabla.Count = 0 Then Return Nothing
        Return Tabla(0)
    End Function

    ''' <summary>
    ''' The collection method of remittances (its payment form); Nothing when it does not exist.
    ''' </summary>
    Private Function FindRemittancePaymentMethod(ByVal Codigo As Decimal) As CapaDatos.DsConfigRemesasHos.Config_RemesasHosRow
        Dim Tabla As New CapaDatos.DsConfigRemesasHos.Config_RemesasHosDataTable
        Using Ta As New zTableAdapter
            Ta.FillConParametros(Tabla, "*", "Config_RemesasHos", "Codigo = @Codigo",
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Codigo)}, "", True)
        End Using
        If Tabla.Count = 0 Then Return Nothing
        Return Tabla(0)
    End Function

    ''' <summary>
    ''' The last grouped-ticket number of a series (its Contador_TicketsAgrupados), which the
    ''' grouped entries carry as their activity; 0 when the series or its counter is missing.
    ''' </summary>
    Private Function SeriesGroupedTicketsCounter(ByVal Serie As String) As Integer
        Dim Fila As DsSeriesTpv.SeriesTpvRow = FiscalRegistry.LeerSerieFiltrada(Serie)
        If Fila Is Nothing OrElse Fila.IsNull("Contador_TicketsAgrupados") Then Return 0
        Return CInt(Fila.Contador_TicketsAgrupados)
    End Function

    ''' <summary>
    ''' The name of a cash concept; "" when it does not exist.
    ''' </summary>
    Private Function CashConceptName(ByVal Codigo As Decimal) As String
        Dim Concepto As New ConceptLookup
        If Not Concepto.Leer(Codigo) Then Return ""
        Return Concepto.Registro.Concepto
    End Function

#End Region

End Class
