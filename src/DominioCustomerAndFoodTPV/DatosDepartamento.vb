' Holds one department as a tree node whose sub-departments nest recursively.
Imports System.Collections.Generic

Public Class DatosDepartamento
    Public Codigo As Decimal
    Public Nombre As String
    Public SubDepartamentos As IEnumerable(Of DatosDepartamento) = New List(Of DatosDepartamento)
    Public RutaImagen As String
End Class
