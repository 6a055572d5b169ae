' Reply to a payment or refund, built by Newtonsoft.Json from the app's answer. It holds a result
' code and message, the order id, and a nested Ticket with the card transaction's details.
Namespace GlobalPayment.Model

    <Serializable>
    Public Class TransactionResult


        Private _ResultCode As Long
        Private _ResultMessage As String
        Private _OrderId As String

        ''' <summary>
        ''' Stays Nothing when the answer carries no ticket object, so check it before reading its
        ''' members.
        ''' </summary>
        Private _Ticket As Ticket

        Public Property ResultCode As Long
            Get
                Return _ResultCode
            End Get
            Set(value As Long)
                _ResultCode = value
            End Set
        End Property

        Public Property ResultMessage As String
            Get
                Return _ResultMessage
            End Get
            Set(value As String)
                _ResultMessage = value
            End Set
        End Property

        Public Property OrderId As String
            Get
                Return _OrderId
            End Get
            Set(value As String)
                _OrderId = value
            End Set
        End Property

        Public Property Ticket As Ticket
            Get
                Return _Ticket
            End Get
            Set(value As Ticket)
                _Ticket = value
            End Set
        End Property

    End Class

End Namespace
