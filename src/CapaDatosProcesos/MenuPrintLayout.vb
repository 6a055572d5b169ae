' A read-only result pairing a layout name with its LayoutData and a status from 0 to 5; ReadOnly
' fields can only be set during construction.
Partial Public Class MenuPrintLayout
    Implements IResultSet(Of MenuPrintLayout.MenuPrintLayoutKind, LayoutData)

    Private ReadOnly _kind As MenuPrintLayoutKind
    Private ReadOnly _layoutName As String
    Private ReadOnly _layout As LayoutData

    Public Enum MenuPrintLayoutKind As Integer
        MenuPrintLayoutKindZero = 0
        MenuPrintLayoutKindOne = 1
        MenuPrintLayoutKindTwo = 2
        MenuPrintLayoutKindThree = 3
        MenuPrintLayoutKindFour = 4
        MenuPrintLayoutKindFive = 5
    End Enum
End Class
