''' <summary>
''' Pairs the stock list input and output types with its WebLink command ID.
''' </summary>
Public Class GetStockListCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputGetListStock, BrabeRo.WebLink_Comandos_InOut.wsOutputGetListStock)


    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_getListStock
        End Get
    End Property


End Class
