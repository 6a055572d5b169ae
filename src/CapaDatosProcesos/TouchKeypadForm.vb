''' <summary>
''' Holds a confirmation flag and an entered decimal value for a keypad.
''' </summary>
Public Class TouchKeypadForm

    Private _confirmed As Boolean
    Private _enteredValue As Decimal

End Class
