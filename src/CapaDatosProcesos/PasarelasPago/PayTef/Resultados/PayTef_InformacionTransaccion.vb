' Holds the details of one PayTef transaction as serializable properties. The
' IPasarelaPago_InformacionTransaccion interface reaches requestID, and the card details sit in a
' separate cardResult object.
Namespace PasarelasPago.PayTef.Resultados

    <Serializable>
    Partial Public Class PayTef_InformacionTransaccion
        Implements IPasarelaPago_InformacionTransaccion

        Public Property requestID As String Implements IPasarelaPago_InformacionTransaccion.requestID

        Public Property sessionUUID As String

        Public Property opType As String

        Public Property isTesting As Boolean

        Public Property expired As Boolean

        Public Property transactionReference As String

        Public Property transactionAmount As Integer

        Public Property status As String

        Public Property paymentMethod As String

        Public Property merchantCSB As String

        Public Property merchantCode As String

        ''' <summary>
        ''' Nullable, so an unknown outcome (Nothing) stays distinct from a definite failure
        ''' (False).
        ''' </summary>
        Public Property success As Boolean?

        Public Property cardResult As Paytef_InformacionTransaccion_CardResult

        Public Property TransactionUri As String

    End Class

End Namespace
