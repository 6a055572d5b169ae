''' <summary>
''' Pairs the single stock update input and output types with its WebLink command ID.
''' </summary>
Public Class UpdateStockCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputUpdateStock, BrabeRo.WebLink_Comandos_InOut.wsOutputUpdateStock)

    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_updateStock
        End Get
    End Property


End Class
