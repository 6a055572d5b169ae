' Declares fields for this partial form: an object whose events the class can handle, two DateTime
' values and a string.
Imports CapaDatos.Gestion

Partial Public Class HistoricoBalanzasEmpaquetadoForm

    Private WithEvents Foco As CapaUtil.zClsFoco
    Private FechaDesde As DateTime
    Private FechaHasta As DateTime
    Private ValorTexto As String

End Class
