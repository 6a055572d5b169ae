<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpgradeLicenseForm
    Inherits TouchKeyboardForm

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim FontDa3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FontDa4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FontDa5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Cx4Display = New System.Windows.Forms.Label()
        Me.Cx2Display = New System.Windows.Forms.Label()
        Me.Cx1Display = New System.Windows.Forms.Label()
        Me.Lx1Display = New System.Windows.Forms.Label()
        Me.Cx3Display = New System.Windows.Forms.Label()
        Me.Lx4DateDisplay = New CapaUtil.TellaNoLabelFormat()
        Me.Cx6Display = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label22bLabel = New System.Windows.Forms.Label()
        Me.Lx6bDisplay = New System.Windows.Forms.Label()
        Me.LxSvDateDisplay = New CapaUtil.TellaNoLabelFormat()
        Me.LxVDateDisplay = New CapaUtil.TellaNoLabelFormat()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Lx2DateDisplay = New CapaUtil.TellaNoLabelFormat()
        Me.Cx14TextEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.NoticeLabel = New System.Windows.Forms.Label()
        Me.Lx2Button = New CapaRecursos.BotonGris()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LicenseTypeOption = New CapaUtil.TellaNoEditorOption()
        Me.PanelPpal.SuspendLayout()
        CType(Me.Cx14TextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.LicenseTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KeyboardPanel
        '
        Me.KeyboardPanel.Location = New System.Drawing.Point(0, 231)
        '
        'PanelPie
        '
        Me.PanelPie.Location = New System.Drawing.Point(0, 534)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.Lx2Button)
        Me.PanelPpal.Controls.Add(Me.NoticeLabel)
        Me.PanelPpal.Controls.Add(Me.Cx14TextEditor)
        Me.PanelPpal.Controls.Add(Me.Label12)
        Me.PanelPpal.Controls.Add(Me.Label22bLabel)
        Me.PanelPpal.Controls.Add(Me.Label21)
        Me.PanelPpal.Controls.Add(Me.Lx6bDisplay)
        Me.PanelPpal.Controls.Add(Me.LxSvDateDisplay)
        Me.PanelPpal.Controls.Add(Me.LxVDateDisplay)
        Me.PanelPpal.Controls.Add(Me.Label4)
        Me.PanelPpal.Controls.Add(Me.Label19)
        Me.PanelPpal.Controls.Add(Me.Label18)
        Me.PanelPpal.Controls.Add(Me.Lx2DateDisplay)
        Me.PanelPpal.Controls.Add(Me.Label6)
        Me.PanelPpal.Controls.Add(Me.Label17)
        Me.PanelPpal.Controls.Add(Me.Label13)
        Me.PanelPpal.Controls.Add(Me.Label16)
        Me.PanelPpal.Controls.Add(Me.Label15)
        Me.PanelPpal.Controls.Add(Me.Cx4Display)
        Me.PanelPpal.Controls.Add(Me.Cx2Display)
        Me.PanelPpal.Controls.Add(Me.Cx1Display)
        Me.PanelPpal.Controls.Add(Me.Lx1Display)
        Me.PanelPpal.Controls.Add(Me.Cx3Display)
        Me.PanelPpal.Controls.Add(Me.Lx4DateDisplay)
        Me.PanelPpal.Controls.Add(Me.Cx6Display)
        Me.PanelPpal.Controls.Add(Me.Label11)
        Me.PanelPpal.Controls.Add(Me.Label2)
        Me.PanelPpal.Controls.Add(Me.Label1)
        Me.PanelPpal.Size = New System.Drawing.Size(857, 589)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label11, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx6Display, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx4DateDisplay, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx3Display, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx1Display, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx1Display, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx2Display, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx4Display, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label15, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label16, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label13, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label17, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label6, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx2DateDisplay, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label18, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label19, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label4, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LxVDateDisplay, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LxSvDateDisplay, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx6bDisplay, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label21, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label22bLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label12, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Cx14TextEditor, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.NoticeLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Lx2Button, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.KeyboardPanel, 0)
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(515, 47)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(25, 14)
        Me.Label19.TabIndex = 183
        Me.Label19.Text = "xxx"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(409, 47)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(25, 14)
        Me.Label18.TabIndex = 182
        Me.Label18.Text = "xxx"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(376, 47)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(25, 14)
        Me.Label17.TabIndex = 181
        Me.Label17.Text = "xxx"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(327, 47)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 14)
        Me.Label16.TabIndex = 180
        Me.Label16.Text = "xxx"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(235, 47)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 14)
        Me.Label15.TabIndex = 179
        Me.Label15.Text = "xxx"
        '
        'Cx4Display
        '
        Me.Cx4Display.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Cx4Display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cx4Display.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Cx4Display.Location = New System.Drawing.Point(516, 63)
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
        Me.Cx2Display.Location = New System.Drawing.Point(376, 63)
        Me.Cx2Display.Name = "Cx2"
        Me.Cx2Display.Size = New System.Drawing.Size(25, 27)
        Me.Cx2Display.TabIndex = 166
        Me.Cx2Display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cx2Display.UseMnemonic = False
        '
        'Cx1Display
        '
        Me.Cx1Display.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Cx1Display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cx1Display.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Cx1Display.Location = New System.Drawing.Point(235, 63)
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
        Me.Lx1Display.Location = New System.Drawing.Point(327, 63)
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
        Me.Cx3Display.Location = New System.Drawing.Point(408, 63)
        Me.Cx3Display.Name = "Cx3"
        Me.Cx3Display.Size = New System.Drawing.Size(103, 27)
        Me.Cx3Display.TabIndex = 167
        Me.Cx3Display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cx3Display.UseMnemonic = False
        '
        'Lx4DateDisplay
        '
        Me.Lx4DateDisplay.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lx4DateDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx4DateDisplay.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lx4DateDisplay.Location = New System.Drawing.Point(235, 158)
        Me.Lx4DateDisplay.Name = "Lx4"
        Me.Lx4DateDisplay.Size = New System.Drawing.Size(169, 27)
        Me.Lx4DateDisplay.TabIndex = 176
        Me.Lx4DateDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx4DateDisplay.Value = Nothing
        Me.Lx4DateDisplay.VerFechaLimite = New Date(0L)
        '
        'Cx6Display
        '
        Me.Cx6Display.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Cx6Display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cx6Display.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Cx6Display.Location = New System.Drawing.Point(235, 94)
        Me.Cx6Display.Name = "Cx6"
        Me.Cx6Display.Size = New System.Drawing.Size(431, 27)
        Me.Cx6Display.TabIndex = 169
        Me.Cx6Display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cx6Display.UseMnemonic = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(31, 162)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 19)
        Me.Label11.TabIndex = 172
        Me.Label11.Text = "xxx"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(31, 98)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 19)
        Me.Label2.TabIndex = 171
        Me.Label2.Text = "xxx"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(31, 67)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 19)
        Me.Label1.TabIndex = 170
        Me.Label1.Text = "xxx"
        '
        'Label22bLabel
        '
        Me.Label22bLabel.AutoSize = True
        Me.Label22bLabel.BackColor = System.Drawing.Color.Transparent
        Me.Label22bLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22bLabel.Location = New System.Drawing.Point(451, 162)
        Me.Label22bLabel.Name = "Label22b"
        Me.Label22bLabel.Size = New System.Drawing.Size(36, 19)
        Me.Label22bLabel.TabIndex = 224
        Me.Label22bLabel.Text = "xxx"
        '
        'Lx6bDisplay
        '
        Me.Lx6bDisplay.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lx6bDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx6bDisplay.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lx6bDisplay.Location = New System.Drawing.Point(549, 158)
        Me.Lx6bDisplay.Name = "Lx6b"
        Me.Lx6bDisplay.Size = New System.Drawing.Size(117, 27)
        Me.Lx6bDisplay.TabIndex = 223
        Me.Lx6bDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx6bDisplay.UseMnemonic = False
        '
        'LxSvDateDisplay
        '
        Me.LxSvDateDisplay.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LxSvDateDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LxSvDateDisplay.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LxSvDateDisplay.Location = New System.Drawing.Point(633, 126)
        Me.LxSvDateDisplay.Name = "LxSV"
        Me.LxSvDateDisplay.Size = New System.Drawing.Size(33, 27)
        Me.LxSvDateDisplay.TabIndex = 220
        Me.LxSvDateDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LxSvDateDisplay.Value = Nothing
        Me.LxSvDateDisplay.VerFechaLimite = New Date(0L)
        '
        'LxVDateDisplay
        '
        Me.LxVDateDisplay.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LxVDateDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LxVDateDisplay.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LxVDateDisplay.Location = New System.Drawing.Point(596, 126)
        Me.LxVDateDisplay.Name = "LxV"
        Me.LxVDateDisplay.Size = New System.Drawing.Size(33, 27)
        Me.LxVDateDisplay.TabIndex = 219
        Me.LxVDateDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LxVDateDisplay.Value = Nothing
        Me.LxVDateDisplay.VerFechaLimite = New Date(0L)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(511, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 19)
        Me.Label4.TabIndex = 218
        Me.Label4.Text = "xxx"
        '
        'Lx2DateDisplay
        '
        Me.Lx2DateDisplay.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lx2DateDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lx2DateDisplay.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lx2DateDisplay.Location = New System.Drawing.Point(235, 126)
        Me.Lx2DateDisplay.Name = "Lx2"
        Me.Lx2DateDisplay.Size = New System.Drawing.Size(116, 27)
        Me.Lx2DateDisplay.TabIndex = 217
        Me.Lx2DateDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx2DateDisplay.Value = Nothing
        Me.Lx2DateDisplay.VerFechaLimite = New Date(0L)
        '
        'Cx14TextEditor
        '
        FontDa3.BackColor = System.Drawing.Color.White
        FontDa3.BackColorDisabled = System.Drawing.Color.White
        FontDa3.BorderColor = System.Drawing.Color.Black
        FontDa3.FontData.BoldAsString = "True"
        FontDa3.FontData.Name = "Arial"
        FontDa3.FontData.SizeInPoints = 12.0!
        Me.Cx14TextEditor.Appearance = FontDa3
        Me.Cx14TextEditor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Cx14TextEditor.Location = New System.Drawing.Point(234, 196)
        Me.Cx14TextEditor.MaxLength = 20
        Me.Cx14TextEditor.Name = "Cx14"
        Me.Cx14TextEditor.Size = New System.Drawing.Size(432, 27)
        Me.Cx14TextEditor.TabIndex = 214
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(31, 130)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(36, 19)
        Me.Label13.TabIndex = 216
        Me.Label13.Text = "xxx"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(31, 200)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 19)
        Me.Label12.TabIndex = 215
        Me.Label12.Text = "xxx"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(625, 138)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 19)
        Me.Label6.TabIndex = 221
        Me.Label6.Text = "."
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(671, 47)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(25, 14)
        Me.Label21.TabIndex = 227
        Me.Label21.Text = "xxx"
        '
        'NoticeLabel
        '
        Me.NoticeLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NoticeLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NoticeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoticeLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoticeLabel.ForeColor = System.Drawing.Color.Maroon
        Me.NoticeLabel.Location = New System.Drawing.Point(27, 15)
        Me.NoticeLabel.Name = "lblAviso"
        Me.NoticeLabel.Size = New System.Drawing.Size(810, 27)
        Me.NoticeLabel.TabIndex = 228
        Me.NoticeLabel.Text = "xxx"
        Me.NoticeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoticeLabel.UseMnemonic = False
        '
        'Lx2Button
        '
        Me.Lx2Button.BackColor = System.Drawing.Color.Transparent
        Me.Lx2Button.ConFoco = False
        Me.Lx2Button.ConHover = True
        Me.Lx2Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lx2Button.Letra = ""
        Me.Lx2Button.Location = New System.Drawing.Point(355, 126)
        Me.Lx2Button.Name = "BtnLx2"
        Me.Lx2Button.Size = New System.Drawing.Size(60, 27)
        Me.Lx2Button.TabIndex = 229
        Me.Lx2Button.Text = ". . ."
        Me.Lx2Button.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lx2Button.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.LicenseTypeOption)
        Me.Panel2.Location = New System.Drawing.Point(669, 62)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(142, 77)
        Me.Panel2.TabIndex = 230
        '
        'LicenseTypeOption
        '
        FontDa4.BackColorDisabled = System.Drawing.Color.Transparent
        FontDa4.FontData.BoldAsString = "True"
        FontDa4.FontData.SizeInPoints = 8.0!
        Me.LicenseTypeOption.Appearance = FontDa4
        Me.LicenseTypeOption.BackColor = System.Drawing.Color.Transparent
        Me.LicenseTypeOption.BloquearEdicion = False
        Me.LicenseTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.LicenseTypeOption.CheckedIndex = 0
        Me.LicenseTypeOption.Dock = System.Windows.Forms.DockStyle.Fill
        FontDa5.BackColorDisabled = System.Drawing.Color.Transparent
        Me.LicenseTypeOption.ItemAppearance = FontDa5
        Me.LicenseTypeOption.ItemOrigin = New System.Drawing.Point(3, 0)
        ValueListItem3.DataValue = 1
        ValueListItem3.DisplayText = "X"
        ValueListItem4.DataValue = 2
        ValueListItem4.DisplayText = "XX"
        ValueListItem5.DataValue = 5
        ValueListItem5.DisplayText = "XXX"
        Me.LicenseTypeOption.Items.Add(ValueListItem3)
        Me.LicenseTypeOption.Items.Add(ValueListItem4)
        Me.LicenseTypeOption.Items.Add(ValueListItem5)
        Me.LicenseTypeOption.ItemSpacingVertical = 10
        Me.LicenseTypeOption.Location = New System.Drawing.Point(0, 0)
        Me.LicenseTypeOption.Margin = New System.Windows.Forms.Padding(0)
        Me.LicenseTypeOption.Name = "OptionTipoLic"
        Me.LicenseTypeOption.Size = New System.Drawing.Size(140, 75)
        Me.LicenseTypeOption.TabIndex = 207
        Me.LicenseTypeOption.Text = "X"
        '
        'FormLx_UpgradeLicencia
        '
        Me.ClientSize = New System.Drawing.Size(857, 589)
        Me.Name = "FormLx_UpgradeLicencia"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.Cx14TextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.LicenseTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Cx4Display As Label
    Friend WithEvents Cx2Display As Label
    Friend WithEvents Cx1Display As Label
    Friend WithEvents Lx1Display As Label
    Friend WithEvents Cx3Display As Label
    Friend WithEvents Lx4DateDisplay As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Cx6Display As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label22bLabel As Label
    Friend WithEvents Lx6bDisplay As Label
    Friend WithEvents LxSvDateDisplay As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LxVDateDisplay As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label4 As Label
    Friend WithEvents Lx2DateDisplay As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Cx14TextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents NoticeLabel As Label
    Friend WithEvents Lx2Button As CapaRecursos.BotonGris
    Friend WithEvents Panel2 As Panel
    Friend WithEvents LicenseTypeOption As CapaUtil.TellaNoEditorOption
End Class
