Imports LantaZa
Imports LantaZa.WebLink_ComandosEncriptados_InOut

''' <summary>
''' COMANDO PARA LA OBTENCIÓN DEL ESTADO DE LAS MESAS DE UNA SALA
''' </summary>
Public Class GetRoomStateCommand2
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputGetRoomState, wsOutputGetRoomState)

    ''' <summary>
    ''' Returned exactly as written, including the doubled s in roomsstate.
    ''' </summary>
    Public Overrides ReadOnly Property sID As String
        Get
            Return "get.roomsstate"
        End Get
    End Property

End Class
