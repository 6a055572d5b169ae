Imports BrabeRo.WebLink_Comandos_InOut

Public Class GetPointsCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputGetPoints, wsOutputGetPoints)

    Public Overrides ReadOnly Property sID As String
        Get
            ' The command id is read from StringTable using this key.
            Return StringTable.GetValue(Of String)(216025480)
        End Get
    End Property
End Class
