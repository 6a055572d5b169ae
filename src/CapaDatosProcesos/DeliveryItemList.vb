' A status plus a list of Decimal code and name pairs, read through IResultSet. The data
' constructor marks the result qOK and copies the items. The status constructor carries only a
' status.
Partial Public Class DeliveryItemList
    Implements IResultSet(Of DeliveryItemList.DeliveryItemListKind, IEnumerable(Of DecimalCodeName))

    Private ReadOnly _kind As DeliveryItemListKind
    Private ReadOnly _items As List(Of DecimalCodeName)

    Public Enum DeliveryItemListKind As Integer
        qError = -1
        qOK = 0
        DeliveryItemListKindOne = 1
    End Enum

    ''' <summary>
    ''' _items stays Nothing, so GetData returns Nothing for every status-only result, even one
    ''' built with qOK.
    ''' </summary>
    Public Sub New(ByVal kind As DeliveryItemListKind)
        _kind = kind
    End Sub

    ''' <summary>
    ''' A result that holds data has the status qOK.
    ''' </summary>
    Public Sub New(ByVal data As IEnumerable(Of DecimalCodeName))
        _kind = DeliveryItemListKind.qOK
        ' The List constructor copies the input, so later changes to the source don't show here;
        ' Nothing input throws ArgumentNullException.
        _items = New List(Of DecimalCodeName)(data)
    End Sub

    Public Function GetStatus() As DeliveryItemListKind Implements IResultSet(Of DeliveryItemListKind, IEnumerable(Of DecimalCodeName)).GetStatus
        Return _kind
    End Function

    Public Function GetMessage() As String Implements IResultSet(Of DeliveryItemListKind, IEnumerable(Of DecimalCodeName)).GetMessage
        ' The message is the member name, so qError gives "qError".
        Return _kind.ToString()
    End Function

    Public Function GetData() As IEnumerable(Of DecimalCodeName) Implements IResultSet(Of DeliveryItemListKind, IEnumerable(Of DecimalCodeName)).GetData
        Return _items
    End Function
End Class
