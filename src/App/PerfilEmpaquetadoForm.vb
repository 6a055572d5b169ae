' Declares a form class that keeps one private DataTable field.
Imports CapaDatos.DsPerfilDeEmpaquetado
Imports CapaDatos.DatosTablasBasicas
Imports CapaUtil.Utilidades

Public Class PerfilEmpaquetadoForm

    Private TablaDatos As DataTable

End Class
