' Works out the prices of one sale line for a point-of-sale terminal. It draws on the article's
' price rows, the terminal's and salon's price type settings, the customer and the kind of order.
' CalculatePrices takes a main PriceSlot, plus an aux slot for a combined article or a second
' half, through a fixed series of stages. Each stage only changes price type indices, override
' prices, discounts and flags on a slot. GetTariffPrice then turns each price type index into an
' amount from the profile row, else the article row, and the amounts are merged into Result.
' Callers fill the public fields first; the customer row and happy hour bands stay cached on the
' instance, while the sale level is cached only within one calculation.
Imports CapaDatos
Imports CapaUtil
Imports CapaUtil.ModTiposTpv
Imports ControlFiscal
Imports CapaDatos_Gestion
Imports System.Data.OleDb
Imports VellaLio.Taxes.SharedRenverelNet
Imports VellaLio.Taxes.Shared.Dtos
Imports Newtonsoft.Json
Imports System.ServiceModel
Imports CapaDatos_Stocks
Imports CapaRecursos
Imports CapaDatos_Comunicaciones
Imports Perifericos


Partial Public Class ArticlePriceCalculator
    'Datos Precio del articulo actual
    Public ProfileArticleRow As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow
    ''' <summary>
    ''' Price rows of the article being priced. Every lookup reads ProfileArticleRow when it is set
    ''' and this row otherwise; with both Nothing, CalculatePrices does nothing.
    ''' </summary>
    Public ArticleRow As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow

    ''' <summary>
    ''' Rows of the second article. GetTariffPrice reads them only in PriceMode.Auxiliary, profile
    ''' row first, and one of the two must be set for the aux slot to exist.
    ''' </summary>
    Public AuxProfileArticleRow As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow
    Public AuxArticleRow As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow

    ''' <summary>
    ''' Terminal's temporary price: its Precio1 to Precio5 marks tell which price types it covers,
    ''' and its Precio is the amount that replaces PVPn for a slot whose SlotTaxed is set.
    ''' </summary>
    Public TemporaryPriceRow As CapaDatos.DsPreciosTemporales.Precios_TemporalesRow
    ''' <summary>
    ''' Prices used instead of every other source when the main article's Aplicar_Precio_PorTyc is
    ''' set; Nothing here then makes every tariff price 0.
    ''' </summary>
    Public TycPriceRow As CapaDatos.DsParametrosTpv.Tpv_ArticulosTyCPreciosRow
    ''' <summary>
    ''' Number of proportions: from 2 to 9, GetTariffPrice reads the PVPn_Proporcion_k columns in
    ''' Standard mode; any other value gives the plain PVPn.
    ''' </summary>
    Public ProportionCount As Integer
    Public IsCombinedSale As Boolean
    ''' <summary>
    ''' Combined article: the main slot is priced from Precio_Base_Combinado_n, the aux slot from
    ''' Precio_Aux_Combinado_n, and Result adds the two.
    ''' </summary>
    Public IsCombinedPrice As Boolean
    ''' <summary>
    ''' Second half of a split article. Without IsCombinedPrice, Result takes either the average or
    ''' the higher of the two halves, depending on Precio_Mitades_Fastfood.
    ''' </summary>
    Public HasAuxiliaryArticle As Boolean
    Public ValidFrom As Date
    ''' <summary>
    ''' Moment the article is priced at: its time of day picks the happy hour band, and its date is
    ''' checked against the sale limit date and the offer dates.
    ''' </summary>
    Public ValidTo As Date
    Public TerminalParametersRow As CapaDatos.DsParametrosTpv.ParametrosDelTerminalRow
    Public OrderType As CapaUtil.ModTiposTpv.TiposComanda
    ''' <summary>
    ''' Terminal's price type row, used for the base price type and the Hora_Feliz mark when the
    ''' salon gives none.
    ''' </summary>
    Public TerminalPriceTypeRow As CapaDatos.DsTerminales.TerminalesTipoPrecioRow
    ''' <summary>
    ''' Salon's price type row. For the base price type it counts only when its Tipo_Precio is above
    ''' 0; for happy hour it counts whenever the row is set.
    ''' </summary>
    Public RoomPriceTypeRow As CapaDatos.DsSalones.SalonesTipoPrecioRow
    Public FirstIndex, SecondIndex, ThirdIndex As Integer
    ''' <summary>
    ''' Manual price flag. With an aux slot, BasePrice is halved once at the start of
    ''' CalculatePrices, and AplicarPrecioManual then writes it into each slot.
    ''' </summary>
    Public IsHalfPrice As Boolean
    ''' <summary>
    ''' Manual price amount. With an aux slot, CalculatePrices divides this field itself by 2, so a
    ''' combined 10 becomes 5 in each slot, and Result.Price1 adds back up to 10.
    ''' </summary>
    Public BasePrice As Decimal

    Public HasDiscount, IsSpecial As Boolean
    Public Quantity As Integer
    ''' <summary>
    ''' The sale. When IsEnabled, its BaseAmount is the customer code read by ClienteVenta, and that
    ''' customer's price type, discount and offer setting feed the stages.
    ''' </summary>
    Public Context As SalesDocumentBase
    ''' <summary>
    ''' IsPromotion selects the terminal's staff price type; IsTakeAway selects a consumption price
    ''' type.
    ''' </summary>
    Public IsPromotion, IsTakeAway As Boolean
    ''' <summary>
    ''' Consumption price type, 0 to 5. AplicarTipoPrecioConsumicion fills it from the article when
    ''' it is out of range, so the filled value stays in the field for later calls.
    ''' </summary>
    Public ComboIndex As Integer
    ''' <summary>
    ''' Invitation flag. AplicarInvitacion sets it to False when the article may not be given as an
    ''' invitation.
    ''' </summary>
    Public IsEatIn As Boolean
    ''' <summary>
    ''' Invitation reason, emptied together with IsEatIn when the article can't be an invitation.
    ''' </summary>
    Public ProfileName As String
    ''' <summary>
    ''' Gift flag. It is checked after staff consumption, so with both flags set the gift price type
    ''' is the one that stays.
    ''' </summary>
    Public IsMixed As Boolean
    Public IsOnSite As Boolean
    ''' <summary>
    ''' ProfileCode 1 to 5 is the special tariff's price type; any other value leaves the slot as it
    ''' is.
    ''' </summary>
    Public LineNumber, ProfileCode As Integer
    Public TaxCode As Integer

    ''' <summary>
    ''' The order's own price type (the order header's Tipo_Precio_Comanda), 1 to 5; 0 leaves the
    ''' salon's or the terminal's.
    ''' </summary>
    Public TipoPrecioComanda As Integer

    ''' <summary>
    ''' Output of CalculatePrices. Discount1 and Discount2 are written only when IsCombinedPrice or
    ''' HasAuxiliaryArticle is set, and their rounded forms only when there is an aux slot.
    ''' </summary>
    Public Result As PriceResult

    ''' <summary>
    ''' Working slots, reset at the start of each calculation and replaced by the alternative or
    ''' promotion copies when those win.
    ''' </summary>
    Private mainSlot, auxSlot As PriceSlot
    ''' <summary>
    ''' Set by HayArticuloQueValorar; the stage calls on auxSlot run only while it is True.
    ''' </summary>
    Private hasAuxSlot As Boolean
    ''' <summary>
    ''' The sale's customer (Clientes) and its code, read again only when the code changes.
    ''' </summary>
    Private customerRow As CapaDatos.DsClientes.ClientesRow
    ''' <summary>
    ''' Customer code that customerRow belongs to. Its starting 0 with customerRow Nothing matches
    ''' the no-customer case, so code 0 never triggers a lookup.
    ''' </summary>
    Private customerCode As Decimal


    ''' <summary>
    ''' Pricing state of one article of the item. The four indices are price types from 0 to 5: 0
    ''' means free, and -1 is read as 1 by GetTariffPrice.
    ''' </summary>
    Public Structure PriceSlot
        ''' <summary>
        ''' Tariff1Index gives Price1, Tariff2Index gives Price2 after its discount, Tariff3Index
        ''' gives the Discount1/Discount2 split, and Tariff4Index gives Price3. Only
        ''' AplicarTipoPrecioBase sets 2 and 3; Tariff4Index is moved by base, happy hour, home
        ''' delivery, special tariff and customer stages.
        ''' </summary>
        Public Tariff1Index, Tariff2Index, Tariff3Index, Tariff4Index As Integer
        ''' <summary>
        ''' Set only by the manual price; it ends up in Result.Flag1.
        ''' </summary>
        Public IsLocked As Boolean
        ''' <summary>
        ''' Set when a happy hour band chose the price type; it ends up in Result.Flag2.
        ''' </summary>
        Public IsChanged As Boolean

        ''' <summary>
        ''' With HasOverride, this amount replaces the Tariff1Index lookup for Price1 and in both
        ''' best price comparisons.
        ''' </summary>
        Public ProfilePrice As Decimal
        Public AuxPrice As Decimal
        Public AuxPrice2 As Decimal
        ''' <summary>
        ''' With HasFixedPrice, this amount replaces the Tariff4Index lookup for Price3.
        ''' </summary>
        Public FixedPrice As Decimal
        Public HasOverride As Boolean
        Public HasFixedPrice As Boolean

        ''' <summary>
        ''' Discount that goes with Price1 (Result.Price4). On the main slot, a non-zero value set
        ''' by a stage wins over the article's DtoN at the end.
        ''' </summary>
        Public DiscountAmount As Decimal
        ''' <summary>
        ''' Discount that goes with Price3 (Result.Price5). Without HasFixedPrice, it is overwritten
        ''' with the article discount from the Tariff4Index lookup.
        ''' </summary>
        Public SurchargeAmount As Decimal

        ''' <summary>
        ''' Set by an applied offer and cleared by a manual price; it ends up in Result.IsActive.
        ''' </summary>
        Public SlotActive As Boolean
        ''' <summary>
        ''' Set when the temporary price covers the slot's sale price type, which makes
        ''' GetTariffPrice return TemporaryPriceRow.Precio. It is only True while that row exists.
        ''' It ends up in Result.IsTaxed.
        ''' </summary>
        Public SlotTaxed As Boolean
        ''' <summary>
        ''' Set by a sale price and cleared by a manual price. It keeps offers off the slot and ends
        ''' up in Result.IsExempt.
        ''' </summary>
        Public SlotExempt As Boolean
    End Structure

    ''' <summary>
    ''' Selects the columns GetTariffPrice reads. Standard reads PVP, proportion or temporary
    ''' prices; Combined reads the main article's Precio_Base_Combinado_n; Auxiliary reads the
    ''' second article's Precio_Aux_Combinado_n. TyC prices take precedence over every mode.
    ''' </summary>
    Private Enum PriceMode As Short
        Standard = 0
        Combined = 1
        Auxiliary = 2
    End Enum

    ''' <summary>
    ''' Amounts handed back for the line. Price1 is the sale price before its discount, Price2 the
    ''' theoretical price after its discount, Price3 the Tariff4Index price, and Price4 and Price5
    ''' the discounts of Price1 and Price3. Discount1 and Discount2 split the price without
    ''' invitation between the two articles.
    ''' </summary>
    Public Structure PriceResult
        Public Price1 As Decimal
        Public Price2 As Decimal
        Public Discount1 As Decimal
        Public Discount2 As Decimal
        Public Price3 As Decimal
        Public Price4 As Decimal
        Public Price5 As Decimal

        ''' <summary>
        ''' These hold the main slot's Tariff1Index, Tariff2Index and Tariff4Index price types, not
        ''' amounts.
        ''' </summary>
        Public ArticleId As Integer
        Public ProfileId As Integer
        Public TariffCode As Integer

        ''' <summary>
        ''' Results of zDecimales.FPrecio on Price1 to Price3, and on the two discounts when there
        ''' is an aux slot.
        ''' </summary>
        Public RoundedPrice1 As Decimal
        Public RoundedPrice2 As Decimal

        Public RoundedDiscount1 As Decimal
        Public RoundedDiscount2 As Decimal

        Public RoundedPrice3 As Decimal

        Public Flag1 As Boolean
        Public Flag2 As Boolean
        Public IsActive As Boolean
        Public IsTaxed As Boolean
        Public IsExempt As Boolean
    End Structure

    ''' <summary>
    ''' Runs only when HayArticuloQueValorar() returns True; otherwise Result keeps what it held. The main slot, and
    ''' the aux slot when hasAuxSlot is set, go through the same stages in lock step: each stage
    ''' finishes for main and then aux before the next one starts. An alternative from AplicarTipoPrecioCliente and a
    ''' promotion from AplicarPrecioTemporalTerminal are built on copies and taken only under the rules below. At the end the
    ''' tariff prices are looked up and written into Result.
    ''' </summary>
    Public Sub CalculatePrices()
        If HayArticuloQueValorar() Then
            ' Tariff1Index and Tariff2Index stay -1 until AplicarTipoPrecioBase sets them;
            ' HayArticuloQueValorar already cleared the rest of the slot.
            mainSlot.IsChanged = False
            mainSlot.Tariff1Index = -1
            mainSlot.Tariff2Index = -1
            mainSlot.SurchargeAmount = 0
            mainSlot.DiscountAmount = 0

            If hasAuxSlot Then
                auxSlot.IsChanged = False
                auxSlot.Tariff1Index = -1
                auxSlot.Tariff2Index = -1
                auxSlot.DiscountAmount = 0
                auxSlot.SurchargeAmount = 0

                ' Halving here, before any stage, gives each slot half of the typed manual price.
                ' The field keeps the halved amount afterwards.
                If IsHalfPrice Then
                    BasePrice /= 2
                End If
            End If

            ' Stage order matters, because a later stage overwrites the price type an earlier one
            ' chose. For example, a home delivery order during happy hour ends on Tipo_Precio_SDO,
            ' and a special tariff overrides both.
            AplicarTipoPrecioBase(mainSlot)
            If hasAuxSlot Then AplicarTipoPrecioBase(auxSlot)
            ' The found result is dropped here. The call only records in SlotTaxed whether the
            ' temporary price covers the base price type, and SlotTaxed is not recomputed when
            ' later stages move Tariff1Index, until the promotion check.
            AplicarPrecioTemporalTerminal(mainSlot)
            If hasAuxSlot Then AplicarPrecioTemporalTerminal(auxSlot)
            AplicarHoraFeliz(mainSlot)
            If hasAuxSlot Then AplicarHoraFeliz(auxSlot)
            AplicarTipoPrecioDomicilio(mainSlot)
            If hasAuxSlot Then AplicarTipoPrecioDomicilio(auxSlot)
            AplicarTipoPrecioConsumicion(mainSlot)
            If hasAuxSlot Then AplicarTipoPrecioConsumicion(auxSlot)
            AplicarTarifaEspecial(mainSlot)
            If hasAuxSlot Then AplicarTarifaEspecial(auxSlot)

            Dim hasAlternative As Boolean = False
            ' The customer price type is tried on copies, so the slots keep the price the earlier
            ' stages reached if the alternative loses.
            Dim altMain As PriceSlot = mainSlot
            Dim altAux As PriceSlot = auxSlot
            Dim isBetter As Boolean = False

            ' The aux copy goes through AplicarTipoPrecioCliente only when hasAlternative is still True after the main
            ' copy.
            AplicarTipoPrecioCliente(altMain, hasAlternative)
            If hasAuxSlot Then
                If hasAlternative Then AplicarTipoPrecioCliente(altAux, hasAlternative)
            End If
            If hasAlternative Then

                ' Under abnz() with the terminal's Mejor_Precio_Cliente set, the alternative must
                ' come out cheaper. In every other case it is taken as soon as the customer has a
                ' price type.
                If AppConfiguration.abnz() Then
                    If TerminalParametersRow.Mejor_Precio_Cliente Then

                        Dim altMainPrice, altMainDto As Decimal
                        altMainPrice = 0
                        altMainDto = 0

                        Dim altAuxPrice, altAuxDto As Decimal
                        altAuxPrice = 0
                        altAuxDto = 0

                        ' Combined articles price both halves from the combined columns. Otherwise
                        ' the aux price is looked up only for a second half and stays 0 for a
                        ' plain article.
                        If IsCombinedPrice Then
                            altMainPrice = GetTariffPrice(altMain.Tariff1Index, altMainDto, PriceMode.Combined)
                            altAuxPrice = GetTariffPrice(altAux.Tariff1Index, altAuxDto, PriceMode.Auxiliary)
                        Else
                            altMainPrice = GetTariffPrice(altMain.Tariff1Index, altMainDto, PriceMode.Standard)
                            If HasAuxiliaryArticle Then altAuxPrice = GetTariffPrice(altAux.Tariff1Index, altAuxDto, PriceMode.Standard)
                        End If

                        Dim curMainPrice, curMainDto, curAuxPrice, curAuxDto As Decimal
                        curMainPrice = 0
                        curMainDto = 0
                        curAuxPrice = 0
                        curAuxDto = 0

                        ' Current price: a set override price is used as is, with its stored
                        ' discount; otherwise it is looked up the same way as the alternative's.
                        If mainSlot.HasOverride Then
                            curMainPrice = mainSlot.ProfilePrice
                            curMainDto = mainSlot.DiscountAmount
                            If hasAuxSlot Then
                                curAuxPrice = auxSlot.ProfilePrice
                                curAuxDto = auxSlot.DiscountAmount
                            End If
                        Else
                            If IsCombinedPrice Then
                                curMainPrice = GetTariffPrice(mainSlot.Tariff1Index, curMainDto, PriceMode.Combined)
                                curAuxPrice = GetTariffPrice(auxSlot.Tariff1Index, curAuxDto, PriceMode.Auxiliary)
                            Else
                                curMainPrice = GetTariffPrice(mainSlot.Tariff1Index, curMainDto, PriceMode.Standard)
                                If HasAuxiliaryArticle Then curAuxPrice = GetTariffPrice(auxSlot.Tariff1Index, curAuxDto, PriceMode.Standard)
                            End If
                        End If

                        Dim curMax As Decimal
                        ' For a single article, or for halves that are averaged
                        ' (Precio_Mitades_Fastfood 2), the sums of both halves are compared with
                        ' only the main discount applied. If the discounted sums are 11 for the
                        ' alternative and 12 for the current price, the alternative wins; equal
                        ' sums keep the current price.
                        If Not HasAuxiliaryArticle OrElse (HasAuxiliaryArticle AndAlso AppState.GeneralParams.Precio_Mitades_Fastfood = 2) Then
                            If zRutinas.AplicarDescuento(altMainPrice + altAuxPrice, altMainDto) < zRutinas.AplicarDescuento(curMainPrice + curAuxPrice, curMainDto) Then
                                isBetter = True
                            End If
                        Else
                            curMainPrice = zRutinas.AplicarDescuento(curMainPrice, curMainDto)
                            curAuxPrice = zRutinas.AplicarDescuento(curAuxPrice, curAuxDto)

                            If curMainPrice >= curAuxPrice Then
                                curMax = curMainPrice
                            Else
                                curMax = curAuxPrice
                            End If

                            altMainPrice = zRutinas.AplicarDescuento(altMainPrice, altMainDto)
                            altAuxPrice = zRutinas.AplicarDescuento(altAuxPrice, altAuxDto)

                            Dim altMax As Decimal
                            If altMainPrice >= altAuxPrice Then
                                altMax = altMainPrice
                            Else
                                altMax = altAuxPrice
                            End If

                            If altMax < curMax Then
                                isBetter = True
                            End If
                        End If

                        ' Both copies are taken together, so main and aux come from the same
                        ' source. Without an aux slot, altAux is an untouched copy, so assigning
                        ' it changes nothing.
                        If isBetter Then
                            mainSlot = altMain
                            auxSlot = altAux
                        End If

                    Else
                        ' No best price check here: the customer's price type simply replaces the
                        ' one the stages chose.
                        mainSlot = altMain
                        If hasAuxSlot Then auxSlot = altAux
                    End If
                Else
                    mainSlot = altMain
                    If hasAuxSlot Then auxSlot = altAux
                End If

            End If

            ' From here the stages run on whatever slots the customer step left. Order again
            ' decides the outcome: a gift beats staff consumption, a sale price sets the override
            ' and fixed prices, and an invitation then drops the sale price to 0 but keeps the
            ' fixed price.
            AplicarTipoPrecioPersonal(mainSlot)
            If hasAuxSlot Then AplicarTipoPrecioPersonal(auxSlot)
            AplicarTipoPrecioRegalo(mainSlot)
            If hasAuxSlot Then AplicarTipoPrecioRegalo(auxSlot)
            AplicarRebajas(mainSlot)
            If hasAuxSlot Then AplicarRebajas(auxSlot)
            ' AplicarDescuentoCliente runs on the main slot only.
            AplicarDescuentoCliente(mainSlot)
            AplicarInvitacion(mainSlot)
            If hasAuxSlot Then AplicarInvitacion(auxSlot)

            Dim hasPromo As Boolean = False
            ' Copies again, so a promotion that doesn't win leaves the slots untouched.
            Dim promoMain As PriceSlot = mainSlot
            Dim promoAux As PriceSlot = auxSlot
            Dim isPromoBetter As Boolean = False

            ' The promotion is checked on copies taken after AplicarTipoPrecioPersonal to AplicarInvitacion, so it competes with the
            ' prices those stages produced. Unlike the alternative, it is kept only when strictly
            ' cheaper, whatever abnz() and Mejor_Precio_Cliente say.
            AplicarPrecioTemporalTerminal(promoMain, hasPromo)
            ' The aux copy is checked only when the main copy found a promotion. A miss on the aux
            ' copy clears hasPromo for the whole item.
            If hasAuxSlot Then
                If hasPromo Then AplicarPrecioTemporalTerminal(promoAux, hasPromo)
            End If
            If hasPromo Then

                Dim promoMainPrice, promoMainDto, promoAuxPrice, promoAuxDto As Decimal
                promoMainPrice = 0
                promoMainDto = 0
                promoAuxPrice = 0
                promoAuxDto = 0

                If IsCombinedPrice Then
                    promoMainPrice = GetTariffPrice(promoMain.Tariff1Index, promoMainDto, PriceMode.Combined)
                    promoAuxPrice = GetTariffPrice(promoAux.Tariff1Index, promoAuxDto, PriceMode.Auxiliary)
                Else
                    ' Non-combined lookups pass SlotTaxed, so the promotion copy is priced at
                    ' TemporaryPriceRow.Precio for its covered price type. The current price uses
                    ' the mark its own slot got earlier.
                    promoMainPrice = GetTariffPrice(promoMain.Tariff1Index, promoMainDto, PriceMode.Standard, promoMain.SlotTaxed)
                    If HasAuxiliaryArticle Then promoAuxPrice = GetTariffPrice(promoAux.Tariff1Index, promoAuxDto, PriceMode.Standard, promoAux.SlotTaxed)
                End If

                Dim actMainPrice, actMainDto, actAuxPrice, actAuxDto As Decimal
                actMainPrice = 0
                actMainDto = 0
                actAuxPrice = 0
                actAuxDto = 0

                ' At this point only a sale price can have set the override, since
                ' AplicarInvitacion clears it and offers come later.
                If mainSlot.HasOverride Then
                    actMainPrice = mainSlot.ProfilePrice
                    actMainDto = mainSlot.DiscountAmount
                    If hasAuxSlot Then
                        actAuxPrice = auxSlot.ProfilePrice
                        actAuxDto = auxSlot.DiscountAmount
                    End If
                Else
                    If IsCombinedPrice Then
                        actMainPrice = GetTariffPrice(mainSlot.Tariff1Index, actMainDto, PriceMode.Combined)
                        actAuxPrice = GetTariffPrice(auxSlot.Tariff1Index, actAuxDto, PriceMode.Auxiliary)
                    Else
                        actMainPrice = GetTariffPrice(mainSlot.Tariff1Index, actMainDto, PriceMode.Standard, mainSlot.SlotTaxed)
                        If HasAuxiliaryArticle Then actAuxPrice = GetTariffPrice(auxSlot.Tariff1Index, actAuxDto, PriceMode.Standard, auxSlot.SlotTaxed)
                    End If
                End If

                ' Same two comparison rules as for the customer price type, with a strict
                ' less-than, so a tie keeps the current price.
                If Not HasAuxiliaryArticle OrElse (HasAuxiliaryArticle AndAlso AppState.GeneralParams.Precio_Mitades_Fastfood = 2) Then
                    If zRutinas.AplicarDescuento(promoMainPrice + promoAuxPrice, promoMainDto) < zRutinas.AplicarDescuento(actMainPrice + actAuxPrice, actMainDto) Then
                        isPromoBetter = True
                    End If
                Else
                    actMainPrice = zRutinas.AplicarDescuento(actMainPrice, actMainDto)
                    actAuxPrice = zRutinas.AplicarDescuento(actAuxPrice, actAuxDto)

                    Dim actMax As Decimal
                    If actMainPrice >= actAuxPrice Then
                        actMax = actMainPrice
                    Else
                        actMax = actAuxPrice
                    End If

                    promoMainPrice = zRutinas.AplicarDescuento(promoMainPrice, promoMainDto)
                    promoAuxPrice = zRutinas.AplicarDescuento(promoAuxPrice, promoAuxDto)

                    Dim promoMax As Decimal
                    If promoMainPrice >= promoAuxPrice Then
                        promoMax = promoMainPrice
                    Else
                        promoMax = promoAuxPrice
                    End If

                    If promoMax < actMax Then
                        isPromoBetter = True
                    End If
                End If

                ' Without an aux slot, promoAux is an untouched copy, so assigning it changes
                ' nothing.
                If isPromoBetter Then
                    mainSlot = promoMain
                    auxSlot = promoAux
                End If

            End If

            ' AplicarOferta runs for both slots before AplicarPrecioManual starts.
            AplicarOferta(mainSlot)
            If hasAuxSlot Then AplicarOferta(auxSlot)
            ' The manual price runs last, so it replaces offers, sale prices and invitations. It
            ' also clears the SlotActive and SlotExempt marks those stages left.
            AplicarPrecioManual(mainSlot)
            If hasAuxSlot Then AplicarPrecioManual(auxSlot)


            'Calcular los 2 precios de Base y Devolver los precios en tpvt_comandas
            Dim mode As PriceMode
            ' Combined articles take their main amounts from the combined columns; the aux mode is
            ' chosen separately below.
            If IsCombinedPrice Then
                mode = PriceMode.Combined
            Else
                mode = PriceMode.Standard
            End If

            ' discount is one ByRef variable shared by every lookup below. Each call resets it,
            ' except a lookup of price type 0, which returns before touching it.
            Dim discount, mainTariff2Price, mainTariff3Price, mainTariff1Price As Decimal
            discount = 0
            ' Theoretical price: Tariff2Index is only set by AplicarTipoPrecioBase, so Price2 is
            ' the base price type after its own discount.
            mainTariff2Price = GetTariffPrice(mainSlot.Tariff2Index, discount, mode, mainSlot.SlotTaxed)

            mainTariff2Price = zRutinas.AplicarDescuento(mainTariff2Price, discount)
            If hasAuxSlot Then
                ' Price without invitation, needed only to split Discount1 and Discount2 between
                ' two articles.
                mainTariff3Price = GetTariffPrice(mainSlot.Tariff3Index, discount, mode, mainSlot.SlotTaxed)
                mainTariff3Price = zRutinas.AplicarDescuento(mainTariff3Price, discount)
            End If

            ' An override price replaces the lookup and keeps its own discount. Otherwise a
            ' discount a stage set, such as the customer's or an offer's, wins over the article's
            ' DtoN, which fills DiscountAmount only when it is 0.
            If mainSlot.HasOverride Then
                mainTariff1Price = mainSlot.ProfilePrice
            Else
                mainTariff1Price = GetTariffPrice(mainSlot.Tariff1Index, discount, mode, mainSlot.SlotTaxed)
                If mainSlot.DiscountAmount = 0 Then mainSlot.DiscountAmount = discount
            End If

            Dim mainTariff4Price As Decimal
            ' Same for Price3: a fixed price from a sale or manual price, otherwise the
            ' Tariff4Index lookup, whose article discount becomes SurchargeAmount.
            If mainSlot.HasFixedPrice Then
                mainTariff4Price = mainSlot.FixedPrice
            Else
                mainTariff4Price = GetTariffPrice(mainSlot.Tariff4Index, discount, mode, mainSlot.SlotTaxed)
                mainSlot.SurchargeAmount = discount
            End If

            Dim auxTariff2Price, auxTariff3Price, auxTariff1Price, auxTariff4Price As Decimal
            auxTariff2Price = 0
            auxTariff3Price = 0
            auxTariff1Price = 0
            auxTariff4Price = 0
            ' Aux amounts stay 0 without an aux slot; for combined items the aux slot reads
            ' Precio_Aux_Combinado_n from the second article's rows.
            If hasAuxSlot Then
                If IsCombinedPrice Then
                    mode = PriceMode.Auxiliary
                Else
                    mode = PriceMode.Standard
                End If

                auxTariff2Price = GetTariffPrice(auxSlot.Tariff2Index, discount, mode, auxSlot.SlotTaxed)
                auxTariff2Price = zRutinas.AplicarDescuento(auxTariff2Price, discount)
                auxTariff3Price = GetTariffPrice(auxSlot.Tariff3Index, discount, mode, auxSlot.SlotTaxed)
                auxTariff3Price = zRutinas.AplicarDescuento(auxTariff3Price, discount)

                If auxSlot.HasOverride Then
                    auxTariff1Price = auxSlot.ProfilePrice
                Else
                    auxTariff1Price = GetTariffPrice(auxSlot.Tariff1Index, discount, mode, auxSlot.SlotTaxed)
                    ' The aux DiscountAmount is always replaced by the lookup's discount, whatever
                    ' a stage set earlier.
                    auxSlot.DiscountAmount = discount
                End If

                If auxSlot.HasFixedPrice Then
                    auxTariff4Price = auxSlot.FixedPrice
                Else
                    auxTariff4Price = GetTariffPrice(auxSlot.Tariff4Index, discount, mode, auxSlot.SlotTaxed)
                    auxSlot.SurchargeAmount = discount
                End If
            End If

            Result.ArticleId = mainSlot.Tariff1Index
            Result.ProfileId = mainSlot.Tariff2Index
            Result.TariffCode = mainSlot.Tariff4Index

            Result.Flag1 = mainSlot.IsLocked
            Result.Flag2 = mainSlot.IsChanged
            Result.Price1 = mainTariff1Price
            Result.Price2 = mainTariff2Price

            Result.Price3 = mainTariff4Price
            ' Price4 and Price5 carry the discounts of Price1 and Price3 without applying them,
            ' while Price2 already had its discount applied.
            Result.Price4 = mainSlot.DiscountAmount
            Result.Price5 = mainSlot.SurchargeAmount

            'Si es leido para todos los que tambien tienen OTRO PRECIO, METER LAS LOGICAS obteniendo unos precios finales Result.Price1 y Result.Price2
            '------------------------------------------------------
            If IsCombinedPrice Then
                '-----------------------
                '1) Utilizamos la logica de en una COMANDA SIEMPRE DE COMANDAS ANIADIR
                Result.Price1 += auxTariff1Price
                ' Combined item: both articles' amounts add up into one line, so a base of 6 and
                ' an aux of 4 give Price1 10. Discount1 and Discount2 keep each article's price
                ' without invitation.
                Result.Price2 += auxTariff2Price

                Result.Price3 += auxTariff4Price
                Result.Discount1 = mainTariff3Price
                Result.Discount2 = auxTariff3Price

            ElseIf HasAuxiliaryArticle Then
                ' With Precio_Mitades_Fastfood 2, each amount is the average of the halves, so 12
                ' and 8 give 10. The price without invitation is split as half of the main one
                ' plus the rest of Price2: 12/2 = 6, then 10 − 6 = 4.
                If AppState.GeneralParams.Precio_Mitades_Fastfood = 2 Then
                    'SI HABILITA LA LEYENDA QUE INDICA QUE EN ESTE CASO SE COGERA EL PRECIO MEDIO PERO APLICANDO LOS PRECIOS PVP DE CADA UNO
                    Result.Price1 = (mainTariff1Price + auxTariff1Price) / 2
                    Result.Price2 = (mainTariff2Price + auxTariff2Price) / 2

                    Result.Price3 = (mainTariff4Price + auxTariff4Price) / 2

                    'Asignamos Result.Discount1 y Result.Discount2 para los 2 articulos = (mainTariff3Price / 2 y Result.Price2 - Result.Discount1)
                    Result.Discount1 = CDec(mainTariff3Price / 2)
                    Result.Discount2 = Result.Price2 - Result.Discount1
                Else
                    'CASO EN QUE NO SE HABILITE LA LEYENDA - PONEMOS EL MAXIMO
                    Dim totalTariff3 As Decimal = mainTariff3Price + auxTariff3Price
                    ' Otherwise the half with the higher discounted sale price gives the line's
                    ' prices. That half's price without invitation is split in proportion to both
                    ' halves: with main 12 and aux 8 the total is 20, Discount1 = 12·12/20 = 7.2
                    ' and Discount2 = 4.8.
                    If zRutinas.AplicarDescuento(mainTariff1Price, mainSlot.DiscountAmount) >= zRutinas.AplicarDescuento(auxTariff1Price, auxSlot.DiscountAmount) Then
                        ' The check avoids a division by zero; Discount1 then gets 0 and Discount2
                        ' takes the whole.
                        If totalTariff3 <> 0 Then
                            Result.Discount1 = CType(mainTariff3Price * mainTariff3Price / totalTariff3, Decimal)
                        Else
                            Result.Discount1 = 0
                        End If

                        Result.Discount2 = mainTariff3Price - Result.Discount1
                    Else
                        ' When the aux half is higher, its prices and discounts replace the main
                        ' ones, while ArticleId, ProfileId, TariffCode and the flags still come
                        ' from the main slot. With main 8 and aux 12, Discount1 = 8·12/20 = 4.8
                        ' and Discount2 = 7.2, still the main and aux shares of 12.
                        Result.Price1 = auxTariff1Price
                        Result.Price2 = auxTariff2Price

                        Result.Price3 = auxTariff4Price
                        Result.Price4 = auxSlot.DiscountAmount
                        Result.Price5 = auxSlot.SurchargeAmount

                        If totalTariff3 <> 0 Then
                            Result.Discount1 = CType(mainTariff3Price * auxTariff3Price / totalTariff3, Decimal)
                        Else
                            Result.Discount1 = 0
                        End If

                        Result.Discount2 = auxTariff3Price - Result.Discount1
                    End If
                End If

            End If
            '------------------------------------------------------

            Result.RoundedPrice1 = zDecimales.FPrecio(Result.Price1)
            Result.RoundedPrice2 = zDecimales.FPrecio(Result.Price2)
            Result.RoundedPrice3 = zDecimales.FPrecio(Result.Price3)

            If hasAuxSlot Then
                Result.RoundedDiscount1 = zDecimales.FPrecio(Result.Discount1)
                Result.RoundedDiscount2 = zDecimales.FPrecio(Result.Discount2)
            End If

            ' These flags reflect the main slot only.
            Result.IsActive = mainSlot.SlotActive
            Result.IsTaxed = mainSlot.SlotTaxed
            Result.IsExempt = mainSlot.SlotExempt

        End If

    End Sub

    ''' <summary>
    ''' Amount of one price type (tariff 1 to 5) for the main article, or for the second article in
    ''' Auxiliary mode. It returns the article discount DtoN through discount when the source allows
    ''' it. Sources are tried in order: TyC prices, the combined columns by mode, proportion prices,
    ''' then the temporary price or PVPn.
    ''' </summary>
    Private Function GetTariffPrice(ByVal tariff As Integer, ByRef discount As Decimal, Optional ByVal mode As PriceMode = PriceMode.Standard, Optional ByVal useTemporaryPrice As Boolean = False) As Decimal

        ' Out-of-range values, including the -1 of an unset index, are read as price type 1. Price
        ' type 0 is free and returns 0 with discount left untouched.
        If tariff < 0 Or tariff > 5 Then
            tariff = 1
        End If

        If tariff = 0 Then
            GetTariffPrice = 0

            Exit Function
        End If

        discount = 0

        ' DtoN always comes from the main article's rows; outside TyC, Auxiliary mode never hands
        ' it back.
        Dim articleDiscount As Decimal = 0

        Select Case tariff
            Case 1
                If ProfileArticleRow IsNot Nothing Then
                    articleDiscount = ProfileArticleRow.Dto1
                Else
                    articleDiscount = ArticleRow.Dto1
                End If

                Exit Select
            Case 2
                If ProfileArticleRow IsNot Nothing Then
                    articleDiscount = ProfileArticleRow.Dto2
                Else
                    articleDiscount = ArticleRow.Dto2
                End If

                Exit Select
            Case 3
                If ProfileArticleRow IsNot Nothing Then
                    articleDiscount = ProfileArticleRow.Dto3
                Else
                    articleDiscount = ArticleRow.Dto3
                End If

                Exit Select
            Case 4
                If ProfileArticleRow IsNot Nothing Then
                    articleDiscount = ProfileArticleRow.Dto4
                Else
                    articleDiscount = ArticleRow.Dto4
                End If

                Exit Select
            Case 5
                If ProfileArticleRow IsNot Nothing Then
                    articleDiscount = ProfileArticleRow.Dto5
                Else
                    articleDiscount = ArticleRow.Dto5
                End If

                Exit Select
        End Select

        Dim applyDiscount, usesTycPrice As Boolean
        applyDiscount = False
        usesTycPrice = False
        ' TyC pricing is decided by the main article for every mode, Auxiliary included, and takes
        ' precedence over all other sources.
        If ProfileArticleRow IsNot Nothing Then
            usesTycPrice = ProfileArticleRow.Aplicar_Precio_PorTyc
        Else
            usesTycPrice = ArticleRow.Aplicar_Precio_PorTyc
        End If
        If usesTycPrice Then
            If TycPriceRow Is Nothing Then
                GetTariffPrice = 0

                Exit Function
            End If

            ' The TyC discount switch is read from ArticleRow even when a profile row exists.
            If ArticleRow.AplicarDtosDelArticuloEn_Tyc Then
                discount = articleDiscount
            End If

            Select Case tariff
                Case 1
                    GetTariffPrice = TycPriceRow.PVP1
                    Exit Function
                Case 2
                    GetTariffPrice = TycPriceRow.PVP2
                    Exit Function
                Case 3
                    GetTariffPrice = TycPriceRow.PVP3
                    Exit Function
                Case 4
                    GetTariffPrice = TycPriceRow.PVP4
                    Exit Function
                Case 5
                    GetTariffPrice = TycPriceRow.PVP5
                    Exit Function
            End Select
        End If

        ' Combined hands back DtoN only with AplicarDtosDelArticuloEn_Combinados. Every case in
        ' both Combined and Auxiliary returns, so those modes never reach the proportion or PVP
        ' prices.
        Select Case mode
            Case PriceMode.Combined
                If ProfileArticleRow IsNot Nothing Then
                    applyDiscount = ProfileArticleRow.AplicarDtosDelArticuloEn_Combinados
                Else
                    applyDiscount = ArticleRow.AplicarDtosDelArticuloEn_Combinados
                End If

                If applyDiscount Then
                    discount = articleDiscount
                End If

                Select Case tariff
                    Case 1
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.Precio_Base_Combinado_1
                        Else
                            GetTariffPrice = ArticleRow.Precio_Base_Combinado_1
                        End If

                        Exit Function
                    Case 2
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.Precio_Base_Combinado_2
                        Else
                            GetTariffPrice = ArticleRow.Precio_Base_Combinado_2
                        End If

                        Exit Function
                    Case 3
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.Precio_Base_Combinado_3
                        Else
                            GetTariffPrice = ArticleRow.Precio_Base_Combinado_3
                        End If

                        Exit Function
                    Case 4
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.Precio_Base_Combinado_4
                        Else
                            GetTariffPrice = ArticleRow.Precio_Base_Combinado_4
                        End If

                        Exit Function
                    Case 5
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.Precio_Base_Combinado_5
                        Else
                            GetTariffPrice = ArticleRow.Precio_Base_Combinado_5
                        End If

                        Exit Function
                End Select
                Exit Select
            ' Auxiliary prices come from the second article's profile row, else its article row,
            ' and discount stays 0.
            Case PriceMode.Auxiliary
                Select Case tariff
                    Case 1
                        If AuxProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = AuxProfileArticleRow.Precio_Aux_Combinado_1
                        Else
                            GetTariffPrice = AuxArticleRow.Precio_Aux_Combinado_1
                        End If

                        Exit Function
                    Case 2
                        If AuxProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = AuxProfileArticleRow.Precio_Aux_Combinado_2
                        Else
                            GetTariffPrice = AuxArticleRow.Precio_Aux_Combinado_2
                        End If

                        Exit Function
                    Case 3
                        If AuxProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = AuxProfileArticleRow.Precio_Aux_Combinado_3
                        Else
                            GetTariffPrice = AuxArticleRow.Precio_Aux_Combinado_3
                        End If

                        Exit Function
                    Case 4
                        If AuxProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = AuxProfileArticleRow.Precio_Aux_Combinado_4
                        Else
                            GetTariffPrice = AuxArticleRow.Precio_Aux_Combinado_4
                        End If

                        Exit Function
                    Case 5
                        If AuxProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = AuxProfileArticleRow.Precio_Aux_Combinado_5
                        Else
                            GetTariffPrice = AuxArticleRow.Precio_Aux_Combinado_5
                        End If

                        Exit Function
                End Select
                Exit Select
        End Select
        ' Reached only in Standard mode, where applyDiscount is still False. Proportions 2 to 9
        ' use the proportion switch; any other ProportionCount falls through to the plain prices.
        If ProportionCount >= 2 AndAlso ProportionCount <= 9 Then
            If ProfileArticleRow IsNot Nothing Then
                applyDiscount = ProfileArticleRow.AplicarDtosDelArticuloEn_Proporciones
            Else
                applyDiscount = ArticleRow.AplicarDtosDelArticuloEn_Proporciones
            End If
        End If
        If applyDiscount Then
            discount = articleDiscount
        End If

        ' Each proportion count has its own five columns; for example, ProportionCount 3 with
        ' tariff 2 reads PVP2_Proporcion_3.
        Select Case ProportionCount
            Case 2
                Select Case tariff
                    Case 1
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP1_Proporcion_2
                        Else
                            GetTariffPrice = ArticleRow.PVP1_Proporcion_2
                        End If

                        Exit Function
                    Case 2
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP2_Proporcion_2
                        Else
                            GetTariffPrice = ArticleRow.PVP2_Proporcion_2
                        End If

                        Exit Function
                    Case 3
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP3_Proporcion_2
                        Else
                            GetTariffPrice = ArticleRow.PVP3_Proporcion_2
                        End If

                        Exit Function
                    Case 4
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP4_Proporcion_2
                        Else
                            GetTariffPrice = ArticleRow.PVP4_Proporcion_2
                        End If

                        Exit Function
                    Case 5
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP5_Proporcion_2
                        Else
                            GetTariffPrice = ArticleRow.PVP5_Proporcion_2
                        End If

                        Exit Function
                End Select
            Case 3
                Select Case tariff
                    Case 1
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP1_Proporcion_3
                        Else
                            GetTariffPrice = ArticleRow.PVP1_Proporcion_3
                        End If

                        Exit Function
                    Case 2
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP2_Proporcion_3
                        Else
                            GetTariffPrice = ArticleRow.PVP2_Proporcion_3
                        End If

                        Exit Function
                    Case 3
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP3_Proporcion_3
                        Else
                            GetTariffPrice = ArticleRow.PVP3_Proporcion_3
                        End If

                        Exit Function
                    Case 4
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP4_Proporcion_3
                        Else
                            GetTariffPrice = ArticleRow.PVP4_Proporcion_3
                        End If

                        Exit Function
                    Case 5
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP5_Proporcion_3
                        Else
                            GetTariffPrice = ArticleRow.PVP5_Proporcion_3
                        End If

                        Exit Function
                End Select
            Case 4
                Select Case tariff
                    Case 1
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP1_Proporcion_4
                        Else
                            GetTariffPrice = ArticleRow.PVP1_Proporcion_4
                        End If

                        Exit Function
                    Case 2
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP2_Proporcion_4
                        Else
                            GetTariffPrice = ArticleRow.PVP2_Proporcion_4
                        End If

                        Exit Function
                    Case 3
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP3_Proporcion_4
                        Else
                            GetTariffPrice = ArticleRow.PVP3_Proporcion_4
                        End If

                        Exit Function
                    Case 4
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP4_Proporcion_4
                        Else
                            GetTariffPrice = ArticleRow.PVP4_Proporcion_4
                        End If

                        Exit Function
                    Case 5
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP5_Proporcion_4
                        Else
                            GetTariffPrice = ArticleRow.PVP5_Proporcion_4
                        End If

                        Exit Function
                End Select
            Case 5
                Select Case tariff
                    Case 1
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP1_Proporcion_5
                        Else
                            GetTariffPrice = ArticleRow.PVP1_Proporcion_5
                        End If

                        Exit Function
                    Case 2
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP2_Proporcion_5
                        Else
                            GetTariffPrice = ArticleRow.PVP2_Proporcion_5
                        End If

                        Exit Function
                    Case 3
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP3_Proporcion_5
                        Else
                            GetTariffPrice = ArticleRow.PVP3_Proporcion_5
                        End If

                        Exit Function
                    Case 4
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP4_Proporcion_5
                        Else
                            GetTariffPrice = ArticleRow.PVP4_Proporcion_5
                        End If

                        Exit Function
                    Case 5
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP5_Proporcion_5
                        Else
                            GetTariffPrice = ArticleRow.PVP5_Proporcion_5
                        End If

                        Exit Function
                End Select
            Case 6
                Select Case tariff
                    Case 1
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP1_Proporcion_6
                        Else
                            GetTariffPrice = ArticleRow.PVP1_Proporcion_6
                        End If

                        Exit Function
                    Case 2
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP2_Proporcion_6
                        Else
                            GetTariffPrice = ArticleRow.PVP2_Proporcion_6
                        End If

                        Exit Function
                    Case 3
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP3_Proporcion_6
                        Else
                            GetTariffPrice = ArticleRow.PVP3_Proporcion_6
                        End If

                        Exit Function
                    Case 4
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP4_Proporcion_6
                        Else
                            GetTariffPrice = ArticleRow.PVP4_Proporcion_6
                        End If

                        Exit Function
                    Case 5
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP5_Proporcion_6
                        Else
                            GetTariffPrice = ArticleRow.PVP5_Proporcion_6
                        End If

                        Exit Function
                End Select
            Case 7
                Select Case tariff
                    Case 1
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP1_Proporcion_7
                        Else
                            GetTariffPrice = ArticleRow.PVP1_Proporcion_7
                        End If

                        Exit Function
                    Case 2
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP2_Proporcion_7
                        Else
                            GetTariffPrice = ArticleRow.PVP2_Proporcion_7
                        End If

                        Exit Function
                    Case 3
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP3_Proporcion_7
                        Else
                            GetTariffPrice = ArticleRow.PVP3_Proporcion_7
                        End If

                        Exit Function
                    Case 4
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP4_Proporcion_7
                        Else
                            GetTariffPrice = ArticleRow.PVP4_Proporcion_7
                        End If

                        Exit Function
                    Case 5
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP5_Proporcion_7
                        Else
                            GetTariffPrice = ArticleRow.PVP5_Proporcion_7
                        End If

                        Exit Function
                End Select
            Case 8
                Select Case tariff
                    Case 1
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP1_Proporcion_8
                        Else
                            GetTariffPrice = ArticleRow.PVP1_Proporcion_8
                        End If

                        Exit Function
                    Case 2
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP2_Proporcion_8
                        Else
                            GetTariffPrice = ArticleRow.PVP2_Proporcion_8
                        End If

                        Exit Function
                    Case 3
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP3_Proporcion_8
                        Else
                            GetTariffPrice = ArticleRow.PVP3_Proporcion_8
                        End If

                        Exit Function
                    Case 4
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP4_Proporcion_8
                        Else
                            GetTariffPrice = ArticleRow.PVP4_Proporcion_8
                        End If

                        Exit Function
                    Case 5
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP5_Proporcion_8
                        Else
                            GetTariffPrice = ArticleRow.PVP5_Proporcion_8
                        End If

                        Exit Function
                End Select
            Case 9
                Select Case tariff
                    Case 1
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP1_Proporcion_9
                        Else
                            GetTariffPrice = ArticleRow.PVP1_Proporcion_9
                        End If

                        Exit Function
                    Case 2
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP2_Proporcion_9
                        Else
                            GetTariffPrice = ArticleRow.PVP2_Proporcion_9
                        End If

                        Exit Function
                    Case 3
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP3_Proporcion_9
                        Else
                            GetTariffPrice = ArticleRow.PVP3_Proporcion_9
                        End If

                        Exit Function
                    Case 4
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP4_Proporcion_9
                        Else
                            GetTariffPrice = ArticleRow.PVP4_Proporcion_9
                        End If

                        Exit Function
                    Case 5
                        If ProfileArticleRow IsNot Nothing Then
                            GetTariffPrice = ProfileArticleRow.PVP5_Proporcion_9
                        Else
                            GetTariffPrice = ArticleRow.PVP5_Proporcion_9
                        End If

                        Exit Function
                End Select
        End Select
        ' Plain prices hand back DtoN by default. A fast food association uses its own switch, and
        ' a treatment association's switch wins when both codes are set.
        applyDiscount = True
        If ProfileArticleRow IsNot Nothing Then
            If ProfileArticleRow.CodigoAsocFastFood <> 0 Then
                applyDiscount = ProfileArticleRow.AplicarDtosDelArticuloEn_Fastfood
            End If

            If ProfileArticleRow.CodigoAsocTratamiento <> 0 Then
                applyDiscount = ProfileArticleRow.AplicarDtosDelArticuloEn_Tratamientos
            End If
        Else
            If ArticleRow.CodigoAsocFastFood <> 0 Then
                applyDiscount = ArticleRow.AplicarDtosDelArticuloEn_Fastfood
            End If

            If ArticleRow.CodigoAsocTratamiento <> 0 Then
                applyDiscount = ArticleRow.AplicarDtosDelArticuloEn_Tratamientos
            End If
        End If
        If applyDiscount Then
            discount = articleDiscount
        End If

        ' With useTemporaryPrice set and the temporary row marking this price type, that row's
        ' single Precio replaces PVPn.
        Select Case tariff
            Case 1
                If useTemporaryPrice AndAlso TemporaryPriceRow.Precio1 Then
                    GetTariffPrice = TemporaryPriceRow.Precio

                    Exit Function
                End If

                If ProfileArticleRow IsNot Nothing Then
                    GetTariffPrice = ProfileArticleRow.PVP1
                Else
                    GetTariffPrice = ArticleRow.PVP1
                End If

                Exit Function
            Case 2
                If useTemporaryPrice AndAlso TemporaryPriceRow.Precio2 Then
                    GetTariffPrice = TemporaryPriceRow.Precio

                    Exit Function
                End If

                If ProfileArticleRow IsNot Nothing Then
                    GetTariffPrice = ProfileArticleRow.PVP2
                Else
                    GetTariffPrice = ArticleRow.PVP2
                End If

                Exit Function
            Case 3
                If useTemporaryPrice AndAlso TemporaryPriceRow.Precio3 Then
                    GetTariffPrice = TemporaryPriceRow.Precio

                    Exit Function
                End If

                If ProfileArticleRow IsNot Nothing Then
                    GetTariffPrice = ProfileArticleRow.PVP3
                Else
                    GetTariffPrice = ArticleRow.PVP3
                End If

                Exit Function
            Case 4
                If useTemporaryPrice AndAlso TemporaryPriceRow.Precio4 Then
                    GetTariffPrice = TemporaryPriceRow.Precio

                    Exit Function
                End If

                If ProfileArticleRow IsNot Nothing Then
                    GetTariffPrice = ProfileArticleRow.PVP4
                Else
                    GetTariffPrice = ArticleRow.PVP4
                End If

                Exit Function
            Case 5
                If useTemporaryPrice AndAlso TemporaryPriceRow.Precio5 Then
                    GetTariffPrice = TemporaryPriceRow.Precio
                ElseIf ProfileArticleRow IsNot Nothing Then
                    GetTariffPrice = ProfileArticleRow.PVP5
                Else
                    GetTariffPrice = ArticleRow.PVP5
                End If

                Exit Function
        End Select

    End Function

#Region "Etapas del calculo"

    ''' <summary>
    ''' True when there is an article to price. It also decides whether the item has an aux slot
    ''' (a combined article or a second half with its article rows) and clears what the stages set
    ''' on the slots in an earlier calculation.
    ''' </summary>
    Private Function HayArticuloQueValorar() As Boolean
        If ArticleRow Is Nothing AndAlso ProfileArticleRow Is Nothing Then Return False

        ' An aux slot needs both a reason (combined article or second half) and a row for the
        ' second article. A combined flag without those rows prices the main slot alone.
        hasAuxSlot = (IsCombinedPrice OrElse HasAuxiliaryArticle) AndAlso (AuxArticleRow IsNot Nothing OrElse AuxProfileArticleRow IsNot Nothing)
        rrClear(mainSlot)
        rrClear(auxSlot)
        ' Makes NivelRebajas read the sale settings again, once, for this calculation.
        rebajasLevel = -1
        Return True
    End Function

    ''' <summary>
    ''' Leaves Tariff1Index, Tariff2Index, IsChanged and the discount amounts alone, because
    ''' CalculatePrices resets those itself.
    ''' </summary>
    Private Shared Sub rrClear(ByRef slot As PriceSlot)
        slot.Tariff3Index = -1
        slot.Tariff4Index = -1
        slot.IsLocked = False
        slot.ProfilePrice = 0
        slot.FixedPrice = 0
        slot.HasOverride = False
        slot.HasFixedPrice = False
        slot.SlotActive = False
        slot.SlotTaxed = False
        slot.SlotExempt = False
    End Sub

    ''' <summary>
    ''' The base price type: the order's own (TipoPrecioComanda), else the salon's for a salon order, else the
    ''' terminal's; 1 when none is set. It prices the sale, the theoretical prices and the price
    ''' without invitation.
    ''' </summary>
    Private Sub AplicarTipoPrecioBase(ByRef slot As PriceSlot)
        ' Example: TipoPrecioComanda 0, salon Tipo_Precio 0 and terminal 3 give 3. A salon value
        ' of 7 is above 0, so it is picked and then read as 1, without looking at the terminal.
        Dim tipo As Integer = 0
        If TipoPrecioComanda >= 1 AndAlso TipoPrecioComanda <= 5 Then
            tipo = TipoPrecioComanda
        ElseIf RoomPriceTypeRow IsNot Nothing AndAlso Valor(RoomPriceTypeRow, "Tipo_Precio") > 0 Then
            tipo = CInt(Valor(RoomPriceTypeRow, "Tipo_Precio"))
        ElseIf TerminalPriceTypeRow IsNot Nothing Then
            tipo = CInt(Valor(TerminalPriceTypeRow, "Tipo_Precio"))
        End If
        If tipo < 1 OrElse tipo > 5 Then tipo = 1

        ' All four price types start equal. Later stages move Tariff1Index, and mostly
        ' Tariff4Index, while 2 and 3 stay as set here.
        slot.Tariff1Index = tipo
        slot.Tariff2Index = tipo
        slot.Tariff3Index = tipo
        slot.Tariff4Index = tipo
    End Sub

    ''' <summary>
    ''' The customer's price type (Clientes.Tipo_Precio, 1 to 5) as the alternative to the price the
    ''' other stages worked out; found tells whether the customer has one. The theoretical prices
    ''' keep the base price type.
    ''' </summary>
    Private Sub AplicarTipoPrecioCliente(ByRef slot As PriceSlot, ByRef found As Boolean)
        found = False
        Dim cliente As CapaDatos.DsClientes.ClientesRow = ClienteVenta()
        If cliente Is Nothing Then Return
        ' A type outside 1 to 5, including the 0 of a missing or null column, means no
        ' alternative.
        Dim tipo As Decimal = Valor(cliente, "Tipo_Precio")
        If tipo < 1 OrElse tipo > 5 Then Return

        ' Tariff2Index and Tariff3Index stay on the base price type.
        slot.Tariff1Index = CInt(tipo)
        slot.Tariff4Index = CInt(tipo)
        found = True
    End Sub

    ''' <summary>
    ''' The terminal's temporary price (Precios_Temporales) for the slot's sale price type: it
    ''' applies when the row marks that price type (Precio1 to Precio5). found tells whether it does.
    ''' </summary>
    Private Sub AplicarPrecioTemporalTerminal(ByRef slot As PriceSlot, Optional ByRef found As Boolean = False)
        found = False
        ' The column checked is PrecioN for the current Tariff1Index, so Tariff1Index 3 reads
        ' Precio3. An unset or 0 sale price type never matches.
        If TemporaryPriceRow IsNot Nothing AndAlso slot.Tariff1Index >= 1 AndAlso slot.Tariff1Index <= 5 Then
            found = Marca(TemporaryPriceRow, "Precio" & slot.Tariff1Index)
        End If
        ' SlotTaxed is rewritten on each call, so a miss also clears it.
        slot.SlotTaxed = found
    End Sub

    ''' <summary>
    ''' Happy hour: with the terminal's Activar_HoraFeliz and a price type line marked Hora_Feliz,
    ''' the terminal's happy hour bands (Terminales_HoraFeliz: Tramo1..4 from Hora1 to Hora2, each
    ''' with its price type) give the sale price type for the time the article is priced at.
    ''' </summary>
    Private Sub AplicarHoraFeliz(ByRef slot As PriceSlot)
        ' Happy hour needs the terminal's switch and the Hora_Feliz mark on the salon's price type
        ' row, or on the terminal's when there is no salon row.
        If TerminalParametersRow Is Nothing OrElse Not Marca(TerminalParametersRow, "Activar_HoraFeliz") Then Return
        Dim tipoPrecio As DataRow = If(RoomPriceTypeRow IsNot Nothing, CType(RoomPriceTypeRow, DataRow), TerminalPriceTypeRow)
        If tipoPrecio Is Nothing OrElse Not Marca(tipoPrecio, "Hora_Feliz") Then Return

        ' Bands are loaded once per instance for the terminal's Codigo and reused on later calls,
        ' even if TerminalParametersRow changes.
        If happyHours Is Nothing Then
            happyHours = New DataTable("Terminales_HoraFeliz")
            Using ta As New CapaUtil.zTableAdapter
                ta.FillConParametros(happyHours, "*", "Terminales_HoraFeliz", "Codigo = @Codigo",
                                     New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Valor(TerminalParametersRow, "Codigo"))}, "Linea")
            End Using
        End If

        ' Only the time of day of ValidTo counts; the date is ignored.
        Dim hora As TimeSpan = ValidTo.TimeOfDay
        For Each banda As DataRow In happyHours.Rows
            For n As Integer = 1 To 4
                ' A band missing its columns or either of its hours is skipped.
                If banda.Table.Columns.Contains("Tramo" & n & "_Hora1") = False OrElse banda.IsNull("Tramo" & n & "_Hora1") OrElse banda.IsNull("Tramo" & n & "_Hora2") Then Continue For
                Dim desde As TimeSpan = CDate(banda("Tramo" & n & "_Hora1")).TimeOfDay
                Dim hasta As TimeSpan = CDate(banda("Tramo" & n & "_Hora2")).TimeOfDay
                ' A band whose end is before its start runs past midnight.
                Dim dentro As Boolean = If(desde <= hasta, hora >= desde AndAlso hora < hasta, hora >= desde OrElse hora < hasta)
                ' For example, a band from 22:00 to 02:00 holds 23:30 and 01:00 but not 02:00.
                ' Equal hours make an empty band that never matches.
                Dim tipo As Decimal = Valor(banda, "Tipo_Precio" & n)
                ' The first band in table order that holds the time with a valid price type wins.
                ' A band that holds the time but has an invalid type is passed over.
                If dentro AndAlso tipo >= 1 AndAlso tipo <= 5 Then
                    slot.Tariff1Index = CInt(tipo)
                    slot.Tariff4Index = CInt(tipo)
                    slot.IsChanged = True
                    Exit Sub
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Cached bands, Nothing until first needed; HayArticuloQueValorar does not clear them.
    ''' </summary>
    Private happyHours As DataTable

    ''' <summary>
    ''' Home delivery and pick-up orders are sold at the terminal's home delivery price type
    ''' (Tipo_Precio_SDO) when it has one.
    ''' </summary>
    Private Sub AplicarTipoPrecioDomicilio(ByRef slot As PriceSlot)
        ' Other order types keep their price type.
        If OrderType <> TiposComanda.Domicilio AndAlso OrderType <> TiposComanda.Recoger Then Return
        ' A missing terminal row or column gives 0, which leaves the slot as it is.
        Dim tipo As Decimal = Valor(TerminalParametersRow, "Tipo_Precio_SDO")
        If tipo < 1 OrElse tipo > 5 Then Return
        slot.Tariff1Index = CInt(tipo)
        slot.Tariff4Index = CInt(tipo)
    End Sub

    ''' <summary>
    ''' A consumption of an entry ticket (IsTakeAway) is sold at the line's consumption price type
    ''' (ComboIndex, -1 when the line has none), else at the article's Tipo_Precio_Consumicion, which
    ''' the line then keeps. Price type 0 makes it free.
    ''' </summary>
    Private Sub AplicarTipoPrecioConsumicion(ByRef slot As PriceSlot)
        If Not IsTakeAway Then Return
        ' A ComboIndex from 0 to 5 set on the line is used as is. Otherwise the article's column
        ' fills ComboIndex: -1 with an article value of 2 stores 2 and prices the line at 2.
        If ComboIndex < 0 OrElse ComboIndex > 5 Then
            If ArticleRow Is Nothing OrElse ArticleRow.IsNull("Tipo_Precio_Consumicion") Then Return
            ComboIndex = CInt(ArticleRow.Tipo_Precio_Consumicion)
            If ComboIndex < 0 OrElse ComboIndex > 5 Then Return
        End If
        ' Only the sale price type moves. A value of 0 makes GetTariffPrice return 0, while Price3
        ' keeps Tariff4Index.
        slot.Tariff1Index = ComboIndex
    End Sub

    ''' <summary>
    ''' The special tariff (diets) the order is in gives its own price type (ProfileCode).
    ''' </summary>
    Private Sub AplicarTarifaEspecial(ByRef slot As PriceSlot)
        If ProfileCode < 1 OrElse ProfileCode > 5 Then Return
        slot.Tariff1Index = ProfileCode
        slot.Tariff4Index = ProfileCode
    End Sub

    ''' <summary>
    ''' Staff consumption (IsPromotion) is sold at the terminal's staff price type
    ''' (Tipo_Precio_Personal); 0 makes it free.
    ''' </summary>
    Private Sub AplicarTipoPrecioPersonal(ByRef slot As PriceSlot)
        If Not IsPromotion Then Return
        ' A value outside 0 to 5, or a missing terminal row or column, gives 0, so a staff line is
        ' free unless a valid type is set.
        slot.Tariff1Index = PriceTypeOrZero(Valor(TerminalParametersRow, "Tipo_Precio_Personal"))
    End Sub

    ''' <summary>
    ''' A gift (IsMixed) is sold at the terminal's gift price type (Tipo_Precio_Regalo); 0 makes it
    ''' free.
    ''' </summary>
    Private Sub AplicarTipoPrecioRegalo(ByRef slot As PriceSlot)
        If Not IsMixed Then Return
        slot.Tariff1Index = PriceTypeOrZero(Valor(TerminalParametersRow, "Tipo_Precio_Regalo"))
    End Sub

    ''' <summary>
    ''' Sales (rebajas): with Activacion_RebajasTyC's level 2 to 4 in force on the date (no limit
    ''' date, or not past it) and the article's season on sale (all seasons, or a line for its
    ''' Temporada), sale price 1 to 3 (Precio_Rebajas_n with Dto_Rebajas_n) is the slot's price,
    ''' also without invitation.
    ''' </summary>
    Private Sub AplicarRebajas(ByRef slot As PriceSlot)
        ' Sale prices come from the profile row when there is one.
        Dim fila As DataRow = If(ProfileArticleRow IsNot Nothing, CType(ProfileArticleRow, DataRow), ArticleRow)
        Dim conRebajas As Boolean = False
        ' Any non-zero sale price or discount among the three levels puts the article on sale.
        ' Only then is NivelRebajas consulted, which may read the database.
        For n As Integer = 1 To 3
            If Valor(fila, "Precio_Rebajas_" & n) <> 0 OrElse Valor(fila, "Dto_Rebajas_" & n) <> 0 Then conRebajas = True
        Next
        If Not conRebajas Then Return
        Dim nivel As Integer = NivelRebajas()
        If nivel = 0 Then Return
        Dim precio As Decimal = Valor(fila, "Precio_Rebajas_" & nivel)
        Dim dto As Decimal = Valor(fila, "Dto_Rebajas_" & nivel)
        ' The level in force may have nothing set for this article even though another level does;
        ' the slot is then left as is.
        If precio = 0 AndAlso dto = 0 Then Return

        ' A sale with only a discount keeps the amount of the current sale price type. For
        ' example, level 2 with Dto_Rebajas_2 set and Precio_Rebajas_2 at 0 uses PVPn of
        ' Tariff1Index, or the temporary price when SlotTaxed is set.
        If precio = 0 Then precio = GetTariffPrice(slot.Tariff1Index, Nothing, PriceMode.Standard, slot.SlotTaxed)
        ' Both the override and the fixed price get the sale amount, so Price1 and Price3 show it
        ' and Price4 and Price5 show its discount. SlotExempt then keeps AplicarOferta away.
        slot.HasOverride = True
        slot.ProfilePrice = precio
        slot.DiscountAmount = dto
        slot.HasFixedPrice = True
        slot.FixedPrice = precio
        slot.SurchargeAmount = dto
        slot.SlotExempt = True
    End Sub

    ''' <summary>
    ''' -1 means not read yet in this calculation, 0 means no sale, and 1 to 3 is the level in
    ''' force.
    ''' </summary>
    Private rebajasLevel As Integer = -1

    ''' <summary>
    ''' The sale price (1 to 3) in force for the article, 0 when none is.
    ''' </summary>
    Private Function NivelRebajas() As Integer
        If rebajasLevel >= 0 Then Return rebajasLevel
        ' Set before any early return, so a failed lookup is also cached as 0 for the rest of the
        ' calculation.
        rebajasLevel = 0
        If ArticleRow Is Nothing Then Return 0

        Dim activacion As New DataTable("Activacion_RebajasTyC")
        Dim temporadas As New DataTable("Activacion_RebajasLineasTyC")
        Using ta As New CapaUtil.zTableAdapter
            ta.Fill(activacion, "*", "Activacion_RebajasTyC", "Codigo = 1")
            If activacion.Rows.Count = 0 Then Return 0
            Dim fila As DataRow = activacion.Rows(0)
            Dim nivel As Decimal = Valor(fila, "Activar_Rebajas")
            ' Activar_Rebajas values 2, 3 and 4 map to levels 1, 2 and 3; any other value means no
            ' sale.
            If nivel < 2 OrElse nivel > 4 Then Return 0
            ' A null or minimal limit date means no limit. The limit day itself is still in force,
            ' but the day after it is not.
            If Not fila.IsNull("Fecha_Limite_Rebajas") AndAlso CDate(fila("Fecha_Limite_Rebajas")) <> CapaUtil.zSQL.FechaMinima AndAlso ValidTo.Date > CDate(fila("Fecha_Limite_Rebajas")).Date Then Return 0
            If Not Marca(fila, "Todas_Las_Temporadas") Then
                ' A null season is sent as an empty string, which then needs its own line to be on
                ' sale.
                Dim temporada As String = If(ArticleRow.IsNull("Temporada"), "", ArticleRow.Temporada)
                ta.FillConParametros(temporadas, "Codigo_Temporada", "Activacion_RebajasLineasTyC", "Codigo = 1 AND Codigo_Temporada = @Temporada",
                                     New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Temporada", temporada)})
                If temporadas.Rows.Count = 0 Then Return 0
            End If
            ' For example, Activar_Rebajas 3 gives level 2.
            rebajasLevel = CInt(nivel - 1)
        End Using
        Return rebajasLevel
    End Function

    ''' <summary>
    ''' The customer's discount (Clientes.Descuento) for the whole item, on the main slot only.
    ''' </summary>
    Private Sub AplicarDescuentoCliente(ByRef slot As PriceSlot)
        Dim cliente As CapaDatos.DsClientes.ClientesRow = ClienteVenta()
        If cliente Is Nothing Then Return
        ' Only a positive discount is applied. It replaces any discount the main slot already
        ' carries, such as a sale discount, and an invitation later clears it.
        Dim dto As Decimal = Valor(cliente, "Descuento")
        If dto > 0 Then slot.DiscountAmount = dto
    End Sub

    ''' <summary>
    ''' An invitation (IsEatIn) is free: the sale price type becomes 0 while the price without
    ''' invitation keeps its own. An article that may not be sold as an invitation
    ''' (NO_VenderComoInvitacion) clears the invitation and its reason.
    ''' </summary>
    Private Sub AplicarInvitacion(ByRef slot As PriceSlot)
        If Not IsEatIn Then Return
        Dim fila As DataRow = If(ProfileArticleRow IsNot Nothing, CType(ProfileArticleRow, DataRow), ArticleRow)
        ' Clearing IsEatIn changes the public field, so the aux slot's call returns early and the
        ' caller sees the invitation dropped.
        If Marca(fila, "NO_VenderComoInvitacion") Then
            IsEatIn = False
            ProfileName = ""
            Return
        End If
        ' Tariff1Index 0 makes Price1 0. The override and discount are removed so a sale price
        ' can't restore them, while Tariff3Index and any fixed price stay for the price without
        ' invitation.
        slot.Tariff1Index = 0
        slot.HasOverride = False
        slot.DiscountAmount = 0
    End Sub

    ''' <summary>
    ''' The article's shop offer of price and discount (Tipo_Oferta_Activa 1, within its dates)
    ''' sets the slot's price (Oferta1_Precio, when not 0) and discount (Oferta1_Dto). It is not
    ''' given on free lines, on sale prices, or to a customer who takes no offers
    ''' (Aplicar_Ofertas_En_TPV).
    ''' </summary>
    Private Sub AplicarOferta(ByRef slot As PriceSlot)
        ' Free lines and sale prices take no offer.
        If slot.Tariff1Index = 0 OrElse slot.SlotExempt Then Return
        Dim cliente As CapaDatos.DsClientes.ClientesRow = ClienteVenta()
        ' A customer whose Aplicar_Ofertas_En_TPV is null, or having no customer at all, still
        ' allows offers.
        If cliente IsNot Nothing AndAlso Not cliente.IsNull("Aplicar_Ofertas_En_TPV") AndAlso Not cliente.Aplicar_Ofertas_En_TPV Then Return

        Dim oferta As OfertaTda
        Dim hayOferta As Boolean
        ' The offer is looked up at ValidTo for the profile row when there is one, else for the
        ' article row.
        If ProfileArticleRow IsNot Nothing Then
            hayOferta = PosTerminalConfig.TieneOfertaPerfil(ProfileArticleRow, ValidTo, oferta)
        Else
            hayOferta = PosTerminalConfig.TieneOfertaArticulo(ArticleRow, ValidTo, oferta)
        End If
        ' Only a price-and-discount offer counts; other offer types leave the slot as it is.
        If Not hayOferta OrElse oferta.Tipo <> TiposOfertaTDA.PrecioDto Then Return

        ' A 0 in either part keeps the slot's existing value, yet SlotActive still marks the offer
        ' as given.
        If oferta.PrecioDto.Precio <> 0 Then
            slot.HasOverride = True
            slot.ProfilePrice = oferta.PrecioDto.Precio
        End If
        If oferta.PrecioDto.Descuento <> 0 Then slot.DiscountAmount = oferta.PrecioDto.Descuento
        slot.SlotActive = True
    End Sub

    ''' <summary>
    ''' A manual price (IsHalfPrice, with BasePrice halved between the two slots of a combined
    ''' item) replaces every other price, the one without invitation too, and locks the line's
    ''' price; offers and sale prices no longer apply.
    ''' </summary>
    Private Sub AplicarPrecioManual(ByRef slot As PriceSlot)
        If Not IsHalfPrice Then Return
        slot.HasOverride = True
        slot.ProfilePrice = BasePrice
        slot.HasFixedPrice = True
        slot.FixedPrice = BasePrice
        ' Ends up in Result.Flag1.
        slot.IsLocked = True
        ' The marks for an offer or sale price are cleared, since the manual price replaced both.
        slot.SlotActive = False
        slot.SlotExempt = False
    End Sub

    ''' <summary>
    ''' The sale's customer: Context's customer code (BaseAmount) when the sale has one.
    ''' </summary>
    Private Function ClienteVenta() As CapaDatos.DsClientes.ClientesRow
        Dim codigo As Decimal = 0
        ' A missing or disabled Context means no customer, code 0.
        If Context IsNot Nothing AndAlso Context.IsEnabled Then codigo = Context.BaseAmount
        ' The row is read only when the code changes, so the several customer stages of one
        ' calculation share one lookup. A code going back to 0 drops the row.
        If codigo <> customerCode Then
            customerCode = codigo
            customerRow = If(codigo = 0, Nothing, CustomerMaintenance.ObtenerCliente(codigo))
        End If
        Return customerRow
    End Function

    ''' <summary>
    ''' Anything out of range becomes 0, which is free; CInt rounds a fractional value.
    ''' </summary>
    Private Shared Function PriceTypeOrZero(ByVal tipo As Decimal) As Integer
        If tipo < 0 OrElse tipo > 5 Then Return 0
        Return CInt(tipo)
    End Function

    ''' <summary>
    ''' A missing row, a missing column or a null value reads as 0, so callers need no null checks
    ''' of their own.
    ''' </summary>
    Private Shared Function Valor(ByVal fila As DataRow, ByVal columna As String) As Decimal
        If fila Is Nothing OrElse Not fila.Table.Columns.Contains(columna) OrElse fila.IsNull(columna) Then Return 0
        Return CDec(fila(columna))
    End Function

    ''' <summary>
    ''' Same rules for flags: a missing row, column or value reads as False.
    ''' </summary>
    Private Shared Function Marca(ByVal fila As DataRow, ByVal columna As String) As Boolean
        If fila Is Nothing OrElse Not fila.Table.Columns.Contains(columna) OrElse fila.IsNull(columna) Then Return False
        Return CBool(fila(columna))
    End Function

#End Region

End Class
