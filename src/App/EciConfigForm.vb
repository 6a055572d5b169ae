''' <summary>
''' Declares an empty public class that adds no members, state or behavior here.
''' </summary>
Public Class EciConfigForm

End Class
