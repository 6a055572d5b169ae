''' <summary>
''' Holds the outcome of a paged article search: error text, the total match count and one page of
''' items.
''' </summary>
Public Class ProductosCombinadosListaArticulosModificar_ParamOut
    Public Property MensajeError As String
    Public Property NumeroTotalArticulosBusqueda As Long
    Public Property ArticulosPaginados As List(Of ProductosCombinadosItemArticulosModificar)
    Public Sub New()
        ' The page list is created here, so a new instance starts with an empty list rather than
        ' Nothing.
        ArticulosPaginados = New List(Of ProductosCombinadosItemArticulosModificar)
    End Sub
End Class
