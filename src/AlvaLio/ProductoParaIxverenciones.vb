''' <summary>
''' Catalog product with a code, description and price. The constructor sets all three, and because
''' it has parameters the class has no parameterless constructor.
''' </summary>
Public Class ProductoParaIxverenciones

    Public Property Codigo As Integer = 0
    Public Property Descripcion As String = String.Empty
    Public Property Precio As Decimal = 0

    Public Sub New(codigo As Integer, descripcion As String, precio As Decimal)
        Me.Codigo = codigo
        Me.Descripcion = descripcion
        Me.Precio = precio

    End Sub

End Class
