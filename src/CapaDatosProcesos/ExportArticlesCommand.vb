' Exports web articles for a department range and a code range, using one of five price lists and,
' optionally, sale prices. EjecutarProceso first checks each request value and stops at the first
' bad one with a single error. It then loads the whole VAT table, fills Articulos with the web
' articles in range (optionally only modified ones), and builds one InfoArticle per row. A missing
' VAT code does not drop an article: its rate becomes 0, the article carries the error, and the
' response gets a closing summary error. The package feature switch decides how prices, sale
' prices and size/colour data are filled.
Imports BrabeRo.WebLink_Comandos_InOut
Imports CapaDatos
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class ExportArticlesCommand
	Inherits CapaUtil.BdpSocketCommand(Of wsInputExportArticles, wsOutputExportArticles)

	Public Overrides ReadOnly Property sID As String
		Get
			Return System.Reflection.MethodInfo.GetCurrentMethod.DeclaringType.Name
		End Get
	End Property

	''' <summary>
	''' Checks run in this order: dept1, dept2, department order, art1, art2, article order, price
	''' list, sale list. Each check adds its own error code and exits, so a request with several bad
	''' values reports only the first.
	''' </summary>
	Public Overrides Sub EjecutarProceso(ByVal request As wsInputExportArticles, ByVal response As wsOutputExportArticles, ByVal BDPclientInfo As IBdpSocketSessionInfo)
		Dim hasErrors As Boolean = False
		Dim dept1 As Integer
		Dim dept2 As Integer
		Dim art1 As Long
		Dim art2 As Long
		Dim priceType As Integer
		Dim discountType As Integer
		Dim vatTable As DsIva.IvaDataTable
		Dim vatRow As DsIva.IvaRow
		Dim fields As String
		Dim tableName As String
		Dim filter As String
		Dim articlesTable As DsArticulos.ArticulosDataTable
		Dim articleRow As DsArticulos.ArticulosRow
		Dim articlesAdapter As zTableAdapter
		Dim usesSizesColours As Boolean
		Dim anyDefinitionActive As Boolean
		Dim isInventoriable As Boolean
		Dim definitionIndex As Integer
		Dim salesVatCode As Decimal
		Dim purchaseVatCode As Decimal
		Dim salesVat As Decimal
		Dim purchaseVat As Decimal
		Dim packageFeatureEnabled As Boolean

		dept1 = request.Dept1
		' Departments range from 1 to 999; 0 and negative values fail.
		If dept1 <= 0 OrElse dept1 > 999 Then
			ErrorMessages.AddError(response.ErrorMessage, ErrorMessages.ErrorCode.RepertorioClientes_200100, Traduc(16252))
			Exit Sub
		End If

		dept2 = request.Dept2
		If dept2 <= 0 OrElse dept2 > 999 Then
			ErrorMessages.AddError(response.ErrorMessage, ErrorMessages.ErrorCode.RepertorioClientes_200101, Traduc(16253))
			Exit Sub
		End If

		If dept2 < dept1 Then
			ErrorMessages.AddError(response.ErrorMessage, ErrorMessages.ErrorCode.RepertorioClientes_200102, Traduc(3846))
			Exit Sub
		End If

		art1 = request.Art1
		art2 = request.Art2
		' Article codes range from 1 to 9999999999999 (thirteen digits) and are held as Long.
		If art1 <= 0 OrElse art1 > 9999999999999 Then
			ErrorMessages.AddError(response.ErrorMessage, ErrorMessages.ErrorCode.RepertorioClientes_200103, Traduc(16254))
			Exit Sub
		End If

		If art2 <= 0 OrElse art2 > 9999999999999 Then
			ErrorMessages.AddError(response.ErrorMessage, ErrorMessages.ErrorCode.RepertorioClientes_200104, Traduc(16255))
			Exit Sub
		End If

		If art2 < art1 Then
			ErrorMessages.AddError(response.ErrorMessage, ErrorMessages.ErrorCode.RepertorioClientes_200105, Traduc(3652))
			Exit Sub
		End If

		priceType = request.TypePrice
		If priceType < 1 OrElse priceType > 5 Then
			ErrorMessages.AddError(response.ErrorMessage, ErrorMessages.ErrorCode.RepertorioClientes_200106, Traduc(6330))
			Exit Sub
		End If

		discountType = request.Disc
		' The sale list ranges from 0 to 3. A value of 0 passes but matches no Case below, so
		' PriceDisc and PerDisc are never set.
		If discountType < 0 Or discountType > 3 Then
			ErrorMessages.AddError(response.ErrorMessage, ErrorMessages.ErrorCode.RepertorioClientes_200107, Traduc(16256))
			Exit Sub
		End If

		vatTable = New DsIva.IvaDataTable
		' This adapter only fills the VAT table. The articles use their own adapter below, even
		' though their work runs inside this With.
		With New CapaUtil.zTableAdapter
			.MostrarMensajesError = False
			fields = "*"
			tableName = "Iva"
			.Fill(vatTable, fields, tableName, "", "", False, True, "")

			articlesTable = New DsArticulos.ArticulosDataTable
			articlesAdapter = New CapaUtil.zTableAdapter With {.MostrarMensajesError = False}
			With articlesAdapter
				fields = "Codigo,Descripcion,Cod_Depto_Venta,Ruta_Grafico,Codigo_IVA_Venta,PVP1,PVP2,PVP3,PVP4,PVP5,"
				fields += "ArticuloModificado,Articulo_TyC,Activar_DefinicionTyC_1,Activar_DefinicionTyC_2,Activar_DefinicionTyC_3,"
				fields += "Nombre_DefinicionTyC_1,Nombre_DefinicionTyC_2,Nombre_DefinicionTyC_3,Articulo_Web,"
				fields += "Precio_Rebajas_1,Precio_Rebajas_2,Precio_Rebajas_3,Dto_Rebajas_1,Dto_Rebajas_2,Dto_Rebajas_3,"
				fields += "Dto1,Dto2,Dto3,Dto4,Dto5,Aplicar_Precio_PorTyc,AplicarDtosDelArticuloEn_Tyc,"
				fields += "KeyWords,Producto_Outlet,"
				fields += "Es_Inventariable,Cod_IVA_Compra"
				tableName = "Articulos"
				' Numbers are joined straight into the filter. For example, departments 1 to 5 and
				' articles 100 to 200 give Articulo_Web = 'True' AND Codigo >= 100 AND Codigo <=
				' 200 AND Cod_Depto_Venta >= 1 AND Cod_Depto_Venta <= 5.
				filter = "Articulo_Web = 'True' AND "
				filter += "Codigo >= " & art1 & " AND Codigo <= " & art2 & " AND "
				filter += "Cod_Depto_Venta >= " & dept1 & " AND Cod_Depto_Venta <= " & dept2
				' Modified narrows the export to rows flagged ArticuloModificado.
				If request.Modified Then
					filter += " AND " & "ArticuloModificado = 'True'"
				End If
				.Fill(articlesTable, fields, tableName, filter, "", True, True, "")
			End With

			' The switch is read once before the loop, so every article follows the same setting.
			packageFeatureEnabled = AppConfiguration.IsPackageFeatureEnabled()
			For Each articleRow In articlesTable.Select
				If articleRow.Activar_DefinicionTyC_1 OrElse articleRow.Activar_DefinicionTyC_2 OrElse articleRow.Activar_DefinicionTyC_3 Then
					anyDefinitionActive = True
				Else
					anyDefinitionActive = False
				End If
				' Sizes/colours apply only when Articulo_TyC is set and at least one definition is
				' active.
				usesSizesColours = articleRow.Articulo_TyC And anyDefinitionActive
				' The highest active definition wins: with 1 and 3 active, definitionIndex ends at
				' 3. Without sizes/colours it stays 0.
				definitionIndex = 0
				If usesSizesColours Then
					If articleRow.Activar_DefinicionTyC_1 Then
						definitionIndex = 1
					End If
					If articleRow.Activar_DefinicionTyC_2 Then
						definitionIndex = 2
					End If
					If articleRow.Activar_DefinicionTyC_3 Then
						definitionIndex = 3
					End If
				End If
				Dim articleInfo As New InfoArticle
				With articleInfo
					.Article = articleRow.Codigo
					.Description = articleRow.Descripcion
					.PLUAddress = articleRow.Ruta_Grafico
					' With the feature off, price and discount come from the chosen list and no
					' sale prices are sent. With the feature on, both are zeroed here and set
					' again in the block further down.
					If Not packageFeatureEnabled Then
						Select Case priceType
							Case 1
								.Price = articleRow.PVP1
								.Discount = articleRow.Dto1
							Case 2
								.Price = articleRow.PVP2
								.Discount = articleRow.Dto2
							Case 3
								.Price = articleRow.PVP3
								.Discount = articleRow.Dto3
							Case 4
								.Price = articleRow.PVP4
								.Discount = articleRow.Dto4
							Case 5
								.Price = articleRow.PVP5
								.Discount = articleRow.Dto5
						End Select
					Else
						.Price = 0
						.Discount = 0
					End If
					salesVatCode = articleRow.Codigo_IVA_Venta
					' A sales VAT code missing from the table gives rate 0 and an error on this
					' article alone; the article is still exported.
					vatRow = vatTable.FindByCodigo(salesVatCode)
					If vatRow IsNot Nothing Then
						salesVat = vatRow.Iva
					Else
						salesVat = 0
						ErrorMessages.AddError(.ErrorMessage, ErrorMessages.ErrorCode.RepertorioClientes_200108, String.Format(Traduc(16257), salesVatCode, articleRow.Codigo))
						hasErrors = True
					End If
					.SalesVAT = salesVat
					isInventoriable = articleRow.Es_Inventariable
					purchaseVatCode = articleRow.Cod_IVA_Compra
					' The same rule applies to the purchase VAT code, under its own error code.
					vatRow = vatTable.FindByCodigo(purchaseVatCode)
					If vatRow IsNot Nothing Then
						purchaseVat = vatRow.Iva
					Else
						purchaseVat = 0
						ErrorMessages.AddError(.ErrorMessage, ErrorMessages.ErrorCode.RepertorioClientes_200110, String.Format(Traduc(22104), purchaseVatCode, articleRow.Codigo))
						hasErrors = True
					End If
					.Is_Invontariable = isInventoriable
					.BuyVATCode = purchaseVatCode
					.BuyVATPer = purchaseVat
					.SAC = usesSizesColours
					' Definition names are sent only for size/colour articles.
					If usesSizesColours Then
						.Name_D1 = articleRow.Nombre_DefinicionTyC_1
						.Name_D2 = articleRow.Nombre_DefinicionTyC_2
						.Name_D3 = articleRow.Nombre_DefinicionTyC_3
					End If
					If packageFeatureEnabled Then
						If usesSizesColours Then
							' FillSizeColourData receives request.Disc as passed. Price and
							' Discount are assigned after it returns, so they end as the row's
							' PVPn and Dton.
							FillSizeColourData(articleInfo, definitionIndex, priceType, request.Disc, articleRow)
							Select Case priceType
								Case 1
									.Price = articleRow.PVP1
									.Discount = articleRow.Dto1
								Case 2
									.Price = articleRow.PVP2
									.Discount = articleRow.Dto2
								Case 3
									.Price = articleRow.PVP3
									.Discount = articleRow.Dto3
								Case 4
									.Price = articleRow.PVP4
									.Discount = articleRow.Dto4
								Case 5
									.Price = articleRow.PVP5
									.Discount = articleRow.Dto5
							End Select
							' Sale list n gives Precio_Rebajas_n and Dto_Rebajas_n.
							Select Case request.Disc
								Case 1
									.PriceDisc = articleRow.Precio_Rebajas_1
									.PerDisc = articleRow.Dto_Rebajas_1
								Case 2
									.PriceDisc = articleRow.Precio_Rebajas_2
									.PerDisc = articleRow.Dto_Rebajas_2
								Case 3
									.PriceDisc = articleRow.Precio_Rebajas_3
									.PerDisc = articleRow.Dto_Rebajas_3
							End Select
						Else
							' Articles without sizes/colours get the same price, discount and sale
							' values, but without the FillSizeColourData call.
							Select Case priceType
								Case 1
									.Price = articleRow.PVP1
									.Discount = articleRow.Dto1
								Case 2
									.Price = articleRow.PVP2
									.Discount = articleRow.Dto2
								Case 3
									.Price = articleRow.PVP3
									.Discount = articleRow.Dto3
								Case 4
									.Price = articleRow.PVP4
									.Discount = articleRow.Dto4
								Case 5
									.Price = articleRow.PVP5
									.Discount = articleRow.Dto5
							End Select
							Select Case request.Disc
								Case 1
									.PriceDisc = articleRow.Precio_Rebajas_1
									.PerDisc = articleRow.Dto_Rebajas_1
								Case 2
									.PriceDisc = articleRow.Precio_Rebajas_2
									.PerDisc = articleRow.Dto_Rebajas_2
								Case 3
									.PriceDisc = articleRow.Precio_Rebajas_3
									.PerDisc = articleRow.Dto_Rebajas_3
							End Select
						End If
					End If

					.KeyWords = articleRow.KeyWords
					.Outlet = articleRow.Producto_Outlet

					' Every row in range is added, whether or not it has VAT errors.
					response.Articles.Add(articleInfo)
				End With
			Next
			' A single summary error is added if any article had a missing VAT code.
			If hasErrors Then
				ErrorMessages.AddError(response.ErrorMessage, ErrorMessages.ErrorCode.RepertorioClientes_200109, Traduc(16258))
			End If
		End With
	End Sub

	''' <summary>
	''' The error answer carries only the message.
	''' </summary>
	Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputExportArticles
		Return New wsOutputExportArticles With {.ErrorMessage = sError}
	End Function

	Public Overrides Sub onDispose()
	End Sub

End Class
