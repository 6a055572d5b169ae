<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaymentActionForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PrimaryLabel As System.Windows.Forms.Label
    Friend WithEvents SecondaryLabel As System.Windows.Forms.Label
    Friend WithEvents PrimaryButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SecondaryButton As CapaUtil.TellaNoBotonSinFoco

End Class
