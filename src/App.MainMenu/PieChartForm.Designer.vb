Partial Class PieChartForm
    Inherits CapaUtil.FormBaseVisualConPie

    Friend WithEvents FirstButton As CapaRecursos.BotonNaranja
    Friend WithEvents SecondButton As CapaRecursos.BotonNaranja
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
End Class
