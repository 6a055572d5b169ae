''' <summary>
''' How a screen shared by several jobs shows its controls.
''' </summary>
Public Class ComponentesVisuales

    ''' <summary>
    ''' The job a shared screen serves: Normal, or the budgets screen (Presupuestos), which keeps
    ''' its own layout.
    ''' </summary>
    Public Enum TipoVisibilidadControl
        Normal = 0
        Presupuestos = 1
    End Enum

End Class
