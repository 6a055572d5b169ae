' Defines the JSON shapes exchanged with a card-payment terminal service: terminal listings, sale
' and refund requests, the reply that starts a transaction, the full transaction result with its
' receipt lines, and an HTTP error body. Request amounts are integers, while the result carries
' amounts as strings, so callers must convert them. RespuestaDojo maps the service's result and
' type strings onto local enumerations.
Namespace Dojo.Model

    <Serializable>
    Public Class TerminalsResponse
        Public Property terminals() As List(Of Terminal)

    End Class

    <Serializable>
    Public Class Terminal
        Public Property tid() As String
        Public Property status() As String
        Public Property currency() As String
        Public Property location() As String
    End Class


    <Serializable>
    Public Class PeticionVentaDojo
        Public Property transactionType() As String
        ''' <summary>
        ''' Property names stay lowercase so they match the JSON keys directly, without naming
        ''' attributes.
        ''' </summary>
        Public Property amount() As Integer
        Public Property amountCashback() As Integer
        Public Property currency() As String
        Public Property cardholderNotPresent() As Boolean

    End Class


    <Serializable>
    Public Class PeticionDevolucionDojo
        Public Property transactionType() As String 'REFUND
        Public Property amount() As Integer
        Public Property currency() As String

    End Class


    <Serializable>
    Public Class RespuestaStartTransaction
        Public Property requestId() As String
        Public Property location() As String ' {connect.paymentsense.cloud/REQUEST_ID}

    End Class


    <Serializable>
    Public Class RespuestaDojo
        ''' <summary>
        ''' Amounts in the result arrive as text, unlike the integer request amounts, so they must
        ''' be parsed before any arithmetic.
        ''' </summary>
        Public Property amountBase() As String
        Public Property amountCashback() As String
        Public Property amountGratuity() As String ' {"0"},
        Public Property amountTotal() As String ' {"1199"},
        Public Property applicationId() As String ' {"A0000000042203"},
        Public Property applicationLabel() As String ' {"Maestro"},
        Public Property authCode() As String ' {"966844"},
        Public Property cardSchemeName() As String ' {"Maestro"},
        Public Property cardHolderVerificationMethod() As String ' {"3"},
        Public Property currency() As String ' {"EUR"},
        Public Property dateOfExpiry() As String ' {""},
        Public Property dateOfStart() As String ' {""},
        Public Property location() As String
        Public Property notifications() As List(Of String)
        '"notifications": []
        Public Property paymentMethod() As String ' {"EMV_CONTACT"},
        Public Property primaryAccountNumber() As String ' {"669281**********3162"},
        Public Property primaryAccountNumberSequence() As String ' {"00"},
        ''' <summary>
        ''' Receipt text is split into a merchant copy and a customer copy, each a list of entries.
        ''' </summary>
        Public Property receiptLines() As Receiptlines

        Public Property requestId() As String
        Public Property transactionId() As String
        Public Property transactionNumber() As String
        Public Property transactionResult() As String
        ''' <summary>
        ''' transactionTime is the only typed date here, so its text must parse as a Date or reading
        ''' the reply fails.
        ''' </summary>
        Public Property transactionTime() As Date

        'https://developer.paymentsense.com/docs/ixverention#tag/Transaction-Operations/paths/~1transactions/post
        Public Property transactionType() As String

        Public Property userMessage() As String

        ''' <summary>
        ''' The comparison is exact and case-sensitive: only SUCCESS gives OK and only FAILURE gives
        ''' KO, while Nothing, empty, lowercase or any other value yields Unknow instead of an
        ''' error.
        ''' </summary>
        ReadOnly Property ResultadoOperacion() As EnumResultadoTransaccion
            Get
                If transactionResult = "SUCCESS" Then
                    Return EnumResultadoTransaccion.OK
                ElseIf transactionResult = "FAILURE" Then
                    Return EnumResultadoTransaccion.KO
                Else
                    Return EnumResultadoTransaccion.Unknow
                End If
            End Get
        End Property
        ''' <summary>
        ''' Unlike ResultadoOperacion, an unmapped type such as anything other than SALE or REFUND
        ''' throws ExceptionRenverel, so callers must handle that.
        ''' </summary>
        ReadOnly Property TipoOperacion() As PaymentGatewayManager.Operacion
            Get
                ' The match is case-sensitive, so a lowercase sale falls through to the exception.
                If transactionType = "SALE" Then
                    Return PaymentGatewayManager.Operacion.Venta
                ElseIf transactionType = "REFUND" Then
                    Return PaymentGatewayManager.Operacion.devolucion
                Else
                    Throw New ExceptionRenverel(String.Format("Tipo Transacción dojo {0} no traducido ", transactionType))
                End If
            End Get

        End Property
    End Class

    <Serializable>
    Public Class Receiptlines
        ''' <summary>
        ''' Uppercase names match the JSON keys of the two copies; MERCHANT and CUSTOMER share one
        ''' shape but remain separate types.
        ''' </summary>
        Public Property MERCHANT() As List(Of MERCHANT)
        Public Property CUSTOMER() As List(Of CUSTOMER)
    End Class

    <Serializable>
    Public Class MERCHANT
        Public Property format() As List(Of String)
        Public Property type() As String
        Public Property value() As String


    End Class

    <Serializable>
    Public Class CUSTOMER
        Public Property format() As List(Of String)
        Public Property type() As String
        Public Property value() As String


    End Class

    ''' <summary>
    ''' Only userMessage is read from an error body, so any other fields in it are dropped.
    ''' </summary>
    <Serializable>
    Public Class RespuestaErrorHTTP
        Public Property userMessage As String
    End Class

End Namespace
