' Keeps credentials, a base URL, an amount and an OperationStatus for calls to a payment web
' service made through HttpWebRequest, and declares the request and result shapes those calls
' exchange. Several result classes are named after HTTP status codes (201, 409, 500, 200). Results
' reach callers through three events: a lost connection with no arguments, error text, and a
' response that carries a success flag together with the response text and the error text.
Imports System.Net

Public Class PaymentApi
    Private _apiUser As String
    Private _apiToken As String
    Private _baseUrl As String
    ''' <summary>
    ''' This is a Decimal, but every data contract below carries amounts as Integer, so values have
    ''' to be converted between the two.
    ''' </summary>
    Private _amount As Decimal
    Private _status As OperationStatus

    Public Event ConnectionLost As ConnectionLostHandler
    Public Event ErrorReceived As ErrorMessageHandler
    Public Event ResponseReceived As ResponseHandler

    ''' <summary>
    ''' The property names are lower-case and are kept as they stand; a serializer that maps members
    ''' by name would use them as field names, so renaming a property changes the payload.
    ''' </summary>
    <Serializable>
    Public Class inputReaderChargeDataContract
        Public Property amount As Integer
        Public Property origin As String
        Public Property [operator] As String
        Public Property reference As String
        Public Property attachment As String
    End Class

    <Serializable>
    Public Class output201DataContract
        Public Property id As String
        Public Property balance As Integer
        Public Property user_id As String
    End Class

    <Serializable>
    Public Class output409DataContract
        Public Property exception As String
        Public Property amount As Integer
        Public Property [error] As String
    End Class

    <Serializable>
    Public Class output500DataContract
        Public Property exception As String
        Public Property message As String
    End Class

    <Serializable>
    Public Class outputReaderUser200DataContract
        Public Property id As String
        Public Property tag_id As String
        Public Property balance As Integer
    End Class

    <Serializable>
    Public Class outputUserTransactions200DataContract
        Public Property transactions As List(Of PaymentApi.outputTransactionDataContract)
        Public Property count As Integer
    End Class

    <Serializable>
    Public Class outputTransactionDataContract
        Public Property type As String
        Public Property id As String
        Public Property user_id As String
        Public Property device_id As String
        Public Property amount As Integer
        Public Property moment As String
        Public Property served As String
        Public Property status As String
        Public Property notified As String
        Public Property refunded_amount As Integer
        Public Property original_transaction_id As String
        Public Property origin As String
        Public Property [operator] As String
        Public Property reference As String
        Public Property attachment As String
        Public Property token As Integer
        Public Property token_type As String
        Public Property hash As String
    End Class

    <Serializable>
    Public Class inputReaderOrderRefundDataContract
        Public Property amount As Integer
        Public Property transaction As PaymentApi.outputTransactionDataContract
        Public Property origin As String
        Public Property [operator] As String
        Public Property reference As String
        Public Property attachment As String
    End Class

    <Serializable>
    Public Class inputRefundTransactionDataContract
        Public Property type As String
        Public Property id As String
        Public Property user_id As String
        Public Property device_id As String
        Public Property amount As Integer
        Public Property moment As String
        Public Property status As String
        Public Property notified As String
        Public Property refunded_amount As Integer
        Public Property origin As String
        Public Property [operator] As String
        Public Property reference As String
        Public Property attachment As String
        Public Property hash As String
    End Class

    Public Delegate Sub ConnectionLostHandler()
    Public Delegate Sub ErrorMessageHandler(message As String)
    ''' <summary>
    ''' ResponseReceived passes both texts alongside the flag, so a handler reads errorText or
    ''' responseText according to success.
    ''' </summary>
    Public Delegate Sub ResponseHandler(success As Boolean, responseText As String, errorText As String)

    ''' <summary>
    ''' None is 0, so _status reads None until something assigns it.
    ''' </summary>
    Public Enum OperationStatus As Integer
        None = 0
        Pending = 1
        Succeeded = 2
        Failed = 3
        Cancelled = 4
    End Enum

    ''' <summary>
    ''' The numbering starts at 1, so a RequestMode left at its default of 0 matches no named
    ''' member.
    ''' </summary>
    Public Enum RequestMode As Integer
        [Get] = 1
        Post = 2
        Put = 3
        Delete = 4
    End Enum

    ''' <summary>
    ''' Pairs one HttpWebRequest with its RequestMode; Response is a public field, so callers read
    ''' the HttpWebResponse directly.
    ''' </summary>
    Public Class WebCall
        Private request As HttpWebRequest
        Private mode As PaymentApi.RequestMode
        Public Response As HttpWebResponse
    End Class
End Class
