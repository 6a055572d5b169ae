<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PieChartForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FirstButton As CapaRecursos.BotonNaranja
    Friend WithEvents SecondButton As CapaRecursos.BotonNaranja
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
End Class
