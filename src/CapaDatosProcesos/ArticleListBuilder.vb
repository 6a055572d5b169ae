' Builds one page of e-commerce article entries, either from a profile search or from a plain
' filtered listing, then fills in each entry from tables loaded once for the whole page. In the
' profile case the synchronizer lists only the codes the profile search returned, and each profile
' record is copied onto its listed article. Stock is loaded next. When requested, size and colour
' combinations, their stock and the sale activation tables are also loaded, and
' FilaPrecioTallaColor reads the first two of these per combination. Any non-Ok status or failed
' load ends the build with an ArticleListSet carrying only that status.
Imports System.Data.SqlClient
Imports BrabeRo.WebLink_Comandos_InOut
Imports BrabeRo.WebLink_Enums
Imports LantaZa.WebLink_ComandosEncriptados_InOut
Imports CapaUtil

Partial Public Class ArticleListBuilder

#Region " DECLARACIONES "

  ''' <summary>
  ''' mSessionContext runs every table load and mPriceRules gives the physical table name for each
  ''' WebLink table type. mOrderMapper, mSynchronizer, mProfileService, mArticleFilter and
  ''' mReceiptBuilder supply mapping, listing, profile search, allergens and SAC dimensions.
  ''' </summary>
  Private mSessionContext As SessionContext
  Private mPriceRules As PriceRules
  Private mOrderMapper As ArticleOrderMapper
  Private mSynchronizer As ArticleSynchronizer
  Private mProfileService As ProfileArticleService
  Private mArticleFilter As ArticleFilter
  Private mPrintRequest As InvoicePrintRequest
  Private mReceiptBuilder As ReceiptBuilder

#End Region

#Region " OBTENER INFORMACIÓN PARA EXPORTAR "

  ''' <summary>
  ''' The source does the paging and sorting, and the inclusion rules run afterwards, so a page can
  ''' hold fewer entries than pRegistrosPorPagina while the returned total stays the source's count.
  ''' pCodigoAlmacen restricts every stock lookup. pCargarTallasYColores decides whether sale levels
  ''' and SAC price tables are computed at all.
  ''' </summary>
  Public Function BuildArticleList(ByVal pPerfil As Integer, ByVal pGrupo As Integer, ByVal pSubgrupo As Integer, ByVal pDesde As Long, ByVal pHasta As Long, ByVal pCadenaBusqueda As String, ByVal pTipoBusqueda As StringSearchType, ByVal pFiltroActivos As BooleanFilter, ByVal pPagina As Integer, ByVal pRegistrosPorPagina As Integer, ByVal pCampoOrdenacion As ArticleField, ByVal pTipoOrden As OrderType, ByVal pFiltroWeb As WebArticleFilter, ByVal pCargarTallasYColores As Boolean, ByVal pTipoPrecio As ArticlePriceType, ByVal pCodigoAlmacen As Integer, ByVal pIncluirSinStock As Boolean, ByVal pIncluirSinPrecio As Boolean, ByVal pFecha As DateTime) As ArticleListSet
    Dim lCodigoFiltro As Integer = 1
    Dim lListaResultado As New List(Of EccommerceArticleListDataType)
    Dim lArticulos As New List(Of InternalArticleListDataType)
    Dim lTotalRegistros As Integer = 0

    ' A positive profile number selects the profile path; zero or a negative number lists articles
    ' directly with the same filters.
    If pPerfil > 0 Then
      Dim lResultadoPerfil As IResultSet(Of ArticlesProfileSet.ArticlesStatus, ProfileArticlesData) = Me.mProfileService.SearchProfileArticles(pPerfil, pGrupo, pSubgrupo, pDesde, pHasta, pCadenaBusqueda, pTipoBusqueda, pFiltroActivos, pPagina, pRegistrosPorPagina, pCampoOrdenacion, pTipoOrden, pCodigoAlmacen, pIncluirSinStock, pIncluirSinPrecio, pTipoPrecio, pFecha)
      Dim lEstadoPerfil As ArticlesProfileSet.ArticlesStatus = lResultadoPerfil.GetStatus()
      If lEstadoPerfil <> ArticlesProfileSet.ArticlesStatus.Ok Then
        Return New ArticleListSet(lEstadoPerfil)
      End If
      Dim lDatosPerfil As ProfileArticlesData = lResultadoPerfil.GetData()
      ' Only the article codes the profile search returned are listed here, with the web filter;
      ' the group, text and paging arguments went to the profile search instead.
      Dim lResultadoArticulos As IResultSet(Of FilteredCommand.FilteredCommandStep, ArticleListResult) = Me.mSynchronizer.ListarArticulos((From lArt As ExportProfileArticlesDataType In lDatosPerfil.Articles Select lArt.ArtCode), pFiltroWeb)
      Dim lEstadoArticulos As FilteredCommand.FilteredCommandStep = lResultadoArticulos.GetStatus()
      If lEstadoArticulos <> FilteredCommand.FilteredCommandStep.Ok Then
        Return New ArticleListSet(lEstadoArticulos)
      End If
      lArticulos = lResultadoArticulos.GetData().Articles.ToList()
      For Each lArticuloPerfil As InternalProfileArticlesDataType In lDatosPerfil.Articles
        ' Matching is by article code; a profile record whose code is not in the listing is
        ' skipped rather than failing.
        Dim lIndice As Integer = lArticulos.FindIndex(Function(lArt) lArt.ArtCode = lArticuloPerfil.ArtCode)
        If lIndice > -1 Then
          Me.mOrderMapper.CopyProfileArticleToList(lArticuloPerfil, lArticulos(lIndice))
        End If
      Next
      ' The total is the profile search's count, which can differ from the number of listed
      ' articles.
      lTotalRegistros = lResultadoPerfil.GetData().Count
    Else
      Dim lResultado As IResultSet(Of FilteredCommand.FilteredCommandStep, ArticleListResult) = Me.mSynchronizer.ListarArticulos(pGrupo, pSubgrupo, pDesde, pHasta, pCadenaBusqueda, pTipoBusqueda, pFiltroActivos, pPagina, pRegistrosPorPagina, pCampoOrdenacion, pTipoOrden, pFiltroWeb, pCodigoAlmacen, pIncluirSinStock, pIncluirSinPrecio, pTipoPrecio, pFecha)
      Dim lEstado As FilteredCommand.FilteredCommandStep = lResultado.GetStatus()
      If lEstado <> FilteredCommand.FilteredCommandStep.Ok Then
        Return New ArticleListSet(lEstado)
      End If
      Dim lDatos As ArticleListResult = lResultado.GetData()
      lArticulos = lDatos.Articles.ToList()
      lTotalRegistros = lDatos.Count
    End If

    ' Returning here keeps the total and also stops the queries below from being built with an
    ' empty IN () list, which is invalid SQL.
    If lArticulos.Count = 0 Then
      Return New ArticleListSet(lListaResultado, lTotalRegistros)
    End If

    Dim lStock As New CapaDatos.DsArticulos.Articulos_StockDataTable
    ' One query loads stock for every listed article in the requested warehouse. Codes are joined
    ' into the IN list, so codes 10 and 12 give "... IN (10,12) AND ... = @CodigoAlmacen", and
    ' only the warehouse goes in as a parameter. A failed load returns StockError.
    If Not Me.mSessionContext.FillTable(lStock, "*", Me.mPriceRules.NombreTabla(LantaZa.WebLink_Enums.WebLinkTableType.Articulos_Stock), String.Format("{0} IN ({1}) AND {2} = @CodigoAlmacen", lStock.CodigoColumn.ColumnName, String.Join(",", (From lArt As ExportArticleListDataType In lArticulos Select lArt.ArtCode)), lStock.Codigo_AlmacenColumn.ColumnName), New List(Of SqlParameter) From {New SqlParameter("@CodigoAlmacen", pCodigoAlmacen)}, "", False, True, "") Then
      Return New ArticleListSet(ArticleListSet.ArticleKind.StockError)
    End If

    ' These tables are created even when sizes and colours are not loaded, so they exist but stay
    ' empty; they are only read inside the pCargarTallasYColores branches.
    Dim lTyC As New CapaDatos.DsArticulos.Articulos_TyCDataTable
    Dim lTyCStock As New CapaDatos.DsArticulos.Articulos_TyC_StockDataTable
    Dim lRebajas As New CapaDatos.DsActivacion_RebajasTyC.Activacion_RebajasTyCDataTable
    Dim lRebajasLineas As New CapaDatos.DsActivacion_RebajasTyC.Activacion_RebajasLineasTyCDataTable

    If pCargarTallasYColores Then
      ' Combinations for all listed articles are loaded here, then their stock in the warehouse;
      ' each failed load returns its own status.
      If Not Me.mSessionContext.FillTable(lTyC, "*", Me.mPriceRules.NombreTabla(LantaZa.WebLink_Enums.WebLinkTableType.Articulos_TyC), String.Format("{0} IN ({1})", lTyC.ArticuloColumn.ColumnName, String.Join(",", (From lArt As ExportArticleListDataType In lArticulos Select lArt.ArtCode))), New List(Of SqlParameter), "", False, True, "") Then
        Return New ArticleListSet(ArticleListSet.ArticleKind.TyCError)
      End If
      If Not Me.mSessionContext.FillTable(lTyCStock, "*", Me.mPriceRules.NombreTabla(LantaZa.WebLink_Enums.WebLinkTableType.Articulos_TyC_Stock), String.Format("{0} IN ({1}) AND {2} = @CodigoAlmacen", lTyCStock.ArticuloColumn.ColumnName, String.Join(",", (From lArt As ExportArticleListDataType In lArticulos Select lArt.ArtCode)), lTyCStock.AlmacenColumn.ColumnName), New List(Of SqlParameter) From {New SqlParameter("@CodigoAlmacen", pCodigoAlmacen)}, "", False, True, "") Then
        Return New ArticleListSet(ArticleListSet.ArticleKind.TyCStockError)
      End If
      ' Both sale tables are filtered to the rows whose code column is 1; a failure in either
      ' returns SalesError.
      If Not Me.mSessionContext.FillTable(lRebajas, "*", Me.mPriceRules.NombreTabla(LantaZa.WebLink_Enums.WebLinkTableType.Activacion_RebajasTyC), String.Format("{0} = 1", lRebajas.CodigoColumn.ColumnName), New List(Of SqlParameter), "", False, True, "") Then
        Return New ArticleListSet(ArticleListSet.ArticleKind.SalesError)
      End If
      If Not Me.mSessionContext.FillTable(lRebajasLineas, "*", Me.mPriceRules.NombreTabla(LantaZa.WebLink_Enums.WebLinkTableType.Activacion_RebajasLineasTyC), String.Format("{0} = 1", lRebajasLineas.CodigoColumn.ColumnName), New List(Of SqlParameter), "", False, True, "") Then
        Return New ArticleListSet(ArticleListSet.ArticleKind.SalesError)
      End If
    End If

    For Each lArticulo As InternalArticleListDataType In lArticulos
      Dim lArticuloEcommerce As EccommerceArticleListDataType = Me.mOrderMapper.ToEcommerceArticle(lArticulo, pTipoPrecio)
      ' Allergens are fetched with one call per article, passing the article code as a one-element
      ' list and the fixed filter code lCodigoFiltro.
      lArticuloEcommerce.Alergenos = Me.mArticleFilter.ObtenerAlergenos(New List(Of Decimal) From {CDec(lArticuloEcommerce.ArtCode)}, lCodigoFiltro).GetData().Allergens

      ' Stock is set here only for inventoriable articles that are not SAC; SAC stock is counted
      ' per combination in FilaPrecioTallaColor. With no stock row the mapped value stays.
      If lArticulo.Is_Inventoriable AndAlso Not lArticulo.Is_SAC_Article Then
        ' Uses the first row matching the article and warehouse; for example, article 10 in
        ' warehouse 2 reads the row whose code is 10 and whose warehouse is 2.
        Dim lFilasStock() As DataRow = lStock.Select(String.Format("{0} = {1} AND {2} = {3}", lStock.CodigoColumn.ColumnName, lArticulo.ArtCode, lStock.Codigo_AlmacenColumn.ColumnName, pCodigoAlmacen))
        If lFilasStock.Length > 0 Then
          Dim lFilaStock As CapaDatos.DsArticulos.Articulos_StockRow = CType(lFilasStock.First(), CapaDatos.DsArticulos.Articulos_StockRow)
          lArticuloEcommerce.SaleInfo.CurrentStock = lFilaStock.Stock_Actual
        End If
      End If

      If pCargarTallasYColores Then
        ' Sale level 0 means no sale; levels 1 to 3 pick which sale price set applies.
        Dim lNivelRebaja As Integer = 0
        ' Only the first activation row is read, and it decides for every article.
        If lArticulo.OnSale AndAlso lRebajas.Select().Length > 0 Then
          Dim lActivacion As CapaDatos.DsActivacion_RebajasTyC.Activacion_RebajasTyCRow = CType(lRebajas.Rows(0), CapaDatos.DsActivacion_RebajasTyC.Activacion_RebajasTyCRow)
          ' Activation values 2 to 4 map to levels 1 to 3 by subtracting one, so a value of 3
          ' gives level 2. Any other value leaves the article off sale.
          If lActivacion.Activar_Rebajas >= 2 AndAlso lActivacion.Activar_Rebajas <= 4 Then
            ' The comparison is made in UTC. A limit equal to zSQL.FechaMinima() is treated as no
            ' limit.
            If Date.Now.ToUniversalTime() <= lActivacion.Fecha_Limite_Rebajas.ToUniversalTime() OrElse lActivacion.Fecha_Limite_Rebajas = zSQL.FechaMinima() Then
              ' The article's season is looked up among the activation lines; zSQL.Cadena formats
              ' it for the filter expression.
              Dim lTemporadaEnRebajas As Boolean = lRebajasLineas.Select(String.Format("{0} = {1}", lRebajasLineas.Codigo_TemporadaColumn.ColumnName, zSQL.Cadena(lArticulo.SeasonID))).Length > 0
              If lActivacion.Todas_Las_Temporadas OrElse lTemporadaEnRebajas Then
                lNivelRebaja = CInt(lActivacion.Activar_Rebajas - 1)
              End If
            End If
          End If
        End If

        ' SAC articles get one price row per dimension combination instead of a single sale price.
        If lArticulo.Is_SAC_Article Then
          lArticuloEcommerce.SAC_PricesTable = New List(Of SAC_DimensionInfo_PriceRow)
          Dim lResultadoSac As IResultSet(Of ItemSacSet.ItemSacStatus, ItemSacData) = Me.mReceiptBuilder.ObtenerDimensionesSAC(lArticuloEcommerce.ArtCode)
          If lResultadoSac.GetStatus() = ItemSacSet.ItemSacStatus.Ok Then
            lArticuloEcommerce.SAC_Dimensions = lResultadoSac.GetData().Dimensions
          Else
            ' A disabled SAC article is skipped before the inclusion rules, so it never appears in
            ' the result.
            If lResultadoSac.GetStatus() = ItemSacSet.ItemSacStatus.Disabled Then
              Continue For
            End If
            ' Any status other than Ok, Disabled or NotFound aborts the whole list; NotFound
            ' carries on with no dimensions.
            If lResultadoSac.GetStatus() <> ItemSacSet.ItemSacStatus.NotFound Then
              Return New ArticleListSet(ArticleListSet.ArticleKind.SacError)
            End If
            lArticuloEcommerce.SAC_Dimensions = New List(Of SAC_DimensionInfo)
          End If

          ' Only dimensions that have values count. Example: 2 sizes and 3 colours give 6 calls to
          ' FilaPrecioTallaColor, with 0 for the unused third id. With none, the article has no price
          ' rows and is kept, as the inclusion rules below say, only when either include flag is set.
          Dim lDimensiones As List(Of SAC_DimensionInfo) = lArticuloEcommerce.SAC_Dimensions.Where(Function(lDimension) lDimension.Values.Count > 0).ToList()
          If lDimensiones.Count = 0 OrElse lDimensiones(0) Is Nothing Then
            ' Continue For skips the inclusion rules below, so the article is not added a second
            ' time.
            If pIncluirSinPrecio OrElse pIncluirSinStock Then lListaResultado.Add(lArticuloEcommerce)
            Continue For
          End If

          ' The loops form the cross product of the first three dimensions in order, passing each
          ' value's LineId as D1, D2 and D3; a fourth dimension is never read.
          For Each lValor1 As SAC_DimensionInfo_Value In lDimensiones(0).Values
            If lDimensiones.Count = 1 Then
              Dim lFilaPrecio As SAC_DimensionInfo_PriceRow = Me.FilaPrecioTallaColor(lArticulo, lTyC, lTyCStock, lValor1.LineId, 0, 0, pTipoPrecio, lNivelRebaja, pCodigoAlmacen, pIncluirSinPrecio, pIncluirSinStock)
              ' FilaPrecioTallaColor may return Nothing for a combination, so the table can hold fewer rows than
              ' the number of combinations.
              If lFilaPrecio IsNot Nothing Then
                lArticuloEcommerce.SAC_PricesTable.Add(lFilaPrecio)
              End If
            Else
              For Each lValor2 As SAC_DimensionInfo_Value In lDimensiones(1).Values
                If lDimensiones.Count = 2 Then
                  Dim lFilaPrecio As SAC_DimensionInfo_PriceRow = Me.FilaPrecioTallaColor(lArticulo, lTyC, lTyCStock, lValor1.LineId, lValor2.LineId, 0, pTipoPrecio, lNivelRebaja, pCodigoAlmacen, pIncluirSinPrecio, pIncluirSinStock)
                  If lFilaPrecio IsNot Nothing Then
                    lArticuloEcommerce.SAC_PricesTable.Add(lFilaPrecio)
                  End If
                Else
                  For Each lValor3 As SAC_DimensionInfo_Value In lDimensiones(2).Values
                    Dim lFilaPrecio As SAC_DimensionInfo_PriceRow = Me.FilaPrecioTallaColor(lArticulo, lTyC, lTyCStock, lValor1.LineId, lValor2.LineId, lValor3.LineId, pTipoPrecio, lNivelRebaja, pCodigoAlmacen, pIncluirSinPrecio, pIncluirSinStock)
                    If lFilaPrecio IsNot Nothing Then
                      lArticuloEcommerce.SAC_PricesTable.Add(lFilaPrecio)
                    End If
                  Next
                End If
              Next
            End If
          Next
        Else
          ' Non-SAC articles get empty lists rather than Nothing. Their sale fields come from the
          ' article's own sale price and discount for the chosen level, and level 0 leaves them as
          ' mapped.
          lArticuloEcommerce.SAC_Dimensions = New List(Of SAC_DimensionInfo)
          lArticuloEcommerce.SAC_PricesTable = New List(Of SAC_DimensionInfo_PriceRow)
          Select Case lNivelRebaja
            Case 1
              lArticuloEcommerce.SaleInfo.SalePrice = lArticulo.SalePrice1
              lArticuloEcommerce.SaleInfo.SaleDiscount = lArticulo.DctSalePrice1
              lArticuloEcommerce.SaleInfo.OnSale = True
            Case 2
              lArticuloEcommerce.SaleInfo.SalePrice = lArticulo.SalePrice2
              lArticuloEcommerce.SaleInfo.SaleDiscount = lArticulo.DctSalePrice2
              lArticuloEcommerce.SaleInfo.OnSale = True
            Case 3
              lArticuloEcommerce.SaleInfo.SalePrice = lArticulo.SalePrice3
              lArticuloEcommerce.SaleInfo.SaleDiscount = lArticulo.DctSalePrice3
              lArticuloEcommerce.SaleInfo.OnSale = True
          End Select
        End If
      End If

      ' Inclusion rules. SAC articles skip the stock and price checks, but need at least one price
      ' row unless either include flag is set; with sizes and colours not loaded they have none.
      ' Other articles need nonzero stock and nonzero price unless the matching flag is set.
      If lArticulo.Is_SAC_Article OrElse lArticuloEcommerce.SaleInfo.CurrentStock <> 0 OrElse pIncluirSinStock Then
        If lArticulo.Is_SAC_Article OrElse lArticuloEcommerce.SaleInfo.Price <> 0 OrElse pIncluirSinPrecio Then
          If Not lArticulo.Is_SAC_Article OrElse If(lArticuloEcommerce.SAC_PricesTable?.Count, 0) <> 0 OrElse pIncluirSinPrecio OrElse pIncluirSinStock Then
            lListaResultado.Add(lArticuloEcommerce)
          End If
        End If
      End If
    Next

    ' The total is the source's count, not the number of entries kept by the rules above.
    Return New ArticleListSet(lListaResultado, lTotalRegistros)
  End Function

#End Region

#Region " PRECIOS POR TALLA Y COLOR "

  ''' <summary>
  ''' The price row of one size and colour combination of a SAC article: the combination's
  ''' price of pTipoPrecio with the article's discount for it, its sale price pNivelRebaja (1 to 3,
  ''' 0 none) and its stock in the warehouse. Nothing when the article has no such combination,
  ''' or when it has no price or no stock and the matching include flag is off.
  ''' </summary>
  Private Function FilaPrecioTallaColor(ByVal pArticulo As InternalArticleListDataType, ByVal pTyC As CapaDatos.DsArticulos.Articulos_TyCDataTable, ByVal pTyCStock As CapaDatos.DsArticulos.Articulos_TyC_StockDataTable,
                       ByVal pD1 As Integer, ByVal pD2 As Integer, ByVal pD3 As Integer, ByVal pTipoPrecio As ArticlePriceType, ByVal pNivelRebaja As Integer, ByVal pCodigoAlmacen As Integer,
                       ByVal pIncluirSinPrecio As Boolean, ByVal pIncluirSinStock As Boolean) As SAC_DimensionInfo_PriceRow
    ' Column names are literal and the same filter is reused on the stock table, so both tables
    ' need Articulo, D1, D2 and D3. For example, article 10 with D1 5, D2 7 and no third dimension
    ' gives "Articulo = 10 AND D1 = 5 AND D2 = 7 AND D3 = 0".
    Dim lFiltro As String = String.Format("Articulo = {0} AND D1 = {1} AND D2 = {2} AND D3 = {3}", pArticulo.ArtCode, pD1, pD2, pD3)
    Dim lFilas() As DataRow = pTyC.Select(lFiltro)
    If lFilas.Length = 0 Then Return Nothing
    ' Only the first matching combination row is used.
    Dim lCombinacion As CapaDatos.DsArticulos.Articulos_TyCRow = CType(lFilas(0), CapaDatos.DsArticulos.Articulos_TyCRow)

    Dim lFila As New SAC_DimensionInfo_PriceRow With {.ArticleId = pArticulo.ArtCode, .D1LineId = pD1, .D2LineId = pD2, .D3LineId = pD3, .SaleInfo = New Article_SaleInfo}
    With lFila.SaleInfo
      ' Price1 and any price type not listed fall to Case Else and use PVP1 with Dct1. Prices come
      ' from the combination, discounts from the article.
      Select Case pTipoPrecio
        Case ArticlePriceType.Price2
          .Price = lCombinacion.PVP2 : .Discount = pArticulo.Dct2
        Case ArticlePriceType.Price3
          .Price = lCombinacion.PVP3 : .Discount = pArticulo.Dct3
        Case ArticlePriceType.Price4
          .Price = lCombinacion.PVP4 : .Discount = pArticulo.Dct4
        Case ArticlePriceType.Price5
          .Price = lCombinacion.PVP5 : .Discount = pArticulo.Dct5
        Case Else
          .Price = lCombinacion.PVP1 : .Discount = pArticulo.Dct1
      End Select
      .Price = zDecimales.FPrecioParaTotal(.Price)
      ' The discount is a percentage of the already rounded price: price 20 with discount 10 gives
      ' 20 - 2 = 18 before the final rounding.
      .PriceWithDiscount = zDecimales.FPrecioParaTotal(.Price - (.Price * .Discount / 100))
      ' Level 0 assigns nothing here, so SalePrice and SaleDiscount keep the values of the new
      ' Article_SaleInfo.
      Select Case pNivelRebaja
        Case 1
          .SalePrice = lCombinacion.PReb1 : .SaleDiscount = lCombinacion.DtoReb1
        Case 2
          .SalePrice = lCombinacion.PReb2 : .SaleDiscount = lCombinacion.DtoReb2
        Case 3
          .SalePrice = lCombinacion.PReb3 : .SaleDiscount = lCombinacion.DtoReb3
      End Select
      .OnSale = pNivelRebaja > 0
      .SalePriceWithDiscount = zDecimales.FPrecioParaTotal(.SalePrice - (.SalePrice * .SaleDiscount / 100))
      .PriceToApply = .Price
      ' Off sale, the discounted price is offered only when it is lower than the price: price 20
      ' with discount 10 gives 18, and with discount 0 gives 0.
      .SalePriceToApply = If(.OnSale, .SalePriceWithDiscount, If(.PriceWithDiscount < .Price, .PriceWithDiscount, 0D))

      ' Stock is summed over every stock row for this combination and warehouse; a null SA counts
      ' as 0.
      For Each lStock As DataRow In pTyCStock.Select(lFiltro & " AND Almacen = " & pCodigoAlmacen.ToString())
        .CurrentStock += If(lStock.IsNull("SA"), 0D, CDec(lStock("SA")))
      Next
      ' The price is checked after rounding, then the stock is checked; either can drop the row
      ' unless its include flag is set.
      If .Price = 0 AndAlso Not pIncluirSinPrecio Then Return Nothing
      If .CurrentStock = 0 AndAlso Not pIncluirSinStock Then Return Nothing
    End With
    Return lFila
  End Function

#End Region

End Class
