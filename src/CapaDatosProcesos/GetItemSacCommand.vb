''' <summary>
''' Ties WebLink_getItemSAC to the SAC item input and output types, and declares only the command
''' identifier.
''' </summary>
Public Class GetItemSacCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputGetItemSAC, BrabeRo.WebLink_Comandos_InOut.wsOutputGetItemSAC)


    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_getItemSAC
        End Get
    End Property

End Class
