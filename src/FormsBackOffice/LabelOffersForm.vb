''' <summary>
''' Adds nothing to the inherited CapaUtil.FormBaseVisual except one zClsFoco instance, created with
''' each form.
''' </summary>
Public Class LabelOffersForm
    Inherits CapaUtil.FormBaseVisual

    Dim zClsFoco As New CapaUtil.zClsFoco

End Class
