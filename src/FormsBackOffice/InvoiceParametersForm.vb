''' <summary>
''' Derives from CapaUtil.FormBaseVisualConPie and holds two private fields: a Boolean and a
''' CapaUtil.zClsFoco.
''' </summary>
Public Class InvoiceParametersForm

    Inherits CapaUtil.FormBaseVisualConPie
    Private FPas As Boolean
    Private foco As CapaUtil.zClsFoco

End Class
