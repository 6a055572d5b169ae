' Declares a form derived from FormBaseVisualConPie that holds two private decimal values.
Imports CapaUtil

Public Class StockBreakdownForm
    Inherits FormBaseVisualConPie


#Region "Declaraciones"
    Private auxValue1 As Decimal
    Private auxValue2 As Decimal
#End Region

End Class
