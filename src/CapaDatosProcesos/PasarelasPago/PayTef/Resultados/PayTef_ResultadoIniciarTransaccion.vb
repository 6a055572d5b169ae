' Serializable holder for three strings: a request identifier, a session identifier and a
' transaction URL. Each property stores and returns its field without validation, so unassigned
' values read as Nothing.
Namespace PasarelasPago.PayTef.Resultados
    <Serializable()> Public Class PayTef_ResultadoIniciarTransaccion

        Private _requestID As String
        Public Property requestID() As String
            Get
                Return _requestID
            End Get
            Set(ByVal value As String)
                _requestID = value
            End Set
        End Property

        Private _sessionUUID As String
        Public Property sessionUUID() As String
            Get
                Return _sessionUUID
            End Get
            Set(ByVal value As String)
                _sessionUUID = value
            End Set
        End Property

        ''' <summary>
        ''' Kept as a plain string, and nothing here checks that it is a well-formed URL.
        ''' </summary>
        Private _transactionURL As String
        Public Property transactionURL() As String
            Get
                Return _transactionURL
            End Get
            Set(ByVal value As String)
                _transactionURL = value
            End Set
        End Property
    End Class
End Namespace
