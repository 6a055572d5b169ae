' Declares two private integer fields and a public DataTable field that other code can assign.
Partial Class FormParametrosSeleccionPlanningReservas

    Private m_Entero1 As Integer
    Private m_Entero2 As Integer
    Public TablaDatos As DataTable

End Class
