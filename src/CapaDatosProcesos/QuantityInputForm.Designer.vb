<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QuantityInputForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ConfirmButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DismissButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents QuantityInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents QuantityLabel As System.Windows.Forms.Label
End Class
