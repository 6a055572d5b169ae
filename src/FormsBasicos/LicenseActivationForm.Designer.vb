<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LicenseActivationForm
    Inherits TouchKeyboardForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ExpiryValueLabel = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ValueLabel3 = New System.Windows.Forms.Label()
        Me.CodeTextBox4 = New CapaUtil.TellaNoEditorTexto()
        Me.CodeTextBox2 = New CapaUtil.TellaNoEditorTexto()
        Me.CodeTextBox1 = New CapaUtil.TellaNoEditorTexto()
        Me.ValueLabel1 = New System.Windows.Forms.Label()
        Me.CodeTextBox5 = New CapaUtil.TellaNoEditorTexto()
        Me.CodeTextBox3 = New CapaUtil.TellaNoEditorTexto()
        Me.ValueLabel4 = New CapaUtil.TellaNoLabelFormat()
        Me.ValueLabel2 = New CapaUtil.TellaNoLabelFormat()
        Me.CodeTextBox14 = New CapaUtil.TellaNoEditorTexto()
        Me.CodeTextBox13 = New CapaUtil.TellaNoEditorTexto()
        Me.CodeTextBox12 = New CapaUtil.TellaNoEditorTexto()
        Me.CodeTextBox11 = New CapaUtil.TellaNoEditorTexto()
        Me.CodeTextBox10 = New CapaUtil.TellaNoEditorTexto()
        Me.CodeTextBox9 = New CapaUtil.TellaNoEditorTexto()
        Me.CodeTextBox8 = New CapaUtil.TellaNoEditorTexto()
        Me.CodeTextBox7 = New CapaUtil.TellaNoEditorTexto()
        Me.CodeTextBox6 = New CapaUtil.TellaNoEditorTexto()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ValueButton2Control = New CapaRecursos.BotonGris()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.LicenseTypeOption = New CapaUtil.TellaNoEditorOption()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DetailsPanel = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ValueButton8Control = New CapaRecursos.BotonGris()
        Me.ValueLabel8 = New CapaUtil.TellaNoLabelFormat()
        Me.ValueButton7Control = New CapaRecursos.BotonGris()
        Me.ValueLabel7 = New CapaUtil.TellaNoLabelFormat()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.CodeTextBox15 = New CapaUtil.TellaNoEditorTexto()
        Me.CodeCaption15 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CodeCaption16 = New System.Windows.Forms.Label()
        Me.CodeTextBox16 = New CapaUtil.TellaNoEditorTexto()
        Me.CodeButton9Control = New CapaRecursos.BotonGris()
        Me.PanelPpal.SuspendLayout()
        CType(Me.CodeTextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeTextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeTextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeTextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeTextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeTextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeTextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeTextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeTextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeTextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeTextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeTextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeTextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeTextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LicenseTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.DetailsPanel.SuspendLayout()
        CType(Me.CodeTextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeTextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KeyboardPanel
        '
        Me.KeyboardPanel.Location = New System.Drawing.Point(0, 386)
        '
        'PanelPie
        '
        Me.PanelPie.Location = New System.Drawing.Point(0, 689)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.CodeButton9Control)
        Me.PanelPpal.Controls.Add(Me.CodeCaption16)
        Me.PanelPpal.Controls.Add(Me.CodeTextBox16)
        Me.PanelPpal.Controls.Add(Me.Label3)
        Me.PanelPpal.Controls.Add(Me.CodeCaption15)
        Me.PanelPpal.Controls.Add(Me.CodeTextBox15)
        Me.PanelPpal.Controls.Add(Me.DetailsPanel)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.Label21)
        Me.PanelPpal.Controls.Add(Me.ValueButton2Control)
        Me.PanelPpal.Controls.Add(Me.Label22)
        Me.PanelPpal.Controls.Add(Me.ExpiryValueLabel)
        Me.PanelPpal.Controls.Add(Me.Label20)
        Me.PanelPpal.Controls.Add(Me.Label19)
        Me.PanelPpal.Controls.Add(Me.Label18)
        Me.PanelPpal.Controls.Add(Me.Label17)
        Me.PanelPpal.Controls.Add(Me.Label16)
        Me.PanelPpal.Controls.Add(Me.Label15)
        Me.PanelPpal.Controls.Add(Me.ValueLabel3)
        Me.PanelPpal.Controls.Add(Me.CodeTextBox4)
        Me.PanelPpal.Controls.Add(Me.CodeTextBox2)
        Me.PanelPpal.Controls.Add(Me.CodeTextBox1)
        Me.PanelPpal.Controls.Add(Me.ValueLabel1)
        Me.PanelPpal.Controls.Add(Me.CodeTextBox5)
        Me.PanelPpal.Controls.Add(Me.CodeTextBox3)
        Me.PanelPpal.Controls.Add(Me.ValueLabel4)
        Me.PanelPpal.Controls.Add(Me.ValueLabel2)
        Me.PanelPpal.Controls.Add(Me.CodeTextBox14)
        Me.PanelPpal.Controls.Add(Me.CodeTextBox13)
        Me.PanelPpal.Controls.Add(Me.CodeTextBox12)
        Me.PanelPpal.Controls.Add(Me.CodeTextBox11)
        Me.PanelPpal.Controls.Add(Me.CodeTextBox10)
        Me.PanelPpal.Controls.Add(Me.CodeTextBox9)
        Me.PanelPpal.Controls.Add(Me.CodeTextBox8)
        Me.PanelPpal.Controls.Add(Me.CodeTextBox7)
        Me.PanelPpal.Controls.Add(Me.CodeTextBox6)
        Me.PanelPpal.Controls.Add(Me.Label14)
        Me.PanelPpal.Controls.Add(Me.Label13)
        Me.PanelPpal.Controls.Add(Me.Label12)
        Me.PanelPpal.Controls.Add(Me.Label11)
        Me.PanelPpal.Controls.Add(Me.Label10)
        Me.PanelPpal.Controls.Add(Me.Label9)
        Me.PanelPpal.Controls.Add(Me.Label8)
        Me.PanelPpal.Controls.Add(Me.Label7)
        Me.PanelPpal.Controls.Add(Me.Label6)
        Me.PanelPpal.Controls.Add(Me.Label5)
        Me.PanelPpal.Controls.Add(Me.Label4)
        Me.PanelPpal.Controls.Add(Me.Label2)
        Me.PanelPpal.Controls.Add(Me.Label1)
        Me.PanelPpal.Size = New System.Drawing.Size(857, 744)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label4, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label5, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label6, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label7, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label8, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label9, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label10, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label11, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label12, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label13, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label14, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeTextBox6, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeTextBox7, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeTextBox8, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeTextBox9, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeTextBox10, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeTextBox11, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeTextBox12, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeTextBox13, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeTextBox14, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ValueLabel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ValueLabel4, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeTextBox3, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeTextBox5, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ValueLabel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeTextBox1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeTextBox2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeTextBox4, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ValueLabel3, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label15, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label16, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label17, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label18, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label19, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label20, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ExpiryValueLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label22, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ValueButton2Control, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label21, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DetailsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.KeyboardPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeTextBox15, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeCaption15, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label3, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeTextBox16, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeCaption16, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodeButton9Control, 0)
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(454, 330)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(32, 16)
        Me.Label22.TabIndex = 162
        Me.Label22.Text = "xxx"
        '
        'ExpiryValueLabel
        '
        Me.ExpiryValueLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ExpiryValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExpiryValueLabel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpiryValueLabel.Location = New System.Drawing.Point(568, 326)
        Me.ExpiryValueLabel.Name = "Lx6"
        Me.ExpiryValueLabel.Size = New System.Drawing.Size(148, 24)
        Me.ExpiryValueLabel.TabIndex = 161
        Me.ExpiryValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(585, 2)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(25, 14)
        Me.Label20.TabIndex = 160
        Me.Label20.Text = "xxx"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(556, 2)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(25, 14)
        Me.Label19.TabIndex = 159
        Me.Label19.Text = "xxx"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(416, 2)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(25, 14)
        Me.Label18.TabIndex = 158
        Me.Label18.Text = "xxx"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(383, 2)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(25, 14)
        Me.Label17.TabIndex = 157
        Me.Label17.Text = "xxx"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(334, 2)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 14)
        Me.Label16.TabIndex = 156
        Me.Label16.Text = "xxx"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(242, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 14)
        Me.Label15.TabIndex = 155
        Me.Label15.Text = "xxx"
        '
        'ValueLabel3
        '
        Me.ValueLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ValueLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueLabel3.Location = New System.Drawing.Point(542, 73)
        Me.ValueLabel3.Name = "Lx3"
        Me.ValueLabel3.Size = New System.Drawing.Size(146, 24)
        Me.ValueLabel3.TabIndex = 154
        Me.ValueLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CodeTextBox4
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 10.0!
        Me.CodeTextBox4.Appearance = Appearance1
        Me.CodeTextBox4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodeTextBox4.Location = New System.Drawing.Point(552, 18)
        Me.CodeTextBox4.MaxLength = 2
        Me.CodeTextBox4.Name = "Cx4"
        Me.CodeTextBox4.Size = New System.Drawing.Size(30, 24)
        Me.CodeTextBox4.TabIndex = 127
        '
        'CodeTextBox2
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 10.0!
        Me.CodeTextBox2.Appearance = Appearance2
        Me.CodeTextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodeTextBox2.Location = New System.Drawing.Point(383, 18)
        Me.CodeTextBox2.MaxLength = 1
        Me.CodeTextBox2.Name = "Cx2"
        Me.CodeTextBox2.Size = New System.Drawing.Size(25, 24)
        Me.CodeTextBox2.TabIndex = 125
        '
        'CodeTextBox1
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 10.0!
        Me.CodeTextBox1.Appearance = Appearance3
        Me.CodeTextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodeTextBox1.Location = New System.Drawing.Point(242, 18)
        Me.CodeTextBox1.MaxLength = 6
        Me.CodeTextBox1.Name = "Cx1"
        Me.CodeTextBox1.Size = New System.Drawing.Size(89, 24)
        Me.CodeTextBox1.TabIndex = 124
        '
        'ValueLabel1
        '
        Me.ValueLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ValueLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueLabel1.Location = New System.Drawing.Point(334, 18)
        Me.ValueLabel1.Name = "Lx1"
        Me.ValueLabel1.Size = New System.Drawing.Size(46, 24)
        Me.ValueLabel1.TabIndex = 153
        Me.ValueLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CodeTextBox5
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 10.0!
        Me.CodeTextBox5.Appearance = Appearance4
        Me.CodeTextBox5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodeTextBox5.Location = New System.Drawing.Point(585, 18)
        Me.CodeTextBox5.MaxLength = 5
        Me.CodeTextBox5.Name = "Cx5"
        Me.CodeTextBox5.Size = New System.Drawing.Size(103, 24)
        Me.CodeTextBox5.TabIndex = 128
        '
        'CodeTextBox3
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 10.0!
        Me.CodeTextBox3.Appearance = Appearance5
        Me.CodeTextBox3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodeTextBox3.Location = New System.Drawing.Point(415, 18)
        Me.CodeTextBox3.MaxLength = 5
        Me.CodeTextBox3.Name = "Cx3"
        Me.CodeTextBox3.Size = New System.Drawing.Size(103, 24)
        Me.CodeTextBox3.TabIndex = 126
        '
        'ValueLabel4
        '
        Me.ValueLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ValueLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel4.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueLabel4.Location = New System.Drawing.Point(242, 326)
        Me.ValueLabel4.Name = "Lx4"
        Me.ValueLabel4.Size = New System.Drawing.Size(169, 24)
        Me.ValueLabel4.TabIndex = 152
        Me.ValueLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValueLabel4.Value = Nothing
        Me.ValueLabel4.VerFechaLimite = New Date(CType(0, Long))
        '
        'ValueLabel2
        '
        Me.ValueLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ValueLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueLabel2.Location = New System.Drawing.Point(242, 73)
        Me.ValueLabel2.Name = "Lx2"
        Me.ValueLabel2.Size = New System.Drawing.Size(136, 24)
        Me.ValueLabel2.TabIndex = 151
        Me.ValueLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValueLabel2.Value = Nothing
        Me.ValueLabel2.VerFechaLimite = New Date(CType(0, Long))
        '
        'CodeTextBox14
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorDisabled = System.Drawing.Color.White
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 10.0!
        Me.CodeTextBox14.Appearance = Appearance6
        Me.CodeTextBox14.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodeTextBox14.Location = New System.Drawing.Point(242, 353)
        Me.CodeTextBox14.MaxLength = 20
        Me.CodeTextBox14.Name = "Cx14"
        Me.CodeTextBox14.Size = New System.Drawing.Size(298, 24)
        Me.CodeTextBox14.TabIndex = 137
        '
        'CodeTextBox13
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 10.0!
        Me.CodeTextBox13.Appearance = Appearance7
        Me.CodeTextBox13.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodeTextBox13.Location = New System.Drawing.Point(568, 292)
        Me.CodeTextBox13.Name = "Cx13"
        Me.CodeTextBox13.Size = New System.Drawing.Size(148, 24)
        Me.CodeTextBox13.TabIndex = 136
        '
        'CodeTextBox12
        '
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColorDisabled = System.Drawing.Color.White
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 10.0!
        Me.CodeTextBox12.Appearance = Appearance8
        Me.CodeTextBox12.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodeTextBox12.Location = New System.Drawing.Point(271, 292)
        Me.CodeTextBox12.Name = "Cx12"
        Me.CodeTextBox12.Size = New System.Drawing.Size(153, 24)
        Me.CodeTextBox12.TabIndex = 135
        '
        'CodeTextBox11
        '
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColorDisabled = System.Drawing.Color.White
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 10.0!
        Me.CodeTextBox11.Appearance = Appearance9
        Me.CodeTextBox11.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodeTextBox11.Location = New System.Drawing.Point(271, 264)
        Me.CodeTextBox11.Name = "Cx11"
        Me.CodeTextBox11.Size = New System.Drawing.Size(298, 24)
        Me.CodeTextBox11.TabIndex = 134
        '
        'CodeTextBox10
        '
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BackColorDisabled = System.Drawing.Color.White
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 10.0!
        Me.CodeTextBox10.Appearance = Appearance10
        Me.CodeTextBox10.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodeTextBox10.Location = New System.Drawing.Point(271, 236)
        Me.CodeTextBox10.Name = "Cx10"
        Me.CodeTextBox10.Size = New System.Drawing.Size(298, 24)
        Me.CodeTextBox10.TabIndex = 133
        '
        'CodeTextBox9
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 10.0!
        Me.CodeTextBox9.Appearance = Appearance11
        Me.CodeTextBox9.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodeTextBox9.Location = New System.Drawing.Point(271, 209)
        Me.CodeTextBox9.Name = "Cx9"
        Me.CodeTextBox9.Size = New System.Drawing.Size(233, 24)
        Me.CodeTextBox9.TabIndex = 132
        '
        'CodeTextBox8
        '
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.BackColorDisabled = System.Drawing.Color.White
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 10.0!
        Me.CodeTextBox8.Appearance = Appearance12
        Me.CodeTextBox8.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodeTextBox8.Location = New System.Drawing.Point(271, 182)
        Me.CodeTextBox8.Name = "Cx8"
        Me.CodeTextBox8.Size = New System.Drawing.Size(298, 24)
        Me.CodeTextBox8.TabIndex = 131
        '
        'CodeTextBox7
        '
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Arial"
        Appearance13.FontData.SizeInPoints = 10.0!
        Appearance13.ForeColorDisabled = System.Drawing.Color.Black
        Me.CodeTextBox7.Appearance = Appearance13
        Me.CodeTextBox7.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodeTextBox7.Location = New System.Drawing.Point(271, 155)
        Me.CodeTextBox7.Name = "Cx7"
        Me.CodeTextBox7.Size = New System.Drawing.Size(446, 24)
        Me.CodeTextBox7.TabIndex = 130
        '
        'CodeTextBox6
        '
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.BackColorDisabled = System.Drawing.Color.White
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 10.0!
        Me.CodeTextBox6.Appearance = Appearance14
        Me.CodeTextBox6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodeTextBox6.Location = New System.Drawing.Point(242, 45)
        Me.CodeTextBox6.MaxLength = 60
        Me.CodeTextBox6.Name = "Cx6"
        Me.CodeTextBox6.Size = New System.Drawing.Size(446, 24)
        Me.CodeTextBox6.TabIndex = 129
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(459, 77)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 16)
        Me.Label14.TabIndex = 150
        Me.Label14.Text = "xxx"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(24, 77)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(32, 16)
        Me.Label13.TabIndex = 149
        Me.Label13.Text = "xxx"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(24, 357)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(32, 16)
        Me.Label12.TabIndex = 148
        Me.Label12.Text = "xxx"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(24, 330)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 16)
        Me.Label11.TabIndex = 147
        Me.Label11.Text = "xxx"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(454, 296)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 16)
        Me.Label10.TabIndex = 146
        Me.Label10.Text = "xxx"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(54, 296)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 16)
        Me.Label9.TabIndex = 145
        Me.Label9.Text = "xxx"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(53, 268)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 16)
        Me.Label8.TabIndex = 144
        Me.Label8.Text = "xxx"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(53, 240)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 16)
        Me.Label7.TabIndex = 143
        Me.Label7.Text = "xxx"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(53, 213)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 16)
        Me.Label6.TabIndex = 142
        Me.Label6.Text = "xxx"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(53, 186)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 16)
        Me.Label5.TabIndex = 141
        Me.Label5.Text = "xxx"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(24, 159)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 16)
        Me.Label4.TabIndex = 140
        Me.Label4.Text = "xxx"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 16)
        Me.Label2.TabIndex = 139
        Me.Label2.Text = "xxx"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 16)
        Me.Label1.TabIndex = 138
        Me.Label1.Text = "xxx"
        '
        'ValueButton2Control
        '
        Me.ValueButton2Control.BackColor = System.Drawing.Color.Transparent
        Me.ValueButton2Control.ConFoco = False
        Me.ValueButton2Control.ConHover = True
        Me.ValueButton2Control.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueButton2Control.Letra = ""
        Me.ValueButton2Control.Location = New System.Drawing.Point(382, 73)
        Me.ValueButton2Control.Name = "BtnLx2"
        Me.ValueButton2Control.Size = New System.Drawing.Size(60, 24)
        Me.ValueButton2Control.TabIndex = 203
        Me.ValueButton2Control.Text = ":::"
        Me.ValueButton2Control.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValueButton2Control.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(693, 2)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(25, 14)
        Me.Label21.TabIndex = 206
        Me.Label21.Text = "xxx"
        '
        'LicenseTypeOption
        '
        Appearance15.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.FontData.SizeInPoints = 8.0!
        Me.LicenseTypeOption.Appearance = Appearance15
        Me.LicenseTypeOption.BackColor = System.Drawing.Color.Transparent
        Me.LicenseTypeOption.BloquearEdicion = False
        Me.LicenseTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.LicenseTypeOption.CheckedIndex = 0
        Me.LicenseTypeOption.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LicenseTypeOption.ItemAppearance = Appearance16
        Me.LicenseTypeOption.ItemOrigin = New System.Drawing.Point(3, 0)
        ValueListItem8.DataValue = 1
        ValueListItem8.DisplayText = "X"
        ValueListItem9.DataValue = 2
        ValueListItem9.DisplayText = "XX"
        ValueListItem10.DataValue = 5
        ValueListItem10.DisplayText = "XXX"
        ValueListItem11.DataValue = 6
        ValueListItem11.DisplayText = "XXXX"
        Me.LicenseTypeOption.Items.Add(ValueListItem8)
        Me.LicenseTypeOption.Items.Add(ValueListItem9)
        Me.LicenseTypeOption.Items.Add(ValueListItem10)
        Me.LicenseTypeOption.Items.Add(ValueListItem11)
        Me.LicenseTypeOption.ItemSpacingVertical = 6
        Me.LicenseTypeOption.Location = New System.Drawing.Point(0, 0)
        Me.LicenseTypeOption.Margin = New System.Windows.Forms.Padding(0)
        Me.LicenseTypeOption.Name = "OptionTipoLic"
        Me.LicenseTypeOption.Size = New System.Drawing.Size(140, 84)
        Me.LicenseTypeOption.TabIndex = 207
        Me.LicenseTypeOption.Text = "X"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.LicenseTypeOption)
        Me.Panel2.Location = New System.Drawing.Point(692, 18)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(142, 86)
        Me.Panel2.TabIndex = 208
        '
        'DetailsPanel
        '
        Me.DetailsPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.DetailsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DetailsPanel.Controls.Add(Me.Label25)
        Me.DetailsPanel.Controls.Add(Me.Label24)
        Me.DetailsPanel.Controls.Add(Me.ValueButton8Control)
        Me.DetailsPanel.Controls.Add(Me.ValueLabel8)
        Me.DetailsPanel.Controls.Add(Me.ValueButton7Control)
        Me.DetailsPanel.Controls.Add(Me.ValueLabel7)
        Me.DetailsPanel.Controls.Add(Me.Label23)
        Me.DetailsPanel.Location = New System.Drawing.Point(592, 185)
        Me.DetailsPanel.Name = "Panel3"
        Me.DetailsPanel.Size = New System.Drawing.Size(254, 98)
        Me.DetailsPanel.TabIndex = 209
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(4, 66)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(32, 16)
        Me.Label25.TabIndex = 209
        Me.Label25.Text = "xxx"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(4, 36)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(32, 16)
        Me.Label24.TabIndex = 208
        Me.Label24.Text = "xxx"
        '
        'ValueButton8Control
        '
        Me.ValueButton8Control.BackColor = System.Drawing.Color.Transparent
        Me.ValueButton8Control.ConFoco = False
        Me.ValueButton8Control.ConHover = True
        Me.ValueButton8Control.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueButton8Control.Letra = ""
        Me.ValueButton8Control.Location = New System.Drawing.Point(185, 63)
        Me.ValueButton8Control.Name = "BtnLx8"
        Me.ValueButton8Control.Size = New System.Drawing.Size(60, 24)
        Me.ValueButton8Control.TabIndex = 207
        Me.ValueButton8Control.Text = ":::"
        Me.ValueButton8Control.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueLabel8
        '
        Me.ValueLabel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ValueLabel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel8.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueLabel8.Location = New System.Drawing.Point(66, 63)
        Me.ValueLabel8.Name = "Lx8"
        Me.ValueLabel8.Size = New System.Drawing.Size(115, 24)
        Me.ValueLabel8.TabIndex = 206
        Me.ValueLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValueLabel8.Value = Nothing
        Me.ValueLabel8.VerFechaLimite = New Date(CType(0, Long))
        '
        'ValueButton7Control
        '
        Me.ValueButton7Control.BackColor = System.Drawing.Color.Transparent
        Me.ValueButton7Control.ConFoco = False
        Me.ValueButton7Control.ConHover = True
        Me.ValueButton7Control.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueButton7Control.Letra = ""
        Me.ValueButton7Control.Location = New System.Drawing.Point(185, 33)
        Me.ValueButton7Control.Name = "BtnLx7"
        Me.ValueButton7Control.Size = New System.Drawing.Size(60, 24)
        Me.ValueButton7Control.TabIndex = 205
        Me.ValueButton7Control.Text = ":::"
        Me.ValueButton7Control.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueLabel7
        '
        Me.ValueLabel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ValueLabel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel7.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueLabel7.Location = New System.Drawing.Point(66, 33)
        Me.ValueLabel7.Name = "Lx7"
        Me.ValueLabel7.Size = New System.Drawing.Size(115, 24)
        Me.ValueLabel7.TabIndex = 204
        Me.ValueLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValueLabel7.Value = Nothing
        Me.ValueLabel7.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.SteelBlue
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(0, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Padding = New System.Windows.Forms.Padding(0, 3, 0, 5)
        Me.Label23.Size = New System.Drawing.Size(252, 24)
        Me.Label23.TabIndex = 150
        Me.Label23.Text = "xxx"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CodeTextBox15
        '
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.BackColorDisabled = System.Drawing.Color.White
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.Name = "Arial"
        Appearance17.FontData.SizeInPoints = 10.0!
        Me.CodeTextBox15.Appearance = Appearance17
        Me.CodeTextBox15.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodeTextBox15.Location = New System.Drawing.Point(242, 101)
        Me.CodeTextBox15.MaxLength = 60
        Me.CodeTextBox15.Name = "Cx15"
        Me.CodeTextBox15.Size = New System.Drawing.Size(446, 24)
        Me.CodeTextBox15.TabIndex = 210
        '
        'CodeCaption15
        '
        Me.CodeCaption15.AutoSize = True
        Me.CodeCaption15.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeCaption15.Location = New System.Drawing.Point(24, 105)
        Me.CodeCaption15.Name = "LabelCx15"
        Me.CodeCaption15.Size = New System.Drawing.Size(32, 16)
        Me.CodeCaption15.TabIndex = 211
        Me.CodeCaption15.Text = "xxx"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(41, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(190, 14)
        Me.Label3.TabIndex = 212
        Me.Label3.Text = "(Nombre al cual estará la licencia)"
        '
        'CodeCaption16
        '
        Me.CodeCaption16.AutoSize = True
        Me.CodeCaption16.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeCaption16.Location = New System.Drawing.Point(24, 132)
        Me.CodeCaption16.Name = "LabelCx16"
        Me.CodeCaption16.Size = New System.Drawing.Size(32, 16)
        Me.CodeCaption16.TabIndex = 214
        Me.CodeCaption16.Text = "xxx"
        '
        'CodeTextBox16
        '
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.BackColorDisabled = System.Drawing.Color.White
        Appearance18.FontData.BoldAsString = "True"
        Appearance18.FontData.Name = "Arial"
        Appearance18.FontData.SizeInPoints = 10.0!
        Me.CodeTextBox16.Appearance = Appearance18
        Me.CodeTextBox16.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodeTextBox16.Location = New System.Drawing.Point(242, 128)
        Me.CodeTextBox16.MaxLength = 60
        Me.CodeTextBox16.Name = "Cx16"
        Me.CodeTextBox16.Size = New System.Drawing.Size(446, 24)
        Me.CodeTextBox16.TabIndex = 213
        '
        'CodeButton9Control
        '
        Me.CodeButton9Control.BackColor = System.Drawing.Color.Transparent
        Me.CodeButton9Control.ConFoco = False
        Me.CodeButton9Control.ConHover = True
        Me.CodeButton9Control.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeButton9Control.Letra = ""
        Me.CodeButton9Control.Location = New System.Drawing.Point(509, 209)
        Me.CodeButton9Control.Name = "BtnCx9"
        Me.CodeButton9Control.Size = New System.Drawing.Size(60, 24)
        Me.CodeButton9Control.TabIndex = 215
        Me.CodeButton9Control.Text = ":::"
        Me.CodeButton9Control.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormLx_Activar
        '
        Me.ClientSize = New System.Drawing.Size(857, 744)
        Me.Name = "FormLx_Activar"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.CodeTextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeTextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeTextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeTextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeTextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeTextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeTextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeTextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeTextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeTextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeTextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeTextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeTextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeTextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LicenseTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.DetailsPanel.ResumeLayout(False)
        Me.DetailsPanel.PerformLayout()
        CType(Me.CodeTextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeTextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ExpiryValueLabel As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel3 As System.Windows.Forms.Label
    Friend WithEvents CodeTextBox4 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodeTextBox2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodeTextBox1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ValueLabel1 As System.Windows.Forms.Label
    Friend WithEvents CodeTextBox5 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodeTextBox3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ValueLabel4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ValueLabel2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents CodeTextBox14 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodeTextBox13 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodeTextBox12 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodeTextBox11 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodeTextBox10 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodeTextBox9 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodeTextBox8 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodeTextBox7 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodeTextBox6 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ValueButton2Control As CapaRecursos.BotonGris
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents LicenseTypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents DetailsPanel As System.Windows.Forms.Panel
    Friend WithEvents ValueButton7Control As CapaRecursos.BotonGris
    Friend WithEvents ValueLabel7 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ValueButton8Control As CapaRecursos.BotonGris
    Friend WithEvents ValueLabel8 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents CodeTextBox15 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodeCaption15 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CodeCaption16 As System.Windows.Forms.Label
    Friend WithEvents CodeTextBox16 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodeButton9Control As CapaRecursos.BotonGris
End Class
