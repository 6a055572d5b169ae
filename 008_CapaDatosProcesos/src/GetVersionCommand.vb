Imports BrabeRo.WebLink_Comandos_InOut

Public Class GetVersionCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputGetVersion, wsOutputGetVersion)

    Public Overrides ReadOnly Property sID As String
        Get
            ' Command id comes from StringTable. Changing the key changes the id.
            Return StringTable.GetValue(Of String)(2045526128)
        End Get
    End Property
End Class
