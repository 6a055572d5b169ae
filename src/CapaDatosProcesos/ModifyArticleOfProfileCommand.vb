' Checks and saves a change to one article inside one sales profile, in stages that each end the
' request at their first failure. The profile code and article code are range-checked and looked
' up first, and these failures go into ErrorMessage through ErrorMessages.AddError. Field checks
' against the Iva table and against length and discount limits come next, and every one that fails
' is listed together in ListaErroresArticulo. Only then does ArticleColumnValidator read the
' stored row by profile and line, take the request's fields, run its own validation and save; its
' failures also land in ListaErroresArticulo.
Imports BrabeRo.WebLink_Comandos_InOut
Imports CapaDatos
Imports CapaUtil

''' <summary>
''' Nothing is written until every stage has passed, and a save that succeeds adds nothing to the
''' reply, so an untouched reply means success.
''' </summary>
Public Class ModifyArticleOfProfileCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputModifyArticleOfProfile, BrabeRo.WebLink_Comandos_InOut.wsOutputModifyArticleOfProfile)

#Region "Interface implementation"
    Public Overrides ReadOnly Property sID As String
        Get
            Return "WebLink_ModifyArticleOfProfile"
        End Get
    End Property

    ''' <summary>
    ''' The Article in the request is read both through its declared type and by casting to
    ''' Supplement and SupplementDataType, so it must be an instance of those types or the casts
    ''' throw InvalidCastException.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(entrada As wsInputModifyArticleOfProfile, salida As wsOutputModifyArticleOfProfile, sesion As CapaUtil.IBdpSocketSessionInfo)
        ' Each lookup uses its own adapter with MostrarMensajesError off; the fill results are not
        ' checked, so a fill that adds no rows is reported below as "does not exist".
        Dim art As New zTableAdapter With {.MostrarMensajesError = False}
        Dim bin As New zTableAdapter With {.MostrarMensajesError = False}
        Dim com As New zTableAdapter With {.MostrarMensajesError = False}
        ' Typed tables that receive the profile row and the profile's article row.
        Dim dperfiles As New CapaDatos.DsPerfilesArticulos.Perfiles_TerminalDataTable
        Dim darticulos As New CapaDatos.DsPerfilesArticulos.Articulos_PerfilDataTable
        ' The article's Linea inside the profile; it, not the article code, keys the later read.
        Dim linea As Integer
        Dim prm As List(Of System.Data.SqlClient.SqlParameter)

        Dim codigoperfil As Integer = entrada.Profile
        ' ArtCode is taken through a cast to Supplement, so a request article of another type
        ' fails here before any check.
        Dim codigoarticulo As Long = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.Supplement).ArtCode

        '-------------------------- VALIDACIONES A NIVEL DE CAMPOS ------------------------------

        ' Validación del código de perfil.
        If codigoperfil < 0 OrElse codigoperfil > 999 Then
            ' Both bounds are allowed: 0 and 999 pass, while -1 or 1000 are refused with
            ' PerfilFueraDeRango.
            ErrorMessages.AddError(salida.ErrorMessage, ErrorMessages.ErrorCode.PerfilFueraDeRango, String.Format("EL PERFIL {0} ESTÁ FUERA DE RANGO", codigoperfil))
            Exit Sub
        End If

        ' Existencia de perfil.
        prm = New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", codigoperfil)}
        ' Parameterised lookup of the profile by Codigo, returning all columns.
        art.FillConParametros(dperfiles, "*", "Perfiles_Terminal", "Codigo=@Codigo", prm, "", False, True, "")
        ' An empty result, whether the profile is missing or the read failed, answers
        ' PerfilNoExiste.
        If dperfiles.Rows.Count <= 0 Then
            ErrorMessages.AddError(salida.ErrorMessage, ErrorMessages.ErrorCode.PerfilNoExiste, String.Format("EL PERFIL {0} NO EXISTE", codigoperfil))
            Exit Sub
        End If

        ' Validación del código de artículo.
        If codigoarticulo < 0 OrElse codigoarticulo > 9999999999999 Then
            ' The upper bound is the largest 13-digit number, so 9999999999999 passes and
            ' 10000000000000 is refused.
            ErrorMessages.AddError(salida.ErrorMessage, ErrorMessages.ErrorCode.CodigoArticuloFueraDeRango, String.Format("EL ARTÍCULO {0} ESTÁ FUERA DE RANGO", codigoarticulo))
            Exit Sub
        End If

        ' Existencia de artículo.
        prm = New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Perfil", codigoperfil),
                                                       New SqlClient.SqlParameter("@Cod_Articulo", codigoarticulo)}
        ' Looks the article up by profile and article code together, so an article that exists
        ' only in other profiles is not found.
        bin.FillConParametros(darticulos, "*", "Articulos_Perfil", "Perfil=@Perfil and Cod_Articulo = @Cod_Articulo", prm, "", False, True, "")
        If darticulos.Rows.Count <= 0 Then
            ' An article missing from this profile ends the request here; nothing has been
            ' changed.
            ErrorMessages.AddError(salida.ErrorMessage, ErrorMessages.ErrorCode.ArticuloNoExiste, String.Format("EL ARTÍCULO {0} NO SE ENCUENTRA EN EL PERFIL {1}.", codigoarticulo, codigoperfil))
            Exit Sub
        End If
        ' If several rows match, only the first one's Linea is used.
        linea = CType(darticulos.Rows(0), CapaDatos.DsPerfilesArticulos.Articulos_PerfilRow).Linea

        ' Control de errores para los datos de la interfaz.
        '- '   Iva de venta. Validar que existe dentro de la tabla de ivas.
        Dim diva As New DsIva.IvaDataTable
        ' The whole Iva table is loaded with no filter, so any code can be looked up by its key.
        com.Fill(diva, "*", "Iva", "", "", False, True, "")

        ' Validación de la descripción del artículo.
        Dim descripcion As String = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).ArtDescription
        ' VB's = treats a Nothing string as equal to "", so a missing description is flagged here
        ' and OrElse never reaches .Length; exactly 40 characters passes, and 41 fails.
        Dim descripcionIncorrecta As Boolean = (descripcion = "" OrElse descripcion.Length > 40)

        ' Validación del código de iva que está indicado en el artículo.
        Dim noExisteCodigoIva As Boolean = False
        ' The VAT code is read through Article's own type, not through the SupplementDataType
        ' cast.
        Dim codigoivaenfichero As Integer = entrada.Article.TAVCode
        Dim drNuevo As DsIva.IvaRow = Nothing
        ' FindByCodigo returns Nothing when the table has no row with that code.
        drNuevo = diva.FindByCodigo(codigoivaenfichero)

        Dim ivaDistintoDelDelCodigo As Boolean
        ' The two flags never both hold. With an unknown code, only noExisteCodigoIva is set. With
        ' a known code, the percentage must equal the stored Iva: for example, TAVPer 10 against a
        ' stored 21 sets ivaDistintoDelDelCodigo.
        If drNuevo Is Nothing Then
            noExisteCodigoIva = True
            ivaDistintoDelDelCodigo = False
        Else
            noExisteCodigoIva = False
            If entrada.Article.TAVPer <> drNuevo.Iva Then
                ivaDistintoDelDelCodigo = True
            Else
                ivaDistintoDelDelCodigo = False
            End If
        End If

        ' More than 7 characters is flagged, and exactly 7 passes; GraphDescrip1 to 3 must not be
        ' Nothing, because .Length is called on them directly.
        Dim descrlinea1 As Boolean = (CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).GraphDescrip1.Length > 7)
        Dim descrlinea2 As Boolean = (CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).GraphDescrip2.Length > 7)
        Dim descrlinea3 As Boolean = (CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).GraphDescrip3.Length > 7)
        ' The request object itself is changed, and this "" is what later gets saved to
        ' Impresoras_Aux.
        If entrada.Article.AuxPrinters Is Nothing Then entrada.Article.AuxPrinters = ""
        ' Up to 25 characters is accepted for the auxiliary printers.
        Dim impresoras As Boolean = (entrada.Article.AuxPrinters.Length > 25)

        '- '   Descuentos 1 a 5. El valor de esos campos se validará entre 0 y 99.99
        Dim aql1 As Boolean = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct1 < 0 OrElse (CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct1 > 99.99)
        ' Each discount must lie within 0 to 99.99 inclusive: 99.99 passes, while 100 or -0.01 is
        ' flagged.
        Dim aql2 As Boolean = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct2 < 0 OrElse (CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct2 > 99.99)
        Dim aql3 As Boolean = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct3 < 0 OrElse (CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct3 > 99.99)
        Dim aql4 As Boolean = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct4 < 0 OrElse (CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct4 > 99.99)
        Dim aql5 As Boolean = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct5 < 0 OrElse (CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct5 > 99.99)

        ' Añadir el control de errores en estado de error.
        If descripcionIncorrecta OrElse noExisteCodigoIva OrElse ivaDistintoDelDelCodigo OrElse descrlinea1 OrElse descrlinea2 OrElse descrlinea3 OrElse impresoras OrElse aql1 OrElse aql2 OrElse aql3 OrElse aql4 OrElse aql5 Then
            ' Every failed field check adds its own message in a fixed order, so the caller sees
            ' all of them at once rather than only the first.
            Dim lerr As New List(Of String)
            ' Each text comes from Traduc by number and is formatted with the error code as {0},
            ' plus extra values where the text takes them.
            If descripcionIncorrecta Then lerr.Add(String.Format(Traducs.Traducs.Traduc(20600), ErrorMessages.ErrorCode.TextoGraficoLongitudIncorrecta))
            ' The requested VAT code that is missing from Iva is passed as {1}.
            If noExisteCodigoIva Then lerr.Add(String.Format(Traducs.Traducs.Traduc(20602), ErrorMessages.ErrorCode.FichaArticuloTavIncorrectaNoExiste, codigoivaenfichero))
            ' drNuevo is never Nothing here, because this flag is set only when the code was
            ' found; {1} is the stored percentage and {2} is the requested code.
            If ivaDistintoDelDelCodigo Then lerr.Add(String.Format(Traducs.Traducs.Traduc(20603), ErrorMessages.ErrorCode.FichaArticuloTavIncorrectaTavNoCorresponde, drNuevo.Iva, codigoivaenfichero))
            If descrlinea1 Then lerr.Add(String.Format(Traducs.Traducs.Traduc(20604), ErrorMessages.ErrorCode.DescrGrafLinea1LongitudIncorrecta))
            If descrlinea2 Then lerr.Add(String.Format(Traducs.Traducs.Traduc(20605), ErrorMessages.ErrorCode.DescrGrafLinea2LongitudIncorrecta))
            If descrlinea3 Then lerr.Add(String.Format(Traducs.Traducs.Traduc(20606), ErrorMessages.ErrorCode.DescrGrafLinea3LongitudIncorrecta))
            If impresoras Then lerr.Add(String.Format(Traducs.Traducs.Traduc(20607), ErrorMessages.ErrorCode.ImpresorasAuxLongitudIncorrecta))
            ' Discount messages pair each Dto error code with its own Traduc text number.
            If aql1 Then lerr.Add(String.Format(Traducs.Traducs.Traduc(20761), ErrorMessages.ErrorCode.Dto1Sup))
            If aql2 Then lerr.Add(String.Format(Traducs.Traducs.Traduc(20763), ErrorMessages.ErrorCode.Dto2Sup))
            If aql3 Then lerr.Add(String.Format(Traducs.Traducs.Traduc(20762), ErrorMessages.ErrorCode.Dto3Sup))
            If aql4 Then lerr.Add(String.Format(Traducs.Traducs.Traduc(20764), ErrorMessages.ErrorCode.Dto4Sup))
            If aql5 Then lerr.Add(String.Format(Traducs.Traducs.Traduc(20765), ErrorMessages.ErrorCode.Dto5Sup))

            ' The list replaces ListaErroresArticulo, and the request ends without reading or
            ' saving the article.
            salida.ListaErroresArticulo = lerr
            Exit Sub
        End If

        ' Leer el artículo.
        Dim bcs As New ArticleColumnValidator()
        ' The stored article is read by the key {profile, Linea}, using the Linea found in
        ' Articulos_Perfil.
        If Not bcs.Leer(New Object() {codigoperfil, linea}) Then
            ' The message includes both article and profile so the caller can tell which pair
            ' could not be read.
            salida.ListaErroresArticulo = New List(Of String) From {String.Format("[{0}]-ArtCode: NO SE HA PODIDO LEER EL ARTÍCULO {1} PARA EL PERFIL {2}.", ErrorMessages.ErrorCode.ErrorLecturaArticulo, codigoarticulo, codigoperfil)}
            Exit Sub
        End If

        ' Transformación de datos para la grabación.
        With entrada.Article
            ' Every field below overwrites the row that Leer loaded; columns not assigned here
            ' keep the values that were read.
            bcs.ArticleRow.Descripcion = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).ArtDescription
            bcs.ArticleRow.PVP1 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Price1
            bcs.ArticleRow.PVP2 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Price2
            bcs.ArticleRow.PVP3 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Price3
            bcs.ArticleRow.PVP4 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Price4
            bcs.ArticleRow.PVP5 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Price5
            bcs.ArticleRow.Dto1 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct1
            bcs.ArticleRow.Dto2 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct2
            bcs.ArticleRow.Dto3 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct3
            bcs.ArticleRow.Dto4 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct4
            bcs.ArticleRow.Dto5 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Dct5
            ' The integer VAT code is stored as Decimal in Cod_Iva_Venta.
            bcs.ArticleRow.Cod_Iva_Venta = CDec(.TAVCode)
            bcs.ArticleRow.Descripcion_Graf_Lin_1 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).GraphDescrip1
            bcs.ArticleRow.Descripcion_Graf_Lin_2 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).GraphDescrip2
            bcs.ArticleRow.Descripcion_Graf_Lin_3 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).GraphDescrip3
            ' AuxPrinters is never Nothing here, because it was defaulted to "" before the length
            ' check.
            bcs.ArticleRow.Impresoras_Aux = .AuxPrinters
            bcs.ArticleRow.Confimacion_Precio = .PriceConfirmation
            bcs.ArticleRow.Comisionable = .Commissionable
            bcs.ArticleRow.Descripcion_Libre = .FreeDescription
            bcs.ArticleRow.Precio_Modificable = .ModifiablePrice
            bcs.ArticleRow.No_Imprimir_Ticket_Si_Valor_Cero = .DontPrintTicketValue0
            bcs.ArticleRow.Es_Peso = .Weight
            bcs.ArticleRow.No_Avisar_Si_Precio_O_Unid_Cero = .DontNotifyUnitsPrice0
            bcs.ArticleRow.Avisar_Modif_Precio_Peso = .NotifyModifyPriceUnits
            bcs.ArticleRow.Articulo_Dos_Por_Uno = .TwoForOne
            bcs.ArticleRow.Combinable = .IsCombinable
            bcs.ArticleRow.Descripcion_Combinado = .CombinedDescription
            bcs.ArticleRow.Precio_Base_Combinado_1 = .CombBasePrice1
            bcs.ArticleRow.Precio_Base_Combinado_2 = .CombBasePrice2
            bcs.ArticleRow.Precio_Base_Combinado_3 = .CombBasePrice3
            bcs.ArticleRow.Precio_Base_Combinado_4 = .CombBasePrice4
            bcs.ArticleRow.Precio_Base_Combinado_5 = .CombBasePrice5
            bcs.ArticleRow.Precio_Aux_Combinado_1 = .CombAuxPrice1
            bcs.ArticleRow.Precio_Aux_Combinado_2 = .CombAuxPrice2
            bcs.ArticleRow.Precio_Aux_Combinado_3 = .CombAuxPrice3
            bcs.ArticleRow.Precio_Aux_Combinado_4 = .CombAuxPrice4
            bcs.ArticleRow.Precio_Aux_Combinado_5 = .CombAuxPrice5
            bcs.ArticleRow.Activar_Siempre_Combinado = .ActivateAlwaysCombined
            ' These four values are converted to Decimal to fit the row's columns.
            bcs.ArticleRow.Obligatoriedad_Combinado = CType(.MandatoryCombined, Decimal)
            bcs.ArticleRow.Tipo_Asociacion_Combinado = CType(.CombinedAssocType, Decimal)
            bcs.ArticleRow.Depto_Asoc_Combinado = CType(.CombinedDepartmentAssoc, Decimal)
            bcs.ArticleRow.Maxipantalla_Asoc_Combinado = CType(.CombinedMaxiscreenAssoc, Decimal)
            bcs.ArticleRow.AplicarDtosDelArticuloEn_Combinados = .ApplyDiscountsInComb
            bcs.ArticleRow.Descripcion_Proporcion_1 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion1Description
            bcs.ArticleRow.Activar_Proporcion_2 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Active
            bcs.ArticleRow.Activar_Proporcion_3 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Active
            bcs.ArticleRow.Activar_Proporcion_4 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Active
            bcs.ArticleRow.Activar_Proporcion_5 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Active
            bcs.ArticleRow.Activar_Proporcion_6 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Active
            bcs.ArticleRow.Activar_Proporcion_7 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Active
            bcs.ArticleRow.Activar_Proporcion_8 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Active
            bcs.ArticleRow.Activar_Proporcion_9 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Active
            bcs.ArticleRow.Cantidad_Descontar_Proporcion_2 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Amount
            bcs.ArticleRow.Cantidad_Descontar_Proporcion_3 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Amount
            bcs.ArticleRow.Cantidad_Descontar_Proporcion_4 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Amount
            bcs.ArticleRow.Cantidad_Descontar_Proporcion_5 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Amount
            bcs.ArticleRow.Cantidad_Descontar_Proporcion_6 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Amount
            bcs.ArticleRow.Cantidad_Descontar_Proporcion_7 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Amount
            bcs.ArticleRow.Cantidad_Descontar_Proporcion_8 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Amount
            bcs.ArticleRow.Cantidad_Descontar_Proporcion_9 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Amount
            bcs.ArticleRow.Descripcion_Proporcion_2 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Description
            bcs.ArticleRow.Descripcion_Proporcion_3 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Description
            bcs.ArticleRow.Descripcion_Proporcion_4 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Description
            bcs.ArticleRow.Descripcion_Proporcion_5 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Description
            bcs.ArticleRow.Descripcion_Proporcion_6 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Description
            bcs.ArticleRow.Descripcion_Proporcion_7 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Description
            bcs.ArticleRow.Descripcion_Proporcion_8 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Description
            bcs.ArticleRow.Descripcion_Proporcion_9 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Description
            bcs.ArticleRow.PVP1_Proporcion_2 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Price1
            bcs.ArticleRow.PVP1_Proporcion_3 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Price1
            bcs.ArticleRow.PVP1_Proporcion_4 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Price1
            bcs.ArticleRow.PVP1_Proporcion_5 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Price1
            bcs.ArticleRow.PVP1_Proporcion_6 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Price1
            bcs.ArticleRow.PVP1_Proporcion_7 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Price1
            bcs.ArticleRow.PVP1_Proporcion_8 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Price1
            bcs.ArticleRow.PVP1_Proporcion_9 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Price1
            bcs.ArticleRow.PVP2_Proporcion_2 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Price2
            bcs.ArticleRow.PVP2_Proporcion_3 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Price2
            bcs.ArticleRow.PVP2_Proporcion_4 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Price2
            bcs.ArticleRow.PVP2_Proporcion_5 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Price2
            bcs.ArticleRow.PVP2_Proporcion_6 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Price2
            bcs.ArticleRow.PVP2_Proporcion_7 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Price2
            bcs.ArticleRow.PVP2_Proporcion_8 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Price2
            bcs.ArticleRow.PVP2_Proporcion_9 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Price2
            bcs.ArticleRow.PVP3_Proporcion_2 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Price3
            bcs.ArticleRow.PVP3_Proporcion_3 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Price3
            bcs.ArticleRow.PVP3_Proporcion_4 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Price3
            bcs.ArticleRow.PVP3_Proporcion_5 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Price3
            bcs.ArticleRow.PVP3_Proporcion_6 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Price3
            bcs.ArticleRow.PVP3_Proporcion_7 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Price3
            bcs.ArticleRow.PVP3_Proporcion_8 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Price3
            bcs.ArticleRow.PVP3_Proporcion_9 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Price3
            bcs.ArticleRow.PVP4_Proporcion_2 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Price4
            bcs.ArticleRow.PVP4_Proporcion_3 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Price4
            bcs.ArticleRow.PVP4_Proporcion_4 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Price4
            bcs.ArticleRow.PVP4_Proporcion_5 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Price4
            bcs.ArticleRow.PVP4_Proporcion_6 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Price4
            bcs.ArticleRow.PVP4_Proporcion_7 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Price4
            bcs.ArticleRow.PVP4_Proporcion_8 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Price4
            bcs.ArticleRow.PVP4_Proporcion_9 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Price4
            bcs.ArticleRow.PVP5_Proporcion_2 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2Price5
            bcs.ArticleRow.PVP5_Proporcion_3 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3Price5
            bcs.ArticleRow.PVP5_Proporcion_4 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4Price5
            bcs.ArticleRow.PVP5_Proporcion_5 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5Price5
            bcs.ArticleRow.PVP5_Proporcion_6 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6Price5
            bcs.ArticleRow.PVP5_Proporcion_7 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7Price5
            bcs.ArticleRow.PVP5_Proporcion_8 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8Price5
            bcs.ArticleRow.PVP5_Proporcion_9 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9Price5
            bcs.ArticleRow.PLU_Descontar_Proporcion_2 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion2PluDiscount
            bcs.ArticleRow.PLU_Descontar_Proporcion_3 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion3PluDiscount
            bcs.ArticleRow.PLU_Descontar_Proporcion_4 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion4PluDiscount
            bcs.ArticleRow.PLU_Descontar_Proporcion_5 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion5PluDiscount
            bcs.ArticleRow.PLU_Descontar_Proporcion_6 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion6PluDiscount
            bcs.ArticleRow.PLU_Descontar_Proporcion_7 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion7PluDiscount
            bcs.ArticleRow.PLU_Descontar_Proporcion_8 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion8PluDiscount
            bcs.ArticleRow.PLU_Descontar_Proporcion_9 = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).Proportion9PluDiscount
            bcs.ArticleRow.AplicarDtosDelArticuloEn_Proporciones = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).ApplyDiscountsInProp

            ' NotAllowedAsInvitation is nullable; when the request leaves it empty, the value read
            ' from the stored row is kept.
            bcs.ArticleRow.NO_VenderComoInvitacion = CType(entrada.Article, BrabeRo.WebLink_Comandos_InOut.SupplementDataType).NotAllowedAsInvitation.GetValueOrDefault(bcs.ArticleRow.NO_VenderComoInvitacion)
        End With

        ' Validación del suplemento de artículo.
        Dim strerror As String = bcs.ListaErroresValidacion
        ' ListaErroresValidacion must not be Nothing; any text there means the validator refused
        ' the filled row, and nothing is saved.
        If strerror.Length > 0 Then
            ' The validator's own text is passed as {2} after the error code and article code.
            salida.ListaErroresArticulo = New List(Of String) From {String.Format(Traducs.Traducs.Traduc(20608), ErrorMessages.ErrorCode.ErrorControlado, codigoarticulo, strerror)}
            Exit Sub
        End If

        ' Grabación.
        If Not bcs.Grabar(False, True, True, True) Then
            ' A failed save is reported as a system error for this article; a successful save
            ' leaves the reply unchanged.
            salida.ListaErroresArticulo = New List(Of String) From {String.Format(Traducs.Traducs.Traduc(20609), ErrorMessages.ErrorCode.ErrorSistema, codigoarticulo)}
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Error reply for when only ErrorMessage can be given.
    ''' </summary>
    Public Overrides Function CrearObjetoSalida(sError As String) As BrabeRo.WebLink_Comandos_InOut.wsOutputModifyArticleOfProfile
        Return New BrabeRo.WebLink_Comandos_InOut.wsOutputModifyArticleOfProfile With {.ErrorMessage = sError}
    End Function

    ''' <summary>
    ''' The adapters and tables are locals, so nothing is held to dispose.
    ''' </summary>
    Public Overrides Sub onDispose()
    End Sub

End Class
