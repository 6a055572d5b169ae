Imports System.Windows.Forms
Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class StatusDisplayForm
	Inherits FormBaseVisual

	Private components As System.ComponentModel.IContainer

	Friend WithEvents HeaderPanel As Panel
	Friend WithEvents TitleLabel As Label
	Friend WithEvents ValueFormat As TellaNoLabelFormat
	Friend WithEvents SubtitleLabel As Label

End Class
