' Request and reply for invoicing an order. The request names the employee and POS, finds the
' order through OrderIdentifier, and nests InvoiceParameters, which nests InvoiceBillingDetails.
' The reply returns the invoice number as a string along with error text. OrderIdentifier is also
' used by the tip request in this namespace.
Namespace WebLink_Comandos_InOut

    <Serializable>
    Public Class xwsInputInvoiceOrder
        Public Property EmployeeId As Integer
        Public Property PosId As Integer
        Public Property OrderIdentifier As OrderIdentifier
        Public Property InvoiceParameters As InvoiceParameters
    End Class

    <Serializable>
    Public Class xwsOutputInvoiceOrder
        Public Property InvoiceNumber As String
        Public Property ErrorMessage As String
    End Class

    <Serializable>
    Public Class OrderIdentifier
        Public Property OrderId As Integer
        Public Property MarketplaceOrderId As String
        Public Property MarketId As Integer
        Public Property RoomNumber As Integer
        Public Property TableNumber As Integer
        ''' <summary>
        ''' Holds NotUseFilter whenever Status is left unset.
        ''' </summary>
        Public Property Status As EnumOrderFilterStatusType = EnumOrderFilterStatusType.NotUseFilter
        Public Property LanguageCode As Integer
        Public Property BarCode As String
    End Class

    <Serializable>
    Public Class InvoiceParameters
        Public Property InvoiceEmailAddress As String
        ''' <summary>
        ''' Nullable, so it has three states: True, False, or Nothing when no choice was given.
        ''' </summary>
        Public Property PrintTicket As Boolean?
        Public Property BillingDetails As InvoiceBillingDetails
    End Class

    <Serializable>
    Public Class InvoiceBillingDetails
        Public Property Name As String
        Public Property Address As String
        Public Property ZipCode As String
        Public Property City As String
        Public Property TaxId As String
        Public Property TaxType As Integer
        Public Property CountryCode As Integer
    End Class

End Namespace
