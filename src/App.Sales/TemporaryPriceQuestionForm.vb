''' <summary>
''' Keeps one Boolean selection flag for each of five prices, rates and agreed prices, plus a
''' confirmation flag and four colors named selected, unselected, disabled and default.
''' </summary>
Public Class TemporaryPriceQuestionForm

#Region "Atributos"
    Dim price1Selected As Boolean
    Dim price2Selected As Boolean
    Dim price3Selected As Boolean
    Dim price4Selected As Boolean
    Dim price5Selected As Boolean
    Dim ratesSelected As Boolean
    Dim agreedPricesSelected As Boolean
    Dim confirmed As Boolean
    Dim selectedColor As Color
    Dim unselectedColor As Color
    Dim disabledColor As Color
    Dim defaultColor As Color

#End Region

End Class
