''' <summary>
''' Translation record held in public fields and keyed by a Guid.
''' </summary>
Public Class DatosTraduccion
    Public Codigo As Guid
    Public CodigoTraduccion As String
    Public CodigoIdioma As String
    Public Traduccion As String
End Class
