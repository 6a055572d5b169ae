' Holds a list of strings that the constructor creates empty, so Items is not Nothing on a new
' instance.
Imports System.Collections.Generic

Public Class CarritoWebVentaAgrupacion

  Property Items As List(Of String)

  Public Sub New()
    Items = New List(Of String)
  End Sub

End Class
