' Holds the details of one MultiSafePay web transaction as serializable properties. Through
' IPasarelaPago_InformacionTransaccion, requestID is the member that shared payment code reaches.
Namespace PasarelasPago.MultiSafePayWeb.Resultados

    <Serializable>
    Partial Public Class MultiSafePayWeb_InformacionTransaccion
        Implements IPasarelaPago_InformacionTransaccion

        Public Property requestID As String Implements IPasarelaPago_InformacionTransaccion.requestID

        Public Property SessionUUID As String

        Public Property IsTesting As Boolean

        Public Property TransactionAmount As Integer

        Public Property MerchantCode As String

        ''' <summary>
        ''' Unlike the Ecopaynet counterpart, the date is a DateTime value, so callers assign an
        ''' already parsed date rather than text.
        ''' </summary>
        Public Property TransactionDateTime As DateTime

        Public Property TransactionUri As String

        Public Property TransactionFinished As Boolean

        Private Estado As TransactionStatus

        Public Property MensajeError As String

        ''' <summary>
        ''' Explicit values 0 to 6 tie each member to a fixed number when stored or serialized.
        ''' </summary>
        Private Enum TransactionStatus As Integer
            Initialized = 0
            Pending = 1
            Authorized = 2
            Captured = 3
            Cancelled = 4
            Failed = 5
            Refunded = 6
        End Enum

    End Class

End Namespace
