' Gives the article form its captions in the current language by overriding TraducirFormulario:
' the base class's version runs first, then each label, checkbox, group box, tab and option item
' here is assigned a text looked up by numeric key through Traducs.Traducs.Traduc. Most captions
' are a single lookup. Others add literal numbering, such as prefixes like "1-" or "2 " and
' suffixes like " 1" or " -1-", or insert the short tax name from AppState.GeneralParams or a tab
' number through String.Format. Tabs are reached either by position or by key string, and
' option-set items by position, so the method depends on those tabs and items existing with
' exactly the indices and keys used here. Two feature-flag checks decide which text a few controls
' get, and a handful of captions are fixed literals that are never translated.
Partial Class ArticleForm3
    Inherits CapaUtil.zFormBase
    Implements IArticleOfferFormTranslatable

    ''' <summary>
    ''' The base translation runs first and this form's controls are set only afterwards, so any
    ''' control the base method also captions ends up with the value assigned here. Moving the
    ''' MyBase call to the end would let the base overwrite those captions. The method only writes
    ''' Text and DisplayText properties and reads no control state.
    ''' </summary>
    Protected Overrides Sub TraducirFormulario()
        MyBase.TraducirFormulario()
        ' The five labels share one translated word and get a literal number appended after a
        ' space, so the number is the same in every language. If key 2673 returned "Text", the
        ' captions would read "Text 1" through "Text 5".
        Me.aabm.Text = Traducs.Traducs.Traduc(2673) + " 1"
        Me.aabn.Text = Traducs.Traducs.Traduc(2673) + " 2"
        Me.Por_Increm_Precio_3Label.Text = Traducs.Traducs.Traduc(2673) + " 3"
        Me.Por_Increm_Precio_4Label.Text = Traducs.Traducs.Traduc(2673) + " 4"
        Me.aabo.Text = Traducs.Traducs.Traduc(2673) + " 5"
        ' Key 2674 feeds two labels here and key 12426 feeds four controls just below. A wording
        ' change in the translation table reaches all of them together, while giving one of these
        ' controls a different key here separates it from the others.
        Me.Label26.Text = Traducs.Traducs.Traduc(2674)
        Me.Label27.Text = Traducs.Traducs.Traduc(2674)
        Me.Activar_DefinicionTyC_1.Text = Traducs.Traducs.Traduc(12426)
        Me.Activar_DefinicionTyC_2.Text = Traducs.Traducs.Traduc(12426)
        Me.Activar_DefinicionTyC_3.Text = Traducs.Traducs.Traduc(12426)
        Me.Label1.Text = Traducs.Traducs.Traduc(12426)

        Me.aagh.Text = Traducs.Traducs.Traduc(2675)
        Me.Activar_Coste_Manual_En_Ventas.Text = Traducs.Traducs.Traduc(2676)

        Me.aaaz.Text = Traducs.Traducs.Traduc(2677)

        Me.aafq.Text = Traducs.Traducs.Traduc(2678)
        Me.aaln.Text = Traducs.Traducs.Traduc(13122)
        Me.aafn.Text = Traducs.Traducs.Traduc(2679)

        ' aagr's tabs are reached by position. Over the whole method, indices 0 to 6 each get
        ' exactly one caption: 0 here, then 4, 1, 5, 3, 2 and 6 further down. The control
        ' therefore needs at least seven tabs, and a tab inserted or moved ahead of another shifts
        ' which caption each one receives.
        Me.aagr.Tabs(0).Text = Traducs.Traducs.Traduc(609)


        Me.SDO_Aplicar_x_UnidadesLabel.Text = Traducs.Traducs.Traduc(2682)


        Me.Aplicar_Precio_PorTyc.Text = Traducs.Traducs.Traduc(2683)

        Me.aaat.Text = Traducs.Traducs.Traduc(2684)

        Me.Es_Comisionable.Text = Traducs.Traducs.Traduc(2685)

        Me.aaah.Text = Traducs.Traducs.Traduc(2685)

        Me.Articulo_Con_Num_Serie.Text = Traducs.Traducs.Traduc(2686)

        Me.aabc.Text = Traducs.Traducs.Traduc(2687)

        Me.Articulo_Entrada.Text = Traducs.Traducs.Traduc(2688)

        Me.Es_Guardarropa.Text = Traducs.Traducs.Traduc(2689)

        Me.Es_Peso.Text = Traducs.Traducs.Traduc(2690)

        Me.aaag.Text = Traducs.Traducs.Traduc(2690)

        Me.aabf.Text = Traducs.Traducs.Traduc(2691)
        Me.GroupBox19.Text = Traducs.Traducs.Traduc(2691)

        Me.Articulo_TyC.Text = Traducs.Traducs.Traduc(2692)
        Me.Es_Articulo_Vendible_TPV.Text = Traducs.Traducs.Traduc(2693)
        Me.Articulo_TrazabilidadLabel.Text = Traducs.Traducs.Traduc(2694)

        Me.aaai.Text = Traducs.Traducs.Traduc(2695)

        Me.Es_Vendible.Text = Traducs.Traducs.Traduc(2696)

        Me.aaio.Text = Traducs.Traducs.Traduc(2696)

        Me.Es_Articulo_Vendible_Gestion.Text = Traducs.Traducs.Traduc(2697)

        Me.CodigoAsocBonoLabel.Text = Traducs.Traducs.Traduc(2698)
        Me.aald.Text = Traducs.Traducs.Traduc(2699)
        Me.aalc.Text = Traducs.Traducs.Traduc(2700)

        Me.aaog.Text = Traducs.Traducs.Traduc(15217)
        Me.aaok.Text = Traducs.Traducs.Traduc(15217)


        Me.CodigoAsocTratamientoLabel.Text = Traducs.Traducs.Traduc(2701)


        Me.aaal.Text = Traducs.Traducs.Traduc(2702)

        Me.Bloqueo_Compras.Text = Traducs.Traducs.Traduc(2703)


        Me.aahw.Text = Traducs.Traducs.Traduc(2704)


        Me.aapm.Text = Traducs.Traducs.Traduc(2705)

        Me.aapk.Text = Traducs.Traducs.Traduc(2706)


        Me.aaja.Text = Traducs.Traducs.Traduc(2707)

        Me.aajc.Text = Traducs.Traducs.Traduc(2708)


        Me.Oferta4_Cada_x_UdsLabel.Text = Traducs.Traducs.Traduc(930)

        Me.Cambiar_PVP_Entrar_AlbaCUltraCheckEditor.Text = Traducs.Traducs.Traduc(2709)

        Me.Cambiar_Precio_Si_Result_Mayor_ActualUltraCheckEditor.Text = Traducs.Traducs.Traduc(2710)

        ' aagw is also addressed by position. Indices 2 and 5 are set here, and 0, 1, 3, 4 and 6
        ' further down, so each of its first seven tabs is captioned exactly once.
        Me.aagw.Tabs(2).Text = Traducs.Traducs.Traduc(2711)

        Me.Cantidad_Descontar_Proporcion_2Label.Text = Traducs.Traducs.Traduc(2562)

        Me.aagw.Tabs(5).Text = Traducs.Traducs.Traduc(2712)


        Me.aabh.Text = Traducs.Traducs.Traduc(2713)

        ' String.Format places the short tax name from AppState.GeneralParams into the {0}
        ' placeholder of the translated text. For example, a text "Price {0}" with a name "T"
        ' yields "Price T". A translation without a placeholder simply drops the name. One
        ' containing {1} makes String.Format throw a FormatException, which leaves every caption
        ' after this line unset.
        Me.aabj.Text = String.Format(Traducs.Traducs.Traduc(2714), AppState.GeneralParams.Nombre_Impuesto_Corto)
        Me.aabi.Text = Traducs.Traducs.Traduc(2715)


        Me.CodigoLabel.Text = Traducs.Traducs.Traduc(1)

        Me.aalg.Text = Traducs.Traducs.Traduc(2716)
        Me.Cod_Depto_VentaLabel.Text = Traducs.Traducs.Traduc(2717)
        Me.Codigo_Depto_Asoc_CombinadoLabel.Text = Traducs.Traducs.Traduc(2717)
        ' Three labels receive the same formatted text, so they always show the same tax name.
        ' Each of the three translations must follow the same placeholder rule as above.
        Me.aafu.Text = String.Format(Traducs.Traducs.Traduc(2718), AppState.GeneralParams.Nombre_Impuesto_Corto)
        Me.aakf.Text = String.Format(Traducs.Traducs.Traduc(2718), AppState.GeneralParams.Nombre_Impuesto_Corto)
        Me.Label20.Text = String.Format(Traducs.Traducs.Traduc(2718), AppState.GeneralParams.Nombre_Impuesto_Corto)
        Me.aabw.Text = Traducs.Traducs.Traduc(2719)


        Me.Codigo_Perfil_ComentarioLabel.Text = Traducs.Traducs.Traduc(2720)

        Me.aagw.Tabs(3).Text = Traducs.Traducs.Traduc(2721)
        Me.Label9.Text = Traducs.Traducs.Traduc(1841)

        Me.aacl.Text = Traducs.Traducs.Traduc(838)

        Me.aacn.Text = Traducs.Traducs.Traduc(839)

        Me.GroupBox20.Text = Traducs.Traducs.Traduc(1192)
        ' Unlike aagr and aagw, aahl's tabs are looked up by key string. Reordering its tabs
        ' therefore does not change their captions, but each key used here, starting with
        ' "Combinados", must match the tab's key exactly.
        Me.aahl.Tabs("Combinados").Text = Traducs.Traducs.Traduc(1192)
        ' This series puts its number in front with a hyphen ("1-", "2-", "3-"), whereas most
        ' other numbered series in the method put it after the text. The prefix is a literal and
        ' is not translated.
        Me.aale.Text = "1-" + Traducs.Traducs.Traduc(2722)

        Me.Comentario_TipoEntrada2Label.Text = "2-" + Traducs.Traducs.Traduc(2722)

        Me.aalf.Text = "3-" + Traducs.Traducs.Traduc(2722)
        Me.aagg.Text = Traducs.Traducs.Traduc(1567)

        ' Two sets of five labels, the Por_Comision*Label controls and the Por_Comision*Label1
        ' controls, get identical captions ending " -1-" to " -5-". Labels with the same number in
        ' the two sets therefore read the same.
        Me.Por_Comision1Label.Text = Traducs.Traducs.Traduc(2723) + " -1-"

        Me.Por_Comision2Label.Text = Traducs.Traducs.Traduc(2723) + " -2-"

        Me.Por_Comision3Label.Text = Traducs.Traducs.Traduc(2723) + " -3-"

        Me.Por_Comision4Label.Text = Traducs.Traducs.Traduc(2723) + " -4-"


        Me.Por_Comision5Label.Text = Traducs.Traducs.Traduc(2723) + " -5-"

        Me.Por_Comision1Label1.Text = Traducs.Traducs.Traduc(2723) + " -1-"

        Me.Por_Comision2Label1.Text = Traducs.Traducs.Traduc(2723) + " -2-"

        Me.Por_Comision3Label1.Text = Traducs.Traducs.Traduc(2723) + " -3-"

        Me.Por_Comision4Label1.Text = Traducs.Traducs.Traduc(2723) + " -4-"


        Me.Por_Comision5Label1.Text = Traducs.Traducs.Traduc(2723) + " -5-"

        Me.aadb.Text = Traducs.Traducs.Traduc(509)
        Me.aain.Text = Traducs.Traducs.Traduc(509)


        Me.aaad.Text = Traducs.Traducs.Traduc(2724)

        Me.SDO_Tipo_Precio_AplicarLabel.Text = Traducs.Traducs.Traduc(2725)

        Me.aahl.Tabs("Entradas").Text = Traducs.Traducs.Traduc(2726)

        Me.Es_Confirmacion_Precio.Text = Traducs.Traducs.Traduc(2727)
        Me.aaaf.Text = Traducs.Traducs.Traduc(2727)

        Me.Articulo_Apto_Menores.Text = Traducs.Traducs.Traduc(2728)

        Me.aaje.Text = Traducs.Traducs.Traduc(2729)
        Me.aanw.Text = Traducs.Traducs.Traduc(14832)

        Me.Coste_ManualLabel.Text = Traducs.Traducs.Traduc(2730)

        Me.aagr.Tabs(4).Text = Traducs.Traducs.Traduc(2731)

        ' Tab 0 of five different tab controls shares key 3, so their first tabs all carry one
        ' common caption.
        Me.aagw.Tabs(0).Text = Traducs.Traducs.Traduc(3)
        Me.aahs.Tabs(0).Text = Traducs.Traducs.Traduc(3)
        Me.aakh.Tabs(0).Text = Traducs.Traducs.Traduc(3)
        Me.aaiw.Tabs(0).Text = Traducs.Traducs.Traduc(3)
        Me.aaii.Tabs(0).Text = Traducs.Traducs.Traduc(3)

        ' The ordinal markers "1ª ", "2ª " and "3ª " are literal text placed before the
        ' translation. They are not looked up, so every language shows them unchanged.
        Me.aako.Text = "1ª " + Traducs.Traducs.Traduc(2732)
        Me.aakq.Text = "2ª " + Traducs.Traducs.Traduc(2732)
        Me.aakp.Text = "3ª " + Traducs.Traducs.Traduc(2732)

        Me.aaek.Text = Traducs.Traducs.Traduc(2733)

        ' Same suffix pattern as the first labels of the method. The number follows a space, and
        ' the two labels below it reuse the same key with " 2" and " 3".
        Me.aacy.Text = Traducs.Traducs.Traduc(2735) + " 1"
        Me.Descripcion_Graf_Lin_2Label.Text = Traducs.Traducs.Traduc(2735) + " 2"
        Me.Descripcion_Graf_Lin_3Label.Text = Traducs.Traducs.Traduc(2735) + " 3"
        Me.Descripcion_Proporcion_2Label.Text = Traducs.Traducs.Traduc(51)

        Me.DescripcionLabel.Text = Traducs.Traducs.Traduc(51)


        Me.aacq.Text = Traducs.Traducs.Traduc(105)


        Me.aacw.Text = Traducs.Traducs.Traduc(2739)


        Me.Descripcion_CombinadoLabel.Text = Traducs.Traducs.Traduc(2740)

        Me.aabq.Text = Traducs.Traducs.Traduc(2741)
        Me.aacu.Text = Traducs.Traducs.Traduc(2742)


        Me.Es_Descripcion_Libre.Text = Traducs.Traducs.Traduc(2743)

        Me.aaae.Text = Traducs.Traducs.Traduc(2743)


        Me.SDO_Desc_Texto_OfertaLabel.Text = Traducs.Traducs.Traduc(2744)

        Me.aacs.Text = Traducs.Traducs.Traduc(2745)
        ' A literal " (%)" is appended after the translation. A translated text that already ends
        ' with a percent sign would show both.
        Me.Oferta1_DtoLabel.Text = Traducs.Traducs.Traduc(1723) + " (%)"


        Me.Label15.Text = Traducs.Traducs.Traduc(2747)

        Me.aajh.Text = Traducs.Traducs.Traduc(753)

        Me.Dto_Rebajas_1Label.Text = Traducs.Traducs.Traduc(2750) + " -1-"

        Me.Dto_Rebajas_2Label.Text = Traducs.Traducs.Traduc(2750) + " -2-"

        Me.Dto_Rebajas_3Label.Text = Traducs.Traducs.Traduc(2750) + " -3-"

        Me.Emitir_Etiqueta.Text = Traducs.Traducs.Traduc(2751)

        Me.Articulo_ConRebajas.Text = Traducs.Traducs.Traduc(2752)

        Me.Es_EscandalladoUltraCheckEditor.Text = Traducs.Traducs.Traduc(2755)

        Me.aagw.Tabs(1).Text = Traducs.Traducs.Traduc(1886)
        Me.Label7.Text = Traducs.Traducs.Traduc(2756)

        Me.Fecha_Final_OfertaLabel.Text = Traducs.Traducs.Traduc(603)


        Me.Fecha_Inicial_OfertaLabel.Text = Traducs.Traducs.Traduc(604)
        Me.aagr.Tabs(1).Text = Traducs.Traducs.Traduc(1227)


        Me.aahl.Tabs("Guardarropia").Text = Traducs.Traducs.Traduc(1622)
        'IMPORTE COMPRA
        Me.Importe_CompraLabel.Text = Traducs.Traducs.Traduc(2466)


        Me.Importe_InicialLabel.Text = Traducs.Traducs.Traduc(2467)

        Me.aajk.Text = Traducs.Traducs.Traduc(2759)
        Me.GroupBox28.Text = Traducs.Traducs.Traduc(2760)

        ' The " (A-Z)" suffix is a fixed literal and stays in this form whatever language is
        ' active.
        Me.aage.Text = Traducs.Traducs.Traduc(2761) + " (A-Z)"

        Me.PuntoVerde_IncluirEnElPrecio.Text = Traducs.Traducs.Traduc(2762)
        Me.aapo.Text = Traducs.Traducs.Traduc(2763)

        Me.aapl.Text = Traducs.Traducs.Traduc(30)

        Me.zzs.Text = Traducs.Traducs.Traduc(2764)

        Me.Label24.Text = Traducs.Traducs.Traduc(2765)

        Me.Oferta3_Primeras_x_UdsLabel.Text = Traducs.Traducs.Traduc(2766)

        Me.Oferta3_Siguientes_x_UdsLabel.Text = Traducs.Traducs.Traduc(2766)


        Me.Codigo_MarcaLabel.Text = Traducs.Traducs.Traduc(2767)

        Me.ModeloLabel.Text = Traducs.Traducs.Traduc(2768)


        Me.Motivo_Bloqueo_ComprasLabel.Text = Traducs.Traducs.Traduc(182)
        Me.Motivo_Bloqueo_VentasLabel.Text = Traducs.Traducs.Traduc(182)


        Me.aabp.Text = Traducs.Traducs.Traduc(2769)

        Me.aaac.Text = Traducs.Traducs.Traduc(2770)


        ' Key 2771 is used again at the very end of the method for
        ' Es_No_Avisar_Si_Precio_O_Uds_Cero, so aaak and that checkbox always show the same text.
        Me.aaak.Text = Traducs.Traducs.Traduc(2771)


        Me.Es_No_Imprimir_Ticket_Si_Cero.Text = Traducs.Traducs.Traduc(2773)
        Me.aaaj.Text = Traducs.Traducs.Traduc(2773)


        Me.Label19.Text = Traducs.Traducs.Traduc(2774)

        Me.aalk.Text = Traducs.Traducs.Traduc(7)
        Me.aalj.Text = Traducs.Traducs.Traduc(7)

        Me.Nombre_Definicion1Label.Text = Traducs.Traducs.Traduc(7)


        Me.aapn.Text = Traducs.Traducs.Traduc(2776)


        Me.Numero_Consumiciones_EntradaLabel.Text = Traducs.Traducs.Traduc(2777)


        Me.aalh.Text = Traducs.Traducs.Traduc(2778)

        Me.Numero_PrendasLabel.Text = Traducs.Traducs.Traduc(2779)


        Me.aadx.Text = Traducs.Traducs.Traduc(2780)

        Me.Observaciones_FacturLabel.Text = Traducs.Traducs.Traduc(8)

        'IMPORTES OFERTAS

        'OFERTAS-1
        Me.aair.Text = Traducs.Traducs.Traduc(2534)
        ' Keys 2534 to 2537, used by aair, aaiu, aait and aais (key 2536 also for aaqr), come back
        ' as the item texts of Tipo_Oferta_Activa further down. These headings and those option
        ' items therefore always read alike.
        Me.aaiu.Text = Traducs.Traducs.Traduc(2535)

        Me.aait.Text = Traducs.Traducs.Traduc(2536)
        Me.aaqr.Text = Traducs.Traducs.Traduc(2536)

        Me.aais.Text = Traducs.Traducs.Traduc(2537)

        ' The "Ofertas-TDA" and "Ofertas-HOS" tabs are both given key 2334, so their captions are
        ' identical.
        Me.aahl.Tabs("Ofertas-TDA").Text = Traducs.Traducs.Traduc(2334)

        Me.aahl.Tabs("Ofertas-HOS").Text = Traducs.Traducs.Traduc(2334)

        Me.Control_Precios_Albaranes.Text = Traducs.Traducs.Traduc(2781)
        Me.Pedir_Relaciones_Publicas.Text = Traducs.Traducs.Traduc(2782)


        Me.aalm.Text = Traducs.Traducs.Traduc(2783)


        Me.aafe.Text = Traducs.Traducs.Traduc(2784)


        Me.aadn.Text = Traducs.Traducs.Traduc(2785)


        ' Key 2786 is shared by four labels, Label6 and three *_Cada_x_Uds/Por_Cada labels, so a
        ' change to that one entry alters all four.
        Me.Label6.Text = Traducs.Traducs.Traduc(2786)

        Me.Oferta2_Cada_x_UdsLabel.Text = Traducs.Traducs.Traduc(2786)

        Me.Oferta2_Cada_x_UdsHOSLabel.Text = Traducs.Traducs.Traduc(2786)

        Me.SDO_Por_Cada_UnidadLabel.Text = Traducs.Traducs.Traduc(2786)


        Me.PuntoVerde_ImporteLabel.Text = Traducs.Traducs.Traduc(2787)
        Me.aajr.Text = Traducs.Traducs.Traduc(2787)


        ' Key 1565 is the most reused text in the method. It appears with suffixes " 1" to " 5"
        ' here, with " -1-" to " -5-" just below, and without any suffix on Oferta1_PrecioLabel
        ' and on four Oferta5 labels further down.
        Me.PVP1_Proporcion_2Label.Text = Traducs.Traducs.Traduc(1565) + " 1"
        Me.Label2.Text = Traducs.Traducs.Traduc(1565) + " 2"
        Me.Label3.Text = Traducs.Traducs.Traduc(1565) + " 3"
        Me.Label4.Text = Traducs.Traducs.Traduc(1565) + " 4"
        Me.Label5.Text = Traducs.Traducs.Traduc(1565) + " 5"
        Me.aafz.Text = Traducs.Traducs.Traduc(1565) + " -1-"

        Me.aagb.Text = Traducs.Traducs.Traduc(1565) + " -2-"

        Me.aagd.Text = Traducs.Traducs.Traduc(1565) + " -3-"

        Me.PVP4Label.Text = Traducs.Traducs.Traduc(1565) + " -4-"

        Me.PVP5Label.Text = Traducs.Traducs.Traduc(1565) + " -5-"

        Me.aaea.Text = Traducs.Traducs.Traduc(2788)

        Me.aabr.Text = Traducs.Traducs.Traduc(2789)
        Me.aaec.Text = Traducs.Traducs.Traduc(2790)

        Me.aabs.Text = Traducs.Traducs.Traduc(2791)

        Me.aaee.Text = Traducs.Traducs.Traduc(2792)

        Me.aabt.Text = Traducs.Traducs.Traduc(2793)

        Me.aaeg.Text = Traducs.Traducs.Traduc(2794)

        Me.aabu.Text = Traducs.Traducs.Traduc(2795)

        Me.aaei.Text = Traducs.Traducs.Traduc(2796)

        Me.aabv.Text = Traducs.Traducs.Traduc(2797)


        Me.aady.Text = Traducs.Traducs.Traduc(2798)


        Me.aadz.Text = Traducs.Traducs.Traduc(2799)


        Me.PMCLabel.Text = Traducs.Traducs.Traduc(2800)

        Me.Precio_Modificable.Text = Traducs.Traducs.Traduc(2801)

        Me.Precio_ModificableTellaNoEditorCheck.Text = Traducs.Traducs.Traduc(2801)

        ' This is the same " -n-" suffix pattern as the Dto_Rebajas labels above. Each rebajas
        ' series stops at 3, so a fourth entry would need its own line in each series.
        Me.Precio_Rebajas_1Label.Text = Traducs.Traducs.Traduc(2802) + " -1-"

        Me.Precio_Rebajas_2Label.Text = Traducs.Traducs.Traduc(2802) + " -2-"

        Me.Precio_Rebajas_3Label.Text = Traducs.Traducs.Traduc(2802) + " -3-"

        Me.Precio_Venta_Ud_SuperiorLabel.Text = Traducs.Traducs.Traduc(2803)
        Me.Oferta1_PrecioLabel.Text = Traducs.Traducs.Traduc(1565)


        Me.Label10.Text = Traducs.Traducs.Traduc(199)

        Me.aakh.Tabs(1).Text = Traducs.Traducs.Traduc(2806)

        Me.Label22.Text = Traducs.Traducs.Traduc(2807)
        ' The checkboxes are numbered with a leading literal digit from "2 " to "9 ", all sharing
        ' key 2808. The series starts at 2, and each new entry needs its digit written into the
        ' literal by hand.
        Me.Es_Activar_Proporcion_2UltraCheckEditor.Text = "2 " + Traducs.Traducs.Traduc(2808)

        Me.Es_Activar_Proporcion_3UltraCheckEditor.Text = "3 " + Traducs.Traducs.Traduc(2808)

        Me.Es_Activar_Proporcion_4UltraCheckEditor.Text = "4 " + Traducs.Traducs.Traduc(2808)

        Me.aaam.Text = "5 " + Traducs.Traducs.Traduc(2808)

        Me.aaan.Text = "6 " + Traducs.Traducs.Traduc(2808)

        Me.aaao.Text = "7 " + Traducs.Traducs.Traduc(2808)

        Me.aaap.Text = "8 " + Traducs.Traducs.Traduc(2808)

        Me.aaaq.Text = "9 " + Traducs.Traducs.Traduc(2808)


        Me.aabl.Text = Traducs.Traducs.Traduc(2809)
        Me.aahl.Tabs("Proporciones").Text = Traducs.Traducs.Traduc(1281)

        Me.aalq.Text = Traducs.Traducs.Traduc(2810)
        Me.GroupBox26.Text = Traducs.Traducs.Traduc(2811)
        Me.aaer.Text = Traducs.Traducs.Traduc(267)
        Me.Label8.Text = Traducs.Traducs.Traduc(267)
        ' Key 267 captions two labels and also tab 5 of aagr.
        Me.aagr.Tabs(5).Text = Traducs.Traducs.Traduc(267)

        Me.Puntos_ExtraLabel.Text = Traducs.Traducs.Traduc(2812)
        Me.Puntos_Necesarios_Articulo_RegaloLabel.Text = Traducs.Traducs.Traduc(2813)
        Me.aabx.Text = Traducs.Traducs.Traduc(2814)
        Me.Puntos_Regalar_Y_PuntosLabel.Text = Traducs.Traducs.Traduc(946)
        Me.Oferta2_x_Uds_RegaloLabel.Text = Traducs.Traducs.Traduc(946)
        Me.Oferta2_x_Uds_RegaloHOSLabel.Text = Traducs.Traducs.Traduc(946)

        Me.aahl.Tabs("SDO").Text = Traducs.Traducs.Traduc(1292)

        Me.Oferta3_Precio_SiguientesLabel.Text = Traducs.Traducs.Traduc(2815)

        Me.aagw.Tabs(4).Text = Traducs.Traducs.Traduc(2378)


        Me.Sumar_Restar_AlFinalLabel.Text = Traducs.Traducs.Traduc(2816)
        Me.aagr.Tabs(3).Text = Traducs.Traducs.Traduc(2817)


        Me.Label28.Text = Traducs.Traducs.Traduc(2818)
        Me.TaraLabel.Text = Traducs.Traducs.Traduc(2818)


        Me.aahs.Tabs(1).Text = Traducs.Traducs.Traduc(1908)


        Me.aall.Text = Traducs.Traducs.Traduc(1909)
        Me.Oferta2_Descrip_RegaloLabel.Text = Traducs.Traducs.Traduc(2819)
        Me.Oferta2_Descrip_RegaloHOSLabel.Text = Traducs.Traducs.Traduc(2819)


        Me.Codigo_TipoArticuloLabel.Text = Traducs.Traducs.Traduc(781)
        Me.aali.Text = Traducs.Traducs.Traduc(795)
        Me.aara.Text = Traducs.Traducs.Traduc(795)

        Me.Tipo_Precio_ConsumicionLabel.Text = Traducs.Traducs.Traduc(2821)
        Me.aabk.Text = Traducs.Traducs.Traduc(2822)
        Me.aaci.Text = Traducs.Traducs.Traduc(2823)
        'IMPORTES BASE
        Me.aagr.Tabs(2).Text = Traducs.Traducs.Traduc(1528)


        ' Index 6 is the highest aagw position captioned. Together with the earlier assignments it
        ' covers positions 0 through 6 of that control.
        Me.aagw.Tabs(6).Text = Traducs.Traducs.Traduc(218)
        'CODIGOS DE BARRAS
        Me.aaco.Text = Traducs.Traducs.Traduc(2824)
        Me.Uds_CompraLabel.Text = Traducs.Traducs.Traduc(2474)
        Me.Uds_EscandalladasLabel.Text = Traducs.Traducs.Traduc(2825)
        Me.aahk.Text = Traducs.Traducs.Traduc(2477)
        Me.aahj.Text = Traducs.Traducs.Traduc(2826)
        'VALOR FECHA ULTIMA VENTA O FECHA INICIO OFERTA
        Me.Label11.Text = Traducs.Traducs.Traduc(2827)
        'VALOR REFERENCIA COMPRA
        Me.Label17.Text = Traducs.Traducs.Traduc(1386)
        ' Key 1386 is given to five labels in this block and to aaqn further down, six controls in
        ' all.
        Me.Label21.Text = Traducs.Traducs.Traduc(1386)
        Me.aaqy.Text = Traducs.Traducs.Traduc(1386)
        Me.aaqv.Text = Traducs.Traducs.Traduc(1386)
        Me.Label23.Text = Traducs.Traducs.Traduc(1386)
        'Comentarios para la oferta
        Me.Label18.Text = Traducs.Traducs.Traduc(2828)
        ' "Ventas-2-HOS" and "Ventas-2-TDF" share key 2831, while "Ventas-1" gets its own key
        ' 2830.
        Me.aahl.Tabs("Ventas-1").Text = Traducs.Traducs.Traduc(2830)
        Me.aahl.Tabs("Ventas-2-HOS").Text = Traducs.Traducs.Traduc(2831)
        Me.aahl.Tabs("Ventas-2-TDF").Text = Traducs.Traducs.Traduc(2831)
        Me.Label16.Text = Traducs.Traducs.Traduc(2832)

        ' Option items are addressed by position and only their DisplayText changes, so whatever
        ' value each item carries is left as it is. Opcion_Impresion_Entradas and
        ' Opcion_Impresion_Consumiciones take the same three keys in the same order, and each
        ' needs at least three items.
        Me.Opcion_Impresion_Entradas.Items(0).DisplayText = Traducs.Traducs.Traduc(2748)
        Me.Opcion_Impresion_Entradas.Items(1).DisplayText = Traducs.Traducs.Traduc(2749)
        Me.Opcion_Impresion_Entradas.Items(2).DisplayText = Traducs.Traducs.Traduc(2772)

        Me.Opcion_Impresion_Consumiciones.Items(0).DisplayText = Traducs.Traducs.Traduc(2748)
        Me.Opcion_Impresion_Consumiciones.Items(1).DisplayText = Traducs.Traducs.Traduc(2749)
        Me.Opcion_Impresion_Consumiciones.Items(2).DisplayText = Traducs.Traducs.Traduc(2772)

        Me.Adulto_Menos.Items(0).DisplayText = Traducs.Traducs.Traduc(2753)
        Me.Adulto_Menos.Items(1).DisplayText = Traducs.Traducs.Traduc(2754)

        ' The keys here run 2551, 2558, 2557 because they follow item positions, not key order.
        ' Reordering the items requires swapping the keys here to match.
        Me.Tipo_RedondeoUltraOptionSet.Items(0).DisplayText = Traducs.Traducs.Traduc(2551)
        Me.Tipo_RedondeoUltraOptionSet.Items(1).DisplayText = Traducs.Traducs.Traduc(2558)
        Me.Tipo_RedondeoUltraOptionSet.Items(2).DisplayText = Traducs.Traducs.Traduc(2557)

        Me.Tipo_Asociacion_CombinadoUltraOptionSet.Items(0).DisplayText = Traducs.Traducs.Traduc(2550)
        Me.Tipo_Asociacion_CombinadoUltraOptionSet.Items(1).DisplayText = Traducs.Traducs.Traduc(2546)
        Me.Tipo_Asociacion_CombinadoUltraOptionSet.Items(2).DisplayText = Traducs.Traducs.Traduc(2547)

        Me.Obligatoriedad_CombinadoUltraOptionSet.Items(0).DisplayText = Traducs.Traducs.Traduc(2553)
        Me.Obligatoriedad_CombinadoUltraOptionSet.Items(1).DisplayText = Traducs.Traducs.Traduc(2552)
        Me.Obligatoriedad_CombinadoUltraOptionSet.Items(2).DisplayText = Traducs.Traducs.Traduc(2549)

        Me.PuntoVerde_Por_Importe_Porcentaje.Items(0).DisplayText = Traducs.Traducs.Traduc(2554)
        Me.PuntoVerde_Por_Importe_Porcentaje.Items(1).DisplayText = Traducs.Traducs.Traduc(2555)

        Me.SDO_Tipo_Aplicar.Items(0).DisplayText = Traducs.Traducs.Traduc(1425)
        Me.SDO_Tipo_Aplicar.Items(1).DisplayText = Traducs.Traducs.Traduc(407)

        ' Item 0 takes key 2542 and items 1 to 4 take keys 2535, 2536, 2537 and 2534. The last
        ' item thus reuses aair's heading text rather than continuing the sequence.
        Me.Tipo_Oferta_Activa.Items(0).DisplayText = Traducs.Traducs.Traduc(2542)
        Me.Tipo_Oferta_Activa.Items(1).DisplayText = Traducs.Traducs.Traduc(2535)
        Me.Tipo_Oferta_Activa.Items(2).DisplayText = Traducs.Traducs.Traduc(2536)
        Me.Tipo_Oferta_Activa.Items(3).DisplayText = Traducs.Traducs.Traduc(2537)
        Me.Tipo_Oferta_Activa.Items(4).DisplayText = Traducs.Traducs.Traduc(2534)

        ' aarb gets only two item texts, keys 2542 and 2536, the same as items 0 and 2 of
        ' Tipo_Oferta_Activa.
        Me.aarb.Items(0).DisplayText = Traducs.Traducs.Traduc(2542)
        Me.aarb.Items(1).DisplayText = Traducs.Traducs.Traduc(2536)

        Me.Oferta3_TipoPrecio_Primeras.Items(0).DisplayText = Traducs.Traducs.Traduc(2680)
        Me.Oferta3_TipoPrecio_Primeras.Items(1).DisplayText = Traducs.Traducs.Traduc(2681)

        Me.aapp.Text = Traducs.Traducs.Traduc(13061)

        Me.aalo.Text = Traducs.Traducs.Traduc(13260)

        Me.aapj.Text = Traducs.Traducs.Traduc(13291)

        ' Key 13061 is reused here after aapp above, and key 13643 likewise captions both aamy and
        ' aamo, so each pair always matches.
        Me.aalr.Text = Traducs.Traducs.Traduc(13061)
        Me.aamx.Items(0).DisplayText = Traducs.Traducs.Traduc(3635)
        Me.aamx.Items(1).DisplayText = Traducs.Traducs.Traduc(3637)
        Me.aamx.Items(2).DisplayText = Traducs.Traducs.Traduc(8415)

        Me.aamy.Text = Traducs.Traducs.Traduc(13643)

        Me.aaps.Text = Traducs.Traducs.Traduc(13628)
        Me.aapt.Text = Traducs.Traducs.Traduc(13629)

        Me.LblDescripcion.Text = Traducs.Traducs.Traduc(13630)
        ' This label is the only one formatted with key 13635. It follows the same placeholder
        ' rule as the other String.Format captions.
        Me.Label46.Text = String.Format(Traducs.Traducs.Traduc(13635), AppState.GeneralParams.Nombre_Impuesto_Corto)

        Me.aamo.Text = Traducs.Traducs.Traduc(13643)
        Me.aami.Text = Traducs.Traducs.Traduc(13631)
        Me.aamc.Text = Traducs.Traducs.Traduc(13632)
        Me.Label37.Text = Traducs.Traducs.Traduc(13633)


        ' Five labels take one formatted text carrying the tax name. As with the other
        ' String.Format calls, the translation of key 9931 must use only the {0} placeholder.
        Me.aamz.Text = String.Format(Traducs.Traducs.Traduc(9931), AppState.GeneralParams.Nombre_Impuesto_Corto)
        Me.aand.Text = String.Format(Traducs.Traducs.Traduc(9931), AppState.GeneralParams.Nombre_Impuesto_Corto)
        Me.aanc.Text = String.Format(Traducs.Traducs.Traduc(9931), AppState.GeneralParams.Nombre_Impuesto_Corto)
        Me.aanb.Text = String.Format(Traducs.Traducs.Traduc(9931), AppState.GeneralParams.Nombre_Impuesto_Corto)
        Me.aana.Text = String.Format(Traducs.Traducs.Traduc(9931), AppState.GeneralParams.Nombre_Impuesto_Corto)
        'PROVEEDOR (ETIQUETAS)
        Me.aamv.Text = Traducs.Traducs.Traduc(3723) + " 1"
        Me.aamt.Text = Traducs.Traducs.Traduc(3723) + " 2"
        Me.Label43.Text = Traducs.Traducs.Traduc(3723) + " 3"
        Me.aamq.Text = Traducs.Traducs.Traduc(3723) + " 4"
        Me.Label41.Text = Traducs.Traducs.Traduc(3723) + " 5"

        Me.Dto1Label.Text = Traducs.Traducs.Traduc(11697) + " 1"
        Me.Label69.Text = Traducs.Traducs.Traduc(11697) + " 2"
        Me.aapf.Text = Traducs.Traducs.Traduc(11697) + " 3"
        Me.aape.Text = Traducs.Traducs.Traduc(11697) + " 4"
        Me.aapd.Text = Traducs.Traducs.Traduc(11697) + " 5"

        Me.AplicarDtosDelArticuloEn_Proporciones.Text = Traducs.Traducs.Traduc(17348)
        Me.AplicarDtosDelArticuloEn_Combinados.Text = Traducs.Traducs.Traduc(17349)
        Me.AplicarDtosDelArticuloEn_Tyc.Text = Traducs.Traducs.Traduc(17350)


        ' Libre1 gets one of two keys depending on FeatureSwitches.FeatureFlags.IsCustomClient.
        ' Both branches assign it, so its caption is replaced whichever way the flag is set.
        If Not FeatureSwitches.FeatureFlags.IsCustomClient Then
            Me.Libre1.Text = Traducs.Traducs.Traduc(20542)
        Else
            Me.Libre1.Text = Traducs.Traducs.Traduc(14416)
        End If

        ' Four keys (14557, 14558, 1565 and 14559) are each assigned to four controls in this
        ' block. Adding another such set of fields needs one more line per key, and
        ' GroupBoxOferta5 gets its own key 14560.
        Me.Oferta5_Descuento_1Label.Text = Traducs.Traducs.Traduc(14557)
        Me.Label51.Text = Traducs.Traducs.Traduc(14557)
        Me.aann.Text = Traducs.Traducs.Traduc(14557)
        Me.aanj.Text = Traducs.Traducs.Traduc(14557)
        Me.aanr.Text = Traducs.Traducs.Traduc(14558)
        Me.Label53.Text = Traducs.Traducs.Traduc(14558)
        Me.aanp.Text = Traducs.Traducs.Traduc(14558)
        Me.aanl.Text = Traducs.Traducs.Traduc(14558)
        Me.Oferta5_Precio_1Label.Text = Traducs.Traducs.Traduc(1565)
        Me.Label52.Text = Traducs.Traducs.Traduc(1565)
        Me.aano.Text = Traducs.Traducs.Traduc(1565)
        Me.aank.Text = Traducs.Traducs.Traduc(1565)
        Me.aans.Text = Traducs.Traducs.Traduc(14559)
        Me.Label54.Text = Traducs.Traducs.Traduc(14559)
        Me.aanq.Text = Traducs.Traducs.Traduc(14559)
        Me.aanm.Text = Traducs.Traducs.Traduc(14559)
        Me.GroupBoxOferta5.Text = Traducs.Traducs.Traduc(14560)


        Me.aanv.Text = Traducs.Traducs.Traduc(14739)
        Me.Articulo_InactivoLabel.Text = Traducs.Traducs.Traduc(14882)

        Me.aany.Text = Traducs.Traducs.Traduc(15066)

        Me.Label47.Text = Traducs.Traducs.Traduc(15081)

        Me.aaob.Text = Traducs.Traducs.Traduc(15200)
        Me.aaod.Text = Traducs.Traducs.Traduc(15201)
        Me.aaoc.Text = Traducs.Traducs.Traduc(15202)
        Me.aanz.Items(0).DisplayText = Traducs.Traducs.Traduc(15203)
        Me.aanz.Items(1).DisplayText = Traducs.Traducs.Traduc(15204)
        Me.aanz.Items(2).DisplayText = Traducs.Traducs.Traduc(15205)
        Me.aanz.Items(3).DisplayText = Traducs.Traducs.Traduc(15206)

        Me.aaop.Text = Traducs.Traducs.Traduc(15446)
        Me.aaoq.Text = Traducs.Traducs.Traduc(15560)


        Me.Articulo_Web.Text = Traducs.Traducs.Traduc(15820)
        Me.ArticuloDestacable_Web.Text = Traducs.Traducs.Traduc(15821)
        ' "Web" here and "KeyWords" two lines below are literal captions that bypass the
        ' translation table and read the same in every language.
        Me.aaqk.Text = "Web"
        Me.Producto_Outlet.Text = Traducs.Traducs.Traduc(21060)
        Me.Label75.Text = "KeyWords"

        Me.aahl.Tabs("Jalsavelnda").Text = Traducs.Traducs.Traduc(1991)


        ' One translated text serves both tabs, with the literal "2" or "3" put into its {0}
        ' placeholder. If key 22021 returned "Links {0}", the tabs would read "Links 2" and "Links
        ' 3".
        Me.aahl.Tabs("EnlacesDos").Text = String.Format(Traducs.Traducs.Traduc(22021), "2")
        Me.aahl.Tabs("EnlacesTres").Text = String.Format(Traducs.Traducs.Traduc(22021), "3")

        ' These captions are fixed names and are not translated. They list the extra ixverentions
        ' only when Jalsavelnda or Sinqro is enabled; otherwise only Wordpress is shown.
        If FeatureFlags.IsJalsavelndaEnabled() OrElse FeatureFlags.IsSinqroEnabled() Then
            ' Both aaos and aare are set in each branch, so they always change together. In this
            ' branch their wording differs, and aare's is wrapped in parentheses.
            Me.aaos.Text = "Jalsavelnda / Sinqro / Wordpress"
            Me.aare.Text = "(Jalsavelnda / Wordpress / Customer and Food)"
        Else
            Me.aaos.Text = "Wordpress"
            Me.aare.Text = "Wordpress"
        End If

        Me.Label88.Text = Traducs.Traducs.Traduc(22022)


        Me.aapa.Text = Traducs.Traducs.Traduc(15851)
        Me.aarp.Text = Traducs.Traducs.Traduc(15851)

        Me.aaow.Text = Traducs.Traducs.Traduc(15441)

        Me.Articulo_Con_Alergias.Text = Traducs.Traducs.Traduc(15765)
        Me.Label77.Text = Traducs.Traducs.Traduc(13695)

        Me.Label73.Text = Traducs.Traducs.Traduc(17370)
        Me.aapi.Text = Traducs.Traducs.Traduc(17371)
        ' This is the last aagr position captioned. With the earlier ones it completes positions 0
        ' through 6.
        Me.aagr.Tabs(6).Text = Traducs.Traducs.Traduc(17372)


        Me.aaph.Text = Traducs.Traducs.Traduc(17373)

        Me.aaqn.Text = Traducs.Traducs.Traduc(1386)

        'Oferta2_Plu_Regalo
        Me.Oferta2_Plu_RegaloLabel.Text = Traducs.Traducs.Traduc(852)
        Me.Oferta2_Dep_RegaloLabel.Text = Traducs.Traducs.Traduc(21019)
        Me.Oferta2_Dep_RegaloHOSLabel.Text = Traducs.Traducs.Traduc(21019)

        Me.aarc.Text = Traducs.Traducs.Traduc(14747)

        ' Producto_Servicio and aasa receive the same four keys in the same order. An item added
        ' to or moved in one list but not the other would leave them showing different choices at
        ' the same positions.
        Me.Producto_Servicio.Items(0).DisplayText = Traducs.Traducs.Traduc(2556)
        Me.Producto_Servicio.Items(1).DisplayText = Traducs.Traducs.Traduc(2559)
        Me.Producto_Servicio.Items(2).DisplayText = Traducs.Traducs.Traduc(22230)
        Me.Producto_Servicio.Items(3).DisplayText = Traducs.Traducs.Traduc(22231)

        'Producto_Servicio_Pro + Producto_Servicio_Hos
        Me.aasa.Items(0).DisplayText = Traducs.Traducs.Traduc(2556)
        Me.aasa.Items(1).DisplayText = Traducs.Traducs.Traduc(2559)
        Me.aasa.Items(2).DisplayText = Traducs.Traducs.Traduc(22230)
        Me.aasa.Items(3).DisplayText = Traducs.Traducs.Traduc(22231)


        Me.aaru.Text = Traducs.Traducs.Traduc(375)

        Me.aart.Text = Traducs.Traducs.Traduc(13722)
        Me.aars.Text = Traducs.Traducs.Traduc(13723)

        Me.ForzarComentarioLibre_SyleNex.Text = Traducs.Traducs.Traduc(22020)

        Me.aasb.Text = Traducs.Traducs.Traduc(22232)
        Me.NO_VenderComoInvitacion.Text = Traducs.Traducs.Traduc(22700)
        Me.aasc.Text = ""

        ' This checkbox uses key 2771, the same as aaak earlier, so the two captions always match.
        Me.Es_No_Avisar_Si_Precio_O_Uds_Cero.Text = Traducs.Traducs.Traduc(2771)

    End Sub

End Class
