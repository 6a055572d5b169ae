''' <summary>
''' Declares only contracts and no implementation: a switchable log that keeps up to a set number of
''' messages, a sync node's identity, a listener and per-connection session for a command channel,
''' command objects moved as lists of byte arrays, an enum for the kind of publication, and a
''' database gateway. A session's Process takes and returns the same list-of-byte-arrays shape that
''' command objects serialize to and from. The gateway repeats the same operations for a central
''' store and a client store.
''' </summary>
Public Interface ILog
    Sub AnyadirMensaje(Mensaje As String)
    Sub AnyadirMensaje(format As String, ParamArray args() As Object)
    Sub Borrar()
    Property MaxMensajes As Integer
    Sub Activar()
    Sub Desactivar()
    ReadOnly Property Activo As Boolean
End Interface
Public Interface INodoSincronizacion
    Property Marca As String
    Property Aplicacion As String
    Property NumeroEmpresa As Integer
End Interface

Public Interface ICommandListener
    Function ChannelName() As String
    Function InitError() As String
    Property RequiresAccessControl As Boolean
    Sub Liberar()
End Interface

Public Interface ICommandSession
    Sub onConnectionClosed()
    Sub onNewConection()
    ''' <summary>
    ''' The command arrives and the reply leaves as lists of byte arrays. The ByRef flag lets the
    ''' implementation tell the caller to close the connection after replying.
    ''' </summary>
    Function Process(Comando As List(Of Byte()), ByRef ForzarCierreConexion As Boolean, pLog As ILog) As List(Of Byte())
    Property RequiresAccessControl As Boolean
End Interface

Public Interface ICommandDTO
    Function Index() As Integer
    ''' <summary>
    ''' Receives the session's commands keyed by Integer, the same type Index returns, and can raise
    ''' the same close-connection flag as Process.
    ''' </summary>
    Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)
    ''' <summary>
    ''' Request and result each have their own serialize and deserialize pair, so both directions of
    ''' one command share one type.
    ''' </summary>
    Function SerializeRequest() As List(Of Byte())
    Function SerializeResult() As List(Of Byte())
    Sub DeserializeRequest(values As List(Of Byte()))
    Sub DeserializeResult(values As List(Of Byte()))
    Sub onException(msg As String)
    Sub onSessionClosed()

End Interface

''' <summary>
''' Values start at 1, so an unset variable of this enum, which holds 0, matches neither member.
''' </summary>
Public Enum TipoPublicacionEnAgenteCentral
    Total = 1
    Incremental = 2
End Enum


Public Interface IGestorBaseDatos


#Region "Maestros Centrales"

    ' *******************************************************
    ' *********** PUBLICACION *******************************
    Sub CentralInsertPublicacion(Publicacion As BD_Publicacion)
    Sub CentralUpdatePublicacion(Publicacion As BD_Publicacion)
    Function CentralLeerPublicacion(PublicacionId As Integer) As BD_Publicacion
    Function CentralBorrarPublicacion(PublicacionId As Integer) As String
    ''' <summary>
    ''' Each entity has a Total list with no arguments and a list narrowed by a CmdBdpParamHeader.
    ''' </summary>
    Function CentralListaPublicacionesTotal() As List(Of BD_Publicacion)
    Function CentralListaPublicaciones(Header As CmdBdpParamHeader) As List(Of BD_Publicacion)

#End Region

#Region "Maestros Cliente"
    ' ************ PUBLICACIONES **************************************************************************************
    Sub ClienteInsertPublicacion(Publicacion As BD_Publicacion)
    Sub ClienteUpdatePublicacion(Publicacion As BD_Publicacion)
    Function ClienteLeerPublicacion(PublicacionId As Integer) As BD_Publicacion
    Function ClienteBorrarPublicacion(PublicacionId As Integer) As String
    Function ClienteListaPublicacionesTotal() As List(Of BD_Publicacion)
    Function ClienteListaPublicaciones(Header As CmdBdpParamHeader) As List(Of BD_Publicacion)


#End Region

#Region "Envios"
    ' ************ ENVIOS **************************************************************************************
    Sub ClienteInsertEnvio(Envio As BD_Envio)
    Function ClienteLeerEnvio(EnvioId As Integer) As BD_Envio
    Function ClienteBorrarEnvio(EnvioId As Integer) As String
    Function ClienteListaEnviosTotal() As List(Of BD_Envio)
    Function ClienteListaEnvios(Header As CmdBdpParamHeader) As List(Of BD_Envio)

    Sub CentralInsertEnvio(Envio As BD_Envio)
    Function CentralLeerEnvio(EnvioId As Integer) As BD_Envio
    Function CentralBorrarEnvio(EnvioId As Integer) As String
    Function CentralListaEnviosTotal() As List(Of BD_Envio)
    Function CentralListaEnvios(Header As CmdBdpParamHeader) As List(Of BD_Envio)
#End Region

#Region "Terminales"
    ' ************ TERMINALES **************************************************************************************
    Sub ClienteInsertSyncTerminal(SyncTerm As BD_SyncTerminal)
    Sub ClienteUpdateSyncTerminal(SyncTerm As BD_SyncTerminal)
    Function ClienteLeerSyncTerminal(SyncTermId As Integer) As BD_SyncTerminal
    Function ClienteBorrarSyncTerminal(SyncTermId As Integer) As String
    Function ClienteListaSyncTerminalTotal() As List(Of BD_SyncTerminal)
    Function ClienteListaSyncTerminal(Header As CmdBdpParamHeader) As List(Of BD_SyncTerminal)
#End Region

End Interface
