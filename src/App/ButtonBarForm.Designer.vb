<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ButtonBarForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PrimaryButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SecondaryButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InfoLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
