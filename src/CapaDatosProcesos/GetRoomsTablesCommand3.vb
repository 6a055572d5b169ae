' Ties the identifier cxfeGetRoomsTables to the GetRoomsTables input and output types; all other
' behavior is inherited from the base.
Imports BrabeRo
Imports LantaZa
Imports CapaUtil

Public Class GetRoomsTablesCommand3
    Inherits RenverelSocketCommand(Of WebLink_Comandos_InOut.xwsInputGetRoomsTables, WebLink_Comandos_InOut.xwsOutputGetRoomsTables)

    Public Overrides ReadOnly Property CommandId As String
        Get
            Return "cxfeGetRoomsTables"
        End Get
    End Property
End Class
