' Validates and stores price changes for the articles of one profile, and searches a profile's
' articles to map them into the web-link export types. ValidateArticlePrices range-checks each
' input item and records the result on a log line. It then loads the profile rows for the items
' that passed, copies the new values onto them and saves them in one call. SearchProfileArticles
' checks its ranges and the profile, then builds a WHERE text. It calls ObtenerRutinaFiltroPerfil
' to count the matches and ObtenerSuministros_Perfil to fetch them, and that order is required
' because both read the derived-table text kept in textoAuxiliar. FillArticleFromRow repeats the
' search's row mapping for a single row.
Imports CapaDatos

''' <summary>
''' Llanera y Teclados: Clase con métodos extra para los web links
''' </summary>
Partial Public Class ProfileArticleService

    ''' <summary>
    ''' Loads the profile rows with FillTable and saves them with DatosTrans in
    ''' ValidateArticlePrices. A False fill and a non-empty MensajeError from the save are both
    ''' reported as database errors.
    ''' </summary>
    Private clsData As SessionContext
    ''' <summary>
    ''' Gives the table name that ValidateArticlePrices queries for the profile-article rows, looked
    ''' up through the Articulos_Perfil table type.
    ''' </summary>
    Private clsTab As PriceRules
    ''' <summary>
    ''' Turns the requested sort field and direction into SQL text. SearchProfileArticles uses that
    ''' text both in the ORDER BY of the fetch and again for the in-memory sort of the fetched rows.
    ''' </summary>
    Private clsOrden As SortClauseBuilder
    ''' <summary>
    ''' Supplies the base search filter. Its CustomerInfo result carries the WHERE text in City, and
    ''' SearchProfileArticles extends that text and writes it back before counting and fetching.
    ''' </summary>
    Private clsPer As CustomerData
    ''' <summary>
    ''' Loads the tax types table that SearchProfileArticles uses to turn each article's sale tax
    ''' code into a percentage.
    ''' </summary>
    Private clsVenta As DocumentTemplate
    ''' <summary>
    ''' Shared state between two private methods: ObtenerRutinaFiltroPerfil writes the derived-table
    ''' text here and ObtenerSuministros_Perfil reads it. On one instance, the fetch therefore uses
    ''' whatever table text the last count call left.
    ''' </summary>
    Private textoAuxiliar As String

#Region "Métodos Públicos"

    ''' <summary>
    ''' Llanera y Teclados: Devuelve un listado de precios de artículos pertenecientes a una lista de suministros, 
    ''' cuyo precio se va a modificar para un perfil determinado
    ''' </summary>
    ''' <param name="lista_suministros">Listado de suministros con sus respectivos precios modificados (SOLO 1 PRECIO POR SUMINISTRO PUEDE MODIFICARSE)</param>
    ''' <param name="IdPerfil">Perfil a modificar. Perfil 0 no definido</param>
    ''' <returns>Devuelve un SalesTree</returns>
    Public Function ValidateArticlePrices(ByVal lista_suministros As List(Of BrabeRo.WebLink_Comandos_InOut.ArticlePricesType), ByVal IdPerfil As Integer) As SalesTree
        ' Works in two passes. The first range-checks every item and gives it a log line at its
        ' input position. The second copies onto the loaded rows only the items whose log line
        ' holds Sin_Errores. The log list goes back with the result on success and on partial
        ' failure. It is not returned when the input is missing, the profile is out of range, or
        ' the database fails.
        Dim resultado As SalesTree
        ' One SalesLine per input item, in the same order as lista_suministros. The second pass
        ' reads this list by position, so both loops must walk the input in the same order and
        ' each item must add exactly one line.
        Dim lista_logs As List(Of SalesTree.SalesLine)

        'Validar parámetros de entrada
        If lista_suministros Is Nothing OrElse lista_suministros.Count < 1 Then
            ' A null or empty list is rejected before any database access, and no log list is
            ' returned with the result.
            resultado = New SalesTree(SalesTree.SalesKind.Datos_obligatorios_faltantes)
            Return (resultado)
        ElseIf IdPerfil < 1 OrElse IdPerfil > 999 Then
            ' Profile codes are accepted only from 1 to 999, so 0 and 1000 both fail here.
            ' SearchProfileArticles also admits profile 0.
            resultado = New SalesTree(SalesTree.SalesKind.Rango_numerico_invalido)
            Return (resultado)
        End If

        'Validar Parámetros
        lista_logs = New List(Of SalesTree.SalesLine)
        ' Set to True when any item fails a check. Valid items are still processed, but the flag
        ' turns the final result into Algunos_suministros_han_causado_errores even when the save
        ' succeeds.
        Dim errores_parametros As Boolean = False
        ' The item's position in the input, stored on its log line. It is reset to 0 before the
        ' second loop and reused there to pair each item with its own log line.
        Dim idx As Integer = 0
        For Each suministro As BrabeRo.WebLink_Comandos_InOut.ArticlePricesType In lista_suministros
            ' The log line carries the article code and the input position. Codes are not required
            ' to be unique, so two items with the same code get two separate lines.
            Dim entrada_log As New SalesTree.SalesLine(suministro.ArtCode, idx)

            ' Per-item flag. Every check below runs whatever the earlier checks found, so an item
            ' with a bad Price2 and a bad Dct4 collects both statuses instead of stopping at the
            ' first.
            Dim errores_suministro As Boolean = False
            With suministro
                'Código de Artículo Válido
                If .ArtCode < 0 OrElse .ArtCode > 9999999999999 Then
                    ' The code range allows up to 13 digits: 9999999999999 passes, while
                    ' 10000000000000 and any negative code add Codigo_Articulo_Invalido.
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Codigo_Articulo_Invalido)
                End If

                'PVP1
                If .Price1 < 0 OrElse .Price1 > 999999999.99 Then
                    ' Prices must lie between 0 and 999999999.99 inclusive. For example, 12.5
                    ' passes, while -0.01 and 1000000000 both add Precio_1_Invalido. Prices 2 to 5
                    ' below use the same limits.
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_1_Invalido)
                End If

                'PVP2
                If .Price2 < 0 OrElse .Price2 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_2_Invalido)
                End If

                'PVP3
                If .Price3 < 0 OrElse .Price3 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_3_Invalido)
                End If

                'PVP4
                If .Price4 < 0 OrElse .Price4 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_4_Invalido)
                End If

                'PVP5
                If .Price5 < 0 OrElse .Price5 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_5_Invalido)
                End If

                'DTO1
                If .Dct1 < 0 OrElse .Dct1 > 99.99 Then
                    ' Discounts use a narrower range, 0 to 99.99, so a value of 100 is rejected
                    ' while 99.99 is accepted. Dct2 to Dct5 follow the same rule.
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Dto_Precio_1_Invalido)
                End If

                'DTO2
                If .Dct2 < 0 OrElse .Dct2 > 99.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Dto_Precio_2_invalido)
                End If

                'DTO3
                If .Dct3 < 0 OrElse .Dct3 > 99.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Dto_Precio_3_Invalido)
                End If

                'DTO4
                If .Dct4 < 0 OrElse .Dct4 > 99.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Dto_Precio_4_Invalido)
                End If

                'DTO5
                If .Dct5 < 0 OrElse .Dct5 > 99.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Dto_Precio_5_Invalido)
                End If

                'COMB_PVP_BASE_1
                If .CombBasePrice1 < 0 OrElse .CombBasePrice1 > 999999999.99 Then
                    ' The five combined base prices use the general price range of 0 to
                    ' 999999999.99, each with its own status value.
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_Base_Combinado_1_Invalido)
                End If

                'COMB_PVP_BASE_2
                If .CombBasePrice2 < 0 OrElse .CombBasePrice2 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_Base_Combinado_2_Invalido)
                End If

                'COMB_PVP_BASE_3
                If .CombBasePrice3 < 0 OrElse .CombBasePrice3 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_Base_Combinado_3_Invalido)
                End If

                'COMB_PVP_BASE_4
                If .CombBasePrice4 < 0 OrElse .CombBasePrice4 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_Base_Combinado_4_Invalido)
                End If

                'COMB_PVP_BASE_5
                If .CombBasePrice5 < 0 OrElse .CombBasePrice5 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_Base_Combinado_5_Invalido)
                End If

                'COMB_PVP_AUX_1
                If .CombAuxPrice1 < 0 OrElse .CombAuxPrice1 > 999999999.99 Then
                    ' The five combined auxiliary prices are checked the same way, against the
                    ' general price range, each with its own status.
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_Aux_Combinado_1_Invalido)
                End If

                'COMB_PVP_AUX_2
                If .CombAuxPrice2 < 0 OrElse .CombAuxPrice2 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_Aux_Combinado_2_Invalido)
                End If

                'COMB_PVP_AUX_3
                If .CombAuxPrice3 < 0 OrElse .CombAuxPrice3 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_Aux_Combinado_3_Invalido)
                End If

                'COMB_PVP_AUX_4
                If .CombAuxPrice4 < 0 OrElse .CombAuxPrice4 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_Aux_Combinado_4_Invalido)
                End If

                'COMB_PVP_AUX_5
                If .CombAuxPrice5 < 0 OrElse .CombAuxPrice5 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_Aux_Combinado_5_Invalido)
                End If

                'PVP1_PROP_2
                If .Proportion2Price1 < 0 OrElse .Proportion2Price1 > 999999999.99 Then
                    ' Proportions 2 to 9 each carry five prices, which gives 40 checks with 40
                    ' distinct status values, so a caller can tell exactly which proportion and
                    ' price failed.
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_1_Proporcion_2_Invalido)
                End If

                'PVP2_PROP_2
                If .Proportion2Price2 < 0 OrElse .Proportion2Price2 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_2_Proporcion_2_Invalido)
                End If

                'PVP3_PROP_2
                If .Proportion2Price3 < 0 OrElse .Proportion2Price3 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_3_Proporcion_2_Invalido)
                End If

                'PVP4_PROP_2
                If .Proportion2Price4 < 0 OrElse .Proportion2Price4 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_4_Proporcion_2_Invalido)
                End If

                'PVP5_PROP_2
                If .Proportion2Price5 < 0 OrElse .Proportion2Price5 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_5_Proporcion_2_Invalido)
                End If

                'PVP1_PROP_3
                If .Proportion3Price1 < 0 OrElse .Proportion3Price1 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_1_Proporcion_3_Invalido)
                End If

                'PVP2_PROP_3
                If .Proportion3Price2 < 0 OrElse .Proportion3Price2 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_2_Proporcion_3_Invalido)
                End If

                'PVP3_PROP_3
                If .Proportion3Price3 < 0 OrElse .Proportion3Price3 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_3_Proporcion_3_Invalido)
                End If

                'PVP4_PROP_3
                If .Proportion3Price4 < 0 OrElse .Proportion3Price4 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_4_Proporcion_3_Invalido)
                End If

                'PVP5_PROP_3
                If .Proportion3Price5 < 0 OrElse .Proportion3Price5 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_5_Proporcion_3_Invalido)
                End If
                'PVP1_PROP_4
                If .Proportion4Price1 < 0 OrElse .Proportion4Price1 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_1_Proporcion_4_Invalido)
                End If

                'PVP2_PROP_4
                If .Proportion4Price2 < 0 OrElse .Proportion4Price2 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_2_Proporcion_4_Invalido)
                End If

                'PVP3_PROP_4
                If .Proportion4Price3 < 0 OrElse .Proportion4Price3 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_3_Proporcion_4_Invalido)
                End If

                'PVP4_PROP_4
                If .Proportion4Price4 < 0 OrElse .Proportion4Price4 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_4_Proporcion_4_Invalido)
                End If

                'PVP5_PROP_4
                If .Proportion4Price5 < 0 OrElse .Proportion4Price5 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_5_Proporcion_4_Invalido)
                End If

                'PVP1_PROP_5
                If .Proportion5Price1 < 0 OrElse .Proportion5Price1 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_1_Proporcion_5_Invalido)
                End If

                'PVP2_PROP_5
                If .Proportion5Price2 < 0 OrElse .Proportion5Price2 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_2_Proporcion_5_Invalido)
                End If

                'PVP3_PROP_5
                If .Proportion5Price3 < 0 OrElse .Proportion5Price3 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_3_Proporcion_5_Invalido)
                End If

                'PVP4_PROP_5
                If .Proportion5Price4 < 0 OrElse .Proportion5Price4 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_4_Proporcion_5_Invalido)
                End If

                'PVP5_PROP_5
                If .Proportion5Price5 < 0 OrElse .Proportion5Price5 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_5_Proporcion_5_Invalido)
                End If
                'PVP1_PROP_6
                If .Proportion6Price1 < 0 OrElse .Proportion6Price1 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_1_Proporcion_6_Invalido)
                End If

                'PVP2_PROP_6
                If .Proportion6Price2 < 0 OrElse .Proportion6Price2 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_2_Proporcion_6_Invalido)
                End If

                'PVP3_PROP_6
                If .Proportion6Price3 < 0 OrElse .Proportion6Price3 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_3_Proporcion_6_Invalido)
                End If

                'PVP4_PROP_6
                If .Proportion6Price4 < 0 OrElse .Proportion6Price4 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_4_Proporcion_6_Invalido)
                End If

                'PVP5_PROP_6
                If .Proportion6Price5 < 0 OrElse .Proportion6Price5 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_5_Proporcion_6_Invalido)
                End If
                'PVP1_PROP_7
                If .Proportion7Price1 < 0 OrElse .Proportion7Price1 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_1_Proporcion_7_Invalido)
                End If

                'PVP2_PROP_7
                If .Proportion7Price2 < 0 OrElse .Proportion7Price2 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_2_Proporcion_7_Invalido)
                End If

                'PVP3_PROP_7
                If .Proportion7Price3 < 0 OrElse .Proportion7Price3 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_3_Proporcion_7_Invalido)
                End If

                'PVP4_PROP_7
                If .Proportion7Price4 < 0 OrElse .Proportion7Price4 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_4_Proporcion_7_Invalido)
                End If

                'PVP5_PROP_7
                If .Proportion7Price5 < 0 OrElse .Proportion7Price5 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_5_Proporcion_7_Invalido)
                End If
                'PVP1_PROP_8
                If .Proportion8Price1 < 0 OrElse .Proportion8Price1 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_1_Proporcion_8_Invalido)
                End If

                'PVP2_PROP_8
                If .Proportion8Price2 < 0 OrElse .Proportion8Price2 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_2_Proporcion_8_Invalido)
                End If

                'PVP3_PROP_8
                If .Proportion8Price3 < 0 OrElse .Proportion8Price3 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_3_Proporcion_8_Invalido)
                End If

                'PVP4_PROP_8
                If .Proportion8Price4 < 0 OrElse .Proportion8Price4 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_4_Proporcion_8_Invalido)
                End If

                'PVP5_PROP_8
                If .Proportion8Price5 < 0 OrElse .Proportion8Price5 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_5_Proporcion_8_Invalido)
                End If
                'PVP1_PROP_9
                If .Proportion9Price1 < 0 OrElse .Proportion9Price1 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_1_Proporcion_9_Invalido)
                End If

                'PVP2_PROP_9
                If .Proportion9Price2 < 0 OrElse .Proportion9Price2 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_2_Proporcion_9_Invalido)
                End If

                'PVP3_PROP_9
                If .Proportion9Price3 < 0 OrElse .Proportion9Price3 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_3_Proporcion_9_Invalido)
                End If

                'PVP4_PROP_9
                If .Proportion9Price4 < 0 OrElse .Proportion9Price4 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_4_Proporcion_9_Invalido)
                End If

                'PVP5_PROP_9
                If .Proportion9Price5 < 0 OrElse .Proportion9Price5 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_5_Proporcion_9_Invalido)
                End If

                'TyC_VENTA_PVP1
                If .TyC_SalesPrice1 < 0 OrElse .TyC_SalesPrice1 > 999999999.99 Then
                    ' The three sale prices of the TyC block use the general price range.
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_Rebajas_1_Invalido)
                End If

                'TyC_VENTA_PVP2
                If .TyC_SalesPrice2 < 0 OrElse .TyC_SalesPrice2 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_Rebajas_2_Invalido)
                End If

                'TyC_VENTA_PVP3
                If .TyC_SalesPrice3 < 0 OrElse .TyC_SalesPrice3 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Precio_Rebajas_3_Invalido)
                End If

                'TyC_VENTA_DTO1
                If .TyC_DtoSalesPrice1 < 0 OrElse .TyC_DtoSalesPrice1 > 999999999.99 Then
                    ' The three TyC discounts are checked against the price range of up to
                    ' 999999999.99, not the 0 to 99.99 range used for Dct1 to Dct5. A value such
                    ' as 150 therefore passes here.
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Dto_Rebajas_1_Invalido)
                End If

                'TyC_VENTA_DTO2
                If .TyC_DtoSalesPrice2 < 0 OrElse .TyC_DtoSalesPrice2 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Dto_Rebajas_2_Invalido)
                End If

                'TyC_VENTA_DTO3
                If .TyC_DtoSalesPrice3 < 0 OrElse .TyC_DtoSalesPrice3 > 999999999.99 Then
                    errores_suministro = True
                    entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Dto_Rebajas_3_Invalido)
                End If
            End With

            If errores_suministro = False Then
                ' Sin_Errores is added only to lines without field errors. Later code tests
                ' validity with Contains(Sin_Errores) rather than by checking for an empty status
                ' list.
                entrada_log.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Sin_Errores)
            Else
                ' Any failing item marks the whole call as partially failed. Its line keeps only
                ' the field statuses it collected.
                errores_parametros = True
            End If

            ' The line is added whether the item passed or not, so the list stays the same length
            ' as the input.
            lista_logs.Add(entrada_log)
            ' idx advances once per item, which keeps the stored positions equal to the input
            ' indexes 0, 1, 2 and so on.
            idx += 1
        Next

        'Actualizar datos en DB
        Dim tablaPerfiles As String = Me.clsTab.NombreTabla(LantaZa.WebLink_Enums.WebLinkTableType.Articulos_Perfil)
        ' The {0} placeholder is later replaced by the comma-joined list of valid codes. The
        ' profile code goes in as the @CodigoPerfil SQL parameter.
        Dim filtro As String = "Perfil = @CodigoPerfil AND Cod_Articulo IN ({0})"
        Dim separador As String = ","
        ' Codes come from the lines that passed, in input order. A code repeated by several valid
        ' items appears several times in the IN list, and SQL still returns its row only once.
        Dim codigos_validos As String() = (From s In lista_logs Where s.ListaErrores.Contains(SalesTree.SalesLine.LineStatus.Sin_Errores) Select codigo = s.CodigoElemento.ToString()).ToArray()
        If codigos_validos.Length = 0 Then
            ' When no item passed, no query runs at all. The result reports the errors and carries
            ' the full log list so the caller can see why each item failed.
            Return New SalesTree(SalesTree.SalesKind.Algunos_suministros_han_causado_errores, lista_logs)
        End If
        ' Example: valid codes 101 and 205 give the filter "Perfil = @CodigoPerfil AND
        ' Cod_Articulo IN (101,205)".
        filtro = String.Format(filtro, String.Join(separador, codigos_validos))
        Dim parametros As New List(Of SqlClient.SqlParameter)
        ' The profile code travels as a SQL parameter instead of being formatted into the filter
        ' text.
        parametros.Add(New SqlClient.SqlParameter("@CodigoPerfil", IdPerfil))

        ' This typed table receives the matching rows; its rows are edited in place and later
        ' handed to DatosTrans to be saved.
        Dim tablaPerfilesEntity As New DsArticulosPerfiles.Articulos_PerfilDataTable
        ' Loads all columns of the matching rows. A False return is reported as
        ' Error_en_base_de_datos, and the log list is dropped from the result.
        If Me.clsData.FillTable(tablaPerfilesEntity, "*", tablaPerfiles, filtro, parametros, "", False, True, "") = False Then
            Return New SalesTree(SalesTree.SalesKind.Error_en_base_de_datos)
        End If

        ' This loop walks every input item, valid or not. Items that failed validation are never
        ' written: they are skipped by their own log line, even when a valid item with the same
        ' code loaded a row, and keep their own field errors on their log
        ' line.
        idx = 0
        For Each suministro As BrabeRo.WebLink_Comandos_InOut.ArticlePricesType In lista_suministros
            Dim eRow_perfil As DsArticulosPerfiles.Articulos_PerfilRow = Nothing
            ' Validity is read from the log line at the same position. idx is advanced before the
            ' Continue For, so skipped items keep later items aligned with their own lines.
            Dim suministro_valido As Boolean = lista_logs(idx).ListaErrores.Contains(SalesTree.SalesLine.LineStatus.Sin_Errores)
            idx += 1
            If Not suministro_valido Then Continue For

            ' Linear scan over all loaded rows for the first one with the item's code. With n
            ' valid items and m rows this costs up to n×m comparisons.
            For Each row As DsArticulosPerfiles.Articulos_PerfilRow In tablaPerfilesEntity.Select
                If row.Cod_Articulo = suministro.ArtCode Then
                    'Debería estar SOLO UNO
                    eRow_perfil = row
                    ' The first match is taken. Any further rows with the same code in this
                    ' profile are left unchanged.
                    Exit For
                End If
            Next

            ' No row means the article does not exist in this profile.
            If eRow_perfil Is Nothing Then
                ' The log line is found by article code, not by idx. When codes repeat, Find
                ' returns the first line with that code, and that line is relabelled only if it
                ' still holds Sin_Errores.
                Dim log_idx As SalesTree.SalesLine = lista_logs.Find(Function(l) l.CodigoElemento = suministro.ArtCode)
                If log_idx.ListaErrores.Contains(SalesTree.SalesLine.LineStatus.Sin_Errores) Then
                    ' Clear and then Add leave Articulo_no_existente as the only status, so this
                    ' code no longer counts as valid. errores_parametros is not set here, so if
                    ' every other item succeeds the overall result is Sin_error while this line
                    ' reports Articulo_no_existente.
                    log_idx.ListaErrores.Clear()
                    log_idx.ListaErrores.Add(SalesTree.SalesLine.LineStatus.Articulo_no_existente)
                End If

                ' The item is skipped, and nothing is written for it.
                Continue For 'No existe el artículo en la base de datos
            End If

            'Precios principales
            eRow_perfil.PVP1 = suministro.Price1
            eRow_perfil.PVP2 = suministro.Price2
            eRow_perfil.PVP3 = suministro.Price3
            eRow_perfil.PVP4 = suministro.Price4
            eRow_perfil.PVP5 = suministro.Price5

            ' The five discounts are written in the same order as the prices, field by field with
            ' matching suffixes.
            eRow_perfil.Dto1 = suministro.Dct1
            eRow_perfil.Dto2 = suministro.Dct2
            eRow_perfil.Dto3 = suministro.Dct3
            eRow_perfil.Dto4 = suministro.Dct4
            eRow_perfil.Dto5 = suministro.Dct5

            'Combinados
            eRow_perfil.Precio_Base_Combinado_1 = suministro.CombBasePrice1
            eRow_perfil.Precio_Base_Combinado_2 = suministro.CombBasePrice2
            eRow_perfil.Precio_Base_Combinado_3 = suministro.CombBasePrice3
            eRow_perfil.Precio_Base_Combinado_4 = suministro.CombBasePrice4
            eRow_perfil.Precio_Base_Combinado_5 = suministro.CombBasePrice5

            eRow_perfil.Precio_Aux_Combinado_1 = suministro.CombAuxPrice1
            eRow_perfil.Precio_Aux_Combinado_2 = suministro.CombAuxPrice2
            eRow_perfil.Precio_Aux_Combinado_3 = suministro.CombAuxPrice3
            eRow_perfil.Precio_Aux_Combinado_4 = suministro.CombAuxPrice4
            eRow_perfil.Precio_Aux_Combinado_5 = suministro.CombAuxPrice5

            'Proporciones
            eRow_perfil.PVP1_Proporcion_2 = suministro.Proportion2Price1
            eRow_perfil.PVP2_Proporcion_2 = suministro.Proportion2Price2
            eRow_perfil.PVP3_Proporcion_2 = suministro.Proportion2Price3
            eRow_perfil.PVP4_Proporcion_2 = suministro.Proportion2Price4
            eRow_perfil.PVP5_Proporcion_2 = suministro.Proportion2Price5

            eRow_perfil.PVP1_Proporcion_3 = suministro.Proportion3Price1
            eRow_perfil.PVP2_Proporcion_3 = suministro.Proportion3Price2
            eRow_perfil.PVP3_Proporcion_3 = suministro.Proportion3Price3
            eRow_perfil.PVP4_Proporcion_3 = suministro.Proportion3Price4
            eRow_perfil.PVP5_Proporcion_3 = suministro.Proportion3Price5
            eRow_perfil.PVP1_Proporcion_4 = suministro.Proportion4Price1
            eRow_perfil.PVP2_Proporcion_4 = suministro.Proportion4Price2
            eRow_perfil.PVP3_Proporcion_4 = suministro.Proportion4Price3
            eRow_perfil.PVP4_Proporcion_4 = suministro.Proportion4Price4
            eRow_perfil.PVP5_Proporcion_4 = suministro.Proportion4Price5

            eRow_perfil.PVP1_Proporcion_5 = suministro.Proportion5Price1
            eRow_perfil.PVP2_Proporcion_5 = suministro.Proportion5Price2
            eRow_perfil.PVP3_Proporcion_5 = suministro.Proportion5Price3
            eRow_perfil.PVP4_Proporcion_5 = suministro.Proportion5Price4
            eRow_perfil.PVP5_Proporcion_5 = suministro.Proportion5Price5
            eRow_perfil.PVP1_Proporcion_6 = suministro.Proportion6Price1
            eRow_perfil.PVP2_Proporcion_6 = suministro.Proportion6Price2
            eRow_perfil.PVP3_Proporcion_6 = suministro.Proportion6Price3
            eRow_perfil.PVP4_Proporcion_6 = suministro.Proportion6Price4
            eRow_perfil.PVP5_Proporcion_6 = suministro.Proportion6Price5

            eRow_perfil.PVP1_Proporcion_7 = suministro.Proportion7Price1
            eRow_perfil.PVP2_Proporcion_7 = suministro.Proportion7Price2
            eRow_perfil.PVP3_Proporcion_7 = suministro.Proportion7Price3
            eRow_perfil.PVP4_Proporcion_7 = suministro.Proportion7Price4
            eRow_perfil.PVP5_Proporcion_7 = suministro.Proportion7Price5
            eRow_perfil.PVP1_Proporcion_8 = suministro.Proportion8Price1
            eRow_perfil.PVP2_Proporcion_8 = suministro.Proportion8Price2
            eRow_perfil.PVP3_Proporcion_8 = suministro.Proportion8Price3
            eRow_perfil.PVP4_Proporcion_8 = suministro.Proportion8Price4
            eRow_perfil.PVP5_Proporcion_8 = suministro.Proportion8Price5

            eRow_perfil.PVP1_Proporcion_9 = suministro.Proportion9Price1
            eRow_perfil.PVP2_Proporcion_9 = suministro.Proportion9Price2
            eRow_perfil.PVP3_Proporcion_9 = suministro.Proportion9Price3
            eRow_perfil.PVP4_Proporcion_9 = suministro.Proportion9Price4
            eRow_perfil.PVP5_Proporcion_9 = suministro.Proportion9Price5

            'TyC Venta
            eRow_perfil.Precio_Rebajas_1 = suministro.TyC_SalesPrice1
            eRow_perfil.Precio_Rebajas_2 = suministro.TyC_SalesPrice2
            eRow_perfil.Precio_Rebajas_3 = suministro.TyC_SalesPrice3

            eRow_perfil.Dto_Rebajas_1 = suministro.TyC_DtoSalesPrice1
            eRow_perfil.Dto_Rebajas_2 = suministro.TyC_DtoSalesPrice2
            eRow_perfil.Dto_Rebajas_3 = suministro.TyC_DtoSalesPrice3
        Next

        ' DatosTrans receives the whole table, holding only the rows loaded for the valid codes.
        ' An empty or null MensajeError counts as a successful save.
        If String.IsNullOrEmpty(Me.clsData.DatosTrans(tablaPerfilesEntity).MensajeError) Then
            If errores_parametros = False Then
                ' Every item passed validation and the save succeeded.
                Return New SalesTree(SalesTree.SalesKind.Sin_error, lista_logs)
            Else
                ' The save succeeded, but at least one item failed a range check. The log list
                ' shows which items failed and why.
                Return New SalesTree(SalesTree.SalesKind.Algunos_suministros_han_causado_errores, lista_logs)
            End If
        Else
            ' A save error hides all per-item logs from the caller.
            Return New SalesTree(SalesTree.SalesKind.Error_en_base_de_datos)
        End If
    End Function

    ''' <summary>
    ''' Llanera y Teclados: Devuelve un filtrado de suministros de perfil. Si se omiten rangos, se interpretan como los extremos
    ''' Si no se especifica nada en la cadena de búsqueda, se ignora ésta.
    ''' </summary>
    ''' <param name="idPerfil">Código de perfil a usar</param>
    ''' <param name="deptIni">Búsqueda de suministros. Departamento inicial</param>
    ''' <param name="deptFin">Búsqueda de suministros. Departamento final</param>
    ''' <param name="artIni">Búsqueda de suministros. Artículo inicial</param>
    ''' <param name="artFin">Búsqueda de suministros. Artículo final</param>
    ''' <param name="textoBusqueda">Búsqueda de suministros. Cadena de texto a buscar</param>
    ''' <param name="tipoBusqueda">Búsqueda de suministros. Tipo de búsqueda a realizar</param>
    ''' <param name="esVendible">Búsqueda de suministros. ¿Será vendible o no?</param>
    ''' <param name="numPagina">Página de resultados a seleccionar. Si no es válida, se usan todos los resultados. Comprendido entre 1 y maxint32</param>
    ''' <param name="numRegistros">Número de registros a mostrar. Si no es válido, se usan todos los resultados.</param>
    ''' <param name="campoOrden">Campo por el que ordenar resultados.</param>
    ''' <param name="tipoOrden">Orden ascendente o descendente</param>
    ''' <returns>Devuelve un ArticlesProfileSet</returns>
    Public Function SearchProfileArticles(ByVal idPerfil As Integer, ByVal deptIni As Integer, ByVal deptFin As Integer, ByVal artIni As Long, ByVal artFin As Long, ByVal textoBusqueda As String, ByVal tipoBusqueda As BrabeRo.WebLink_Enums.StringSearchType, ByVal esVendible As BrabeRo.WebLink_Enums.BooleanFilter, ByVal numPagina As Integer, ByVal numRegistros As Integer, ByVal campoOrden As BrabeRo.WebLink_Enums.ArticleField, ByVal tipoOrden As BrabeRo.WebLink_Enums.OrderType, ByVal idTipoActAduanas As Integer, ByVal MostrarOpcionistas As Boolean, ByVal MostrarTecladoManual As Boolean, tipoPrecio As BrabeRo.WebLink_Enums.ArticlePriceType, ByVal FechaTyC As Date) As ArticlesProfileSet

        ' Collects the mapped articles of the current page in the order of the in-memory sort
        ' below.
        Dim lista_articulos As New List(Of LantaZa.WebLink_ComandosEncriptados_InOut.InternalProfileArticlesDataType)
        ' Total number of matching rows before paging, taken from the count query, so the caller
        ' can work out the number of pages. For example, 53 matches at 20 per page give pages 1 to
        ' 3.
        Dim numRegTotales As Integer = 0
        ' Alias given to the derived table in ObtenerRutinaFiltroPerfil. The filter texts below
        ' qualify their columns with SeleccionArticulosPerfil, so this name and those texts must
        ' agree.
        Dim nombreRutinaSQL As String = "SeleccionArticulosPerfil" 'Usamos una tabla creada ex-profeso

        'Validaciones (en orden de tipo de perfiles)
        If idPerfil < 0 OrElse idPerfil > 999 Then
            ' Profile codes from 0 to 999 are accepted here, a wider range than in
            ' ValidateArticlePrices.
            Return New ArticlesProfileSet(ArticlesProfileSet.ArticlesStatus.Perfil_invalido)
        ElseIf artIni < 0 OrElse artIni > 9999999999999 Then
            ' Article bounds allow up to 13 digits, matching the code check in
            ' ValidateArticlePrices.
            Return New ArticlesProfileSet(ArticlesProfileSet.ArticlesStatus.Articulo_Inicial_Invalido)
        ElseIf artFin < 0 OrElse artFin > 9999999999999 Then
            Return New ArticlesProfileSet(ArticlesProfileSet.ArticlesStatus.Articulo_Final_Invalido)
        ElseIf deptIni < 0 OrElse deptIni > 999 Then
            ' Department bounds must lie from 0 to 999.
            Return New ArticlesProfileSet(ArticlesProfileSet.ArticlesStatus.Departamento_Inicial_Invalido)
        ElseIf deptFin < 0 OrElse deptFin > 999 Then
            Return New ArticlesProfileSet(ArticlesProfileSet.ArticlesStatus.Departamento_Final_Invalido)
        ElseIf deptFin < deptIni OrElse artFin < artIni Then
            ' Bounds must be ordered, but equal bounds select a single department or article. For
            ' example, artIni 500 with artFin 499 fails, while 500 and 500 pass.
            Return New ArticlesProfileSet(ArticlesProfileSet.ArticlesStatus.Rango_Invalido)
        ElseIf tipoBusqueda < 0 OrElse tipoBusqueda > 3 Then
            ' tipoBusqueda must be from 0 to 3, matching the Select Case below: 0 applies no text
            ' filter, 1 means starts with, 2 means contains and 3 means ends with.
            Return New ArticlesProfileSet(ArticlesProfileSet.ArticlesStatus.Filtro_Invalido)
        End If

        'Restricciones del perfil
        Dim resultLimitaciones As OrderOptions = Me.ObtenerRestriccionesPerfil(idPerfil)

        ' Orders are checked first: a profile allowing neither orders nor deliveries gets
        ' Perfil_Sin_Acceso, and one allowing deliveries only gets Perfil_Sin_Pedidos.
        ' ObtenerRestriccionesPerfil as shown sets both flags from the profile's existence.
        If Not resultLimitaciones.AllowOrders Then
            If Not resultLimitaciones.AllowDelivery Then
                Return New ArticlesProfileSet(ArticlesProfileSet.ArticlesStatus.Perfil_Sin_Acceso)
            End If
            Return New ArticlesProfileSet(ArticlesProfileSet.ArticlesStatus.Perfil_Sin_Pedidos)
        End If

        ' Receives the fetched page of rows. Its columns come from the derived table, which adds
        ' Es_Vendible to the profile-article columns.
        Dim tablaArticulos As New DsArticulosPerfiles.Articulos_PerfilDataTable
        ' Lowercased so it matches LOWER(Descripcion) in the LIKE filters, which makes the search
        ' case-insensitive.
        textoBusqueda = textoBusqueda.ToLower 'ignorar mayúsculas/minúsculas
        ' An empty search string turns text filtering off, so no text condition and no @Desc
        ' parameter are added below.
        If textoBusqueda = "" Then tipoBusqueda = 0

        Dim Filtro As String
        Dim Orden As String

        ' Builds the base WHERE text from the profile, the ranges, the price type and the display
        ' options. The text is returned in the City member.
        Dim datosFiltro As CustomerData.CustomerInfo = Me.clsPer.Selecc_Suministros_filtradoDB(idPerfil, artIni, artFin, deptIni, deptFin, tipoPrecio, idTipoActAduanas, MostrarTecladoManual, MostrarOpcionistas, FechaTyC)
        ' Filtro starts as the base WHERE text and collects the extra conditions below.
        Filtro = datosFiltro.City

        If tipoBusqueda <> 0 Then
            Dim filtroTexto As String = String.Empty
            Select Case tipoBusqueda
                Case 1
                    ' Starts-with search: the lowered text is followed by a wildcard. For example,
                    ' "cola" matches "cola zero" but not "coca cola".
                    filtroTexto = " AND LOWER(SeleccionArticulosPerfil.Descripcion) LIKE @Desc+'%'"
                Case 2
                    ' Contains search: wildcards on both sides, so "cola" matches both "cola zero"
                    ' and "coca cola".
                    filtroTexto = " AND LOWER(SeleccionArticulosPerfil.Descripcion) LIKE '%'+@Desc+'%'"
                Case 3
                    ' Ends-with search: only a leading wildcard, so "cola" matches "coca cola" but
                    ' not "cola zero".
                    filtroTexto = " AND LOWER(SeleccionArticulosPerfil.Descripcion) LIKE '%'+@Desc"
            End Select
            ' The text condition is ANDed after the base filter, and the search text itself
            ' arrives through @Desc.
            Filtro += filtroTexto
        End If

        ' esVendible 1 keeps only sellable articles and 2 keeps only non-sellable ones. Any other
        ' value adds no condition, which returns both.
        Select Case esVendible
            Case 1 '"Sí"
                Filtro = Filtro + " AND SeleccionArticulosPerfil.Es_Vendible = 'True'"
            Case 2 '"No"
                Filtro = Filtro + " AND SeleccionArticulosPerfil.Es_Vendible = 'False'"
        End Select

        'Paginación
        Dim desplazamiento As Integer = (numPagina - 1) * numRegistros
        ' Example: page 3 with 20 rows gives an offset of (3-1)*20 = 40, so rows 41 to 60 are
        ' fetched. The offset is computed for any input but used only when the paging condition
        ' below holds.
        Dim cantidad As Integer = numRegistros

        'Orden y paginación entre resultados
        Dim Campo As String = Me.clsOrden.Selecc_CampoOrden(campoOrden)
        ' Campo and Tipo are reused after the fetch to sort the rows again in memory.
        Dim Tipo As String = Me.clsOrden.SelecTipoOrden(tipoOrden)

        ' SQL Server accepts OFFSET ... FETCH only after an ORDER BY, so paging is applied only
        ' when a sort order is requested. With None, every matching row is returned even when
        ' a valid page and size were given. With a page or size of zero or less, the rows are
        ' sorted but not paged.
        If numPagina > 0 AndAlso cantidad > 0 AndAlso tipoOrden <> BrabeRo.WebLink_Enums.OrderType.None Then
            ' With page 3 and 20 rows this yields the column and direction followed by " OFFSET 40
            ' ROWS FETCH NEXT 20 ROWS ONLY". The numbers are formatted into the text rather than
            ' passed as parameters.
            Orden = Campo + " " + Tipo + " OFFSET " + desplazamiento.ToString + " ROWS FETCH NEXT " + cantidad.ToString + " ROWS ONLY"
        ElseIf tipoOrden <> BrabeRo.WebLink_Enums.OrderType.None Then
            ' A valid order with a page or size of zero or less yields only the column and
            ' direction.
            Orden = Campo + " " + Tipo
        Else
            ' An empty Orden passes no ordering to the fetch.
            Orden = ""
        End If

        ' Both the count and the fetch get copies of this list. The names must match the
        ' placeholders used in the filter text.
        Dim parametros As New List(Of SqlClient.SqlParameter)
        parametros.Add(New SqlClient.SqlParameter("@DeptInI", deptIni))
        parametros.Add(New SqlClient.SqlParameter("@DeptFin", deptFin))
        parametros.Add(New SqlClient.SqlParameter("@ArtIni", artIni))
        parametros.Add(New SqlClient.SqlParameter("@ArtFin", artFin))
        parametros.Add(New SqlClient.SqlParameter("@PerfilSolicitado", idPerfil))
        ' @Desc is added only when a text condition was appended, so each LIKE placeholder has a
        ' value and no unused parameter is sent otherwise.
        If tipoBusqueda <> 0 Then parametros.Add(New SqlClient.SqlParameter("@Desc", textoBusqueda))

        ' Writes the extended filter back, so the count and the fetch both see the text and
        ' sellable conditions.
        datosFiltro.City = Filtro

        'Construir traducción de instrucciones a rutina de mostrado de suministros
        Dim resultFiltro As FlagData = Me.ObtenerRutinaFiltroPerfil(datosFiltro, nombreRutinaSQL, parametros)
        ' A failed count stops the search with Error_Filtro before any rows are fetched. This also
        ' skips the write into textoAuxiliar, since the count builds that text first.
        If resultFiltro.ConError Then
            Return New ArticlesProfileSet(ArticlesProfileSet.ArticlesStatus.Error_Filtro)
        End If

        ' The count covers all matching rows, ignoring OFFSET and FETCH, because the count query
        ' is run without Orden.
        numRegTotales = resultFiltro.NumRegistros

        'Obtener Suministros desde tabla obtenida a partir de resultFiltro 
        If Me.ObtenerSuministros_Perfil(tablaArticulos, datosFiltro, parametros, Orden) = False Then
            ' A failed fetch is reported as Error_en_base_de_datos, and the count found earlier is
            ' discarded.
            Return New ArticlesProfileSet(ArticlesProfileSet.ArticlesStatus.Error_en_base_de_datos)
        End If


        'Construir respuesta con datos de perfil
        Dim tablaIVA As New DsIva.IvaDataTable
        ' The tax table is loaded once per search and reused for every row, instead of being
        ' looked up per article.
        If Me.clsVenta.ObtenerTiposIva(tablaIVA) = False Then
            Return New ArticlesProfileSet(ArticlesProfileSet.ArticlesStatus.Error_Tipos_Iva)
        End If

        ' The fetched page is sorted again in memory with the same field and direction, so the
        ' output keeps the order of the ORDER BY.
        For Each articulo In tablaArticulos.Select("", Campo + " " + Tipo)
            Dim art As DsArticulosPerfiles.Articulos_PerfilRow = CType(articulo, DsArticulosPerfiles.Articulos_PerfilRow)
            Dim articuloInterno As New LantaZa.WebLink_ComandosEncriptados_InOut.InternalProfileArticlesDataType

            ' Tax rows are matched by the code converted to Int32 and quoted. For example,
            ' Cod_Iva_Venta 2 gives the filter Codigo='2'.
            Dim eRows_Iva() As DsIva.IvaRow = CType(tablaIVA.Select(String.Format("Codigo='{0}'", Convert.ToInt32(art.Cod_Iva_Venta))), DsIva.IvaRow())
            Dim tavPer As Decimal
            If eRows_Iva.Count = 0 Then
                ' -1 marks a tax code that is not in the tax table, so callers can tell a missing
                ' rate from a real rate of 0.
                tavPer = -1
            Else
                tavPer = eRows_Iva(0).Iva
            End If

            Dim combAssocDepartmentDescription As String = ""
            ' The description is looked up only for a non-zero department code. A code of 0 leaves
            ' the empty string.
            If (art.Depto_Asoc_Combinado <> 0) Then
                combAssocDepartmentDescription = DepartmentLookup.ObtenerDescripcion(art.Depto_Asoc_Combinado, False)
            End If

            Dim combAssocMaxipantallaDesc As String = ""
            If (art.Maxipantalla_Asoc_Combinado <> 0) Then
                ' Same rule for the associated maxiscreen: code 0 means no association and an
                ' empty description.
                combAssocMaxipantallaDesc = MaxiPantallas.ObtenerDescripcion(art.Maxipantalla_Asoc_Combinado, False)
            End If

            'Convertir contenido en Clase resultado
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.Supplement).ArtCode = Convert.ToInt64(art.Cod_Articulo)
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).ArtDescription = art.Descripcion
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Price1 = art.PVP1
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Price2 = art.PVP2
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Price3 = art.PVP3
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Price4 = art.PVP4
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Price5 = art.PVP5
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct1 = art.Dto1
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct2 = art.Dto2
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct3 = art.Dto3
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct4 = art.Dto4
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct5 = art.Dto5

            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).TAVCode = Convert.ToInt32(art.Cod_Iva_Venta)
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).TAVPer = tavPer
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).GraphDescrip1 = art.Descripcion_Graf_Lin_1
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).GraphDescrip2 = art.Descripcion_Graf_Lin_2
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).GraphDescrip3 = art.Descripcion_Graf_Lin_3
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).AuxPrinters = art.Impresoras_Aux
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).PriceConfirmation = art.Confimacion_Precio
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).Commissionable = art.Comisionable
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).FreeDescription = art.Descripcion_Libre
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).ModifiablePrice = art.Precio_Modificable
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).DontPrintTicketValue0 = art.No_Imprimir_Ticket_Si_Valor_Cero
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).Weight = art.Es_Peso
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).DontNotifyUnitsPrice0 = art.No_Avisar_Si_Precio_O_Unid_Cero
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).NotifyModifyPriceUnits = art.Avisar_Modif_Precio_Peso
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).TwoForOne = art.Articulo_Dos_Por_Uno
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).POS_CommentsProfileID = art.Cod_Perfil_Comentario
            ' Sale prices, sale discounts and the TyC flags are set without a cast, then the
            ' combined-price fields follow.
            articuloInterno.SalePrice1 = art.Precio_Rebajas_1
            articuloInterno.SalePrice2 = art.Precio_Rebajas_2
            articuloInterno.SalePrice3 = art.Precio_Rebajas_3
            articuloInterno.DctSalePrice1 = art.Dto_Rebajas_1
            articuloInterno.DctSalePrice2 = art.Dto_Rebajas_2
            articuloInterno.DctSalePrice3 = art.Dto_Rebajas_3
            articuloInterno.Apply_SAC_Prices = art.Aplicar_Precio_PorTyc
            articuloInterno.OnSale = art.Articulo_ConRebajas
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).IsCombinable = art.Combinable
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombinedDescription = art.Descripcion_Combinado
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombBasePrice1 = art.Precio_Base_Combinado_1
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombBasePrice2 = art.Precio_Base_Combinado_2
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombBasePrice3 = art.Precio_Base_Combinado_3
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombBasePrice4 = art.Precio_Base_Combinado_4
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombBasePrice5 = art.Precio_Base_Combinado_5
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombAuxPrice1 = art.Precio_Aux_Combinado_1
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombAuxPrice2 = art.Precio_Aux_Combinado_2
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombAuxPrice3 = art.Precio_Aux_Combinado_3
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombAuxPrice4 = art.Precio_Aux_Combinado_4
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombAuxPrice5 = art.Precio_Aux_Combinado_5
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).ActivateAlwaysCombined = art.Activar_Siempre_Combinado
            ' Convert.ToInt32 turns the row's numeric code columns into the Integer fields of the
            ' export type.
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).MandatoryCombined = Convert.ToInt32(art.Obligatoriedad_Combinado)
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombinedAssocType = Convert.ToInt32(art.Tipo_Asociacion_Combinado)
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombinedDepartmentAssoc = Convert.ToInt32(art.Depto_Asoc_Combinado)
            ' The description resolved above is copied here, next to the department code it
            ' belongs to.
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombinedDepartmentAssocDescription = combAssocDepartmentDescription
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombinedMaxiscreenAssoc = Convert.ToInt32(art.Maxipantalla_Asoc_Combinado)
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombinedMaxiscreenAssocDescription = combAssocMaxipantallaDesc
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).ApplyDiscountsInComb = art.AplicarDtosDelArticuloEn_Combinados
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion1Description = art.Descripcion_Proporcion_1

            ' The active flags, amounts and descriptions for proportions 2 to 9 are copied
            ' straight from the matching Activar, Cantidad_Descontar and Descripcion columns.
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Active = art.Activar_Proporcion_2
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Active = art.Activar_Proporcion_3
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Active = art.Activar_Proporcion_4
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Active = art.Activar_Proporcion_5
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Active = art.Activar_Proporcion_6
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Active = art.Activar_Proporcion_7
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Active = art.Activar_Proporcion_8
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Active = art.Activar_Proporcion_9
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Amount = art.Cantidad_Descontar_Proporcion_2
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Amount = art.Cantidad_Descontar_Proporcion_3
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Amount = art.Cantidad_Descontar_Proporcion_4
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Amount = art.Cantidad_Descontar_Proporcion_5
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Amount = art.Cantidad_Descontar_Proporcion_6
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Amount = art.Cantidad_Descontar_Proporcion_7
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Amount = art.Cantidad_Descontar_Proporcion_8
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Amount = art.Cantidad_Descontar_Proporcion_9
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Description = art.Descripcion_Proporcion_2
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Description = art.Descripcion_Proporcion_3
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Description = art.Descripcion_Proporcion_4
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Description = art.Descripcion_Proporcion_5
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Description = art.Descripcion_Proporcion_6
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Description = art.Descripcion_Proporcion_7
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Description = art.Descripcion_Proporcion_8
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Description = art.Descripcion_Proporcion_9
            ' Output ProportionNPriceM reads column PVPM_Proporcion_N. For example,
            ' Proportion3Price2 takes PVP2_Proporcion_3, the reverse of the mapping in
            ' ValidateArticlePrices.
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Price1 = art.PVP1_Proporcion_2
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Price1 = art.PVP1_Proporcion_3
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Price1 = art.PVP1_Proporcion_4
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Price1 = art.PVP1_Proporcion_5
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Price1 = art.PVP1_Proporcion_6
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Price1 = art.PVP1_Proporcion_7
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Price1 = art.PVP1_Proporcion_8
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Price1 = art.PVP1_Proporcion_9

            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Price2 = art.PVP2_Proporcion_2
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Price2 = art.PVP2_Proporcion_3
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Price2 = art.PVP2_Proporcion_4
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Price2 = art.PVP2_Proporcion_5
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Price2 = art.PVP2_Proporcion_6
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Price2 = art.PVP2_Proporcion_7
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Price2 = art.PVP2_Proporcion_8
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Price2 = art.PVP2_Proporcion_9

            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Price3 = art.PVP3_Proporcion_2
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Price3 = art.PVP3_Proporcion_3
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Price3 = art.PVP3_Proporcion_4
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Price3 = art.PVP3_Proporcion_5
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Price3 = art.PVP3_Proporcion_6
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Price3 = art.PVP3_Proporcion_7
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Price3 = art.PVP3_Proporcion_8
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Price3 = art.PVP3_Proporcion_9

            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Price4 = art.PVP4_Proporcion_2
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Price4 = art.PVP4_Proporcion_3
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Price4 = art.PVP4_Proporcion_4
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Price4 = art.PVP4_Proporcion_5
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Price4 = art.PVP4_Proporcion_6
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Price4 = art.PVP4_Proporcion_7
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Price4 = art.PVP4_Proporcion_8
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Price4 = art.PVP4_Proporcion_9

            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Price5 = art.PVP5_Proporcion_2
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Price5 = art.PVP5_Proporcion_3
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Price5 = art.PVP5_Proporcion_4
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Price5 = art.PVP5_Proporcion_5
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Price5 = art.PVP5_Proporcion_6
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Price5 = art.PVP5_Proporcion_7
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Price5 = art.PVP5_Proporcion_8
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Price5 = art.PVP5_Proporcion_9

            ' PLU codes are widened to Int64 with Convert.ToInt64.
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2PluDiscount = Convert.ToInt64(art.PLU_Descontar_Proporcion_2)
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3PluDiscount = Convert.ToInt64(art.PLU_Descontar_Proporcion_3)
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4PluDiscount = Convert.ToInt64(art.PLU_Descontar_Proporcion_4)
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5PluDiscount = Convert.ToInt64(art.PLU_Descontar_Proporcion_5)
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6PluDiscount = Convert.ToInt64(art.PLU_Descontar_Proporcion_6)
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7PluDiscount = Convert.ToInt64(art.PLU_Descontar_Proporcion_7)
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8PluDiscount = Convert.ToInt64(art.PLU_Descontar_Proporcion_8)
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9PluDiscount = Convert.ToInt64(art.PLU_Descontar_Proporcion_9)
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).ApplyDiscountsInProp = art.AplicarDtosDelArticuloEn_Proporciones

            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).NotAllowedAsInvitation = art.NO_VenderComoInvitacion

            ' An empty message marks the item as returned without error.
            CType(articuloInterno, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).ErrorMessage = ""
            ' The list grows in the order of the in-memory sort, so the caller receives the page
            ' already ordered.
            lista_articulos.Add(articuloInterno)
        Next

        'Devolver un resultado exitoso
        Return New ArticlesProfileSet(lista_articulos, numRegTotales)
    End Function

    ''' <summary>
    ''' Llanera y Teclados: Obtiene los suministros de un perfil con el formato estándar para exportación en WebLink
    ''' </summary>
    ''' <param name="artPerfilEntry">Entrada de la base de datos con todos los valores reales de un suministro</param>
    ''' <param name="artWL">Formato de exportación en WebLink</param>
    Public Sub FillArticleFromRow(ByVal artPerfilEntry As DsArticulosPerfiles.Articulos_PerfilRow, ByVal artWL As LantaZa.WebLink_ComandosEncriptados_InOut.InternalProfileArticlesDataType)
        ' Here the tax percent comes from TaxCalculator.Obtener_Porcentaje_TAV for each call, rather than from
        ' a table loaded once as in SearchProfileArticles. The -1 fallback used there is not
        ' applied.
        Dim tavPer As Decimal
        tavPer = TaxCalculator.Obtener_Porcentaje_TAV(artPerfilEntry.Cod_Iva_Venta)

        'Convertir contenido en Clase resultado
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.Supplement).ArtCode = Convert.ToInt64(artPerfilEntry.Cod_Articulo)
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).ArtDescription = artPerfilEntry.Descripcion
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Price1 = artPerfilEntry.PVP1
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Price2 = artPerfilEntry.PVP2
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Price3 = artPerfilEntry.PVP3
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Price4 = artPerfilEntry.PVP4
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Price5 = artPerfilEntry.PVP5
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct1 = artPerfilEntry.Dto1
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct2 = artPerfilEntry.Dto2
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct3 = artPerfilEntry.Dto3
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct4 = artPerfilEntry.Dto4
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct5 = artPerfilEntry.Dto5

        ' The tax code is converted to Int32 as in the search, and TAVPer takes the rate computed
        ' above.
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).TAVCode = Convert.ToInt32(artPerfilEntry.Cod_Iva_Venta)
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).TAVPer = tavPer
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).GraphDescrip1 = artPerfilEntry.Descripcion_Graf_Lin_1
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).GraphDescrip2 = artPerfilEntry.Descripcion_Graf_Lin_2
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).GraphDescrip3 = artPerfilEntry.Descripcion_Graf_Lin_3
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).AuxPrinters = artPerfilEntry.Impresoras_Aux
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).PriceConfirmation = artPerfilEntry.Confimacion_Precio
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).Commissionable = artPerfilEntry.Comisionable
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).FreeDescription = artPerfilEntry.Descripcion_Libre
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).ModifiablePrice = artPerfilEntry.Precio_Modificable
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).DontPrintTicketValue0 = artPerfilEntry.No_Imprimir_Ticket_Si_Valor_Cero
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).Weight = artPerfilEntry.Es_Peso
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).DontNotifyUnitsPrice0 = artPerfilEntry.No_Avisar_Si_Precio_O_Unid_Cero
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).NotifyModifyPriceUnits = artPerfilEntry.Avisar_Modif_Precio_Peso
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).TwoForOne = artPerfilEntry.Articulo_Dos_Por_Uno
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).POS_CommentsProfileID = artPerfilEntry.Cod_Perfil_Comentario
        ' Sale prices and discounts are set without a cast, as in the search mapping.
        ' Apply_SAC_Prices and OnSale are not set here, unlike in SearchProfileArticles.
        artWL.SalePrice1 = artPerfilEntry.Precio_Rebajas_1
        artWL.SalePrice2 = artPerfilEntry.Precio_Rebajas_2
        artWL.SalePrice3 = artPerfilEntry.Precio_Rebajas_3
        artWL.DctSalePrice1 = artPerfilEntry.Dto_Rebajas_1
        artWL.DctSalePrice2 = artPerfilEntry.Dto_Rebajas_2
        artWL.DctSalePrice3 = artPerfilEntry.Dto_Rebajas_3
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).IsCombinable = artPerfilEntry.Combinable
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombinedDescription = artPerfilEntry.Descripcion_Combinado
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombBasePrice1 = artPerfilEntry.Precio_Base_Combinado_1
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombBasePrice2 = artPerfilEntry.Precio_Base_Combinado_2
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombBasePrice3 = artPerfilEntry.Precio_Base_Combinado_3
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombBasePrice4 = artPerfilEntry.Precio_Base_Combinado_4
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombBasePrice5 = artPerfilEntry.Precio_Base_Combinado_5
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombAuxPrice1 = artPerfilEntry.Precio_Aux_Combinado_1
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombAuxPrice2 = artPerfilEntry.Precio_Aux_Combinado_2
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombAuxPrice3 = artPerfilEntry.Precio_Aux_Combinado_3
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombAuxPrice4 = artPerfilEntry.Precio_Aux_Combinado_4
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombAuxPrice5 = artPerfilEntry.Precio_Aux_Combinado_5
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).ActivateAlwaysCombined = artPerfilEntry.Activar_Siempre_Combinado
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).MandatoryCombined = Convert.ToInt32(artPerfilEntry.Obligatoriedad_Combinado)
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombinedAssocType = Convert.ToInt32(artPerfilEntry.Tipo_Asociacion_Combinado)
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombinedDepartmentAssoc = Convert.ToInt32(artPerfilEntry.Depto_Asoc_Combinado)
        ' Only the association codes are copied. The department and maxiscreen descriptions that
        ' SearchProfileArticles resolves are not filled by this method.
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).CombinedMaxiscreenAssoc = Convert.ToInt32(artPerfilEntry.Maxipantalla_Asoc_Combinado)
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.ExportProfileArticlesDataType).ApplyDiscountsInComb = artPerfilEntry.AplicarDtosDelArticuloEn_Combinados
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion1Description = artPerfilEntry.Descripcion_Proporcion_1

        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Active = artPerfilEntry.Activar_Proporcion_2
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Active = artPerfilEntry.Activar_Proporcion_3
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Active = artPerfilEntry.Activar_Proporcion_4
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Active = artPerfilEntry.Activar_Proporcion_5
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Active = artPerfilEntry.Activar_Proporcion_6
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Active = artPerfilEntry.Activar_Proporcion_7
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Active = artPerfilEntry.Activar_Proporcion_8
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Active = artPerfilEntry.Activar_Proporcion_9
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Amount = artPerfilEntry.Cantidad_Descontar_Proporcion_2
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Amount = artPerfilEntry.Cantidad_Descontar_Proporcion_3
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Amount = artPerfilEntry.Cantidad_Descontar_Proporcion_4
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Amount = artPerfilEntry.Cantidad_Descontar_Proporcion_5
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Amount = artPerfilEntry.Cantidad_Descontar_Proporcion_6
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Amount = artPerfilEntry.Cantidad_Descontar_Proporcion_7
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Amount = artPerfilEntry.Cantidad_Descontar_Proporcion_8
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Amount = artPerfilEntry.Cantidad_Descontar_Proporcion_9
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Description = artPerfilEntry.Descripcion_Proporcion_2
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Description = artPerfilEntry.Descripcion_Proporcion_3
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Description = artPerfilEntry.Descripcion_Proporcion_4
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Description = artPerfilEntry.Descripcion_Proporcion_5
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Description = artPerfilEntry.Descripcion_Proporcion_6
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Description = artPerfilEntry.Descripcion_Proporcion_7
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Description = artPerfilEntry.Descripcion_Proporcion_8
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Description = artPerfilEntry.Descripcion_Proporcion_9
        ' Same reversed mapping as in the search: Proportion3Price2 takes PVP2_Proporcion_3.
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Price1 = artPerfilEntry.PVP1_Proporcion_2
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Price1 = artPerfilEntry.PVP1_Proporcion_3
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Price1 = artPerfilEntry.PVP1_Proporcion_4
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Price1 = artPerfilEntry.PVP1_Proporcion_5
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Price1 = artPerfilEntry.PVP1_Proporcion_6
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Price1 = artPerfilEntry.PVP1_Proporcion_7
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Price1 = artPerfilEntry.PVP1_Proporcion_8
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Price1 = artPerfilEntry.PVP1_Proporcion_9

        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Price2 = artPerfilEntry.PVP2_Proporcion_2
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Price2 = artPerfilEntry.PVP2_Proporcion_3
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Price2 = artPerfilEntry.PVP2_Proporcion_4
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Price2 = artPerfilEntry.PVP2_Proporcion_5
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Price2 = artPerfilEntry.PVP2_Proporcion_6
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Price2 = artPerfilEntry.PVP2_Proporcion_7
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Price2 = artPerfilEntry.PVP2_Proporcion_8
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Price2 = artPerfilEntry.PVP2_Proporcion_9

        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Price3 = artPerfilEntry.PVP3_Proporcion_2
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Price3 = artPerfilEntry.PVP3_Proporcion_3
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Price3 = artPerfilEntry.PVP3_Proporcion_4
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Price3 = artPerfilEntry.PVP3_Proporcion_5
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Price3 = artPerfilEntry.PVP3_Proporcion_6
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Price3 = artPerfilEntry.PVP3_Proporcion_7
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Price3 = artPerfilEntry.PVP3_Proporcion_8
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Price3 = artPerfilEntry.PVP3_Proporcion_9

        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Price4 = artPerfilEntry.PVP4_Proporcion_2
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Price4 = artPerfilEntry.PVP4_Proporcion_3
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Price4 = artPerfilEntry.PVP4_Proporcion_4
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Price4 = artPerfilEntry.PVP4_Proporcion_5
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Price4 = artPerfilEntry.PVP4_Proporcion_6
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Price4 = artPerfilEntry.PVP4_Proporcion_7
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Price4 = artPerfilEntry.PVP4_Proporcion_8
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Price4 = artPerfilEntry.PVP4_Proporcion_9

        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Price5 = artPerfilEntry.PVP5_Proporcion_2
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Price5 = artPerfilEntry.PVP5_Proporcion_3
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Price5 = artPerfilEntry.PVP5_Proporcion_4
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Price5 = artPerfilEntry.PVP5_Proporcion_5
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Price5 = artPerfilEntry.PVP5_Proporcion_6
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Price5 = artPerfilEntry.PVP5_Proporcion_7
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Price5 = artPerfilEntry.PVP5_Proporcion_8
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Price5 = artPerfilEntry.PVP5_Proporcion_9

        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2PluDiscount = Convert.ToInt64(artPerfilEntry.PLU_Descontar_Proporcion_2)
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3PluDiscount = Convert.ToInt64(artPerfilEntry.PLU_Descontar_Proporcion_3)
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4PluDiscount = Convert.ToInt64(artPerfilEntry.PLU_Descontar_Proporcion_4)
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5PluDiscount = Convert.ToInt64(artPerfilEntry.PLU_Descontar_Proporcion_5)
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6PluDiscount = Convert.ToInt64(artPerfilEntry.PLU_Descontar_Proporcion_6)
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7PluDiscount = Convert.ToInt64(artPerfilEntry.PLU_Descontar_Proporcion_7)
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8PluDiscount = Convert.ToInt64(artPerfilEntry.PLU_Descontar_Proporcion_8)
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9PluDiscount = Convert.ToInt64(artPerfilEntry.PLU_Descontar_Proporcion_9)
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).ApplyDiscountsInProp = artPerfilEntry.AplicarDtosDelArticuloEn_Proporciones
        ' ErrorMessage is not set here, unlike in the search loop, so it keeps whatever value
        ' artWL already had.
        CType(artWL, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).NotAllowedAsInvitation = artPerfilEntry.NO_VenderComoInvitacion
    End Sub

#End Region

#Region "Perfiles y búsqueda"

    ''' <summary>
    ''' Every sales profile (Perfiles_Terminal), by code.
    ''' </summary>
    Public Function GetAllProfiles() As List(Of BrabeRo.WebLink_Comandos_InOut.ProfilesListInfo)
        ' An empty filter with no parameters reads every profile, ordered by Codigo.
        Return LeerPerfiles("", New List(Of SqlClient.SqlParameter))
    End Function

    ''' <summary>
    ''' The profiles that list the article (Articulos_Perfil).
    ''' </summary>
    Public Function GetArticleProfiles(ByVal pArticulo As Long) As List(Of BrabeRo.WebLink_Comandos_InOut.ProfilesListInfo)
        ' The subquery keeps the profile codes that have at least one Articulos_Perfil row for the
        ' article. The article code goes in as the @Articulo parameter.
        Return LeerPerfiles("Codigo IN (SELECT Perfil FROM Articulos_Perfil WHERE Cod_Articulo = @Articulo)",
                            New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Articulo", pArticulo)})
    End Function

    ''' <summary>
    ''' The profiles that list the department (Departamentos_Perfiles).
    ''' </summary>
    Public Function GetDepartmentProfiles(ByVal pDepartamento As Long) As List(Of BrabeRo.WebLink_Comandos_InOut.ProfilesListInfo)
        ' Same pattern over Departamentos_Perfiles, with the department code passed as
        ' @Departamento.
        Return LeerPerfiles("Codigo IN (SELECT Perfil FROM Departamentos_Perfiles WHERE Departamento = @Departamento)",
                            New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Departamento", pDepartamento)})
    End Function

    ''' <summary>
    ''' Shared reader for the three public profile lists. Each caller differs only in the WHERE text
    ''' and its parameters.
    ''' </summary>
    Private Function LeerPerfiles(ByVal pFiltro As String, ByVal pParametros As List(Of SqlClient.SqlParameter)) As List(Of BrabeRo.WebLink_Comandos_InOut.ProfilesListInfo)
        Dim fLista As New List(Of BrabeRo.WebLink_Comandos_InOut.ProfilesListInfo)
        Dim fPerfiles As New DsPerfilesArticulos.Perfiles_TerminalDataTable
        Using fAdaptador As New CapaUtil.zTableAdapter
            ' Reads only Codigo and Descripcion from Perfiles_Terminal, ordered by Codigo, so the
            ' output list comes out sorted by profile code.
            fAdaptador.FillConParametros(fPerfiles, "Codigo, Descripcion", "Perfiles_Terminal", pFiltro, pParametros, "Codigo", True)
        End Using
        For Each fPerfil As DsPerfilesArticulos.Perfiles_TerminalRow In fPerfiles.Rows
            ' A null description becomes an empty string instead of failing on the typed accessor,
            ' and the code is converted with CInt.
            fLista.Add(New BrabeRo.WebLink_Comandos_InOut.ProfilesListInfo With {.Profile = CInt(fPerfil.Codigo), .ProfileName = If(fPerfil.IsNull("Descripcion"), "", fPerfil.Descripcion)})
        Next
        Return fLista
    End Function

    ''' <summary>
    ''' What a profile allows the web orders: a profile that exists takes orders and deliveries;
    ''' an unknown one neither.
    ''' </summary>
    Private Function ObtenerRestriccionesPerfil(ByVal idPerfil As Integer) As OrderOptions
        ' Existence is tested with the profile code converted to Decimal.
        Dim fExiste As Boolean = New ProfileLineValidator(False).ExisteRegistroEnDisco(CDec(idPerfil))
        ' Both permissions take the same value, so an existing profile allows orders and
        ' deliveries and a missing one allows neither.
        Return New OrderOptions With {.AllowOrders = fExiste, .AllowDelivery = fExiste}
    End Function

    ''' <summary>
    ''' Builds the search table nombreRutina (the profile's articles with their article's
    ''' Es_Vendible) that the filter of datosFiltro (City) names, and counts the rows the filter
    ''' keeps. The table is kept in textoAuxiliar for ObtenerSuministros_Perfil.
    ''' </summary>
    Private Function ObtenerRutinaFiltroPerfil(ByVal datosFiltro As CustomerData.CustomerInfo, ByVal nombreRutina As String, ByVal parametros As List(Of SqlClient.SqlParameter)) As FlagData
        ' The derived table joins each profile-article row with its article to add Es_Vendible,
        ' under the alias nombreRutina so that columns such as
        ' SeleccionArticulosPerfil.Descripcion resolve. It has no WHERE of its own, so the
        ' restriction to the profile and ranges comes from the filter text.
        Me.textoAuxiliar = "(SELECT Articulos_Perfil.*, Articulos.Es_Vendible FROM Articulos_Perfil INNER JOIN Articulos ON Articulos.Codigo = Articulos_Perfil.Cod_Articulo) AS " & nombreRutina
        Dim fCuenta As New DataTable
        Using fAdaptador As New CapaUtil.zTableAdapter
            ' Counts with the same table and filter as the fetch but without ordering or paging,
            ' so the total covers all pages. The parameters are passed as fresh copies.
            fAdaptador.FillConParametros(fCuenta, "COUNT(*)", Me.textoAuxiliar, datosFiltro.City, New List(Of SqlClient.SqlParameter)(ClonarParametros(parametros)))
            ' A non-zero ErrorCodigo or an empty result gives a count of 0 flagged as an error.
            ' The caller turns that into Error_Filtro.
            If fAdaptador.ErrorCodigo <> 0 OrElse fCuenta.Rows.Count = 0 Then Return New FlagData(0, True)
        End Using
        ' COUNT(*) comes back as a single cell, which CInt converts to the total.
        Return New FlagData(CInt(fCuenta.Rows(0)(0)), False)
    End Function

    ''' <summary>
    ''' Fills tabla with the rows of the search table ObtenerRutinaFiltroPerfil built that the
    ''' filter keeps, in Orden (with its paging); False when the query fails.
    ''' </summary>
    Private Function ObtenerSuministros_Perfil(ByVal tabla As DsArticulosPerfiles.Articulos_PerfilDataTable, ByVal datosFiltro As CustomerData.CustomerInfo, ByVal parametros As List(Of SqlClient.SqlParameter), ByVal Orden As String) As Boolean
        Using fAdaptador As New CapaUtil.zTableAdapter
            ' Uses the table text stored by the count call plus Orden, which may hold ORDER BY
            ' with OFFSET and FETCH. The parameters are copied again, so they are not shared with
            ' the count query.
            fAdaptador.FillConParametros(tabla, "*", Me.textoAuxiliar, datosFiltro.City, New List(Of SqlClient.SqlParameter)(ClonarParametros(parametros)), Orden, True)
            ' Success means only that ErrorCodigo is 0; an empty table is still a success.
            Return fAdaptador.ErrorCodigo = 0
        End Using
    End Function

    ''' <summary>
    ''' Copies of the parameters (a SqlParameter belongs to one command only).
    ''' </summary>
    Private Shared Function ClonarParametros(ByVal parametros As List(Of SqlClient.SqlParameter)) As IEnumerable(Of SqlClient.SqlParameter)
        ' Each copy keeps only the name and the value. The type, size and direction fall back to
        ' SqlParameter's defaults, inferred from the value.
        Return parametros.Select(Function(p) New SqlClient.SqlParameter(p.ParameterName, p.Value))
    End Function

#End Region

End Class
