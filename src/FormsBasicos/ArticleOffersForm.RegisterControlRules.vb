' Builds the input-rule registry for the article offers form by passing each editable control to
' the caller's zClsFoco in one long sequence of Add calls. Numeric controls are tagged with a
' zModTipos.TipoRes kind (Precio, Porcentaje, Unidades, Entero or FechaCorta). A few controls also
' get a default value. Five registrations instead pass one of two zClsRestriccion objects that are
' built locally before the With block. The only branches test FeatureFlags methods, so the
' registered set is decided each time the method runs, and nothing is returned: the caller sees
' the outcome through ColFoco.
Imports CapaUtil.zClases
Imports CapaUtil.zModControles
Imports CapaUtil.zModMensajes
Imports CapaUtil.zModRecursos
Imports CapaUtil.zModFormatos
Imports CapaDatos
Imports CapaUtil
Imports CapaDatos_Comunicaciones
Imports CapaDatos_Gestion
Imports CapaDatosProcesos
Imports CapaRecursos.Recursos
Imports CapaDatos_Stocks
Imports CapaUtil.zExtensiones


Partial Class ArticleOffersForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' Registers the article form's controls into ColFoco with an optional input type (second
    ''' argument), default (third) and restriction (fourth). Some registrations depend on FeatureFlags
    ''' flags, so the registered set varies with the enabled features. ColFoco must not be Nothing,
    ''' or the first .Add throws.
    ''' </summary>
    Private Sub RegisterControlRules(ByVal ColFoco As zClsFoco)

        ' Built once and handed to both PromotionQuantityEditor and PromotionPriceEditor. It is of
        ' the Unidades kind with Scale set to 3, so those two editors get these settings in the
        ' restriction slot rather than a bare kind argument.
        Dim RestCantidad As New zClsRestriccion(zModTipos.TipoRes.Unidades)
        RestCantidad.Scale = 3
        ' A Precio-kind restriction with MostrarMoneda switched off. It is built once and passed
        ' to three of the points fields in the PUNTOS section below.
        Dim RestPuntos As New zClsRestriccion(zModTipos.TipoRes.Precio)
        RestPuntos.MostrarMoneda = False

        ' Every call below goes to ColFoco through this With block, and controls are handed over
        ' in exactly the order written, grouped under the uppercase section comments.
        With ColFoco
            'DATOS GENERALES
            .Add(Perfil)
            ' This and the other general-data controls up to Color_Letra are registered with no
            ' kind, default or restriction.
            .Add(Cod_Depto_Venta)
            .Add(Cod_Articulo)
            .Add(Descripcion)
            .Add(Ruta_Grafico)
            .Add(Descripcion_Abreviada)
            .Add(Descripcion_Ticket)
            .Add(Descripcion_Display)
            .Add(Descripcion_Cocina)
            .Add(Descripcion_Graf_Lin_1)
            .Add(Descripcion_Graf_Lin_2)
            .Add(Descripcion_Graf_Lin_3)
            .Add(Color_Fondo)
            .Add(Color_Letra)
            If FeatureFlags.FuncionesConRebajas() Then
                ' Registered only when FuncionesConRebajas is on. The reduced-price block further down
                ' uses the same flag, so both sets appear or disappear together.
                .Add(Aplicar_Precio_PorTyc)
                .Add(Articulo_Visible_EnTpv)
            End If
            .Add(Cod_Perfil_Comentario)
            .Add(CheckMaxiScreen)
            .Add(Vendible)
            .Add(Descripcion_Libre)
            .Add(Confimacion_Precio)
            .Add(Es_Peso)
            ' Gets RestCantidad in the fourth slot with the second and third left empty, so no
            ' kind or default is passed directly for this editor.
            .Add(PromotionQuantityEditor, , , RestCantidad)
            .Add(Comisionable)
            .Add(Articulo_Dos_Por_Uno)
            .Add(No_Imprimir_Ticket_Si_Valor_Cero)
            .Add(No_Avisar_Si_Precio_O_Unid_Cero)
            .Add(Avisar_Modif_Precio_Peso)
            .Add(Precio_Modificable)
            ' With OrElse the checkbox is registered when either flag is on, and the second flag
            ' method is not called once the first returns True. For example, sales flag on and
            ' invitations flag off gives one registration, while both off gives none.
            If FeatureFlags.MostrarNo_Comisionar_Ventas() OrElse FeatureFlags.MostrarNo_Comisionar_Invitaciones() Then
                .Add(NO_VenderComoInvitacion)
            End If
            ' The sales tax code is registered with 1 as its default.
            .Add(Cod_Iva_Venta, , 1)
            .Add(Impresoras_Aux)
            ' Set right after registering. WinForms CharacterCasing.Upper makes the text box
            ' convert typed letters to uppercase.
            Impresoras_Aux.CharacterCasing = Windows.Forms.CharacterCasing.Upper

            'ECCOMERCE: PQ ASI IRAN EN LA WEB
            .Add(Producto_Servicio, , 1)
            ' Producto_Servicio defaults to 1 and VatRegimeCombo to -1. The same 1 / -1 pairing is
            ' used again for ProductOptionEditor and VatRegimeSecondCombo further down.
            .Add(VatRegimeCombo, , -1)
            'PRECIOS
            .Add(PVP1, zModTipos.TipoRes.Precio)
            .Add(PVP2, zModTipos.TipoRes.Precio)
            .Add(PVP3, zModTipos.TipoRes.Precio)
            .Add(PVP4, zModTipos.TipoRes.Precio)
            .Add(PVP5, zModTipos.TipoRes.Precio)
            .Add(Dto1, zModTipos.TipoRes.Porcentaje)
            .Add(Dto2, zModTipos.TipoRes.Porcentaje)
            .Add(Dto3, zModTipos.TipoRes.Porcentaje)
            .Add(Dto4, zModTipos.TipoRes.Porcentaje)
            .Add(Dto5, zModTipos.TipoRes.Porcentaje)
            .Add(Comision1, zModTipos.TipoRes.Porcentaje)
            .Add(Comision2, zModTipos.TipoRes.Porcentaje)
            .Add(Comision3, zModTipos.TipoRes.Porcentaje)
            .Add(Comision4, zModTipos.TipoRes.Porcentaje)
            .Add(Comision5, zModTipos.TipoRes.Porcentaje)

            'MODIFICADORES
            .Add(CodigoAsocSugerencias)

            ' The profile checkboxes are plain registrations. PromotionPriceEditor sits among them
            ' and receives the same RestCantidad object as PromotionQuantityEditor.
            .Add(CheckProfileLocked)
            .Add(CheckProfileStock)
            .Add(CheckProfileTaxed)
            .Add(CheckProfileVisible)
            .Add(PromotionPriceEditor, , , RestCantidad)
            .Add(CheckProfileOnSale)
            .Add(CheckProfileActive)

            'PRECIOS FIJOS
            .Add(Precio_ModificableTellaNoEditorCheck)

            ' All five NumericProfile editors take the Porcentaje kind, including the quantity,
            ' level and code ones.
            .Add(NumericProfileDiscount, zModTipos.TipoRes.Porcentaje)
            .Add(NumericProfileQuantity, zModTipos.TipoRes.Porcentaje)
            .Add(NumericProfileMargin, zModTipos.TipoRes.Porcentaje)
            .Add(NumericProfileLevel, zModTipos.TipoRes.Porcentaje)
            .Add(NumericProfileCode, zModTipos.TipoRes.Porcentaje)

            .Add(ProductOptionEditor, , 1)
            .Add(VatRegimeSecondCombo, , -1)

            ' SecondaryPriceEditor and the PVP2 to PVP5 TellaNo editors are Precio. From
            ' Dto1TellaNoEditorNumerico through ProportionAmountEditor, every control is
            ' Porcentaje, including CombinedPriceEditor and CombinedAmountEditor.
            .Add(SecondaryPriceEditor, zModTipos.TipoRes.Precio)
            .Add(PVP2TellaNoEditorNumerico, zModTipos.TipoRes.Precio)
            .Add(PVP3TellaNoEditorNumerico, zModTipos.TipoRes.Precio)
            .Add(PVP4TellaNoEditorNumerico, zModTipos.TipoRes.Precio)
            .Add(PVP5TellaNoEditorNumerico, zModTipos.TipoRes.Precio)
            .Add(Dto1TellaNoEditorNumerico, zModTipos.TipoRes.Porcentaje)
            .Add(CombinedDiscountEditor, zModTipos.TipoRes.Porcentaje)
            .Add(CombinedPriceEditor, zModTipos.TipoRes.Porcentaje)
            .Add(CombinedAmountEditor, zModTipos.TipoRes.Porcentaje)
            .Add(ProportionAmountEditor, zModTipos.TipoRes.Porcentaje)

            'PRECIOS REBAJADOS
            If FeatureFlags.FuncionesConRebajas() Then
                ' Three reduced prices take the Precio kind and three reduced discounts take
                ' Porcentaje, followed by the on-sale checkbox.
                .Add(Precio_Rebajas_1, zModTipos.TipoRes.Precio)
                .Add(Precio_Rebajas_2, zModTipos.TipoRes.Precio)
                .Add(Precio_Rebajas_3, zModTipos.TipoRes.Precio)
                .Add(Dto_Rebajas_1, zModTipos.TipoRes.Porcentaje)
                .Add(Dto_Rebajas_2, zModTipos.TipoRes.Porcentaje)
                .Add(Dto_Rebajas_3, zModTipos.TipoRes.Porcentaje)
                .Add(Articulo_ConRebajas)
                ' Only one of DiscountAmountEditor and TertiaryPriceEditor is ever registered,
                ' depending on FuncionesConRebajas; both get 1 as default.
                .Add(DiscountAmountEditor, , 1)
            Else
                ' When the flag is off, this is the branch's only registration, and none of the
                ' Rebajas controls is added to ColFoco.
                .Add(TertiaryPriceEditor, , 1)
            End If

            'PROPORCION. En principio no especificamos la longitud maxima porque en la misma restriccion definimos una 2ª
            .Add(Descripcion_Proporcion_1)
            ' Proportion 1 contributes only its description. Proportions 2 to 9 each register the
            ' same nine controls in the same order: activation checkbox, quantity to deduct as
            ' Unidades, description, PVP1 to PVP5 as Precio, and the PLU to deduct.
            .Add(Activar_Proporcion_2)
            .Add(Cantidad_Descontar_Proporcion_2, zModTipos.TipoRes.Unidades)
            .Add(Descripcion_Proporcion_2)
            .Add(PVP1_Proporcion_2, zModTipos.TipoRes.Precio)
            .Add(PVP2_Proporcion_2, zModTipos.TipoRes.Precio)
            .Add(PVP3_Proporcion_2, zModTipos.TipoRes.Precio)
            .Add(PVP4_Proporcion_2, zModTipos.TipoRes.Precio)
            .Add(PVP5_Proporcion_2, zModTipos.TipoRes.Precio)
            .Add(PLU_Descontar_Proporcion_2)

            'PROPORCION. En principio no especificamos la longitud maxima porque en la misma restriccion definimos una 3ª
            .Add(Activar_Proporcion_3)
            ' Proportion 3 follows exactly the same nine-control layout as proportion 2.
            .Add(Cantidad_Descontar_Proporcion_3, zModTipos.TipoRes.Unidades)
            .Add(Descripcion_Proporcion_3)
            .Add(PVP1_Proporcion_3, zModTipos.TipoRes.Precio)
            .Add(PVP2_Proporcion_3, zModTipos.TipoRes.Precio)
            .Add(PVP3_Proporcion_3, zModTipos.TipoRes.Precio)
            .Add(PVP4_Proporcion_3, zModTipos.TipoRes.Precio)
            .Add(PVP5_Proporcion_3, zModTipos.TipoRes.Precio)
            .Add(PLU_Descontar_Proporcion_3)

            'PROPORCION. En principio no especificamos la longitud maxima porque en la misma restriccion definimos una 4ª
            .Add(Activar_Proporcion_4)
            .Add(Cantidad_Descontar_Proporcion_4, zModTipos.TipoRes.Unidades)
            .Add(Descripcion_Proporcion_4)
            .Add(PVP1_Proporcion_4, zModTipos.TipoRes.Precio)
            .Add(PVP2_Proporcion_4, zModTipos.TipoRes.Precio)
            .Add(PVP3_Proporcion_4, zModTipos.TipoRes.Precio)
            .Add(PVP4_Proporcion_4, zModTipos.TipoRes.Precio)
            .Add(PVP5_Proporcion_4, zModTipos.TipoRes.Precio)
            .Add(PLU_Descontar_Proporcion_4)

            'PROPORCION. En principio no especificamos la longitud maxima porque en la misma restriccion definimos una 5ª
            .Add(Activar_Proporcion_5)
            .Add(Cantidad_Descontar_Proporcion_5, zModTipos.TipoRes.Unidades)
            .Add(Descripcion_Proporcion_5)
            .Add(PVP1_Proporcion_5, zModTipos.TipoRes.Precio)
            .Add(PVP2_Proporcion_5, zModTipos.TipoRes.Precio)
            .Add(PVP3_Proporcion_5, zModTipos.TipoRes.Precio)
            .Add(PVP4_Proporcion_5, zModTipos.TipoRes.Precio)
            .Add(PVP5_Proporcion_5, zModTipos.TipoRes.Precio)
            .Add(PLU_Descontar_Proporcion_5)

            'PROPORCION. En principio no especificamos la longitud maxima porque en la misma restriccion definimos una 6ª
            .Add(Activar_Proporcion_6)
            ' Proportion 6 also follows the nine-control layout, with only the suffix changed.
            .Add(Cantidad_Descontar_Proporcion_6, zModTipos.TipoRes.Unidades)
            .Add(Descripcion_Proporcion_6)
            .Add(PVP1_Proporcion_6, zModTipos.TipoRes.Precio)
            .Add(PVP2_Proporcion_6, zModTipos.TipoRes.Precio)
            .Add(PVP3_Proporcion_6, zModTipos.TipoRes.Precio)
            .Add(PVP4_Proporcion_6, zModTipos.TipoRes.Precio)
            .Add(PVP5_Proporcion_6, zModTipos.TipoRes.Precio)
            .Add(PLU_Descontar_Proporcion_6)

            'PROPORCION. En principio no especificamos la longitud maxima porque en la misma restriccion definimos una 7ª
            .Add(Activar_Proporcion_7)
            .Add(Cantidad_Descontar_Proporcion_7, zModTipos.TipoRes.Unidades)
            .Add(Descripcion_Proporcion_7)
            .Add(PVP1_Proporcion_7, zModTipos.TipoRes.Precio)
            .Add(PVP2_Proporcion_7, zModTipos.TipoRes.Precio)
            .Add(PVP3_Proporcion_7, zModTipos.TipoRes.Precio)
            .Add(PVP4_Proporcion_7, zModTipos.TipoRes.Precio)
            .Add(PVP5_Proporcion_7, zModTipos.TipoRes.Precio)
            .Add(PLU_Descontar_Proporcion_7)

            'PROPORCION. En principio no especificamos la longitud maxima porque en la misma restriccion definimos una 8ª
            .Add(Activar_Proporcion_8)
            .Add(Cantidad_Descontar_Proporcion_8, zModTipos.TipoRes.Unidades)
            .Add(Descripcion_Proporcion_8)
            .Add(PVP1_Proporcion_8, zModTipos.TipoRes.Precio)
            .Add(PVP2_Proporcion_8, zModTipos.TipoRes.Precio)
            .Add(PVP3_Proporcion_8, zModTipos.TipoRes.Precio)
            .Add(PVP4_Proporcion_8, zModTipos.TipoRes.Precio)
            .Add(PVP5_Proporcion_8, zModTipos.TipoRes.Precio)
            .Add(PLU_Descontar_Proporcion_8)

            'PROPORCION. En principio no especificamos la longitud maxima porque en la misma restriccion definimos una 9ª
            .Add(Activar_Proporcion_9)
            ' This is the last proportion block; the suffixes run from 2 to 9 without gaps.
            .Add(Cantidad_Descontar_Proporcion_9, zModTipos.TipoRes.Unidades)
            .Add(Descripcion_Proporcion_9)
            .Add(PVP1_Proporcion_9, zModTipos.TipoRes.Precio)
            .Add(PVP2_Proporcion_9, zModTipos.TipoRes.Precio)
            .Add(PVP3_Proporcion_9, zModTipos.TipoRes.Precio)
            .Add(PVP4_Proporcion_9, zModTipos.TipoRes.Precio)
            .Add(PVP5_Proporcion_9, zModTipos.TipoRes.Precio)
            .Add(PLU_Descontar_Proporcion_9)

            'Aplicar Dto Art En Proporciones.
            .Add(AplicarDtosDelArticuloEn_Proporciones)

            'COMBINABLE. En principio no especificamos la longitud maxima porque en la misma restriccion definimos una 1ª
            .Add(Combinable)
            ' The combinable section registers a description, then five base prices and five
            ' auxiliary prices, all with the Precio kind and suffixed 1 to 5.
            .Add(Descripcion_Combinado)
            .Add(Precio_Base_Combinado_1, zModTipos.TipoRes.Precio)
            .Add(Precio_Base_Combinado_2, zModTipos.TipoRes.Precio)
            .Add(Precio_Base_Combinado_3, zModTipos.TipoRes.Precio)
            .Add(Precio_Base_Combinado_4, zModTipos.TipoRes.Precio)
            .Add(Precio_Base_Combinado_5, zModTipos.TipoRes.Precio)
            .Add(Precio_Aux_Combinado_1, zModTipos.TipoRes.Precio)
            .Add(Precio_Aux_Combinado_2, zModTipos.TipoRes.Precio)
            .Add(Precio_Aux_Combinado_3, zModTipos.TipoRes.Precio)
            .Add(Precio_Aux_Combinado_4, zModTipos.TipoRes.Precio)
            .Add(Precio_Aux_Combinado_5, zModTipos.TipoRes.Precio)
            .Add(Obligatoriedad_Combinado, , 3) 'por defecto en el cliente es 'aplica si viene un modif del grupo 11'
            .Add(Activar_Siempre_Combinado)
            ' The association type defaults to 1. The department and maxi-screen association
            ' controls after it get no default.
            .Add(Tipo_Asociacion_Combinado, , 1)
            .Add(Depto_Asoc_Combinado)
            .Add(Maxipantalla_Asoc_Combinado)
            .Add(AplicarDtosDelArticuloEn_Combinados)

            'PUNTOS
            .Add(Articulo_Con_Puntos)
            .Add(Puntos_Extras, , , RestPuntos)
            ' The amount threshold for earning points uses the plain Precio kind, unlike the three
            ' points counts around it, which take RestPuntos.
            .Add(Puntos_Por_Cada_X_Importe, zModTipos.TipoRes.Precio)
            .Add(Puntos_Regalar_Y_Puntos, , , RestPuntos)
            .Add(Articulo_Regalo)
            .Add(Puntos_Necesarios_Art_Regalo, , , RestPuntos)

            'SEGUNDO PRECIO POR DEPARTAMENTO
            .Add(SDO_Por_Cada_Unidad)
            ' All second-price-by-department controls are registered plainly, with no kind,
            ' default or restriction.
            .Add(SDO_Aplicar_x_Unidades)
            .Add(SDO_Tipo_Aplicar)
            .Add(SDO_Depar_Aplicar)
            .Add(SDO_Plu_Aplicar)
            .Add(SDO_Tipo_Precio_Aplicar)
            .Add(SDO_Desc_Texto_Oferta)

            'INTERFAZ
            .Add(Activar_Coste_Manual_En_Ventas)
            ' Coste_Manual is registered without a kind, unlike the priced offer fields that
            ' follow it.
            .Add(Coste_Manual)
            ' Both offer dates use the FechaCorta kind with zSQL.FechaMinima as their default, so
            ' start and end share one default value.
            .Add(Fecha_Inicial_Oferta, zModTipos.TipoRes.FechaCorta, zSQL.FechaMinima)
            .Add(Fecha_Final_Oferta, zModTipos.TipoRes.FechaCorta, zSQL.FechaMinima)
            .Add(Prefijo_Texto_Oferta)
            .Add(Tipo_Oferta_Activa)
            .Add(Oferta1_Precio, zModTipos.TipoRes.Precio)
            .Add(Oferta1_Dto, zModTipos.TipoRes.Porcentaje)
            ' In offer type 2, the every-X-units and gift-units fields are Unidades, while the
            ' gift PLU and gift department are Entero.
            .Add(Oferta2_Cada_x_Uds, zModTipos.TipoRes.Unidades)
            .Add(Oferta2_x_Uds_Regalo, zModTipos.TipoRes.Unidades)
            .Add(Oferta2_Plu_Regalo, zModTipos.TipoRes.Entero)
            .Add(Oferta2_Dep_Regalo, zModTipos.TipoRes.Entero)
            .Add(Oferta2_Descrip_Regalo)
            ' In offer type 3, the first and following unit counts are Unidades and both prices
            ' are Precio. The price-type selector for the first units is registered plainly.
            .Add(Oferta3_Primeras_x_Uds, zModTipos.TipoRes.Unidades)
            .Add(Oferta3_TipoPrecio_Primeras)
            .Add(Oferta3_Precio_Primeras, zModTipos.TipoRes.Precio)
            .Add(Oferta3_Siguientes_x_Uds, zModTipos.TipoRes.Unidades)
            .Add(Oferta3_Precio_Siguientes, zModTipos.TipoRes.Precio)
            ' Offer type 4 registers one unit count as Unidades and one price as Precio.
            .Add(Oferta4_Cada_x_Uds, zModTipos.TipoRes.Unidades)
            .Add(Oferta4_Precio, zModTipos.TipoRes.Precio)
            ' Offer type 5 is a four-tier table. Each tier registers from-units and to-units as
            ' Unidades, a price as Precio and a discount as Porcentaje, with suffixes 1 to 4.
            .Add(Oferta5_Desde_x_Uds_1, zModTipos.TipoRes.Unidades)
            .Add(Oferta5_Hasta_x_Uds_1, zModTipos.TipoRes.Unidades)
            .Add(Oferta5_Precio_1, zModTipos.TipoRes.Precio)
            .Add(Oferta5_Descuento_1, zModTipos.TipoRes.Porcentaje)
            .Add(Oferta5_Desde_x_Uds_2, zModTipos.TipoRes.Unidades)
            .Add(Oferta5_Hasta_x_Uds_2, zModTipos.TipoRes.Unidades)
            .Add(Oferta5_Precio_2, zModTipos.TipoRes.Precio)
            .Add(Oferta5_Descuento_2, zModTipos.TipoRes.Porcentaje)
            .Add(Oferta5_Desde_x_Uds_3, zModTipos.TipoRes.Unidades)
            .Add(Oferta5_Hasta_x_Uds_3, zModTipos.TipoRes.Unidades)
            .Add(Oferta5_Precio_3, zModTipos.TipoRes.Precio)
            .Add(Oferta5_Descuento_3, zModTipos.TipoRes.Porcentaje)
            .Add(Oferta5_Desde_x_Uds_4, zModTipos.TipoRes.Unidades)
            .Add(Oferta5_Hasta_x_Uds_4, zModTipos.TipoRes.Unidades)
            .Add(Oferta5_Precio_4, zModTipos.TipoRes.Precio)
            .Add(Oferta5_Descuento_4, zModTipos.TipoRes.Porcentaje)

            ' In the final gift-offer group, the option and description are plain, the gift count
            ' and units are Unidades, and HosGiftAmountEditor is Entero.
            .Add(HosOfferOption)
            .Add(GiftCountEditor, zModTipos.TipoRes.Unidades)
            .Add(GiftUnitsEditor, zModTipos.TipoRes.Unidades)
            .Add(HosGiftAmountEditor, zModTipos.TipoRes.Entero)
            .Add(GiftDescriptionEditor)


        End With
    End Sub


End Class
