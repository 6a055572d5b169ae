''' <summary>
''' Pairs the supplements profiles input and output types with its WebLink command ID.
''' </summary>
Public Class GetSupplementsProfilesCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputGetSupplementsProfiles, BrabeRo.WebLink_Comandos_InOut.wsOutputGetSupplementsProfiles)


    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_getSupplementsProfiles
        End Get
    End Property


End Class
