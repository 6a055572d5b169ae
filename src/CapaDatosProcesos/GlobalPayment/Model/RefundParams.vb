' Body of a refund request, posted to v1/transactions/refund as the JSON keys transactionId and
' amount. The client passes the transaction id without cutting it and converts the Decimal amount
' to Double.
Namespace GlobalPayment.Model

    <Serializable>
    Public Class RefundParams
        Private _transactionId As String
        Private _amount As Double

        Public Property transactionId As String
            Get
                Return _transactionId
            End Get
            Set(value As String)
                _transactionId = value
            End Set
        End Property

        Public Property amount As Double
            Get
                Return _amount
            End Get
            Set(value As Double)
                _amount = value
            End Set
        End Property
    End Class

End Namespace
