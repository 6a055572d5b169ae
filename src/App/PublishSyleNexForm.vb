''' <summary>
''' Form built on CapaUtil.FormBaseVisual, keeping an integer field and a CapaUtil.zClsFoco field
''' declared WithEvents.
''' </summary>
Public Class PublishSyleNexForm
    Inherits CapaUtil.FormBaseVisual

    Private Tipo As Integer
    Private WithEvents Foco As CapaUtil.zClsFoco

End Class
