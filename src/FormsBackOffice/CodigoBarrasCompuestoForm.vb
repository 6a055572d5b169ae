''' <summary>
''' Declares the public class, adding no members or behavior in this file.
''' </summary>
Public Class CodigoBarrasCompuestoForm
End Class
