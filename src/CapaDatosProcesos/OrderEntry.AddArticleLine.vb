' Decides whether an article can be added to the current order and, if so, builds and registers
' the order line. AddArticleLine runs a long chain of guards, and each failing guard shows a
' translated message and returns. Next, the nested Comprobar/Elegir helpers can stop the flow
' without a message. It then prices the line through the overloaded AddArticleLine, into an
' ArticlePriceCalculator or an ArticleLineContext. Then it creates the row with CreateOrderLine or
' BuildOrderLine and registers it on CurrentOrder. Finally it either finishes the line at once or
' parks it in _pendingLineState, depending on OfferManager.ModoOferta.
Imports System.Windows.Forms
Imports CapaDatos.DsArticulos
Imports CapaDatos.DsClientes
Imports CapaDatos.DsComandas
Imports CapaDatos.DsParametrosTpv
Imports CapaDatos.DsPerfilesTpv
Imports CapaUtil
Imports CapaUtil.ModTiposTpv

Partial Public Class OrderEntry
	Implements IDisposable
	Implements IEmisorMensajes
	Implements IProveedorDisenyosImpresion

	''' <summary>
	''' Callback that receives a repeat count and an interval, invoked only when an unknown article
	''' code is entered and the missing-item sound is enabled.
	''' </summary>
	Private _confirmationRepeat As ConfirmationRepeatHandler

	Private Sub AddArticleLine(ByVal articleCode As Decimal, ByVal units As Decimal, ByVal groupLine As Boolean, ByVal price As Decimal, ByVal manualPrice As Boolean, ByVal sizeColorPriceRow As CapaDatos.DsParametrosTpv.Tpv_ArticulosTyCPreciosRow, Optional ByVal keepSeparate As Boolean = False)
		' Caps the order at 6 lines under these conditions; the same 6 is formatted into the
		' message, so both must change together.
		If AppConfiguration.absc() AndAlso IsHandy AndAlso CurrentOrder.NumeroLineas >= 6 Then
			MessageBoxError(String.Format(Traducs.Traducs.Traduc(9115), 6), False, False)
			Return
		End If

		' Units are normalised by zDecimales.FUds before any test, so the zero, sign and fraction
		' checks below all see the adjusted value.
		units = zDecimales.FUds(units)
		If price < Decimal.Zero AndAlso Not AppConfig.epy.atke Then
			MessageBoxError(Traducs.Traducs.Traduc(4484), False, False)
			Return
		End If

		If units = Decimal.Zero Then
			MessageBoxError(Traducs.Traducs.Traduc(9116), False, False)
			Return
		End If


		If CurrentOrder.Cabecera.ComandaFacturada_Weblink Then
			MessageBoxError(Traducs.Traducs.Traduc(23155), False, False)
			Return
		End If

		If IsPriceLocked Then
			Dim lockMessage As String = ""
			' SeVendeEnTerminal fills lockMessage, which is shown inside the error text when the
			' article is refused.
			If Not CurrentOrder.SeVendeEnTerminal(articleCode, Decimal.Zero, _configuration, GetCurrentPriceList(), lockMessage) Then
				MessageBoxError(String.Format(Traducs.Traducs.Traduc(22684), lockMessage), False, False)
				Return
			End If
		End If

		' Negative units and weighing mode share the same permission requirement, and neither is
		' allowed while the offer stage is Indicado.
		If units < Decimal.Zero OrElse Me._isWeighing Then
			If Not HandyManager.HasPermission(WaiterTableMap.Seat.Devolucion_Vale) Then
				MessageBoxError(Traducs.Traducs.Traduc(9442), False, False)
				Return
			End If


			If OfferManager.ModoOferta = OrderStatusInfo.OrderStage.Indicado Then
				MessageBoxError(Traducs.Traducs.Traduc(9119), False, False)
				Return
			End If
		End If

		' Example: units = -150000000 exceeds the limit, so the message shows
		' Math.Sign(-150000000) * 9.9999999999E+07 = -99999999.999.
		If Math.Abs(units) > Math.Abs(9.9999999999E+07) Then
			MessageBoxError(String.Format(Traducs.Traducs.Traduc(9121), Math.Sign(units) * 9.9999999999E+07), False, False)
			Return
		End If

		If DisplayNumber <> 0 AndAlso manualPrice Then
			MessageBoxError(Traducs.Traducs.Traduc(9122), False, False)
			Return
		End If

		' Unlike the checks around it, a false PermitirFechaDistinta() only shows a message; the line is still
		' added.
		If Not PermitirFechaDistinta() Then
			Me.MostrarAviso(Traducs.Traducs.Traduc(17752), False)
		End If

		' A size/colour price row that belongs to another article is dropped, so the user is asked
		' for size and colour later instead.
		If (Not sizeColorPriceRow Is Nothing) AndAlso sizeColorPriceRow.Articulo <> articleCode Then
			sizeColorPriceRow = Nothing
		End If

		' profileRow can be Nothing. Wherever both exist, the profile row's flags take priority
		' over the article row's flags throughout this method.
		Dim profileRow As Tpv_ArticulosPerfilRow = _configuration.getRowArticuloPerfil(articleCode, GetCurrentPriceList())
		Dim articleRow As Tpv_ArticulosRow = _configuration.ObtenerArticulo(articleCode)
		If articleRow Is Nothing Then
			If _configuration.PlaysMissingItemSound Then
				' The delegate is copied to a local before the Nothing test, so the test and the
				' call use the same instance.
				Dim repeatHandler As ConfirmationRepeatHandler = Me._confirmationRepeat
				If repeatHandler IsNot Nothing Then
					repeatHandler.Invoke(CInt(_configuration.MissingItemSound.Repeticiones), CInt(_configuration.MissingItemSound.Intervalo))
				End If
			End If


			MessageBoxError(String.Format(Traducs.Traducs.Traduc(9123), articleCode), True, False)
			Return
		End If

		Dim tariffRow As Articulos_TarifasFacturRow = Nothing
		Dim agreedPriceRow As Clientes_PreciosPactadosArticulosRow = Nothing
		' Tariff and agreed-price rows stay Nothing unless this branch runs; the flow-kind check
		' further down treats Nothing as no price source.
		If AppConfiguration.abnm() AndAlso Me.ArticleSelection.IsEnabled Then
			tariffRow = ArticuloMantenimiento.ObtenerTarifaFacturacion(articleCode, Me.ArticleSelection.PendingAmount)
			agreedPriceRow = Me.ArticleSelection.__ne29486ee54f2209a0bab6d82(articleCode, _sessionDate)
		End If

		' A requested manual price is silently turned off, not rejected, when the article is not
		' price-editable or the user lacks ModificarPrecio.
		If manualPrice = True Then
			Dim priceEditable As Boolean = False
			If Not profileRow Is Nothing Then
				priceEditable = profileRow.Precio_Modificable
			Else
				priceEditable = articleRow.Precio_Modificable
			End If
			If priceEditable = False OrElse Not (HandyManager.HasPermission(WaiterTableMap.Seat.ModificarPrecio)) Then
				manualPrice = False
			End If
		End If

		' Only fractional quantities reach these checks. For example, 0.5 differs from Fix(0.5) =
		' 0 and is tested, while -2 equals Fix(-2) and skips them.
		If units <> Fix(units) Then
			Dim isMenu As Boolean
			If (Not profileRow Is Nothing) Then
				isMenu = (profileRow.CodigoAsocMenu > Decimal.Zero)
			Else
				isMenu = (articleRow.CodigoAsocMenu > Decimal.Zero)
			End If
			Dim isFastFood As Boolean
			If (Not profileRow Is Nothing) Then
				isFastFood = (profileRow.CodigoAsocFastFood > Decimal.Zero)
			Else
				isFastFood = (articleRow.CodigoAsocFastFood > Decimal.Zero)
			End If

			Dim isTreatment As Boolean
			If (Not profileRow Is Nothing) Then
				isTreatment = (profileRow.CodigoAsocTratamiento > Decimal.Zero)
			Else
				isTreatment = (articleRow.CodigoAsocTratamiento > Decimal.Zero)
			End If
			Dim isPack As Boolean
			If Not profileRow Is Nothing Then
				isPack = (profileRow.CodigoAsocPack > 0)
			Else
				isPack = (articleRow.CodigoAsocPack > 0)
			End If

			If isMenu Then
				MessageBoxError(Traducs.Traducs.Traduc(9124), False, False)
				Return
			End If

			If isFastFood Then
				MessageBoxError(Traducs.Traducs.Traduc(9125), False, False)
				Return
			End If

			If isTreatment Then
				MessageBoxError(Traducs.Traducs.Traduc(9126), False, False)
				Return
			End If

			If isPack Then
				MessageBoxError(Traducs.Traducs.Traduc(15232), False, False)
				Return
			End If


			If articleRow.Entrada Then
				MessageBoxError(Traducs.Traducs.Traduc(9127), False, False)
				Return
			End If

			If Me.IsDelivery2 AndAlso _configuration.TerminalSettings.Activar_Control_Consumiciones Then
				MessageBoxError(Traducs.Traducs.Traduc(9128), False, False)
				Return
			End If

			If articleRow.Codigo_Guardarropa > Decimal.Zero Then
				MessageBoxError(Traducs.Traducs.Traduc(9130), False, False)
				Return
			End If


			If articleRow.CodigoAsocBono > Decimal.Zero Then
				MessageBoxError(Traducs.Traducs.Traduc(9131), False, False)
				Return
			End If


			If articleRow.TyC Then
				MessageBoxError(Traducs.Traducs.Traduc(9132), False, False)
				Return
			End If
		End If

		If OfferManager.ModoOferta = OrderStatusInfo.OrderStage.Indicado Then
			' Example: with UnidadesOferta 10 and UnidadesVendidas 7, at most 3 units are
			' accepted.
			If units > (OfferManager.Oferta.UnidadesOferta - OfferManager.Oferta.UnidadesVendidas) Then
				MessageBoxError(Traducs.Traducs.Traduc(9134), False, False)
				Return
			End If

			Dim salesDepartment As Decimal
			If (Not profileRow Is Nothing) Then
				salesDepartment = profileRow.Cod_Depto_Venta
			Else
				salesDepartment = articleRow.Cod_Depto_Venta
			End If
			' A department of 0 skips the offer's department filter.
			If (salesDepartment > 0) AndAlso (Not OfferManager.Oferta.DepartamentosPosibles.Contains(salesDepartment)) Then
				MessageBoxError(Traducs.Traducs.Traduc(9135), False, False)
				Return
			End If
		End If

		If AppConfiguration.abnm() Then
			' In Industrial and Tienda flows a line needs a price source: a tariff row, an agreed
			' price, a manual price, or IsRetail.
			If Me.ArticleSelection.FlowKind = CustomerMaintenance.OrderFlowKind.Industrial OrElse Me.ArticleSelection.FlowKind = CustomerMaintenance.OrderFlowKind.Tienda Then
				If (tariffRow Is Nothing) AndAlso (agreedPriceRow Is Nothing) AndAlso (Not manualPrice) AndAlso (Not Me.IsRetail) Then

					MessageBoxError(Traducs.Traducs.Traduc(9137), False, False)
					Return
				End If
			End If
		End If

		' If EsArticuloVendible returns false, or any nested check below does, the method ends without a line and
		' without a message from this method.
		If Me.EsArticuloVendible(articleRow) Then

			If Me.IsHandy Then

				If articleRow.Entrada Then
					MessageBoxError(Traducs.Traducs.Traduc(9138), False, False)
					Return
				End If

				If articleRow.Codigo_Guardarropa > 0 Then
					MessageBoxError(Traducs.Traducs.Traduc(9139), False, False)
					Return
				End If

				If articleRow.CodigoAsocPack > Decimal.Zero AndAlso DeviceIdentifier.Tipo = Perifericos.IdenticadorDispositivo.TipoDispositivo.BALANZAANDROID_CS1200 Then
					MessageBoxError(Traducs.Traducs.Traduc(15418), False, False)
					Return
				End If
			End If

			If articleRow.Articulo_Con_Num_Serie Then
				MessageBoxError(Traducs.Traducs.Traduc(9140), False, False)
				Return
			End If

			' Short-circuit order: SeleccionarSubmesa is only called when no submesa is set and
			' IsTakeaway2 is true, and it must leave a nonzero _submesaNumber.
			If Me._submesaNumber <> 0 OrElse Not IsTakeaway2 OrElse (Me.SeleccionarSubmesa(-69, False, True, False) AndAlso Me._submesaNumber <> 0) Then
				Me.AnotarUltimoArticulo(profileRow, articleRow)


				If Me.ComprobarSoloCombinado(profileRow, articleRow) Then

					If Me.ComprobarArticuloRegalo(profileRow, articleRow) Then

						If Me.ComprobarEscandalloFijo(profileRow, articleRow, units) Then

							' These start values go to ElegirProporcion and later to
							' CreateOrderLine; BuildOrderLine does not receive them.
							Dim linkedCount As Integer = 1

							Dim linkedFlag As Boolean = False
							If Me.ElegirProporcion(profileRow, articleRow, linkedFlag, linkedCount) Then
								Dim sizeColor As New CapaUtil.ModTiposTpv.TallaColorCopa
								' Without a size/colour price row, the user chooses through
								' ElegirTallaColor, and cancelling ends the method silently.
								' Otherwise sizeColor is filled from the row's values and its
								' descriptions.
								If sizeColorPriceRow Is Nothing Then
									If Not Me.ElegirTallaColor(profileRow, articleRow, sizeColor) Then
										Exit Sub
									End If
								Else
									sizeColor.TyC = True
									sizeColor.PLU = articleRow.Codigo
									sizeColor.NumD1 = sizeColorPriceRow.D1
									sizeColor.NumD2 = sizeColorPriceRow.D2
									sizeColor.NumD3 = sizeColorPriceRow.D3
									_configuration.RellenarDescripcionesTallaColor(sizeColor)
								End If

								' IsRetail is raised here and lowered further down only when
								' HasJalterix holds and a line was built.
								If Me.ComprobarCreditoCliente(profileRow, articleRow, units) Then
									Me.IsRetail = True
								End If

								Dim calculator As New ArticlePriceCalculator
								Dim lineContext As New ArticleLineContext
								' First pricing pass. The result is read from calculator when it
								' is still set; otherwise it is read from lineContext, and
								' useContext records which source later steps use.
								Me.AddArticleLine(profileRow, articleRow, tariffRow, agreedPriceRow, price, manualPrice, linkedCount, sizeColor, calculator, lineContext)

								Dim useContext As Boolean = False
								Dim linePrice As Decimal
								Dim lineDiscount As Decimal
								If calculator IsNot Nothing Then
									linePrice = calculator.Result.RoundedPrice1
									lineDiscount = calculator.Result.Price4
								Else
									useContext = True
									linePrice = lineContext._discountDetails.Precio
									lineDiscount = lineContext._discountDetails.Dto
								End If


								Dim priceAccepted As Boolean = False
								' When the user accepts the price, the line is repriced with
								' linePrice as a manual price and no discount. After that rerun,
								' linePrice and lineDiscount are not reread from calculator, so
								' lineDiscount stays zero.
								If Me.PedirConfirmacionPrecio(profileRow, articleRow, units, linePrice, priceAccepted) Then

									If priceAccepted = True Then
										price = linePrice
										lineDiscount = Decimal.Zero
										manualPrice = True
										Me.AddArticleLine(profileRow, articleRow, tariffRow, agreedPriceRow, price, manualPrice, linkedCount, sizeColor, calculator, lineContext)
									End If


									' The negative-price check is repeated against the computed
									' price, because the price passed in may not be the final one.
									If linePrice < Decimal.Zero AndAlso Not AppConfig.epy.atke Then
										MessageBoxError(Traducs.Traducs.Traduc(4484), False, False)
										Exit Sub
									End If


									' A line discount is refused when the terminal disallows line
									' discounts. The message depends on where the discount came
									' from: the calculator's IsExempt or IsActive, or the
									' context's offer or agreed price.
									If Not _configuration.TerminalSettings.Con_Dto_Linea AndAlso lineDiscount <> Decimal.Zero Then
										Dim message As String
										If (Not useContext) Then
											If calculator.Result.IsExempt = True Then
												message = Traducs.Traducs.Traduc(9141)
											ElseIf calculator.Result.IsActive Then
												message = Traducs.Traducs.Traduc(9142)
											Else
												message = Traducs.Traducs.Traduc(17364)
											End If
										ElseIf lineContext._discountDetails.ConOferta2 Then
											message = Traducs.Traducs.Traduc(9142)
										ElseIf (lineContext._agreedPrice Is Nothing) Then
											message = Traducs.Traducs.Traduc(9144)
										Else
											message = Traducs.Traducs.Traduc(9147)
										End If
										MessageBoxError(message, False, False)
										Return
									End If

									Dim isCustomerSale As Boolean = AppConfiguration.abnm() AndAlso Me.ArticleSelection.IsEnabled AndAlso Not Me.ArticleSelection.IsSettled


									' Outside a customer sale, a return of a line that is not
									' halved is blocked when the profile or the article has a
									' store offer on _sessionDate.
									If AppConfiguration.abno() AndAlso Not isCustomerSale Then
										Dim isHalfPrice As Boolean = False
										If useContext = True Then
											isHalfPrice = lineContext._isSplit
										Else
											isHalfPrice = calculator.IsHalfPrice
										End If

										If units < Decimal.Zero AndAlso isHalfPrice = False Then
											If PosTerminalConfig.TieneOfertaPerfil(profileRow, _sessionDate, New CapaUtil.ModTiposTpv.OfertaTda) OrElse PosTerminalConfig.TieneOfertaArticulo(articleRow, _sessionDate, New CapaUtil.ModTiposTpv.OfertaTda) Then

												MessageBoxError(Traducs.Traducs.Traduc(14571), False, False)
												Exit Sub
											End If
										End If
									End If


									' Under consumption control, units above 1 become 1, and
									' returns and weighed articles are refused.
									If (Me.IsDelivery2 AndAlso _configuration.TerminalSettings.Activar_Control_Consumiciones) Then
										If units > Decimal.One Then
											units = Decimal.One
										End If
										If units < Decimal.Zero Then
											MessageBoxError(Traducs.Traducs.Traduc(9149), False, False)
											Return
										End If
										' AndAlso binds tighter than OrElse, so articleRow.Es_Peso
										' alone blocks the line even when the profile row is not
										' weighed.
										If (Not profileRow Is Nothing) AndAlso profileRow.Es_Peso OrElse articleRow.Es_Peso Then
											MessageBoxError(Traducs.Traducs.Traduc(9150), False, False)
											Return
										End If
									End If


									If units < Decimal.Zero Then


										If articleRow.Entrada Then
											MessageBoxError(Traducs.Traducs.Traduc(9151), False, False)
											Return
										End If

										If articleRow.Codigo_Guardarropa > Decimal.Zero Then
											MessageBoxError(Traducs.Traducs.Traduc(9152), False, False)
											Return
										End If

										If articleRow.CodigoAsocBono > Decimal.Zero AndAlso Me._orderType <> CapaUtil.ModTiposTpv.TiposComanda.LineaTicketEsporadico Then
											Me.MostrarAviso(Traducs.Traducs.Traduc(9154), False)
										End If
									End If


									' Cloakroom lines are capped at one unit. Voucher lines are
									' forced to plus or minus one; for example, 4 becomes 1 and -3
									' becomes -1.
									If articleRow.Codigo_Guardarropa > Decimal.Zero AndAlso units > Decimal.One Then
										units = Decimal.One
									End If


									If articleRow.CodigoAsocBono > Decimal.Zero AndAlso units <> Decimal.One Then
										units = Math.Sign(units) * Decimal.One
									End If


									' A negative line goes ahead only if CurrentOrder.HayUnidadesParaDevolver accepts
									' it or the user confirms. No is the default button, so
									' pressing Enter cancels.
									If units >= Decimal.Zero OrElse CurrentOrder.HayUnidadesParaDevolver(articleCode, units, linePrice) OrElse MessageBoxPregunta(Traducs.Traducs.Traduc(9155), MessageBoxButtons.YesNo, DialogResult.No) <> DialogResult.No Then

										Dim defaultAmount As Decimal
										' A zero amount from ImporteVale falls back to
										' ArticleSelection.ManualAmount; a false result ends the
										' method silently.
										If Me.ImporteVale(articleRow, defaultAmount) Then


											If defaultAmount = Decimal.Zero Then
												defaultAmount = Me.ArticleSelection.ManualAmount
											End If


											' Short-circuit order: cloakroom, traceable-units and
											' voucher-customer checks run in sequence, and the
											' first false one stops the later checks.
											If Me.ComprobarGuardarropa(articleRow) AndAlso Me.ComprobarUnidadesTrazables(articleRow, units) AndAlso Me.ComprobarClienteVale(articleRow) Then

												Dim newLine As Comandas_LineasRow
												Dim serialText As String

												' The builder follows the pricing source. Only
												' CreateOrderLine receives linkedCount, linkedFlag,
												' defaultAmount and keepSeparate.
												If Not useContext Then
													newLine = Me.CreateOrderLine(CurrentOrder, profileRow, articleRow, calculator, units, groupLine, linkedCount, linkedFlag, sizeColor, OfferManager.CodigoDeptoPrincipal, defaultAmount, False, keepSeparate)
												Else
													newLine = Me.BuildOrderLine(CurrentOrder, profileRow, articleRow, lineContext, units, groupLine, sizeColor, OfferManager.CodigoDeptoPrincipal)
												End If
												serialText = ""
												' If PedirLote returns false, the built line is discarded.
												' serialText is attached to the line only after it
												' is registered.
												If (Not newLine Is Nothing) AndAlso Not Me.PedirLote(articleRow.Codigo, articleRow.Descripcion, newLine.Unidades, serialText) Then
													newLine = Nothing
												End If

												' The negative-stock warning applies only when
												' control type is 1, and it does not stop the line.
												If AppState.GeneralParams.AvisarEnTpv_StockNegativo AndAlso (Not newLine Is Nothing) AndAlso AppState.GeneralParams.Tipo_Control_Stock = Decimal.One Then

													If Me.DejaStockNegativo(articleRow, newLine) Then
														Me.MostrarAviso(Traducs.Traducs.Traduc(14865), False)
													End If
												End If

												' The units are added to CreditLimit once per built
												' line, and IsRetail is reset so the next article
												' starts clean.
												If _configuration.HasJalterix AndAlso Me.IsRetail AndAlso (Not newLine Is Nothing) Then
													Me.ArticleSelection.CreditLimit += units
													Me.IsRetail = False
												End If


												' With no line built, the cloakroom hanger is
												' reassigned through PerchaWriter and the voucher is
												' released. In split mode the pending combined line
												' is then completed and the method exits.
												If newLine Is Nothing Then


													If articleRow.Codigo_Guardarropa > Decimal.Zero Then
														PerchaWriter.AsignarPercha(articleRow.Codigo_Guardarropa, PerchaWriter.UltimaPercha, String.Empty, True)
													End If


													' A voucher runs SessionLog.LiberarBono only for positive
													' units outside sporadic ticket lines. A registered
													' voucher line always runs RegistrarLineaBono.
													If articleRow.CodigoAsocBono > Decimal.Zero AndAlso units > Decimal.Zero AndAlso Me._orderType <> CapaUtil.ModTiposTpv.TiposComanda.LineaTicketEsporadico Then
														Me.SessionLog.LiberarBono()
													End If


													If Me.IsSplit Then

														Me.LimpiarComponentesCombinado()

														If Me._combinedPending Then
															Me.CompletarLineaPendiente()
														End If


														' Combined mode is switched off automatically only
														' when Desactivar_Combinado_Auto is set.
														If _configuration.TerminalSettings.Desactivar_Combinado_Auto Then
															Me.ActivarModoCombinado(False)
														End If


														Exit Sub
													End If


												Else

													' Linea_Oferta is set before RegisterLine registers the line.
													If OfferManager.ModoOferta = OrderStatusInfo.OrderStage.Indicado Then
														newLine.Linea_Oferta = OfferManager.Oferta.LineaOferta
													End If

													CurrentOrder.RegisterLine(newLine, False)

													If articleRow.CodigoAsocBono > Decimal.Zero Then
														Me.SessionLog.RegistrarLineaBono()
													End If


													If serialText.Trim <> "" Then
														CurrentOrder.AnotarNumerosSerie(serialText, newLine)
													End If


													' Split and merge totals are captured after
													' RegisterLine, so both the parked state and
													' TerminarLineaRegistrada receive the totals as they
													' stand with the new line.
													Dim splitSourceTotals As SalesTotals = Me.SplitSource
													Dim mergeSourceTotals As SummaryTotals = Me.MergeSource

													' Suggestions are never opened for Rectificativa
													' orders. The new line is selected only when
													' AbrirSugerencias returns true.
													If Me._orderType <> CapaUtil.ModTiposTpv.TiposComanda.Rectificativa AndAlso Me.AbrirSugerencias(profileRow, articleRow) Then
														Me.SeleccionarLineaAnyadida(newLine)
													End If


													' In stage Pedir_Pedido_Vale the line is only parked
													' in _pendingLineState. TerminarLineaRegistrada and the line-added
													' handler do not run in this method then; in every
													' other stage they run at once, TerminarLineaRegistrada first.
													If OfferManager.ModoOferta = OrderStatusInfo.OrderStage.Pedir_Pedido_Vale Then
														Me._pendingLineState.Line = newLine
														Me._pendingLineState.ParameterArticle = articleRow
														Me._pendingLineState.ProfileArticle = profileRow
														Me._pendingLineState.OrderLineState = calculator
														Me._pendingLineState.Detail = lineContext
														Me._pendingLineState.PairState = splitSourceTotals
														Me._pendingLineState.SplitState = mergeSourceTotals
													Else

														Me.TerminarLineaRegistrada(newLine, articleRow, profileRow, calculator, lineContext, splitSourceTotals, mergeSourceTotals)


														RaiseEvent ItemAdded(newLine)
													End If
												End If
											End If
										End If
									End If

								End If
							End If
						End If

					End If

				End If

			End If

		End If
	End Sub


End Class
