' Holds the outcome of a refund request through a payment gateway: which gateway, the request ID,
' the amount, and whether it succeeded or the payment was cancelled.
Imports BrabeRo.WebLink_Comandos_InOut

Namespace Gestores_Resultados_PasarelasPago
    <Serializable>
    Public Class ResultadoRealizarDevolucion
        Public Property PaymentGateway As EnumPaymentGatewayType
        Public Property RequestID As String
        Public Property Ammount As Decimal
        Public Property Success As Boolean
        Public Property PaymentCancelled As Boolean
    End Class
End Namespace
