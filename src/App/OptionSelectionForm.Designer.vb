<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionSelectionForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents OptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents FirstNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SecondNoFocusButton As CapaUtil.TellaNoBotonSinFoco

End Class
