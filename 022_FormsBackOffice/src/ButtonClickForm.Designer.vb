<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ButtonClickForm
	Inherits System.Windows.Forms.Form

	'Requerido por el Diseñador de Windows Forms
	Private components As System.ComponentModel.IContainer

	Friend WithEvents PrimaryClickButton As CapaUtil.TellaNoBotonClick
	Friend WithEvents SecondaryClickButton As CapaUtil.TellaNoBotonClick
End Class
