''' <summary>
''' Declares the public VivawalletConfigForm class, whose body adds no fields, methods or events.
''' </summary>
Public Class VivawalletConfigForm

End Class
