Partial Public Class MenuPriceTable
    Implements IResultSet(Of MenuPriceTable.MenuPriceTableKind, Dictionary(Of Decimal, Dictionary(Of Integer, String)))

    Private ReadOnly _kind As MenuPriceTableKind
    ''' <summary>
    ''' Indexing a missing outer or inner key throws KeyNotFoundException. Use TryGetValue to avoid
    ''' that.
    ''' </summary>
    Private ReadOnly _prices As Dictionary(Of Decimal, Dictionary(Of Integer, String))

    ''' <summary>
    ''' Each member has an explicit integer; qOK is 0, which is also the default of the type.
    ''' </summary>
    Public Enum MenuPriceTableKind As Integer
        qError = -1
        qOK = 0
        MenuPriceTableKindOne = 1
    End Enum

    ''' <summary>
    ''' A status-only result: _prices stays Nothing, so GetData returns Nothing and callers must
    ''' check GetStatus before reading it.
    ''' </summary>
    Public Sub New(ByVal kind As MenuPriceTableKind)
        _kind = kind
    End Sub

    ''' <summary>
    ''' A result that holds data has the status qOK.
    ''' </summary>
    Public Sub New(ByVal data As Dictionary(Of Decimal, Dictionary(Of Integer, String)))
        _kind = MenuPriceTableKind.qOK
        ' The caller's dictionary is kept by reference, not copied, so later changes to it show
        ' through GetData; passing Nothing still reports qOK.
        _prices = data
    End Sub

    Public Function GetStatus() As MenuPriceTableKind Implements IResultSet(Of MenuPriceTableKind, Dictionary(Of Decimal, Dictionary(Of Integer, String))).GetStatus
        Return _kind
    End Function

    Public Function GetMessage() As String Implements IResultSet(Of MenuPriceTableKind, Dictionary(Of Decimal, Dictionary(Of Integer, String))).GetMessage
        ' The message is the member name, so qError gives "qError"; a cast value outside the enum,
        ' such as 5, gives "5".
        Return _kind.ToString()
    End Function

    Public Function GetData() As Dictionary(Of Decimal, Dictionary(Of Integer, String)) Implements IResultSet(Of MenuPriceTableKind, Dictionary(Of Decimal, Dictionary(Of Integer, String))).GetData
        Return _prices
    End Function
End Class
