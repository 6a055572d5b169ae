' Ties the identifier cxfeGetRoomTables to the GetRoomTables input and the xwsOutputGetRoomsTables
' output; all other behavior is inherited.
Imports BrabeRo
Imports LantaZa
Imports CapaUtil

Public Class GetRoomTablesCommand2
    Inherits RenverelSocketCommand(Of WebLink_Comandos_InOut.xwsInputGetRoomTables, WebLink_Comandos_InOut.xwsOutputGetRoomsTables)

    Public Overrides ReadOnly Property CommandId As String
        Get
            Return "cxfeGetRoomTables"
        End Get
    End Property
End Class
