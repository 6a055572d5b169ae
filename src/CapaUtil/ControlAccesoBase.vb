''' <summary>
''' Abstract base that keeps a read-only value of type T, set once by the constructor, for
''' subclasses implementing AccesoConcedido.
''' </summary>
Public MustInherit Class ControlAccesoBase(Of T)
    Implements IControlAcceso

    Protected ReadOnly mPermiso As T

    Public MustOverride Function AccesoConcedido() As Boolean Implements IControlAcceso.AccesoConcedido

    Public Sub New(ByVal permiso As T)
        mPermiso = permiso
    End Sub

End Class
