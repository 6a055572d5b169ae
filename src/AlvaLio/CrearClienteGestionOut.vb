''' <summary>
''' Serializable result of customer creation: sError text plus an integer customer code.
''' </summary>
<Serializable>
Public Class CrearClienteGestionOut
    Public Property sError As String
    Public Property CodigoClienteGestion As Integer
End Class
