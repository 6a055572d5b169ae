' Applies web-service requests to the article catalogue and its profiles. Price changes, full
' edits and creations are checked field by field, written through ArticuloMantenimiento, and then
' copied into each requested profile with ProfileLineValidator. Problems come back as translated,
' coded messages in the output object's ListaErroresArticulo. While any are present the article is
' not saved, but profile failures are reported only after the article has been saved. When a
' request sets AllProfiles, its profile list is replaced from servicioPerfiles before the copy
' loop. Alternative codes are imported row by row with a running text report, and the search
' region builds filters, sorting and paging for article lists mapped to the web list type.
Imports CapaDatos
Imports CapaUtil
Imports BrabeRo.WebLink_Comandos_InOut

Partial Public Class ArticleSynchronizer

    ''' <summary>
    ''' Session whose FillTable runs the parameterised duplicate queries in ImportAlternativeCodes;
    ''' a False return from it ends the whole import.
    ''' </summary>
    Private sesion As SessionContext
    Private reglasPrecios As PriceRules
    Private ordenacion As SortClauseBuilder
    ''' <summary>
    ''' Copies request data onto the article record before saving in both the edit and the create
    ''' paths, and turns article rows into web list items in BuscarArticulos, which falls back to a
    ''' new mapper when this field is Nothing.
    ''' </summary>
    Private mapeadorArticulos As ArticleOrderMapper
    Private datosCliente As CustomerData
    ''' <summary>
    ''' Supplies the profile list when a request sets AllProfiles: all profiles for price changes,
    ''' the article's profiles for edits, and the department's profiles for creations.
    ''' </summary>
    Private servicioPerfiles As ProfileArticleService
    Private textoAux As String

#Region "Modificaciones"

    ''' <summary>
    ''' Changes only the price and discount fields of one existing article, then pushes the saved
    ''' article into each listed profile. Checks run in a fixed order, and each failure returns at
    ''' once with its messages in res.ListaErroresArticulo: first the locked read, then the five
    ''' discount ranges, then the article's own validation, then the save. Profile problems do not
    ''' stop the loop; they build up in a separate list.
    ''' </summary>
    Public Sub ModifyPrices(ByVal aux As wsInputModifyPrices, ByVal res As wsOutputModifyPrices)
        Dim tadSql As New zTableAdapter
        tadSql.MostrarMensajesError = False

        Dim dtbArticulos As New DsArticulos.ArticulosDataTable
        Dim dtbDepart As New DsDepartamentos.DepartamentosDataTable
        Dim msg_error As String

        Dim codigo_art As Long
        Dim desc_art As String
        Dim num_perfil As Integer
        Dim desc_perfil As String

        ' Record handler for the article. It is read with LeerConBloqueo, and the validation and
        ' save failure paths call Desbloquear before returning.
        Dim val_art As New ArticuloMantenimiento(False, False, True, False, False, False, False, False, False, False, False)
        Dim dtbDeptPerf As New DsPerfilesArticulos.Departamentos_PerfilesDataTable

        ' One profile handler is reused for every profile in the loop; each Leer loads the next
        ' profile before the article data is copied into it.
        Dim art_perf As New ProfileLineValidator(True)

        Dim todos_los_perfiles As Boolean = False
        Dim hayError_dto1 As Boolean = False
        Dim hayError_dto2 As Boolean = False
        Dim hayError_dto3 As Boolean = False
        Dim hayError_dto4 As Boolean = False
        Dim hayError_dto5 As Boolean = False

        Dim lstErrores As New Generic.List(Of String)

        ' When AllProfiles is set, the profiles the caller named are ignored and replaced by every
        ' profile the service returns, so a request can reach all profiles without listing them.
        If aux.AllProfiles() = True Then
            todos_los_perfiles = True
        Else
            todos_los_perfiles = False
        End If

        codigo_art = aux.ArticlesData.ArtCode

        If todos_los_perfiles = True Then
            aux.ProfilesList.Clear()
            aux.ProfilesList = servicioPerfiles.GetAllProfiles()
        End If

        'COMPROBAR VALIDEZ PRECIOS
        If val_art.LeerConBloqueo(False, codigo_art) = False Then
            ' Reached when the article cannot be read under lock; one message with the article
            ' code is returned and no other check runs.
            lstErrores.Add(String.Format(Traducs.Traducs.Traduc(20623), CType(401202, ErrorMessages.ErrorCode), codigo_art))
            res.ListaErroresArticulo = lstErrores
            Exit Sub
        End If

        ' The description is kept only for the profile error messages further down.
        desc_art = val_art.Article.Descripcion

        ' Each discount must lie in 0 to 99.99 inclusive: 99.99 passes, while 100 or -0.01 fails.
        ' The flags are Boolean, so the 1 and 0 assigned here become True and False.
        If aux.ArticlesData.Dct1 < 0 OrElse aux.ArticlesData.Dct1 > 99.99 Then
            hayError_dto1 = 1
        Else
            hayError_dto1 = 0
        End If

        If aux.ArticlesData.Dct2 < 0 OrElse aux.ArticlesData.Dct2 > 99.99 Then
            hayError_dto2 = 1
        Else
            hayError_dto2 = 0
        End If

        If aux.ArticlesData.Dct3 < 0 OrElse aux.ArticlesData.Dct3 > 99.99 Then
            hayError_dto3 = 1
        Else
            hayError_dto3 = 0
        End If

        If aux.ArticlesData.Dct4 < 0 OrElse aux.ArticlesData.Dct4 > 99.99 Then
            hayError_dto4 = 1
        Else
            hayError_dto4 = 0
        End If

        If aux.ArticlesData.Dct5 < 0 OrElse aux.ArticlesData.Dct5 > 99.99 Then
            hayError_dto5 = 1
        Else
            hayError_dto5 = 0
        End If

        ' All five discounts are tested before any message is written, so one request reports
        ' every bad discount at once, in the order 1 to 5, each with its own error code.
        If hayError_dto1 = True Or hayError_dto2 = True Or hayError_dto3 = True Or hayError_dto4 = True _
        Or hayError_dto5 = True Then
            If hayError_dto1 = True Then
                lstErrores.Add(String.Format(Traducs.Traducs.Traduc(20761), CType(401213, ErrorMessages.ErrorCode)))
            End If
            If hayError_dto2 = True Then
                lstErrores.Add(String.Format(Traducs.Traducs.Traduc(20763), CType(401214, ErrorMessages.ErrorCode)))
            End If
            If hayError_dto3 = True Then
                lstErrores.Add(String.Format(Traducs.Traducs.Traduc(20762), CType(401215, ErrorMessages.ErrorCode)))
            End If
            If hayError_dto4 = True Then
                lstErrores.Add(String.Format(Traducs.Traducs.Traduc(20764), CType(401216, ErrorMessages.ErrorCode)))
            End If
            If hayError_dto5 = True Then
                lstErrores.Add(String.Format(Traducs.Traducs.Traduc(20765), CType(401217, ErrorMessages.ErrorCode)))
            End If

            res.ListaErroresArticulo = lstErrores
            Exit Sub
        End If
        '-------------------------------------------------------------------------------------------------
        With aux.ArticlesData
            ' Only prices, discounts, combined base and auxiliary prices, the proportion 2 to 9
            ' prices and the three sale prices and discounts are copied; every other field keeps
            ' the value just read.
            val_art.Article.PVP1 = .Price1
            val_art.Article.PVP2 = .Price2
            val_art.Article.PVP3 = .Price3
            val_art.Article.PVP4 = .Price4
            val_art.Article.PVP5 = .Price5

            val_art.Article.Dto1 = .Dct1
            val_art.Article.Dto2 = .Dct2
            val_art.Article.Dto3 = .Dct3
            val_art.Article.Dto4 = .Dct4
            val_art.Article.Dto5 = .Dct5

            val_art.Article.Precio_Base_Combinado_1 = .CombBasePrice1
            val_art.Article.Precio_Base_Combinado_2 = .CombBasePrice2
            val_art.Article.Precio_Base_Combinado_3 = .CombBasePrice3
            val_art.Article.Precio_Base_Combinado_4 = .CombBasePrice4
            val_art.Article.Precio_Base_Combinado_5 = .CombBasePrice5

            val_art.Article.Precio_Aux_Combinado_1 = .CombAuxPrice1
            val_art.Article.Precio_Aux_Combinado_2 = .CombAuxPrice2
            val_art.Article.Precio_Aux_Combinado_3 = .CombAuxPrice3
            val_art.Article.Precio_Aux_Combinado_4 = .CombAuxPrice4
            val_art.Article.Precio_Aux_Combinado_5 = .CombAuxPrice5

            val_art.Article.PVP1_Proporcion_2 = .Proportion2Price1
            val_art.Article.PVP2_Proporcion_2 = .Proportion2Price2
            val_art.Article.PVP3_Proporcion_2 = .Proportion2Price3
            val_art.Article.PVP4_Proporcion_2 = .Proportion2Price4
            val_art.Article.PVP5_Proporcion_2 = .Proportion2Price5

            val_art.Article.PVP1_Proporcion_3 = .Proportion3Price1
            val_art.Article.PVP2_Proporcion_3 = .Proportion3Price2
            val_art.Article.PVP3_Proporcion_3 = .Proportion3Price3
            val_art.Article.PVP4_Proporcion_3 = .Proportion3Price4
            val_art.Article.PVP5_Proporcion_3 = .Proportion3Price5

            val_art.Article.PVP1_Proporcion_4 = .Proportion4Price1
            val_art.Article.PVP2_Proporcion_4 = .Proportion4Price2
            val_art.Article.PVP3_Proporcion_4 = .Proportion4Price3
            val_art.Article.PVP4_Proporcion_4 = .Proportion4Price4
            val_art.Article.PVP5_Proporcion_4 = .Proportion4Price5

            val_art.Article.PVP1_Proporcion_5 = .Proportion5Price1
            val_art.Article.PVP2_Proporcion_5 = .Proportion5Price2
            val_art.Article.PVP3_Proporcion_5 = .Proportion5Price3
            val_art.Article.PVP4_Proporcion_5 = .Proportion5Price4
            val_art.Article.PVP5_Proporcion_5 = .Proportion5Price5

            val_art.Article.PVP1_Proporcion_6 = .Proportion6Price1
            val_art.Article.PVP2_Proporcion_6 = .Proportion6Price2
            val_art.Article.PVP3_Proporcion_6 = .Proportion6Price3
            val_art.Article.PVP4_Proporcion_6 = .Proportion6Price4
            val_art.Article.PVP5_Proporcion_6 = .Proportion6Price5

            val_art.Article.PVP1_Proporcion_7 = .Proportion7Price1
            val_art.Article.PVP2_Proporcion_7 = .Proportion7Price2
            val_art.Article.PVP3_Proporcion_7 = .Proportion7Price3
            val_art.Article.PVP4_Proporcion_7 = .Proportion7Price4
            val_art.Article.PVP5_Proporcion_7 = .Proportion7Price5

            val_art.Article.PVP1_Proporcion_8 = .Proportion8Price1
            val_art.Article.PVP2_Proporcion_8 = .Proportion8Price2
            val_art.Article.PVP3_Proporcion_8 = .Proportion8Price3
            val_art.Article.PVP4_Proporcion_8 = .Proportion8Price4
            val_art.Article.PVP5_Proporcion_8 = .Proportion8Price5

            val_art.Article.PVP1_Proporcion_9 = .Proportion9Price1
            val_art.Article.PVP2_Proporcion_9 = .Proportion9Price2
            val_art.Article.PVP3_Proporcion_9 = .Proportion9Price3
            val_art.Article.PVP4_Proporcion_9 = .Proportion9Price4
            val_art.Article.PVP5_Proporcion_9 = .Proportion9Price5

            val_art.Article.Precio_Rebajas_1 = .TyC_SalesPrice1
            val_art.Article.Precio_Rebajas_2 = .TyC_SalesPrice2
            val_art.Article.Precio_Rebajas_3 = .TyC_SalesPrice3

            val_art.Article.Dto_Rebajas_1 = .TyC_DtoSalesPrice1
            val_art.Article.Dto_Rebajas_2 = .TyC_DtoSalesPrice2
            val_art.Article.Dto_Rebajas_3 = .TyC_DtoSalesPrice3

        End With

        ' ListaErroresValidacion is read after the assignments, so it judges the new values; any
        ' text is wrapped into a single message with the article code before the record is
        ' unlocked.
        msg_error = val_art.ListaErroresValidacion

        If msg_error.Length > 0 Then
            lstErrores.Add(String.Format(Traducs.Traducs.Traduc(20608), CType(401203, ErrorMessages.ErrorCode), codigo_art,
                                                                msg_error))
            res.ListaErroresArticulo = lstErrores
            val_art.Desbloquear(False)
            Exit Sub
        End If

        ' A failed save also unlocks and returns before any profile is touched, so profiles never
        ' receive prices the article itself did not keep.
        If val_art.Grabar(False, True, True, True) = False Then
            lstErrores.Add(String.Format(Traducs.Traducs.Traduc(20609), CType(401204, ErrorMessages.ErrorCode), codigo_art))
            res.ListaErroresArticulo = lstErrores
            val_art.Desbloquear(False)
            Exit Sub
        End If

        ' Profiles are handled only after the article save succeeded. From here on, a failure
        ' leaves the article changed while some profiles may still hold the old data.
        If aux.ProfilesList.Count > 0 Then

            ' This list is kept apart from lstErrores. Each time it gains a message it is assigned
            ' to res, so res ends up holding every profile error, and it stays as it was when all
            ' profiles succeed.
            Dim lstErroresPer As New Generic.List(Of String)

            For Each Perfil As ProfilesListInfo In aux.ProfilesList

                num_perfil = Perfil.Profile
                desc_perfil = Perfil.ProfileName

                ' Profile numbers outside 1 to 999 are reported and skipped: 0 or 1000 each give a
                ' message, while 999 is processed.
                If num_perfil < 1 Or num_perfil > 999 Then
                    lstErroresPer.Add(String.Format(Traducs.Traducs.Traduc(20610), CType(401205, ErrorMessages.ErrorCode), num_perfil))
                    res.ListaErroresArticulo = lstErroresPer
                ElseIf art_perf.Leer(num_perfil) = True Then
                    ' A profile whose Leer returns False is skipped with no message. A profile
                    ' that is read gets the saved article's data copied in and is then saved; only
                    ' a failed save is reported.
                    art_perf.CopiarDatosArticulo(val_art.Article)

                    If art_perf.Grabar(False, True, True, True) = False Then
                        lstErroresPer.Add(String.Format(Traducs.Traducs.Traduc(20613),
                                                        CType(401211, ErrorMessages.ErrorCode), codigo_art,
                                                        desc_art,
                                                        num_perfil,
                                                        desc_perfil))
                        res.ListaErroresArticulo = lstErroresPer
                    End If
                End If
            Next Perfil
        End If

    End Sub

    ''' <summary>
    ''' Replaces the editable data of an existing article from the request, then copies the result
    ''' into the listed profiles. Every field check runs first and sets its own flag. If any flag is
    ''' set, all matching messages go back together and nothing is saved. Only a clean request
    ''' reaches the article read, mapping, validation and save, and only a saved article reaches the
    ''' profile loop.
    ''' </summary>
    Public Sub ModifyArticleAndUpdateProfiles(ByVal aux As wsInputModifyArticleAndUpdateProfiles, ByVal res As wsOutputModifyArticleAndUpdateProfiles)

        Dim tadLeer As New zTableAdapter
        tadLeer.MostrarMensajesError = False

        Dim codigo_art As Long
        Dim desc_art As String

        Dim dtbArticulos As New DsArticulos.ArticulosDataTable

        Dim hayError_dto1 As Boolean = False
        Dim hayError_dto2 As Boolean = False
        Dim hayError_dto3 As Boolean = False
        Dim hayError_dto4 As Boolean = False
        Dim esNumero As Boolean = False
        Dim hayError_dto5 As Boolean = False
        Dim hayError_dto6 As Boolean = False
        Dim hayError_dto7 As Boolean = False
        Dim hayError_dto8 As Boolean = False

        Dim dtbDepart As New DsDepartamentos.DepartamentosDataTable
        Dim dtbIva As New DsIva.IvaDataTable
        Dim dtbPerfTerm As New DsPerfilesArticulos.Perfiles_TerminalDataTable
        Dim fIva As DsIva.IvaRow
        Dim fIvaCompra As DsIva.IvaRow

        Dim codigo_iva As Integer
        Dim nombre_ctro As String
        Dim valorIva As Integer
        Dim codi_perfil As Integer
        Dim desc_perfil As String

        Dim val_art As New ArticuloMantenimiento(False, False, True, False, False, False, False, False, False, False, False)
        Dim dtbDeptPerf As New DsPerfilesArticulos.Departamentos_PerfilesDataTable
        Dim dtbArtiPerf As New DsPerfilesArticulos.Articulos_PerfilDataTable

        Dim hayError_dtoUltimo As Boolean
        Dim msg_error As String

        Dim art_perf As New ProfileLineValidator(True)
        Dim todos_los_perfiles As Boolean = False

        Dim hayError_dto11 As Boolean = False
        Dim hayError_dto12 As Boolean = False
        Dim hayError_dto13 As Boolean = False
        Dim hayError_dto14 As Boolean = False
        Dim hayError_dto15 As Boolean = False

        Dim PerIvaVenta As Boolean = False
        Dim PerIva As Boolean = False
        ' Read once up front; it decides whether the purchase tax checks below apply at all.
        Dim esInventariable As Boolean = aux.ArticleData.Is_Inventoriable

        ' Profile IDs below 1, negatives included, are set to 0 in the request itself before
        ' mapping, so the mapped article carries 0 rather than a negative ID.
        If aux.ArticleData.POS_CommentsProfileID() < 1 Then
            aux.ArticleData.POS_CommentsProfileID() = 0
        End If

        If aux.ArticleData.POS_SupplementsProfileID() < 1 Then
            aux.ArticleData.POS_SupplementsProfileID() = 0
        End If

        If aux.ArticleData.SelfOrdering_CommentsProfileID() < 1 Then
            aux.ArticleData.SelfOrdering_CommentsProfileID() = 0
        End If

        If aux.ArticleData.SelfOrdering_SupplementsProfileID() < 1 Then
            aux.ArticleData.SelfOrdering_SupplementsProfileID() = 0
        End If

        ' With AllProfiles set, the target list becomes whatever the service returns for this
        ' article code.
        If aux.AllProfiles() = True Then
            todos_los_perfiles = True
        Else
            todos_los_perfiles = False
        End If

        If todos_los_perfiles = True Then
            aux.ProfilesList.Clear()
            aux.ProfilesList = servicioPerfiles.GetArticleProfiles(aux.ArticleData.ArtCode)
        End If

        ' Departments and tax rows are loaded in full once, so the several code lookups below are
        ' in-memory FindByCodigo calls rather than separate queries.
        tadLeer.Fill(dtbDepart, "Codigo,Descripcion", "Departamentos", "", "", True, True, "")
        tadLeer.Fill(dtbIva, "*", "Iva", "", "", False, True, "")

        codigo_art = aux.ArticleData.ArtCode

        Dim codigoIvaCompra As Integer
        Dim decPerImputacionGrupImputVar As Decimal
        Dim hayError_dto1Imputacion As Boolean

        ' Existence check by code: no rows sets the first flag, so the response says the article
        ' was not found. The record itself is read later, and only if every check passes.
        tadLeer.FillConParametros(dtbArticulos, "*", "Articulos", "Codigo=@ArtCode", New Generic.List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@ArtCode", codigo_art)}, "", False, True, "")
        If dtbArticulos.Rows.Count > 0 Then
            hayError_dto1 = 0
        Else
            hayError_dto1 = 1
        End If

        hayError_dto2 = 0
        desc_art = aux.ArticleData.ArtDescription

        ' The description must be non-empty and at most 40 characters: 40 passes and 41 fails. A
        ' Nothing description also counts as empty, because Visual Basic compares Nothing equal to
        ' an empty string, and OrElse then skips the Length call.
        If desc_art = "" OrElse desc_art.Length > 40 Then
            hayError_dto2 = 1
        End If

        ' codigo_iva receives the department code here; it must exist in the departments table
        ' loaded above, and it is the value echoed in the department message.
        codigo_iva = aux.ArticleData.DeptCode
        nombre_ctro = aux.ArticleData.DeptDescription

        If dtbDepart.FindByCodigo(codigo_iva) Is Nothing Then
            hayError_dto3 = 1
        Else
            hayError_dto3 = 0
        End If

        ' The sale tax code must exist, and the rate sent in TAVPer must equal that row's Iva. For
        ' example, code 7 found with rate 21 but TAVPer 10 sets esNumero. When the code is
        ' missing, esNumero stays False, so only the missing-code message appears.
        valorIva = aux.ArticleData.TAVCode

        fIva = Nothing
        fIva = dtbIva.FindByCodigo(valorIva)

        If fIva Is Nothing Then
            hayError_dto4 = 1
            esNumero = 0
        Else
            hayError_dto4 = 0
            If aux.ArticleData.TAVPer <> fIva.Iva Then
                esNumero = 1
            Else
                esNumero = 0
            End If
        End If

        ' Purchase tax is checked only for inventoriable articles. A code of 0 is its own error,
        ' an unknown code sets PerIvaVenta, and a known code with a different BuyTAVPer sets
        ' PerIva.
        If esInventariable Then
            codigoIvaCompra = aux.ArticleData.BuyTAVCode

            If codigoIvaCompra = 0 Then
                hayError_dto1Imputacion = True
            Else
                fIvaCompra = Nothing
                fIvaCompra = dtbIva.FindByCodigo(codigoIvaCompra)

                If fIvaCompra Is Nothing Then
                    PerIvaVenta = True
                    PerIva = False
                Else
                    PerIvaVenta = False
                    decPerImputacionGrupImputVar = aux.ArticleData.BuyTAVPer
                    If decPerImputacionGrupImputVar <> fIvaCompra.Iva Then
                        PerIva = True
                    Else
                        PerIva = False
                    End If
                End If
            End If
        End If

        ' Nothing graph descriptions become empty strings so the length checks below always have a
        ' string to measure; each one allows at most 7 characters.
        aux.ArticleData.GraphDescrip1 = If(aux.ArticleData.GraphDescrip1, "")
        aux.ArticleData.GraphDescrip2 = If(aux.ArticleData.GraphDescrip2, "")
        aux.ArticleData.GraphDescrip3 = If(aux.ArticleData.GraphDescrip3, "")
        If aux.ArticleData.GraphDescrip1.Length > 7 Then
            hayError_dto5 = 1
        Else
            hayError_dto5 = 0
        End If

        If aux.ArticleData.GraphDescrip2.Length > 7 Then
            hayError_dto6 = 1
        Else
            hayError_dto6 = 0
        End If

        If aux.ArticleData.GraphDescrip3.Length > 7 Then
            hayError_dto7 = 1
        Else
            hayError_dto7 = 0
        End If
        ' Nothing becomes empty before the 25-character limit on the auxiliary printer text is
        ' tested.
        If aux.ArticleData.AuxPrinters Is Nothing Then
            aux.ArticleData.AuxPrinters = String.Empty
        End If
        If aux.ArticleData.AuxPrinters.Length > 25 Then
            hayError_dto8 = 1
        Else
            hayError_dto8 = 0
        End If

        ' The same 0 to 99.99 rule as in ModifyPrices, reported with this method's own error
        ' codes.
        If aux.ArticleData.Dct1 < 0 OrElse aux.ArticleData.Dct1 > 99.99 Then
            hayError_dto11 = 1
        Else
            hayError_dto11 = 0
        End If

        If aux.ArticleData.Dct2 < 0 OrElse aux.ArticleData.Dct2 > 99.99 Then
            hayError_dto12 = 1
        Else
            hayError_dto12 = 0
        End If

        If aux.ArticleData.Dct3 < 0 OrElse aux.ArticleData.Dct3 > 99.99 Then
            hayError_dto13 = 1
        Else
            hayError_dto13 = 0
        End If

        If aux.ArticleData.Dct4 < 0 OrElse aux.ArticleData.Dct4 > 99.99 Then
            hayError_dto14 = 1
        Else
            hayError_dto14 = 0
        End If

        If aux.ArticleData.Dct5 < 0 OrElse aux.ArticleData.Dct5 > 99.99 Then
            hayError_dto15 = 1
        Else
            hayError_dto15 = 0
        End If

        'ASOCIACION DEL COMBINADO:
        Dim decDptoCombinadoDpto As Decimal
        Dim decDptoCombinadoMaxiPan As Decimal
        Dim hayErrorDptoCombinadoDpto As Boolean
        Dim hayErrorDptoCombinadoMaxiPan As Boolean
        Dim dtbMaxiPan As DsMaxiPantallas.MaxiPantalla_CabeceraDataTable

        ' CombinedAssocType 2 requires the linked department to exist in the loaded table, and
        ' type 3 requires the maxiscreen code to exist; any other type adds no check.
        If aux.ArticleData.CombinedAssocType = 2 Then

            decDptoCombinadoDpto = aux.ArticleData.CombinedDepartmentAssoc

            If dtbDepart.FindByCodigo(decDptoCombinadoDpto) Is Nothing Then
                hayErrorDptoCombinadoDpto = True
            Else
                hayErrorDptoCombinadoDpto = False
            End If
        ElseIf aux.ArticleData.CombinedAssocType = 3 Then
            decDptoCombinadoMaxiPan = aux.ArticleData.CombinedMaxiscreenAssoc
            dtbMaxiPan = New DsMaxiPantallas.MaxiPantalla_CabeceraDataTable
            ' Only the requested code is queried, so FindByCodigo finds a row exactly when that
            ' maxiscreen exists.
            tadLeer.Fill(dtbMaxiPan, "Codigo,Descripcion", "MaxiPantalla_Cabecera", String.Format("Codigo = {0}", decDptoCombinadoMaxiPan), "", True, True, "")
            If dtbMaxiPan.FindByCodigo(decDptoCombinadoMaxiPan) Is Nothing Then
                hayErrorDptoCombinadoMaxiPan = True
            Else
                hayErrorDptoCombinadoMaxiPan = False
            End If
        End If

        'GESTION DEL PLU DE DESCUENTO EN LOS PRECIOS PROPORCIONALES
        Dim hayError_dtoDinamicos(0 To 10) As Boolean
        ' The arrays run from 0 to 10, but only slots 2 to 9 are used, one per proportion price,
        ' so the slot number is the proportion number shown in the messages.
        Dim hayError_dtoDinamicosInactivo(0 To 10) As Boolean
        Dim hayError_dtoDinamicosSelf(0 To 10) As Boolean
        Dim idUtil(0 To 10) As Decimal
        Dim lstIdUtil As New List(Of Decimal)
        Dim decAux As Decimal
        Dim dtbPluDto As DsArticulos.ArticulosDataTable

        ' Discount PLU codes are stored per slot, and the distinct non-zero ones go into lstIdUtil
        ' so a single query can read them all. For example, proportions 2 and 3 both set to 500
        ' and the rest 0 give idUtil(2)=500, idUtil(3)=500 and lstIdUtil = {500}.
        decAux = aux.ArticleData.Proportion2PluDiscount()
        idUtil(2) = decAux
        If decAux <> 0 AndAlso Not lstIdUtil.Contains(decAux) Then lstIdUtil.Add(decAux)

        decAux = aux.ArticleData.Proportion3PluDiscount()
        idUtil(3) = decAux
        If decAux <> 0 AndAlso Not lstIdUtil.Contains(decAux) Then lstIdUtil.Add(decAux)

        decAux = aux.ArticleData.Proportion4PluDiscount()
        idUtil(4) = decAux
        If decAux <> 0 AndAlso Not lstIdUtil.Contains(decAux) Then lstIdUtil.Add(decAux)

        decAux = aux.ArticleData.Proportion5PluDiscount()
        idUtil(5) = decAux
        If decAux <> 0 AndAlso Not lstIdUtil.Contains(decAux) Then lstIdUtil.Add(decAux)

        decAux = aux.ArticleData.Proportion6PluDiscount()
        idUtil(6) = decAux
        If decAux <> 0 AndAlso Not lstIdUtil.Contains(decAux) Then lstIdUtil.Add(decAux)

        decAux = aux.ArticleData.Proportion7PluDiscount()
        idUtil(7) = decAux
        If decAux <> 0 AndAlso Not lstIdUtil.Contains(decAux) Then lstIdUtil.Add(decAux)

        decAux = aux.ArticleData.Proportion8PluDiscount()
        idUtil(8) = decAux
        If decAux <> 0 AndAlso Not lstIdUtil.Contains(decAux) Then lstIdUtil.Add(decAux)

        decAux = aux.ArticleData.Proportion9PluDiscount()
        idUtil(9) = decAux
        If decAux <> 0 AndAlso Not lstIdUtil.Contains(decAux) Then lstIdUtil.Add(decAux)

        dtbPluDto = New DsArticulos.ArticulosDataTable
        ' Only the code and the inactive flag are read for the collected codes; zero slots never
        ' enter the list and are skipped in the loop below.
        tadLeer.Fill(dtbPluDto, "Codigo, Articulo_Inactivo", "Articulos", zSQL.CadenaNumerosWhereIn(lstIdUtil.ToArray(), "Codigo"), "", True, True, "")
        ' Each non-zero slot is flagged as missing or, if found, as inactive, and separately when
        ' it points to the article itself. In the 500 example, a missing 500 flags both slots 2
        ' and 3 and yields two messages; if ArtCode is also 500, each slot gets the self-reference
        ' message as well.
        For I As Integer = 2 To 9
            If idUtil(I) <> 0 Then
                If dtbPluDto.FindByCodigo(idUtil(I)) Is Nothing Then 'se trata de un plu que no existe
                    hayError_dtoDinamicos(I) = True
                ElseIf dtbPluDto.FindByCodigo(idUtil(I)).Articulo_Inactivo = True Then
                    hayError_dtoDinamicosInactivo(I) = True
                End If
                If idUtil(I) = aux.ArticleData.ArtCode Then
                    hayError_dtoDinamicosSelf(I) = True
                End If
            End If
        Next

        ' Any single flag blocks the save; the combined-association flags and the discount PLU
        ' flags are folded in just after this.
        hayError_dtoUltimo =
            hayError_dto1 OrElse
            hayError_dto2 OrElse
            hayError_dto3 OrElse
            PerIvaVenta OrElse
            PerIva OrElse
            hayError_dto4 OrElse
            esNumero OrElse
            hayError_dto5 OrElse
            hayError_dto6 OrElse
            hayError_dto7 OrElse
            hayError_dto8 OrElse
            hayError_dto11 OrElse
            hayError_dto12 OrElse
            hayError_dto13 OrElse
            hayError_dto14 OrElse
            hayError_dto15 OrElse
            hayError_dto1Imputacion
        hayError_dtoUltimo = hayError_dtoUltimo OrElse hayErrorDptoCombinadoDpto OrElse hayErrorDptoCombinadoMaxiPan

        For I As Integer = 2 To 9
            hayError_dtoUltimo = hayError_dtoUltimo OrElse hayError_dtoDinamicos(I) OrElse hayError_dtoDinamicosInactivo(I) OrElse hayError_dtoDinamicosSelf(I)
        Next

        'esto solo se hace si hay errores
        If hayError_dtoUltimo = True Then

            ' Messages follow a fixed order, whatever order the checks ran in, each with its own
            ' code, so a client sees every problem of one request in one response.
            Dim listaErrores1 As New Generic.List(Of String)

            If hayError_dto1 = True Then
                listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20622), CType(400301, ErrorMessages.ErrorCode), codigo_art))
            End If

            If hayError_dto2 = True Then
                listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20600), CType(400302, ErrorMessages.ErrorCode)))
            End If

            If hayError_dto3 = True Then
                listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20601), CType(400303, ErrorMessages.ErrorCode), codigo_iva))
            End If

            If hayError_dto4 = True Then
                listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20602), CType(400304, ErrorMessages.ErrorCode), valorIva))
            End If

            If esNumero Then
                ' esNumero is set only when fIva was found, so its Iva rate is available to show
                ' beside the code that was sent.
                listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20603), CType(400305, ErrorMessages.ErrorCode), fIva.Iva, valorIva))
            End If
            If hayError_dto5 = True Then
                listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20604), CType(400316, ErrorMessages.ErrorCode)))
            End If
            If hayError_dto6 = True Then
                listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20605), CType(400317, ErrorMessages.ErrorCode)))
            End If
            If hayError_dto7 = True Then
                listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20606), CType(400318, ErrorMessages.ErrorCode)))
            End If

            If hayError_dto8 = True Then
                listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20607), CType(400319, ErrorMessages.ErrorCode)))
            End If

            If hayError_dto11 = True Then
                listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20761), CType(400322, ErrorMessages.ErrorCode)))
            End If
            If hayError_dto12 = True Then
                listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20763), CType(400323, ErrorMessages.ErrorCode)))
            End If
            If hayError_dto13 = True Then
                listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20762), CType(400324, ErrorMessages.ErrorCode)))
            End If
            If hayError_dto14 = True Then
                listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20764), CType(400325, ErrorMessages.ErrorCode)))
            End If
            If hayError_dto15 = True Then
                listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20765), CType(400326, ErrorMessages.ErrorCode)))
            End If

            If PerIvaVenta = True Then
                listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(22102), CType(400327, ErrorMessages.ErrorCode), codigoIvaCompra))
            End If

            If PerIva = True Then
                ' PerIva is set only when the purchase tax row was found, so fIvaCompra holds the
                ' rate that was compared with the value sent.
                listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(22103), CType(400328, ErrorMessages.ErrorCode), fIvaCompra.Iva, decPerImputacionGrupImputVar))
            End If

            If hayErrorDptoCombinadoDpto Then
                listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(22171), CType(400329, ErrorMessages.ErrorCode), decDptoCombinadoDpto))
            End If

            If hayErrorDptoCombinadoMaxiPan Then
                listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(22172), CType(400330, ErrorMessages.ErrorCode), decDptoCombinadoMaxiPan))
            End If

            For I As Integer = 2 To 9
                If hayError_dtoDinamicos(I) Then
                    listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(22173), CType(400331, ErrorMessages.ErrorCode), I, idUtil(I)))
                End If

                If hayError_dtoDinamicosInactivo(I) Then
                    listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(22174), CType(400332, ErrorMessages.ErrorCode), I, idUtil(I)))
                End If

                If hayError_dtoDinamicosSelf(I) = True Then
                    listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(22175), CType(400333, ErrorMessages.ErrorCode), I, idUtil(I)))
                End If
            Next

            If hayError_dto1Imputacion = True Then
                ' The missing purchase tax code message names the tax by the short name from the
                ' general parameters, in upper case.
                listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(22176), CType(400334, ErrorMessages.ErrorCode), AppState.GeneralParams.Nombre_Impuesto_Corto.ToUpper))
            End If

            res.ListaErroresArticulo = listaErrores1
            Exit Sub
        End If

        'Comprobar existe articulo con:
        If val_art.Leer(codigo_art) = False Then
            ' Reached after all checks pass, when the article cannot be read. This path uses Leer
            ' rather than the LeerConBloqueo call of ModifyPrices.
            res.ListaErroresArticulo = New Generic.List(Of String) From {String.Format(Traducs.Traducs.Traduc(20623), CType(400306, ErrorMessages.ErrorCode), codigo_art)}
            Exit Sub
        End If
        ' The mapper copies the request onto the loaded article, including the normalised profile
        ' IDs and strings prepared above.
        mapeadorArticulos.MapExportToArticle(val_art.Article, aux.ArticleData)

        ' Article-level validation of the mapped record; any text becomes one message and the save
        ' is skipped.
        msg_error = val_art.ListaErroresValidacion
        If msg_error.Length > 0 Then
            res.ListaErroresArticulo = New Generic.List(Of String) From {String.Format(Traducs.Traducs.Traduc(20608), CType(400307, ErrorMessages.ErrorCode), codigo_art,
                                                                msg_error)}
            Exit Sub
        End If
        If val_art.Grabar(False, True, True, True) = False Then
            res.ListaErroresArticulo = New Generic.List(Of String) From {String.Format(Traducs.Traducs.Traduc(20609), CType(400308, ErrorMessages.ErrorCode), codigo_art)}
            Exit Sub
        End If

        ' Profile propagation works as in ModifyPrices. Out-of-range numbers are reported,
        ' unreadable profiles are skipped without a message, and failed profile saves are reported
        ' with the article and profile codes and descriptions.
        If aux.ProfilesList.Count > 0 Then

            Dim lstErroresPer As New Generic.List(Of String)

            For Each Perfil As ProfilesListInfo In aux.ProfilesList

                codi_perfil = Perfil.Profile
                desc_perfil = Perfil.ProfileName

                If codi_perfil < 1 Or codi_perfil > 999 Then
                    lstErroresPer.Add(String.Format(Traducs.Traducs.Traduc(20610), CType(400320, ErrorMessages.ErrorCode), codi_perfil))
                    res.ListaErroresArticulo = lstErroresPer
                ElseIf art_perf.Leer(codi_perfil) = True Then
                    art_perf.CopiarDatosArticulo(val_art.Article)

                    If art_perf.Grabar(False, True, True, True) = False Then
                        lstErroresPer.Add(String.Format(Traducs.Traducs.Traduc(20613),
                                                        CType(400321, ErrorMessages.ErrorCode), codigo_art,
                                                        desc_art,
                                                        codi_perfil,
                                                        desc_perfil))
                        res.ListaErroresArticulo = lstErroresPer
                    End If

                End If
            Next Perfil
        End If

    End Sub

#End Region

#Region "Creaciones"

    ''' <summary>
    ''' Creates a new article from the request, optionally under a generated code, and copies it
    ''' into the listed profiles. All checks run and their messages go into one list; creation
    ''' starts only if that list is empty. The article is then opened as a new record, filled by the
    ''' mapper, given defaults, and saved. Profile failures are reported after that save.
    ''' </summary>
    Public Sub CreateArticleAndUpdateProfiles(ByVal aux As wsInputCreateArticleAndUpdateProfiles, ByVal res As wsOutputCreateArticleAndUpdateProfiles)

        Dim tadLeer As New zTableAdapter
        tadLeer.MostrarMensajesError = False

        Dim codigo_art As Long
        Dim desc_art As String

        Dim dtbArticulos As New DsArticulos.ArticulosDataTable

        Dim existe_articulo As Boolean = False
        Dim hayError_dto1 As Boolean = False
        Dim hayError_dto3 As Boolean = False
        Dim esNumero As Boolean = False
        Dim hayError_dto4 As Boolean = False
        Dim hayError_dto5 As Boolean = False
        Dim hayError_dto6 As Boolean = False
        Dim hayError_dto7 As Boolean = False
        Dim hayError_dto8 As Boolean = False

        Dim dtbIva As New DsIva.IvaDataTable
        Dim dtbPerfTerm As New DsPerfilesArticulos.Perfiles_TerminalDataTable
        Dim fIva As DsIva.IvaRow
        Dim fIvaCompra As DsIva.IvaRow

        Dim valorIva As Integer
        Dim codigo_perfil As Integer
        Dim desc_perfil As String

        Dim val_art As New ArticuloMantenimiento(False, False, True, False, False, False, False, False, False, False, False) With {.MostrarMensajesError = False}
        Dim dtbDeptPerf As New DsPerfilesArticulos.Departamentos_PerfilesDataTable
        Dim dtbArtiPerf As New DsPerfilesArticulos.Articulos_PerfilDataTable

        Dim hayError_dtoUltimo As Boolean
        Dim art_perf As New ProfileLineValidator(True)

        Dim todos_los_perfiles As Boolean
        Dim hayError_dto9 As Boolean = False

        Dim hayError_dto11 As Boolean = False
        Dim hayError_dto12 As Boolean = False
        Dim hayError_dto13 As Boolean = False
        Dim hayError_dto14 As Boolean = False
        Dim hayError_dto15 As Boolean = False
        Dim hayErrorCodigo As Boolean = False

        Dim esInventariable As Boolean
        Dim codigoIvaCompra As Integer
        Dim PerIvaVenta As Boolean = False
        Dim PerIva As Boolean = False
        Dim hayError_dto1Imputacion As Boolean = False

        esInventariable = aux.ArticleData.Is_Inventoriable
        ' A new article always starts with no comment or supplement profiles, whatever the request
        ' carried, and null texts become empty strings before the length checks.
        aux.ArticleData.POS_CommentsProfileID = 0
        aux.ArticleData.POS_SupplementsProfileID = 0
        aux.ArticleData.SelfOrdering_CommentsProfileID = 0
        aux.ArticleData.SelfOrdering_SupplementsProfileID = 0
        aux.ArticleData.AuxPrinters = If(aux.ArticleData.AuxPrinters, "")
        aux.ArticleData.GraphDescrip1 = If(aux.ArticleData.GraphDescrip1, "")
        aux.ArticleData.GraphDescrip2 = If(aux.ArticleData.GraphDescrip2, "")
        aux.ArticleData.GraphDescrip3 = If(aux.ArticleData.GraphDescrip3, "")

        If aux.AllProfiles() = True Then
            todos_los_perfiles = True
        Else
            todos_los_perfiles = False
        End If

        'si es automático el código generamos el nuevo código del artículo
        If aux.AutomaticCode() = True Then
            ' With AutomaticCode set, the request's code is replaced by one above the current
            ' maximum. The generated code is written into the request even when generation fails;
            ' that failure ends the call with a general error in res.ErrorMessage rather than an
            ' article message.
            Dim respuesta_datos As ToggleState

            respuesta_datos = GenerateAutomaticCode()

            aux.ArticleData.ArtCode = respuesta_datos.Code

            If respuesta_datos.Success = False Then
                ErrorMessages.AddError(res.ErrorMessage, CType(400800, ErrorMessages.ErrorCode), Traducs.Traducs.Traduc(20781))
                Exit Sub
            End If
        End If

        ' Here AllProfiles takes the profiles of the article's department.
        If todos_los_perfiles = True Then
            aux.ProfilesList.Clear()
            aux.ProfilesList = servicioPerfiles.GetDepartmentProfiles(aux.ArticleData.DeptCode)
        End If

        ' Tax rows and any article already holding this code are read for the tax and existence
        ' checks; departments are read separately with their own adapter.
        tadLeer.Fill(dtbIva, "*", "Iva", "", "", False, True, "")
        codigo_art = aux.ArticleData.ArtCode
        tadLeer.Fill(dtbArticulos, "*", "Articulos", "Codigo=" & codigo_art, "", False, True, "")

        Dim dtbDepart As New DsDepartamentos.DepartamentosDataTable
        Dim tadDepart As New zTableAdapter
        tadDepart.MostrarMensajesError = False
        tadDepart.Fill(dtbDepart, "*", "Departamentos", "", "", True, True, "")

        ' Codes must be 1 to 9999999999999, at most 13 digits, so 0 or 10000000000000 fails. A
        ' generated code past that limit has already ended the call above.
        If codigo_art < 1 Or codigo_art > 9999999999999 Then
            hayErrorCodigo = True
        End If

        ' A row already holding this code means the article exists, and that blocks creation.
        If dtbArticulos.Rows.Count > 0 Then
            existe_articulo = 1
        Else
            existe_articulo = 0
        End If

        'si el código es manual se valida
        If Not aux.AutomaticCode() AndAlso val_art.ValidarCodigoManual(codigo_art.ToString(), codigo_art, True) <> "" Then
            ' Manual codes also go through ValidarCodigoManual, and any non-empty text it returns
            ' counts as an error; generated codes skip this check.
            hayError_dto9 = True
        End If

        hayError_dto1 = 0
        desc_art = aux.ArticleData.ArtDescription

        ' Same description rule as in the edit path: Nothing, empty, or longer than 40 characters
        ' fails.
        If desc_art = "" OrElse desc_art.Length > 40 Then
            hayError_dto1 = 1
        End If

        'Validamos si existe el iva que nos llega
        valorIva = aux.ArticleData.TAVCode

        fIva = Nothing
        fIva = dtbIva.FindByCodigo(valorIva)

        If fIva Is Nothing Then
            hayError_dto3 = 1
            esNumero = 0
        Else
            hayError_dto3 = 0
            If aux.ArticleData.TAVPer <> fIva.Iva Then
                esNumero = 1
            Else
                esNumero = 0
            End If
        End If

        ' Purchase tax rules match the edit path; here the mismatch message reads BuyTAVPer
        ' straight from the request.
        If esInventariable Then
            codigoIvaCompra = aux.ArticleData.BuyTAVCode

            If codigoIvaCompra = 0 Then
                hayError_dto1Imputacion = True
            Else
                fIvaCompra = Nothing
                fIvaCompra = dtbIva.FindByCodigo(codigoIvaCompra)

                If fIvaCompra Is Nothing Then
                    PerIvaVenta = True
                    PerIva = False
                Else
                    PerIvaVenta = False
                    If aux.ArticleData.BuyTAVPer <> fIvaCompra.Iva Then
                        PerIva = True
                    Else
                        PerIva = False
                    End If
                End If
            End If
        End If

        If aux.ArticleData.GraphDescrip1.Length > 7 Then
            hayError_dto4 = 1
        Else
            hayError_dto4 = 0
        End If

        If aux.ArticleData.GraphDescrip2.Length > 7 Then
            hayError_dto5 = 1
        Else
            hayError_dto5 = 0
        End If

        If aux.ArticleData.GraphDescrip3.Length > 7 Then
            hayError_dto6 = 1
        Else
            hayError_dto6 = 0
        End If
        If aux.ArticleData.AuxPrinters Is Nothing Then
            aux.ArticleData.AuxPrinters = String.Empty
        End If
        If aux.ArticleData.AuxPrinters.Length > 25 Then
            hayError_dto7 = 1
        Else
            hayError_dto7 = 0
        End If

        ' Besides the 25-character limit, the printer text must be accepted by ResponseParser's
        ' ImpresoraValida; a rejection sets its own flag and message.
        hayError_dto8 = Not ResponseParser.Instancia().ImpresoraValida(aux.ArticleData.AuxPrinters)

        If aux.ArticleData.Dct1 < 0 OrElse aux.ArticleData.Dct1 > 99.99 Then
            hayError_dto11 = 1
        Else
            hayError_dto11 = 0
        End If

        If aux.ArticleData.Dct2 < 0 OrElse aux.ArticleData.Dct2 > 99.99 Then
            hayError_dto12 = 1
        Else
            hayError_dto12 = 0
        End If

        If aux.ArticleData.Dct3 < 0 OrElse aux.ArticleData.Dct3 > 99.99 Then
            hayError_dto13 = 1
        Else
            hayError_dto13 = 0
        End If

        If aux.ArticleData.Dct4 < 0 OrElse aux.ArticleData.Dct4 > 99.99 Then
            hayError_dto14 = 1
        Else
            hayError_dto14 = 0
        End If

        If aux.ArticleData.Dct5 < 0 OrElse aux.ArticleData.Dct5 > 99.99 Then
            hayError_dto15 = 1
        Else
            hayError_dto15 = 0
        End If

        'ASOCIACION DEL COMBINADO:
        Dim decDptoCombinadoDpto As Decimal
        Dim hayErrorDptoCombinadoDpto As Boolean
        Dim decDptoCombinadoMaxiPan As Decimal
        Dim hayErrorDptoCombinadoMaxiPan As Boolean
        Dim dtbMaxiPan As DsMaxiPantallas.MaxiPantalla_CabeceraDataTable

        ' Combined association checks match the edit path: type 2 against the loaded departments,
        ' type 3 by a one-code maxiscreen query.
        If aux.ArticleData.CombinedAssocType = 2 Then

            decDptoCombinadoDpto = aux.ArticleData.CombinedDepartmentAssoc

            If dtbDepart.FindByCodigo(decDptoCombinadoDpto) Is Nothing Then
                hayErrorDptoCombinadoDpto = True
            Else
                hayErrorDptoCombinadoDpto = False
            End If
        ElseIf aux.ArticleData.CombinedAssocType = 3 Then
            decDptoCombinadoMaxiPan = aux.ArticleData.CombinedMaxiscreenAssoc
            dtbMaxiPan = New DsMaxiPantallas.MaxiPantalla_CabeceraDataTable
            tadLeer.Fill(dtbMaxiPan, "Codigo,Descripcion", "MaxiPantalla_Cabecera", String.Format("Codigo = {0}", decDptoCombinadoMaxiPan), "", True, True, "")
            If dtbMaxiPan.FindByCodigo(decDptoCombinadoMaxiPan) Is Nothing Then
                hayErrorDptoCombinadoMaxiPan = True
            Else
                hayErrorDptoCombinadoMaxiPan = False
            End If
        End If

        'GESTION DEL PLU DE DESCUENTO EN LOS PRECIOS PROPORCIONALES
        Dim hayError_dtoDinamicos(0 To 10) As Boolean
        Dim hayError_dtoDinamicosInactivo(0 To 10) As Boolean
        Dim hayError_dtoDinamicosSelf(0 To 10) As Boolean
        Dim idUtil(0 To 10) As Decimal
        Dim lstIdUtil As New List(Of Decimal)
        Dim decAux As Decimal
        Dim dtbPluDto As DsArticulos.ArticulosDataTable

        ' Discount PLU slots 2 to 9 are gathered, read in one query and flagged as in the edit
        ' path; a slot equal to the new article's own code counts as a self-reference.
        decAux = aux.ArticleData.Proportion2PluDiscount()
        idUtil(2) = decAux
        If decAux <> 0 AndAlso Not lstIdUtil.Contains(decAux) Then lstIdUtil.Add(decAux)

        decAux = aux.ArticleData.Proportion3PluDiscount()
        idUtil(3) = decAux
        If decAux <> 0 AndAlso Not lstIdUtil.Contains(decAux) Then lstIdUtil.Add(decAux)

        decAux = aux.ArticleData.Proportion4PluDiscount()
        idUtil(4) = decAux
        If decAux <> 0 AndAlso Not lstIdUtil.Contains(decAux) Then lstIdUtil.Add(decAux)

        decAux = aux.ArticleData.Proportion5PluDiscount()
        idUtil(5) = decAux
        If decAux <> 0 AndAlso Not lstIdUtil.Contains(decAux) Then lstIdUtil.Add(decAux)

        decAux = aux.ArticleData.Proportion6PluDiscount()
        idUtil(6) = decAux
        If decAux <> 0 AndAlso Not lstIdUtil.Contains(decAux) Then lstIdUtil.Add(decAux)

        decAux = aux.ArticleData.Proportion7PluDiscount()
        idUtil(7) = decAux
        If decAux <> 0 AndAlso Not lstIdUtil.Contains(decAux) Then lstIdUtil.Add(decAux)

        decAux = aux.ArticleData.Proportion8PluDiscount()
        idUtil(8) = decAux
        If decAux <> 0 AndAlso Not lstIdUtil.Contains(decAux) Then lstIdUtil.Add(decAux)

        decAux = aux.ArticleData.Proportion9PluDiscount()
        idUtil(9) = decAux
        If decAux <> 0 AndAlso Not lstIdUtil.Contains(decAux) Then lstIdUtil.Add(decAux)

        dtbPluDto = New DsArticulos.ArticulosDataTable
        tadLeer.Fill(dtbPluDto, "Codigo, Articulo_Inactivo", "Articulos", zSQL.CadenaNumerosWhereIn(lstIdUtil.ToArray(), "Codigo"), "", True, True, "")
        For I As Integer = 2 To 9
            If idUtil(I) <> 0 Then
                If dtbPluDto.FindByCodigo(idUtil(I)) Is Nothing Then 'se trata de un plu que no existe
                    hayError_dtoDinamicos(I) = True
                ElseIf dtbPluDto.FindByCodigo(idUtil(I)).Articulo_Inactivo = True Then
                    hayError_dtoDinamicosInactivo(I) = True
                End If
                If idUtil(I) = aux.ArticleData.ArtCode Then
                    hayError_dtoDinamicosSelf(I) = True
                End If
            End If
        Next

        hayError_dtoUltimo =
            hayErrorCodigo Or
            existe_articulo Or
            hayError_dto1 Or
            hayError_dto3 Or
            esNumero Or
            PerIvaVenta Or
            PerIva Or
            hayError_dto4 Or
            hayError_dto5 Or
            hayError_dto6 Or
            hayError_dto7 Or
            hayError_dto9 Or
            hayError_dto11 Or
            hayError_dto12 Or
            hayError_dto13 Or
            hayError_dto14 Or
            hayError_dto15 Or
            hayError_dto8
        hayError_dtoUltimo = hayError_dtoUltimo OrElse hayErrorDptoCombinadoDpto OrElse hayErrorDptoCombinadoMaxiPan

        For I As Integer = 2 To 9
            hayError_dtoUltimo = hayError_dtoUltimo OrElse hayError_dtoDinamicos(I) OrElse hayError_dtoDinamicosInactivo(I) OrElse hayError_dtoDinamicosSelf(I)
        Next

        ' The list is filled according to the flags, and the decision to stop is taken from its
        ' count, so the department check appended after the flag messages also blocks creation.
        Dim listaErrores1 As New Generic.List(Of String)

        If hayErrorCodigo = True Then
            listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20814), CType(400723, ErrorMessages.ErrorCode), codigo_art))
        End If

        If existe_articulo = True Then
            listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20599), CType(400701, ErrorMessages.ErrorCode), codigo_art))
        End If

        If hayError_dto1 = True Then
            listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20600), CType(400702, ErrorMessages.ErrorCode)))
        End If

        If hayError_dto3 = True Then
            listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20602), CType(400704, ErrorMessages.ErrorCode), valorIva))
        End If

        If esNumero Then
            listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20603), CType(400705, ErrorMessages.ErrorCode), fIva.Iva, valorIva))
        End If

        If hayError_dto4 = True Then
            listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20604), CType(400712, ErrorMessages.ErrorCode)))
        End If

        If hayError_dto5 = True Then
            listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20605), CType(400713, ErrorMessages.ErrorCode)))
        End If

        If hayError_dto6 = True Then
            listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20606), CType(400714, ErrorMessages.ErrorCode)))
        End If
        If hayError_dto7 = True Then
            listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20607), CType(400715, ErrorMessages.ErrorCode)))
        End If

        If hayError_dto8 = True Then
            listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20815), CType(400724, ErrorMessages.ErrorCode)))
        End If

        If hayError_dto9 = True Then
            listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20782), CType(400717, ErrorMessages.ErrorCode)))
        End If

        If hayError_dto11 = True Then
            listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20761), CType(400718, ErrorMessages.ErrorCode)))
        End If

        If hayError_dto12 = True Then
            listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20763), CType(400719, ErrorMessages.ErrorCode)))
        End If

        If hayError_dto13 = True Then
            listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20762), CType(400720, ErrorMessages.ErrorCode)))
        End If

        If hayError_dto14 = True Then
            listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20764), CType(400721, ErrorMessages.ErrorCode)))
        End If

        If hayError_dto15 = True Then
            listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20765), CType(400722, ErrorMessages.ErrorCode)))
        End If

        If PerIvaVenta = True Then
            listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(22102), CType(400726, ErrorMessages.ErrorCode), codigoIvaCompra))
        End If

        If PerIva = True Then
            listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(22103), CType(400727, ErrorMessages.ErrorCode), fIvaCompra.Iva, aux.ArticleData.BuyTAVPer))
        End If

        If hayErrorDptoCombinadoDpto Then
            listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(22171), CType(400729, ErrorMessages.ErrorCode), decDptoCombinadoDpto))
        End If

        If hayErrorDptoCombinadoMaxiPan Then
            listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(22172), CType(400730, ErrorMessages.ErrorCode), decDptoCombinadoMaxiPan))
        End If

        For I As Integer = 2 To 9
            If hayError_dtoDinamicos(I) Then
                listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(22173), CType(400731, ErrorMessages.ErrorCode), I, idUtil(I)))
            End If
            If hayError_dtoDinamicosInactivo(I) Then
                listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(22174), CType(400732, ErrorMessages.ErrorCode), I, idUtil(I)))
            End If
            If hayError_dtoDinamicosSelf(I) Then
                listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(22175), CType(400733, ErrorMessages.ErrorCode), I, idUtil(I)))
            End If
        Next

        If hayError_dto1Imputacion = True Then
            listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(22176), CType(400334, ErrorMessages.ErrorCode), AppState.GeneralParams.Nombre_Impuesto_Corto.ToUpper))
        End If

        Dim fDepart As DsDepartamentos.DepartamentosRow
        ' The sale department is checked last. fDepart is kept because the colour inheritance
        ' below reads it, and it cannot be Nothing there, since a missing department adds a
        ' message and stops the call at the count check.
        fDepart = dtbDepart.FindByCodigo(aux.ArticleData.DeptCode)
        If fDepart Is Nothing Then
            listaErrores1.Add(String.Format(Traducs.Traducs.Traduc(20601), CType(400703, ErrorMessages.ErrorCode), aux.ArticleData.DeptCode))
        End If

        If listaErrores1.Count > 0 Then
            res.ListaErroresArticulo = listaErrores1
            Exit Sub
        End If

        ' NuevoConBloqueo opens a new record under this code. A failure puts the handler's
        ' exception text into res.ErrorMessage, and nothing is saved.
        If Not val_art.NuevoConBloqueo(codigo_art) Then
            ErrorMessages.AddError(res.ErrorMessage, CType(400725, ErrorMessages.ErrorCode), val_art.CadenaExcepcion)
            Exit Sub
        End If

        mapeadorArticulos.MapExportToArticle(val_art.Article, aux.ArticleData)

        ' When this general parameter is on, the background and text colours come from the
        ' department and override the mapped values.
        If AppState.GeneralParams.EnPlus_HeredarColorDepar Then
            val_art.Article.Color_Fondo = fDepart.Color_Fondo
            val_art.Article.Color_Letra = fDepart.Color_Letra
        End If

        ' An article sent with target profiles is forced active and saleable at the point of sale,
        ' overriding whatever the mapper set.
        If aux.ProfilesList.Count > 0 Then
            val_art.Article.Articulo_Inactivo = False
            val_art.Article.Es_Articulo_Vendible_TPV = True
        End If

        ' Runs after the mapping and the defaults above, so it sees the final header values before
        ' the save.
        val_art.RellenaNulosCabecera()

        ' A failed save returns one message holding the handler's validation text; unlike the edit
        ' path, no separate validation step runs before the save.
        If val_art.Grabar(False, True, True, True) = False Then
            res.ListaErroresArticulo = New Generic.List(Of String) From {String.Format(Traducs.Traducs.Traduc(20608), CType(400706, ErrorMessages.ErrorCode), codigo_art, val_art.ListaErroresValidacion)}
            Exit Sub
        End If

        If aux.ProfilesList.Count > 0 Then

            Dim lstErroresPer As New Generic.List(Of String)

            For Each Perfil As ProfilesListInfo In aux.ProfilesList

                codigo_perfil = Perfil.Profile
                desc_perfil = Perfil.ProfileName

                If codigo_perfil < 1 Or codigo_perfil > 999 Then
                    lstErroresPer.Add(String.Format(Traducs.Traducs.Traduc(20610), CType(400716, ErrorMessages.ErrorCode), codigo_perfil))
                    res.ListaErroresArticulo = lstErroresPer
                ElseIf art_perf.Leer(codigo_perfil) = True Then
                    ' Creation passes True as the extra argument to CopiarDatosArticulo, which the
                    ' edit paths leave out.
                    art_perf.CopiarDatosArticulo(val_art.Article, True)

                    If art_perf.Grabar(False, True, True, True) = False Then
                        lstErroresPer.Add(String.Format(Traducs.Traducs.Traduc(20613),
                                                        CType(400710, ErrorMessages.ErrorCode), codigo_art,
                                                        desc_art,
                                                        codigo_perfil,
                                                        desc_perfil))
                        res.ListaErroresArticulo = lstErroresPer
                    End If

                End If
            Next Perfil
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Imports alternative codes row by row and builds a text report, so bad rows do not stop the
    ''' others. Each row is checked in turn and skipped with a numbered message at the first rule it
    ''' breaks. A row that passes is added as a new line of its main article and saved at once. A
    ''' failed duplicate query ends the whole import with an SQL-error job; rows already passed to
    ''' Grabar are not undone here.
    ''' </summary>
    Public Function ImportAlternativeCodes(alt As List(Of ImportExportAlternativeCode)) As ImportAlternativeCodesJob
        Dim decCodigo_Alternativo As Decimal
        Dim line = 0

        ' clsTbla is used only to ask whether a code belongs to some article; clsLin, built with
        ' different flags, is the handler whose lines receive the new rows.
        Dim clsTbla As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)
        Dim clsLin As New ArticuloMantenimiento(False, False, True, False, True, False, False, False, False, False, False)
        Dim qry As String

        Dim drw As DsArticulos.Articulos_AlternativosRow
        Dim dtb As New DsArticulos.Articulos_AlternativosDataTable
        Dim linea As Decimal

        ' Running report returned at the end; each entry ends with two line breaks, and an empty
        ' report means no row produced a message.
        Dim msg As String = String.Empty

        'Se hace un bucle que va hacer 1 iteración POR CADA ELEMENTO de la lista que pasamos
        For Each itm As ImportExportAlternativeCode In alt
            ' Row numbers in the messages are 1-based positions in the list, counted before any
            ' skip, so they match the caller's input order.
            line += 1

            'VALIDACIONES

            'Se comprueba que la longitud del código principal sea la correcta
            If (itm.PLU.ToString.Length() < 1) OrElse (Not itm.PLU.ToString.Length <= 13) Then
                ' The PLU is judged on its text form and must have 1 to 13 characters:
                ' 1234567890123 passes and 12345678901234 is rejected.
                msg &= $"EN LA FILA {line}, EL CAMPO 'CÓDIGO' TIENE UNA LONGITUD INCORRECTA. LA LONGITUD MÍNIMA ES DE 1 DÍGITO, LA LONGITUD MÁXIMA ES DE 13 DÍGITOS" & ControlChars.NewLine & ControlChars.NewLine
                Continue For
            End If

            'Se comprueba que el código principal sea numérico
            If Not zRutinas.IsNumericoPuro(itm.PLU.ToString) Then
                ' A main code whose text is not a pure integer skips the row.
                msg &= $"EN LA FILA {line}, EL CAMPO 'CÓDIGO' NO ES UN NÚMERO ENTERO" & ControlChars.NewLine & ControlChars.NewLine
                Continue For
            End If

            'Se recorta el código alternativo a 20 caracteres
            If itm.AlternativePLUCode.Length > 20 Then
                ' An alternative code longer than 20 characters is cut to its first 20; the row
                ' continues, with a warning in the report rather than a skip.
                itm.AlternativePLUCode = itm.AlternativePLUCode.Substring(0, 20)
                msg &= $"EN LA FILA {line}, EL CAMPO 'CÓDIGO ALTERNATIVO' HA SIDO RECORTADO A 20 CARÁCTERES" & ControlChars.NewLine & ControlChars.NewLine
            End If

            ' Upper-casing happens before every comparison and query below, so duplicates are
            ' matched on the upper-case form, and the row is stored that way.
            itm.AlternativePLUCode = itm.AlternativePLUCode.ToUpper

            'Se comprueba que el código de proveedor esté entre 0 y 999999999
            If itm.SupplierCode < 0 Or itm.SupplierCode > 999999999 Then
                ' The supplier code must be 0 to 999999999; the later rules treat 0 differently
                ' from any supplier above it.
                msg &= $"EN LA FILA {line}, EL CAMPO 'SupplierCode' ESTÁ FUERA DE RANGO. MIN: 0 => MAX: 999999999" & ControlChars.NewLine & ControlChars.NewLine
                Continue For
            End If

            itm.Units = zDecimales.FUdsAlmacen(itm.Units)

            'Se comprueba que el tipo sea 1, 2 ó 3
            If (itm.AlternativePLUCodeType <> EnumImportExportAlternativeCode.BuyCode) And
               (itm.AlternativePLUCodeType <> EnumImportExportAlternativeCode.SellCode) And
               (itm.AlternativePLUCodeType <> EnumImportExportAlternativeCode.BuyAndSellCode) Then
                ' The type must be BuyCode, SellCode or BuyAndSellCode; any other value skips the
                ' row.
                msg &= $"EN LA FILA {line}, EL CAMPO 'TIPO' TIENE UN VALOR INCORRECTO" & ControlChars.NewLine & ControlChars.NewLine
                Continue For
            End If

            'Si el código principal es igual al código alternativo, se comprueba que el artículo es sólo de compra y el proveedor sea 0
            If itm.AlternativePLUCode.Length = 13 AndAlso zRutinas.IsNumericoPuro(itm.AlternativePLUCode) AndAlso
               itm.AlternativePLUCodeType = EnumImportExportAlternativeCode.BuyCode AndAlso
               itm.SupplierCode = 0 AndAlso
               itm.AlternativePLUCode = itm.PLU.ToString Then
                ' A purchase-only code for supplier 0 may not repeat the main code when it is a
                ' 13-character number. For PLU 1234567890123 with that same alternative, BuyCode
                ' and supplier 0, the row is rejected; supplier 5 gets past this rule.
                msg &= $"EN LA FILA {line}, EL CÓDIGO ALTERNATIVO COINCIDE CON EL CÓDIGO PRINCIPAL, SIENDO EL ARTÍCULO DE SÓLO COMPRA Y EL CÓDIGO DE PROVEEDOR, EL UNIVERSAL" & ControlChars.NewLine & ControlChars.NewLine
                Continue For
            End If

            'Comprobar que el código alternativo no coincida con el principal en artículos de tipo 2 o 3
            If (itm.AlternativePLUCodeType = EnumImportExportAlternativeCode.SellCode Or itm.AlternativePLUCodeType = EnumImportExportAlternativeCode.BuyAndSellCode) AndAlso
               zRutinas.IsNumericoPuro(itm.AlternativePLUCode) AndAlso
               itm.PLU.ToString.Length <= 13 AndAlso
               itm.AlternativePLUCode = itm.PLU.ToString Then
                ' Sale and buy-and-sale codes that are numeric may not equal the main code,
                ' whatever their supplier.
                msg &= $"EN LA FILA {line}, EL CÓDIGO ALTERNATIVO COINCIDE CON EL CÓDIGO PRINCIPAL, SIENDO EL ARTÍCULO DE VENTA O DE COMPRA-VENTA" & ControlChars.NewLine & ControlChars.NewLine
                Continue For
            End If

            'Comprobar que un código alternativo numérico no coincida con otro código principal
            If Not (itm.SupplierCode > 0 And itm.AlternativePLUCodeType = EnumImportExportAlternativeCode.BuyCode) AndAlso
               zRutinas.IsNumericoPuro(itm.AlternativePLUCode) AndAlso
               itm.AlternativePLUCode.Length <= 13 Then
                ' This check applies unless the row is a purchase code with a supplier above 0.
                ' The numeric alternative is parsed, and if an article with that code exists the
                ' row is skipped. BuyCode with supplier 7 is exempt; BuyCode with supplier 0 is
                ' not.
                zDecimales.TryParseRenverel(itm.AlternativePLUCode, decCodigo_Alternativo)
                If clsTbla.Leer(decCodigo_Alternativo) Then
                    msg &= $"EN LA FILA {line}, EL CÓDIGO ALTERNATIVO ES NUMÉRICO, EL CÓDIGO DE PROVEEDOR NO ES EL UNIVERSAL, EL ARTÍCULO ES DE VENTA O COMPRA-VENTA Y COINCIDE CON OTRO CÓDIGO PRINCIPAL" & ControlChars.NewLine & ControlChars.NewLine
                    Continue For
                End If
            End If

            'Comprobar que no exista un elemento igual que el código que mando, siendo un artículo de tipo 2 o 3
            If itm.AlternativePLUCodeType = EnumImportExportAlternativeCode.SellCode Or itm.AlternativePLUCodeType = EnumImportExportAlternativeCode.BuyAndSellCode Then
                ' For sale and buy-and-sale rows, the alternative code may not appear on any other
                ' article at all; Codigo <> @Codigo leaves out the rows of the same article.
                qry = "Codigo_Alternativo = @CodigoAlternativo AND Codigo <> @Codigo"
                If Not sesion.FillTable(dtb, "Codigo,Linea", "Articulos_Alternativos", qry,
                                        New List(Of SqlClient.SqlParameter) From {
                                            New SqlClient.SqlParameter("@CodigoAlternativo", itm.AlternativePLUCode),
                                            New SqlClient.SqlParameter("@Codigo", itm.PLU)},
                                        "", True, True, "") Then
                    ' A failed query stops the import at once; only the mode is passed, not the
                    ' report built so far.
                    Return New ImportAlternativeCodesJob(ImportAlternativeCodesJob.ImportMode.ErrorSQL)
                End If

                If dtb.Rows.Count > 0 Then
                    msg &= $"EN LA FILA {line}, UN CÓDIGO ALTERNATIVO DE VENTA NO PUEDE SER IGUAL QUE NINGÚN OTRO CÓDIGO ALTERNATIVO TAMBIÉN DE VENTA O DE COMPRA/VENTA" & ControlChars.NewLine & ControlChars.NewLine
                    Continue For
                End If
            End If

            'Comprobar que no exista un elemento igual que el código más el proveedor.
            qry = "Codigo_Alternativo = @CodigoAlternativo AND Codigo_Proveedor = @CodigoProveedor AND Codigo <> @Codigo"
            ' For every type, the same alternative code with the same supplier may not exist on
            ' another article.
            If Not sesion.FillTable(dtb, "Codigo,Linea", "Articulos_Alternativos", qry,
                                    New List(Of SqlClient.SqlParameter) From {
                                        New SqlClient.SqlParameter("@CodigoAlternativo", itm.AlternativePLUCode),
                                        New SqlClient.SqlParameter("@CodigoProveedor", itm.SupplierCode),
                                        New SqlClient.SqlParameter("@Codigo", itm.PLU)},
                                    "", True, True, "") Then
                Return New ImportAlternativeCodesJob(ImportAlternativeCodesJob.ImportMode.ErrorSQL)
            End If

            If dtb.Rows.Count > 0 Then
                msg &= $"EN LA FILA {line}, UN CÓDIGO ALTERNATIVO DE UN DETERMINADO PROVEEDOR NO PUEDE SER IGUAL QUE NINGÚN OTRO CÓDIGO ALTERNATIVO CON EL MISMO PROVEEDOR" & ControlChars.NewLine & ControlChars.NewLine
                Continue For
            End If

            'Si todo va bien, se procede a importar las líneas. Hay que comprobar que el código principal pertenezca a un artículo

            Dim codigoPrincipal As Long = itm.PLU

            ' The main article must exist; the new line is built on clsLin only after this read
            ' succeeds.
            If Not clsLin.Leer(codigoPrincipal) Then
                msg &= $"EN LA FILA {line}, SE HA ESPECIFICADO UN CÓDIGO PRINCIPAL DE ARTÍCULO INEXISTENTE" & ControlChars.NewLine & ControlChars.NewLine
                Continue For
            End If

            'SE CREA UNA NUEVA LÍNEA
            drw = CType(clsLin.Lin(5).NewRow, DsArticulos.Articulos_AlternativosRow)
            drw.Codigo = codigoPrincipal
            linea = (clsLin.Lineas_MaximoValorEntero(5, "Linea") + 1)
            'Comprobar que no se sobrepasa el límite
            If linea > 99999 Then
                msg &= $"EN LA FILA {line}, NO ES POSIBLE CREAR MÁS LÍNEAS, YA QUE SE EXCEDE DEL MÁXIMO DE 99999" & ControlChars.NewLine & ControlChars.NewLine
                Continue For
            End If
            drw.Linea = linea

            drw.Codigo_Alternativo = itm.AlternativePLUCode
            drw.Codigo_Proveedor = itm.SupplierCode
            drw.Unidades = itm.Units
            drw.Tipo = CInt(itm.AlternativePLUCodeType)
            ' The row is added and saved straight away, so a save failure is reported for that row
            ' alone, and later rows still run.
            clsLin.Lin(5).Rows.Add(drw)

            'Se comprueba si la línea se ha grabado correctamente
            If Not clsLin.Grabar(False, True, True, True) Then
                msg &= $"EN LA FILA {line}, SE HA PRODUCIDO UN ERROR AL GRABAR LA LÍNEA" & ControlChars.NewLine & ControlChars.NewLine
            End If

        Next

        Return New ImportAlternativeCodesJob(msg)
    End Function

    ''' <summary>
    ''' The code a new article takes when the request asks for an automatic one: one above the
    ''' highest article code (1 for none). Not a success when the articles cannot be read or the
    ''' code would pass 13 digits.
    ''' </summary>
    Public Shared Function GenerateAutomaticCode() As ToggleState
        Dim fAdaptador As New zTableAdapter
        fAdaptador.MostrarMensajesError = False
        Dim fMaximo As Object = fAdaptador.EjecutarEscalar("SELECT MAX(Codigo) FROM Articulos")
        ' A read error gives code 0 without success, which makes CreateArticleAndUpdateProfiles
        ' stop with its automatic-code error.
        If fAdaptador.ErrorCodigo <> 0 Then Return New ToggleState(0, False)
        ' An empty table returns NULL, which counts as 0, so the first code is 1. A maximum of
        ' 4711 gives 4712, and 9999999999999 gives 10000000000000, which fails the 13-digit test
        ' on the next line.
        Dim fCodigo As Long = If(fMaximo Is Nothing OrElse IsDBNull(fMaximo), 0L, CLng(fMaximo)) + 1
        Return New ToggleState(fCodigo, fCodigo <= 9999999999999L)
    End Function

#Region "Búsquedas"

    ''' <summary>
    ''' The articles of the codes given (the page a profile search chose), in the web selection
    ''' of pFiltroWeb; the total is the number found.
    ''' </summary>
    Public Function ListarArticulos(ByVal pCodigos As IEnumerable(Of Long), ByVal pFiltroWeb As BrabeRo.WebLink_Enums.WebArticleFilter) As IResultSet(Of FilteredCommand.FilteredCommandStep, ArticleListResult)
        ' The codes are read into a list once, so the emptiness test and the join see the same
        ' sequence.
        Dim fCodigos As List(Of Long) = pCodigos.ToList()
        ' No codes means an empty list with total 0 and no query at all.
        If fCodigos.Count = 0 Then Return New FilteredCommand(New List(Of LantaZa.WebLink_ComandosEncriptados_InOut.InternalArticleListDataType), 0)
        ' The IN list is built from Long values, so it holds only digits and commas; the web
        ' selection clause follows it.
        Dim fFiltro As String = String.Format("Codigo IN ({0})", String.Join(",", fCodigos)) & FiltroWeb(pFiltroWeb)
        ' Sorted by code with total -1, so the total becomes the number of rows actually read.
        Return BuscarArticulos(fFiltro, New List(Of SqlClient.SqlParameter), "Codigo", -1)
    End Function

    ''' <summary>
    ''' One page of the article catalogue: departments pGrupo to pSubgrupo, codes pDesde to pHasta,
    ''' the description starting with, holding or ending with pCadenaBusqueda (pTipoBusqueda 1, 2, 3),
    ''' saleable or not (pFiltroActivos 1, 2), the web selection, sorted and paged; the total counts
    ''' every article the filters keep.
    ''' </summary>
    Public Function ListarArticulos(ByVal pGrupo As Integer, ByVal pSubgrupo As Integer, ByVal pDesde As Long, ByVal pHasta As Long, ByVal pCadenaBusqueda As String, ByVal pTipoBusqueda As BrabeRo.WebLink_Enums.StringSearchType,
                        ByVal pFiltroActivos As BrabeRo.WebLink_Enums.BooleanFilter, ByVal pPagina As Integer, ByVal pRegistrosPorPagina As Integer, ByVal pCampoOrdenacion As BrabeRo.WebLink_Enums.ArticleField,
                        ByVal pTipoOrden As BrabeRo.WebLink_Enums.OrderType, ByVal pFiltroWeb As BrabeRo.WebLink_Enums.WebArticleFilter, ByVal pCodigoAlmacen As Integer, ByVal pIncluirSinStock As Boolean,
                        ByVal pIncluirSinPrecio As Boolean, ByVal pTipoPrecio As BrabeRo.WebLink_Enums.ArticlePriceType, ByVal pFecha As DateTime) As IResultSet(Of FilteredCommand.FilteredCommandStep, ArticleListResult)
        ' Department and code ranges are inclusive BETWEEN bounds passed as parameters.
        Dim fParametros As New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@DeptIni", pGrupo), New SqlClient.SqlParameter("@DeptFin", pSubgrupo),
                                                                    New SqlClient.SqlParameter("@ArtIni", pDesde), New SqlClient.SqlParameter("@ArtFin", pHasta)}
        Dim fFiltro As String = "Cod_Depto_Venta BETWEEN @DeptIni AND @DeptFin AND Codigo BETWEEN @ArtIni AND @ArtFin"
        ' Both the description column and the search text are lower-cased, so matching ignores
        ' case: text Pan with type 2 matches any description containing pan.
        If Not String.IsNullOrEmpty(pCadenaBusqueda) Then
            Select Case CInt(pTipoBusqueda)
                Case 1 : fFiltro &= " AND LOWER(Descripcion) LIKE @Desc+'%'"
                Case 2 : fFiltro &= " AND LOWER(Descripcion) LIKE '%'+@Desc+'%'"
                Case 3 : fFiltro &= " AND LOWER(Descripcion) LIKE '%'+@Desc"
            End Select
            ' The parameter is added only for types 1 to 3, the same cases that put @Desc into the
            ' filter, so any other type leaves both out.
            If CInt(pTipoBusqueda) >= 1 AndAlso CInt(pTipoBusqueda) <= 3 Then fParametros.Add(New SqlClient.SqlParameter("@Desc", pCadenaBusqueda.ToLower()))
        End If
        ' Filter 1 keeps saleable articles and 2 the rest; any other value adds no clause.
        Select Case CInt(pFiltroActivos)
            Case 1 : fFiltro &= " AND Es_Vendible = 1"
            Case 2 : fFiltro &= " AND Es_Vendible = 0"
        End Select
        fFiltro &= FiltroWeb(pFiltroWeb)

        ' A sort field of Cod_Articulo or empty falls back to Codigo, and an empty direction
        ' leaves only the field name.
        Dim fCampo As String = SortClauseBuilder.Selecc_CampoOrden(pCampoOrdenacion)
        If fCampo = "Cod_Articulo" OrElse fCampo = "" Then fCampo = "Codigo"
        Dim fTipo As String = SortClauseBuilder.SelecTipoOrden(pTipoOrden)
        Dim fOrden As String = fCampo & If(fTipo = "", "", " " & fTipo)
        Dim fTotal As Integer = -1
        ' Paging applies only when both page and page size are positive; otherwise every matching
        ' row is read, and the total becomes the row count.
        If pPagina > 0 AndAlso pRegistrosPorPagina > 0 Then
            Dim fCuenta As New DataTable
            Using fAdaptador As New zTableAdapter
                ' The count query uses fresh copies of the parameters because an SqlParameter can
                ' belong to only one parameter collection at a time, and the originals are used
                ' again for the data query.
                fAdaptador.FillConParametros(fCuenta, "COUNT(*)", "Articulos", fFiltro, fParametros.Select(Function(p) New SqlClient.SqlParameter(p.ParameterName, p.Value)).ToList())
                ' A count error or an empty count result fails the whole call before any data is
                ' read.
                If fAdaptador.ErrorCodigo <> 0 OrElse fCuenta.Rows.Count = 0 Then Return New FilteredCommand(FilteredCommand.FilteredCommandStep.Failed)
            End Using
            fTotal = CInt(fCuenta.Rows(0)(0))
            ' Page numbers start at 1: page 3 with 20 per page gives OFFSET 40 ROWS FETCH NEXT 20
            ' ROWS ONLY. The clause is appended to the sort string, which always names a field.
            fOrden &= String.Format(" OFFSET {0} ROWS FETCH NEXT {1} ROWS ONLY", (pPagina - 1) * pRegistrosPorPagina, pRegistrosPorPagina)
        End If
        Return BuscarArticulos(fFiltro, fParametros, fOrden, fTotal)
    End Function

    ''' <summary>
    ''' Turns the web selection into an extra AND clause. OnlyNonWebArticles also keeps rows whose
    ''' flag is NULL, and any other value adds no clause.
    ''' </summary>
    Private Shared Function FiltroWeb(ByVal pFiltroWeb As BrabeRo.WebLink_Enums.WebArticleFilter) As String
        Select Case pFiltroWeb
            Case BrabeRo.WebLink_Enums.WebArticleFilter.OnlyWebArticles : Return " AND Articulo_Web = 1"
            Case BrabeRo.WebLink_Enums.WebArticleFilter.OnlyNonWebArticles : Return " AND (Articulo_Web = 0 OR Articulo_Web IS NULL)"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' The articles of the filter in the order given, as the web list carries them; pTotal -1 counts
    ''' the rows read.
    ''' </summary>
    Private Function BuscarArticulos(ByVal pFiltro As String, ByVal pParametros As List(Of SqlClient.SqlParameter), ByVal pOrden As String, ByVal pTotal As Integer) As IResultSet(Of FilteredCommand.FilteredCommandStep, ArticleListResult)
        Dim fArticulos As New DsArticulos.ArticulosDataTable
        Using fAdaptador As New zTableAdapter
            ' The order string may carry the paging clause built by ListarArticulos.
            fAdaptador.FillConParametros(fArticulos, "*", "Articulos", pFiltro, pParametros, pOrden, True)
            ' A read error returns a Failed result with no list.
            If fAdaptador.ErrorCodigo <> 0 Then Return New FilteredCommand(FilteredCommand.FilteredCommandStep.Failed)
        End Using
        ' The field mapper is used when it is set; otherwise a new ArticleOrderMapper does the
        ' conversion.
        Dim fMapeador As ArticleOrderMapper = If(mapeadorArticulos, New ArticleOrderMapper)
        Dim fLista As New List(Of LantaZa.WebLink_ComandosEncriptados_InOut.InternalArticleListDataType)
        For Each fFila As DsArticulos.ArticulosRow In fArticulos.Rows
            Dim fArticulo As New LantaZa.WebLink_ComandosEncriptados_InOut.InternalArticleListDataType
            fMapeador.MapArticleToExport(fFila, fArticulo)
            fLista.Add(fArticulo)
        Next
        ' A negative total means no count query ran, so the total is the number of rows mapped.
        Return New FilteredCommand(fLista, If(pTotal < 0, fLista.Count, pTotal))
    End Function

#End Region

End Class
