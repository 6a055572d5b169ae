' Starts the network services configured in the database and reports the errors found and whether
' anything is running. StartServices first resets the per-call state, makes sure the shared
' settings client exists, then loads and validates the server rows. Each active row becomes either
' a REST host, started at once and kept in _restServers, or part of a socket group keyed by port
' in _portGroups. One socket server per port is built and started at the end. The two
' ValidateServer overloads check the messages server and fill a port group's socket settings from
' its first row.
Imports ServiceType = CapaDatosProcesos.ServerConfigValidator.ServiceType

''' <summary>
''' Arranca los servidores configurados en la base de datos.
''' </summary>
Partial Public Class ServiceStarter
    ''' <summary>
    ''' Shared by every instance and created only on the first LoadSettings call, so repeated starts
    ''' reuse it.
    ''' </summary>
    Public Shared SharedSettings As SharedConfig
    Private _restServers As List(Of ExternalServiceHost)
    ''' <summary>
    ''' Keyed by the row's ListeningPort, so all socket rows on the same port share one group and
    ''' one server.
    ''' </summary>
    Private _portGroups As Dictionary(Of Decimal, PortGroup)

    ''' <summary>
    ''' Inicia los servidores activos de la configuración.
    ''' </summary>
    ''' <returns>Errores producidos al iniciar y si hay algún servidor en marcha</returns>
    Public Function StartServices() As (String, Boolean)
        ' Must run first: it creates ConfigReader and empties both collections, which every later
        ' step relies on.
        Prepare()
        If Not LoadSettings() Then
            Return ("", False)
        End If
        If Not ConfigReader.Load() Then
            Return ("", False)
        End If
        ' The messages server error is returned as is, and the services are not started.
        Dim errores As String = ValidateServer(ConfigReader.ConfigWebLink.IP_ServidorMensajes)
        If errores.Length > 0 Then
            Return (errores, False)
        End If
        ' Validate's detailed text is replaced by a fixed message in the result.
        errores = ConfigReader.Validate()
        If errores.Length > 0 Then
            Return ("ERROR EN LA CONFIGURACIÓN DE LOS SERVICIOS", False)
        End If

        'Nombre del log de cada tipo de servidor REST
        Dim nombresLog As New Dictionary(Of ServiceType, String) From {
            {ServiceType.Wordpress, "Wordpress"},
            {ServiceType.WeblinkRestAPI, "WeblinkRestAPI"},
            {ServiceType.CAF, "CAF"},
            {ServiceType.EstadoEntrega, "EstadoEntrega"},
            {ServiceType.WeblinkRestAPIAux, "WeblinkRestAPIAux"},
            {ServiceType.WeblinkRestAPIGratuito, "WeblinkRestAPIGratuito"}
        }

        For Each servidor As CapaDatos.DsConfigWebService.Config_WebService_ServidoresRow In ConfigReader.GetServers()
            ' Inactive rows and rows with TipoServicio 1 start nothing.
            If Not servidor.Activo OrElse servidor.TipoServicio = 1 Then
                Continue For
            End If
            Dim ipEscucha As String = servidor.ListeningIP
            Dim puertoEscucha As Integer = CInt(servidor.ListeningPort)
            Dim tipo As ServiceType = CType(CInt(servidor.TipoServicio), ServiceType)

            'Solo se arrancan los servicios que estén habilitados
            If tipo = ServiceType.Sockets AndAlso Not AppConfiguration.SocketServicesEnabled() Then
                Continue For
            End If
            If tipo = ServiceType.Wordpress AndAlso Not AppConfiguration.OnlineShopEnabled() Then
                Continue For
            End If
            ' Any one of the three REST API flags enables all three REST API types. For example,
            ' RestApiEnabled False and RestApiAuxEnabled True still starts a WeblinkRestAPI row.
            If (tipo = ServiceType.WeblinkRestAPI OrElse tipo = ServiceType.WeblinkRestAPIGratuito OrElse tipo = ServiceType.WeblinkRestAPIAux) AndAlso
                Not AppConfiguration.RestApiEnabled() AndAlso Not AppConfiguration.RestApiAuxEnabled() AndAlso Not AppConfiguration.RestApiFreeEnabled() Then
                Continue For
            End If
            If tipo = ServiceType.CAF AndAlso Not AppConfiguration.CustomerAndFoodEnabled() Then
                Continue For
            End If

            Select Case tipo
                Case ServiceType.Wordpress, ServiceType.WeblinkRestAPI, ServiceType.WeblinkRestAPIAux, ServiceType.WeblinkRestAPIGratuito, ServiceType.CAF, ServiceType.EstadoEntrega
                    'Servidores REST
                    Dim nombreServidor As String = ""
                    Dim configuracion As New ServerSettings With {
                        .Puerto = CInt(servidor.ListeningPort),
                        .ForzarLogin = servidor.UsarPassword,
                        .ClavePrivadaJWT = servidor.ClaveEncriptacion
                    }
                    ' The same settings object is passed to every host as the secure-server
                    ' configuration interface.
                    Dim configSegura As CapaUtil.IConfiguracionServidorSeguro = configuracion
                    Dim host As ServerHost = Nothing
                    Select Case tipo
                        Case ServiceType.Wordpress
                            nombreServidor = String.Format("Servidor Tienda Online: {0}", servidor.ListeningPort)
                            host = New ServerHost(configSegura)
                        Case ServiceType.WeblinkRestAPI, ServiceType.WeblinkRestAPIAux, ServiceType.WeblinkRestAPIGratuito
                            nombreServidor = String.Format("Servidor Weblink REST API: {0}", servidor.ListeningPort)
                            Dim restApi As New RestApiServer(configSegura)
                            restApi.Handler = New DefaultServerHandler()
                            host = restApi
                            ' Only the REST API types take their SSL flag from the row's
                            ' ConexionSegura.
                            host.ConfigServer.EsConexionSSL = servidor.ConexionSegura
                        Case ServiceType.CAF
                            nombreServidor = String.Format("Servidor Customer And Food: {0}", servidor.ListeningPort)
                            Dim syleNex As New ServerHost(configSegura)
                            syleNex.Handler = New SyleNexHandler()
                            host = syleNex
                        Case ServiceType.EstadoEntrega
                            nombreServidor = String.Format("Servidor Estado Entrega: {0}", servidor.ListeningPort)
                            host = New ServerHost(configSegura)
                            ' Delivery-status servers require login whatever the row's
                            ' UsarPassword says.
                            host.ConfigServer.ForzarLogin = True
                            host.AddPlugin(New EstadoEntregaPlugin())
                    End Select
                    If host Is Nothing Then
                        Continue For
                    End If

                    Dim nombreLog As String
                    If Not nombresLog.ContainsKey(tipo) Then
                        nombreLog = ""
                    Else
                        nombreLog = nombresLog(tipo)
                    End If
                    ' Each REST service logs to a file in the application's Logs folder, named
                    ' with LogServidoresRestFull and its type's log name.
                    Dim servicio As New ExternalServiceHost(nombreServidor, New CapaUtil.LogEnFichero(CapaUtil.zClsAplicacion.Rutas.Logs, "LogServidoresRestFull", nombreLog))
                    ' An empty string means success. Any other text is appended to errores, and
                    ' that server is skipped without being started.
                    Dim resultado As String = servicio.Configuracion(host)
                    Dim prefijoError As String = String.Format("{0} {1}:{2}. Error: ", nombreServidor, servidor.ListeningIP, servidor.ListeningPort)
                    If tipo = ServiceType.WeblinkRestAPI OrElse tipo = ServiceType.WeblinkRestAPIAux OrElse tipo = ServiceType.WeblinkRestAPIGratuito Then
                        prefijoError = String.Format("Servidor Weblink REST API {0}:{1}. Error: ", servidor.ListeningIP, servidor.ListeningPort)
                    End If
                    If resultado <> String.Empty Then
                        ' Messages are appended directly, with no separator between them.
                        errores = errores & prefijoError & resultado
                        Continue For
                    End If
                    resultado = servicio.Iniciar()
                    If resultado.Length > 0 Then
                        errores = errores & prefijoError & resultado
                        Continue For
                    End If
                    ' Only hosts that configured and started are kept, so only they count towards
                    ' the final running flag.
                    _restServers.Add(servicio)

                Case Else
                    'Servidores de sockets, agrupados por puerto
                    Dim grupo As PortGroup
                    If Not _portGroups.ContainsKey(servidor.ListeningPort) Then
                        grupo = New PortGroup()
                        ' The group is stored before validation, so the first row seen for a port
                        ' supplies its address, port, SSL and login settings. Later rows on that
                        ' port reuse them.
                        _portGroups.Add(servidor.ListeningPort, grupo)
                        Dim errorGrupo As String = ValidateServer(grupo, servidor)
                        If errorGrupo.Length > 0 Then
                            ' A bad IP or port ends the whole start immediately with the flag
                            ' True. Later rows and all socket servers are not started.
                            Return (errorGrupo, True)
                        End If
                    Else
                        grupo = _portGroups(servidor.ListeningPort)
                    End If

                    Select Case servidor.TipoServicio
                        Case 2
                            grupo.SettingsEnabled = True
                        Case 3
                            grupo.OptionsEnabled = True
                        Case Else
                            ' Other socket types leave the group registered without users, so its
                            ' server is still started below.
                            Continue For
                    End Select

                    ' Type 2 users go to the encrypted-access list and the others to UsersList.
                    ' For a duplicate login, the first password is kept.
                    For Each usuario As CapaDatos.DsConfigWebService.Config_WebService_UsuariosRow In ConfigReader.GetUsers(servidor)
                        If servidor.TipoServicio = 2 Then
                            grupo.SocketConfig.UseEncryptedAccess = True
                            If Not grupo.SocketConfig.EncryptedAccess.ContainsKey(usuario.Login) Then
                                grupo.SocketConfig.EncryptedAccess.Add(usuario.Login, usuario.Password)
                            End If
                        ElseIf Not grupo.SocketConfig.UsersList.ContainsKey(usuario.Login) Then
                            grupo.SocketConfig.UsersList.Add(usuario.Login, usuario.Password)
                        End If
                        For Each comando As CapaDatos.DsConfigWebService.Config_WebService_ComandosRow In ConfigReader.GetCommands(usuario)
                            ' Each configured command adds an access entry for this user.
                            grupo.SocketConfig.AccessList.Add(New CapaUtil.RenverelSocketSessionAccessItem(comando.Comando, usuario.Login, usuario.Password))
                        Next
                        If servidor.TipoServicio = 3 Then
                            ' Type 3 users also get a "*" entry.
                            grupo.SocketConfig.AccessList.Add(New CapaUtil.RenverelSocketSessionAccessItem("*", usuario.Login, usuario.Password))
                        End If
                        ' Set by each user row, so the type of the last row with users wins. With
                        ' rows of type 2 then 3 on port 9000, the value is 3, and SSL then follows
                        ' UseSecureSockets.
                        grupo.ServiceTypeId = servidor.TipoServicio
                    Next
            End Select
        Next

        'Arrancamos un servidor de sockets por cada puerto
        For Each grupoPuerto As PortGroup In _portGroups.Values
            Try
                Dim usarSsl As Boolean
                ' Only a group marked type 3 can use secure sockets. It is decided by the
                ' application setting, not by the row's ConexionSegura.
                If grupoPuerto.ServiceTypeId = 3 Then
                    usarSsl = AppConfig.Current.UseSecureSockets
                Else
                    usarSsl = False
                End If
                ' The login command checks only UsersList, not the encrypted-access entries filled
                ' for type 2.
                grupoPuerto.Server = New CapaUtil.RenverelSocketServer(grupoPuerto.SocketConfig, New LoginCommand(grupoPuerto.SocketConfig.UsersList), ArticleService.Instance().CommandProcessor, ArticleService.Instance().AuthConfigProvider.GetConfig("Any", grupoPuerto.SocketConfig.Puerto), usarSsl)
                If grupoPuerto.SettingsEnabled Then
                    ' Settings are attached writable unless SettingsReadOnly is set.
                    SharedSettingsHolder.Settings.AttachServer(grupoPuerto.Server, Not AppConfiguration.SettingsReadOnly())
                End If
                If grupoPuerto.OptionsEnabled Then
                    SharedOptionsHolder.Options.AttachServer(grupoPuerto.Server)
                    SharedContextHolder.Context.AttachServer(grupoPuerto.Server, AppConfiguration.SocketServicesEnabled())
                End If
                ' Whatever text ServiceStart returns is appended to the errors.
                errores = errores & grupoPuerto.Server.ServiceStart()
            Catch ex As Exception
                errores = errores & String.Format("Servidor de sockets {0}. Error: {1}", grupoPuerto.SocketConfig.Puerto, ex.Message)
            End Try
        Next

        ' The flag is True when any port group exists, even one whose start failed, or when any
        ' REST host started.
        Return (errores, _portGroups.Values.Any() OrElse _restServers.Any())
    End Function

    ''' <summary>
    ''' Servidor de sockets que atiende los servicios de un mismo puerto.
    ''' </summary>
    Partial Private Class PortGroup
        ''' <summary>
        ''' Built and started in the final loop of StartServices.
        ''' </summary>
        Public Server As CapaUtil.RenverelSocketServer
        Public SettingsEnabled As Boolean
        Public OptionsEnabled As Boolean
        ''' <summary>
        ''' Stays 0 until a user row on this port is read.
        ''' </summary>
        Public ServiceTypeId As Decimal
        ''' <summary>
        ''' The port's listening settings, logins and access list (from its first row).
        ''' </summary>
        Public SocketConfig As CapaUtil.RenverelSocketConfigServer
    End Class

    ''' <summary>
    ''' This terminal's servers, users and commands (Config_WebLink and Config_WebService_*).
    ''' </summary>
    Private ConfigReader As ServerConfigValidator

    ''' <summary>
    ''' Called on each start, so a second StartServices begins with empty collections and a new
    ''' reader.
    ''' </summary>
    Private Sub Prepare()
        _restServers = New List(Of ExternalServiceHost)
        _portGroups = New Dictionary(Of Decimal, PortGroup)
        ConfigReader = New ServerConfigValidator()
    End Sub

    ''' <summary>
    ''' The settings client the services share, made once.
    ''' </summary>
    Private Function LoadSettings() As Boolean
        ' Created only when missing; LoadSettings currently always reports success.
        If SharedSettings Is Nothing Then
            SharedSettings = New SharedConfig()
        End If
        Return True
    End Function

    ''' <summary>
    ''' The messages server must be this machine or one of its network ("" when none is set).
    ''' </summary>
    Private Function ValidateServer(ByVal IpServidorMensajes As String) As String
        ' A blank address means no messages server is configured, and it counts as valid.
        ' Otherwise EsMaquinaLAN decides.
        If String.IsNullOrWhiteSpace(IpServidorMensajes) OrElse CapaUtil.zClsAplicacion.ConexBdp.EsMaquinaLAN(IpServidorMensajes) Then
            Return ""
        End If
        Return String.Format("Servidor de mensajes {0}: no es una máquina de la red local.", IpServidorMensajes)
    End Function

    ''' <summary>
    ''' Gives the port's group the socket settings of its first row: listening address ("Any" or
    ''' an IP) and port, SSL certificate, login required and JWT key. "" or the error.
    ''' </summary>
    Private Function ValidateServer(ByVal grupo As PortGroup, ByVal servidor As CapaDatos.DsConfigWebService.Config_WebService_ServidoresRow) As String
        Dim Config As New CapaUtil.RenverelSocketConfigServer()
        Dim Ip As Net.IPAddress = Net.IPAddress.Any
        Dim sIp As String = If(servidor.IsNull("ListeningIP"), "", servidor.ListeningIP.Trim())
        If sIp <> "" AndAlso sIp <> "Any" AndAlso Not Net.IPAddress.TryParse(sIp, Ip) Then
            Return String.Format("Servidor de sockets {0}:{1}. Error: IP no válida.", sIp, servidor.ListeningPort)
        End If
        ' Valid ports are 1 to 65535. A port of 0 returns the translated message 22404.
        If servidor.ListeningPort <= 0 OrElse servidor.ListeningPort > 65535 Then
            Return String.Format("Servidor de sockets {0}:{1}. Error: {2}", sIp, servidor.ListeningPort, Traducs.Traducs.Traduc(22404))
        End If
        Config.IpAddress = Ip
        Config.Puerto = CInt(servidor.ListeningPort)
        ' Nullable boolean columns read as False when null.
        Config.EsConexionSSL = Not servidor.IsNull("ConexionSegura") AndAlso servidor.ConexionSegura
        Config.CertificateStore = Not servidor.IsNull("CertificateStore") AndAlso servidor.CertificateStore
        If Not servidor.IsNull("CertificatePath") Then Config.CertificatePath = servidor.CertificatePath
        If Not servidor.IsNull("CertificatePassword") Then Config.CertificatePassword = servidor.CertificatePassword
        ' A null CertificateDomain becomes an empty string, since DBNull converts to "".
        Config.ListeningDomain = servidor("CertificateDomain").ToString()
        Config.ForzarLogin = Not servidor.IsNull("UsarPassword") AndAlso servidor.UsarPassword
        Config.ClavePrivadaJWT = If(servidor.IsNull("ClaveEncriptacion"), "", servidor.ClaveEncriptacion)
        ' The group takes this configuration only when both checks passed.
        grupo.SocketConfig = Config
        Return ""
    End Function
End Class
