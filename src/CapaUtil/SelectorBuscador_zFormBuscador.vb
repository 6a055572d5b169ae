' A modal picker dialog that loads a DataTable into an UltraGrid through BS and lets the user
' narrow it down and choose one row. The DataTable can be passed in directly or filled from a
' table, column list, filter and ordering. cboClaves picks the grid column used for both filtering
' and sorting. Typing in txtBuscar restarts a 200 ms timer, and its tick writes the text into one
' FilterCondition on that column, matched by the TipoBusqueda mode. Selecting stores the row's
' codes and a detached row copy and returns OK. EnlaceDatos must run before showing, because it
' sets the data, the code array and the filter state every handler uses.
Imports System.ComponentModel
Imports Traducs
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' Form que se utiliza como claúsula @SeleccioneTabla. Por dentro ejecuta un UltraGrid 
''' </summary>
Public Class SelectorBuscador_zFormBuscador
    Inherits FormBaseVisual
    Implements ISelectorBuscador(Of DataTable, DataRow)

    '********************************************************************************************************************************************
    '                       DECLARACION VARIABLES
    ''' <summary>
    ''' No requiere el cuadro de teclado. Opcion por defecto.
    ''' </summary>
    Public Shared BuscadorConTeclado As Boolean = False
    ''' <summary>
    ''' Shared default copied into TipoBusqueda.Value on each EnlaceDatos call, so changing it
    ''' affects every later instance.
    ''' </summary>
    Public Shared OpcionBuscador As Decimal = 2
    ''' <summary>
    ''' Highest cell index copied into mCodSeleccionadoN; the array holds nMaxIndex + 1 entries,
    ''' e.g. 2 gives cells 0, 1 and 2.
    ''' </summary>
    Private nMaxIndex As Integer = 0
    ''' <summary>
    ''' Match operator given to every new fc; set to Contains in EnlaceDatos and changed by
    ''' TipoBusqueda.
    ''' </summary>
    Dim fo As FilterComparisionOperator
    ''' <summary>
    ''' The single filter condition fed by the search box; it is disposed and recreated each time
    ''' the key column changes.
    ''' </summary>
    Dim fc As FilterCondition
    ''' <summary>
    ''' Column currently chosen in cboClaves, used as the filter target and as the non-group-by sort
    ''' column.
    ''' </summary>
    Dim ColumnaSel As UltraGridColumn
    ''' <summary>
    ''' Debounce timer: each keystroke restarts it, so filtering happens only after a pause in
    ''' typing.
    ''' </summary>
    Private WithEvents timLectura As New Timer
    Private tbBusqueda As DataTable
    Private mTecladoVisible As Boolean = True
    ''' <summary>
    ''' Column filter of ColumnaSel that holds fc; Nothing until a column has been selected.
    ''' </summary>
    Private cf As ColumnFilter
#Region "Interfaces"

#Region "Properties"
    Private mCodSeleccionado As String 'Campo id Seleccionado
    Public ReadOnly Property CodSeleccionado As String Implements ISelectorBuscador(Of DataTable, DataRow).CodSeleccionado
        Get
            Return mCodSeleccionado
        End Get
    End Property

    ''' <summary>
    ''' Sized by EnlaceDatos and filled by zSeleccionar or cleared by cmdSalir over the range 0 to
    ''' nMaxIndex.
    ''' </summary>
    Private mCodSeleccionadoN() As String 'Campo id Seleccionado (Para FK. Tablas y extras)
    Public ReadOnly Property CodSeleccionadoN() As String() Implements ISelectorBuscador(Of DataTable, DataRow).CodSeleccionadoN
        Get
            Return mCodSeleccionadoN
        End Get
    End Property

    ''' <summary>
    ''' Copy of the chosen row held in its own one-row table, not the grid's row.
    ''' </summary>
    Private mDrSeleccionado As DataRow 'Row Seleccionado
    Public ReadOnly Property RowSeleccionado As DataRow Implements ISelectorBuscador(Of DataTable, DataRow).RowSeleccionado
        Get
            Return mDrSeleccionado
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Private, so it is reached only through ISelectorBuscador; both overloads open the form
    ''' modally.
    ''' </summary>
    Private Overloads Function Show() As System.Windows.Forms.DialogResult Implements ISelectorBuscador(Of DataTable, DataRow).ShowDialog
        Return MyBase.ShowDialog()
    End Function
    Private Overloads Function Show(ByVal owner As System.Windows.Forms.IWin32Window) As System.Windows.Forms.DialogResult Implements ISelectorBuscador(Of DataTable, DataRow).ShowDialog
        Return MyBase.ShowDialog(owner)
    End Function

#End Region

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Traducir componentes visibles (Hay que hacerlo aquí debido que con el InitializeComponent, machaca los cambios)
        TraducirControl()

        'Dentro del Autoscale, tendran que ver si el form tiene contenido o no, dando una propiedad en 
        '  el zForm o cogiendolo de algun elemento, si tiene un grid o un contenedor o un control de usuario,....
        ClsAutoScale.escalaForm(Me)
        'Escalar la propiedad fuente del grid.
        ClsAutoScale.EscalaFuenteControl(UG)

    End Sub
    ''' <summary>
    ''' Establece por codigo un nuevo índice de ordenacion para el grid
    ''' </summary>
    ''' <param name="index"></param>
    Public Sub EstablecerIndexOrdenacion(ByVal index As Integer) Implements ISelectorBuscador(Of DataTable, DataRow).EstablecerIndexOrdenacion
        ' Out-of-range values are ignored; a valid index fires cboClaves_SelectedIndexChanged,
        ' which rebuilds the filter and sort.
        If index < cboClaves.Items.Count AndAlso index >= 0 Then
            cboClaves.SelectedIndex = index
        End If
    End Sub
    Public Sub EnlaceDatos(ByVal sFrom As String, ByVal sSelect As String, Optional ByVal sWHERE As String = "", _
    Optional ByVal sORDER_BY As String = "", Optional ByVal xMaxIndex As Integer = 0) Implements ISelectorBuscador(Of DataTable, DataRow).EnlaceDatos
        ' Column names are translated by Traducs_SQL before the adapter fills the table, which is
        ' named after sFrom, and binding is delegated to the DataTable overload.
        Dim R As zTableAdapter = New zTableAdapter
        Dim Dt As New DataTable
        sSelect = Traducs.Traducs_SQL.SQL_TraducCols(sFrom, sSelect)
        Dt.TableName = sFrom
        R.Fill(Dt, sSelect, sFrom, sWHERE, sORDER_BY, False, True, "")
        EnlaceDatos(Dt, xMaxIndex)

    End Sub
    Public Sub EnlaceDatos(ByVal Dt As DataTable) Implements ISelectorBuscador(Of DataTable, DataRow).EnlaceDatos
        ' With nMaxIndex 0 only cell 0 is returned in CodSeleccionadoN.
        EnlaceDatos(Dt, 0)
    End Sub
    ''' <summary>
    ''' Order matters: fo and the cleared combo must be ready before the column selection at the end
    ''' builds fc and cf.
    ''' </summary>
    Public Sub EnlaceDatos(ByVal Dt As DataTable, ByVal xMaxIndex As Integer) Implements ISelectorBuscador(Of DataTable, DataRow).EnlaceDatos
        tbBusqueda = Dt
        BS.DataSource = Dt
        nMaxIndex = xMaxIndex
        ReDim mCodSeleccionadoN(nMaxIndex)
        ' Clearing avoids duplicated captions if the form is bound more than once.
        cboClaves.Items.Clear()
        CtrlOpcionesAvanzadasUg1.Inicializa(UG, ListBoxFiltros, BS)
        fo = FilterComparisionOperator.Contains
        Icon = zClsAplicacion.IconoDeLaAplicacion
        'Para poder usar el boton de cerrar Shell
        Me.Size = Me.MinimumSize

        ' The advanced options panel starts visible only when the on-screen keyboard is not in
        ' use.
        CtrlOpcionesAvanzadasUg1.Visible = False
        If Not BuscadorConTeclado Then
            CtrlOpcionesAvanzadasUg1.Visible = True
            TellaNoBotonOpcionesAvanzadas.ForeColor = Color.Red
        End If

        'Visualizar teclado
        mTecladoVisible = Not (BuscadorConTeclado)
        ' The layout is applied first for the opposite state and then for the real one, so both
        ' branches run and the form ends in the state BuscadorConTeclado gives.
        RefrescarVisualizacionSegunTeclado()

        'Ocultar Teclado (por defecto se visualiza)
        mTecladoVisible = BuscadorConTeclado
        RefrescarVisualizacionSegunTeclado()

        'Opción de Búsqueda
        TipoBusqueda.Value = OpcionBuscador

        'Asignamos el valor de columnas para el comboBox
        UG.Rows.Refresh(RefreshRow.RefreshDisplay)
        ' Combo items are added in band-0 column order, so a combo index equals a column index,
        ' which cboClaves_SelectedIndexChanged and EstablecerIndexOrdenacion rely on.
        Dim colwin As Infragistics.Win.UltraWinGrid.ColumnEnumerator = _
        UG.DisplayLayout.Bands(0).Columns.GetEnumerator
        While colwin.MoveNext
            Dim columnwin As Infragistics.Win.UltraWinGrid.UltraGridColumn = colwin.Current
            columnwin.PerformAutoResize(200)
            cboClaves.Items.Add(columnwin.Header.Caption)
        End While

        ' Preselecciono la primera columna visible
        If cboClaves.Items.Count > 1 Then
            cboClaves.SelectedIndex = 1
        Else
            ' With no columns nothing is selected, so fc and cf stay Nothing.
            If cboClaves.Items.Count > 0 Then cboClaves.SelectedIndex = 0
        End If
    End Sub

#Region "Controles del Form"

    'Botones
    Private Sub cmdSeleccionar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSeleccionar.Click
        zSeleccionar()
    End Sub

   
    ''' <summary>
    ''' Clears every output, so after Cancel the caller reads empty codes and a Nothing row.
    ''' </summary>
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        mCodSeleccionado = ""
        For i As Integer = 0 To nMaxIndex
            mCodSeleccionadoN(i) = ""
        Next
        mDrSeleccionado = Nothing

        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' Toggles the keyboard and recomputes the footer layout and grid font.
    ''' </summary>
    Private Sub TellaNoBotonTecladoEnPantalla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TellaNoBotonTecladoEnPantalla.Click
        mTecladoVisible = Not (mTecladoVisible)
        RefrescarVisualizacionSegunTeclado()
    End Sub
    ''' <summary>
    ''' Vertical buttons move one line; the horizontal ones below move a page.
    ''' </summary>
    Private Sub Subir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Subir.Click
        UG.DisplayLayout.RowScrollRegions(0).Scroll(RowScrollAction.LineUp)
    End Sub

    Private Sub Bajar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bajar.Click
        UG.DisplayLayout.RowScrollRegions(0).Scroll(RowScrollAction.LineDown)
    End Sub

    Private Sub Izquierda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Izquierda.Click
        UG.DisplayLayout.ColScrollRegions(0).Scroll(ColScrollAction.PageLeft)
    End Sub

    Private Sub Derecha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Derecha.Click
        UG.DisplayLayout.ColScrollRegions(0).Scroll(ColScrollAction.PageRight)
    End Sub

    'Grid
    Protected Overrides Sub OnClosing(ByVal e As CancelEventArgs)
        ' Cleanup errors are swallowed so MyBase.OnClosing always runs; tbBusqueda is disposed
        ' here, which is why zSeleccionar returns a copied row.
        Try
            timLectura.Enabled = False
            timLectura.Stop()
            timLectura.Dispose()
            tbBusqueda.Clear()
            tbBusqueda.Dispose()
            tbBusqueda = Nothing
            fo = Nothing
        Catch ex As Exception

        End Try
        MyBase.OnClosing(e)
    End Sub
    Private Sub zFormBuscador_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Alt+F4 is only marked handled; Up and Down move the active row, Enter selects, and
        ' Escape closes without touching the stored values or DialogResult.
        If e.KeyCode = Keys.F4 AndAlso e.Alt Then
            e.Handled = True
        ElseIf e.KeyCode = Keys.Up Then
            UG.PerformAction(UltraGridAction.AboveRow)
        ElseIf e.KeyCode = Keys.Down Then
            UG.PerformAction(UltraGridAction.BelowRow)
        ElseIf e.KeyCode = Keys.Enter Then
            zSeleccionar()
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub zFormBuscador_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' The first visible row is made active so Enter or Seleccionar works without clicking a
        ' row first.
        timLectura.Interval = 200
        UG.ActiveRow = UG.Rows.GetRowAtVisibleIndex(0)
        txtBuscar.Focus()
    End Sub

    Private Sub UG_AfterSortChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BandEventArgs) Handles UG.AfterSortChange
        'Sincronizar el combobox con el sort realizado en el grid
        If e.Band.SortedColumns.Count < 1 Then Exit Sub

        ' When the user sorts on another column in the grid, the combo moves to the first
        ' non-group-by sorted column, which reruns cboClaves_SelectedIndexChanged and rebuilds the
        ' filter there.
        If e.Band.SortedColumns(e.Band.SortedColumns.Count - 1).Key <> ColumnaSel.Key Then
            For j As Integer = 0 To UG.DisplayLayout.Bands(0).SortedColumns.All.Length - 1
                If Not UG.DisplayLayout.Bands(0).SortedColumns(j).IsGroupByColumn Then
                    cboClaves.SelectedIndex = e.Band.SortedColumns(j).Index
                    Exit Sub
                End If
            Next
        End If

    End Sub

    Private Sub UG_DoubleClickCell(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickCellEventArgs) Handles UG.DoubleClickCell
        zSeleccionar()
    End Sub

    Private Sub TipoBusqueda_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TipoBusqueda.ValueChanged
        ' Checked index 0, 1 and 2 map to StartsWith, Contains and EndsWith; the live fc is then
        ' updated and the control is told to reapply.
        Select Case TipoBusqueda.CheckedIndex
            Case 0
                fo = FilterComparisionOperator.StartsWith
            Case 1
                fo = FilterComparisionOperator.Contains
            Case 2
                fo = FilterComparisionOperator.EndsWith
        End Select
        txtBuscar.Focus()
        ' fc exists only after a column has been selected, hence the guard.
        If cboClaves.SelectedIndex >= 0 Then
            fc.ComparisionOperator = fo
            CtrlOpcionesAvanzadasUg1.FiltroModificado()
        End If
    End Sub

    Private Sub cboClaves_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles cboClaves.SelectedIndexChanged
        'Eliminamos el filtro actual, y a continuacion anadimos uno nuevo
        txtBuscar.Focus()
        If cboClaves.SelectedIndex >= 0 Then
            ColumnaSel = UG.DisplayLayout.Bands(0).Columns(cboClaves.SelectedIndex)
            ' The old condition is removed from the control before it is disposed, so no disposed
            ' condition stays applied.
            If Not cf Is Nothing Then
                If cf.FilterConditions.Contains(fc) Then
                    CtrlOpcionesAvanzadasUg1.BorrarFiltro(fc)
                End If
                fc.Dispose()
            End If
            cf = UG.Rows.ColumnFilters(ColumnaSel)
            'Agregamos el filtro con contenido de nuestro textBox de filtro
            fc = New FilterCondition(ColumnaSel, fo, txtBuscar.Text.TrimStart)
            ' Empty text adds no filter, but fc is kept so the timer can add it once text is
            ' typed.
            If Not String.IsNullOrEmpty(fc.CompareValue.ToString) Then
                CtrlOpcionesAvanzadasUg1.AddFiltro(fc)
            End If

            'Sincronizar el sort con el combobox
            For j As Integer = UG.DisplayLayout.Bands(0).SortedColumns.All.Length - 1 To 0 Step -1
                If Not UG.DisplayLayout.Bands(0).SortedColumns(j).IsGroupByColumn Then
                    UG.DisplayLayout.Bands(0).SortedColumns.RemoveAt(j)
                End If
            Next

            'Ordenación y Agrupación desde el UltraGrid
            If Not UG.DisplayLayout.Bands(0).SortedColumns.Contains(ColumnaSel) Then
                ' Added ascending and not as a group-by column.
                UG.DisplayLayout.Bands(0).SortedColumns.Add(ColumnaSel, False, False)
            End If

            UG.DisplayLayout.ColScrollRegions(0).ScrollColIntoView(ColumnaSel)
        End If
    End Sub

    Private Sub txtBuscar_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBuscar.TextChanged
        ' Restarting on every change means the tick fires only 200 ms after the last keystroke.
        timLectura.Enabled = False
        timLectura.Stop()
        timLectura.Start()
        timLectura.Enabled = True
    End Sub

#End Region

    Private Sub timLectura_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timLectura.Tick

        ' Disabled first so each restart produces a single tick.
        timLectura.Enabled = False
        fc.CompareValue = txtBuscar.Text
        ' Three cases: the condition is applied and the text is empty, so it is removed; it is
        ' applied with text, so it is reapplied; it is not applied and there is text, so it is
        ' added.
        If cf.FilterConditions.Contains(fc) Then
            If String.IsNullOrEmpty(fc.CompareValue.ToString) Then
                CtrlOpcionesAvanzadasUg1.BorrarFiltro(fc)
            Else
                CtrlOpcionesAvanzadasUg1.FiltroModificado()
            End If
        Else
            If Not String.IsNullOrEmpty(fc.CompareValue.ToString) Then CtrlOpcionesAvanzadasUg1.AddFiltro(fc)
        End If

    End Sub

    Private Sub zSeleccionar()
        ' Control que NO este en la última posición. Si se pulsa en la última posición, salta los totales
        If UG.ActiveRow Is Nothing Then Exit Sub 'la primera vez si no se ha seleccionado nada, salta el form con active row nulo
        ' Group-by header rows carry no data and cannot be selected.
        If UG.ActiveRow.IsGroupByRow Then Exit Sub
        mCodSeleccionado = UG.ActiveRow.Cells(0).Value.ToString
        For i As Integer = 0 To nMaxIndex
            ' E.g. nMaxIndex 2 stores cells 0, 1 and 2 as strings, so the grid needs at least
            ' nMaxIndex + 1 columns.
            mCodSeleccionadoN(i) = UG.ActiveRow.Cells(i).Value.ToString
        Next
        mDrSeleccionado = Nothing
        Try
            ' The current BS row is imported into an empty clone of its table, so the returned row
            ' outlives the disposal of tbBusqueda; if this fails the row stays Nothing, but the
            ' codes are still set and OK is returned.
            Dim drActual As DataRow = CType(BS.Current, DataRowView).Row
            Dim tbCopia As DataTable = drActual.Table.Clone()
            tbCopia.ImportRow(drActual)
            mDrSeleccionado = tbCopia.Rows(0)
        Catch ex As Exception

        End Try
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub RefrescarVisualizacionSegunTeclado()
        ' Keyboard mode: the footer fits the keyboard plus 50 and the buttons stack at the right.
        ' The grid font becomes 11 bold scaled by ProporcionHeight; otherwise the buttons are
        ' centred in a row and the font is 9 regular.
        If mTecladoVisible Then
            PanelPie.Height = ZTecladoTactil1.Height + 50
            FlowLayoutBotonesGral.FlowDirection = FlowDirection.TopDown
            FlowLayoutBotonesGral.Location = New Point(Me.Width - FlowLayoutBotonesGral.Width - 30, PanelPie.Height - FlowLayoutBotonesGral.Height - 50)
            UG.Font = New Font(UG.Font.FontFamily, 11.0F * ClsAutoScale.ProporcionHeight(), FontStyle.Bold, UG.Font.Unit)
            ZTecladoTactil1.Visible = True
        Else
            FlowLayoutBotonesGral.FlowDirection = FlowDirection.LeftToRight
            ' Refreshing after changing the direction lets the footer height be taken from the
            ' button panel's new height.
            FlowLayoutBotonesGral.Refresh()
            PanelPie.Height = FlowLayoutBotonesGral.Height + 20
            ZTecladoTactil1.Visible = False
            FlowLayoutBotonesGral.Location = New Point((PanelPie.Width - FlowLayoutBotonesGral.Width) \ 2, PanelPie.Height - FlowLayoutBotonesGral.Height - 10)
            UG.Font = New Font(UG.Font.FontFamily, 9.0F * ClsAutoScale.ProporcionHeight(), FontStyle.Regular)
        End If
    End Sub

    Private Sub TellaNoBotonOpcionesAvanzadas_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TellaNoBotonOpcionesAvanzadas.Click
        CtrlOpcionesAvanzadasUg1.Visible = Not CtrlOpcionesAvanzadasUg1.Visible
        ' The filter group stays visible while filters are listed, even with the options panel
        ' hidden.
        GroupBoxFiltros.Visible = CtrlOpcionesAvanzadasUg1.Visible Or ListBoxFiltros.Items.Count > 0
        If CtrlOpcionesAvanzadasUg1.Visible Then
            TellaNoBotonOpcionesAvanzadas.ForeColor = Color.Red
        Else
            TellaNoBotonOpcionesAvanzadas.ForeColor = System.Drawing.Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Texts come from Traduc by numeric id; it is called from the constructor after
    ''' InitializeComponent.
    ''' </summary>
    Protected Sub TraducirControl()
        Label2.Text = Traduc(6846) 'Campo de Búsqueda
        Me.Text = Traduc(3215) 'Consulta
        GroupBoxFiltros.Text = Traduc(6847)  'Filtros Actuales
        TellaNoBotonOpcionesAvanzadas.Text = Traduc(939)  'Opciones Avanzadas
        TipoBusqueda.Items(0).DisplayText = Traduc(1110) 'Que empiece por
        TipoBusqueda.Items(1).DisplayText = Traduc(1109) 'Que contenga
        TipoBusqueda.Items(2).DisplayText = Traduc(1108) 'Que acabe por
        cmdSalir.Text = Traduc(608) ' Salir
        cmdSeleccionar.Text = Traduc(1444) 'Seleccionar
        TellaNoBotonTecladoEnPantalla.Text = Traduc(6848) 'Teclado en Pantalla
        Label3.Text = Traduc(2618) 'Texto a buscar
    End Sub

End Class
