''' <summary>
''' Holds the outcome of a contract search: error text, the total match count across all pages and
''' one page of ProductosCombinadosItem rows.
''' </summary>
Public Class ProductosCombinadosObtenerContratos_ParamOut
    Public Property MensajeError As String
    Public Property NumeroTotalContratosBusqueda As Long
    Public Property ContratosPaginados As List(Of ProductosCombinadosItem)
    Public Sub New()
        ContratosPaginados = New List(Of ProductosCombinadosItem)
    End Sub

End Class
