' Client-side holder for the socket client, the target host and the check-in request to the Handy
' server. The connection state that callers see comes from that check-in request.
Imports CapaUtil

Public Class WinHandySocketHub

    Public Shared _instance As WinHandySocketHub

#Region " socket "

    Protected WithEvents SocketClient As CapaUtil.BdpSocketClient
    Protected msHost As String
    Private WithEvents rqCheckInWinHandy As BdpSocketRequest(Of ClsMensajeria_WinHandy.wsInputCheckInWinHandy, ClsMensajeria_WinHandy.wsOutputCheckInWinHandy)
    Private mibPrimeraConexion As Boolean
    Private miMensajeModoDemoHandy As String = ""

    ''' <summary>
    ''' Indica si la conexión está activa
    ''' </summary>
    ''' <remarks></remarks>
    Public ReadOnly Property IsAvailable As Boolean
        Get
            ' False until the check-in request object exists; after that, it follows that
            ' request's bIsConnected.
            Return If(rqCheckInWinHandy Is Nothing, False, rqCheckInWinHandy.bIsConnected)
        End Get
    End Property

#End Region

End Class
