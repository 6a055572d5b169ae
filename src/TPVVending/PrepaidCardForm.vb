''' <summary>
''' Declares a public class with no members in this declaration.
''' </summary>
Public Class PrepaidCardForm

End Class
