''' <summary>
''' Pairs the single stock input and output types with its WebLink command ID.
''' </summary>
Public Class GetStockCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputGetStock, BrabeRo.WebLink_Comandos_InOut.wsOutputGetStock)

    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_getStock
        End Get
    End Property


End Class
