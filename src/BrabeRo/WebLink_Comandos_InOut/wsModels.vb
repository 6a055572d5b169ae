' Serializable request and response carriers for a set of web service operations, with no logic of
' their own. Most operations pair an input class holding ids or filters with an output class
' holding the result plus an ErrorMessage string. Payment types form a chain: a start-transaction
' request returns a RequestID and redirect data, a separate input takes a requestID and gateway
' type, and both the info and decode outputs wrap a Payment_TransactionInfo that nests card
' details in Payment_CardResult. Classes mix auto-properties and public fields, and only some
' members get default values.
Namespace WebLink_Comandos_InOut
    ''' <summary>
    ''' The Serializable attribute lets runtime serializers persist these types; both public fields
    ''' and auto-property backing fields are covered, so either style is carried.
    ''' </summary>
    <Serializable()>
    Public Class wsOutputGetMaxiscreensList
        Public Property Maxipantallas As List(Of Maxipantalla)
        Public Property ErrorMessage As String
    End Class
    <Serializable()>
    Public Class xwsInputGetRoomTables
        Public Property Id As Integer
    End Class
    <Serializable()>
    Public Class xwsOutputGetRoomTables
        Public Property Tables As List(Of Integer)
        Public Property ErrorMessage As String
    End Class
    <Serializable()>
    Public Class xwsInputGetRoomsTables
        Public Property Ids As List(Of Integer)
    End Class
    <Serializable()>
    Public Class xwsOutputGetRoomsTables
        Inherits xwsOutputGetRoomTables
        Public Property Rooms As List(Of Room)
    End Class
    <Serializable()>
    Public Class Room
        Public Id As Integer
        Public Name As String
        ''' <summary>
        ''' Has no initializer, so it is Nothing until assigned, unlike Employee.AccessControlList.
        ''' </summary>
        Public Tables As List(Of Integer)
    End Class

    <Serializable()>
    Public Class xwsInputGetPOS
        Public Id As Integer
    End Class
    <Serializable()>
    Public Class xwsOutputGetPOS
        Public Property POS As POS
        Public Property ErrorMessage As String
    End Class

    <Serializable()>
    Public Class xwsInputGetPOSes
    End Class
    <Serializable()>
    Public Class xwsOutputGetPOSes
        Public Property POSes As List(Of POS)
        Public Property ErrorMessage As String
    End Class

    <Serializable()>
    Public Class POS
        Public Id As Integer
        Public Name As String

    End Class

    <Serializable()>
    Public Class xwsInputGetEmployee
        Public Id As Integer
    End Class
    <Serializable()>
    Public Class xwsOutputGetEmployee
        Public Property Employee As Employee
        Public Property ErrorMessage As String
    End Class

    <Serializable()>
    Public Class xwsInputGetEmployees
        ''' <summary>
        ''' With no initializer, Ids is Nothing unless the caller sets it.
        ''' </summary>
        Public Property Ids As List(Of Integer)
        Public Property OnlySalespeople As Boolean
    End Class
    <Serializable()>
    Public Class xwsOutputGetEmployees
        Public Property Employees As List(Of Employee)
        Public Property ErrorMessage As String
    End Class

    <Serializable()>
    Public Class xwsInputGetPOSEmployees
        Public Property POSId As Integer
    End Class
    <Serializable()>
    Public Class xwsOutputGetPOSEmployees
        Public Property Employees As List(Of Employee)
        Public Property ErrorMessage As String
    End Class

    <Serializable()>
    Public Class Employee
        Public Id As Integer
        Public Name As String
        Public Salesperson As Boolean
        ''' <summary>
        ''' A new Employee starts with code 0 and both flags False.
        ''' </summary>
        Public ReportProfileCode As Integer = 0
        Public OnlyReportsInProfile As Boolean = False

        Public UseAccessControlList As Boolean = False
        ''' <summary>
        ''' Created with each Employee, so code can add entries without a null check; it starts
        ''' empty.
        ''' </summary>
        Public AccessControlList As New List(Of EnumAccessControlList)
    End Class

    <Serializable()>
    Public Class wsInputCallWaiter
        Public Table As Integer
        Public Room As Integer
        Public AditionalMessage As String
    End Class
    <Serializable()>
    Public Class wsOutputCallWaiter
        Public ErrorMessage As String
    End Class

    <Serializable()>
    Public Class CardDetails
        Public Property PAN As String
        Public Property Expiry As String
        Public Property CVV As String
    End Class
    <Serializable()>
    Public Class xwsInputPaymentStartTransaction
        ''' <summary>
        ''' Defaults to Paytef when the caller leaves it unset, while the PaymentGateway members of
        ''' the transaction-info and decode inputs have no initializer and start at the enum's zero
        ''' value.
        ''' </summary>
        Public Property PaymentGateway As EnumPaymentGatewayType = EnumPaymentGatewayType.Paytef
        Public Property RENVERELTenderID As Long
        ''' <summary>
        ''' Decimal, so fractional amounts can be sent.
        ''' </summary>
        Public Property Import As Decimal
        Public Property Card As CardDetails
        Public Property CreateMultichannelOrderData As xwsInputCreateMultichannelOrder
        Public Property RedirectUri_OK As Uri
        Public Property RedirectUri_KO As Uri
        Public Property EndpointRedirectUri As Uri
        Public Property IsTesting As Boolean
        Public Property PayBeforeCreateOrder As Boolean
        ''' <summary>
        ''' Starts as String.Empty rather than Nothing, so string operations on an unset name do not
        ''' hit a null.
        ''' </summary>
        Public Property BeneficiaryName As String = String.Empty
    End Class
    <Serializable()>
    Public Class xwsOutputPaymentStartTransaction
        Public Property RequestID As String
        Public Property TransactionUri As String
        Public Property TransactionType As TransactionType
        Public Property TransactionMethod As TransactionMethod
        ''' <summary>
        ''' Initialized on construction, so callers can add parameters straight away; an empty
        ''' dictionary means no parameters rather than a missing value.
        ''' </summary>
        Public Property TransactionParameters As New Dictionary(Of String, String)
        Public Property ErrorMessage As String
    End Class

    <Serializable()>
    Public Class xwsInputPaymentGetTransactionInfo
        Public Property requestID As String
        Public Property PaymentGateway As EnumPaymentGatewayType
    End Class
    <Serializable()>
    Public Class xwsOutputPaymentGetTransactionInfo
        ''' <summary>
        ''' Public fields, not properties, as in the decode output below; serialization still
        ''' includes them.
        ''' </summary>
        Public ErrorMessage As String
        Public PaymentTransactionInfo As Payment_TransactionInfo
    End Class
    <Serializable()>
    Public Class xwsInputPaymentDecodeTransactionInfo
        Public Property transactionData As String
        Public Property transactionSignature As String
        Public Property PaymentGateway As EnumPaymentGatewayType
    End Class
    <Serializable()>
    Public Class xwsOutputPaymentDecodeTransactionInfo
        Public ErrorMessage As String
        Public PaymentTransactionInfo As Payment_TransactionInfo
    End Class

    <Serializable()>
    Public Class Payment_TransactionInfo
        Public Property RequestID As String
        Public Property SessionUUID As String
        Public Property OperationType As EnumPaymentOperationType

        'Specific
        Public Property IsTesting As Boolean
        Public Property Expired As Boolean
        Public Property TransactionReference As String
        ''' <summary>
        ''' Integer, unlike the Decimal Import on the start request, so this property cannot hold a
        ''' fractional part.
        ''' </summary>
        Public Property TransactionAmount As Integer
        Public Property Status As EnumPaymentStatus
        Public Property PaymentMethod As EnumPaymentMethod

        Public Property MerchantCSB As String
        Public Property MerchantCode As String

        'Result
        Public Property Success As Boolean
        ''' <summary>
        ''' Has no initializer and stays Nothing until a card result is assigned.
        ''' </summary>
        Public Property CardResult As Payment_CardResult

        Public Property TransactionUri As String
        ''' <summary>
        ''' Initialized on construction like the one on the start-transaction output, so it is never
        ''' Nothing on a new instance.
        ''' </summary>
        Public Property TransactionParameters As New Dictionary(Of String, String)
    End Class
    <Serializable()>
    Public Class Payment_CardResult
        Public Property ResultCode As String
        Public Property ResultReason As String
        Public Property ErrorCode As String
        Public Property DsMerchantOrder As String
        Public Property CardBIN As String
        Public Property CardLastDigits As String
        Public Property PucAuthCode As String
        'Transaction
        Public Property PaymentID As String
        Public Property IsDCC As Boolean
        Public Property OperationCommission As String
        Public Property ProcessorTextValue As String
        Public Property CardTypeCode As String
        ''' <summary>
        ''' A String, not a date type, so any date format it holds is kept as given and never parsed
        ''' here.
        ''' </summary>
        Public Property SessionDate As String
    End Class

End Namespace
