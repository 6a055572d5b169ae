' Body of a payment request, serialized to JSON as orderId and amount. Before building it, the
' client cuts orderId to ten characters and converts the Decimal amount to Double.
Namespace GlobalPayment.Model

    <Serializable>
    Public Class PayParams
        Private _orderId As String
        Private _amount As Double

        Public Property orderId As String
            Get
                Return _orderId
            End Get
            Set(value As String)
                _orderId = value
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
