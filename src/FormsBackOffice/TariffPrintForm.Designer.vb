<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TariffPrintForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.InfoLabel = New System.Windows.Forms.Label()
        Me.SelectionCombo = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FromNumberEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToNumberEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.CodeEditor = New CapaUtil.TellaNoEditorCodigo()
        Me.AcceptButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.PrintSetup = New System.Windows.Forms.PrintDialog()
        Me.SuspendLayout()
        '
        'Me
        '
        Me.Controls.Add(Me.InfoLabel)
        Me.Controls.Add(Me.SelectionCombo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.FromNumberEditor)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ToNumberEditor)
        Me.Controls.Add(Me.CodeEditor)
        Me.Controls.Add(Me.AcceptButton)
        Me.Controls.Add(Me.CancelButton)
        '
        'InfoLabel
        '
        Me.InfoLabel.Location = New System.Drawing.Point(12, 12)
        Me.InfoLabel.Name = "InfoLabel"
        Me.InfoLabel.Size = New System.Drawing.Size(140, 18)
        Me.InfoLabel.TabIndex = 0
        Me.InfoLabel.Text = "Tarifa"
        '
        'SelectionCombo
        '
        Me.SelectionCombo.Location = New System.Drawing.Point(162, 40)
        Me.SelectionCombo.Name = "SelectionCombo"
        Me.SelectionCombo.Size = New System.Drawing.Size(220, 22)
        Me.SelectionCombo.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 18)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Desde"
        '
        'FromNumberEditor
        '
        Me.FromNumberEditor.Location = New System.Drawing.Point(162, 68)
        Me.FromNumberEditor.Name = "FromNumberEditor"
        Me.FromNumberEditor.Size = New System.Drawing.Size(100, 22)
        Me.FromNumberEditor.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 99)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 18)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Hasta"
        '
        'ToNumberEditor
        '
        Me.ToNumberEditor.Location = New System.Drawing.Point(162, 96)
        Me.ToNumberEditor.Name = "ToNumberEditor"
        Me.ToNumberEditor.Size = New System.Drawing.Size(100, 22)
        Me.ToNumberEditor.TabIndex = 5
        '
        'CodeEditor
        '
        Me.CodeEditor.Location = New System.Drawing.Point(162, 124)
        Me.CodeEditor.Name = "CodeEditor"
        Me.CodeEditor.Size = New System.Drawing.Size(220, 22)
        Me.CodeEditor.TabIndex = 6
        '
        'AcceptButton
        '
        Me.AcceptButton.Location = New System.Drawing.Point(12, 152)
        Me.AcceptButton.Name = "AcceptButton"
        Me.AcceptButton.Size = New System.Drawing.Size(100, 26)
        Me.AcceptButton.TabIndex = 7
        Me.AcceptButton.Text = "Aceptar"
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(12, 180)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(100, 26)
        Me.CancelButton.TabIndex = 8
        Me.CancelButton.Text = "Cancelar"
        '
        'TariffPrintForm
        '
        Me.ClientSize = New System.Drawing.Size(420, 230)
        Me.Name = "TariffPrintForm"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SelectionCombo As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents PrintSetup As System.Windows.Forms.PrintDialog
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
    Friend WithEvents AcceptButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents FromNumberEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToNumberEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodeEditor As CapaUtil.TellaNoEditorCodigo
End Class
