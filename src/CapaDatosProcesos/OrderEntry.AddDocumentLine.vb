Imports CapaDatos.DsParametrosTpv
Imports CapaDatos.DsComandas
Imports CapaDatos.DsDocumentos
Imports CapaDatos.DsCamareros
Imports CapaDatos.clsLoadConfig
Imports CapaDatos.DsClientes
Imports CapaDatos.DsAvisosCocina
Imports CapaUtil.DsClases
Imports CapaUtil.ModTiposTpv
Imports CapaUtil.MensajeriaHandy
Imports CapaDatos.DsCierreCaja
Imports CapaDatos.ClienteWCFCocina
Imports CapaDatos.DsImpresoras
Imports CapaDatos.DsJalterix
Imports CapaDatosProcesos.ClienteWCFJalterix
Imports CapaUtil.CapaPad
Imports CapaDatos.DsComedor
Imports CapaDatos.DsEsquemas
Imports CapaDatos.Obsoletos
Imports CapaDatos.DsDesgloseComanda
Imports CapaDatos.DsPerfilesTpv
Imports CapaDatos.DsImpresion
Imports CapaDatos.DsEntornos
Imports CapaDatos.DsMarketing
Imports CapaUtil
Imports CapaDatos.Ixverenciones

Imports CapaDatos.ClienteWCFInfoClientes
Imports CapaRecursos

Imports CapaDatosProcesos.Loyalty.Models
Imports CapaDatosProcesos.Loyalty
Imports CapaDatosProcesos.DsProvisiones

Imports CapaDatos.DsPendietesAbonos
Imports System.ComponentModel
Imports CapaDatosProcesos.DsComandas_Web

Imports CapaDatos.DsLlamadasHandy

Imports CapaUtil.Impresoras
Imports CapaUtil.Impresoras.THOR
Imports CapaUtil.Impresoras.PowerMCA
Imports CapaUtil.clsTPV_GestionMenus
Imports CapaUtil.DTO.DesgloseComanda
Imports CapaDatos.DsControlEnvioCocina

Imports CapaDatosProcesos.Documentos
Imports BrabeRoNet

Partial Public Class OrderEntry

#Region " Campos "

    ''' <summary>
    ''' Read only by AddDocumentLine. When True, the calculator is flagged IsSpecial and receives
    ''' SelectedLine as its Quantity. As a Boolean field it starts False until something in the
    ''' class sets it.
    ''' </summary>
    Private _isFastFoodUser As Boolean

#End Region

    ''' <summary>
    ''' Rebuilds one line of an earlier sales document as a line of CurrentOrder, then copies its
    ''' fast-food, supplement and pack rows onto it. Fidelizar = True keeps the document's price,
    ''' first discount and invitation, personal and gift data; otherwise the line is priced afresh.
    ''' Any failed article or combined-article check shows a message and adds nothing.
    ''' </summary>
    Private Sub AddDocumentLine(ByVal LineaDocumento As CapaDatos.DsDocumentos.Documentos_LineasRow, ByVal TodasLas_LineasDoc As DocumentoVenta, ByVal Fidelizar As Boolean)

        ' The PLU is the key for the profile lookup under the current price list, for the terminal
        ' article lookup, and for the temporary price of a plain line.
        Dim PLU As Decimal = LineaDocumento.PLU
        ' The second article of a combined line. A value of 0 or less skips both the auxiliary
        ' lookup and the Piezas or Bicomponente setup, so the line is treated as plain.
        Dim PLU_Auxiliar_Combinado As Decimal = LineaDocumento.PLU_Aux_Combinado
        ' Passed unchanged to CreateOrderLine as the units of the new order line.
        Dim Unidades As Decimal = LineaDocumento.Unidades
        ' Precio reaches only the calculator's BasePrice. Nothing else in the method reads it.
        Dim Precio As Decimal
        ' Dto1_Pct is compared at the end with the priced line's Dto1_Pct to decide whether the
        ' document discount is applied again.
        Dim Dto1_Pct As Decimal
        ' When Fidelizar is False on entry, Precio and Dto1_Pct stay at the Decimal default 0, and
        ' that 0 is what reaches BasePrice.
        If Fidelizar Then
            Precio = LineaDocumento.Precio
            Dto1_Pct = LineaDocumento.Dto1_Pct
        End If

        ' Starts as the main article's department. The Piezas and Bicomponente branches switch it
        ' to the auxiliary department, and it then goes to CreateOrderLine as the line department.
        Dim Dpto_Linea As Decimal = LineaDocumento.Departamento_Principal
        ' Convert.ToInt16 throws OverflowException if the stored value is outside the Int16 range.
        Dim TipoCombinacionPlus As CapaUtil.ModTiposTpv.CombinacionesPlus = CType(Convert.ToInt16(LineaDocumento.Tipo_De_Auxiliar), CapaUtil.ModTiposTpv.CombinacionesPlus)

        ' This runs after Precio and Dto1_Pct have been read, so they keep the document values
        ' even when Fidelizar is turned off here.
        If Me.DisplayNumber <> 0 Then
            ' Example: with DisplayNumber 3 and Fidelizar True on entry, BasePrice still gets the
            ' document price. However, IsHalfPrice becomes False, LineNumber becomes 3,
            ' supplements receive False, pack rows are re-priced, and no discount is applied again
            ' at the end.
            Fidelizar = False
        End If

        ' For combined lines this variable is later reassigned to the auxiliary profile row, so
        ' after the Select block it does not always describe the PLU read above.
        Dim ArticuloPerfil As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow
        Dim Tpv_Articulo As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow

        ' Initialised to Nothing so that, on a plain line, the auxiliary pair stays empty and the
        ' combined branches below are never reached.
        Dim ArticuloPerfil_AC As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow = Nothing
        Dim Tpv_Articulo_AC As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow = Nothing

        ' The current price list is part of the lookup, so the same PLU can resolve to a different
        ' profile row under a different list. Its Descripcion is used in the auxiliary error
        ' messages below.
        ArticuloPerfil = _configuration.getRowArticuloPerfil(PLU, Me.GetCurrentPriceList())
        ' Only this terminal-level article row decides whether the method can continue at this
        ' stage.
        Tpv_Articulo = _configuration.ObtenerArticulo(PLU)

        ' The main article must exist in the terminal parameters; without it nothing is added and
        ' no combined state has been touched yet.
        If Tpv_Articulo Is Nothing Then
            ' The message text comes from the translation table, with the PLU as its first format
            ' argument.
            Me.MessageBoxError(String.Format(Traducs.Traducs.Traduc(10023), PLU), True, False)
            ' Leaves before IsSplit, IsCustomerLinked, SplitSource or MergeSource are touched, so
            ' a missing article changes no combined state.
            Exit Sub
        End If

        ' The combined article is looked up only when both a combination type and a positive
        ' auxiliary PLU are present. Both must resolve before any combined state is set up below.
        If Not TipoCombinacionPlus = CapaUtil.ModTiposTpv.CombinacionesPlus.Normal AndAlso PLU_Auxiliar_Combinado > 0 Then

            ' The auxiliary profile is looked up under the same price list as the main article, so
            ' both halves are priced from one list.
            ArticuloPerfil_AC = _configuration.getRowArticuloPerfil(PLU_Auxiliar_Combinado, Me.GetCurrentPriceList())
            ' Only this terminal row is tested below. The auxiliary profile row is then passed on
            ' to AddComponent as it is.
            Tpv_Articulo_AC = _configuration.ObtenerArticulo(PLU_Auxiliar_Combinado)

            ' A missing auxiliary article stops the whole line, even though the main article
            ' resolved.
            If Tpv_Articulo_AC Is Nothing Then
                Dim Msg As String = ""
                ' Each combination type gets its own message text: Combinado, Mitad, and every
                ' other type. All three are formatted with the auxiliary PLU and the trimmed
                ' description of the main profile.
                Select Case TipoCombinacionPlus
                    Case CapaUtil.ModTiposTpv.CombinacionesPlus.Combinado
                        Msg = String.Format(Traducs.Traducs.Traduc(10024), PLU_Auxiliar_Combinado, ArticuloPerfil.Descripcion.Trim)
                    Case CapaUtil.ModTiposTpv.CombinacionesPlus.Mitad
                        Msg = String.Format(Traducs.Traducs.Traduc(10025), PLU_Auxiliar_Combinado, ArticuloPerfil.Descripcion.Trim)
                    Case Else
                        Msg = String.Format(Traducs.Traducs.Traduc(10026), PLU_Auxiliar_Combinado, ArticuloPerfil.Descripcion.Trim)
                End Select
                ' The second argument is True here, as for the missing main article, while the
                ' split and merge failures below pass False.
                Me.MessageBoxError(Msg, True, False)
                ' Like the earlier exit, this leaves before any split or merge state is set up.
                Exit Sub
            End If

        End If

        ' Only Piezas and Bicomponente change the line here. Any other type that passed the check
        ' above is priced as the main article alone.
        If PLU_Auxiliar_Combinado > 0 Then

            ' Example: type Combinado with auxiliary PLU 200 takes the Piezas branch, and Mitad
            ' takes the Bicomponente branch. Any other non-normal type with a positive auxiliary
            ' PLU matches no Case, so IsSplit and IsCustomerLinked keep whatever values they
            ' already had.
            Select Case TipoCombinacionPlus

                Case CapaUtil.ModTiposTpv.CombinacionesPlus.Combinado

                    'Es un Plus de Piezas
                    Me.IsSplit = True
                    ' Each pass through this branch replaces SplitSource with a new SalesTotals,
                    ' so components from an earlier line are not reused.
                    Me.SplitSource = New SalesTotals

                    ' OrElse stops at the first component that fails. Either failure calls Clear()
                    ' and clears IsSplit, so a half-built split is not carried
                    ' on to the pricing.
                    If Not Me.SplitSource.AddComponent(ArticuloPerfil, Tpv_Articulo, LineaDocumento.Departamento_Principal) OrElse _
                    Not Me.SplitSource.AddComponent(ArticuloPerfil_AC, Tpv_Articulo_AC, LineaDocumento.Departamento_Principal_Aux_Combinado) Then
                        ' The error text is read from SplitSource after whichever AddComponent
                        ' call failed.
                        Me.MessageBoxError(Me.SplitSource.ErrorMessage, False, False)
                        ' Clear empties the components, but SplitSource itself stays assigned.
                        ' Only IsSplit, set to False next, marks the split as inactive.
                        Me.SplitSource.Clear()
                        Me.IsSplit = False
                        Exit Sub
                    Else
                        'Los componentes del producto combinado pasan a ser el producto que se pide... normal
                        ArticuloPerfil = ArticuloPerfil_AC
                        ' After success the main pair becomes the auxiliary pair. The first
                        ' component now lives only in SplitSource, and later the calculator gets
                        ' SplitSource's rows as main and this pair as Aux.
                        Tpv_Articulo = Tpv_Articulo_AC
                        ' The line department follows the auxiliary article, so CreateOrderLine
                        ' files the line under the second component's department.
                        Dpto_Linea = LineaDocumento.Departamento_Principal_Aux_Combinado
                    End If

                Case CapaUtil.ModTiposTpv.CombinacionesPlus.Mitad

                    'Es un Plus de Bicomponente
                    Me.IsCustomerLinked = True
                    ' As in the Piezas branch, a new SummaryTotals replaces any earlier
                    ' MergeSource each time this branch runs.
                    Me.MergeSource = New SummaryTotals

                    ' Same pattern as Piezas: on failure Clear() is called and
                    ' IsCustomerLinked is cleared before leaving.
                    If Not Me.MergeSource.AddComponent(ArticuloPerfil, Tpv_Articulo, LineaDocumento.Departamento_Principal) OrElse _
                    Not Me.MergeSource.AddComponent(ArticuloPerfil_AC, Tpv_Articulo_AC, LineaDocumento.Departamento_Principal_Aux_Combinado) Then
                        ' The error text comes from MergeSource after the failing AddComponent
                        ' call.
                        Me.MessageBoxError(Me.MergeSource.ErrorMessage, False, False)
                        Me.MergeSource.Clear()
                        ' Clearing the flag makes the later ElseIf IsCustomerLinked pricing branch
                        ' unreachable for this line. The method exits anyway.
                        Me.IsCustomerLinked = False
                        Exit Sub
                    Else
                        'Los componentes del producto combinado pasan a ser el producto que se pide... normal
                        ArticuloPerfil = ArticuloPerfil_AC
                        ' As with Piezas, the auxiliary pair becomes the article that
                        ' CreateOrderLine receives, while MergeSource keeps both components for
                        ' pricing.
                        Tpv_Articulo = Tpv_Articulo_AC
                        ' The department switches to the auxiliary one here too.
                        Dpto_Linea = LineaDocumento.Departamento_Principal_Aux_Combinado
                    End If

            End Select

        End If

        ' Convert.ToInt32 rounds a fractional Decimal to the nearest even integer, so 2.5 becomes
        ' 2 and 3.5 becomes 4.
        Dim Num_Proporcion As Integer = Convert.ToInt32(LineaDocumento.Num_Proporcion)
        ' Defaults to True, so any proportion count other than 1, including 0, keeps stock control
        ' on.
        Dim ControlarStock As Boolean = True
        ' Stock control is worked out from the article only for proportion 1. Every other
        ' proportion always controls stock.
        If Num_Proporcion = 1 Then
            ' On combined lines the rows passed here are already the auxiliary pair, so stock
            ' control follows the second component.
            ControlarStock = _configuration.SeVendeEnProporciones(ArticuloPerfil, Tpv_Articulo)
        End If

        ' The calculator gathers every pricing input. Its Result supplies ArticleId, ProfileId,
        ' TariffCode, Flag1 and Price1 for fast-food valuation, and ArticleId again for pack
        ' re-pricing.
        Dim InfoItemPedidoHandy As New ArticlePriceCalculator

        With InfoItemPedidoHandy
            ' Terminal settings and terminal price type come from the shared configuration, the
            ' same for every line built on this terminal.
            .TerminalParametersRow = _configuration.TerminalSettings
            ' Prices are looked up for the span from the session date up to the current moment.
            .ValidFrom = _sessionDate
            .ValidTo = Date.Now
            ' The price type is taken from TarifaInicial for the order, not from the document
            ' line.
            .TipoPrecioComanda = Me.TarifaInicial()
            ' The order type chosen here also decides, just below, whether a room price type is
            ' looked up.
            .OrderType = Me._orderType
            ' FirstIndex carries OrderNumber, the same value that is used as the room key for
            ' table orders.
            .FirstIndex = Me.OrderNumber
            .TerminalPriceTypeRow = _configuration.TerminalPriceType
            ' A room price type is set only for table orders, using OrderNumber as the room key.
            If .OrderType = CapaUtil.ModTiposTpv.TiposComanda.Mesa Then
                ' CDec converts OrderNumber to the Decimal key that GetRoomPriceType takes.
                .RoomPriceTypeRow = _configuration.GetRoomPriceType(CDec(Me.OrderNumber))
            End If
            ' In the combined cases the combined source supplies the main rows and the auxiliary
            ' pair goes in the Aux fields. Temporary price and tax code are set only for a plain
            ' article.
            If Me.IsSplit Then
                ' For Piezas the main rows come from SplitSource, while the article variables,
                ' already swapped, go in the Aux fields.
                .ProfileArticleRow = Me.SplitSource.ProfileRow
                .ArticleRow = Me.SplitSource.ArticleRow
                .AuxProfileArticleRow = ArticuloPerfil
                .AuxArticleRow = Tpv_Articulo
            ElseIf Me.IsCustomerLinked Then
                ' Bicomponente uses MergeSource the same way, with the swapped article pair as
                ' Aux.
                .ProfileArticleRow = Me.MergeSource.ProfileRow
                .ArticleRow = Me.MergeSource.ArticleRow
                .AuxProfileArticleRow = ArticuloPerfil
                .AuxArticleRow = Tpv_Articulo
            Else
                .ProfileArticleRow = ArticuloPerfil
                .ArticleRow = Tpv_Articulo
                ' The temporary price is looked up by the original PLU. On this path the article
                ' variables were never swapped.
                .TemporaryPriceRow = _configuration.PrecioTemporal(PLU)
                ' The sales tax code is derived from the same profile and article pair that is
                ' priced.
                .TaxCode = _configuration.CodigoIvaVenta(ArticuloPerfil, Tpv_Articulo)
            End If
            ' These two flags repeat which combined branch ran, so the calculator sees at most one
            ' of them True for a line built by this method.
            .IsCombinedPrice = Me.IsSplit
            .HasAuxiliaryArticle = Me.IsCustomerLinked
            ' IsCombinedSale carries the stock-control decision worked out above, not the
            ' combination type.
            .IsCombinedSale = ControlarStock
            ' The rounded proportion count is passed as computed, so fractional document
            ' proportions reach the calculator already rounded.
            .ProportionCount = Num_Proporcion
            ' For a fast-food user SelectedLine is passed as Quantity; otherwise Quantity is left
            ' unset.
            If Me._isFastFoodUser Then
                ' Only the fast-food path sets IsSpecial True. Every other user gets False below.
                .IsSpecial = True
                .Quantity = Me.SelectedLine
            Else
                .IsSpecial = False
            End If
            ' IsHalfPrice takes Fidelizar after the DisplayNumber check, so a non-zero
            ' DisplayNumber always sends False here.
            .IsHalfPrice = Fidelizar
            ' This is either the document price or 0, depending on Fidelizar on entry, not on its
            ' value after the DisplayNumber check.
            .BasePrice = Precio
            ' The current article selection is handed over as the calculator context.
            .Context = Me.ArticleSelection
            ' With Fidelizar the document's invitation, VIP type, personal and gift values go onto
            ' the new line. Without it the current screen state is used instead.
            If Fidelizar Then
                'Transladar Info de Invitacion, Personal y Regalo de la Linea del Documento a la Linea de la Comanda
                .IsEatIn = LineaDocumento.Invitacion
                ' Tipo_Vip is converted with Convert.ToInt32, so a fractional stored value is
                ' rounded to an integer before it becomes LineNumber.
                .ProfileName = LineaDocumento.Motivo_Invitacion
                .LineNumber = Convert.ToInt32(LineaDocumento.Tipo_Vip)
                .IsPromotion = LineaDocumento.Personal
                ' The document's Regalo goes to the calculator here, but the order line's Regalo
                ' is set to False after the line is created.
                .IsMixed = LineaDocumento.Regalo
            Else
                ' Without Fidelizar, these five values come from the screen state at the moment
                ' the line is rebuilt, not from the document.
                .IsEatIn = Me.IsPriceLocked
                .ProfileName = Me.ExtraText
                .LineNumber = Me.DisplayNumber
                .IsPromotion = Me.IsEditing
                .IsMixed = Me.IsRetail
            End If
            ' IsOnSite follows whether the configuration has Jalterix enabled.
            .IsOnSite = _configuration.HasJalterix
            ' These two are fixed for rebuilt document lines: never take-away, and ComboIndex -1.
            .IsTakeAway = False
            .ComboIndex = -1
            ' The line below is created from this calculator, so every property must be set before
            ' CalculatePrices runs.
            .CalculatePrices()
        End With

        ' CreateOrderLine can return Nothing; then none of the header copying or breakdown copying
        ' below takes place.
        Dim Linea As CapaDatos.DsComandas.Comandas_LineasRow = Me.CreateOrderLine(Me.CurrentOrder, ArticuloPerfil, Tpv_Articulo, InfoItemPedidoHandy, Unidades, True, Num_Proporcion, ControlarStock, Nothing, Dpto_Linea, 0D, False, False)

        ' Everything below sits inside this block, including clearing combined modes, copying
        ' breakdown rows, RegisterLine and the discount reapply, so none of it runs when no line
        ' was created.
        If Not Linea Is Nothing Then

            ' Every row added below takes these four header keys from CurrentOrder.Cabecera, so it
            ' belongs to the same order.
            Linea.Tipo = Me.CurrentOrder.Cabecera.Tipo
            Linea.Tipo = Me.CurrentOrder.Cabecera.Tipo
            ' Salon_Barra, Numero_Referencia and Terminal, together with Tipo, tie the line to the
            ' order header.
            Linea.Salon_Barra = Me.CurrentOrder.Cabecera.Salon_Barra
            Linea.Numero_Referencia = Me.CurrentOrder.Cabecera.Numero_Referencia
            Linea.Terminal = Me.CurrentOrder.Cabecera.Terminal
            ' Gift is always cleared on the order line, even when the document line was a gift.
            Linea.Regalo = False

            ' These calls run only after the order line exists, so the combined article has
            ' already been priced into it.
            If Me.IsCustomerLinked Then
                ' The halves components are cleared only once the line has been created from
                ' MergeSource's prices.
                Me.LimpiarComponentesMitades()
                ' Passing False switches halves mode off.
                Me.ActivarModoMitades(False)
            End If

            If Me.IsSplit Then
                ' Same order as for halves: clear the combined components first, then leave
                ' combined mode with False.
                Me.LimpiarComponentesCombinado()
                Me.ActivarModoCombinado(False)
            End If

            ' Fast-food rows are copied only when both the document line and the new line are
            ' breakdown type 2 with a positive breakdown code.
            If LineaDocumento.Tipo_Desglose = 2 AndAlso Linea.Tipo_Desglose = 2 AndAlso Not Linea.Codigo_Desglose <= 0 Then
                'Esta línea es un Desglose>Fastfood
                Dim Fastfood_Linea_Doc As CapaDatos.DsDocumentos.Documentos_FastfoodRow
                ' Each pass reuses this row variable for a freshly created row.
                Dim Linea_Fastfood_Dto As CapaDatos.DsComandas.Comandas_FastfoodRow
                ' Sorted by Mitad, then Linea, so the halves and their items keep the document's
                ' order.
                For Each Fastfood_Linea_Doc In TodasLas_LineasDoc.Lin(3).Select("Linea_Documentos = " & LineaDocumento.Linea, "Mitad ASC, Linea ASC")
                    ' NewRow builds the row from the table's schema. It belongs to the table only
                    ' after Rows.Add at the end of the pass.
                    Linea_Fastfood_Dto = Me.CurrentOrder.Lin(5).NewRow
                    ' The four header keys are repeated on each fast-food row, as on the parent
                    ' line.
                    Linea_Fastfood_Dto.Tipo = Me.CurrentOrder.Cabecera.Tipo
                    Linea_Fastfood_Dto.Salon_Barra = Me.CurrentOrder.Cabecera.Salon_Barra
                    Linea_Fastfood_Dto.Numero_Referencia = Me.CurrentOrder.Cabecera.Numero_Referencia
                    Linea_Fastfood_Dto.Terminal = Me.CurrentOrder.Cabecera.Terminal
                    ' Linea_Comanda points back to the number of the order line just created,
                    ' which links the breakdown row to its parent.
                    Linea_Fastfood_Dto.Linea_Comanda = Linea.Linea
                    ' The maximum is read again on every pass after the previous Add, so the
                    ' numbers follow on: with a current maximum of 4, three rows get 5, 6 and 7.
                    Linea_Fastfood_Dto.Linea = Me.CurrentOrder.Lineas_MaximoValorEntero(5, "Linea") + 1
                    ' Mitad, PLU, description, units and the fixed flag are copied as they are
                    ' from the document row.
                    Linea_Fastfood_Dto.Mitad = Fastfood_Linea_Doc.Mitad
                    Linea_Fastfood_Dto.PLU = Fastfood_Linea_Doc.PLU
                    Linea_Fastfood_Dto.Descripcion = Fastfood_Linea_Doc.Descripcion
                    Linea_Fastfood_Dto.Unidades = Fastfood_Linea_Doc.Unidades
                    Linea_Fastfood_Dto.Es_fijo = Fastfood_Linea_Doc.Es_Fijo
                    ' Copied rows start with no units printed to the kitchen.
                    Linea_Fastfood_Dto.Uds_Impre_Cocina = 0
                    ' The breakdown price comes from the terminal's own price source, not from the
                    ' price source chosen by the calculator.
                    Linea_Fastfood_Dto.Precio_Para_Desglose = _configuration.PrecioArticulo(_configuration.TerminalCode, Linea_Fastfood_Dto.PLU, Me.GetCurrentPriceList())
                    ' Copied rows get the null GUID value instead of the document row's
                    ' identifier.
                    Linea_Fastfood_Dto.GUID_Item = CapaUtil.zGUID.VALOR_NULO
                    ' The copied row starts with no voucher issued and not parked.
                    Linea_Fastfood_Dto.Comprobante_Emitido = False
                    Linea_Fastfood_Dto.Linea_Aparcada = False
                    ' Adding inside the loop is what lets the next pass's maximum lookup see this
                    ' row.
                    Me.CurrentOrder.Lin(5).Rows.Add(Linea_Fastfood_Dto)
                Next
                ' Built after the loop, so the order passed in already holds every copied
                ' fast-food row for this line.
                With InfoItemPedidoHandy
                    ' The valuation uses the current order, which now holds the copied rows,
                    ' together with the parent line and the article, profile, tariff, flag and
                    ' price taken from the calculator's Result.
                    Dim Cambiar As New OrderTotals(Me.HandyManager, Me.CurrentOrder, Linea, _configuration, Me.GetCurrentPriceList(), .Result.ArticleId, _configuration.TerminalCode, .Result.ProfileId, .Result.TariffCode, .Result.Flag1, .Result.Price1)
                    ' ValorarFastfood runs once for all the fast-food rows of this line.
                    Cambiar.ValorarFastfood()
                End With
            End If

            'Y Comanda Art. Cmplmto?
            If TodasLas_LineasDoc.Lin(4).Select("Linea_Documentos = " & LineaDocumento.Linea).Length > 0 Then
                ' _currentLine and _supplementTable are class fields that
                ' AnyadirSuplementoDocumento works against, so they must be set before the loop.
                Me._currentLine = Linea
                ' The working supplement table for Linea is fetched from the order, filled by the
                ' loop, then saved back.
                Me._supplementTable = Me.CurrentOrder.TablaSuplementosLinea(Linea)
                Dim LineaArtDoc As CapaDatos.DsDocumentos.Documentos_SuplementosRow
                ' No sort expression is given, so supplements are added in the table's default
                ' order.
                For Each LineaArtDoc In TodasLas_LineasDoc.Lin(4).Select("Linea_Documentos = " & LineaDocumento.Linea)
                    ' Supplements receive Fidelizar after the DisplayNumber check, so they follow
                    ' the same keep-or-reprice choice as the parent line.
                    Me.AnyadirSuplementoDocumento(LineaArtDoc, Fidelizar)
                Next
                ' Saving after the loop writes all the supplements of the line back in one call.
                Me.CurrentOrder.GuardarSuplementosLinea(Me._supplementTable, Me._currentLine)
                ' The three supplement fields are reset after the save, so later calls do not
                ' start from this line's state.
                Me._currentSupplement = Nothing
                Me._supplementTable = Nothing
            End If

            'Y Packs?
            If LineaDocumento.Tipo_Desglose = 7 AndAlso Linea.Tipo_Desglose = 7 AndAlso Not Linea.Codigo_Desglose <= 0 Then
                'Esta línea es un Desglose>Packs
                Dim Pack_Linea_Doc As CapaDatos.DsDocumentos.Documentos_PacksRow
                Dim Linea_Pack_Dto As CapaDatos.DsComandas.Comandas_PacksRow
                ' The running total starts at 0 for each pack line.
                Dim TotalesPacks As Decimal = 0
                ' Sorted by Grupo, then Linea, so each group stays together in the document's
                ' order.
                For Each Pack_Linea_Doc In TodasLas_LineasDoc.Lin(7).Select("Linea_Documentos = " & LineaDocumento.Linea, "Grupo ASC, Linea ASC")
                    ' Pack rows are created from Lin(8) and read from the document's Lin(7).
                    Linea_Pack_Dto = Me.CurrentOrder.Lin(8).NewRow
                    Linea_Pack_Dto.Tipo = Me.CurrentOrder.Cabecera.Tipo
                    Linea_Pack_Dto.Salon_Barra = Me.CurrentOrder.Cabecera.Salon_Barra
                    Linea_Pack_Dto.Numero_Referencia = Me.CurrentOrder.Cabecera.Numero_Referencia
                    Linea_Pack_Dto.Terminal = Me.CurrentOrder.Cabecera.Terminal
                    Linea_Pack_Dto.Linea_Comanda = Linea.Linea
                    ' Numbered like the fast-food rows: each pass reads the current maximum of
                    ' Lin(8) plus 1, and the row is added at the end of the pass.
                    Linea_Pack_Dto.Linea = Me.CurrentOrder.Lineas_MaximoValorEntero(8, "Linea") + 1
                    Linea_Pack_Dto.Grupo = Pack_Linea_Doc.Grupo
                    Linea_Pack_Dto.PLU = Pack_Linea_Doc.PLU
                    Linea_Pack_Dto.Descripcion = Pack_Linea_Doc.Descripcion
                    ' The document description is copied into the ticket and kitchen description
                    ' fields as well.
                    Linea_Pack_Dto.Descripcion_Ticket = Pack_Linea_Doc.Descripcion
                    Linea_Pack_Dto.Descripcion_Cocina = Pack_Linea_Doc.Descripcion
                    Linea_Pack_Dto.Unidades = Pack_Linea_Doc.Unidades
                    If Fidelizar Then
                        ' With Fidelizar, the document's price and line total are copied without
                        ' any recalculation.
                        Linea_Pack_Dto.Precio = Pack_Linea_Doc.Precio
                        ' Suplemento is 0 in both branches, so pack rows never carry a supplement
                        ' amount.
                        Linea_Pack_Dto.Suplemento = 0
                        Linea_Pack_Dto.Total_Linea = Pack_Linea_Doc.Total_Linea
                    Else
                        ' Re-priced from the price source chosen by the calculator. Total = units
                        ' × price through FPrecioParaTotal, e.g. 2 × 1.25 = 2.50 before that
                        ' rounding.
                        Linea_Pack_Dto.Precio = _configuration.PrecioArticulo(InfoItemPedidoHandy.Result.ArticleId, Linea_Pack_Dto.PLU, Me.GetCurrentPriceList())
                        Linea_Pack_Dto.Suplemento = 0
                        Linea_Pack_Dto.Total_Linea = CapaUtil.zDecimales.FPrecioParaTotal(Pack_Linea_Doc.Unidades * Linea_Pack_Dto.Precio)
                    End If
                    ' SumarPrecio is copied from the document in both branches.
                    Linea_Pack_Dto.SumarPrecio = Pack_Linea_Doc.SumarPrecio
                    Linea_Pack_Dto.Uds_Impre_Cocina = 0
                    ' As for fast-food rows, the breakdown price uses the terminal code rather
                    ' than the calculator's ArticleId.
                    Linea_Pack_Dto.Precio_Para_Desglose = _configuration.PrecioArticulo(_configuration.TerminalCode, Linea_Pack_Dto.PLU, Me.GetCurrentPriceList())
                    Linea_Pack_Dto.GUID_Item = CapaUtil.zGUID.VALOR_NULO
                    Linea_Pack_Dto.Comprobante_Emitido = False
                    Linea_Pack_Dto.Linea_Aparcada = False
                    ' The row is added before its total is summed, using the total just stored on
                    ' it.
                    Me.CurrentOrder.Lin(8).Rows.Add(Linea_Pack_Dto)
                    ' Running sum of the pack totals; used below only for the PlatadPLUsDePack
                    ' breakdown kind.
                    TotalesPacks += Linea_Pack_Dto.Total_Linea
                Next
                ' With Fidelizar, the parent line keeps the price it was given, and pack totals do
                ' not change it.
                If Not Fidelizar Then
                    ' For this kind the parent line is priced from its pack contents: pack totals
                    ' of 9.00 over 2 units give a total of 9.00 and a price of 4.50 through FUds.
                    If BreakdownRules.TipoDesglosePack(Linea.Codigo_Desglose) = BreakdownRules.BreakdownKind.PlatadPLUsDePack Then
                        ' The total replaces whatever CreateOrderLine set, and the price below is
                        ' derived from it.
                        Linea.Total_Linea = TotalesPacks
                        ' Assumes Linea.Unidades is not zero; Decimal division by zero throws
                        ' DivideByZeroException.
                        Linea.Precio = CapaUtil.zDecimales.FUds(Linea.Total_Linea / Linea.Unidades)
                        ' The price without invitation is kept equal to the new price, so both
                        ' reflect the pack sum.
                        Linea.Precio_Sin_Invita = Linea.Precio
                    End If
                End If
            End If

            ' Called once, after all fast-food, supplement and pack rows are attached to the line.
            Me.CurrentOrder.RegisterLine(Linea, False)

            ' Only for Fidelizar: the document's first discount is applied again through AsignarDescuentoLinea when
            ' the priced line ended up with a different percentage.
            If Fidelizar Then
                ' The comparison uses the percentage read from the document on entry against the
                ' one the priced line ended up with.
                If Not Linea.Dto1_Pct = Dto1_Pct Then
                    ' The document percentage is passed with True and False as the flag arguments,
                    ' for this line only.
                    Me.AsignarDescuentoLinea(Dto1_Pct, True, Linea, False)
                End If
            End If

        End If

    End Sub

#Region " Eventos "

    ''' <summary>
    ''' Each event uses a delegate type declared in the Delegados region below.
    ''' </summary>
    Public Event LineDetailChanged As AmountNoteDetailHandler
    ''' <summary>
    ''' Opened and the events after it each use a delegate from the Delegados region. For example,
    ''' NotifiedHandler takes no arguments, so Opened carries no data.
    ''' </summary>
    Public Event Opened As NotifiedHandler
    Public Event AmountDescribed As AmountDescriptionHandler
    ''' <summary>
    ''' TableLoaded passes index and accepted ByRef, so a handler can report a choice back to the
    ''' raiser.
    ''' </summary>
    Public Event TableLoaded As TableResultHandler
    ''' <summary>
    ''' ProfileSelected hands over the profile row and its size table, and reads back the selection
    ''' and acceptance.
    ''' </summary>
    Public Event ProfileSelected As ArticleProfileHandler
    ''' <summary>
    ''' Closing takes the argument-less ClosingHandler2, not ClosingHandler, which carries terminal
    ''' and cash figures.
    ''' </summary>
    Public Event Closing As ClosingHandler2
    Public Event Finished As FinishedHandler
    Public Event AmountDone As AmountDoneHandler
    Public Event RefreshRequested As RefreshNotifyHandler
    ''' <summary>
    ''' TextRequested lets a handler return text and acceptance through its ByRef parameters.
    ''' </summary>
    Public Event TextRequested As TextRefHandler
    Public Event DateChanged As DateIndexHandler
    Public Event Completed As CompletedHandler
    ''' <summary>
    ''' IndexRequested returns an index and acceptance ByRef.
    ''' </summary>
    Public Event IndexRequested As IndexRefHandler

#End Region

#Region " Delegados "

    Public Delegate Sub WaiterSelectedHandler(ByVal waiter As CapaDatos.DsCamareros.CamarerosRow, ByVal markOnly As Boolean)
    ''' <summary>
    ''' The dialogs parameter is ByRef, so a handler may replace the IPosDialogs instance the caller
    ''' then uses.
    ''' </summary>
    Public Delegate Sub PendingItemHandler(ByRef dialogs As IPosDialogs)
    Public Delegate Sub AmountNoteHandler(ByVal points As Decimal, ByVal accountType As String, ByVal isValid As Boolean)
    ''' <summary>
    ''' Several ByRef parameters, from tpvFunction through cancel, carry the handler's choices back
    ''' to the raiser.
    ''' </summary>
    Public Delegate Sub EmployeeLoadHandler(ByVal employees As CapaDatos.DsParametrosTpv.EmpleadosParaTpvLecturasDataTable, ByVal isValid As Boolean, ByVal allowMultiple As Boolean, ByVal disablePause As Boolean, ByVal disableInvoice As Boolean, ByVal allowQuickWake As Boolean, ByVal selectedLine As CapaDatos.DsComandas.Comandas_LineasRow, ByRef tpvFunction As Integer, ByRef invoicePrinter As String, ByRef linkedCovers As Boolean, ByRef cancel As Boolean)
    Public Delegate Sub RefreshHandler()
    Public Delegate Sub ToggleHandler(ByVal requested As Boolean)
    Public Delegate Sub AmountEditHandler(ByRef amount As Decimal, ByRef accepted As Boolean)
    ''' <summary>
    ''' The recipient collection is ByRef, and noRecipients tells the caller when no address was
    ''' supplied.
    ''' </summary>
    Public Delegate Sub EmailSendHandler(ByVal originDate As DateTime, ByVal subject As String, ByVal identifier As String, ByVal terminal As String, ByVal lineId As Decimal, ByRef recipients As System.Net.Mail.MailAddressCollection, ByRef noRecipients As Boolean)
    Public Delegate Sub ReceiptPrintHandler(ByVal movement As Decimal, ByVal functionName As String, ByVal plu As String, ByVal terminal As String, ByVal extra As String)
    Public Delegate Sub CloseHandler()
    Public Delegate Sub ItemSelectedHandler(ByVal distributor As PaymentDistributor)
    Public Delegate Sub ItemChangedHandler(ByVal distributor As PaymentDistributor)
    Public Delegate Sub DiscountChangedHandler(ByVal active As Boolean, ByVal amount As Decimal, ByVal isPercentage As Boolean)
    ''' <summary>
    ''' The handler picks one document type from the list given and returns it through selected.
    ''' </summary>
    Public Delegate Sub DocumentTypePickHandler(ByVal types As List(Of CapaUtil.ModTiposTpv.TiposDocumento), ByRef selected As CapaUtil.ModTiposTpv.TiposDocumento)
    ''' <summary>
    ''' Both the reason text and acceptance come back ByRef.
    ''' </summary>
    Public Delegate Sub SaleCancelledHandler(ByVal table As DataTable, ByRef reason As String, ByRef accepted As Boolean)

    ''' <summary>
    ''' DefaultValue is metadata only. An unset PriceMode2 variable still holds 0, which is not one
    ''' of its members.
    ''' </summary>
    <System.ComponentModel.DefaultValue(1)>
    Private Enum PriceMode2 As Integer
        ''' <summary>
        ''' Standard is explicitly 1, so neither member has the value 0.
        ''' </summary>
        Standard = 1
        Alternate = 2
    End Enum

    ''' <summary>
    ''' DefaultValue(2) does not change the runtime default either; an unset SplitMode holds 0.
    ''' </summary>
    <System.ComponentModel.DefaultValue(2)>
    Private Enum SplitMode As Integer
        ''' <summary>
        ''' Single and Double are bracketed because both are VB type keywords.
        ''' </summary>
        [Single] = 1
        [Double] = 2
        Triple = 3
    End Enum

    ''' <summary>
    ''' ItemAddedHandler2 passes the added line, while ItemAddedHandler further down takes no
    ''' arguments.
    ''' </summary>
    Public Delegate Sub ItemAddedHandler2(ByVal line As CapaDatos.DsComandas.Comandas_LineasRow)
    Public Delegate Sub CancelHandler(ByVal cancelled As Boolean)
    Public Delegate Sub CompletedHandler2()
    Public Delegate Sub ClearHandler()
    Public Delegate Sub CancelHandler2()
    Public Delegate Sub PaymentAddedHandler(ByVal amount As Decimal, ByVal change As Decimal)
    Public Delegate Sub PaymentRemovedHandler()
    ''' <summary>
    ''' Three ByRef outputs return the entered text and whether input was accepted or cancelled.
    ''' </summary>
    Public Delegate Sub MessageInputHandler(ByVal kind As Integer, ByVal message As String, ByVal maxLength As Integer, ByRef result As String, ByRef accepted As Boolean, ByRef cancelled As Boolean)
    Public Delegate Sub OpenHandler()
    Public Delegate Sub ExitHandler()
    Public Delegate Sub ErrorRaisedHandler2()
    Public Delegate Sub CustomerSelectedHandler(ByVal message As String, ByVal icon As System.Windows.Forms.MessageBoxIcon, ByVal allowCancel As Boolean, ByVal useSpeech As Boolean)
    ''' <summary>
    ''' The dialog result comes back ByRef, so the handler decides which button counts as chosen.
    ''' </summary>
    Public Delegate Sub CustomerClearedHandler2(ByVal message As String, ByVal buttons As System.Windows.Forms.MessageBoxButtons, ByVal icon As System.Windows.Forms.MessageBoxIcon, ByVal defaultButton As System.Windows.Forms.MessageBoxDefaultButton, ByRef result As System.Windows.Forms.DialogResult)
    Public Delegate Sub ConfirmDialogHandler(ByVal message As String, ByVal buttons As System.Windows.Forms.MessageBoxButtons, ByRef result As System.Windows.Forms.DialogResult)
    Public Delegate Sub ApprovalHandler(ByRef approved As Boolean)
    Public Delegate Sub LineActionHandler(ByVal line As CapaDatos.DsComandas.Comandas_LineasRow, ByVal isNew As Boolean)
    Public Delegate Sub DrawerOpenedHandler(ByVal lines As CapaDatos.DsComandas.Comandas_LineasRow())
    Public Delegate Sub RepaintHandler()
    Public Delegate Sub CardReadHandler(ByRef number As Integer, ByRef pressed As Boolean)
    Public Delegate Sub LoginRequestedHandler(ByVal orderType As CapaUtil.ModTiposTpv.TiposComanda)
    Public Delegate Sub LoginCompletedHandler(ByVal tableNumber As Decimal)
    Public Delegate Sub IndexHandler(ByVal index As Integer)
    Public Delegate Sub OrderTypeAmountHandler(ByVal orderType As CapaUtil.ModTiposTpv.TiposComanda, ByVal tableNumber As Decimal, ByVal incident As Integer)
    Public Delegate Sub ShiftOpenedHandler()
    Public Delegate Sub LineSelectedHandler(ByVal table As DataTable, ByRef index As Integer, ByRef accepted As Boolean)
    Public Delegate Sub InformativeCodeHandler(ByVal initialValue As String, ByRef code As String, ByRef cancel As Boolean)
    Public Delegate Sub AmountAdjustHandler(ByVal description As String, ByVal amount As Decimal, ByRef newAmount As Decimal, ByRef accepted As Boolean)

    ''' <summary>
    ''' A Structure, so assigning it copies the field references; the rows and calculators
    ''' themselves are shared by both copies.
    ''' </summary>
    Private Structure PendingLineState
        ''' <summary>
        ''' ParameterArticle and ProfileArticle match the article row pair that AddDocumentLine
        ''' looks up for a line.
        ''' </summary>
        Public ParameterArticle As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow
        Public ProfileArticle As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow
        Public Line As CapaDatos.DsComandas.Comandas_LineasRow
        ''' <summary>
        ''' OrderLineState has the same type as the calculator used to price lines.
        ''' </summary>
        Public OrderLineState As ArticlePriceCalculator
        Public Detail As ArticleLineContext
        ''' <summary>
        ''' PairState is a SalesTotals, the same type as SplitSource, and SplitState is a
        ''' SummaryTotals, the same type as MergeSource.
        ''' </summary>
        Public PairState As SalesTotals
        Public SplitState As SummaryTotals
    End Structure

    ''' <summary>
    ''' ItemPriceHandler and ItemPriceCheckHandler share a signature but are distinct delegate
    ''' types.
    ''' </summary>
    Public Delegate Sub ItemPriceHandler(ByVal amount As Decimal, ByVal row As SalesSummary.SummaryRow, ByRef breakdown As SalesSummary.TaxBreakdown, ByRef accepted As Boolean)
    Public Delegate Sub ItemPriceCheckHandler(ByVal amount As Decimal, ByVal row As SalesSummary.SummaryRow, ByRef breakdown As SalesSummary.TaxBreakdown, ByRef accepted As Boolean)
    Public Delegate Sub OrderCancelledHandler(ByRef amount As Decimal, ByVal reason As Integer, ByVal terminal As CapaDatos.DsParametrosTpv.ParametrosDelTerminalRow, ByVal total As Decimal, ByRef accepted As Boolean)
    Public Delegate Sub TableChangedHandler(ByRef reference As String, ByRef accepted As Boolean)
    Public Delegate Sub ItemAddedHandler()
    Public Delegate Sub ItemRemovedHandler(ByVal table As DataTable, ByRef index As Integer, ByRef accepted As Boolean)
    Public Delegate Sub GuestCountHandler(ByVal guests As Integer)
    Public Delegate Sub ContextAmountHandler(ByVal document As SalesDocumentBase, ByVal amount As Decimal, ByVal total As Decimal)
    Public Delegate Sub BeginHandler()
    Public Delegate Sub CustomerChangedHandler(ByVal customerId As Decimal, ByVal amount As Decimal)
    Public Delegate Sub IndexStatusHandler(ByVal active As Boolean, ByRef index As Integer, ByRef accepted As Boolean)
    Public Delegate Sub PriceOverrideHandler(ByVal table As DataTable, ByRef price As Decimal, ByRef accepted As Boolean)
    Public Delegate Sub CommandTypeChangedHandler(ByRef commandType As Integer, ByRef accepted As Boolean)
    Public Delegate Sub AmountCheckHandler(ByRef amount As Decimal, ByRef accepted As Boolean)
    Public Delegate Sub DeliveryNoteHandler(ByVal customer As String, ByVal noteDate As DateTime, ByRef header As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraRow, ByRef accepted As Boolean)
    Public Delegate Sub FinishHandler()
    Public Delegate Sub ProceedHandler()
    Public Delegate Sub DiscountHandler(ByVal table As DataTable, ByRef discount As Decimal, ByRef accepted As Boolean)
    Public Delegate Sub LabelHandler(ByVal table As DataTable, ByRef text As String)
    Public Delegate Sub PrinterSetupHandler(ByRef settings As System.Drawing.Printing.PrinterSettings, ByRef accepted As Boolean)
    Public Delegate Sub DateRangeHandler(ByRef selectedDate As DateTime, ByRef firstOption As Boolean, ByRef secondOption As Boolean, ByRef values As List(Of Integer), ByRef accepted As Boolean)
    Public Delegate Sub EnableHandler(ByVal enabled As Boolean)
    ''' <summary>
    ''' ClosingHandler carries terminal, final flag and cash and card amounts, unlike the
    ''' argument-less ClosingHandler2.
    ''' </summary>
    Public Delegate Sub ClosingHandler(ByVal terminal As String, ByVal isFinal As Boolean, ByRef cash As Decimal, ByRef card As Decimal, ByRef accepted As Boolean)
    Public Delegate Sub ConfirmationRepeatHandler(ByVal current As Integer, ByVal total As Integer)
    Public Delegate Sub IdHandler(ByVal id As Integer)
    ''' <summary>
    ''' The handler picks a lot from the lots table and returns it through lot.
    ''' </summary>
    Public Delegate Sub LineRemovedHandler(ByVal article As String, ByVal quantity As Decimal, ByVal lots As CapaDatos_Stocks.DsStockLotes.StockLotes_LineasDataTable, ByRef lot As String, ByRef accepted As Boolean)
    Public Delegate Sub MultiAmountHandler(ByVal title As String, ByVal amount1 As Decimal, ByVal amount2 As Decimal, ByVal amount3 As Decimal, ByVal amount4 As Decimal, ByVal amount5 As Decimal, ByRef accepted As Boolean)
    Public Delegate Sub WaiterPaymentHandler(ByVal waiter As CapaDatos.DsCamareros.CamarerosRow, ByVal isCollect As Boolean, ByVal amount As Decimal, ByVal gateway As PaymentGatewayManager, ByVal pinPad As PinPadClient, ByVal gatewayManager As GatewayManager)
    ''' <summary>
    ''' Adds a tip flag and tip amount to the WaiterPaymentHandler parameters.
    ''' </summary>
    Public Delegate Sub WaiterPaymentDetailHandler(ByVal waiter As CapaDatos.DsCamareros.CamarerosRow, ByVal isCollect As Boolean, ByVal amount As Decimal, ByVal hasTip As Boolean, ByVal tip As Decimal, ByVal gateway As PaymentGatewayManager, ByVal pinPad As PinPadClient, ByVal gatewayManager As GatewayManager)
    Public Delegate Sub WaiterAmountHandler(ByVal waiter As CapaDatos.DsCamareros.CamarerosRow, ByVal isCollect As Boolean, ByVal amount As Decimal)
    ''' <summary>
    ''' The header goes in ByVal, and a possibly different header comes back through result.
    ''' </summary>
    Public Delegate Sub PaymentMethodHandler(ByVal paymentMethods As CapaDatos.DsParametrosTpv.FormasDePagoDataTable, ByVal config As PosTerminalConfig, ByVal series As TerminalSeriesCatalog, ByVal header As DocumentHeader, ByRef result As DocumentHeader, ByRef accepted As Boolean)
    Public Delegate Sub ChargeHandler(ByVal amount As Decimal, ByVal isCard As Boolean, ByVal change As Decimal)
    Public Delegate Sub ChargeCheckHandler(ByVal amount As Decimal, ByVal isCard As Boolean, ByVal change As Decimal)
    Public Delegate Sub AmountOnlyHandler(ByVal amount As Decimal)
    Public Delegate Sub PaymentMethodsLoadedHandler(ByVal paymentMethods As CapaDatos.DsParametrosTpv.FormasDePagoDataTable)
    Public Delegate Sub AmountRefHandler(ByRef amount As Decimal, ByRef accepted As Boolean)
    Public Delegate Sub DirectPaymentHandler(ByVal current As CapaUtil.ModTiposTpv.PagosDirectos, ByRef selected As CapaUtil.ModTiposTpv.PagosDirectos, ByRef accepted As Boolean)
    Public Delegate Sub OptionsHandler(ByVal title As String, ByVal options As String(), ByRef selectedIndex As Integer, ByRef accepted As Boolean)
    ''' <summary>
    ''' Series, number, reference and status all return ByRef from the handler.
    ''' </summary>
    Public Delegate Sub SaleRegisterHandler(ByVal amount As Decimal, ByVal saleDate As DateTime, ByVal ticket As Integer, ByVal waiter As CapaDatos.DsCamareros.CamarerosRow, ByVal isRefund As Boolean, ByRef series As String, ByRef number As Integer, ByRef reference As String, ByRef status As Integer)
    Public Delegate Sub NotifyHandler()
    Public Delegate Sub AmountNotifyHandler(ByVal amount As Decimal)
    ''' <summary>
    ''' The function and acceptance are returned ByRef, while allowAll is input only.
    ''' </summary>
    Public Delegate Sub FunctionSelectHandler(ByRef tpvFunction As CapaUtil.ModTiposTpv.FuncionesTpv, ByRef accepted As Boolean, ByVal allowAll As Boolean)
    Public Delegate Sub TextTripleHandler(ByRef note1 As String, ByRef note2 As String, ByRef note3 As String, ByRef accepted As Boolean)
    Public Delegate Sub TickHandler()
    Public Delegate Sub OrderLineHandler(ByVal calculator As ArticlePriceCalculator, ByRef accepted As Boolean)
    Public Delegate Sub PrinterListHandler(ByRef printer As String, ByRef accepted As Boolean, ByRef printers As CapaDatos.DsAvisosCocina.VistaImpresorasAuxiliaresDataTable)
    Public Delegate Sub StringListHandler(ByVal items As List(Of String), ByRef index As Integer, ByRef accepted As Boolean)
    Public Delegate Sub TextNotifyHandler(ByVal text As String)
    Public Delegate Sub PulseHandler()
    ''' <summary>
    ''' Customer and coupon list are ByRef, so a handler can supply both.
    ''' </summary>
    Public Delegate Sub LoyaltyHandler(ByRef customer As CapaDatosProcesos.Loyalty.Models.Cliente, ByRef coupons As List(Of CapaDatosProcesos.Loyalty.Models.Cupon), ByVal allowCoupons As Boolean, ByVal isRefund As Boolean, ByRef accepted As Boolean)
    Public Delegate Sub StateHandler(ByVal active As Boolean)
    Public Delegate Sub IndexedAmountHandler(ByVal index As Integer, ByVal amount As Decimal, ByVal total As Decimal)
    Public Delegate Sub FullSaleHandler(ByVal amount As Decimal, ByVal isCard As Boolean, ByVal isRefund As Boolean, ByVal document As SalesDocumentBase, ByVal paid As Decimal, ByVal change As Decimal, ByVal tip As Decimal, ByVal reference As String, ByVal printTicket As Boolean)
    Public Delegate Sub SaleCalcHandler(ByRef accepted As Boolean, ByRef amount As Decimal, ByVal total As Decimal, ByVal pending As Decimal, ByVal document As SalesDocumentBase, ByVal paid As Decimal, ByVal change As Decimal, ByVal tip As Decimal)
    Public Delegate Sub TerminalSetupHandler(ByVal terminal As CapaDatos.DsParametrosTpv.ParametrosDelTerminalRow, ByVal paymentMethods As CapaDatos.DsParametrosTpv.FormasDePagoDataTable, ByVal waiter As CapaDatos.DsCamareros.CamarerosRow, ByVal amount As Decimal)
    Public Delegate Sub ActivationHandler(ByVal active As Boolean)
    Public Delegate Sub ListCheckHandler(ByVal items As List(Of String), ByRef accepted As Boolean)
    Public Delegate Sub ListValidateHandler(ByVal items As List(Of String), ByRef accepted As Boolean)
    Public Delegate Sub VisibilityHandler(ByVal visible As Boolean)
    Public Delegate Sub TableLoadHandler(ByVal table As DataTable, ByRef index As Integer, ByRef accepted As Boolean)
    Public Delegate Sub StatusMessageHandler(ByVal visible As Boolean, ByVal code As Integer, ByVal message As String)
    Public Delegate Sub LockHandler(ByVal locked As Boolean)
    Public Delegate Sub LineCheckHandler(ByVal line As CapaDatos.DsComandas.Comandas_LineasRow, ByVal isNew As Boolean)
    Public Delegate Sub CommentHandler(ByVal comments As CapaDatos.DsComandas.Comandas_ComentariosDataTable, ByVal row As DataRow, ByVal line As Decimal)
    Public Delegate Sub ReloadHandler()
    Public Delegate Sub SupplementHandler(ByVal supplements As CapaDatos.DsComandas.Comandas_SuplementosDataTable, ByVal line As CapaDatos.DsComandas.Comandas_LineasRow)
    Public Delegate Sub CloseScreenHandler()
    Public Delegate Sub DecimalNotifyHandler(ByVal value As Decimal)
    Public Delegate Sub ModeHandler(ByVal active As Boolean)
    Public Delegate Sub DocumentLineHandler(ByVal documentNumber As Decimal, ByVal line As CapaDatos.DsDocumentos.Documentos_LineasRow)
    Public Delegate Sub DocumentTotalHandler(ByRef table As DataTable, ByRef total As Decimal, ByRef accepted As Boolean)
    Public Delegate Sub ItemSourceTextHandler(ByVal settings As CloakroomSettings, ByVal text As String, ByRef accepted As Boolean)
    Public Delegate Sub ItemSourceNotifyHandler(ByVal settings As CloakroomSettings, ByVal text As String)
    Public Delegate Sub DocumentCountHandler(ByVal table As DataTable, ByRef index As Integer, ByRef accepted As Boolean)
    Public Delegate Sub DocumentAmountHandler(ByVal amount As Decimal)
    Public Delegate Sub NameHandler(ByVal name As String)
    Public Delegate Sub TitleHandler(ByVal title As String)
    Public Delegate Sub DoneHandler()
    ''' <summary>
    ''' Request and response are ByRef, so the handler can fill in the card response.
    ''' </summary>
    Public Delegate Sub CardPaymentHandler(ByRef request As CardPayments.CardRequest, ByRef response As CardResponse, ByRef accepted As Boolean, ByVal options As CardPayments.CardOptions)
    Public Delegate Sub RechargeListHandler(ByVal config As CapaDatos.DsConfigRecargasMovil.Config_RecargasMovilRow, ByVal products As DataTable, ByVal printer As CapaDatos.DsImpresoras.ImpresorasRow, ByRef result As RechargeClient.RechargeResult, ByRef accepted As Boolean)
    Public Delegate Sub RechargeSelectHandler(ByVal config As CapaDatos.DsConfigRecargasMovil.Config_RecargasMovilRow, ByVal printer As CapaDatos.DsImpresoras.ImpresorasRow, ByRef result As RechargeClient.RechargeResult, ByRef accepted As Boolean)
    Public Delegate Sub RechargeHistoryHandler(ByVal config As CapaDatos.DsConfigRecargasMovil.Config_RecargasMovilRow, ByVal printer As CapaDatos.DsImpresoras.ImpresorasRow, ByRef history As CapaDatos.DsRecargasMovilHistorico.RecargasMovil_HistoricoRow, ByRef accepted As Boolean)
    Public Delegate Sub ContextHandler(ByVal document As SalesDocumentBase)
    Public Delegate Sub OrderUpdatedHandler()
    Public Delegate Sub CustomerHandler(ByRef customer As CapaDatos.DsJalterix.ClienteRow, ByRef accepted As Boolean)
    Public Delegate Sub ArticleAmountHandler(ByVal printer As PrinterDriverBase, ByVal amount As Decimal, ByRef accepted As Boolean)
    Public Delegate Sub CodeHandler(ByVal shift As ShiftManager, ByRef accepted As Boolean)
    Public Delegate Sub MessageFlagHandler(ByVal visible As Boolean, ByVal message As String)
    ''' <summary>
    ''' Two sets of line, amount and total are returned ByRef, with acceptance.
    ''' </summary>
    Public Delegate Sub LineAddedHandler(ByRef firstLine As Integer, ByRef firstAmount As Decimal, ByRef firstTotal As Decimal, ByRef secondLine As Integer, ByRef secondAmount As Decimal, ByRef secondTotal As Decimal, ByRef accepted As Boolean)
    Public Delegate Sub EndHandler()
    Public Delegate Sub LineChangedHandler(ByVal oldValue As String, ByVal newValue As String, ByVal changed As Boolean)
    Public Delegate Sub LinesMovedHandler()
    Public Delegate Sub OrderSummaryHandler(ByVal orderType As CapaUtil.ModTiposTpv.TiposComanda, ByVal reference As String, ByVal terminal As String, ByVal orderDate As DateTime, ByVal isOpen As Boolean, ByVal total As Decimal)
    Public Delegate Sub CoversChangedHandler()
    Public Delegate Sub DescribedAmountHandler(ByVal amount As Decimal, ByVal description As String, ByRef accepted As Boolean)
    Public Delegate Sub DescribedAmountCheckHandler(ByVal amount As Decimal, ByVal description As String, ByRef accepted As Boolean)
    Public Delegate Sub ClearAllHandler()
    ''' <summary>
    ''' The gateway response and error text come back through the last two ByRef parameters.
    ''' </summary>
    Public Delegate Sub GatewayOperationHandler(ByVal operation As PaymentGatewayManager.Operacion, ByVal amount As Decimal, ByVal tip As Decimal, ByVal reference As String, ByVal terminal As String, ByVal config As CapaDatos.DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow, ByVal isTest As Boolean, ByRef response As String, ByRef errorMessage As String)
    Public Delegate Sub PaymentSetupHandler(ByVal gateway As PaymentGatewayManager, ByVal pinPad As PinPadClient, ByVal gatewayManager As GatewayManager, ByVal paymentMethods As CapaDatos.DsParametrosTpv.FormasDePagoDataTable)
    Public Delegate Sub CustomerAssignedHandler(ByVal table As DataTable, ByRef amount As Decimal, ByRef accepted As Boolean)
    Public Delegate Sub CustomerClearedHandler(ByVal amount As Decimal, ByRef result As Decimal)
    Public Delegate Sub ClientPassHandler(ByVal required As Boolean, ByRef customer As PassThroughClientDocument.DatosClienteDePaso)
    Public Delegate Sub KitchenTicketPrintedHandler(ByVal paymentMethods As CapaDatos.DsParametrosTpv.FormasDePagoDataTable, ByVal config As PosTerminalConfig, ByVal series As TerminalSeriesCatalog, ByRef header As DocumentHeader, ByVal options As PrintOptions, ByRef accepted As Boolean)
    Public Delegate Sub DocumentTotalsHandler(ByVal documentType As CapaUtil.ModTiposTpv.TiposDocumento, ByVal baseAmount As Decimal, ByVal tax As Decimal, ByVal total As Decimal, ByVal paid As Decimal)
    Public Delegate Sub DocumentNumberedHandler(ByVal series As String, ByVal number As Integer, ByVal total As Decimal)
    Public Delegate Sub BalanceChangedHandler(ByVal paymentMethods As CapaDatos.DsParametrosTpv.FormasDePagoDataTable, ByRef selected As CapaDatos.DsParametrosTpv.FormasDePagoRow, ByRef accepted As Boolean)
    Public Delegate Sub MessageRowHandler(ByVal message As CapaUtil.DsMensajesHandy.MensajeRow, ByVal index As Integer, ByVal count As Integer, ByVal isNew As Boolean)
    Public Delegate Sub IntNotifyHandler(ByVal value As Integer)
    Public Delegate Sub MessageTableHandler(ByVal messages As CapaUtil.DsMensajesHandy.MensajeDataTable)
    Public Delegate Sub FinalizeHandler()
    Public Delegate Sub IndexedTextHandler(ByVal index As Integer, ByRef text As String, ByRef accepted As Boolean)
    Public Delegate Sub TableRefHandler(ByRef table As DataTable, ByRef index As Integer, ByRef accepted As Boolean)
    Public Delegate Sub CoversRequestedHandler(ByVal amount As Decimal, ByVal row As SalesSummary.SummaryRow, ByRef breakdown As SalesSummary.TaxBreakdown, ByRef accepted As Boolean)
    ''' <summary>
    ''' The new cover count returns ByRef, with the current count passed for reference.
    ''' </summary>
    Public Delegate Sub CoversRequestHandler(ByRef covers As Integer, ByVal current As Integer, ByRef accepted As Boolean, ByVal required As Boolean)
    Public Delegate Sub AmountAlertHandler(ByVal amount As Decimal)
    Public Delegate Sub AmountUpdateHandler(ByVal amount As Decimal)
    Public Delegate Sub ConfirmationRequestedHandler()
    Public Delegate Sub AmountSetHandler(ByVal amount As Decimal)
    Public Delegate Sub FlagSetHandler(ByVal value As Boolean)
    Public Delegate Sub PairTextHandler(ByVal firstText As String, ByVal secondText As String)
    Public Delegate Sub FlagChangeHandler(ByVal value As Boolean)
    Public Delegate Sub PairTextNotifyHandler(ByVal firstText As String, ByVal secondText As String)
    Public Delegate Sub AmountShowHandler(ByVal amount As Decimal)
    ''' <summary>
    ''' Total and breakdown type come back ByRef alongside acceptance.
    ''' </summary>
    Public Delegate Sub BreakdownHandler(ByVal breakdown As CapaDatos.DsDesgloseComanda, ByRef total As Decimal, ByRef breakdownType As CapaUtil.ModTiposTpv.TiposDesgloseComandas, ByVal terminal As CapaDatos.DsParametrosTpv.ParametrosDelTerminalRow, ByRef accepted As Boolean)
    Public Delegate Sub BreakdownFlagHandler(ByVal active As Boolean)
    Public Delegate Sub IntPairHandler(ByVal firstValue As Integer, ByVal secondValue As Integer)
    Public Delegate Sub IntHandler(ByVal value As Integer)
    Public Delegate Sub PauseActionHandler()
    Public Delegate Sub ExecuteHandler()
    Public Delegate Sub AmountLabelHandler(ByVal amount As Decimal, ByVal text As String)
    Public Delegate Sub RestartHandler()
    Public Delegate Sub KitchenEmissionHandler(ByVal ds As CapaDatosCocina.DsEmisionCocina)
    Public Delegate Sub BarNotifiedHandler(ByVal text As String, ByVal amount As Decimal)
    Public Delegate Sub ReservationLinkedHandler(ByVal table As DataTable, ByVal index As Integer, ByVal isNew As Boolean, ByVal required As Boolean, ByRef selected As Integer, ByRef accepted As Boolean)
    Public Delegate Sub IndexActionHandler(ByVal index As Integer)
    Public Delegate Sub OrderOpenedHandler()
    Public Delegate Sub OrderClosedHandler()
    Public Delegate Sub DecimalTableCheckHandler(ByVal table As DataTable, ByRef amount As Decimal, ByRef accepted As Boolean)
    Public Delegate Sub BackHandler()
    Public Delegate Sub NextHandler()
    Public Delegate Sub ApplyHandler()
    Public Delegate Sub MergeCompletedHandler()
    Public Delegate Sub DateRefHandler(ByRef selectedDate As DateTime, ByRef accepted As Boolean)
    Public Delegate Sub PrintRequestedHandler()
    Public Delegate Sub ErrorRaisedHandler()
    Public Delegate Sub AmountRequestHandler(ByRef amount As Decimal, ByRef accepted As Boolean)
    Public Delegate Sub ReleaseHandler()
    Public Delegate Sub InvoiceIssuedHandler()
    Public Delegate Sub CancelRequestedHandler()
    Public Delegate Sub ReceiptPrintedHandler()
    Public Delegate Sub AppointmentHandler(ByRef appointmentId As Decimal, ByRef articles As CapaDatos.DsPlanning.Planning_Cita_ArticuloDataTable, ByVal printer As CapaDatos.DsImpresoras.ImpresorasRow, ByVal amount As Decimal)
    Public Delegate Sub AmountAcceptHandler(ByRef amount As Decimal, ByRef accepted As Boolean)
    Public Delegate Sub DatedAmountHandler(ByVal amount As Decimal, ByVal valueDate As DateTime)
    Public Delegate Sub DeliveryStartedHandler(ByVal reference As String, ByVal printer As CapaDatos.DsImpresoras.ImpresorasRow, ByRef result As String, ByRef accepted As Boolean)
    ''' <summary>
    ''' Count, total and the amounts array are all ByRef outputs.
    ''' </summary>
    Public Delegate Sub DeliveryCompletedHandler(ByRef count As Integer, ByRef total As Decimal, ByRef amounts As Decimal(), ByVal pending As Decimal, ByVal reference As String, ByRef accepted As Boolean)
    Public Delegate Sub AmountMessageHandler(ByRef amount As Decimal, ByRef accepted As Boolean, ByVal message As String)
    Public Delegate Sub CounterCheckHandler(ByRef counter As Integer, ByRef accepted As Boolean)
    ''' <summary>
    ''' AmountNoteDetailHandler is the delegate type behind LineDetailChanged.
    ''' </summary>
    Public Delegate Sub AmountNoteDetailHandler(ByVal amount As Decimal, ByVal description As String, ByVal detail As String, ByVal quantity As Decimal)
    Public Delegate Sub NotifiedHandler()
    Public Delegate Sub AmountDescriptionHandler(ByVal amount As Decimal, ByVal description As String, ByVal total As Decimal)
    Public Delegate Sub TableResultHandler(ByVal table As DataTable, ByRef index As Integer, ByRef accepted As Boolean)
    ''' <summary>
    ''' ArticleProfileHandler is the delegate type behind ProfileSelected.
    ''' </summary>
    Public Delegate Sub ArticleProfileHandler(ByVal article As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow, ByVal sizes As CapaDatos.DsParametrosTpv.Tpv_ArticulosTyCDataTable, ByRef selection As CapaUtil.ModTiposTpv.TallaColorCopa, ByRef accepted As Boolean)
    Public Delegate Sub ClosingHandler2()
    Public Delegate Sub FinishedHandler()
    Public Delegate Sub AmountDoneHandler(ByVal amount As Decimal)
    Public Delegate Sub RefreshNotifyHandler()
    Public Delegate Sub TextRefHandler(ByRef text As String, ByRef accepted As Boolean)
    Public Delegate Sub DateIndexHandler(ByVal index As Integer, ByVal valueDate As DateTime)
    Public Delegate Sub CompletedHandler()
    ''' <summary>
    ''' IndexRefHandler is the delegate type behind IndexRequested.
    ''' </summary>
    Public Delegate Sub IndexRefHandler(ByRef index As Integer, ByRef accepted As Boolean)

#End Region

End Class
