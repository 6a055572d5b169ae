' Shaped like MenuPrintLayout but carrying a LayoutTemplate, with a status from 0 to 4; its fields
' are ReadOnly, fixed at construction.
Partial Public Class MenuPrintLayoutAlt
    Implements IResultSet(Of MenuPrintLayoutAlt.MenuPrintLayoutAltKind, LayoutTemplate)

    Private ReadOnly _kind As MenuPrintLayoutAltKind
    Private ReadOnly _layoutName As String
    Private ReadOnly _template As LayoutTemplate

    Public Enum MenuPrintLayoutAltKind As Integer
        MenuPrintLayoutAltKindZero = 0
        MenuPrintLayoutAltKindOne = 1
        MenuPrintLayoutAltKindTwo = 2
        MenuPrintLayoutAltKindThree = 3
        MenuPrintLayoutAltKindFour = 4
    End Enum
End Class
