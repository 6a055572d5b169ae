<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StockCheckLabelForm
    Inherits System.Windows.Forms.Form
    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CloseButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FormatLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As Panel
End Class
