' A result holding a terminal's PosTerminalConfig, with a status from -2 to 3. One constructor
' takes only the status. The other sets ProductOptionsKindZero and stores the configuration.
' GetStatus and GetData read these back.
Partial Public Class ProductOptions
    Implements IResultSet(Of ProductOptions.ProductOptionsKind, PosTerminalConfig)

    Private _kind As ProductOptionsKind
    Protected _currentProduct As PosTerminalConfig

    Public Enum ProductOptionsKind As Integer
        ProductOptionsKindNegativeTwo = -2
        ProductOptionsKindNegativeOne = -1
        ProductOptionsKindZero = 0
        ProductOptionsKindOne = 1
        ProductOptionsKindTwo = 2
        ProductOptionsKindThree = 3
    End Enum

    ''' <summary>
    ''' A result with no configuration: kind tells why.
    ''' </summary>
    Public Sub New(ByVal kind As ProductOptionsKind)
        ' _currentProduct stays Nothing here, so GetData on a status-only result returns Nothing,
        ' even when kind is ProductOptionsKindZero.
        _kind = kind
    End Sub

    ''' <summary>
    ''' The terminal's configuration, read (ProductOptionsKindZero).
    ''' </summary>
    Public Sub New(ByVal product As PosTerminalConfig)
        _kind = ProductOptionsKind.ProductOptionsKindZero
        _currentProduct = product
    End Sub

    Public Function GetStatus() As ProductOptionsKind Implements IResultSet(Of ProductOptionsKind, PosTerminalConfig).GetStatus
        Return _kind
    End Function

    Public Function GetMessage() As String Implements IResultSet(Of ProductOptionsKind, PosTerminalConfig).GetMessage
        ' The message is always "" and never the member name, so callers learn the cause only from
        ' GetStatus.
        Return ""
    End Function

    Public Function GetData() As PosTerminalConfig Implements IResultSet(Of ProductOptionsKind, PosTerminalConfig).GetData
        Return _currentProduct
    End Function
End Class
