' Serializable result of an order cancellation that pairs a success flag with a nested
' ResponseData whose only member is the order identifier.
<Serializable()> Partial Public Class MultiSafePay_ResultadoCancelOrder

    Private _success As Boolean
    ''' <summary>
    ''' Indicates if the action was successfull.
    ''' </summary>
    Public Property success() As Boolean
        Get
            Return _success
        End Get
        Set(ByVal value As Boolean)
            _success = value
        End Set
    End Property

    ''' <summary>
    ''' Stays Nothing until assigned, so callers must check it before reading order_id.
    ''' </summary>
    Private _data As ResponseData
    Public Property data() As ResponseData
        Get
            Return _data
        End Get
        Set(ByVal value As ResponseData)
            _data = value
        End Set
    End Property

    ''' <summary>
    ''' The cancelled order.
    ''' </summary>
    <Serializable()>
    Public Class ResponseData
        Public Property order_id As String
    End Class
End Class
