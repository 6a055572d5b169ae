Namespace ObraVel.Models

    <Serializable>
    Public Class Authentication
        Public Property grant_type As String
    End Class

    ''' <summary>
    ''' The two property names match the error and error_description fields of an OAuth 2.0 error
    ''' response.
    ''' </summary>
    <Serializable>
    Public Class AuthErrorResponse
        Public Property error_description As String
        ''' <summary>
        ''' Error is a reserved word in Visual Basic, so the brackets are required, but the property
        ''' is still named error as far as serializers are concerned.
        ''' </summary>
        Public Property [error] As String
    End Class

    ''' <summary>
    ''' BuildOrder fills only external_id, order_number, order_date, seller, ordered_items, invoice,
    ''' total_quantity and, when any discount applies, discounts.
    ''' </summary>
    <Serializable>
    Public Class ExternalOrderCompleta
        ''' <summary>
        ''' None of the list properties is initialized, so each stays Nothing until assigned, and a
        ''' caller must create the list before adding to it.
        ''' </summary>
        Public Property expireAt As List(Of Integer)
        Public Property external_id As String
        Public Property identifier As String
        Public Property order_number As String
        Public Property order_date As String
        Public Property function_name As String
        ''' <summary>
        ''' Company, Center and Commercial_Partner each have their own class, so each serializes as
        ''' a nested object holding identifier rather than as a bare string.
        ''' </summary>
        Public Property company As Company
        Public Property center As Center
        Public Property commercial_partner As Commercial_Partner
        Public Property seller As Seller
        Public Property ordered_items As List(Of Ordered_Items)
        Public Property invoice As Invoice
        ''' <summary>
        ''' This is only assigned when a discount applies, so consumers must handle Nothing here
        ''' instead of assuming an empty list.
        ''' </summary>
        Public Property discounts As List(Of Discount)
        ''' <summary>
        ''' Assigned from the ticket's Total_Bultos.
        ''' </summary>
        Public Property total_quantity As Integer
        Public Property order_status As String
    End Class

    <Serializable>
    Public Class Discount
        Public Property code As String
        Public Property type As String
        Public Property promotional_offer_type As String
        ''' <summary>
        ''' Single. The Decimal ticket amounts are narrowed on assignment, so small rounding
        ''' differences can appear.
        ''' </summary>
        Public Property amount As Single
        Public Property description As String
        Public Property applied_promotional_offer_type As String
        Public Property percentage As Single
        Public Property participating_ordered_items As List(Of Participating_ordered_item)
    End Class

    <Serializable>
    Public Class Participating_ordered_item
        Public Property order_item_number As String
        ''' <summary>
        ''' quantity is a Single here, so it can hold fractional quantities, unlike the Integer
        ''' total_quantity.
        ''' </summary>
        Public Property quantity As Single
        Public Property gifted_units As Single
        ''' <summary>
        ''' BuildOrder sets gifted_amount and net_discounted_amount to the same value, and
        ''' gifted_units to zero.
        ''' </summary>
        Public Property gifted_amount As Single
        Public Property net_discounted_amount As Single
    End Class

    <Serializable>
    Public Class Seller
        Public Property identifier As String
    End Class

    <Serializable>
    Public Class Company
        Public Property identifier As String
    End Class

    <Serializable>
    Public Class Center
        Public Property identifier As String
    End Class

    <Serializable>
    Public Class Commercial_Partner
        Public Property identifier As String
        Public Property name As String
        Public Property image As String
    End Class

    <Serializable>
    Public Class Invoice
        Public Property total_payment_due As Total_Payment_Due
        Public Property allowed_payments As Allowed_Payments
    End Class

    <Serializable>
    Public Class Total_Payment_Due
        ''' <summary>
        ''' A Single keeps about seven significant digits, so 1234567.89 is stored as 1234567.875
        ''' and large totals lose their cents.
        ''' </summary>
        Public Property price As Single
    End Class

End Namespace
