''' <summary>
''' Form deriving from CapaUtil.FormBaseVisual that adds only one private zClsFoco field.
''' </summary>
Public Class LabelByDeliveryNoteForm
    Inherits CapaUtil.FormBaseVisual

    Private miFoco As CapaUtil.zClsFoco

End Class
