Imports BrabeRo.WebLink_Comandos_InOut

Public Class GetTenderListCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputGetTenderList, wsOutputGetTenderList)

    Public Overrides ReadOnly Property sID As String
        Get
            ' The command id comes from StringTable. The key must stay unchanged.
            Return StringTable.GetValue(Of String)(328449266)
        End Get
    End Property
End Class
