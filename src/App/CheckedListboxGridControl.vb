' Shows a type's options as a two-band tick grid of options and their sub-options, and keeps each
' parent's tick in step with its children. SourceData binds the dataset and hooks its Opciones
' table's events. Tipo filters the bound rows by type, applies the layout on its first call, and
' indexes the visible top-level rows by Codigo. Each change to Seleccionado goes through two table
' events. ColumnChanging copies a child's proposed value into an unticked parent, then
' ColumnChanged recomputes every top-level row from its children behind a re-entry flag. The
' select-all and deselect-all buttons walk the rows recursively.
Imports CapaDatos
Imports CapaUtil
Imports CapaRecursos
Imports Infragistics.Win

Public Class CheckedListboxGridControl
    ''' <summary>
    ''' Declared WithEvents so the ColumnChanging and ColumnChanged handlers below follow whichever
    ''' Opciones table SourceData last assigned; assigning Nothing unhooks them.
    ''' </summary>
    Private WithEvents OpcionXTipoDt As DsGenericoCheckedListbox.OpcionesDataTable
    ''' <summary>
    ''' Maps each top-level row's Codigo to its grid row, and ColumnChanging finds parents here by
    ''' CodOpcionPadre; while it is still Nothing, the layout has not yet been applied.
    ''' </summary>
    Private OpcionesPadreLst As Generic.Dictionary(Of Integer, UltraWinGrid.UltraGridRow)
    Private TipoActual As Integer
    ''' <summary>
    ''' Set while MarcarCompletoGridPadre writes top-level values, so the ColumnChanged events those
    ''' writes raise do not start another recalculation.
    ''' </summary>
    Private RecalculandoPadres As Boolean
    ''' <summary>
    ''' Set this before Tipo, because the parent-row index is built from the bound rows each time
    ''' Tipo is set.
    ''' </summary>
    Public WriteOnly Property SourceData As DsGenericoCheckedListbox
        Set(value As DsGenericoCheckedListbox)
            OptionsData = value
            Me.Bindings.DataSource = value
            Me.OpcionXTipoDt = If(value Is Nothing, Nothing, value.Opciones)
        End Set
    End Property

    Public Property Tipo As Integer
        Get
            Return Me.TipoActual
        End Get
        Set(value As Integer)
            Me.TipoActual = value
            ' On the first set only, this applies the grid layout. Every set indexes the top-level
            ' rows visible under this type's filter.
            If Me.OpcionesPadreLst Is Nothing Then
                AsignarLayoutGrid()
            End If
            Me.Bindings.Filter = "Tipo= " + value.ToString
            ' The index is rebuilt on each set, so only parents visible under the current type can
            ' be found; a change to a row whose parent is not indexed makes the lookup in
            ' ColumnChanging throw KeyNotFoundException.
            OpcionesPadreLst = New Generic.Dictionary(Of Integer, UltraWinGrid.UltraGridRow)
            ObtenerIndexRowOpciones()
            Me.Bindings.Filter = ""
            Bindings.Filter = "Tipo= " + value.ToString
        End Set
    End Property

    Public Overrides Property Text As String
        Get
            Return Me.TitleEditor.Text
        End Get
        Set(value As String)
            Me.TitleEditor.Text = value
        End Set
    End Property

    Private Sub ObtenerIndexRowOpciones()
        Dim row As UltraWinGrid.UltraGridRow
        For index = 0 To Grid.Rows.Count - 1
            row = Grid.Rows(index)
            ' Dictionary.Add throws on a repeated key, so Codigo must be unique among the
            ' top-level rows visible for one type.
            OpcionesPadreLst.Add(CInt(row.Cells("Codigo").Value), row)
        Next
    End Sub

    Private Sub AsignarLayoutGrid()
        Me.Grid.ConfigurarColumnasGridPadredeOpciones()

        Grid.DisplayLayout.Bands.Item("Opciones").Columns("Descripcion").Width = Me.Grid.Width - Me.Grid.GetDimensionGrid(TellaNoGrid.Dimensiones.Width, Grid.DisplayLayout.Bands("Opciones").Columns("Seleccionado"))
        Me.Grid.DisplayLayout.Bands.Item("Opciones_SubOpciones").Columns("Descripcion").Width = Me.Grid.Width - Me.Grid.GetDimensionGrid(TellaNoGrid.Dimensiones.Width, Grid.DisplayLayout.Bands("Opciones_SubOpciones").Columns("Seleccionado"))

        Grid.County(Me.Grid.DisplayLayout.Bands.Item("Opciones"))
        Grid.County(Me.Grid.DisplayLayout.Bands.Item("Opciones_SubOpciones"))
    End Sub

    Private Sub OpcionXTipoDt_ColumnChanging(sender As Object, e As DataColumnChangeEventArgs) Handles OpcionXTipoDt.ColumnChanging
        Dim opcionPadreRow As UltraWinGrid.UltraGridRow
        If e.Column.ColumnName.Equals("Seleccionado") Then
            ' A CodOpcionPadre of 0 marks a top-level row, which has no parent to update.
            If Not e.Row.Item("CodOpcionPadre") = 0 Then
                opcionPadreRow = OpcionesPadreLst.Item(CInt(e.Row.Item("CodOpcionPadre")))
                ' Only an unticked parent changes: a child proposed at 1 under a parent at 0 sets
                ' the parent to 1, a parent already above 0 keeps its value, and unticking a child
                ' never unticks the parent here.
                If CInt(opcionPadreRow.Cells.Item("Seleccionado").Value) = 0 Then
                    opcionPadreRow.Cells.Item("Seleccionado").Value = e.ProposedValue
                End If
            End If

        End If
    End Sub

    Public Sub FiltroBuscarOpcionesDeEnvio(ByVal pArticuloCategoria As String, ByVal pArticulo As String, ByVal pTextoBusqueda As String)
        ' Assigning Filter replaces the Tipo filter. Only pTextoBusqueda is used, with each single
        ' quote doubled so the text stays inside the LIKE literal.
        Me.Bindings.Filter = "Opciones_SubOpciones.Descripcion LIKE '%" + Replace(pTextoBusqueda, "'", "''") + "%'"
    End Sub

    Private Sub SeleccionarTodasLasOpciones(sender As Object, e As EventArgs) Handles SelectAllButton.Click
        Dim row As UltraWinGrid.UltraGridRow

        ' Only top-level rows are visited here, and MarcarCheckRow reaches their children.
        For cont = 0 To Grid.Rows.Count - 1
            row = Grid.GetRow(CapaUtil.TellaNoGrid.Objetos.Fila, cont)
            MarcarCheckRow(row)
        Next
    End Sub

    Private Sub DesmarcarTodasLasOpciones(sender As Object, e As EventArgs) Handles DeselectAllButton.Click
        Dim row As UltraWinGrid.UltraGridRow
        For cont = 0 To Grid.Rows.Count - 1
            row = Grid.GetRow(CapaUtil.TellaNoGrid.Objetos.Fila, cont)
            DesmarcarCheckRow(row)
        Next
    End Sub

    Private Sub DesmarcarCheckRow(ByVal row As UltraWinGrid.UltraGridRow)
        Dim cont As Integer
        cont = 0
        ' Only a ticked row is cleared and descended into, so ticked children beneath an unticked
        ' row keep their ticks; only the first child band is walked.
        If CInt(row.Cells.Item("Seleccionado").Value) > 0 Then
            row.Cells.Item("Seleccionado").Value = 0

            While row.ChildBands IsNot Nothing AndAlso row.ChildBands.Item(0).Rows.Count > cont
                If CInt(row.ChildBands.Item(0).Rows.Item(cont).Cells.Item("Seleccionado").Value) > 0 Then
                    DesmarcarCheckRow(row.ChildBands.Item(0).Rows.Item(cont))
                End If
                cont = cont + 1
            End While

        End If
    End Sub

    Private Sub MarcarCheckRow(ByVal row As UltraWinGrid.UltraGridRow)
        Dim cont As Integer
        cont = 0
        ' An already ticked row keeps its value but its children are still walked, and only the
        ' first child band is walked.
        If Not CInt(row.Cells.Item("Seleccionado").Value) > 0 Then
            row.Cells.Item("Seleccionado").Value = 1
        End If
        While row.ChildBands IsNot Nothing AndAlso row.ChildBands.Item(0).Rows.Count > cont
            MarcarCheckRow(row.ChildBands.Item(0).Rows.Item(cont))
            cont = cont + 1
        End While
    End Sub

    Private Sub OpcionXTipoDt_SubOpcionesXTipo_ColumnChanged(sender As Object, e As DataColumnChangeEventArgs) Handles OpcionXTipoDt.ColumnChanged
        ' Skipped while the flag is set, because the writes in MarcarCompletoGridPadre raise this
        ' event again.
        If e.Column.ColumnName = "Seleccionado" AndAlso Not Me.RecalculandoPadres Then
            If Grid.GetCeldaActiva() IsNot Nothing Then
                Grid.CheckGridPadre(New System.EventArgs)

                If e.Row.GetParentRow(0) IsNot Nothing Then
                    Dim CodTipo As Integer
                    Dim row As UltraWinGrid.UltraGridRow
                    row = Grid.ActiveRow
                    CodTipo = CInt(e.Row.Item("Tipo"))
                    If row IsNot Nothing Then

                    End If
                End If
            End If

            ' Runs on every committed Seleccionado change and recomputes all top-level rows from
            ' TieneHijosMarcados.
            Me.RecalculandoPadres = True
            ' The Finally clears the flag even if recalculation throws, so later changes are still
            ' handled.
            Try
                MarcarCompletoGridPadre()
            Finally
                Me.RecalculandoPadres = False
            End Try
        End If
    End Sub

    Private Sub MarcarCompletoGridPadre()
        Dim SubOpcionesRow As UltraWinGrid.UltraGridRow

        'asignar subOpcion--------------------------------------
        For index = 0 To Grid.Rows.Count - 1
            SubOpcionesRow = Grid.GetRow(TellaNoGrid.Objetos.Fila, index)
            ' A value written here leaves the row ticked for later passes. For example, a parent
            ' at 0 with 2 ticked children becomes 2, and if one child is then unticked, the next
            ' pass keeps 2 because the ticked branch returns the stored value.
            SubOpcionesRow.Cells.Item("Seleccionado").Value = TieneHijosMarcados(SubOpcionesRow, 0)
        Next
    End Sub

    ''' <summary>
    ''' For an unticked row, returns the number of ticked children: 2 of 3 ticked gives 2, and none
    ''' gives 0. For a ticked row, returns its current value, so 1 stays 1 and 3 stays 3.
    ''' </summary>
    Private Function TieneHijosMarcados(ByVal row As UltraWinGrid.UltraGridRow, ByVal pTipo As Integer) As Integer
        Dim successCount As New Integer
        Dim cont As New Integer
        successCount = 0
        If row.Cells.Item("Seleccionado").Value = 0 Then
            ' Counts only direct children in the first child band, so grandchildren are not looked
            ' at.
            If row.ChildBands Is Nothing OrElse row.ChildBands.Item(0).Rows.Count = 0 Then
                Return 0
            Else
                While row.ChildBands.Item(0).Rows.Count > cont
                    If CInt(row.ChildBands.Item(0).Rows(cont).Cells.Item("Seleccionado").Value) > 0 Then
                        successCount = successCount + 1
                    End If
                    cont = cont + 1
                End While
            End If
        Else
            successCount = CInt(row.Cells.Item("Seleccionado").Value)
        End If

        Return successCount
    End Function

End Class
