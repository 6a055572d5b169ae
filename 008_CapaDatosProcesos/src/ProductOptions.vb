Partial Public Class ProductOptions
    Implements IResultSet(Of ProductOptions.ProductOptionsKind, PosTerminalConfig)

    ''' <summary>
    ''' Until assigned, _kind holds 0, which is ProductOptionsKindZero and not one of the negative
    ''' members.
    ''' </summary>
    Private _kind As ProductOptionsKind
    ''' <summary>
    ''' This field is Protected, so subclasses can read and replace the current PosTerminalConfig
    ''' directly.
    ''' </summary>
    Protected _currentProduct As PosTerminalConfig

    Public Enum ProductOptionsKind As Integer
        ProductOptionsKindNegativeTwo = -2
        ProductOptionsKindNegativeOne = -1
        ProductOptionsKindZero = 0
        ProductOptionsKindOne = 1
        ProductOptionsKindTwo = 2
        ProductOptionsKindThree = 3
    End Enum
End Class
