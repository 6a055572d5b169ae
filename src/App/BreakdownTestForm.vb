''' <summary>
''' Declares a public class whose body adds no members, state or behavior.
''' </summary>
Public Class BreakdownTestForm

End Class
