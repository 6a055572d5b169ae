' Adds private fields to CardRecordingForm; declaring Auto and Grab WithEvents lets methods handle
' their events.
Imports CapaUtil
Imports Perifericos

Partial Public Class CardRecordingForm
    Private Tipo As Integer
    Private WithEvents Auto As zClsFoco
    Private WithEvents Grab As HAL_Grabadoras
    Private Llave As String

End Class
