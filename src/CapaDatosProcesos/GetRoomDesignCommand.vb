Imports LantaZa
Imports LantaZa.WebLink_ComandosEncriptados_InOut

''' <summary>
''' COMANDO PARA LA OBTENCIÓN DEL PLANO DE UNA SALA
''' </summary>
Public Class GetRoomDesignCommand
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputGetRoomDesign, wsOutputGetRoomDesign)

    ''' <summary>
    ''' Answers get.designs, which returns a room's layout rather than its table states.
    ''' </summary>
    Public Overrides ReadOnly Property sID As String
        Get
            Return "get.designs"
        End Get
    End Property

End Class
