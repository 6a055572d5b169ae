' Pairs a private IPEndPoint destination with a private name.
Imports System.Net

Public Class CapturadorCliente
  Private _destino As System.Net.IPEndPoint
  Private _nombre As String
End Class
