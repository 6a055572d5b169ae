''' <summary>
''' Pairs the single-item add-order request with the AddOrderItems reply under
''' "WebLink_AddOrderItem"; everything else comes from the generic base.
''' </summary>
Public Class AddOrderItemCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.xwsInputAddOrderItem, BrabeRo.WebLink_Comandos_InOut.xwsOutputAddOrderItems)
#Region "Interface implementation"
    Public Overrides ReadOnly Property sID As String
        Get
            Return "WebLink_AddOrderItem"
        End Get
    End Property
#End Region


End Class
