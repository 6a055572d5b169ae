''' <summary>
''' Holds the outcome of an RMA list search: error text, the total match count and one page of
''' ProductosCombinadosListaRMAsItem rows.
''' </summary>
Public Class ProductosCombinadosObtenerListaRMAs_ParamOut
    Public Property MensajeError As String
    Public Property NumeroTotalRMAsBusqueda As Long
    Public Property RMAsPaginados As List(Of ProductosCombinadosListaRMAsItem)
    Public Sub New()
        RMAsPaginados = New List(Of ProductosCombinadosListaRMAsItem)
    End Sub

End Class
