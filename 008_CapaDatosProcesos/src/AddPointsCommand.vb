Imports BrabeRo.WebLink_Comandos_InOut

Public Class AddPointsCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputAddPoints, wsOutputAddPoints)

    Public Overrides ReadOnly Property sID As String
        Get
            ' Identifier comes from StringTable. Keep the key to keep the id.
            Return StringTable.GetValue(Of String)(1635164229)
        End Get
    End Property
End Class
