''' <summary>
''' Serializable holder for a refund reply: a success value kept as a String, an error code and
''' text, and nested order and transaction ids.
''' </summary>
<Serializable()>
Public Class MultiSafePay_ResultadoRefund
    Public Property success As String
    Public Property data As ResponseData
    Public Property error_code As Integer
    Public Property error_info As String
    <Serializable()>
    Public Class ResponseData
        Public Property order_id As String
        Public Property transaction_id As Integer
    End Class
End Class
