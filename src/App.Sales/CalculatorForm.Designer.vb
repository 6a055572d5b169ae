<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CalculatorForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OrangeButton As CapaRecursos.BotonNaranja

End Class
