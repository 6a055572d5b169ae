' Translates article and order data between the program's DataSet rows and the web-link exchange
' types, in both directions. For articles, a DataSet article row is copied to and from the export
' type, a profile record is laid over an internal list record, an internal list record is copied
' to the export type, and an internal list record becomes an e-commerce record whose sale block is
' priced from one chosen price level. For orders, incoming web-link orders and single order items
' become Comanda objects, and an Order2 becomes an outgoing Order or MultichannelOrder. The class
' keeps no state: every method reads its arguments and either fills the object passed in or
' returns a new one, so the calls can come in any order. The one link between methods is the JSON
' in OrderItemTypeMetaInfo, which ToMultichannelOrder writes for menu, fast-food and pack lines
' and ToComandaLinea reads back using the same three types.
Imports BrabeRo
Imports Newtonsoft.Json

''' <summary>
''' Has no fields, so each method works only on its arguments and one instance can serve any number
''' of conversions. The Subs fill the object passed as their second argument. The Functions return a
''' new object, but ToComandaFromOrder and ToComandaLinea can also write back into the order or item
''' they read.
''' </summary>
Public Class ArticleOrderMapper
    'Carga en los dataset el objeto que le pasemos del tipo X (SIEMPRE)
    'O actualiza el que hay ya cargado
#Region " Métodos para intercambiar Datos entre PLUs-artículos 'Webservices', Weblinks y Encriptados "

    ''' <summary>
    ''' Fills the export record slu from the article row dr, field by field, overwriting what slu
    ''' held except where a fallback is coded. Three description lookups and the VAT percentage are
    ''' resolved first from the row's codes, so slu receives both each code and its text.
    ''' MapExportToArticle runs the other way, but the two are not mirrors: codes travel back, while
    ''' looked-up descriptions and the percentage do not.
    ''' </summary>
    Public Sub MapArticleToExport(ByVal dr As CapaDatos.DsArticulos.ArticulosRow, ByVal slu As BrabeRo.WebLink_Comandos_InOut.ExportArticleListDataType)
        ' A Nothing row or target makes the call a no-op. Nothing is thrown and slu stays as it
        ' was, and the Sub gives the caller no signal that it skipped the work.
        If dr Is Nothing OrElse slu Is Nothing Then Exit Sub

        With dr
            ' The sales department description is fetched for any code, zero included, while the
            ' associated department and maxi-screen lookups below run only for non-zero codes.
            ' These values are computed before the inner With because inside it the leading dot
            ' addresses slu, not dr.
            Dim Descripcion_DeptoVentas As String = DepartmentLookup.ObtenerDescripcion(.Cod_Depto_Venta, False)
            Dim Descripcion_Depto_Asociado As String = ""
            ' Zero means no associated department, so the description stays an empty string and no
            ' lookup happens. For example, Codigo_Depto_Asoc_Combinado = 0 gives
            ' CombinedDepartmentAssocDescription = "", while 12 gives whatever DepartmentLookup
            ' returns for 12.
            If .Codigo_Depto_Asoc_Combinado <> 0 Then
                Descripcion_Depto_Asociado = DepartmentLookup.ObtenerDescripcion(.Codigo_Depto_Asoc_Combinado, False)
            End If

            Dim Descripcion_Maxipantalla_Asociada As String = ""
            If .Codigo_Maxipantalla_Asoc_Combinado <> 0 Then
                Descripcion_Maxipantalla_Asociada = MaxiPantallas.ObtenerDescripcion(.Codigo_Maxipantalla_Asoc_Combinado, False)
            End If
            ' The percentage is taken from the sale VAT code, whatever the variable name says. It
            ' is written to TAVPer next to TAVCode, so readers of the export record get both
            ' without a lookup of their own.
            Dim Porcentaje_IVA_DeptoVentas As Decimal = TaxCalculator.Obtener_Porcentaje_TAV(.Codigo_IVA_Venta)

            With slu
                'Datos básicos del artículo
                .ArtCode = Convert.ToInt64(dr.Codigo)
                .ArtDescription = dr.Descripcion
                .Price1 = dr.PVP1
                .Price2 = dr.PVP2
                .Price3 = dr.PVP3
                .Price4 = dr.PVP4
                .Price5 = dr.PVP5
                .Dct1 = dr.Dto1
                .Dct2 = dr.Dto2
                .Dct3 = dr.Dto3
                .Dct4 = dr.Dto4
                .Dct5 = dr.Dto5

                'Datos no volcado en los ficheros de texto
                .DeptCode = CType(dr.Cod_Depto_Venta, Integer)
                .DeptDescription = Descripcion_DeptoVentas
                .TAVCode = Convert.ToInt32(dr.Codigo_IVA_Venta)
                .TAVPer = Porcentaje_IVA_DeptoVentas

                .GraphDescrip1 = dr.Descripcion_Graf_Lin_1
                .GraphDescrip2 = dr.Descripcion_Graf_Lin_2
                .GraphDescrip3 = dr.Descripcion_Graf_Lin_3
                .AuxPrinters = dr.Impresora_Aux
                .PriceConfirmation = dr.Es_Confirmacion_Precio
                .Commissionable = dr.Es_Comisionable

                .FreeDescription = dr.Es_Descripcion_Libre
                .ModifiablePrice = dr.Precio_Modificable
                .DontPrintTicketValue0 = dr.Es_No_Imprimir_Ticket_Si_Cero
                .Weight = dr.Es_Peso
                .DontNotifyUnitsPrice0 = dr.Es_No_Avisar_Si_Precio_O_Uds_Cero
                .NotifyModifyPriceUnits = dr.Es_Avisar_Modific_Precio_Peso
                .TwoForOne = dr.Es_Articulo_Dos_Por_Uno

                .MenuDish = dr.Es_PlatoDeMenu
                .WebArticle = dr.Articulo_Web

                ' Profile IDs for comments and supplements are exported separately for the POS and
                ' for self-ordering. MapExportToArticle writes none of these four back, and none
                ' of the menu, fast-food and pack IDs below, so an update through the export
                ' record leaves them unchanged in the row.
                .POS_CommentsProfileID = dr.Codigo_Perfil_Comentario
                .POS_SupplementsProfileID = dr.CodigoAsocPerfilSuplementos
                .SelfOrdering_CommentsProfileID = dr.PerfilComentarios_Jalsavelnda
                .SelfOrdering_SupplementsProfileID = dr.PerfilSuplementos_Jalsavelnda

                ' Fallback chain: the row's extended description wins, then whatever slu already
                ' held, then an empty string. For example, a row value of Nothing with slu holding
                ' "Old" keeps "Old", and Nothing on both sides gives "".
                .ExtendedArtDescription = If(If(dr.Descripcion_Ampliada, slu.ExtendedArtDescription), "")

                .POS_MenuID = dr.CodigoAsocMenu
                .POS_FastfoodID = dr.CodigoAsocFastFood
                .POS_PackID = dr.CodigoAsocPack
                .Is_Inventoriable = dr.Es_Inventariable

                ' Cleared on every mapping so that a reused export record does not carry error
                ' text from an earlier validation into this result.
                .ErrorMessage = "" 'Campo que se utilizara para devolver los posibles errores producidos en las diferentes validaciones del API.

                ' The purchase VAT code travels as a plain Integer with no percentage beside it,
                ' unlike the sale code above.
                .BuyTAVCode = CInt(dr.Cod_IVA_Compra)

                .IsCombinable = dr.Es_Combinable

                .CombinedDescription = dr.Descripcion_Combinado
                .CombBasePrice1 = dr.Precio_Base_Combinado_1
                .CombBasePrice2 = dr.Precio_Base_Combinado_2
                .CombBasePrice3 = dr.Precio_Base_Combinado_3
                .CombBasePrice4 = dr.Precio_Base_Combinado_4
                .CombBasePrice5 = dr.Precio_Base_Combinado_5
                .CombAuxPrice1 = dr.Precio_Aux_Combinado_1
                .CombAuxPrice2 = dr.Precio_Aux_Combinado_2
                .CombAuxPrice3 = dr.Precio_Aux_Combinado_3
                .CombAuxPrice4 = dr.Precio_Aux_Combinado_4
                .CombAuxPrice5 = dr.Precio_Aux_Combinado_5
                .ActivateAlwaysCombined = dr.Es_Activar_Siempre_Combinado
                .MandatoryCombined = CInt(dr.Obligatoriedad_Combinado)
                .CombinedAssocType = CInt(dr.Tipo_Asociacion_Combinado)
                ' The associated department and maxi-screen codes are paired with the descriptions
                ' resolved before the inner With, so a zero code arrives with an empty
                ' description.
                .CombinedDepartmentAssoc = CInt(dr.Codigo_Depto_Asoc_Combinado)
                .CombinedDepartmentAssocDescription = Descripcion_Depto_Asociado
                .CombinedMaxiscreenAssoc = CInt(dr.Codigo_Maxipantalla_Asoc_Combinado)
                .CombinedMaxiscreenAssocDescription = Descripcion_Maxipantalla_Asociada
                .ApplyDiscountsInComb = dr.AplicarDtosDelArticuloEn_Combinados

                .Proportion1Description = dr.Descripcion_Proporcion_1
                .Proportion2Active = dr.Es_Activar_Proporcion_2
                .Proportion3Active = dr.Es_Activar_Proporcion_3
                .Proportion4Active = dr.Es_Activar_Proporcion_4
                .Proportion5Active = dr.Es_Activar_Proporcion_5
                .Proportion6Active = dr.Es_Activar_Proporcion_6
                .Proportion7Active = dr.Es_Activar_Proporcion_7
                .Proportion8Active = dr.Es_Activar_Proporcion_8
                .Proportion9Active = dr.Es_Activar_Proporcion_9

                ' Proportion 1 carries only a description. Proportions 2 to 9 each carry an active
                ' flag, an amount to deduct, a description, five prices and a PLU to deduct, and
                ' these are mapped in blocks, one field at a time across all eight proportions.
                .Proportion2Amount = dr.Cantidad_Descontar_Proporcion_2
                .Proportion3Amount = dr.Cantidad_Descontar_Proporcion_3
                .Proportion4Amount = dr.Cantidad_Descontar_Proporcion_4
                .Proportion5Amount = dr.Cantidad_Descontar_Proporcion_5
                .Proportion6Amount = dr.Cantidad_Descontar_Proporcion_6
                .Proportion7Amount = dr.Cantidad_Descontar_Proporcion_7
                .Proportion8Amount = dr.Cantidad_Descontar_Proporcion_8
                .Proportion9Amount = dr.Cantidad_Descontar_Proporcion_9

                .Proportion2Description = dr.Descripcion_Proporcion_2
                .Proportion3Description = dr.Descripcion_Proporcion_3
                .Proportion4Description = dr.Descripcion_Proporcion_4
                .Proportion5Description = dr.Descripcion_Proporcion_5
                .Proportion6Description = dr.Descripcion_Proporcion_6
                .Proportion7Description = dr.Descripcion_Proporcion_7
                .Proportion8Description = dr.Descripcion_Proporcion_8
                .Proportion9Description = dr.Descripcion_Proporcion_9

                .Proportion2Price1 = dr.PVP1_Proporcion_2
                .Proportion3Price1 = dr.PVP1_Proporcion_3
                .Proportion4Price1 = dr.PVP1_Proporcion_4
                .Proportion5Price1 = dr.PVP1_Proporcion_5
                .Proportion6Price1 = dr.PVP1_Proporcion_6
                .Proportion7Price1 = dr.PVP1_Proporcion_7
                .Proportion8Price1 = dr.PVP1_Proporcion_8
                .Proportion9Price1 = dr.PVP1_Proporcion_9

                .Proportion2Price2 = dr.PVP2_Proporcion_2
                .Proportion3Price2 = dr.PVP2_Proporcion_3
                .Proportion4Price2 = dr.PVP2_Proporcion_4
                .Proportion5Price2 = dr.PVP2_Proporcion_5
                .Proportion6Price2 = dr.PVP2_Proporcion_6
                .Proportion7Price2 = dr.PVP2_Proporcion_7
                .Proportion8Price2 = dr.PVP2_Proporcion_8
                .Proportion9Price2 = dr.PVP2_Proporcion_9

                .Proportion2Price3 = dr.PVP3_Proporcion_2
                .Proportion3Price3 = dr.PVP3_Proporcion_3
                .Proportion4Price3 = dr.PVP3_Proporcion_4
                .Proportion5Price3 = dr.PVP3_Proporcion_5
                .Proportion6Price3 = dr.PVP3_Proporcion_6
                .Proportion7Price3 = dr.PVP3_Proporcion_7
                .Proportion8Price3 = dr.PVP3_Proporcion_8
                .Proportion9Price3 = dr.PVP3_Proporcion_9

                .Proportion2Price4 = dr.PVP4_Proporcion_2
                .Proportion3Price4 = dr.PVP4_Proporcion_3
                .Proportion4Price4 = dr.PVP4_Proporcion_4
                .Proportion5Price4 = dr.PVP4_Proporcion_5
                .Proportion6Price4 = dr.PVP4_Proporcion_6
                .Proportion7Price4 = dr.PVP4_Proporcion_7
                .Proportion8Price4 = dr.PVP4_Proporcion_8
                .Proportion9Price4 = dr.PVP4_Proporcion_9

                .Proportion2Price5 = dr.PVP5_Proporcion_2
                .Proportion3Price5 = dr.PVP5_Proporcion_3
                .Proportion4Price5 = dr.PVP5_Proporcion_4
                .Proportion5Price5 = dr.PVP5_Proporcion_5
                .Proportion6Price5 = dr.PVP5_Proporcion_6
                .Proportion7Price5 = dr.PVP5_Proporcion_7
                .Proportion8Price5 = dr.PVP5_Proporcion_8
                .Proportion9Price5 = dr.PVP5_Proporcion_9

                ' Each PLU to deduct is converted with CType to Int64, the type the export record
                ' holds for it.
                .Proportion2PluDiscount = CType(dr.PLU_Descontar_Proporcion_2, Int64)
                .Proportion3PluDiscount = CType(dr.PLU_Descontar_Proporcion_3, Int64)
                .Proportion4PluDiscount = CType(dr.PLU_Descontar_Proporcion_4, Int64)
                .Proportion5PluDiscount = CType(dr.PLU_Descontar_Proporcion_5, Int64)
                .Proportion6PluDiscount = CType(dr.PLU_Descontar_Proporcion_6, Int64)
                .Proportion7PluDiscount = CType(dr.PLU_Descontar_Proporcion_7, Int64)
                .Proportion8PluDiscount = CType(dr.PLU_Descontar_Proporcion_8, Int64)
                .Proportion9PluDiscount = CType(dr.PLU_Descontar_Proporcion_9, Int64)

                .ApplyDiscountsInProp = dr.AplicarDtosDelArticuloEn_Proporciones

                ' Written unconditionally here. On the way back, MapExportToArticle treats this
                ' field as nullable and keeps the row's value when the export side has none.
                .NotAllowedAsInvitation = dr.NO_VenderComoInvitacion
            End With
        End With
    End Sub

    ''' <summary>
    ''' Writes the export record slu back into the article row dr. ArtCode is never read, so the
    ''' row's key is untouched, and DeptDescription and TAVPer are ignored because the row keeps
    ''' only codes. Besides copying, it sets three more descriptions and the sellable flag, and it
    ''' turns Nothing into "" for several text fields.
    ''' </summary>
    Public Sub MapExportToArticle(ByVal dr As CapaDatos.DsArticulos.ArticulosRow, ByVal slu As BrabeRo.WebLink_Comandos_InOut.ExportArticleListDataType)
        If dr Is Nothing OrElse slu Is Nothing Then Exit Sub

        With dr
            'Datos básicos del artículo
            .Descripcion = slu.ArtDescription
            .PVP1 = slu.Price1
            .PVP2 = slu.Price2
            .PVP3 = slu.Price3
            .PVP4 = slu.Price4
            .PVP5 = slu.Price5

            .Dto1 = slu.Dct1
            .Dto2 = slu.Dct2
            .Dto3 = slu.Dct3
            .Dto4 = slu.Dct4
            .Dto5 = slu.Dct5

            'Datos no volcado en los ficheros de texto
            .Cod_Depto_Venta = slu.DeptCode
            .Codigo_IVA_Venta = slu.TAVCode

            .Descripcion_Graf_Lin_1 = slu.GraphDescrip1
            .Descripcion_Graf_Lin_2 = slu.GraphDescrip2
            .Descripcion_Graf_Lin_3 = slu.GraphDescrip3
            .Impresora_Aux = slu.AuxPrinters
            .Es_Confirmacion_Precio = slu.PriceConfirmation
            .Es_Comisionable = slu.Commissionable

            .Es_Descripcion_Libre = slu.FreeDescription
            .Precio_Modificable = slu.ModifiablePrice
            .Es_No_Imprimir_Ticket_Si_Cero = slu.DontPrintTicketValue0
            .Es_Peso = slu.Weight
            .Es_No_Avisar_Si_Precio_O_Uds_Cero = slu.DontNotifyUnitsPrice0
            .Es_Avisar_Modific_Precio_Peso = slu.NotifyModifyPriceUnits
            .Es_Articulo_Dos_Por_Uno = slu.TwoForOne

            .Es_PlatoDeMenu = slu.MenuDish
            .Articulo_Web = slu.WebArticle

            ' Ticket, display and kitchen descriptions are all overwritten with the main
            ' description. Any distinct text in those three columns is replaced on every update
            ' through this method, and MapArticleToExport does not export them.
            .Descripcion_Ticket = slu.ArtDescription
            .Descripcion_Display = slu.ArtDescription
            .Descripcion_Cocina = slu.ArtDescription
            ' Every article written through this method becomes sellable, whatever the row held
            ' before.
            .Es_Vendible = True

            ' The same fallback chain as in MapArticleToExport, but from the other side: the
            ' incoming value wins, then the row's current value, then "". A Nothing from the
            ' export record therefore leaves the stored extended description in place.
            .Descripcion_Ampliada = If(If(slu.ExtendedArtDescription, .Descripcion_Ampliada), "")
            .Es_Inventariable = slu.Is_Inventoriable

            ' The purchase VAT code is stored as given. It is not checked against existing VAT
            ' codes here.
            .Cod_IVA_Compra = slu.BuyTAVCode

            .Es_Combinable = slu.IsCombinable

            ' Nothing becomes "" for the combined description, so a missing value clears the
            ' stored text instead of keeping it.
            .Descripcion_Combinado = If(slu.CombinedDescription, "")
            .Precio_Base_Combinado_1 = slu.CombBasePrice1
            .Precio_Base_Combinado_2 = slu.CombBasePrice2
            .Precio_Base_Combinado_3 = slu.CombBasePrice3
            .Precio_Base_Combinado_4 = slu.CombBasePrice4
            .Precio_Base_Combinado_5 = slu.CombBasePrice5
            .Precio_Aux_Combinado_1 = slu.CombAuxPrice1
            .Precio_Aux_Combinado_2 = slu.CombAuxPrice2
            .Precio_Aux_Combinado_3 = slu.CombAuxPrice3
            .Precio_Aux_Combinado_4 = slu.CombAuxPrice4
            .Precio_Aux_Combinado_5 = slu.CombAuxPrice5
            .Es_Activar_Siempre_Combinado = slu.ActivateAlwaysCombined
            .Obligatoriedad_Combinado = slu.MandatoryCombined
            .Tipo_Asociacion_Combinado = slu.CombinedAssocType
            .Codigo_Depto_Asoc_Combinado = slu.CombinedDepartmentAssoc
            .Codigo_Maxipantalla_Asoc_Combinado = slu.CombinedMaxiscreenAssoc
            .AplicarDtosDelArticuloEn_Combinados = slu.ApplyDiscountsInComb

            ' Every proportion description follows the same Nothing-to-empty rule, so descriptions
            ' 1 to 9 are cleared, not kept, when the export record omits them.
            .Descripcion_Proporcion_1 = If(slu.Proportion1Description, "")
            .Es_Activar_Proporcion_2 = slu.Proportion2Active
            .Es_Activar_Proporcion_3 = slu.Proportion3Active
            .Es_Activar_Proporcion_4 = slu.Proportion4Active
            .Es_Activar_Proporcion_5 = slu.Proportion5Active
            .Es_Activar_Proporcion_6 = slu.Proportion6Active
            .Es_Activar_Proporcion_7 = slu.Proportion7Active
            .Es_Activar_Proporcion_8 = slu.Proportion8Active
            .Es_Activar_Proporcion_9 = slu.Proportion9Active

            .Cantidad_Descontar_Proporcion_2 = slu.Proportion2Amount
            .Cantidad_Descontar_Proporcion_3 = slu.Proportion3Amount
            .Cantidad_Descontar_Proporcion_4 = slu.Proportion4Amount
            .Cantidad_Descontar_Proporcion_5 = slu.Proportion5Amount
            .Cantidad_Descontar_Proporcion_6 = slu.Proportion6Amount
            .Cantidad_Descontar_Proporcion_7 = slu.Proportion7Amount
            .Cantidad_Descontar_Proporcion_8 = slu.Proportion8Amount
            .Cantidad_Descontar_Proporcion_9 = slu.Proportion9Amount

            .Descripcion_Proporcion_2 = If(slu.Proportion2Description, "")
            .Descripcion_Proporcion_3 = If(slu.Proportion3Description, "")
            .Descripcion_Proporcion_4 = If(slu.Proportion4Description, "")
            .Descripcion_Proporcion_5 = If(slu.Proportion5Description, "")
            .Descripcion_Proporcion_6 = If(slu.Proportion6Description, "")
            .Descripcion_Proporcion_7 = If(slu.Proportion7Description, "")
            .Descripcion_Proporcion_8 = If(slu.Proportion8Description, "")
            .Descripcion_Proporcion_9 = If(slu.Proportion9Description, "")

            .PVP1_Proporcion_2 = slu.Proportion2Price1
            .PVP1_Proporcion_3 = slu.Proportion3Price1
            .PVP1_Proporcion_4 = slu.Proportion4Price1
            .PVP1_Proporcion_5 = slu.Proportion5Price1
            .PVP1_Proporcion_6 = slu.Proportion6Price1
            .PVP1_Proporcion_7 = slu.Proportion7Price1
            .PVP1_Proporcion_8 = slu.Proportion8Price1
            .PVP1_Proporcion_9 = slu.Proportion9Price1

            .PVP2_Proporcion_2 = slu.Proportion2Price2
            .PVP2_Proporcion_3 = slu.Proportion3Price2
            .PVP2_Proporcion_4 = slu.Proportion4Price2
            .PVP2_Proporcion_5 = slu.Proportion5Price2
            .PVP2_Proporcion_6 = slu.Proportion6Price2
            .PVP2_Proporcion_7 = slu.Proportion7Price2
            .PVP2_Proporcion_8 = slu.Proportion8Price2
            .PVP2_Proporcion_9 = slu.Proportion9Price2

            .PVP3_Proporcion_2 = slu.Proportion2Price3
            .PVP3_Proporcion_3 = slu.Proportion3Price3
            .PVP3_Proporcion_4 = slu.Proportion4Price3
            .PVP3_Proporcion_5 = slu.Proportion5Price3
            .PVP3_Proporcion_6 = slu.Proportion6Price3
            .PVP3_Proporcion_7 = slu.Proportion7Price3
            .PVP3_Proporcion_8 = slu.Proportion8Price3
            .PVP3_Proporcion_9 = slu.Proportion9Price3

            .PVP4_Proporcion_2 = slu.Proportion2Price4
            .PVP4_Proporcion_3 = slu.Proportion3Price4
            .PVP4_Proporcion_4 = slu.Proportion4Price4
            .PVP4_Proporcion_5 = slu.Proportion5Price4
            .PVP4_Proporcion_6 = slu.Proportion6Price4
            .PVP4_Proporcion_7 = slu.Proportion7Price4
            .PVP4_Proporcion_8 = slu.Proportion8Price4
            .PVP4_Proporcion_9 = slu.Proportion9Price4

            .PVP5_Proporcion_2 = slu.Proportion2Price5
            .PVP5_Proporcion_3 = slu.Proportion3Price5
            .PVP5_Proporcion_4 = slu.Proportion4Price5
            .PVP5_Proporcion_5 = slu.Proportion5Price5
            .PVP5_Proporcion_6 = slu.Proportion6Price5
            .PVP5_Proporcion_7 = slu.Proportion7Price5
            .PVP5_Proporcion_8 = slu.Proportion8Price5
            .PVP5_Proporcion_9 = slu.Proportion9Price5

            .PLU_Descontar_Proporcion_2 = slu.Proportion2PluDiscount
            .PLU_Descontar_Proporcion_3 = slu.Proportion3PluDiscount
            .PLU_Descontar_Proporcion_4 = slu.Proportion4PluDiscount
            .PLU_Descontar_Proporcion_5 = slu.Proportion5PluDiscount
            .PLU_Descontar_Proporcion_6 = slu.Proportion6PluDiscount
            .PLU_Descontar_Proporcion_7 = slu.Proportion7PluDiscount
            .PLU_Descontar_Proporcion_8 = slu.Proportion8PluDiscount
            .PLU_Descontar_Proporcion_9 = slu.Proportion9PluDiscount

            .AplicarDtosDelArticuloEn_Proporciones = slu.ApplyDiscountsInProp

            'Se supone que cuando venga del API los datos en los que no hay valor visto, vendrán NULLS.
            'Cuando NULL, lo que debe hacer es no machacar el valor actual en el fichero de artículos.
            .NO_VenderComoInvitacion = slu.NotAllowedAsInvitation.GetValueOrDefault(.NO_VenderComoInvitacion)

        End With
    End Sub

    ''' <summary>
    ''' Copies a profile's article settings onto an internal list record: prices, discounts, VAT,
    ''' print and behaviour flags, sale prices, and combined and proportion data. ArtCode,
    ''' department, extended description, the self-ordering profiles, POS supplements profile,
    ''' inventory, menu-dish and web flags, and the menu, fast-food and pack IDs are not touched, so
    ''' slu keeps those values.
    ''' </summary>
    Public Sub CopyProfileArticleToList(ByVal dr As LantaZa.WebLink_ComandosEncriptados_InOut.InternalProfileArticlesDataType, ByVal slu As LantaZa.WebLink_ComandosEncriptados_InOut.InternalArticleListDataType)
        ' A Nothing argument returns before any field is written. Otherwise every listed field is
        ' overwritten, even with Nothing or zero values taken from the profile.
        If dr Is Nothing OrElse slu Is Nothing Then Exit Sub

        With dr
            'Datos básicos del artículo
            slu.ArtDescription = dr.ArtDescription
            slu.Price1 = dr.Price1
            slu.Price2 = dr.Price2
            slu.Price3 = dr.Price3
            slu.Price4 = dr.Price4
            slu.Price5 = dr.Price5

            slu.Dct1 = dr.Dct1
            slu.Dct2 = dr.Dct2
            slu.Dct3 = dr.Dct3
            slu.Dct4 = dr.Dct4
            slu.Dct5 = dr.Dct5

            'Datos no volcado en los ficheros de texto
            slu.TAVCode = dr.TAVCode
            slu.TAVPer = dr.TAVPer

            slu.GraphDescrip1 = dr.GraphDescrip1
            slu.GraphDescrip2 = dr.GraphDescrip2
            slu.GraphDescrip3 = dr.GraphDescrip3
            slu.AuxPrinters = dr.AuxPrinters
            slu.PriceConfirmation = dr.PriceConfirmation
            slu.Commissionable = dr.Commissionable

            slu.FreeDescription = dr.FreeDescription
            slu.ModifiablePrice = dr.ModifiablePrice
            slu.DontPrintTicketValue0 = dr.DontPrintTicketValue0
            slu.Weight = dr.Weight
            slu.DontNotifyUnitsPrice0 = dr.DontNotifyUnitsPrice0
            slu.NotifyModifyPriceUnits = dr.NotifyModifyPriceUnits
            slu.TwoForOne = dr.TwoForOne

            ' Only the POS comments profile comes from the profile. The POS supplements profile
            ' and both self-ordering profiles keep their list values.
            slu.POS_CommentsProfileID = dr.POS_CommentsProfileID

            ' The sale-price block (three sale prices, their discounts, Apply_SAC_Prices and
            ' OnSale) is copied only by this method. CopyListToExport and ToEcommerceArticle do
            ' not carry these fields on.
            slu.SalePrice1 = dr.SalePrice1
            slu.SalePrice2 = dr.SalePrice2
            slu.SalePrice3 = dr.SalePrice3
            slu.DctSalePrice1 = dr.DctSalePrice1
            slu.DctSalePrice2 = dr.DctSalePrice2
            slu.DctSalePrice3 = dr.DctSalePrice3
            slu.Apply_SAC_Prices = dr.Apply_SAC_Prices
            slu.OnSale = dr.OnSale

            slu.IsCombinable = dr.IsCombinable

            slu.CombinedDescription = dr.CombinedDescription
            slu.CombBasePrice1 = dr.CombBasePrice1
            slu.CombBasePrice2 = dr.CombBasePrice2
            slu.CombBasePrice3 = dr.CombBasePrice3
            slu.CombBasePrice4 = dr.CombBasePrice4
            slu.CombBasePrice5 = dr.CombBasePrice5
            slu.CombAuxPrice1 = dr.CombAuxPrice1
            slu.CombAuxPrice2 = dr.CombAuxPrice2
            slu.CombAuxPrice3 = dr.CombAuxPrice3
            slu.CombAuxPrice4 = dr.CombAuxPrice4
            slu.CombAuxPrice5 = dr.CombAuxPrice5
            slu.ActivateAlwaysCombined = dr.ActivateAlwaysCombined
            slu.MandatoryCombined = dr.MandatoryCombined
            slu.CombinedAssocType = dr.CombinedAssocType
            slu.CombinedDepartmentAssoc = dr.CombinedDepartmentAssoc
            slu.CombinedDepartmentAssocDescription = dr.CombinedDepartmentAssocDescription
            slu.CombinedMaxiscreenAssoc = dr.CombinedMaxiscreenAssoc
            slu.CombinedMaxiscreenAssocDescription = dr.CombinedMaxiscreenAssocDescription
            slu.ApplyDiscountsInComb = dr.ApplyDiscountsInComb

            slu.Proportion1Description = dr.Proportion1Description
            slu.Proportion2Active = dr.Proportion2Active
            slu.Proportion3Active = dr.Proportion3Active
            slu.Proportion4Active = dr.Proportion4Active
            slu.Proportion5Active = dr.Proportion5Active
            slu.Proportion6Active = dr.Proportion6Active
            slu.Proportion7Active = dr.Proportion7Active
            slu.Proportion8Active = dr.Proportion8Active
            slu.Proportion9Active = dr.Proportion9Active

            slu.Proportion2Amount = dr.Proportion2Amount
            slu.Proportion3Amount = dr.Proportion3Amount
            slu.Proportion4Amount = dr.Proportion4Amount
            slu.Proportion5Amount = dr.Proportion5Amount
            slu.Proportion6Amount = dr.Proportion6Amount
            slu.Proportion7Amount = dr.Proportion7Amount
            slu.Proportion8Amount = dr.Proportion8Amount
            slu.Proportion9Amount = dr.Proportion9Amount

            slu.Proportion2Description = dr.Proportion2Description
            slu.Proportion3Description = dr.Proportion3Description
            slu.Proportion4Description = dr.Proportion4Description
            slu.Proportion5Description = dr.Proportion5Description
            slu.Proportion6Description = dr.Proportion6Description
            slu.Proportion7Description = dr.Proportion7Description
            slu.Proportion8Description = dr.Proportion8Description
            slu.Proportion9Description = dr.Proportion9Description

            slu.Proportion2Price1 = dr.Proportion2Price1
            slu.Proportion3Price1 = dr.Proportion3Price1
            slu.Proportion4Price1 = dr.Proportion4Price1
            slu.Proportion5Price1 = dr.Proportion5Price1
            slu.Proportion6Price1 = dr.Proportion6Price1
            slu.Proportion7Price1 = dr.Proportion7Price1
            slu.Proportion8Price1 = dr.Proportion8Price1
            slu.Proportion9Price1 = dr.Proportion9Price1

            slu.Proportion2Price2 = dr.Proportion2Price2
            slu.Proportion3Price2 = dr.Proportion3Price2
            slu.Proportion4Price2 = dr.Proportion4Price2
            slu.Proportion5Price2 = dr.Proportion5Price2
            slu.Proportion6Price2 = dr.Proportion6Price2
            slu.Proportion7Price2 = dr.Proportion7Price2
            slu.Proportion8Price2 = dr.Proportion8Price2
            slu.Proportion9Price2 = dr.Proportion9Price2

            slu.Proportion2Price3 = dr.Proportion2Price3
            slu.Proportion3Price3 = dr.Proportion3Price3
            slu.Proportion4Price3 = dr.Proportion4Price3
            slu.Proportion5Price3 = dr.Proportion5Price3
            slu.Proportion6Price3 = dr.Proportion6Price3
            slu.Proportion7Price3 = dr.Proportion7Price3
            slu.Proportion8Price3 = dr.Proportion8Price3
            slu.Proportion9Price3 = dr.Proportion9Price3

            slu.Proportion2Price4 = dr.Proportion2Price4
            slu.Proportion3Price4 = dr.Proportion3Price4
            slu.Proportion4Price4 = dr.Proportion4Price4
            slu.Proportion5Price4 = dr.Proportion5Price4
            slu.Proportion6Price4 = dr.Proportion6Price4
            slu.Proportion7Price4 = dr.Proportion7Price4
            slu.Proportion8Price4 = dr.Proportion8Price4
            slu.Proportion9Price4 = dr.Proportion9Price4

            slu.Proportion2Price5 = dr.Proportion2Price5
            slu.Proportion3Price5 = dr.Proportion3Price5
            slu.Proportion4Price5 = dr.Proportion4Price5
            slu.Proportion5Price5 = dr.Proportion5Price5
            slu.Proportion6Price5 = dr.Proportion6Price5
            slu.Proportion7Price5 = dr.Proportion7Price5
            slu.Proportion8Price5 = dr.Proportion8Price5
            slu.Proportion9Price5 = dr.Proportion9Price5

            slu.Proportion2PluDiscount = dr.Proportion2PluDiscount
            slu.Proportion3PluDiscount = dr.Proportion3PluDiscount
            slu.Proportion4PluDiscount = dr.Proportion4PluDiscount
            slu.Proportion5PluDiscount = dr.Proportion5PluDiscount
            slu.Proportion6PluDiscount = dr.Proportion6PluDiscount
            slu.Proportion7PluDiscount = dr.Proportion7PluDiscount
            slu.Proportion8PluDiscount = dr.Proportion8PluDiscount
            slu.Proportion9PluDiscount = dr.Proportion9PluDiscount

            slu.ApplyDiscountsInProp = dr.ApplyDiscountsInProp

            slu.NotAllowedAsInvitation = dr.NotAllowedAsInvitation
        End With
    End Sub

    ''' <summary>
    ''' Copies an internal list record dr into the export record slu. It covers identity,
    ''' department, VAT, flags, POS and self-ordering IDs, and combined and proportion data.
    ''' BuyTAVCode, the sale-price block and ErrorMessage are not written and keep their previous
    ''' values in slu. A Nothing argument makes it return without writing anything.
    ''' </summary>
    Public Sub CopyListToExport(ByVal dr As LantaZa.WebLink_ComandosEncriptados_InOut.InternalArticleListDataType, ByVal slu As BrabeRo.WebLink_Comandos_InOut.ExportArticleListDataType)
        If dr Is Nothing OrElse slu Is Nothing Then Exit Sub

        With slu
            'Datos básicos del artículo
            .ArtCode = dr.ArtCode
            .ArtDescription = dr.ArtDescription

            .AuxPrinters = dr.AuxPrinters
            .Commissionable = dr.Commissionable
            .Dct1 = dr.Dct1
            .Dct2 = dr.Dct2
            .Dct3 = dr.Dct3
            .Dct4 = dr.Dct4
            .Dct5 = dr.Dct5

            .DeptCode = dr.DeptCode
            .DeptDescription = dr.DeptDescription

            .DontNotifyUnitsPrice0 = dr.DontNotifyUnitsPrice0
            .DontPrintTicketValue0 = dr.DontPrintTicketValue0
            ' The same fallback as elsewhere applies here: the list value, then slu's current
            ' text, then "". Every other field is overwritten even when the source holds Nothing.
            .ExtendedArtDescription = If(If(dr.ExtendedArtDescription, .ExtendedArtDescription), "")
            .FreeDescription = dr.FreeDescription
            .GraphDescrip1 = dr.GraphDescrip1
            .GraphDescrip2 = dr.GraphDescrip2
            .GraphDescrip3 = dr.GraphDescrip3

            .Is_Inventoriable = dr.Is_Inventoriable

            .MenuDish = dr.MenuDish

            .ModifiablePrice = dr.ModifiablePrice

            .NotifyModifyPriceUnits = dr.NotifyModifyPriceUnits

            .POS_CommentsProfileID = dr.POS_CommentsProfileID
            .POS_FastfoodID = dr.POS_FastfoodID
            .POS_MenuID = dr.POS_MenuID
            .POS_PackID = dr.POS_PackID
            .POS_SupplementsProfileID = dr.POS_SupplementsProfileID
            .Price1 = dr.Price1
            .Price2 = dr.Price2
            .Price3 = dr.Price3
            .Price4 = dr.Price4
            .Price5 = dr.Price5
            .PriceConfirmation = dr.PriceConfirmation

            .SelfOrdering_CommentsProfileID = dr.SelfOrdering_CommentsProfileID
            .SelfOrdering_SupplementsProfileID = dr.SelfOrdering_SupplementsProfileID

            ' TAVPer is copied from the list record, not recomputed from TAVCode, so the export
            ' record carries whatever code and percentage pair the list record held.
            .TAVCode = dr.TAVCode
            .TAVPer = dr.TAVPer

            .TwoForOne = dr.TwoForOne

            .WebArticle = dr.WebArticle
            .Weight = dr.Weight

            .IsCombinable = dr.IsCombinable

            .CombinedDescription = dr.CombinedDescription
            .CombBasePrice1 = dr.CombBasePrice1
            .CombBasePrice2 = dr.CombBasePrice2
            .CombBasePrice3 = dr.CombBasePrice3
            .CombBasePrice4 = dr.CombBasePrice4
            .CombBasePrice5 = dr.CombBasePrice5
            .CombAuxPrice1 = dr.CombAuxPrice1
            .CombAuxPrice2 = dr.CombAuxPrice2
            .CombAuxPrice3 = dr.CombAuxPrice3
            .CombAuxPrice4 = dr.CombAuxPrice4
            .CombAuxPrice5 = dr.CombAuxPrice5
            .ActivateAlwaysCombined = dr.ActivateAlwaysCombined
            .MandatoryCombined = dr.MandatoryCombined
            .CombinedAssocType = dr.CombinedAssocType
            .CombinedDepartmentAssoc = dr.CombinedDepartmentAssoc
            .CombinedDepartmentAssocDescription = dr.CombinedDepartmentAssocDescription
            .CombinedMaxiscreenAssoc = dr.CombinedMaxiscreenAssoc
            .CombinedMaxiscreenAssocDescription = dr.CombinedMaxiscreenAssocDescription
            .ApplyDiscountsInComb = dr.ApplyDiscountsInComb

            .Proportion1Description = dr.Proportion1Description
            .Proportion2Active = dr.Proportion2Active
            .Proportion3Active = dr.Proportion3Active
            .Proportion4Active = dr.Proportion4Active
            .Proportion5Active = dr.Proportion5Active
            .Proportion6Active = dr.Proportion6Active
            .Proportion7Active = dr.Proportion7Active
            .Proportion8Active = dr.Proportion8Active
            .Proportion9Active = dr.Proportion9Active

            .Proportion2Amount = dr.Proportion2Amount
            .Proportion3Amount = dr.Proportion3Amount
            .Proportion4Amount = dr.Proportion4Amount
            .Proportion5Amount = dr.Proportion5Amount
            .Proportion6Amount = dr.Proportion6Amount
            .Proportion7Amount = dr.Proportion7Amount
            .Proportion8Amount = dr.Proportion8Amount
            .Proportion9Amount = dr.Proportion9Amount

            .Proportion2Description = dr.Proportion2Description
            .Proportion3Description = dr.Proportion3Description
            .Proportion4Description = dr.Proportion4Description
            .Proportion5Description = dr.Proportion5Description
            .Proportion6Description = dr.Proportion6Description
            .Proportion7Description = dr.Proportion7Description
            .Proportion8Description = dr.Proportion8Description
            .Proportion9Description = dr.Proportion9Description

            .Proportion2Price1 = dr.Proportion2Price1
            .Proportion3Price1 = dr.Proportion3Price1
            .Proportion4Price1 = dr.Proportion4Price1
            .Proportion5Price1 = dr.Proportion5Price1
            .Proportion6Price1 = dr.Proportion6Price1
            .Proportion7Price1 = dr.Proportion7Price1
            .Proportion8Price1 = dr.Proportion8Price1
            .Proportion9Price1 = dr.Proportion9Price1

            .Proportion2Price2 = dr.Proportion2Price2
            .Proportion3Price2 = dr.Proportion3Price2
            .Proportion4Price2 = dr.Proportion4Price2
            .Proportion5Price2 = dr.Proportion5Price2
            .Proportion6Price2 = dr.Proportion6Price2
            .Proportion7Price2 = dr.Proportion7Price2
            .Proportion8Price2 = dr.Proportion8Price2
            .Proportion9Price2 = dr.Proportion9Price2

            .Proportion2Price3 = dr.Proportion2Price3
            .Proportion3Price3 = dr.Proportion3Price3
            .Proportion4Price3 = dr.Proportion4Price3
            .Proportion5Price3 = dr.Proportion5Price3
            .Proportion6Price3 = dr.Proportion6Price3
            .Proportion7Price3 = dr.Proportion7Price3
            .Proportion8Price3 = dr.Proportion8Price3
            .Proportion9Price3 = dr.Proportion9Price3

            .Proportion2Price4 = dr.Proportion2Price4
            .Proportion3Price4 = dr.Proportion3Price4
            .Proportion4Price4 = dr.Proportion4Price4
            .Proportion5Price4 = dr.Proportion5Price4
            .Proportion6Price4 = dr.Proportion6Price4
            .Proportion7Price4 = dr.Proportion7Price4
            .Proportion8Price4 = dr.Proportion8Price4
            .Proportion9Price4 = dr.Proportion9Price4

            .Proportion2Price5 = dr.Proportion2Price5
            .Proportion3Price5 = dr.Proportion3Price5
            .Proportion4Price5 = dr.Proportion4Price5
            .Proportion5Price5 = dr.Proportion5Price5
            .Proportion6Price5 = dr.Proportion6Price5
            .Proportion7Price5 = dr.Proportion7Price5
            .Proportion8Price5 = dr.Proportion8Price5
            .Proportion9Price5 = dr.Proportion9Price5

            .Proportion2PluDiscount = dr.Proportion2PluDiscount
            .Proportion3PluDiscount = dr.Proportion3PluDiscount
            .Proportion4PluDiscount = dr.Proportion4PluDiscount
            .Proportion5PluDiscount = dr.Proportion5PluDiscount
            .Proportion6PluDiscount = dr.Proportion6PluDiscount
            .Proportion7PluDiscount = dr.Proportion7PluDiscount
            .Proportion8PluDiscount = dr.Proportion8PluDiscount
            .Proportion9PluDiscount = dr.Proportion9PluDiscount

            .ApplyDiscountsInProp = dr.ApplyDiscountsInProp

            .NotAllowedAsInvitation = dr.NotAllowedAsInvitation

        End With
    End Sub

    ''' <summary>
    ''' Método similar al estándar que copia los datos de weblink al formato encriptado, pero incluyendo un par de campos adicionales correspondientes al precio a aplicar en función del PLU Release y los campos calculados necesarios para el Ecommerce.
    ''' </summary>
    ''' <param name="drPlu">Datos a volcar</param>
    ''' <param name="priceType">Precio plu release a aplicar</param>
    ''' <returns>Objeto de comunicación para API con datos externos</returns>
    Friend Function ToEcommerceArticle(ByVal drPlu As LantaZa.WebLink_ComandosEncriptados_InOut.InternalArticleListDataType, ByVal priceType As WebLink_Enums.ArticlePriceType) As WebLink_Comandos_InOut.EccommerceArticleListDataType
        ' There is no Nothing check here: drPlu must be set, or the first read throws. The result
        ' is a new object on every call, so nothing from a previous call carries over.
        Dim slu As New WebLink_Comandos_InOut.EccommerceArticleListDataType
        With slu
            'Datos básicos del artículo
            .ArtCode = drPlu.ArtCode
            .ArtDescription = drPlu.ArtDescription

            .AuxPrinters = drPlu.AuxPrinters
            .Commissionable = drPlu.Commissionable

            .DeptCode = drPlu.DeptCode
            .DeptDescription = drPlu.DeptDescription

            .DontNotifyUnitsPrice0 = drPlu.DontNotifyUnitsPrice0
            .DontPrintTicketValue0 = drPlu.DontPrintTicketValue0
            .FreeDescription = drPlu.FreeDescription
            .GraphDescrip1 = drPlu.GraphDescrip1
            .GraphDescrip2 = drPlu.GraphDescrip2
            .GraphDescrip3 = drPlu.GraphDescrip3

            .MenuDish = drPlu.MenuDish

            .ModifiablePrice = drPlu.ModifiablePrice

            .NotifyModifyPriceUnits = drPlu.NotifyModifyPriceUnits

            .POS_CommentsProfileID = drPlu.POS_CommentsProfileID
            .POS_SupplementsProfileID = drPlu.POS_SupplementsProfileID
            .PriceConfirmation = drPlu.PriceConfirmation

            .SelfOrdering_CommentsProfileID = drPlu.SelfOrdering_CommentsProfileID
            .SelfOrdering_SupplementsProfileID = drPlu.SelfOrdering_SupplementsProfileID

            .TAVCode = drPlu.TAVCode
            .TAVPer = drPlu.TAVPer

            .TwoForOne = drPlu.TwoForOne

            .WebArticle = drPlu.WebArticle
            .Weight = drPlu.Weight

            'Campos adicionales Ecommerce
            .Alergenos = New List(Of BrabeRo.WebLink_Comandos_InOut.AlergenoDataType)
            ' slu is freshly created, so the middle fallback only sees what its constructor left
            ' there, and the Alergenos list set just above stays empty in this method.
            .ExtendedArtDescription = If(If(drPlu.ExtendedArtDescription, .ExtendedArtDescription), "")

            .POS_MenuID = drPlu.POS_MenuID
            .POS_FastfoodID = drPlu.POS_FastfoodID
            .POS_PackID = drPlu.POS_PackID

            'Este segundo es sólo de proporciones
            .SaleInfo = New WebLink_Comandos_InOut.Article_SaleInfo


            ' SaleInfo, created just above, is filled only after this With block ends. From here
            ' on the proportion data mirrors CopyListToExport, with a looked-up description added
            ' for each PLU to deduct.
            .Proportion1Description = drPlu.Proportion1Description
            .Proportion2Active = drPlu.Proportion2Active
            .Proportion3Active = drPlu.Proportion3Active
            .Proportion4Active = drPlu.Proportion4Active
            .Proportion5Active = drPlu.Proportion5Active
            .Proportion6Active = drPlu.Proportion6Active
            .Proportion7Active = drPlu.Proportion7Active
            .Proportion8Active = drPlu.Proportion8Active
            .Proportion9Active = drPlu.Proportion9Active

            .Proportion2Amount = drPlu.Proportion2Amount
            .Proportion3Amount = drPlu.Proportion3Amount
            .Proportion4Amount = drPlu.Proportion4Amount
            .Proportion5Amount = drPlu.Proportion5Amount
            .Proportion6Amount = drPlu.Proportion6Amount
            .Proportion7Amount = drPlu.Proportion7Amount
            .Proportion8Amount = drPlu.Proportion8Amount
            .Proportion9Amount = drPlu.Proportion9Amount

            .Proportion2Description = drPlu.Proportion2Description
            .Proportion3Description = drPlu.Proportion3Description
            .Proportion4Description = drPlu.Proportion4Description
            .Proportion5Description = drPlu.Proportion5Description
            .Proportion6Description = drPlu.Proportion6Description
            .Proportion7Description = drPlu.Proportion7Description
            .Proportion8Description = drPlu.Proportion8Description
            .Proportion9Description = drPlu.Proportion9Description

            .Proportion2Price1 = drPlu.Proportion2Price1
            .Proportion3Price1 = drPlu.Proportion3Price1
            .Proportion4Price1 = drPlu.Proportion4Price1
            .Proportion5Price1 = drPlu.Proportion5Price1
            .Proportion6Price1 = drPlu.Proportion6Price1
            .Proportion7Price1 = drPlu.Proportion7Price1
            .Proportion8Price1 = drPlu.Proportion8Price1
            .Proportion9Price1 = drPlu.Proportion9Price1

            .Proportion2Price2 = drPlu.Proportion2Price2
            .Proportion3Price2 = drPlu.Proportion3Price2
            .Proportion4Price2 = drPlu.Proportion4Price2
            .Proportion5Price2 = drPlu.Proportion5Price2
            .Proportion6Price2 = drPlu.Proportion6Price2
            .Proportion7Price2 = drPlu.Proportion7Price2
            .Proportion8Price2 = drPlu.Proportion8Price2
            .Proportion9Price2 = drPlu.Proportion9Price2

            .Proportion2Price3 = drPlu.Proportion2Price3
            .Proportion3Price3 = drPlu.Proportion3Price3
            .Proportion4Price3 = drPlu.Proportion4Price3
            .Proportion5Price3 = drPlu.Proportion5Price3
            .Proportion6Price3 = drPlu.Proportion6Price3
            .Proportion7Price3 = drPlu.Proportion7Price3
            .Proportion8Price3 = drPlu.Proportion8Price3
            .Proportion9Price3 = drPlu.Proportion9Price3

            .Proportion2Price4 = drPlu.Proportion2Price4
            .Proportion3Price4 = drPlu.Proportion3Price4
            .Proportion4Price4 = drPlu.Proportion4Price4
            .Proportion5Price4 = drPlu.Proportion5Price4
            .Proportion6Price4 = drPlu.Proportion6Price4
            .Proportion7Price4 = drPlu.Proportion7Price4
            .Proportion8Price4 = drPlu.Proportion8Price4
            .Proportion9Price4 = drPlu.Proportion9Price4

            .Proportion2Price5 = drPlu.Proportion2Price5
            .Proportion3Price5 = drPlu.Proportion3Price5
            .Proportion4Price5 = drPlu.Proportion4Price5
            .Proportion5Price5 = drPlu.Proportion5Price5
            .Proportion6Price5 = drPlu.Proportion6Price5
            .Proportion7Price5 = drPlu.Proportion7Price5
            .Proportion8Price5 = drPlu.Proportion8Price5
            .Proportion9Price5 = drPlu.Proportion9Price5

            .Proportion2PluDiscount = drPlu.Proportion2PluDiscount
            ' Each of the eight proportion PLUs gets its description from
            ' ArticuloMantenimiento.ObtenerDescripcionPLU, whether that proportion is active or
            ' not, so one article triggers eight lookups.
            .Proportion2PluDiscountDescription = ArticuloMantenimiento.ObtenerDescripcionPLU(drPlu.Proportion2PluDiscount)
            .Proportion3PluDiscount = drPlu.Proportion3PluDiscount
            .Proportion3PluDiscountDescription = ArticuloMantenimiento.ObtenerDescripcionPLU(drPlu.Proportion3PluDiscount)
            .Proportion4PluDiscount = drPlu.Proportion4PluDiscount
            .Proportion4PluDiscountDescription = ArticuloMantenimiento.ObtenerDescripcionPLU(drPlu.Proportion4PluDiscount)
            .Proportion5PluDiscount = drPlu.Proportion5PluDiscount
            .Proportion5PluDiscountDescription = ArticuloMantenimiento.ObtenerDescripcionPLU(drPlu.Proportion5PluDiscount)
            .Proportion6PluDiscount = drPlu.Proportion6PluDiscount
            .Proportion6PluDiscountDescription = ArticuloMantenimiento.ObtenerDescripcionPLU(drPlu.Proportion6PluDiscount)
            .Proportion7PluDiscount = drPlu.Proportion7PluDiscount
            .Proportion7PluDiscountDescription = ArticuloMantenimiento.ObtenerDescripcionPLU(drPlu.Proportion7PluDiscount)
            .Proportion8PluDiscount = drPlu.Proportion8PluDiscount
            .Proportion8PluDiscountDescription = ArticuloMantenimiento.ObtenerDescripcionPLU(drPlu.Proportion8PluDiscount)
            .Proportion9PluDiscount = drPlu.Proportion9PluDiscount
            .Proportion9PluDiscountDescription = ArticuloMantenimiento.ObtenerDescripcionPLU(drPlu.Proportion9PluDiscount)

            .ApplyDiscountsInProp = drPlu.ApplyDiscountsInProp


        End With

        'Actualizar precios
        With slu.SaleInfo
            'inicializar precios 
            .CurrentStock = 0
            ' Stock and the sale-price fields start at zero. No later line in this method sets
            ' CurrentStock, SaleDiscount, SalePrice or SalePriceWithDiscount, so they reach the
            ' caller as zero.
            .OnSale = False
            .SaleDiscount = 0
            .SalePrice = 0
            .SalePriceWithDiscount = 0

            'Asignar precio a aplicar en función del precio a usar
            Select Case priceType
                ' priceType picks one of the five price levels and its matching discount, and the
                ' price is passed through FPrecioParaTotal. There is no Case Else, so any other
                ' value leaves Price and Discount as the new SaleInfo had them, and the arithmetic
                ' below runs on those.
                Case WebLink_Enums.ArticlePriceType.Price1
                    .Price = CapaUtil.zDecimales.FPrecioParaTotal(drPlu.Price1)
                    .Discount = drPlu.Dct1
                Case WebLink_Enums.ArticlePriceType.Price2
                    .Price = CapaUtil.zDecimales.FPrecioParaTotal(drPlu.Price2)
                    .Discount = drPlu.Dct2
                Case WebLink_Enums.ArticlePriceType.Price3
                    .Price = CapaUtil.zDecimales.FPrecioParaTotal(drPlu.Price3)
                    .Discount = drPlu.Dct3
                Case WebLink_Enums.ArticlePriceType.Price4
                    .Price = CapaUtil.zDecimales.FPrecioParaTotal(drPlu.Price4)
                    .Discount = drPlu.Dct4
                Case WebLink_Enums.ArticlePriceType.Price5
                    .Price = CapaUtil.zDecimales.FPrecioParaTotal(drPlu.Price5)
                    .Discount = drPlu.Dct5
            End Select
            ' Discount is applied as a percentage. For example, Price 10 and Discount 15 give 10 -
            ' 10 * 15 / 100 = 8.5 before FPrecioParaTotal. Discount 0 gives back Price unchanged.
            .PriceWithDiscount = CapaUtil.zDecimales.FPrecioParaTotal(.Price - (.Price * .Discount / 100))


            'Valdrá siempre en precio en principio
            .PriceToApply = CapaUtil.zRutinas.Max(.Price, .SalePrice, .PriceWithDiscount, .SalePriceWithDiscount)
            ' PriceToApply ends as the undiscounted Price of the chosen level. A discount shows up
            ' only through SalePriceToApply below.
            .PriceToApply = .Price

            .SalePriceToApply = 0
            ' SalePriceToApply is set only when the discount lowers the price. With 10 and 8.5 it
            ' becomes 8.5. With no discount it stays 0, and a negative Discount raises
            ' PriceWithDiscount above Price, which also leaves it 0.
            If .PriceWithDiscount < .Price Then .SalePriceToApply = .PriceWithDiscount

            ' OnSale follows SalePriceToApply, so the 8.5 example is on sale. A 100 percent
            ' discount gives PriceWithDiscount 0, so SalePriceToApply stays 0 and OnSale is False.
            If .SalePriceToApply > 0 Then
                .OnSale = True
            Else
                .OnSale = False
            End If
        End With

        Return slu
    End Function


    ''' <summary>
    ''' Builds a Comanda from an incoming web-link Order: the header values, an optional customer,
    ''' one line for each non-Nothing item with its comments and supplements, and the payments. A
    ''' Nothing order returns Nothing. Menu, fast-food and pack contents stay empty containers here,
    ''' because only ToComandaLinea decodes OrderItemTypeMetaInfo, and excludeNotPaid affects only
    ''' how payment states are mapped.
    ''' </summary>
    Public Function ToComandaFromOrder(ByVal pdr As BrabeRo.WebLink_Comandos_InOut.Order, ByVal excludeNotPaid As Boolean) As CapaDatosProcesos.InterfacesComanda.Comanda
        If pdr Is Nothing Then Return Nothing

        ' A missing execution time is written back into pdr as the minimum date's short date text.
        ' This changes the caller's Order, and it gives the parse below a string to read.
        If pdr.ExecutionTime Is Nothing Then pdr.ExecutionTime = CapaUtil.zSQL.FechaMinima.ToShortDateString
        ' TotalBultos starts at 0, Observaciones turns Nothing into "", and a Nothing
        ' AlreadyInvoiced becomes False through GetValueOrDefault.
        Dim cd As New CapaDatosProcesos.InterfacesComanda.Comanda With
            {
                .Tipo = pdr.Type,
                .Salon = pdr.RoomNumber,
                .Mesa = pdr.TableNumber,
                .Terminal = pdr.PosId,
                .Recargo = pdr.Surcharge,
                .RecargoPct = pdr.SurchargePct,
                .Dto = pdr.Discount,
                .DtoPct = pdr.DiscountPct,
                .DtoPorcentaje = pdr.DiscountPercentage,
                .DtoImporte = pdr.DiscountAmount,
                .RecargoPorcentaje = pdr.SurchargePercentage,
                .RecargoImporte = pdr.SurchargeAmount,
                .Propina = pdr.Tip,
                .SumarPropina = pdr.AddTip,
                .TotalComanda = pdr.Total,
                .TotalBultos = 0,
                .Codigo = pdr.OrderId,
                .Observaciones = If(pdr.Comments, ""),
                .YaFacturada = pdr.AlreadyInvoiced.GetValueOrDefault
                }

        ' Text that Date.TryParse cannot read in the current culture falls back to the minimum
        ' date instead of failing the conversion.
        If Not Date.TryParse(pdr.ExecutionTime, cd.HoraEjecucion) Then cd.HoraEjecucion = CapaUtil.zSQL.FechaMinima
        ' This keeps HoraEjecucion from ever being earlier than CapaUtil.zSQL.FechaMinima.
        If cd.HoraEjecucion < CapaUtil.zSQL.FechaMinima Then cd.HoraEjecucion = CapaUtil.zSQL.FechaMinima
        ' The conversion to local time runs after the clamp, so the clamp compares the parsed
        ' value, not its local form.
        cd.HoraEjecucion = cd.HoraEjecucion.ToLocalTime

        ' Marketplace code and name are set to empty, and the preparation time to the minimum
        ' date. Nothing from pdr is read for these fields.
        cd.CodigoEnMarketplace = ""
        cd.CodigoMarket = 0
        cd.NombreMarket = ""
        cd.HoraPreparacion = CapaUtil.zSQL.FechaMinima

        If pdr.Customer IsNot Nothing Then
            cd.Cliente = New CapaDatosProcesos.InterfacesComanda.ComandaClienteGenerico With
            {
                .Codigo = pdr.Customer.Id,
                .Nombre = If(pdr.Customer.Name, ""),
                .DireccionCalle = If(pdr.Customer.AddressStreet, ""),
                .DireccionNumero = If(pdr.Customer.AddressNumber, ""),
                .CodigoPostal = If(pdr.Customer.ZipCode, ""),
                .Localidad = If(pdr.Customer.City, ""),
                .Provincia = If(pdr.Customer.Region, ""),
                .Pais = If(pdr.Customer.Country, ""),
                .TelefonoFijo = If(pdr.Customer.LandlineNumber, ""),
                .TelefonoMovil = If(pdr.Customer.MobileNumber, ""),
                .Email = If(pdr.Customer.Email, ""),
                .CIF = If(pdr.Customer.TaxId, ""),
                .TipoDocumento = pdr.Customer.TaxType,
                .PaisResidencia = pdr.Customer.CountryCode
                }


            ' The document type follows the tax ID. With a CIF present, a type of 0 becomes 1 and
            ' any other type is kept, and with no CIF the type is forced to 0. For example, a
            ' non-empty CIF with TaxType 0 gives 1, with TaxType 3 stays 3, and an empty CIF with
            ' TaxType 3 gives 0.
            If Not cd.Cliente.CIF = "" Then
                If cd.Cliente.TipoDocumento = 0 Then cd.Cliente.TipoDocumento = 1
            Else
                cd.Cliente.TipoDocumento = 0
            End If
        Else
            ' Without a customer, Cliente is set to Nothing, so code that reads the Comanda must
            ' handle an order with no customer.
            cd.Cliente = Nothing
        End If

        'CARGAMOS LA TABLA LINEAS
        '------------------------
        cd.Lineas = New List(Of CapaDatosProcesos.InterfacesComanda.ComandaLinea)

        ' pdr.Items must not be Nothing, since it is looped without a check. Nothing entries
        ' inside the list are skipped, and pdr.Payments further down may be Nothing.
        For Each wLin As BrabeRo.WebLink_Comandos_InOut.OrderItem In pdr.Items
            If wLin IsNot Nothing Then
                ' LineNumber takes the item's Lin, or 0 when it has none. Every nested collection
                ' is created empty so later code can add to it without checks, and in this method
                ' Menu, Fastfood and Pack stay empty whatever the item's type.
                Dim ln As New CapaDatosProcesos.InterfacesComanda.ComandaLinea With
                {
                .LineNumber = wLin.Lin.GetValueOrDefault,
                .Codigo = wLin.Id,
                .Descripcion = If(wLin.Name, ""),
                .Unidades = wLin.Units,
                .Precio = wLin.Price,
                .Suplemento = wLin.Supplement,
                .Dto = wLin.Discount,
                .DtoPct = wLin.DiscountPct,
                .DtoPorcentaje = wLin.DiscountPercentage,
                .DtoImporte = wLin.DiscountAmount,
                .TotalLinea = wLin.Total,
                .IVA = wLin.VatPct,
                .Invitation = wLin.Invitation,
                .NumeroProporcion = wLin.ProportionNumber,
                .Comentarios = New List(Of CapaDatosProcesos.InterfacesComanda.ComandaComentario),
                .Suplementos = New List(Of CapaDatosProcesos.InterfacesComanda.ComandaSuplemento),
                .Menu = New CapaDatosProcesos.InterfacesComanda.ComandaMenu With
                        {
                        .Platos = New List(Of CapaDatosProcesos.InterfacesComanda.ComandaMenu_Plato)
                        },
                .Fastfood = New CapaDatosProcesos.InterfacesComanda.ComandaFastFood With
                        {
                        .IngredientesFijos = New List(Of CapaDatosProcesos.InterfacesComanda.ComandaFastfood_Ingrediente),
                        .IngredientesVariables = New List(Of CapaDatosProcesos.InterfacesComanda.ComandaFastfood_Ingrediente)
                        },
                .Pack = New CapaDatosProcesos.InterfacesComanda.ComandaPack With
                        {
                        .Lineas = New List(Of CapaDatosProcesos.InterfacesComanda.ComandaPack_Linea)
                        }
                }

                ' Comments and supplements may be Nothing on the item. Each non-Nothing entry
                ' becomes a child object, with a Nothing name turned into "".
                If wLin.Comments IsNot Nothing Then
                    For Each wComentario As BrabeRo.WebLink_Comandos_InOut.OrderItemComment In wLin.Comments
                        If wComentario IsNot Nothing Then
                            Dim comentario = New CapaDatosProcesos.InterfacesComanda.ComandaComentario With
                                    {
                                        .Codigo = wComentario.Id,
                                        .Descripcion = If(wComentario.Name, ""),
                                        .Unidades = wComentario.Units
                                    }
                            ln.Comentarios.Add(comentario)
                        End If
                    Next
                End If

                If wLin.Supplements IsNot Nothing Then
                    For Each wSuplemento As BrabeRo.WebLink_Comandos_InOut.OrderItemSupplement In wLin.Supplements
                        If wSuplemento IsNot Nothing Then
                            Dim sup = New CapaDatosProcesos.InterfacesComanda.ComandaSuplemento With
                                    {
                                        .Codigo = wSuplemento.Id,
                                        .Descripcion = If(wSuplemento.Name, ""),
                                        .Unidades = wSuplemento.Units,
                                        .Precio = wSuplemento.Price,
                                        .TotalLinea = wSuplemento.Total,
                                        .Comentarios = New List(Of CapaDatosProcesos.InterfacesComanda.ComandaComentario)
                                    }
                            ' Supplement comments stay under their supplement and are not merged
                            ' into the line's comments, so the nesting of the web-link item is
                            ' kept.
                            If wSuplemento.Comments IsNot Nothing Then
                                For Each wComentario As BrabeRo.WebLink_Comandos_InOut.OrderItemComment In wSuplemento.Comments
                                    If wComentario IsNot Nothing Then
                                        Dim comentario = New CapaDatosProcesos.InterfacesComanda.ComandaComentario With
                                                {
                                                    .Codigo = wComentario.Id,
                                                    .Descripcion = If(wComentario.Name, ""),
                                                    .Unidades = wComentario.Units
                                                }
                                        sup.Comentarios.Add(comentario)
                                    End If
                                Next
                            End If

                            ln.Suplementos.Add(sup)
                        End If
                    Next
                End If

                ' Size and colour codes are kept only for size-and-colour lines. Other lines get 0, and their
                ' OnSale is left unset.
                If wLin.OrderItemType = WebLink_Enums.EnumOrderItemType.SizeAndColor Then
                    ' Negative size and colour codes are set to 0 on wLin itself, so the caller's
                    ' OrderItem is changed before the values are copied.
                    If wLin.TyC_D1 < 0 Then wLin.TyC_D1 = 0
                    If wLin.TyC_D2 < 0 Then wLin.TyC_D2 = 0
                    If wLin.TyC_D3 < 0 Then wLin.TyC_D3 = 0
                    ln.TariffCode1 = wLin.TyC_D1
                    ln.TariffCode2 = wLin.TyC_D2
                    ln.TariffCode3 = wLin.TyC_D3
                    ln.OnSale = wLin.OnSale
                Else
                    ln.TariffCode1 = 0
                    ln.TariffCode2 = 0
                    ln.TariffCode3 = 0
                End If
                cd.Lineas.Add(ln)
            End If
        Next

        ' Pagos is created even when the order has no payments, so a Comanda from this method
        ' never has a Nothing payment list.
        cd.Pagos = New List(Of CapaDatosProcesos.InterfacesComanda.ComandaPago)

        If pdr.Payments IsNot Nothing Then
            For Each wPayment As BrabeRo.WebLink_Comandos_InOut.OrderPayment In pdr.Payments
                If wPayment IsNot Nothing Then
                    Dim estado As CapaDatosProcesos.Tpv.Cobros.EstadosCobros = CapaDatosProcesos.Tpv.Cobros.EstadosCobros.Realizado
                    ' With excludeNotPaid False, every payment is recorded as done whatever its
                    ' state. With True, only Valid counts as done, and ValidationPending, Denied and Refunded
                    ' all become pending.
                    If excludeNotPaid Then
                        estado = If(wPayment.State = WebLink_Comandos_InOut.EnumOrderPaymentState.Valid, CapaDatosProcesos.Tpv.Cobros.EstadosCobros.Realizado, CapaDatosProcesos.Tpv.Cobros.EstadosCobros.Pendiente)
                    End If
                    ' TenderName is copied as received and can be Nothing, while PaymentId falls
                    ' back to "".
                    Dim cb As New CapaDatosProcesos.InterfacesComanda.ComandaPago With
                    {
                    .Codigo = wPayment.TenderId,
                    .Descripcion = wPayment.TenderName,
                    .Importe = wPayment.Amount,
                    .IdPago = If(wPayment.PaymentId, ""),
                    .Estado = estado
                    }
                    cd.Pagos.Add(cb)
                End If
            Next
        End If
        Return cd
    End Function

    ''' <summary>
    ''' Builds one Comanda line from one order item. Unlike ToComandaFromOrder, it decodes the
    ''' item's JSON meta information into menu, fast-food or pack contents according to
    ''' OrderItemType. A Nothing item returns Nothing.
    ''' </summary>
    Public Function ToComandaLinea(ByVal pItemDt As WebLink_Comandos_InOut.OrderItem) As CapaDatosProcesos.InterfacesComanda.ComandaLinea
        If pItemDt Is Nothing Then Return Nothing

        ' Tariff codes start at 0 and OnSale at False, so every item type other than
        ' size-and-colour returns these explicit values.
        Dim cdLin As New CapaDatosProcesos.InterfacesComanda.ComandaLinea With
                {
                .LineNumber = pItemDt.Lin.GetValueOrDefault,
                .Codigo = pItemDt.Id,
                .Descripcion = If(pItemDt.Name, ""),
                .Unidades = pItemDt.Units,
                .Precio = pItemDt.Price,
                .Suplemento = pItemDt.Supplement,
                .Dto = pItemDt.Discount,
                .DtoPct = pItemDt.DiscountPct,
                .DtoPorcentaje = pItemDt.DiscountPercentage,
                .DtoImporte = pItemDt.DiscountAmount,
                .TotalLinea = pItemDt.Total,
                .IVA = pItemDt.VatPct,
                .Invitation = pItemDt.Invitation,
                .NumeroProporcion = pItemDt.ProportionNumber,
                .Comentarios = New List(Of CapaDatosProcesos.InterfacesComanda.ComandaComentario),
                .Suplementos = New List(Of CapaDatosProcesos.InterfacesComanda.ComandaSuplemento),
                .Menu = New CapaDatosProcesos.InterfacesComanda.ComandaMenu With
                        {
                        .Platos = New List(Of CapaDatosProcesos.InterfacesComanda.ComandaMenu_Plato)
                        },
                .Fastfood = New CapaDatosProcesos.InterfacesComanda.ComandaFastFood With
                        {
                        .IngredientesFijos = New List(Of CapaDatosProcesos.InterfacesComanda.ComandaFastfood_Ingrediente),
                        .IngredientesVariables = New List(Of CapaDatosProcesos.InterfacesComanda.ComandaFastfood_Ingrediente)
                        },
                .Pack = New CapaDatosProcesos.InterfacesComanda.ComandaPack With
                        {
                        .Lineas = New List(Of CapaDatosProcesos.InterfacesComanda.ComandaPack_Linea)
                        },
                        .TariffCode1 = 0,
                        .TariffCode2 = 0,
                        .TariffCode3 = 0,
                        .OnSale = False
                }

        If pItemDt.Comments IsNot Nothing Then
            For Each wComentario In pItemDt.Comments
                If wComentario IsNot Nothing Then
                    Dim comentario = New CapaDatosProcesos.InterfacesComanda.ComandaComentario With
                            {
                                .Codigo = wComentario.Id,
                                .Descripcion = If(wComentario.Name, ""),
                                .Unidades = wComentario.Units
                            }
                    cdLin.Comentarios.Add(comentario)
                End If
            Next
        End If
        If pItemDt.Supplements IsNot Nothing Then
            For Each wSupplement In pItemDt.Supplements
                If wSupplement IsNot Nothing Then

                    Dim supl = New CapaDatosProcesos.InterfacesComanda.ComandaSuplemento With
                            {
                                .Codigo = wSupplement.Id,
                                .Descripcion = If(wSupplement.Name, ""),
                                .Unidades = wSupplement.Units,
                                .Precio = wSupplement.Price,
                                .TotalLinea = wSupplement.Total,
                                .Comentarios = New List(Of CapaDatosProcesos.InterfacesComanda.ComandaComentario)
                            }

                    If wSupplement.Comments IsNot Nothing Then
                        For Each wComentario In wSupplement.Comments
                            If wComentario IsNot Nothing Then
                                Dim comentario = New CapaDatosProcesos.InterfacesComanda.ComandaComentario With
                                        {
                                            .Codigo = wComentario.Id,
                                            .Descripcion = If(wComentario.Name, ""),
                                            .Unidades = wComentario.Units
                                        }
                                supl.Comentarios.Add(comentario)
                            End If
                        Next
                    End If

                    cdLin.Suplementos.Add(supl)
                End If
            Next
        End If

        ' The Menu, Fastfood and Pack cases replace the empty structure made above with a new
        ' empty one and then fill it, so only the structure matching OrderItemType gets content.
        Select Case pItemDt.OrderItemType
            Case WebLink_Enums.EnumOrderItemType.Menu
                cdLin.Menu = New CapaDatosProcesos.InterfacesComanda.ComandaMenu With
                            {
                            .Platos = New List(Of CapaDatosProcesos.InterfacesComanda.ComandaMenu_Plato)
                            }


                ' OrderItemTypeMetaInfo must hold JSON for the menu type with an Items list,
                ' because the loop reads menuObj.Items directly. ToMultichannelOrder serializes
                ' this same type for menu lines.
                Dim menuObj As WebLink_Comandos_InOut.MultichannelOrder_MenuDataType = JsonConvert.DeserializeObject(Of WebLink_Comandos_InOut.MultichannelOrder_MenuDataType)(pItemDt.OrderItemTypeMetaInfo)

                For Each item In menuObj.Items
                    ' Each menu item becomes a dish that keeps its group index and group name. Its
                    ' description is copied as it is, while comment names fall back to "".
                    Dim itemObj = New CapaDatosProcesos.InterfacesComanda.ComandaMenu_Plato With {
                        .Grupo = item.Group,
                        .NombreGrupo = item.GroupName,
                        .Codigo = item.Id,
                        .Descripcion = item.Description,
                        .Unidades = item.Units,
                        .Suplemento = item.Supplement,
                        .Comentarios = New List(Of CapaDatosProcesos.InterfacesComanda.ComandaComentario)}

                    If item.Comments IsNot Nothing Then
                        For Each itemComment In item.Comments
                            If itemComment IsNot Nothing Then
                                itemObj.Comentarios.Add(New CapaDatosProcesos.InterfacesComanda.ComandaComentario() With {
                                                            .Codigo = itemComment.Id,
                                                            .Descripcion = If(itemComment.Name, ""),
                                                            .Unidades = itemComment.Units
                                                            })
                            End If
                        Next
                    End If

                    cdLin.Menu.Platos.Add(itemObj)

                Next

            Case WebLink_Enums.EnumOrderItemType.Fastfood
                cdLin.Fastfood = New CapaDatosProcesos.InterfacesComanda.ComandaFastFood With
                            {.IngredientesFijos = New List(Of CapaDatosProcesos.InterfacesComanda.ComandaFastfood_Ingrediente),
                            .IngredientesVariables = New List(Of CapaDatosProcesos.InterfacesComanda.ComandaFastfood_Ingrediente)}


                Dim fastfoodObj As WebLink_Comandos_InOut.MultichannelOrder_FastfoodDataType = JsonConvert.DeserializeObject(Of WebLink_Comandos_InOut.MultichannelOrder_FastfoodDataType)(pItemDt.OrderItemTypeMetaInfo)

                ' Fixed and variable ingredients are read from two separate lists. Both must be
                ' present in the JSON, since each is looped without a Nothing check.
                For Each item In fastfoodObj.FixedItems
                    cdLin.Fastfood.IngredientesFijos.Add(New CapaDatosProcesos.InterfacesComanda.ComandaFastfood_Ingrediente With {
                        .Codigo = item.Id,
                        .Descripcion = item.Description,
                        .Unidades = item.Units
                    })
                Next

                For Each item In fastfoodObj.VariableItems
                    cdLin.Fastfood.IngredientesVariables.Add(New CapaDatosProcesos.InterfacesComanda.ComandaFastfood_Ingrediente With {
                    .Codigo = item.Id,
                    .Descripcion = item.Description,
                    .Unidades = item.Units
                })
                Next


            Case WebLink_Enums.EnumOrderItemType.Pack
                cdLin.Pack = New CapaDatosProcesos.InterfacesComanda.ComandaPack With
                            {
                             .Lineas = New List(Of CapaDatosProcesos.InterfacesComanda.ComandaPack_Linea)
                                }

                ' Pack items keep group, code, description, units and price. The GroupName that
                ' ToMultichannelOrder writes into each pack item is not read back here.
                Dim packObj As WebLink_Comandos_InOut.MultichannelOrder_PackDataType = JsonConvert.DeserializeObject(Of WebLink_Comandos_InOut.MultichannelOrder_PackDataType)(pItemDt.OrderItemTypeMetaInfo)
                For Each item In packObj.Items
                    cdLin.Pack.Lineas.Add(New CapaDatosProcesos.InterfacesComanda.ComandaPack_Linea With {
                        .Grupo = item.Group,
                        .Codigo = item.Id,
                        .Descripcion = item.Description,
                        .Unidades = item.Units,
                        .Precio = item.Price
                    })
                Next

            Case WebLink_Enums.EnumOrderItemType.SizeAndColor
                ' As in ToComandaFromOrder, negative codes are set to 0 on pItemDt itself before
                ' they are copied, so the caller's item changes too.
                If pItemDt.TyC_D1 < 0 Then pItemDt.TyC_D1 = 0
                If pItemDt.TyC_D2 < 0 Then pItemDt.TyC_D2 = 0
                If pItemDt.TyC_D3 < 0 Then pItemDt.TyC_D3 = 0

                cdLin.TariffCode1 = pItemDt.TyC_D1
                cdLin.TariffCode2 = pItemDt.TyC_D2
                cdLin.TariffCode3 = pItemDt.TyC_D3
                cdLin.OnSale = pItemDt.OnSale

            ' Standard and any other type fall through, keeping the empty structures and zero
            ' tariff codes from the initializer.
            Case Else
        End Select

        Return cdLin
    End Function

#End Region

#Region "Métodos de conversiones entre 'comandas' en formato 'webservices/weblinks' a DataSets Internos"

    ''' <summary>
    ''' Builds an outgoing web-link Order from an Order2: header, customer, one item per line row
    ''' with its comments and supplements, and payments. There is no Nothing check, so pCd and its
    ''' Cabecera must be set. Every item is sent as Standard, and menu, fast-food and pack rows are
    ''' not read here, unlike in ToMultichannelOrder.
    ''' </summary>
    Public Function ToOrderFromSource(ByVal pCd As Order2) As WebLink_Comandos_InOut.Order

        ' When Tipo is 10, the value of Tipo_Comanda_Weblink is sent instead, and any other Tipo
        ' is sent unchanged. Percentages pass through FPorcentaje and amounts through
        ' FPrecioParaTotal.
        Dim pwc As New WebLink_Comandos_InOut.Order With
            {
            .PosId = pCd.Cabecera.Terminal,
            .Type = If(pCd.Cabecera.Tipo = 10, pCd.Cabecera.Tipo_Comanda_Weblink, pCd.Cabecera.Tipo),
            .Status = pCd.Cabecera.Estado,
            .RoomNumber = pCd.Cabecera.Salon_Barra,
            .TableNumber = pCd.Cabecera.Mesa,
            .SurchargePercentage = CapaUtil.zDecimales.FPorcentaje(pCd.Cabecera.Recargo_Pct),
            .SurchargeAmount = CapaUtil.zDecimales.FPrecioParaTotal(pCd.Cabecera.Recargo_Total),
            .SurchargePct = pCd.Cabecera.Recargo_De_Pct,
            .DiscountPercentage = CapaUtil.zDecimales.FPorcentaje(pCd.Cabecera.Dto_Pct),
            .DiscountAmount = CapaUtil.zDecimales.FPrecioParaTotal(pCd.Cabecera.Dto_Total),
            .DiscountPct = pCd.Cabecera.Dto_De_Pct,
            .Tip = CapaUtil.zDecimales.FPrecioParaTotal(pCd.Cabecera.Propina),
            .Total = CapaUtil.zDecimales.FPrecioParaTotal(pCd.Cabecera.Total_Con_Propina),
            .VATIncluded = pCd.Cabecera.IVA_Incluido,
            .OrderId = pCd.Cabecera.IdWeblink
            }

        ' The flags decide which form goes into the single Surcharge and Discount fields. For
        ' example, SurchargePct True with a 10 percent rate and a 2.50 amount gives Surcharge 10,
        ' and False gives 2.50.
        If pwc.SurchargePct Then pwc.Surcharge = pwc.SurchargePercentage Else pwc.Surcharge = pwc.SurchargeAmount
        If pwc.DiscountPct Then pwc.Discount = pwc.DiscountPercentage Else pwc.Discount = pwc.DiscountAmount
        ' Times are converted to UTC and written in the round-trip "o" format with the invariant
        ' culture, so the text does not depend on regional settings. ToUniversalTime treats a date
        ' of Unspecified kind as local.
        pwc.CreationDate = pCd.Cabecera.Hora_Apertura.ToUniversalTime.ToString("o", Globalization.CultureInfo.InvariantCulture)
        pwc.ExecutionTime = pCd.Cabecera.HoraEjecucion.ToUniversalTime().ToString("o", Globalization.CultureInfo.InvariantCulture)
        ' The three header notes are joined with no separator, and only the ends are trimmed. So
        ' "Ring" and "bell" arrive as "Ringbell", while ToMultichannelOrder puts spaces between
        ' them.
        pwc.Comments = (pCd.Cabecera.Nota_Cabecera1 & pCd.Cabecera.Nota_Cabecera2 & pCd.Cabecera.Nota_Cabecera3).Trim


        'CUSTOMER
        Dim orderCustomer As New BrabeRo.WebLink_Comandos_InOut.OrderCustomer

        ' Order type 2 takes the customer code from Codigo_Cliente_SD, and every other type from
        ' Codigo_Cliente. CInt throws OverflowException for a code beyond Integer range.
        If pCd.Cabecera.Tipo = 2 Then
            orderCustomer.Id = CInt(pCd.Cabecera.Codigo_Cliente_SD)
        Else
            orderCustomer.Id = CInt(pCd.Cabecera.Codigo_Cliente)
        End If

        orderCustomer.Name = pCd.Cabecera.Nombre_Cliente
        orderCustomer.AddressStreet = pCd.Cabecera.Direccion_Entrega
        orderCustomer.AddressNumber = pCd.Cabecera.Numero_Puerta_Entrega
        orderCustomer.ZipCode = pCd.Cabecera.CP_Cliente
        orderCustomer.City = pCd.Cabecera.Poblacion_Cliente
        orderCustomer.LandlineNumber = pCd.Cabecera.Tel_Fijo_Cliente
        orderCustomer.MobileNumber = pCd.Cabecera.Tel_Movil_Cliente
        orderCustomer.Email = pCd.Cabecera.Email_Cliente
        orderCustomer.TaxId = pCd.Cabecera.CIF_Cliente
        ' Document type and residence country are narrowed with CShort, which throws
        ' OverflowException for values outside -32768 to 32767. Region and Country are left unset
        ' here, unlike in ToMultichannelOrder.
        orderCustomer.TaxType = CShort(pCd.Cabecera.TipoDocumento_Cliente)
        orderCustomer.CountryCode = CShort(pCd.Cabecera.PaisResidencia_Cliente)

        pwc.Customer = orderCustomer

        ' Employees are sent with only the numeric Id, an empty name and Salesperson True.
        ' ToMultichannelOrder looks them up in a supplied list instead.
        pwc.OpeningEmployee = New WebLink_Comandos_InOut.Employee With
            {
                .Id = CInt(pCd.Cabecera.Empleado_Apertura),
                .Name = "",
                .Salesperson = True
            }

        pwc.LastEmployee = New WebLink_Comandos_InOut.Employee With
            {
                .Id = CInt(pCd.Cabecera.Empleado_Ultimo),
                .Name = "",
                .Salesperson = True
            }

        Dim items As New List(Of WebLink_Comandos_InOut.OrderItem)
        ' Items are numbered 1, 2, 3 in the order the line rows come back, whatever the rows
        ' themselves hold.
        Dim lin As Integer = 1

        ' Line rows come from the table at index 1 of pCd.Lin, and the payment rows further down
        ' from index 9.
        For Each dr As CapaDatos.DsComandas.Comandas_LineasRow In pCd.Lin(1).Select
            Dim oli As New WebLink_Comandos_InOut.OrderItem
            oli.Lin = lin
            lin += 1
            oli.Id = CType(dr.PLU, Long)
            oli.Name = dr.Descripcion
            oli.Units = CapaUtil.zDecimales.FUds(dr.Unidades)
            oli.Price = CapaUtil.zDecimales.FPrecio(dr.Precio)
            oli.Supplement = CapaUtil.zDecimales.FPrecioParaTotal(dr.Suplemento)

            oli.DiscountPercentage = CapaUtil.zDecimales.FPorcentaje(dr.Dto1_Pct)
            oli.DiscountAmount = CapaUtil.zDecimales.FPrecioParaTotal(dr.Dto1_Importe)
            oli.DiscountPct = dr.Dto1_De_Pct
            ' The line discount follows the same rule as the header: the percentage when
            ' Dto1_De_Pct is set, otherwise the amount.
            If oli.DiscountPct Then oli.Discount = oli.DiscountPercentage Else oli.Discount = oli.DiscountAmount

            oli.Total = CapaUtil.zDecimales.FPrecioParaTotal(dr.Total_Linea)
            oli.Invitation = dr.Invitacion
            ' ProportionNumber is 0 for lines that are not proportions, whatever Numero_Proporcion
            ' holds.
            oli.ProportionNumber = If(dr.Es_Proporcion, CInt(dr.Numero_Proporcion), 0)
            oli.VatPct = dr.IVA
            ' Every item gets the short tax name from the application's general parameters,
            ' trimmed.
            oli.TaxName = AppState.GeneralParams.Nombre_Impuesto_Corto.Trim

            oli.Employee = New WebLink_Comandos_InOut.Employee With
                {
                    .Id = CInt(dr.Empleado),
                    .Name = "",
                    .Salesperson = True
                }

            ' Items take the order's status, and no per-line status is read.
            oli.Status = pwc.Status

            Dim comments As New List(Of WebLink_Comandos_InOut.OrderItemComment)
            ' Line comments come from ComentariosLinea and supplement comments from
            ' ComentariosSuplemento, so each comment lands under the line or supplement it belongs
            ' to.
            For Each dr2 As CapaDatos.DsComandas.Comandas_ComentariosRow In pCd.ComentariosLinea(dr)
                Dim com As New WebLink_Comandos_InOut.OrderItemComment

                com.Id = CType(dr2.Codigo, Long)
                com.Name = dr2.Descripcion
                com.Units = CapaUtil.zDecimales.FUds(dr2.Unidades)

                comments.Add(com)
            Next
            oli.Comments = comments


            Dim supplements As New List(Of WebLink_Comandos_InOut.OrderItemSupplement)
            For Each dr2 As CapaDatos.DsComandas.Comandas_SuplementosRow In pCd.SuplementosLinea(dr)
                Dim com As New WebLink_Comandos_InOut.OrderItemSupplement

                com.Id = CType(dr2.PLU, Long)
                com.Name = dr2.Descripcion
                com.Units = CapaUtil.zDecimales.FUds(dr2.Unidades)
                com.Price = CapaUtil.zDecimales.FPrecio(dr2.Precio)
                com.Total = CapaUtil.zDecimales.FPrecioParaTotal(dr2.Total_Linea)

                ' Each supplement gets a new list. The line's own comments were already assigned
                ' to oli.Comments, and reusing that list would GuardarSuplementosLinea supplement comments into it.
                comments = New List(Of WebLink_Comandos_InOut.OrderItemComment)
                For Each dr3 As CapaDatos.DsComandas.Comandas_ComentariosRow In pCd.ComentariosSuplemento(dr2)
                    Dim com2 As New WebLink_Comandos_InOut.OrderItemComment

                    com2.Id = CType(dr3.Codigo, Long)
                    com2.Name = dr3.Descripcion
                    com2.Units = CapaUtil.zDecimales.FUds(dr3.Unidades)
                    comments.Add(com2)
                Next

                com.Comments = comments
                supplements.Add(com)
            Next
            oli.Supplements = supplements

            oli.OrderItemType = WebLink_Enums.EnumOrderItemType.Standard

            items.Add(oli)
        Next

        pwc.Items = items


        'PAYMENTS
        Dim payments As New List(Of WebLink_Comandos_InOut.OrderPayment)

        ' Only the tender code, amount and payment ID are sent for each payment row.
        For Each dr As CapaDatos.DsComandas.Comandas_PagosRow In pCd.Lin(9).Select        'Pagos
            Dim p As New WebLink_Comandos_InOut.OrderPayment

            p.TenderId = CInt(dr.Forma_Pago)
            ' TenderName is left empty and State is never assigned, so payments go out with the
            ' default state of their type. ToMultichannelOrder fills both.
            p.TenderName = ""
            p.Amount = CapaUtil.zDecimales.FPrecioParaTotal(dr.Importe)
            p.PaymentId = dr.IdPago
            payments.Add(p)
        Next

        pwc.Payments = payments
        Return pwc

    End Function

    ''' <summary>
    ''' Builds a MultichannelOrder from an Order2, adding marketplace data, preparation time,
    ''' employee and tender lookups, and JSON meta information for menu, fast-food and pack lines.
    ''' Both dictionaries map a line's PLU to a table of group-index names: the first is used for
    ''' menu groups, the second for pack groups. Any of the four lookup arguments may be Nothing.
    ''' </summary>
    Public Function ToMultichannelOrder(ByVal pCd As Order2, ByVal pDicMaterials As Dictionary(Of Decimal, Dictionary(Of Integer, String)), ByVal pDicNetworkplusMaterials As Dictionary(Of Decimal, Dictionary(Of Integer, String)), ByVal pListEmployees As List(Of WebLink_Comandos_InOut.Employee), ByVal pListTenders As List(Of WebLink_Comandos_InOut.Tender)) As WebLink_Comandos_InOut.MultichannelOrder
        ' A Nothing Order2, or one whose HayDatos is False, returns a new empty MultichannelOrder
        ' rather than Nothing.
        If pCd Is Nothing OrElse Not pCd.HayDatos Then Return New WebLink_Comandos_InOut.MultichannelOrder

        ' Nothing lookups are swapped for empty collections, so unmatched codes later give empty
        ' names or no employee instead of a NullReferenceException.
        If pDicMaterials Is Nothing Then pDicMaterials = New Dictionary(Of Decimal, Dictionary(Of Integer, String))
        If pDicNetworkplusMaterials Is Nothing Then pDicNetworkplusMaterials = New Dictionary(Of Decimal, Dictionary(Of Integer, String))
        If pListEmployees Is Nothing Then pListEmployees = New List(Of WebLink_Comandos_InOut.Employee)
        If pListTenders Is Nothing Then pListTenders = New List(Of WebLink_Comandos_InOut.Tender)

        ' On top of the header fields that ToOrderFromSource also maps, the marketplace order ID,
        ' market ID and market name are copied from the header.
        Dim pwc As New WebLink_Comandos_InOut.MultichannelOrder With
            {
            .PosId = pCd.Cabecera.Terminal,
            .Type = If(pCd.Cabecera.Tipo = 10, pCd.Cabecera.Tipo_Comanda_Weblink, pCd.Cabecera.Tipo),
            .Status = pCd.Cabecera.Estado,
            .RoomNumber = pCd.Cabecera.Salon_Barra,
            .TableNumber = pCd.Cabecera.Mesa,
            .SurchargePercentage = CapaUtil.zDecimales.FPorcentaje(pCd.Cabecera.Recargo_Pct),
            .SurchargeAmount = CapaUtil.zDecimales.FPrecioParaTotal(pCd.Cabecera.Recargo_Total),
            .SurchargePct = pCd.Cabecera.Recargo_De_Pct,
            .DiscountPercentage = CapaUtil.zDecimales.FPorcentaje(pCd.Cabecera.Dto_Pct),
            .DiscountAmount = CapaUtil.zDecimales.FPrecioParaTotal(pCd.Cabecera.Dto_Total),
            .DiscountPct = pCd.Cabecera.Dto_De_Pct,
            .Tip = CapaUtil.zDecimales.FPrecioParaTotal(pCd.Cabecera.Propina),
            .Total = CapaUtil.zDecimales.FPrecioParaTotal(pCd.Cabecera.Total_Con_Propina),
            .VATIncluded = pCd.Cabecera.IVA_Incluido,
            .OrderId = pCd.Cabecera.IdWeblink,
            .MarketplaceOrderId = pCd.Cabecera.IdMarketplace,
            .MarketId = pCd.Cabecera.Market,
            .MarketName = pCd.Cabecera.MarketName
            }

        If pwc.SurchargePct Then pwc.Surcharge = pwc.SurchargePercentage Else pwc.Surcharge = pwc.SurchargeAmount
        If pwc.DiscountPct Then pwc.Discount = pwc.DiscountPercentage Else pwc.Discount = pwc.DiscountAmount
        pwc.CreationDate = pCd.Cabecera.Hora_Apertura.ToUniversalTime.ToString("o", Globalization.CultureInfo.InvariantCulture)
        pwc.PreparationTime = pCd.Cabecera.HoraPreparacion.ToUniversalTime().ToString("o", Globalization.CultureInfo.InvariantCulture)
        pwc.ExecutionTime = pCd.Cabecera.HoraEjecucion.ToUniversalTime().ToString("o", Globalization.CultureInfo.InvariantCulture)
        ' The notes are joined with single spaces, and only the outer ends are trimmed. So an
        ' empty middle note leaves two spaces inside: "Ring", "", "bell" gives "Ring  bell".
        pwc.Comments = (pCd.Cabecera.Nota_Cabecera1 & " " & pCd.Cabecera.Nota_Cabecera2 & " " & pCd.Cabecera.Nota_Cabecera3).Trim


        'CUSTOMER
        Dim orderCustomer As New BrabeRo.WebLink_Comandos_InOut.OrderCustomer

        If pCd.Cabecera.Tipo = 2 Then
            orderCustomer.Id = CInt(pCd.Cabecera.Codigo_Cliente_SD)
        Else
            orderCustomer.Id = CInt(pCd.Cabecera.Codigo_Cliente)
        End If

        orderCustomer.Name = pCd.Cabecera.Nombre_Cliente
        orderCustomer.AddressStreet = pCd.Cabecera.Direccion_Entrega
        orderCustomer.AddressNumber = pCd.Cabecera.Numero_Puerta_Entrega
        orderCustomer.ZipCode = pCd.Cabecera.CP_Cliente
        orderCustomer.City = pCd.Cabecera.Poblacion_Cliente
        ' Region and Country are sent as empty strings, not left unset.
        orderCustomer.Region = ""
        orderCustomer.Country = ""
        orderCustomer.LandlineNumber = pCd.Cabecera.Tel_Fijo_Cliente
        orderCustomer.MobileNumber = pCd.Cabecera.Tel_Movil_Cliente
        orderCustomer.Email = pCd.Cabecera.Email_Cliente
        orderCustomer.TaxId = pCd.Cabecera.CIF_Cliente
        orderCustomer.TaxType = CShort(pCd.Cabecera.TipoDocumento_Cliente)
        orderCustomer.CountryCode = CShort(pCd.Cabecera.PaisResidencia_Cliente)

        pwc.Customer = orderCustomer


        ' List.Find returns the default value of Employee when no Id matches, which is Nothing if
        ' Employee is a class, so an unknown employee code yields no populated employee.
        pwc.OpeningEmployee = pListEmployees.Find(Function(e) e.Id = pCd.Cabecera.Empleado_Apertura)
        pwc.LastEmployee = pListEmployees.Find(Function(e) e.Id = pCd.Cabecera.Empleado_Ultimo)


        'ITEMS
        Dim items As New List(Of WebLink_Comandos_InOut.OrderItem)
        Dim lin As Integer = 1

        For Each dr As CapaDatos.DsComandas.Comandas_LineasRow In pCd.Lin(1).Select        'Lineas
            Dim oli As New WebLink_Comandos_InOut.OrderItem
            oli.Lin = lin
            lin += 1
            oli.Id = CType(dr.PLU, Long)
            oli.Name = dr.Descripcion
            oli.Units = CapaUtil.zDecimales.FUds(dr.Unidades)
            oli.Price = CapaUtil.zDecimales.FPrecio(dr.Precio)
            oli.Supplement = CapaUtil.zDecimales.FPrecioParaTotal(dr.Suplemento)

            oli.DiscountPercentage = CapaUtil.zDecimales.FPorcentaje(dr.Dto1_Pct)
            oli.DiscountAmount = CapaUtil.zDecimales.FPrecioParaTotal(dr.Dto1_Importe)
            oli.DiscountPct = dr.Dto1_De_Pct
            If oli.DiscountPct Then oli.Discount = oli.DiscountPercentage Else oli.Discount = oli.DiscountAmount

            oli.Total = CapaUtil.zDecimales.FPrecioParaTotal(dr.Total_Linea)
            oli.Invitation = dr.Invitacion
            oli.ProportionNumber = If(dr.Es_Proporcion, CInt(dr.Numero_Proporcion), 0)
            oli.VatPct = dr.IVA
            oli.TaxName = AppState.GeneralParams.Nombre_Impuesto_Corto.Trim

            ' The line employee is found in the same list, matched against CInt of the row's
            ' Empleado. A code with no match gives the default, as for the header employees.
            oli.Employee = pListEmployees.Find(Function(e) e.Id = CInt(dr.Empleado))
            oli.Status = pwc.Status

            oli.Comments = New List(Of WebLink_Comandos_InOut.OrderItemComment)
            For Each dr2 As CapaDatos.DsComandas.Comandas_ComentariosRow In pCd.ComentariosLinea(dr)
                oli.Comments.Add(New WebLink_Comandos_InOut.OrderItemComment With
                                     {
                                         .Id = CType(dr2.Codigo, Long),
                                         .Name = dr2.Descripcion,
                                         .Units = CapaUtil.zDecimales.FUds(dr2.Unidades)
                                     })
            Next

            oli.Supplements = New List(Of WebLink_Comandos_InOut.OrderItemSupplement)
            For Each dr2 As CapaDatos.DsComandas.Comandas_SuplementosRow In pCd.SuplementosLinea(dr)
                Dim suplemento As New WebLink_Comandos_InOut.OrderItemSupplement With
                                      {
                                          .Id = CType(dr2.PLU, Long),
                                          .Name = dr2.Descripcion,
                                          .Units = CapaUtil.zDecimales.FUds(dr2.Unidades),
                                          .Price = CapaUtil.zDecimales.FPrecio(dr2.Precio),
                                          .Total = CapaUtil.zDecimales.FPrecioParaTotal(dr2.Total_Linea),
                                          .Comments = New List(Of WebLink_Comandos_InOut.OrderItemComment)
                                      }

                For Each dr3 As CapaDatos.DsComandas.Comandas_ComentariosRow In pCd.ComentariosSuplemento(dr2)
                    suplemento.Comments.Add(New WebLink_Comandos_InOut.OrderItemComment With
                                                {
                                                    .Id = CType(dr3.Codigo, Long),
                                                    .Name = dr3.Descripcion,
                                                    .Units = CapaUtil.zDecimales.FUds(dr3.Unidades)
                                                })
                Next

                oli.Supplements.Add(suplemento)
            Next

            oli.OrderItemType = WebLink_Enums.EnumOrderItemType.Standard

            ' A line with menu rows becomes a Menu item whose rows are serialized to JSON.
            ' ToComandaLinea reads this JSON back.
            If pCd.MenusLinea(dr).Length > 0 Then

                Dim dicMaterials As New Dictionary(Of Integer, String)
                ' For example, if pDicMaterials maps PLU 1050 to {1: "Starters", 2: "Mains"}, a
                ' menu row with IndexGrupo 2 gets GroupName "Mains" and IndexGrupo 3 gets "". A
                ' PLU that is not in the dictionary gives "" for every row.
                If pDicMaterials.ContainsKey(dr.PLU) Then
                    'En el caso de plus menú hay ocasiones que este Dictionary se queda a nivel de línea sin informar.
                    dicMaterials = pDicMaterials(dr.PLU)
                End If

                Dim jsonObject As New WebLink_Comandos_InOut.MultichannelOrder_MenuDataType With {
                     .Items = New List(Of WebLink_Comandos_InOut.MultichannelOrder_MenuItemDataType)
                 }

                For Each drMe As CapaDatos.DsComandas.Comandas_MenusRow In pCd.MenusLinea(dr)
                    Dim ito As New WebLink_Comandos_InOut.MultichannelOrder_MenuItemDataType
                    With ito
                        'Con el índice del grupo buscamos en pDicMaterials su descripción
                        .Group = CInt(drMe.IndexGrupo)
                        .GroupName = If(dicMaterials.ContainsKey(.Group), dicMaterials(.Group), "")

                        .Id = CType(drMe.PLU, Long)
                        .Units = CapaUtil.zDecimales.FUds(drMe.Unidades)
                        .Description = drMe.Descripcion
                        .Supplement = CapaUtil.zDecimales.FPrecioParaTotal(drMe.Suplemento)

                        .Comments = New List(Of WebLink_Comandos_InOut.OrderItemComment)
                        For Each drMeComment As CapaDatos.DsComandas.Comandas_ComentariosRow In pCd.ComentariosMenu(drMe)
                            .Comments.Add(New WebLink_Comandos_InOut.OrderItemComment With
                                                  {
                                                      .Id = CType(drMeComment.Codigo, Long),
                                                      .Name = drMeComment.Descripcion,
                                                      .Units = CapaUtil.zDecimales.FUds(drMeComment.Unidades)
                                                  })
                        Next


                    End With

                    jsonObject.Items.Add(ito)
                Next

                oli.OrderItemTypeMetaInfo = Newtonsoft.Json.JsonConvert.SerializeObject(jsonObject)
                oli.OrderItemType = WebLink_Enums.EnumOrderItemType.Menu
            End If

            ' Fast-food rows are split by Es_fijo into fixed and variable ingredients. The three
            ' checks run in sequence, so a line with menu, fast-food and pack rows together would
            ' end with the pack JSON and the Pack type.
            If pCd.FastfoodLinea(dr).Length > 0 Then

                Dim jsonObject As New WebLink_Comandos_InOut.MultichannelOrder_FastfoodDataType With {
                    .FixedItems = New List(Of WebLink_Comandos_InOut.MultichannelOrder_FastfoodItemDataType),
                    .VariableItems = New List(Of WebLink_Comandos_InOut.MultichannelOrder_FastfoodItemDataType)
                }

                For Each drMe As CapaDatos.DsComandas.Comandas_FastfoodRow In pCd.FastfoodLinea(dr)
                    If drMe.Es_fijo Then
                        jsonObject.FixedItems.Add(New WebLink_Comandos_InOut.MultichannelOrder_FastfoodItemDataType With {
                            .Id = CType(drMe.PLU, Long),
                            .Units = CapaUtil.zDecimales.FUds(drMe.Unidades),
                            .Description = drMe.Descripcion
                        })

                    Else
                        jsonObject.VariableItems.Add(New WebLink_Comandos_InOut.MultichannelOrder_FastfoodItemDataType() With {
                            .Id = CType(drMe.PLU, Long),
                            .Units = CapaUtil.zDecimales.FUds(drMe.Unidades),
                            .Description = drMe.Descripcion
                        })

                    End If
                Next

                oli.OrderItemTypeMetaInfo = Newtonsoft.Json.JsonConvert.SerializeObject(jsonObject)
                oli.OrderItemType = WebLink_Enums.EnumOrderItemType.Fastfood

            End If

            ' Pack group names come from the second dictionary, pDicNetworkplusMaterials, keyed by
            ' the line's PLU in the same way.
            If pCd.PacksLinea(dr).Length > 0 Then

                Dim dicMaterials As New Dictionary(Of Integer, String)
                If pDicNetworkplusMaterials.ContainsKey(dr.PLU) Then dicMaterials = pDicNetworkplusMaterials(dr.PLU)

                Dim jsonObject As New WebLink_Comandos_InOut.MultichannelOrder_PackDataType With {
                    .Items = New List(Of WebLink_Comandos_InOut.MultichannelOrder_PackItemDataType)
                }

                For Each drMe As CapaDatos.DsComandas.Comandas_PacksRow In pCd.PacksLinea(dr)
                    With jsonObject
                        ' Inside the object initializer, .Group refers to the new pack item, so
                        ' GroupName is looked up with the group just converted from drMe.Grupo.
                        .Items.Add(New WebLink_Comandos_InOut.MultichannelOrder_PackItemDataType With {
                            .Group = CInt(drMe.Grupo),
                            .GroupName = If(dicMaterials.ContainsKey(.Group), dicMaterials(.Group), ""),
                            .Id = CType(drMe.PLU, Long),
                            .Units = CapaUtil.zDecimales.FUds(drMe.Unidades),
                            .Description = drMe.Descripcion,
                            .Price = CapaUtil.zDecimales.FPrecio(drMe.Precio)
                        })
                    End With
                Next

                oli.OrderItemTypeMetaInfo = Newtonsoft.Json.JsonConvert.SerializeObject(jsonObject)
                oli.OrderItemType = WebLink_Enums.EnumOrderItemType.Pack
            End If

            items.Add(oli)
        Next

        pwc.Items = items


        'PAYMENTS
        Dim payments As New List(Of WebLink_Comandos_InOut.OrderPayment)

        For Each dr As CapaDatos.DsComandas.Comandas_PagosRow In pCd.Lin(9).Select        'Pagos
            ' Unknoun stays as the state for an Estado that none of the three cases below matches.
            Dim idPayment As WebLink_Comandos_InOut.EnumOrderPaymentState = WebLink_Comandos_InOut.EnumOrderPaymentState.Unknoun
            ' A return is reported as Refunded whatever its Estado says.
            If dr.Devolucion = 1 Then
                idPayment = WebLink_Comandos_InOut.EnumOrderPaymentState.Refunded
            Else
                ' Pendiente, Realizado and Denegado map to ValidationPending, Valid and Denied.
                ' This is the reverse of ToComandaFromOrder, which with excludeNotPaid set turns
                ' Valid into Realizado and every other state into Pendiente.
                Select Case CType(dr.Estado, CapaDatosProcesos.Tpv.Cobros.EstadosCobros)
                    Case CapaDatosProcesos.Tpv.Cobros.EstadosCobros.Pendiente
                        idPayment = WebLink_Comandos_InOut.EnumOrderPaymentState.ValidationPending
                    Case CapaDatosProcesos.Tpv.Cobros.EstadosCobros.Realizado
                        idPayment = WebLink_Comandos_InOut.EnumOrderPaymentState.Valid
                    Case CapaDatosProcesos.Tpv.Cobros.EstadosCobros.Denegado
                        idPayment = WebLink_Comandos_InOut.EnumOrderPaymentState.Denied
                End Select
            End If

            ' TenderName is looked up in pListTenders by the TenderId already set in this
            ' initializer, and a tender that is not in the list gives "".
            payments.Add(New WebLink_Comandos_InOut.OrderPayment With
                             {
                                 .TenderId = CInt(dr.Forma_Pago),
                                 .TenderName = If(pListTenders.Exists(Function(e) e.Id = .TenderId), pListTenders.Find(Function(e) e.Id = .TenderId).Name, ""),
                                 .Amount = CapaUtil.zDecimales.FPrecioParaTotal(dr.Importe),
                                 .PaymentId = dr.IdPago,
                                 .State = idPayment
                             })
        Next

        pwc.Payments = payments
        Return pwc
    End Function

#End Region
End Class
