''' <summary>
''' Pairs the create-subfamily input and output types with the WebLink command ID below.
''' </summary>
Public Class CreateSubfamilyCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputCreateSubfamily, BrabeRo.WebLink_Comandos_InOut.wsOutputCreateSubfamily)

    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_crearSubFamiliaArticulos
        End Get
    End Property


End Class
