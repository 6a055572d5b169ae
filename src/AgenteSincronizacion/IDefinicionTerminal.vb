''' <summary>
''' Plain data holder pairing a terminal code with its description.
''' </summary>
Public Class IDefinicionTerminal
    Public Property TerminalCodigo As Integer
    Public Property TerminalDescripcion As String

End Class
