<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MultiplePaymentsForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.ClientPanel = New System.Windows.Forms.Panel
        Me.TerminalNameLabel = New System.Windows.Forms.Label
        Me.CodCliente = New System.Windows.Forms.Label
        Me.CashierShiftLabel = New System.Windows.Forms.Label
        Me.ClientNameLabel = New System.Windows.Forms.Label
        Me.ShiftCaptionLabel = New System.Windows.Forms.Label
        Me.TerminalLabel = New System.Windows.Forms.Label
        Me.CashDateLabel = New CapaUtil.TellaNoLabelFormat
        Me.Label6 = New System.Windows.Forms.Label
        Me.TerminalCaptionLabel = New System.Windows.Forms.Label
        Me.ClientCaptionLabel = New System.Windows.Forms.Label
        Me.CalculatorPanel = New System.Windows.Forms.Panel
        Me.NumericKeypad = New CapaUtil.zCalculadora
        Me.PaymentPanel = New System.Windows.Forms.Panel
        Me.FormOfPaymentButton = New CapaUtil.TellaNoBotonClick
        Me.AmountButton = New CapaUtil.TellaNoBotonClick
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PaymentMethodDescriptionLabel = New System.Windows.Forms.Label
        Me.PaymentMethodCodeLabel = New System.Windows.Forms.Label
        Me.ChargeAmountLabel = New CapaUtil.TellaNoLabelFormat
        Me.PendingTotalLabel = New CapaUtil.TellaNoLabelFormat
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ChargeAmountCaptionLabel = New System.Windows.Forms.Label
        Me.CashDataSet = New CapaDatos.DsCaja
        Me.CashBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelPpal.SuspendLayout()
        Me.ClientPanel.SuspendLayout()
        Me.CalculatorPanel.SuspendLayout()
        Me.PaymentPanel.SuspendLayout()
        CType(Me.CashDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Location = New System.Drawing.Point(0, 408)
        Me.PanelPie.Size = New System.Drawing.Size(772, 0)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PaymentPanel)
        Me.PanelPpal.Controls.Add(Me.CalculatorPanel)
        Me.PanelPpal.Controls.Add(Me.ClientPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(772, 408)
        Me.PanelPpal.Controls.SetChildIndex(Me.ClientPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CalculatorPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PaymentPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ClientPanel
        '
        Me.ClientPanel.BackColor = System.Drawing.Color.White
        Me.ClientPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientPanel.Controls.Add(Me.TerminalNameLabel)
        Me.ClientPanel.Controls.Add(Me.CodCliente)
        Me.ClientPanel.Controls.Add(Me.CashierShiftLabel)
        Me.ClientPanel.Controls.Add(Me.ClientNameLabel)
        Me.ClientPanel.Controls.Add(Me.ShiftCaptionLabel)
        Me.ClientPanel.Controls.Add(Me.TerminalLabel)
        Me.ClientPanel.Controls.Add(Me.CashDateLabel)
        Me.ClientPanel.Controls.Add(Me.Label6)
        Me.ClientPanel.Controls.Add(Me.TerminalCaptionLabel)
        Me.ClientPanel.Controls.Add(Me.ClientCaptionLabel)
        Me.ClientPanel.Location = New System.Drawing.Point(3, 6)
        Me.ClientPanel.Name = "Panel4"
        Me.ClientPanel.Size = New System.Drawing.Size(767, 78)
        Me.ClientPanel.TabIndex = 40
        '
        'TerminalNameLabel
        '
        Me.TerminalNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalNameLabel.Location = New System.Drawing.Point(320, 44)
        Me.TerminalNameLabel.Name = "NomTerminal"
        Me.TerminalNameLabel.Size = New System.Drawing.Size(237, 23)
        Me.TerminalNameLabel.TabIndex = 6
        Me.TerminalNameLabel.Text = "12345"
        Me.TerminalNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CodCliente
        '
        Me.CodCliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CodCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodCliente.Location = New System.Drawing.Point(102, 9)
        Me.CodCliente.Name = "CodCliente"
        Me.CodCliente.Size = New System.Drawing.Size(54, 23)
        Me.CodCliente.TabIndex = 8
        Me.CodCliente.Text = "12345"
        Me.CodCliente.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CashierShiftLabel
        '
        Me.CashierShiftLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CashierShiftLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CashierShiftLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashierShiftLabel.Location = New System.Drawing.Point(648, 44)
        Me.CashierShiftLabel.Name = "TurnoCaja"
        Me.CashierShiftLabel.Size = New System.Drawing.Size(77, 23)
        Me.CashierShiftLabel.TabIndex = 3
        Me.CashierShiftLabel.Text = "5"
        Me.CashierShiftLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClientNameLabel
        '
        Me.ClientNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientNameLabel.Location = New System.Drawing.Point(162, 9)
        Me.ClientNameLabel.Name = "NomCliente"
        Me.ClientNameLabel.Size = New System.Drawing.Size(395, 23)
        Me.ClientNameLabel.TabIndex = 6
        Me.ClientNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShiftCaptionLabel
        '
        Me.ShiftCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShiftCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftCaptionLabel.Location = New System.Drawing.Point(575, 44)
        Me.ShiftCaptionLabel.Name = "LblTurno"
        Me.ShiftCaptionLabel.Size = New System.Drawing.Size(67, 23)
        Me.ShiftCaptionLabel.TabIndex = 2
        Me.ShiftCaptionLabel.Text = "Turno"
        Me.ShiftCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TerminalLabel
        '
        Me.TerminalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(260, 44)
        Me.TerminalLabel.Name = "Terminal"
        Me.TerminalLabel.Size = New System.Drawing.Size(54, 23)
        Me.TerminalLabel.TabIndex = 5
        Me.TerminalLabel.Text = "12345"
        Me.TerminalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CashDateLabel
        '
        Me.CashDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CashDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CashDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashDateLabel.Location = New System.Drawing.Point(648, 9)
        Me.CashDateLabel.Name = "FechaCaja"
        Me.CashDateLabel.Size = New System.Drawing.Size(77, 23)
        Me.CashDateLabel.TabIndex = 1
        Me.CashDateLabel.Text = "99/99/9999"
        Me.CashDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CashDateLabel.Value = "99/99/9999"
        Me.CashDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(575, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 23)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Fecha"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TerminalCaptionLabel
        '
        Me.TerminalCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalCaptionLabel.Location = New System.Drawing.Point(40, 44)
        Me.TerminalCaptionLabel.Name = "LblTerminal"
        Me.TerminalCaptionLabel.Size = New System.Drawing.Size(214, 23)
        Me.TerminalCaptionLabel.TabIndex = 4
        Me.TerminalCaptionLabel.Text = "Terminal que Efectua el Cobro"
        Me.TerminalCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClientCaptionLabel
        '
        Me.ClientCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientCaptionLabel.Location = New System.Drawing.Point(40, 9)
        Me.ClientCaptionLabel.Name = "LblCliente"
        Me.ClientCaptionLabel.Size = New System.Drawing.Size(56, 23)
        Me.ClientCaptionLabel.TabIndex = 0
        Me.ClientCaptionLabel.Text = "Cliente"
        Me.ClientCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CalculatorPanel
        '
        Me.CalculatorPanel.BackColor = System.Drawing.Color.White
        Me.CalculatorPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CalculatorPanel.Controls.Add(Me.NumericKeypad)
        Me.CalculatorPanel.Location = New System.Drawing.Point(460, 87)
        Me.CalculatorPanel.Name = "Panel2"
        Me.CalculatorPanel.Size = New System.Drawing.Size(310, 313)
        Me.CalculatorPanel.TabIndex = 41
        '
        'NumericKeypad
        '
        Me.NumericKeypad.AnguloGradienteTeclas = 40.0!
        Me.NumericKeypad.BackColor = System.Drawing.Color.Black
        Me.NumericKeypad.BackColorInterior = System.Drawing.Color.White
        Me.NumericKeypad.BackColorPantalla = System.Drawing.Color.Black
        Me.NumericKeypad.BordeExternoTeclas = 3
        Me.NumericKeypad.BordeInternoTeclas = 2
        Me.NumericKeypad.BorderColor = System.Drawing.Color.Black
        Me.NumericKeypad.BorderRadius = 0
        Me.NumericKeypad.BorderSize = 1
        Me.NumericKeypad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericKeypad.CerosALaIzquierda = False
        Me.NumericKeypad.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.NumericKeypad.ColorTexto = System.Drawing.Color.Empty
        Me.NumericKeypad.EnabledTeclas = True
        Me.NumericKeypad.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.NumericKeypad.ForeColorPantalla = System.Drawing.Color.White
        Me.NumericKeypad.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.NumericKeypad.LabCal = ""
        Me.NumericKeypad.Location = New System.Drawing.Point(4, 3)
        Me.NumericKeypad.MargenDer = 3
        Me.NumericKeypad.MargenInf = 4
        Me.NumericKeypad.MargenIzq = 3
        Me.NumericKeypad.MargenSup = 3
        Me.NumericKeypad.Name = "ZCalculadora1"
        Me.NumericKeypad.PantallaHeight = 25
        Me.NumericKeypad.PantallaVisible = True
        Me.NumericKeypad.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.NumericKeypad.RadioTeclas = 4
        Me.NumericKeypad.SeparacionVerBtn = 0
        Me.NumericKeypad.SeparacionVerPant = 5
        Me.NumericKeypad.SeperacionHorBtn = 0
        Me.NumericKeypad.Size = New System.Drawing.Size(300, 305)
        Me.NumericKeypad.TabIndex = 0
        Me.NumericKeypad.TabStop = False
        Me.NumericKeypad.TamanyoSombraTeclas = 2
        '
        'PaymentPanel
        '
        Me.PaymentPanel.BackColor = System.Drawing.Color.White
        Me.PaymentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentPanel.Controls.Add(Me.FormOfPaymentButton)
        Me.PaymentPanel.Controls.Add(Me.AmountButton)
        Me.PaymentPanel.Controls.Add(Me.CancelButton)
        Me.PaymentPanel.Controls.Add(Me.AcceptButton)
        Me.PaymentPanel.Controls.Add(Me.PaymentMethodDescriptionLabel)
        Me.PaymentPanel.Controls.Add(Me.PaymentMethodCodeLabel)
        Me.PaymentPanel.Controls.Add(Me.ChargeAmountLabel)
        Me.PaymentPanel.Controls.Add(Me.PendingTotalLabel)
        Me.PaymentPanel.Controls.Add(Me.Label2)
        Me.PaymentPanel.Controls.Add(Me.Label3)
        Me.PaymentPanel.Controls.Add(Me.ChargeAmountCaptionLabel)
        Me.PaymentPanel.Location = New System.Drawing.Point(3, 87)
        Me.PaymentPanel.Name = "Panel3"
        Me.PaymentPanel.Size = New System.Drawing.Size(454, 313)
        Me.PaymentPanel.TabIndex = 42
        '
        'FormOfPaymentButton
        '
        Me.FormOfPaymentButton.BackColor = System.Drawing.Color.Transparent
        Me.FormOfPaymentButton.CausesValidation = False
        Me.FormOfPaymentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormOfPaymentButton.Location = New System.Drawing.Point(394, 125)
        Me.FormOfPaymentButton.Name = "BtnFP"
        Me.FormOfPaymentButton.Size = New System.Drawing.Size(46, 21)
        Me.FormOfPaymentButton.TabIndex = 67
        Me.FormOfPaymentButton.TabStop = False
        Me.FormOfPaymentButton.Text = ". . ."
        Me.FormOfPaymentButton.UseVisualStyleBackColor = False
        '
        'AmountButton
        '
        Me.AmountButton.BackColor = System.Drawing.Color.Transparent
        Me.AmountButton.CausesValidation = False
        Me.AmountButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountButton.Location = New System.Drawing.Point(243, 88)
        Me.AmountButton.Name = "BtnImporte"
        Me.AmountButton.Size = New System.Drawing.Size(46, 21)
        Me.AmountButton.TabIndex = 66
        Me.AmountButton.TabStop = False
        Me.AmountButton.Text = ". . ."
        Me.AmountButton.UseVisualStyleBackColor = False
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance16
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(256, 229)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance16
        Me.CancelButton.Size = New System.Drawing.Size(133, 33)
        Me.CancelButton.TabIndex = 65
        Me.CancelButton.Text = "Salir"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance17
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(57, 229)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance17
        Me.AcceptButton.Size = New System.Drawing.Size(133, 33)
        Me.AcceptButton.TabIndex = 64
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'PaymentMethodDescriptionLabel
        '
        Me.PaymentMethodDescriptionLabel.BackColor = System.Drawing.Color.White
        Me.PaymentMethodDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaymentMethodDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodDescriptionLabel.Location = New System.Drawing.Point(174, 125)
        Me.PaymentMethodDescriptionLabel.Name = "DescFPCobro"
        Me.PaymentMethodDescriptionLabel.Size = New System.Drawing.Size(214, 21)
        Me.PaymentMethodDescriptionLabel.TabIndex = 63
        Me.PaymentMethodDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PaymentMethodCodeLabel
        '
        Me.PaymentMethodCodeLabel.BackColor = System.Drawing.Color.White
        Me.PaymentMethodCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaymentMethodCodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodCodeLabel.Location = New System.Drawing.Point(126, 125)
        Me.PaymentMethodCodeLabel.Name = "FPCobro"
        Me.PaymentMethodCodeLabel.Size = New System.Drawing.Size(42, 21)
        Me.PaymentMethodCodeLabel.TabIndex = 62
        Me.PaymentMethodCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ChargeAmountLabel
        '
        Me.ChargeAmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ChargeAmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChargeAmountLabel.Location = New System.Drawing.Point(126, 88)
        Me.ChargeAmountLabel.Name = "ImporteCobro"
        Me.ChargeAmountLabel.Size = New System.Drawing.Size(109, 21)
        Me.ChargeAmountLabel.TabIndex = 61
        Me.ChargeAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChargeAmountLabel.Value = Nothing
        Me.ChargeAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.ChargeAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'PendingTotalLabel
        '
        Me.PendingTotalLabel.BackColor = System.Drawing.Color.White
        Me.PendingTotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PendingTotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingTotalLabel.Location = New System.Drawing.Point(252, 16)
        Me.PendingTotalLabel.Name = "ImportePendiente"
        Me.PendingTotalLabel.Size = New System.Drawing.Size(194, 22)
        Me.PendingTotalLabel.TabIndex = 60
        Me.PendingTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PendingTotalLabel.Value = Nothing
        Me.PendingTotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PendingTotalLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(239, 22)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "TOTAL IMPORTE PENDIENTE"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(115, 21)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Forma de Pago"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChargeAmountCaptionLabel
        '
        Me.ChargeAmountCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChargeAmountCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChargeAmountCaptionLabel.Location = New System.Drawing.Point(7, 88)
        Me.ChargeAmountCaptionLabel.Name = "LblImporte"
        Me.ChargeAmountCaptionLabel.Size = New System.Drawing.Size(115, 21)
        Me.ChargeAmountCaptionLabel.TabIndex = 8
        Me.ChargeAmountCaptionLabel.Text = "Importe a Cobrar"
        Me.ChargeAmountCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CashDataSet
        '
        Me.CashDataSet.DataSetName = "DsCaja"
        Me.CashDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CashBindingSource
        '
        Me.CashBindingSource.DataMember = "Caja_Arqueo"
        Me.CashBindingSource.DataSource = Me.CashDataSet
        '
        'MultiplePaymentsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(772, 408)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvCobrosMultiples"
        Me.ShowInTaskbar = False
        Me.Text = "COBROS MÚLTIPLES"
        Me.PanelPpal.ResumeLayout(False)
        Me.ClientPanel.ResumeLayout(False)
        Me.CalculatorPanel.ResumeLayout(False)
        Me.PaymentPanel.ResumeLayout(False)
        CType(Me.CashDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ClientPanel As System.Windows.Forms.Panel
    Friend WithEvents TerminalNameLabel As System.Windows.Forms.Label
    Friend WithEvents CodCliente As System.Windows.Forms.Label
    Friend WithEvents CashierShiftLabel As System.Windows.Forms.Label
    Friend WithEvents ClientNameLabel As System.Windows.Forms.Label
    Friend WithEvents ShiftCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TerminalCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ClientCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents CalculatorPanel As System.Windows.Forms.Panel
    Friend WithEvents NumericKeypad As CapaUtil.zCalculadora
    Friend WithEvents PaymentPanel As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ChargeAmountCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CashDataSet As CapaDatos.DsCaja
    Friend WithEvents CashBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PaymentMethodDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentMethodCodeLabel As System.Windows.Forms.Label
    Friend WithEvents ChargeAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents CashDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PendingTotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents AmountButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FormOfPaymentButton As CapaUtil.TellaNoBotonClick
End Class
