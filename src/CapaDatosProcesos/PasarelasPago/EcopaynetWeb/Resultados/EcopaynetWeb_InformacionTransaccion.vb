' Holds the details of one Ecopaynet web transaction as serializable properties. The
' IPasarelaPago_InformacionTransaccion interface exposes only requestID, so code written against
' that interface reads only that member.
Namespace PasarelasPago.EcopaynetWeb.Resultados

    <Serializable>
    Partial Public Class EcopaynetWeb_InformacionTransaccion
        Implements IPasarelaPago_InformacionTransaccion

        Public Property requestID As String Implements IPasarelaPago_InformacionTransaccion.requestID

        Public Property SessionUUID As String

        Public Property IsTesting As Boolean

        Public Property TransactionAmount As Integer

        Public Property MerchantCode As String

        ''' <summary>
        ''' The date and time is kept as text, just as it was set; nothing here parses or checks it.
        ''' </summary>
        Public Property TransactionDateTime As String

        Public Property TransactionUri As String

        Private Estado As PaymentStatus

        Public Property MensajeError As String

        Private Enum PaymentStatus As Integer
            Created = 0
            Pending = 1
            Completed = 2
            Failed = 3
            Expired = 4
        End Enum

    End Class

End Namespace
