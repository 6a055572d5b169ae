' Declares a FormBaseVisualConPie form that also implements ILog, keeping a listening flag, an
' integer time and a delegate for string messages.
Imports CapaUtil

Public Class TrayForm
    Inherits FormBaseVisualConPie
    Implements ILog

    Private _escuchando As Boolean
    Private _time As Integer

    Private Delegate Sub LogMessageHandler(ByVal S As String)

End Class
