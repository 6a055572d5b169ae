''' <summary>
''' Binds the payment end-transaction request and reply to "xWebLink_PaymentEndTransaction"; only
''' the identifier is overridden, leaving processing to the generic base.
''' </summary>
Public Class PaymentEndTransactionCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.xwsInputPaymentEndTransaction, BrabeRo.WebLink_Comandos_InOut.xwsOutputPaymentEndTransaction)
#Region "Interface implementation"
    Public Overrides ReadOnly Property sID As String
        Get
            Return "xWebLink_PaymentEndTransaction"
        End Get
    End Property
#End Region
End Class
