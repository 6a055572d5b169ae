<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VoucherSelectionForm2

    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim AppearanceAguaMarina As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceNaranja As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.ValuesPanel = New System.Windows.Forms.Panel()
        Me.Status3Label = New System.Windows.Forms.Label()
        Me.Status2Label = New System.Windows.Forms.Label()
        Me.LblEstado1 = New System.Windows.Forms.Label()
        Me.Voucher3Group = New System.Windows.Forms.GroupBox()
        Me.Clear3Button = New CapaUtil.TellaNoBotonClick()
        Me.Number3Caption = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Terminal3Value = New System.Windows.Forms.Label()
        Me.Number3Button = New CapaUtil.TellaNoBotonClick()
        Me.Number3Value = New System.Windows.Forms.Label()
        Me.Terminal3Button = New CapaUtil.TellaNoBotonClick()
        Me.Voucher2Group = New System.Windows.Forms.GroupBox()
        Me.Clear2Button = New CapaUtil.TellaNoBotonClick()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Terminal2Value = New System.Windows.Forms.Label()
        Me.Number2Button = New CapaUtil.TellaNoBotonClick()
        Me.Number2Value = New System.Windows.Forms.Label()
        Me.Terminal2Button = New CapaUtil.TellaNoBotonClick()
        Me.Voucher1Group = New System.Windows.Forms.GroupBox()
        Me.Clear1Button = New CapaUtil.TellaNoBotonClick()
        Me.Number1Label = New System.Windows.Forms.Label()
        Me.Terminal1Caption = New System.Windows.Forms.Label()
        Me.Terminal1Value = New System.Windows.Forms.Label()
        Me.Number1Button = New CapaUtil.TellaNoBotonClick()
        Me.Number1Value = New System.Windows.Forms.Label()
        Me.Terminal1Button = New CapaUtil.TellaNoBotonClick()
        Me.ButtonsPanel = New System.Windows.Forms.Panel()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SummaryPanel = New System.Windows.Forms.Panel()
        Me.DifferenceCaption = New System.Windows.Forms.Label()
        Me.DifferenceValue = New CapaUtil.TellaNoLabelFormat()
        Me.AmountCaption = New System.Windows.Forms.Label()
        Me.AmountValue = New CapaUtil.TellaNoLabelFormat()
        Me.PanelPpal.SuspendLayout()
        Me.ValuesPanel.SuspendLayout()
        Me.Voucher3Group.SuspendLayout()
        Me.Voucher2Group.SuspendLayout()
        Me.Voucher1Group.SuspendLayout()
        Me.ButtonsPanel.SuspendLayout()
        Me.SummaryPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.SummaryPanel)
        Me.PanelPpal.Controls.Add(Me.ButtonsPanel)
        Me.PanelPpal.Controls.Add(Me.ValuesPanel)
        Me.PanelPpal.Controls.Add(Me.Calculator)
        Me.PanelPpal.Size = New System.Drawing.Size(898, 364)
        '
        'Calculator
        '
        Me.Calculator.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.Black
        Me.Calculator.BackColorInterior = System.Drawing.Color.White
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = 3
        Me.Calculator.BordeInternoTeclas = 2
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 1
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(665, 10)
        Me.Calculator.MargenDer = 8
        Me.Calculator.MargenInf = 8
        Me.Calculator.MargenIzq = 8
        Me.Calculator.MargenSup = 8
        Me.Calculator.Name = "Calculadora"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 3
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(225, 249)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'ValuesPanel
        '
        Me.ValuesPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ValuesPanel.BackColor = System.Drawing.Color.White
        Me.ValuesPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValuesPanel.Controls.Add(Me.Status3Label)
        Me.ValuesPanel.Controls.Add(Me.Status2Label)
        Me.ValuesPanel.Controls.Add(Me.LblEstado1)
        Me.ValuesPanel.Controls.Add(Me.Voucher3Group)
        Me.ValuesPanel.Controls.Add(Me.Voucher2Group)
        Me.ValuesPanel.Controls.Add(Me.Voucher1Group)
        Me.ValuesPanel.Location = New System.Drawing.Point(6, 7)
        Me.ValuesPanel.Name = "PanelVales"
        Me.ValuesPanel.Size = New System.Drawing.Size(650, 249)
        Me.ValuesPanel.TabIndex = 68
        '
        'Status3Label
        '
        Me.Status3Label.BackColor = System.Drawing.Color.Red
        Me.Status3Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Status3Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status3Label.ForeColor = System.Drawing.Color.White
        Me.Status3Label.Location = New System.Drawing.Point(452, 18)
        Me.Status3Label.Name = "LblEstado3"
        Me.Status3Label.Size = New System.Drawing.Size(168, 23)
        Me.Status3Label.TabIndex = 141
        Me.Status3Label.Text = "VALE GASTADO"
        Me.Status3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Status3Label.Visible = False
        '
        'Status2Label
        '
        Me.Status2Label.BackColor = System.Drawing.Color.Red
        Me.Status2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Status2Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status2Label.ForeColor = System.Drawing.Color.White
        Me.Status2Label.Location = New System.Drawing.Point(240, 18)
        Me.Status2Label.Name = "LblEstado2"
        Me.Status2Label.Size = New System.Drawing.Size(168, 23)
        Me.Status2Label.TabIndex = 141
        Me.Status2Label.Text = "VALE GASTADO"
        Me.Status2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Status2Label.Visible = False
        '
        'LblEstado1
        '
        Me.LblEstado1.BackColor = System.Drawing.Color.Red
        Me.LblEstado1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEstado1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEstado1.ForeColor = System.Drawing.Color.White
        Me.LblEstado1.Location = New System.Drawing.Point(29, 18)
        Me.LblEstado1.Name = "LblEstado1"
        Me.LblEstado1.Size = New System.Drawing.Size(168, 23)
        Me.LblEstado1.TabIndex = 141
        Me.LblEstado1.Text = "VALE GASTADO"
        Me.LblEstado1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblEstado1.Visible = False
        '
        'Voucher3Group
        '
        Me.Voucher3Group.BackColor = System.Drawing.Color.White
        Me.Voucher3Group.Controls.Add(Me.Clear3Button)
        Me.Voucher3Group.Controls.Add(Me.Number3Caption)
        Me.Voucher3Group.Controls.Add(Me.Label8)
        Me.Voucher3Group.Controls.Add(Me.Terminal3Value)
        Me.Voucher3Group.Controls.Add(Me.Number3Button)
        Me.Voucher3Group.Controls.Add(Me.Number3Value)
        Me.Voucher3Group.Controls.Add(Me.Terminal3Button)
        Me.Voucher3Group.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Voucher3Group.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Voucher3Group.Location = New System.Drawing.Point(438, 55)
        Me.Voucher3Group.Name = "GroupVale3"
        Me.Voucher3Group.Size = New System.Drawing.Size(197, 155)
        Me.Voucher3Group.TabIndex = 144
        Me.Voucher3Group.TabStop = False
        Me.Voucher3Group.Text = " Vale"
        '
        'Clear3Button
        '
        Me.Clear3Button.BackColor = System.Drawing.Color.Transparent
        Me.Clear3Button.CausesValidation = False
        Me.Clear3Button.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clear3Button.Location = New System.Drawing.Point(124, 125)
        Me.Clear3Button.Name = "BtnBorrar3"
        Me.Clear3Button.Size = New System.Drawing.Size(57, 23)
        Me.Clear3Button.TabIndex = 163
        Me.Clear3Button.TabStop = False
        Me.Clear3Button.Text = "Borrar"
        Me.Clear3Button.UseVisualStyleBackColor = False
        '
        'Number3Caption
        '
        Me.Number3Caption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Number3Caption.ForeColor = System.Drawing.Color.Black
        Me.Number3Caption.Location = New System.Drawing.Point(10, 38)
        Me.Number3Caption.Name = "Label5"
        Me.Number3Caption.Size = New System.Drawing.Size(63, 23)
        Me.Number3Caption.TabIndex = 122
        Me.Number3Caption.Text = "Número"
        Me.Number3Caption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(10, 80)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 23)
        Me.Label8.TabIndex = 125
        Me.Label8.Text = "Terminal"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Terminal3Value
        '
        Me.Terminal3Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Terminal3Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Terminal3Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Terminal3Value.ForeColor = System.Drawing.Color.Black
        Me.Terminal3Value.Location = New System.Drawing.Point(75, 80)
        Me.Terminal3Value.Name = "LblTerminal3"
        Me.Terminal3Value.Size = New System.Drawing.Size(63, 23)
        Me.Terminal3Value.TabIndex = 138
        Me.Terminal3Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number3Button
        '
        Me.Number3Button.BackColor = System.Drawing.Color.Transparent
        Me.Number3Button.CausesValidation = False
        Me.Number3Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Number3Button.Location = New System.Drawing.Point(144, 38)
        Me.Number3Button.Name = "BtnNumero3"
        Me.Number3Button.Size = New System.Drawing.Size(37, 23)
        Me.Number3Button.TabIndex = 123
        Me.Number3Button.TabStop = False
        Me.Number3Button.Text = ". . ."
        Me.Number3Button.UseVisualStyleBackColor = False
        '
        'Number3Value
        '
        Me.Number3Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Number3Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number3Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Number3Value.ForeColor = System.Drawing.Color.Black
        Me.Number3Value.Location = New System.Drawing.Point(75, 38)
        Me.Number3Value.Name = "LblNumero3"
        Me.Number3Value.Size = New System.Drawing.Size(63, 23)
        Me.Number3Value.TabIndex = 137
        Me.Number3Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Terminal3Button
        '
        Me.Terminal3Button.BackColor = System.Drawing.Color.Transparent
        Me.Terminal3Button.CausesValidation = False
        Me.Terminal3Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Terminal3Button.Location = New System.Drawing.Point(144, 80)
        Me.Terminal3Button.Name = "BtnTerminal3"
        Me.Terminal3Button.Size = New System.Drawing.Size(37, 23)
        Me.Terminal3Button.TabIndex = 132
        Me.Terminal3Button.TabStop = False
        Me.Terminal3Button.Text = ". . ."
        Me.Terminal3Button.UseVisualStyleBackColor = False
        '
        'Voucher2Group
        '
        Me.Voucher2Group.BackColor = System.Drawing.Color.White
        Me.Voucher2Group.Controls.Add(Me.Clear2Button)
        Me.Voucher2Group.Controls.Add(Me.Label2)
        Me.Voucher2Group.Controls.Add(Me.Label6)
        Me.Voucher2Group.Controls.Add(Me.Terminal2Value)
        Me.Voucher2Group.Controls.Add(Me.Number2Button)
        Me.Voucher2Group.Controls.Add(Me.Number2Value)
        Me.Voucher2Group.Controls.Add(Me.Terminal2Button)
        Me.Voucher2Group.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Voucher2Group.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Voucher2Group.Location = New System.Drawing.Point(227, 55)
        Me.Voucher2Group.Name = "GroupVale2"
        Me.Voucher2Group.Size = New System.Drawing.Size(197, 155)
        Me.Voucher2Group.TabIndex = 143
        Me.Voucher2Group.TabStop = False
        Me.Voucher2Group.Text = " Vale"
        '
        'Clear2Button
        '
        Me.Clear2Button.BackColor = System.Drawing.Color.Transparent
        Me.Clear2Button.CausesValidation = False
        Me.Clear2Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clear2Button.Location = New System.Drawing.Point(124, 125)
        Me.Clear2Button.Name = "BtnBorrar2"
        Me.Clear2Button.Size = New System.Drawing.Size(57, 23)
        Me.Clear2Button.TabIndex = 163
        Me.Clear2Button.TabStop = False
        Me.Clear2Button.Text = "Borrar"
        Me.Clear2Button.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(10, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 23)
        Me.Label2.TabIndex = 122
        Me.Label2.Text = "Número"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(10, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 23)
        Me.Label6.TabIndex = 125
        Me.Label6.Text = "Terminal"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Terminal2Value
        '
        Me.Terminal2Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Terminal2Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Terminal2Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Terminal2Value.ForeColor = System.Drawing.Color.Black
        Me.Terminal2Value.Location = New System.Drawing.Point(75, 80)
        Me.Terminal2Value.Name = "LblTerminal2"
        Me.Terminal2Value.Size = New System.Drawing.Size(63, 23)
        Me.Terminal2Value.TabIndex = 138
        Me.Terminal2Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number2Button
        '
        Me.Number2Button.BackColor = System.Drawing.Color.Transparent
        Me.Number2Button.CausesValidation = False
        Me.Number2Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Number2Button.Location = New System.Drawing.Point(144, 38)
        Me.Number2Button.Name = "BtnNumero2"
        Me.Number2Button.Size = New System.Drawing.Size(37, 23)
        Me.Number2Button.TabIndex = 123
        Me.Number2Button.TabStop = False
        Me.Number2Button.Text = ". . ."
        Me.Number2Button.UseVisualStyleBackColor = False
        '
        'Number2Value
        '
        Me.Number2Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Number2Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number2Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Number2Value.ForeColor = System.Drawing.Color.Black
        Me.Number2Value.Location = New System.Drawing.Point(75, 38)
        Me.Number2Value.Name = "LblNumero2"
        Me.Number2Value.Size = New System.Drawing.Size(63, 23)
        Me.Number2Value.TabIndex = 137
        Me.Number2Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Terminal2Button
        '
        Me.Terminal2Button.BackColor = System.Drawing.Color.Transparent
        Me.Terminal2Button.CausesValidation = False
        Me.Terminal2Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Terminal2Button.Location = New System.Drawing.Point(144, 80)
        Me.Terminal2Button.Name = "BtnTerminal2"
        Me.Terminal2Button.Size = New System.Drawing.Size(37, 23)
        Me.Terminal2Button.TabIndex = 132
        Me.Terminal2Button.TabStop = False
        Me.Terminal2Button.Text = ". . ."
        Me.Terminal2Button.UseVisualStyleBackColor = False
        '
        'Voucher1Group
        '
        Me.Voucher1Group.BackColor = System.Drawing.Color.White
        Me.Voucher1Group.Controls.Add(Me.Clear1Button)
        Me.Voucher1Group.Controls.Add(Me.Number1Label)
        Me.Voucher1Group.Controls.Add(Me.Terminal1Caption)
        Me.Voucher1Group.Controls.Add(Me.Terminal1Value)
        Me.Voucher1Group.Controls.Add(Me.Number1Button)
        Me.Voucher1Group.Controls.Add(Me.Number1Value)
        Me.Voucher1Group.Controls.Add(Me.Terminal1Button)
        Me.Voucher1Group.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Voucher1Group.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Voucher1Group.Location = New System.Drawing.Point(16, 55)
        Me.Voucher1Group.Name = "GroupVale1"
        Me.Voucher1Group.Size = New System.Drawing.Size(197, 155)
        Me.Voucher1Group.TabIndex = 142
        Me.Voucher1Group.TabStop = False
        Me.Voucher1Group.Text = " Vale"
        '
        'Clear1Button
        '
        Me.Clear1Button.BackColor = System.Drawing.Color.Transparent
        Me.Clear1Button.CausesValidation = False
        Me.Clear1Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clear1Button.Location = New System.Drawing.Point(124, 125)
        Me.Clear1Button.Name = "BtnBorrar1"
        Me.Clear1Button.Size = New System.Drawing.Size(57, 23)
        Me.Clear1Button.TabIndex = 163
        Me.Clear1Button.TabStop = False
        Me.Clear1Button.Text = "Borrar"
        Me.Clear1Button.UseVisualStyleBackColor = False
        '
        'Number1Label
        '
        Me.Number1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Number1Label.ForeColor = System.Drawing.Color.Black
        Me.Number1Label.Location = New System.Drawing.Point(10, 38)
        Me.Number1Label.Name = "LabelNumero1"
        Me.Number1Label.Size = New System.Drawing.Size(63, 23)
        Me.Number1Label.TabIndex = 122
        Me.Number1Label.Text = "Número"
        Me.Number1Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Terminal1Caption
        '
        Me.Terminal1Caption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Terminal1Caption.ForeColor = System.Drawing.Color.Black
        Me.Terminal1Caption.Location = New System.Drawing.Point(10, 80)
        Me.Terminal1Caption.Name = "LabelTerminal1"
        Me.Terminal1Caption.Size = New System.Drawing.Size(63, 23)
        Me.Terminal1Caption.TabIndex = 125
        Me.Terminal1Caption.Text = "Terminal"
        Me.Terminal1Caption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Terminal1Value
        '
        Me.Terminal1Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Terminal1Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Terminal1Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Terminal1Value.ForeColor = System.Drawing.Color.Black
        Me.Terminal1Value.Location = New System.Drawing.Point(75, 80)
        Me.Terminal1Value.Name = "LblTerminal1"
        Me.Terminal1Value.Size = New System.Drawing.Size(63, 23)
        Me.Terminal1Value.TabIndex = 138
        Me.Terminal1Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number1Button
        '
        Me.Number1Button.BackColor = System.Drawing.Color.Transparent
        Me.Number1Button.CausesValidation = False
        Me.Number1Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Number1Button.Location = New System.Drawing.Point(144, 38)
        Me.Number1Button.Name = "BtnNumero1"
        Me.Number1Button.Size = New System.Drawing.Size(37, 23)
        Me.Number1Button.TabIndex = 123
        Me.Number1Button.TabStop = False
        Me.Number1Button.Text = ". . ."
        Me.Number1Button.UseVisualStyleBackColor = False
        '
        'Number1Value
        '
        Me.Number1Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Number1Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number1Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Number1Value.ForeColor = System.Drawing.Color.Black
        Me.Number1Value.Location = New System.Drawing.Point(75, 38)
        Me.Number1Value.Name = "LblNumero1"
        Me.Number1Value.Size = New System.Drawing.Size(63, 23)
        Me.Number1Value.TabIndex = 137
        Me.Number1Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Terminal1Button
        '
        Me.Terminal1Button.BackColor = System.Drawing.Color.Transparent
        Me.Terminal1Button.CausesValidation = False
        Me.Terminal1Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Terminal1Button.Location = New System.Drawing.Point(144, 80)
        Me.Terminal1Button.Name = "BtnTerminal1"
        Me.Terminal1Button.Size = New System.Drawing.Size(37, 23)
        Me.Terminal1Button.TabIndex = 132
        Me.Terminal1Button.TabStop = False
        Me.Terminal1Button.Text = ". . ."
        Me.Terminal1Button.UseVisualStyleBackColor = False
        '
        'ButtonsPanel
        '
        Me.ButtonsPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonsPanel.BackColor = System.Drawing.Color.White
        Me.ButtonsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ButtonsPanel.Controls.Add(Me.CancelButton)
        Me.ButtonsPanel.Controls.Add(Me.AcceptButton)
        Me.ButtonsPanel.Location = New System.Drawing.Point(285, 262)
        Me.ButtonsPanel.Name = "PanelBotones"
        Me.ButtonsPanel.Size = New System.Drawing.Size(605, 91)
        Me.ButtonsPanel.TabIndex = 70
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.Appearance = AppearanceAguaMarina
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(56, 24)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = AppearanceAguaMarina
        Me.CancelButton.Size = New System.Drawing.Size(131, 40)
        Me.CancelButton.TabIndex = 56
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.Appearance = AppearanceNaranja
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(416, 24)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = AppearanceNaranja
        Me.AcceptButton.Size = New System.Drawing.Size(131, 40)
        Me.AcceptButton.TabIndex = 55
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'SummaryPanel
        '
        Me.SummaryPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SummaryPanel.BackColor = System.Drawing.Color.White
        Me.SummaryPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SummaryPanel.Controls.Add(Me.DifferenceCaption)
        Me.SummaryPanel.Controls.Add(Me.DifferenceValue)
        Me.SummaryPanel.Controls.Add(Me.AmountCaption)
        Me.SummaryPanel.Controls.Add(Me.AmountValue)
        Me.SummaryPanel.Location = New System.Drawing.Point(6, 262)
        Me.SummaryPanel.Name = "Panel1"
        Me.SummaryPanel.Size = New System.Drawing.Size(271, 91)
        Me.SummaryPanel.TabIndex = 72
        '
        'DifferenceCaption
        '
        Me.DifferenceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DifferenceCaption.ForeColor = System.Drawing.Color.Navy
        Me.DifferenceCaption.Location = New System.Drawing.Point(23, 50)
        Me.DifferenceCaption.Name = "LabelDif"
        Me.DifferenceCaption.Size = New System.Drawing.Size(134, 23)
        Me.DifferenceCaption.TabIndex = 157
        Me.DifferenceCaption.Text = "Vale Diferencia"
        Me.DifferenceCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DifferenceValue
        '
        Me.DifferenceValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DifferenceValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DifferenceValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DifferenceValue.ForeColor = System.Drawing.Color.Navy
        Me.DifferenceValue.Location = New System.Drawing.Point(163, 50)
        Me.DifferenceValue.Name = "LblDiferencia"
        Me.DifferenceValue.Size = New System.Drawing.Size(80, 23)
        Me.DifferenceValue.TabIndex = 156
        Me.DifferenceValue.Text = "88,00 €"
        Me.DifferenceValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DifferenceValue.Value = CType(88D, Decimal)
        Me.DifferenceValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.DifferenceValue.VerFechaLimite = New Date(0L)
        Me.DifferenceValue.VerMoneda = True
        '
        'AmountCaption
        '
        Me.AmountCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountCaption.Location = New System.Drawing.Point(23, 17)
        Me.AmountCaption.Name = "Label7"
        Me.AmountCaption.Size = New System.Drawing.Size(134, 23)
        Me.AmountCaption.TabIndex = 146
        Me.AmountCaption.Text = "Importe del pago"
        Me.AmountCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmountValue
        '
        Me.AmountValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AmountValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountValue.Location = New System.Drawing.Point(163, 17)
        Me.AmountValue.Name = "LblImporte"
        Me.AmountValue.Size = New System.Drawing.Size(80, 23)
        Me.AmountValue.TabIndex = 145
        Me.AmountValue.Text = "88,00 €"
        Me.AmountValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AmountValue.Value = CType(88D, Decimal)
        Me.AmountValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.AmountValue.VerFechaLimite = New Date(0L)
        Me.AmountValue.VerMoneda = True
        '
        'VoucherSelectionForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(898, 364)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvValesLectura"
        Me.ShowInTaskbar = False
        Me.Text = "SELECCIÓN DE VALES"
        Me.PanelPpal.ResumeLayout(False)
        Me.ValuesPanel.ResumeLayout(False)
        Me.Voucher3Group.ResumeLayout(False)
        Me.Voucher2Group.ResumeLayout(False)
        Me.Voucher1Group.ResumeLayout(False)
        Me.ButtonsPanel.ResumeLayout(False)
        Me.SummaryPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents ValuesPanel As System.Windows.Forms.Panel
    Friend WithEvents Number1Label As System.Windows.Forms.Label
    Friend WithEvents Number1Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents Terminal1Caption As System.Windows.Forms.Label
    Friend WithEvents ButtonsPanel As System.Windows.Forms.Panel
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Terminal1Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents Terminal1Value As System.Windows.Forms.Label
    Friend WithEvents Number1Value As System.Windows.Forms.Label
    Friend WithEvents LblEstado1 As System.Windows.Forms.Label
    Friend WithEvents Voucher1Group As System.Windows.Forms.GroupBox
    Friend WithEvents Voucher3Group As System.Windows.Forms.GroupBox
    Friend WithEvents Number3Caption As System.Windows.Forms.Label
    Friend WithEvents Status3Label As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Terminal3Value As System.Windows.Forms.Label
    Friend WithEvents Number3Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents Number3Value As System.Windows.Forms.Label
    Friend WithEvents Terminal3Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents Voucher2Group As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Status2Label As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Terminal2Value As System.Windows.Forms.Label
    Friend WithEvents Number2Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents Number2Value As System.Windows.Forms.Label
    Friend WithEvents Terminal2Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents SummaryPanel As System.Windows.Forms.Panel
    Friend WithEvents AmountCaption As System.Windows.Forms.Label
    Friend WithEvents AmountValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DifferenceCaption As System.Windows.Forms.Label
    Friend WithEvents DifferenceValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Clear3Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents Clear2Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents Clear1Button As CapaUtil.TellaNoBotonClick
End Class
