' Defines the request and response shapes for multichannel orders: creating one, adding items or a
' payment to an existing order, reading it back and cancelling it. MultichannelOrder extends
' Order, so it carries every Order field plus the marketplace id, market and preparation time. The
' menu, fast-food and pack types hold lists of sub-item records, each with an id, a description
' and units. Requests that act on an existing order carry an OrderIdentifier, and each response
' reports failure through an ErrorMessage string.
Imports BrabeRo.WebLink_Enums
Imports BrabeRo.WebLink_Comandos_InOut

Namespace WebLink_Comandos_InOut
<Serializable>
Public Class MultichannelOrder
    Inherits Order

    ''' <summary>
    ''' Through inheritance every Order field, including items and payments, also travels with a
    ''' multichannel order, and these four fields are the only additions.
    ''' </summary>
    Public MarketplaceOrderId As String
    Public MarketId As Integer
    Public MarketName As String
    ''' <summary>
    ''' PreparationTime is a string, like the date fields inherited from Order.
    ''' </summary>
    Public PreparationTime As String
End Class

<Serializable>
Public Class MultichannelOrder_MenuDataType

    ''' <summary>
    ''' Not initialized, so on a newly constructed instance Items is Nothing until a caller assigns
    ''' a list, and code that reads it needs a null check.
    ''' </summary>
    Public Property Items As List(Of MultichannelOrder_MenuItemDataType)

End Class


<Serializable>
Public Class MultichannelOrder_MenuItemDataType

    Public Property Group As Integer
    Public Property GroupName As String
    Public Property Id As Long
    Public Property Description As String
    Public Property Units As Decimal
    Public Property Supplement As Decimal
    ''' <summary>
    ''' Unlike the auto-properties above, Comments is a field created with an empty list, so it is
    ''' never Nothing on a new instance.
    ''' </summary>
    Public Comments As New List(Of BrabeRo.WebLink_Comandos_InOut.OrderItemComment)

End Class


<Serializable>
Public Class MultichannelOrder_FastfoodDataType

    ''' <summary>
    ''' Both lists start as Nothing on a new instance. Fixed and variable items share one item type
    ''' and differ only by which list holds them.
    ''' </summary>
    Public Property FixedItems As List(Of MultichannelOrder_FastfoodItemDataType)
    Public Property VariableItems As List(Of MultichannelOrder_FastfoodItemDataType)

End Class


<Serializable>
Public Class MultichannelOrder_FastfoodItemDataType

    Public Property Id As Long
    Public Property Description As String
    Public Property Units As Decimal

End Class


<Serializable>
Public Class MultichannelOrder_PackDataType

    ''' <summary>
    ''' As with the menu type, Items is Nothing until assigned.
    ''' </summary>
    Public Property Items As List(Of MultichannelOrder_PackItemDataType)

End Class


<Serializable>
Public Class MultichannelOrder_PackItemDataType

    Public Property Group As Integer
    Public Property GroupName As String
    Public Property Id As Long
    Public Property Description As String
    Public Property Units As Decimal
    Public Property Price As Decimal

End Class


<Serializable>
Public Class xwsInputCreateMultichannelOrder

    Public Property EmployeeId As Integer
    Public Property ItemsProfileId As Integer
    ''' <summary>
    ''' Typed as EnumOrderEndType here, whereas wsInputCreateOrder takes the same value as a plain
    ''' Integer.
    ''' </summary>
    Public Property OrderEndType As EnumOrderEndType
    Public Property Order As MultichannelOrder
    ''' <summary>
    ''' Defaults to CheckAndCreateOrder, so a newly constructed request that never sets this
    ''' property asks for that operation.
    ''' </summary>
    Public Property OrderOperationType As EnumOrderOperationType = EnumOrderOperationType.CheckAndCreateOrder
    Public Property Invoice As Boolean
    Public Property InvoiceParameters As InvoiceParameters

End Class


<Serializable>
Public Class xwsOutputCreateMultichannelOrder

    Public Property OrderId As Integer
    Public Property InvoiceNumber As String
    Public Property ErrorMessage As String
    Public Property BarCode As String

End Class


<Serializable>
Public Class xwsInputAddOrderItems

    Public Property OrderIdentifier As OrderIdentifier
    Public Property PosId As Integer
    Public Property EmployeeId As Integer
    Public Property ItemsProfileId As Integer
    Public Property OrderEndType As EnumOrderEndType
    ''' <summary>
    ''' The auto-property initializer creates an empty list, so items can be appended on a new
    ''' instance without assigning one first.
    ''' </summary>
    Public Property Items As New List(Of BrabeRo.WebLink_Comandos_InOut.OrderItem)

End Class


''' <summary>
''' Single-item counterpart of the request above, with the same identifying fields.
''' </summary>
<Serializable>
Public Class xwsInputAddOrderItem

    Public Property OrderIdentifier As OrderIdentifier
    Public Property PosId As Integer
    Public Property EmployeeId As Integer
    Public Property ItemsProfileId As Integer
    Public Property OrderEndType As EnumOrderEndType
    Public Property Item As BrabeRo.WebLink_Comandos_InOut.OrderItem

End Class


<Serializable>
Public Class xwsOutputAddOrderItems

    Public Property ErrorMessage As String

End Class


<Serializable>
Public Class xwsInputGetMultichannelOrder

    ''' <summary>
    ''' Besides OrderIdentifier, this request also carries the order id, marketplace id, market,
    ''' room and table as plain fields. These are the same five values that the cancel request marks
    ''' obsolete.
    ''' </summary>
    Public Property OrderIdentifier As OrderIdentifier
    Public OrderId As Integer
    Public MarketplaceOrderId As String
    Public MarketId As Integer
    Public RoomNumber As Integer
    Public TableNumber As Integer

End Class


<Serializable>
Public Class xwsOutputGetMultichannelOrder

    Public Property Order As MultichannelOrder
    Public Property Status As Integer
    Public Property ErrorMessage As String

End Class


<Serializable>
Public Class xwsInputCancelMultichannelOrder

    Public Property PosId As Integer
    Public Property OrderIdentifier As OrderIdentifier
    ''' <summary>
    ''' These five properties are marked Obsolete without the error flag. They still compile, but
    ''' any code that uses them gets a warning pointing to OrderIdentifier.
    ''' </summary>
    <Obsolete("DEPRECATED desde versión 30.11. Usar <c ref=""OrderIdentifier"">OrderIdentifier</c> - Número de comanda (IdWeblink interno de RENVEREL). Se ha usado solo desde la 30.7 hasta la 30.10. Lo mantenemos para las posibles ixverenciones hechas, pero lo quitamos de la documentación.")>
    Public Property OrderId As Integer
    <Obsolete("DEPRECATED desde versión 30.11. Usar <c ref=""OrderIdentifier"">OrderIdentifier</c> - Número de comanda (IdWeblink interno de RENVEREL). Se ha usado solo desde la 30.7 hasta la 30.10. Lo mantenemos para las posibles ixverenciones hechas, pero lo quitamos de la documentación.")>
    Public Property MarketplaceOrderId As String
    <Obsolete("DEPRECATED desde versión 30.11. Usar <c ref=""OrderIdentifier"">OrderIdentifier</c> - Número de comanda (IdWeblink interno de RENVEREL). Se ha usado solo desde la 30.7 hasta la 30.10. Lo mantenemos para las posibles ixverenciones hechas, pero lo quitamos de la documentación.")>
    Public Property MarketId As Integer
    <Obsolete("DEPRECATED desde versión 30.11. Usar <c ref=""OrderIdentifier"">OrderIdentifier</c> - Número de comanda (IdWeblink interno de RENVEREL). Se ha usado solo desde la 30.7 hasta la 30.10. Lo mantenemos para las posibles ixverenciones hechas, pero lo quitamos de la documentación.")>
    Public Property RoomNumber As Integer
    <Obsolete("DEPRECATED desde versión 30.11. Usar <c ref=""OrderIdentifier"">OrderIdentifier</c> - Número de comanda (IdWeblink interno de RENVEREL). Se ha usado solo desde la 30.7 hasta la 30.10. Lo mantenemos para las posibles ixverenciones hechas, pero lo quitamos de la documentación.")>
    Public Property TableNumber As Integer

End Class


<Serializable>
Public Class xwsOutputCancelMultichannelOrder

    Public Property ErrorMessage As String

End Class


<Serializable>
Public Class xwsInputAddOrderPayment

    Public Property OrderIdentifier As OrderIdentifier
    ''' <summary>
    ''' Only one payment is carried per request. Invoice and InvoiceParameters mirror the same
    ''' properties on the create request.
    ''' </summary>
    Public Property Payment As BrabeRo.WebLink_Comandos_InOut.OrderPayment
    Public Property Invoice As Boolean
    Public Property EmployeeId As Integer
    Public Property PosId As Integer
    Public Property InvoiceParameters As InvoiceParameters

End Class


<Serializable>
Public Class xwsOutputAddOrderPayment

    ''' <summary>
    ''' InvoiceNumber is a string, as on the create response.
    ''' </summary>
    Public Property InvoiceNumber As String
    Public Property ErrorMessage As String

End Class

End Namespace
