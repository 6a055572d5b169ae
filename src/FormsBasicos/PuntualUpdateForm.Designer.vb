<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PuntualUpdateForm
    Inherits TouchKeyboardForm

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.Lx7Display = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Lx3Display = New System.Windows.Forms.Label
        Me.Cx4Display = New System.Windows.Forms.Label
        Me.Cx2Display = New System.Windows.Forms.Label
        Me.Cx1Display = New System.Windows.Forms.Label
        Me.Lx1Display = New System.Windows.Forms.Label
        Me.Cx3Display = New System.Windows.Forms.Label
        Me.Lx4DateLabel = New CapaUtil.TellaNoLabelFormat
        Me.Lx2DateLabel = New CapaUtil.TellaNoLabelFormat
        Me.Cx6Display = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13Old = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Cx14Editor = New CapaUtil.TellaNoEditorTexto
        Me.Label12 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Lx3bEditor = New CapaUtil.TellaNoEditorTexto
        Me.Lx6Display = New System.Windows.Forms.Label
        Me.Label22bCaption = New System.Windows.Forms.Label
        Me.PanelPpal.SuspendLayout()
        CType(Me.Cx14Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.Lx3bEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KeyboardPanel
        '
        Me.KeyboardPanel.Location = New System.Drawing.Point(0, 261)
        '
        'PanelPie
        '
        Me.PanelPie.Location = New System.Drawing.Point(0, 564)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Lx6Display)
        Me.PanelPpal.Controls.Add(Me.Label22bCaption)
        Me.PanelPpal.Controls.Add(Me.Lx7Display)
        Me.PanelPpal.Controls.Add(Me.Label5)
        Me.PanelPpal.Controls.Add(Me.Label19)
        Me.PanelPpal.Controls.Add(Me.Label18)
        Me.PanelPpal.Controls.Add(Me.Label17)
        Me.PanelPpal.Controls.Add(Me.Label16)
        Me.PanelPpal.Controls.Add(Me.Label15)
        Me.PanelPpal.Controls.Add(Me.Lx3Display)
        Me.PanelPpal.Controls.Add(Me.Cx4Display)
        Me.PanelPpal.Controls.Add(Me.Cx2Display)
        Me.PanelPpal.Controls.Add(Me.Cx1Display)
        Me.PanelPpal.Controls.Add(Me.Lx1Display)
        Me.PanelPpal.Controls.Add(Me.Cx3Display)
        Me.PanelPpal.Controls.Add(Me.Lx4DateLabel)
        Me.PanelPpal.Controls.Add(Me.Lx2DateLabel)
        Me.PanelPpal.Controls.Add(Me.Cx6Display)
        Me.PanelPpal.Controls.Add(Me.Label14)
        Me.PanelPpal.Controls.Add(Me.Label13Old)
        Me.PanelPpal.Controls.Add(Me.Label11)
        Me.PanelPpal.Controls.Add(Me.Label2)
        Me.PanelPpal.Controls.Add(Me.Label1)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(857, 619)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label11, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label13Old, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label14, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx6Display, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx2DateLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx4DateLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx3Display, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx1Display, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx1Display, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx2Display, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx4Display, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx3Display, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label15, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label16, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label17, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label18, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label19, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label5, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx7Display, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label22bCaption, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx6Display, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.KeyboardPanel, 0)
        '
        'Lx7Display
        '
        Me.Lx7Display.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lx7Display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx7Display.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lx7Display.Location = New System.Drawing.Point(300, 154)
        Me.Lx7Display.Name = "Lx7"
        Me.Lx7Display.Size = New System.Drawing.Size(446, 27)
        Me.Lx7Display.TabIndex = 186
        Me.Lx7Display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx7Display.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(96, 158)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 19)
        Me.Label5.TabIndex = 187
        Me.Label5.Text = "xxx"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(614, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(25, 14)
        Me.Label19.TabIndex = 183
        Me.Label19.Text = "xxx"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(474, 8)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(25, 14)
        Me.Label18.TabIndex = 182
        Me.Label18.Text = "xxx"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(441, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(25, 14)
        Me.Label17.TabIndex = 181
        Me.Label17.Text = "xxx"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(392, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 14)
        Me.Label16.TabIndex = 180
        Me.Label16.Text = "xxx"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(300, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 14)
        Me.Label15.TabIndex = 179
        Me.Label15.Text = "xxx"
        '
        'Lx3Display
        '
        Me.Lx3Display.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lx3Display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx3Display.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lx3Display.Location = New System.Drawing.Point(600, 87)
        Me.Lx3Display.Name = "Lx3"
        Me.Lx3Display.Size = New System.Drawing.Size(146, 27)
        Me.Lx3Display.TabIndex = 178
        Me.Lx3Display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx3Display.UseMnemonic = False
        '
        'Cx4Display
        '
        Me.Cx4Display.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Cx4Display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cx4Display.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Cx4Display.Location = New System.Drawing.Point(615, 24)
        Me.Cx4Display.Name = "Cx4"
        Me.Cx4Display.Size = New System.Drawing.Size(25, 27)
        Me.Cx4Display.TabIndex = 168
        Me.Cx4Display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cx4Display.UseMnemonic = False
        '
        'Cx2Display
        '
        Me.Cx2Display.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Cx2Display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cx2Display.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Cx2Display.Location = New System.Drawing.Point(441, 24)
        Me.Cx2Display.Name = "Cx2"
        Me.Cx2Display.Size = New System.Drawing.Size(25, 27)
        Me.Cx2Display.TabIndex = 166
        Me.Cx2Display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cx2Display.UseMnemonic = False
        '
        'Cx1Display
        '
        Me.Cx1Display.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Cx1Display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cx1Display.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Cx1Display.Location = New System.Drawing.Point(300, 24)
        Me.Cx1Display.Name = "Cx1"
        Me.Cx1Display.Size = New System.Drawing.Size(89, 27)
        Me.Cx1Display.TabIndex = 165
        Me.Cx1Display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cx1Display.UseMnemonic = False
        '
        'Lx1Display
        '
        Me.Lx1Display.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lx1Display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx1Display.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lx1Display.Location = New System.Drawing.Point(392, 24)
        Me.Lx1Display.Name = "Lx1"
        Me.Lx1Display.Size = New System.Drawing.Size(46, 27)
        Me.Lx1Display.TabIndex = 177
        Me.Lx1Display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx1Display.UseMnemonic = False
        '
        'Cx3Display
        '
        Me.Cx3Display.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Cx3Display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cx3Display.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Cx3Display.Location = New System.Drawing.Point(473, 24)
        Me.Cx3Display.Name = "Cx3"
        Me.Cx3Display.Size = New System.Drawing.Size(103, 27)
        Me.Cx3Display.TabIndex = 167
        Me.Cx3Display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cx3Display.UseMnemonic = False
        '
        'Lx4DateLabel
        '
        Me.Lx4DateLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lx4DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx4DateLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lx4DateLabel.Location = New System.Drawing.Point(300, 122)
        Me.Lx4DateLabel.Name = "Lx4"
        Me.Lx4DateLabel.Size = New System.Drawing.Size(169, 27)
        Me.Lx4DateLabel.TabIndex = 176
        Me.Lx4DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx4DateLabel.Value = Nothing
        Me.Lx4DateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Lx2DateLabel
        '
        Me.Lx2DateLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lx2DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx2DateLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lx2DateLabel.Location = New System.Drawing.Point(300, 88)
        Me.Lx2DateLabel.Name = "Lx2"
        Me.Lx2DateLabel.Size = New System.Drawing.Size(169, 27)
        Me.Lx2DateLabel.TabIndex = 175
        Me.Lx2DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx2DateLabel.Value = Nothing
        Me.Lx2DateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Cx6Display
        '
        Me.Cx6Display.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Cx6Display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cx6Display.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Cx6Display.Location = New System.Drawing.Point(300, 56)
        Me.Cx6Display.Name = "Cx6"
        Me.Cx6Display.Size = New System.Drawing.Size(446, 27)
        Me.Cx6Display.TabIndex = 169
        Me.Cx6Display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cx6Display.UseMnemonic = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(504, 91)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(36, 19)
        Me.Label14.TabIndex = 174
        Me.Label14.Text = "xxx"
        '
        'Label13Old
        '
        Me.Label13Old.AutoSize = True
        Me.Label13Old.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13Old.Location = New System.Drawing.Point(96, 91)
        Me.Label13Old.Name = "Label13_Old"
        Me.Label13Old.Size = New System.Drawing.Size(36, 19)
        Me.Label13Old.TabIndex = 173
        Me.Label13Old.Text = "xxx"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(96, 126)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 19)
        Me.Label11.TabIndex = 172
        Me.Label11.Text = "xxx"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(96, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 19)
        Me.Label2.TabIndex = 171
        Me.Label2.Text = "xxx"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(96, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 19)
        Me.Label1.TabIndex = 170
        Me.Label1.Text = "xxx"
        '
        'Cx14Editor
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 12.0!
        Me.Cx14Editor.Appearance = Appearance1
        Me.Cx14Editor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Cx14Editor.Location = New System.Drawing.Point(391, 18)
        Me.Cx14Editor.MaxLength = 20
        Me.Cx14Editor.Name = "Cx14"
        Me.Cx14Editor.Size = New System.Drawing.Size(293, 27)
        Me.Cx14Editor.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(73, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 19)
        Me.Label12.TabIndex = 200
        Me.Label12.Text = "xxx"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightGray
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Lx3bEditor)
        Me.Panel2.Controls.Add(Me.Cx14Editor)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Location = New System.Drawing.Point(23, 194)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(811, 65)
        Me.Panel2.TabIndex = 204
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(373, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 19)
        Me.Label4.TabIndex = 206
        Me.Label4.Text = "-"
        '
        'Lx3bEditor
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 12.0!
        Me.Lx3bEditor.Appearance = Appearance2
        Me.Lx3bEditor.Location = New System.Drawing.Point(275, 18)
        Me.Lx3bEditor.MaxLength = 4
        Me.Lx3bEditor.Name = "Lx3b"
        Me.Lx3bEditor.Size = New System.Drawing.Size(95, 27)
        Me.Lx3bEditor.TabIndex = 204
        '
        'Lx6Display
        '
        Me.Lx6Display.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lx6Display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx6Display.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lx6Display.Location = New System.Drawing.Point(600, 120)
        Me.Lx6Display.Name = "Lx6"
        Me.Lx6Display.Size = New System.Drawing.Size(146, 27)
        Me.Lx6Display.TabIndex = 205
        Me.Lx6Display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx6Display.UseMnemonic = False
        '
        'Label22bCaption
        '
        Me.Label22bCaption.AutoSize = True
        Me.Label22bCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22bCaption.Location = New System.Drawing.Point(504, 124)
        Me.Label22bCaption.Name = "Label22b"
        Me.Label22bCaption.Size = New System.Drawing.Size(36, 19)
        Me.Label22bCaption.TabIndex = 204
        Me.Label22bCaption.Text = "xxx"
        '
        'FormLx_ActualizacionPuntual
        '
        Me.ClientSize = New System.Drawing.Size(857, 619)
        Me.Name = "FormLx_ActualizacionPuntual"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.Cx14Editor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Lx3bEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lx7Display As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Lx3Display As System.Windows.Forms.Label
    Friend WithEvents Cx4Display As System.Windows.Forms.Label
    Friend WithEvents Cx2Display As System.Windows.Forms.Label
    Friend WithEvents Cx1Display As System.Windows.Forms.Label
    Friend WithEvents Lx1Display As System.Windows.Forms.Label
    Friend WithEvents Cx3Display As System.Windows.Forms.Label
    Friend WithEvents Lx4DateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Lx2DateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Cx6Display As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13Old As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Cx14Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Lx6Display As System.Windows.Forms.Label
    Friend WithEvents Label22bCaption As System.Windows.Forms.Label
    Friend WithEvents Lx3bEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
