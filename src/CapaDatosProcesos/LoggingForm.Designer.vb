Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class LoggingForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents StatusPanel As System.Windows.Forms.Panel
    Friend WithEvents InfoLabel As Infragistics.Win.Misc.UltraLabel
End Class
