''' <summary>
''' Declares a public class that adds no members, fields or behaviour of its own.
''' </summary>
Public Class ComuConfigTermForm

End Class
