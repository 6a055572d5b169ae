''' <summary>
''' Declares an empty public class that adds no fields, methods or behavior here.
''' </summary>
Public Class TerminalGroupsForm

End Class
