Partial Class PrepaidCardSettingsForm
    Inherits CapaUtil.zFormBase

#Region "Windows Form Designer generated code "

    ''' <summary>
    ''' Nothing is returned, so the method's whole effect lies in the calls made on x and in the
    ''' sort set on PacksGrid. Each Add passes the control, its TipoRes, a third argument and a
    ''' fourth argument. The third argument is Nothing except for a few controls, and the fourth is
    ''' always Nothing here.
    ''' </summary>
    Private Sub ConfigurarRestricciones(ByVal x As CapaUtil.zClsFoco)
        ' Built first but used only once, for ProductGrid's Codigo_Idioma column further down; its
        ' own TipoRes is Ninguna. The properties point it at table Idiomas with columns Codigo and
        ' Descripcion, searching on Codigo and showing Descripcion, with ColumnaBotonBusqueda set
        ' True.
        Dim destino As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Ninguna)
        destino.ColumnaBotonBusqueda = True
        destino.SQL_Tabla = "Idiomas"
        destino.SQL_Columnas = "Codigo,Descripcion"
        destino.GridInfo_Tabla = "Idiomas"
        destino.GridInfo_Buscar = "Codigo"
        destino.GridInfo_Mostrar = "Descripcion"
        ' Descripcion here is the same column key that ProductGrid registers as ColumnaNoEditable
        ' near the end of the method.
        destino.GridInfo_ColumnaDestino = "Descripcion"
        ' Most on/off and numeric settings use Unidades, while most text, path and color fields
        ' use Ninguna; most controls pass Nothing as the third argument.
        x.Add(Terminal, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        ' PassWord is the only control here given a string third argument, "0000"; every other
        ' non-Nothing third argument is a number.
        x.Add(PassWord, CapaUtil.zModTipos.TipoRes.Ninguna, "0000", Nothing)
        x.Add(MostrarDesc_SelecIdioma, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        ' TiempoParaCancelarComanda is the only control registered as HoraMinSec.
        x.Add(TiempoParaCancelarComanda, CapaUtil.zModTipos.TipoRes.HoraMinSec, Nothing, Nothing)
        ' The third argument is 100 here, compared with 0 for Tipo_Vending and 1 for Tipo_Precio.
        x.Add(TiempoTransicion, CapaUtil.zModTipos.TipoRes.Unidades, 100, Nothing)
        x.Add(Mostrar_Puntero, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.Add(Tipo_Vending, CapaUtil.zModTipos.TipoRes.Unidades, 0, Nothing)
        x.Add(CerrarDoc_AlContado, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.Add(AlContado_DisponibleParaRecargaTarjeta, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.Add(Ruta_Grafico_Pago_Efectivo, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Color_Texto_Pago_Efectivo, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' The card, bar and prepaid-card payment blocks follow the cash block's pattern: a
        ' CerrarDoc_ check as Unidades, then path and color fields as Ninguna. The card and
        ' prepaid-card blocks also register a FormaPago_ field.
        x.Add(CerrarDoc_ConTarjeta, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.Add(ConTarjeta_DisponibleParaRecargaTarjeta, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.Add(Ruta_Grafico_Pago_Tarjeta, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Color_Texto_Pago_Tarjeta, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(FormaPago_Tarjeta, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CerrarDoc_PagoEnBarra, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)

        x.Add(Ruta_Grafico_Pago_Barra, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Color_Texto_Pago_Barra, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(CerrarDoc_TarjetaPrepago, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.Add(Ruta_Grafico_Pago_TarjetaPrepago, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Color_Texto_Pago_TarjetaPrepago, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(FormaPago_TarjetaPrepago, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Nombre_EstablecimientoTellaNoEditorTexto, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Color_Nombre_Establecimiento, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(ButtonGraphicPathOne, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)


        ' This second zClsRestriccion is of kind GridEditable with GridPermitirNuevasLineas False.
        ' It is passed to AddGrid for PacksGrid only, while ProductGrid gets Nothing in that
        ' place.
        Dim destinoB As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.GridEditable)
        destinoB.GridPermitirNuevasLineas = False

        x.AddGrid(PacksGrid, CapaUtil.zModTipos.TipoRes.GridEditable, destinoB)
        x.AddGridR(PacksGrid, "Codigo", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.AddGridR(PacksGrid, "Linea", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.AddGridR(PacksGrid, "Orden", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.AddGridR(PacksGrid, "Ruta_Imagen", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.AddGridR(PacksGrid, "Tiempo", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)

        ' Sorts band 0 of PacksGrid on its Orden column directly rather than through x. The second
        ' argument False gives ascending order, so rows with Orden 3, 1, 2 appear as 1, 2, 3.
        PacksGrid.DisplayLayout.Bands(0).SortedColumns.Add("Orden", False)

        ' Mode 1 and mode 2 register matching fields, but mode 2 starts with an extra
        ' Activar_Modo2 check.
        x.Add(Num_Perfil, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.Add(Descripcion_Modo1, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Comentario_Comanda_Modo1, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Modo1_EntradaNumericaCheck, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        ' Tipo_Precio gets 1 as its third argument, while Tipo_Precio_Modo2 below gets Nothing.
        x.Add(Tipo_Precio, CapaUtil.zModTipos.TipoRes.Unidades, 1, Nothing)
        x.Add(Empleado, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.Add(ButtonGraphicPathTwo, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.Add(Color_Texto_Modo1, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Activar_Modo2, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.Add(Num_Perfil_Modo2, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.Add(Descripcion_Modo2, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Comentario_Comanda_Modo2, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Modo2_EntradaNumericaCheck, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.Add(Tipo_Precio_Modo2, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.Add(Empleado_Modo2, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.Add(ButtonGraphicPathThree, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.Add(Color_Texto_Modo2, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)


        ' Color defaults are passed as OLE color integers from ColorTranslator.ToOle, which puts
        ' red in the low byte. White gives 16777215 (&HFFFFFF) and Black gives 0.
        x.Add(Color_Fondo_PantallaPrincipal, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.White), Nothing)
        ' #808080 has equal red, green and blue, so the byte order does not change it and ToOle
        ' yields 8421504 (&H808080). The pressed color #c0c0c0 on the next line yields 12632256.
        x.Add(Color_Botones_PantallaPrincipal, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.ColorTranslator.FromHtml("#808080")), Nothing)
        x.Add(Color_Botones_PantallaPrincipal_Pulsado, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.ColorTranslator.FromHtml("#c0c0c0")), Nothing)
        x.Add(Color_Botones_PantallaPrincipal_Borde, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.Black), Nothing)

        x.Add(Color_TotalComanda_Fondo, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.White), Nothing)
        x.Add(Color_TotalComanda_Texto, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.Black), Nothing)
        x.Add(Color_TotalComanda_Borde, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.White), Nothing)

        ' Both normal and alternate order rows default to White. Selected rows invert this, with a
        ' Black background and White text.
        x.Add(Color_Fondo_Comanda, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.White), Nothing)
        x.Add(Color_Letra_Comanda, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.Black), Nothing)
        x.Add(Color_FondoRow_Comanda, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.White), Nothing)
        x.Add(Color_FondoRowAlternate_Comanda, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.White), Nothing)
        x.Add(Color_FondoRowSelected_Comanda, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.Black), Nothing)
        x.Add(Color_LetraRowSelected_Comanda, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.White), Nothing)
        ' Comanda_Con_Borde is a Unidades check among Ninguna colors. Articulos_Con_Borde,
        ' Departamentos_Con_Borde and GridPacks_Con_Borde follow the same pattern.
        x.Add(Comanda_Con_Borde, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.Add(Color_Borde_Comanda, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.White), Nothing)
        x.Add(Color_Boton_Scroll_Comanda, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.White), Nothing)
        x.Add(Color_Boton_Scroll_Comanda_Pulsado, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.Black), Nothing)
        x.Add(Color_Boton_Scroll_Comanda_Borde, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.White), Nothing)


        x.Add(Ruta_Grafico_Scroll_Comanda_Up, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Ruta_Grafico_Scroll_Comanda_Down, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Articulos_Con_Borde, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.Add(Color_Letra_Articulos_SubTitulos, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.Black), Nothing)
        x.Add(Ruta_Grafico_Anterior_Plus, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Ruta_Grafico_Siguiente_Plus, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Departamentos_Con_Borde, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.Add(Ruta_Grafico_Anterior_Dep, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Ruta_Grafico_Siguiente_Dep, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' Silver is #C0C0C0, so this passes 12632256, the same value as the #c0c0c0 pressed-button
        ' colors.
        x.Add(Color_Fondo_Boton_Siguiente_Dep, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.Silver), Nothing)
        x.Add(Color_Borde_Boton_Siguiente_Dep, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.Silver), Nothing)

        x.Add(Color_Fondo_PantallaPacks, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.White), Nothing)

        x.Add(Color_Letra_Articulos_SubTitulos_Packs, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.Black), Nothing)


        ' The packs screen repeats the main screen's button defaults: #808080 gray, #c0c0c0 when
        ' pressed, and a black border.
        x.Add(Color_Botones_PantallaPacks, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.ColorTranslator.FromHtml("#808080")), Nothing)
        x.Add(Color_Botones_PantallaPacks_Pulsado, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.ColorTranslator.FromHtml("#c0c0c0")), Nothing)
        x.Add(Color_Botones_PantallaPacks_Borde, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.Black), Nothing)

        x.Add(Color_TotalPack_Fondo, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.White), Nothing)
        x.Add(Color_TotalPack_Texto, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.Black), Nothing)
        x.Add(Color_TotalPack_Borde, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.White), Nothing)

        x.Add(Color_Fondo_GridPacks, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.White), Nothing)
        x.Add(Color_Letra_GridPacks, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.Black), Nothing)
        x.Add(Color_FondoRow_GridPacks, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.White), Nothing)
        x.Add(Color_FondoRowAlternate_GridPacks, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.White), Nothing)
        x.Add(Color_FondoRowSelected_GridPacks, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.Black), Nothing)
        x.Add(Color_LetraRowSelected_GridPacks, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.White), Nothing)
        ' Group rows default to #c0c0c0 gray (12632256) with black text, unlike the white and
        ' black values used for ordinary rows.
        x.Add(Color_FondoGroupRow_GridPacks, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.ColorTranslator.FromHtml("#c0c0c0")), Nothing)
        x.Add(Color_LetraGroupRow_GridPacks, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.Black), Nothing)

        x.Add(GridPacks_Con_Borde, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.Add(Color_Borde_GridPacks, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.White), Nothing)
        x.Add(Color_Boton_Scroll_Packs, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.White), Nothing)
        x.Add(Color_Boton_Scroll_Packs_Pulsado, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.Black), Nothing)
        x.Add(Color_Boton_Scroll_Packs_Borde, CapaUtil.zModTipos.TipoRes.Ninguna, Drawing.ColorTranslator.ToOle(Drawing.Color.White), Nothing)

        x.Add(Ruta_Grafico_Scroll_Packs_Up, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Ruta_Grafico_Scroll_Packs_Down, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' Button color groups 1 and 2 have six fields each, while group 3 has no price colors.
        ' None of these passes a third argument.
        x.Add(Color_Fondo_Boton_1, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Color_Letra_Boton_1, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Color_Fondo_Precio_1, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Color_Letra_Precio_1, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Color_Circulo_1, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Color_Circulo_Seleccionada_1, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Color_Fondo_Boton_2, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Color_Letra_Boton_2, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Color_Fondo_Precio_2, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Color_Letra_Precio_2, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Color_Circulo_2, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Color_Circulo_Seleccionada_2, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Color_Fondo_Boton_3, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Color_Letra_Boton_3, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Color_Circulo_3, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Color_Circulo_Seleccionada_3, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)


        ' ProductGrid is registered as GridEditable with Nothing instead of a zClsRestriccion, so
        ' GridPermitirNuevasLineas is not set for it here.
        x.AddGrid(ProductGrid, CapaUtil.zModTipos.TipoRes.GridEditable, Nothing)
        x.AddGridR(ProductGrid, "Terminal", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.AddGridR(ProductGrid, "Linea", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        ' This is the only column given a zClsRestriccion: destino, configured at the top of the
        ' method.
        x.AddGridR(ProductGrid, "Codigo_Idioma", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, destino)
        x.AddGridR(ProductGrid, "Descripcion", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)

        ' FeatureFlags.Departamento_Por_Defecto is checked once per call. When it returns False,
        ' neither department control is added to x.
        If FeatureFlags.Departamento_Por_Defecto() Then
            x.Add(Departamento_Unico, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
            x.Add(Cod_Departamento_Unico, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        End If


        ' The card top-up settings are registered last, after the feature-flag block, and are
        ' added whatever the flag returns.
        x.Add(Activar_RecargaTarjetas, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.Add(Descripcion_RecargaTarjetas, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Ruta_Grafico_RecargaTarjetas, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Color_Texto_RecargaTarjetas, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)

    End Sub

#End Region

End Class
