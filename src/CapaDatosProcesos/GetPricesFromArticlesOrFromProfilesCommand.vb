' Answers "getpricearticlelist.get" with a filtered, optionally paged list of article prices.
' EjecutarProceso checks every request bound in turn and stops at the first bad one, adding a
' coded error to ErrorMessage. It then builds one SQL filter, parameter list and sort text. With a
' profile code above 0, it counts and reads the profile's article rows through registro.bejm.lnh
' and returns before the article branch. With profile 0, it does the same on the article table
' through registro.beji.lkz, keeping only active, sellable articles. Both branches set NumberItems
' to the total number of matches and map each row into PricesArticleListData field by field.
Imports System.Data.SqlClient
Imports BrabeRo.WebLink_Comandos_InOut
Imports BrabeRo.WebLink_Enums

Public Class GetPricesFromArticlesOrFromProfilesCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputGetPricesFromArticlesOrFromProfiles, wsOutputGetPricesFromArticlesOrFromProfiles)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "getpricearticlelist.get"
        End Get
    End Property

    ''' <summary>
    ''' Contendrá la respuesta a consumir
    ''' </summary>
    ''' <param name="entrada">Datos de llamada</param>
    ''' <param name="salida">Datos de respuesta
    ''' </param>
    Public Overrides Sub EjecutarProceso(ByVal entrada As wsInputGetPricesFromArticlesOrFromProfiles, ByVal salida As wsOutputGetPricesFromArticlesOrFromProfiles, ByVal sesion As CapaUtil.IBdpSocketSessionInfo)
        ' The registry supplies every data call below: a profile lookup, a count and a table fill,
        ' for profiles and for articles.
        Dim registro As ServiceRegistry = ServiceRegistry.Current()
        Dim deptoInicial As Integer = entrada.Dept1
        Dim deptoFinal As Integer = entrada.Dept2

        Dim artInicial As Long = entrada.Art1
        Dim artFinal As Long = entrada.Art2
        ' A missing description becomes an empty string, so the ToLower below never sees Nothing.
        Dim descripcion As String = If(entrada.Description, "")
        Dim tipoBusqueda As StringSearchType = entrada.DescriptionQueryType
        Dim perfilSolicitado As Integer = entrada.ProfileCode
        Dim paginaActual As Integer = entrada.ActualPage
        ' ActualPage and ItemsPerPage decide paging further down; either one at 0 or below turns
        ' paging off.
        Dim elementosPorPagina As Integer = entrada.ItemsPerPage

        ' Article codes must lie in 0..9999999999999, which allows up to 13 digits. For example,
        ' Art1 = -1 or 10000000000000 fails with the initial-range code before anything is
        ' queried.
        If artInicial < 0 OrElse artInicial > 9999999999999 Then
            ErrorMessages.AddError(salida.ErrorMessage, ErrorMessages.ErrorCode.ErroCode_PRICES_CHANGE_FORMAT_INIT_ART_RANGE, String.Format("EL ARTÍCULO INICIAL {0} ESTÁ FUERA DE RANGO", artInicial))
            Exit Sub
        End If
        ' Same check for the final article, with its own error code, so the client can tell which
        ' bound was wrong.
        If artFinal < 0 OrElse artFinal > 9999999999999 Then
            ErrorMessages.AddError(salida.ErrorMessage, ErrorMessages.ErrorCode.ErroCode_PRICES_CHANGE_FORMAT_END_ART_RANGE, String.Format("EL ARTÍCULO FINAL {0} ESTÁ FUERA DE RANGO", artFinal))
            Exit Sub
        End If

        ' Departments must lie in 0..999, checked first for the initial bound and then for the
        ' final one.
        If deptoInicial < 0 OrElse deptoInicial > 999 Then
            ErrorMessages.AddError(salida.ErrorMessage, ErrorMessages.ErrorCode.ErroCode_PRICES_CHANGE_FORMAT_INIT_DEPT_RANGE, String.Format("EL DEPARTAMENTO INICIAL {0} ESTÁ FUERA DE RANGO", deptoInicial))
            Exit Sub
        End If
        If deptoFinal < 0 OrElse deptoFinal > 999 Then
            ErrorMessages.AddError(salida.ErrorMessage, ErrorMessages.ErrorCode.ERRORCODE_PRICES_CHANGE_FORMAT_END_DEPT_RANGE, String.Format("EL DEPARTAMENTO FINAL {0} ESTÁ FUERA DE RANGO", deptoFinal))
            Exit Sub
        End If

        ' Both ranges must ascend. For example, Dept1=5 with Dept2=3 fails with translated text
        ' 20597 even when the article bounds are valid.
        If deptoFinal < deptoInicial OrElse artFinal < artInicial Then
            ErrorMessages.AddError(salida.ErrorMessage, ErrorMessages.ErrorCode.ErroCode_PRICES_CHANGE_FORMAT_MISSORDERED_RANGES, Traducs.Traducs.Traduc(20597))
            Exit Sub
        End If

        ' This relies on the enum values from None to Ends being contiguous. Any value
        ' outside that span is rejected.
        If tipoBusqueda < StringSearchType.NONE OrElse tipoBusqueda > StringSearchType.Ends Then
            ' Translated text 20760 is reported for any search type outside the accepted span.
            ErrorMessages.AddError(salida.ErrorMessage, ErrorMessages.ErrorCode.ErroCode_PRICES_CHANGFE_FORMAT_DESCRIPTION_SEARCH_TYPE, Traducs.Traducs.Traduc(20760))
            Exit Sub
        End If

        ' A profile code of 0 means no profile and selects the article table; codes 1..999 select
        ' that profile's rows.
        If perfilSolicitado < 0 OrElse perfilSolicitado > 999 Then
            ErrorMessages.AddError(salida.ErrorMessage, ErrorMessages.ErrorCode.ERRORCODE_PRICES_CHANGE_FORMAT_PROFILE_RANGE, String.Format("EL PERFIL {0} ESTÁ FUERA DE RANGO", perfilSolicitado))
            Exit Sub
        End If

        If perfilSolicitado > 0 Then
            ' A Nothing result is reported as a read error. A profile whose options allow neither
            ' delivery nor orders is reported as not existing.
            Dim opcionesPerfil As OrderOptions = registro.bejm.lnh(perfilSolicitado)
            If opcionesPerfil IsNot Nothing Then
                If opcionesPerfil.AllowDelivery = False AndAlso opcionesPerfil.AllowOrders = False Then
                    ErrorMessages.AddError(salida.ErrorMessage, ErrorMessages.ErrorCode.ErroCode_PRICES_CHANGE_FORMAT_PROFILE_NOT_EXIST, String.Format("EL PERFIL {0} NO EXISTE", perfilSolicitado))
                    Exit Sub
                End If
            Else
                ErrorMessages.AddError(salida.ErrorMessage, ErrorMessages.ErrorCode.ErroCode_PRICES_CHANGE_FORMAT_PROFILE_READ_ERROR, "ERROR REALIZANDO LA CONSULTA EN ORIGEN")
                Exit Sub
            End If
        End If


        ' Only one of these two tables is filled, depending on whether a profile was requested.
        Dim tablaArticulos As New CapaDatos.DsArticulos.ArticulosDataTable
        Dim tablaArticulosPerfil As New CapaDatos.DsArticulosPerfiles.Articulos_PerfilDataTable

        ' The text is lowercased here and the SQL lowercases Descripcion, so the match ignores
        ' case on both sides.
        descripcion = descripcion.ToLower
        ' An empty description forces NONE, so neither @Desc nor a LIKE clause is added. For
        ' example, Contains with "" lists every article in range.
        If descripcion = "" Then
            tipoBusqueda = StringSearchType.NONE
        End If
        ' The four bounds are always sent as parameters; @Desc and @PerfilSolicitado are appended
        ' only when they are used.
        Dim parametros As New List(Of SqlParameter) From {
            New SqlParameter("@DeptInI", deptoInicial),
            New SqlParameter("@DeptFin", deptoFinal),
            New SqlParameter("@ArtIni", artInicial),
            New SqlParameter("@ArtFin", artFinal)
        }

        'Tenemos que adaptar la cadena a los parámetros del perfil seleccionado
        Dim filtro As String

        'orden de la búsqueda
        Dim orden As String = "ASC"

        'Contador de elemento a partir del cual obtenemos datos: offset
        Dim desplazamiento As Integer
        Dim cantidad As Integer
        ' For example, page 3 with 20 per page gives offset (3-1)*20 = 40 and fetches the next 20
        ' rows. With page 0 the offset is negative, but the paging test further down then leaves
        ' it unused.
        desplazamiento = (paginaActual - 1) * elementosPorPagina
        'Cantidad de datos obtenidos: Fetch next
        cantidad = elementosPorPagina


        ' The parameter is added only when the description clause further down will reference it.
        If tipoBusqueda <> StringSearchType.NONE Then
            parametros.Add(New SqlParameter("@Desc", descripcion))
        End If


        Dim campoOrden As String
        ' The profile filter matches on Perfil and Cod_Articulo and has no inactive or sellable
        ' condition. The article filter below matches on Codigo and adds both of those conditions.
        If perfilSolicitado > 0 Then
            filtro = "Perfil = @PerfilSolicitado AND Cod_Depto_Venta >= @DeptIni AND Cod_Depto_Venta <= @DeptFin AND Cod_Articulo >= @ArtIni AND Cod_Articulo <= @ArtFin"
            campoOrden = "Cod_Articulo"

            parametros.Add(New SqlParameter("@PerfilSolicitado", perfilSolicitado))
        Else
            ' The key column is Codigo here, while the profile branch uses Cod_Articulo, so
            ' campoOrden follows the same choice.
            filtro = "Cod_Depto_Venta >= @DeptIni AND Cod_Depto_Venta <= @DeptFin AND Codigo >= @ArtIni AND Codigo <= @ArtFin"
            filtro &= " AND Articulo_Inactivo='False' AND Es_Vendible='True'"
            campoOrden = "Codigo"
        End If


        Dim ordenacion As String
        ' Paging applies only when both ActualPage and ItemsPerPage are above 0; otherwise every
        ' matching row is returned in key order. The OFFSET/FETCH clause is appended to the sort
        ' text, after the column and direction.
        If paginaActual > 0 AndAlso cantidad > 0 Then
            'Se realizan las paginaciones
            ordenacion = campoOrden & " " & orden & " OFFSET " & desplazamiento.ToString & " ROWS FETCH NEXT " & cantidad.ToString & " ROWS ONLY"
        Else
            ordenacion = campoOrden & " " & orden
        End If
        ' Any in-range search type other than Starts, Contains or Ends matches no Case, leaves
        ' filtroDescripcion empty and adds no description filter.
        If tipoBusqueda <> StringSearchType.NONE Then
            Dim filtroDescripcion As String = String.Empty
            Select Case tipoBusqueda
                Case StringSearchType.Starts
                    ' For example, "cafe" with Starts becomes LIKE 'cafe%', with Contains
                    ' '%cafe%', and with Ends '%cafe'. Any % or _ typed by the client keeps its
                    ' LIKE meaning.
                    filtroDescripcion = " AND LOWER(Descripcion) LIKE @Desc+'%'"
                Case StringSearchType.Contains
                    filtroDescripcion = " AND LOWER(Descripcion) LIKE '%'+@Desc+'%'"
                Case StringSearchType.Ends
                    filtroDescripcion = " AND LOWER(Descripcion) LIKE '%'+@Desc"
            End Select
            filtro += filtroDescripcion
        End If

        ' The profile branch always ends with Exit Sub, so the article queries below run only for
        ' profile 0.
        If perfilSolicitado > 0 Then

            'Obtiene el total de registros que se van a mostrar
            Dim totalPerfil As FlagData = registro.bejm.lnh(filtro, parametros)
            ' A True ConError is treated as a failed count, and NumRegistros becomes the item total.
            If totalPerfil.ConError = True Then
                ErrorMessages.AddError(salida.ErrorMessage, ErrorMessages.ErrorCode.ErroCode_PRICES_CHANGE_FORMAT_PROFILE_COUNT_ERROR, "ERROR REALIZANDO LA CONSULTA EN ORIGEN")
                Exit Sub
            Else
                ' NumberItems is the total across all pages, while the list holds at most one
                ' page. For example, 45 matches at 20 per page return 20 rows with NumberItems 45.
                salida.NumberItems = totalPerfil.NumRegistros
            End If

            ' The count and the fill share the same filter and parameters, so both see the same
            ' set of rows.
            If registro.bejm.lnh(tablaArticulosPerfil, filtro, parametros, ordenacion) = False Then
                ErrorMessages.AddError(salida.ErrorMessage, ErrorMessages.ErrorCode.ErroCode_PRICES_CHANGE_FORMAT_PROFILE_LIST_ERROR, "ERROR REALIZANDO LA CONSULTA EN ORIGEN")
                Exit Sub
            End If
            ' Select with an empty filter returns every row, sorted by Cod_Articulo ascending to
            ' match the SQL order.
            For Each filaPerfil As CapaDatos.DsArticulosPerfiles.Articulos_PerfilRow In tablaArticulosPerfil.Select("", "Cod_Articulo ASC")
                ' Dto maps to Dct, PVP to Price and Precio_Rebajas/Dto_Rebajas to the TyC fields,
                ' and the proportion indices swap places. For example, PVP2_Proporcion_5 lands in
                ' Proportion5Price2.
                salida.PricesArticleListData.Add(New ArticlePricesType With {
                    .ArtCode = CLng(filaPerfil.Cod_Articulo),
                    .ArtDescription = filaPerfil.Descripcion,
                    .Dct1 = filaPerfil.Dto1,
                    .Dct2 = filaPerfil.Dto2,
                    .Dct3 = filaPerfil.Dto3,
                    .Dct4 = filaPerfil.Dto4,
                    .Dct5 = filaPerfil.Dto5,
                    .Price1 = filaPerfil.PVP1,
                    .Price2 = filaPerfil.PVP2,
                    .Price3 = filaPerfil.PVP3,
                    .Price4 = filaPerfil.PVP4,
                    .Price5 = filaPerfil.PVP5,
                    .CombBasePrice1 = filaPerfil.Precio_Base_Combinado_1,
                    .CombBasePrice2 = filaPerfil.Precio_Base_Combinado_2,
                    .CombBasePrice3 = filaPerfil.Precio_Base_Combinado_3,
                    .CombBasePrice4 = filaPerfil.Precio_Base_Combinado_4,
                    .CombBasePrice5 = filaPerfil.Precio_Base_Combinado_5,
                    .CombAuxPrice1 = filaPerfil.Precio_Aux_Combinado_1,
                    .CombAuxPrice2 = filaPerfil.Precio_Aux_Combinado_2,
                    .CombAuxPrice3 = filaPerfil.Precio_Aux_Combinado_3,
                    .CombAuxPrice4 = filaPerfil.Precio_Aux_Combinado_4,
                    .CombAuxPrice5 = filaPerfil.Precio_Aux_Combinado_5,
                    .Proportion2Price1 = filaPerfil.PVP1_Proporcion_2,
                    .Proportion2Price2 = filaPerfil.PVP2_Proporcion_2,
                    .Proportion2Price3 = filaPerfil.PVP3_Proporcion_2,
                    .Proportion2Price4 = filaPerfil.PVP4_Proporcion_2,
                    .Proportion2Price5 = filaPerfil.PVP5_Proporcion_2,
                    .Proportion3Price1 = filaPerfil.PVP1_Proporcion_3,
                    .Proportion3Price2 = filaPerfil.PVP2_Proporcion_3,
                    .Proportion3Price3 = filaPerfil.PVP3_Proporcion_3,
                    .Proportion3Price4 = filaPerfil.PVP4_Proporcion_3,
                    .Proportion3Price5 = filaPerfil.PVP5_Proporcion_3,
                    .Proportion4Price1 = filaPerfil.PVP1_Proporcion_4,
                    .Proportion4Price2 = filaPerfil.PVP2_Proporcion_4,
                    .Proportion4Price3 = filaPerfil.PVP3_Proporcion_4,
                    .Proportion4Price4 = filaPerfil.PVP4_Proporcion_4,
                    .Proportion4Price5 = filaPerfil.PVP5_Proporcion_4,
                    .Proportion5Price1 = filaPerfil.PVP1_Proporcion_5,
                    .Proportion5Price2 = filaPerfil.PVP2_Proporcion_5,
                    .Proportion5Price3 = filaPerfil.PVP3_Proporcion_5,
                    .Proportion5Price4 = filaPerfil.PVP4_Proporcion_5,
                    .Proportion5Price5 = filaPerfil.PVP5_Proporcion_5,
                    .Proportion6Price1 = filaPerfil.PVP1_Proporcion_6,
                    .Proportion6Price2 = filaPerfil.PVP2_Proporcion_6,
                    .Proportion6Price3 = filaPerfil.PVP3_Proporcion_6,
                    .Proportion6Price4 = filaPerfil.PVP4_Proporcion_6,
                    .Proportion6Price5 = filaPerfil.PVP5_Proporcion_6,
                    .Proportion7Price1 = filaPerfil.PVP1_Proporcion_7,
                    .Proportion7Price2 = filaPerfil.PVP2_Proporcion_7,
                    .Proportion7Price3 = filaPerfil.PVP3_Proporcion_7,
                    .Proportion7Price4 = filaPerfil.PVP4_Proporcion_7,
                    .Proportion7Price5 = filaPerfil.PVP5_Proporcion_7,
                    .Proportion8Price1 = filaPerfil.PVP1_Proporcion_8,
                    .Proportion8Price2 = filaPerfil.PVP2_Proporcion_8,
                    .Proportion8Price3 = filaPerfil.PVP3_Proporcion_8,
                    .Proportion8Price4 = filaPerfil.PVP4_Proporcion_8,
                    .Proportion8Price5 = filaPerfil.PVP5_Proporcion_8,
                    .Proportion9Price1 = filaPerfil.PVP1_Proporcion_9,
                    .Proportion9Price2 = filaPerfil.PVP2_Proporcion_9,
                    .Proportion9Price3 = filaPerfil.PVP3_Proporcion_9,
                    .Proportion9Price4 = filaPerfil.PVP4_Proporcion_9,
                    .Proportion9Price5 = filaPerfil.PVP5_Proporcion_9,
                    .TyC_SalesPrice1 = filaPerfil.Precio_Rebajas_1,
                    .TyC_SalesPrice2 = filaPerfil.Precio_Rebajas_2,
                    .TyC_SalesPrice3 = filaPerfil.Precio_Rebajas_3,
                    .TyC_DtoSalesPrice1 = filaPerfil.Dto_Rebajas_1,
                    .TyC_DtoSalesPrice2 = filaPerfil.Dto_Rebajas_2,
                    .TyC_DtoSalesPrice3 = filaPerfil.Dto_Rebajas_3
                })
            Next
            ' Returning here keeps profile rows from being mixed with the article query below.
            Exit Sub
        End If


        ' Counts the matching articles for NumberItems; a ConError result stops the request with
        ' the article count error.
        Dim totalArticulos As FlagData = registro.beji.lkz(filtro, parametros)
        If totalArticulos.ConError = True Then
            ErrorMessages.AddError(salida.ErrorMessage, ErrorMessages.ErrorCode.ErroCode_PRICES_CHANGE_FORMAT_ARTICLE_COUNT_ERROR, "ERROR REALIZANDO LA CONSULTA EN ORIGEN")
            Exit Sub
        Else
            salida.NumberItems = totalArticulos.NumRegistros
        End If

        ' A False result from the fill is reported with the article list error code, and nothing
        ' is added to the list.
        If registro.beji.lkz(tablaArticulos, filtro, parametros, ordenacion) = False Then
            ErrorMessages.AddError(salida.ErrorMessage, ErrorMessages.ErrorCode.ErroCode_PRICES_CHANGE_FORMAT_ARTICLE_LIST_ERROR, "ERROR REALIZANDO LA CONSULTA EN ORIGEN")
            Exit Sub
        End If
        ' Rows are re-sorted by Codigo ascending, matching the SQL order used for paging.
        For Each filaArticulo As CapaDatos.DsArticulos.ArticulosRow In tablaArticulos.Select("", "Codigo ASC")
            ' Same field mapping as the profile branch, with ArtCode taken from Codigo instead of
            ' Cod_Articulo.
            salida.PricesArticleListData.Add(New ArticlePricesType With {
                .ArtCode = CLng(filaArticulo.Codigo),
                .ArtDescription = filaArticulo.Descripcion,
                .Dct1 = filaArticulo.Dto1,
                .Dct2 = filaArticulo.Dto2,
                .Dct3 = filaArticulo.Dto3,
                .Dct4 = filaArticulo.Dto4,
                .Dct5 = filaArticulo.Dto5,
                .Price1 = filaArticulo.PVP1,
                .Price2 = filaArticulo.PVP2,
                .Price3 = filaArticulo.PVP3,
                .Price4 = filaArticulo.PVP4,
                .Price5 = filaArticulo.PVP5,
                .CombBasePrice1 = filaArticulo.Precio_Base_Combinado_1,
                .CombBasePrice2 = filaArticulo.Precio_Base_Combinado_2,
                .CombBasePrice3 = filaArticulo.Precio_Base_Combinado_3,
                .CombBasePrice4 = filaArticulo.Precio_Base_Combinado_4,
                .CombBasePrice5 = filaArticulo.Precio_Base_Combinado_5,
                .CombAuxPrice1 = filaArticulo.Precio_Aux_Combinado_1,
                .CombAuxPrice2 = filaArticulo.Precio_Aux_Combinado_2,
                .CombAuxPrice3 = filaArticulo.Precio_Aux_Combinado_3,
                .CombAuxPrice4 = filaArticulo.Precio_Aux_Combinado_4,
                .CombAuxPrice5 = filaArticulo.Precio_Aux_Combinado_5,
                .Proportion2Price1 = filaArticulo.PVP1_Proporcion_2,
                .Proportion2Price2 = filaArticulo.PVP2_Proporcion_2,
                .Proportion2Price3 = filaArticulo.PVP3_Proporcion_2,
                .Proportion2Price4 = filaArticulo.PVP4_Proporcion_2,
                .Proportion2Price5 = filaArticulo.PVP5_Proporcion_2,
                .Proportion3Price1 = filaArticulo.PVP1_Proporcion_3,
                .Proportion3Price2 = filaArticulo.PVP2_Proporcion_3,
                .Proportion3Price3 = filaArticulo.PVP3_Proporcion_3,
                .Proportion3Price4 = filaArticulo.PVP4_Proporcion_3,
                .Proportion3Price5 = filaArticulo.PVP5_Proporcion_3,
                .Proportion4Price1 = filaArticulo.PVP1_Proporcion_4,
                .Proportion4Price2 = filaArticulo.PVP2_Proporcion_4,
                .Proportion4Price3 = filaArticulo.PVP3_Proporcion_4,
                .Proportion4Price4 = filaArticulo.PVP4_Proporcion_4,
                .Proportion4Price5 = filaArticulo.PVP5_Proporcion_4,
                .Proportion5Price1 = filaArticulo.PVP1_Proporcion_5,
                .Proportion5Price2 = filaArticulo.PVP2_Proporcion_5,
                .Proportion5Price3 = filaArticulo.PVP3_Proporcion_5,
                .Proportion5Price4 = filaArticulo.PVP4_Proporcion_5,
                .Proportion5Price5 = filaArticulo.PVP5_Proporcion_5,
                .Proportion6Price1 = filaArticulo.PVP1_Proporcion_6,
                .Proportion6Price2 = filaArticulo.PVP2_Proporcion_6,
                .Proportion6Price3 = filaArticulo.PVP3_Proporcion_6,
                .Proportion6Price4 = filaArticulo.PVP4_Proporcion_6,
                .Proportion6Price5 = filaArticulo.PVP5_Proporcion_6,
                .Proportion7Price1 = filaArticulo.PVP1_Proporcion_7,
                .Proportion7Price2 = filaArticulo.PVP2_Proporcion_7,
                .Proportion7Price3 = filaArticulo.PVP3_Proporcion_7,
                .Proportion7Price4 = filaArticulo.PVP4_Proporcion_7,
                .Proportion7Price5 = filaArticulo.PVP5_Proporcion_7,
                .Proportion8Price1 = filaArticulo.PVP1_Proporcion_8,
                .Proportion8Price2 = filaArticulo.PVP2_Proporcion_8,
                .Proportion8Price3 = filaArticulo.PVP3_Proporcion_8,
                .Proportion8Price4 = filaArticulo.PVP4_Proporcion_8,
                .Proportion8Price5 = filaArticulo.PVP5_Proporcion_8,
                .Proportion9Price1 = filaArticulo.PVP1_Proporcion_9,
                .Proportion9Price2 = filaArticulo.PVP2_Proporcion_9,
                .Proportion9Price3 = filaArticulo.PVP3_Proporcion_9,
                .Proportion9Price4 = filaArticulo.PVP4_Proporcion_9,
                .Proportion9Price5 = filaArticulo.PVP5_Proporcion_9,
                .TyC_SalesPrice1 = filaArticulo.Precio_Rebajas_1,
                .TyC_SalesPrice2 = filaArticulo.Precio_Rebajas_2,
                .TyC_SalesPrice3 = filaArticulo.Precio_Rebajas_3,
                .TyC_DtoSalesPrice1 = filaArticulo.Dto_Rebajas_1,
                .TyC_DtoSalesPrice2 = filaArticulo.Dto_Rebajas_2,
                .TyC_DtoSalesPrice3 = filaArticulo.Dto_Rebajas_3
            })
        Next

    End Sub

    ''' <summary>
    ''' Builds the output carrying only sError as ErrorMessage.
    ''' </summary>
    Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputGetPricesFromArticlesOrFromProfiles
        Return New wsOutputGetPricesFromArticlesOrFromProfiles With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub

End Class
