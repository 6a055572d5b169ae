' Sets the screen's captions in the current language: labels, check boxes, buttons, tab headers
' and option-set items each get the text that Traducs.Traducs.Traduc returns for a numbered key.
' The base form's translation runs first and everything after it overwrites captions one by one,
' reading none of them back. Many controls share a key, and numbered series add their number
' around one shared text. Captions that mention the tax replace each "_" with the short tax name
' from AppState.GeneralParams, and a few captions depend on FeatureFlags. Tab headers are found by
' position on some tab controls and by key on SeccionesTabControl.
Partial Class ArticleForm3
    Inherits CapaUtil.zFormBase
    Implements IDesignedForm

    ''' <summary>
    ''' Overrides the base form's translation step. Each line assigns a caption on its own, so lines
    ''' can be added, removed or reordered freely, except that the base call must stay first.
    ''' </summary>
    Protected Overrides Sub TraducirFormulario()
        ' Runs before the assignments below so that any caption the base form also sets on these
        ' controls is overwritten by this screen's text; moved to the end, the base's texts would
        ' replace these.
        MyBase.TraducirFormulario()
        ' A numbered series: one key's text followed by a space and the number, so labels 1 to 5
        ' differ only in the digit and no translation needs to carry it.
        Por_Increm_Precio_1Label.Text = Traducs.Traducs.Traduc(2673) & " 1"
        Por_Increm_Precio_2Label.Text = Traducs.Traducs.Traduc(2673) & " 2"
        Por_Increm_Precio_3Label.Text = Traducs.Traducs.Traduc(2673) & " 3"
        Por_Increm_Precio_4Label.Text = Traducs.Traducs.Traduc(2673) & " 4"
        Por_Increm_Precio_5Label.Text = Traducs.Traducs.Traduc(2673) & " 5"
        ' Label26 and Label27 share key 2674 and so show the same text; giving one of them its own
        ' wording needs a different key here.
        Label26.Text = Traducs.Traducs.Traduc(2674)
        Label27.Text = Traducs.Traducs.Traduc(2674)
        ' Three check boxes and Label1 take the same key, so their captions change together when
        ' that key's translation changes.
        Activar_DefinicionTyC_1.Text = Traducs.Traducs.Traduc(12426)
        Activar_DefinicionTyC_2.Text = Traducs.Traducs.Traduc(12426)
        Activar_DefinicionTyC_3.Text = Traducs.Traducs.Traduc(12426)
        Label1.Text = Traducs.Traducs.Traduc(12426)
        Activar_Coste_ManualCheck.Text = Traducs.Traducs.Traduc(2675)
        Activar_Coste_Manual_En_Ventas.Text = Traducs.Traducs.Traduc(2676)
        Activar_OpcionCheck.Text = Traducs.Traducs.Traduc(2677)
        AvisoLabel.Text = Traducs.Traducs.Traduc(2678)
        Aviso2Label.Text = Traducs.Traducs.Traduc(13122)
        AplicarLabel.Text = Traducs.Traducs.Traduc(2679)
        ' FichaTabControl's headers are found by position: Tabs(0) is whichever tab stands first
        ' in the control's layout, so reordering its tabs moves these captions onto other tabs.
        ' Its positions 0 to 6 are all set in this method, spread out rather than in order.
        FichaTabControl.Tabs(0).Text = Traducs.Traducs.Traduc(609)
        SDO_Aplicar_x_UnidadesLabel.Text = Traducs.Traducs.Traduc(2682)
        Aplicar_Precio_PorTyc.Text = Traducs.Traducs.Traduc(2683)
        AplicarPrecioCheck.Text = Traducs.Traducs.Traduc(2684)
        Es_Comisionable.Text = Traducs.Traducs.Traduc(2685)
        ' A control and its "2Check" twin get the same key; several pairs below (Es_Peso,
        ' Es_Vendible, Es_Confirmacion_Precio, Es_Descripcion_Libre, Es_No_Imprimir_Ticket) follow
        ' this pattern.
        Es_Comisionable2Check.Text = Traducs.Traducs.Traduc(2685)
        Articulo_Con_Num_Serie.Text = Traducs.Traducs.Traduc(2686)
        ArticuloOpcionCheck.Text = Traducs.Traducs.Traduc(2687)
        Articulo_Entrada.Text = Traducs.Traducs.Traduc(2688)
        Es_Guardarropa.Text = Traducs.Traducs.Traduc(2689)
        Es_Peso.Text = Traducs.Traducs.Traduc(2690)
        Es_Peso2Check.Text = Traducs.Traducs.Traduc(2690)
        ArticuloGrupoCheck.Text = Traducs.Traducs.Traduc(2691)
        GroupBox19.Text = Traducs.Traducs.Traduc(2691)
        Articulo_TyC.Text = Traducs.Traducs.Traduc(2692)
        Es_Articulo_Vendible_TPV.Text = Traducs.Traducs.Traduc(2693)
        Articulo_TrazabilidadLabel.Text = Traducs.Traducs.Traduc(2694)
        ArticuloVentaCheck.Text = Traducs.Traducs.Traduc(2695)
        Es_Vendible.Text = Traducs.Traducs.Traduc(2696)
        Es_Vendible2Check.Text = Traducs.Traducs.Traduc(2696)
        Es_Articulo_Vendible_Gestion.Text = Traducs.Traducs.Traduc(2697)
        CodigoAsocBonoLabel.Text = Traducs.Traducs.Traduc(2698)
        Asociar1Label.Text = Traducs.Traducs.Traduc(2699)
        Asociar2Label.Text = Traducs.Traducs.Traduc(2700)
        Nota1Label.Text = Traducs.Traducs.Traduc(15217)
        Nota2Label.Text = Traducs.Traducs.Traduc(15217)
        CodigoAsocTratamientoLabel.Text = Traducs.Traducs.Traduc(2701)
        BloqueoCheck.Text = Traducs.Traducs.Traduc(2702)
        Bloqueo_Compras.Text = Traducs.Traducs.Traduc(2703)
        Bloqueo_Ventas.Text = Traducs.Traducs.Traduc(2704)
        Accion1Button.Text = Traducs.Traducs.Traduc(2705)
        Accion2Button.Text = Traducs.Traducs.Traduc(2706)
        Calculo1Label.Text = Traducs.Traducs.Traduc(2707)
        Calculo2Label.Text = Traducs.Traducs.Traduc(2708)
        Oferta4_Cada_x_UdsLabel.Text = Traducs.Traducs.Traduc(930)
        Cambiar_PVP_Entrar_AlbaCUltraCheckEditor.Text = Traducs.Traducs.Traduc(2709)
        Cambiar_Precio_Si_Result_Mayor_ActualUltraCheckEditor.Text = Traducs.Traducs.Traduc(2710)
        ' GeneralTabControl is also addressed by position. Across the method its tabs get their
        ' captions in the order 2, 5, 3, 0, 1, 4, 6, which covers every position from 0 to 6 once.
        GeneralTabControl.Tabs(2).Text = Traducs.Traducs.Traduc(2711)
        Cantidad_Descontar_Proporcion_2Label.Text = Traducs.Traducs.Traduc(2562)
        GeneralTabControl.Tabs(5).Text = Traducs.Traducs.Traduc(2712)
        ConceptoLabel.Text = Traducs.Traducs.Traduc(2713)
        ' Replace swaps every "_" in the key's text for the short tax name. For example, a text
        ' "Rate of _" with a short name "VAT" gives "Rate of VAT". A text with no "_" is shown
        ' unchanged.
        ImpuestoLabel.Text = Replace(Traducs.Traducs.Traduc(2714), "_", AppState.GeneralParams.Nombre_Impuesto_Corto)
        CodigoAlternativoLabel.Text = Traducs.Traducs.Traduc(2715)
        CodigoLabel.Text = Traducs.Traducs.Traduc(1)
        CodigoAsocLabel.Text = Traducs.Traducs.Traduc(2716)
        Cod_Depto_VentaLabel.Text = Traducs.Traducs.Traduc(2717)
        Codigo_Depto_Asoc_CombinadoLabel.Text = Traducs.Traducs.Traduc(2717)
        ' Three labels take the same tax text after the same substitution, so all three read
        ' alike.
        TipoImpuesto1Label.Text = Replace(Traducs.Traducs.Traduc(2718), "_", AppState.GeneralParams.Nombre_Impuesto_Corto)
        TipoImpuesto2Label.Text = Replace(Traducs.Traducs.Traduc(2718), "_", AppState.GeneralParams.Nombre_Impuesto_Corto)
        Label20.Text = Replace(Traducs.Traducs.Traduc(2718), "_", AppState.GeneralParams.Nombre_Impuesto_Corto)
        CodigoAuxLabel.Text = Traducs.Traducs.Traduc(2719)
        Codigo_Perfil_ComentarioLabel.Text = Traducs.Traducs.Traduc(2720)
        GeneralTabControl.Tabs(3).Text = Traducs.Traducs.Traduc(2721)
        Label9.Text = Traducs.Traducs.Traduc(1841)
        Rango1Label.Text = Traducs.Traducs.Traduc(838)
        Rango2Label.Text = Traducs.Traducs.Traduc(839)
        GroupBox20.Text = Traducs.Traducs.Traduc(1192)
        ' SeccionesTabControl's tabs are found by key, not by position. The string must match the
        ' tab's key exactly, so renaming a tab's key means changing it here too.
        SeccionesTabControl.Tabs("Combinados").Text = Traducs.Traducs.Traduc(1192)
        ' Here the number comes before the text with a hyphen ("1-", "2-", "3-"), not after it as
        ' in the price series above.
        Comentario_TipoEntrada1Label.Text = "1-" & Traducs.Traducs.Traduc(2722)
        Comentario_TipoEntrada2Label.Text = "2-" & Traducs.Traducs.Traduc(2722)
        Comentario_TipoEntrada3Label.Text = "3-" & Traducs.Traducs.Traduc(2722)
        ComisionLabel.Text = Traducs.Traducs.Traduc(1567)
        ' Two sets of five commission labels (the plain ones and those ending in "Label1") all use
        ' key 2723, each with a suffix from " -1-" to " -5-".
        Por_Comision1Label.Text = Traducs.Traducs.Traduc(2723) & " -1-"
        Por_Comision2Label.Text = Traducs.Traducs.Traduc(2723) & " -2-"
        Por_Comision3Label.Text = Traducs.Traducs.Traduc(2723) & " -3-"
        Por_Comision4Label.Text = Traducs.Traducs.Traduc(2723) & " -4-"
        Por_Comision5Label.Text = Traducs.Traducs.Traduc(2723) & " -5-"
        Por_Comision1Label1.Text = Traducs.Traducs.Traduc(2723) & " -1-"
        Por_Comision2Label1.Text = Traducs.Traducs.Traduc(2723) & " -2-"
        Por_Comision3Label1.Text = Traducs.Traducs.Traduc(2723) & " -3-"
        Por_Comision4Label1.Text = Traducs.Traducs.Traduc(2723) & " -4-"
        Por_Comision5Label1.Text = Traducs.Traducs.Traduc(2723) & " -5-"
        Grupo1Label.Text = Traducs.Traducs.Traduc(509)
        Grupo2Label.Text = Traducs.Traducs.Traduc(509)
        ConfirmarCheck.Text = Traducs.Traducs.Traduc(2724)
        SDO_Tipo_Precio_AplicarLabel.Text = Traducs.Traducs.Traduc(2725)
        SeccionesTabControl.Tabs("Entradas").Text = Traducs.Traducs.Traduc(2726)
        Es_Confirmacion_Precio.Text = Traducs.Traducs.Traduc(2727)
        Es_Confirmacion_Precio2Check.Text = Traducs.Traducs.Traduc(2727)
        Articulo_Apto_Menores.Text = Traducs.Traducs.Traduc(2728)
        ConsumicionLabel.Text = Traducs.Traducs.Traduc(2729)
        CosteLabel.Text = Traducs.Traducs.Traduc(14832)
        Coste_ManualLabel.Text = Traducs.Traducs.Traduc(2730)
        FichaTabControl.Tabs(4).Text = Traducs.Traducs.Traduc(2731)
        ' Tabs(0) of five different tab controls share key 3, so the first tab of each reads the
        ' same.
        GeneralTabControl.Tabs(0).Text = Traducs.Traducs.Traduc(3)
        ComprasTabControl.Tabs(0).Text = Traducs.Traducs.Traduc(3)
        ProveedoresTabControl.Tabs(0).Text = Traducs.Traducs.Traduc(3)
        LineasTabControl.Tabs(0).Text = Traducs.Traducs.Traduc(3)
        DetalleTabControl.Tabs(0).Text = Traducs.Traducs.Traduc(3)
        ' The ordinal marks "1ª ", "2ª " and "3ª " are fixed in the code and not translated, so
        ' they appear in every language.
        Definicion1Label.Text = "1ª " & Traducs.Traducs.Traduc(2732)
        Definicion2Label.Text = "2ª " & Traducs.Traducs.Traduc(2732)
        Definicion3Label.Text = "3ª " & Traducs.Traducs.Traduc(2732)
        DescripcionCortaLabel.Text = Traducs.Traducs.Traduc(2733)
        Descripcion_Graf_Lin_1Label.Text = Traducs.Traducs.Traduc(2735) & " 1"
        Descripcion_Graf_Lin_2Label.Text = Traducs.Traducs.Traduc(2735) & " 2"
        Descripcion_Graf_Lin_3Label.Text = Traducs.Traducs.Traduc(2735) & " 3"
        Descripcion_Proporcion_2Label.Text = Traducs.Traducs.Traduc(51)
        DescripcionLabel.Text = Traducs.Traducs.Traduc(51)
        DescripcionLargaLabel.Text = Traducs.Traducs.Traduc(105)
        DescripcionTicketLabel.Text = Traducs.Traducs.Traduc(2739)
        Descripcion_CombinadoLabel.Text = Traducs.Traducs.Traduc(2740)
        DescripcionAuxLabel.Text = Traducs.Traducs.Traduc(2741)
        DescripcionExtraLabel.Text = Traducs.Traducs.Traduc(2742)
        Es_Descripcion_Libre.Text = Traducs.Traducs.Traduc(2743)
        Es_Descripcion_Libre2Check.Text = Traducs.Traducs.Traduc(2743)
        SDO_Desc_Texto_OfertaLabel.Text = Traducs.Traducs.Traduc(2744)
        DescuentoLabel.Text = Traducs.Traducs.Traduc(2745)
        ' The " (%)" suffix is fixed text added after the translation, like " (A-Z)" further down.
        Oferta1_DtoLabel.Text = Traducs.Traducs.Traduc(1723) & " (%)"
        Label15.Text = Traducs.Traducs.Traduc(2747)
        DtoLabel.Text = Traducs.Traducs.Traduc(753)
        Dto_Rebajas_1Label.Text = Traducs.Traducs.Traduc(2750) & " -1-"
        Dto_Rebajas_2Label.Text = Traducs.Traducs.Traduc(2750) & " -2-"
        Dto_Rebajas_3Label.Text = Traducs.Traducs.Traduc(2750) & " -3-"
        Emitir_Etiqueta.Text = Traducs.Traducs.Traduc(2751)
        Articulo_ConRebajas.Text = Traducs.Traducs.Traduc(2752)
        Es_EscandalladoUltraCheckEditor.Text = Traducs.Traducs.Traduc(2755)
        GeneralTabControl.Tabs(1).Text = Traducs.Traducs.Traduc(1886)
        Label7.Text = Traducs.Traducs.Traduc(2756)
        Fecha_Final_OfertaLabel.Text = Traducs.Traducs.Traduc(603)
        Fecha_Inicial_OfertaLabel.Text = Traducs.Traducs.Traduc(604)
        FichaTabControl.Tabs(1).Text = Traducs.Traducs.Traduc(1227)
        SeccionesTabControl.Tabs("Guardarropia").Text = Traducs.Traducs.Traduc(1622)
        Importe_CompraLabel.Text = Traducs.Traducs.Traduc(2466)
        Importe_InicialLabel.Text = Traducs.Traducs.Traduc(2467)
        ImporteLabel.Text = Traducs.Traducs.Traduc(2759)
        GroupBox28.Text = Traducs.Traducs.Traduc(2760)
        OrdenLabel.Text = Traducs.Traducs.Traduc(2761) & " (A-Z)"
        PuntoVerde_IncluirEnElPrecio.Text = Traducs.Traducs.Traduc(2762)
        Accion3Button.Text = Traducs.Traducs.Traduc(2763)
        Accion4Button.Text = Traducs.Traducs.Traduc(30)
        IncluirCheck.Text = Traducs.Traducs.Traduc(2764)
        Label24.Text = Traducs.Traducs.Traduc(2765)
        Oferta3_Primeras_x_UdsLabel.Text = Traducs.Traducs.Traduc(2766)
        Oferta3_Siguientes_x_UdsLabel.Text = Traducs.Traducs.Traduc(2766)
        Codigo_MarcaLabel.Text = Traducs.Traducs.Traduc(2767)
        ModeloLabel.Text = Traducs.Traducs.Traduc(2768)
        Motivo_Bloqueo_ComprasLabel.Text = Traducs.Traducs.Traduc(182)
        Motivo_Bloqueo_VentasLabel.Text = Traducs.Traducs.Traduc(182)
        MargenLabel.Text = Traducs.Traducs.Traduc(2769)
        NoAplicarCheck.Text = Traducs.Traducs.Traduc(2770)
        ' Key 2771 is shared with Es_No_Avisar_Si_Precio_O_Uds_Cero, which is set at the end of
        ' the method.
        Es_No_Avisar2Check.Text = Traducs.Traducs.Traduc(2771)
        Es_No_Imprimir_Ticket_Si_Cero.Text = Traducs.Traducs.Traduc(2773)
        Es_No_Imprimir_Ticket2Check.Text = Traducs.Traducs.Traduc(2773)
        Label19.Text = Traducs.Traducs.Traduc(2774)
        Nombre1Label.Text = Traducs.Traducs.Traduc(7)
        Nombre2Label.Text = Traducs.Traducs.Traduc(7)
        Nombre_Definicion1Label.Text = Traducs.Traducs.Traduc(7)
        Accion5Button.Text = Traducs.Traducs.Traduc(2776)
        Numero_Consumiciones_EntradaLabel.Text = Traducs.Traducs.Traduc(2777)
        NumeroLabel.Text = Traducs.Traducs.Traduc(2778)
        Numero_PrendasLabel.Text = Traducs.Traducs.Traduc(2779)
        ObservacionesLabel.Text = Traducs.Traducs.Traduc(2780)
        Observaciones_FacturLabel.Text = Traducs.Traducs.Traduc(8)
        ' The four offer titles use keys 2534 to 2537. Tipo_Oferta_Activa's items 1 to 4 below
        ' reuse these same keys, so option n reads like the title of offer panel n.
        TituloOferta4Label.Text = Traducs.Traducs.Traduc(2534)
        TituloOferta1Label.Text = Traducs.Traducs.Traduc(2535)
        TituloOferta2Label.Text = Traducs.Traducs.Traduc(2536)
        TituloOferta2HOSLabel.Text = Traducs.Traducs.Traduc(2536)
        TituloOferta3Label.Text = Traducs.Traducs.Traduc(2537)
        ' The TDA and HOS offer tabs are two different keys' tabs with one shared text (key 2334).
        SeccionesTabControl.Tabs("Ofertas-TDA").Text = Traducs.Traducs.Traduc(2334)
        SeccionesTabControl.Tabs("Ofertas-HOS").Text = Traducs.Traducs.Traduc(2334)
        Control_Precios_Albaranes.Text = Traducs.Traducs.Traduc(2781)
        Pedir_Relaciones_Publicas.Text = Traducs.Traducs.Traduc(2782)
        PedidoLabel.Text = Traducs.Traducs.Traduc(2783)
        PedirDatoCheck.Text = Traducs.Traducs.Traduc(2784)
        PesoLabel.Text = Traducs.Traducs.Traduc(2785)
        Label6.Text = Traducs.Traducs.Traduc(2786)
        Oferta2_Cada_x_UdsLabel.Text = Traducs.Traducs.Traduc(2786)
        Oferta2_Cada_x_UdsHOSLabel.Text = Traducs.Traducs.Traduc(2786)
        SDO_Por_Cada_UnidadLabel.Text = Traducs.Traducs.Traduc(2786)
        PuntoVerde_ImporteLabel.Text = Traducs.Traducs.Traduc(2787)
        PuntoVerde_Importe2Label.Text = Traducs.Traducs.Traduc(2787)
        ' Key 1565 feeds two five-label series that differ only in their suffix: " 1" to " 5"
        ' here, and " -1-" to " -5-" on the PVP labels. The offer price labels further down use
        ' the same key with no suffix.
        PVP1_Proporcion_2Label.Text = Traducs.Traducs.Traduc(1565) & " 1"
        Label2.Text = Traducs.Traducs.Traduc(1565) & " 2"
        Label3.Text = Traducs.Traducs.Traduc(1565) & " 3"
        Label4.Text = Traducs.Traducs.Traduc(1565) & " 4"
        Label5.Text = Traducs.Traducs.Traduc(1565) & " 5"
        PVP1Label.Text = Traducs.Traducs.Traduc(1565) & " -1-"
        PVP2Label.Text = Traducs.Traducs.Traduc(1565) & " -2-"
        PVP3Label.Text = Traducs.Traducs.Traduc(1565) & " -3-"
        PVP4Label.Text = Traducs.Traducs.Traduc(1565) & " -4-"
        PVP5Label.Text = Traducs.Traducs.Traduc(1565) & " -5-"
        ' The twelve tariff price labels each have their own key, 2788 to 2799, one apiece in
        ' order, with no suffix.
        PrecioTarifa1Label.Text = Traducs.Traducs.Traduc(2788)
        PrecioTarifa2Label.Text = Traducs.Traducs.Traduc(2789)
        PrecioTarifa3Label.Text = Traducs.Traducs.Traduc(2790)
        PrecioTarifa4Label.Text = Traducs.Traducs.Traduc(2791)
        PrecioTarifa5Label.Text = Traducs.Traducs.Traduc(2792)
        PrecioTarifa6Label.Text = Traducs.Traducs.Traduc(2793)
        PrecioTarifa7Label.Text = Traducs.Traducs.Traduc(2794)
        PrecioTarifa8Label.Text = Traducs.Traducs.Traduc(2795)
        PrecioTarifa9Label.Text = Traducs.Traducs.Traduc(2796)
        PrecioTarifa10Label.Text = Traducs.Traducs.Traduc(2797)
        PrecioTarifa11Label.Text = Traducs.Traducs.Traduc(2798)
        PrecioTarifa12Label.Text = Traducs.Traducs.Traduc(2799)
        PMCLabel.Text = Traducs.Traducs.Traduc(2800)
        Precio_Modificable.Text = Traducs.Traducs.Traduc(2801)
        Precio_ModificableTellaNoEditorCheck.Text = Traducs.Traducs.Traduc(2801)
        Precio_Rebajas_1Label.Text = Traducs.Traducs.Traduc(2802) & " -1-"
        Precio_Rebajas_2Label.Text = Traducs.Traducs.Traduc(2802) & " -2-"
        Precio_Rebajas_3Label.Text = Traducs.Traducs.Traduc(2802) & " -3-"
        Precio_Venta_Ud_SuperiorLabel.Text = Traducs.Traducs.Traduc(2803)
        Oferta1_PrecioLabel.Text = Traducs.Traducs.Traduc(1565)
        Label10.Text = Traducs.Traducs.Traduc(199)
        ProveedoresTabControl.Tabs(1).Text = Traducs.Traducs.Traduc(2806)
        Label22.Text = Traducs.Traducs.Traduc(2807)
        ' The number is a prefix here. Only proportions 2 to 9 have check boxes, eight in all,
        ' each showing its number before key 2808's text.
        Es_Activar_Proporcion_2UltraCheckEditor.Text = "2 " & Traducs.Traducs.Traduc(2808)
        Es_Activar_Proporcion_3UltraCheckEditor.Text = "3 " & Traducs.Traducs.Traduc(2808)
        Es_Activar_Proporcion_4UltraCheckEditor.Text = "4 " & Traducs.Traducs.Traduc(2808)
        Es_Activar_Proporcion_5UltraCheckEditor.Text = "5 " & Traducs.Traducs.Traduc(2808)
        Es_Activar_Proporcion_6UltraCheckEditor.Text = "6 " & Traducs.Traducs.Traduc(2808)
        Es_Activar_Proporcion_7UltraCheckEditor.Text = "7 " & Traducs.Traducs.Traduc(2808)
        Es_Activar_Proporcion_8UltraCheckEditor.Text = "8 " & Traducs.Traducs.Traduc(2808)
        Es_Activar_Proporcion_9UltraCheckEditor.Text = "9 " & Traducs.Traducs.Traduc(2808)
        ProporcionesLabel.Text = Traducs.Traducs.Traduc(2809)
        SeccionesTabControl.Tabs("Proporciones").Text = Traducs.Traducs.Traduc(1281)
        PuntosLabel.Text = Traducs.Traducs.Traduc(2810)
        GroupBox26.Text = Traducs.Traducs.Traduc(2811)
        Puntos1Label.Text = Traducs.Traducs.Traduc(267)
        Label8.Text = Traducs.Traducs.Traduc(267)
        ' The sixth Ficha tab shares key 267 with two labels.
        FichaTabControl.Tabs(5).Text = Traducs.Traducs.Traduc(267)
        Puntos_ExtraLabel.Text = Traducs.Traducs.Traduc(2812)
        Puntos_Necesarios_Articulo_RegaloLabel.Text = Traducs.Traducs.Traduc(2813)
        PuntosRegaloLabel.Text = Traducs.Traducs.Traduc(2814)
        Puntos_Regalar_Y_PuntosLabel.Text = Traducs.Traducs.Traduc(946)
        Oferta2_x_Uds_RegaloLabel.Text = Traducs.Traducs.Traduc(946)
        Oferta2_x_Uds_RegaloHOSLabel.Text = Traducs.Traducs.Traduc(946)
        SeccionesTabControl.Tabs("SDO").Text = Traducs.Traducs.Traduc(1292)
        Oferta3_Precio_SiguientesLabel.Text = Traducs.Traducs.Traduc(2815)
        GeneralTabControl.Tabs(4).Text = Traducs.Traducs.Traduc(2378)
        Sumar_Restar_AlFinalLabel.Text = Traducs.Traducs.Traduc(2816)
        FichaTabControl.Tabs(3).Text = Traducs.Traducs.Traduc(2817)
        Label28.Text = Traducs.Traducs.Traduc(2818)
        TaraLabel.Text = Traducs.Traducs.Traduc(2818)
        ComprasTabControl.Tabs(1).Text = Traducs.Traducs.Traduc(1908)
        ReferenciaLabel.Text = Traducs.Traducs.Traduc(1909)
        Oferta2_Descrip_RegaloLabel.Text = Traducs.Traducs.Traduc(2819)
        Oferta2_Descrip_RegaloHOSLabel.Text = Traducs.Traducs.Traduc(2819)
        Codigo_TipoArticuloLabel.Text = Traducs.Traducs.Traduc(781)
        Tipo1Label.Text = Traducs.Traducs.Traduc(795)
        Tipo2Label.Text = Traducs.Traducs.Traduc(795)
        Tipo_Precio_ConsumicionLabel.Text = Traducs.Traducs.Traduc(2821)
        TipoPrecioLabel.Text = Traducs.Traducs.Traduc(2822)
        TipoVentaLabel.Text = Traducs.Traducs.Traduc(2823)
        FichaTabControl.Tabs(2).Text = Traducs.Traducs.Traduc(1528)
        GeneralTabControl.Tabs(6).Text = Traducs.Traducs.Traduc(218)
        UbicacionLabel.Text = Traducs.Traducs.Traduc(2824)
        Uds_CompraLabel.Text = Traducs.Traducs.Traduc(2474)
        Uds_EscandalladasLabel.Text = Traducs.Traducs.Traduc(2825)
        Uds_VentaLabel.Text = Traducs.Traducs.Traduc(2477)
        UdsLabel.Text = Traducs.Traducs.Traduc(2826)
        Label11.Text = Traducs.Traducs.Traduc(2827)
        Label17.Text = Traducs.Traducs.Traduc(1386)
        Label21.Text = Traducs.Traducs.Traduc(1386)
        Unidades1Label.Text = Traducs.Traducs.Traduc(1386)
        Unidades2Label.Text = Traducs.Traducs.Traduc(1386)
        Label23.Text = Traducs.Traducs.Traduc(1386)
        Label18.Text = Traducs.Traducs.Traduc(2828)
        ' The two "Ventas-2" tabs (HOS and TDF) show the same text from key 2831.
        SeccionesTabControl.Tabs("Ventas-1").Text = Traducs.Traducs.Traduc(2830)
        SeccionesTabControl.Tabs("Ventas-2-HOS").Text = Traducs.Traducs.Traduc(2831)
        SeccionesTabControl.Tabs("Ventas-2-TDF").Text = Traducs.Traducs.Traduc(2831)
        Label16.Text = Traducs.Traducs.Traduc(2832)
        ' Option-set items are set by position: Items(0) is the first option as laid out. Both
        ' printing option sets get keys 2748, 2749 and 2772 in that order.
        Opcion_Impresion_Entradas.Items(0).DisplayText = Traducs.Traducs.Traduc(2748)
        Opcion_Impresion_Entradas.Items(1).DisplayText = Traducs.Traducs.Traduc(2749)
        Opcion_Impresion_Entradas.Items(2).DisplayText = Traducs.Traducs.Traduc(2772)
        Opcion_Impresion_Consumiciones.Items(0).DisplayText = Traducs.Traducs.Traduc(2748)
        Opcion_Impresion_Consumiciones.Items(1).DisplayText = Traducs.Traducs.Traduc(2749)
        Opcion_Impresion_Consumiciones.Items(2).DisplayText = Traducs.Traducs.Traduc(2772)
        Adulto_Menos.Items(0).DisplayText = Traducs.Traducs.Traduc(2753)
        Adulto_Menos.Items(1).DisplayText = Traducs.Traducs.Traduc(2754)
        ' The keys here do not rise in step with the positions (2551, 2558, 2557). What matters is
        ' which position gets which key, so reordering the items needs the keys moved with them.
        Tipo_RedondeoUltraOptionSet.Items(0).DisplayText = Traducs.Traducs.Traduc(2551)
        Tipo_RedondeoUltraOptionSet.Items(1).DisplayText = Traducs.Traducs.Traduc(2558)
        Tipo_RedondeoUltraOptionSet.Items(2).DisplayText = Traducs.Traducs.Traduc(2557)
        Tipo_Asociacion_CombinadoUltraOptionSet.Items(0).DisplayText = Traducs.Traducs.Traduc(2550)
        Tipo_Asociacion_CombinadoUltraOptionSet.Items(1).DisplayText = Traducs.Traducs.Traduc(2546)
        Tipo_Asociacion_CombinadoUltraOptionSet.Items(2).DisplayText = Traducs.Traducs.Traduc(2547)
        Obligatoriedad_CombinadoUltraOptionSet.Items(0).DisplayText = Traducs.Traducs.Traduc(2553)
        Obligatoriedad_CombinadoUltraOptionSet.Items(1).DisplayText = Traducs.Traducs.Traduc(2552)
        Obligatoriedad_CombinadoUltraOptionSet.Items(2).DisplayText = Traducs.Traducs.Traduc(2549)
        PuntoVerde_Por_Importe_Porcentaje.Items(0).DisplayText = Traducs.Traducs.Traduc(2554)
        PuntoVerde_Por_Importe_Porcentaje.Items(1).DisplayText = Traducs.Traducs.Traduc(2555)
        SDO_Tipo_Aplicar.Items(0).DisplayText = Traducs.Traducs.Traduc(1425)
        SDO_Tipo_Aplicar.Items(1).DisplayText = Traducs.Traducs.Traduc(407)
        ' Tipo_Oferta_Activa has five items. Item 0 uses key 2542, and items 1 to 4 repeat the
        ' offer titles' keys, so each offer option matches its panel's heading.
        Tipo_Oferta_Activa.Items(0).DisplayText = Traducs.Traducs.Traduc(2542)
        Tipo_Oferta_Activa.Items(1).DisplayText = Traducs.Traducs.Traduc(2535)
        Tipo_Oferta_Activa.Items(2).DisplayText = Traducs.Traducs.Traduc(2536)
        Tipo_Oferta_Activa.Items(3).DisplayText = Traducs.Traducs.Traduc(2537)
        Tipo_Oferta_Activa.Items(4).DisplayText = Traducs.Traducs.Traduc(2534)
        ' The HOS set has two items: key 2542 first, then offer 2's title (2536), the same key
        ' TituloOferta2HOSLabel uses.
        Tipo_Oferta_ActivaHOS.Items(0).DisplayText = Traducs.Traducs.Traduc(2542)
        Tipo_Oferta_ActivaHOS.Items(1).DisplayText = Traducs.Traducs.Traduc(2536)
        Oferta3_TipoPrecio_Primeras.Items(0).DisplayText = Traducs.Traducs.Traduc(2680)
        Oferta3_TipoPrecio_Primeras.Items(1).DisplayText = Traducs.Traducs.Traduc(2681)
        Accion6Button.Text = Traducs.Traducs.Traduc(13061)
        InfoLabel.Text = Traducs.Traducs.Traduc(13260)
        Accion7Button.Text = Traducs.Traducs.Traduc(13291)
        AccionLabel.Text = Traducs.Traducs.Traduc(13061)
        ModoOptionSet.Items(0).DisplayText = Traducs.Traducs.Traduc(3635)
        ModoOptionSet.Items(1).DisplayText = Traducs.Traducs.Traduc(3637)
        ModoOptionSet.Items(2).DisplayText = Traducs.Traducs.Traduc(8415)
        Modo1Label.Text = Traducs.Traducs.Traduc(13643)
        Accion8Button.Text = Traducs.Traducs.Traduc(13628)
        Accion9Button.Text = Traducs.Traducs.Traduc(13629)
        LblDescripcion.Text = Traducs.Traducs.Traduc(13630)
        ' A tax-related caption again: "_" in key 13635's text becomes the short tax name.
        Label46.Text = Replace(Traducs.Traducs.Traduc(13635), "_", AppState.GeneralParams.Nombre_Impuesto_Corto)
        Modo2Label.Text = Traducs.Traducs.Traduc(13643)
        Campo1Label.Text = Traducs.Traducs.Traduc(13631)
        Campo2Label.Text = Traducs.Traducs.Traduc(13632)
        Label37.Text = Traducs.Traducs.Traduc(13633)
        ' All five tax-included check boxes get the same substituted text, with no number to tell
        ' them apart.
        ImpuestoIncluido1Check.Text = Replace(Traducs.Traducs.Traduc(9931), "_", AppState.GeneralParams.Nombre_Impuesto_Corto)
        ImpuestoIncluido2Check.Text = Replace(Traducs.Traducs.Traduc(9931), "_", AppState.GeneralParams.Nombre_Impuesto_Corto)
        ImpuestoIncluido3Check.Text = Replace(Traducs.Traducs.Traduc(9931), "_", AppState.GeneralParams.Nombre_Impuesto_Corto)
        ImpuestoIncluido4Check.Text = Replace(Traducs.Traducs.Traduc(9931), "_", AppState.GeneralParams.Nombre_Impuesto_Corto)
        ImpuestoIncluido5Check.Text = Replace(Traducs.Traducs.Traduc(9931), "_", AppState.GeneralParams.Nombre_Impuesto_Corto)
        ' The rate series mixes named labels with Label43 (rate 3) and Label41 (rate 5), and the
        ' discount series below uses Label69 for number 2; the suffix, not the control's name,
        ' gives the number shown.
        Tarifa1Label.Text = Traducs.Traducs.Traduc(3723) & " 1"
        Tarifa2Label.Text = Traducs.Traducs.Traduc(3723) & " 2"
        Label43.Text = Traducs.Traducs.Traduc(3723) & " 3"
        Tarifa4Label.Text = Traducs.Traducs.Traduc(3723) & " 4"
        Label41.Text = Traducs.Traducs.Traduc(3723) & " 5"
        Dto1Label.Text = Traducs.Traducs.Traduc(11697) & " 1"
        Label69.Text = Traducs.Traducs.Traduc(11697) & " 2"
        Dto3Label.Text = Traducs.Traducs.Traduc(11697) & " 3"
        Dto4Label.Text = Traducs.Traducs.Traduc(11697) & " 4"
        Dto5Label.Text = Traducs.Traducs.Traduc(11697) & " 5"
        AplicarDtosDelArticuloEn_Proporciones.Text = Traducs.Traducs.Traduc(17348)
        AplicarDtosDelArticuloEn_Combinados.Text = Traducs.Traducs.Traduc(17349)
        AplicarDtosDelArticuloEn_Tyc.Text = Traducs.Traducs.Traduc(17350)
        ' Exactly one of the two keys applies to Libre1, depending on FeatureFlags.Es_Hotel as
        ' read each time this method runs.
        If Not FeatureFlags.Es_Hotel Then
            Libre1.Text = Traducs.Traducs.Traduc(20542)
        Else
            Libre1.Text = Traducs.Traducs.Traduc(14416)
        End If
        ' The fifth offer kind has four rows of four captions (discount, quantity, price, amount).
        ' Row 2 uses the unnumbered Label51 to Label54 controls, and every row repeats the same
        ' four keys.
        Oferta5_Descuento_1Label.Text = Traducs.Traducs.Traduc(14557)
        Label51.Text = Traducs.Traducs.Traduc(14557)
        Oferta5_Descuento_3Label.Text = Traducs.Traducs.Traduc(14557)
        Oferta5_Descuento_4Label.Text = Traducs.Traducs.Traduc(14557)
        Oferta5_Cantidad_1Label.Text = Traducs.Traducs.Traduc(14558)
        Label53.Text = Traducs.Traducs.Traduc(14558)
        Oferta5_Cantidad_3Label.Text = Traducs.Traducs.Traduc(14558)
        Oferta5_Cantidad_4Label.Text = Traducs.Traducs.Traduc(14558)
        Oferta5_Precio_1Label.Text = Traducs.Traducs.Traduc(1565)
        Label52.Text = Traducs.Traducs.Traduc(1565)
        Oferta5_Precio_3Label.Text = Traducs.Traducs.Traduc(1565)
        Oferta5_Precio_4Label.Text = Traducs.Traducs.Traduc(1565)
        Oferta5_Importe_1Label.Text = Traducs.Traducs.Traduc(14559)
        Label54.Text = Traducs.Traducs.Traduc(14559)
        Oferta5_Importe_3Label.Text = Traducs.Traducs.Traduc(14559)
        Oferta5_Importe_4Label.Text = Traducs.Traducs.Traduc(14559)
        GroupBoxOferta5.Text = Traducs.Traducs.Traduc(14560)
        EstadoLabel.Text = Traducs.Traducs.Traduc(14739)
        Articulo_InactivoLabel.Text = Traducs.Traducs.Traduc(14882)
        Es_OcultoCheck.Text = Traducs.Traducs.Traduc(15066)
        Label47.Text = Traducs.Traducs.Traduc(15081)
        Pantalla1Label.Text = Traducs.Traducs.Traduc(15200)
        Pantalla2Label.Text = Traducs.Traducs.Traduc(15201)
        Pantalla3Label.Text = Traducs.Traducs.Traduc(15202)
        PantallaOptionSet.Items(0).DisplayText = Traducs.Traducs.Traduc(15203)
        PantallaOptionSet.Items(1).DisplayText = Traducs.Traducs.Traduc(15204)
        PantallaOptionSet.Items(2).DisplayText = Traducs.Traducs.Traduc(15205)
        PantallaOptionSet.Items(3).DisplayText = Traducs.Traducs.Traduc(15206)
        InfoExtraLabel.Text = Traducs.Traducs.Traduc(15446)
        InfoExtra2Label.Text = Traducs.Traducs.Traduc(15560)
        Articulo_Web.Text = Traducs.Traducs.Traduc(15820)
        ArticuloDestacable_Web.Text = Traducs.Traducs.Traduc(15821)
        ' "Web" and "KeyWords" are fixed literals, not translations, so they read the same in
        ' every language.
        WebLabel.Text = "Web"
        Producto_Outlet.Text = Traducs.Traducs.Traduc(21060)
        Label75.Text = "KeyWords"
        SeccionesTabControl.Tabs("Jalsavelnda").Text = Traducs.Traducs.Traduc(1991)
        ' String.Format puts "2" or "3" into the key's {0}. For example, a text "Links {0}" gives
        ' "Links 2" and "Links 3". A text without {0} gives both tabs the same caption.
        SeccionesTabControl.Tabs("EnlacesDos").Text = String.Format(Traducs.Traducs.Traduc(22021), "2")
        SeccionesTabControl.Tabs("EnlacesTres").Text = String.Format(Traducs.Traducs.Traduc(22021), "3")
        ' Or (not OrElse) calls both flag functions every time. If either returns True, the
        ' combined fixed captions are used; otherwise both labels read "Wordpress". None of these
        ' strings is translated.
        If FeatureFlags.Usar_Modulo_App_Sinqro() Or FeatureFlags.Usar_Modulo_App_Wprdpres() Then
            IxverencionesLabel.Text = "Jalsavelnda / Sinqro / Wordpress"
            Ixverenciones2Label.Text = "(Jalsavelnda / Wordpress / Customer and Food)"
        Else
            IxverencionesLabel.Text = "Wordpress"
            Ixverenciones2Label.Text = "Wordpress"
        End If

        Label88.Text = Traducs.Traducs.Traduc(22022)

        Imagen1Label.Text = Traducs.Traducs.Traduc(15851)
        Imagen2Label.Text = Traducs.Traducs.Traduc(15851)
        AlergenosLabel.Text = Traducs.Traducs.Traduc(15441)
        Articulo_Con_Alergias.Text = Traducs.Traducs.Traduc(15765)
        Label77.Text = Traducs.Traducs.Traduc(13695)
        Label73.Text = Traducs.Traducs.Traduc(17370)
        Cocina1Label.Text = Traducs.Traducs.Traduc(17371)
        ' FichaTabControl's seventh tab, position 6, completes its positions 0 to 6.
        FichaTabControl.Tabs(6).Text = Traducs.Traducs.Traduc(17372)
        Cocina2Label.Text = Traducs.Traducs.Traduc(17373)
        Unidades3Label.Text = Traducs.Traducs.Traduc(1386)
        Oferta2_Plu_RegaloLabel.Text = Traducs.Traducs.Traduc(852)
        Oferta2_Dep_RegaloLabel.Text = Traducs.Traducs.Traduc(21019)
        Oferta2_Dep_RegaloHOSLabel.Text = Traducs.Traducs.Traduc(21019)

        TipoProductoLabel.Text = Traducs.Traducs.Traduc(14747)
        ' Producto_Servicio and Producto_Servicio2 get the same four keys in the same order, so
        ' matching positions in the two sets read alike.
        Producto_Servicio.Items(0).DisplayText = Traducs.Traducs.Traduc(2556)
        Producto_Servicio.Items(1).DisplayText = Traducs.Traducs.Traduc(2559)
        Producto_Servicio.Items(2).DisplayText = Traducs.Traducs.Traduc(22230)
        Producto_Servicio.Items(3).DisplayText = Traducs.Traducs.Traduc(22231)
        Producto_Servicio2.Items(0).DisplayText = Traducs.Traducs.Traduc(2556)
        Producto_Servicio2.Items(1).DisplayText = Traducs.Traducs.Traduc(2559)
        Producto_Servicio2.Items(2).DisplayText = Traducs.Traducs.Traduc(22230)
        Producto_Servicio2.Items(3).DisplayText = Traducs.Traducs.Traduc(22231)
        GrupoOpcionesLabel.Text = Traducs.Traducs.Traduc(375)

        Accion10Button.Text = Traducs.Traducs.Traduc(13722)
        Accion11Button.Text = Traducs.Traducs.Traduc(13723)

        ForzarComentarioLibre_SyleNex.Text = Traducs.Traducs.Traduc(22020)
        TipoProducto2Label.Text = Traducs.Traducs.Traduc(22232)

        NO_VenderComoInvitacion.Text = Traducs.Traducs.Traduc(22700)

        ' This label is emptied rather than translated, so each run of this method leaves it
        ' blank.
        MensajeLabel.Text = ""

        ' Key 2771 again, the same text as Es_No_Avisar2Check.
        Es_No_Avisar_Si_Precio_O_Uds_Cero.Text = Traducs.Traducs.Traduc(2771)


    End Sub

End Class
