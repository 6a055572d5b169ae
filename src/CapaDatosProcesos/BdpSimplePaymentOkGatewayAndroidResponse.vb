Imports CapaDatosProcesos.PaymentGatewayManager
Imports Newtonsoft.Json

''' <summary>
''' JSON payload of a completed payment from the Android gateway. Keys follow the names given in
''' JsonProperty.
''' </summary>
<Serializable()>
Public Class BdpSimplePaymentOkGatewayAndroidResponse
    ''' <summary>
    ''' Identificador de transacción interno de la pasarela
    ''' </summary>
    <JsonProperty("transactionId")>
    Public Property TransactionId As String

    ''' <summary>
    ''' Tipo de transacción retornada, según estado final
    ''' </summary>
    <JsonProperty("transactionType")>
    Public Property TransactionType As Integer

    ''' <summary>
    ''' Not serialized. It casts the raw number without checking, so an unknown code gives an
    ''' Operacion value with no named member instead of an error.
    ''' </summary>
    <JsonIgnore>
    Public ReadOnly Property TipoOperacion As Operacion
        Get
            Return CType(TransactionType, Operacion)
        End Get
    End Property

    ''' <summary>
    ''' Importe de la transacción en céntimos
    ''' </summary>
    <JsonProperty("amountCentimos")>
    Public Property AmountCentimos As Integer

    ''' <summary>
    ''' Documento de referencia de la transacción
    ''' </summary>
    <JsonProperty("referenceDoc")>
    Public Property ReferenceDoc As String

    ''' <summary>
    ''' Tipo pasarela
    ''' </summary>
    <JsonProperty("tipoPasarelaAndroid")>
    Public Property TipoPasarelaImplAndroid As Integer

End Class
