Imports CapaDatos
Imports CapaUtil
Imports CapaUtil.zDecimales
Imports CapaDatosProcesos.InterfacesComanda

''' <summary>
''' The steps that add a line of a remote order (InterfacesComanda.ComandaLinea) to an order:
''' its comments, supplements (with their comments), menu dishes, fast-food ingredients and pack
''' lines go into the order's sub-tables under the line. OrderLineService uses the same steps.
''' </summary>
Partial Public MustInherit Class OrderLineBuilderBase

#Region "Pasos de una línea"

    ''' <summary>
    ''' Only a missing line, zero units or a negative price is rejected. Negative units and a zero
    ''' price pass. AddOrderLines calls this after the line's row is already in the order, so a
    ''' rejection leaves that row in place.
    ''' </summary>
    Protected Function ValidateLine(ByVal linCap As ComandaLinea) As FinalizeResult.FinalizeResultCode
        If linCap Is Nothing OrElse linCap.Unidades = 0 OrElse linCap.Precio < 0 Then Return FinalizeResult.FinalizeResultCode.InvalidLine
        Return FinalizeResult.FinalizeResultCode.Ok
    End Function

    Protected Function ApplyLineSupplements(ByVal pOrden As Order2, ByVal linComa As DsComandas.Comandas_LineasRow, ByVal artPerfil As DsPerfilesTpv.Tpv_ArticulosPerfilRow,
                                            ByVal art As DsParametrosTpv.Tpv_ArticulosRow, ByVal pComanda As Comanda, ByVal linCap As ComandaLinea) As FinalizeResult.FinalizeResultCode
        ' Always returns Ok, so the caller's result check after this step never stops the order
        ' here.
        AnyadirSuplementos(pOrden, linComa, linCap)
        Return FinalizeResult.FinalizeResultCode.Ok
    End Function

    Protected Function ApplyLineComments(ByVal pOrden As Order2, ByVal linComa As DsComandas.Comandas_LineasRow, ByVal artPerfil As DsPerfilesTpv.Tpv_ArticulosPerfilRow,
                                         ByVal art As DsParametrosTpv.Tpv_ArticulosRow, ByVal pComanda As Comanda, ByVal linCap As ComandaLinea) As FinalizeResult.FinalizeResultCode
        AnyadirComentarios(pOrden, linComa, linCap.Comentarios, 0, 0)
        Return FinalizeResult.FinalizeResultCode.Ok
    End Function

    Protected Function ApplyLineComponents(ByVal pOrden As Order2, ByVal linComa As DsComandas.Comandas_LineasRow, ByVal artPerfil As DsPerfilesTpv.Tpv_ArticulosPerfilRow,
                                           ByVal art As DsParametrosTpv.Tpv_ArticulosRow, ByVal pComanda As Comanda, ByVal linCap As ComandaLinea) As FinalizeResult.FinalizeResultCode
        ' Each of the three returns at once when its part of the capture is missing. Menu dishes
        ' go in after the supplements from the earlier step, so AnyadirMenu's recalculation of the
        ' line supplement counts both.
        AnyadirMenu(pOrden, linComa, linCap, mTerminalConfig)
        AnyadirFastfood(pOrden, linComa, linCap)
        AnyadirPack(pOrden, linComa, linCap)
        Return FinalizeResult.FinalizeResultCode.Ok
    End Function

    ''' <summary>
    ''' What the remote order says of the line beyond its article: a line sold in an offer keeps
    ''' its price as the price before the offer.
    ''' </summary>
    Protected Function ApplyLineModifiers(ByVal pOrden As Order2, ByVal linComa As DsComandas.Comandas_LineasRow, ByVal linCap As ComandaLinea) As FinalizeResult.FinalizeResultCode
        ' AddOrderLines runs this before the invitation zeroes Precio and the discounts. The saved
        ' values are therefore the captured price and discount, not the zeroed ones.
        If linCap.OnSale Then
            linComa.Precio_Sin_Oferta_Tda = linComa.Precio
            linComa.Dto1_Pct_Sin_Oferta_Tda = linComa.Dto1_Pct
            linComa.Dto1_Importe_Sin_Oferta_Tda = linComa.Dto1_Importe
            linComa.Dto1_De_Pct_Sin_Oferta_Tda = linComa.Dto1_De_Pct
        End If
        Return FinalizeResult.FinalizeResultCode.Ok
    End Function

    ''' <summary>
    ''' The portion chosen for the line: its units of the article to discount.
    ''' </summary>
    Protected Function ApplyLineOptions(ByVal pOrden As Order2, ByVal linComa As DsComandas.Comandas_LineasRow, ByVal artPerfil As DsPerfilesTpv.Tpv_ArticulosPerfilRow,
                                        ByVal art As DsParametrosTpv.Tpv_ArticulosRow, ByVal pComanda As Comanda, ByVal linCap As ComandaLinea) As FinalizeResult.FinalizeResultCode
        ' A row not sold as a portion leaves here with portion 1. From AddOrderLines the clamp
        ' already gives 1 in that case (captured 0 gives 1), so the value is only forced for rows
        ' that reach this step otherwise.
        If Not linComa.Es_Proporcion Then linComa.Numero_Proporcion = 1
        Return FinalizeResult.FinalizeResultCode.Ok
    End Function

    ''' <summary>
    ''' The article of the line must be sold at the terminal.
    ''' </summary>
    Protected Function ValidateLineArticle(ByVal linComa As DsComandas.Comandas_LineasRow, ByVal linCap As ComandaLinea, ByVal art As DsParametrosTpv.Tpv_ArticulosRow) As FinalizeResult.FinalizeResultCode
        ' Blocks only when the article row exists and Es_Vendible is explicitly False. A null flag
        ' passes, and so does a line found only in the profile catalogue, because art is Nothing
        ' then.
        If art IsNot Nothing AndAlso Not art.IsNull("Es_Vendible") AndAlso Not art.Es_Vendible Then Return FinalizeResult.FinalizeResultCode.ArticleNotSellable
        Return FinalizeResult.FinalizeResultCode.Ok
    End Function

#End Region

#Region "IVA de la serie"

    ''' <summary>
    ''' The series of the order type being built, as the terminal has it (Nothing without one).
    ''' </summary>
    Private Function SerieActual() As DsSeriesTpv.SeriesTpvRow
        ' With no series catalogue the result is Nothing, which ModoIvaSerie reads as VAT per
        ' article.
        If mSeriesCatalog Is Nothing Then Return Nothing
        ' The order type being built is cast to the order-type enum to ask which series it uses.
        Dim serie As String = mSeriesCatalog.ObtenerSerieTipo(CType(mCurrentType, ModTiposTpv.TiposComanda))
        If String.IsNullOrEmpty(serie) Then Return Nothing
        Return FiscalRegistry.LeerSerieFiltrada(serie)
    End Function

    ''' <summary>
    ''' How the series charges VAT: per article, or one rate for the whole ticket.
    ''' </summary>
    Protected Function GetVatMode() As ModTiposTpv.ModosTrabajoIVA
        ' Each of these three calls reads the series again. AddOrderLines asks for the mode on
        ' every line, and for the code and rate too in ticket-VAT mode.
        Return ModoIvaSerie(SerieActual())
    End Function

    Protected Function GetTicketVatCode() As Decimal
        Return CodigoIvaSerie(SerieActual())
    End Function

    Protected Function GetTicketVatRate() As Decimal
        Return PorcentajeIvaSerie(SerieActual())
    End Function

    Friend Shared Function ModoIvaSerie(ByVal serie As DsSeriesTpv.SeriesTpvRow) As ModTiposTpv.ModosTrabajoIVA
        ' No series, a null column or 0 all give VAT per article. Any other stored value is cast
        ' through Short to the enum as it stands.
        If serie Is Nothing OrElse serie.IsNull("IvaGeneral_IvaArticulo") OrElse serie.IvaGeneral_IvaArticulo = 0 Then Return ModTiposTpv.ModosTrabajoIVA.IVAPorArticulo
        Return CType(CShort(serie.IvaGeneral_IvaArticulo), ModTiposTpv.ModosTrabajoIVA)
    End Function

    Friend Shared Function CodigoIvaSerie(ByVal serie As DsSeriesTpv.SeriesTpvRow) As Decimal
        ' No series or a null VAT code gives code 0.
        If serie Is Nothing OrElse serie.IsNull("Tipo_Iva") Then Return 0D
        Return serie.Tipo_Iva
    End Function

    Friend Shared Function PorcentajeIvaSerie(ByVal serie As DsSeriesTpv.SeriesTpvRow) As Decimal
        Dim porcentaje, recargo As Decimal
        ' The tax calculator fills both the percentage and the surcharge for the code, and only
        ' the percentage is returned.
        TaxCalculator.ObtenerPorcentajes(CodigoIvaSerie(serie), porcentaje, recargo)
        Return porcentaje
    End Function

#End Region

#Region "Subtablas de la línea"

    Private Shared Sub ClaveDeLaComanda(ByVal pOrden As Order2, ByVal fila As DataRow)
        ' Copies the header's four key columns, so every sub-row written in this file belongs to
        ' the same order as its line.
        fila("Tipo") = pOrden.Cabecera.Tipo
        fila("Salon_Barra") = pOrden.Cabecera.Salon_Barra
        fila("Numero_Referencia") = pOrden.Cabecera.Numero_Referencia
        fila("Terminal") = pOrden.Cabecera.Terminal
    End Sub

    Private Shared Function SiguienteLinea(ByVal tabla As DataTable, ByVal filtro As String) As Decimal
        Dim maximo As Decimal = 0
        For Each fila As DataRow In tabla.Select(filtro)
            If Not IsDBNull(fila("Linea")) Then maximo = Math.Max(maximo, CDec(fila("Linea")))
        Next
        Return maximo + 1
    End Function

    ''' <summary>
    ''' The comments of a line (tipoDesglose 0), of one of its menu dishes (1) or of one of its
    ''' supplements (3, lineaDesglose = the supplement's line).
    ''' </summary>
    Friend Shared Sub AnyadirComentarios(ByVal pOrden As Order2, ByVal linComa As DsComandas.Comandas_LineasRow, ByVal comentarios As List(Of ComandaComentario),
                                         ByVal tipoDesglose As Decimal, ByVal lineaDesglose As Decimal)
        ' A missing list or a missing comments table adds nothing and raises no error.
        If comentarios Is Nothing OrElse pOrden.Lin(Order2.Tabla.Comentarios) Is Nothing Then Return
        Dim tabla As DataTable = pOrden.Lin(Order2.Tabla.Comentarios)
        For Each comentario As ComandaComentario In comentarios
            Dim fila As DsComandas.Comandas_ComentariosRow = DirectCast(tabla.NewRow(), DsComandas.Comandas_ComentariosRow)
            ClaveDeLaComanda(pOrden, fila)
            fila.Linea_Comandas = linComa.Linea
            fila.Tipo_Desglose = tipoDesglose
            fila.Linea_Desglose = lineaDesglose
            fila.Linea = SiguienteLinea(tabla, String.Format("Linea_Comandas = {0} AND Tipo_Desglose = {1} AND Linea_Desglose = {2}",
                                                             zSQL.Numero(linComa.Linea), zSQL.Numero(tipoDesglose), zSQL.Numero(lineaDesglose)))
            fila.Codigo = comentario.Codigo
            fila.Descripcion = If(comentario.Descripcion, "")
            ' Zero units are stored as 1. Negative units are kept. The same rule applies to
            ' supplements, dishes, ingredients and pack lines below.
            fila.Unidades = FUds(If(comentario.Unidades = 0, 1D, comentario.Unidades))
            ' Comment rows are added straight to the table, while supplement rows go through the
            ' order's Escribir_Tabla.
            tabla.Rows.Add(fila)
        Next
    End Sub

    ''' <summary>
    ''' The supplements of the line, each with its comments; the line's supplement total is
    ''' recomputed by the order.
    ''' </summary>
    Friend Shared Sub AnyadirSuplementos(ByVal pOrden As Order2, ByVal linComa As DsComandas.Comandas_LineasRow, ByVal linCap As ComandaLinea)
        ' With no supplements or no supplement table this returns before RecalcularSuplemento, so
        ' the line's Suplemento is not touched here.
        If linCap.Suplementos Is Nothing OrElse pOrden.Lin(Order2.Tabla.Suplementos) Is Nothing Then Return
        Dim tabla As DataTable = pOrden.Lin(Order2.Tabla.Suplementos)
        For Each suplemento As ComandaSuplemento In linCap.Suplementos
            Dim fila As DsComandas.Comandas_SuplementosRow = DirectCast(tabla.NewRow(), DsComandas.Comandas_SuplementosRow)
            ClaveDeLaComanda(pOrden, fila)
            fila.Linea_Comandas = linComa.Linea
            fila.Tipo_Desglose = 0
            fila.Linea_Desglose = 0
            ' Supplements are numbered per line only, since all of them sit directly under the
            ' line (breakdown 0/0).
            fila.Linea = SiguienteLinea(tabla, "Linea_Comandas = " & zSQL.Numero(linComa.Linea))
            fila.PLU = suplemento.Codigo
            ' The text is cut to 40 characters, and the same cut text goes into all four
            ' descriptions.
            Dim descripcion As String = zRutinas.Left(If(suplemento.Descripcion, ""), 40)
            fila.Descripcion = descripcion
            fila.Descripcion_Ticket = descripcion
            fila.Descripcion_Display = descripcion
            fila.Descripcion_Cocina = descripcion
            fila.Unidades = FUds(If(suplemento.Unidades = 0, 1D, suplemento.Unidades))
            fila.Precio = FPrecio(suplemento.Precio)
            ' If the line is later an invitation, AddOrderLines saves Precio_Sin_Invita again
            ' before it zeroes Precio.
            fila.Precio_Sin_Invita = fila.Precio
            fila.Precio_Teorico_Venta = fila.Precio
            fila.Departamento = linComa.Departamento
            ' Supplements inherit the line's VAT. AddOrderLines swaps in the ticket VAT before
            ' this step, so in ticket-VAT mode supplements carry the ticket VAT too.
            fila.Codigo_IVA = linComa.Codigo_IVA
            fila.IVA = linComa.IVA
            fila.Imp_Aux = linComa.Imp_Aux
            fila.Nivel_Impresion = linComa.Nivel_Impresion
            fila.Invitacion = False
            fila.Suplemento_De_Menu = False
            fila.Uds_Impre_Cocina = 0
            pOrden.Escribir_Tabla(fila)
            ' Comments come after the supplement row has its number, so they can carry it as
            ' breakdown line with type 3.
            AnyadirComentarios(pOrden, linComa, suplemento.Comentarios, 3, fila.Linea)
        Next
        ' Recalculated once after every supplement is in, not once per supplement.
        RecalcularSuplemento(pOrden, linComa)
    End Sub

    ''' <summary>
    ''' The line's supplement: its supplements' totals plus the supplements of its menu dishes.
    ''' </summary>
    Friend Shared Sub RecalcularSuplemento(ByVal pOrden As Order2, ByVal linComa As DsComandas.Comandas_LineasRow)
        Dim total As Decimal = 0
        If pOrden.Lin(Order2.Tabla.Suplementos) IsNot Nothing Then
            ' Supplement rows link to the line through Linea_Comandas, while menu rows below use
            ' Linea_Comanda.
            For Each fila As DsComandas.Comandas_SuplementosRow In pOrden.Lin(Order2.Tabla.Suplementos).Select("Linea_Comandas = " & zSQL.Numero(linComa.Linea))
                total += fila.Total_Linea
            Next
        End If
        If pOrden.Lin(Order2.Tabla.Menus) IsNot Nothing Then
            For Each fila As DsComandas.Comandas_MenusRow In pOrden.Lin(Order2.Tabla.Menus).Select("Linea_Comanda = " & zSQL.Numero(linComa.Linea))
                ' A dish's supplement is added once and not multiplied by its units. For example,
                ' supplements 1.50 and 0.80 plus a dish supplement of 2.00 give 4.30.
                total += fila.Suplemento
            Next
        End If
        ' Uses the same rounding that AddOrderLines applies to the captured supplement before its
        ' exact comparison.
        linComa.Suplemento = FPrecioParaTotal(total)
        ' The no-invitation copy starts equal. An invitation in AddOrderLines overwrites it with
        ' the value before zeroing.
        linComa.Suplemento_Sin_Invita = linComa.Suplemento
    End Sub

    ''' <summary>
    ''' The dishes of a menu line, each with its group, supplement and comments; their print level
    ''' and printers come from the dish's article when the terminal knows it.
    ''' </summary>
    Friend Shared Sub AnyadirMenu(ByVal pOrden As Order2, ByVal linComa As DsComandas.Comandas_LineasRow, ByVal linCap As ComandaLinea, ByVal config As PosTerminalConfig)
        ' A menu needs both the menu and its dish list, and the order needs a menus table.
        If linCap.Menu Is Nothing OrElse linCap.Menu.Platos Is Nothing OrElse pOrden.Lin(Order2.Tabla.Menus) Is Nothing Then Return
        Dim tabla As DataTable = pOrden.Lin(Order2.Tabla.Menus)
        For Each plato As ComandaMenu_Plato In linCap.Menu.Platos
            Dim fila As DsComandas.Comandas_MenusRow = DirectCast(tabla.NewRow(), DsComandas.Comandas_MenusRow)
            ClaveDeLaComanda(pOrden, fila)
            fila.Linea_Comanda = linComa.Linea
            fila.Linea = SiguienteLinea(tabla, "Linea_Comanda = " & zSQL.Numero(linComa.Linea))
            fila.IndexGrupo = plato.Grupo
            fila.PLU = plato.Codigo
            fila.Descripcion = If(plato.Descripcion, "")
            fila.Descripcion_Cocina = fila.Descripcion
            fila.Unidades = FUds(If(plato.Unidades = 0, 1D, plato.Unidades))
            ' Stored rounded and not scaled by units. RecalcularSuplemento adds this value as it
            ' is.
            fila.Suplemento = FPrecioParaTotal(plato.Suplemento)
            fila.Uds_Impre_Cocina = 0
            ' The line's printers and print level are the defaults. The dish's article overrides
            ' each one only where its column is not null.
            fila.Imp_Aux = linComa.Imp_Aux
            fila.Nivel_Impresion = linComa.Nivel_Impresion
            ' Without a configuration no article is looked up, and the dish keeps the line's
            ' values. ApplyLineComponents passes the terminal's configuration.
            Dim articulo As DsParametrosTpv.Tpv_ArticulosRow = If(config Is Nothing, Nothing, config.ObtenerArticulo(plato.Codigo))
            If articulo IsNot Nothing Then
                If Not articulo.IsNull("Impresora_Aux") Then fila.Imp_Aux = articulo.Impresora_Aux
                If Not articulo.IsNull("Nivel_Impresion") Then fila.Nivel_Impresion = articulo.Nivel_Impresion
                ' A blank kitchen text on the article keeps the dish's own description.
                If Not articulo.IsNull("Descripcion_Cocina") AndAlso articulo.Descripcion_Cocina.Trim() <> "" Then fila.Descripcion_Cocina = articulo.Descripcion_Cocina
                If Not articulo.IsNull("PMC") Then fila.PMC = articulo.PMC
                If Not articulo.IsNull("UPC") Then fila.UPC = articulo.UPC
            End If
            tabla.Rows.Add(fila)
            ' Dish comments use breakdown type 1 with the dish's number as breakdown line.
            AnyadirComentarios(pOrden, linComa, plato.Comentarios, 1, fila.Linea)
        Next
        ' Recalculated again, so the total covers the line's supplements plus every dish
        ' supplement.
        RecalcularSuplemento(pOrden, linComa)
    End Sub

    ''' <summary>
    ''' The fixed and chosen ingredients of a fast-food line.
    ''' </summary>
    Friend Shared Sub AnyadirFastfood(ByVal pOrden As Order2, ByVal linComa As DsComandas.Comandas_LineasRow, ByVal linCap As ComandaLinea)
        If linCap.Fastfood Is Nothing OrElse pOrden.Lin(Order2.Tabla.Fastfood) Is Nothing Then Return
        Dim tabla As DataTable = pOrden.Lin(Order2.Tabla.Fastfood)
        ' Fixed ingredients go in before variable ones, each pair carrying the list and its
        ' Es_fijo flag. Numbering runs on across both groups: two fixed and one variable give 1, 2
        ' and 3.
        For Each grupo As Tuple(Of List(Of ComandaFastfood_Ingrediente), Boolean) In {Tuple.Create(linCap.Fastfood.IngredientesFijos, True), Tuple.Create(linCap.Fastfood.IngredientesVariables, False)}
            ' A missing list skips only its own group, and the other group is still written.
            If grupo.Item1 Is Nothing Then Continue For
            For Each ingrediente As ComandaFastfood_Ingrediente In grupo.Item1
                Dim fila As DsComandas.Comandas_FastfoodRow = DirectCast(tabla.NewRow(), DsComandas.Comandas_FastfoodRow)
                ClaveDeLaComanda(pOrden, fila)
                fila.Linea_Comanda = linComa.Linea
                fila.Linea = SiguienteLinea(tabla, "Linea_Comanda = " & zSQL.Numero(linComa.Linea))
                ' Every ingredient is written with half 0.
                fila.Mitad = 0
                fila.PLU = ingrediente.Codigo
                fila.Descripcion = If(ingrediente.Descripcion, "")
                fila.Unidades = FUds(If(ingrediente.Unidades = 0, 1D, ingrediente.Unidades))
                fila.Es_fijo = grupo.Item2
                fila.Uds_Impre_Cocina = 0
                tabla.Rows.Add(fila)
            Next
        Next
    End Sub

    ''' <summary>
    ''' The lines of a pack, each with its group and price (a line with a price adds it to the
    ''' pack).
    ''' </summary>
    Friend Shared Sub AnyadirPack(ByVal pOrden As Order2, ByVal linComa As DsComandas.Comandas_LineasRow, ByVal linCap As ComandaLinea)
        ' A pack needs both the pack and its lines, and the order needs a packs table.
        If linCap.Pack Is Nothing OrElse linCap.Pack.Lineas Is Nothing OrElse pOrden.Lin(Order2.Tabla.Packs) Is Nothing Then Return
        Dim tabla As DataTable = pOrden.Lin(Order2.Tabla.Packs)
        For Each lineaPack As ComandaPack_Linea In linCap.Pack.Lineas
            Dim fila As DsComandas.Comandas_PacksRow = DirectCast(tabla.NewRow(), DsComandas.Comandas_PacksRow)
            ClaveDeLaComanda(pOrden, fila)
            fila.Linea_Comanda = linComa.Linea
            fila.Linea = SiguienteLinea(tabla, "Linea_Comanda = " & zSQL.Numero(linComa.Linea))
            fila.Grupo = lineaPack.Grupo
            fila.PLU = lineaPack.Codigo
            fila.Descripcion = If(lineaPack.Descripcion, "")
            fila.Descripcion_Ticket = fila.Descripcion
            fila.Descripcion_Cocina = fila.Descripcion
            fila.Unidades = FUds(If(lineaPack.Unidades = 0, 1D, lineaPack.Unidades))
            fila.Precio = FPrecio(lineaPack.Precio)
            fila.Suplemento = 0
            ' The total is units times price, rounded for totals. For example, 2 units at 1.25
            ' give 2.50.
            fila.Total_Linea = FPrecioParaTotal(fila.Unidades * fila.Precio)
            ' Any non-zero price, negative included, marks the pack line as adding its price. A
            ' zero price does not.
            fila.SumarPrecio = lineaPack.Precio <> 0
            fila.Uds_Impre_Cocina = 0
            tabla.Rows.Add(fila)
        Next
    End Sub

#End Region

End Class
