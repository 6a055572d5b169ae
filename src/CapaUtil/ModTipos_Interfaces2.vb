''' <summary>
''' Contracts with no logic of their own: access checks, message boxes, an appointment grid,
''' edit-form launching, a socket server and its security, external services, document composition,
''' print designs and a publish/subscribe notifier. The socket types fit together: commands
''' implementing IBdpSocketCommand are registered through IBdpSocketCommandAdder with encryption,
''' blocking and JWT flags, and Execute receives the request text with IBdpSocketSessionInfo.
''' IJWTValidator turns a token plus an IStatelessAuthConfig into an IPrincipal.
''' </summary>
Public Interface IControlAcceso

    Function AccesoConcedido() As Boolean

End Interface

Public Interface IEmisorMensajes
    ''' <summary>
    ''' Both overloads take a RespuestaPorDefecto answer; only the second also takes an icon.
    ''' </summary>
    Function MessageBoxPregunta(ByVal text As String, ByVal buttons As MessageBoxButtons, RespuestaPorDefecto As DialogResult) As DialogResult
    Function MessageBoxPregunta(ByVal text As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon, RespuestaPorDefecto As DialogResult) As DialogResult

    Sub MessageBoxError(text As String, Optional BloqueoTeclado As Boolean = False, Optional BloqueanteEnHandy As Boolean = False)
End Interface

Public Interface IVisorCitas

    Function SeleccionDeCeldasActual() As CitaPlanning
    Function CitaSeleccionada() As Point
    ''' <summary>
    ''' Rows and columns arrive as Integer-keyed label dictionaries; the visible counts are Short,
    ''' so they cannot exceed 32767.
    ''' </summary>
    Sub InicializarFilasYColumnas(ByVal Filas As Dictionary(Of Integer, String), ByVal Columnas As Dictionary(Of Integer, String), ByVal FilasVisibles As Short, ByVal ColumnasVisibles As Short)
    Sub AddCita(ByVal CitaNueva As CitaPlanning)
    Sub AddRangoCitas(ByVal CitasNuevas As CitaPlanning())
    Sub ModificarCita(ByVal CitaAModificar As CitaPlanning)
    Sub BorrarCitaSeleccionada()
    Sub BorrarTodasLasCitas()
End Interface

Public Interface IParamEdicion

    Property HeGrabado As Boolean
    Property HeCancelado As Boolean
    Property EditarDirectamente As String
    Property ConsultarDirectamente As String

    Sub LanzarFormulario(Optional ByVal FormPadre As Form = Nothing)

End Interface

Public Interface IConfiguracionServidorSeguro
    Property IpAddress As System.Net.IPAddress
    Property Puerto As Integer
    Property NumeroMaximaDeConexiones As Integer
    Property ForzarLogin As Boolean
    ''' <summary>
    ''' Held as a String, whereas IStatelessAuthConfig exposes its key as a Byte array.
    ''' </summary>
    Property ClavePrivadaJWT As String
    Property EsConexionSSL As Boolean
End Interface

Public Interface IJWTValidator
    ''' <summary>
    ''' Both overloads take the token and an IStatelessAuthConfig holding valid audiences and a key,
    ''' and return an IPrincipal; the second also receives the BdpSocketSession.
    ''' </summary>
    Function Validate(token As String, statelessAuthSetting As IStatelessAuthConfig) As System.Security.Principal.IPrincipal
    Function Validate(token As String, statelessAuthSetting As IStatelessAuthConfig, session As BdpSocketSession) As System.Security.Principal.IPrincipal

End Interface

Public Interface IStatelessAuthConfig
    ReadOnly Property ValidAudiences() As IEnumerable(Of String)
    ReadOnly Property CryptoKey() As Byte()
End Interface

''' <summary>
''' The settable IsEncrypted, InputIsEncrypted, OutputIsEncrypted, IsBlock and NeedJwtAuthentication
''' flags mirror the parameters of IBdpSocketCommandAdder's methods; Execute and Fail both return
''' reply text.
''' </summary>
Public Interface IBdpSocketCommand
    Property InputIsEncrypted() As Boolean
    Property OutputIsEncrypted() As Boolean
    ReadOnly Property sID As String
    Function Execute(sData As String, SessionInfo As IBdpSocketSessionInfo) As String
    Overloads Function Fail(sError As String) As String
    Sub onDispose()
    Property NeedJwtAuthentication As Boolean
    Property IsEncrypted As Boolean
    Property IsBlock As Boolean
End Interface

''' <summary>
''' Unlike IBdpSocketCommand, login receives the concrete BdpSocketSession rather than
''' IBdpSocketSessionInfo.
''' </summary>
Public Interface IBdpSocketCommandLogin

    ReadOnly Property sID As String
    Overloads Function ExecuteLogin(sData As String, Session As BdpSocketSession) As String

End Interface

''' <summary>
''' AddCommand takes only an encryption flag (default False), AddCommandEX adds IsBlock, and
''' AddCommandJwtAuth splits input and output encryption and adds the JWT requirement.
''' </summary>
Public Interface IBdpSocketCommandAdder
    Overloads Sub AddCommand(Command As IBdpSocketCommand, Optional ByVal IsEncrypted As Boolean = False)
    Overloads Sub AddCommandEX(Command As IBdpSocketCommand, IsBlock As Boolean, Optional ByVal IsEncrypted As Boolean = False)
    Overloads Sub AddCommandJwtAuth(Command As IBdpSocketCommand, IsBlock As Boolean, InputIsEncrypted As Boolean, OutputIsEncrypted As Boolean, NeedJwtAuthenticacion As Boolean)
    Overloads Sub RemoveCommand(Command As IBdpSocketCommand)
End Interface


''' <summary>
''' EndTransaction carries the response text and AbortTransaction an error text; Timeout, IsRunning
''' and StartTime are read-only, so only the implementation changes them.
''' </summary>
Public Interface IBdpSocketRequest

    ReadOnly Property Command As String
    ReadOnly Property sGUID As String
    ReadOnly Property Message As String

    Sub BeginTransaction()
    Sub EndTransaction(ResponseData As String)
    Sub AbortTransaction(ByVal sError As String)

    ReadOnly Property Timeout As Integer
    ReadOnly Property IsRunning As Boolean
    ReadOnly Property StartTime As Date

    Event FinishedOK()
    Event FinishedWithError(ByVal sError As String)

End Interface

Public Interface IBdpServicioExterno
    Function Iniciar() As String
    Function Parar() As String
    Function Configuracion(config As IConfiguracionServicioExterno) As String
End Interface

''' <summary>
''' Because it inherits IConfiguracionServicioExterno, a bootstrapper can be passed straight to
''' IBdpServicioExterno.Configuracion.
''' </summary>
Public Interface IBdpServerBootstrapper
    Inherits IConfiguracionServicioExterno
    ReadOnly Property ConfigServer As IConfiguracionServidorSeguro
End Interface

''' <summary>
''' Login is the only settable member; SessionID, Ip and Port are read-only.
''' </summary>
Public Interface IBdpSocketSessionInfo

    ReadOnly Property SessionID As String
    ReadOnly Property Ip As String
    ReadOnly Property Port As Integer
    Property Login As String

End Interface

Public Interface ICompositorDocumentos

    ''' <summary>
    ''' Sections are added one at a time with their SeccionRow; ComponerDocumentos takes two copy
    ''' counts and returns ClsDocumentosImprimibles.
    ''' </summary>
    Sub AddSeccionResuelta(ByVal seccionresuelta As CapaUtil.ClsImpresionSeccionResuelta, secc As zDsConfiguracionDisenyo.SeccionRow)
    Function ComponerDocumentos(ByVal Copias As Integer, ByVal copiasMatrizEntrega As Integer) As ClsDocumentosImprimibles

End Interface

Public Interface IProveedorDisenyosImpresion
    Function DameDisenyo(ByVal NombreDisenyo As String) As zClsImpresion
End Interface

''' <summary>
''' General notifications deliver only a value array; specific ones also pass the matching
''' sub-string.
''' </summary>
Public Interface IReceptorNotificaciones

    ReadOnly Property CadenaSuscripcion As String
    ReadOnly Property SubCadenaSuscripcion As String

    Sub RecibidaNotificacionGeneral(ByVal valores() As String)
    Sub RecibidaNotificacionEspecifica(ByVal Subcadena As String, ByVal valor() As String)

End Interface

Public Interface ISuscriptorNotificador

    Event ErrorEnEnvio()

    Sub Suscribir(ByVal suscriptor As IReceptorNotificaciones)
    Sub DesSuscribir(ByVal suscriptor As IReceptorNotificaciones)
    Sub EmitirNotificacion(ByVal suscriptor As IReceptorNotificaciones, ByVal ValoresNotificacion() As String)
    Sub EmitirNotificacion(ByVal suscriptor As IReceptorNotificaciones, ByVal ValorNotificacion As String)
    Sub EmitirNotificacion(ByVal suscriptor As IReceptorNotificaciones)

End Interface
