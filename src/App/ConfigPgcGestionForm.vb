''' <summary>
''' Declares a public class with an empty body, containing no fields, methods or state.
''' </summary>
Public Class ConfigPgcGestionForm

End Class
