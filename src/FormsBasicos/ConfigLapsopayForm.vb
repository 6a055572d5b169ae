''' <summary>
''' Declares a public class that defines no fields, methods or events.
''' </summary>
Public Class ConfigLapsopayForm

End Class
