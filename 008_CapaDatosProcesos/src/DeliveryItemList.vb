Partial Public Class DeliveryItemList
    Implements IResultSet(Of DeliveryItemList.DeliveryItemListKind, IEnumerable(Of DecimalCodeName))

    Private ReadOnly _kind As DeliveryItemListKind
    ''' <summary>
    ''' ReadOnly fixes the list reference after construction, but items can still be added or
    ''' removed.
    ''' </summary>
    Private ReadOnly _items As List(Of DecimalCodeName)

    Public Enum DeliveryItemListKind As Integer
        DeliveryItemListKindNegativeOne = -1
        DeliveryItemListKindZero = 0
        DeliveryItemListKindOne = 1
    End Enum
End Class
