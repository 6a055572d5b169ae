Imports CapaDatos
Imports CapaRecursos
Imports CapaUtil
Imports SuperSocket.ClientEngine
Imports WebSocket4Net
Imports Newtonsoft.Json
Imports CapaDatosProcesos.WebSocketServer_API

Partial Public MustInherit Class JalsavelndaServer
    Inherits CapaDatosProcesos.WebSocketServer_API.WS_Servidor

    ''' <summary>
    ''' Requests from a client to the POS. The numbers are set explicitly, so keep existing values
    ''' when adding members.
    ''' </summary>
    Public Enum ConsultasJalsavelndaToTpv
        ''' <summary>
        ''' Esta consulta la envía el cliente al TPV para iniciar el protocolo
        ''' </summary>
        InicializarCliente = 0
        ''' <summary>
        ''' El TPV devuelve un listado de todas las conexiones actualmente abiertas 
        ''' En el campo Respuesta va con formate JSON el listado de las sesiones
        ''' </summary>
        EnvioDeListaDeConexionesDeClientesJalsavelnda = 1
        ConexionJalsavelndaAnyadida = 2
        ConexionJalsavelndaExpirada = 3
        ComandaFinalizada = 4
        LlamarAlCamarero = 5
    End Enum

    ''' <summary>
    ''' Requests from the POS to a client. Numbering restarts at 0, so a code means nothing without
    ''' knowing its direction.
    ''' </summary>
    Public Enum ConsultasTpvToJalsavelnda
        ''' <summary>
        ''' Lista de conexiones a la API Jalsavelnda
        ''' </summary>
        SolicitarListaDeConexionesDeClientesJalsavelnda = 0
        SolicitarExpirarConexionJalsavelnda = 1
    End Enum

    Public Event MessageReceived As MessageReceivedHandler

    ''' <summary>
    ''' WithEvents lets this class handle the store's Connected, Expired and MessageArrived events.
    ''' </summary>
    Private WithEvents SessionStore As JalsavelndaSessionStore

    Public Delegate Sub MessageReceivedHandler(mensaje As CapaDatos.DsJalsavelnda.Jalsavelnda_MensajesRow)

End Class
