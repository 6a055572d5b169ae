' Adds a toolbar of advanced options to an Infragistics UltraGrid: filtering, grouping, totals,
' Excel export and printing. The constructor applies the shared print/export visibility flag and
' translates the captions. Inicializa must run before anything else: it stores the grid, builds
' the filter manager and fixes the grid's read-only, row-select layout. Toolbar click handlers
' then toggle grid settings or delegate to the filter manager. The public filter methods forward
' to that manager and do nothing while it has not been created.
Imports Traducs.Traducs

Public Class CtrlOpcionesAvanzadasUg
    ''' <summary>
    ''' Read only in the constructor, so it must be set before an instance is created and affects
    ''' every instance built afterwards.
    ''' </summary>
    Public Shared ImprimirExportarVisible As Boolean = True

    Private mTecladoEnDialogFiltros As Boolean = False
    Private mDescripcionConsulta As String = ""

    ''' <summary>
    ''' Declared WithEvents so the handlers in the EVENTOS UG region receive this grid's events once
    ''' Inicializa assigns it.
    ''' </summary>
    Private WithEvents ug As Infragistics.Win.UltraWinGrid.UltraGrid

    ''' <summary>
    ''' Stays Nothing until Inicializa runs; every public filter method checks it, but the toolbar
    ''' handlers use ug and this field without a check.
    ''' </summary>
    Private mGestorFiltros As ClsFiltrosAvanzadosUg


    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ToolStripDropDownImprimir.Visible = ImprimirExportarVisible
        ToolStripDropDownExportar.Visible = ImprimirExportarVisible

        'Traducir 
        TraducirControl()
    End Sub


    ''' <summary>
    ''' The grid is made read-only with no cell, column or row selection: a click only activates a
    ''' row, shown in white on navy.
    ''' </summary>
    Public Sub Inicializa(ByVal grid As Infragistics.Win.UltraWinGrid.UltraGrid, ByVal ListboxFiltros As Windows.Forms.ListBox, ByVal Bs As BindingSource)
        ug = grid

        mGestorFiltros = New ClsFiltrosAvanzadosUg(grid, ListboxFiltros, Bs)
        'Estilo UG
        With ug
            .DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
            .DisplayLayout.GroupByBox.Prompt = Traduc(6740)  'modo datawarehouse
            .DisplayLayout.GroupByBox.Hidden = True

            .DisplayLayout.Override.SummaryFooterCaptionVisible = Infragistics.Win.DefaultableBoolean.False
            .DisplayLayout.Bands(0).SummaryFooterCaption = Traduc(45)
        End With

        'Resaltar fila foco 
        With ug.DisplayLayout.Override
            .ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.VisibleRows
            .ColumnSizingArea = Infragistics.Win.UltraWinGrid.ColumnSizingArea.EntireColumn
            .HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
            .RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.ColumnChooserButton
            .AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
            .ActiveRowAppearance.BackColor = Color.Navy
            .ActiveRowAppearance.ForeColor = Color.White

            .CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
            .AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
            .AllowDelete = Infragistics.Win.DefaultableBoolean.False
            .AllowUpdate = Infragistics.Win.DefaultableBoolean.False
            .SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
            .SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
            .SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None

            .AllowGroupBy = Infragistics.Win.DefaultableBoolean.True
            .GroupByRowInitialExpansionState = Infragistics.Win.UltraWinGrid.GroupByRowInitialExpansionState.Expanded
            ' Grouping ends up disabled and the group-by box hidden until ToolStripAgrupar_Click
            ' turns both on; the expansion state set above applies to the groups created then.
            .AllowGroupBy = Infragistics.Win.DefaultableBoolean.False

            ' Totals start off and are switched by ToolStripTotalizar_Click; when on, they appear
            ' at the bottom, and inside groups as summary cells.
            .AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.False
            .SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.Bottom
            .GroupBySummaryDisplayStyle = Infragistics.Win.UltraWinGrid.GroupBySummaryDisplayStyle.SummaryCells

        End With

        ' The count placeholder with three words picks the wording by row count: a group of 3 rows
        ' ends in "(3 Elementos)", a group of 1 row in "(1 Elemento)".
        Me.ug.DisplayLayout.Override.GroupByRowDescriptionMask = "[caption] = '[value]' ([count] [count,Elementos,Elemento,Elementos])"

    End Sub

    Public Property DescripcionConsulta() As String
        Get
            Return mDescripcionConsulta
        End Get
        Set(ByVal value As String)
            mDescripcionConsulta = value
        End Set
    End Property

    Public Property TecladoEnDialogFiltros() As Boolean
        Get
            Return mTecladoEnDialogFiltros
        End Get
        Set(ByVal value As Boolean)
            mTecladoEnDialogFiltros = value
        End Set
    End Property

    Private Sub ToolStripFiltros_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripFiltros.Click
        ' After the filter dialog closes, the view is scrolled to the top and the first visible
        ' row is activated so the user starts at the beginning of the filtered rows.
        mGestorFiltros.MostrarDialogoFiltros(mTecladoEnDialogFiltros, 0)

        'Nos situamos al principio
        ug.DisplayLayout.RowScrollRegions(0).Scroll(Infragistics.Win.UltraWinGrid.RowScrollAction.Top)
        ug.ActiveRow = (ug.Rows.GetRowAtVisibleIndex(0))
    End Sub


    Private Sub ToolStripAgrupar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripAgrupar.Click
        ' True when grouping is currently off; the same flag turns grouping on and shows the
        ' group-by box, or turns it off and hides the box, so both always change together.
        Dim mostrarCabeceraAgrupacion As Boolean = (ug.DisplayLayout.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.False)
        If mostrarCabeceraAgrupacion Then
            ug.DisplayLayout.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.True
        Else
            ug.DisplayLayout.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.False
        End If
        ug.DisplayLayout.GroupByBox.Hidden = Not mostrarCabeceraAgrupacion

        ug.DisplayLayout.RowScrollRegions(0).Scroll(Infragistics.Win.UltraWinGrid.RowScrollAction.Top)
        ug.ActiveRow = (ug.Rows.GetRowAtVisibleIndex(0))
    End Sub

    Private Sub ToolStripDropDownExportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownExportar.Click
        SaveFileDialog1.AddExtension = True
        SaveFileDialog1.CheckPathExists = True
        SaveFileDialog1.DefaultExt = "xls"
        SaveFileDialog1.FileName = "ConsultaBDP"
        ' The save dialog opens in the application's drive folder and adds the .xls extension when
        ' the user types none.
        SaveFileDialog1.InitialDirectory = zClsAplicacion.Rutas.UnidadAplicacion

        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            UltraGridExcelExporter1.Export(ug, SaveFileDialog1.FileName)
        End If

    End Sub

    Private Sub ToolStripDropDownImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownImprimir.Click

        ' With no rows there is nothing to print, so a message is shown and neither the print
        ' options nor the dialog are touched.
        If ug.Rows.Count < 1 Then
            zInterCU.MessageBoxOk(Traduc(4208), zMsgBox.EstiloBasico.Medio, 0, False)
            Return
        End If

        'Opciones impresion
        UltraGridPrintDocument1.PrintColorStyle = Infragistics.Win.ColorRenderMode.Color
        UltraGridPrintDocument1.DocumentName = "ConsultaBDP"
        UltraGridPrintDocument1.Header.TextCenter = mDescripcionConsulta
        UltraGridPrintDocument1.Header.BorderStyle = Infragistics.Win.UIElementBorderStyle.Dashed
        UltraGridPrintDocument1.Header.Margins.Bottom = 20

        UltraGridPrintDocument1.Grid = ug

        'Mostrar los filtros en cabecera de impresion
        Dim filtroAImpr As New System.Text.StringBuilder(ControlChars.NewLine)
        filtroAImpr.Append(Traduc(6743) & " ")
        Dim filtroCondicionadoAnyadido As Boolean = False

        '* FILTROS AVANZADOS   -Añadimos los filtros  
        Dim DtAuxCOPI As New DsDisenyoCondiciones.CodDescDataTable
        DtAuxCOPI.AddCodDescRow(0, "=")
        DtAuxCOPI.AddCodDescRow(1, "!=")

        DtAuxCOPI.AddCodDescRow(4, ">")
        DtAuxCOPI.AddCodDescRow(5, ">=")
        DtAuxCOPI.AddCodDescRow(2, "<")
        DtAuxCOPI.AddCodDescRow(3, "<=")
        DtAuxCOPI.AddCodDescRow(14, Traduc(6556))
        DtAuxCOPI.AddCodDescRow(15, Traduc(6560))
        DtAuxCOPI.AddCodDescRow(13, Traduc(6562))
        DtAuxCOPI.AddCodDescRow(11, Traduc(6561))
        DtAuxCOPI.AddCodDescRow(12, Traduc(6558))
        DtAuxCOPI.AddCodDescRow(10, Traduc(6557))
        DtAuxCOPI.AddCodDescRow(6, "=")
        DtAuxCOPI.AddCodDescRow(8, "!=")
        '---
        For Each mcolumna As Infragistics.Win.UltraWinGrid.UltraGridColumn In ug.DisplayLayout.Bands.Item(0).Columns
            For Each mcond As Infragistics.Win.UltraWinGrid.FilterCondition In ug.DisplayLayout.Bands.Item(0).ColumnFilters.Item(mcolumna).FilterConditions
                Dim oCodDesc As DsDisenyoCondiciones.CodDescRow = DtAuxCOPI.FindByCodigo(CInt(mcond.ComparisionOperator))
                filtroAImpr.Append("[" + mcond.Column.Header.Caption + "]" + oCodDesc.Descripcion + "'" + CStr(mcond.CompareValue) + "' ")
                filtroCondicionadoAnyadido = True
            Next
        Next
        DtAuxCOPI.Dispose()

        ' The left header text is set only when at least one condition was appended, so an
        ' unfiltered grid does not print the bare label.
        If filtroCondicionadoAnyadido Then
            UltraGridPrintDocument1.Header.TextLeft = filtroAImpr.ToString
        End If


        ' The print dialog is bound to the grid document so printer choices made there apply to
        ' Print.
        PrintDialog1.Document = UltraGridPrintDocument1
        If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            UltraGridPrintDocument1.Print()
        End If


    End Sub

    Private Sub ToolStripTotalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTotalizar.Click
        ' Toggles totals: from off to totals offered according to each column's data type, and
        ' from any other value back to off.
        If ug.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.False Then
            ug.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.BasedOnDataType
        Else
            ug.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.False
        End If
    End Sub

    ''' <summary>
    ''' Resets the grid for a new query by removing grouping columns, band 0 totals and all filters;
    ''' it does nothing before Inicializa.
    ''' </summary>
    Public Sub Init()
        If Not mGestorFiltros Is Nothing Then
            ug.DisplayLayout.ClearGroupByColumns()
            ug.DisplayLayout.Bands.Item(0).Summaries.Clear()
            mGestorFiltros.BorrarFiltros()
        End If
    End Sub

    ''' <summary>
    ''' Forwards the condition to the manager as column key, operator and the compare value
    ''' converted to a string.
    ''' </summary>
    Public Sub AddFiltro(ByVal KeyColumna As String, ByVal fc As Infragistics.Win.UltraWinGrid.FilterCondition)
        If Not mGestorFiltros Is Nothing Then mGestorFiltros.AnyadirFiltro(KeyColumna, fc.ComparisionOperator, CStr(fc.CompareValue))
    End Sub

    Public Sub AddFiltro(ByVal fc As Infragistics.Win.UltraWinGrid.FilterCondition)
        If Not mGestorFiltros Is Nothing Then mGestorFiltros.AnyadirFiltro(fc)
    End Sub

    Public Sub FiltroModificado()
        If Not mGestorFiltros Is Nothing Then mGestorFiltros.ModificarFiltro()
    End Sub

    Public Sub BorrarFiltro(ByVal fc As Infragistics.Win.UltraWinGrid.FilterCondition)
        If Not mGestorFiltros Is Nothing Then mGestorFiltros.BorrarFiltro(fc)
    End Sub

    Public Sub BorrarFiltrosDeColumna(ByVal KeyColumna As String)
        If Not mGestorFiltros Is Nothing Then mGestorFiltros.BorrarFiltrosColumna(KeyColumna)
    End Sub

#Region " EVENTOS UG "

    'EVENTOS que la ug nos comunica

    Private Sub ug_BeforeColumnChooserDisplayed(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeColumnChooserDisplayedEventArgs) Handles ug.BeforeColumnChooserDisplayed
        e.Dialog.Text = Traduc(6745)
    End Sub


    Private Sub ug_BeforeSummaryDialog(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeSummaryDialogEventArgs) Handles ug.BeforeSummaryDialog

        ' The grid's own totals dialog is replaced: DialogSumatorios is given the column and
        ' disposed when done, and setting e.Cancel stops the grid from opening its built-in
        ' dialog.
        Using miDialog As New DialogSumatorios

            miDialog.Seleccionar(e.Column)
        End Using
        e.Cancel = True
    End Sub

#End Region


    ''' <summary>
    ''' Called from the constructor after InitializeComponent, so every toolbar item already exists
    ''' when its caption is set.
    ''' </summary>
    Protected Sub TraducirControl()

        ToolStripAgrupar.Text = Traduc(6729)
        ToolStripDropDownExportar.Text = Traduc(6730)
        ToolStripFiltros.Text = Traduc(1690) 'Filtros
        ToolStripDropDownImprimir.Text = Traduc(837) 'Imprimir
        ToolStripOpcionesAvanzadas.Text = Traduc(939)   'Opciones.
        ToolStripTotalizar.Text = Traduc(6731)

    End Sub

End Class
