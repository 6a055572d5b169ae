''' <summary>
''' Names its settings file ConfigCapturadorHost.bdp and keeps a path string.
''' </summary>
Public Class ConfigCapturadorHost
  Private Const FicheroConfig As String = "ConfigCapturadorHost.bdp"
  Private _ruta As String
End Class
