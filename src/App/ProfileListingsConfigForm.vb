' Builds the list of listings for a chosen category and position and shows it in ListingsGrid.
' NuevoListado reads the form-level _opcion (the category) and its argument x (the position) and
' maps the pair to one ReportFactory.ReportKind number. CargarListadoBorde creates that report and
' adds it to a fresh _Listados selector. CargarEnGrid then copies each listing's ID and title into
' a new DataTable bound to the grid. _opcion must be set before NuevoListado is called, and
' CargarEnGrid expects _Listados to have been created, which NuevoListado always does first.
Partial Public Class ProfileListingsConfigForm
    ''' <summary>
    ''' Category read by NuevoListado; only the values 1 to 9 have position tables, so any other
    ''' value leaves the selector empty and the grid shows no rows.
    ''' </summary>
    Dim _opcion As Integer
    ''' <summary>
    ''' Rebuilt on every CargarEnGrid call and left as the grid's DataSource, so it always mirrors
    ''' the latest _Listados.
    ''' </summary>
    Dim Tabla As DataTable
    ''' <summary>
    ''' Scratch row reused by CargarEnGrid; each iteration points it at a new row before adding it.
    ''' </summary>
    Dim _Fila As DataRow
    ''' <summary>
    ''' The listings of the chosen category and position, shown in ListingsGrid.
    ''' </summary>
    Private _Listados As CapaUtil.zClsSelectorListados

    ''' <summary>
    ''' Adds listing number Numero (its CapaDatosProcesos ReportKind) to the selector.
    ''' </summary>
    Private Sub CargarListadoBorde(ByVal Numero As Integer, ByVal Selector As CapaUtil.zClsSelectorListados)
        ' The integer is cast straight to the enum, and Visual Basic does not check that a member
        ' with that value exists; the report CreateReport returns for Numero is added to the end
        ' of the given selector.
        Selector.Add(ReportFactory.CreateReport(CType(Numero, ReportFactory.ReportKind)))
    End Sub

    ''' <summary>
    ''' Shows the selector's listings, number and title, in ListingsGrid.
    ''' </summary>
    Private Sub CargarEnGrid()
        ' A new table is made rather than the old one being cleared, so rows from the previous
        ' category or position never carry over into the grid.
        Tabla = New DataTable
        Tabla.Columns.Add("Codigo", GetType(Integer))
        Tabla.Columns.Add("Descripcion", GetType(String))
        ' Runs over every listing in the selector; when nListados is 0 the loop body never runs
        ' and the grid is bound to an empty table that still has both columns.
        For i As Integer = 0 To _Listados.nListados - 1
            _Fila = Tabla.NewRow
            ' Codigo holds the ID reported by the listing object itself, as read back from the
            ' selector, not the number passed to CargarListadoBorde.
            _Fila("Codigo") = _Listados.Listados(i).ID
            _Fila("Descripcion") = _Listados.Listados(i).TituloListado
            Tabla.Rows.Add(_Fila)
        Next
        ' Rebinding replaces whatever the grid showed before with the two columns Codigo and
        ' Descripcion.
        ListingsGrid.DataSource = Tabla
    End Sub

    ''' <summary>
    ''' x is a zero-based position within the category in _opcion. For example, with _opcion = 1 and
    ''' x = 2, only kind 45 is added, so the grid shows a single row.
    ''' </summary>
    Private Sub NuevoListado(x As Integer)
        ' The selector is recreated on every call so that the grid shows only the listing for this
        ' category and position.
        _Listados = Nothing
        _Listados = New CapaUtil.zClsSelectorListados
        ' Each category has its own If block; since _opcion holds one value, at most one block
        ' runs. An x with no matching Case adds nothing, and the grid then shows no rows.
        If _opcion = 1 Then
            Select Case x
                Case 0
                    CargarListadoBorde(30, _Listados)
                Case 1
                    CargarListadoBorde(56, _Listados)
                Case 2
                    CargarListadoBorde(45, _Listados)
                Case 3
                    CargarListadoBorde(41, _Listados)
                Case 4
                    CargarListadoBorde(46, _Listados)
                Case 5
                    CargarListadoBorde(52, _Listados)
                Case 6
                    CargarListadoBorde(63, _Listados)
                Case 7
                    CargarListadoBorde(44, _Listados)
                Case 8
                    CargarListadoBorde(61, _Listados)
                Case 9
                    CargarListadoBorde(55, _Listados)
                Case 10
                    CargarListadoBorde(64, _Listados)
                Case 11
                    CargarListadoBorde(29, _Listados)
                Case 12
                    CargarListadoBorde(54, _Listados)
                Case 13
                    CargarListadoBorde(72, _Listados)
                Case 14
                    CargarListadoBorde(48, _Listados)
                Case 15
                    CargarListadoBorde(34, _Listados)
                Case 16
                    ' This is the only position whose listing depends on a setting: when
                    ' AppState.GeneralParams.UnificarClientesSDO is False, kind 31 is added; when
                    ' it is True, kind 90 is added.
                    If Not AppState.GeneralParams.UnificarClientesSDO Then
                        CargarListadoBorde(31, _Listados)
                    Else
                        CargarListadoBorde(90, _Listados)
                    End If
                Case 17
                    CargarListadoBorde(7, _Listados)
                Case 18
                    CargarListadoBorde(8, _Listados)
                Case 19
                    CargarListadoBorde(33, _Listados)
                Case 20
                    CargarListadoBorde(32, _Listados)
                Case 21
                    CargarListadoBorde(51, _Listados)
                Case 22
                    CargarListadoBorde(79, _Listados)
            End Select
        End If
        ' Category 2 has positions 0 to 21, each adding one kind.
        If _opcion = 2 Then
            Select Case x
                Case 0
                    CargarListadoBorde(38, _Listados)
                Case 1
                    CargarListadoBorde(1, _Listados)
                Case 2
                    CargarListadoBorde(50, _Listados)
                Case 3
                    CargarListadoBorde(58, _Listados)
                Case 4
                    CargarListadoBorde(42, _Listados)
                Case 5
                    CargarListadoBorde(35, _Listados)
                Case 6
                    CargarListadoBorde(43, _Listados)
                Case 7
                    CargarListadoBorde(37, _Listados)
                Case 8
                    CargarListadoBorde(40, _Listados)
                Case 9
                    CargarListadoBorde(78, _Listados)
                Case 10
                    CargarListadoBorde(77, _Listados)
                Case 11
                    CargarListadoBorde(60, _Listados)
                Case 12
                    CargarListadoBorde(47, _Listados)
                Case 13
                    CargarListadoBorde(23, _Listados)
                Case 14
                    CargarListadoBorde(28, _Listados)
                Case 15
                    CargarListadoBorde(62, _Listados)
                Case 16
                    CargarListadoBorde(76, _Listados)
                Case 17
                    CargarListadoBorde(77, _Listados)
                Case 18
                    CargarListadoBorde(80, _Listados)
                Case 19
                    CargarListadoBorde(84, _Listados)
                Case 20
                    CargarListadoBorde(86, _Listados)
                Case 21
                    CargarListadoBorde(88, _Listados)
            End Select
        End If
        ' Category 3 has positions 0 to 17.
        If _opcion = 3 Then
            Select Case x
                Case 0
                    CargarListadoBorde(53, _Listados)
                Case 1
                    CargarListadoBorde(27, _Listados)
                Case 2
                    CargarListadoBorde(49, _Listados)
                Case 3
                    CargarListadoBorde(39, _Listados)
                Case 4
                    CargarListadoBorde(57, _Listados)
                Case 5
                    CargarListadoBorde(2, _Listados)
                Case 6
                    CargarListadoBorde(25, _Listados)
                Case 7
                    CargarListadoBorde(19, _Listados)
                Case 8
                    CargarListadoBorde(9, _Listados)
                Case 9
                    CargarListadoBorde(66, _Listados)
                Case 10
                    CargarListadoBorde(14, _Listados)
                Case 11
                    CargarListadoBorde(4, _Listados)
                Case 12
                    CargarListadoBorde(10, _Listados)
                Case 13
                    CargarListadoBorde(15, _Listados)
                Case 14
                    CargarListadoBorde(73, _Listados)
                Case 15
                    CargarListadoBorde(12, _Listados)
                Case 16
                    CargarListadoBorde(85, _Listados)
                Case 17
                    CargarListadoBorde(93, _Listados)
            End Select
        End If
        ' Categories 4, 8 and 9 each have only position 0, so any other x leaves their grid empty.
        If _opcion = 4 Then
            Select Case x
                Case 0
                    CargarListadoBorde(59, _Listados)
            End Select
        End If
        ' Category 5 has positions 0 to 2.
        If _opcion = 5 Then
            Select Case x
                Case 0
                    CargarListadoBorde(21, _Listados)
                Case 1
                    CargarListadoBorde(67, _Listados)
                Case 2
                    CargarListadoBorde(82, _Listados)
            End Select
        End If
        ' Category 6 has positions 0 to 17; kinds 61, 52, 7 and 8 also appear under category 1, so
        ' the same listing can be reached from either category.
        If _opcion = 6 Then
            Select Case x
                Case 0
                    CargarListadoBorde(3, _Listados)
                Case 1
                    CargarListadoBorde(26, _Listados)
                Case 2
                    CargarListadoBorde(22, _Listados)
                Case 3
                    CargarListadoBorde(24, _Listados)
                Case 4
                    CargarListadoBorde(61, _Listados)
                Case 5
                    CargarListadoBorde(13, _Listados)
                Case 6
                    CargarListadoBorde(52, _Listados)
                Case 7
                    CargarListadoBorde(7, _Listados)
                Case 8
                    CargarListadoBorde(8, _Listados)
                Case 9
                    CargarListadoBorde(6, _Listados)
                Case 10
                    CargarListadoBorde(18, _Listados)
                Case 11
                    CargarListadoBorde(16, _Listados)
                Case 12
                    CargarListadoBorde(17, _Listados)
                Case 13
                    CargarListadoBorde(5, _Listados)
                Case 14
                    CargarListadoBorde(11, _Listados)
                Case 15
                    CargarListadoBorde(20, _Listados)
                Case 16
                    CargarListadoBorde(70, _Listados)
                Case 17
                    CargarListadoBorde(81, _Listados)
            End Select
        End If
        ' Category 7 has positions 0 to 4.
        If _opcion = 7 Then
            Select Case x
                Case 0
                    CargarListadoBorde(71, _Listados)
                Case 1
                    CargarListadoBorde(65, _Listados)
                Case 2
                    CargarListadoBorde(69, _Listados)
                Case 3
                    CargarListadoBorde(68, _Listados)
                Case 4
                    CargarListadoBorde(83, _Listados)
            End Select
        End If
        If _opcion = 8 Then
            Select Case x
                Case 0
                    CargarListadoBorde(74, _Listados)
            End Select
        End If
        If _opcion = 9 Then
            Select Case x
                Case 0
                    CargarListadoBorde(75, _Listados)
            End Select
        End If

        ' Runs even when nothing was added, so an unmatched category or position clears the grid
        ' rather than leaving the old list in view.
        CargarEnGrid()
    End Sub
End Class
