''' <summary>
''' Form class whose shown part keeps a private integer quantity field.
''' </summary>
Public Class QuantityDialogForm

	Private _quantity As Integer

End Class
