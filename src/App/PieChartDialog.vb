''' <summary>
''' Declares a public class whose body here defines no members.
''' </summary>
Public Class PieChartDialog

End Class
