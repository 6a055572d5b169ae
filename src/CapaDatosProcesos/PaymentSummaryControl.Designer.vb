<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaymentSummaryControl
    Inherits System.Windows.Forms.UserControl

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SummaryPanel As System.Windows.Forms.Panel
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents CashLabel As System.Windows.Forms.Label
    Friend WithEvents CardLabel As System.Windows.Forms.Label
    Friend WithEvents VoucherLabel As System.Windows.Forms.Label
End Class
