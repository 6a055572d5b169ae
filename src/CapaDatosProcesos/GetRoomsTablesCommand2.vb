Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' COMANDO PARA LA OBTENCIÓN DE LA DESCRIPCIÓN DE LAS MESAS DE UNA SALA
''' </summary>
Public Class GetRoomsTablesCommand2
    Inherits CapaUtil.RenverelSocketCommand(Of xwsInputGetRoomsTables, xwsOutputGetRoomsTables)

    ''' <summary>
    ''' Answers get.tables using the xws room tables input and output types.
    ''' </summary>
    Public Overrides ReadOnly Property sID As String
        Get
            Return "get.tables"
        End Get
    End Property

End Class
