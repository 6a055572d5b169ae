''' <summary>
''' Defines a form that adds no members here beyond what CapaUtil.FormBaseVisualConPie provides.
''' </summary>
Public Class RemoteConnectionsForm
    Inherits CapaUtil.FormBaseVisualConPie

End Class
