''' <summary>
''' Declares a class whose body holds no fields, members or event handlers.
''' </summary>
Public Class StockCheckLabelForm

End Class
