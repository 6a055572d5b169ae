<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TemporaryUnlockForm
    Inherits TouchKeyboardForm

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.RightValueLabel1 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.RightValueLabel2 = New System.Windows.Forms.Label()
        Me.CodeBox2 = New System.Windows.Forms.Label()
        Me.CodeBox1 = New System.Windows.Forms.Label()
        Me.Value1Label = New System.Windows.Forms.Label()
        Me.CodeBox3 = New System.Windows.Forms.Label()
        Me.LowerExpiryLabel = New CapaUtil.TellaNoLabelFormat()
        Me.UpperExpiryLabel = New CapaUtil.TellaNoLabelFormat()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CodeTextEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        CType(Me.CodeTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KeyboardPanel
        '
        Me.KeyboardPanel.Location = New System.Drawing.Point(0, 193)
        '
        'PanelPie
        '
        Me.PanelPie.Location = New System.Drawing.Point(0, 496)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.CodeTextEditor)
        Me.PanelPpal.Controls.Add(Me.Label12)
        Me.PanelPpal.Controls.Add(Me.Label22)
        Me.PanelPpal.Controls.Add(Me.RightValueLabel1)
        Me.PanelPpal.Controls.Add(Me.Label18)
        Me.PanelPpal.Controls.Add(Me.Label17)
        Me.PanelPpal.Controls.Add(Me.Label16)
        Me.PanelPpal.Controls.Add(Me.Label15)
        Me.PanelPpal.Controls.Add(Me.RightValueLabel2)
        Me.PanelPpal.Controls.Add(Me.CodeBox2)
        Me.PanelPpal.Controls.Add(Me.CodeBox1)
        Me.PanelPpal.Controls.Add(Me.Value1Label)
        Me.PanelPpal.Controls.Add(Me.CodeBox3)
        Me.PanelPpal.Controls.Add(Me.LowerExpiryLabel)
        Me.PanelPpal.Controls.Add(Me.UpperExpiryLabel)
        Me.PanelPpal.Controls.Add(Me.DescriptionLabel)
        Me.PanelPpal.Controls.Add(Me.Label14)
        Me.PanelPpal.Controls.Add(Me.Label13)
        Me.PanelPpal.Controls.Add(Me.Label11)
        Me.PanelPpal.Controls.Add(Me.Label2)
        Me.PanelPpal.Controls.Add(Me.Label1)
        Me.PanelPpal.Size = New System.Drawing.Size(857, 551)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label11, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label13, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label14, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DescriptionLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.UpperExpiryLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LowerExpiryLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeBox3, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Value1Label, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeBox1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeBox2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.RightValueLabel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label15, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label16, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label17, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label18, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.RightValueLabel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label22, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label12, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeTextEditor, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.KeyboardPanel, 0)
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(506, 128)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(36, 19)
        Me.Label22.TabIndex = 183
        Me.Label22.Text = "xxx"
        '
        'RightValueLabel1
        '
        Me.RightValueLabel1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.RightValueLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RightValueLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightValueLabel1.Location = New System.Drawing.Point(604, 124)
        Me.RightValueLabel1.Name = "Lx6"
        Me.RightValueLabel1.Size = New System.Drawing.Size(146, 27)
        Me.RightValueLabel1.TabIndex = 182
        Me.RightValueLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RightValueLabel1.UseMnemonic = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(478, 10)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(25, 14)
        Me.Label18.TabIndex = 180
        Me.Label18.Text = "xxx"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(445, 10)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(25, 14)
        Me.Label17.TabIndex = 179
        Me.Label17.Text = "xxx"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(396, 10)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 14)
        Me.Label16.TabIndex = 178
        Me.Label16.Text = "xxx"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(304, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 14)
        Me.Label15.TabIndex = 177
        Me.Label15.Text = "xxx"
        '
        'RightValueLabel2
        '
        Me.RightValueLabel2.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.RightValueLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RightValueLabel2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RightValueLabel2.Location = New System.Drawing.Point(604, 89)
        Me.RightValueLabel2.Name = "Lx3"
        Me.RightValueLabel2.Size = New System.Drawing.Size(146, 27)
        Me.RightValueLabel2.TabIndex = 176
        Me.RightValueLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RightValueLabel2.UseMnemonic = False
        '
        'CodeBox2
        '
        Me.CodeBox2.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.CodeBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodeBox2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CodeBox2.Location = New System.Drawing.Point(445, 26)
        Me.CodeBox2.Name = "Cx2"
        Me.CodeBox2.Size = New System.Drawing.Size(25, 27)
        Me.CodeBox2.TabIndex = 164
        Me.CodeBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CodeBox2.UseMnemonic = False
        '
        'CodeBox1
        '
        Me.CodeBox1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.CodeBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodeBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CodeBox1.Location = New System.Drawing.Point(304, 26)
        Me.CodeBox1.Name = "Cx1"
        Me.CodeBox1.Size = New System.Drawing.Size(89, 27)
        Me.CodeBox1.TabIndex = 163
        Me.CodeBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CodeBox1.UseMnemonic = False
        '
        'Value1Label
        '
        Me.Value1Label.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Value1Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Value1Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Value1Label.Location = New System.Drawing.Point(396, 26)
        Me.Value1Label.Name = "Lx1"
        Me.Value1Label.Size = New System.Drawing.Size(46, 27)
        Me.Value1Label.TabIndex = 175
        Me.Value1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Value1Label.UseMnemonic = False
        '
        'CodeBox3
        '
        Me.CodeBox3.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.CodeBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodeBox3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CodeBox3.Location = New System.Drawing.Point(477, 26)
        Me.CodeBox3.Name = "Cx3"
        Me.CodeBox3.Size = New System.Drawing.Size(103, 27)
        Me.CodeBox3.TabIndex = 165
        Me.CodeBox3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CodeBox3.UseMnemonic = False
        '
        'LowerExpiryLabel
        '
        Me.LowerExpiryLabel.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.LowerExpiryLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LowerExpiryLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LowerExpiryLabel.Location = New System.Drawing.Point(304, 124)
        Me.LowerExpiryLabel.Name = "Lx4"
        Me.LowerExpiryLabel.Size = New System.Drawing.Size(169, 27)
        Me.LowerExpiryLabel.TabIndex = 174
        Me.LowerExpiryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LowerExpiryLabel.Value = Nothing
        Me.LowerExpiryLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'UpperExpiryLabel
        '
        Me.UpperExpiryLabel.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.UpperExpiryLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UpperExpiryLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.UpperExpiryLabel.Location = New System.Drawing.Point(304, 90)
        Me.UpperExpiryLabel.Name = "Lx2"
        Me.UpperExpiryLabel.Size = New System.Drawing.Size(169, 27)
        Me.UpperExpiryLabel.TabIndex = 173
        Me.UpperExpiryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpperExpiryLabel.Value = Nothing
        Me.UpperExpiryLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.DescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.DescriptionLabel.Location = New System.Drawing.Point(304, 58)
        Me.DescriptionLabel.Name = "Cx6"
        Me.DescriptionLabel.Size = New System.Drawing.Size(446, 27)
        Me.DescriptionLabel.TabIndex = 167
        Me.DescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DescriptionLabel.UseMnemonic = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(508, 93)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(36, 19)
        Me.Label14.TabIndex = 172
        Me.Label14.Text = "xxx"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(100, 93)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(36, 19)
        Me.Label13.TabIndex = 171
        Me.Label13.Text = "xxx"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(100, 128)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 19)
        Me.Label11.TabIndex = 170
        Me.Label11.Text = "xxx"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(100, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 19)
        Me.Label2.TabIndex = 169
        Me.Label2.Text = "xxx"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(100, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 19)
        Me.Label1.TabIndex = 168
        Me.Label1.Text = "xxx"
        '
        'CodeTextEditor
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 12.0!
        Me.CodeTextEditor.Appearance = Appearance1
        Me.CodeTextEditor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodeTextEditor.Location = New System.Drawing.Point(303, 158)
        Me.CodeTextEditor.MaxLength = 20
        Me.CodeTextEditor.Name = "Cx14"
        Me.CodeTextEditor.Size = New System.Drawing.Size(298, 27)
        Me.CodeTextEditor.TabIndex = 188
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(99, 162)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 19)
        Me.Label12.TabIndex = 189
        Me.Label12.Text = "xxx"
        '
        'TemporaryUnlockForm
        '
        Me.ClientSize = New System.Drawing.Size(857, 551)
        Me.Name = "FormLx_TempDesbloquear"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.CodeTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents RightValueLabel1 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents RightValueLabel2 As System.Windows.Forms.Label
    Friend WithEvents CodeBox2 As System.Windows.Forms.Label
    Friend WithEvents CodeBox1 As System.Windows.Forms.Label
    Friend WithEvents Value1Label As System.Windows.Forms.Label
    Friend WithEvents CodeBox3 As System.Windows.Forms.Label
    Friend WithEvents LowerExpiryLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents UpperExpiryLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CodeTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
