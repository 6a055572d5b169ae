' Builds the data for a report that sets the sales and the purchases of each article side by side,
' split by its first two TyC definitions. GenerarDatos runs two queries, one over sales document
' lines and one over purchase delivery-note sublines, both limited by season, date, supplier and
' family parameters. It writes every row from both queries into one typed table with the same
' layout. It then sorts that table by a composite key built from the article code and the two
' definition descriptions. For each key it keeps the descriptive data of the first row and sums
' units, cost and sale amount into a second table, which is bound to the report with the price
' flag and title parameters.
Imports CapaUtil

Partial Public Class SalesReports
Public Class PluTyCListing

    Inherits ParameterListing

    ''' <summary>
    ''' Every WHERE clause below reads the report parameters through ParametroSQL, so they must hold
    ''' values before this runs.
    ''' </summary>
    Protected Overrides Sub GenerarDatos()


        Dim dtsCompras As New DataTable


        Dim dtsCompras2 As New DataTable


        ' Holds the raw rows from both queries before grouping. Sales and purchase rows share it
        ' so they can be merged under one key.
        Dim TablaCompras As New DsEspecialDos.DtCompraVentaPLUTyCDataTable
        Dim drFilaCompra As DsEspecialDos.DtCompraVentaPLUTyCRow

        ' Both queries reuse these three strings, so the sales strings are overwritten once the
        ' first fill has run.
        Dim Select_comp, Tables_comp, Where_comp As String

        Dim PLU_c As Decimal
        Dim Descripcion_c As String
        Dim Modelo_c As String
        Dim TyCD1_c, TyCD2_c As String
        Dim Unidades_c As Decimal

        Dim PrecioVenta_c, PrecioCoste_c As Decimal


        Dim Talla_c, Color_c, TyCCompleto_c As String
        Dim Temporada_c As String
        Dim Proveedor_c As Decimal
        Dim Nom_Proveedor_c As String

        Dim CodFamilia_c, CodSubfamilia_c As Decimal


        Dim DescFamilia_c, DescSubfamilia_c As String

        ' Expr1, Expr2 and Expr3 are the descriptions of the definitions matched by TyCD1, TyCD2
        ' and TyCD3. The loop below reads only Expr1 and Expr2.
        Select_comp = _
              "dbo.Documentos_Lineas.PLU, " & _
          "dbo.Documentos_Lineas.Unidades, " & _
          "dbo.Documentos_Lineas.Descripcion, " & _
           "dbo.Documentos_Lineas.Terminal, " & _
           "dbo.Documentos_Lineas.Fecha, " & _
           "Articulos_TyC_Definicion_1.Descripcion AS Expr1, " & _
           "Articulos_TyC_Definicion_2.Descripcion AS Expr2, " & _
           "dbo.Articulos_TyC_Definicion.Descripcion AS Expr3, " & _
          "dbo.Documentos_Lineas.Turno, " & _
          "dbo.Documentos_Lineas.Tipo, " & _
          "dbo.Documentos_Lineas.TyCD1, " & _
          "dbo.Documentos_Lineas.TyCD2, " & _
          "dbo.Documentos_Lineas.TyCD3, " & _
          "dbo.Documentos_Lineas.Temporada, " & _
          "dbo.Articulos.Proveedor_Por_Defecto, " & _
          "dbo.Proveedores.Nombre, " & _
          "dbo.Documentos_Lineas.Total_Real_Linea, " & _
          "dbo.Articulos.Modelo, " & _
          "dbo.Articulos.CodFamilia, " & _
          "dbo.Familias.Descripcion AS DescFamilia, " & _
          "dbo.Articulos.CodSubfamilia, " & _
          "dbo.SubFamilias.Descripcion AS DescSubfamilia"

        ' Articles, families, subfamilies and suppliers are inner-joined first and then
        ' right-outer-joined to the sales lines. The definition table is joined three times under
        ' aliases, one per NumD value from 1 to 3, each matching the line's PLU and the
        ' corresponding TyCD id.
        Tables_comp = "dbo.Proveedores " & _
            "INNER JOIN dbo.Articulos ON dbo.Proveedores.Codigo = dbo.Articulos.Proveedor_Por_Defecto " & _
            "INNER JOIN dbo.Familias ON dbo.Articulos.CodFamilia = dbo.Familias.Codigo " & _
            "INNER JOIN dbo.SubFamilias ON dbo.Articulos.CodSubfamilia = dbo.SubFamilias.Codigo " & _
            "RIGHT OUTER JOIN dbo.Documentos_Lineas ON dbo.Articulos.Codigo = " & _
            "dbo.Documentos_Lineas.PLU " & _
            "LEFT OUTER JOIN dbo.Articulos_TyC_Definicion ON " & _
            "dbo.Documentos_Lineas.PLU = dbo.Articulos_TyC_Definicion.Codigo AND " & _
            "dbo.Documentos_Lineas.TyCD3 = dbo.Articulos_TyC_Definicion.IdLinea AND " & _
            "dbo.Articulos_TyC_Definicion.NumD = 3 " & _
            "LEFT OUTER JOIN dbo.Articulos_TyC_Definicion AS Articulos_TyC_Definicion_2 ON " & _
            "dbo.Documentos_Lineas.PLU = Articulos_TyC_Definicion_2.Codigo AND " & _
            "dbo.Documentos_Lineas.TyCD2 = Articulos_TyC_Definicion_2.IdLinea AND " & _
            "Articulos_TyC_Definicion_2.NumD = 2 " & _
            "LEFT OUTER JOIN dbo.Articulos_TyC_Definicion AS Articulos_TyC_Definicion_1 ON " & _
            "dbo.Documentos_Lineas.PLU = Articulos_TyC_Definicion_1.Codigo AND " & _
            "dbo.Documentos_Lineas.TyCD1 = Articulos_TyC_Definicion_1.IdLinea AND " & _
            "Articulos_TyC_Definicion_1.NumD = 1"


        ' ParametroSQL returns each value already in literal form, so it is concatenated without
        ' added quotes. Sales are limited by season and by inclusive ranges of date, the article's
        ' default supplier, family and terminal.
        Where_comp = "(dbo.Documentos_Lineas.Temporada = " & ParametroSQL("Temporada") & _
                        ") AND (dbo.Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & _
                        " AND dbo.Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & _
                     ") AND (dbo.Articulos.Proveedor_Por_Defecto >= " & ParametroSQL("ProveedorInicial") & _
                        " AND dbo.Articulos.Proveedor_Por_Defecto <= " & ParametroSQL("ProveedorFinal") & _
                     ") AND (dbo.Articulos.CodFamilia >= " & ParametroSQL("FamiliaInicial") & _
                        " AND dbo.Articulos.CodFamilia <= " & ParametroSQL("FamiliaFinal") & _
                        ") AND (dbo.Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & _
                        " AND dbo.Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & _
                       ")"

        ' The rows looped over below come from dtsCompras after this call.
        Ta.FillMasivo(dtsCompras, Select_comp, Tables_comp, Where_comp, "PLU", False, True, "")

        ' The purchase query returns one row per TyC subline of a delivery-note line, with its
        ' units (Uds) and the line's unit price, discount and VAT percent.
        Select_comp = _
               "dbo.AlbaranesC_Sublineas_TyC.Cod_Articulo, " & _
           "dbo.AlbaranesC_Sublineas_TyC.Uds, " & _
           "dbo.AlbaranesC_Sublineas_TyC.Fecha, " & _
            "Articulos_TyC_Definicion_1.Descripcion AS Expr1, " & _
           "Articulos_TyC_Definicion_2.Descripcion AS Expr2, " & _
           "dbo.Articulos_TyC_Definicion.Descripcion AS Expr3, " & _
           "dbo.AlbaranesC_Sublineas_TyC.D1, " & _
           "dbo.AlbaranesC_Sublineas_TyC.D2, " & _
           "dbo.AlbaranesC_Sublineas_TyC.D3, " & _
           "dbo.Articulos.Proveedor_Por_Defecto, " & _
           "dbo.Proveedores.Nombre, " & _
           "dbo.AlbaranesC_Lineas.Serie_Albaran, " & _
           "dbo.AlbaranesC_Lineas.Codigo, " & _
           "dbo.Articulos.Descripcion, " & _
          "dbo.AlbaranesC_Lineas.Precio, " & _
          "dbo.AlbaranesC_Lineas.Temporada_Articulo, " & _
           "dbo.AlbaranesC_Lineas.Cod_Proveedor, " & _
           "dbo.Articulos.Modelo, " & _
           "dbo.Articulos.CodFamilia, " & _
           "dbo.Familias.Descripcion AS DescFamilia, " & _
           "dbo.Articulos.CodSubfamilia, " & _
           "dbo.SubFamilias.Descripcion AS DescSubFamilia, " & _
         "dbo.AlbaranesC_Lineas.Dto, " & _
         "dbo.AlbaranesC_Lineas.Por_IVA"


        ' The ON clause for Articulos comes after the nested joins of lines, sublines and
        ' suppliers, so those three are joined first and article data is then right-outer-joined
        ' onto them; moving that ON clause changes the grouping. The definition aliases match the
        ' sublines' D1 to D3 in the same way TyCD1 to TyCD3 are matched for sales.
        Tables_comp = _
           "dbo.Articulos " & _
            "INNER JOIN dbo.Familias ON dbo.Articulos.CodFamilia = dbo.Familias.Codigo " & _
            "INNER JOIN dbo.SubFamilias ON dbo.Articulos.CodSubfamilia = " & _
              "dbo.SubFamilias.Codigo " & _
            "RIGHT OUTER JOIN dbo.AlbaranesC_Lineas " & _
             "INNER JOIN dbo.AlbaranesC_Sublineas_TyC ON " & _
             "dbo.AlbaranesC_Lineas.Serie_Albaran = dbo.AlbaranesC_Sublineas_TyC.Serie_Albaran AND " & _
             "dbo.AlbaranesC_Lineas.Codigo = dbo.AlbaranesC_Sublineas_TyC.Codigo AND " & _
                "dbo.AlbaranesC_Lineas.Linea = dbo.AlbaranesC_Sublineas_TyC.Linea " & _
            "INNER JOIN dbo.Proveedores ON dbo.AlbaranesC_Lineas.Cod_Proveedor = " & _
              "dbo.Proveedores.Codigo ON dbo.Articulos.Codigo = " & _
              "dbo.AlbaranesC_Sublineas_TyC.Cod_Articulo " & _
            "LEFT OUTER JOIN dbo.Articulos_TyC_Definicion ON " & _
              "dbo.AlbaranesC_Sublineas_TyC.Cod_Articulo = dbo.Articulos_TyC_Definicion.Codigo AND " & _
              "dbo.AlbaranesC_Sublineas_TyC.D3 = dbo.Articulos_TyC_Definicion.IdLinea AND " & _
          "dbo.Articulos_TyC_Definicion.NumD = 3 " & _
              "LEFT OUTER JOIN dbo.Articulos_TyC_Definicion AS Articulos_TyC_Definicion_2 " & _
            "ON dbo.AlbaranesC_Sublineas_TyC.Cod_Articulo = " & _
                "Articulos_TyC_Definicion_2.Codigo AND dbo.AlbaranesC_Sublineas_TyC.D2 = " & _
                "Articulos_TyC_Definicion_2.IdLinea AND " & _
                "Articulos_TyC_Definicion_2.NumD = 2 " & _
            "LEFT OUTER JOIN dbo.Articulos_TyC_Definicion AS Articulos_TyC_Definicion_1 ON " & _
                "dbo.AlbaranesC_Sublineas_TyC.Cod_Articulo = " & _
                  "Articulos_TyC_Definicion_1.Codigo AND " & _
                "dbo.AlbaranesC_Sublineas_TyC.D1 = " & _
                "Articulos_TyC_Definicion_1.IdLinea AND Articulos_TyC_Definicion_1.NumD = 1"


        ' Purchases filter on the delivery-note line's own supplier code, use a series range in
        ' place of the terminal range, and take dates from the subline's Fecha.
        Where_comp = _
                "(dbo.AlbaranesC_Lineas.Temporada_Articulo = " & ParametroSQL("Temporada") & ") AND " & _
                 "(dbo.AlbaranesC_Lineas.Cod_Proveedor >= " & ParametroSQL("ProveedorInicial") & _
                        " AND dbo.AlbaranesC_Lineas.Cod_Proveedor <= " & ParametroSQL("ProveedorFinal") & _
                     ") AND (dbo.AlbaranesC_Sublineas_TyC.Fecha >= " & ParametroSQL("FechaInicial") & _
                        " AND dbo.AlbaranesC_Sublineas_TyC.Fecha <= " & ParametroSQL("FechaFinal") & _
                     ") AND (dbo.Articulos.CodFamilia >= " & ParametroSQL("FamiliaInicial") & _
                        " AND dbo.Articulos.CodFamilia <= " & ParametroSQL("FamiliaFinal") & _
                        ") AND (dbo.AlbaranesC_Lineas.Serie_Albaran >= " & ParametroSQL("SerieInicial") & _
                        " AND dbo.AlbaranesC_Lineas.Serie_Albaran <= " & ParametroSQL("SerieFinal") & _
               ")"


        Ta.FillMasivo(dtsCompras2, Select_comp, Tables_comp, Where_comp, "Cod_Articulo", False, True, "")

        ' In sales rows, units go into the sixth argument of the add call with zero cost. The
        ' thirteenth argument, summed later as UdsCompra, stays 0.
        For Each Dr As DataRow In dtsCompras.Select()

            PLU_c = Dr("PLU")

            ' Sales take the description stored on the document line, while purchases take the
            ' article's own description.
            Descripcion_c = Dr("Descripcion")
            Modelo_c = Dr("Modelo")

            ' A line without a matching definition gives DBNull here. It becomes empty, so its
            ' part of the key below pads to 000.
            If Dr("Expr1") Is DBNull.Value Then
                TyCD1_c = ""
            Else
                TyCD1_c = Dr("Expr1")
            End If

            If Dr("Expr2") Is DBNull.Value Then
                TyCD2_c = ""
            Else
                TyCD2_c = Dr("Expr2")
            End If

            Unidades_c = Dr("Unidades")
            PrecioCoste_c = 0
            ' Total_Real_Linea is already a line amount, so it is summed as it stands without
            ' being multiplied by units.
            PrecioVenta_c = Dr("Total_Real_Linea")

            If Dr("Temporada") Is DBNull.Value Then
                Temporada_c = ""
            Else
                Temporada_c = Dr("Temporada")
            End If

            ' The supplier here is the article's default supplier, the same column the sales WHERE
            ' filters on.
            Proveedor_c = Dr("Proveedor_Por_Defecto")
            Nom_Proveedor_c = Dr("Nombre")
            CodFamilia_c = Dr("CodFamilia") 'defecto 0
            CodSubfamilia_c = Dr("CodSubfamilia")

            DescFamilia_c = Dr("DescFamilia")
            DescSubfamilia_c = Dr("DescSubFamilia")

            ' The composite key is the PLU padded to 13 characters, then each definition
            ' description padded to 3, then a fixed 000. For PLU 1234, Expr1 M and Expr2 RO this
            ' gives 0000000001234, 00M, 0RO and 000 joined together. PadLeft never truncates, so a
            ' description longer than 3 characters makes the key longer.
            TyCCompleto_c = _
               PLU_c.ToString.PadLeft(13, "0") &
               TyCD1_c.ToString.PadLeft(3, "0") &
               TyCD2_c.ToString.PadLeft(3, "0") &
               "000"

            ' The fourth and fifth arguments receive the definition descriptions; grouping later
            ' reads these back through the Color and Talla columns.
            TablaCompras.AddDtCompraVentaPLUTyCRow(PLU_c, Descripcion_c, Modelo_c, _
                                            TyCD1_c, TyCD2_c, Unidades_c, PrecioCoste_c, PrecioVenta_c, Temporada_c, Proveedor_c, Nom_Proveedor_c, TyCCompleto_c, 0, CodFamilia_c, DescFamilia_c, CodSubfamilia_c, DescSubfamilia_c)

        Next

        Dim Precio As Decimal
        Dim PorIva As Decimal
        Dim Dto As Decimal
        Dim Dinero As zClsDinero


        ' One money helper, with the VentasParaTotal rounding type, is created for all purchase
        ' rows and reassigned on each row.
        Dinero = New zClsDinero(zDecimales.TipoRedondeo.VentasParaTotal)


        ' In purchase rows, units go into the thirteenth argument and the sixth stays 0, mirroring
        ' the sales loop so the two unit counts stay apart after summing.
        For Each Dr As DataRow In dtsCompras2.Select()


            PLU_c = Dr("Cod_Articulo")
            Descripcion_c = Dr("Descripcion")
            Modelo_c = Dr("Modelo")

            If Dr("Expr1") Is DBNull.Value Then
                TyCD1_c = ""
            Else
                TyCD1_c = Dr("Expr1")
            End If

            If Dr("Expr2") Is DBNull.Value Then
                TyCD2_c = ""
            Else
                TyCD2_c = Dr("Expr2")
            End If

            Unidades_c = Dr("Uds")

            PorIva = Dr("Por_IVA")
            Dto = Dr("Dto")

            Dim PrecioNeto As Decimal

            PrecioNeto = Dr("Precio")  'AlbaranesC_Lineas.Precio 

            ' The discount comes off the unit price, and the discount amount is rounded by
            ' FPrecioParaTotal before it is subtracted. For Precio 20 and Dto 10: 20 * 10 / 100 =
            ' 2, which leaves 18.
            Precio = (PrecioNeto * Dto) / 100
            Precio = zDecimales.FPrecioParaTotal(Precio)
            Precio = PrecioNeto - Precio

            ' The discounted price and the VAT percent are loaded. The cost is the value from
            ' ValorConIva multiplied by the subline's units, so it is a line amount like the sales
            ' figure.
            Dinero.Asignar(Precio, PorIva, False, 0D)

            PrecioCoste_c = Dinero.ValorConIva() * Unidades_c

            ' Purchases carry no sale amount.
            PrecioVenta_c = 0D

            If Dr("Temporada_Articulo") Is DBNull.Value Then
                Temporada_c = ""
            Else
                Temporada_c = Dr("Temporada_Articulo")
            End If

            ' The supplier comes from the delivery-note line, not from the article's default
            ' supplier that sales use.
            Proveedor_c = Dr("Cod_Proveedor")
            Nom_Proveedor_c = Dr("Nombre")
            CodFamilia_c = Dr("CodFamilia") 'defecto 0
            CodSubfamilia_c = Dr("CodSubfamilia")

            DescFamilia_c = Dr("DescFamilia")
            DescSubfamilia_c = Dr("DescSubFamilia")

            ' This is the same key recipe as for sales, so a sale and a purchase with the same PLU
            ' and definitions fall into one group.
            TyCCompleto_c = _
               PLU_c.ToString.PadLeft(13, "0") &
               TyCD1_c.ToString.PadLeft(3, "0") &
               TyCD2_c.ToString.PadLeft(3, "0") &
               "000"

            TablaCompras.AddDtCompraVentaPLUTyCRow(PLU_c, Descripcion_c, Modelo_c, _
                                           TyCD1_c, TyCD2_c, 0, PrecioCoste_c, PrecioVenta_c, Temporada_c, Proveedor_c, Nom_Proveedor_c, TyCCompleto_c, Unidades_c, CodFamilia_c, DescFamilia_c, CodSubfamilia_c, DescSubfamilia_c)
        Next


        'Para todas las tallas y colores que hay en Ventas----------------------
        Dim iContadorAux As Integer = -1

        ' In the grouping pass, the table is read sorted by key, and each new key adds one slot to
        ' the parallel arrays below, filled from that key's first row. The empty start value can
        ' never equal a key, since every key is at least 22 characters, so the first row always
        ' opens a group. iContadorAux, starting at -1, ends as the index of the last group, or
        ' stays -1 when both queries returned nothing.
        Dim TyC_CompletoAux As String = ""
        Dim fPLUAux As String()
        Dim fDescripcionAux() As String
        Dim fModeloAux() As String
        Dim ftemporadaAux() As String
        Dim fProveedorAux() As Decimal
        Dim fNombreProveedorAux() As String
        Dim fColorAux() As String
        Dim fTallaAux() As String
        Dim fExpresionAux() As String

        Dim fFamiliaAux() As Decimal
        Dim fDescFamiliaAux() As String
        Dim fSubFamaliaAux() As Decimal
        Dim fDescSubFamiliaAux() As String

        Dim ExpresionAux As String
        Dim CampoAux() As Decimal


        ' The sort makes rows with equal keys arrive together, so comparing with the previous key
        ' is enough to detect a new group.
        For Each DrFila As DataRow In TablaCompras.Select("", "TyC_Completo")
            drFilaCompra = DrFila
            If drFilaCompra.TyC_Completo <> TyC_CompletoAux Then

                TyC_CompletoAux = drFilaCompra.TyC_Completo

                iContadorAux = iContadorAux + 1

                ' The first group creates each array with one slot, and later groups grow them by
                ' one with ReDim Preserve, keeping earlier entries. Every array must grow here,
                ' because the summing loop indexes all of them with the same i.
                If iContadorAux = 0 Then
                    ReDim fPLUAux(0)
                    ReDim fDescripcionAux(0)
                    ReDim fModeloAux(0)
                    ReDim ftemporadaAux(0)
                    ReDim fProveedorAux(0)
                    ReDim fNombreProveedorAux(0)
                    ReDim fColorAux(0)
                    ReDim fTallaAux(0)
                    ReDim fExpresionAux(0)

                    ReDim fFamiliaAux(0)
                    ReDim fDescFamiliaAux(0)
                    ReDim fSubFamaliaAux(0)
                    ReDim fDescSubFamiliaAux(0)

                    ReDim CampoAux(0)

                Else
                    ReDim Preserve fPLUAux(iContadorAux)
                    ReDim Preserve fDescripcionAux(iContadorAux)
                    ReDim Preserve fModeloAux(iContadorAux)
                    ReDim Preserve ftemporadaAux(iContadorAux)
                    ReDim Preserve fProveedorAux(iContadorAux)
                    ReDim Preserve fNombreProveedorAux(iContadorAux)
                    ReDim Preserve fColorAux(iContadorAux)
                    ReDim Preserve fTallaAux(iContadorAux)
                    ReDim Preserve fExpresionAux(iContadorAux)

                    ReDim Preserve CampoAux(iContadorAux)
                    ReDim Preserve fFamiliaAux(iContadorAux)
                    ReDim Preserve fDescFamiliaAux(iContadorAux)
                    ReDim Preserve fSubFamaliaAux(iContadorAux)
                    ReDim Preserve fDescSubFamiliaAux(iContadorAux)
                End If

                ' fPLUAux holds the composite key, not the PLU; the PLU itself is kept in
                ' CampoAux.
                fPLUAux(iContadorAux) = TyC_CompletoAux

                fDescripcionAux(iContadorAux) = drFilaCompra.Descripcion
                fModeloAux(iContadorAux) = drFilaCompra.Modelo
                ftemporadaAux(iContadorAux) = drFilaCompra.Temporada
                fProveedorAux(iContadorAux) = drFilaCompra.Proveedor

                ' When sales and purchase rows share a key, the descriptive values, supplier
                ' included, come from whichever row the sort places first.
                If drFilaCompra.IsNom_ProveedorNull() Then
                    fNombreProveedorAux(iContadorAux) = ""
                Else
                    fNombreProveedorAux(iContadorAux) = drFilaCompra.Nom_Proveedor
                End If

                If drFilaCompra.IsColorNull() Then
                    Color_c = ""
                Else
                    Color_c = drFilaCompra.Color
                End If

                If drFilaCompra.IsTallaNull() Then
                    Talla_c = ""
                Else
                    Talla_c = drFilaCompra.Talla
                End If
                fFamiliaAux(iContadorAux) = drFilaCompra.Familia

                If drFilaCompra.IsDescFamiliaNull() Then
                    fDescFamiliaAux(iContadorAux) = ""
                Else
                    fDescFamiliaAux(iContadorAux) = drFilaCompra.DescFamilia
                End If

                fSubFamaliaAux(iContadorAux) = drFilaCompra.SubFamilia

                If drFilaCompra.IsDescSubFamiliaNull() Then
                    fDescSubFamiliaAux(iContadorAux) = ""
                Else
                    fDescSubFamiliaAux(iContadorAux) = drFilaCompra.DescSubFamilia
                End If

                ExpresionAux = ""

                fColorAux(iContadorAux) = Color_c
                fTallaAux(iContadorAux) = Talla_c

                fExpresionAux(iContadorAux) = ExpresionAux
                CampoAux(iContadorAux) = drFilaCompra.PLU
            End If
        Next

        'Para las tallas y colores que hay en ventas----------------------------------------------------

        Dim UdsCompra_c As Decimal
        Dim UnidadesCompra_c As Decimal
        Dim CosteCompra_c As Decimal
        Dim VentaCompra_c As Decimal


        ' This table receives one output row per key.
        Dim TablaAux As DsEspecialDos.DtCompraVentaPLUTyCDataTable


        TablaAux = New DsEspecialDos.DtCompraVentaPLUTyCDataTable

        ' For each group, the matching raw rows are summed into one output row. The loop runs no
        ' times when iContadorAux is -1.
        For i As Integer = 0 To iContadorAux


            ' Single quotes in the key are doubled because the key is embedded as a literal in the
            ' DataTable filter expression, and descriptions may contain them.
            For Each DrCompra As DataRow In TablaCompras.Select("TyC_Completo = '" & fPLUAux(i).Replace("'", "''") & "'")
                drFilaCompra = DrCompra

                UdsCompra_c = UdsCompra_c + drFilaCompra.Uds
                UnidadesCompra_c = UnidadesCompra_c + drFilaCompra.UdsCompra
                CosteCompra_c = CosteCompra_c + drFilaCompra.PrecioCoste
                VentaCompra_c = VentaCompra_c + drFilaCompra.PrecioVenta
            Next

            ' Sales units go back into the sixth slot and purchase units into the thirteenth, the
            ' same layout as the raw rows, so the report reads both from one row.
            TablaAux.AddDtCompraVentaPLUTyCRow(CampoAux(i), fDescripcionAux(i), fModeloAux(i), _
                                  fColorAux(i), fTallaAux(i), UdsCompra_c, CosteCompra_c, VentaCompra_c, _
                                  ftemporadaAux(i), fProveedorAux(i), fNombreProveedorAux(i), fPLUAux(i), UnidadesCompra_c, fFamiliaAux(i), fDescFamiliaAux(i), fSubFamaliaAux(i), fDescSubFamiliaAux(i))


            ' The totals are reset after each group; without this, every row would also carry the
            ' totals of all the groups before it.
            UdsCompra_c = 0
            UnidadesCompra_c = 0
            CosteCompra_c = 0
            VentaCompra_c = 0
        Next

        ' ParametroSQL returns the value in literal form, so the flag is compared with the quoted
        ' 'S'. Any other value turns prices off.
        If ParametroSQL("ConPrecios") = "'S'" Then
            AsignarParametro("ConPrecios", True, True)
        Else
            AsignarParametro("ConPrecios", False, True)
        End If


        ' The title parameter is set before the summed table is bound to the report.
        AsignarParametro("xTitulo", TituloListado, True)

        EnlazarListado(TablaAux)


    End Sub
End Class
End Class
