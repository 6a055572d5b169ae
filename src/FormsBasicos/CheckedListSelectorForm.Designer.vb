<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CheckedListSelectorForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents OptionsList As System.Windows.Forms.CheckedListBox
    Friend WithEvents FocuslessButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SecondClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FocuslessSecondButton As CapaUtil.TellaNoBotonSinFoco
End Class
