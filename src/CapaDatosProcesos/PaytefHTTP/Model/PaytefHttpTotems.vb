' Plain serializable classes that mirror the JSON request and response bodies exchanged with a
' payment-terminal HTTP service. They cover four exchanges: starting a transaction, polling its
' progress and result, querying pinpad status, and cancelling. The classes hold no logic. A caller
' fills a request object and serializes it, then deserializes the reply into the class named for
' the status code received: 500 for the error shape, 200 for the success shapes. Nested classes
' stand for nested JSON objects, so property names must keep matching the JSON keys they bind to.
Imports Newtonsoft.Json
Imports RestSharp


Namespace PaytefHTTP.Model

#Region "TRANSACCION"
    ''' <summary>
    ''' Request body that starts a payment operation. Under Newtonsoft's default settings, unset
    ''' properties are still written with their default value (Nothing, 0 or False), so options such
    ''' as operationDetails appear as null unless assigned.
    ''' </summary>
    <Serializable>
    Public Class DataContract_Paytef_TransactionStart
        Public Property pinpad As String
        Public Property opType As String
        ''' <summary>
        ''' The amount is an integral Long, so it carries no fractional part, and any scaling to
        ''' minor units happens before assignment.
        ''' </summary>
        Public Property requestedAmount As Long
        Public Property transactionReference As String
        Public Property executeOptions As DataContract_Paytef_TransactionStart_ExecuteOptions
        Public Property createReceipt As Boolean
        Public Property language As String
        Public Property requireConfirmation As Boolean
        Public Property operationDetails As DataContract_Paytef_TransactionStart_OperationDetails
    End Class
    <Serializable>
    Public Class DataContract_Paytef_TransactionStart_ExecuteOptions
        Public Property method As String
    End Class
    <Serializable>
    Public Class DataContract_Paytef_TransactionStart_OperationDetails
        ''' <summary>
        ''' Int64 is the same type as paytefOperationNumber in the result, so a number read from one
        ''' response can be copied straight in here.
        ''' </summary>
        Public Property previousOperationNumber As Int64
    End Class

    ''' <summary>
    ''' The poll request and the result request share this shape, and only pinpad identifies which
    ''' terminal is asked.
    ''' </summary>
    <Serializable>
    Public Class DataContract_Paytef_TransactionPollAndResult
        Public Property pinpad As String
    End Class



    <Serializable>
    Public Class DataContract_Paytef_TransactionResp500
        ''' <summary>
        ''' The brackets escape the VB keyword, so the property serializes under the JSON key error.
        ''' </summary>
        Public Property [error] As DataContract_Paytef_TransactionResp500_Error
        Public Property version As String
    End Class
    <Serializable>
    Public Class DataContract_Paytef_TransactionResp500_Error
        Public Property code As String
        Public Property description As String
    End Class
    <Serializable>
    Public Class DataContract_Paytef_TransactionStart_Resp200
        Public Property info As DataContract_Paytef_TransactionStart_Resp200_Info
        Public Property version As String
    End Class
    <Serializable>
    Public Class DataContract_Paytef_TransactionStart_Resp200_Info
        Public Property message As String
        Public Property opType As String
        Public Property started As Boolean
    End Class


    ''' <summary>
    ''' A poll reply may carry any mix of confirmation, info and result. An object missing from the
    ''' JSON stays Nothing after deserialization, so each one is checked before its members are
    ''' read.
    ''' </summary>
    <Serializable>
    Public Class DataContract_Paytef_TransactionPollAndResult_Resp200
        Public Property confirmation As DataContract_Paytef_TransactionPoll_Resp200_Confirmation
        Public Property info As DataContract_Paytef_TransactionPoll_Resp200_Info
        Public Property result As DataContract_Paytef_TransactionPollAndResult_Resp200_Result
        Public Property version As String
    End Class
    <Serializable>
    Public Class DataContract_Paytef_TransactionPoll_Resp200_Confirmation
        Public Property cardInformation As DataContract_Paytef_CardInformation
    End Class
    <Serializable>
    Public Class DataContract_Paytef_TransactionPoll_Resp200_Info
        Public Property cardStatus As String
        Public Property opType As String
        Public Property requestedAmount As Long
        Public Property tcod As String
        Public Property transactionConfirmed As Boolean
        Public Property transactionStatus As String
    End Class
    <Serializable>
    Public Class DataContract_Paytef_TransactionPollAndResult_Resp200_Result
        ''' <summary>
        ''' approved and failed are independent flags that both default to False. A result whose
        ''' JSON omits them therefore reads as neither approved nor failed.
        ''' </summary>
        Public Property approved As Boolean
        Public Property failed As Boolean
        Public Property resultText As String
        Public Property resultCode As String
        Public Property opType As String
        Public Property signatureData As String
        Public Property signatureType As String
        Public Property tcod As String
        ''' <summary>
        ''' The time arrives as separate integer parts rather than a date string. Building a
        ''' DateTime from them throws if a part is out of range, for example a month of 0 left by a
        ''' missing field.
        ''' </summary>
        Public Property timestamp As DataContract_Paytef_Timestamp
        Public Property acquirerID As String
        Public Property amountWithSign As String
        Public Property authorisationCode As String
        Public Property authorisationMode As String
        Public Property commerceCSB As String
        Public Property commerceCode As String
        Public Property commerceText As String
        Public Property emvARC As String
        Public Property isDCC As Boolean
        Public Property dccText As String
        Public Property needsSignature As Boolean
        Public Property operationCommission As Long
        Public Property operationTypeName As String
        Public Property paytefOperationNumber As Long
        Public Property pinpadSerialNumber As String
        Public Property processorTextValue As String
        Public Property receiptText As String
        Public Property receipts As DataContract_Paytef_Receipts
        Public Property requestedAmount As Long
        Public Property sessionDate As String
        Public Property transactionReference As String
        Public Property verificationMode As String
        ''' <summary>
        ''' The same card class is reused here and under the poll confirmation, so a change to its
        ''' fields affects both replies.
        ''' </summary>
        Public Property cardInformation As DataContract_Paytef_CardInformation
    End Class
    <Serializable>
    Public Class DataContract_Paytef_Timestamp
        Public Property year As Integer
        Public Property month As Integer
        Public Property day As Integer
        Public Property hour As Integer
        Public Property minute As Integer
        Public Property second As Integer
        Public Property millisecond As Integer
    End Class
    <Serializable>
    Public Class DataContract_Paytef_Receipts
        Public Property contentType As String
        Public Property clientReceipt As String
        Public Property merchantReceipt As String
    End Class
    <Serializable>
    Public Class DataContract_Paytef_CardInformation
        Public Property bin As String
        Public Property hiddenCardNumber As String
        Public Property dataEntryLetter As String
        Public Property isContactless As Boolean
        Public Property isMobile As Boolean
        Public Property isEMV As Boolean
        Public Property isExpired As Boolean
        Public Property cardTypeCode As String
        Public Property emvApplicationID As String
        Public Property emvApplicationLabel As String
    End Class
#End Region

#Region "PINPAD STATUS"
    ''' <summary>
    ''' Status request naming the pinpad to query and the language for any returned texts.
    ''' </summary>
    <Serializable>
    Public Class DataContract_Paytef_PinpadStatus
        Public Property language As String
        Public Property pinpad As String
    End Class

    <Serializable>
    Public Class DataContract_Paytef_PinpadStatus_Resp200
        Public Property result As DataContract_Paytef_PinpadStatus_Resp200_Result
        Public Property version As String
    End Class
    <Serializable>
    Public Class DataContract_Paytef_PinpadStatus_Resp200_Result
        Public Property success As Boolean
        Public Property isBusy As Boolean
        Public Property isOperational As Boolean
        Public Property tcod As String
        ''' <summary>
        ''' If the JSON omits the array, this list stays Nothing rather than becoming an empty list,
        ''' so callers guard before iterating.
        ''' </summary>
        Public Property pinpads As List(Of DataContract_Paytef_PinpadStatus_Resp200_Pinpads)
    End Class
    <Serializable>
    Public Class DataContract_Paytef_PinpadStatus_Resp200_Pinpads
        ''' <summary>
        ''' Decimal accepts fractional JSON numbers such as 87.5 without loss, whereas an integer
        ''' type would fail to deserialize them.
        ''' </summary>
        Public Property batteryPercent As Decimal
        Public Property cardStatus As String
        Public Property code As Integer
        ''' <summary>
        ''' The brackets escape the VB keyword default so the property binds to the JSON key of that
        ''' name.
        ''' </summary>
        Public Property [default] As Boolean
        Public Property isCharging As Boolean
        Public Property kioskMode As Boolean
        Public Property serialNumber As String
        Public Property status As String
    End Class
#End Region

#Region "PINPAD CANCEL"
    ''' <summary>
    ''' Cancel reply. The outcome sits in info.success, which reads False when info is present but
    ''' the flag is absent.
    ''' </summary>
    <Serializable>
    Public Class DataContract_Paytef_PinpadCancel_Resp200
        Public Property info As DataContract_Paytef_PinpadCancel_Resp200_Info
        Public Property version As String
    End Class
    <Serializable>
    Public Class DataContract_Paytef_PinpadCancel_Resp200_Info
        Public Property message As String
        Public Property success As Boolean
    End Class
#End Region

End Namespace
