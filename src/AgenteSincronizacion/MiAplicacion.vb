Imports LiteDB

Public NotInheritable Class MiAplicacion

    'CONSTANTES:
    Private Const TIMEOUT_ENVIO_TCP_MILIS As Integer = 10000
    Private Const _IdAutoArranqueAplicacion = "RenverelAgenteSincronizacion"

    'ESTE PROGRAMA PUEDE RECIBIR ACCESO_REMOTO POR LOS CANALES NAMED-PIPE (BAJA-SEGURIDAD) O TCP (ALTA-SEGURIDAD):
    Public Shared SoyAgenteCentral As Boolean = True

    'AGENTE-CLIENTE: CANALES DE COMUNICACION ADMITIDOS:
    Private _CommandListenerAgenteCliente As ICommandListener   'canal NAMED-PIPE

    'AGENTE-CENTRAL: CANALES DE COMUNICACION ADMITIDOS:
    '   01. NAMED-PIPE
    Private _CommandListenerAgenteCentral As ICommandListener
    '02. Configuración de puerto SERVER TCP:
    '    Comprobaremos si el puerto es configurable e inicializamos el SJTMP
    Public Shared ServerTcpAgenteCentralIP As Net.IPAddress = Net.IPAddress.Parse("127.0.0.1")
    Public Shared ServerTcpAgenteCentralPuerto As Integer = 9022
    Private _CommandListenerAgenteCentralTcp As ICommandListener
    Private _RequiresAccessControlNamedPipe As Boolean = False
    Private _RequiresAccessControlTCP As Boolean = True
    Private _TimeoutEsperaNuevoComando As Integer = 15000

    'PROPIEDADES EN COMUN:
    Private _GestorBaseDatos As IGestorBaseDatos
    Public Shared DirectorioRaiz As String
    Public Shared DirectorioBaseDatos As String
    Public Shared DirectorioPublicaciones As String       'REF. AL LEER/ESCR. FICH.
    Public Shared DirectorioRecepciones As String         'REF. AL LEER/ESCR. FICH.
    Public Shared DirectorioPublicacionesEnCliente As String         'REF. AL LEER/ESCR. FICH.
    Public Shared DirectorioRecepcionesEnCentral As String         'REF. AL LEER/ESCR. FICH.

    'CONSTRUCTOR AUXILIAR:
    Private Sub New()

        'GENERALES - DIRECTORIO BASE:
        Dim sBaseDirectory = FileSystemUtils.NormalizedPathName(My.Application.Info.DirectoryPath)
        If (sBaseDirectory.ToUpper.Contains("\FUENTES\")) Then
            DirectorioRaiz = "C:\TempSync\AgenteSincronizacion"
        Else
            DirectorioRaiz = My.Computer.FileSystem.GetParentPath(sBaseDirectory)
        End If
        DirectorioBaseDatos = DirectorioRaiz & "\BaseDatos"
        DirectorioPublicaciones = DirectorioRaiz & "\Central\Publicaciones"           'REF. AL LEER/ESCRIBIR FICH.
        DirectorioRecepciones = DirectorioRaiz & "\Cliente\Recepciones"               'REF. AL LEER/ESCRIBIR FICH.
        DirectorioPublicacionesEnCliente = DirectorioRaiz & "\Cliente\Publicaciones"  'REF. AL LEER/ESCRIBIR FICH.
        DirectorioRecepcionesEnCentral = DirectorioRaiz & "\Central\Recepciones"      'REF. AL LEER/ESCRIBIR FICH.

        'COMANDOS ENTRANTES:
        '   i.- CANAL SEGURO EN ORDENADOR REMOTO (VPN O INTRANET):
        '   ii.- CANAL NO SEGURO EN MISMO ORDENADOR:
        Dim Logger1 As ILog = IIf(LogsMasivos.Activo, New LogEnFichero("ComandosPipeAgenteCliente"), New LogEnNULL)
        _CommandListenerAgenteCliente = New NamedPipeCommandListener(Of SesionComandosAgenteCliente)("RENVEREL.ServidorAgenteCliente", _RequiresAccessControlNamedPipe, Logger1)
        '   Comandos entrantes vía TCP (mismos comandos que los tcp en MIROVEX).
        If (SoyAgenteCentral) Then
            Dim Logger2 As ILog = IIf(LogsMasivos.Activo, New LogEnFichero("ComandosPipeAgenteCentral"), New LogEnNULL)
            _CommandListenerAgenteCentral = New NamedPipeCommandListener(Of SesionComandosAgenteCentral)("RENVEREL.ServidorAgenteCentral", _RequiresAccessControlNamedPipe, Logger2)
            '   Inicializamos el servidor IP:
            InicializaServidorIP()
            '   Leemos las conexiones TCP permitidas:
            ListaTokensAccesoLeer()
        End If

        '2.- GESTOR PARA ACCEDER A LA BASE DE DATOS:
        _GestorBaseDatos = New GestorBaseDatosLiteDB(DirectorioBaseDatos, "AgenteSincronizacion.db")

        '3.- ARRANQUE AUTOMATICO:
        AutoArranqueChequear()
    End Sub

    Public Shared ReadOnly Property Instancia As MiAplicacion 'SINGLETON:
    Public Shared Sub InicializarInstancia()
        _Instancia = New MiAplicacion()
    End Sub

    '                                             COMANDOS STATICOS
    '                    Lo entrante (Listeners) reservado al singleton (depende de la conexión de su canal).
    'Lo accesible (Commands) desde las clases ICommandho pueden ser conocidos por cualquier clase.
    Public ReadOnly Property BaseDatos As IGestorBaseDatos
        Get
            Return _GestorBaseDatos
        End Get
    End Property

    'NAMED-PIPE - CREAR COMANDOS SALIENTES:
    Public Function ObtenerCommandCallerAgenteCentral(NombreMaquina As String) As ICommandCaller
        Return New NamedPipeCommandCaller("RENVEREL.ServidorAgenteCentral", NombreMaquina, New LogEnNULL)
    End Function

    'TCP - CREAR COMANDOS SALIENTES - VERSION 01: IPADDRESS:PUERTO
    Public Function ObtenerCommandCallerAgenteCentralRemoto(sAddressConPort As String) As ICommandCaller
        If sAddressConPort Is Nothing OrElse sAddressConPort.Trim = "" Then Return Nothing
        Try
            Dim sec() As String = sAddressConPort.Split(":")
            If sec.Count <> 2 Then Return Nothing
            Dim sAddress As String = CStr(sec(0))
            Dim Puerto As Integer = CInt(sec(1))
            Dim IPAddress As Net.IPAddress = ResolverInternetAddress(sAddress)
            If IPAddress Is Nothing Then Return Nothing
            Return New TcpCommandCaller(IPAddress, Puerto, TIMEOUT_ENVIO_TCP_MILIS)
        Catch ex As Exception
        End Try
        Return Nothing
    End Function

    'TCP - CREAR COMANDOS SALIENTES - VERSION 02: STRING ADDRESS
    Public Function ObtenerCommandCallerAgenteCentralRemoto(sAddress As String, Port As Integer) As ICommandCaller
        Return New TcpCommandCaller(Net.IPAddress.Parse(sAddress), Port, TIMEOUT_ENVIO_TCP_MILIS)
    End Function

    'TCP - CREAR COMANDOS SALIENTES - VERSION 03: DIRECCION IP
    Public Function ObtenerCommandCallerAgenteCentralRemoto(Address As Net.IPAddress, Port As Integer) As ICommandCaller
        Return New TcpCommandCaller(Address, Port, TIMEOUT_ENVIO_TCP_MILIS)
    End Function

    Private Function ResolverInternetAddress(sAddress As String) As Net.IPAddress
        'Devuelve NULL si no puede resolver la dirección Internet:
        Try
            If ResolverInternetAddress_EsIP(sAddress) Then Return Net.IPAddress.Parse(sAddress)
            Dim Dns As Net.IPHostEntry = Net.Dns.GetHostEntry(sAddress)
            For Each ipAddress As Net.IPAddress In Dns.AddressList
                Return ipAddress
            Next
            Return Nothing
        Catch ex As Exception
        End Try
        Return Nothing
    End Function
    Private Function ResolverInternetAddress_EsIP(sAddress As String) As Boolean
        For i = 0 To sAddress.Length - 1
            Dim cc As Char = sAddress(i)
            If Not Char.IsDigit(cc) AndAlso cc <> "." Then Return False
        Next
        Return True
    End Function

    'INICIALIZACION DE COMANDOS RECIBIDOS TCP:
    Public Function ErrorInicializacionServidorIP() As String
        Return _CommandListenerAgenteCentralTcp.InitError()
    End Function
    Public Sub InicializaServidorIP()
        ServerTcpAgenteCentralPuerto = IP_Configurada
        '   Liberamos el servidor anterior:
        If _CommandListenerAgenteCentralTcp IsNot Nothing Then
            _CommandListenerAgenteCentralTcp.Liberar()
        End If
        '   Creamos el servidor:
        _CommandListenerAgenteCentralTcp = New TcpCommandListener(Of SesionComandosAgenteCentral)(ServerTcpAgenteCentralPuerto, _TimeoutEsperaNuevoComando, _RequiresAccessControlTCP)
    End Sub
    Public Property IP_Configurada As Integer
        Get
            Try
                If My.Computer.FileSystem.FileExists(_PathConfigIP()) Then
                    Dim sPort As String = My.Computer.FileSystem.ReadAllText(_PathConfigIP())
                    If sPort <> "" Then
                        Return CInt(sPort)
                    End If
                End If
            Catch ex As Exception
            End Try
            Return ServerTcpAgenteCentralPuerto
        End Get

        Set(value As Integer)
            Try
                My.Computer.FileSystem.WriteAllText(_PathConfigIP(), value.ToString, False)
                ServerTcpAgenteCentralPuerto = value
            Catch ex As Exception
                Throw
            End Try
        End Set
    End Property
    Private Function _PathConfigIP() As String
        Return DirectorioBaseDatos & "\configIP.cfg"
    End Function

    '                   Lo accesible (Commands) desde las clases ICommandho pueden ser conocidos por cualquier clase.
    'Lo entrante (Listeners) reservado al singleton (depende de la conexión de su canal).
    'CANALES DE COMUNICACION DEL AGENTE-CENTRAL:

    '########################################################################
    'PARA AGENTES CENTRALES; LISTA DE TOKENS QUE LE PERMITEN ACCEDER (CMD104)


    Public Class TokenAcceso
        Public Token As String
        Public Descripcion As String
    End Class
    Public ListaTokensAcceso As New List(Of TokenAcceso)
    Public Sub ListaTokensAccesoLeer()
        Try
            If My.Computer.FileSystem.FileExists(_PathConfigListaTokens()) Then
                Dim sSerial As String = My.Computer.FileSystem.ReadAllText(_PathConfigListaTokens())
                If sSerial Is Nothing OrElse sSerial.Trim = "" Then Return

                'Los tokens se graban en el siguiente formato:
                Dim sTokens() As String = sSerial.Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
                If sTokens Is Nothing Then Return
                ListaTokensAcceso.Clear()

                'Buscamos cada token:
                For Each sToken In sTokens
                    Dim Dividido() As String = sToken.Split(New String() {vbNullChar}, StringSplitOptions.RemoveEmptyEntries)
                    If Dividido Is Nothing OrElse Dividido.Count < 2 Then Continue For
                    ListaTokensAcceso.Add(New TokenAcceso With {.Token = Dividido(0), .Descripcion = Dividido(1)})
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub
    Public Sub ListaTokensAccesoGrabar()
        Try
            'Lo grabamos:
            Dim sSerializar As String = ""
            For Each Token In ListaTokensAcceso
                If sSerializar <> "" Then sSerializar &= vbCrLf
                sSerializar &= Token.Token & vbNullChar & Token.Descripcion
            Next
            My.Computer.FileSystem.WriteAllText(_PathConfigListaTokens(), sSerializar, False)
        Catch ex As Exception
            Throw
        End Try
    End Sub
    Private Function _PathConfigListaTokens() As String
        Return DirectorioBaseDatos & "\configTokens.cfg"
    End Function
    Public Sub ListaTokensAccesoBorrar(IdToken As String)
        Dim TokenEliminado As TokenAcceso = Nothing
        For Each Token In ListaTokensAcceso
            If Token.Token = IdToken Then
                TokenEliminado = Token
                Exit For
            End If
        Next
        If TokenEliminado IsNot Nothing Then
            ListaTokensAcceso.Remove(TokenEliminado)
            ListaTokensAccesoGrabar()
        End If
    End Sub
    Public Sub ListaTokensAccesoEditar(IdTokenInicial As String, IdToken As String, Descripcion As String)
        For Each Token In ListaTokensAcceso
            If Token.Token = IdTokenInicial Then
                Token.Token = IdToken
                Token.Descripcion = Descripcion
                ListaTokensAccesoGrabar()
            End If
        Next
    End Sub
    Public Sub ListaTokensAccesoNuevo(IdToken As String, Descripcion As String)
        If IdToken Is Nothing OrElse IdToken = "" Then Return
        If Descripcion Is Nothing OrElse Descripcion = "" Then Return
        Dim NuevoToken As New TokenAcceso With {.Token = IdToken, .Descripcion = Descripcion}
        ListaTokensAcceso.Add(NuevoToken)
        ListaTokensAccesoGrabar()
    End Sub
    Public Function ListaTokensAccesoDescripcion(IdToken As String) As String
        For Each Token In ListaTokensAcceso
            If Token.Token = IdToken Then Return Token.Descripcion
        Next
        Return ""
    End Function

    'COMPONER CARPETAS DENTRO DE LAS CARPETAS DE PUBLICACION:
    Public Function ComponerCarpetaMovimientos(BaseFolder As String, Marca As String, Aplicacion As String, Empresa As Integer, VersionDatos As Integer, FechaPublicacion As DateTime, Optional Terminal As Integer = 0, Optional SeparadorOpcional As String = "") As String
        If SeparadorOpcional <> "" Then SeparadorOpcional = "_" & SeparadorOpcional

        '   PUBLICACIONES EN CENTRAL:
        If Terminal = 0 Then
            Return FileSystemUtils.NormalizedPathName(String.Format("{0}\{1}_{2}_Empresa{3}_v{4}_{5}{6}", BaseFolder, Marca, Aplicacion, Empresa,
                                                                    VersionDatos, FechaPublicacion.ToString("yyyyMMdd_HHmmss"), SeparadorOpcional))
        Else

            '   RECEPCIONES EN CLIENTE:
            Return FileSystemUtils.NormalizedPathName(String.Format("{0}\{1}_{2}_Empresa{3}_Terminal{4}_v{5}_{6}{7}", BaseFolder, Marca, Aplicacion, Empresa,
                                                                    Terminal.ToString.PadLeft(6, "0"), VersionDatos, FechaPublicacion.ToString("yyyyMMdd_HHmmss"), SeparadorOpcional))
        End If
    End Function

    'TIPOS PUBLICACIONES:
    Public Function TipoPublicacionExtendida(sTipo As String) As String
        'El cliente pide esta función porque lee un fichero de la carpeta publicaciones y no tiene acceso
        'al enum "TipoPublicacion". Este sólo lo tiene el agente-central.
        Return CmdDTO001_CentralPublicar.TipoPublicacionExtendida(sTipo)
    End Function

    '-------------------------------------------------------------------------------------------
    'GESTIONAR EL ARRANQUE AUTOMATICO:
    Public Property AutoArranqueActivo() As Boolean
        Get
            Return WinStartupUtil.AutoarranqueAplicacionExiste(_IdAutoArranqueAplicacion)
        End Get
        Set(ByVal value As Boolean)
            If value Then
                WinStartupUtil.AutoarranqueAplicacionPathSet(_IdAutoArranqueAplicacion, AutoArranquePathValue())
            Else
                WinStartupUtil.AutoarranqueAplicacionPathDelete(_IdAutoArranqueAplicacion)
            End If
        End Set
    End Property
    Public Function AutoArranqueModificable() As Boolean
        'Solo el ADMINISTRADOR puede habilitar el autoarranque:
        Return WinStartupUtil.SoyAdministrador
    End Function
    Protected Sub AutoArranqueChequear()
        If Not AutoArranqueModificable() Then Return
        If AutoArranqueActivo AndAlso WinStartupUtil.AutoarranqueAplicacionPathGet(_IdAutoArranqueAplicacion) = AutoArranquePathValue() Then Return
        AutoArranqueActivo = True
    End Sub
    Protected Function AutoArranquePathValue() As String
        Return String.Format("""{0}"" /hide", System.Windows.Forms.Application.ExecutablePath)
    End Function

End Class
