' Keeps the rows of a DataTable bound to an UltraGrid in a numbered sequence, and lets callers
' insert, delete, append and swap rows without using the grid's own add and delete. Each row
' carries a sequence value (ColOrden), a free line number (ColLinea) and key values, and can
' optionally be split into groups (ColGrupo). Callers set Datos, the column fields and the key
' values, then assign Grid, before calling any instance method, because they all read mGrid. Each
' change rewrites the sequence values in Datos, inserts or deletes rows at matching table
' positions, and then refocuses the affected grid row. The shared helpers move or select the
' active row of any grid, skipping the add-new row when one is shown.
Imports System.Data
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinGrid

Public Class zClsGestorUltraGrid

    Public Datos As DataTable

    ''' <summary>
    ''' Copied into ColCodigo of every row this class creates; ValorCodigo2 goes into ColCodigo2
    ''' only when that column is set.
    ''' </summary>
    Public ValorCodigo As Object

    Public ValorCodigo2 As Object

    ''' <summary>
    ''' ColGrupo may be left Nothing to work without groups; ColCodigo2 is optional too. The others
    ''' must be set before rows are inserted.
    ''' </summary>
    Public ColCodigo As DataColumn
    Public ColCodigo2 As DataColumn
    Public ColLinea As DataColumn
    Public ColGrupo As DataColumn
    Public ColOrden As DataColumn

    ''' <summary>
    ''' mBanda is the band index given when Grid was assigned; ListaUltraRows only handles 0 and 1.
    ''' </summary>
    Dim mGrid As UltraGrid
    Dim mBanda As Integer


    '--- Para el manejo de grids DataBounded
    Public Shared Function CalculaDataRow(ByVal uRow As UltraGridRow) As DataRow

        ' Assumes the row is bound through a DataRowView; a row with no list object fails here,
        ' whereas DataRowDeLinea returns Nothing for it.
        Return DirectCast(uRow.ListObject, System.Data.DataRowView).Row

    End Function

    Public Shared Sub MostrarPrimeraLinea(ByVal UG As UltraGrid)

        If UG.ActiveRow IsNot Nothing Then UG.ActiveRow.Selected = False
        ' The first row is activated only when more than one row is visible; with one row the
        ' active row stays as it was, though it has been unselected.
        If UG.Rows.VisibleRowCount > 1 Then UG.ActiveRow = UG.Rows.GetRowAtVisibleIndex(0)

    End Sub

    Public Shared Sub MostrarUltimaLinea(ByVal UG As UltraGrid)
        Dim Base As Integer

        Base = DameBase(UG)
        If UG.ActiveRow IsNot Nothing Then UG.ActiveRow.Selected = False
        ' The last data row is at VisibleRowCount - Base - 1: with 5 visible rows and an add-new
        ' row shown (Base 1), index 3 is activated.
        If UG.Rows.VisibleRowCount > Base Then UG.ActiveRow = UG.Rows.GetRowAtVisibleIndex(UG.Rows.VisibleRowCount - Base - 1)

    End Sub

    Public Shared Sub SeleccionarFilaInicio(ByVal UG As UltraGrid)
        Dim Base As Integer

        Base = DameBase(UG)
        If UG.ActiveRow IsNot Nothing Then UG.ActiveRow.Selected = False
        ' Nothing is activated when the grid shows no data rows, for example only the add-new row.
        If UG.Rows.VisibleRowCount > Base Then
            UG.ActiveRow = UG.Rows.GetRowAtVisibleIndex(0)
            UG.ActiveRow.Selected = True
        End If

    End Sub

    Public Shared Sub SeleccionarFilaFinal(ByVal UG As UltraGrid)
        Dim Base As Integer

        Base = DameBase(UG)
        If UG.ActiveRow IsNot Nothing Then UG.ActiveRow.Selected = False

        If UG.Rows.VisibleRowCount > Base Then
            UG.ActiveRow = UG.Rows.GetRowAtVisibleIndex(UG.Rows.VisibleRowCount - Base - 1)
            UG.ActiveRow.Selected = True
        End If

    End Sub

    ''' <summary>
    ''' Puntero is a visible index; -1 means starting from the active row. With no active row
    ''' either, the first row is selected instead.
    ''' </summary>
    Public Shared Sub SeleccionarFilaAnterior(ByVal UG As UltraGrid, Optional ByVal Puntero As Integer = -1)
        Dim Base As Integer

        Base = DameBase(UG)

        If Puntero < 0 Then
            If UG.ActiveRow IsNot Nothing Then Puntero = UG.ActiveRow.VisibleIndex
        End If

        If Puntero < 0 Then
            SeleccionarFilaInicio(UG)
            Exit Sub
        End If

        If UG.ActiveRow IsNot Nothing Then UG.ActiveRow.Selected = False
        If Puntero > 0 Then
            UG.ActiveRow = UG.Rows.GetRowAtVisibleIndex(Puntero - 1)
            UG.ActiveRow.Selected = True
        End If
        ' At index 0 there is no previous row, so row 0 is selected again, but only when it is a
        ' data row and not the add-new row.
        If Puntero = 0 AndAlso UG.Rows.VisibleRowCount > Base Then  '--- Último registro con base anula inserción
            UG.ActiveRow = UG.Rows.GetRowAtVisibleIndex(0)
            UG.ActiveRow.Selected = True
        End If

    End Sub

    Public Shared Sub SeleccionarFilaSiguiente(ByVal UG As UltraGrid, Optional ByVal Puntero As Integer = -1)
        Dim Base As Integer

        Base = DameBase(UG)

        If Puntero < 0 Then
            If UG.ActiveRow IsNot Nothing Then Puntero = UG.ActiveRow.VisibleIndex
        End If

        If Puntero < 0 Then
            SeleccionarFilaFinal(UG)
            Exit Sub
        End If

        If UG.ActiveRow IsNot Nothing Then UG.ActiveRow.Selected = False
        ' Moves only while a data row follows; on the last data row (index 3 of 5 with Base 1) the
        ' active row stays and is just reselected below.
        If Puntero < (UG.Rows.VisibleRowCount - Base - 1) Then       '--- Base incluye la columna de inserción
            UG.ActiveRow = UG.Rows.GetRowAtVisibleIndex(Puntero + 1)
        End If

        If UG.ActiveRow IsNot Nothing Then UG.ActiveRow.Selected = True

    End Sub

    ''' <summary>
    ''' Assigning the grid also disables the grid's own add and delete on the given band, so rows
    ''' change only through this class. For band 0 that also makes DameBase return 0.
    ''' </summary>
    Public Property Grid(Optional ByVal Banda As Integer = 0) As UltraGrid
        Get
            Return Me.mGrid
        End Get
        Set(value As UltraGrid)
            Me.mGrid = value
            Me.mBanda = Banda
            '--- No permitimos operaciones de inserción y borrado estándar
            Me.mGrid.DisplayLayout.Bands.Item(Banda).Override.AllowAddNew = AllowAddNew.No
            Me.mGrid.DisplayLayout.Bands.Item(Banda).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        End Set
    End Property

    Public Sub InsertarAntes(ByVal uRow As UltraGridRow)
        Dim drTemp As DataRow
        Dim Grupo, Orden As Integer

        If uRow Is Nothing Then Exit Sub
        ' A hidden row leaves Grupo and Orden at 0. With groups the call then stops; without
        ' groups the new row goes to position 1.
        If Not uRow.Hidden Then
            drTemp = CalculaDataRow(uRow)
            If ColGrupo IsNot Nothing Then Grupo = CType(drTemp.Item(ColGrupo), Integer)
            Orden = CType(drTemp.Item(ColOrden), Integer)
        End If
        If ColGrupo IsNot Nothing AndAlso Grupo = 0 Then Exit Sub
        ' The new row takes the clicked row's Orden, so that row and all following rows of its
        ' group move down by one.
        If Orden = 0 Then Orden = 1
        If ColGrupo IsNot Nothing Then
            InsertarLinea(Grupo, Orden)
        Else
            InsertarLinea(Orden)
        End If

    End Sub

    Public Sub InsertarDespues(ByVal uRow As UltraGridRow)
        Dim drTemp As DataRow
        Dim Grupo, Orden As Integer

        If uRow Is Nothing Then Exit Sub
        If Not uRow.Hidden Then
            drTemp = CalculaDataRow(uRow)
            If ColGrupo IsNot Nothing Then Grupo = CType(drTemp.Item(ColGrupo), Integer)
            ' Orden + 1 places the new row just after the clicked one; for a hidden row Orden
            ' stays 0 and becomes 1 below.
            Orden = CType(drTemp.Item(ColOrden), Integer) + 1
        End If
        If ColGrupo IsNot Nothing AndAlso Grupo = 0 Then Exit Sub
        If Orden = 0 Then Orden = 1
        If ColGrupo IsNot Nothing Then
            InsertarLinea(Grupo, Orden)
        Else
            InsertarLinea(Orden)
        End If

    End Sub



    ''' <summary>
    ''' Assumes Datos is physically ordered by group and then by Orden, because the insertion index
    ''' is taken from table positions. It uses ColGrupo directly, so groups must be configured.
    ''' </summary>
    Public Sub InsertarLinea(ByVal Grupo As Integer, ByVal Orden As Integer)
        Dim PuntoInserccion As Integer
        Dim GrupoTmp As Integer
        Dim OrdenTmp As Integer
        Dim NuevaLinea As Integer
        Dim drNuevo As DataRow

        ' Sorting is cleared so the grid shows rows in table order and the InsertAt position below
        ' matches the display.
        mGrid.DisplayLayout.Bands(mBanda).ResetSortedColumns()

        '--- Buscamos un número de línea para la nueva fila
        NuevaLinea = DameNuevoCodigoLinea()
        ' When all line numbers from 1 to 1000 are taken, DameNuevoCodigoLinea returns -1 and
        ' nothing is inserted.
        If NuevaLinea <= 0 Then Exit Sub

        '--- Desplazamos hacia abajo las líneas
        For Each dr As DataRow In Datos.Rows
            If dr.RowState = DataRowState.Deleted Then Continue For
            GrupoTmp = CType(dr(ColGrupo), Integer)
            OrdenTmp = CType(dr(ColOrden), Integer)
            If Grupo = GrupoTmp Then
                ' The last assignment wins. Example: group 2 has Orden 1,2,3 at indexes 4,5,6 and
                ' Orden 2 is inserted; index 4 gives 5, index 5 (equal) gives 5, and rows 5 and 6
                ' become 3 and 4, so the new row goes in at 5. With no earlier rows it stays 0.
                If OrdenTmp < Orden Then PuntoInserccion = Datos.Rows.IndexOf(dr) + 1
                If OrdenTmp = Orden Then PuntoInserccion = Datos.Rows.IndexOf(dr)
                If OrdenTmp >= Orden Then dr(ColOrden) = CType(dr(ColOrden), Integer) + 1
            Else
                If GrupoTmp < Grupo Then PuntoInserccion = Datos.Rows.IndexOf(dr) + 1
            End If
        Next

        ' Pending grid edits are committed and editing is ended before the table is changed under
        ' the grid.
        mGrid.PerformAction(UltraGridAction.CommitRow)
        mGrid.PerformAction(UltraGridAction.ExitEditMode)
        mGrid.PerformAction(UltraGridAction.DeactivateCell)

        drNuevo = Datos.NewRow()

        drNuevo.Item(ColCodigo) = ValorCodigo
        If Me.ColCodigo2 IsNot Nothing Then drNuevo.Item(ColCodigo2) = ValorCodigo2
        drNuevo.Item(ColLinea) = NuevaLinea
        drNuevo.Item(ColGrupo) = Grupo
        drNuevo.Item(ColOrden) = Orden

        ' The table position puts the new row among its group in the grid; the Orden value alone
        ' would not reorder an unsorted band.
        Datos.Rows.InsertAt(drNuevo, PuntoInserccion)

        EnfocaLineaGrid(Grupo, Orden, True)

    End Sub

    ''' <summary>
    ''' Works like the grouped overload but numbers the whole table as one sequence; ColGrupo is
    ''' neither read nor written.
    ''' </summary>
    Public Sub InsertarLinea(ByVal Orden As Integer)
        Dim PuntoInserccion As Integer
        Dim OrdenTmp As Integer
        Dim NuevaLinea As Integer
        Dim drNuevo As DataRow

        mGrid.DisplayLayout.Bands(mBanda).ResetSortedColumns()

        '--- Buscamos un número de línea para la nueva fila
        NuevaLinea = DameNuevoCodigoLinea()
        If NuevaLinea <= 0 Then Exit Sub

        '--- Desplazamos hacia abajo las líneas
        For Each dr As DataRow In Datos.Rows
            If dr.RowState = DataRowState.Deleted Then Continue For
            OrdenTmp = CType(dr(ColOrden), Integer)
            If OrdenTmp < Orden Then PuntoInserccion = Datos.Rows.IndexOf(dr) + 1
            If OrdenTmp = Orden Then PuntoInserccion = Datos.Rows.IndexOf(dr)
            If OrdenTmp >= Orden Then dr(ColOrden) = CType(dr(ColOrden), Integer) + 1
        Next

        mGrid.PerformAction(UltraGridAction.CommitRow)
        mGrid.PerformAction(UltraGridAction.ExitEditMode)
        mGrid.PerformAction(UltraGridAction.DeactivateCell)

        drNuevo = Datos.NewRow()

        drNuevo.Item(ColCodigo) = ValorCodigo
        If Me.ColCodigo2 IsNot Nothing Then drNuevo.Item(ColCodigo2) = ValorCodigo2
        drNuevo.Item(ColLinea) = NuevaLinea
        drNuevo.Item(ColOrden) = Orden

        Datos.Rows.InsertAt(drNuevo, PuntoInserccion)

        EnfocaLineaGrid(Orden, True)

    End Sub


    Public Sub BorrarLinea(ByVal uRow As UltraGridRow)
        ' Static locals are kept per instance, so a second call that arrives while one is running
        ' (for example from events raised by the grid) returns at once.
        Static EnCurso As Boolean
        Dim drTemp As DataRow
        Dim Grupo, Orden, OrdenMax As Integer

        If uRow Is Nothing Then Exit Sub
        If EnCurso Then Exit Sub
        EnCurso = True
        Try
            If Not uRow.Hidden Then
                drTemp = CalculaDataRow(uRow)
                If ColGrupo IsNot Nothing Then Grupo = CType(drTemp.Item(ColGrupo), Integer)
                Orden = CType(drTemp.Item(ColOrden), Integer)
            End If
            ' A hidden row or a row with Orden 0 or group 0 is not deleted.
            If ColGrupo IsNot Nothing AndAlso Grupo = 0 Then Exit Sub
            If Orden = 0 Then Exit Sub

            '--- Desactivamos la fila activa del grid, para que se guarde la información que esté pendiente
            DeseleccionaLineaActivaGrid()

            '--- Borramos la linea
            If ColGrupo IsNot Nothing Then
                BorrarLinea(Orden, Grupo)
                OrdenMax = MaxValorOrden(Grupo)
                ' After the delete the following row has taken the deleted Orden and is focused;
                ' when the last row was deleted Orden is capped at the new maximum. Deleting 3 of
                ' 1,2,3 focuses 2.
                If Orden > OrdenMax Then Orden = OrdenMax
                EnfocaLineaGrid(Grupo, Orden, False)        '--- Activamos fila del grid
            Else
                BorrarLinea(Orden)
                OrdenMax = MaxValorOrden()
                If Orden > OrdenMax Then Orden = OrdenMax
                EnfocaLineaGrid(Orden, False)        '--- Activamos fila del grid
            End If
        Catch ex As Exception
            ' Any error ends the delete quietly; Finally still clears EnCurso, as it also does for
            ' the earlier Exit Sub lines.
            Exit Sub
        Finally
            EnCurso = False
        End Try
    End Sub

    ''' <summary>
    ''' Grupo -1 means no group filter. The filter selects rows at or after Orden, sorted by Orden,
    ''' so the match is deleted and every later row moves up by one: with 1..4 and Orden 2, rows 3
    ''' and 4 become 2 and 3.
    ''' </summary>
    Public Sub BorrarLinea(ByVal Orden As Integer, Optional ByVal Grupo As Integer = -1)
        Static EnCurso As Boolean

        If EnCurso Then Exit Sub
        EnCurso = True
        Try
            Dim drTmp As DataRow
            Dim OrdenTmp As Integer
            Dim dtSelect As String
            Dim OrderBy As String

            mGrid.DisplayLayout.Bands(mBanda).ResetSortedColumns()

            '--- Buscamos DataRow a borrar
            If Grupo >= 0 Then
                dtSelect = ColGrupo.ColumnName & " = '" & Grupo.ToString & _
                    "' AND " & ColOrden.ColumnName & " >= '" & Orden.ToString & "'"
            Else
                dtSelect = ColOrden.ColumnName & " >= '" & Orden.ToString & "'"
            End If
            OrderBy = ColOrden.ColumnName
            ' Select returns an array, so deleting rows inside the loop does not disturb the
            ' iteration.
            For Each drTmp In Datos.Select(dtSelect, OrderBy)
                OrdenTmp = CType(drTmp(ColOrden), Integer)
                If OrdenTmp = Orden Then drTmp.Delete()
                If OrdenTmp > Orden Then drTmp(ColOrden) = CType(drTmp(ColOrden), Integer) - 1
            Next
        Catch ex As Exception
            Exit Sub
        Finally
            EnCurso = False
        End Try

    End Sub

    ''' <summary>
    ''' Appends a row at the end of a group: an empty group gives MaxOrden 0, so the new row gets
    ''' Orden 1.
    ''' </summary>
    Public Sub NuevaLinea(ByVal Grupo As Integer)
        Dim i, GrupoTmp As Integer
        Dim MaxOrden As Integer = 0
        Dim dr As DataRow

        mGrid.DisplayLayout.Bands(mBanda).ResetSortedColumns()

        ' The scan runs backwards over every live row of the group and keeps the highest order.
        For i = Datos.Rows.Count - 1 To 0 Step -1
            dr = Datos.Rows(i)
            If dr.RowState = DataRowState.Deleted Then Continue For
            GrupoTmp = CType(dr(ColGrupo), Integer)
            If Grupo = GrupoTmp Then
                If CType(dr(ColOrden), Integer) > MaxOrden Then MaxOrden = CType(dr(ColOrden), Integer)
            End If
        Next
        ' Since InsertarLinea already focuses the new row, this focuses it a second time, also in
        ' edit mode.
        MaxOrden += 1
        InsertarLinea(Grupo, MaxOrden)
        EnfocaLineaGrid(Grupo, MaxOrden)

    End Sub

    ''' <summary>
    ''' Same as the grouped overload, but the new row goes after the highest Orden in the whole
    ''' table.
    ''' </summary>
    Public Sub NuevaLinea()
        Dim i As Integer
        Dim MaxOrden As Integer = 0
        Dim dr As DataRow

        mGrid.DisplayLayout.Bands(mBanda).ResetSortedColumns()

        For i = Datos.Rows.Count - 1 To 0 Step -1
            dr = Datos.Rows(i)
            If dr.RowState = DataRowState.Deleted Then Continue For
            If CType(dr(ColOrden), Integer) > MaxOrden Then MaxOrden = CType(dr(ColOrden), Integer)
        Next
        MaxOrden += 1
        InsertarLinea(MaxOrden)
        EnfocaLineaGrid(MaxOrden)

    End Sub

    ''' <summary>
    ''' Swaps the row with its neighbour: SaltoAdelante True swaps with Orden + 1, False with Orden
    ''' - 1.
    ''' </summary>
    Public Sub MoverLinea(ByVal uRow As UltraGridRow, ByVal SaltoAdelante As Boolean)
        Dim drTemp As DataRow
        Dim Grupo, Orden1, Orden2 As Integer

        If uRow Is Nothing Then Exit Sub
        If Not uRow.Hidden Then
            drTemp = CalculaDataRow(uRow)
            If ColGrupo IsNot Nothing Then Grupo = CType(drTemp.Item(ColGrupo), Integer)
            Orden1 = CType(drTemp.Item(ColOrden), Integer)
        End If
        If ColGrupo IsNot Nothing AndAlso Grupo = 0 Then Exit Sub
        If Orden1 = 0 Then Exit Sub
        If SaltoAdelante Then
            Orden2 = Orden1 + 1
        Else
            Orden2 = Orden1 - 1
        End If
        ' Moving the first row backwards stops here; moving past the last row leaves
        ' IntercambiarLineas with no row for Orden2, so nothing is swapped.
        If Orden2 = 0 Then Exit Sub

        DeseleccionaLineaActivaGrid()
        If ColGrupo IsNot Nothing Then
            IntercambiarLineas(Orden1, Orden2, Grupo)
            EnfocaLineaGrid(Grupo, Orden2, False)
        Else
            IntercambiarLineas(Orden1, Orden2)
            EnfocaLineaGrid(Orden2, False)
        End If

    End Sub


    ''' <summary>
    ''' Orden1 is made the larger value. Example: with rows at 3 and 4, the row at 4 gets 3, the row
    ''' at 3 gets 4, and the former row 4 moves to the grid index of the other.
    ''' </summary>
    Public Sub IntercambiarLineas(ByVal Orden1 As Integer, ByVal Orden2 As Integer, Optional ByVal Grupo As Integer = -1)
        Dim OrdenTmp As Integer
        Dim Ur1 As UltraGridRow
        Dim Ur2 As UltraGridRow
        Dim Dr1 As DataRow
        Dim Dr2 As DataRow

        If Orden1 = Orden2 Then Exit Sub


        If Orden2 > Orden1 Then
            OrdenTmp = Orden2
            Orden2 = Orden1
            Orden1 = OrdenTmp
        End If

        mGrid.DisplayLayout.Bands(mBanda).ResetSortedColumns()

        Ur1 = DameUltraRow(Orden1, Grupo)
        Ur2 = DameUltraRow(Orden2, Grupo)
        If Ur1 Is Nothing OrElse Ur2 Is Nothing Then Exit Sub
        Dr1 = DataRowDeLinea(Ur1)
        Dr2 = DataRowDeLinea(Ur2)
        Dr1.Item(ColOrden) = Orden2
        Dr2.Item(ColOrden) = Orden1
        ' The grid row is moved as well, because an unsorted band would otherwise still show the
        ' old order after the values are swapped.
        ListaUltraRows().Move(Ur1, Ur2.Index, False)

    End Sub

    ''' <summary>
    ''' Returns the first grid row in the current row collection whose Orden, and group when Grupo
    ''' is 0 or more, match by their string form; otherwise Nothing.
    ''' </summary>
    Public Function DameUltraRow(ByVal Orden As Integer, Optional ByVal Grupo As Integer = -1) As UltraGridRow
        Dim dr As DataRow
        Dim ur As UltraGridRow = Nothing
        Dim rt As RowsCollection = ListaUltraRows()

        If rt Is Nothing Then Return Nothing
        For Each ur In rt
            dr = DataRowDeLinea(ur)
            If dr Is Nothing Then Continue For
            If Grupo >= 0 Then
                If dr.Item(ColGrupo).ToString <> Grupo.ToString Then Continue For
            End If
            If dr.Item(ColOrden).ToString <> Orden.ToString Then Continue For
            Return ur
        Next
        Return Nothing

    End Function

    ''' <summary>
    ''' Unlike CalculaDataRow, returns Nothing for a missing row or a row with no list object, so
    ''' callers can skip such rows.
    ''' </summary>
    Public Shared Function DataRowDeLinea(ByVal uRow As UltraGridRow) As DataRow

        If uRow IsNot Nothing AndAlso uRow.ListObject IsNot Nothing Then
            Return DirectCast(uRow.ListObject, System.Data.DataRowView).Row
        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Does nothing unless there is an active row and it is selected; callers use it so that
    ''' pending input is saved before rows change.
    ''' </summary>
    Public Sub DeseleccionaLineaActivaGrid()
        If Me.mGrid.ActiveRow Is Nothing Then Exit Sub
        If Not Me.mGrid.ActiveRow.Selected Then Exit Sub
        Me.mGrid.PerformAction(CType(36, UltraGridAction))
    End Sub

    ''' <summary>
    ''' Looks in the current row collection for the row with this group and Orden. It saves pending
    ''' input, activates the row, then activates the first visible cell that can be edited. When
    ''' Editar is True it also tries edit mode, moving to the next such cell if editing is refused.
    ''' Needs ColGrupo to be set.
    ''' </summary>
    Public Sub EnfocaLineaGrid(ByVal Grupo As Integer, ByVal Orden As Integer, Optional ByVal Editar As Boolean = True)
        Dim rwt As RowsCollection = ListaUltraRows()
        Dim drt As DataRow
        Dim Celda As UltraGridCell
        Dim OrdenTmp As Integer
        Dim GrupoTmp As Integer

        If rwt Is Nothing Then Exit Sub
        For lr = 0 To rwt.Count - 1
            drt = CalculaDataRow(rwt(lr))
            GrupoTmp = CType(drt.Item(ColGrupo), Integer)
            OrdenTmp = CType(drt.Item(ColOrden), Integer)
            ' The loop does not stop after a match, so if two rows share the group and Orden, the
            ' last one ends up focused.
            If GrupoTmp = Grupo And OrdenTmp = Orden Then
                mGrid.PerformAction(UltraGridAction.CommitRow)
                DeseleccionaLineaActivaGrid()   '--- Fuerza almacenamiento desde los controles DataBound que estén activos en el Grid (sobre todo checks de SI/NO)
                mGrid.Focus()         '--- Este fuerza almacenamiento en las cajas de texto...
                '--- Si no estamos editando hay que hacer yield para que se almacene del todo
                Application.DoEvents()  '--- 26.3.2013 Para propiedades de objetos de data bindign, si se almacena desde la pérdida del foco
                rwt(lr).Activate()
                For c = 0 To rwt(lr).Cells.Count - 1
                    Celda = rwt(lr).Cells(c)
                    If Celda.Column.IsVisibleInLayout AndAlso Celda.CanEnterEditMode Then
                        Celda.Activate()
                        '--- Ponemos en edición
                        If Not Editar Then Exit For
                        mGrid.PerformAction(UltraGridAction.EnterEditMode)
                        If Celda.IsInEditMode Then Exit For
                    End If
                    Celda = Nothing
                Next
            End If
        Next

    End Sub

    ''' <summary>
    ''' Same search without groups. Here the grid focus and the DoEvents yield happen after each
    ''' candidate cell is activated, not before the row is activated.
    ''' </summary>
    Public Sub EnfocaLineaGrid(ByVal Orden As Integer, Optional ByVal Editar As Boolean = True)
        Dim rt As RowsCollection = ListaUltraRows()
        Dim Celda As UltraGridCell
        Dim OrdenTmp As Integer

        If rt Is Nothing Then Exit Sub
        For lr = 0 To rt.Count - 1
            OrdenTmp = CType(CalculaDataRow(rt(lr)).Item(ColOrden), Integer)
            If OrdenTmp = Orden Then
                mGrid.PerformAction(UltraGridAction.CommitRow)    '--- Fuerza almacenamiento desde los controles DataBound que estén activos en el Grid (sobre todo checks de SI/NO)
                DeseleccionaLineaActivaGrid()
                rt(lr).Activate()
                For c = 0 To rt(lr).Cells.Count - 1
                    Celda = rt(lr).Cells(c)
                    If Celda.Column.IsVisibleInLayout AndAlso Celda.CanEnterEditMode Then
                        Celda.Activate()
                        mGrid.Focus()         '--- Este fuerza almacenamiento en las cajas de texto...
                        '--- Si no estamos editando hay que hacer yield para que se almacene del todo
                        Application.DoEvents()  '--- 26.3.2013 Para propiedades de objetos de data bindign, si se almacena desde la pérdida del foco
                        '--- Ponemos en edición
                        If Not Editar Then Exit For
                        mGrid.PerformAction(UltraGridAction.EnterEditMode)
                        If Celda.IsInEditMode Then Exit For
                    End If
                    Celda = Nothing
                Next
            End If
        Next

    End Sub

    ''' <summary>
    ''' Reads the rows shown in the grid, not Datos. Grupo 0 (the default) takes all rows, a
    ''' positive Grupo only that group. Returns 0 when no row qualifies or no row collection is
    ''' available.
    ''' </summary>
    Public Function MaxValorOrden(Optional ByVal Grupo As Integer = 0) As Integer
        Dim rt As RowsCollection = ListaUltraRows()
        Dim drt As DataRow
        Dim GrupoTmp As Integer
        Dim OrdenTmp As Integer
        Dim OrdenMax As Integer

        If rt Is Nothing Then Return 0
        For lr = 0 To rt.Count - 1
            drt = CalculaDataRow(rt(lr))
            If Grupo > 0 Then
                GrupoTmp = CType(drt.Item(ColGrupo), Integer)
                OrdenTmp = CType(drt.Item(ColOrden), Integer)
                If GrupoTmp = Grupo And OrdenTmp > OrdenMax Then OrdenMax = OrdenTmp
            Else
                OrdenTmp = CType(drt.Item(ColOrden), Integer)
                If OrdenTmp > OrdenMax Then OrdenMax = OrdenTmp
            End If
        Next
        Return OrdenMax

    End Function

    ''' <summary>
    ''' Reads the top-level grid rows no matter which band was assigned. A positive Grupo shows only
    ''' that group, 0 shows every row, and a negative value hides them all.
    ''' </summary>
    Public Sub MostrarGrupo(ByVal Grupo As Integer)
        Dim GrupoTmp As Integer
        Dim ur As UltraGridRow

        For Each ur In mGrid.Rows
            GrupoTmp = CType(CalculaDataRow(ur).Item(ColGrupo), Integer)
            If Grupo > 0 Then
                If (Grupo = GrupoTmp) Then
                    ur.Hidden = False
                Else
                    ur.Hidden = True
                End If
            Else
                If Grupo = 0 Then
                    ur.Hidden = False
                Else
                    ur.Hidden = True
                End If
            End If
        Next
    End Sub

    Private Function DameNuevoCodigoLinea() As Integer

        Dim Linea As Integer
        ' Entries 0 to 1000; line numbers above 1000 are ignored when marking and are never
        ' returned.
        Dim Marcas(1000) As Boolean

        For Each dr As DataRow In Datos.Rows
            If dr.RowState <> DataRowState.Deleted Then
                Linea = CType(dr(ColLinea), Integer)
            Else
                ' A deleted row keeps its original line number, so that number is not given to a
                ' new row while the deletion is still pending.
                Linea = CType(dr(ColLinea, DataRowVersion.Original), Integer)
            End If
            If Linea <= Marcas.GetUpperBound(0) Then Marcas(Linea) = True
        Next

        For Linea = 1 To Marcas.GetUpperBound(0)
            If Not Marcas(Linea) Then Return Linea
        Next

        Return -1

    End Function

    ''' <summary>
    ''' Band 0 gives the grid's top-level rows. Band 1 gives the detail rows under the parent of the
    ''' active row, so band 1 operations do nothing unless a detail row is active. Any other band
    ''' gives Nothing.
    ''' </summary>
    Private Function ListaUltraRows() As RowsCollection
        Dim rwb As RowsCollection

        If Me.mBanda = 0 Then
            rwb = Me.Grid(0).Rows
            Return rwb
        End If

        '--- Comprobación de tanda 1 (línea de detalle)
        If Me.mBanda = 1 Then
            If Grid.ActiveRow Is Nothing Then Return Nothing
            If Grid.ActiveRow.Band.Index <> 1 Then Return Nothing
            If Grid.ActiveRow.ParentRow Is Nothing Then Return Nothing
            Return Grid.ActiveRow.ParentRow.ChildBands(0).Rows
        End If

        Return Nothing


    End Function

    ''' <summary>
    ''' Returns 1 when the grid shows an add-new row at the end of band 0, so the navigation helpers
    ''' skip it, and returns 0 otherwise.
    ''' </summary>
    Private Shared Function DameBase(UG As UltraGrid) As Integer

        If UG.DisplayLayout.Override.AllowAddNew = AllowAddNew.No Then Return 0
        If UG.DisplayLayout.Bands(0).Override.AllowAddNew = AllowAddNew.No Then Return 0
        ' When both the layout and band 0 leave AllowAddNew at Default, no add-new row is counted.
        If UG.DisplayLayout.Override.AllowAddNew = AllowAddNew.Default AndAlso UG.DisplayLayout.Bands(0).Override.AllowAddNew = AllowAddNew.Default Then Return 0
        Return 1

    End Function

End Class
