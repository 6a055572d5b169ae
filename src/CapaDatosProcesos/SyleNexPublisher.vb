' Publishes a point-of-sale profile to the ordering app's remote service and can read back what
' was published. PublishAsync runs a fixed sequence: authenticate the connection, read and
' validate the profile and its payment gateway, upload allergen icons, clear the establishment's
' data on the service, then save startup data, translations, optional connection data and one menu
' card per salon price rule and language. AutenticarConexion must run first, because it sets
' _establishmentId and _establishmentKey, which every later call uses. Image uploads go through
' SubirImagenAsync and EnviarImagenesAsync, which share _imageUrlCache, so a picture is sent once
' per publication.
Imports BrabeRo
Imports CapaDatos
Imports DominioCustomerAndFood_TPV

Partial Public Class SyleNexPublisher

#Region "Propiedades"

    ''' <summary>
    ''' Maps a local picture path, or "alergeno:" plus an icon path, to its uploaded address,
    ''' ignoring case. It is rebuilt at the start of each publication, and it also keeps "" for
    ''' refused uploads, so those are not retried in the same run.
    ''' </summary>
    Private _imageUrlCache As Dictionary(Of String, String)
    ''' <summary>
    ''' Filled by PrepararImagenesAsync. While it is Nothing, the allergen overload of
    ''' SubirImagenAsync returns "".
    ''' </summary>
    Private _allergenTable As DsCartaElectronica_Alergias.CartaElectronica_AlergiasDataTable
    ''' <summary>
    ''' Supplies the profile's languages through CargarIdiomas and Idiomas, and is kept across calls
    ''' on this instance.
    ''' </summary>
    Private _session As New ProcessingSession()
    Private _sessionCarrier As SessionCarrier
    ''' <summary>
    ''' The trimmed establishment identification set by AutenticarConexion. It is the token's
    ''' subject and the key DameConfiguracionArranque reads under.
    ''' </summary>
    Private _establishmentId As String
    ''' <summary>
    ''' The program's normalized version string, set by AutenticarConexion. Every save in
    ''' PublishAsync is made under it.
    ''' </summary>
    Private _establishmentKey As String
    ''' <summary>
    ''' Created on first use by either SubirImagenAsync overload.
    ''' </summary>
    Private _photoManager As CapaUtil.ClsFotografiasSyleNex

#End Region

#Region "Metodos"

    ''' <summary>
    ''' Returns "" on success, or else the first error met as a user-facing message. After
    ''' BorrarTodoAsync has run, an error return leaves on the service only what was saved before
    ''' it.
    ''' </summary>
    Public Async Function PublishAsync(_profileCode As Decimal, _publishConnectionData As Boolean, _publishMenus As Boolean) As Task(Of String)

        ServiceRegistry.Current().Catalog.Limpiar()
        Dim _connection As New ClienteConexion()
        ' Must come before anything that saves, because it fills _establishmentId and
        ' _establishmentKey and gives the connection its token.
        Dim connectionError As String = AutenticarConexion(_connection)
        If Not String.IsNullOrEmpty(connectionError) Then
            Return connectionError
        End If

        ' FilaConfiguracion holds the profile's settings, and Lin(2) is read below for the
        ' per-salon price rows. FilaConfiguracion being Nothing means no profile has this code.
        Dim _profileLoader As New ProfileRecordLoader(True, True, True)
        _profileLoader.Leer(New Object() {_profileCode})
        If _profileLoader.FilaConfiguracion Is Nothing Then
            Return "El perfil Customer & Food que ha seleccionado no existe."
        End If

        Dim _host As String = _profileLoader.FilaConfiguracion.IP_Publica
        ' These CInt conversions sit outside any Try, so a value beyond the Int32 range raises
        ' OverflowException to the caller instead of returning a message.
        Dim _port As Integer = CInt(_profileLoader.FilaConfiguracion.PuertoPublico)
        Dim _login As String = _profileLoader.FilaConfiguracion.Login
        Dim _password As String = _profileLoader.FilaConfiguracion.Password
        Dim _employeeId As Integer = CInt(_profileLoader.FilaConfiguracion.Empleado)
        Dim _terminalId As Integer = CInt(_profileLoader.FilaConfiguracion.Terminal_Asociado)

        ' A non-empty value from AppConfig.erd.atlw for this profile replaces the public IP. The
        ' host is only published in the connection data at the end.
        Dim overrideHost As String = AppConfig.erd.atlw(CInt(_profileCode))
        If Not String.IsNullOrEmpty(overrideHost) Then
            _host = overrideHost
        End If

        Dim _serverConfig As New ServerConfigValidator()
        ' A failed read and a read with no rows give the same message, which names the terminal by
        ' code and description.
        If Not _serverConfig.Leer(New Object() {_terminalId}) OrElse Not _serverConfig.HayDatos() Then
            Return String.Format("Falta configurar los servicios web del terminal: ({0} - {1})", _terminalId, TerminalMaintenanceValidator.ObtenerDescripcionTerminal(CDec(_terminalId)))
        End If
        Dim messageServerIp As String = _serverConfig.ConfigWebLink.IP_ServidorMensajes

        ' The temporary images folder is handed to the session and to each catalog loader. The
        ' photo path of each price profile is also built from it.
        Dim _tempImageDirectory As New IO.DirectoryInfo(CapaUtil.zClsAplicacion.Rutas.TempPublicacionImagenesCAF)
        Dim _callWaiterEnabled As Boolean = _profileLoader.FilaConfiguracion.LlamarAlCamarero
        Dim _appType As EstructuraConfiguracionArranqueApp_VB.EnumTipoAplicacionCAF = CType(CInt(_profileLoader.FilaConfiguracion.Tipo_Funcionamiento), EstructuraConfiguracionArranqueApp_VB.EnumTipoAplicacionCAF)
        ' Only the modes that take payments (menu plus payments, Customer & Food, order payment
        ' only) need a web payment gateway. Other modes skip the gateway block and publish gateway
        ' type 0 (Paytef, the contract's unset value).
        Dim requiresPaymentGateway As Boolean = (_appType = EstructuraConfiguracionArranqueApp_VB.EnumTipoAplicacionCAF.SoloCartaMasPagos OrElse
                                                 _appType = EstructuraConfiguracionArranqueApp_VB.EnumTipoAplicacionCAF.CustomerAndFood OrElse
                                                 _appType = EstructuraConfiguracionArranqueApp_VB.EnumTipoAplicacionCAF.SoloCobroComandas)
        ' Test mode is on when AppConfiguration.absc() is true or the profile enables it, but the
        ' gateway check below looks only at the profile's flag.
        Dim _testMode As Boolean = AppConfiguration.absc() OrElse _profileLoader.FilaConfiguracion.ActivarModoTest
        Dim _allowSeparateBilling As Boolean = _profileLoader.FilaConfiguracion.PedirPagarPorSeparado
        Dim _allowPartialPayment As Boolean = _profileLoader.FilaConfiguracion.PermitirPagarPorPartes
        Dim _profileTag As String = ""
        Dim _translationBuilder As New LookupCache(Me)
        Dim _languages As New List(Of DatosIdiomas)()
        Dim _salonPrices As New List(Of SalonPriceRule)()
        Dim _tableAdapter As New CapaUtil.zTableAdapter()

        ' Each price row becomes a SalonPriceRule only when its salon exists, and rows whose salon
        ' is missing are dropped without an error. For example, Codigo_Salon 4 gives the filter
        ' Codigo='4', and the salon's Recargo becomes the rule's surcharge.
        For Each priceRow As DsConfig_SyleNex.Config_SyleNex_PreciosRow In _profileLoader.Lin(2).Select()
            Dim salons As New DsSalones.SalonesDataTable()
            _tableAdapter.Fill(salons, "*", salons.TableName, String.Format("{0}='{1}'", salons.CodigoColumn.ColumnName, CInt(priceRow.Codigo_Salon)), "", False, True, "")
            Dim salon As DsSalones.SalonesRow = CType(salons.Select().FirstOrDefault(), DsSalones.SalonesRow)
            If salon IsNot Nothing Then
                _salonPrices.Add(New SalonPriceRule() With {._profileCode = CInt(priceRow.Codigo_PerfilPlus), ._salonCode = CInt(priceRow.Codigo_Salon), ._priceType = CInt(priceRow.Tipo_Precio), ._surcharge = salon.Recargo})
            End If
        Next

        Dim _orderEndType As WebLink_Comandos_InOut.EnumOrderEndType = CType(CInt(_profileLoader.FilaConfiguracion.Tipo_Cierre), WebLink_Comandos_InOut.EnumOrderEndType)
        ' Stays at value 0 unless the gateway block below sets another type.
        Dim _gatewayType As WebLink_Comandos_InOut.EnumPaymentGatewayType = WebLink_Comandos_InOut.EnumPaymentGatewayType.Paytef
        Dim paymentForms As New PaymentFormNames()
        ' The payment form is read in every mode, but only gateway modes check it.
        paymentForms.Leer(New Object() {_profileLoader.FilaConfiguracion.Forma_Pago})

        If requiresPaymentGateway Then
            If Not paymentForms.HayDatos() Then
                Return "Forma de pago no configurada."
            End If
            ' The error text names type 13 as the web gateway payment type, and any other type
            ' stops the publication.
            If paymentForms.Datos.Tipo_FP <> 13D Then
                Return "La forma de pago configurada no es de tipo 'Pasarela Web'"
            End If
            ' The gateway settings are taken from the application's default terminal, not from the
            ' profile's terminal.
            Dim gatewayConfig As DsConfigPasarelaPago.Config_VisaPaylinkRow = GatewayConfigData.ObtenerConfiguracionTerminal(CapaUtil.zClsAplicacion.TerminalPorDefecto)
            If gatewayConfig Is Nothing Then
                Return "Pasarela de Pago no configurada. Por favor configurela en Utilidades -> Configuración Periféricos -> Configuración Pasarelas de Pago"
            End If
            ' A Tipo_Pasarela_Web value outside 0 to 3 leaves the gateway type at 0 (unset) without
            ' an error.
            Select Case paymentForms.Datos.Tipo_Pasarela_Web
                Case 0D
                    _gatewayType = WebLink_Comandos_InOut.EnumPaymentGatewayType.Paytef
                Case 1D
                    _gatewayType = WebLink_Comandos_InOut.EnumPaymentGatewayType.Redsys
                Case 2D
                    _gatewayType = WebLink_Comandos_InOut.EnumPaymentGatewayType.Ecopaynet
                    ' Compares two conditions: both credentials blank, and the profile's test
                    ' flag. A mismatch is an error. With test on and a user set, the left side is
                    ' False and the right is True, so the test-mode message is returned. With test
                    ' off and both blank, the left is True and the right is False, so the
                    ' configure message is returned. Blank credentials with test on pass.
                    If (gatewayConfig IsNot Nothing AndAlso String.IsNullOrEmpty(gatewayConfig.UsuarioEcopaynetWeb) AndAlso String.IsNullOrEmpty(gatewayConfig.PasswordEcopaynetWeb)) <> _profileLoader.FilaConfiguracion.ActivarModoTest Then
                        If _profileLoader.FilaConfiguracion.ActivarModoTest Then
                            Return "El modo test únicmente funciona con la pasarela Ecopaynet Web configurada con el usuario y el password en blanco (pasarela de pago en modo pruebas)."
                        End If
                        Return "Por favor, para continuar, configure la pasarela de pago de Ecopaynet Web."
                    End If
                Case 3D
                    _gatewayType = WebLink_Comandos_InOut.EnumPaymentGatewayType.MultiSafePay
            End Select
        End If

        ' Resets the image cache and loads _allergenTable, so it must precede every other upload
        ' in this run.
        Await PrepararImagenesAsync(_connection)
        ' Clears the establishment's published data before anything new is saved.
        Await _connection.BorrarTodoAsync()

        _session.CargarIdiomas(_profileCode, _tempImageDirectory)
        ' Copies the session languages into the published structure. The loop below then replaces
        ' each local graphic path with its uploaded address, or "" when the file is missing.
        _languages = _session.Idiomas().Select(Function(item) New DatosIdiomas() With {.Codigo = item.Codigo, .Ruta_Grafico = item.Ruta_Grafico}).ToList()

        For Each _currentLanguage As DatosIdiomas In _languages
            _currentLanguage.Ruta_Grafico = Await SubirImagenAsync(_connection, _currentLanguage.Ruta_Grafico)
        Next

        If _languages Is Nothing OrElse Not _languages.Any() Then
            Return "No hay idiomas configurados."
        End If

        Try
            Dim phone As String = _profileLoader.FilaConfiguracion.Telefono
            Dim email As String = _profileLoader.FilaConfiguracion.Email
            Dim establishmentName As String = _profileLoader.FilaConfiguracion.Nombre_Establicimiento
            Dim businessName As String = _profileLoader.FilaConfiguracion.Razon_Social
            ' Builds the address, for example Direccion A, Poblacion B, Codigo_Postal C and
            ' Provincia D give "A, B - C (D)".
            Dim address As String = String.Format("{0}, {1} - {2} ({3})", _profileLoader.FilaConfiguracion.Direccion, _profileLoader.FilaConfiguracion.Poblacion, _profileLoader.FilaConfiguracion.Codigo_Postal, _profileLoader.FilaConfiguracion.Provincia)
            Dim taxId As String = _profileLoader.FilaConfiguracion.NIF
            Dim contactPhone As String = phone
            Dim contactEmail As String = email
            ' Both addresses are published as Nothing.
            Dim websiteUrl As Uri = Nothing
            Dim purchaseTermsUrl As Uri = Nothing
            ' These conversions are inside the Try, so a bad value comes back as its exception
            ' message.
            Dim latitude As Double = CDbl(_profileLoader.FilaConfiguracion.Latitud)
            Dim longitude As Double = CDbl(_profileLoader.FilaConfiguracion.Longitud)
            Dim allowedRadius As Integer = CInt(_profileLoader.FilaConfiguracion.RadioPermitido)
            Dim invoiceMailDesign As CapaUtil.ClsDisenyosEmailHtml = CapaUtil.ClsDisenyosEmailHtml.CrearGeneradorMailParaImpresion(CapaUtil.zModImpresionDeclaracions.enumMascaraNombreDisenyo.ENVIODOCUMENTOHTML)
            ' Invoices can be sent to consumers only when the terminal has a billing configuration
            ' and the HTML mail design file exists on disk.
            Dim canSendInvoices As Boolean = BillingConfigHelper.ObtenerConfiguracion(CDec(_terminalId)) IsNot Nothing AndAlso IO.File.Exists(invoiceMailDesign.RutaDisenyo)

            ' The cover picture is uploaded while this structure is built. The call-waiter button
            ' is shown only when the profile enables it and a message server IP is configured.
            If Not Await _connection.GuardarDatosArranqueAsync(_establishmentKey, New EstructuraConfiguracionArranqueApp_VB() With {
                .TipoAplicacion = _appType,
                .Idiomas = _languages,
                .ModoTestActivado = _testMode,
                .MostrarBotonLlamarAlCamarero = _callWaiterEnabled AndAlso Not String.IsNullOrEmpty(_serverConfig.ConfigWebLink.IP_ServidorMensajes),
                .DatosConfiguracionComanda = New DatosConfiguracionComanda_VB() With {
                    .OrderEndType = _orderEndType,
                    .PermitirPedirPagarPorSeparado = _allowSeparateBilling,
                    .PermitirPagarPorPartes = _allowPartialPayment,
                    .PermitirEnviarFacturasAlConsumidor = canSendInvoices},
                .MostrarDescripcionIdiomas = _profileLoader.FilaConfiguracion.MostrarDesc_SelecIdioma,
                .Establecimiento = New DatosEstablecimiento() With {
                    .Nombre = establishmentName,
                    .Direccion = address,
                    .RazonSocial = businessName,
                    .Nif = taxId,
                    .TelefonoContacto = contactPhone,
                    .EmailContacto = contactEmail,
                    .Url_WebEstablecimiento = websiteUrl,
                    .Url_CondicionesCompra = purchaseTermsUrl,
                    .Latitud = latitude,
                    .Longitud = longitude,
                    .RadioPermitidoEnMetros = allowedRadius,
                    .UrlFoto_Portada = Await SubirImagenAsync(_connection, _profileLoader.FilaConfiguracion.ImagenPortada)},
                .Pasarela = New DatosPasarelaPago() With {
                    .IdFormaDePagoRENVEREL = CLng(_profileLoader.FilaConfiguracion.Forma_Pago),
                    .TipoPasarela = _gatewayType}}) Then
                Return "Error publicando los datos de arranque de la aplicación."
            End If
        Catch ex As Exception
            ' Any exception in this block ends the publication with its message rather than
            ' propagating.
            Return ex.Message
        End Try

        Dim translations As New List(Of DatosTraduccion)()
        For Each language As DatosIdiomas In _languages
            ' The same Int2Guid conversion keys the language for the menu cards later, so
            ' translations and cards refer to the same language.
            Dim languageGuid As String = DominioCustomerAndFood.Utilidades.GuidUtils.Int2Guid(language.Codigo).ToString()
            ' CargarLiterales returns "" when the language's literals loaded, and otherwise the
            ' error to stop on.
            Dim loadError As String = _translationBuilder.CargarLiterales(CDec(language.Codigo))
            If Not String.IsNullOrEmpty(loadError) Then
                Return loadError
            End If
            For Each literalRow As CapaDatosProcesos.DsConfigTraduccionLiterales.TraduccionLiteralesRow In _translationBuilder.Literales().Select()
                ' Each row gets a fresh Guid, and an empty translation falls back to the
                ' untranslated literal text.
                translations.Add(New DatosTraduccion() With {
                    .Codigo = Guid.NewGuid(),
                    .CodigoTraduccion = literalRow.Id.ToString(),
                    .CodigoIdioma = languageGuid,
                    .Traduccion = If(literalRow.Traduccion.Length > 0, literalRow.Traduccion, literalRow.Literal)})
            Next
        Next

        Try
            ' The translations of every language go in this single call.
            If Not Await _connection.GuardarTraducciones(_establishmentKey, New EstructuraConfiguracionTraducciones_VB() With {.Traducciones = translations}) Then
                Return "Error publicando los idiomas."
            End If
        Catch ex As Exception
            Return ex.Message
        End Try

        ' The connection data carries the host after any override, plus the profile's port, login,
        ' password, employee and terminal.
        If _publishConnectionData Then
            Try
                If Not Await _connection.GuardarDatosConexionEstablecimiento(_establishmentKey, New EstructuraConfiguracionConexionEstablecimiento_VB() With {
                    .DatosConexion = New DatosConexionEstablecimiento() With {
                        .IpDns = _host,
                        .Puerto = _port,
                        .Usuario = _login,
                        .Password = _password,
                        .EmpleadoID = _employeeId,
                        .CodigoTerminal = _terminalId}}) Then
                    Return "Error publicando la configuración de conexión con el TPV"
                End If
            Catch ex As Exception
                Return ex.Message
            End Try
        End If

        ' Saves one card per pair of salon price rule and language. The first failed save returns,
        ' and the remaining pairs are not sent.
        If _publishMenus Then
            For Each _salonPrice As SalonPriceRule In _salonPrices
                ' The card's profile key comes from the salon code, while the articles come from
                ' the rule's price profile code.
                Dim _profileGuid As String = DominioCustomerAndFood.Utilidades.GuidUtils.Int2Guid(_salonPrice._salonCode).ToString()
                Dim _priceType As Integer = _salonPrice._priceType
                ' Each salon rule gets its own loader, loaded with that rule's price profile.
                Dim _catalogRepository As New JalsavelndaDataLoader(_tempImageDirectory, _profileTag, True)
                _catalogRepository.LoadProfile(_salonPrice._profileCode)
                ' With the temp folder at C:\tmp and price profile 7, this gives
                ' C:\tmp\perfil7\plus\.
                Dim _plusPhotoPath As String = String.Format("{0}\perfil{1}\plus\", _tempImageDirectory, _salonPrice._profileCode)

                For Each _language As DatosIdiomas In _languages
                    Dim _languageGuid As String = DominioCustomerAndFood.Utilidades.GuidUtils.Int2Guid(_language.Codigo).ToString()
                    Dim _departments As New List(Of DatosDepartamento)()
                    Dim _articles As New List(Of DatosArticulo)()
                    Dim _supplementGroups As New List(Of DatosAgrupacionSuplementos)()
                    Dim _commentGroups As New List(Of DatosAgrupacionComentarios)()
                    Dim _menus As New List(Of DatosMenu)()

                    Dim _profileDepartments As DsArticulosJalsavelnda.VistaJalsavelndaDepartamentosPerfilRow() = _catalogRepository.ObtenerDepartamentos(_language.Codigo)
                    ' When AppConfiguration.absc() is true, the catalog is capped at 3
                    ' departments, 2 linked departments each and 5 articles per department.
                    If AppConfiguration.absc() AndAlso _profileDepartments.Length > 3 Then
                        _profileDepartments = _profileDepartments.Take(3).ToArray()
                    End If
                    ' A language with no departments in this profile is skipped, and no card is
                    ' saved for it.
                    If _profileDepartments.Length <= 0 Then
                        Continue For
                    End If

                    Dim _departmentTable As New DsDepartamentos.DepartamentosDataTable()
                    ' A single query fetches every listed department, for example codes 1, 4 and 9
                    ' give Codigo IN (1, 4, 9). Each row is then picked in memory.
                    Dim departmentFilter As String = String.Format("{0} IN ({1})", _departmentTable.CodigoColumn.ColumnName, String.Join(", ", _profileDepartments.Select(Function(row) row.Cod_Departamento)))
                    _tableAdapter.Fill(_departmentTable, "*", _departmentTable.TableName, departmentFilter, "", False, True, "")

                    For Each _departmentRow As DsArticulosJalsavelnda.VistaJalsavelndaDepartamentosPerfilRow In _profileDepartments
                        ' A department code repeated in the view is published once, along with its
                        ' articles.
                        If _departments.Exists(Function(department) department.Codigo = _departmentRow.Cod_Departamento) Then
                            Continue For
                        End If

                        ' When the department has no row, the ?. passes Nothing and the image
                        ' becomes "".
                        Dim departmentData As DsDepartamentos.DepartamentosRow = CType(_departmentTable.Select(String.Format("{0} = {1}", _departmentTable.CodigoColumn.ColumnName, _departmentRow.Cod_Departamento)).FirstOrDefault(), DsDepartamentos.DepartamentosRow)
                        Dim _parentDepartment As New DatosDepartamento() With {
                            .Codigo = _departmentRow.Cod_Departamento,
                            .Nombre = _departmentRow.Descripcion,
                            .RutaImagen = Await SubirImagenAsync(_connection, departmentData?.RutaGrafico_SyleNex)}

                        Dim _linkedDepartments As DsArticulosJalsavelnda.VistaJalsavelndaDepAsociadosPerfilRow() = _catalogRepository.ObtenerDepartamentosAsociados(_language.Codigo, _departmentRow.Cod_Departamento)
                        If AppConfiguration.absc() AndAlso _linkedDepartments.Length > 2 Then
                            _linkedDepartments = _linkedDepartments.Take(2).ToArray()
                        End If

                        ' The sub-departments' table is filled with one IN query, as for the
                        ' parents above.
                        If _linkedDepartments IsNot Nothing AndAlso _linkedDepartments.Length > 0 Then
                            Dim _linkedDepartmentTable As New DsDepartamentos.DepartamentosDataTable()
                            Dim linkedFilter As String = String.Format("{0} IN ({1})", _linkedDepartmentTable.CodigoColumn.ColumnName, String.Join(", ", _linkedDepartments.Select(Function(row) row.SubDepartamento)))
                            _tableAdapter.Fill(_linkedDepartmentTable, "*", _linkedDepartmentTable.TableName, linkedFilter, "", False, True, "")
                            Dim _subDepartments As New List(Of DatosDepartamento)()

                            For Each _subDepartmentRow As DsArticulosJalsavelnda.VistaJalsavelndaDepAsociadosPerfilRow In _linkedDepartments
                                Dim subDepartmentData As DsDepartamentos.DepartamentosRow = CType(_linkedDepartmentTable.Select(String.Format("{0} = {1}", _linkedDepartmentTable.CodigoColumn.ColumnName, _subDepartmentRow.SubDepartamento)).FirstOrDefault(), DsDepartamentos.DepartamentosRow)
                                ' Sub-departments are published one level deep, each with an empty
                                ' list of its own.
                                _subDepartments.Add(New DatosDepartamento() With {
                                    .Codigo = _subDepartmentRow.SubDepartamento,
                                    .Nombre = _subDepartmentRow.Descripcion,
                                    .SubDepartamentos = New List(Of DatosDepartamento)(),
                                    .RutaImagen = Await SubirImagenAsync(_connection, subDepartmentData?.RutaGrafico_SyleNex)})

                                Dim subDepartmentArticles As DsArticulosJalsavelnda.VistaJalsavelndaArticulosPerfilRow() = _catalogRepository.ObtenerArticulosDepartamento(_language.Codigo, _subDepartmentRow.SubDepartamento)
                                If AppConfiguration.absc() AndAlso subDepartmentArticles.Length > 5 Then
                                    subDepartmentArticles = subDepartmentArticles.Take(5).ToArray()
                                End If
                                ' The sub-department's articles are added with the parent
                                ' department row into lists shared by the whole language, so
                                ' articles, supplements, comments and menus gather across all
                                ' departments.
                                Await PublishArticlesAsync(_connection, _profileTag, _priceType, _catalogRepository, _plusPhotoPath, _language, _articles, _supplementGroups, _commentGroups, _menus, _departmentRow, subDepartmentArticles)
                            Next

                            ' A department without linked departments keeps whatever
                            ' SubDepartamentos the new object holds by default.
                            _parentDepartment.SubDepartamentos = _subDepartments
                        End If

                        _departments.Add(_parentDepartment)

                        ' The parent's own articles come after those of its sub-departments, into
                        ' the same shared lists.
                        Dim departmentArticles As DsArticulosJalsavelnda.VistaJalsavelndaArticulosPerfilRow() = _catalogRepository.ObtenerArticulosDepartamento(_language.Codigo, _departmentRow.Cod_Departamento)
                        If AppConfiguration.absc() AndAlso departmentArticles.Length > 5 Then
                            departmentArticles = departmentArticles.Take(5).ToArray()
                        End If
                        Await PublishArticlesAsync(_connection, _profileTag, _priceType, _catalogRepository, _plusPhotoPath, _language, _articles, _supplementGroups, _commentGroups, _menus, _departmentRow, departmentArticles)
                    Next

                    ' A card holds this language's departments and everything gathered for them,
                    ' the salon's surcharge, and whether zero prices are allowed, taken from
                    ' AppConfig.eml.atdz.
                    Dim menuCard As New EstructuraConfiguracionCarta_VB() With {
                        .CodigoPerfilArticulos = _salonPrice._profileCode,
                        .Departamentos = _departments,
                        .Articulos = _articles,
                        .Suplementos = _supplementGroups,
                        .Comentarios = _commentGroups,
                        .Menus = _menus,
                        .RecargoSalon = _salonPrice._surcharge,
                        .PermitirPreciosZero = AppConfig.eml.atdz}

                    Try
                        ' The card is stored under the establishment key, the salon-derived key
                        ' and the language key.
                        If Not Await _connection.GuardarDatosAsync(_establishmentKey, _profileGuid, _languageGuid, menuCard) Then
                            Return "Error guardando los datos en el servidor Customers & Food"
                        End If
                    Catch ex As Exception
                        Return ex.Message
                    End Try
                Next
            Next
        End If

        ' An empty string signals success to the caller.
        Return ""

    End Function

#End Region

#Region "Configuración publicada"

    ''' <summary>
    ''' The app's startup configuration as the Customer &amp; Food service holds it for this
    ''' establishment (what PublishAsync last sent): ("", configuration), or the reason it could not
    ''' be read and Nothing.
    ''' </summary>
    Public Async Function DameConfiguracionArranque() As Task(Of (String, EstructuraConfiguracionArranqueApp_VB))
        ' Authenticates like PublishAsync, which also sets _establishmentId for the read below.
        Dim _connection As New ClienteConexion()
        Dim connectionError As String = AutenticarConexion(_connection)
        If Not String.IsNullOrEmpty(connectionError) Then Return (connectionError, Nothing)
        Try
            ' Reads under the establishment identification, while PublishAsync saves under
            ' _establishmentKey.
            Dim datos As EstructuraConfiguracionArranqueApp_VB = Await _connection.LeerDatosArranque(_establishmentId)
            ' Nothing from the service is reported as "not published" rather than as an error.
            If datos Is Nothing Then Return ("La configuración de la aplicación no está publicada.", Nothing)
            Return ("", datos)
        Catch ex As Exception
            Return (ex.Message, Nothing)
        End Try
    End Function

#End Region

#Region "Conexión e imágenes"

    ''' <summary>
    ''' Identifies the point of sale to the Customer &amp; Food service: the establishment is the
    ''' Customer &amp; Food identification of the default terminal's premises (Locales), the key every
    ''' save is made under is the program's version, and the connection is given the session token
    ''' signed with DatosAutenticacion's issuer, audience and key. "" when the connection is ready,
    ''' else the reason it is not.
    ''' </summary>
    Private Function AutenticarConexion(ByVal _connection As ClienteConexion) As String
        ' The premises are those of the application's default terminal, not of any profile's
        ' terminal.
        Dim codigoLocal As Decimal = TerminalMaintenanceValidator.ObtenerCodigoLocal(CapaUtil.zClsAplicacion.TerminalPorDefecto)
        Dim locales As New DsLocales.LocalesDataTable()
        Dim ta As New CapaUtil.zTableAdapter()
        ta.FillConParametros(locales, "*", "Locales", "Codigo = @Codigo",
                             New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", codigoLocal)})
        ' A missing row, a null column and a blank identification all give the same message.
        If locales.Rows.Count = 0 OrElse locales(0).IsNull("Identificacion_Local_Jalsavelnda") OrElse String.IsNullOrWhiteSpace(locales(0).Identificacion_Local_Jalsavelnda) Then
            Return String.Format("Falta la identificación Customer & Food del local del terminal {0}.", CapaUtil.zClsAplicacion.TerminalPorDefecto)
        End If

        _establishmentId = locales(0).Identificacion_Local_Jalsavelnda.Trim()
        ' Saves made by different program versions therefore go under different keys.
        _establishmentKey = CapaUtil.zClsAplicacion.CadenaVersionNormalizadaSinRevision()

        Try
            Dim autenticacion As New DatosAutenticacion()
            ' Seconds since the Unix epoch, for example 1970-01-01 00:01:40 UTC gives 100, so exp
            ' is 3700.
            Dim ahora As Long = CLng(Date.UtcNow.Subtract(New Date(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc)).TotalSeconds)
            ' The token lasts the longest a publication takes (image uploads may wait 5 minutes
            ' each), so it is made for one hour.
            Dim datosToken As New Dictionary(Of String, Object) From {
                {"iss", autenticacion.Issuer},
                {"aud", autenticacion.Audience},
                {"sub", _establishmentId},
                {"jti", Guid.NewGuid().ToString()},
                {"iat", ahora},
                {"exp", ahora + 3600}}
            ' Signs the claims with HMAC-SHA256 and serializes them with Json.NET into a base64url
            ' JWT.
            Dim codificador As New JWT.JwtEncoder(New JWT.Algorithms.HMACSHAAlgorithmFactory().Create(JWT.JwtHashAlgorithm.HS256),
                                                  New JWT.Serializers.JsonNetSerializer(), New JWT.JwtBase64UrlEncoder())
            _connection.Autenticar(codificador.Encode(datosToken, autenticacion.SecretKey))
        Catch ex As Exception
            ' Any failure building or signing the token returns its message and the connection
            ' stays unauthenticated.
            Return ex.Message
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Starts a publication's images: forgets the addresses of earlier uploads, reads the
    ''' allergens and uploads their icons, which every card refers to.
    ''' </summary>
    Private Async Function PrepararImagenesAsync(ByVal _connection As ClienteConexion) As Task
        ' A new cache per publication means a file changed since the last publication is uploaded
        ' again.
        _imageUrlCache = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        _allergenTable = New DsCartaElectronica_Alergias.CartaElectronica_AlergiasDataTable()
        Dim ta As New CapaUtil.zTableAdapter()
        ' Every allergen row is read, with no filter and ordered by Codigo.
        ta.FillConParametros(_allergenTable, "*", "CartaElectronica_Alergias", "", New List(Of SqlClient.SqlParameter)(), "Codigo")
        For Each alergeno As DsCartaElectronica_Alergias.CartaElectronica_AlergiasRow In _allergenTable
            ' The returned address is not used here, because the upload leaves it in
            ' _imageUrlCache under "alergeno:" plus the icon path.
            Await SubirImagenAsync(_connection, alergeno.Codigo)
        Next
    End Function

    ''' <summary>
    ''' Uploads a picture (a local file) as the JPEGs of the sizes the app shows and returns the
    ''' address the service gives it; "" for no picture, a missing file or a refused upload. A
    ''' file already uploaded in this publication is not sent again.
    ''' </summary>
    Private Async Function SubirImagenAsync(ByVal _connection As ClienteConexion, ByVal ruta As String) As Task(Of String)
        If String.IsNullOrWhiteSpace(ruta) Then Return ""
        ' Guards calls made before PrepararImagenesAsync has built the cache.
        If _imageUrlCache Is Nothing Then _imageUrlCache = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim url As String = Nothing
        ' A hit returns the earlier address, which can be "" when that upload was refused.
        If _imageUrlCache.TryGetValue(ruta, url) Then Return url
        ' A missing file is not cached, so it is checked again on the next call.
        If Not IO.File.Exists(ruta) Then Return ""

        If _photoManager Is Nothing Then _photoManager = New CapaUtil.ClsFotografiasSyleNex()
        Dim imagenes As New List(Of InSubirImagenes_Imagen)()
        ' The Using disposes the image, which releases the lock Image.FromFile holds on the file.
        Using imagen As Drawing.Image = Drawing.Image.FromFile(ruta)
            ' Each size is sent with its width and JPEG bytes.
            For Each tamanyo In _photoManager.ObtenerImagenesJpgMultiTamanyo(imagen)
                imagenes.Add(New InSubirImagenes_Imagen() With {.Ancho = tamanyo.Anchura, .Bytes = tamanyo.Datos})
            Next
        End Using
        Return Await EnviarImagenesAsync(_connection, ruta, imagenes)
    End Function

    ''' <summary>
    ''' Uploads an allergen's icon (Ruta_Icono, as a PNG of at most 100 pixels a side) and returns
    ''' its address; "" when the allergen has no icon or the upload fails.
    ''' </summary>
    Private Async Function SubirImagenAsync(ByVal _connection As ClienteConexion, ByVal codigoAlergeno As Decimal) As Task(Of String)
        If _allergenTable Is Nothing Then Return ""
        ' Looks the code up in the table loaded by PrepararImagenesAsync, and an unknown code
        ' returns "".
        Dim fila As DsCartaElectronica_Alergias.CartaElectronica_AlergiasRow = _allergenTable.AsEnumerable().FirstOrDefault(Function(a) a.Codigo = codigoAlergeno)
        If fila Is Nothing OrElse fila.IsNull("Ruta_Icono") OrElse String.IsNullOrWhiteSpace(fila.Ruta_Icono) Then Return ""
        ' The prefix keeps icons apart from plain pictures in the cache, so a file used as both is
        ' uploaded once as each.
        Dim clave As String = "alergeno:" & fila.Ruta_Icono
        If _imageUrlCache Is Nothing Then _imageUrlCache = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim url As String = Nothing
        If _imageUrlCache.TryGetValue(clave, url) Then Return url
        If Not IO.File.Exists(fila.Ruta_Icono) Then Return ""

        If _photoManager Is Nothing Then _photoManager = New CapaUtil.ClsFotografiasSyleNex()
        Dim icono As Byte() = _photoManager.ObtenerImagenIconoPng(fila.Ruta_Icono)
        ' A Nothing result from ObtenerImagenIconoPng gives "", and nothing is cached.
        If icono Is Nothing Then Return ""
        Dim ancho As Integer
        ' The PNG is decoded only to read its width, which is sent with the bytes.
        Using ms As New IO.MemoryStream(icono), imagen As Drawing.Image = Drawing.Image.FromStream(ms)
            ancho = imagen.Width
        End Using
        Return Await EnviarImagenesAsync(_connection, clave, New List(Of InSubirImagenes_Imagen) From {New InSubirImagenes_Imagen() With {.Ancho = ancho, .Bytes = icono}})
    End Function

    ''' <summary>
    ''' Sends one picture's sizes under a new base name and keeps the returned address under the
    ''' given key.
    ''' </summary>
    Private Async Function EnviarImagenesAsync(ByVal _connection As ClienteConexion, ByVal clave As String, ByVal imagenes As List(Of InSubirImagenes_Imagen)) As Task(Of String)
        ' An empty list returns "" without an upload or a cache entry.
        If imagenes.Count = 0 Then Return ""
        Dim respuesta As RespuestaSubirImagenes = Await _connection.GuardarImagenes(New InSubirImagenes() With {
            .NombreBaseImagen = Guid.NewGuid().ToString("N"),
            .Imagenes = imagenes,
            .BorrarImagenesAnteriores = False})
        ' A missing response or base URL becomes "", and that "" is cached under the key like any
        ' address.
        Dim url As String = If(respuesta?.UrlBase, "")
        _imageUrlCache(clave) = url
        Return url
    End Function

#End Region

End Class
