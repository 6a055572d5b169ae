Public Class SharedNames
    ''' <summary>
    ''' Nombre del canal para establecer conexiones con el Agente Central.
    ''' </summary>
    ''' <remarks></remarks>
    Public Const AgenteCentral As String = "RENVEREL.ServidorAgenteCentral"

    ''' <summary>
    ''' Nombre del canal que abrirá el Agente Cliente para recibir notifiaciones del Agente Central.
    ''' </summary>
    ''' <remarks></remarks>
    Public Const AgenteCliente As String = "RENVEREL.ServidorAgenteCliente"
End Class
