' A read-only result that maps each Decimal key to an Integer-to-String dictionary, with a
' two-value status whose zero is the unset default.
Partial Public Class MenuPriceTableSecondary
    Implements IResultSet(Of MenuPriceTableSecondary.MenuPriceTableSecondaryKind, Dictionary(Of Decimal, Dictionary(Of Integer, String)))

    Private ReadOnly _kind As MenuPriceTableSecondaryKind
    Private ReadOnly _prices As Dictionary(Of Decimal, Dictionary(Of Integer, String))

    Public Enum MenuPriceTableSecondaryKind As Integer
        MenuPriceTableSecondaryKindZero = 0
        MenuPriceTableSecondaryKindOne = 1
    End Enum
End Class
