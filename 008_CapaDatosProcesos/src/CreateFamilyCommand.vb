''' <summary>
''' Pairs the create-family input and output types with the WebLink command ID below.
''' </summary>
Public Class CreateFamilyCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputCreateFamily, BrabeRo.WebLink_Comandos_InOut.wsOutputCreateFamily)

    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_crearFamiliaArticulos
        End Get
    End Property


End Class
