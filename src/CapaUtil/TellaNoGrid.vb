' Extends the Infragistics UltraGrid with helpers that set editors, input masks and layouts on
' columns, map grid rows to DataRows and move the active row. RestricIni turns on a restriction
' mode and sizes a per-band, per-column matrix of zClsRestriccion objects. RestricCol,
' RestricSintronizarConTabla and RestricActivaFiltros fill that matrix, and the overridden grid
' events read it to supply default values, choose the selected text on entering a cell, drive
' Enter, Up and Down navigation and run search or action buttons. LinEd_Activar links one band to
' a zMantenimiento object so rows can be inserted and focused by their order and group columns.
' BloquearEdicion saves the bands' Override permissions before locking them and restores them when
' cleared. Deleting rows goes through a prompt, the Bdp_PermitirBorrar event and an optional
' maintenance veto, and Dispose releases the shared editors and restriction objects.
Imports System.IO
Imports Syncfusion.Linq
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid


Public Class TellaNoGrid
    Inherits Infragistics.Win.UltraWinGrid.UltraGrid

    Const RUTA_LAYOUTS As String = "C:\mireto-net\ProyectosBase\RecursosRestyling"
    ''' <summary>
    ''' Layout files read only by the AsignarLayout setters, and only at design time when the file
    ''' exists.
    ''' </summary>
    Const RUTA_LAYOUT_EDICION As String = "C:\mireto-net\ProyectosBase\RecursosRestyling\TellanoGridEdicion.lyt"
    Const RUTA_LAYOUT_LECTURA As String = "C:\mireto-net\ProyectosBase\RecursosRestyling\TellanoGridLectura.lyt"

    ''' <summary>
    ''' Read by zControlaTeclado_Edicion: when True, Enter in an editing cell moves to the cell
    ''' below (Shift+Enter to the cell above) instead of to the next editable column.
    ''' </summary>
    Dim mArribaAbajo As Boolean
    ''' <summary>
    ''' Shared editors built lazily by AsignarFiltroSelectorColor and AsignarFiltroFechaEnBlanco.
    ''' One instance serves every column it is assigned to, and zLiberarRecursos disposes both.
    ''' </summary>
    Dim mEditorColor, mEditorFecha As EmbeddableEditorBase

    ''' <summary>
    ''' The first call builds the colour editor and its data filter, and later calls reuse that same
    ''' editor for other columns or bands. An unknown column key or band index fails in the
    ''' Infragistics collection indexer and is not caught here.
    ''' </summary>
    Public Sub AsignarFiltroSelectorColor(ByVal Columna As String, Optional ByVal Banda As Integer = 0)

        If mEditorColor Is Nothing Then
            mEditorColor = New ColorPickerEditor
            mEditorColor.DataFilter = New zFiltroGridColorPicker
        End If

        Me.DisplayLayout.Bands(Banda).Columns(Columna).Editor = mEditorColor

    End Sub

    ''' <summary>
    ''' The columns of the grid's first band.
    ''' </summary>
    <System.ComponentModel.Browsable(False)>
    Public ReadOnly Property Columns() As ColumnsCollection
        Get
            ' Covers band 0 only; columns of child bands are reached through
            ' DisplayLayout.Bands(n).
            Return Me.DisplayLayout.Bands(0).Columns
        End Get
    End Property

    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("Establece el layout de edicion por defecto de restyling al grid. El Layout se encuentra en C:\mireto-net\ProyectosBase\RecursosRestyling")>
    Public Property AsignarLayoutEdicion() As Boolean
        Get
            Return mlayoutRestylingEdicionAsignado
        End Get
        Set(ByVal value As Boolean)
            ' The flag is stored in any context, but the layout file is loaded only while the
            ' control is hosted in a designer and the file exists. At run time, setting True
            ' changes nothing but the returned value. ValueLists is the category argument given to
            ' Load.
            mlayoutRestylingEdicionAsignado = value
            If mlayoutRestylingEdicionAsignado = True Then
                If Me.DesignMode = True Then
                    If System.IO.File.Exists(RUTA_LAYOUT_EDICION) Then
                        Me.DisplayLayout.Load(RUTA_LAYOUT_EDICION, PropertyCategories.ValueLists)
                    End If
                End If
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("Establece el layout de lectura por defecto de restyling al grid. El layout se encuentra en C:\mireto-net\ProyectosBase\RecursosRestyling")>
    Public Property AsignarLayoutLectura() As Boolean
        Get
            Return mlayoutRestylingLecturaAsignado
        End Get
        Set(ByVal value As Boolean)
            ' Same design-time-only load as AsignarLayoutEdicion, but with the read layout file.
            mlayoutRestylingLecturaAsignado = value
            If mlayoutRestylingLecturaAsignado = True Then
                If Me.DesignMode Then
                    If System.IO.File.Exists(RUTA_LAYOUT_LECTURA) Then
                        Me.DisplayLayout.Load(RUTA_LAYOUT_LECTURA, PropertyCategories.ValueLists)
                    End If
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Created by RestricActivaFiltros and shared by every column that uses the alternative-code
    ''' filter; its event is relayed by the handler below.
    ''' </summary>
    Dim WithEvents mFiltroCodAlternativo As zFiltroGridCodAlternativo
    Public Event FiltrarCodigoAlternativo(ByRef CodigoFiltrar As String)

    ''' <summary>
    ''' CodigoFiltrar is passed by reference through both events, so a value written back by a
    ''' form's handler reaches the filter. Exceptions thrown by handlers are swallowed here.
    ''' </summary>
    Private Sub mFiltroCodAlternativo_FiltrarCodigoAlternativo(ByRef CodigoFiltrar As String) Handles mFiltroCodAlternativo.FiltrarCodigoAlternativo
        Try
            RaiseEvent FiltrarCodigoAlternativo(CodigoFiltrar)
        Catch ex As Exception
        End Try
    End Sub


    '''======================================================================================================
    ''' <summary>
    ''' Aplicar filtro de fecha en blanco al grid, sin incluir selector.
    ''' </summary>
    ''' <param name="Columna"></param>
    ''' <param name="Banda"></param>
    ''' <remarks></remarks>
    Public Sub AsignarFiltroFechaEnBlanco(ByVal Columna As String, Optional ByVal Banda As Integer = 0, Optional ByVal Editable As Boolean = True)
        ' Same lazy, shared-instance pattern as the colour editor: one DateTimeEditor with a
        ' zFiltroGridFecha filter serves every column it is given to.
        If mEditorFecha Is Nothing Then
            mEditorFecha = New DateTimeEditor
            mEditorFecha.DataFilter = New zFiltroGridFecha()
        End If

        Me.DisplayLayout.Bands(Banda).Columns(Columna).Editor = mEditorFecha
        ' With Editable False the column's cells are disabled. With True, whatever CellActivation
        ' the column already has is left unchanged.
        If Not Editable Then
            Me.DisplayLayout.Bands(Banda).Columns(Columna).CellActivation = Activation.Disabled
        End If
    End Sub


    ''' <summary>
    ''' Builds a mask of integer and decimal placeholders from the zDecimales counts; for example,
    ''' PrecisionUds 5 and Uds 2 give "nnnnn.nn".
    ''' </summary>
    Public Sub AsignarFormatoUnidades(ByVal Columna As String, Optional ByVal Banda As Integer = 0)
        Me.DisplayLayout.Bands(Banda).Columns(Columna).MaskInput = New String("n", zDecimales.PrecisionUds) & "." & New String("n", zDecimales.Uds)
    End Sub
    ''' <summary>
    ''' Same pattern with the price counts; PrecisionPrecio 6 and Precio 3 give "nnnnnn.nnn".
    ''' </summary>
    Public Sub AsignarFormatoPrecio(ByVal Columna As String, Optional ByVal Banda As Integer = 0)
        Me.DisplayLayout.Bands(Banda).Columns(Columna).MaskInput = New String("n", zDecimales.PrecisionPrecio) & "." & New String("n", zDecimales.Precio)
    End Sub
    ''' <summary>
    ''' The leading "-" lets the mask take a sign; PrecisionPrecio 6 and PrecioParaTotal 2 give
    ''' "-nnnnnn.nn".
    ''' </summary>
    Public Sub AsignarFormatoPrecioParaTotal(ByVal Columna As String, Optional ByVal Banda As Integer = 0)
        Me.DisplayLayout.Bands(Banda).Columns(Columna).MaskInput = "-" & New String("n", zDecimales.PrecisionPrecio) & "." & New String("n", zDecimales.PrecioParaTotal)
    End Sub

    Public Property ArribaAbajo() As Boolean
        Get
            Return mArribaAbajo
        End Get
        Set(ByVal value As Boolean)
            mArribaAbajo = value
        End Set
    End Property


    ''' <summary>
    ''' Returns Nothing when there is no active row or the row has no list object.
    ''' </summary>
    Public Function DataRowActivo() As DataRow
        Return DataRowDeLinea(Me.ActiveRow)
    End Function
    ''' <summary>
    ''' The cast expects a source whose list objects are DataRowView; any other list object makes
    ''' CType throw InvalidCastException.
    ''' </summary>
    Public Function DataRowDeLinea(ByVal uRow As Infragistics.Win.UltraWinGrid.UltraGridRow) As DataRow
        If uRow IsNot Nothing AndAlso uRow.ListObject IsNot Nothing Then
            Return CType(uRow.ListObject, DataRowView).Row
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Linear search over Me.Rows that compares DataRows by reference, so it finds the row bound to
    ''' that exact DataRow instance. It returns Nothing when no row matches, and its cost grows with
    ''' the row count.
    ''' </summary>
    Public Function LineaDeDataRow(ByVal dr As DataRow) As Infragistics.Win.UltraWinGrid.UltraGridRow
        Dim enumerador As Infragistics.Win.UltraWinGrid.RowEnumerator
        enumerador = Me.Rows.GetEnumerator
        While enumerador.MoveNext
            Dim uRow As Infragistics.Win.UltraWinGrid.UltraGridRow = enumerador.Current
            If dr Is DataRowDeLinea(uRow) Then Return uRow
        End While
        Return Nothing
    End Function

    '''======================================================================================================
    ''' <summary>Posicionarse en la linea asociada al datarow</summary>
    Public Sub SeleccionarDatarow(ByVal dr As DataRow)
        ' The previous active row loses its selection flag before the move, so only the new row
        ' ends up selected. An exception during activation is swallowed and leaves the grid as far
        ' as it got.
        Try
            Dim nLinea As Infragistics.Win.UltraWinGrid.UltraGridRow
            nLinea = Me.LineaDeDataRow(dr)
            If nLinea IsNot Nothing Then
                If Not Me.ActiveRow Is Nothing Then Me.ActiveRow.Selected = False
                Me.ActiveRow = nLinea
                Me.ActiveRow.Selected = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Colours of the basic read-only grid model.
    ''' </summary>
    Public Enum ColorLayoutGrid
        ''' <summary>
        ''' The only value; ConfigurarModeloBasico checks for it to set the active-row colour.
        ''' </summary>
        Amarillo
    End Enum

    ''' <summary>
    ''' The basic read-only model: rows are not added, deleted or edited, a click selects the row and
    ''' the active row shows in the colour given.
    ''' </summary>
    Public Sub ConfigurarModeloBasico(ByVal Color As ColorLayoutGrid)
        DisplayLayout.Override.AllowAddNew = AllowAddNew.No
        DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        DisplayLayout.Override.CellClickAction = CellClickAction.RowSelect
        ' Any other value leaves ActiveRowAppearance as it was.
        If Color = ColorLayoutGrid.Amarillo Then DisplayLayout.Override.ActiveRowAppearance.BackColor = System.Drawing.Color.LightYellow
    End Sub

    ''' <summary>
    ''' Mostrar grid para que se vean empezando por la primera fila
    ''' </summary>
    Public Sub MostrarPrimeraLinea()
        ' The previous active row is always deselected, but a new row is activated only when more
        ' than one row is visible; with exactly one visible row, nothing becomes active.
        If Not Me.ActiveRow Is Nothing Then Me.ActiveRow.Selected = False
        If Me.Rows.VisibleRowCount > 1 Then
            Me.ActiveRow = Me.Rows.GetRowAtVisibleIndex(0)
        End If
    End Sub

    ''' <summary>
    ''' Mostrar grid para que se vean hasta la última fila
    ''' </summary>
    Public Sub MostrarUltimaLinea()
        ' zDameBase gives 1 when adding rows is allowed, and that many rows at the end of the
        ' visible list are skipped. For example, 6 visible rows activate visible index 4 with Base
        ' 1, or index 5 with Base 0. Nothing is activated unless the visible count exceeds Base.
        Dim Base As Integer = zDameBase()
        If Not Me.ActiveRow Is Nothing Then Me.ActiveRow.Selected = False
        If Me.Rows.VisibleRowCount > Base Then
            Me.ActiveRow = Me.Rows.GetRowAtVisibleIndex(Me.Rows.VisibleRowCount - Base - 1)
        End If
    End Sub

    ''' <summary>
    ''' Unlike MostrarPrimeraLinea, this also marks the row selected, and it works with a single
    ''' visible row when Base is 0.
    ''' </summary>
    Public Sub SeleccionarFilaInicio()
        Dim Base As Integer = zDameBase()
        If Not Me.ActiveRow Is Nothing Then
            Me.ActiveRow.Selected = False
        End If
        If Me.Rows.VisibleRowCount > Base Then
            Me.ActiveRow = Me.Rows.GetRowAtVisibleIndex(0)
            Me.ActiveRow.Selected = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the same end index as MostrarUltimaLinea (VisibleRowCount - Base - 1), but also selects
    ''' the row.
    ''' </summary>
    Public Sub SeleccionarFilaFinal()
        Dim Base As Integer = zDameBase()
        If Not Me.ActiveRow Is Nothing Then
            Me.ActiveRow.Selected = False
        End If
        If Me.Rows.VisibleRowCount > Base Then
            Me.ActiveRow = Me.Rows.GetRowAtVisibleIndex(Me.Rows.VisibleRowCount - Base - 1)
            Me.ActiveRow.Selected = True
        End If
    End Sub
    ''' <summary>
    ''' Puntero is a visible index, and the default -1 means the active row's own index; with no
    ''' active row the call falls back to SeleccionarFilaInicio. Puntero 3 activates visible index
    ''' 2, while Puntero 0 re-activates and re-selects row 0, so the cursor stays on the top row.
    ''' </summary>
    Public Sub SeleccionarFilaAnterior(Optional ByVal Puntero As Integer = -1)
        Dim Base As Integer = zDameBase()
        If Puntero < 0 AndAlso Me.ActiveRow IsNot Nothing Then Puntero = Me.ActiveRow.VisibleIndex
        If Puntero < 0 Then
            Me.SeleccionarFilaInicio()
            Exit Sub
        End If

        If Me.ActiveRow IsNot Nothing Then Me.ActiveRow.Selected = False

        If Puntero > 0 Then
            Me.ActiveRow = Me.Rows.GetRowAtVisibleIndex(Puntero - 1)
            Me.ActiveRow.Selected = True
        End If
        If Puntero = 0 AndAlso Me.Rows.VisibleRowCount > Base Then
            Me.ActiveRow = Me.Rows.GetRowAtVisibleIndex(0)
            Me.ActiveRow.Selected = True
        End If
    End Sub
    ''' <summary>
    ''' Mirror of SeleccionarFilaAnterior going downwards, falling back to SeleccionarFilaFinal. The
    ''' row moves only while Puntero is below VisibleRowCount - Base - 1: with 6 visible rows and
    ''' Base 1, Puntero 3 moves to 4 and Puntero 4 stays. The active row is re-selected afterwards
    ''' whether or not it moved.
    ''' </summary>
    Public Sub SeleccionarFilaSiguiente(Optional ByVal Puntero As Integer = -1)
        Dim Base As Integer = zDameBase()
        If Puntero < 0 AndAlso Me.ActiveRow IsNot Nothing Then Puntero = Me.ActiveRow.VisibleIndex
        If Puntero < 0 Then
            Me.SeleccionarFilaFinal()
            Exit Sub
        End If

        If Me.ActiveRow IsNot Nothing Then Me.ActiveRow.Selected = False

        If Puntero < Me.Rows.VisibleRowCount - Base - 1 Then
            Me.ActiveRow = Me.Rows.GetRowAtVisibleIndex(Puntero + 1)
        End If

        If Me.ActiveRow IsNot Nothing Then Me.ActiveRow.Selected = True
    End Sub

    ''' <summary>
    ''' Gives the number of trailing visible rows the navigation methods leave out. It is 0 when the
    ''' layout-level or band 0 AllowAddNew is No, or when both are Default. Any other combination,
    ''' such as Yes at either level with the other at Default, gives 1.
    ''' </summary>
    Private Function zDameBase() As Integer
        If Me.DisplayLayout.Override.AllowAddNew = AllowAddNew.No Then
            Return 0
        ElseIf Me.DisplayLayout.Bands(0).Override.AllowAddNew = AllowAddNew.No Then
            Return 0
        ElseIf Me.DisplayLayout.Override.AllowAddNew = AllowAddNew.Default AndAlso Me.DisplayLayout.Bands(0).Override.AllowAddNew = AllowAddNew.Default Then
            Return 0
        Else
            Return 1
        End If
    End Function

#Region " Lineas Ordenadas Drag And Drop "

    ''' <summary>
    ''' State set by LinEd_Activar. mLinEdActiva gates the other LinEd_ methods, and mLinEdBanda is
    ''' the only band whose rows they handle. mLinEdMto and mLinEdnTabla name the maintenance object
    ''' and table that supply the order and group column names.
    ''' </summary>
    Dim mLinEdActiva As Boolean
    Dim mLinEdBanda As Integer
    Dim mLinEdnTabla As Integer
    Dim mLinEdMto As zMantenimiento

    ''' <summary>
    ''' Must run before the other LinEd_ methods, which return at once while mLinEdActiva is False.
    ''' The column names go to Mto.LinOrden_Activa and are later read back through LinOrden and
    ''' LinOrdenGrupo. BloquearEdicionManual turns off AllowAddNew and AllowDelete on that band.
    ''' </summary>
    Public Sub LinEd_Activar(ByVal Banda As Integer, ByVal Mto As zMantenimiento, ByVal nTabla As Integer, ByVal sColGrupo As String, ByVal sColPosicion As String, ByVal BloquearEdicionManual As Boolean)
        mLinEdActiva = True
        mLinEdBanda = Banda
        mLinEdMto = Mto
        mLinEdMto.LinOrden_Activa(nTabla, sColPosicion, sColGrupo)
        mLinEdnTabla = nTabla
        If BloquearEdicionManual Then
            Me.DisplayLayout.Bands(Banda).Override.AllowAddNew = AllowAddNew.No
            Me.DisplayLayout.Bands(Banda).Override.AllowDelete = DefaultableBoolean.False
        End If
    End Sub

    ''' <summary>
    ''' Si la línea tiene grupo se incluye una nueva línea antes de la ACTIVA
    ''' </summary>
    Public Sub LinEd_InsertarAntesFilaActiva()
        LinEd_InsertarAntes(Me.ActiveRow)
    End Sub

    ''' <summary>
    ''' Si la línea tiene grupo se incluye una nueva línea antes de la línea pasada
    ''' </summary>
    ''' <param name="uRow"></param>
    Public Sub LinEd_InsertarAntes(ByVal uRow As Infragistics.Win.UltraWinGrid.UltraGridRow)
        ' Calls for no row, or for a row outside the linked band, are ignored.
        If mLinEdActiva = False Then Exit Sub
        If uRow Is Nothing Then Exit Sub
        If uRow.Band.Index <> mLinEdBanda Then Exit Sub

        Dim nGrupo As Integer = 0
        Dim Orden As Integer = 0
        Dim dr As DataRow
        Dim sColOrden As String = mLinEdMto.LinOrden(mLinEdnTabla)
        Dim sColGrupo As String = mLinEdMto.LinOrdenGrupo(mLinEdnTabla)
        ' A hidden row contributes no values: group and order stay 0, and an order of 0 is raised
        ' to 1 before inserting.
        If uRow.Hidden = False Then
            dr = Me.DataRowDeLinea(uRow)
            If sColGrupo <> "" Then nGrupo = dr.Item(sColGrupo)
            Orden = dr.Item(sColOrden)
        End If

        ' When a group column is configured, insertion needs a row with a non-zero group; without
        ' a group column it goes ahead. For example, a row with group 2 and order 4 inserts at
        ' group 2, order 4, which places the new row before it.
        If sColGrupo = "" OrElse nGrupo <> 0 Then
            If Orden = 0 Then Orden = 1
            LinEd_InsertarPorOrdenGrupo(Orden, nGrupo)
        End If
    End Sub

    ''' <summary>
    ''' Si la línea tiene grupo se incluye una nueva línea DESPUES de la línea pasada
    ''' </summary>
    ''' <param name="uRow"></param>
    Public Sub LinEd_InsertarDespues(ByVal uRow As Infragistics.Win.UltraWinGrid.UltraGridRow)
        ' Same checks as LinEd_InsertarAntes, but the order used is the row's order plus one:
        ' group 2, order 4 inserts at group 2, order 5. A hidden row gives order 0, which becomes
        ' 1.
        If mLinEdActiva = False Then Exit Sub
        If uRow Is Nothing Then Exit Sub
        If uRow.Band.Index <> mLinEdBanda Then Exit Sub
        Dim nGrupo, Orden As Integer
        Dim dr As DataRow
        Dim sColOrden As String = mLinEdMto.LinOrden(mLinEdnTabla)
        Dim sColGrupo As String = mLinEdMto.LinOrdenGrupo(mLinEdnTabla)

        If uRow.Hidden = False Then
            dr = Me.DataRowDeLinea(uRow)
            If sColGrupo <> "" Then nGrupo = dr.Item(sColGrupo)
            Orden = CInt(dr.Item(sColOrden)) + 1
        End If

        If sColGrupo = "" OrElse nGrupo <> 0 Then
            If Orden = 0 Then Orden = 1
            LinEd_InsertarPorOrdenGrupo(Orden, nGrupo)
        End If
    End Sub

    ''' <summary>
    ''' Clears the band's sorting, then calls SalirModoEdicion, which commits the current cell and
    ''' runs the row default check, before a new row is added. The order and group then go with the
    ''' table index to LinOrden_Insercion. Finally, LinEd_EnfocaLineaGrid looks for the row now
    ''' holding that group and order and enters edit mode on it.
    ''' </summary>
    Public Sub LinEd_InsertarPorOrdenGrupo(ByVal Orden As Integer, Optional ByVal Grupo As Integer = 0)
        If mLinEdActiva = False Then Exit Sub
        Me.DisplayLayout.Bands(mLinEdBanda).ResetSortedColumns()

        Me.SalirModoEdicion()
        Me.PerformAction(UltraGridAction.FirstCellInGrid)
        Me.PerformAction(UltraGridAction.AddNewRow)

        mLinEdMto.LinOrden_Insercion(mLinEdnTabla, Orden, Grupo)
        LinEd_EnfocaLineaGrid(Grupo, Orden, True)
    End Sub

    ''' <summary>
    ''' Searches the rows from zLinEd_ListaUltraRows for the first one whose group and order equal
    ''' the arguments. Without a group column nGrupo stays 0, so only Grupo 0 can match. On a match,
    ''' edit mode is left, the grid takes focus, and DoEvents lets pending window messages run
    ''' before the row is activated. The cell is then placed with the same FirstCellInGrid and
    ''' PrevCellByTabAcrossRows pair the Space key uses, and edit mode is entered when Editar is set
    ''' and the cell allows it.
    ''' </summary>
    Public Sub LinEd_EnfocaLineaGrid(ByVal Grupo As Integer, ByVal Orden As Integer, Optional ByVal Editar As Boolean = True)
        If mLinEdActiva = False Then Exit Sub
        Dim nOrden, nGrupo As Integer
        Dim dr As DataRow
        Dim sColOrden As String = mLinEdMto.LinOrden(mLinEdnTabla)
        Dim sColGrupo As String = mLinEdMto.LinOrdenGrupo(mLinEdnTabla)

        Dim ListaUltraRows As Infragistics.Win.UltraWinGrid.RowsCollection = zLinEd_ListaUltraRows()
        If ListaUltraRows Is Nothing Then Exit Sub

        Dim ulW As Infragistics.Win.UltraWinGrid.UltraGridRow
        Dim enumerador As Infragistics.Win.UltraWinGrid.RowEnumerator
        enumerador = ListaUltraRows.GetEnumerator()
        While enumerador.MoveNext()
            ulW = enumerador.Current
            dr = Me.DataRowDeLinea(ulW)
            If sColGrupo <> "" Then nGrupo = dr.Item(sColGrupo)

            nOrden = dr.Item(sColOrden)
            If nGrupo = Grupo And nOrden = Orden Then
                Me.PerformAction(UltraGridAction.ExitEditMode)
                Me.Focus()
                Application.DoEvents()
                ulW.Activate()
                Me.PerformAction(UltraGridAction.FirstCellInGrid)
                Me.PerformAction(UltraGridAction.PrevCellByTabAcrossRows)
                If Editar Then
                    If Not Me.ActiveCell Is Nothing AndAlso Me.ActiveCell.CanEnterEditMode Then Me.PerformAction(UltraGridAction.EnterEditMode)
                End If
                Exit While
            End If
        End While

    End Sub
    ''' <summary>
    ''' Overload for tables without a group column, using group 0.
    ''' </summary>
    Public Sub LinEd_EnfocaLineaGrid(ByVal Orden As Integer, Optional ByVal Editar As Boolean = True)
        LinEd_EnfocaLineaGrid(0, Orden, Editar)
    End Sub

    ''' <summary>
    ''' A Grupo above 0 shows only the rows of that group, Grupo 0 shows every row, and a negative
    ''' Grupo hides every row. The method walks Me.Rows and reads the group column unconditionally,
    ''' so a group column must have been configured.
    ''' </summary>
    Public Sub LinEd_MostrarGrupo(ByVal Grupo As Integer)
        Dim nGrupo As Integer
        Dim ulW As UltraGridRow
        Dim enumerador As RowEnumerator
        If mLinEdActiva = False Then Exit Sub
        Dim sColGrupo As String = mLinEdMto.LinOrdenGrupo(mLinEdnTabla)

        enumerador = Me.Rows.GetEnumerator()
        While enumerador.MoveNext()
            ulW = enumerador.Current
            nGrupo = Me.DataRowDeLinea(ulW).Item(sColGrupo)
            If Grupo > 0 Then
                If Grupo = nGrupo Then
                    ulW.Hidden = False
                Else
                    ulW.Hidden = True
                End If
            Else
                If Grupo = 0 Then
                    ulW.Hidden = False
                Else
                    ulW.Hidden = True
                End If
            End If
        End While
    End Sub

    ''' <summary>
    ''' Band 0 yields the top-level rows. Band 1 yields the siblings of the active row under its
    ''' parent, so focusing in band 1 needs an active row in that band. Any other band, or a missing
    ''' active or parent row, gives Nothing, and LinEd_EnfocaLineaGrid then does nothing.
    ''' </summary>
    Private Function zLinEd_ListaUltraRows() As Infragistics.Win.UltraWinGrid.RowsCollection
        If mLinEdBanda = 0 Then
            Return Me.Rows

        ElseIf mLinEdBanda = 1 Then
            If Me.ActiveRow Is Nothing Then
                Return Nothing
            ElseIf Me.ActiveRow.Band.Index <> mLinEdBanda Then
                Return Nothing
            ElseIf Me.ActiveRow.ParentRow Is Nothing Then
                Return Nothing
            Else
                Return Me.ActiveRow.ParentRow.ChildBands(0).Rows
            End If
        Else
            Return Nothing
        End If
    End Function

#End Region

#Region " BloquearEdicion * "
    ''' <summary>
    ''' Only an actual change does anything, so a second True cannot overwrite the saved permissions
    ''' with the already locked ones. Saving runs before locking so that the stored values are those
    ''' in force before the lock.
    ''' </summary>
    Dim mBloquearEdicion As Boolean
    Public Property BloquearEdicion() As Boolean
        Get
            Return mBloquearEdicion
        End Get
        Set(ByVal value As Boolean)
            If value <> mBloquearEdicion Then
                mBloquearEdicion = value
                If value Then
                    zGuardarEstadoBandas()
                    zBloqueaBandas()
                Else
                    zRecuperarEstadoBandas()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Applies zBloqueaBanda to each band present now; bands added later are not locked.
    ''' </summary>
    Private Sub zBloqueaBandas()
        Dim enumerador As Infragistics.Win.UltraWinGrid.BandEnumerator
        enumerador = Me.DisplayLayout.Bands.GetEnumerator()
        While enumerador.MoveNext()
            zBloqueaBanda(enumerador.Current)
        End While
    End Sub
    Private Sub zGuardarEstadoBandas()
        Dim enumerador As Infragistics.Win.UltraWinGrid.BandEnumerator
        enumerador = Me.DisplayLayout.Bands.GetEnumerator()
        While enumerador.MoveNext()
            zGuardarEstadoUnaBanda(enumerador.Current)
        End While
    End Sub
    Private Sub zRecuperarEstadoBandas()
        Dim enumerador As Infragistics.Win.UltraWinGrid.BandEnumerator
        enumerador = Me.DisplayLayout.Bands.GetEnumerator()
        While enumerador.MoveNext()
            zRecuperarEstadoUnaBanda(enumerador.Current)
        End While
    End Sub

    ''' <summary>
    ''' Sets each listed Override permission to its most restrictive value. AllowColSizing and
    ''' AllowColSwapping are saved and restored but not changed here.
    ''' </summary>
    Private Sub zBloqueaBanda(ByVal Banda As Infragistics.Win.UltraWinGrid.UltraGridBand)
        With Banda.Override
            .AllowAddNew = AllowAddNew.No
            .AllowColMoving = AllowColMoving.NotAllowed
            .AllowDelete = DefaultableBoolean.False
            .AllowGroupBy = DefaultableBoolean.False
            .AllowGroupMoving = AllowGroupMoving.NotAllowed
            .AllowGroupSwapping = AllowGroupSwapping.NotAllowed
            .AllowMultiCellOperations = AllowMultiCellOperation.None
            .AllowRowFiltering = DefaultableBoolean.False
            .AllowRowLayoutCellSizing = RowLayoutSizing.None
            .AllowRowLayoutCellSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
            .AllowRowLayoutColMoving = Infragistics.Win.Layout.GridBagLayoutAllowMoving.None
            .AllowRowLayoutLabelSizing = RowLayoutSizing.None
            .AllowRowLayoutLabelSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
            .AllowRowSummaries = AllowRowSummaries.False
            .AllowUpdate = DefaultableBoolean.False
        End With
    End Sub

    ''' <summary>
    ''' Holds one slot per band index from 0 to 10, each an array of 17 Override values stored as
    ''' their enum integers. A slot is allocated the first time its band is saved and reused
    ''' afterwards. Bands with a higher index are skipped by both save and restore.
    ''' </summary>
    Dim mEstadoBandas(10)() As Integer
    Private Sub zGuardarEstadoUnaBanda(ByVal Banda As Infragistics.Win.UltraWinGrid.UltraGridBand)
        Dim nBanda As Integer = Banda.Index
        If nBanda > mEstadoBandas.GetUpperBound(0) Then Exit Sub

        If mEstadoBandas(nBanda) Is Nothing Then ReDim mEstadoBandas(nBanda)(16)

        Dim nMaq As Integer() = mEstadoBandas(nBanda)
        With Banda.Override
            ' These indexes must match zRecuperarEstadoUnaBanda one for one, because the values
            ' are stored by position only.
            nMaq(0) = .AllowAddNew
            nMaq(1) = .AllowColMoving
            nMaq(2) = .AllowColSizing
            nMaq(3) = .AllowColSwapping
            nMaq(4) = .AllowDelete
            nMaq(5) = .AllowGroupBy
            nMaq(6) = .AllowGroupMoving
            nMaq(7) = .AllowGroupSwapping
            nMaq(8) = .AllowMultiCellOperations
            nMaq(9) = .AllowRowFiltering
            nMaq(10) = .AllowRowLayoutCellSizing
            nMaq(11) = .AllowRowLayoutCellSpanSizing
            nMaq(12) = .AllowRowLayoutColMoving
            nMaq(13) = .AllowRowLayoutLabelSizing
            nMaq(14) = .AllowRowLayoutLabelSpanSizing
            nMaq(15) = .AllowRowSummaries
            nMaq(16) = .AllowUpdate
        End With
    End Sub


    Private Sub zRecuperarEstadoUnaBanda(ByVal Banda As Infragistics.Win.UltraWinGrid.UltraGridBand)
        Dim nBanda As Integer = Banda.Index
        If nBanda > mEstadoBandas.GetUpperBound(0) Then Exit Sub
        ' A band that was never saved, for example one added after locking, is left as it is.
        If mEstadoBandas(nBanda) Is Nothing Then Exit Sub

        Dim nMaq() As Integer
        nMaq = mEstadoBandas(nBanda)

        With Banda.Override
            ' Each stored integer goes back to its Override enum type by implicit conversion.
            .AllowAddNew = nMaq(0)
            .AllowColMoving = nMaq(1)
            .AllowColSizing = nMaq(2)
            .AllowColSwapping = nMaq(3)
            .AllowDelete = nMaq(4)
            .AllowGroupBy = nMaq(5)
            .AllowGroupMoving = nMaq(6)
            .AllowGroupSwapping = nMaq(7)
            .AllowMultiCellOperations = nMaq(8)
            .AllowRowFiltering = nMaq(9)
            .AllowRowLayoutCellSizing = nMaq(10)
            .AllowRowLayoutCellSpanSizing = nMaq(11)
            .AllowRowLayoutColMoving = nMaq(12)
            .AllowRowLayoutLabelSizing = nMaq(13)
            .AllowRowLayoutLabelSpanSizing = nMaq(14)
            .AllowRowSummaries = nMaq(15)
            .AllowUpdate = nMaq(16)
        End With

    End Sub
#End Region

#Region " Gestión de Restricciones "
    ''' <summary>
    ''' Set by RestricIni; while it is False, the overridden grid events skip all restriction
    ''' handling.
    ''' </summary>
    Dim mGestionRestric As Boolean
    ''' <summary>
    ''' Grid-level restriction set by RestricIni; zControlaVisualizacionFocoAlEntrarEditar does
    ''' nothing while it is Nothing.
    ''' </summary>
    Dim mRx As zClsRestriccion
    ''' <summary>
    ''' Per-column restrictions indexed by band, then by column index, sized by
    ''' zRestricDimensionaMatriz from the layout as it is when RestricIni runs.
    ''' </summary>
    Dim mRxCol()() As zClsRestriccion
    ''' <summary>
    ''' When True, RestricSintronizarConTabla also covers hidden columns and columns whose
    ''' restriction has ColumnaVisible False.
    ''' </summary>
    Public IgnorarOptimizacionRestriccionesColumnasOcultas As Boolean
    ''' <summary>
    ''' When True, zControlaValoresPorDefectoDeLinea does not discard rows that have no visible
    ''' values.
    ''' </summary>
    Public IgnorarDescartadoLineas As Boolean

    Public Function Restric() As zClsRestriccion
        Return mRx
    End Function
    ''' <summary>
    ''' Call this after the grid's bands and columns exist, because the restriction matrix is sized
    ''' from them here and the other Restric methods index into it. With the default Tr and no xR, a
    ''' new zClsRestriccion is built; with Ninguna and no xR, the grid-level restriction stays
    ''' Nothing. UpdateMode OnUpdate leaves committing rows to explicit UpdateData calls.
    ''' </summary>
    Public Sub RestricIni(ByVal ColorFoco As System.Drawing.Color, Optional ByVal Tr As zModTipos.TipoRes = zModTipos.TipoRes.GridEditable, Optional ByVal xR As zClsRestriccion = Nothing)
        mGestionRestric = True

        If Tr <> zModTipos.TipoRes.Ninguna And xR Is Nothing Then xR = New zClsRestriccion(Tr)
        mRx = xR

        Me.UpdateMode = UpdateMode.OnUpdate
        With Me.DisplayLayout.Appearance
            ' A base border colour with ARGB value 0 is replaced by white; any other colour is
            ' kept.
            If .BorderColor3DBase.ToArgb = 0 Then .BorderColor3DBase = Color.White
        End With

        With Me.DisplayLayout.Override
            .EditCellAppearance.BackColor = ColorFoco
            .EditCellAppearance.ForeColor = Color.Black
        End With

        zMapeadoTeclasUltraGrid()
        zRestricDimensionaMatriz()
    End Sub
    ''' <summary>
    ''' Overload for band 0.
    ''' </summary>
    Public Sub RestricCol(ByVal Key As String, Optional ByVal Tr As zModTipos.TipoRes = zModTipos.TipoRes.Ninguna, Optional ByVal ValorDefecto As Object = Nothing, Optional ByVal xR As zClsRestriccion = Nothing)
        RestricCol(0, Key, Tr, ValorDefecto, xR)
    End Sub
    ''' <summary>
    ''' A restriction object is created when Tr is not Ninguna, or when a default value is given
    ''' even with Tr Ninguna. The column is found by Key: an unknown key leaves the matrix
    ''' unchanged, while a Nothing xR clears any existing entry. Before RestricIni the matrix does
    ''' not exist, and the assignment throws.
    ''' </summary>
    Public Sub RestricCol(ByVal Banda As Integer, ByVal Key As String, Optional ByVal Tr As zModTipos.TipoRes = zModTipos.TipoRes.Ninguna, Optional ByVal ValorDefecto As Object = Nothing, Optional ByVal xR As zClsRestriccion = Nothing)
        If Tr <> zModTipos.TipoRes.Ninguna And xR Is Nothing Then xR = New zClsRestriccion(Tr)
        If Not ValorDefecto Is Nothing Then
            If xR Is Nothing Then xR = New zClsRestriccion(Tr)
            xR.ValorPorDefecto = ValorDefecto
        End If

        Dim i As Integer
        Dim nCol As Integer = -1
        For i = 0 To Me.DisplayLayout.Bands(Banda).Columns.Count - 1
            If Key = Me.DisplayLayout.Bands(Banda).Columns.Item(i).Key Then
                nCol = i
                Exit For
            End If
        Next
        If nCol < 0 Then Exit Sub

        mRxCol(Banda)(nCol) = xR
    End Sub


    ''' <summary>
    ''' An empty table name does nothing. Columns are processed when they are visible and not marked
    ''' ColumnaVisible False, or always when IgnorarOptimizacionRestriccionesColumnasOcultas is set.
    ''' For each, zClsAplicacion.Sql.PropiedadesCampoBD_Activas is asked about the table and column
    ''' key. On True it either creates a restriction from the table and column or syncs the existing
    ''' one through InfoBD_Sincronizar. Columns without a key are skipped.
    ''' </summary>
    Public Sub RestricSintronizarConTabla(ByVal TablaGrid As String)
        If TablaGrid = "" Then Exit Sub

        Dim i, nb As Integer
        Dim xR As zClsRestriccion
        Dim sCol As String
        For nb = 0 To Me.DisplayLayout.Bands.Count - 1
            For i = 0 To Me.DisplayLayout.Bands(nb).Columns.Count - 1
                xR = mRxCol(nb)(i)
                If IgnorarOptimizacionRestriccionesColumnasOcultas _
                OrElse ((xR Is Nothing OrElse xR.ColumnaVisible) AndAlso Me.DisplayLayout.Bands(nb).Columns(i).Hidden = False) Then
                    sCol = Me.DisplayLayout.Bands(nb).Columns.Item(i).Key
                    If Not sCol Is Nothing AndAlso sCol <> "" Then
                        If zClsAplicacion.Sql.PropiedadesCampoBD_Activas(TablaGrid, sCol) Then
                            If xR Is Nothing Then
                                mRxCol(nb)(i) = New zClsRestriccion(TablaGrid, sCol)
                                ' A restriction created for a hidden column is marked not visible,
                                ' so a later pass without the ignore flag skips it.
                                If IgnorarOptimizacionRestriccionesColumnasOcultas AndAlso Me.DisplayLayout.Bands(nb).Columns(i).Hidden Then mRxCol(nb)(i).ColumnaVisible = False
                            Else
                                xR.InfoBD_Sincronizar(TablaGrid, sCol, Nothing)
                            End If
                        End If
                    End If
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Puts the alternative-code filter (mFiltroCodAlternativo) on the columns whose restriction asks
    ''' for it: the column Key, or every such column when Key is "". Written from its caller
    ''' (zClsFoco).
    ''' </summary>
    Public Sub RestricActivaFiltros(ByVal Key As String)
        ' Each matching column gets its own EditorWithText, but all of them share one filter
        ' object built with the Precision of the first matching column. Later calls reuse that
        ' filter whatever their own Precision is.
        For b As Integer = 0 To Me.DisplayLayout.Bands.Count - 1
            For Each col As UltraGridColumn In Me.DisplayLayout.Bands(b).Columns
                If Key <> "" AndAlso col.Key <> Key Then Continue For
                Dim xR As zClsRestriccion = zRestricBuscar(col.Key, b)
                If xR Is Nothing OrElse Not xR.FiltroCodigosAlternativos Then Continue For
                If mFiltroCodAlternativo Is Nothing Then mFiltroCodAlternativo = New zFiltroGridCodAlternativo(xR.Precision)
                Dim ed As New Infragistics.Win.EditorWithText
                ed.DataFilter = mFiltroCodAlternativo
                col.Editor = ed
            Next
        Next
    End Sub

    ''' <summary>
    ''' Resolves the key to the column's index in the band and returns that slot. It returns Nothing
    ''' when the matrix is not built yet, the key is unknown, or the index lies past the band's row
    ''' in the matrix.
    ''' </summary>
    Private Function zRestricBuscar(ByVal Key As String, ByVal Banda As Integer) As zClsRestriccion
        If mRxCol Is Nothing Then Return Nothing
        Dim nCol As Integer = -1
        Dim i As Integer
        For i = 0 To Me.DisplayLayout.Bands(Banda).Columns.Count - 1
            If Key = Me.DisplayLayout.Bands(Banda).Columns.Item(i).Key Then
                nCol = i
                Exit For
            End If
        Next
        If nCol < 0 OrElse nCol > mRxCol(Banda).GetUpperBound(0) Then Return Nothing
        Return mRxCol(Banda)(nCol)
    End Function

    ''' <summary>
    ''' ReDim with the column count gives each band Columns.Count + 1 slots, indexes 0 to Count. Any
    ''' existing restrictions are discarded, so calling RestricIni again drops earlier RestricCol
    ''' settings.
    ''' </summary>
    Private Sub zRestricDimensionaMatriz()
        Dim nBanda, nB As Integer
        nBanda = Me.DisplayLayout.Bands.Count - 1
        ReDim mRxCol(nBanda)
        For nB = 0 To nBanda
            ReDim mRxCol(nB)(Me.DisplayLayout.Bands(nB).Columns.Count)
        Next
    End Sub

    Private Sub zMapeadoTeclasUltraGrid()
    End Sub

    ''' <summary>
    ''' Commits the current cell, then runs the row-level default check; exceptions from either step
    ''' are swallowed.
    ''' </summary>
    Public Sub SalirModoEdicion()
        Try
            Me.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode)
            ControlaValoresPorDefectoDeLinea()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Guards against re-entry. The row check cancels updates, deletes rows, calls UpdateData and
    ''' sets cell values, which all raise grid events, and OnBeforeRowDeactivate calls this method.
    ''' The flag is reset after the Try block, so an exception still clears it.
    ''' </summary>
    Dim mAntirecusionCVDDL As Boolean
    Public Sub ControlaValoresPorDefectoDeLinea()
        If mAntirecusionCVDDL Then Exit Sub
        mAntirecusionCVDDL = True
        Try
            If mGestionRestric = False Then Exit Try
            zControlaValoresPorDefectoDeLinea()
        Catch ex As Exception
        End Try
        mAntirecusionCVDDL = False
    End Sub

    ''' <summary>
    ''' Decides whether the active row is kept or discarded, and fills defaults if it is kept. With
    ''' a disabled grid or no active row, nothing happens.
    ''' </summary>
    Private Sub zControlaValoresPorDefectoDeLinea()
        If Me.Enabled = False Then Exit Sub
        Dim ActiveRow As Infragistics.Win.UltraWinGrid.UltraGridRow = Me.ActiveRow
        If ActiveRow Is Nothing Then Exit Sub
        Dim dr As DataRow = DataRowActivo()


        Dim i As Integer
        Dim xR As zClsRestriccion
        Dim NoTieneValores As Boolean = False


        ' Scans the visible cells in order. The first cell with a non-empty value ends the scan
        ' with NoTieneValores False; otherwise the flag becomes True once a visible cell has been
        ' seen. A row with no visible columns keeps False.
        If IgnorarDescartadoLineas = False Then
            'Si solo hay valores por defecto automaticamente, cancelamos la edición
            For i = 0 To ActiveRow.Cells.Count - 1
                With ActiveRow.Cells(i)
                    If .Column.Hidden = False Then
                        If Not .Value Is DBNull.Value AndAlso Not .Value Is "" Then
                            NoTieneValores = False
                            Exit For 'Si hay un valor la línea es válida y salimos controlando que no existen mas valores 
                        End If
                        NoTieneValores = True 'Como no hay valores es posible que la línea no sea válida
                    End If
                End With
            Next

            ' A row that has values but no DataRow behind it is also treated as discardable.
            If NoTieneValores = False AndAlso dr Is Nothing Then NoTieneValores = True 'Si NO tiene valores y no existe, es claro que se puede descartar la linea
            ' Discarding cancels the pending row edit and deletes the DataRow if one exists.
            ' Errors are swallowed, and the method returns without applying defaults.
            If NoTieneValores Then 'De esta manera entramos por aquí si no tiene valores y puede a ver existido, o si no tiene valores y ya fue borrada
                Try
                    If Not ActiveRow Is Nothing Then ActiveRow.CancelUpdate()
                    If Not dr Is Nothing Then dr.Delete()
                Catch ex As Exception
                End Try
                Exit Sub
            End If
        End If

        'Ya existe una linea con valores que no se puede descartar, vemos que se hace

        Me.UpdateData()

        ' After UpdateData, each empty cell (Nothing, empty text or DBNull) whose column
        ' restriction has a ValorPorDefecto receives that default. If no row is active after the
        ' update, the first visible row is activated, but only when more than one row is visible.
        If Not Me.ActiveRow Is Nothing Then
            Dim nBanda As Integer = Me.ActiveRow.Band.Index
            For Each Cell As UltraGridCell In Me.ActiveRow.Cells
                xR = zRestricBuscar(Cell.Column.Key, nBanda)
                If Not xR Is Nothing AndAlso Not xR.ValorPorDefecto Is Nothing Then
                    If Cell.Value Is Nothing OrElse Cell.Value.ToString = "" OrElse Cell.Value.GetType Is GetType(DBNull) Then
                        Cell.Value = xR.ValorPorDefecto
                    End If
                End If
            Next
        Else
            If Me.Rows.VisibleRowCount > 1 Then
                Me.ActiveRow = Me.Rows.GetRowAtVisibleIndex(0)
            End If
        End If


    End Sub

    ''' <summary>
    ''' Runs before a cell leaves edit mode. With empty raw text (mask literals excluded), the
    ''' restriction's default is written. For EsDatetime columns shown as FechaCorta, the editor's
    ''' current text and a one-space separator string go to zFecha.FechaSemiEditada. When that
    ''' returns True, the editor value becomes zFecha.FechaRellenada of the same text, and failures
    ''' there are swallowed.
    ''' </summary>
    Private Sub zControlaValoresPorDefectoDeCampo(ByVal e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs)
        If Me.Enabled = False OrElse Me.ActiveCell Is Nothing Then Exit Sub

        Dim xR As zClsRestriccion
        xR = zRestricBuscar(Me.ActiveCell.Column.Key, Me.ActiveCell.Band.Index)
        If xR Is Nothing OrElse xR.ValorPorDefecto Is Nothing OrElse Me.ActiveCell.Disposed Then Exit Sub

        If Me.ActiveCell.GetText(Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw) = "" Then
            Me.ActiveCell.Value = xR.ValorPorDefecto
        End If

        If xR.EsDatetime AndAlso xR.MostrarFechaComo = zFecha.TipoFecha.FechaCorta Then
            Try
                Dim d As DateTimeEditor
                d = Me.ActiveCell.EditorResolved
                Dim s As String = d.CurrentEditText
                Dim Separadores As String = " "
                If zFecha.FechaSemiEditada(s, Separadores) Then d.Value = zFecha.FechaRellenada(s, Separadores)
            Catch ex As Exception
            End Try
        End If

    End Sub
#End Region


    ''' <summary>
    ''' F11 and Space are acted on only when _PuedoIntentarAddEditarCeldaPorCodigo allows edits by
    ''' code. F11 enters edit mode, then opens the search form, raises the action-button event, or
    ''' drops down the editor's list, depending on the column restriction. Each early exit in this
    ''' branch returns before MyBase.OnKeyDown, so the base grid does not see those F11 presses.
    ''' </summary>
    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.F11 AndAlso _PuedoIntentarAddEditarCeldaPorCodigo() Then
            Dim uCell As Infragistics.Win.UltraWinGrid.UltraGridCell = Me.ActiveCell
            If uCell Is Nothing Then Exit Sub
            If uCell.IsInEditMode = False Then Me.PerformAction(UltraGridAction.EnterEditMode)
            If uCell.IsInEditMode = False Then Exit Sub
            Dim xRx As zClsRestriccion
            xRx = zRestricBuscar(uCell.Column.Key, uCell.Band.Index)
            If xRx Is Nothing Then Exit Sub
            If xRx.ColumnaBotonBusqueda Then
                LanzarAccionBotonBuscadorGrid(xRx, uCell)
            ElseIf xRx.ColumnaBotonAccion Then
                LanzarAccionBotonAccionGrid(xRx, uCell)
            Else
                If uCell.EditorResolved.SupportsDropDown Then uCell.EditorResolved.DropDown()
            End If
        End If


        ' Space with no active row adds a row to band 0 when neither the layout nor band 0 forbids
        ' adding, and failures are swallowed. If no cell is active it places one. When that cell
        ' allows editing and is not already in edit mode, the grid moves to the first cell and
        ' enters edit mode there.
        If e.KeyCode = Keys.Space AndAlso _PuedoIntentarAddEditarCeldaPorCodigo() Then
            If Me.ActiveRow Is Nothing Then
                Try
                    If Me.DisplayLayout.Override.AllowAddNew <> Infragistics.Win.UltraWinGrid.AllowAddNew.No AndAlso Me.DisplayLayout.Bands(0).Override.AllowAddNew <> Infragistics.Win.UltraWinGrid.AllowAddNew.No Then
                        Me.ActiveRow = Me.DisplayLayout.Bands(0).AddNew()
                    End If
                Catch ex As Exception
                End Try
            End If
            If Not Me.ActiveRow Is Nothing Then
                If Me.ActiveCell Is Nothing Then
                    Me.PerformAction(UltraGridAction.FirstCellInGrid)
                    Me.PerformAction(UltraGridAction.PrevCellByTabAcrossRows)
                End If
                If Not Me.ActiveCell Is Nothing AndAlso Me.ActiveCell.IsInEditMode = False AndAlso Me.ActiveCell.Activation = UltraWinGrid.Activation.AllowEdit Then
                    Me.PerformAction(UltraGridAction.FirstCellInGrid)
                    Me.PerformAction(UltraGridAction.EnterEditMode)
                End If
            End If
        End If

        ' mPuedoMoverFoco starts as True for each key and, in restriction mode, takes the result
        ' of zControlaTeclado_Edicion. zControlaTeclado_EditorCodigo runs first; if the key has
        ' been suppressed by then, zControlaTeclado_Edicion returns False without acting.
        mPuedoMoverFoco = True
        zControlaTeclado_EditorCodigo(e)

        'Modo Lista
        If mGestionRestric Then mPuedoMoverFoco = zControlaTeclado_Edicion(e)

        MyBase.OnKeyDown(e)
    End Sub

    ''' <summary>
    ''' Only the layout-level Override is checked here, not the band Overrides.
    ''' </summary>
    Private Function _PuedoIntentarAddEditarCeldaPorCodigo() As Boolean
        If mBloquearEdicion Then Return False
        If Me.DisplayLayout.Override.CellClickAction = CellClickAction.CellSelect Then Return False
        If Me.DisplayLayout.Override.AllowUpdate = DefaultableBoolean.False Then Return False
        Return True
    End Function

    ''' <summary>
    ''' Handles editor buttons, with the cell passed as e.Context; clicks on a cell that is not in
    ''' edit mode or has no restriction are ignored. KeyBuscadorGrid and KeyAccionGrid reuse the F11
    ''' actions. KeyConexMtoGrid runs the restriction's ComandoMenuGeneral with the cell text
    ''' through zClsOpcionesMenuGeneral.SeleccionarComando. When that reports cancel and the user
    ''' answers Yes to the message, the cell goes to DBNull and then back to its OriginalValue.
    ''' </summary>
    Protected Sub zEventoEditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs)
        Dim uCell As Infragistics.Win.UltraWinGrid.UltraGridCell
        uCell = e.Context
        If uCell Is Nothing OrElse uCell.IsInEditMode = False Then Exit Sub
        Dim xR As zClsRestriccion
        xR = zRestricBuscar(uCell.Column.Key, uCell.Band.Index)
        If xR Is Nothing Then Exit Sub
        If e.Button.Key = "KeyBuscadorGrid" Then LanzarAccionBotonBuscadorGrid(xR, uCell)
        If e.Button.Key = "KeyAccionGrid" Then LanzarAccionBotonAccionGrid(xR, uCell)

        Dim xCancel As Boolean
        If e.Button.Key = "KeyConexMtoGrid" AndAlso xR.ComandoMenuGeneral <> "" Then
            If xR.FiltroCodigosAlternativos AndAlso uCell.IsInEditMode Then
                Me.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode)
                Me.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.EnterEditMode)
            End If

            zClsOpcionesMenuGeneral.SeleccionarComando(xR.ComandoMenuGeneral, True, uCell.Text, xCancel, Nothing)
            If xCancel AndAlso zInterCU.MessageBoxQuestion(Traducs.Traducs.Traduc(6691), MessageBoxDefaultButton.Button2, zMsgBox.EstiloBasico.Pequenyo, 0, False) = Windows.Forms.DialogResult.Yes Then
                uCell.Value = DBNull.Value
                uCell.Value = uCell.OriginalValue
            End If
        End If

    End Sub

    ''' <summary>
    ''' The form the grid's search windows open over; when not set they open on their own.
    ''' </summary>
    Public Property FrmPadre As Form

    ''' <summary>
    ''' Using disposes the search form whatever the result. The form is shown modally over FrmPadre
    ''' when that is set, otherwise without an owner, and only an OK result writes CodSeleccionado
    ''' into the cell.
    ''' </summary>
    Private Sub LanzarAccionBotonBuscadorGrid(ByVal xR As zClsRestriccion, ByVal Cell As UltraGridCell)
        Using frmB As New zFormBuscador
            frmB.EnlaceDatos(xR.SQL_Tabla, xR.SQL_Columnas, xR.SQL_Where, xR.SQL_OrderBy, 0)
            If If(FrmPadre Is Nothing, frmB.ShowDialog, frmB.ShowDialog(FrmPadre)) = Windows.Forms.DialogResult.OK Then Cell.Value = frmB.CodSeleccionado
        End Using
    End Sub

    ''' <summary>
    ''' Valor and Cancel are passed by reference, so a handler can replace the value written back or
    ''' set Cancel to leave the cell as it was.
    ''' </summary>
    Public Event Bdp_BotonDeAccionPulsado(ByVal Identificador As String, ByRef Valor As Object, ByVal Dr As System.Data.DataRow, ByRef Cancel As Boolean)
    Private Sub LanzarAccionBotonAccionGrid(ByVal xR As zClsRestriccion, ByVal Cell As UltraGridCell)
        Dim Valor As Object = Nothing
        Dim Cancel As Boolean
        Dim Dr As System.Data.DataRow

        Dr = DataRowDeLinea(Cell.Row)
        Valor = Cell.Value
        RaiseEvent Bdp_BotonDeAccionPulsado(xR.IdentificadorAccion, Valor, Dr, Cancel)
        If Not Cancel Then Cell.Value = Valor
    End Sub

    ''' <summary>
    ''' Becomes True once the active row has had a cell update, or shows DataChanged when leaving,
    ''' since it was activated. OnBeforeRowDeactivate runs the default-value check only then, and
    ''' only in restriction mode.
    ''' </summary>
    Dim mLineaEditada As Boolean
    Protected Overrides Sub OnAfterRowActivate()
        MyBase.OnAfterRowActivate()
        mLineaEditada = False
    End Sub
    Protected Overrides Sub OnAfterCellUpdate(ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs)
        MyBase.OnAfterCellUpdate(e)
        mLineaEditada = True
    End Sub
    Protected Overrides Sub OnBeforeRowDeactivate(ByVal e As System.ComponentModel.CancelEventArgs)
        MyBase.OnBeforeRowDeactivate(e)
        If Not Me.ActiveRow Is Nothing AndAlso Me.ActiveRow.DataChanged Then mLineaEditada = True

        If mGestionRestric = False Then Exit Sub
        If mLineaEditada = False Then Exit Sub
        ControlaValoresPorDefectoDeLinea()
    End Sub

    Protected Overrides Sub OnBeforeExitEditMode(ByVal e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs)
        MyBase.OnBeforeExitEditMode(e)
        If mGestionRestric = False Then Exit Sub
        zControlaValoresPorDefectoDeCampo(e)
    End Sub

    Protected Overrides Sub OnAfterEnterEditMode()
        MyBase.OnAfterEnterEditMode()
        If mGestionRestric = False Then Exit Sub
        zControlaVisualizacionFocoAlEntrarEditar()
    End Sub

    Protected Overrides Sub OnBeforePerformAction(ByVal e As Infragistics.Win.UltraWinGrid.BeforeUltraGridPerformActionEventArgs)
        MyBase.OnBeforePerformAction(e)
        If mGestionRestric = False Then Exit Sub
        zControlaLineasBorradas(e)
    End Sub

    ''' <summary>
    ''' Locking cancels before the base raises BeforeEnterEditMode, so form handlers never see an
    ''' edit attempt while BloquearEdicion is True.
    ''' </summary>
    Protected Overrides Sub OnBeforeEnterEditMode(ByVal e As System.ComponentModel.CancelEventArgs)
        If mBloquearEdicion Then
            e.Cancel = True
            Exit Sub
        End If
        MyBase.OnBeforeEnterEditMode(e)
        zControla_BeforeEnterEditMode(e)
    End Sub

    Protected Overrides Sub OnAfterExitEditMode()
        MyBase.OnAfterExitEditMode()
        zControla_AfterExitEditMode()
    End Sub


    ''' <summary>
    ''' The custom confirmation runs before the base class and turns off DisplayPromptMsg, so the
    ''' grid's own prompt is not shown after it.
    ''' </summary>
    Protected Overrides Sub OnBeforeRowsDeleted(ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs)
        zControlaMensajeLineaBorrada(e)
        MyBase.OnBeforeRowsDeleted(e)
    End Sub


    ''' <summary>
    ''' Raised around edit mode with the DataRow's table name and the column key;
    ''' Bdp_AntesEntrarEdicion can cancel entry through its by-reference Cancel.
    ''' </summary>
    Event Bdp_DespuesSalirEdicion(ByVal sTabla As String, ByVal sColum As String, ByVal HayCambio As Boolean, ByVal Dr As DataRow)
    Event Bdp_AntesEntrarEdicion(ByVal sTabla As String, ByVal sColum As String, ByVal Dr As DataRow, ByRef Cancel As Boolean)


    ''' <summary>
    ''' Result of the last key processed by OnKeyDown, which callers read through PuedoMoverFoco.
    ''' </summary>
    Dim mPuedoMoverFoco As Boolean
    Public Function PuedoMoverFoco() As Boolean
        Return mPuedoMoverFoco
    End Function

    ''' <summary>
    ''' Before a date editor's calendar opens, a value equal to zSQL.FechaMinima or zSQL.FechaMaxima
    ''' is replaced by today's date, and other values stay. A TellaNoEditorCodigo editor control has
    ''' its value cleared to DBNull before its list opens.
    ''' </summary>
    Protected Overrides Sub OnBeforeCellListDropDown(ByVal e As Infragistics.Win.UltraWinGrid.CancelableCellEventArgs)
        Dim mCampo As Infragistics.Win.EmbeddableEditorBase = e.Cell.EditorResolved
        If Not mCampo Is Nothing AndAlso mCampo.GetType Is GetType(Infragistics.Win.DateTimeEditor) Then
            Dim d As Infragistics.Win.DateTimeEditor = mCampo
            Try
                If TypeOf d.Value Is DateTime Then
                    If CDate(d.Value) = zSQL.FechaMinima Then d.Value = Date.Today
                    If CDate(d.Value) = zSQL.FechaMaxima Then d.Value = Date.Today
                End If
            Catch ex As Exception
            End Try
        End If

        Dim mControl As System.Windows.Forms.Control = e.Cell.EditorControlResolved
        If Not mControl Is Nothing AndAlso TypeOf mControl Is TellaNoEditorCodigo Then
            Dim c As TellaNoEditorCodigo = mControl
            c.Value = DBNull.Value
        End If

        MyBase.OnBeforeCellListDropDown(e)
    End Sub

    ''' <summary>
    ''' An e.Rows upper bound of 0 means one row and picks one translated text; more rows pick
    ''' another, and a No answer cancels. If not cancelled and a maintenance object was given
    ''' through ActivaControlBorradoDesdeClaseMto, the DataRows of all the rows go to
    ''' BloquearBorradoLineasDesdeGrid. A non-empty returned string is shown and cancels the delete.
    ''' The grid's own prompt is turned off in every case.
    ''' </summary>
    Private Sub zControlaMensajeLineaBorrada(ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs)
        Dim mens As String
        Dim Max As Integer = e.Rows.GetUpperBound(0)
        If e.DisplayPromptMsg Then
            If Max = 0 Then
                mens = Traducs.Traducs.Traduc(6692)
            Else
                mens = Traducs.Traducs.Traduc(6693)
            End If
            If zInterCU.MessageBoxRENVEREL(mens, zClsTraducConfig.KdiAtencion, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, False) = Windows.Forms.DialogResult.No Then
                e.Cancel = True
            End If
        End If
        If e.Cancel = False AndAlso Not mMtoBloqBorrado Is Nothing Then
            Dim drs(Max) As System.Data.DataRow
            Dim i As Integer
            For i = 0 To Max
                drs(i) = DataRowDeLinea(e.Rows(i))
            Next
            Dim s As String = mMtoBloqBorrado.BloquearBorradoLineasDesdeGrid(drs)
            If s <> "" Then
                zInterCU.MessageBoxOk(s, MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
                e.Cancel = True
            End If
        End If
        e.DisplayPromptMsg = False
    End Sub

    Public Event Bdp_PermitirBorrar(ByVal sTabla As String, ByVal Dr As DataRow, ByRef Cancel As Boolean)
    ''' <summary>
    ''' Acts only on DeleteSelectedRows with a selection. Bdp_PermitirBorrar is raised once per
    ''' selected row with the action's Cancel flag by reference, stopping at the first cancel or at
    ''' a row whose DataRow has no table.
    ''' </summary>
    Private Sub zControlaLineasBorradas(ByVal e As Infragistics.Win.UltraWinGrid.BeforeUltraGridPerformActionEventArgs)
        If e.UltraGridAction = UltraGridAction.DeleteSelectedRows AndAlso Me.Selected.Rows.Count > 0 Then
            Dim enumerador As Infragistics.Win.UltraWinGrid.RowEnumerator
            Dim dr As System.Data.DataRow
            enumerador = Me.Selected.Rows.GetEnumerator()
            While enumerador.MoveNext()
                dr = CType(enumerador.Current.ListObject, DataRowView).Row
                If dr.Table Is Nothing Then Exit While
                RaiseEvent Bdp_PermitirBorrar(dr.Table.TableName, dr, e.Cancel)
                If e.Cancel Then Exit While
            End While 'todas las lineas borradas
        End If
    End Sub

    ''' <summary>
    ''' Cell text captured when edit mode starts; it is compared on exit to set HayCambio.
    ''' </summary>
    Private mUltimoValorEdicionGrid As String = ""
    ''' <summary>
    ''' Rows not backed by a DataRowView in a table are ignored. The text is recorded before the
    ''' event is raised, and the code-editor set-up below runs whether or not a handler cancelled.
    ''' </summary>
    Private Sub zControla_BeforeEnterEditMode(ByVal e As System.ComponentModel.CancelEventArgs)
        If Me.ActiveCell Is Nothing OrElse Me.ActiveRow Is Nothing OrElse Me.ActiveRow.ListObject Is Nothing Then Exit Sub
        Dim ActiveRow As DataRowView
        ActiveRow = Me.ActiveRow.ListObject
        If ActiveRow Is Nothing Then Exit Sub
        Dim dr As DataRow
        dr = ActiveRow.Row
        If dr.Table Is Nothing Then Exit Sub

        mUltimoValorEdicionGrid = Me.ActiveCell.Text
        RaiseEvent Bdp_AntesEntrarEdicion(dr.Table.TableName, Me.ActiveCell.Column.Key, dr, e.Cancel)

        Dim uCol As Infragistics.Win.UltraWinGrid.UltraGridColumn
        uCol = Me.ActiveCell.Column
        ' For code-editor columns, the column's restriction is handed to the editor control on
        ' each entry, so the shared control matches the column being edited.
        If uCol.EditorControl Is Nothing = False AndAlso TypeOf uCol.EditorControl Is TellaNoEditorCodigo Then
            Dim xR As zClsRestriccion
            xR = zRestricBuscar(Me.ActiveCell.Column.Key, Me.ActiveCell.Band.Index)
            If xR Is Nothing Then Exit Sub
            Dim mEd As TellaNoEditorCodigo = uCol.EditorControl
            mEd.RestriccionAsignar(xR, True)
            mEd.FijarEsteticaColumnas()
        End If
    End Sub

    ''' <summary>
    ''' HayCambio compares display text, so any change in the text shown, formatting included,
    ''' counts as a change.
    ''' </summary>
    Private Sub zControla_AfterExitEditMode()
        If Me.ActiveCell Is Nothing OrElse Me.ActiveRow Is Nothing OrElse Me.ActiveRow.ListObject Is Nothing Then Exit Sub
        Dim ActiveRow As DataRowView
        ActiveRow = Me.ActiveRow.ListObject
        If ActiveRow Is Nothing Then Exit Sub
        Dim dr As DataRow
        dr = ActiveRow.Row
        If dr.Table Is Nothing Then Exit Sub
        Dim HayCambio As Boolean
        If mUltimoValorEdicionGrid <> Me.ActiveCell.Text Then HayCambio = True

        RaiseEvent Bdp_DespuesSalirEdicion(dr.Table.TableName, Me.ActiveCell.Column.Key, HayCambio, dr)
    End Sub

    ''' <summary>
    ''' Passes the key to FiltrarKeyDown only when it is not already suppressed and the active cell
    ''' is in edit mode with a TellaNoEditorCodigo editor control.
    ''' </summary>
    Private Sub zControlaTeclado_EditorCodigo(ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.SuppressKeyPress Then Exit Sub
        If Me.ActiveCell Is Nothing Then Exit Sub
        If Me.ActiveCell.EditorControlResolved Is Nothing OrElse TypeOf Me.ActiveCell.EditorControlResolved Is TellaNoEditorCodigo = False Then Exit Sub
        If Me.ActiveCell.IsInEditMode = False Then Exit Sub

        Dim mCampo As TellaNoEditorCodigo = Me.ActiveCell.EditorControlResolved
        mCampo.FiltrarKeyDown(e)

    End Sub

    ''' <summary>
    ''' Returns False for the keys it handles or leaves to the editor: Escape or Enter with an
    ''' active cell, Up or Down without Ctrl, and Up or Down inside an editing multiline cell. It
    ''' returns True otherwise, and OnKeyDown stores the result in mPuedoMoverFoco. Up and Down with
    ''' Ctrl are suppressed but still return True.
    ''' </summary>
    Private Function zControlaTeclado_Edicion(ByVal e As System.Windows.Forms.KeyEventArgs) As Boolean
        If e.SuppressKeyPress Then Return False

        Dim VerTodo As Boolean = True   'SIEMPRE = True si se quiere que se salga del campo cuando pulsamos ENTER

        ' Escape in edit mode leaves edit mode, keeps the cell selected and suppresses the key.
        If e.KeyCode = Keys.Escape AndAlso Me.ActiveCell IsNot Nothing Then
            If Me.ActiveCell.IsInEditMode Then
                Me.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode)
                If Me.ActiveCell IsNot Nothing Then Me.ActiveCell.Selected = True
                e.SuppressKeyPress = True
            End If
            Return False
        End If
        ' Activar grid tras borrar desde formulario y poder moverse arriba abajo y derecha izquierda al grid sin que haga cosas raras como borrar col
        If e.KeyCode = Keys.Return AndAlso Me.ActiveCell IsNot Nothing Then
            VerTodo = True
            If mArribaAbajo Then VerTodo = False

            ' With ArribaAbajo False, Enter moves to the next editable column, wrapping through
            ' zSiguienteColumnaEditableConSaltoFinal, and Shift+Enter moves back. With ArribaAbajo
            ' True it moves down or up a row and re-enters edit mode. Enter inside a multiline
            ' cell with the caret past position 0 is left to the editor.
            If Me.ActiveCell.IsInEditMode Then
                If Me.ActiveCell.Column.CellMultiLine = Infragistics.Win.DefaultableBoolean.True AndAlso Me.ActiveCell.SelStart > 0 Then
                    Return False
                ElseIf VerTodo Then
                    If e.Shift = False Then
                        zSiguienteColumnaEditableConSaltoFinal()
                    Else
                        zAnteriorColumnaEditable()
                    End If
                Else
                    If e.Shift = False Then
                        Me.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.BelowCell)
                        Me.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.EnterEditMode)
                    Else
                        Me.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.AboveCell)
                        Me.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.EnterEditMode)
                    End If
                End If
            Else
                ' Outside edit mode, Enter first tries to edit the cell; a cell that cannot be
                ' edited is passed by Tab order, or straight down when ArribaAbajo is set.
                If Me.ActiveCell.CanEnterEditMode Then
                    Me.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.EnterEditMode)
                Else
                    If VerTodo Then
                        Me.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.NextCellByTabAcrossRows)
                    Else
                        Me.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.BelowCell)
                    End If
                End If
            End If
            e.SuppressKeyPress = True
            Return False
        End If

        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            If Me.ActiveCell IsNot Nothing AndAlso Me.ActiveCell.IsInEditMode AndAlso Me.ActiveCell.Column.CellMultiLine = Infragistics.Win.DefaultableBoolean.True Then
                Return False 'Permitimos cambios de linea si es un campo MultiLine y estamos editando
            ElseIf Not e.Control Then  'Se permite el cambio cuando se pulsa control
                If Me.ActiveCell IsNot Nothing AndAlso Me.ActiveCell.IsInEditMode Then e.SuppressKeyPress = True '<----- Esto fué introducido en la v9 para evitar que sé "desprendieran" las cabeceras al molestar desde el teclado cuando editabamos un campo
                Return False
            Else
                e.SuppressKeyPress = True
            End If
        End If

        Return True

    End Function

    ''' <summary>
    ''' When the row has no further editable column, edit mode is left and Tab order continues
    ''' across rows; the check on the active cell catches the last cell of the grid.
    ''' </summary>
    Private Sub zSiguienteColumnaEditableConSaltoFinal()
        If zSiguienteColumnaEditable() = False Then
            Dim uCell As Infragistics.Win.UltraWinGrid.UltraGridCell
            uCell = Me.ActiveCell
            Me.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode)
            Me.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.NextCellByTabAcrossRows)

            'Si no se ha movido la columna activa se lleva a la primera
            If uCell Is Me.ActiveCell Then Me.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.FirstCellInGrid)

        End If
    End Sub

    ''' <summary>
    ''' Walks columns by visible position, starting after the active cell, through the map from
    ''' zListaColumnasOrdenadasPorPosicion. It activates and edits the first visible column with
    ''' AllowEdit activation, and returns False when not in edit mode or when no such column is
    ''' found.
    ''' </summary>
    Private Function zSiguienteColumnaEditable() As Boolean
        If Me.ActiveCell Is Nothing OrElse Me.ActiveCell.IsInEditMode = False Then Return False
        Dim i, nCol, Puntero As Integer
        Dim uCol As Infragistics.Win.UltraWinGrid.UltraGridColumn
        Dim lista() As Integer = zListaColumnasOrdenadasPorPosicion()

        Puntero = Me.ActiveCell.Column.Header.VisiblePosition + 1
        For i = Puntero To Me.ActiveRow.Cells.Count - 1

            nCol = lista(i)
            uCol = Me.ActiveRow.Cells.Item(nCol).Column
            If uCol.Hidden = False AndAlso uCol.CellActivation = Activation.AllowEdit Then
                Me.ActiveRow.Cells.Item(nCol).Activate()
                Me.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.EnterEditMode)
                Return True
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' Same walk going backwards and stopping at position 0, with no wrap.
    ''' </summary>
    Private Function zAnteriorColumnaEditable() As Boolean
        If Me.ActiveCell Is Nothing OrElse Me.ActiveCell.IsInEditMode = False Then Return False
        Dim i, nCol, Puntero As Integer
        Dim uCol As Infragistics.Win.UltraWinGrid.UltraGridColumn
        Dim lista() As Integer = zListaColumnasOrdenadasPorPosicion()

        Puntero = Me.ActiveCell.Column.Header.VisiblePosition - 1
        For i = Puntero To 0 Step -1

            nCol = lista(i)
            uCol = Me.ActiveRow.Cells.Item(nCol).Column
            If uCol.Hidden = False AndAlso uCol.CellActivation = Activation.AllowEdit Then
                Me.ActiveRow.Cells.Item(nCol).Activate()
                Me.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.EnterEditMode)
                Return True
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' Maps visible position to cell index: with cell 0 at position 2, cell 1 at 0 and cell 2 at 1,
    ''' the result is {1, 2, 0}. It expects positions 0 to Count-1 with no repeats; a larger
    ''' position falls outside the array.
    ''' </summary>
    Private Function zListaColumnasOrdenadasPorPosicion() As Integer()
        Dim i As Integer
        Dim mMax As Integer = Me.ActiveRow.Cells.Count - 1
        Dim lista(mMax) As Integer
        For i = 0 To mMax
            lista(Me.ActiveRow.Cells.Item(i).Column.Header.VisiblePosition) = i
        Next
        Return lista
    End Function


    ''' <summary>
    ''' Chooses the selection when edit mode starts. The restriction is looked up by column index,
    ''' not key, and only when the matrix has a slot for that index.
    ''' </summary>
    Private Sub zControlaVisualizacionFocoAlEntrarEditar()
        Dim xR As zClsRestriccion = Nothing
        If Me.Enabled = False OrElse Me.ActiveCell Is Nothing OrElse mRx Is Nothing Then Exit Sub

        Dim nBanda, nCol As Integer
        nBanda = Me.ActiveCell.Band.Index
        nCol = Me.ActiveCell.Column.Index
        If nCol <= mRxCol(nBanda).GetUpperBound(0) Then xR = mRxCol(nBanda)(nCol)

        Dim mCampo As Infragistics.Win.EmbeddableEditorBase
        mCampo = Me.ActiveCell.Column.Editor
        If mCampo.SupportsSelectableText AndAlso mCampo.IsInEditMode Then
            ' For alternative-code columns the caret goes to the start, and the trimmed value is
            ' selected only when it is a number above 0; for example, 125 selects three
            ' characters.
            If Not xR Is Nothing AndAlso xR.FiltroCodigosAlternativos Then
                mCampo.SelectionStart = 0
                mCampo.SelectionLength = 0
                If mCampo.Value Is Nothing OrElse mCampo.Value Is DBNull.Value OrElse CDec(mCampo.Value) <= 0 Then Exit Sub
                mCampo.SelectionLength = mCampo.Value.ToString.Trim.Length
            Else
                ' For other columns everything is selected, with 1000 as a length beyond any text.
                ' If no more than the two currency characters (with MostrarMoneda) end up
                ' selected, the text counts as empty and the selection is cleared. For
                ' right-aligned columns the caret then goes to the end, back 2 for currency, then
                ' back Scale + 1: a caret at 9 with currency and Scale 2 gives 7, then 4.
                mCampo.SelectionStart = 0
                mCampo.SelectionLength = 1000
                Dim extra As Integer = 0
                If Not xR Is Nothing AndAlso xR.MostrarMoneda Then extra = 2
                If mCampo.SelectedText.Length <= extra Then
                    mCampo.SelectionLength = 0
                    If Not xR Is Nothing AndAlso xR.TieneAlineadoDerecha Then
                        mCampo.SelectionStart = 1000
                        If xR.MostrarMoneda AndAlso mCampo.SelectionStart >= 2 Then mCampo.SelectionStart -= 2
                        If xR.Scale > 0 Then
                            Dim n As Integer = mCampo.SelectionStart - xR.Scale - 1
                            If n < 0 Then n = 0
                            mCampo.SelectionStart = n
                        End If
                    End If
                End If

            End If

        End If

    End Sub

    '''==========================================================================================================================================
    ''' Manejo cambios de datos asociados
    ''' 
    Dim mConCamposAsociados As Boolean

    Public Event Bdp_ActualizaInfoAsociada(ByVal xR As zClsRestriccion, ByVal Valor As Object, ByVal uFila As Infragistics.Win.UltraWinGrid.UltraGridRow, ByRef Cancel As Boolean)
    ''' <summary>
    ''' Runs only when mConCamposAsociados is set. For the active row with an active cell, only that
    ''' column's restriction is handled. Otherwise, every column whose restriction has a
    ''' GridInfo_ColumnaDestino is handled. Each value first passes
    ''' zGestionaEvento_ActualizaInfoAsociada, Grid_ActualizaInfoAsociada runs only when that
    ''' returns True, and errors are swallowed.
    ''' </summary>
    Protected Overrides Sub OnInitializeRow(ByVal e As InitializeRowEventArgs)
        MyBase.OnInitializeRow(e)
        If mConCamposAsociados = False Then Exit Sub
        Try
            Dim xR As zClsRestriccion
            Dim nBanda As Integer
            nBanda = e.Row.Band.Index
            Dim uCell As UltraGridCell
            uCell = Me.ActiveCell
            Dim vAnterior As Object
            If uCell IsNot Nothing AndAlso e.Row Is Me.ActiveRow Then
                xR = zRestricBuscar(uCell.Column.Key, e.Row.Band.Index)
                If xR Is Nothing OrElse xR.GridInfo_ColumnaDestino Is Nothing Then Exit Try
                vAnterior = e.Row.Cells(uCell.Column.Key).Value
                ' Si se genera el evento lanzamos información asociada para todos las columnas con relación
                If zGestionaEvento_ActualizaInfoAsociada(xR, vAnterior, e.Row) Then xR.Grid_ActualizaInfoAsociada(vAnterior, e.Row)

            Else
                Dim i As Integer

                'Lanzamos para todas las columnas con relación
                For i = 0 To mRxCol(nBanda).GetUpperBound(0)
                    xR = mRxCol(nBanda)(i)
                    If xR Is Nothing OrElse xR.GridInfo_ColumnaDestino Is Nothing Then Continue For
                    vAnterior = e.Row.Cells(i).Value
                    If zGestionaEvento_ActualizaInfoAsociada(xR, vAnterior, e.Row) Then xR.Grid_ActualizaInfoAsociada(vAnterior, e.Row)

                Next
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A Nothing or DBNull value clears the destination cell and returns False without raising the
    ''' event. Otherwise Bdp_ActualizaInfoAsociada is raised, and a handler that sets the
    ''' by-reference flag also clears the destination cell and blocks the update.
    ''' </summary>
    Private Function zGestionaEvento_ActualizaInfoAsociada(ByVal xR As zClsRestriccion, ByVal Valor As Object, ByVal uFila As Infragistics.Win.UltraWinGrid.UltraGridRow) As Boolean
        Dim sVactual As String = zSQL.ValorToStringSQL(Valor)
        Dim Valido As Boolean

        If Valor Is Nothing OrElse Valor Is DBNull.Value Then
            uFila.Cells(xR.GridInfo_ColumnaDestino).Value = DBNull.Value
            Valido = False
        Else

            Dim salir As Boolean
            RaiseEvent Bdp_ActualizaInfoAsociada(xR, Valor, uFila, salir)


            If salir Then
                uFila.Cells(xR.GridInfo_ColumnaDestino).Value = DBNull.Value
                Valido = False
            Else
                Valido = True
            End If
        End If

        Return Valido
    End Function

#Region "Borrado Lineas"
    ''' <summary>
    ''' Set through ActivaControlBorradoDesdeClaseMto; while it is Nothing, the delete veto step is
    ''' skipped.
    ''' </summary>
    Private mMtoBloqBorrado As zMantenimiento

    Public Sub ActivaControlBorradoDesdeClaseMto(ByVal Mto As zMantenimiento)
        mMtoBloqBorrado = Mto
    End Sub

    Private Shared mLayoutPorDEfecto As Infragistics.Win.UltraWinGrid.UltraGridLayout 'Para asegurarse de que se libera recursos
#End Region

#Region "Background imágenes"
    ''' <summary>
    ''' A Nothing image resets the rows' alpha level and removes the background image. Otherwise
    ''' rows get the given alpha level while their foreground stays opaque, so the image shows
    ''' through row backgrounds.
    ''' </summary>
    Public Sub AsignarBackgroundImageConAlphaLevel(ByVal Imagen As Image, Optional ByVal AlphaLevel As Short = 120)
        If Imagen Is Nothing Then
            Me.DisplayLayout.Override.RowAppearance.ResetAlphaLevel()
        Else
            Me.DisplayLayout.Override.RowAppearance.AlphaLevel = AlphaLevel
            Me.DisplayLayout.Override.RowAppearance.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        End If
        Me.DisplayLayout.Appearance.ImageBackground = Imagen
    End Sub

#End Region


    ''' <summary>
    ''' Backing fields of AsignarLayoutEdicion and AsignarLayoutLectura.
    ''' </summary>
    Dim mlayoutRestylingEdicionAsignado As Boolean = False
    Dim mlayoutRestylingLecturaAsignado As Boolean = False
    ''' <summary>
    ''' Clase personalizada de grid que implementa y mixea funcionalidades del Ultragrid y del Mto.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

#Region "IDisposable Support"
    Private disposedValue As Boolean = False ' Para detectar llamadas redundantes

    ' IDisposable
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' zLiberarRecursos runs only on the first Dispose call, while the base Dispose runs every
        ' time.
        If Not Me.disposedValue Then
            zLiberarRecursos()
        End If
        Me.disposedValue = True
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Releases the restrictions, the data bindings, both shared editors and the filter reference,
    ''' then unbinds the data source. An exception part-way is swallowed and leaves the later steps
    ''' undone.
    ''' </summary>
    Private Sub zLiberarRecursos()
        Try
            zRestricLiberarRecursos()
            If Not Me.DataBindings Is Nothing Then Me.DataBindings.Clear()
            Dim mcampo As Infragistics.Win.EmbeddableEditorBase
            If Not mEditorColor Is Nothing Then
                mcampo = mEditorColor
                mcampo.Dispose()
                mcampo = Nothing
                mEditorColor = Nothing
            End If
            If Not mEditorFecha Is Nothing Then
                mcampo = mEditorFecha
                mcampo.Dispose()
                mcampo = Nothing
                mEditorFecha = Nothing
            End If
            mFiltroCodAlternativo = Nothing
            Me.DataSource = Nothing
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Disposes the grid-level restriction and each per-column restriction, clearing every slot,
    ''' then drops the matrix. The maintenance references are cleared only on this path, when the
    ''' matrix existed.
    ''' </summary>
    Private Sub zRestricLiberarRecursos()
        If Not mRx Is Nothing Then
            mRx.Dispose()
            mRx = Nothing
        End If
        If Not mRxCol Is Nothing Then
            Dim i, j As Integer
            For i = 0 To mRxCol.GetUpperBound(0)
                If Not mRxCol(i) Is Nothing Then
                    For j = 0 To mRxCol(i).GetUpperBound(0)
                        If Not mRxCol(i)(j) Is Nothing Then
                            mRxCol(i)(j).Dispose()
                            mRxCol(i)(j) = Nothing
                        End If
                    Next
                    mRxCol(i) = Nothing
                End If
            Next
            mRxCol = Nothing
            mRxCol = Nothing

            mLinEdMto = Nothing
            mMtoBloqBorrado = Nothing
        End If

    End Sub
#End Region

End Class
