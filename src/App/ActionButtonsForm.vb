''' <summary>
''' Declares a class with no members, so it defines no behavior here.
''' </summary>
Public Class ActionButtonsForm

End Class
