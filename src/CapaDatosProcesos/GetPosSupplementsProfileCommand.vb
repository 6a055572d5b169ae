''' <summary>
''' Declares the command identifier WebLink_getPOSSupplementsProfile for the POS supplements profile
''' input and output types, and nothing more.
''' </summary>
Public Class GetPosSupplementsProfileCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputGetPOSSupplementsProfile, BrabeRo.WebLink_Comandos_InOut.wsOutputGetPOSSupplementsProfile)


    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_getPOSSupplementsProfile
        End Get
    End Property


End Class
