' Gathers the series codes a terminal uses and turns them into tables of code and description.
' LoadTerminalSeries collects codes from three default types, from the first series handler in
' seriesByType and from each department line's destination series. It then resolves each distinct
' code against the series data table once. The results go into three DataTables that differ only
' by which document types they admit, plus defaultSeriesCode. The default-series helpers and the
' collecting loop all read seriesByType, so it must be assigned before LoadTerminalSeries runs.
Imports CapaUtil

Partial Public Class TerminalSeriesCatalog
#Region "Variables de instancia"
    ''' <summary>
    ''' Series handlers keyed by terminal series type; the code here reads only the first value the
    ''' dictionary enumerates.
    ''' </summary>
    Private seriesByType As Dictionary(Of ModTiposTpv.TipoSerieEnTerminal, TerminalSeriesBase)
    Private numbersByTypeA As Dictionary(Of ModTiposTpv.TipoSerieEnTerminal, Decimal)
    Private numbersByTypeB As Dictionary(Of ModTiposTpv.TipoSerieEnTerminal, Decimal)
    Private numbersByTypeC As Dictionary(Of ModTiposTpv.TipoSerieEnTerminal, Decimal)
    ''' <summary>
    ''' Every distinct series code that resolved, with its description, in the order the codes were
    ''' collected.
    ''' </summary>
    Private allSeriesTable As DataTable
    ''' <summary>
    ''' Holds only the resolved series whose Tipo_Documento is 0.
    ''' </summary>
    Private salesSeriesTable As DataTable
    ''' <summary>
    ''' Holds the resolved series whose Tipo_Documento is 0 or 2.
    ''' </summary>
    Private salesAndQuerySeriesTable As DataTable
    ''' <summary>
    ''' Set to the first code that resolved in LoadTerminalSeries; left unchanged when none did.
    ''' </summary>
    Private defaultSeriesCode As String
    Private flag1, flag2, flag3, flag4, flag5, flag6, flag7 As Boolean
    Private seriesTypeByDocumentType As Dictionary(Of ModTiposTpv.TiposDocumento, ModTiposTpv.TipoSerieEnTerminal)
    Private seriesTypeByOrderType As Dictionary(Of ModTiposTpv.TiposComanda, ModTiposTpv.TipoSerieEnTerminal)
#End Region

#Region "Propiedades"
    Public ReadOnly Property CanUseInvoiceSeries As Boolean
    Public ReadOnly Property CanUseTicketSeries As Boolean
    Public ReadOnly Property CanUseOrderSeries As Boolean
    Public ReadOnly Property CanUseDeliverySeries As Boolean
#End Region

#Region "Métodos privados - accesos a Dataset y series usadas"
    ''' <summary>
    ''' The three default series are the bar, table and delivery-note invoice series of the first
    ''' series handler; "" when there is none.
    ''' </summary>
    Private Function GetFirstDefaultSeries() As String
        Return SerieDelPrimerTipo(ModTiposTpv.TipoSerieEnTerminal.BarraMostrador)
    End Function

    Private Function GetSecondDefaultSeries() As String
        Return SerieDelPrimerTipo(ModTiposTpv.TipoSerieEnTerminal.Mesa)
    End Function

    Private Function GetThirdDefaultSeries() As String
        Return SerieDelPrimerTipo(ModTiposTpv.TipoSerieEnTerminal.FacturaAlbaran)
    End Function

    ''' <summary>
    ''' The loop body returns on its first pass, so only the first handler is asked for the series
    ''' of the requested type. A dictionary that is Nothing or empty yields an empty string.
    ''' </summary>
    Private Function SerieDelPrimerTipo(ByVal Tipo As ModTiposTpv.TipoSerieEnTerminal) As String
        If seriesByType Is Nothing Then Return ""
        For Each terminalSeries As TerminalSeriesBase In seriesByType.Values
            Return terminalSeries.SerieDeTipo(Tipo)
        Next
        Return ""
    End Function
    Private Sub LoadTerminalSeries(ByVal seriesTable As CapaDatos.DsSeriesTpv.SeriesTpvDataTable, ByVal departmentLines As CapaDatos.DsDepartamentosTerminales.DepartamentosTerminales_LineasDataTable)

        ' seriesCodes starts with one slot. Each ReDim Preserve adds one slot and keeps the
        ' earlier entries, so the write to Length - 1 always fills the new last slot.
        Dim seriesCodes(0), description As String
        seriesCodes(seriesCodes.Length - 1) = Me.GetFirstDefaultSeries()
        ReDim Preserve seriesCodes(seriesCodes.Length)
        seriesCodes(seriesCodes.Length - 1) = Me.GetSecondDefaultSeries()
        ReDim Preserve seriesCodes(seriesCodes.Length)
        seriesCodes(seriesCodes.Length - 1) = Me.GetThirdDefaultSeries()

        ' Because of the Exit For below, only the first handler is read, and it adds 21 codes: 3
        ' defaults plus 21 gives 24 entries. Bar, invoice-delivery and table series appear again
        ' here and are dropped later as duplicates. This loop requires seriesByType to be
        ' assigned, since it reads Values directly.
        For Each terminalSeries As TerminalSeriesBase In Me.seriesByType.Values
            ReDim Preserve seriesCodes(seriesCodes.Length)
            seriesCodes(seriesCodes.Length - 1) = terminalSeries.SerieDeTipo(ModTiposTpv.TipoSerieEnTerminal.Nota_Provee_GRE)
            ReDim Preserve seriesCodes(seriesCodes.Length)
            seriesCodes(seriesCodes.Length - 1) = terminalSeries.SerieDeTipo(ModTiposTpv.TipoSerieEnTerminal.Nota_Provee_FAC)
            ReDim Preserve seriesCodes(seriesCodes.Length)
            seriesCodes(seriesCodes.Length - 1) = terminalSeries.SerieDeTipo(ModTiposTpv.TipoSerieEnTerminal.Nota_Provee_CASHG)

            ReDim Preserve seriesCodes(seriesCodes.Length)
            seriesCodes(seriesCodes.Length - 1) = terminalSeries.SerieDeTipo(ModTiposTpv.TipoSerieEnTerminal.NotaArqueo)

            ReDim Preserve seriesCodes(seriesCodes.Length)
            seriesCodes(seriesCodes.Length - 1) = terminalSeries.SerieDeTipo(ModTiposTpv.TipoSerieEnTerminal.BarraMostrador)
            ReDim Preserve seriesCodes(seriesCodes.Length)
            seriesCodes(seriesCodes.Length - 1) = terminalSeries.SerieDeTipo(ModTiposTpv.TipoSerieEnTerminal.FacturaAlbaran)
            ReDim Preserve seriesCodes(seriesCodes.Length)
            seriesCodes(seriesCodes.Length - 1) = terminalSeries.SerieDeTipo(ModTiposTpv.TipoSerieEnTerminal.TicketCero)
            ReDim Preserve seriesCodes(seriesCodes.Length)
            seriesCodes(seriesCodes.Length - 1) = terminalSeries.SerieDeTipo(ModTiposTpv.TipoSerieEnTerminal.Rectificativa)
            ReDim Preserve seriesCodes(seriesCodes.Length)
            seriesCodes(seriesCodes.Length - 1) = terminalSeries.SerieDeTipo(ModTiposTpv.TipoSerieEnTerminal.Facturas_z)

            ReDim Preserve seriesCodes(seriesCodes.Length)
            seriesCodes(seriesCodes.Length - 1) = terminalSeries.SerieDeTipo(ModTiposTpv.TipoSerieEnTerminal.Mesa)
            ReDim Preserve seriesCodes(seriesCodes.Length)
            seriesCodes(seriesCodes.Length - 1) = terminalSeries.SerieDeTipo(ModTiposTpv.TipoSerieEnTerminal.Labels)
            ReDim Preserve seriesCodes(seriesCodes.Length)
            seriesCodes(seriesCodes.Length - 1) = terminalSeries.SerieDeTipo(ModTiposTpv.TipoSerieEnTerminal.Labels_MD)

            ReDim Preserve seriesCodes(seriesCodes.Length)
            seriesCodes(seriesCodes.Length - 1) = terminalSeries.SerieDeTipo(ModTiposTpv.TipoSerieEnTerminal.Regularizaciones)
            ReDim Preserve seriesCodes(seriesCodes.Length)
            seriesCodes(seriesCodes.Length - 1) = terminalSeries.SerieDeTipo(ModTiposTpv.TipoSerieEnTerminal.OMI_OP)
            ReDim Preserve seriesCodes(seriesCodes.Length)
            seriesCodes(seriesCodes.Length - 1) = terminalSeries.SerieDeTipo(ModTiposTpv.TipoSerieEnTerminal.OMI_OM)
            ReDim Preserve seriesCodes(seriesCodes.Length)
            seriesCodes(seriesCodes.Length - 1) = terminalSeries.SerieDeTipo(ModTiposTpv.TipoSerieEnTerminal.OMI_TA)

            ReDim Preserve seriesCodes(seriesCodes.Length)
            seriesCodes(seriesCodes.Length - 1) = terminalSeries.SerieDeTipo(ModTiposTpv.TipoSerieEnTerminal.OMC_OP)
            ReDim Preserve seriesCodes(seriesCodes.Length)
            seriesCodes(seriesCodes.Length - 1) = terminalSeries.SerieDeTipo(ModTiposTpv.TipoSerieEnTerminal.OMC_OM)
            ReDim Preserve seriesCodes(seriesCodes.Length)
            seriesCodes(seriesCodes.Length - 1) = terminalSeries.SerieDeTipo(ModTiposTpv.TipoSerieEnTerminal.OMC_TA)

            ReDim Preserve seriesCodes(seriesCodes.Length)
            seriesCodes(seriesCodes.Length - 1) = terminalSeries.SerieDeTipo(ModTiposTpv.TipoSerieEnTerminal.Lolas)

            ReDim Preserve seriesCodes(seriesCodes.Length)
            seriesCodes(seriesCodes.Length - 1) = terminalSeries.SerieDeTipo(ModTiposTpv.TipoSerieEnTerminal.ProformaVenta)
            Exit For
        Next

        'SÓLO UNA POR CADA LINEA DE DEPARTAMENTO

        For Each line As CapaDatos.DsDepartamentosTerminales.DepartamentosTerminales_LineasRow In departmentLines.Select
            ReDim Preserve seriesCodes(seriesCodes.Length)
            seriesCodes(seriesCodes.Length - 1) = line.Serie_Destino
        Next


        'Lista de Todas las Series del Terminal que se va a utilizar Para pedir el Nombre sólo una vez Por Serie
        allSeriesTable = New DataTable("Series")
        allSeriesTable.Columns.Add(New DataColumn("Codigo", GetType(String)))
        allSeriesTable.Columns.Add(New DataColumn("Nombre", GetType(String)))
        ' Copy is taken before any row exists, so both sales tables start with the same two
        ' columns and no rows.
        salesSeriesTable = allSeriesTable.Copy
        salesAndQuerySeriesTable = allSeriesTable.Copy
        ' Records codes already resolved so that each series is looked up and listed only once;
        ' empty codes are skipped by the test below.
        Dim usedSeries = New List(Of String)
        For Each code In seriesCodes
            If code <> "" AndAlso Not usedSeries.Contains(code) Then
                Try
                    ' If the lookup throws, for example when no row has this code, the empty catch
                    ' skips it. The code is then never added to usedSeries, so a later repeat of
                    ' the same code is tried again.
                    description = seriesTable.FindBySerie(code).Descripcion
                    usedSeries.Add(code)
                    allSeriesTable.Rows.Add(code, description)
                    ' A type 0 series goes into both sales tables and a type 2 series only into
                    ' the sales-and-query table. Any other type is listed only in allSeriesTable.
                    If seriesTable.FindBySerie(code).Tipo_Documento = 0 Then
                        salesSeriesTable.Rows.Add(code, description)
                        salesAndQuerySeriesTable.Rows.Add(code, description)
                    End If
                    If seriesTable.FindBySerie(code).Tipo_Documento = 2 Then
                        salesAndQuerySeriesTable.Rows.Add(code, description)
                    End If
                Catch ex As Exception
                End Try
            End If
        Next
        ' The first resolved code becomes the default. The bar-counter default is collected first,
        ' so it wins whenever it is non-empty and found in seriesTable.
        If usedSeries.Count >= 1 Then defaultSeriesCode = usedSeries(0)
    End Sub
#End Region

End Class
