' Form built on FormBaseVisual that keeps an integer type plus event-raising focus and recorder
' references.
Imports CapaUtil
Imports FormsBasicos
Imports CapaDatos
Imports CapaRecursos
Imports Perifericos

Public Class CardRecordingForm2
    Inherits CapaUtil.FormBaseVisual

    Private Tipo As Integer
    ''' <summary>
    ''' WithEvents lets this form's methods bind to its events through Handles clauses.
    ''' </summary>
    Private WithEvents FocusControl As zClsFoco
    'Creamos una referencia al periferico.
    Private WithEvents Recorder As HAL_Grabadoras

End Class
