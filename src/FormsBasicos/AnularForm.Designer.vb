<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AnularForm
    Inherits TouchKeyboardForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Lx6Value As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Lx3Value As System.Windows.Forms.Label
    Friend WithEvents Cx4Value As System.Windows.Forms.Label
    Friend WithEvents Cx2Value As System.Windows.Forms.Label
    Friend WithEvents Cx1Value As System.Windows.Forms.Label
    Friend WithEvents Lx1Value As System.Windows.Forms.Label
    Friend WithEvents Cx3Value As System.Windows.Forms.Label
    Friend WithEvents Lx4Format As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Lx2Format As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Cx6Value As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Lx7Value As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Lx8Format As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Lx9Format As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label6 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Lx6Value = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Lx3Value = New System.Windows.Forms.Label()
        Me.Cx4Value = New System.Windows.Forms.Label()
        Me.Cx2Value = New System.Windows.Forms.Label()
        Me.Cx1Value = New System.Windows.Forms.Label()
        Me.Lx1Value = New System.Windows.Forms.Label()
        Me.Cx3Value = New System.Windows.Forms.Label()
        Me.Lx4Format = New CapaUtil.TellaNoLabelFormat()
        Me.Lx2Format = New CapaUtil.TellaNoLabelFormat()
        Me.Cx6Value = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Lx7Value = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Lx8Format = New CapaUtil.TellaNoLabelFormat()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Lx9Format = New CapaUtil.TellaNoLabelFormat()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        Me.SuspendLayout()
        '
        'KeyboardPanel
        '
        Me.KeyboardPanel.Location = New System.Drawing.Point(0, 218)
        '
        'PanelPie
        '
        Me.PanelPie.Location = New System.Drawing.Point(0, 521)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Label6)
        Me.PanelPpal.Controls.Add(Me.Lx9Format)
        Me.PanelPpal.Controls.Add(Me.Lx8Format)
        Me.PanelPpal.Controls.Add(Me.Label4)
        Me.PanelPpal.Controls.Add(Me.Lx7Value)
        Me.PanelPpal.Controls.Add(Me.Label5)
        Me.PanelPpal.Controls.Add(Me.Label22)
        Me.PanelPpal.Controls.Add(Me.Lx6Value)
        Me.PanelPpal.Controls.Add(Me.Label19)
        Me.PanelPpal.Controls.Add(Me.Label18)
        Me.PanelPpal.Controls.Add(Me.Label17)
        Me.PanelPpal.Controls.Add(Me.Label16)
        Me.PanelPpal.Controls.Add(Me.Label15)
        Me.PanelPpal.Controls.Add(Me.Lx3Value)
        Me.PanelPpal.Controls.Add(Me.Cx4Value)
        Me.PanelPpal.Controls.Add(Me.Cx2Value)
        Me.PanelPpal.Controls.Add(Me.Cx1Value)
        Me.PanelPpal.Controls.Add(Me.Lx1Value)
        Me.PanelPpal.Controls.Add(Me.Cx3Value)
        Me.PanelPpal.Controls.Add(Me.Lx4Format)
        Me.PanelPpal.Controls.Add(Me.Lx2Format)
        Me.PanelPpal.Controls.Add(Me.Cx6Value)
        Me.PanelPpal.Controls.Add(Me.Label14)
        Me.PanelPpal.Controls.Add(Me.Label13)
        Me.PanelPpal.Controls.Add(Me.Label11)
        Me.PanelPpal.Controls.Add(Me.Label2)
        Me.PanelPpal.Controls.Add(Me.Label1)
        Me.PanelPpal.Size = New System.Drawing.Size(857, 576)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label11, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label13, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label14, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx6Value, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx2Format, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx4Format, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx3Value, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx1Value, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx1Value, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx2Value, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx4Value, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx3Value, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label15, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label16, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label17, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label18, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label19, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx6Value, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label22, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label5, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx7Value, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label4, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx8Format, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx9Format, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label6, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.KeyboardPanel, 0)
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(495, 129)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(36, 19)
        Me.Label22.TabIndex = 162
        Me.Label22.Text = "xxx"
        '
        'Lx6Value
        '
        Me.Lx6Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lx6Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx6Value.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lx6Value.Location = New System.Drawing.Point(591, 125)
        Me.Lx6Value.Name = "Lx6"
        Me.Lx6Value.Size = New System.Drawing.Size(146, 27)
        Me.Lx6Value.TabIndex = 161
        Me.Lx6Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx6Value.UseMnemonic = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(605, 12)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(25, 14)
        Me.Label19.TabIndex = 159
        Me.Label19.Text = "xxx"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(465, 12)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(25, 14)
        Me.Label18.TabIndex = 158
        Me.Label18.Text = "xxx"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(432, 12)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(25, 14)
        Me.Label17.TabIndex = 157
        Me.Label17.Text = "xxx"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(383, 12)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 14)
        Me.Label16.TabIndex = 156
        Me.Label16.Text = "xxx"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(291, 12)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 14)
        Me.Label15.TabIndex = 155
        Me.Label15.Text = "xxx"
        '
        'Lx3Value
        '
        Me.Lx3Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lx3Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx3Value.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lx3Value.Location = New System.Drawing.Point(591, 92)
        Me.Lx3Value.Name = "Lx3"
        Me.Lx3Value.Size = New System.Drawing.Size(146, 27)
        Me.Lx3Value.TabIndex = 154
        Me.Lx3Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx3Value.UseMnemonic = False
        '
        'Cx4Value
        '
        Me.Cx4Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Cx4Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cx4Value.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Cx4Value.Location = New System.Drawing.Point(606, 28)
        Me.Cx4Value.Name = "Cx4"
        Me.Cx4Value.Size = New System.Drawing.Size(25, 27)
        Me.Cx4Value.TabIndex = 127
        Me.Cx4Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cx4Value.UseMnemonic = False
        '
        'Cx2Value
        '
        Me.Cx2Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Cx2Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cx2Value.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Cx2Value.Location = New System.Drawing.Point(432, 28)
        Me.Cx2Value.Name = "Cx2"
        Me.Cx2Value.Size = New System.Drawing.Size(25, 27)
        Me.Cx2Value.TabIndex = 125
        Me.Cx2Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cx2Value.UseMnemonic = False
        '
        'Cx1Value
        '
        Me.Cx1Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Cx1Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cx1Value.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Cx1Value.Location = New System.Drawing.Point(291, 28)
        Me.Cx1Value.Name = "Cx1"
        Me.Cx1Value.Size = New System.Drawing.Size(89, 27)
        Me.Cx1Value.TabIndex = 124
        Me.Cx1Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cx1Value.UseMnemonic = False
        '
        'Lx1Value
        '
        Me.Lx1Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lx1Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx1Value.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lx1Value.Location = New System.Drawing.Point(383, 28)
        Me.Lx1Value.Name = "Lx1"
        Me.Lx1Value.Size = New System.Drawing.Size(46, 27)
        Me.Lx1Value.TabIndex = 153
        Me.Lx1Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx1Value.UseMnemonic = False
        '
        'Cx3Value
        '
        Me.Cx3Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Cx3Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cx3Value.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Cx3Value.Location = New System.Drawing.Point(464, 28)
        Me.Cx3Value.Name = "Cx3"
        Me.Cx3Value.Size = New System.Drawing.Size(103, 27)
        Me.Cx3Value.TabIndex = 126
        Me.Cx3Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cx3Value.UseMnemonic = False
        '
        'Lx4Format
        '
        Me.Lx4Format.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lx4Format.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx4Format.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lx4Format.Location = New System.Drawing.Point(291, 125)
        Me.Lx4Format.Name = "Lx4"
        Me.Lx4Format.Size = New System.Drawing.Size(169, 27)
        Me.Lx4Format.TabIndex = 152
        Me.Lx4Format.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx4Format.Value = Nothing
        Me.Lx4Format.VerFechaLimite = New Date(CType(0, Long))
        '
        'Lx2Format
        '
        Me.Lx2Format.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lx2Format.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx2Format.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lx2Format.Location = New System.Drawing.Point(291, 92)
        Me.Lx2Format.Name = "Lx2"
        Me.Lx2Format.Size = New System.Drawing.Size(169, 27)
        Me.Lx2Format.TabIndex = 151
        Me.Lx2Format.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx2Format.Value = Nothing
        Me.Lx2Format.VerFechaLimite = New Date(CType(0, Long))
        '
        'Cx6Value
        '
        Me.Cx6Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Cx6Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cx6Value.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Cx6Value.Location = New System.Drawing.Point(291, 60)
        Me.Cx6Value.Name = "Cx6"
        Me.Cx6Value.Size = New System.Drawing.Size(446, 27)
        Me.Cx6Value.TabIndex = 129
        Me.Cx6Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cx6Value.UseMnemonic = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(495, 96)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(36, 19)
        Me.Label14.TabIndex = 150
        Me.Label14.Text = "xxx"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(87, 96)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(36, 19)
        Me.Label13.TabIndex = 149
        Me.Label13.Text = "xxx"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(87, 129)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 19)
        Me.Label11.TabIndex = 147
        Me.Label11.Text = "xxx"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(87, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 19)
        Me.Label2.TabIndex = 139
        Me.Label2.Text = "xxx"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(87, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 19)
        Me.Label1.TabIndex = 138
        Me.Label1.Text = "xxx"
        '
        'Lx7Value
        '
        Me.Lx7Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lx7Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx7Value.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lx7Value.Location = New System.Drawing.Point(291, 157)
        Me.Lx7Value.Name = "Lx7"
        Me.Lx7Value.Size = New System.Drawing.Size(446, 27)
        Me.Lx7Value.TabIndex = 163
        Me.Lx7Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx7Value.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(87, 161)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 19)
        Me.Label5.TabIndex = 164
        Me.Label5.Text = "xxx"
        '
        'Lx8Format
        '
        Me.Lx8Format.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lx8Format.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx8Format.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lx8Format.Location = New System.Drawing.Point(291, 189)
        Me.Lx8Format.Name = "Lx8"
        Me.Lx8Format.Size = New System.Drawing.Size(146, 27)
        Me.Lx8Format.TabIndex = 166
        Me.Lx8Format.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx8Format.Value = Nothing
        Me.Lx8Format.VerFechaLimite = New Date(CType(0, Long))
        Me.Lx8Format.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(87, 193)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 19)
        Me.Label4.TabIndex = 165
        Me.Label4.Text = "xxx"
        Me.Label4.Visible = False
        '
        'Lx9Format
        '
        Me.Lx9Format.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lx9Format.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx9Format.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lx9Format.Location = New System.Drawing.Point(591, 189)
        Me.Lx9Format.Name = "Lx9"
        Me.Lx9Format.Size = New System.Drawing.Size(146, 27)
        Me.Lx9Format.TabIndex = 167
        Me.Lx9Format.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx9Format.Value = Nothing
        Me.Lx9Format.VerFechaLimite = New Date(CType(0, Long))
        Me.Lx9Format.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(494, 193)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 19)
        Me.Label6.TabIndex = 168
        Me.Label6.Text = "xxx"
        Me.Label6.Visible = False
        '
        'FormLx_Anular
        '
        Me.ClientSize = New System.Drawing.Size(857, 576)
        Me.Name = "FormLx_Anular"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
