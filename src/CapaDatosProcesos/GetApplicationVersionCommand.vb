' Registers the application version command, binding its input and output types and its
' string-table identifier.
Imports BrabeRo.WebLink_Comandos_InOut
Imports CapaUtil

Public Class GetApplicationVersionCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputGetApplicationVersion, wsOutputGetVersion)

    Public Overrides ReadOnly Property sID As String
        Get
            Return StringTable.GetValue(Of String)(-17658234)
        End Get
    End Property
End Class
