' Extends CapaUtil.FormBaseVisual with private form state: an untyped object, a Boolean flag, a
' DataTable, an integer and a string.
Partial Public Class ClientSearchForm
    Inherits CapaUtil.FormBaseVisual

    Private dtCli As Object
    Private lClientesCargados As Boolean
    Private tablaClientes As DataTable

    Private pagina As Integer
    Private textoBuscar As String
End Class
