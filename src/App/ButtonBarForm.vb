''' <summary>
''' Declares the public class ButtonBarForm, whose shown body adds no members.
''' </summary>
Public Class ButtonBarForm
End Class
