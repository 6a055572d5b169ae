' Exports accounting entries to text files, one pair of files per terminal: an entries file
' (APUNT) and an accounts file (SCTA). The click handler first validates the module, the folder,
' the selected categories and the terminal range, and asks the user to confirm. It then opens two
' writers per terminal and runs every selected category through routines that all write through
' the shared MainWriter and SecondaryWriter fields. WriteSeriesEntries walks one grouped series
' day by day, adding payments into _paymentTotals and VAT into arrays indexed by rate, then hands
' each batch to PostSalesEntries. After every post, PendingMainRecord and PendingSecondaryRecord
' are written to the files and cleared, so the writers must be open before any of these routines
' runs.
Imports System.IO
Imports CapaUtil
Imports CapaDatos
Imports Traducs.Traducs

Partial Public Class AccountingExportForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region "Variables módulo"
#End Region


#Region "Exportar contaSql"


    ''' <summary>
    ''' Each validation failure shows a message and exits before any file is created or deleted, so
    ''' the checks can be reordered only among themselves.
    ''' </summary>
    Private Sub ExportAccountingEntries(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintButton.Click
        Dim bApuntesExtra1 As Boolean
        Dim bApuntesExtra2 As Boolean
        Dim respuesta As DialogResult
        ' nexasiento is passed to every writer routine as mnex. Its Leer(i) result also decides
        ' which terminals get files in the main loop.
        Dim nexasiento As New JournalEntryMaintenance(False, False)
        Dim M As New TerminalMaintenanceValidator(False, False, False, False, False)

        If Not AppConfiguration.ModuloContabilidad() Then
            zInterCU.MessageBoxOk(Traduc(4124), CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
            Exit Sub
        End If

        ' NoteLabelFormat.Text holds the output folder. The same text, trimmed, is the prefix of
        ' every file path built below.
        If Not My.Computer.FileSystem.DirectoryExists(NoteLabelFormat.Text) Then
            zInterCU.MessageBoxOk(Traduc(5667), CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
            Exit Sub
        End If

        Dim bApuntesEmitidas As Boolean
        Dim bApuntesAnuladas As Boolean
        Dim bApuntesCobros As Boolean
        Dim bApuntesDevoluciones As Boolean
        Dim bApuntesFPInteractivas As Boolean
        Dim bApuntesBloqueados As Boolean
        Dim bApuntesPropinas As Boolean
        Dim bApuntesDevolucionesprdif As Boolean

        Dim fdesde As Date
        Dim fhasta As Date

        ' The ticked categories map to the document types passed on later: emitted is 1, returns
        ' of differences is 6, cancelled is 2, blocked is 4 and returns is 5.
        bApuntesEmitidas = FlagCheckE.Checked
        bApuntesDevolucionesprdif = FlagCheckD.Checked
        bApuntesAnuladas = FlagCheckC.Checked
        bApuntesBloqueados = FlagCheckB.Checked
        bApuntesDevoluciones = FlagCheckA.Checked
        bApuntesPropinas = FlagCheckH.Checked
        bApuntesFPInteractivas = FlagCheckF.Checked
        bApuntesCobros = FlagCheckG.Checked
        ' CDate parses with the current culture. Text that is not a date raises
        ' InvalidCastException, and nothing here catches it.
        fdesde = CDate(FechaInicial.Text)
        fhasta = CDate(AmountEditor.Text)
        ' Stops the run when none of the category flags listed in the condition is set, so at
        ' least one category must be ticked.
        If ((Not (bApuntesEmitidas)) And (Not (bApuntesDevolucionesprdif)) And (Not (bApuntesAnuladas)) And (Not (bApuntesBloqueados)) And (Not (bApuntesDevoluciones)) And (Not (bApuntesFPInteractivas)) And (Not (bApuntesExtra2)) And (Not (bApuntesExtra1)) And (Not (bApuntesPropinas))) Then
            zInterCU.MessageBoxOk(Traduc(4124), CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
            Exit Sub
        End If

        ' Pre-scan over the inclusive terminal range: a terminal that nexasiento.Leer rejects
        ' while M.Leer accepts stops the whole export before any file is written. For example,
        ' with range 1 to 3, if terminal 2 fails the first read but passes the second, message
        ' 5668 is shown and nothing is exported.
        Dim NoHayAperturas As Boolean = True
        Dim tSeleccionado As Integer = CInt(NameEditor.Text)
        ' If the end terminal is lower than the start terminal, the loop body never runs and the
        ' scan passes.
        For i As Integer = tSeleccionado To CInt(AccountEditor.Text)
            If Not (nexasiento.Leer(i)) Then
                If M.Leer(i) Then
                    NoHayAperturas = False
                    Exit For
                End If
            End If
        Next i
        If Not NoHayAperturas Then
            zInterCU.MessageBoxOk(Traduc(5668), CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
            Exit Sub
        End If

        ' When EntrySummary returns True for this terminal range and date range, the user must
        ' confirm with Yes to continue. A second confirmation follows in every case.
        If JournalEntryMaintenance.EntrySummary(1, CDec(NameEditor.Text), CDec(AccountEditor.Text), fdesde, fhasta, "", "") Then
            zInterCU.MessageBoxQuestion(Traduc(13902), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, respuesta, 1, 0, False)
            If respuesta = DialogResult.No Then Exit Sub
        End If

        zInterCU.MessageBoxQuestion(Traduc(5669), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, respuesta, 1, 0, False)
        If respuesta = DialogResult.No Then Exit Sub

        ' These form-level flags are reset on every run so that options from a previous click do
        ' not carry over. EditorOptionA = 1 enables records, 2 enables lines, and any other value
        ' leaves both off.
        UseRangeDates = False
        WriteLinesEnabled = False
        WriteRecordsEnabled = False

        If CInt(EditorOptionA.Value) = 1 Then
            WriteRecordsEnabled = True
        End If
        If CInt(EditorOptionA.Value) = 2 Then
            WriteLinesEnabled = True
        End If

        If FlagCheckI.Checked Then
            UseRangeDates = True
        End If

        ' Runs once per export, before the terminal loop, not once per terminal.
        GenerarSeriesSALDOS()

        ' Second pass over the same range: only terminals for which nexasiento.Leer returns True
        ' get files, and the rest are skipped without a message.
        For i As Integer = CInt(NameEditor.Text) To CInt(AccountEditor.Text)
            If nexasiento.Leer(i) Then

                ' The last character of the trimmed folder decides whether a backslash is
                ' inserted. For example, "C:\" gives "C:\APUNT3.TXT", while "C:\Export" gives
                ' "C:\Export\APUNT3.TXT".
                Dim DirBuscado As String = Microsoft.VisualBasic.Strings.Right(NoteLabelFormat.Text.Trim(), 1)
                Dim ddia As Date = Date.Today()
                Dim hhora As DateTime = DateTime.Now()

                Dim fedia As Date
                ' Today's date plus the current hour, minute and second. It is recomputed for each
                ' terminal, so terminals exported after a minute boundary get a different HHmm
                ' stamp.
                fedia = ddia.AddHours(hhora.Hour).AddMinutes(hhora.Minute).AddSeconds(hhora.Second)


                If DirBuscado = "\" Then 'error selecciona c raíz (es \)
                    ' EditorOptionB = 1 gives fixed names such as APUNT3.TXT and SCTA3.TXT for
                    ' terminal 3, replaced on every run. Any other value prefixes the names with a
                    ' yyMMddHHmm stamp.
                    If CInt(EditorOptionB.Value) = 1 Then
                        _apuntPath = NoteLabelFormat.Text.Trim() + "APUNT" + CStr(i) + ".TXT"
                        _codeText = NoteLabelFormat.Text.Trim() + "SCTA" + CStr(i) + ".TXT"
                    Else
                        ' Both stamp parts come from the same fedia value, so two runs within the
                        ' same minute produce the same names, and the later run replaces the
                        ' earlier files.
                        _apuntPath = String.Format("{0}{1:yyMMdd}{2:HHmm}-APUNT{3}.txt", NoteLabelFormat.Text.Trim(), fedia, fedia, i)
                        _codeText = String.Format("{0}{1:yyMMdd}{2:HHmm}-SCTA{3}.txt", NoteLabelFormat.Text.Trim(), fedia, fedia, i)
                    End If
                Else
                    If CInt(EditorOptionB.Value) = 1 Then
                        _apuntPath = NoteLabelFormat.Text.Trim() + "\APUNT" + CStr(i) + ".TXT"
                        _codeText = NoteLabelFormat.Text.Trim() + "\SCTA" + CStr(i) + ".TXT"
                    Else
                        _apuntPath = String.Format("{0}\{1:yyMMdd}{2:HHmm}-APUNT{3}.txt", NoteLabelFormat.Text.Trim(), fedia, fedia, i)
                        _codeText = String.Format("{0}\{1:yyMMdd}{2:HHmm}-SCTA{3}.txt", NoteLabelFormat.Text.Trim(), fedia, fedia, i)
                    End If
                End If

                ' Files with the target names are removed before new streams are opened on those
                ' paths.
                If My.Computer.FileSystem.FileExists(_apuntPath) Then My.Computer.FileSystem.DeleteFile(_apuntPath)
                If My.Computer.FileSystem.FileExists(_codeText) Then My.Computer.FileSystem.DeleteFile(_codeText)

                ' The streams and writers are kept in form-level fields because every writer
                ' routine writes through MainWriter (the APUNT file) and SecondaryWriter (the SCTA
                ' file) instead of receiving them as arguments.
                _apuntStream = New FileStream(_apuntPath, FileMode.Create)
                MainWriter = New BinaryWriter(_apuntStream)

                OutputStream = New FileStream(_codeText, FileMode.Create)
                SecondaryWriter = New BinaryWriter(OutputStream)

                'Documentos
                If bApuntesEmitidas OrElse bApuntesDevolucionesprdif OrElse bApuntesAnuladas OrElse bApuntesBloqueados OrElse bApuntesDevoluciones OrElse bApuntesFPInteractivas Then
                    ' Every category pass below is surrounded by Grabar and a clear of both
                    ' pending strings, so text pending from one category is not written under the
                    ' next.
                    Grabar()

                    PendingMainRecord = ""
                    PendingSecondaryRecord = ""

                    ' Every row of _documentsTable is scanned, and only rows whose Terminal equals
                    ' i are processed. Each matching row triggers a full export of its series, so
                    ' a series listed twice for a terminal is exported twice.
                    Dim Filas() As DataRow = _documentsTable.Select
                    Dim Row As DataRow
                    Dim cSerie As String
                    Dim Serie As DsSeriesTpv.SeriesTpvRow
                    For Each Row In Filas
                        If CInt(Row("Terminal")) = i Then

                            cSerie = CStr(Row("Serie"))
                            ' When LeerSerieFiltrada returns Nothing, the row is skipped entirely,
                            ' including the cancelled, blocked and returns passes.
                            Serie = FiscalRegistry.LeerSerieFiltrada(cSerie)

                            If Not (Serie Is Nothing) Then
                                ' For a grouped series (value 2), FlagCheckJ replaces both the
                                ' emitted pass and the returns-of-differences pass with
                                ' WriteSeriesJournal. Otherwise WriteSeriesEntries runs for type 1
                                ' and then type 6.
                                If Serie.Separado_Agrupado = 2 Then
                                    If FlagCheckJ.Checked Then
                                        WriteSeriesJournal(Serie, i, fdesde, fhasta, nexasiento)
                                    Else
                                        If bApuntesEmitidas Then
                                            WriteSeriesEntries(Serie, i, fdesde, fhasta, nexasiento, 1)
                                        End If

                                        Grabar()

                                        PendingMainRecord = ""
                                        PendingSecondaryRecord = ""
                                        If bApuntesDevolucionesprdif Then
                                            WriteSeriesEntries(Serie, i, fdesde, fhasta, nexasiento, 6) 'Devoluciones de prdif
                                        End If

                                        Grabar()

                                        PendingMainRecord = ""
                                        PendingSecondaryRecord = ""
                                    End If
                                End If

                                ' A separate series (value 1) uses the per-document writer for
                                ' types 1 and 6. A series with any other value skips types 1 and 6
                                ' but still reaches the cancelled, blocked and returns passes
                                ' below.
                                If Serie.Separado_Agrupado = 1 Then
                                    If bApuntesEmitidas Then
                                        WriteDocumentEntries(Serie, i, fdesde, fhasta, nexasiento, 1)
                                    End If
                                    Grabar()

                                    PendingMainRecord = ""
                                    PendingSecondaryRecord = ""
                                    If bApuntesDevolucionesprdif Then
                                        WriteDocumentEntries(Serie, i, fdesde, fhasta, nexasiento, 6)
                                    End If
                                    Grabar()

                                    PendingMainRecord = ""
                                    PendingSecondaryRecord = ""
                                End If

                                ' Types 2, 4 and 5 always go through WriteDocumentEntries,
                                ' whatever the value of Separado_Agrupado.
                                If bApuntesAnuladas Then
                                    WriteDocumentEntries(Serie, i, fdesde, fhasta, nexasiento, 2)
                                End If
                                Grabar()

                                PendingMainRecord = ""
                                PendingSecondaryRecord = ""
                                If bApuntesBloqueados Then
                                    WriteDocumentEntries(Serie, i, fdesde, fhasta, nexasiento, 4)
                                End If
                                Grabar()

                                PendingMainRecord = ""
                                PendingSecondaryRecord = ""
                                If bApuntesDevoluciones Then
                                    WriteDocumentEntries(Serie, i, fdesde, fhasta, nexasiento, 5)
                                End If
                                Grabar()
                                PendingMainRecord = ""
                                PendingSecondaryRecord = ""
                            End If
                        End If
                    Next
                End If

                ' The interactive-payment and tips passes take only the terminal, so they run once
                ' per terminal, after all of its series.
                If (bApuntesFPInteractivas) Then
                    Grabar()
                    PendingMainRecord = ""
                    PendingSecondaryRecord = ""
                    ExportCashBook(i, fdesde, fhasta, nexasiento)
                End If

                If ((bApuntesPropinas)) Then
                    Grabar()

                    PendingMainRecord = ""
                    PendingSecondaryRecord = ""
                    WriteRemittanceLines(i, fdesde, fhasta, nexasiento)
                End If

                ' Each writer is closed before its stream, and both files are closed before the
                ' next terminal assigns new streams to the same fields.
                MainWriter.Close()
                _apuntStream.Close()
                _apuntStream.Dispose()

                SecondaryWriter.Close()
                OutputStream.Close()
                OutputStream.Dispose()
            End If
        Next i
        ' The completion message is shown even when no terminal passed Leer and no file was
        ' written.
        zInterCU.MessageBoxOk(Traduc(3288), MessageBoxIcon.Asterisk, 1, 0, False)
    End Sub



#Region "Exportar Detallado"

    ''' <summary>
    ''' Exports one grouped series for one terminal and one document type. It loads the matching
    ''' headers in the date range, collects their distinct system dates, and for each date posts
    ''' batches of non-customer documents through PostSalesEntries, splitting a batch when the
    ''' running total reaches the series' grouping amount. When the series breaks by customer, it
    ''' then posts each customer document of that date alone. For types 1 and 6, each posted day is
    ''' marked as exported.
    ''' </summary>
    Private Sub WriteSeriesEntries(ByVal LaSerie As DsSeriesTpv.SeriesTpvRow, ByVal terminal As Decimal, ByVal fdesde As Date, ByVal fhasta As Date, ByVal mnex As JournalEntryMaintenance, _
                                       ByVal Tipo As Integer)

        Dim Pagos1 As Decimal = 0

        Dim varcabecera As DsDocumentos.Documentos_CabeceraRow
        Dim tf As New DsDocumentos.Documentos_CabeceraDataTable

        Dim OldNumero As Decimal

        Dim Importpropina As Decimal = 0
        Dim loteConDocumentos As Boolean = False

        Dim fechaCambioDeOrden As Date = CapaUtil.zSQL.FechaMinima()
        Dim faentesdeDescuadresCaja As Date = CapaUtil.zSQL.FechaMinima()

        Dim Cabecera As New zTableAdapter

        Dim grabarLinearmalfp As Boolean

        ' Unpadded day/month/year text, used only in the start and end notes. For example, day 5
        ' of month 3 gives "5/3/" followed by the year.
        Dim fdes As String = CStr(fdesde.Day) + "/" + CStr(fdesde.Month) + "/" + CStr(fdesde.Year)
        Dim fhas As String = CStr(fhasta.Day) + "/" + CStr(fhasta.Month) + "/" + CStr(fhasta.Year)

        ' Entry numbers start at 50000 for type 1 and at 60000 for type 6, and rise by one after
        ' each PostSalesEntries call. The first batch of type 1 gets 50000, the second gets 50001.
        ' Any other type starts at 0.
        If Tipo = 1 Then
            OldNumero = 50000
        ElseIf Tipo = 6 Then
            OldNumero = 60000
        End If

        Dim tope As Boolean = False

        Dim Agrupado As Decimal = 0

        Dim filtroCliente As Boolean = False
        Dim filtro As String = ""

        Dim tablaDesglosepago As New CapaDatosProcesos.DsInformesPuente.DtFPContabilidadDataTable
        Dim varDesglosepago As CapaDatosProcesos.DsInformesPuente.DtFPContabilidadRow

        Dim elFiltro As String

        ' Batch splitting applies only when AgruparCantidad is positive on a grouped series.
        ' Agrupado is then the threshold compared with the running total Pagos1.
        If LaSerie.AgruparCantidad > 0 AndAlso LaSerie.Separado_Agrupado = 2 Then
            tope = True
            Agrupado = LaSerie.AgruparCantidad
        End If

        ' With RupturaCliente set, the day loop and its payment select keep only documents with
        ' Codigo_Cliente = 0. Documents with a customer code are posted one by one in the customer
        ' loop further down.
        If LaSerie.Separado_Agrupado = 2 AndAlso LaSerie.RupturaCliente Then
            filtroCliente = True
            filtro = " AND Codigo_Cliente = 0"
        Else
            filtro = ""
        End If

        Dim elfiltrodatosdoc As String
        ' Header filter with unqualified column names for the Fill. elFiltro repeats the same
        ' conditions, qualified by table name, for EstablecerFopaPdif.
        elfiltrodatosdoc = "Tipo = " & Tipo.ToString & " AND Serie = " & CapaUtil.zSQL.Cadena(LaSerie.Serie)
        elfiltrodatosdoc &= " AND Terminal = " & terminal.ToString & " AND " & CapaUtil.zSQL.FechaEntre("Fecha_Sistema", fdesde, fhasta)

        Cabecera.Fill(tf, "*", "Documentos_Cabecera", elfiltrodatosdoc, "Fecha,Numero", False, True, "")

        elFiltro = "Documentos_Cabecera.Tipo = " & Tipo.ToString & " AND Documentos_Cabecera.Serie = " & CapaUtil.zSQL.Cadena(LaSerie.Serie)
        elFiltro &= " AND Documentos_Cabecera.Terminal = " & terminal.ToString & " AND " & CapaUtil.zSQL.FechaEntre("Documentos_Cabecera.Fecha_Sistema", fdesde, fhasta)

        ' Payment breakdown rows for the same documents. They are later selected by Fecha for the
        ' day loop, and by Serie and Numero for customer documents.
        tablaDesglosepago = EstablecerFopaPdif(elFiltro)

        ' The start and end notes are written only when headers exist and SuppressBoundaryNotes is
        ' off.
        If tf.Rows.Count > 0 AndAlso Not SuppressBoundaryNotes Then
            Dim detallepago As String
            detallepago = "**INICIO APUNTES DOCUMENTOS DE LA SERIE " & LaSerie.Serie & " DEL " & fdes & " AL " & fhas & "**"
            WriteBoundaryNote(detallepago)
        End If

        ' The sentinel date is earlier than any system date, so the first row always opens a new
        ' day. Because rows are sorted by Fecha_Sistema, each date is stored once. For example,
        ' dates D1, D1, D2 give arrayFechas = {D1, D2} and contadorFechas = 1. With no rows, the
        ' counter stays at -1 and the day loop does not run.
        Dim fechaanterior As Date = CDate("01/01/1500")
        Dim contadorFechas As Integer = -1
        Dim arrayFechas() As Date = Nothing

        For Each varcabecera In tf.Select("", "Fecha_Sistema,Numero") 'ORDENACION CLAVE
            If varcabecera.Fecha_Sistema <> fechaanterior Then
                fechaanterior = varcabecera.Fecha_Sistema

                contadorFechas += 1
                If contadorFechas = 0 Then
                    ReDim arrayFechas(0)
                Else
                    ReDim Preserve arrayFechas(contadorFechas)
                End If

                arrayFechas(contadorFechas) = fechaanterior
            End If
        Next

        For r As Integer = 0 To contadorFechas

            ' Resetting fechaCambioDeOrden to the minimum date lets the end-of-day post detect a
            ' day in which no document matched the filter.
            fechaCambioDeOrden = CapaUtil.zSQL.FechaMinima()
            faentesdeDescuadresCaja = CapaUtil.zSQL.FechaMinima()
            Importpropina = 0
            loteConDocumentos = False
            Dim collecDatosform() As DataRow = tablaDesglosepago.Select("Fecha = " & CapaUtil.zSQL.FechaMem(arrayFechas(r)) & filtro)

            ' All non-deferred payments of the day are added to _paymentTotals, indexed by
            ' Forma_Pago, before any document of that day is processed. Payments with
            ' Pago_Aplazado True are left out.
            For Each varDesglosepago In collecDatosform
                If varDesglosepago.Pago_Aplazado = False Then
                    _paymentTotals(varDesglosepago.Forma_Pago) += varDesglosepago.Importe_Pago
                End If
            Next


            For Each varcabecera In tf.Select("Fecha_Sistema = " & CapaUtil.zSQL.FechaMem(arrayFechas(r)) & filtro)
                ' _firstNumber is set only while it is blank, so later documents do not overwrite
                ' it. _lastNumber is overwritten by every document.
                If _firstNumber.Trim = "" Then _firstNumber = varcabecera.Numero.ToString

                ' The running total includes the current document before the check, and the dates
                ' are taken from it as well. So when a batch is posted, it carries the dates of
                ' the document that triggered the split.
                Pagos1 = Pagos1 + varcabecera.Total_Con_Propina
                fechaCambioDeOrden = varcabecera.Fecha
                faentesdeDescuadresCaja = varcabecera.Fecha_Sistema


                ' Worked example with Agrupado 100 and documents of 60 and 50: the second document
                ' brings Pagos1 to 110, so the first is posted and Pagos1 restarts at 50.
                ' loteConDocumentos blocks an empty post when the first document alone exceeds the
                ' threshold, such as a first document of 150.
                If tope AndAlso loteConDocumentos AndAlso Pagos1 >= Agrupado Then

                    'GRABAR EL PAGO 
                    If grabarLinearmalfp Then CloseArticleAccountEntries()

                    PostSalesEntries(faentesdeDescuadresCaja, LaSerie, grabarLinearmalfp, Tipo, OldNumero, terminal, fechaCambioDeOrden, Importpropina, mnex, 2, True, False, 0)
                    OldNumero += 1
                    ' After each post, both pending strings are encoded with _textEncoding,
                    ' written, cleared and followed by Grabar. The same sequence repeats after
                    ' every PostSalesEntries call.
                    MainWriter.Write(_textEncoding.GetBytes(PendingMainRecord))
                    SecondaryWriter.Write(_textEncoding.GetBytes(PendingSecondaryRecord))

                    PendingMainRecord = ""
                    PendingSecondaryRecord = ""

                    Grabar()
                    ' The current document opens the next batch, so Pagos1 restarts from its
                    ' total, and the tips and per-article account arrays are cleared.
                    Pagos1 = varcabecera.Total_Con_Propina
                    Importpropina = 0
                    _lastLineIndex = -1
                    SalesAccountCodes = Nothing
                    SalesAccountTaxes = Nothing
                    SalesAccountBases = Nothing

                    _lastLineIndex = -1
                End If

                ' Each header carries five base/rate/amount slots. Each non-empty slot is added
                ' into arrays indexed by the rate itself, so equal rates from different documents
                ' or slots share one entry. For example, Base1 100 at IVA1 21 plus Base2 50 at
                ' IVA2 21 gives VatBases(21) = 150.
                If ((varcabecera.Base1 <> 0) OrElse (varcabecera.IVA1 <> 0)) Then
                    VatRates(varcabecera.IVA1) = varcabecera.IVA1
                    VatBases(varcabecera.IVA1) += varcabecera.Base1
                    VatAmounts(varcabecera.IVA1) += varcabecera.Importe_IVA1
                End If
                If ((varcabecera.Base2 <> 0) OrElse (varcabecera.IVA2 <> 0)) Then
                    VatRates(varcabecera.IVA2) = varcabecera.IVA2
                    VatBases(varcabecera.IVA2) += varcabecera.Base2
                    VatAmounts(varcabecera.IVA2) += varcabecera.Importe_IVA2
                End If
                If ((varcabecera.Base3 <> 0) OrElse (varcabecera.IVA3 <> 0)) Then
                    VatRates(varcabecera.IVA3) = varcabecera.IVA3
                    VatBases(varcabecera.IVA3) += varcabecera.Base3
                    VatAmounts(varcabecera.IVA3) += varcabecera.Importe_IVA3
                End If
                If ((varcabecera.Base4 <> 0) OrElse (varcabecera.IVA4 <> 0)) Then
                    VatRates(varcabecera.IVA4) = varcabecera.IVA4
                    VatBases(varcabecera.IVA4) += varcabecera.Base4
                    VatAmounts(varcabecera.IVA4) += varcabecera.Importe_IVA4
                End If
                If ((varcabecera.Base5 <> 0) OrElse (varcabecera.IVA5 <> 0)) Then
                    VatRates(varcabecera.IVA5) = varcabecera.IVA5
                    VatBases(varcabecera.IVA5) += varcabecera.Base5
                    VatAmounts(varcabecera.IVA5) += varcabecera.Importe_IVA5
                End If

                ' The per-article account flag follows AplicarCtaPorArticulo. When it is set, the
                ' lines are grouped by account for each document, and CloseArticleAccountEntries
                ' runs before every post.
                grabarLinearmalfp = False
                If LaSerie.AplicarCtaPorArticulo Then
                    grabarLinearmalfp = True
                End If

                If grabarLinearmalfp Then
                    GroupDocumentLinesByAccount(LaSerie, varcabecera.Terminal, varcabecera.Fecha_Sistema, varcabecera.Numero, mnex, Tipo)
                End If

                ' Tips add up across the whole batch, whereas the customer loop sets Importpropina
                ' from a single document.
                Importpropina = Importpropina + varcabecera.Propina
                loteConDocumentos = True
                _lastNumber = varcabecera.Numero.ToString

            Next

            ' Posts the remaining batch of the day only if at least one document matched. With
            ' RupturaCliente, a day whose documents all have a customer code skips this and goes
            ' straight to the customer loop.
            If fechaCambioDeOrden <> CapaUtil.zSQL.FechaMinima() Then

                If grabarLinearmalfp Then CloseArticleAccountEntries()

                PostSalesEntries(faentesdeDescuadresCaja, LaSerie, grabarLinearmalfp, Tipo, OldNumero, terminal, fechaCambioDeOrden, Importpropina, mnex, 2, True, False, 0)

                OldNumero = OldNumero + 1

                MainWriter.Write(_textEncoding.GetBytes(PendingMainRecord))
                SecondaryWriter.Write(_textEncoding.GetBytes(PendingSecondaryRecord))

                PendingMainRecord = ""
                PendingSecondaryRecord = ""

                Grabar()

                ' Only types 1 and 6 mark the day as exported, with "TB" and "TM" respectively.
                If Tipo = 1 Then
                    JournalEntryMaintenance.MarcarExportado(terminal, fechaCambioDeOrden, "TB")
                End If
                If Tipo = 6 Then
                    JournalEntryMaintenance.MarcarExportado(terminal, fechaCambioDeOrden, "TM")
                End If
                ' Clears the running total and the per-article account state, so the next day
                ' starts a fresh batch.
                Pagos1 = 0
                SalesAccountCodes = Nothing
                SalesAccountTaxes = Nothing
                SalesAccountBases = Nothing
                _lastLineIndex = -1

            End If


            'para que identifique en cuál de las fechas hay que agrupar por cliente
            If filtroCliente Then


                ' Each customer document of this date becomes its own entry. PostSalesEntries
                ' receives True and the customer code in its last two arguments, and the payments
                ' come from that document's series and number instead of the date.
                For Each varcabecera In tf.Select("Fecha_Sistema = " & CapaUtil.zSQL.FechaMem(arrayFechas(r)) & " AND Codigo_Cliente > 0")
                    If _firstNumber.Trim = "" Then _firstNumber = varcabecera.Numero.ToString

                    fechaCambioDeOrden = varcabecera.Fecha
                    faentesdeDescuadresCaja = varcabecera.Fecha_Sistema

                    Dim collecDatosformCliente() As DataRow = tablaDesglosepago.Select("Serie = " & CapaUtil.zSQL.Cadena(varcabecera.Serie) & " AND Numero = " & varcabecera.Numero)
                    For Each varDesglosepago In collecDatosformCliente

                        ' For types 1 and 6, deferred payments are left out, as in the day loop.
                        ' For any other type, every payment row is counted.
                        If (Tipo = 1) OrElse (Tipo = 6) Then
                            If varDesglosepago.Pago_Aplazado = False Then _paymentTotals(varDesglosepago.Forma_Pago) += varDesglosepago.Importe_Pago

                        Else 'pasa por aquí si en el filtro original de forma de pago ha metido tipo 5 (devoluciones)
                            _paymentTotals(varDesglosepago.Forma_Pago) += varDesglosepago.Importe_Pago
                        End If
                    Next

                    If ((varcabecera.Base1 <> 0) OrElse (varcabecera.IVA1 <> 0)) Then
                        VatRates(varcabecera.IVA1) = varcabecera.IVA1
                        VatBases(varcabecera.IVA1) += varcabecera.Base1
                        VatAmounts(varcabecera.IVA1) += varcabecera.Importe_IVA1
                    End If
                    If ((varcabecera.Base2 <> 0) OrElse (varcabecera.IVA2 <> 0)) Then
                        VatRates(varcabecera.IVA2) = varcabecera.IVA2
                        VatBases(varcabecera.IVA2) += varcabecera.Base2
                        VatAmounts(varcabecera.IVA2) += varcabecera.Importe_IVA2
                    End If
                    If ((varcabecera.Base3 <> 0) OrElse (varcabecera.IVA3 <> 0)) Then
                        VatRates(varcabecera.IVA3) = varcabecera.IVA3
                        VatBases(varcabecera.IVA3) += varcabecera.Base3
                        VatAmounts(varcabecera.IVA3) += varcabecera.Importe_IVA3
                    End If
                    If ((varcabecera.Base4 <> 0) OrElse (varcabecera.IVA4 <> 0)) Then
                        VatRates(varcabecera.IVA4) = varcabecera.IVA4
                        VatBases(varcabecera.IVA4) += varcabecera.Base4
                        VatAmounts(varcabecera.IVA4) += varcabecera.Importe_IVA4
                    End If
                    If ((varcabecera.Base5 <> 0) OrElse (varcabecera.IVA5 <> 0)) Then
                        VatRates(varcabecera.IVA5) = varcabecera.IVA5
                        VatBases(varcabecera.IVA5) += varcabecera.Base5
                        VatAmounts(varcabecera.IVA5) += varcabecera.Importe_IVA5
                    End If

                    grabarLinearmalfp = False
                    If LaSerie.AplicarCtaPorArticulo Then
                        grabarLinearmalfp = True
                    End If

                    If grabarLinearmalfp Then
                        GroupDocumentLinesByAccount(LaSerie, varcabecera.Terminal, varcabecera.Fecha_Sistema, varcabecera.Numero, mnex, Tipo)
                    End If

                    Importpropina = varcabecera.Propina
                    _lastNumber = varcabecera.Numero.ToString

                    ' Each customer document is posted immediately, so the per-article accounts
                    ' are closed before every post here.
                    If grabarLinearmalfp Then CloseArticleAccountEntries()

                    PostSalesEntries(faentesdeDescuadresCaja, LaSerie, grabarLinearmalfp, Tipo, OldNumero, terminal, fechaCambioDeOrden, Importpropina, mnex, 2, True, True, varcabecera.Codigo_Cliente)

                    OldNumero = OldNumero + 1

                    MainWriter.Write(_textEncoding.GetBytes(PendingMainRecord))
                    SecondaryWriter.Write(_textEncoding.GetBytes(PendingSecondaryRecord))

                    PendingMainRecord = ""
                    PendingSecondaryRecord = ""

                    Grabar()

                    SalesAccountCodes = Nothing
                    SalesAccountTaxes = Nothing
                    SalesAccountBases = Nothing
                    _lastLineIndex = -1
                Next
            End If
        Next


        ' The end note mirrors the start note and has the same conditions.
        If tf.Rows.Count > 0 AndAlso Not SuppressBoundaryNotes Then
            Dim detallepago As String
            detallepago = "**FINAL APUNTES DOCUMENTOS DE LA SERIE " & LaSerie.Serie & " DEL " & fdes & " AL " & fhas & "**"
            WriteBoundaryNote(detallepago)
        End If

        ' Final flush: whatever text is still pending after the last day is written before
        ' returning to the handler, which then calls Grabar again.
        MainWriter.Write(_textEncoding.GetBytes(PendingMainRecord))
        SecondaryWriter.Write(_textEncoding.GetBytes(PendingSecondaryRecord))

        PendingMainRecord = ""
        PendingSecondaryRecord = ""

        Grabar()

        ' Clears the per-article account state and the line index so that the next series or type
        ' starts empty.
        SalesAccountCodes = Nothing
        SalesAccountTaxes = Nothing
        SalesAccountBases = Nothing
        _lastLineIndex = -1
    End Sub

#End Region

#End Region


End Class
