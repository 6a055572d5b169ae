''' <summary>
''' Declares a public class whose body here defines no fields, methods or behavior.
''' </summary>
Public Class PuntosManualesForm

End Class
