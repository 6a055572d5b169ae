''' <summary>
''' Pairs the multi-item add-order request and reply under "WebLink_AddOrderItems"; apart from this
''' identifier, all behaviour comes from the generic base.
''' </summary>
Public Class AddOrderItemsCommand2
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.xwsInputAddOrderItems, BrabeRo.WebLink_Comandos_InOut.xwsOutputAddOrderItems)
#Region "Interface implementation"
    Public Overrides ReadOnly Property sID As String
        Get
            Return "WebLink_AddOrderItems"
        End Get
    End Property
#End Region

End Class
