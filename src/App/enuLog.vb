''' <summary>
''' The kind of a line of a screen's progress log (ReceiveDataForm.ActualizarLog): the start of a
''' process, a step, a plain note or an error.
''' </summary>
Public Enum enuLog
    INICIO
    EJECUCION
    INFO
    [ERROR]
End Enum
