''' <summary>
''' Pairs the inventoriable-item query input and output types with its WebLink command ID.
''' </summary>
Public Class IsItemInventoriableCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputIsItemInventariable, BrabeRo.WebLink_Comandos_InOut.wsOutputIsItemInventariable)

    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_isItemInventariable
        End Get
    End Property


End Class
