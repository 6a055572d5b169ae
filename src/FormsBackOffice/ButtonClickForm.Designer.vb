<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ButtonClickForm
	Inherits System.Windows.Forms.Form

	'Requerido por el Diseñador de Windows Forms
	Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PrimaryClickButton = New CapaUtil.TellaNoBotonClick()
        Me.SecondaryClickButton = New CapaUtil.TellaNoBotonClick()
        Me.SuspendLayout()
        '
        'Me
        '
        Me.Controls.Add(Me.PrimaryClickButton)
        Me.Controls.Add(Me.SecondaryClickButton)
        '
        'PrimaryClickButton
        '
        Me.PrimaryClickButton.Location = New System.Drawing.Point(12, 12)
        Me.PrimaryClickButton.Name = "PrimaryClickButton"
        Me.PrimaryClickButton.Size = New System.Drawing.Size(100, 28)
        Me.PrimaryClickButton.TabIndex = 0
        Me.PrimaryClickButton.Text = "Aceptar"
        Me.PrimaryClickButton.Modo = CapaUtil.ModoControl.Aceptar
        '
        'SecondaryClickButton
        '
        Me.SecondaryClickButton.Location = New System.Drawing.Point(132, 12)
        Me.SecondaryClickButton.Name = "SecondaryClickButton"
        Me.SecondaryClickButton.Size = New System.Drawing.Size(100, 28)
        Me.SecondaryClickButton.TabIndex = 1
        Me.SecondaryClickButton.Text = "Cancelar"
        Me.SecondaryClickButton.Modo = CapaUtil.ModoControl.Cancelar
        '
        'ButtonClickForm
        '
        Me.ClientSize = New System.Drawing.Size(260, 70)
        Me.Name = "ButtonClickForm"
        Me.ResumeLayout(False)

    End Sub

	Friend WithEvents PrimaryClickButton As CapaUtil.TellaNoBotonClick
	Friend WithEvents SecondaryClickButton As CapaUtil.TellaNoBotonClick
End Class
