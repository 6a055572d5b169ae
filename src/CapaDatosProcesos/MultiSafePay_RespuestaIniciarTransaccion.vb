''' <summary>
''' Serializable holder for a start reply: a success flag, an error code and text, plus a nested
''' order id, payment URL and session id.
''' </summary>
<Serializable()>
Public Class MultiSafePay_RespuestaIniciarTransaccion
    Public Property success As Boolean
    Public Property data As ResponseData
    Public Property error_code As Integer
    Public Property error_info As String
    <Serializable()>
    Public Class ResponseData
        Public Property order_id As String
        Public Property payment_url As String
        Public Property session_id As String
    End Class
End Class
