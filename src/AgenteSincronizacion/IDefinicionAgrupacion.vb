''' <summary>
''' Plain data holder for a grouping: code, description, template terminal, and start and end
''' numbering values.
''' </summary>
Public Class IDefinicionAgrupacion
    Public Property AgrupacionCodigo As Integer
    Public Property AgrupacionDescripcion As String
    Public Property TerminalPlantilla As Integer
    Public Property TerminalNumeracionIni As Integer
    Public Property TerminalNumeracionFin As Integer
End Class
