' Defines the serializable order model used by the order commands. An Order holds header data, an
' optional customer, its line items and its payments. Each OrderItem in turn holds its own
' comments and supplements, and a supplement can carry comments too. All types are plain public
' fields with no behaviour, so any rule about totals, discounts or status lives in the code that
' fills or reads them. The list fields are created by their initializers, so a newly constructed
' object starts with empty lists rather than Nothing, and entries can be added straight away.
Namespace WebLink_Comandos_InOut
<Serializable>
Public Class Order
    Public OrderId As Integer
    Public PosId As Integer
    Public Type As Integer
    Public RoomNumber As Integer
    Public TableNumber As Integer
    Public Customer As OrderCustomer
    Public Items As New List(Of OrderItem)
    Public Surcharge As Decimal
    ''' <summary>
    ''' Surcharge and Discount each come with a Boolean flag plus separate amount and percentage
    ''' fields, and nothing in this class relates them to one another.
    ''' </summary>
    Public SurchargePct As Boolean
    Public SurchargeAmount As Decimal
    Public SurchargePercentage As Decimal
    Public Discount As Decimal
    Public DiscountPct As Boolean
    Public DiscountAmount As Decimal
    Public DiscountPercentage As Decimal
    Public Tip As Decimal
    Public AddTip As Boolean
    Public Total As Decimal
    ''' <summary>
    ''' Dates are carried as strings, so their format is whatever producer and consumer agree on,
    ''' and no parsing happens here.
    ''' </summary>
    Public CreationDate As String
    Public ExecutionTime As String
    Public Status As EnumOrderStatusType
    Public Comments As String
    Public OpeningEmployee As BrabeRo.WebLink_Comandos_InOut.Employee
    Public LastEmployee As BrabeRo.WebLink_Comandos_InOut.Employee
    Public VATIncluded As Boolean
    Public Payments As New List(Of OrderPayment)
    ''' <summary>
    ''' Nullable, so a missing value can be told apart from False.
    ''' </summary>
    Public AlreadyInvoiced As Boolean?
End Class

<Serializable>
Public Class OrderItem
    Public Lin As Integer?
    Public Id As Long
    Public Name As String
    Public Units As Decimal
    Public Price As Decimal
    Public Supplement As Decimal
    Public Discount As Decimal
    Public DiscountPct As Boolean
    Public DiscountAmount As Decimal
    Public DiscountPercentage As Decimal
    Public Total As Decimal
    Public VatPct As Decimal
    Public TaxName As String
    Public Comments As New List(Of OrderItemComment)
    Public Supplements As New List(Of OrderItemSupplement)
    ''' <summary>
    ''' Defaults to Standard, so an item that never sets this field counts as a standard item.
    ''' </summary>
    Public OrderItemType As BrabeRo.WebLink_Enums.EnumOrderItemType = BrabeRo.WebLink_Enums.EnumOrderItemType.Standard
    Public OrderItemTypeMetaInfo As String = ""
    Public TyC_D1 As Integer = 0
    Public TyC_D2 As Integer = 0
    Public TyC_D3 As Integer = 0
    Public OnSale As Boolean = False
    Public Invitation As Boolean = False
    Public Employee As BrabeRo.WebLink_Comandos_InOut.Employee
    Public Status As EnumOrderStatusType
    Public ProportionNumber As Integer = 0
End Class

<Serializable>
Public Class OrderItemComment
    Public Id As Long
    Public Name As String
    Public Units As Decimal
End Class

<Serializable>
Public Class OrderItemSupplement
    Public Id As Long
    Public Name As String
    Public Units As Decimal
    Public Price As Decimal
    Public Total As Decimal
    Public Comments As New List(Of OrderItemComment)
End Class

<Serializable>
Public Class OrderCustomer
    Public Id As Integer
    Public Name As String
    Public AddressStreet As String
    Public AddressNumber As String
    Public ZipCode As String
    Public City As String
    Public Region As String
    Public Country As String
    Public LandlineNumber As String
    Public MobileNumber As String
    Public Email As String
    Public TaxId As String
    Public TaxType As Short
    Public CountryCode As Short
End Class

<Serializable>
Public Class OrderPayment
    Public TenderId As Integer
    Public TenderName As String
    Public Amount As Decimal
    Public PaymentId As String
    Public State As EnumOrderPaymentState
End Class
End Namespace
