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

	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Me.HeaderPanel = New Panel()
		Me.TitleLabel = New Label()
		Me.ValueFormat = New TellaNoLabelFormat()
		Me.SubtitleLabel = New Label()
		Me.HeaderPanel.SuspendLayout()
		Me.SuspendLayout()
		'
		'HeaderPanel
		'
		Me.HeaderPanel.Controls.Add(Me.TitleLabel)
		Me.HeaderPanel.Controls.Add(Me.ValueFormat)
		Me.HeaderPanel.Dock = DockStyle.Top
		Me.HeaderPanel.Location = New System.Drawing.Point(0, 0)
		Me.HeaderPanel.Name = "HeaderPanel"
		Me.HeaderPanel.Size = New System.Drawing.Size(400, 90)
		Me.HeaderPanel.TabIndex = 0
		'
		'TitleLabel
		'
		Me.TitleLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
		Me.TitleLabel.Location = New System.Drawing.Point(12, 9)
		Me.TitleLabel.Name = "TitleLabel"
		Me.TitleLabel.Size = New System.Drawing.Size(376, 30)
		Me.TitleLabel.TabIndex = 0
		Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'ValueFormat
		'
		Me.ValueFormat.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
		Me.ValueFormat.Location = New System.Drawing.Point(12, 45)
		Me.ValueFormat.Name = "ValueFormat"
		Me.ValueFormat.Size = New System.Drawing.Size(376, 36)
		Me.ValueFormat.TabIndex = 1
		Me.ValueFormat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'SubtitleLabel
		'
		Me.SubtitleLabel.Dock = DockStyle.Fill
		Me.SubtitleLabel.Font = New System.Drawing.Font("Arial", 11.0!)
		Me.SubtitleLabel.Name = "SubtitleLabel"
		Me.SubtitleLabel.TabIndex = 1
		Me.SubtitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'StatusDisplayForm
		'
		Me.ClientSize = New System.Drawing.Size(400, 160)
		Me.Controls.Add(Me.SubtitleLabel)
		Me.Controls.Add(Me.HeaderPanel)
		Me.Name = "StatusDisplayForm"
		Me.StartPosition = FormStartPosition.CenterScreen
		Me.HeaderPanel.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub

End Class
