''' <summary>
''' The about box's base form, which the preview screen extends; no member of it is used, so it is a
''' plain form.
''' </summary>
Public Class AboutForm
    Inherits System.Windows.Forms.Form

End Class
