Imports CapaRecursos
Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class InvoicingForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.SendEmailCheckBox = New System.Windows.Forms.CheckBox()
        Me.InvoiceDateEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.DestinationTerminalEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.FinalTerminalEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.InitialTerminalEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.FinalClientEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.InitialClientEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.FinalDateEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.InitialDateEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.InvoiceDateButton = New CapaUtil.TellaNoBotonClick()
        Me.InvoiceDateLabel = New System.Windows.Forms.Label()
        Me.DestinationTerminalButton = New CapaUtil.TellaNoBotonClick()
        Me.DestinationTerminalDescription = New CapaUtil.TellaNoLabelFormat()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.FinalClientButton = New CapaUtil.TellaNoBotonClick()
        Me.FinalClientDescription = New CapaUtil.TellaNoLabelFormat()
        Me.FinalClientLabel = New System.Windows.Forms.Label()
        Me.InitialClientButton = New CapaUtil.TellaNoBotonClick()
        Me.InitialClientDescription = New CapaUtil.TellaNoLabelFormat()
        Me.InitialClientLabel = New System.Windows.Forms.Label()
        Me.PrintInvoicesCheckBox = New System.Windows.Forms.CheckBox()
        Me.FinalDateButton = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.InitialDateButton = New CapaUtil.TellaNoBotonClick()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FinalTerminalButton = New CapaUtil.TellaNoBotonClick()
        Me.FinalTerminalDescription = New CapaUtil.TellaNoLabelFormat()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.InitialTerminalButton = New CapaUtil.TellaNoBotonClick()
        Me.InitialTerminalDescription = New CapaUtil.TellaNoLabelFormat()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ErrorPanel = New System.Windows.Forms.Panel()
        Me.PrintWindowTextBox = New System.Windows.Forms.TextBox()
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ErrorTitleLabel = New System.Windows.Forms.Label()
        Me.EscapeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ErrorTextBox = New System.Windows.Forms.TextBox()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.InvoiceButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.OperationDateEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.OperationDateButton = New CapaUtil.TellaNoBotonClick()
        Me.OperationDateLabel = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        CType(Me.InvoiceDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DestinationTerminalEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalTerminalEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialTerminalEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalClientEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialClientEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ErrorPanel.SuspendLayout()
        CType(Me.OperationDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.InvoiceButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 369)
        Me.PanelPie.Size = New System.Drawing.Size(766, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ErrorPanel)
        Me.PanelPpal.Controls.Add(Me.MainPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(766, 438)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ErrorPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'MainPanel
        '
        Me.MainPanel.BackColor = System.Drawing.Color.White
        Me.MainPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainPanel.Controls.Add(Me.OperationDateEditor)
        Me.MainPanel.Controls.Add(Me.OperationDateButton)
        Me.MainPanel.Controls.Add(Me.OperationDateLabel)
        Me.MainPanel.Controls.Add(Me.SendEmailCheckBox)
        Me.MainPanel.Controls.Add(Me.InvoiceDateEditor)
        Me.MainPanel.Controls.Add(Me.DestinationTerminalEditor)
        Me.MainPanel.Controls.Add(Me.FinalTerminalEditor)
        Me.MainPanel.Controls.Add(Me.InitialTerminalEditor)
        Me.MainPanel.Controls.Add(Me.FinalClientEditor)
        Me.MainPanel.Controls.Add(Me.InitialClientEditor)
        Me.MainPanel.Controls.Add(Me.FinalDateEditor)
        Me.MainPanel.Controls.Add(Me.InitialDateEditor)
        Me.MainPanel.Controls.Add(Me.Calculator)
        Me.MainPanel.Controls.Add(Me.InvoiceDateButton)
        Me.MainPanel.Controls.Add(Me.InvoiceDateLabel)
        Me.MainPanel.Controls.Add(Me.DestinationTerminalButton)
        Me.MainPanel.Controls.Add(Me.DestinationTerminalDescription)
        Me.MainPanel.Controls.Add(Me.Label8)
        Me.MainPanel.Controls.Add(Me.FinalClientButton)
        Me.MainPanel.Controls.Add(Me.FinalClientDescription)
        Me.MainPanel.Controls.Add(Me.FinalClientLabel)
        Me.MainPanel.Controls.Add(Me.InitialClientButton)
        Me.MainPanel.Controls.Add(Me.InitialClientDescription)
        Me.MainPanel.Controls.Add(Me.InitialClientLabel)
        Me.MainPanel.Controls.Add(Me.PrintInvoicesCheckBox)
        Me.MainPanel.Controls.Add(Me.FinalDateButton)
        Me.MainPanel.Controls.Add(Me.Label4)
        Me.MainPanel.Controls.Add(Me.InitialDateButton)
        Me.MainPanel.Controls.Add(Me.Label3)
        Me.MainPanel.Controls.Add(Me.FinalTerminalButton)
        Me.MainPanel.Controls.Add(Me.FinalTerminalDescription)
        Me.MainPanel.Controls.Add(Me.Label2)
        Me.MainPanel.Controls.Add(Me.InitialTerminalButton)
        Me.MainPanel.Controls.Add(Me.InitialTerminalDescription)
        Me.MainPanel.Controls.Add(Me.Label6)
        Me.MainPanel.Location = New System.Drawing.Point(6, 6)
        Me.MainPanel.Name = "Panel1"
        Me.MainPanel.Size = New System.Drawing.Size(749, 357)
        Me.MainPanel.TabIndex = 22
        '
        'SendEmailCheckBox
        '
        Me.SendEmailCheckBox.AutoSize = True
        Me.SendEmailCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SendEmailCheckBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendEmailCheckBox.Location = New System.Drawing.Point(562, 312)
        Me.SendEmailCheckBox.Name = "EnviarMail"
        Me.SendEmailCheckBox.Size = New System.Drawing.Size(148, 22)
        Me.SendEmailCheckBox.TabIndex = 102
        Me.SendEmailCheckBox.Text = "Enviar por E-mail"
        Me.SendEmailCheckBox.UseVisualStyleBackColor = True
        '
        'InvoiceDateEditor
        '
        Me.InvoiceDateEditor.Enabled = False
        Me.InvoiceDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceDateEditor.Location = New System.Drawing.Point(152, 283)
        Me.InvoiceDateEditor.MaxLength = 10
        Me.InvoiceDateEditor.Name = "FechaFactura"
        Me.InvoiceDateEditor.Size = New System.Drawing.Size(100, 22)
        Me.InvoiceDateEditor.TabIndex = 27
        '
        'DestinationTerminalEditor
        '
        Me.DestinationTerminalEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DestinationTerminalEditor.Location = New System.Drawing.Point(152, 240)
        Me.DestinationTerminalEditor.MaxLength = 5
        Me.DestinationTerminalEditor.Name = "TerminalDestino"
        Me.DestinationTerminalEditor.Size = New System.Drawing.Size(62, 22)
        Me.DestinationTerminalEditor.TabIndex = 27
        '
        'FinalTerminalEditor
        '
        Me.FinalTerminalEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTerminalEditor.Location = New System.Drawing.Point(152, 196)
        Me.FinalTerminalEditor.MaxLength = 5
        Me.FinalTerminalEditor.Name = "TerminalFinal"
        Me.FinalTerminalEditor.Size = New System.Drawing.Size(62, 22)
        Me.FinalTerminalEditor.TabIndex = 27
        '
        'InitialTerminalEditor
        '
        Me.InitialTerminalEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialTerminalEditor.Location = New System.Drawing.Point(152, 158)
        Me.InitialTerminalEditor.MaxLength = 5
        Me.InitialTerminalEditor.Name = "TerminalInicial"
        Me.InitialTerminalEditor.Size = New System.Drawing.Size(62, 22)
        Me.InitialTerminalEditor.TabIndex = 27
        '
        'FinalClientEditor
        '
        Me.FinalClientEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientEditor.Location = New System.Drawing.Point(152, 110)
        Me.FinalClientEditor.MaxLength = 6
        Me.FinalClientEditor.Name = "ClienteFinal"
        Me.FinalClientEditor.Size = New System.Drawing.Size(62, 22)
        Me.FinalClientEditor.TabIndex = 26
        '
        'InitialClientEditor
        '
        Me.InitialClientEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientEditor.Location = New System.Drawing.Point(152, 70)
        Me.InitialClientEditor.MaxLength = 6
        Me.InitialClientEditor.Name = "ClienteInicial"
        Me.InitialClientEditor.Size = New System.Drawing.Size(62, 22)
        Me.InitialClientEditor.TabIndex = 100
        '
        'FinalDateEditor
        '
        Me.FinalDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalDateEditor.Location = New System.Drawing.Point(389, 22)
        Me.FinalDateEditor.MaxLength = 10
        Me.FinalDateEditor.Name = "FechaFinal"
        Me.FinalDateEditor.Size = New System.Drawing.Size(100, 22)
        Me.FinalDateEditor.TabIndex = 25
        '
        'InitialDateEditor
        '
        Me.InitialDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateEditor.Location = New System.Drawing.Point(152, 22)
        Me.InitialDateEditor.MaxLength = 10
        Me.InitialDateEditor.Name = "FechaInicial"
        Me.InitialDateEditor.Size = New System.Drawing.Size(86, 22)
        Me.InitialDateEditor.TabIndex = 24
        '
        'Calculator
        '
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.Black
        Me.Calculator.BackColorInterior = System.Drawing.Color.WhiteSmoke
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = 3
        Me.Calculator.BordeInternoTeclas = 2
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 1
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculator.ColorTexto = System.Drawing.Color.Empty
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(552, 21)
        Me.Calculator.MargenDer = 3
        Me.Calculator.MargenInf = 4
        Me.Calculator.MargenIzq = 3
        Me.Calculator.MargenSup = 3
        Me.Calculator.Name = "Calcul"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(190, 275)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'InvoiceDateButton
        '
        Me.InvoiceDateButton.BackColor = System.Drawing.Color.Transparent
        Me.InvoiceDateButton.CausesValidation = False
        Me.InvoiceDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceDateButton.Location = New System.Drawing.Point(258, 283)
        Me.InvoiceDateButton.Name = "BuscarFecha3"
        Me.InvoiceDateButton.Size = New System.Drawing.Size(45, 23)
        Me.InvoiceDateButton.TabIndex = 94
        Me.InvoiceDateButton.TabStop = False
        Me.InvoiceDateButton.Text = ". . ."
        Me.InvoiceDateButton.UseVisualStyleBackColor = False
        Me.InvoiceDateButton.Visible = False
        '
        'InvoiceDateLabel
        '
        Me.InvoiceDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceDateLabel.Location = New System.Drawing.Point(10, 283)
        Me.InvoiceDateLabel.Name = "Label9"
        Me.InvoiceDateLabel.Size = New System.Drawing.Size(90, 23)
        Me.InvoiceDateLabel.TabIndex = 92
        Me.InvoiceDateLabel.Text = "Fecha Factura"
        Me.InvoiceDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DestinationTerminalButton
        '
        Me.DestinationTerminalButton.BackColor = System.Drawing.Color.Transparent
        Me.DestinationTerminalButton.CausesValidation = False
        Me.DestinationTerminalButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DestinationTerminalButton.Location = New System.Drawing.Point(220, 240)
        Me.DestinationTerminalButton.Name = "BuscarTerm3"
        Me.DestinationTerminalButton.Size = New System.Drawing.Size(45, 23)
        Me.DestinationTerminalButton.TabIndex = 90
        Me.DestinationTerminalButton.TabStop = False
        Me.DestinationTerminalButton.Text = ". . ."
        Me.DestinationTerminalButton.UseVisualStyleBackColor = False
        '
        'DestinationTerminalDescription
        '
        Me.DestinationTerminalDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DestinationTerminalDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DestinationTerminalDescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DestinationTerminalDescription.Location = New System.Drawing.Point(271, 240)
        Me.DestinationTerminalDescription.Name = "DescTerm3"
        Me.DestinationTerminalDescription.Size = New System.Drawing.Size(264, 23)
        Me.DestinationTerminalDescription.TabIndex = 89
        Me.DestinationTerminalDescription.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DestinationTerminalDescription.Value = Nothing
        Me.DestinationTerminalDescription.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 240)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 23)
        Me.Label8.TabIndex = 88
        Me.Label8.Text = "Terminal Destino"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FinalClientButton
        '
        Me.FinalClientButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalClientButton.CausesValidation = False
        Me.FinalClientButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientButton.Location = New System.Drawing.Point(220, 110)
        Me.FinalClientButton.Name = "BuscarCliente2"
        Me.FinalClientButton.Size = New System.Drawing.Size(45, 23)
        Me.FinalClientButton.TabIndex = 85
        Me.FinalClientButton.TabStop = False
        Me.FinalClientButton.Text = ". . ."
        Me.FinalClientButton.UseVisualStyleBackColor = False
        '
        'FinalClientDescription
        '
        Me.FinalClientDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalClientDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalClientDescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientDescription.Location = New System.Drawing.Point(271, 110)
        Me.FinalClientDescription.Name = "DescCliente2"
        Me.FinalClientDescription.Size = New System.Drawing.Size(264, 23)
        Me.FinalClientDescription.TabIndex = 84
        Me.FinalClientDescription.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinalClientDescription.Value = Nothing
        Me.FinalClientDescription.VerFechaLimite = New Date(CType(0, Long))
        '
        'FinalClientLabel
        '
        Me.FinalClientLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientLabel.Location = New System.Drawing.Point(10, 110)
        Me.FinalClientLabel.Name = "Label5"
        Me.FinalClientLabel.Size = New System.Drawing.Size(107, 23)
        Me.FinalClientLabel.TabIndex = 83
        Me.FinalClientLabel.Text = "Cliente Final"
        Me.FinalClientLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialClientButton
        '
        Me.InitialClientButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialClientButton.CausesValidation = False
        Me.InitialClientButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientButton.Location = New System.Drawing.Point(220, 70)
        Me.InitialClientButton.Name = "BuscarCliente1"
        Me.InitialClientButton.Size = New System.Drawing.Size(45, 23)
        Me.InitialClientButton.TabIndex = 82
        Me.InitialClientButton.TabStop = False
        Me.InitialClientButton.Text = ". . ."
        Me.InitialClientButton.UseVisualStyleBackColor = False
        '
        'InitialClientDescription
        '
        Me.InitialClientDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialClientDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialClientDescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientDescription.Location = New System.Drawing.Point(271, 70)
        Me.InitialClientDescription.Name = "DescCliente1"
        Me.InitialClientDescription.Size = New System.Drawing.Size(264, 23)
        Me.InitialClientDescription.TabIndex = 81
        Me.InitialClientDescription.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitialClientDescription.Value = Nothing
        Me.InitialClientDescription.VerFechaLimite = New Date(CType(0, Long))
        '
        'InitialClientLabel
        '
        Me.InitialClientLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientLabel.Location = New System.Drawing.Point(10, 70)
        Me.InitialClientLabel.Name = "Label7"
        Me.InitialClientLabel.Size = New System.Drawing.Size(107, 23)
        Me.InitialClientLabel.TabIndex = 80
        Me.InitialClientLabel.Text = "Cliente Inicial"
        Me.InitialClientLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrintInvoicesCheckBox
        '
        Me.PrintInvoicesCheckBox.AutoSize = True
        Me.PrintInvoicesCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrintInvoicesCheckBox.Checked = True
        Me.PrintInvoicesCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PrintInvoicesCheckBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintInvoicesCheckBox.Location = New System.Drawing.Point(386, 311)
        Me.PrintInvoicesCheckBox.Name = "Imprimir"
        Me.PrintInvoicesCheckBox.Size = New System.Drawing.Size(149, 22)
        Me.PrintInvoicesCheckBox.TabIndex = 77
        Me.PrintInvoicesCheckBox.Text = "Imprimir Facturas"
        Me.PrintInvoicesCheckBox.UseVisualStyleBackColor = True
        '
        'FinalDateButton
        '
        Me.FinalDateButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalDateButton.CausesValidation = False
        Me.FinalDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalDateButton.Location = New System.Drawing.Point(495, 22)
        Me.FinalDateButton.Name = "BuscarFecha2"
        Me.FinalDateButton.Size = New System.Drawing.Size(45, 23)
        Me.FinalDateButton.TabIndex = 64
        Me.FinalDateButton.TabStop = False
        Me.FinalDateButton.Text = ". . ."
        Me.FinalDateButton.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(293, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 23)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = "Fecha Final"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialDateButton
        '
        Me.InitialDateButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialDateButton.CausesValidation = False
        Me.InitialDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateButton.Location = New System.Drawing.Point(244, 22)
        Me.InitialDateButton.Name = "BuscarFecha1"
        Me.InitialDateButton.Size = New System.Drawing.Size(45, 23)
        Me.InitialDateButton.TabIndex = 61
        Me.InitialDateButton.TabStop = False
        Me.InitialDateButton.Text = ". . ."
        Me.InitialDateButton.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 23)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "Fecha Inicial"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FinalTerminalButton
        '
        Me.FinalTerminalButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalTerminalButton.CausesValidation = False
        Me.FinalTerminalButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTerminalButton.Location = New System.Drawing.Point(220, 196)
        Me.FinalTerminalButton.Name = "BuscarTerm2"
        Me.FinalTerminalButton.Size = New System.Drawing.Size(45, 23)
        Me.FinalTerminalButton.TabIndex = 58
        Me.FinalTerminalButton.TabStop = False
        Me.FinalTerminalButton.Text = ". . ."
        Me.FinalTerminalButton.UseVisualStyleBackColor = False
        '
        'FinalTerminalDescription
        '
        Me.FinalTerminalDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalTerminalDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalTerminalDescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTerminalDescription.Location = New System.Drawing.Point(271, 196)
        Me.FinalTerminalDescription.Name = "DescTerm2"
        Me.FinalTerminalDescription.Size = New System.Drawing.Size(264, 23)
        Me.FinalTerminalDescription.TabIndex = 57
        Me.FinalTerminalDescription.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinalTerminalDescription.Value = Nothing
        Me.FinalTerminalDescription.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 196)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 23)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "Terminal Final"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialTerminalButton
        '
        Me.InitialTerminalButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialTerminalButton.CausesValidation = False
        Me.InitialTerminalButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialTerminalButton.Location = New System.Drawing.Point(220, 158)
        Me.InitialTerminalButton.Name = "BuscarTerm1"
        Me.InitialTerminalButton.Size = New System.Drawing.Size(45, 23)
        Me.InitialTerminalButton.TabIndex = 55
        Me.InitialTerminalButton.TabStop = False
        Me.InitialTerminalButton.Text = ". . ."
        Me.InitialTerminalButton.UseVisualStyleBackColor = False
        '
        'InitialTerminalDescription
        '
        Me.InitialTerminalDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialTerminalDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialTerminalDescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialTerminalDescription.Location = New System.Drawing.Point(271, 158)
        Me.InitialTerminalDescription.Name = "DescTerm1"
        Me.InitialTerminalDescription.Size = New System.Drawing.Size(264, 23)
        Me.InitialTerminalDescription.TabIndex = 54
        Me.InitialTerminalDescription.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitialTerminalDescription.Value = Nothing
        Me.InitialTerminalDescription.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 158)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 23)
        Me.Label6.TabIndex = 53
        Me.Label6.Text = "Terminal Inicial"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ErrorPanel
        '
        Me.ErrorPanel.BackColor = System.Drawing.Color.LightGray
        Me.ErrorPanel.Controls.Add(Me.PrintWindowTextBox)
        Me.ErrorPanel.Controls.Add(Me.PrintButton)
        Me.ErrorPanel.Controls.Add(Me.ErrorTitleLabel)
        Me.ErrorPanel.Controls.Add(Me.EscapeButton)
        Me.ErrorPanel.Controls.Add(Me.ErrorTextBox)
        Me.ErrorPanel.Location = New System.Drawing.Point(0, 0)
        Me.ErrorPanel.Name = "Panel2"
        Me.ErrorPanel.Size = New System.Drawing.Size(761, 435)
        Me.ErrorPanel.TabIndex = 23
        Me.ErrorPanel.Visible = False
        '
        'PrintWindowTextBox
        '
        Me.PrintWindowTextBox.Location = New System.Drawing.Point(347, 394)
        Me.PrintWindowTextBox.Name = "VentanaImpre"
        Me.PrintWindowTextBox.Size = New System.Drawing.Size(77, 26)
        Me.PrintWindowTextBox.TabIndex = 99
        Me.PrintWindowTextBox.Visible = False
        '
        'PrintButton
        '
        Me.PrintButton.Appearance = Appearance1
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(458, 389)
        Me.PrintButton.Name = "Funcion4"
        Me.PrintButton.PressedAppearance = Appearance1
        Me.PrintButton.Size = New System.Drawing.Size(116, 33)
        Me.PrintButton.TabIndex = 98
        Me.PrintButton.Text = "Imprimir -F2-"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ErrorTitleLabel
        '
        Me.ErrorTitleLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ErrorTitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorTitleLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorTitleLabel.ForeColor = System.Drawing.Color.White
        Me.ErrorTitleLabel.Location = New System.Drawing.Point(50, 13)
        Me.ErrorTitleLabel.Name = "Label10"
        Me.ErrorTitleLabel.Size = New System.Drawing.Size(661, 27)
        Me.ErrorTitleLabel.TabIndex = 97
        Me.ErrorTitleLabel.Text = "LISTA DE ERRORES EN EL PROCESO DE FACTURACIÓN"
        Me.ErrorTitleLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'EscapeButton
        '
        Me.EscapeButton.Appearance = Appearance2
        Me.EscapeButton.BackColor = System.Drawing.Color.Transparent
        Me.EscapeButton.ConHover = True
        Me.EscapeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EscapeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.EscapeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EscapeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.EscapeButton.Image = Nothing
        Me.EscapeButton.Location = New System.Drawing.Point(593, 389)
        Me.EscapeButton.Name = "Funcion3"
        Me.EscapeButton.PressedAppearance = Appearance2
        Me.EscapeButton.Size = New System.Drawing.Size(116, 33)
        Me.EscapeButton.TabIndex = 96
        Me.EscapeButton.Text = "Salir -Esc-"
        Me.EscapeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EscapeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ErrorTextBox
        '
        Me.ErrorTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorTextBox.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.ErrorTextBox.ForeColor = System.Drawing.Color.Black
        Me.ErrorTextBox.Location = New System.Drawing.Point(50, 45)
        Me.ErrorTextBox.Multiline = True
        Me.ErrorTextBox.Name = "Ventana"
        Me.ErrorTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ErrorTextBox.Size = New System.Drawing.Size(661, 317)
        Me.ErrorTextBox.TabIndex = 0
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance3
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(317, 15)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance3
        Me.HelpButton.Size = New System.Drawing.Size(124, 39)
        Me.HelpButton.TabIndex = 97
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance4
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(39, 15)
        Me.ExitButton.Name = "Funcion2"
        Me.ExitButton.PressedAppearance = Appearance4
        Me.ExitButton.Size = New System.Drawing.Size(124, 39)
        Me.ExitButton.TabIndex = 95
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'InvoiceButton
        '
        Me.InvoiceButton.Appearance = Appearance5
        Me.InvoiceButton.BackColor = System.Drawing.Color.Transparent
        Me.InvoiceButton.ConHover = True
        Me.InvoiceButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.InvoiceButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.InvoiceButton.Image = Nothing
        Me.InvoiceButton.Location = New System.Drawing.Point(594, 15)
        Me.InvoiceButton.Name = "Funcion1"
        Me.InvoiceButton.PressedAppearance = Appearance5
        Me.InvoiceButton.Size = New System.Drawing.Size(125, 39)
        Me.InvoiceButton.TabIndex = 96
        Me.InvoiceButton.Text = "Facturar"
        Me.InvoiceButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InvoiceButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'OperationDateEditor
        '
        Me.OperationDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperationDateEditor.Location = New System.Drawing.Point(152, 314)
        Me.OperationDateEditor.MaxLength = 10
        Me.OperationDateEditor.Name = "FechaOperacion"
        Me.OperationDateEditor.Size = New System.Drawing.Size(100, 22)
        Me.OperationDateEditor.TabIndex = 104
        '
        'OperationDateButton
        '
        Me.OperationDateButton.BackColor = System.Drawing.Color.Transparent
        Me.OperationDateButton.CausesValidation = False
        Me.OperationDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperationDateButton.Location = New System.Drawing.Point(258, 314)
        Me.OperationDateButton.Name = "BuscarFecha4"
        Me.OperationDateButton.Size = New System.Drawing.Size(45, 23)
        Me.OperationDateButton.TabIndex = 106
        Me.OperationDateButton.TabStop = False
        Me.OperationDateButton.Text = ". . ."
        Me.OperationDateButton.UseVisualStyleBackColor = False
        '
        'OperationDateLabel
        '
        Me.OperationDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperationDateLabel.Location = New System.Drawing.Point(10, 314)
        Me.OperationDateLabel.Name = "Label1"
        Me.OperationDateLabel.Size = New System.Drawing.Size(107, 23)
        Me.OperationDateLabel.TabIndex = 105
        Me.OperationDateLabel.Text = "Fecha Operación"
        Me.OperationDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InvoicingForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(766, 438)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvFacturacion"
        Me.ShowInTaskbar = False
        Me.Text = "PROCESO DE FACTURACIÓN"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        CType(Me.InvoiceDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DestinationTerminalEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalTerminalEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialTerminalEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ErrorPanel.ResumeLayout(False)
        Me.ErrorPanel.PerformLayout()
        CType(Me.OperationDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents FinalDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents InitialDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FinalTerminalButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FinalTerminalDescription As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents InitialTerminalButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitialTerminalDescription As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PrintInvoicesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FinalClientButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FinalClientDescription As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FinalClientLabel As System.Windows.Forms.Label
    Friend WithEvents InitialClientButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitialClientDescription As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InitialClientLabel As System.Windows.Forms.Label
    Friend WithEvents InvoiceDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InvoiceDateLabel As System.Windows.Forms.Label
    Friend WithEvents DestinationTerminalButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DestinationTerminalDescription As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InvoiceButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents InitialDateEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents InvoiceDateEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents DestinationTerminalEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents FinalTerminalEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents InitialTerminalEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents FinalClientEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents InitialClientEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents FinalDateEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents ErrorPanel As System.Windows.Forms.Panel
    Friend WithEvents EscapeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ErrorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ErrorTitleLabel As System.Windows.Forms.Label
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PrintWindowTextBox As System.Windows.Forms.TextBox
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SendEmailCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OperationDateEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents OperationDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents OperationDateLabel As System.Windows.Forms.Label
End Class
