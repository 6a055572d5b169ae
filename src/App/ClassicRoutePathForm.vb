''' <summary>
''' Declares the form class; its body adds no fields, methods or event handlers.
''' </summary>
Public Class ClassicRoutePathForm

End Class
