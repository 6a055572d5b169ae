' Holds the reply to opening the session and to printing. Newtonsoft.Json fills it from the
' payment app's JSON answer with a numeric result code and its message.
Namespace GlobalPayment.Model

    <Serializable>
    Public Class InitResponse

        Private _ResultCode As Integer
        Private _ResultMessage As String

        Public Property ResultCode As Integer
            Get
                Return _ResultCode
            End Get
            Set(value As Integer)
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

    End Class

End Namespace
