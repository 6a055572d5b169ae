''' <summary>
''' Screen holding an event-handling table control and one printer format.
''' </summary>
Public Class LineDetailScreen
    Inherits Screen
    Private WithEvents _table As TableControl
    Private _format As PrinterConfig
End Class
