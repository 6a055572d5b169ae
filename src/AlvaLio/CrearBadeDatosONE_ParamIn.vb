' Serializable parameter set holding a distributor code, a description, an integer list and a
' database code. ListaConnectors starts as Nothing, so it must be assigned before anything is
' added to it.
Imports System
Imports System.Collections.Generic

<Serializable()>
Public Class CrearBadeDatosONE_ParamIn

  Public Property CodigoDistribuidor As Integer
  Public Property Descripcion As String
  Public Property ListaConnectors As List(Of Integer)
  Public Property CodigoBD As Integer

End Class
