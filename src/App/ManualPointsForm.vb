''' <summary>
''' Declares a public class that adds no fields, methods or events.
''' </summary>
Public Class ManualPointsForm

End Class
