Imports CapaDatos
Imports DominioCustomerAndFood_TPV

Partial Public Class SyleNexPublisher

#Region "Estructuras"

    ''' <summary>
    ''' One entry per price row of the profile. _priceType selects which PVP/Dto column pair (1 to
    ''' 5) prices the card, and _surcharge is copied from the salon.
    ''' </summary>
    Public Class SalonPriceRule
        Public _salonCode As Integer
        Public _priceType As Integer
        Public _profileCode As Integer
        Public _surcharge As Decimal
    End Class

    ''' <summary>
    ''' The underlying values 0 to 2 are set explicitly, so stored or compared integers keep their
    ''' meaning even if the members are reordered.
    ''' </summary>
    Public Enum PriceTier As Integer
        Standard = 0
        Alternate = 1
        Promotional = 2
    End Enum

#End Region

#Region "Metodos"

    ''' <summary>
    ''' Adds one card's articles, together with their supplement groups, comment groups and menus,
    ''' to the shared lists. Each of these is added at most once per card.
    ''' </summary>
    Private Async Function PublishArticlesAsync(_connection As ClienteConexion,
                                                _pendingProfileTag As String,
                                                _priceColumn As Integer,
                                                _catalogRepository As JalsavelndaDataLoader,
                                                _currentMenuTag As String,
                                                _language As DatosIdiomas,
                                                _articles As List(Of DatosArticulo),
                                                _supplementGroups As List(Of DatosAgrupacionSuplementos),
                                                _commentGroups As List(Of DatosAgrupacionComentarios),
                                                _menus As List(Of DatosMenu),
                                                _departmentRow As DsArticulosJalsavelnda.VistaJalsavelndaDepartamentosPerfilRow,
                                                _profileArticles As DsArticulosJalsavelnda.VistaJalsavelndaArticulosPerfilRow()) As Task

        ' One adapter instance serves every Fill in this call. That covers the article and
        ' supplement-link lookups here and the header and language lookups in
        ' PublishSupplementGroupAsync, which receives it as an argument.
        Dim _tableAdapter As New CapaUtil.zTableAdapter()

        ' Articles are taken in the order of _profileArticles. Because of the Exists check below,
        ' a Cod_Articulo that appears twice, or that an earlier call already added to the shared
        ' list, is published only from its first occurrence and priced from that row.
        For Each _articleRow As DsArticulosJalsavelnda.VistaJalsavelndaArticulosPerfilRow In _profileArticles
            ' Starts as the view's comment profile and may be replaced by the Articulos value
            ' below. It decides both the article's CodigoPerfilComentarios and which comment
            ' groups are published.
            Dim _commentProfileCode As Decimal
            ' An article already on the card is skipped whole, including its supplements,
            ' comments, proportions and menu.
            If _articles.Exists(Function(article) article.Codigo = _articleRow.Cod_Articulo) Then
                Continue For
            End If

            ' All four pricing values are reset for each article. An article priced with a column
            ' outside 1 to 5 therefore gets Precio 0, Descuento 0 and PrecioOferta 0, not values
            ' left over from the previous article.
            Dim _basePrice As Decimal = 0D
            Dim _discount As Decimal = 0D
            Dim discountAmount As Decimal = 0D
            Dim _offerPrice As Decimal = 0D
            ' filter is reused below for the Articulos_PerfilSuplementos lookup, so it is assigned
            ' before each Fill.
            Dim articleTable As DsArticulos.ArticulosDataTable
            Dim filter As String

            ' Only columns 1 to 5 are mapped. Any other value leaves price and discount at 0.
            Select Case _priceColumn
                Case 1
                    _basePrice = _articleRow.PVP1
                    _discount = _articleRow.Dto1
                Case 2
                    _basePrice = _articleRow.PVP2
                    _discount = _articleRow.Dto2
                Case 3
                    _basePrice = _articleRow.PVP3
                    _discount = _articleRow.Dto3
                Case 4
                    _basePrice = _articleRow.PVP4
                    _discount = _articleRow.Dto4
                Case 5
                    _basePrice = _articleRow.PVP5
                    _discount = _articleRow.Dto5
            End Select

            ' For example, PVP 12.50 with Dto 10 gives 1.25 off and an offer price of 11.25. The
            ' discount amount is rounded before it is subtracted. With no discount the offer price
            ' stays 0, meaning no offer.
            discountAmount = CapaUtil.zDecimales.FPrecioParaTotal(_basePrice * _discount / 100D)
            ' discountAmount is computed even when Dto is 0 or negative, but only a positive
            ' discount produces an offer price. A negative Dto leaves PrecioOferta at 0 while
            ' Descuento still carries the negative value.
            If _discount > 0D Then
                _offerPrice = CapaUtil.zDecimales.FPrecioParaTotal(_basePrice - discountAmount)
            End If

            Dim _allergens As New List(Of DatosAlergeno)()
            ' Allergens are fetched by language and article. When the result is Nothing, the empty
            ' list created above is kept, so Alergenos is never Nothing.
            Dim _allergenRows As DsArticulosJalsavelnda.VistaJalsavelndaAlergenosRow() = _catalogRepository.ObtenerAlergenos(_language.Codigo, _articleRow.Cod_Articulo)
            If _allergenRows IsNot Nothing Then
                _allergens = _allergenRows.Select(Function(row) New DatosAlergeno() With {.Codigo = row.Cod_Alergia, .Nombre = row.Descripcion}).ToList()
                For Each allergen As DatosAlergeno In _allergens
                    ' Each allergen icon is uploaded by its allergen code and awaited one at a
                    ' time, so an article with three allergens makes three sequential
                    ' SubirImagenAsync calls.
                    allergen.Icono = Await SubirImagenAsync(_connection, allergen.Codigo)
                Next
            End If

            articleTable = New DsArticulos.ArticulosDataTable()
            ' The filter is plain text of the form "Codigo = <code>", with the numeric article
            ' code inserted unquoted. It selects the article's own row in Articulos.
            filter = String.Format("{0} = {1}", articleTable.CodigoColumn.ColumnName, _articleRow.Cod_Articulo)
            _tableAdapter.Fill(articleTable, "*", articleTable.TableName, filter, "", False, True, "")
            ' Every article in the view must have a row in Articulos, because _articleData is read
            ' below without a null check.
            Dim _articleData As DsArticulos.ArticulosRow = CType(articleTable.Select().FirstOrDefault(), DsArticulos.ArticulosRow)

            _commentProfileCode = _articleRow.Cod_Perfil_Comentario
            ' A Customer & Food comment profile above 0 in Articulos overrides the view's comment
            ' profile.
            If _articleData.PerfilComentarios_SyleNex > 0D Then
                _commentProfileCode = _articleData.PerfilComentarios_SyleNex
            End If

            ' The article is built here but added to _articles only at the end of the loop body,
            ' so its supplement codes, proportions and Descuento can still change. RutaImagen is
            ' the result of uploading the Articulos image path and is awaited before the object is
            ' complete.
            Dim _pendingArticle As DatosArticulo = New DatosArticulo() With {
                .Codigo = _articleRow.Cod_Articulo,
                .Codigo_Departamento = _articleRow.Cod_Depto_Venta,
                .Nombre = _articleRow.Descripcion,
                .Descripcion = _articleRow.Descripcion_Ampliada,
                .InformacionAdicional = _articleRow.Descripcion_Adicional,
                .Precio = _basePrice,
                .PrecioOferta = _offerPrice,
                .Descuento = _discount,
                .Alergenos = _allergens,
                .CodigoPerfilComentarios = _commentProfileCode,
                .CodigosPerfilesSuplementos = New List(Of Decimal)(),
                .Proporciones = New List(Of DatosArticulo_Proporcion)(),
                .Menu = _articleRow.CodigoAsocMenu,
                .RutaImagen = Await SubirImagenAsync(_connection, _articleData.RutaGrafico_SyleNex),
                .ForzarComentarioLibre = _articleData.ForzarComentarioLibre_SyleNex}

            ' Links in Articulos_PerfilSuplementos are read by the Articulos row's Codigo, which
            ' matches Cod_Articulo through the earlier filter. Each link yields one supplement
            ' profile code.
            Dim _supplementTable As New DsArticulos.Articulos_PerfilSuplementosDataTable()
            filter = String.Format("{0} = {1}", _supplementTable.CodigoColumn.ColumnName, _articleData.Codigo)
            _tableAdapter.Fill(_supplementTable, "*", _supplementTable.TableName, filter, "", False, True, "")

            For Each supplementLink As DsArticulos.Articulos_PerfilSuplementosRow In _supplementTable.Select()
                Dim _supplementProfileCode As Decimal = supplementLink.Codigo_PerfilSuplementos
                ' PublishSupplementGroupAsync uses the shared _supplementGroups list to detect
                ' repeats, so a profile shared by many articles is built only once.
                Await PublishSupplementGroupAsync(_connection, _priceColumn, _catalogRepository, _language, _supplementGroups, _tableAdapter, _allergenRows, _supplementProfileCode)
                ' The code is linked to the article even when the group was already published for
                ' an earlier article.
                _pendingArticle.CodigosPerfilesSuplementos.Add(_supplementProfileCode)
            Next

            ' The view's supplement profile is used only when the article has no rows in
            ' Articulos_PerfilSuplementos.
            If _supplementTable.Select().Length = 0 AndAlso _articleRow.CodigoAsocPerfilSuplementos > 0D Then
                Await PublishSupplementGroupAsync(_connection, _priceColumn, _catalogRepository, _language, _supplementGroups, _tableAdapter, _allergenRows, _articleRow.CodigoAsocPerfilSuplementos)
                _pendingArticle.CodigosPerfilesSuplementos.Add(_articleRow.CodigoAsocPerfilSuplementos)
            End If

            ' Comment groups are loaded only for a positive profile code. With 0,
            ' CodigoPerfilComentarios stays 0 and no group is published.
            If _commentProfileCode > 0D Then
                ' CInt converts the Decimal profile code to the Integer that the loader takes.
                Dim commentGroupRows As DsArticulosJalsavelnda.VistaJalsavelndaGruposComentarioRow() = _catalogRepository.ObtenerGruposComentario(_language.Codigo, CInt(_commentProfileCode))
                ' A Nothing result publishes no comment groups, yet the article keeps its positive
                ' CodigoPerfilComentarios.
                If commentGroupRows IsNot Nothing Then
                    For Each commentGroupRow As DsArticulosJalsavelnda.VistaJalsavelndaGruposComentarioRow In commentGroupRows
                        ' Comment groups are unique per pair of profile and group across the card.
                        If Not _commentGroups.Exists(Function(group) group.CodigoPerfil = _commentProfileCode AndAlso group.CodigoGrupo = commentGroupRow.Codigo_Grupo) Then
                            _commentGroups.Add(New DatosAgrupacionComentarios() With {
                                .CodigoPerfil = _commentProfileCode,
                                .CodigoGrupo = commentGroupRow.Codigo_Grupo,
                                .Nombre = commentGroupRow.Descripcion,
                                .Comentarios = _catalogRepository.ObtenerComentarios(_language.Codigo, CInt(_commentProfileCode), CInt(commentGroupRow.Codigo_Grupo)).Select(Function(row) New DatosComentario() With {.Codigo = row.Codigo_Comentario, .Nombre = row.Descripcion}).ToList()})
                        End If
                    Next
                End If
            End If

            ' Each proportion is priced from the same column as the article. Its offer price is
            ' rounded only once, at the end; for example, 8.00 at 25% gives 6.00.
            If _articleRow.TieneProporciones Then
                ' These three are declared outside the row loop. With a column outside 1 to 5,
                ' each row keeps the previous row's price and discount, starting from 0 for the
                ' first row.
                Dim proportionPrice As Decimal = 0D
                Dim proportionDiscount As Decimal = 0D
                Dim proportionOfferPrice As Decimal = 0D
                Dim proportionRows As DsArticulosJalsavelnda.ProprocionesJalsavelndaRow() = _catalogRepository.ObtenerProporciones(_language.Codigo, _articleRow.Cod_Articulo)
                If proportionRows IsNot Nothing Then
                    For Each proportionRow As DsArticulosJalsavelnda.ProprocionesJalsavelndaRow In proportionRows
                        ' Same column mapping as for the article, applied to each proportion row.
                        Select Case _priceColumn
                            Case 1
                                proportionPrice = proportionRow.PVP1
                                proportionDiscount = proportionRow.Dto1
                            Case 2
                                proportionPrice = proportionRow.PVP2
                                proportionDiscount = proportionRow.Dto2
                            Case 3
                                proportionPrice = proportionRow.PVP3
                                proportionDiscount = proportionRow.Dto3
                            Case 4
                                proportionPrice = proportionRow.PVP4
                                proportionDiscount = proportionRow.Dto4
                            Case 5
                                proportionPrice = proportionRow.PVP5
                                proportionDiscount = proportionRow.Dto5
                        End Select
                        ' As with the article, only a positive discount produces an offer price.
                        ' The offer is reset to 0 on each row so that an undiscounted proportion
                        ' does not inherit the previous row's offer.
                        If proportionDiscount > 0D Then
                            proportionOfferPrice = CapaUtil.zDecimales.FPrecioParaTotal(proportionPrice - proportionPrice * proportionDiscount / 100D)
                        Else
                            proportionOfferPrice = 0D
                        End If
                        ' The proportion's Precio is rounded with FPrecioParaTotal, unlike the
                        ' article's Precio. Price, discount and offer are all stored as Double.
                        ' CodigoProporcion comes from NumProporcion.
                        _pendingArticle.Proporciones.Add(New DatosArticulo_Proporcion() With {
                            .CodigoProporcion = CDec(proportionRow.NumProporcion),
                            .CodigoArticulo = proportionRow.CodigoArticulo,
                            .Descripcion = proportionRow.Descripcion,
                            .Precio = CDbl(CapaUtil.zDecimales.FPrecioParaTotal(proportionPrice)),
                            .Descuento = CDbl(proportionDiscount),
                            .PrecioOferta = CDbl(proportionOfferPrice)})
                    Next
                    ' The article's Descuento is overwritten with the last proportion's discount.
                    ' An empty array sets it to 0.
                    _pendingArticle.Descuento = proportionDiscount
                End If
            End If

            ' A menu is built once per card and keyed by its code as text. CodigoArticulo records
            ' the first article that carried it.
            If _articleRow.CodigoAsocMenu > 0D AndAlso Not _menus.Exists(Function(menu) menu.Codigo = _articleRow.CodigoAsocMenu.ToString()) Then
                ' Menu groups are loaded by language and menu code. A Nothing result skips the
                ' menu and adds nothing to _menus, so a later article with the same code tries
                ' again.
                Dim _menuGroupRows As DsArticulosJalsavelnda.VistaJalsavelndaGruposDeMenuPerfilRow() = _catalogRepository.ObtenerGruposMenu(_language.Codigo, CInt(_articleRow.CodigoAsocMenu))
                If _menuGroupRows IsNot Nothing Then
                    Dim _menuGroups As New List(Of DatosGrupoMenu)()

                    For Each _menuGroupRow As DsArticulosJalsavelnda.VistaJalsavelndaGruposDeMenuPerfilRow In _menuGroupRows
                        Dim _menuDishes As New List(Of DatosPlatoMenu)()
                        ' Dishes are fetched for each group by menu code and the group's
                        ' IndiceGrupo.
                        Dim _menuDishRows As DsArticulosJalsavelnda.VistaJalsavelndaPlatosMenuPerfilRow() = _catalogRepository.ObtenerPlatosMenu(_language.Codigo, CInt(_articleRow.CodigoAsocMenu), CInt(_menuGroupRow.IndiceGrupo))

                        For Each _menuDishRow As DsArticulosJalsavelnda.VistaJalsavelndaPlatosMenuPerfilRow In _menuDishRows
                            Dim _menuSupplement As Decimal = 0D
                            ' A dish's supplement is its extra charge in the selected price
                            ' column. Outside 1 to 5 it stays 0, and it is stored as Double.
                            Select Case _priceColumn
                                Case 1
                                    _menuSupplement = _menuDishRow.Suplemento1
                                Case 2
                                    _menuSupplement = _menuDishRow.Suplemento2
                                Case 3
                                    _menuSupplement = _menuDishRow.Suplemento3
                                Case 4
                                    _menuSupplement = _menuDishRow.Suplemento4
                                Case 5
                                    _menuSupplement = _menuDishRow.Suplemento5
                            End Select

                            Dim _menuAllergens As New List(Of DatosAlergeno)()
                            Dim dishAllergenRows As DsArticulosJalsavelnda.VistaJalsavelndaAlergenosRow() = _catalogRepository.ObtenerAlergenos(_language.Codigo, _menuDishRow.CodPLU)
                            If dishAllergenRows IsNot Nothing Then
                                _menuAllergens = dishAllergenRows.Select(Function(row) New DatosAlergeno() With {.Codigo = row.Cod_Alergia, .Nombre = row.Descripcion}).ToList()
                                For Each allergen As DatosAlergeno In _menuAllergens
                                    allergen.Icono = Await SubirImagenAsync(_connection, allergen.Codigo)
                                Next
                            End If

                            ' The dish comment profile is fixed at 0 here, so no menu dish points
                            ' to a comment group.
                            Dim _dishCommentProfileCode As Decimal = 0D
                            ' Codigo is the dish's Linea, while CodigoArticulo holds its PLU. The
                            ' PLU is also the key used for the dish's allergens above.
                            _menuDishes.Add(New DatosPlatoMenu() With {
                                .Codigo = _menuDishRow.Linea,
                                .CodigoArticulo = _menuDishRow.CodPLU,
                                .Nombre = _menuDishRow.Descripcion,
                                .Descripcion = _menuDishRow.Descripcion_Ampliada,
                                .InformacionAdicional = _menuDishRow.Descripcion_Adicional,
                                .RutaImagen = Await SubirImagenAsync(_connection, _menuDishRow.RutaGrafico_SyleNex),
                                .Suplemento = CDbl(_menuSupplement),
                                .Alergenos = _menuAllergens,
                                .PerfilAgrupacionesComentarios = _dishCommentProfileCode})
                        Next

                        ' Groups without dishes are left out. A menu with no groups is not added,
                        ' but the article still holds its CodigoAsocMenu.
                        If _menuDishes.Any() Then
                            ' A group's Codigo is its IndiceGrupo, the same index used to load its
                            ' dishes.
                            _menuGroups.Add(New DatosGrupoMenu() With {.Codigo = _menuGroupRow.IndiceGrupo, .Nombre = _menuGroupRow.DescripcionDelGrupo, .Platos = _menuDishes})
                        End If
                    Next

                    ' An empty menu is not added to _menus, so the next article with that menu
                    ' code rebuilds it from the loader.
                    If _menuGroups.Any() Then
                        ' Both codes are stored as text, and the Exists check above compares
                        ' against this same ToString form of CodigoAsocMenu.
                        _menus.Add(New DatosMenu() With {.Codigo = _articleRow.CodigoAsocMenu.ToString(), .CodigoArticulo = _articleRow.Cod_Articulo.ToString(), .Grupos = _menuGroups})
                    End If
                End If
            End If

            ' The article is added last, after its supplement groups, comment groups and menu.
            _articles.Add(_pendingArticle)
        Next

    End Function

    ''' <summary>
    ''' Adds the supplement group for one profile code. A code of 0 or less, or one already on the
    ''' card, adds nothing.
    ''' </summary>
    Private Async Function PublishSupplementGroupAsync(_connection As ClienteConexion,
                                                       _priceColumn As Integer,
                                                       _catalogRepository As JalsavelndaDataLoader,
                                                       _language As DatosIdiomas,
                                                       _supplementGroups As List(Of DatosAgrupacionSuplementos),
                                                       _tableAdapter As CapaUtil.zTableAdapter,
                                                       _allergenRows As DsArticulosJalsavelnda.VistaJalsavelndaAlergenosRow(),
                                                       _supplementProfileCode As Decimal) As Task

        ' The duplicate check compares Codigo, which is set to this profile code only when a group
        ' is added at the end. A profile whose supplements came back as Nothing is therefore
        ' looked up again on every call.
        If _supplementProfileCode <= 0D OrElse _supplementGroups.Exists(Function(group) group.Codigo = _supplementProfileCode) Then
            Return
        End If

        ' The Perfil_Suplementos_Cabecera row is read by profile code to get the group's default
        ' name.
        Dim headerTable As New DsPerfil_Suplementos.Perfil_Suplementos_CabeceraDataTable()
        Dim headerFilter As String = String.Format("{0} = {1}", headerTable.CodigoColumn.ColumnName, _supplementProfileCode)
        _tableAdapter.Fill(headerTable, "*", headerTable.TableName, headerFilter, "", False, True, "")
        ' The header row must exist, because header is read without a null check.
        Dim header As DsPerfil_Suplementos.Perfil_Suplementos_CabeceraRow = CType(headerTable.Select().FirstOrDefault(), DsPerfil_Suplementos.Perfil_Suplementos_CabeceraRow)
        ' Name precedence: the language-specific description, then the Customer & Food
        ' description, then the plain description.
        Dim _groupName As String = If(Not String.IsNullOrEmpty(header.Descripcion_SyleNex), header.Descripcion_SyleNex, header.Descripcion)

        ' The translation row must match both the profile code and the requested language code.
        Dim languageTable As New DsPerfil_Suplementos.Perfil_Suplementos_IdiomasDataTable()
        Dim languageFilter As String = String.Format("{0} = {1} AND {2} = {3}", languageTable.CodigoColumn.ColumnName, _supplementProfileCode, languageTable.Codigo_IdiomaColumn.ColumnName, _language.Codigo)
        _tableAdapter.Fill(languageTable, "*", languageTable.TableName, languageFilter, "", False, True, "")
        ' Only a non-empty translated Descripcion replaces the name. An empty one keeps the name
        ' taken from the header.
        If languageTable.Select().Any() Then
            Dim translatedHeader As DsPerfil_Suplementos.Perfil_Suplementos_IdiomasRow = CType(languageTable.Select().FirstOrDefault(), DsPerfil_Suplementos.Perfil_Suplementos_IdiomasRow)
            If Not String.IsNullOrEmpty(translatedHeader.Descripcion) Then
                _groupName = translatedHeader.Descripcion
            End If
        End If

        ' Supplements come from the loader by language and profile. Nothing and an empty array end
        ' differently: only an array, even an empty one, leads to the group being added.
        Dim _groupSupplementRows As DsArticulosJalsavelnda.VistaJalsavelndaSuplementosRow() = _catalogRepository.ObtenerSuplementos(_language.Codigo, _supplementProfileCode)
        Dim _supplements As New List(Of DatosSuplemento)()

        ' If substitutes an empty array for Nothing, so the loop simply runs zero times instead of
        ' failing.
        For Each _supplementRow As DsArticulosJalsavelnda.VistaJalsavelndaSuplementosRow In If(_groupSupplementRows, New DsArticulosJalsavelnda.VistaJalsavelndaSuplementosRow() {})
            ' Reset for each row, so each supplement is priced only from its own row.
            Dim _supplementPrice As Decimal = 0D
            ' Column values outside 1 to 5 leave the supplement price at 0.
            Select Case _priceColumn
                Case 1
                    _supplementPrice = _supplementRow.PVP1
                Case 2
                    _supplementPrice = _supplementRow.PVP2
                Case 3
                    _supplementPrice = _supplementRow.PVP3
                Case 4
                    _supplementPrice = _supplementRow.PVP4
                Case 5
                    _supplementPrice = _supplementRow.PVP5
            End Select

            Dim _supplementAllergens As New List(Of DatosAlergeno)()
            ' Allergens are looked up by the supplement's own article code, not by the code of the
            ' article that owns the profile.
            Dim supplementAllergenRows As DsArticulosJalsavelnda.VistaJalsavelndaAlergenosRow() = _catalogRepository.ObtenerAlergenos(_language.Codigo, _supplementRow.Cod_Articulo)
            If supplementAllergenRows IsNot Nothing Then
                _supplementAllergens = supplementAllergenRows.Select(Function(row) New DatosAlergeno() With {.Codigo = row.Cod_Alergia, .Nombre = row.Descripcion}).ToList()
                For Each allergen As DatosAlergeno In _supplementAllergens
                    allergen.Icono = Await SubirImagenAsync(_connection, allergen.Codigo)
                Next
            End If

            ' Codigo and CodigoArticulo both hold the supplement's article code.
            ' ActuarComoComentario is the negation of SumarPrecioAlAnyadir, so a supplement that
            ' does not add its price when chosen is flagged to act as a comment. Precio is the
            ' unrounded column value converted to Double.
            _supplements.Add(New DatosSuplemento() With {
                .Codigo = _supplementRow.Cod_Articulo,
                .CodigoArticulo = _supplementRow.Cod_Articulo,
                .Nombre = _supplementRow.Descripcion,
                .Descripcion = _supplementRow.Descripcion_Ampliada,
                .InformacionAdicional = _supplementRow.Descripcion_Adicional,
                .Precio = CDbl(_supplementPrice),
                .Alergenos = _supplementAllergens,
                .RutaImagen = Await SubirImagenAsync(_connection, _supplementRow.RutaGrafico_SyleNex),
                .SuplementoIncluido = _supplementRow.Suplemento_Incluido,
                .ActuarComoComentario = Not _supplementRow.SumarPrecioAlAnyadir})
        Next

        ' A group is added even when it has no supplements, as long as the array was returned.
        If _groupSupplementRows IsNot Nothing Then
            ' Codigo is the profile code, the value the duplicate check at the top of this method
            ' compares against.
            _supplementGroups.Add(New DatosAgrupacionSuplementos() With {.Codigo = _supplementProfileCode, .Nombre = _groupName, .Suplementos = _supplements})
        End If

    End Function

#End Region

End Class
