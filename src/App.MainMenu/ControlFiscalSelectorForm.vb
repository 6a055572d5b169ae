''' <summary>
''' Keeps a private list of RadioButton controls as state for this form.
''' </summary>
Public Class ControlFiscalSelectorForm

    Private botones As List(Of RadioButton)
End Class
