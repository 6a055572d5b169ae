<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class QuantityDialogForm
	Inherits System.Windows.Forms.Form

	Private components As System.ComponentModel.IContainer

	Friend WithEvents OkButton As Button
	Friend Shadows WithEvents CancelButton As Button
	Friend WithEvents QuantityUpDown As NumericUpDown
	Friend WithEvents QuantityLabel As Label

End Class
