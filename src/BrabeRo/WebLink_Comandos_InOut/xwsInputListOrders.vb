' An empty request class, paired with a reply that lists orders with their identifiers, order
' type, end type, status and total.
Namespace WebLink_Comandos_InOut

    <Serializable>
    Public Class xwsInputListOrders

    End Class

    <Serializable>
    Public Class xwsOutputListOrders
        ''' <summary>
        ''' These two are public fields, not properties. Orders starts as an empty list rather than
        ''' Nothing.
        ''' </summary>
        Public ErrorMessage As String
        Public Orders As List(Of OrderListItem) = New List(Of OrderListItem)
    End Class

    <Serializable>
    Public Class OrderListItem
        Public Property OrderId As Integer
        Public Property MarketplaceOrderId As String
        Public Property MarketId As Integer
        Public Property RoomNumber As Integer
        Public Property TableNumber As Integer
        ''' <summary>
        ''' Bar and AutomaticEnd are the values held when these are not set.
        ''' </summary>
        Public Property OrderType As EnumOrderType = EnumOrderType.Bar
        Public Property OrderEndType As EnumOrderEndType = EnumOrderEndType.AutomaticEnd
        Public Property Status As Integer
        Public Total As Decimal
    End Class

End Namespace
