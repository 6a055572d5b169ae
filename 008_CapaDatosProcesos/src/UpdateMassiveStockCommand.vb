''' <summary>
''' Pairs the massive stock update input and output types with its WebLink command ID.
''' </summary>
Public Class UpdateMassiveStockCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputUpdateMassiveStock, BrabeRo.WebLink_Comandos_InOut.wsOutputUpdateMassiveStock)
    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_updateMassiveStock
        End Get
    End Property


End Class
