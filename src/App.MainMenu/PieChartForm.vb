''' <summary>
''' The base class is declared in the designer part; another Inherits here would conflict.
''' </summary>
Partial Public Class PieChartForm

End Class
