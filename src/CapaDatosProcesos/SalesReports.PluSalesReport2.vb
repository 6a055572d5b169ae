' Builds a PLU sales comparison listing: for each article it totals the units sold in two date
' windows, across invoiced delivery notes and several POS document tables, and binds the result to
' the report. Each source is read with one grouped query covering FechaInicial to FechaFinal2. The
' rows are then processed in two passes: the first collects the distinct article codes in order,
' with their name and department, and the second sums each article's units into the window its
' date falls in. The output table DtGeneral and the running row number D1 are shared by all
' sections, so the section order decides the row numbering and which rows the POS line pass can
' merge into.
Imports CapaUtil.zSQL

Partial Public Class SalesReports
   ''' <summary>
   ''' Report class nested in SalesReports that supplies only the data generation step of
   ''' ParameterListing. It reads its filters through ParametroSQL and ParametroDate and hands the
   ''' finished table to EnlazarListado.
   ''' </summary>
   Public Class PluSalesReport2
      Inherits ParameterListing

      ''' <summary>
      ''' Runs six query sections in a fixed order: invoiced delivery notes, POS lines by PLU, POS
      ''' lines by combined auxiliary PLU, menus, supplements and fast food. Each section appends
      ''' rows to DtGeneral. Each row holds the sequential number, FechaMinima, the article code,
      ''' the first-window units, the second-window units and the department code, with the article
      ''' name and department description in text columns. Only the POS line section looks for an
      ''' existing row of the same article. The other sections add a new row each time, so an
      ''' article sold through several sources can appear on more than one row.
      ''' </summary>
      Protected Overrides Sub GenerarDatos()

         ' Typed tables that receive the grouped query results. DtTpv serves both POS line
         ' queries, and DtMenus serves the menu, supplement and fast food queries, because each of
         ' those groups selects the same column set.
         Dim DtAlbaranes As New DsListadosEspeciales.DtEspecial14GestionDataTable
         Dim DrAlbaranes As DsListadosEspeciales.DtEspecial14GestionRow

         Dim DtTpv As New DsListadosEspeciales.DtEspecial14TpvDataTable
         Dim DrTpv As DsListadosEspeciales.DtEspecial14TpvRow

         Dim DtMenus As New DsListadosEspeciales.DtEspecial14MenusDataTable
         Dim DrMenus As DsListadosEspeciales.DtEspecial14MenusRow

         ' Output table bound to the listing. Every section writes into it and it is never
         ' cleared, so rows accumulate from the first section to the last.
         Dim DtGeneral As New DsInformes.GeneralDataTable

         ' Set by the POS line section when an article already has a row in DtGeneral, so that its
         ' units are added to that row instead of creating a second one.
         Dim BEsta As Boolean = False

         Dim strWhere As String = ""
         Dim strSelect As String = ""
         Dim strTablas As String = ""

         '*****************************************************************************************************
         '*****************************************************************************************************
         '***** ALBARANES
         '*****************************************************************************************************
         '*****************************************************************************************************

         strWhere = "AlbaranesVenta_Lineas.Serie >= " & ParametroSQL("SerieInicial") & " AND " &
                    "AlbaranesVenta_Lineas.Serie <= " & ParametroSQL("SerieFinal") & " AND " &
                    "AlbaranesVenta_Cabecera.Fecha_Factura >= " & ParametroSQL("FechaInicial") & " AND " &
                    "AlbaranesVenta_Cabecera.Fecha_Factura <= " & ParametroSQL("FechaFinal2") & " AND " &
                    "AlbaranesVenta_Lineas.Articulo >= " & ParametroSQL("PluInicial") & " AND " &
                    "AlbaranesVenta_Lineas.Articulo <= " & ParametroSQL("PluFinal") & " AND " &
                    "Articulos.Cod_Depto_Venta >= " & ParametroSQL("DeparInicial") & " AND " &
                    "Articulos.Cod_Depto_Venta <= " & ParametroSQL("DeparFinal") & " AND " &
                    "AlbaranesVenta_Cabecera.Facturado = 'True'"
         ' Only delivery notes whose header is marked Facturado count, filtered by series, invoice
         ' date, article and department ranges. The date filter runs from FechaInicial to
         ' FechaFinal2, the outer limits of both windows, and the in-memory pass later splits the
         ' rows between the windows. Grouping by article, invoice date, description and department
         ' makes SUM return one unit total per article per invoice date.
         strSelect = "AlbaranesVenta_Lineas.Articulo, " &
                     "SUM(AlbaranesVenta_Lineas.Unidades) AS Unidades, " &
                     "AlbaranesVenta_Cabecera.Fecha_Factura, " &
                     "Articulos.Descripcion, " &
                     "Articulos.Cod_Depto_Venta"
         ' Series is joined but none of its columns are selected. Through the inner join, only
         ' lines whose series exists in Series are read. Likewise, the Articulos join drops lines
         ' whose article code is not in Articulos.
         strTablas = "AlbaranesVenta_Cabecera INNER JOIN " &
                     "AlbaranesVenta_Lineas ON AlbaranesVenta_Cabecera.Serie = AlbaranesVenta_Lineas.Serie AND " &
                     "AlbaranesVenta_Cabecera.Num_Albaran = AlbaranesVenta_Lineas.Num_Albaran INNER JOIN " &
                     "Series ON AlbaranesVenta_Lineas.Serie = Series.Serie INNER JOIN " &
                     "Articulos ON AlbaranesVenta_Lineas.Articulo = Articulos.Codigo"
         Dim strGroupBy As String = "AlbaranesVenta_Lineas.Articulo, " &
                      "AlbaranesVenta_Cabecera.Fecha_Factura, " &
                      "Articulos.Descripcion, " &
                      "Articulos.Cod_Depto_Venta"

         ' Passes the select, join, filter, ordering column and grouping fragments to
         ' Ta.FillMasivo, which fills DtAlbaranes with the grouped rows.
         Ta.FillMasivo(DtAlbaranes, strSelect, strTablas, strWhere, "Articulo", False, True, strGroupBy)

         Dim aArticulo() As Decimal = Nothing
         Dim aNombre() As String = Nothing
         Dim aDepartamento() As Decimal = Nothing
         Dim aDescDepartamento() As String = Nothing
         ' intContador is the index of the last filled slot. It stays -1 when the query returns no
         ' rows, which makes the summing loop (0 To -1) run zero times. decArticulo holds the
         ' previous row's article as a change marker, and -1 means none seen yet.
         Dim intContador As Integer = -1
         Dim decArticulo As Decimal = -1

         ' Sorting by Articulo makes the rows of one article consecutive, so comparing each row
         ' with the previous code detects every distinct article exactly once. For example, codes
         ' 5, 5, 8 fill slot 0 with 5 and slot 1 with 8, leaving intContador at 1. The name and
         ' department come from the first row of each article.
         For Each DrAlbaranes In DtAlbaranes.Select("", "Articulo")
            If DrAlbaranes.Articulo <> decArticulo Then
               decArticulo = DrAlbaranes.Articulo
               intContador += 1
               ' The first article creates the arrays from Nothing. Later articles grow them with
               ' ReDim Preserve so that earlier slots keep their values.
               If intContador = 0 Then
                  ReDim aArticulo(0)
                  ReDim aNombre(0)
                  ReDim aDepartamento(0)
                  ReDim aDescDepartamento(0)
               Else
                  ReDim Preserve aArticulo(intContador)
                  ReDim Preserve aNombre(intContador)
                  ReDim Preserve aDepartamento(intContador)
                  ReDim Preserve aDescDepartamento(intContador)
               End If
               aArticulo(intContador) = decArticulo
               aDepartamento(intContador) = DrAlbaranes.Cod_Depto_Venta
               ' A null description is stored as an empty string, so the name column of the report
               ' row is filled with text rather than a null field.
               If Not DrAlbaranes.IsDescripcionNull Then
                  aNombre(intContador) = DrAlbaranes.Descripcion
               Else
                  aNombre(intContador) = ""
               End If
               ' The department description is looked up once per distinct article, not once per
               ' grouped row.
               aDescDepartamento(intContador) = DepartmentLookup.ObtenerDescripcion(aDepartamento(intContador), True)
            End If
         Next

         ' D1 numbers the output rows and keeps counting through every section. D2 accumulates one
         ' article's units in the first window (FechaInicial to FechaFinal), and D3 accumulates
         ' them in the second window (FechaInicial2 to FechaFinal2).
         Dim D1 As Decimal = 0
         Dim D2 As Decimal = 0   'AlbaranesInicio
         Dim D3 As Decimal = 0   'AlbaranesFinal

         For I As Integer = 0 To intContador
            ' Fetches every grouped row of the article, one per invoice date, and adds its units
            ' to the window containing that date. Because of the ElseIf, a date inside both
            ' windows counts only in the first. A date in neither window, such as one between
            ' FechaFinal and FechaInicial2, is not counted. Example: rows of 3 and 2 units in the
            ' first window and 5 in the second give D2 = 5 and D3 = 5.
            For Each DrAlbaranes In DtAlbaranes.Select("Articulo = " & aArticulo(I))
               If DrAlbaranes.Fecha_Factura >= ParametroDate("FechaInicial") AndAlso DrAlbaranes.Fecha_Factura <= ParametroDate("FechaFinal") Then
                  D2 += DrAlbaranes.Unidades
               ElseIf DrAlbaranes.Fecha_Factura >= ParametroDate("FechaInicial2") AndAlso DrAlbaranes.Fecha_Factura <= ParametroDate("FechaFinal2") Then
                  D3 += DrAlbaranes.Unidades
               End If
            Next
            ' An article whose totals are zero in both windows gets no row. D1 is incremented only
            ' when a row is added, so the row numbers stay consecutive.
            If D2 <> 0 Or D3 <> 0 Then
               D1 += 1
               DtGeneral.AddGeneralRow(D1, FechaMinima, aArticulo(I), D2, D3, aDepartamento(I), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, aNombre(I), aDescDepartamento(I), "", "", "", "", "", "", "", "")
            End If
            ' The accumulators are shared by all articles, so they are zeroed before the next
            ' article. Otherwise its totals would include the previous article's units.
            D3 = 0
            D2 = 0
         Next

         '*****************************************************************************************************
         '*****************************************************************************************************
         '***** TPV LINEAS
         '*****************************************************************************************************
         '*****************************************************************************************************

         strWhere = "Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND " &
                    "Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & " AND " &
                    "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                    "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal2") & " AND " &
                    "Documentos_Lineas.PLU >= " & ParametroSQL("PluInicial") & " AND " &
                    "Documentos_Lineas.PLU <= " & ParametroSQL("PluFinal") & " AND " &
                    "Articulos.Cod_Depto_Venta >= " & ParametroSQL("DeparInicial") & " AND " &
                    "Articulos.Cod_Depto_Venta <= " & ParametroSQL("DeparFinal")
         ' Applies the same date, PLU and department filters to POS document lines, plus a
         ' terminal range. The grouping also includes the combined auxiliary PLU and the base and
         ' auxiliary descriptions, so one PLU can yield several rows for the same date. The
         ' summing pass adds them all together.
         strSelect = "Documentos_Lineas.Fecha, " &
                     "Documentos_Lineas.PLU, " &
                     "SUM(Documentos_Lineas.Unidades) AS Unidades, " &
                     "Articulos.Descripcion, " &
                     "Articulos.Cod_Depto_Venta," &
                     "Documentos_Lineas.PLU_Aux_Combinado, " &
                     "Documentos_Lineas.Descripcion_Base, " &
                     "Documentos_Lineas.Descripcion_Auxiliar"
         strTablas = "Documentos_Lineas INNER JOIN " &
                     "Articulos ON Documentos_Lineas.PLU = Articulos.Codigo"
         strGroupBy = "Documentos_Lineas.Fecha, " &
                      "Documentos_Lineas.PLU, " &
                      "Articulos.Descripcion, " &
                      "Articulos.Cod_Depto_Venta, " &
                      "Documentos_Lineas.PLU_Aux_Combinado, " &
                      "Documentos_Lineas.Descripcion_Base, " &
                      "Documentos_Lineas.Descripcion_Auxiliar"

         ' Fills DtTpv with the grouped POS line rows joined to Articulos on PLU, ordered by PLU.
         Ta.FillMasivo(DtTpv, strSelect, strTablas, strWhere, "PLU", False, True, strGroupBy)

         ' Resets the distinct-article state before reuse. D2 and D3 are already zero from the end
         ' of the previous loop.
         intContador = -1
         decArticulo = -1
         aArticulo = Nothing
         aNombre = Nothing
         aDepartamento = Nothing
         aDescDepartamento = Nothing
         ' Same distinct-code pass as for delivery notes, keyed on PLU. The name, department and
         ' department description come from the first row of each PLU.
         For Each DrTpv In DtTpv.Select("", "PLU")
            If DrTpv.PLU <> decArticulo Then
               decArticulo = DrTpv.PLU
               intContador += 1
               If intContador = 0 Then
                  ReDim aArticulo(0)
                  ReDim aNombre(0)
                  ReDim aDepartamento(0)
                  ReDim aDescDepartamento(0)
               Else
                  ReDim Preserve aArticulo(intContador)
                  ReDim Preserve aNombre(intContador)
                  ReDim Preserve aDepartamento(intContador)
                  ReDim Preserve aDescDepartamento(intContador)
               End If
               aArticulo(intContador) = decArticulo
               If Not DrTpv.IsDescripcionNull Then
                  aNombre(intContador) = DrTpv.Descripcion
               Else
                  aNombre(intContador) = ""
               End If
               aDepartamento(intContador) = DrTpv.Cod_Depto_Venta
               aDescDepartamento(intContador) = DepartmentLookup.ObtenerDescripcion(aDepartamento(intContador), True)
            End If
         Next

         ' Sums each PLU's units into the two windows, with the same ElseIf rule as for delivery
         ' notes.
         For I As Integer = 0 To intContador
            For Each DrTpv In DtTpv.Select("PLU = " & aArticulo(I))
               If DrTpv.Fecha >= ParametroDate("FechaInicial") AndAlso DrTpv.Fecha <= ParametroDate("FechaFinal") Then
                  D2 += DrTpv.Unidades
               ElseIf DrTpv.Fecha >= ParametroDate("FechaInicial2") AndAlso DrTpv.Fecha <= ParametroDate("FechaFinal2") Then
                  D3 += DrTpv.Unidades
               End If
            Next
            ' BEsta is cleared for each article. Otherwise a match found for an earlier article
            ' would stop this one from getting its own row.
            BEsta = False
            If D2 <> 0 Or D3 <> 0 Then
               ' At this point DtGeneral holds only delivery note rows, one per article, so the
               ' lookup on Numerico1 finds an article that also sold through delivery notes. Its
               ' POS units are then added to that row's Numerico2 and Numerico3. Example: 10 units
               ' from delivery notes plus 4 from POS lines in the first window leave one row
               ' showing 14.
               For Each DrGeneral As DsInformes.GeneralRow In DtGeneral.Select("Numerico1 = " & aArticulo(I))
                  With DrGeneral
                     .Numerico2 += D2
                     .Numerico3 += D3
                  End With
                  BEsta = True
               Next
               ' With no existing row, the article gets a new row with the next D1, laid out like
               ' the delivery note rows.
               If Not BEsta Then
                  D1 += 1
                  DtGeneral.AddGeneralRow(D1, FechaMinima, aArticulo(I), D2, D3, aDepartamento(I), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, aNombre(I), aDescDepartamento(I), "", "", "", "", "", "", "", "")
               End If
            End If
            ' Zeroed for the same reason as in the delivery note loop, because the next PLU reuses
            ' the accumulators.
            D2 = 0
            D3 = 0
         Next

         '*****************************************************************************************************
         '*****************************************************************************************************
         '***** EN PLU_AUX_COMBINADO
         '*****************************************************************************************************
         '*****************************************************************************************************

         DtTpv.Clear()

         strWhere = "Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND " &
                    "Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & " AND " &
                    "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                    "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal2") & " AND " &
                    "Documentos_Lineas.PLU_Aux_Combinado >= " & ParametroSQL("PluInicial") & " AND " &
                    "Documentos_Lineas.PLU_Aux_Combinado <= " & ParametroSQL("PluFinal") & " AND " &
                    "Articulos.Cod_Depto_Venta >= " & ParametroSQL("DeparInicial") & " AND " &
                    "Articulos.Cod_Depto_Venta <= " & ParametroSQL("DeparFinal")
         ' This query filters the PLU range on PLU_Aux_Combinado instead of PLU, so units are
         ' credited to the combined auxiliary article. DtTpv was emptied just before this section,
         ' so the rows from the PLU query do not mix into these totals.
         strSelect = "Documentos_Lineas.Fecha, " &
                     "Documentos_Lineas.PLU, " &
                     "SUM(Documentos_Lineas.Unidades) AS Unidades, " &
                     "Articulos.Descripcion, " &
                     "Articulos.Cod_Depto_Venta, " &
                     "Documentos_Lineas.PLU_Aux_Combinado, " &
                     "Documentos_Lineas.Descripcion_Base, " &
                     "Documentos_Lineas.Descripcion_Auxiliar"
         ' Joining Articulos on the auxiliary code makes the department filter and Cod_Depto_Venta
         ' refer to the auxiliary article, not the main PLU.
         strTablas = "Documentos_Lineas INNER JOIN " &
                     "Articulos ON Documentos_Lineas.PLU_Aux_Combinado = Articulos.Codigo"
         strGroupBy = "Documentos_Lineas.Fecha, " &
                      "Documentos_Lineas.PLU, " &
                      "Articulos.Descripcion, " &
                      "Articulos.Cod_Depto_Venta, " &
                      "Documentos_Lineas.PLU_Aux_Combinado, " &
                      "Documentos_Lineas.Descripcion_Base, " &
                      "Documentos_Lineas.Descripcion_Auxiliar"

         ' Ordered by the auxiliary code, which is the key for both passes below.
         Ta.FillMasivo(DtTpv, strSelect, strTablas, strWhere, "PLU_Aux_Combinado", False, True, strGroupBy)

         intContador = -1
         decArticulo = -1
         aArticulo = Nothing
         aNombre = Nothing
         aDepartamento = Nothing
         aDescDepartamento = Nothing
         ' Rows whose auxiliary code is zero or negative are skipped. They never get a slot and
         ' are never summed. The name is taken from the line's Descripcion_Auxiliar rather than
         ' from Articulos.Descripcion.
         For Each DrTpv In DtTpv.Select("", "PLU_Aux_Combinado")
            If DrTpv.PLU_Aux_Combinado > 0 Then
               If DrTpv.PLU_Aux_Combinado <> decArticulo Then
                  decArticulo = DrTpv.PLU_Aux_Combinado
                  intContador += 1
                  If intContador = 0 Then
                     ReDim aArticulo(0)
                     ReDim aNombre(0)
                     ReDim aDepartamento(0)
                     ReDim aDescDepartamento(0)
                  Else
                     ReDim Preserve aArticulo(intContador)
                     ReDim Preserve aNombre(intContador)
                     ReDim Preserve aDepartamento(intContador)
                     ReDim Preserve aDescDepartamento(intContador)
                  End If
                  aArticulo(intContador) = decArticulo
                  aNombre(intContador) = DrTpv.Descripcion_Auxiliar
                  aDepartamento(intContador) = DrTpv.Cod_Depto_Venta
                  aDescDepartamento(intContador) = DepartmentLookup.ObtenerDescripcion(aDepartamento(intContador), True)
               End If
            End If
         Next

         ' Summed the same way, but each nonzero code is always added as a new row without
         ' checking DtGeneral. An article already counted by an earlier section can therefore
         ' appear again.
         For I As Integer = 0 To intContador
            For Each DrTpv In DtTpv.Select("PLU_Aux_Combinado = " & aArticulo(I))
               If DrTpv.Fecha >= ParametroDate("FechaInicial") AndAlso DrTpv.Fecha <= ParametroDate("FechaFinal") Then
                  D2 += DrTpv.Unidades
               ElseIf DrTpv.Fecha >= ParametroDate("FechaInicial2") AndAlso DrTpv.Fecha <= ParametroDate("FechaFinal2") Then
                  D3 += DrTpv.Unidades
               End If
            Next
            'Añado los datos
            If D2 <> 0 Or D3 <> 0 Then
               D1 += 1
               DtGeneral.AddGeneralRow(D1, FechaMinima, aArticulo(I), D2, D3, aDepartamento(I), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, aNombre(I), aDescDepartamento(I), "", "", "", "", "", "", "", "")
            End If
            D2 = 0
            D3 = 0
         Next

         '*****************************************************************************************************
         '*****************************************************************************************************
         '***** MENÚS
         '*****************************************************************************************************
         '*****************************************************************************************************

         strWhere = "Documentos_Menus.Terminal >= " & ParametroSQL("TerminalInicial") & " AND " &
                    "Documentos_Menus.Terminal <= " & ParametroSQL("TerminalFinal") & " AND " &
                    "Documentos_Menus.Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                    "Documentos_Menus.Fecha <= " & ParametroSQL("FechaFinal2") & " AND " &
                    "Documentos_Menus.PLU >= " & ParametroSQL("PluInicial") & " AND " &
                    "Documentos_Menus.PLU <= " & ParametroSQL("PluFinal") & " AND " &
                    "Articulos.Cod_Depto_Venta >= " & ParametroSQL("DeparInicial") & " AND " &
                    "Articulos.Cod_Depto_Venta <= " & ParametroSQL("DeparFinal")

         ' Menu document lines, filtered like the other POS sources and grouped into one unit
         ' total per PLU per date.
         strSelect = "Documentos_Menus.Fecha, " &
                     "Documentos_Menus.PLU, " &
                     "SUM(Documentos_Menus.Unidades) AS Unidades, " &
                     "Articulos.Descripcion, " &
                     "Articulos.Cod_Depto_Venta"
         strTablas = "Documentos_Menus INNER JOIN " &
                     "Articulos ON Documentos_Menus.PLU = Articulos.Codigo"
         strGroupBy = "Documentos_Menus.Fecha, " &
                      "Documentos_Menus.PLU, " &
                      "Articulos.Descripcion, " &
                      "Articulos.Cod_Depto_Venta"

         ' Fills DtMenus with the grouped menu rows joined to Articulos on PLU.
         Ta.FillMasivo(DtMenus, strSelect, strTablas, strWhere, "PLU", False, True, strGroupBy)

         ' Resets the accumulators and distinct-article state before the menu passes.
         D2 = 0
         D3 = 0
         intContador = -1
         decArticulo = -1
         aArticulo = Nothing
         aNombre = Nothing
         aDepartamento = Nothing
         aDescDepartamento = Nothing

         ' Distinct PLU pass over the sorted menu rows. The name and department come from the
         ' first row of each PLU.
         For Each DrMenus In DtMenus.Select("", "PLU")
            If DrMenus.PLU <> decArticulo Then
               decArticulo = DrMenus.PLU
               intContador += 1
               If intContador = 0 Then
                  ReDim aArticulo(0)
                  ReDim aNombre(0)
                  ReDim aDepartamento(0)
                  ReDim aDescDepartamento(0)
               Else
                  ReDim Preserve aArticulo(intContador)
                  ReDim Preserve aNombre(intContador)
                  ReDim Preserve aDepartamento(intContador)
                  ReDim Preserve aDescDepartamento(intContador)
               End If
               aArticulo(intContador) = decArticulo
               aNombre(intContador) = DrMenus.Descripcion
               aDepartamento(intContador) = DrMenus.Cod_Depto_Venta
               aDescDepartamento(intContador) = DepartmentLookup.ObtenerDescripcion(aDepartamento(intContador), True)
            End If
         Next

         ' Sums by window and adds a new row for each PLU with nonzero units, without merging into
         ' earlier rows.
         For I As Integer = 0 To intContador
            For Each DrMenus In DtMenus.Select("PLU = " & aArticulo(I))
               If DrMenus.Fecha >= ParametroDate("FechaInicial") AndAlso DrMenus.Fecha <= ParametroDate("FechaFinal") Then
                  D2 += DrMenus.Unidades
               ElseIf DrMenus.Fecha >= ParametroDate("FechaInicial2") AndAlso DrMenus.Fecha <= ParametroDate("FechaFinal2") Then
                  D3 += DrMenus.Unidades
               End If
            Next
            'Añado los datos
            If D2 <> 0 Or D3 <> 0 Then
               D1 += 1
               DtGeneral.AddGeneralRow(D1, FechaMinima, aArticulo(I), D2, D3, aDepartamento(I), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, aNombre(I), aDescDepartamento(I), "", "", "", "", "", "", "", "")
            End If
            D2 = 0
            D3 = 0
         Next

         ' The supplements section fills the same table, so DtMenus is emptied here. Without this,
         ' the menu rows would be summed a second time under supplements.
         DtMenus.Clear()

         '*****************************************************************************************************
         '*****************************************************************************************************
         '***** SUPLEMENTOS
         '*****************************************************************************************************
         '*****************************************************************************************************

         strWhere = "Documentos_Suplementos.Terminal >= " & ParametroSQL("TerminalInicial") & " AND " &
                    "Documentos_Suplementos.Terminal <= " & ParametroSQL("TerminalFinal") & " AND " &
                    "Documentos_Suplementos.Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                    "Documentos_Suplementos.Fecha <= " & ParametroSQL("FechaFinal2") & " AND " &
                    "Documentos_Suplementos.PLU >= " & ParametroSQL("PluInicial") & " AND " &
                    "Documentos_Suplementos.PLU <= " & ParametroSQL("PluFinal") & " AND " &
                    "Articulos.Cod_Depto_Venta >= " & ParametroSQL("DeparInicial") & " AND " &
                    "Articulos.Cod_Depto_Venta <= " & ParametroSQL("DeparFinal")

         ' Supplement lines select the same columns as menus, which lets them go through the
         ' DtMenus table.
         strSelect = "Documentos_Suplementos.Fecha, " &
                     "Documentos_Suplementos.PLU, " &
                     "SUM(Documentos_Suplementos.Unidades) AS Unidades, " &
                     "Articulos.Descripcion, " &
                     "Articulos.Cod_Depto_Venta"
         strTablas = "Documentos_Suplementos INNER JOIN " &
                     "Articulos ON Documentos_Suplementos.PLU = Articulos.Codigo"
         strGroupBy = "Documentos_Suplementos.Fecha, " &
                      "Documentos_Suplementos.PLU, " &
                      "Articulos.Descripcion, " &
                      "Articulos.Cod_Depto_Venta"

         ' Fills the emptied DtMenus with grouped supplement rows joined to Articulos on PLU.
         Ta.FillMasivo(DtMenus, strSelect, strTablas, strWhere, "PLU", False, True, strGroupBy)

         ' Fresh state for the supplement passes.
         D2 = 0
         D3 = 0
         intContador = -1
         decArticulo = -1
         aArticulo = Nothing
         aNombre = Nothing
         aDepartamento = Nothing
         aDescDepartamento = Nothing

         ' Distinct PLU pass, identical to the menu one.
         For Each DrMenus In DtMenus.Select("", "PLU")
            If DrMenus.PLU <> decArticulo Then
               decArticulo = DrMenus.PLU
               intContador += 1
               If intContador = 0 Then
                  ReDim aArticulo(0)
                  ReDim aNombre(0)
                  ReDim aDepartamento(0)
                  ReDim aDescDepartamento(0)
               Else
                  ReDim Preserve aArticulo(intContador)
                  ReDim Preserve aNombre(intContador)
                  ReDim Preserve aDepartamento(intContador)
                  ReDim Preserve aDescDepartamento(intContador)
               End If
               aArticulo(intContador) = decArticulo
               aNombre(intContador) = DrMenus.Descripcion
               aDepartamento(intContador) = DrMenus.Cod_Depto_Venta
               aDescDepartamento(intContador) = DepartmentLookup.ObtenerDescripcion(aDepartamento(intContador), True)
            End If
         Next

         ' Sums by window and appends a new row for each supplement PLU with nonzero units.
         For I As Integer = 0 To intContador
            For Each DrMenus In DtMenus.Select("PLU = " & aArticulo(I))
               If DrMenus.Fecha >= ParametroDate("FechaInicial") AndAlso DrMenus.Fecha <= ParametroDate("FechaFinal") Then
                  D2 += DrMenus.Unidades
               ElseIf DrMenus.Fecha >= ParametroDate("FechaInicial2") AndAlso DrMenus.Fecha <= ParametroDate("FechaFinal2") Then
                  D3 += DrMenus.Unidades
               End If
            Next
            'Añado los datos
            If D2 <> 0 Or D3 <> 0 Then
               D1 += 1
               DtGeneral.AddGeneralRow(D1, FechaMinima, aArticulo(I), D2, D3, aDepartamento(I), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, aNombre(I), aDescDepartamento(I), "", "", "", "", "", "", "", "")
            End If
            D2 = 0
            D3 = 0
         Next

         ' Emptied again because the fast food section reuses the same table.
         DtMenus.Clear()

         '*****************************************************************************************************
         '*****************************************************************************************************
         '***** FASTFOOD
         '*****************************************************************************************************
         '*****************************************************************************************************

         strWhere = "Documentos_Fastfood.Terminal >= " & ParametroSQL("TerminalInicial") & " AND " &
                    "Documentos_Fastfood.Terminal <= " & ParametroSQL("TerminalFinal") & " AND " &
                    "Documentos_Fastfood.Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                    "Documentos_Fastfood.Fecha <= " & ParametroSQL("FechaFinal2") & " AND " &
                    "Documentos_Fastfood.PLU >= " & ParametroSQL("PluInicial") & " AND " &
                    "Documentos_Fastfood.PLU <= " & ParametroSQL("PluFinal") & " AND " &
                    "Articulos.Cod_Depto_Venta >= " & ParametroSQL("DeparInicial") & " AND " &
                    "Articulos.Cod_Depto_Venta <= " & ParametroSQL("DeparFinal")

         ' Fast food document lines, with the same filters, columns and per-date grouping as menus
         ' and supplements.
         strSelect = "Documentos_Fastfood.Fecha, " &
                     "Documentos_Fastfood.PLU, " &
                     "SUM(Documentos_Fastfood.Unidades) AS Unidades, " &
                     "Articulos.Descripcion, " &
                     "Articulos.Cod_Depto_Venta"
         strTablas = "Documentos_Fastfood INNER JOIN " &
                     "Articulos ON Documentos_Fastfood.PLU = Articulos.Codigo"
         strGroupBy = "Documentos_Fastfood.Fecha, " &
                      "Documentos_Fastfood.PLU, " &
                      "Articulos.Descripcion, " &
                      "Articulos.Cod_Depto_Venta"

         ' Fills DtMenus with the grouped fast food rows.
         Ta.FillMasivo(DtMenus, strSelect, strTablas, strWhere, "PLU", False, True, strGroupBy)

         ' Fresh state for the fast food passes.
         D2 = 0
         D3 = 0
         intContador = -1
         decArticulo = -1
         aArticulo = Nothing
         aNombre = Nothing
         aDepartamento = Nothing
         aDescDepartamento = Nothing

         ' Distinct PLU pass over the fast food rows.
         For Each DrMenus In DtMenus.Select("", "PLU")
            If DrMenus.PLU <> decArticulo Then
               decArticulo = DrMenus.PLU
               intContador += 1
               If intContador = 0 Then
                  ReDim aArticulo(0)
                  ReDim aNombre(0)
                  ReDim aDepartamento(0)
                  ReDim aDescDepartamento(0)
               Else
                  ReDim Preserve aArticulo(intContador)
                  ReDim Preserve aNombre(intContador)
                  ReDim Preserve aDepartamento(intContador)
                  ReDim Preserve aDescDepartamento(intContador)
               End If
               aArticulo(intContador) = decArticulo
               aNombre(intContador) = DrMenus.Descripcion
               aDepartamento(intContador) = DrMenus.Cod_Depto_Venta
               aDescDepartamento(intContador) = DepartmentLookup.ObtenerDescripcion(aDepartamento(intContador), True)
            End If
         Next

         ' Sums by window and appends a new row for each fast food PLU with nonzero units. D1
         ' continues from the last row of the earlier sections.
         For I As Integer = 0 To intContador
            For Each DrMenus In DtMenus.Select("PLU = " & aArticulo(I))
               If DrMenus.Fecha >= ParametroDate("FechaInicial") AndAlso DrMenus.Fecha <= ParametroDate("FechaFinal") Then
                  D2 += DrMenus.Unidades
               ElseIf DrMenus.Fecha >= ParametroDate("FechaInicial2") AndAlso DrMenus.Fecha <= ParametroDate("FechaFinal2") Then
                  D3 += DrMenus.Unidades
               End If
            Next
            'Añado los datos
            If D2 <> 0 Or D3 <> 0 Then
               D1 += 1
               DtGeneral.AddGeneralRow(D1, FechaMinima, aArticulo(I), D2, D3, aDepartamento(I), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, aNombre(I), aDescDepartamento(I), "", "", "", "", "", "", "", "")
            End If
            D2 = 0
            D3 = 0
         Next


         '*****************************************************************************************************
         '*****************************************************************************************************
         '***** ACABAMOS
         '*****************************************************************************************************
         '*****************************************************************************************************

         AsignarParametro("xTitulo", TituloListado, True)
         ' After the title parameter is set, the accumulated DtGeneral is bound to the listing.
         ' This has to come last because every section writes into the table.
         EnlazarListado(DtGeneral)

      End Sub

   End Class
End Class
