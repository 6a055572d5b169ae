''' <summary>
''' The base class is declared in the designer part; another Inherits here would conflict.
''' </summary>
Public Class PieChartForm

End Class
