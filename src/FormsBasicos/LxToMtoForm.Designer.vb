<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LxToMtoForm
    Inherits TouchKeyboardForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Lx7Box = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Lx3Box = New System.Windows.Forms.Label()
        Me.Cx4Box = New System.Windows.Forms.Label()
        Me.Cx2Box = New System.Windows.Forms.Label()
        Me.Cx1Box = New System.Windows.Forms.Label()
        Me.Lx1Box = New System.Windows.Forms.Label()
        Me.Cx3Box = New System.Windows.Forms.Label()
        Me.Lx4Format = New CapaUtil.TellaNoLabelFormat()
        Me.Lx2IniFormat = New CapaUtil.TellaNoLabelFormat()
        Me.Cx6Box = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Row2OldCaption = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Cx14Editor = New CapaUtil.TellaNoEditorTexto()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TipoLicEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Lx2Editor = New CapaUtil.TellaNoEditorTexto()
        Me.Lx6Box = New System.Windows.Forms.Label()
        Me.Row6Caption = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        CType(Me.Cx14Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.TipoLicEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lx2Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KeyboardPanel
        '
        Me.KeyboardPanel.Location = New System.Drawing.Point(0, 260)
        '
        'PanelPie
        '
        Me.PanelPie.Location = New System.Drawing.Point(0, 563)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Lx6Box)
        Me.PanelPpal.Controls.Add(Me.Row6Caption)
        Me.PanelPpal.Controls.Add(Me.Lx7Box)
        Me.PanelPpal.Controls.Add(Me.Label5)
        Me.PanelPpal.Controls.Add(Me.Label19)
        Me.PanelPpal.Controls.Add(Me.Label18)
        Me.PanelPpal.Controls.Add(Me.Label17)
        Me.PanelPpal.Controls.Add(Me.Label16)
        Me.PanelPpal.Controls.Add(Me.Label15)
        Me.PanelPpal.Controls.Add(Me.Lx3Box)
        Me.PanelPpal.Controls.Add(Me.Cx4Box)
        Me.PanelPpal.Controls.Add(Me.Cx2Box)
        Me.PanelPpal.Controls.Add(Me.Cx1Box)
        Me.PanelPpal.Controls.Add(Me.Lx1Box)
        Me.PanelPpal.Controls.Add(Me.Cx3Box)
        Me.PanelPpal.Controls.Add(Me.Lx4Format)
        Me.PanelPpal.Controls.Add(Me.Lx2IniFormat)
        Me.PanelPpal.Controls.Add(Me.Cx6Box)
        Me.PanelPpal.Controls.Add(Me.Label14)
        Me.PanelPpal.Controls.Add(Me.Row2OldCaption)
        Me.PanelPpal.Controls.Add(Me.Label11)
        Me.PanelPpal.Controls.Add(Me.Label2)
        Me.PanelPpal.Controls.Add(Me.Label1)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(857, 618)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label11, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Row2OldCaption, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label14, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx6Box, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx2IniFormat, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx4Format, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx3Box, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx1Box, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx1Box, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx2Box, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx4Box, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx3Box, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label15, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label16, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label17, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label18, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label19, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label5, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx7Box, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Row6Caption, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx6Box, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.KeyboardPanel, 0)
        '
        'Lx7Box
        '
        Me.Lx7Box.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Lx7Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx7Box.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lx7Box.Location = New System.Drawing.Point(300, 153)
        Me.Lx7Box.Name = "Lx7"
        Me.Lx7Box.Size = New System.Drawing.Size(446, 27)
        Me.Lx7Box.TabIndex = 186
        Me.Lx7Box.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx7Box.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(96, 157)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 19)
        Me.Label5.TabIndex = 187
        Me.Label5.Text = "xxx"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(614, 7)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(25, 14)
        Me.Label19.TabIndex = 183
        Me.Label19.Text = "xxx"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(474, 7)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(25, 14)
        Me.Label18.TabIndex = 182
        Me.Label18.Text = "xxx"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(441, 7)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(25, 14)
        Me.Label17.TabIndex = 181
        Me.Label17.Text = "xxx"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(392, 7)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 14)
        Me.Label16.TabIndex = 180
        Me.Label16.Text = "xxx"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(300, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 14)
        Me.Label15.TabIndex = 179
        Me.Label15.Text = "xxx"
        '
        'Lx3Box
        '
        Me.Lx3Box.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Lx3Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx3Box.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lx3Box.Location = New System.Drawing.Point(600, 86)
        Me.Lx3Box.Name = "Lx3"
        Me.Lx3Box.Size = New System.Drawing.Size(146, 27)
        Me.Lx3Box.TabIndex = 178
        Me.Lx3Box.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx3Box.UseMnemonic = False
        '
        'Cx4Box
        '
        Me.Cx4Box.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Cx4Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cx4Box.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Cx4Box.Location = New System.Drawing.Point(615, 23)
        Me.Cx4Box.Name = "Cx4"
        Me.Cx4Box.Size = New System.Drawing.Size(25, 27)
        Me.Cx4Box.TabIndex = 168
        Me.Cx4Box.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cx4Box.UseMnemonic = False
        '
        'Cx2Box
        '
        Me.Cx2Box.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Cx2Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cx2Box.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Cx2Box.Location = New System.Drawing.Point(441, 23)
        Me.Cx2Box.Name = "Cx2"
        Me.Cx2Box.Size = New System.Drawing.Size(25, 27)
        Me.Cx2Box.TabIndex = 166
        Me.Cx2Box.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cx2Box.UseMnemonic = False
        '
        'Cx1Box
        '
        Me.Cx1Box.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Cx1Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cx1Box.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Cx1Box.Location = New System.Drawing.Point(300, 23)
        Me.Cx1Box.Name = "Cx1"
        Me.Cx1Box.Size = New System.Drawing.Size(89, 27)
        Me.Cx1Box.TabIndex = 165
        Me.Cx1Box.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cx1Box.UseMnemonic = False
        '
        'Lx1Box
        '
        Me.Lx1Box.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Lx1Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx1Box.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lx1Box.Location = New System.Drawing.Point(392, 23)
        Me.Lx1Box.Name = "Lx1"
        Me.Lx1Box.Size = New System.Drawing.Size(46, 27)
        Me.Lx1Box.TabIndex = 177
        Me.Lx1Box.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx1Box.UseMnemonic = False
        '
        'Cx3Box
        '
        Me.Cx3Box.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Cx3Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cx3Box.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Cx3Box.Location = New System.Drawing.Point(473, 23)
        Me.Cx3Box.Name = "Cx3"
        Me.Cx3Box.Size = New System.Drawing.Size(103, 27)
        Me.Cx3Box.TabIndex = 167
        Me.Cx3Box.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cx3Box.UseMnemonic = False
        '
        'Lx4Format
        '
        Me.Lx4Format.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Lx4Format.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx4Format.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lx4Format.Location = New System.Drawing.Point(300, 121)
        Me.Lx4Format.Name = "Lx4"
        Me.Lx4Format.Size = New System.Drawing.Size(169, 27)
        Me.Lx4Format.TabIndex = 176
        Me.Lx4Format.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx4Format.Value = Nothing
        Me.Lx4Format.VerFechaLimite = New Date(0)
        '
        'Lx2IniFormat
        '
        Me.Lx2IniFormat.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Lx2IniFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx2IniFormat.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lx2IniFormat.Location = New System.Drawing.Point(300, 87)
        Me.Lx2IniFormat.Name = "Lx2_Ini"
        Me.Lx2IniFormat.Size = New System.Drawing.Size(169, 27)
        Me.Lx2IniFormat.TabIndex = 175
        Me.Lx2IniFormat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx2IniFormat.Value = Nothing
        Me.Lx2IniFormat.VerFechaLimite = New Date(0)
        '
        'Cx6Box
        '
        Me.Cx6Box.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Cx6Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cx6Box.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Cx6Box.Location = New System.Drawing.Point(300, 55)
        Me.Cx6Box.Name = "Cx6"
        Me.Cx6Box.Size = New System.Drawing.Size(446, 27)
        Me.Cx6Box.TabIndex = 169
        Me.Cx6Box.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cx6Box.UseMnemonic = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(504, 90)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(36, 19)
        Me.Label14.TabIndex = 174
        Me.Label14.Text = "xxx"
        '
        'Row2OldCaption
        '
        Me.Row2OldCaption.AutoSize = True
        Me.Row2OldCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Row2OldCaption.Location = New System.Drawing.Point(96, 90)
        Me.Row2OldCaption.Name = "Label13_Old"
        Me.Row2OldCaption.Size = New System.Drawing.Size(36, 19)
        Me.Row2OldCaption.TabIndex = 173
        Me.Row2OldCaption.Text = "xxx"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(96, 125)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 19)
        Me.Label11.TabIndex = 172
        Me.Label11.Text = "xxx"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(96, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 19)
        Me.Label2.TabIndex = 171
        Me.Label2.Text = "xxx"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(96, 27)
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
        Me.Cx14Editor.Location = New System.Drawing.Point(462, 18)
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
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.TipoLicEditor)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Lx2Editor)
        Me.Panel2.Controls.Add(Me.Cx14Editor)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Location = New System.Drawing.Point(23, 193)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(811, 65)
        Me.Panel2.TabIndex = 204
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(439, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 19)
        Me.Label6.TabIndex = 207
        Me.Label6.Text = "-"
        '
        'TipoLicEditor
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 12.0!
        Me.TipoLicEditor.Appearance = Appearance2
        Me.TipoLicEditor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TipoLicEditor.Location = New System.Drawing.Point(394, 18)
        Me.TipoLicEditor.MaxLength = 1
        Me.TipoLicEditor.Name = "TipoLic"
        Me.TipoLicEditor.Size = New System.Drawing.Size(33, 27)
        Me.TipoLicEditor.TabIndex = 206
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(373, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 19)
        Me.Label4.TabIndex = 205
        Me.Label4.Text = "-"
        '
        'Lx2Editor
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 12.0!
        Me.Lx2Editor.Appearance = Appearance3
        Me.Lx2Editor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Lx2Editor.Location = New System.Drawing.Point(275, 18)
        Me.Lx2Editor.MaxLength = 6
        Me.Lx2Editor.Name = "Lx2"
        Me.Lx2Editor.Size = New System.Drawing.Size(95, 27)
        Me.Lx2Editor.TabIndex = 204
        '
        'Lx6Box
        '
        Me.Lx6Box.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Lx6Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx6Box.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lx6Box.Location = New System.Drawing.Point(600, 119)
        Me.Lx6Box.Name = "Lx6"
        Me.Lx6Box.Size = New System.Drawing.Size(146, 27)
        Me.Lx6Box.TabIndex = 205
        Me.Lx6Box.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx6Box.UseMnemonic = False
        '
        'Row6Caption
        '
        Me.Row6Caption.AutoSize = True
        Me.Row6Caption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Row6Caption.Location = New System.Drawing.Point(504, 123)
        Me.Row6Caption.Name = "Label22b"
        Me.Row6Caption.Size = New System.Drawing.Size(36, 19)
        Me.Row6Caption.TabIndex = 204
        Me.Row6Caption.Text = "xxx"
        '
        'LxToMtoForm
        '
        Me.ClientSize = New System.Drawing.Size(857, 618)
        Me.Name = "FormLx_ConverToMto"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.Cx14Editor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.TipoLicEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lx2Editor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lx7Box As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Lx3Box As System.Windows.Forms.Label
    Friend WithEvents Cx4Box As System.Windows.Forms.Label
    Friend WithEvents Cx2Box As System.Windows.Forms.Label
    Friend WithEvents Cx1Box As System.Windows.Forms.Label
    Friend WithEvents Lx1Box As System.Windows.Forms.Label
    Friend WithEvents Cx3Box As System.Windows.Forms.Label
    Friend WithEvents Lx4Format As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Lx2IniFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Cx6Box As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Row2OldCaption As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Cx14Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Lx6Box As System.Windows.Forms.Label
    Friend WithEvents Row6Caption As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TipoLicEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Lx2Editor As CapaUtil.TellaNoEditorTexto
End Class
