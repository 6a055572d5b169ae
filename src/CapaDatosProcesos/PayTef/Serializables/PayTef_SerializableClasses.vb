' Plain serializable shapes for starting a payment transaction.
' PayTef_ParametersIniciarTransaccion nests a transaction, merchant settings and card details, and
' the transaction holds an SCA exemption. PayTef_Authentication carries credentials separately.
' The classes hold data only, with no validation or behaviour.
Namespace PayTef.Serializables

    <Serializable>
    Public Class PayTef_Authentication
        Public Property username As String
        Public Property password As String
        Public Property tcod As String
    End Class

    <Serializable>
    Public Class PayTef_CardDetails
        Public Property pan As String
        Public Property expiry As String
        Public Property cvv As String
    End Class

    <Serializable>
    Public Class PayTef_Merchant
        ''' <summary>
        ''' Integer? so the commerce code can be left unset, as Nothing, instead of defaulting to 0.
        ''' </summary>
        Public Property commerceCodeID As Integer?
        Public Property merchantResultRedirectURL As String
        Public Property merchantResultDirectURL As String
        Public Property merchantConfirmURL As String
    End Class

    <Serializable>
    Public Class PayTef_ParametersIniciarTransaccion
        Public Property transaction As PayTef_Transaction
        Public Property merchant As PayTef_Merchant
        Public Property paymentMethod As String
        Public Property cardDetails As PayTef_CardDetails
    End Class

    <Serializable>
    Public Class PayTef_ScaExemption
        Public Property value As String
        Public Property proceedIfUnavailable As Boolean
    End Class

    <Serializable>
    Public Class PayTef_Transaction
        Public Property opType As String
        Public Property isTesting As Boolean
        Public Property transactionReference As String
        Public Property shownConcept As String
        ''' <summary>
        ''' A whole-number Integer, so it cannot hold fractions; this class does not fix the unit it
        ''' counts.
        ''' </summary>
        Public Property transactionAmount As Integer
        Public Property transactionCurrency As String
        Public Property language As String
        Public Property scaExemption As PayTef_ScaExemption
    End Class

End Namespace
