''' <summary>
''' Declares the public class BonosForm with an empty body and no members.
''' </summary>
Public Class BonosForm

End Class
