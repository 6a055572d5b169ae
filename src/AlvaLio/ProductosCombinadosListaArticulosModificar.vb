''' <summary>
''' Wraps the list of Cod/Des entries to save in one object. The list starts empty, so callers can
''' Add at once.
''' </summary>
Public Class ProductosCombinadosListaArticulosModificar

    Private _ListaArticulos As List(Of ProductosCombinadosItemArticulosGuardarCambios) = New List(Of ProductosCombinadosItemArticulosGuardarCambios)
    Public Property ListaArticulos() As List(Of ProductosCombinadosItemArticulosGuardarCambios)
        Get
            Return _ListaArticulos
        End Get
        Set(ByVal value As List(Of ProductosCombinadosItemArticulosGuardarCambios))
            _ListaArticulos = value
        End Set
    End Property

End Class
