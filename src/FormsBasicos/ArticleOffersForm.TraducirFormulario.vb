Imports CapaDatos.CGlobal
Imports CapaDatos.CEmpresas
Imports CapaDatos.CVarios
Imports CapaDatos.CTiposDatos
Imports CapaUtil.CGeneral
Imports CapaUtil.CPantalla
Imports CapaRecursos.CRecursos
Imports CapaDatos.CArticulos
Imports CapaDatos_Gestion.CScripts
Imports Infragistics.Win.UltraWinGrid
Imports Traducs.Traducs


Partial Public Class ArticleOffersForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' Runs the base translation first, so any caption the base class also sets is replaced by the
    ''' value given here. Every text comes from Traduc by number. Controls that share a number show
    ''' the same words, so giving one of them its own text needs a new number, not an edit to the
    ''' shared one.
    ''' </summary>
    Protected Overrides Sub TraducirFormulario()
        MyBase.TraducirFormulario()

        Label16.Text = Traduc(2674) 'Pre&cio 
        Label17.Text = Traduc(2674) 'Pre&cio 
        CheckMaxiScreen.Text = Traduc(2675)
        Activar_Coste_Manual_En_Ventas.Text = Traduc(2676) 'Coste Manual en Ventas
        Activar_Siempre_Combinado.Text = Traduc(2677) 'Siempre funciona combinado
        SDO_Aplicar_x_UnidadesLabel.Text = Traduc(2682) 'SDO &Aplicar: Por
        Aplicar_Precio_PorTyc.Text = Traduc(2683) 'Siempre usar precio cliente
        Combinable.Text = Traduc(2684) 'Combinable
        Comisionable.Text = Traduc(2685) 'Comisionable
        CheckProfileOnSale.Text = Traduc(2685) 'Comisionable
        Articulo_Con_Puntos.Text = Traduc(2687) 'Acumula puntos
        Es_Peso.Text = Traduc(2690) 'Se vende a peso
        CheckProfileVisible.Text = Traduc(2690) 'Se vende a peso
        Articulo_Regalo.Text = Traduc(2691) '&Artículo regalo 
        GroupGiftArticle.Text = Traduc(2691) 'Artículo regalo 
        Articulo_Dos_Por_Uno.Text = Traduc(2695) '2X1
        Vendible.Text = Traduc(2696) 'Vendible
        CheckProfileLocked.Text = Traduc(2696) 'Vendible
        Avisar_Modif_Precio_Peso.Text = Traduc(2702) 'Avisar modificación precio de peso
        Oferta4_Cada_x_UdsLabel.Text = Traduc(930) 'Cada &Uds.
        LblCantidad_Descontar_Proporcion.Text = Traduc(2562) 'Cant. a descontar proporción 
        LblCod_Articulo.Text = Traduc(1) 'Artículo
        LblDepto_Asoc_Combinado.Text = Traduc(2717) 'Depto. asociado combinado
        ' The translated text is used as a format string and must hold a {0} slot for the short
        ' tax name. A slot numbered {1} or higher makes String.Format throw, because only one
        ' argument is passed. For example, "Cód. {0}" with the short name "IVA" shows "Cód. IVA".
        ' A Nothing short name is inserted as empty text.
        Label15.Text = String.Format(Traduc(2718), AppState.GeneralParams.Nombre_Impuesto_Corto)
        Label19.Text = String.Format(Traduc(2718), AppState.GeneralParams.Nombre_Impuesto_Corto)
        LblCod_Iva_Venta.Text = String.Format(Traduc(2718), AppState.GeneralParams.Nombre_Impuesto_Corto)
        LabelPriceCombined.Text = Traduc(2719)
        LblCod_Perfil_Comentario.Text = Traduc(2720) 'Serie
        LblColor_Fondo.Text = Traduc(838) 'Color de fondo en: 
        LblColor_Letra.Text = Traduc(839) 'Color de letra en: 
        ' Tabs are looked up by key, so the key must match the key of a tab on TabEditor exactly.
        ' Renaming a tab key in the designer needs the same change here.
        TabEditor.Tabs("Combinados").Text = Traduc(1192) 'Combinados
        GroupBox2.Text = Traduc(1567) 'Datos de Coste

        ' The number and dashes are added after translation, so they read the same in every
        ' language and translations must not include them. For example, a translation "Comisión"
        ' gives "Comisión -1-".
        LblComision1.Text = Traduc(2723) & " -1-" 'Comisión -1-
        LblComision2.Text = Traduc(2723) & " -2-" 'Comisión -2-
        LblComision3.Text = Traduc(2723) & " -3-" 'Comisión -3-
        LblComision4.Text = Traduc(2723) & " -4-" 'Comisión -4-
        LblComision5.Text = Traduc(2723) & " -5-" 'Comisión -5-
        ' These five labels repeat the captions of LblComision1 to LblComision5 above and must
        ' stay in step with them.
        Por_Comision1Label.Text = Traduc(2723) & " -1-" 'Comisión -1-
        Por_Comision2Label.Text = Traduc(2723) & " -2-" 'Comisión -2-
        Por_Comision3Label.Text = Traduc(2723) & " -3-" 'Comisión -3-
        Por_Comision4Label.Text = Traduc(2723) & " -4-" 'Comisión -4-
        Por_Comision5Label.Text = Traduc(2723) & " -5-" 'Comisión -5-

        GroupBox11.Text = Traduc(509) 'Caja
        GroupBox8.Text = Traduc(509) 'Caja
        GeneralNoteLabel.Text = Traduc(2725)

        Confimacion_Precio.Text = Traduc(2727) 'Confirmar precio
        CheckProfileTaxed.Text = Traduc(2727) 'Confirmar precio
        Color_Fondo.Text = Traduc(101)
        Color_Letra.Text = Traduc(101)

        Coste_ManualLabel.Text = Traduc(2730) 'Coste Manual
        TabEditor.Tabs("Costes").Text = Traduc(2731) 'Costes
        LblCod_Depto_Venta.Text = Traduc(1425) 'Dep&artamento
        GroupAssociation.Text = Traduc(2733)

        LblDescripcion_Graf_Lin_1.Text = Traduc(2735) & " 1" 'Descripción gráfica línea
        LblDescripcion_Graf_Lin_2.Text = Traduc(2735) & " 2" 'Descripción gráfica línea
        LblDescripcion_Graf_Lin_3.Text = Traduc(2735) & " 3" 'Descripción gráfica línea
        LblDescripcion.Text = Traduc(51) 'Descripción
        LblDescripcion_Proporcion.Text = Traduc(51) 'Descripción
        LblDescripcion_Abreviada.Text = Traduc(105) 'Descripción Abreviada
        LblDescripcion_Cocina.Text = Traduc(2739) 'Descripción Cocina
        Descripcion_CombinadoLabel.Text = Traduc(2740) 'Descripción Combinado
        LblDescripcion_Proporcion_1.Text = Traduc(2741) 'Descripción gráfica proporción
        LblDescripcion_Display.Text = Traduc(2742) 'Descripción Display (Hostelería)
        Descripcion_Libre.Text = Traduc(2743)
        CheckProfileStock.Text = Traduc(2743) 'Desc. libre
        SDO_Desc_Texto_OfertaLabel.Text = Traduc(2744) 'Texto oferta
        LblDescripcion_Ticket.Text = Traduc(2745) 'Descripción Ticket

        ' The percent sign is added outside the translated text, so it appears in every language.
        Oferta1_DtoLabel.Text = Traduc(1723) & " (%)" 'Descuento (%)
        Dto_Rebajas_1Label.Text = Traduc(2750) & " -1-" 'Descuento -1-
        Dto_Rebajas_2Label.Text = Traduc(2750) & " -2-" 'Descuento -2-
        Dto_Rebajas_3Label.Text = Traduc(2750) & " -3-" 'Descuento -3-
        Articulo_ConRebajas.Text = Traduc(2752) 'Artículo en descuento
        Label2.Text = Traduc(2756) 'Fecha actualización de las rebajas
        Fecha_Final_OfertaLabel.Text = Traduc(603) 'Fecha final
        Fecha_Inicial_OfertaLabel.Text = Traduc(604) 'Fecha inicial
        ' The " (A-Z)" suffix is not translated.
        LblImpresoras_Aux.Text = Traduc(2761) & " (A-Z)" 'Impres.oferta
        Label9.Text = Traduc(2765) 'Imprimir dos líneas
        Oferta3_Primeras_x_UdsLabel.Text = Traduc(2766) 'Primeras uds
        Oferta3_Siguientes_x_UdsLabel.Text = Traduc(2766) 'Primeras uds
        No_Avisar_Si_Precio_O_Unid_Cero.Text = Traduc(2771) 'Avisar si precio o unidades son 0
        No_Imprimir_Ticket_Si_Valor_Cero.Text = Traduc(2773) 'No imprimir si unidades o precio son 0
        CheckProfileActive.Text = Traduc(2773) 'No imprimir si unidades o precio son 0
        OfferCodeHintLabel.Text = Traduc(2774)
        GroupCombinedPricing.Text = Traduc(2780)
        DiscountGroupBox.Text = Traduc(2534)
        PromotionGroupBox.Text = Traduc(2535)
        CostGroupBox.Text = Traduc(2536)
        HosOfferGroupBox.Text = Traduc(2536)
        PvpGroupBox.Text = Traduc(2537)
        ' Both offer tabs show the same caption; only their keys tell them apart.
        TabEditor.Tabs("Ofertas-TDA").Text = Traduc(2334) 'OFERTAS
        TabEditor.Tabs("Ofertas-HOS").Text = Traduc(2334) 'OFERTAS

        LblPerfil.Text = Traduc(873) 'Perfil
        LblPLU_Descontar_Proporcion.Text = Traduc(2785) 'PLU a descontar proporción 
        Label1.Text = Traduc(2786) 'Por cada uds.
        Oferta2_Cada_x_UdsLabel.Text = Traduc(2786) 'Por cada uds.
        Oferta2_Cada_x_UdsHOSLabel.Text = Traduc(2786) 'Por cada uds.
        SDO_Por_Cada_UnidadLabel.Text = Traduc(2786) 'Por cada uds.
        ' Label10 to Label14 are numbered in reverse: Label10 gets price 5 and Label14 gets price
        ' 1. LblPVP1 to LblPVP5 below follow their own names.
        Label10.Text = Traduc(1565) & " 5" 'Precio 5
        Label11.Text = Traduc(1565) & " 4" 'Precio 4
        Label12.Text = Traduc(1565) & " 3" 'Precio 3
        Label13.Text = Traduc(1565) & " 2" 'Precio 2
        Label14.Text = Traduc(1565) & " 1" 'Precio 1
        LblPVP1.Text = Traduc(1565) & " 1" 'Precio 1
        LblPVP2.Text = Traduc(1565) & " 2" 'Precio 2
        LblPVP3.Text = Traduc(1565) & " 3" 'Precio 3
        LblPVP4.Text = Traduc(1565) & " 4" 'Precio 4
        LblPVP5.Text = Traduc(1565) & " 5" 'Precio 5
        ' Each combined price label has its own text number, and that number already includes the
        ' line number, so no suffix is added.
        LblPrecio_Aux_Combinado_1.Text = Traduc(2788) '1 - Precio Auxiliar
        LblPrecio_Base_Combinado_1.Text = Traduc(2789) '1 - Precio Base
        LblPrecio_Aux_Combinado_2.Text = Traduc(2790) '2 - Precio Auxiliar
        LblPrecio_Base_Combinado_2.Text = Traduc(2791) '2 - Precio Base
        LblPrecio_Aux_Combinado_3.Text = Traduc(2792) '3 - Precio Auxiliar
        LblPrecio_Base_Combinado_3.Text = Traduc(2793) '3 - Precio Base
        LblPrecio_Aux_Combinado_4.Text = Traduc(2794) '4 - Precio Auxiliar
        LblPrecio_Base_Combinado_4.Text = Traduc(2795) '4 - Precio Base
        LblPrecio_Aux_Combinado_5.Text = Traduc(2796) '5 - Precio Auxiliar
        LblPrecio_Base_Combinado_5.Text = Traduc(2797) '5 - Precio Base
        Offer4GroupBox.Text = Traduc(2836) 'Stock iniciales
        GroupBox5.Text = Traduc(2836) 'Stock iniciales

        CombinedPricesGroup.Text = Traduc(2798) 'Precio de venta
        CombinableOptionsGroup.Text = Traduc(2799) 'Precio oferta
        Precio_Modificable.Text = Traduc(2801) 'Preguntar precio
        Precio_ModificableTellaNoEditorCheck.Text = Traduc(2801) 'Preguntar precio
        Precio_Rebajas_1Label.Text = Traduc(2802) & " -1-" 'Precio -1-
        Precio_Rebajas_2Label.Text = Traduc(2802) & " -2-" 'Precio -2-
        Precio_Rebajas_3Label.Text = Traduc(2802) & " -3-" 'Precio -3-

        Oferta1_PrecioLabel.Text = Traduc(1565) 'Precio
        Oferta3_TipoPrecio_PrimerasLabel.Text = Traduc(2807) 'Precio de las primeras
        ' The count is placed before the translated word, as in "2 proporciones", so translations
        ' must suit a leading number.
        Activar_Proporcion_2.Text = "2 " & Traduc(2808) 'proporciones
        Activar_Proporcion_3.Text = "3 " & Traduc(2808) 'proporciones
        Activar_Proporcion_4.Text = "4 " & Traduc(2808) 'proporciones
        Activar_Proporcion_5.Text = "5 " & Traduc(2808) 'proporciones
        Activar_Proporcion_6.Text = "6 " & Traduc(2808) 'proporciones
        Activar_Proporcion_7.Text = "7 " & Traduc(2808) 'proporciones
        Activar_Proporcion_8.Text = "8 " & Traduc(2808) 'proporciones
        Activar_Proporcion_9.Text = "9 " & Traduc(2808) 'proporciones
        TabEditor.Tabs("Proporciones").Text = Traduc(1281) 'Proporciones

        GroupPoints.Text = Traduc(267) 'Puntos
        Label3.Text = Traduc(267) 'Puntos

        TabEditor.Tabs("Puntos").Text = Traduc(267) 'Puntos
        LblPuntos_Extras.Text = Traduc(943) 'Puntos extras
        LblPuntos_Necesarios_Art_Regalo.Text = Traduc(2813) 'Puntos necesarios
        LblPuntos_Por_Cada_X_Importe.Text = Traduc(2814) 'Puntos por cada ...
        LblPVP1_Proporcion.Text = Traduc(2837) & " 1" 'PVP proporción
        LblPVP2_Proporcion.Text = Traduc(2837) & " 2" 'PVP proporción
        LblPVP3_Proporcion.Text = Traduc(2837) & " 3" 'PVP proporción
        LblPVP4_Proporcion.Text = Traduc(2837) & " 4" 'PVP proporción
        LblPVP5_Proporcion.Text = Traduc(2837) & " 5" 'PVP proporción
        LblPuntos_Regalar_Y_Puntos.Text = Traduc(946) 'Regalar a partir de
        Oferta2_x_Uds_RegaloLabel.Text = Traduc(946) 'Regalar a partir de
        Oferta2_x_Uds_RegaloHOSLabel.Text = Traduc(946) 'Regalar a partir de
        TabEditor.Tabs("SDO").Text = Traduc(2838) 'Datos spotless
        Oferta3_Precio_SiguientesLabel.Text = Traduc(2815) 'Siguientes a precio
        Label18.Text = Traduc(2818) 'TARA
        TaraLabel.Text = Traduc(2818) 'TARA
        Oferta2_Descrip_RegaloLabel.Text = Traduc(2819) 'Texto a imprimir
        Oferta2_Descrip_RegaloHOSLabel.Text = Traduc(2819) 'Texto a imprimir

        DescriptionLabel.Text = Traduc(795) 'Utilizar siempre este precio en combinado
        HosCaptionLabel.Text = Traduc(795) 'Utilizar siempre este precio en combinado
        LblRuta_Grafico.Text = Traduc(2824) 'Ruta imagen del conjunto
        Label5.Text = Traduc(1386) 'Uds.
        Label7.Text = Traduc(1386) 'Uds.
        Label29.Text = Traduc(1386) 'Uds.
        Label30.Text = Traduc(1386) 'Uds.
        Label8.Text = Traduc(1386) 'Uds.
        Label6.Text = Traduc(2828)
        Oferta2_Plu_RegaloLabel.Text = Traduc(2829) 'PLU a regalar (opcional)
        TabEditor.Tabs("Ventas-1").Text = Traduc(2830) 'Ventas
        ' Both second-page sales tabs share one caption; only their keys tell them apart.
        TabEditor.Tabs("Ventas-2-HOS").Text = Traduc(2831) 'Ventas de 2ª página
        TabEditor.Tabs("Ventas-2-TDF").Text = Traduc(2831) 'Ventas de 2ª página

        Articulo_Visible_EnTpv.Text = Traduc(2839) 'Artículo visible en el TPV
        ' Option captions are set by position. The item order in the designer must match these
        ' indexes. An editor with fewer items than the highest index used here throws when the
        ' form is translated.
        Tipo_Asociacion_Combinado.Items(0).DisplayText = Traduc(2550) 'Artículo por proporciones
        Tipo_Asociacion_Combinado.Items(1).DisplayText = Traduc(2546) 'Cantidad a retirar del stock en el artículo indicado
        Tipo_Asociacion_Combinado.Items(2).DisplayText = Traduc(2547) 'Cantidad a retirar del stock en el artículo del propio combinado
        Obligatoriedad_Combinado.Items(0).DisplayText = Traduc(2553) 'Añadir automáticamente este artículo al combinado
        Obligatoriedad_Combinado.Items(1).DisplayText = Traduc(2552) 'No preguntar al añadir el combinado
        Obligatoriedad_Combinado.Items(2).DisplayText = Traduc(2549) 'No incluir en la lista de combinados
        SDO_Tipo_Aplicar.Items(0).DisplayText = Traduc(1425) 'Departamento
        SDO_Tipo_Aplicar.Items(1).DisplayText = Traduc(407) 'Artículo
        ' All five entries must exist in this editor. HosOfferOption below reuses two of these
        ' texts for its two items, so its item 1 shares the caption of item 2 here.
        Tipo_Oferta_Activa.Items(0).DisplayText = Traduc(2542) 'Desactivada
        Tipo_Oferta_Activa.Items(1).DisplayText = Traduc(2535) 'Indeterminada
        Tipo_Oferta_Activa.Items(2).DisplayText = Traduc(2536) 'Especifica
        Tipo_Oferta_Activa.Items(3).DisplayText = Traduc(2537) 'Fin de semana
        Tipo_Oferta_Activa.Items(4).DisplayText = Traduc(2534) 'Eliminar
        HosOfferOption.Items(0).DisplayText = Traduc(2542) 'Desactivada
        HosOfferOption.Items(1).DisplayText = Traduc(2536) 'Especifica
        Oferta3_TipoPrecio_Primeras.Items(0).DisplayText = Traduc(2680) 'Precio normal del producto
        Oferta3_TipoPrecio_Primeras.Items(1).DisplayText = Traduc(2681) 'Precio solo para las primeras X uds.
        Label20.Text = Traduc(14739)
        Me.GroupBoxOferta5.Text = Traduc(14560)

        ' Each block of four labels below shares one text number. Changing the number for one
        ' label leaves the other three showing the old text.
        Oferta5_Descuento_1Label.Text = Traduc(14557)
        Label51.Text = Traduc(14557)
        Offer5PriceLabel.Text = Traduc(14557)
        Offer5HeaderLabel.Text = Traduc(14557)

        Offer5PriceHeaderLabel.Text = Traduc(14558)
        Label53.Text = Traduc(14558)
        Offer5FromLabel.Text = Traduc(14558)
        Offer5TypeLabel.Text = Traduc(14558)

        Oferta5_Precio_1Label.Text = Traduc(1565)
        Label52.Text = Traduc(1565)
        Offer5DiscountLabel.Text = Traduc(1565)
        Offer5SubtitleLabel.Text = Traduc(1565)

        Offer5DiscountHeaderLabel.Text = Traduc(14559)
        Label54.Text = Traduc(14559)
        Offer5ToLabel.Text = Traduc(14559)
        Offer5UnitsLabel.Text = Traduc(14559)
        Label21.Text = Traduc(15560)

        ' The discount number is appended after translation. The same five captions are set again
        ' on Dto1Label1 to Dto5Label1 further down.
        Dto1Label.Text = Traduc(11697) & " 1"
        Dto2Label.Text = Traduc(11697) & " 2"
        Dto3Label.Text = Traduc(11697) & " 3"
        Dto4Label.Text = Traduc(11697) & " 4"
        Dto5Label.Text = Traduc(11697) & " 5"

        AplicarDtosDelArticuloEn_Proporciones.Text = Traduc(17348) 'Aplicar dtos. del artículo en proporciones
        AplicarDtosDelArticuloEn_Combinados.Text = Traduc(17349) 'Aplicar dtos. del artículo en combinados
        Dto1Label1.Text = Traduc(11697) & " 1"
        Dto2Label1.Text = Traduc(11697) & " 2"
        Dto3Label1.Text = Traduc(11697) & " 3"
        Dto4Label1.Text = Traduc(11697) & " 4"
        Dto5Label1.Text = Traduc(11697) & " 5"
        Label22.Text = Traduc(1386) 'Uds.
        Oferta2_Plu_RegaloLabel.Text = Traduc(852) 'PLU a regalar (opcional)
        Oferta2_Dep_RegaloLabel.Text = Traduc(21019)
        Oferta2_Dep_RegaloHOSLabel.Text = Traduc(21019)
        ' Four items are required in this editor.
        Producto_Servicio.Items(0).DisplayText = Traduc(2556) 'Producto
        Producto_Servicio.Items(1).DisplayText = Traduc(2559) 'Servicio
        Producto_Servicio.Items(2).DisplayText = Traduc(22230) 'Servicio producible
        Producto_Servicio.Items(3).DisplayText = Traduc(22231) 'Producto de alquiler

        ' This editor repeats the four captions of Producto_Servicio. Both lists must keep the
        ' same item order, or the same index will show different captions in the two editors.
        ProductOptionEditor.Items(0).DisplayText = Traduc(2556) 'Producto
        ProductOptionEditor.Items(1).DisplayText = Traduc(2559) 'Servicio
        ProductOptionEditor.Items(2).DisplayText = Traduc(22230) 'Servicio producible
        ProductOptionEditor.Items(3).DisplayText = Traduc(22231) 'Producto de alquiler

    End Sub


End Class
