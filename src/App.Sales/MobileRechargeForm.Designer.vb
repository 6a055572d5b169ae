<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MobileRechargeForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Apariencia1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Apariencia2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Apariencia5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Apariencia6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.SendButton = New CapaUtil.TellaNoBotonSinFoco
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco
        Me.RechargePanel = New System.Windows.Forms.Panel
        Me.PhoneErrorLabel = New System.Windows.Forms.Label
        Me.PhoneTextBox2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.PhoneTextBox1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.AmountValueLabel = New CapaUtil.TellaNoLabelFormat
        Me.AmountButton = New CapaUtil.TellaNoBotonClick
        Me.AmountLabel = New System.Windows.Forms.Label
        Me.PhoneButton2 = New CapaUtil.TellaNoBotonClick
        Me.Label4 = New System.Windows.Forms.Label
        Me.PhoneButton1 = New CapaUtil.TellaNoBotonClick
        Me.Label3 = New System.Windows.Forms.Label
        Me.OperatorLabel = New System.Windows.Forms.Label
        Me.OperatorButton = New CapaUtil.TellaNoBotonClick
        Me.OperatorCaptionLabel = New System.Windows.Forms.Label
        Me.CalculatorPanel = New System.Windows.Forms.Panel
        Me.Calculator = New CapaUtil.zCalculadora
        Me.RefundPanel = New System.Windows.Forms.Panel
        Me.RefundPhoneLabel = New System.Windows.Forms.Label
        Me.RefundAmountLabel = New CapaUtil.TellaNoLabelFormat
        Me.RefundOperatorLabel = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.RefundOperatorCaptionLabel = New System.Windows.Forms.Label
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.RechargePanel.SuspendLayout()
        CType(Me.PhoneTextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PhoneTextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CalculatorPanel.SuspendLayout()
        Me.RefundPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.StatusLabel)
        Me.PanelPie.Controls.Add(Me.SendButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 338)
        Me.PanelPie.Size = New System.Drawing.Size(735, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.RefundPanel)
        Me.PanelPpal.Controls.Add(Me.RechargePanel)
        Me.PanelPpal.Controls.Add(Me.CalculatorPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(735, 407)
        Me.PanelPpal.Controls.SetChildIndex(Me.CalculatorPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.RechargePanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.RefundPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'StatusLabel
        '
        Me.StatusLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatusLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StatusLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.Black
        Me.StatusLabel.Location = New System.Drawing.Point(206, 21)
        Me.StatusLabel.Name = "LblEstado"
        Me.StatusLabel.Size = New System.Drawing.Size(322, 22)
        Me.StatusLabel.TabIndex = 53
        Me.StatusLabel.Text = "Estado..."
        '
        'SendButton
        '
        Me.SendButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SendButton.Appearance = Apariencia1
        Me.SendButton.BackColor = System.Drawing.Color.Transparent
        Me.SendButton.ConHover = True
        Me.SendButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SendButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendButton.Icono = Nothing
        Me.SendButton.Image = Nothing
        Me.SendButton.Location = New System.Drawing.Point(538, 13)
        Me.SendButton.Name = "BtnEnviar"
        Me.SendButton.PressedAppearance = Apariencia1
        Me.SendButton.Size = New System.Drawing.Size(140, 40)
        Me.SendButton.TabIndex = 52
        Me.SendButton.Text = "RECARGA"
        Me.SendButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SendButton.VerBotonComo = Nothing
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Apariencia2
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(54, 13)
        Me.CancelButton.Name = "BtnSalir"
        Me.CancelButton.PressedAppearance = Apariencia2
        Me.CancelButton.Size = New System.Drawing.Size(140, 40)
        Me.CancelButton.TabIndex = 51
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'RechargePanel
        '
        Me.RechargePanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RechargePanel.BackColor = System.Drawing.Color.White
        Me.RechargePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RechargePanel.Controls.Add(Me.PhoneErrorLabel)
        Me.RechargePanel.Controls.Add(Me.PhoneTextBox2)
        Me.RechargePanel.Controls.Add(Me.PhoneTextBox1)
        Me.RechargePanel.Controls.Add(Me.AmountValueLabel)
        Me.RechargePanel.Controls.Add(Me.AmountButton)
        Me.RechargePanel.Controls.Add(Me.AmountLabel)
        Me.RechargePanel.Controls.Add(Me.PhoneButton2)
        Me.RechargePanel.Controls.Add(Me.Label4)
        Me.RechargePanel.Controls.Add(Me.PhoneButton1)
        Me.RechargePanel.Controls.Add(Me.Label3)
        Me.RechargePanel.Controls.Add(Me.OperatorLabel)
        Me.RechargePanel.Controls.Add(Me.OperatorButton)
        Me.RechargePanel.Controls.Add(Me.OperatorCaptionLabel)
        Me.RechargePanel.Location = New System.Drawing.Point(12, 12)
        Me.RechargePanel.Name = "PanelRecarga"
        Me.RechargePanel.Size = New System.Drawing.Size(433, 316)
        Me.RechargePanel.TabIndex = 38
        '
        'PhoneErrorLabel
        '
        Me.PhoneErrorLabel.BackColor = System.Drawing.Color.Red
        Me.PhoneErrorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneErrorLabel.ForeColor = System.Drawing.Color.White
        Me.PhoneErrorLabel.Location = New System.Drawing.Point(162, 192)
        Me.PhoneErrorLabel.Name = "LblErrorTel"
        Me.PhoneErrorLabel.Size = New System.Drawing.Size(233, 24)
        Me.PhoneErrorLabel.TabIndex = 154
        Me.PhoneErrorLabel.Text = "Los números de teléfono no coinciden"
        Me.PhoneErrorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PhoneErrorLabel.Visible = False
        '
        'PhoneTextBox2
        '
        Apariencia5.BackColor = System.Drawing.Color.WhiteSmoke
        Apariencia5.BorderColor = System.Drawing.Color.DimGray
        Apariencia5.ForeColor = System.Drawing.Color.Black
        Apariencia5.TextHAlign = Infragistics.Win.HAlign.Center
        Apariencia5.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.PhoneTextBox2.Appearance = Apariencia5
        Me.PhoneTextBox2.AutoSize = False
        Me.PhoneTextBox2.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.PhoneTextBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneTextBox2.Location = New System.Drawing.Point(162, 163)
        Me.PhoneTextBox2.MaxLength = 40
        Me.PhoneTextBox2.Name = "TxtTelefono2"
        Me.PhoneTextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PhoneTextBox2.Size = New System.Drawing.Size(166, 26)
        Me.PhoneTextBox2.TabIndex = 153
        '
        'PhoneTextBox1
        '
        Apariencia6.BackColor = System.Drawing.Color.WhiteSmoke
        Apariencia6.BorderColor = System.Drawing.Color.DimGray
        Apariencia6.ForeColor = System.Drawing.Color.Black
        Apariencia6.TextHAlign = Infragistics.Win.HAlign.Center
        Apariencia6.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.PhoneTextBox1.Appearance = Apariencia6
        Me.PhoneTextBox1.AutoSize = False
        Me.PhoneTextBox1.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.PhoneTextBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneTextBox1.Location = New System.Drawing.Point(162, 119)
        Me.PhoneTextBox1.MaxLength = 40
        Me.PhoneTextBox1.Name = "TxtTelefono1"
        Me.PhoneTextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PhoneTextBox1.Size = New System.Drawing.Size(166, 26)
        Me.PhoneTextBox1.TabIndex = 152
        '
        'AmountValueLabel
        '
        Me.AmountValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AmountValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountValueLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountValueLabel.Location = New System.Drawing.Point(162, 247)
        Me.AmountValueLabel.Name = "LblImporte"
        Me.AmountValueLabel.Size = New System.Drawing.Size(166, 26)
        Me.AmountValueLabel.TabIndex = 151
        Me.AmountValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AmountValueLabel.Value = Nothing
        Me.AmountValueLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.AmountValueLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.AmountValueLabel.VerMoneda = True
        '
        'AmountButton
        '
        Me.AmountButton.BackColor = System.Drawing.Color.Transparent
        Me.AmountButton.CausesValidation = False
        Me.AmountButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountButton.Location = New System.Drawing.Point(350, 247)
        Me.AmountButton.Name = "BtnImporte"
        Me.AmountButton.Size = New System.Drawing.Size(45, 26)
        Me.AmountButton.TabIndex = 149
        Me.AmountButton.TabStop = False
        Me.AmountButton.Text = ". . ."
        Me.AmountButton.UseVisualStyleBackColor = False
        '
        'AmountLabel
        '
        Me.AmountLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountLabel.Location = New System.Drawing.Point(35, 249)
        Me.AmountLabel.Name = "Label5"
        Me.AmountLabel.Size = New System.Drawing.Size(118, 23)
        Me.AmountLabel.TabIndex = 148
        Me.AmountLabel.Text = "Importe"
        Me.AmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PhoneButton2
        '
        Me.PhoneButton2.BackColor = System.Drawing.Color.Transparent
        Me.PhoneButton2.CausesValidation = False
        Me.PhoneButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneButton2.Location = New System.Drawing.Point(350, 163)
        Me.PhoneButton2.Name = "BtnTelefono2"
        Me.PhoneButton2.Size = New System.Drawing.Size(45, 26)
        Me.PhoneButton2.TabIndex = 146
        Me.PhoneButton2.TabStop = False
        Me.PhoneButton2.Text = ". . ."
        Me.PhoneButton2.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(35, 165)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(118, 23)
        Me.Label4.TabIndex = 145
        Me.Label4.Text = "Repetir Teléfono"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PhoneButton1
        '
        Me.PhoneButton1.BackColor = System.Drawing.Color.Transparent
        Me.PhoneButton1.CausesValidation = False
        Me.PhoneButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneButton1.Location = New System.Drawing.Point(350, 119)
        Me.PhoneButton1.Name = "BtnTelefono1"
        Me.PhoneButton1.Size = New System.Drawing.Size(45, 26)
        Me.PhoneButton1.TabIndex = 143
        Me.PhoneButton1.TabStop = False
        Me.PhoneButton1.Text = ". . ."
        Me.PhoneButton1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(35, 121)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 23)
        Me.Label3.TabIndex = 142
        Me.Label3.Text = "Teléfono"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OperatorLabel
        '
        Me.OperatorLabel.AutoEllipsis = True
        Me.OperatorLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OperatorLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OperatorLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatorLabel.Location = New System.Drawing.Point(162, 40)
        Me.OperatorLabel.Name = "LblOperador"
        Me.OperatorLabel.Size = New System.Drawing.Size(166, 26)
        Me.OperatorLabel.TabIndex = 141
        Me.OperatorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OperatorButton
        '
        Me.OperatorButton.BackColor = System.Drawing.Color.Transparent
        Me.OperatorButton.CausesValidation = False
        Me.OperatorButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatorButton.Location = New System.Drawing.Point(350, 39)
        Me.OperatorButton.Name = "BtnOperador"
        Me.OperatorButton.Size = New System.Drawing.Size(45, 26)
        Me.OperatorButton.TabIndex = 140
        Me.OperatorButton.TabStop = False
        Me.OperatorButton.Text = ". . ."
        Me.OperatorButton.UseVisualStyleBackColor = False
        '
        'OperatorCaptionLabel
        '
        Me.OperatorCaptionLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatorCaptionLabel.Location = New System.Drawing.Point(35, 42)
        Me.OperatorCaptionLabel.Name = "Label1"
        Me.OperatorCaptionLabel.Size = New System.Drawing.Size(118, 23)
        Me.OperatorCaptionLabel.TabIndex = 139
        Me.OperatorCaptionLabel.Text = "Operador"
        Me.OperatorCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CalculatorPanel
        '
        Me.CalculatorPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalculatorPanel.BackColor = System.Drawing.Color.White
        Me.CalculatorPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CalculatorPanel.Controls.Add(Me.Calculator)
        Me.CalculatorPanel.Location = New System.Drawing.Point(451, 12)
        Me.CalculatorPanel.Name = "PanelCalculadora"
        Me.CalculatorPanel.Size = New System.Drawing.Size(276, 316)
        Me.CalculatorPanel.TabIndex = 144
        '
        'Calculator
        '
        Me.Calculator.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.Black
        Me.Calculator.BackColorInterior = System.Drawing.Color.White
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = 3
        Me.Calculator.BordeInternoTeclas = 2
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 0
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(13, 16)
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
        Me.Calculator.Size = New System.Drawing.Size(248, 280)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'RefundPanel
        '
        Me.RefundPanel.BackColor = System.Drawing.Color.White
        Me.RefundPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RefundPanel.Controls.Add(Me.RefundPhoneLabel)
        Me.RefundPanel.Controls.Add(Me.RefundAmountLabel)
        Me.RefundPanel.Controls.Add(Me.RefundOperatorLabel)
        Me.RefundPanel.Controls.Add(Me.Label2)
        Me.RefundPanel.Controls.Add(Me.Label6)
        Me.RefundPanel.Controls.Add(Me.RefundOperatorCaptionLabel)
        Me.RefundPanel.Location = New System.Drawing.Point(537, 3)
        Me.RefundPanel.Name = "PanelDevolucion"
        Me.RefundPanel.Size = New System.Drawing.Size(715, 220)
        Me.RefundPanel.TabIndex = 145
        '
        'RefundPhoneLabel
        '
        Me.RefundPhoneLabel.AutoEllipsis = True
        Me.RefundPhoneLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RefundPhoneLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RefundPhoneLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefundPhoneLabel.Location = New System.Drawing.Point(256, 95)
        Me.RefundPhoneLabel.Name = "LblDevolTelefono"
        Me.RefundPhoneLabel.Size = New System.Drawing.Size(243, 26)
        Me.RefundPhoneLabel.TabIndex = 157
        Me.RefundPhoneLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RefundAmountLabel
        '
        Me.RefundAmountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RefundAmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RefundAmountLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefundAmountLabel.Location = New System.Drawing.Point(256, 150)
        Me.RefundAmountLabel.Name = "LblDevolImporte"
        Me.RefundAmountLabel.Size = New System.Drawing.Size(243, 26)
        Me.RefundAmountLabel.TabIndex = 156
        Me.RefundAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RefundAmountLabel.Value = Nothing
        Me.RefundAmountLabel.VerCeros = False
        Me.RefundAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.RefundAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.RefundAmountLabel.VerMoneda = True
        '
        'RefundOperatorLabel
        '
        Me.RefundOperatorLabel.AutoEllipsis = True
        Me.RefundOperatorLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RefundOperatorLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RefundOperatorLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefundOperatorLabel.Location = New System.Drawing.Point(256, 43)
        Me.RefundOperatorLabel.Name = "LblDevolOperador"
        Me.RefundOperatorLabel.Size = New System.Drawing.Size(243, 26)
        Me.RefundOperatorLabel.TabIndex = 155
        Me.RefundOperatorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(129, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 23)
        Me.Label2.TabIndex = 151
        Me.Label2.Text = "Importe"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(129, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(118, 23)
        Me.Label6.TabIndex = 150
        Me.Label6.Text = "Teléfono"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RefundOperatorCaptionLabel
        '
        Me.RefundOperatorCaptionLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefundOperatorCaptionLabel.Location = New System.Drawing.Point(129, 43)
        Me.RefundOperatorCaptionLabel.Name = "Label7"
        Me.RefundOperatorCaptionLabel.Size = New System.Drawing.Size(118, 23)
        Me.RefundOperatorCaptionLabel.TabIndex = 149
        Me.RefundOperatorCaptionLabel.Text = "Operador"
        Me.RefundOperatorCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MobileRechargeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(735, 407)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTpvRecargasMovil"
        Me.ShowInTaskbar = False
        Me.Text = "RECARGA DE MÓVILES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.RechargePanel.ResumeLayout(False)
        CType(Me.PhoneTextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhoneTextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CalculatorPanel.ResumeLayout(False)
        Me.RefundPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents SendButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RechargePanel As System.Windows.Forms.Panel
    Friend WithEvents CalculatorPanel As System.Windows.Forms.Panel
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents OperatorLabel As System.Windows.Forms.Label
    Friend WithEvents OperatorButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents OperatorCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents PhoneButton1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PhoneButton2 As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AmountButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AmountLabel As System.Windows.Forms.Label
    Friend WithEvents AmountValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PhoneTextBox2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents PhoneTextBox1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents PhoneErrorLabel As System.Windows.Forms.Label
    Friend WithEvents RefundPanel As System.Windows.Forms.Panel
    Friend WithEvents RefundAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RefundOperatorLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RefundOperatorCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents RefundPhoneLabel As System.Windows.Forms.Label
End Class
