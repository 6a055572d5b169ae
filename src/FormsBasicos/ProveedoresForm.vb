''' <summary>
''' Declares the ProveedoresForm class with an empty body: no fields, methods or handlers.
''' </summary>
Public Class ProveedoresForm

End Class
