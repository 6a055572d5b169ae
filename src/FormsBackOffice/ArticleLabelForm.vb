''' <summary>
''' A form inheriting CapaUtil.FormBaseVisual whose only addition is a private zClsFoco field.
''' </summary>
Public Class ArticleLabelForm
    Inherits CapaUtil.FormBaseVisual

    Dim wClsFoco As CapaUtil.zClsFoco
End Class
