''' <summary>
''' Declares a public class with no members, state or behavior here.
''' </summary>
Public Class StateManagementForm

End Class
