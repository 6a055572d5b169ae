''' <summary>
''' Declares a public class; this declaration adds no members or behavior of its own.
''' </summary>
Public Class AnularForm

End Class
