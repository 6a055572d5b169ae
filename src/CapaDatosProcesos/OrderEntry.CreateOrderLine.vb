' Builds one new order line row for an article being sold and returns it, or returns Nothing when
' the sale is refused. Article attributes come from the terminal-profile row when one is given,
' otherwise from the base article row. When a split or customer-linked combination is in progress,
' SplitSource or MergeSource then overrides most of them. Description edits, offer prefixes, price
' confirmation, the scale dialog and a stock-units check follow in that order, and any of them can
' end the call early. Only after every check passes is a row created from the order's line table
' and filled column by column. The row is not added to the table here, and the last step resets
' the scale's weighing mode.
Imports CapaUtil.ModTiposTpv

Imports CapaDatos
Imports CapaUtil
Imports CapaRecursos
Imports CapaDatos_Gestion
Imports CapaUtil.zMensajeriaWinForms

Partial Public Class OrderEntry
  Implements IDisposable, IEmisorMensajes, IProveedorDisenyosImpresion

  ''' <summary>
  ''' Prompt callback for a free description. It is invoked with null-conditional syntax, so when no
  ''' handler is attached, cancelled keeps its initial True and the description stays as it was.
  ''' </summary>
  Private _messageRequested As InformativeCodeHandler
  ''' <summary>
  ''' Price-confirmation callback. When no handler is attached, priceCancelled keeps its initial
  ''' True and the calculator's prices are left untouched.
  ''' </summary>
  Private _priceChange As AmountAdjustHandler

  ''' <summary>
  ''' Returns Nothing when the article is missing, not sellable, rejected at the scale, or refused
  ''' by the stock check. proportionNumber values 2 to 9 select that proportion slot; any other
  ''' value uses slot 1 with quantity 1. skipPrompts suppresses the description prompt, price
  ''' confirmation and the scale step, but not the stock check. allowNotSellable only takes effect
  ''' together with AppConfig.emx.ateo.
  ''' </summary>
  Private Function CreateOrderLine(ByVal order As Order2,
                                   ByVal profileArticle As DsPerfilesTpv.Tpv_ArticulosPerfilRow,
                                   ByVal article As DsParametrosTpv.Tpv_ArticulosRow,
                                   ByVal priceCalculator As ArticlePriceCalculator,
                                   ByVal units As Decimal,
                                   ByVal requestWeight As Boolean,
                                   ByVal proportionNumber As Integer,
                                   ByVal isProportion As Boolean,
                                   ByVal sizeColor As TallaColorCopa,
                                   Optional ByVal mainDepartment As Decimal = 0D,
                                   Optional ByVal publicRelations As Decimal = 0D,
                                   Optional ByVal skipPrompts As Boolean = False,
                                   Optional ByVal allowNotSellable As Boolean = False) As DsComandas.Comandas_LineasRow

    ' Passed to ScaleLock.VenderPLU and later written to Tara_Predefinida. When the scale step is
    ' skipped (skipPrompts or approximateWeight), it keeps its default False.
    Dim isPresetTare As Boolean
    ' Filled by the price-change handler and applied only when the confirmation is not cancelled.
    Dim newPrice As Decimal
    Dim weighedAmount As Decimal
    Dim scaleFlag As Boolean

    ' A missing base article ends the call before any message or prompt. The base row is needed
    ' even when a profile row is given, because Codigo_Guardarropa and Temporada are read from it
    ' further down.
    If article Is Nothing Then
      Return Nothing
    End If

    ' A line is refused if either the profile row (when present) or the base article is not
    ' sellable. Getting past this needs both AppConfig.emx.ateo and allowNotSellable. For example,
    ' a sellable profile row with a non-sellable base article and allowNotSellable True is still
    ' refused when that setting is off.
    If (profileArticle IsNot Nothing AndAlso Not profileArticle.Vendible) OrElse Not article.Es_Vendible Then
      If Not AppConfig.emx.ateo OrElse Not allowNotSellable Then
        MessageBoxError(Traducs.Traducs.Traduc(9166), False, False)
        Return Nothing
      End If
    End If

    ' With no size/color PLU, the three dimension names and descriptions are blanked, so the TyC
    ' name and description columns of the line end up empty. The dimension numbers and TyC are
    ' copied as passed.
    If sizeColor.PLU = 0D Then
      sizeColor.NombreD1 = ""
      sizeColor.DescripcionD1 = ""
      sizeColor.NombreD2 = ""
      sizeColor.DescripcionD2 = ""
      sizeColor.NombreD3 = ""
      sizeColor.DescripcionD3 = ""
    End If

    Dim plu As Decimal
    Dim description As String
    Dim ticketDescription As String
    Dim kitchenDescription As String
    Dim displayDescription As String
    Dim freeDescription As Boolean
    Dim confirmPrice As Boolean
    Dim department As Decimal
    Dim auxPrinters As String
    Dim taxCode As Decimal
    Dim taxRate As Decimal
    Dim warnPriceWeightChange As Boolean
    Dim noWarnIfZero As Boolean
    Dim priceEditable As Boolean
    Dim noPrintIfZero As Boolean
    Dim proportionDescription As String
    Dim proportionQuantity As Decimal
    Dim proportionPlu As Decimal
    Dim isWeight As Boolean
    Dim tare As Decimal
    Dim printLevel As Decimal
    Dim groupingType As Decimal
    Dim averageCost As Decimal
    Dim lastCost As Decimal
    Dim breakdownType As TiposDesgloseComandas
    Dim breakdownCode As Decimal
    Dim extraPoints As Decimal
    Dim pointsPerAmount As Decimal
    Dim giftPointsPerPoints As Decimal
    Dim giftPointsRequired As Decimal
    Dim auxComboPlu As Decimal
    Dim secondHalfPlu As Decimal
    Dim baseDescription As String
    Dim auxDescription As String
    Dim auxComboDepartment As Decimal
    Dim auxComboMainDepartment As Decimal
    Dim baseComboTheoreticalPrice As Decimal
    Dim auxComboTheoreticalPrice As Decimal
    Dim baseComboAverageCost As Decimal
    Dim auxComboAverageCost As Decimal
    Dim baseComboLastCost As Decimal
    Dim auxComboLastCost As Decimal
    Dim secondHalfBreakdownCode As Decimal
    Dim storeOfferType As Decimal
    Dim offerGiftDescription As String
    Dim offerTextPrefix As String
    Dim isEntry As Boolean
    Dim productOrService As Decimal
    Dim forcedTaxRegime As Integer
    Dim descriptionModified As Boolean
    Dim weighingId As String
    Dim approximateWeight As Boolean
    Dim line As DsComandas.Comandas_LineasRow
    Dim forcedTaxCode As Decimal
    Dim currentTime As DateTime

    ' The profile row takes precedence for every attribute. The base article supplies them only
    ' when no profile row is passed.
    If profileArticle IsNot Nothing Then
      plu = profileArticle.Cod_Articulo
      description = profileArticle.Descripcion
      ticketDescription = profileArticle.Descripcion_Ticket
      kitchenDescription = profileArticle.Descripcion_Cocina
      displayDescription = profileArticle.Descripcion_Display
      freeDescription = profileArticle.Descripcion_Libre
      confirmPrice = profileArticle.Confimacion_Precio
      department = profileArticle.Cod_Depto_Venta
      taxCode = profileArticle.Cod_Iva_Venta
      taxRate = profileArticle.Iva
      auxPrinters = profileArticle.Impresoras_Aux
      warnPriceWeightChange = profileArticle.Avisar_Modif_Precio_Peso
      noWarnIfZero = profileArticle.No_Avisar_Si_Precio_O_Unid_Cero
      priceEditable = profileArticle.Precio_Modificable
      noPrintIfZero = profileArticle.No_Imprimir_Ticket_Si_Valor_Cero
      isWeight = profileArticle.Es_Peso
      tare = profileArticle.Tara

      ' A non-zero mainDepartment selects the _Sub print level and grouping. The base-article
      ' branch has no such distinction.
      If mainDepartment = 0D Then
        printLevel = profileArticle.Nivel_Impresion
        groupingType = profileArticle.Tipo_Agrupacion_General
      Else
        printLevel = profileArticle.Nivel_Impresion_Sub
        groupingType = profileArticle.Tipo_Agrupacion_General_Sub
      End If

      ' Case Else covers 0, 1, negatives and values above 9. It takes description slot 1, a
      ' quantity of 1 and the article's own code, so stock is taken from the article itself.
      Select Case proportionNumber
        Case 2
          proportionDescription = profileArticle.Descripcion_Proporcion_2
          proportionQuantity = profileArticle.Cantidad_Descontar_Proporcion_2
          proportionPlu = profileArticle.PLU_Descontar_Proporcion_2
        Case 3
          proportionDescription = profileArticle.Descripcion_Proporcion_3
          proportionQuantity = profileArticle.Cantidad_Descontar_Proporcion_3
          proportionPlu = profileArticle.PLU_Descontar_Proporcion_3
        Case 4
          proportionDescription = profileArticle.Descripcion_Proporcion_4
          proportionQuantity = profileArticle.Cantidad_Descontar_Proporcion_4
          proportionPlu = profileArticle.PLU_Descontar_Proporcion_4
        Case 5
          proportionDescription = profileArticle.Descripcion_Proporcion_5
          proportionQuantity = profileArticle.Cantidad_Descontar_Proporcion_5
          proportionPlu = profileArticle.PLU_Descontar_Proporcion_5
        Case 6
          proportionDescription = profileArticle.Descripcion_Proporcion_6
          proportionQuantity = profileArticle.Cantidad_Descontar_Proporcion_6
          proportionPlu = profileArticle.PLU_Descontar_Proporcion_6
        Case 7
          proportionDescription = profileArticle.Descripcion_Proporcion_7
          proportionQuantity = profileArticle.Cantidad_Descontar_Proporcion_7
          proportionPlu = profileArticle.PLU_Descontar_Proporcion_7
        Case 8
          proportionDescription = profileArticle.Descripcion_Proporcion_8
          proportionQuantity = profileArticle.Cantidad_Descontar_Proporcion_8
          proportionPlu = profileArticle.PLU_Descontar_Proporcion_8
        Case 9
          proportionDescription = profileArticle.Descripcion_Proporcion_9
          proportionQuantity = profileArticle.Cantidad_Descontar_Proporcion_9
          proportionPlu = profileArticle.PLU_Descontar_Proporcion_9
        Case Else
          proportionDescription = profileArticle.Descripcion_Proporcion_1
          proportionQuantity = 1D
          proportionPlu = profileArticle.Cod_Articulo
      End Select

      ' These costs are per whole unit. They are multiplied by proportionQuantity when written to
      ' the line.
      averageCost = profileArticle.PMC
      lastCost = profileArticle.UPC

      ' The first positive association wins, in the order Menu, FastFood, Tratamiento, Pack. For
      ' example, menu 0, fast food 12 and pack 5 give FastFood with code 12.
      If profileArticle.CodigoAsocMenu > 0D Then
        breakdownCode = profileArticle.CodigoAsocMenu
        breakdownType = TiposDesgloseComandas.Menu
      ElseIf profileArticle.CodigoAsocFastFood > 0D Then
        breakdownCode = profileArticle.CodigoAsocFastFood
        breakdownType = TiposDesgloseComandas.FastFood
      ElseIf profileArticle.CodigoAsocTratamiento > 0D Then
        breakdownCode = profileArticle.CodigoAsocTratamiento
        breakdownType = TiposDesgloseComandas.Tratamiento
      ElseIf profileArticle.CodigoAsocPack > 0D Then
        breakdownCode = profileArticle.CodigoAsocPack
        breakdownType = TiposDesgloseComandas.Pack
      Else
        breakdownCode = 0D
        breakdownType = TiposDesgloseComandas.SinDesglose
      End If

      ' Points values are copied only for articles flagged as carrying points. Otherwise all three
      ' are zero.
      If profileArticle.Articulo_Con_Puntos Then
        extraPoints = profileArticle.Puntos_Extras
        pointsPerAmount = profileArticle.Puntos_Por_Cada_X_Importe
        giftPointsPerPoints = profileArticle.Puntos_Regalar_Y_Puntos
      Else
        extraPoints = 0D
        pointsPerAmount = 0D
        giftPointsPerPoints = 0D
      End If

      ' The points needed to obtain the article as a gift are read only when the article is
      ' flagged as a gift article.
      If profileArticle.Articulo_Regalo Then
        giftPointsRequired = profileArticle.Puntos_Necesarios_Art_Regalo
      Else
        giftPointsRequired = 0D
      End If

      storeOfferType = profileArticle.Tipo_Oferta_Activa
      offerGiftDescription = profileArticle.Oferta2_Descrip_Regalo
      offerTextPrefix = profileArticle.Prefijo_Texto_Oferta
      isEntry = profileArticle.Entrada
      productOrService = profileArticle.Producto_Servicio
      forcedTaxRegime = profileArticle.RegimenIvaForzado
    Else
      ' Mirrors the profile branch field for field. Here the print level and grouping come from
      ' the base fields whatever mainDepartment is.
      plu = article.Codigo
      description = article.Descripcion
      ticketDescription = article.Descripcion_Ticket
      kitchenDescription = article.Descripcion_Cocina
      displayDescription = article.Descripcion_Display
      freeDescription = article.Es_Descripcion_Libre
      confirmPrice = article.Es_Confirmacion_Precio
      department = article.Cod_Depto_Venta
      taxCode = article.Codigo_IVA_Venta
      taxRate = article.Iva
      auxPrinters = article.Impresora_Aux
      warnPriceWeightChange = article.Es_Avisar_Modific_Precio_Peso
      noWarnIfZero = article.Es_No_Avisar_Si_Precio_O_Uds_Cero
      priceEditable = article.Precio_Modificable
      noPrintIfZero = article.Es_No_Imprimir_Ticket_Si_Cero
      isWeight = article.Es_Peso
      tare = article.Tara
      printLevel = article.Nivel_Impresion
      groupingType = article.Tipo_Agrupacion_General

      ' Same slot rule as the profile branch. The fallback proportion PLU is the base article's
      ' Codigo.
      Select Case proportionNumber
        Case 2
          proportionDescription = article.Descripcion_Proporcion_2
          proportionQuantity = article.Cantidad_Descontar_Proporcion_2
          proportionPlu = article.PLU_Descontar_Proporcion_2
        Case 3
          proportionDescription = article.Descripcion_Proporcion_3
          proportionQuantity = article.Cantidad_Descontar_Proporcion_3
          proportionPlu = article.PLU_Descontar_Proporcion_3
        Case 4
          proportionDescription = article.Descripcion_Proporcion_4
          proportionQuantity = article.Cantidad_Descontar_Proporcion_4
          proportionPlu = article.PLU_Descontar_Proporcion_4
        Case 5
          proportionDescription = article.Descripcion_Proporcion_5
          proportionQuantity = article.Cantidad_Descontar_Proporcion_5
          proportionPlu = article.PLU_Descontar_Proporcion_5
        Case 6
          proportionDescription = article.Descripcion_Proporcion_6
          proportionQuantity = article.Cantidad_Descontar_Proporcion_6
          proportionPlu = article.PLU_Descontar_Proporcion_6
        Case 7
          proportionDescription = article.Descripcion_Proporcion_7
          proportionQuantity = article.Cantidad_Descontar_Proporcion_7
          proportionPlu = article.PLU_Descontar_Proporcion_7
        Case 8
          proportionDescription = article.Descripcion_Proporcion_8
          proportionQuantity = article.Cantidad_Descontar_Proporcion_8
          proportionPlu = article.PLU_Descontar_Proporcion_8
        Case 9
          proportionDescription = article.Descripcion_Proporcion_9
          proportionQuantity = article.Cantidad_Descontar_Proporcion_9
          proportionPlu = article.PLU_Descontar_Proporcion_9
        Case Else
          proportionDescription = article.Descripcion_Proporcion_1
          proportionQuantity = 1D
          proportionPlu = article.Codigo
      End Select

      averageCost = article.PMC
      lastCost = article.UPC

      If article.CodigoAsocMenu > 0D Then
        breakdownCode = article.CodigoAsocMenu
        breakdownType = TiposDesgloseComandas.Menu
      ElseIf article.CodigoAsocFastFood > 0D Then
        breakdownCode = article.CodigoAsocFastFood
        breakdownType = TiposDesgloseComandas.FastFood
      ElseIf article.CodigoAsocTratamiento > 0D Then
        breakdownCode = article.CodigoAsocTratamiento
        breakdownType = TiposDesgloseComandas.Tratamiento
      ElseIf article.CodigoAsocPack > 0D Then
        breakdownCode = article.CodigoAsocPack
        breakdownType = TiposDesgloseComandas.Pack
      Else
        breakdownCode = 0D
        breakdownType = TiposDesgloseComandas.SinDesglose
      End If

      If article.Es_Articulo_Con_Puntos Then
        extraPoints = article.Puntos_Extra
        pointsPerAmount = article.Puntos_Por_Cada_X_Importe
        giftPointsPerPoints = article.Puntos_Regalar_Y_Puntos
      Else
        extraPoints = 0D
        pointsPerAmount = 0D
        giftPointsPerPoints = 0D
      End If

      If article.Es_Articulo_Regalo Then
        giftPointsRequired = article.Puntos_Necesarios_Articulo_Regalo
      Else
        giftPointsRequired = 0D
      End If

      storeOfferType = article.Tipo_Oferta_Activa
      offerGiftDescription = article.Oferta2_Descrip_Regalo
      offerTextPrefix = article.Prefijo_Texto_Oferta
      isEntry = article.Entrada
      productOrService = article.Producto_Servicio
      forcedTaxRegime = article.RegimenIvaForzado
    End If

    ' The combination fields default to zero or empty. Only the split or customer-linked branches
    ' below fill them, so an ordinary line carries zeros in every combination column.
    auxComboPlu = 0D
    secondHalfPlu = 0D
    baseDescription = ""
    auxDescription = ""
    auxComboDepartment = 0D
    auxComboMainDepartment = 0D
    baseComboTheoreticalPrice = 0D
    auxComboTheoreticalPrice = 0D
    baseComboAverageCost = 0D
    auxComboAverageCost = 0D
    baseComboLastCost = 0D
    auxComboLastCost = 0D
    secondHalfBreakdownCode = 0D

    ' A proportion with a non-blank slot description replaces all four descriptions. The
    ' free-description prompt, offer prefix and export code applied later can still change them.
    If isProportion AndAlso proportionDescription.Trim() <> "" Then
      description = proportionDescription
      ticketDescription = proportionDescription
      kitchenDescription = proportionDescription
      displayDescription = proportionDescription
    End If

    ' A split line takes its identity, department, tax, printers, costs and points from
    ' SplitSource, overriding both branches above. Base and auxiliary descriptions are cut to 15
    ' characters and the combined descriptions to 40. Kitchen and display reuse the ticket
    ' description. The stock PLU becomes the split PLU, and mainDepartment is replaced too. Split
    ' is tested first, so it wins if both modes are set.
    If IsSplit Then
      plu = SplitSource.Plu
      auxComboPlu = SplitSource.AuxPlu
      baseDescription = zRutinas.Left(SplitSource.BaseDescription, 15, False)
      auxDescription = zRutinas.Left(SplitSource.AuxDescription, 15, False)
      description = zRutinas.Left(SplitSource.CombinedDescription, 40, False)
      ticketDescription = zRutinas.Left(SplitSource.TicketDescription, 40, False)
      kitchenDescription = ticketDescription
      displayDescription = ticketDescription
      proportionPlu = plu
      department = SplitSource.Department
      mainDepartment = SplitSource.MainDepartment
      auxComboDepartment = SplitSource.NetTotal
      auxComboMainDepartment = SplitSource.GrossTotal
      ' Key is the tax code and Value the rate.
      Dim splitTax As KeyValuePair(Of Decimal, Decimal) = SplitSource.Tax
      taxCode = splitTax.Key
      taxRate = splitTax.Value
      printLevel = SplitSource.CashTotal
      groupingType = SplitSource.CardTotal
      auxPrinters = SplitSource.AuxPrinters
      ' The theoretical prices for the two halves come from the calculator's Discount1 and
      ' Discount2 results, not from SplitSource.
      baseComboTheoreticalPrice = priceCalculator.Result.Discount1
      auxComboTheoreticalPrice = priceCalculator.Result.Discount2
      baseComboAverageCost = zDecimales.FPrecioAlmacen(SplitSource.VoucherTotal)
      auxComboAverageCost = zDecimales.FPrecioAlmacen(SplitSource.TaxTotal)
      ' The line cost is the mean of the two halves after storage-price rounding. For example,
      ' 1.20 and 0.80 give (1.20 + 0.80) / 2 = 1.00. The last cost below is averaged the same way.
      averageCost = zDecimales.FPrecioAlmacen((baseComboAverageCost + auxComboAverageCost) / 2D)
      baseComboLastCost = zDecimales.FPrecioAlmacen(SplitSource.DiscountTotal)
      auxComboLastCost = zDecimales.FPrecioAlmacen(SplitSource.TipTotal)
      lastCost = zDecimales.FPrecioAlmacen((baseComboLastCost + auxComboLastCost) / 2D)

      ' Points follow SplitSource's own flag, not the article's.
      If SplitSource.HasPoints Then
        extraPoints = SplitSource.ChangeTotal
        pointsPerAmount = SplitSource.RefundTotal
        giftPointsPerPoints = SplitSource.RoundingTotal
      Else
        extraPoints = 0D
        pointsPerAmount = 0D
        giftPointsPerPoints = 0D
      End If

      If SplitSource.IsGift Then
        giftPointsRequired = SplitSource.BalanceDue
      Else
        giftPointsRequired = 0D
      End If

    ElseIf IsCustomerLinked Then
      ' A customer-linked line takes its values from MergeSource in the same way as a split.
      ' Differences: all four descriptions use the combined text (cut to 40), the second-half PLU
      ' is set instead of the auxiliary combination PLU, and the breakdown is always FastFood with
      ' codes for both halves.
      plu = MergeSource.Plu
      secondHalfPlu = MergeSource.SecondHalfPlu
      baseDescription = zRutinas.Left(MergeSource.BaseDescription, 15, False)
      auxDescription = zRutinas.Left(MergeSource.AuxDescription, 15, False)
      description = zRutinas.Left(MergeSource.CombinedDescription, 40, False)
      ticketDescription = description
      kitchenDescription = description
      displayDescription = description
      proportionPlu = plu
      department = MergeSource.Department
      mainDepartment = MergeSource.MainDepartment
      auxComboDepartment = MergeSource.SummaryNet
      auxComboMainDepartment = MergeSource.SummaryGross
      Dim mergeTax As KeyValuePair(Of Decimal, Decimal) = MergeSource.Tax
      taxCode = mergeTax.Key
      taxRate = mergeTax.Value
      printLevel = MergeSource.SummaryCash
      groupingType = MergeSource.SummaryCard
      auxPrinters = MergeSource.AuxPrinters
      baseComboTheoreticalPrice = priceCalculator.Result.Discount1
      auxComboTheoreticalPrice = priceCalculator.Result.Discount2
      baseComboAverageCost = zDecimales.FPrecioAlmacen(MergeSource.SummaryVoucher)
      auxComboAverageCost = zDecimales.FPrecioAlmacen(MergeSource.SummaryTax)
      averageCost = zDecimales.FPrecioAlmacen((baseComboAverageCost + auxComboAverageCost) / 2D)
      baseComboLastCost = zDecimales.FPrecioAlmacen(MergeSource.SummaryDiscount)
      auxComboLastCost = zDecimales.FPrecioAlmacen(MergeSource.SummaryTip)
      lastCost = zDecimales.FPrecioAlmacen((baseComboLastCost + auxComboLastCost) / 2D)

      If MergeSource.HasPoints Then
        extraPoints = MergeSource.SummaryChange
        ' Both points rates are derived from the two theoretical prices set just above. The gift
        ' rate also takes pointsPerAmount, so these assignments must stay in this order.
        pointsPerAmount = MergeSource.PointsPerAmount(baseComboTheoreticalPrice, auxComboTheoreticalPrice)
        giftPointsPerPoints = MergeSource.GiftPointsPerPoints(baseComboTheoreticalPrice, auxComboTheoreticalPrice, pointsPerAmount)
      Else
        extraPoints = 0D
        pointsPerAmount = 0D
        giftPointsPerPoints = 0D
      End If

      If MergeSource.IsGift Then
        giftPointsRequired = MergeSource.SummaryRefund
      Else
        giftPointsRequired = 0D
      End If

      breakdownType = TiposDesgloseComandas.FastFood
      breakdownCode = MergeSource.BreakdownCode
      secondHalfBreakdownCode = MergeSource.SecondHalfBreakdownCode
    End If

    ' Set only by the prompt below, and stored as Descripcion_Modificada.
    descriptionModified = False

    ' Free-description prompt, offered only for non-combined lines when prompts are allowed. An
    ' accepted, non-blank text is cut to 40 characters and then trimmed, so "  Extra  " becomes
    ' "Extra". All four descriptions change only when the result differs from the current
    ' description.
    If freeDescription AndAlso Not skipPrompts AndAlso Not IsSplit AndAlso Not IsCustomerLinked Then
      Dim cancelled As Boolean = True
      Dim newDescription As String = description

      _messageRequested?.Invoke(Traducs.Traducs.Traduc(9169), newDescription, cancelled)

      If Not cancelled AndAlso newDescription.Trim() <> "" Then
        newDescription = zRutinas.Left(newDescription, 40, False)
        newDescription = newDescription.Trim()

        If newDescription <> description Then
          descriptionModified = True
          description = newDescription
          kitchenDescription = description
          ticketDescription = description
          displayDescription = description
        End If
      End If
    End If

    ' When the offer manager's mode equals stage 6 and the offer has a non-blank description, it
    ' is prefixed to all four descriptions. This runs after the prompt so edited text keeps the
    ' prefix. No 40-character cut is applied here.
    If OfferManager.ModoOferta = CType(6, OrderStatusInfo.OrderStage) AndAlso OfferManager.Oferta.DescripcionOferta.Trim() <> "" Then
      description = OfferManager.Oferta.DescripcionOferta.Trim() & " " & description
      kitchenDescription = OfferManager.Oferta.DescripcionOferta.Trim() & " " & kitchenDescription
      ticketDescription = OfferManager.Oferta.DescripcionOferta.Trim() & " " & ticketDescription
      displayDescription = OfferManager.Oferta.DescripcionOferta.Trim() & " " & displayDescription
    End If

    ' In retail mode a non-empty export code replaces all four descriptions, discarding any prompt
    ' edit or offer prefix applied above.
    If IsRetail AndAlso ArticleSelection.ExportCode <> "" Then
      description = ArticleSelection.ExportCode
      kitchenDescription = description
      ticketDescription = description
      displayDescription = description
    End If

    ' Blank ticket, kitchen or display descriptions fall back to the main description, so none of
    ' the three is written empty unless the main description is also empty.
    If ticketDescription.Trim() = "" Then
      ticketDescription = description
    End If

    If kitchenDescription.Trim() = "" Then
      kitchenDescription = description
    End If

    If displayDescription.Trim() = "" Then
      displayDescription = description
    End If

    ' A positive forced level overrides the print level from any source, including split and
    ' merge.
    If _forcedLevel > 0 Then
      printLevel = _forcedLevel
    End If

    ' Price confirmation is asked only for non-combined lines with prompts allowed, and never for
    ' the five order types listed. priceCancelled starts True, so a missing handler or a cancel
    ' keeps the calculated price.
    If confirmPrice AndAlso Not skipPrompts AndAlso Not IsSplit AndAlso Not IsCustomerLinked AndAlso
       _orderType <> TiposComanda.Roturas AndAlso _orderType <> TiposComanda.PedidosCentral AndAlso
       _orderType <> TiposComanda.PedidoAlmacen AndAlso _orderType <> TiposComanda.Encargos AndAlso
       _orderType <> TiposComanda.PresupuestosTPV Then

      Dim priceCancelled As Boolean = True

      ' The optional sound repeats with the configured count and interval before the price dialog
      ' opens.
      If _configuration.PlaysMissingItemSound AndAlso _configuration.MissingItemSound.Ejecutar_EnConfirmacionDePrecios Then
        _confirmationRepeat?.Invoke(CInt(_configuration.MissingItemSound.Repeticiones), CInt(_configuration.MissingItemSound.Intervalo))
      End If

      ' The handler is shown the current RoundedPrice1 and returns the new price through newPrice.
      _priceChange?.Invoke(description, priceCalculator.Result.RoundedPrice1, newPrice, priceCancelled)

      If Not priceCancelled Then
        ' IsHalfPrice is later written to Precio_Manual. The new price goes to Price1 unless
        ' IsEatIn is set, in which case Price3 changes. Line Precio then keeps RoundedPrice1 and
        ' only Precio_Sin_Invita takes the entered value.
        priceCalculator.IsHalfPrice = True

        If Not priceCalculator.IsEatIn Then
          priceCalculator.Result.Price1 = newPrice
          priceCalculator.Result.RoundedPrice1 = zDecimales.FPrecio(priceCalculator.Result.Price1)
        Else
          priceCalculator.Result.Price3 = newPrice
          priceCalculator.Result.RoundedPrice3 = zDecimales.FPrecio(priceCalculator.Result.Price3)
        End If
      End If
    End If

    ' With AppConfig.emt.atek set and a negative tare, units is forced to -1 before the scale
    ' step.
    If AppConfig.emt.atek AndAlso tare < 0D Then
      units = -1D
    End If

    weighingId = ""
    ' When IsColorEnabled is True, the scale step is skipped and the line is later marked as an
    ' approximate weight.
    approximateWeight = _fiscalState.IsColorEnabled

    If Not skipPrompts AndAlso Not approximateWeight Then
      ' VenderPLU receives the waiter code (0 if none), the weight flag, units, tare and the
      ' output flags. A False result refuses the line before anything else is done.
      If Not ScaleLock.VenderPLU(If(CurrentWaiter IsNot Nothing, CurrentWaiter.Codigo, 0D), isWeight, displayDescription, priceCalculator.Result.Price1, requestWeight,
                                 units, tare, isPresetTare, weighedAmount, scaleFlag, _isWeighing, AppConfig.Settings.WeighingOptions) Then
        Return Nothing
      End If

      ' The weighing identifier is read only after a successful scale call. Otherwise
      ' Num_Transaccion_Balanza stays empty.
      weighingId = ScaleLock.IdentificadorPesaje()

      ' Second gate: the operator confirms the weighed units, price and discount percentage. Units
      ' and percentage are rounded before display.
      If Not ConfirmarPesada(isWeight, description, displayDescription, zDecimales.FUds(units), priceCalculator.Result.RoundedPrice1,
                 zDecimales.FPorcentaje(priceCalculator.Result.Price4), priceCalculator.IsEatIn, priceCalculator.IsMixed) Then
        Return Nothing
      End If

      If _isWeighing Then
        ' Shows the weighed item with its amount. For example, 0.5 units at 12.00 shows 6.00,
        ' using the unrounded Price1.
        TicketPrinter.ShowWeighedItem(displayDescription, units, priceCalculator.Result.Price1, units * priceCalculator.Result.Price1, isWeight)
      End If
    End If

    ' Stock control runs only when IsUnitControlActive() is true, and before the row exists, so a refusal here
    ' leaves nothing to undo. For a proportion the check uses the units actually taken from stock:
    ' 2 portions × 0.5 = 1 unit.
    If DocumentLedger.IsUnitControlActive() Then
      Dim checkUnits As Decimal = units
      Dim message As String = ""

      If isProportion Then
        checkUnits = zDecimales.FUds(units * proportionQuantity)
      End If

      ' For a split, the auxiliary combination PLU is checked first and the main PLU after it. A
      ' refusal on the auxiliary PLU stops the line before the main PLU is checked.
      If IsSplit Then
        DocumentLedger.CheckUnits(auxComboPlu, checkUnits, 0D)

        ' After each check, warning levels 1 and 2 show a notice, and level 2 also refuses the
        ' line. Any other level asks a Yes/No question defaulting to Yes, and answering No refuses
        ' the line.
        If DocumentLedger.CheckUnits(message) Then
          If DocumentLedger.WarningLevel = 1 OrElse DocumentLedger.WarningLevel = 2 Then
            MostrarAviso(message, False)

            If DocumentLedger.WarningLevel = 2 Then
              Return Nothing
            End If
          Else
            If MessageBoxPregunta(message & vbCrLf & Traducs.Traducs.Traduc(4171),
                                  System.Windows.Forms.MessageBoxButtons.YesNo,
                                  System.Windows.Forms.DialogResult.Yes) = System.Windows.Forms.DialogResult.No Then
              Return Nothing
            End If
          End If
        End If
      End If

      ' Every line, split or not, is checked against its own PLU. The same message variable is
      ' reused for this check.
      DocumentLedger.CheckUnits(plu, checkUnits, 0D)

      If DocumentLedger.CheckUnits(message) Then
        If DocumentLedger.WarningLevel = 1 OrElse DocumentLedger.WarningLevel = 2 Then
          MostrarAviso(message, False)

          If DocumentLedger.WarningLevel = 2 Then
            Return Nothing
          End If
        Else
          If MessageBoxPregunta(message & vbCrLf & Traducs.Traducs.Traduc(4171),
                                System.Windows.Forms.MessageBoxButtons.YesNo,
                                System.Windows.Forms.DialogResult.Yes) = System.Windows.Forms.DialogResult.No Then
            Return Nothing
          End If
        End If
      End If
    End If

    ' The row is created only after every refusal point has passed. NewRow only builds the row;
    ' adding it to the order's line table is done elsewhere.
    line = CType(order.Lin(1).NewRow(), DsComandas.Comandas_LineasRow)

    line.PLU = plu
    line.Descripcion = description
    ' Units are stored rounded. Line totals, amounts and supplements start at zero, since no total
    ' is computed in this method.
    line.Unidades = zDecimales.FUds(units)
    line.Precio = priceCalculator.Result.RoundedPrice1
    line.Suplemento = 0D
    line.Total_Sin_Dto_Linea = 0D
    line.Dto1_Pct = priceCalculator.Result.Price4
    ' The discount counts as a percentage only when the calculator's percentage is greater than
    ' zero.
    line.Dto1_De_Pct = priceCalculator.Result.Price4 > 0D
    line.Dto2_Pct = 0D
    line.Dto1_Importe = 0D
    line.Dto2_Importe = 0D
    line.Total_Linea = 0D
    line.Departamento = department
    line.Departamento_Principal = mainDepartment
    line.Descripcion_Ticket = ticketDescription
    line.Descripcion_Display = displayDescription
    line.Descripcion_Cocina = kitchenDescription

    ' A negative result keeps the article's tax code and rate. Zero or above forces that code and
    ' takes the rate from ObtenerIVACocktails.
    forcedTaxCode = IVACocktailsYNoCocktails()

    If forcedTaxCode < 0D Then
      line.Codigo_IVA = taxCode
      line.IVA = taxRate
    Else
      line.Codigo_IVA = forcedTaxCode
      line.IVA = ObtenerIVACocktails()
    End If

    If CurrentWaiter IsNot Nothing Then
      line.Empleado = CurrentWaiter.Codigo
    Else
      line.Empleado = 0D
    End If

    ' The date comes from the order header and the clock time from now. A header day combined with
    ' a current time of 14:05:09 gives that day at 14:05:09.
    currentTime = DateTime.Now
    line.Hora = New DateTime(order.Cabecera.Fecha.Year, order.Cabecera.Fecha.Month, order.Cabecera.Fecha.Day,
                             currentTime.Hour, currentTime.Minute, currentTime.Second)
    ' These flags are taken as they are from the calculator's state. Precio_Manual reflects the
    ' price confirmation above.
    line.Invitacion = priceCalculator.IsEatIn
    line.Motivo_Invitacion = priceCalculator.ProfileName
    line.Linea_Pax_Auto = False
    line.Linea_Apertura_Auto = False
    line.Personal = priceCalculator.IsPromotion
    line.Regalo = priceCalculator.IsMixed
    line.Hora_Feliz = priceCalculator.Result.Flag2
    line.Precio_Manual = priceCalculator.IsHalfPrice
    line.Dto1_Manual = False
    line.Dos_Por_Uno = False
    line.No_Imprimir_Ticket_Si_Valor_Cero = noPrintIfZero
    line.Precio_Modificable = priceEditable
    line.Descripcion_Modificada = descriptionModified
    line.Confir_Peso_Importe = warnPriceWeightChange
    line.No_Avisar_Si_Precio_O_Unid_Cero = noWarnIfZero
    line.Precio_Teorico_Venta = priceCalculator.Result.RoundedPrice2
    line.Precio_Sin_Invita = priceCalculator.Result.RoundedPrice3
    line.Suplemento_Sin_Invita = 0D
    line.Dto1_Pct_Sin_Invita = priceCalculator.Result.Price5
    line.Dto1_Importe_Sin_Invita = 0D
    ' Costs are scaled to the portion. For example, an average cost of 4.00 with a proportion
    ' quantity of 0.25 gives a PMC of 1.00. The fallback slot's quantity of 1 leaves them
    ' unchanged.
    line.UPC = zDecimales.FPrecioAlmacen(lastCost * proportionQuantity)
    line.PMC = zDecimales.FPrecioAlmacen(averageCost * proportionQuantity)
    line.PLU_Aux_Combinado = auxComboPlu
    line.Descripcion_Base = baseDescription
    line.Descripcion_Auxiliar = auxDescription
    line.Departamento_Aux_Combinado = auxComboDepartment
    line.Departamento_Principal_Aux_Combinado = auxComboMainDepartment
    line.Precio_Teor_Base_Comb = baseComboTheoreticalPrice
    line.Precio_Teor_Aux_Comb = auxComboTheoreticalPrice
    line.UPC_Base_Combinado = baseComboLastCost
    line.PMC_Base_Combinado = baseComboAverageCost
    line.UPC_Aux_Combinado = auxComboLastCost
    line.PMC_Aux_Combinado = auxComboAverageCost
    line.Numero_Proporcion = proportionNumber

    If isProportion Then
      line.Es_Proporcion = True
    Else
      line.Es_Proporcion = False
    End If

    ' The proportion units use the slot quantity even when isProportion is False. For example, 3
    ' units with a slot quantity of 0.5 store 1.5.
    line.Uds_Proporcion = zDecimales.FUds(units * proportionQuantity)
    line.PLU_Descontar_Proporcion = proportionPlu
    line.Tipo_Venta1 = 1D
    line.Tipo_Venta2 = 1D
    line.Tipo_Venta3 = 1D
    line.Tipo_Agrupacion_General = groupingType
    line.Imp_Aux = auxPrinters
    line.Nivel_Impresion = printLevel
    line.Uds_Impre_Cocina = 0D
    line.Tipo_Desglose = CInt(breakdownType)
    line.Codigo_Desglose = breakdownCode
    line.Codigo_Desglose_Mitad2 = secondHalfBreakdownCode
    line.PLU_Mitad2 = secondHalfPlu
    line.Mitad_Base_Comun = 0D

    ' Loyalty points are kept only when loyalty is configured and the sale is not retail.
    ' Otherwise all three columns are zero.
    If _configuration.HasLoyalty AndAlso Not IsRetail Then
      line.Puntos_PLU = extraPoints
      line.Puntos_Por_x_Importe = pointsPerAmount
      line.Puntos_Regalar_x_Puntos = giftPointsPerPoints
    Else
      line.Puntos_PLU = 0D
      line.Puntos_Por_x_Importe = 0D
      line.Puntos_Regalar_x_Puntos = 0D
    End If

    line.Total_Puntos_Linea = 0D

    ' Gift points are kept only in retail mode with an open session, which is the opposite mode
    ' from the loyalty points above.
    If IsSessionOpen AndAlso IsRetail Then
      line.Puntos_Regalo = giftPointsRequired
    Else
      line.Puntos_Regalo = 0D
    End If

    line.Puntos_Regalo_Suplemento = 0D
    line.Total_Puntos_Regalo = 0D
    line.Listada_Slip = False
    line.Comprobante_Emitido = False
    line.Creada_Handy = IsHandy
    line.VieneDeLaDivision = False
    line.VieneDeLaSeparacion = False
    line.Tipo_Vip = priceCalculator.LineNumber
    line.Linea_Oferta = 0D
    line.Tipo_Oferta_Tda = storeOfferType
    line.Tipo_Oferta_Tda_Aplicada = storeOfferType

    ' An active calculator result with store offer type 1 marks the line as an offer article and
    ' prefixes all four descriptions, each cut to 40. For example, prefix "2x1" and "Cola" give
    ' "2x1 Cola". An ordinal, case-sensitive StartsWith check stops a second prefix being added.
    If priceCalculator.Result.IsActive AndAlso storeOfferType = 1D Then
      line.Tipo_Articulo_Oferta_Tda = 2D

      If offerTextPrefix.Trim() <> "" AndAlso Not line.Descripcion.StartsWith(offerTextPrefix.Trim(), StringComparison.Ordinal) Then
        line.Descripcion = zRutinas.Left(offerTextPrefix & " " & line.Descripcion, 40, False)
        line.Descripcion_Ticket = zRutinas.Left(offerTextPrefix & " " & line.Descripcion_Ticket, 40, False)
        line.Descripcion_Display = zRutinas.Left(offerTextPrefix & " " & line.Descripcion_Display, 40, False)
        line.Descripcion_Cocina = zRutinas.Left(offerTextPrefix & " " & line.Descripcion_Cocina, 40, False)
      End If
    Else
      line.Tipo_Articulo_Oferta_Tda = 1D
    End If

    line.Descrip_Oferta_Tda = offerGiftDescription
    line.TextoOfertaEnDescripcion = offerTextPrefix
    ' The price without the store offer starts equal to the line price.
    line.Precio_Sin_Oferta_Tda = line.Precio
    line.Dto1_Pct_Sin_Oferta_Tda = 0D
    line.Dto1_Importe_Sin_Oferta_Tda = 0D
    line.Dto1_De_Pct_Sin_Oferta_Tda = False
    line.PLU_Oferta = 0D
    line.Encargo = 0D

    ' Outside weighing mode, the line counts as a weight article if the scale actually weighed or
    ' the weight is approximate. In weighing mode it follows the article's weight flag.
    If Not _isWeighing Then
      line.Articulo_De_Peso = ScaleLock.HePesado() OrElse approximateWeight
    Else
      line.Articulo_De_Peso = isWeight
    End If

    line.Tara = tare
    line.Tara_Predefinida = isPresetTare
    line.RelacionesPublicas = publicRelations
    line.Entrada = isEntry
    ' The consumption number is set only for take-away lines when consumption control is enabled
    ' on the terminal and a consumption has been read.
    line.Consumicion = priceCalculator.IsTakeAway
    line.Tipo_Precio_Cons = priceCalculator.ComboIndex

    If priceCalculator.IsTakeAway AndAlso _configuration.TerminalSettings.Activar_Control_Consumiciones AndAlso ConsumptionControl.HayDatos() Then
      line.Numero_Consumicion = ConsumptionControl.ConsumicionLeida.Numero
    Else
      line.Numero_Consumicion = 0D
    End If

    ' The garment code and season are always read from the base article row, even when the profile
    ' row supplied everything else.
    line.Codigo_Guardarropa = article.Codigo_Guardarropa
    line.Numero_Percha = PerchaWriter.UltimaPercha

    ' Voucher type 1 and the voucher number are set while the session is in voucher mode.
    If SessionLog.EnBono Then
      line.Tipo_Bono = 1D
      line.Numero_Bono = SessionLog.NumeroBono
    Else
      line.Tipo_Bono = 0D
      line.Numero_Bono = 0D
    End If

    line.Numero_Elemento_Bono = 0D
    line.Tipo_Recarga = 0D
    line.Recarga_HistTerm = 0D
    line.Recarga_HistNum = 0D
    ' Size/color values are copied as passed. Names and descriptions were blanked earlier when the
    ' size/color PLU was zero.
    line.TyC = sizeColor.TyC
    line.TyCD1 = sizeColor.NumD1
    line.TyCNombre_D1 = sizeColor.NombreD1
    line.TyCDescripcion_D1 = sizeColor.DescripcionD1
    line.TyCD2 = sizeColor.NumD2
    line.TyCNombre_D2 = sizeColor.NombreD2
    line.TyCDescripcion_D2 = sizeColor.DescripcionD2
    line.TyCD3 = sizeColor.NumD3
    line.TyCNombre_D3 = sizeColor.NombreD3
    line.TyCDescripcion_D3 = sizeColor.DescripcionD3
    line.Rebajas = priceCalculator.Result.IsExempt
    line.Temporada = article.Temporada
    line.Temporada_Activa = _configuration.DiscountTermsText
    line.Obligatoriedad_Menu = True
    line.Num_Transaccion_Balanza = weighingId
    line.GUID_Item = zGUID.VALOR_NULO
    line.GUID_Descuento = zGUID.VALOR_NULO
    line.Terminal_Destino_Separacion = 0D
    line.Linea_Aparcada = False
    line.Vending = False
    line.Jalsavelnda = False
    line.Weblink = False
    line.Peso_Aproximado = approximateWeight
    ' A sub-table number of 0 is stored as 1. Any other value is stored unchanged.
    line.Submesa = CInt(IIf(_submesaNumber = 0, 1, _submesaNumber))

    ' The inviting employee is recorded only for invitation lines with a waiter signed in.
    ' Otherwise it is 0.
    If line.Invitacion AndAlso CurrentWaiter IsNot Nothing Then
      line.EmpleadoQueEfectuaLaInvitacion = CurrentWaiter.Codigo
    Else
      line.EmpleadoQueEfectuaLaInvitacion = 0D
    End If

    line.LinMenuSupSeparadosAuto = False
    line.LoyaltyId = ""
    line.Producto_Servicio = productOrService
    line.RegimenIvaForzado = forcedTaxRegime

    ' Resets the scale's weighing mode. Only the successful path reaches this point; the early
    ' Return Nothing exits above do not.
    ScaleLock.InicializaModoPesado()

    Return line

  End Function

End Class
