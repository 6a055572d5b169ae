''' <summary>
''' Ties the WebLink_getInfoSAC command identifier to its SAC info input and output types; only sID
''' is declared here.
''' </summary>
Public Class GetInfoSacCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputGetInfoSAC, BrabeRo.WebLink_Comandos_InOut.wsOutputGetInfoSAC)

    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_getInfoSAC
        End Get
    End Property
End Class
