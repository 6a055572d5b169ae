' Two report generators each count units per article variant. Each queries subline rows joined to
' Articulos and three times to Articulos_TyC_Definicion, copies every fetched row into a typed
' VistaVentasTpvTyc table with a zero-padded composite key, and then collapses rows that share a
' Todas_TyC value into one row with the summed units. SalesSublinesReport loads
' AlbaranesVenta_Sublineas_TyC and Documentos_Lineas into the same working table before grouping,
' so equal keys from both sources are added together. DeliveryNoteSublinesReport follows the same
' three phases over AlbaranesC_Sublineas_TyC alone. In both, GenerarDatos takes its range bounds
' from ParametroSQL, fills through Ta.FillMasivo and passes the grouped table to EnlazarListado as
' its final step.
Partial Class SalesReports
    ''' <summary>
    ''' Merges two sources of subline rows into one per-variant unit total, with a separate query
    ''' for each source.
    ''' </summary>
    Public Class SalesSublinesReport
        Inherits ParameterListing
        ''' <summary>
        ''' Runs in four phases: query the first source, query the second, copy both into
        ''' TablaLista, then group TablaLista into TablaLista2. The grouping depends on every row
        ''' being in TablaLista first.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            ' TablaLista receives one row per fetched line from both queries. TablaLista2 receives
            ' one row per distinct Todas_TyC value and is the only table that reaches the listing.
            Dim TablaLista As New CapaDatos.DsDocumentos.VistaVentasTpvTycDataTable
            Dim Registro As CapaDatos.DsDocumentos.VistaVentasTpvTycRow

            Dim TablaLista2 As New CapaDatos.DsDocumentos.VistaVentasTpvTycDataTable
            ' Running unit total for the group being summed. It is reset to zero after each
            ' summary row is added, so totals never carry over between groups.
            Dim UnidadesTodas As Decimal = 0

            ' TablaAlb and TablaAlbT are untyped because their columns come from the Campos text
            ' chosen at run time. Later code reads them by those column names.
            Dim TablaAlb As New DataTable
            Dim FilaAlb As DataRow
            Dim Campos As String
            Dim Tablas As String
            Dim Filtro As String

            Dim TablaAlbT As New DataTable
            Dim FilaAlbT As DataRow

            ' The three descriptions from Articulos_TyC_Definicion are aliased Expr1, Expr2 and
            ' Expr3 so the three joins to the same table give distinct column names. The loop
            ' below reads them by exactly these aliases.
            Campos = "AlbaranesVenta_Sublineas_TyC.Articulo, " & _
                       "AlbaranesVenta_Sublineas_TyC.Unidades, " & _
                       "AlbaranesVenta_Sublineas_TyC.Serie, " & _
                       "AlbaranesVenta_Sublineas_TyC.Fecha, " & _
                       "Articulos_TyC_Definicion_1.Descripcion AS Expr1, " & _
                       "Articulos_TyC_Definicion_2.Descripcion AS Expr2, " & _
                       "Articulos_TyC_Definicion.Descripcion AS Expr3, " & _
                       "AlbaranesVenta_Sublineas_TyC.D1, " & _
                       "AlbaranesVenta_Sublineas_TyC.D2, " & _
                       "AlbaranesVenta_Sublineas_TyC.D3, " & _
                       "Articulos.Descripcion, " & _
                       "Articulos.CodFamilia, " & _
                       "Articulos.CodSubfamilia, " & _
                       "Articulos.Cod_Depto_Venta, " & _
                       "AlbaranesVenta_Sublineas_TyC.Num_Albaran, " & _
                       "AlbaranesVenta_Sublineas_TyC.Linea"

            ' Articulos_TyC_Definicion is joined three times, matching D1, D2 and D3 to IdLinea
            ' with NumD 1, 2 and 3. Because every join is LEFT OUTER, a subline without a matching
            ' definition is kept and its Expr column comes back null.
            Tablas = "AlbaranesVenta_Sublineas_TyC LEFT OUTER JOIN Articulos ON AlbaranesVenta_Sublineas_TyC.Articulo = Articulos.Codigo LEFT OUTER JOIN " & _
                                            "Articulos_TyC_Definicion ON " & _
                                            "AlbaranesVenta_Sublineas_TyC.Articulo = Articulos_TyC_Definicion.Codigo AND " & _
                                            "AlbaranesVenta_Sublineas_TyC.D3 = Articulos_TyC_Definicion.IdLinea AND " & _
                                            "Articulos_TyC_Definicion.NumD = 3 LEFT OUTER JOIN " & _
                                            "Articulos_TyC_Definicion AS Articulos_TyC_Definicion_2 ON " & _
                                            "AlbaranesVenta_Sublineas_TyC.Articulo = Articulos_TyC_Definicion_2.Codigo AND " & _
                                            "AlbaranesVenta_Sublineas_TyC.D2 = Articulos_TyC_Definicion_2.IdLinea AND " & _
                                            "Articulos_TyC_Definicion_2.NumD = 2 LEFT OUTER JOIN " & _
                                            "Articulos_TyC_Definicion AS Articulos_TyC_Definicion_1 ON " & _
                                            "AlbaranesVenta_Sublineas_TyC.Articulo = Articulos_TyC_Definicion_1.Codigo AND " & _
                                            "AlbaranesVenta_Sublineas_TyC.D1 = Articulos_TyC_Definicion_1.IdLinea AND " & _
                                            "Articulos_TyC_Definicion_1.NumD = 1"

            ' Each range is inclusive at both ends. Because the Articulos columns are tested in
            ' the WHERE text, a subline whose article has no Articulos row has null family,
            ' subfamily and department. Those comparisons are not true, so the row is excluded
            ' despite the outer join.
            Filtro = "("
            Filtro &= "(AlbaranesVenta_Sublineas_TyC.Articulo >= " & ParametroSQL("ArticuloInicial") &
                                            " AND " &
                                            "AlbaranesVenta_Sublineas_TyC.Articulo <= " & ParametroSQL("ArticuloFinal") & ")" &
                                            " AND " &
                                            "(Articulos.Cod_Depto_Venta >= " & ParametroSQL("DepartamentoInicial") & " AND " &
                                             "Articulos.Cod_Depto_Venta <= " & ParametroSQL("DepartamentoFinal") &
                                            ")" &
                                            " AND " &
                                            "(Articulos.CodSubfamilia >= " & ParametroSQL("SubFamiliaInicial") & " AND " &
                                            "Articulos.CodSubfamilia <= " & ParametroSQL("SubFamiliaFinal") &
                                            ")" &
                                            " AND " &
                                            "(Articulos.CodFamilia >= " & ParametroSQL("FamiliaInicial") & " AND " &
                                            "Articulos.CodFamilia <= " & ParametroSQL("FamiliaFinal") &
                                            ")" &
                                            " AND " &
                                            "(AlbaranesVenta_Sublineas_TyC.Serie >= " & ParametroSQL("SerieInicial") & " AND " &
                                            "AlbaranesVenta_Sublineas_TyC.Serie <= " & ParametroSQL("SerieFinal") &
                                            ")" &
                                            " AND " &
                                            "(AlbaranesVenta_Sublineas_TyC.Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                                            "AlbaranesVenta_Sublineas_TyC.Fecha <= " & ParametroSQL("FechaFinal") &
                                            ")"

            ' Final del filtro
            Filtro &= ") AND Articulo_Inactivo='False'"
            ' Only the built Campos, Tablas and Filtro text changes between the two queries.
            ' TablaAlb is read by column name afterwards, so the column list and the loop below
            ' must stay in step.
            Ta.FillMasivo(TablaAlb, Campos, Tablas, Filtro, "Articulo", False, True, "")

            ' Segundo bloque
            Campos = "Documentos_Lineas.PLU, " &
                     "Documentos_Lineas.Unidades, " &
                     "Documentos_Lineas.Descripcion, " &
                     "Documentos_Lineas.Terminal, " &
                     "Documentos_Lineas.Fecha, " &
                     "Articulos_TyC_Definicion_1.Descripcion AS Expr1, " &
                     "Articulos_TyC_Definicion_2.Descripcion AS Expr2, " &
                     "Articulos_TyC_Definicion.Descripcion AS Expr3, " &
                     "Documentos_Lineas.Turno, " &
                     "Documentos_Lineas.Tipo, " &
                     "Documentos_Lineas.TyCD1, " &
                     "Documentos_Lineas.TyCD2, " &
                     "Documentos_Lineas.TyCD3, " &
                     "Documentos_Lineas.Departamento, " &
                     "Articulos.CodFamilia, " &
                     "Articulos.CodSubfamilia"

            ' The joins are listed in a different order here than in the first query, but the
            ' aliases pair D1, D2 and D3 with NumD 1, 2 and 3 in the same way. Expr1 through Expr3
            ' therefore mean the same in both sources.
            Tablas = "Documentos_Lineas LEFT OUTER JOIN Articulos ON Documentos_Lineas.PLU = Articulos.Codigo LEFT OUTER JOIN " & _
                        "Articulos_TyC_Definicion ON " & _
                        "Documentos_Lineas.PLU = Articulos_TyC_Definicion.Codigo AND " & _
                        "Documentos_Lineas.TyCD3 = Articulos_TyC_Definicion.IdLinea AND " & _
                        "Articulos_TyC_Definicion.NumD = 3 LEFT OUTER JOIN " & _
                        "Articulos_TyC_Definicion AS Articulos_TyC_Definicion_1 ON " & _
                        "Documentos_Lineas.PLU = Articulos_TyC_Definicion_1.Codigo AND " & _
                        "Documentos_Lineas.TyCD1 = Articulos_TyC_Definicion_1.IdLinea AND " & _
                        "Articulos_TyC_Definicion_1.NumD = 1 LEFT OUTER JOIN " & _
                        "Articulos_TyC_Definicion AS Articulos_TyC_Definicion_2 ON " & _
                        "Documentos_Lineas.PLU = Articulos_TyC_Definicion_2.Codigo AND " & _
                        "Documentos_Lineas.TyCD2 = Articulos_TyC_Definicion_2.IdLinea AND " & _
                        "Articulos_TyC_Definicion_2.NumD = 2"

            ' This source is filtered on Documentos_Lineas.Departamento and a Terminal range where
            ' the first query used Articulos.Cod_Depto_Venta and a Serie range. Family, subfamily
            ' and the Articulo_Inactivo condition still depend on the Articulos join.
            Filtro = "("
            Filtro &= "(Documentos_Lineas.PLU >= " & ParametroSQL("ArticuloInicial") & " AND " & _
                      "Documentos_Lineas.PLU <= " & ParametroSQL("ArticuloFinal") & ")" & _
                      " AND " & _
                      "(Documentos_Lineas.Departamento >= " & ParametroSQL("DepartamentoInicial") & " AND " & _
                       "Documentos_Lineas.Departamento <= " & ParametroSQL("DepartamentoFinal") & ")" &
                      " AND " & _
                      "(Articulos.CodSubfamilia >= " & ParametroSQL("SubFamiliaInicial") & " AND " & _
                       "Articulos.CodSubfamilia <= " & ParametroSQL("SubFamiliaFinal") & ")" &
                      " AND " & _
                      "(Articulos.CodFamilia >= " & ParametroSQL("FamiliaInicial") & " AND " & _
                      "Articulos.CodFamilia <= " & ParametroSQL("FamiliaFinal") & ")" &
                      " AND " & _
                      "(Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND " & _
                      "Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & ")" &
                      " AND " & _
                      "(Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " & _
                      "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & ")"

            ' Final del filtro
            Filtro &= ") AND Articulo_Inactivo='False'"
            ' Fills TablaAlbT with the second source. The copy loop reads PLU and TyCD1 through
            ' TyCD3 from it instead of Articulo and D1 through D3.
            Ta.FillMasivo(TablaAlbT, Campos, Tablas, Filtro, "PLU", False, True, "")

            ' Unimos las tablas
            For Each FilaAlb In TablaAlb.Select()
                ' Turns each fetched row into a typed row. Null descriptions become empty strings
                ' and null variant numbers become zero, so the typed table never receives those
                ' nulls from here.
                With FilaAlb
                    ' Implicit conversion from the column value. A null Articulo would throw here,
                    ' before any null check runs.
                    Dim Articulo As Decimal = .Item("Articulo")
                    Dim Descripcion As String
                    Dim UnidadesBandeja As Decimal
                    Dim Fecha As DateTime
                    Dim Expr1 As String
                    Dim Expr2 As String
                    Dim Expr3 As String

                    Dim D1 As Decimal
                    Dim D2 As Decimal
                    Dim D3 As Decimal
                    Dim PLUExt As String

                    ' Descripcion comes from Articulos through an outer join, so it can be null.
                    ' In that case it is stored as an empty string.
                    If .IsNull("Descripcion") Then
                        Descripcion = ""
                    Else
                        Descripcion = .Item("Descripcion")
                    End If
                    ' Unidades and Fecha are assigned without a null check, so a null in either
                    ' column throws and aborts the whole report.
                    UnidadesBandeja = .Item("Unidades")
                    Fecha = .Item("Fecha")

                    ' Expr1 through Expr3 are null whenever the matching variant definition join
                    ' found nothing. They are stored as empty strings.
                    If .IsNull("Expr1") Then
                        Expr1 = ""
                    Else
                        Expr1 = .Item("Expr1")
                    End If

                    If .IsNull("Expr2") Then
                        Expr2 = ""
                    Else
                        Expr2 = .Item("Expr2")
                    End If

                    If .IsNull("Expr3") Then
                        Expr3 = ""
                    Else
                        Expr3 = .Item("Expr3")
                    End If

                    ' A null variant number is stored as 0 in the D1 to D3 arguments.
                    If .IsNull("D1") Then
                        D1 = 0
                    Else
                        D1 = .Item("D1")
                    End If

                    If .IsNull("D2") Then
                        D2 = 0
                    Else
                        D2 = .Item("D2")
                    End If

                    If .IsNull("D3") Then
                        D3 = 0
                    Else
                        D3 = .Item("D3")
                    End If

                    ' The key is read straight from the row, not from the D1 to D3 locals. A null
                    ' D value converts to an empty string, which pads to "000", the same as a
                    ' zero. Example: Articulo 1234, D1 5, D2 0, D3 12 gives 0000000001234, then
                    ' 005, 000, 012.
                    PLUExt = .Item("Articulo").ToString.PadLeft(13, "0"c) & .Item("D1").ToString.PadLeft(3, "0"c) _
                             & .Item("D2").ToString.PadLeft(3, "0"c) & .Item("D3").ToString.PadLeft(3, "0"c)

                    ' PLUExt is the last argument, and the zeros in the fourth, ninth and tenth
                    ' positions fill the columns this report does not use. Rows from both sources
                    ' go into the same TablaLista.
                    TablaLista.AddVistaVentasTpvTycRow(Articulo, UnidadesBandeja, Descripcion, 0, Fecha, Expr1, Expr2, Expr3, 0, 0, D1, D2, D3, PLUExt)
                End With
            Next
            ' Segundo bloque
            For Each FilaAlbT In TablaAlbT.Select()
                ' Same conversion as the first loop, applied to the second source's column names.
                With FilaAlbT
                    ' PLU takes the article position in the typed row, so lines from both sources
                    ' share that column and can group together.
                    Dim Articulo As Decimal = .Item("PLU")
                    Dim Descripcion As String
                    Dim UnidadesBandeja As Decimal
                    Dim Fecha As DateTime
                    Dim Expr1 As String
                    Dim Expr2 As String
                    Dim Expr3 As String

                    Dim D1 As Decimal
                    Dim D2 As Decimal
                    Dim D3 As Decimal
                    Dim PLUExt As String

                    If .IsNull("Descripcion") Then
                        Descripcion = ""
                    Else
                        Descripcion = .Item("Descripcion")
                    End If
                    ' As in the first loop, a null Unidades or Fecha throws here.
                    UnidadesBandeja = .Item("Unidades")
                    Fecha = .Item("Fecha")

                    If .IsNull("Expr1") Then
                        Expr1 = ""
                    Else
                        Expr1 = .Item("Expr1")
                    End If

                    If .IsNull("Expr2") Then
                        Expr2 = ""
                    Else
                        Expr2 = .Item("Expr2")
                    End If

                    If .IsNull("Expr3") Then
                        Expr3 = ""
                    Else
                        Expr3 = .Item("Expr3")
                    End If

                    ' TyCD1 through TyCD3 fill the same D1 to D3 arguments as the first source's D
                    ' columns.
                    If .IsNull("TyCD1") Then
                        D1 = 0
                    Else
                        D1 = .Item("TyCD1")
                    End If

                    If .IsNull("TyCD2") Then
                        D2 = 0
                    Else
                        D2 = .Item("TyCD2")
                    End If

                    If .IsNull("TyCD3") Then
                        D3 = 0
                    Else
                        D3 = .Item("TyCD3")
                    End If

                    ' This key has the same 13+3+3+3 layout as the first loop's key. Identical
                    ' article and variant values from the two sources therefore produce identical
                    ' key text.
                    PLUExt = .Item("PLU").ToString.PadLeft(13, "0"c) & .Item("TyCD1").ToString.PadLeft(3, "0"c) _
                             & .Item("TyCD2").ToString.PadLeft(3, "0"c) & .Item("TyCD3").ToString.PadLeft(3, "0"c)

                    ' Appends to the same TablaLista as the first loop.
                    TablaLista.AddVistaVentasTpvTycRow(Articulo, UnidadesBandeja, Descripcion, 0, Fecha, Expr1, Expr2, Expr3, 0, 0, D1, D2, D3, PLUExt)
                End With
            Next
            ' Primera Variantes
            Dim Ind As Integer = -1
            ' Holds the key of the last group started. A row opens a new group only when its
            ' Todas_TyC differs from this value.
            Dim TyCAntes As String = ""
            ' Parallel arrays indexed by Ind. Entry i holds the key, description, three variant
            ' texts and article of group i, taken from the first row of that group.
            Dim TyCTotal() As String = Nothing
            Dim DescripcionArt() As String = Nothing
            Dim ListaExpr1() As String = Nothing
            Dim ListaExpr2() As String = Nothing
            Dim ListaExpr3() As String = Nothing
            Dim Articulos() As Decimal = Nothing

            ' Sorting ascending by Todas_TyC makes equal keys adjacent, so comparing each row with
            ' the previous key finds every distinct key exactly once. Without the sort, the same
            ' key could open several groups.
            For Each Registro In TablaLista.Select("", "Todas_TyC")
                With Registro
                    Dim Descr1 As String
                    Dim Descr2 As String
                    Dim Descr3 As String

                    ' Only the first row of each run of equal keys records data. Later rows in the
                    ' run are skipped here and counted in the summing loop.
                    If .Todas_TyC <> TyCAntes Then
                        TyCAntes = .Todas_TyC
                        Ind += 1
                        ' The first group creates the arrays and each later group grows all six by
                        ' one with Preserve. The arrays must grow together so one index refers to
                        ' the same group in each.
                        If Ind = 0 Then
                            ReDim TyCTotal(0)
                            ReDim DescripcionArt(0)
                            ReDim ListaExpr1(0)
                            ReDim ListaExpr2(0)
                            ReDim ListaExpr3(0)
                            ReDim Articulos(0)
                        Else
                            ReDim Preserve TyCTotal(Ind)
                            ReDim Preserve DescripcionArt(Ind)
                            ReDim Preserve ListaExpr1(Ind)
                            ReDim Preserve ListaExpr2(Ind)
                            ReDim Preserve ListaExpr3(Ind)
                            ReDim Preserve Articulos(Ind)
                        End If
                        ' Description, variant texts and article come from whichever row sorts
                        ' first within the key. The summary row shows those values for the whole
                        ' group.
                        TyCTotal(Ind) = TyCAntes
                        DescripcionArt(Ind) = .Descripcion
                        ' Expr columns in the typed table can still be null, so each is tested
                        ' before being read.
                        If .IsExpr1Null() Then Descr1 = "" Else Descr1 = .Expr1
                        If .IsExpr2Null() Then Descr2 = "" Else Descr2 = .Expr2
                        If .IsExpr3Null() Then Descr3 = "" Else Descr3 = .Expr3

                        ListaExpr1(Ind) = Descr1
                        ListaExpr2(Ind) = Descr2
                        ListaExpr3(Ind) = Descr3
                        ' PLU of the first row in the group becomes the summary row's article
                        ' value.
                        Articulos(Ind) = .PLU
                    End If
                End With
            Next

            ' Segundo bucle
            For IndBucle As Integer = 0 To Ind
                ' Scans TablaLista again for each group and adds the Unidades of every row with
                ' that key. Example: rows with key A carrying 3 and 4 units and one row with key B
                ' carrying 5 produce summary totals of 7 and 5. If no rows were fetched, Ind stays
                ' -1 and this loop never runs.
                For Each Registro In TablaLista.Select("Todas_TyC = '" & TyCTotal(IndBucle) & "'")
                    With Registro
                        UnidadesTodas += .Unidades
                    End With
                Next
                ' The summary row receives the FechaMinima value instead of a real date. D1 to D3
                ' are zero and the key is empty, so only the article, total units and description
                ' fields carry per-group data.
                TablaLista2.AddVistaVentasTpvTycRow(Articulos(IndBucle), UnidadesTodas, DescripcionArt(IndBucle), 0, CapaUtil.zSQL.FechaMinima(), ListaExpr1(IndBucle), _
                                                    ListaExpr2(IndBucle), ListaExpr3(IndBucle), 0, 0, 0, 0, 0, "")
                ' Resetting after each add keeps one group's units out of the next group's total.
                UnidadesTodas = 0
            Next
            ' Only the grouped table reaches the listing. TablaLista is working data only.
            EnlazarListado(TablaLista2)
        End Sub
    End Class

    ''' <summary>
    ''' Produces the same per-variant unit total as SalesSublinesReport but queries only
    ''' AlbaranesC_Sublineas_TyC.
    ''' </summary>
    Public Class DeliveryNoteSublinesReport
        Inherits ParameterListing
        ''' <summary>
        ''' Follows the same query, copy and group phases as SalesSublinesReport, with one source
        ''' instead of two.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            ' TablaLista receives one row per fetched subline and TablaLista2 one row per distinct
            ' Todas_TyC value.
            Dim TablaLista As New CapaDatos.DsDocumentos.VistaVentasTpvTycDataTable
            Dim Registro As CapaDatos.DsDocumentos.VistaVentasTpvTycRow

            Dim TablaLista2 As New CapaDatos.DsDocumentos.VistaVentasTpvTycDataTable
            Dim UnidadesTodas As Decimal = 0

            ' An untyped table whose columns follow the Campos text. The copy loop reads
            ' Cod_Articulo, Uds and Serie_Albaran by these names.
            Dim TablaAlbT As New DataTable
            Dim FilaAlbT As DataRow
            Dim Campos As String
            Dim Tablas As String
            Dim Filtro As String

            ' The column names differ from the sales source: Cod_Articulo for the article and Uds
            ' for units. The Expr aliases are the same.
            Campos = "AlbaranesC_Sublineas_TyC.Cod_Articulo, " &
                     "AlbaranesC_Sublineas_TyC.Uds, " &
                     "AlbaranesC_Sublineas_TyC.Serie_Albaran, " &
                     "AlbaranesC_Sublineas_TyC.Fecha, " &
                     "Articulos_TyC_Definicion_1.Descripcion AS Expr1, " &
                     "Articulos_TyC_Definicion_2.Descripcion AS Expr2, " &
                     "Articulos_TyC_Definicion.Descripcion AS Expr3, " &
                     "AlbaranesC_Sublineas_TyC.D1, " &
                     "AlbaranesC_Sublineas_TyC.D2, " &
                     "AlbaranesC_Sublineas_TyC.D3, " &
                     "Articulos.Descripcion, " &
                     "Articulos.CodFamilia, " &
                     "Articulos.CodSubfamilia, " &
                     "AlbaranesC_Sublineas_TyC.Codigo, " &
                     "AlbaranesC_Sublineas_TyC.Linea"

            ' Joins the three variant descriptions the same way as the sales query, matching D1 to
            ' D3 to IdLinea with NumD 1 to 3.
            Tablas = "AlbaranesC_Sublineas_TyC LEFT OUTER JOIN Articulos ON AlbaranesC_Sublineas_TyC.Cod_Articulo = Articulos.Codigo LEFT OUTER JOIN " &
                        "Articulos_TyC_Definicion ON " &
                        "AlbaranesC_Sublineas_TyC.Cod_Articulo = Articulos_TyC_Definicion.Codigo AND " &
                        "AlbaranesC_Sublineas_TyC.D3 = Articulos_TyC_Definicion.IdLinea AND " &
                        "Articulos_TyC_Definicion.NumD = 3 LEFT OUTER JOIN " &
                        "Articulos_TyC_Definicion AS Articulos_TyC_Definicion_2 ON " &
                        "AlbaranesC_Sublineas_TyC.Cod_Articulo = Articulos_TyC_Definicion_2.Codigo AND " &
                        "AlbaranesC_Sublineas_TyC.D2 = Articulos_TyC_Definicion_2.IdLinea AND " &
                        "Articulos_TyC_Definicion_2.NumD = 2 LEFT OUTER JOIN " &
                        "Articulos_TyC_Definicion AS Articulos_TyC_Definicion_1 ON " &
                        "AlbaranesC_Sublineas_TyC.Cod_Articulo = Articulos_TyC_Definicion_1.Codigo AND " &
                        "AlbaranesC_Sublineas_TyC.D1 = Articulos_TyC_Definicion_1.IdLinea AND " &
                        "Articulos_TyC_Definicion_1.NumD = 1"

            ' No department range is applied in this report. Family and subfamily still depend on
            ' the Articulos join, so rows without an Articulos match fail those tests.
            Filtro = "("
            Filtro &= "(AlbaranesC_Sublineas_TyC.Cod_Articulo >= " & ParametroSQL("ArticuloInicial") & " AND " &
                      "AlbaranesC_Sublineas_TyC.Cod_Articulo <= " & ParametroSQL("ArticuloFinal") & ")" & " AND " &
                      "(Articulos.CodSubfamilia >= " & ParametroSQL("SubFamiliaInicial") & " AND " &
                      "Articulos.CodSubfamilia <= " & ParametroSQL("SubFamiliaFinal") & ")" & " AND " &
                      "(Articulos.CodFamilia >= " & ParametroSQL("FamiliaInicial") & " AND " &
                      "Articulos.CodFamilia <= " & ParametroSQL("FamiliaFinal") & ")" & " AND " &
                      "(AlbaranesC_Sublineas_TyC.Serie_Albaran >= " & ParametroSQL("SerieInicial") & " AND " &
                      "AlbaranesC_Sublineas_TyC.Serie_Albaran <= " & ParametroSQL("SerieFinal") & ")" & " AND " &
                      "(AlbaranesC_Sublineas_TyC.Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                      "AlbaranesC_Sublineas_TyC.Fecha <= " & ParametroSQL("FechaFinal") & ")"

            ' Final del filtro
            Filtro &= ") AND Articulo_Inactivo='False'"
            ' Fills TablaAlbT, which is the only source this report copies into TablaLista.
            Ta.FillMasivo(TablaAlbT, Campos, Tablas, Filtro, "Cod_Articulo", False, True, "")

            ' Copies each fetched row into the typed table with the same null handling as the
            ' sales report.
            For Each FilaAlbT In TablaAlbT.Select()
                With FilaAlbT
                    ' Implicit conversion, so a null Cod_Articulo throws.
                    Dim Articulo As Decimal = .Item("Cod_Articulo")
                    Dim Descripcion As String
                    Dim UnidadesBandeja As Decimal
                    Dim Fecha As DateTime
                    Dim Expr1 As String
                    Dim Expr2 As String
                    Dim Expr3 As String

                    Dim D1 As Decimal
                    Dim D2 As Decimal
                    Dim D3 As Decimal
                    Dim PLUExt As String

                    ' A missing Articulos match leaves Descripcion null, which is stored as an
                    ' empty string.
                    If .IsNull("Descripcion") Then
                        Descripcion = ""
                    Else
                        Descripcion = .Item("Descripcion")
                    End If
                    ' Uds fills the units position of the typed row without a null check. The same
                    ' holds for Fecha on the next line.
                    UnidadesBandeja = .Item("Uds")
                    Fecha = .Item("Fecha")

                    ' Null Expr values from unmatched variant definitions become empty strings.
                    If .IsNull("Expr1") Then
                        Expr1 = ""
                    Else
                        Expr1 = .Item("Expr1")
                    End If

                    If .IsNull("Expr2") Then
                        Expr2 = ""
                    Else
                        Expr2 = .Item("Expr2")
                    End If

                    If .IsNull("Expr3") Then
                        Expr3 = ""
                    Else
                        Expr3 = .Item("Expr3")
                    End If

                    ' Null variant numbers become 0.
                    If .IsNull("D1") Then
                        D1 = 0
                    Else
                        D1 = .Item("D1")
                    End If

                    If .IsNull("D2") Then
                        D2 = 0
                    Else
                        D2 = .Item("D2")
                    End If

                    If .IsNull("D3") Then
                        D3 = 0
                    Else
                        D3 = .Item("D3")
                    End If

                    ' Same 13+3+3+3 zero-padded key as the sales report. The D values are read
                    ' directly from the row, so a null pads to "000".
                    PLUExt = .Item("Cod_Articulo").ToString.PadLeft(13, "0"c) & .Item("D1").ToString.PadLeft(3, "0"c) _
                             & .Item("D2").ToString.PadLeft(3, "0"c) & .Item("D3").ToString.PadLeft(3, "0"c)

                    ' PLUExt goes in the last position, and the unused positions are filled with
                    ' zeros.
                    TablaLista.AddVistaVentasTpvTycRow(Articulo, UnidadesBandeja, Descripcion, 0, Fecha, Expr1, Expr2, Expr3, 0, 0, D1, D2, D3, PLUExt)
                End With
            Next

            ' Primera Variantes
            Dim Ind As Integer = -1
            ' Last key seen in the sorted pass, used to tell when a new group begins.
            Dim TyCAntes As String = ""
            Dim TyCTotal() As String = Nothing
            Dim DescripcionArt() As String = Nothing
            Dim ListaExpr1() As String = Nothing
            Dim ListaExpr2() As String = Nothing
            Dim ListaExpr3() As String = Nothing
            Dim Articulos() As Decimal = Nothing

            ' The ascending sort on Todas_TyC puts equal keys next to each other, so each distinct
            ' key opens exactly one group.
            For Each Registro In TablaLista.Select("", "Todas_TyC")
                With Registro
                    Dim Descr1 As String
                    Dim Descr2 As String
                    Dim Descr3 As String

                    ' Only the first row of each key records the group's key, description, variant
                    ' texts and article.
                    If .Todas_TyC <> TyCAntes Then
                        TyCAntes = .Todas_TyC
                        Ind += 1
                        ' The arrays are created on the first group and all six grow by one with
                        ' Preserve on each later group, keeping their indexes aligned.
                        If Ind = 0 Then
                            ReDim TyCTotal(0)
                            ReDim DescripcionArt(0)
                            ReDim ListaExpr1(0)
                            ReDim ListaExpr2(0)
                            ReDim ListaExpr3(0)
                            ReDim Articulos(0)
                        Else
                            ReDim Preserve TyCTotal(Ind)
                            ReDim Preserve DescripcionArt(Ind)
                            ReDim Preserve ListaExpr1(Ind)
                            ReDim Preserve ListaExpr2(Ind)
                            ReDim Preserve ListaExpr3(Ind)
                            ReDim Preserve Articulos(Ind)
                        End If
                        TyCTotal(Ind) = TyCAntes
                        ' The group's description is taken from the first sorted row with this
                        ' key.
                        DescripcionArt(Ind) = .Descripcion
                        If .IsExpr1Null() Then Descr1 = "" Else Descr1 = .Expr1
                        If .IsExpr2Null() Then Descr2 = "" Else Descr2 = .Expr2
                        If .IsExpr3Null() Then Descr3 = "" Else Descr3 = .Expr3

                        ListaExpr1(Ind) = Descr1
                        ListaExpr2(Ind) = Descr2
                        ListaExpr3(Ind) = Descr3
                        Articulos(Ind) = .PLU
                    End If
                End With
            Next

            ' Segundo bucle
            For IndBucle As Integer = 0 To Ind
                ' Sums Unidades over every row whose Todas_TyC equals the group key. For example,
                ' two rows of 2 and 6 units give 8. With no fetched rows, Ind is -1 and nothing is
                ' added to TablaLista2.
                For Each Registro In TablaLista.Select("Todas_TyC = '" & TyCTotal(IndBucle) & "'")
                    With Registro
                        UnidadesTodas += .Unidades
                    End With
                Next
                ' Writes one summary row per key, with the FechaMinima value as its date, zero
                ' variant numbers and an empty key.
                TablaLista2.AddVistaVentasTpvTycRow(Articulos(IndBucle), UnidadesTodas, DescripcionArt(IndBucle), 0, CapaUtil.zSQL.FechaMinima(), ListaExpr1(IndBucle),
                                                    ListaExpr2(IndBucle), ListaExpr3(IndBucle), 0, 0, 0, 0, 0, "")
                ' Resets the total so the next group starts from zero.
                UnidadesTodas = 0
            Next
            ' Passes only the grouped table to the listing.
            EnlazarListado(TablaLista2)
        End Sub
    End Class
End Class
