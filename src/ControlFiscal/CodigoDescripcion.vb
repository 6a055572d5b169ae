''' <summary>
''' Pairs a code with its description and joins them with a hyphen, so ("A", "B") gives "A-B".
''' </summary>
Public Class CodigoDescripcion
    Public Codigo As String
    Public Descripcion As String
    Public Sub New(ByVal Codigo As String, ByVal Descripcion As String)
        Me.Codigo = Codigo
        Me.Descripcion = Descripcion
    End Sub

    Public Function ToCodigoDescripcion() As String
        Return $"{Codigo}-{Descripcion}"
    End Function
End Class
