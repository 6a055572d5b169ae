Imports System.Drawing

Imports CapaUtil
Imports CapaDatos
Imports System.Windows.Forms

Imports Infragistics.Win.UltraWinGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SimpleCollectionsForm
    Inherits FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim Serie As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Numero As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim Linea As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim Forma_Pago As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim Importe_Pago As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Pago")
        Dim Fecha_Pago As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Pago")
        Dim TPV_Pago As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TPV_Pago")
        Dim Pago_Aplazado As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pago_Aplazado")
        Dim Cobro_De_Remesa_Pago As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cobro_De_Remesa_Pago")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.PaymentsPanel = New System.Windows.Forms.Panel()
        Me.GridFP = New CapaUtil.TellaNoGrid()
        Me.PendingTotalValue = New CapaUtil.TellaNoLabelFormat()
        Me.PendingTotalLabel = New System.Windows.Forms.Label()
        Me.PaidTotalValue = New CapaUtil.TellaNoLabelFormat()
        Me.PaidTotalLabel = New System.Windows.Forms.Label()
        Me.PaymentsHeaderLabel = New System.Windows.Forms.Label()
        Me.TpvValueLabel = New System.Windows.Forms.Label()
        Me.TpvLabel = New System.Windows.Forms.Label()
        Me.Fecha = New CapaUtil.TellaNoLabelFormat()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.InvoiceValueLabel = New System.Windows.Forms.Label()
        Me.InvoiceLabel = New System.Windows.Forms.Label()
        Me.KeypadPanel = New System.Windows.Forms.Panel()
        Me.Keypad = New CapaUtil.zCalculadora()
        Me.ButtonsPanel = New System.Windows.Forms.Panel()
        Me.PaymentMethodButton = New CapaUtil.TellaNoBotonClick()
        Me.AmountButton = New CapaUtil.TellaNoBotonClick()
        Me.CreatePaymentButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PaymentMethodDescLabel = New System.Windows.Forms.Label()
        Me.PaymentMethodLabel = New System.Windows.Forms.Label()
        Me.AmountDueValue = New CapaUtil.TellaNoLabelFormat()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AmountLabel = New System.Windows.Forms.Label()
        Me.ClientPanel = New System.Windows.Forms.Panel()
        Me.TerminalNameLabel = New System.Windows.Forms.Label()
        Me.CodCliente = New System.Windows.Forms.Label()
        Me.CashierShiftLabel = New System.Windows.Forms.Label()
        Me.ClientNameLabel = New System.Windows.Forms.Label()
        Me.ShiftLabel = New System.Windows.Forms.Label()
        Me.TerminalValueLabel = New System.Windows.Forms.Label()
        Me.CashDateValue = New CapaUtil.TellaNoLabelFormat()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TerminalCaptionLabel = New System.Windows.Forms.Label()
        Me.ClientCaptionLabel = New System.Windows.Forms.Label()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.VoidPaymentButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.PaymentsPanel.SuspendLayout()
        CType(Me.GridFP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KeypadPanel.SuspendLayout()
        Me.ButtonsPanel.SuspendLayout()
        Me.ClientPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.VoidPaymentButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 492)
        Me.PanelPie.Size = New System.Drawing.Size(722, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ClientPanel)
        Me.PanelPpal.Controls.Add(Me.ButtonsPanel)
        Me.PanelPpal.Controls.Add(Me.KeypadPanel)
        Me.PanelPpal.Controls.Add(Me.PaymentsPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(722, 561)
        Me.PanelPpal.Controls.SetChildIndex(Me.PaymentsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.KeypadPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ButtonsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ClientPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'PaymentsPanel
        '
        Me.PaymentsPanel.BackColor = System.Drawing.Color.White
        Me.PaymentsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentsPanel.Controls.Add(Me.GridFP)
        Me.PaymentsPanel.Controls.Add(Me.PendingTotalValue)
        Me.PaymentsPanel.Controls.Add(Me.PendingTotalLabel)
        Me.PaymentsPanel.Controls.Add(Me.PaidTotalValue)
        Me.PaymentsPanel.Controls.Add(Me.PaidTotalLabel)
        Me.PaymentsPanel.Controls.Add(Me.PaymentsHeaderLabel)
        Me.PaymentsPanel.Controls.Add(Me.TpvValueLabel)
        Me.PaymentsPanel.Controls.Add(Me.TpvLabel)
        Me.PaymentsPanel.Controls.Add(Me.Fecha)
        Me.PaymentsPanel.Controls.Add(Me.DateLabel)
        Me.PaymentsPanel.Controls.Add(Me.InvoiceValueLabel)
        Me.PaymentsPanel.Controls.Add(Me.InvoiceLabel)
        Me.PaymentsPanel.Location = New System.Drawing.Point(2, 86)
        Me.PaymentsPanel.Name = "Panel1"
        Me.PaymentsPanel.Size = New System.Drawing.Size(413, 313)
        Me.PaymentsPanel.TabIndex = 35
        '
        'GridFP
        '
        Me.GridFP.ArribaAbajo = False
        Me.GridFP.AsignarLayoutEdicion = False
        Me.GridFP.AsignarLayoutLectura = True
        Me.GridFP.BloquearEdicion = False
        Serie.Header.VisiblePosition = 0
        Numero.Header.VisiblePosition = 1
        Linea.Header.VisiblePosition = 4
        Forma_Pago.Header.VisiblePosition = 2
        Importe_Pago.Header.VisiblePosition = 3
        Fecha_Pago.Header.VisiblePosition = 5
        TPV_Pago.Header.VisiblePosition = 6
        Pago_Aplazado.Header.VisiblePosition = 7
        Cobro_De_Remesa_Pago.Header.VisiblePosition = 8
        UltraGridBand1.Columns.AddRange(New Object() {Serie, Numero, Linea, Forma_Pago, Importe_Pago, Fecha_Pago, TPV_Pago, Pago_Aplazado, Cobro_De_Remesa_Pago})
        Me.GridFP.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridFP.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance11.BackColor = System.Drawing.Color.Lavender
        Appearance11.BackColor2 = System.Drawing.Color.SlateGray
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        Appearance11.ForeColor = System.Drawing.Color.Black
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridFP.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.GridFP.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridFP.DisplayLayout.Override.RowAlternateAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.Lavender
        Appearance13.ForeColor = System.Drawing.Color.Black
        Me.GridFP.DisplayLayout.Override.RowAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.Lavender
        Me.GridFP.DisplayLayout.Override.RowSelectorAppearance = Appearance14
        Me.GridFP.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance6.BackColor = System.Drawing.Color.SlateGray
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Appearance6.ForeColor = System.Drawing.Color.White
        Me.GridFP.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance6
        Me.GridFP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridFP.Location = New System.Drawing.Point(3, 64)
        Me.GridFP.Name = "GridFP"
        Me.GridFP.Size = New System.Drawing.Size(402, 188)
        Me.GridFP.TabIndex = 77
        '
        'PendingTotalValue
        '
        Me.PendingTotalValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PendingTotalValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PendingTotalValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingTotalValue.Location = New System.Drawing.Point(229, 282)
        Me.PendingTotalValue.Name = "TPendiente"
        Me.PendingTotalValue.Size = New System.Drawing.Size(176, 23)
        Me.PendingTotalValue.TabIndex = 42
        Me.PendingTotalValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PendingTotalValue.Value = Nothing
        Me.PendingTotalValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PendingTotalValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'PendingTotalLabel
        '
        Me.PendingTotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PendingTotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingTotalLabel.Location = New System.Drawing.Point(3, 282)
        Me.PendingTotalLabel.Name = "LblTPendiente"
        Me.PendingTotalLabel.Size = New System.Drawing.Size(219, 23)
        Me.PendingTotalLabel.TabIndex = 41
        Me.PendingTotalLabel.Text = "TOTAL PENDIENTE"
        Me.PendingTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PaidTotalValue
        '
        Me.PaidTotalValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaidTotalValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaidTotalValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidTotalValue.Location = New System.Drawing.Point(229, 255)
        Me.PaidTotalValue.Name = "TPagado"
        Me.PaidTotalValue.Size = New System.Drawing.Size(176, 23)
        Me.PaidTotalValue.TabIndex = 40
        Me.PaidTotalValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PaidTotalValue.Value = Nothing
        Me.PaidTotalValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PaidTotalValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'PaidTotalLabel
        '
        Me.PaidTotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaidTotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidTotalLabel.Location = New System.Drawing.Point(3, 255)
        Me.PaidTotalLabel.Name = "LblTPagado"
        Me.PaidTotalLabel.Size = New System.Drawing.Size(219, 23)
        Me.PaidTotalLabel.TabIndex = 39
        Me.PaidTotalLabel.Text = "TOTAL PAGADO"
        Me.PaidTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PaymentsHeaderLabel
        '
        Me.PaymentsHeaderLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaymentsHeaderLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentsHeaderLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentsHeaderLabel.Location = New System.Drawing.Point(3, 38)
        Me.PaymentsHeaderLabel.Name = "Label9"
        Me.PaymentsHeaderLabel.Size = New System.Drawing.Size(402, 23)
        Me.PaymentsHeaderLabel.TabIndex = 8
        Me.PaymentsHeaderLabel.Text = "PAGOS EFECTUADOS"
        Me.PaymentsHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TpvValueLabel
        '
        Me.TpvValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TpvValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TpvValueLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TpvValueLabel.Location = New System.Drawing.Point(359, 9)
        Me.TpvValueLabel.Name = "Tpv"
        Me.TpvValueLabel.Size = New System.Drawing.Size(46, 20)
        Me.TpvValueLabel.TabIndex = 7
        Me.TpvValueLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TpvLabel
        '
        Me.TpvLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TpvLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TpvLabel.Location = New System.Drawing.Point(323, 9)
        Me.TpvLabel.Name = "LblTpv"
        Me.TpvLabel.Size = New System.Drawing.Size(41, 20)
        Me.TpvLabel.TabIndex = 6
        Me.TpvLabel.Text = "TPV"
        Me.TpvLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fecha
        '
        Me.Fecha.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Fecha.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fecha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha.Location = New System.Drawing.Point(238, 9)
        Me.Fecha.Name = "Fecha"
        Me.Fecha.Size = New System.Drawing.Size(75, 20)
        Me.Fecha.TabIndex = 5
        Me.Fecha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Fecha.Value = Nothing
        Me.Fecha.VerFechaLimite = New Date(CType(0, Long))
        '
        'DateLabel
        '
        Me.DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(187, 9)
        Me.DateLabel.Name = "LblFecha"
        Me.DateLabel.Size = New System.Drawing.Size(54, 20)
        Me.DateLabel.TabIndex = 4
        Me.DateLabel.Text = "FECHA"
        Me.DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InvoiceValueLabel
        '
        Me.InvoiceValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InvoiceValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InvoiceValueLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceValueLabel.Location = New System.Drawing.Point(65, 9)
        Me.InvoiceValueLabel.Name = "Factura"
        Me.InvoiceValueLabel.Size = New System.Drawing.Size(116, 20)
        Me.InvoiceValueLabel.TabIndex = 3
        Me.InvoiceValueLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'InvoiceLabel
        '
        Me.InvoiceLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InvoiceLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceLabel.Location = New System.Drawing.Point(3, 9)
        Me.InvoiceLabel.Name = "LblFactura"
        Me.InvoiceLabel.Size = New System.Drawing.Size(63, 20)
        Me.InvoiceLabel.TabIndex = 2
        Me.InvoiceLabel.Text = "FACTURA"
        Me.InvoiceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'KeypadPanel
        '
        Me.KeypadPanel.BackColor = System.Drawing.Color.White
        Me.KeypadPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KeypadPanel.Controls.Add(Me.Keypad)
        Me.KeypadPanel.Location = New System.Drawing.Point(419, 86)
        Me.KeypadPanel.Name = "Panel2"
        Me.KeypadPanel.Size = New System.Drawing.Size(300, 313)
        Me.KeypadPanel.TabIndex = 36
        '
        'Keypad
        '
        Me.Keypad.AnguloGradienteTeclas = 40.0!
        Me.Keypad.BackColor = System.Drawing.Color.Black
        Me.Keypad.BackColorInterior = System.Drawing.Color.White
        Me.Keypad.BackColorPantalla = System.Drawing.Color.Black
        Me.Keypad.BordeExternoTeclas = 3
        Me.Keypad.BordeInternoTeclas = 2
        Me.Keypad.BorderColor = System.Drawing.Color.Black
        Me.Keypad.BorderRadius = 0
        Me.Keypad.BorderSize = 1
        Me.Keypad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Keypad.CerosALaIzquierda = False
        Me.Keypad.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Keypad.ColorTexto = System.Drawing.Color.Empty
        Me.Keypad.EnabledTeclas = True
        Me.Keypad.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Keypad.ForeColorPantalla = System.Drawing.Color.White
        Me.Keypad.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Keypad.LabCal = ""
        Me.Keypad.Location = New System.Drawing.Point(3, 3)
        Me.Keypad.MargenDer = 3
        Me.Keypad.MargenInf = 4
        Me.Keypad.MargenIzq = 3
        Me.Keypad.MargenSup = 3
        Me.Keypad.Name = "ZCalculadora1"
        Me.Keypad.PantallaHeight = 25
        Me.Keypad.PantallaVisible = True
        Me.Keypad.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Keypad.RadioTeclas = 4
        Me.Keypad.SeparacionVerBtn = 0
        Me.Keypad.SeparacionVerPant = 5
        Me.Keypad.SeperacionHorBtn = 0
        Me.Keypad.Size = New System.Drawing.Size(291, 305)
        Me.Keypad.TabIndex = 0
        Me.Keypad.TabStop = False
        Me.Keypad.TamanyoSombraTeclas = 2
        '
        'ButtonsPanel
        '
        Me.ButtonsPanel.BackColor = System.Drawing.Color.White
        Me.ButtonsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ButtonsPanel.Controls.Add(Me.PaymentMethodButton)
        Me.ButtonsPanel.Controls.Add(Me.AmountButton)
        Me.ButtonsPanel.Controls.Add(Me.CreatePaymentButton)
        Me.ButtonsPanel.Controls.Add(Me.PaymentMethodDescLabel)
        Me.ButtonsPanel.Controls.Add(Me.PaymentMethodLabel)
        Me.ButtonsPanel.Controls.Add(Me.AmountDueValue)
        Me.ButtonsPanel.Controls.Add(Me.Label3)
        Me.ButtonsPanel.Controls.Add(Me.AmountLabel)
        Me.ButtonsPanel.Location = New System.Drawing.Point(4, 401)
        Me.ButtonsPanel.Name = "Panel3"
        Me.ButtonsPanel.Size = New System.Drawing.Size(715, 84)
        Me.ButtonsPanel.TabIndex = 37
        '
        'PaymentMethodButton
        '
        Me.PaymentMethodButton.BackColor = System.Drawing.Color.Transparent
        Me.PaymentMethodButton.CausesValidation = False
        Me.PaymentMethodButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodButton.Location = New System.Drawing.Point(508, 47)
        Me.PaymentMethodButton.Name = "BtnFP"
        Me.PaymentMethodButton.Size = New System.Drawing.Size(47, 26)
        Me.PaymentMethodButton.TabIndex = 4
        Me.PaymentMethodButton.TabStop = False
        Me.PaymentMethodButton.Text = ". . ."
        Me.PaymentMethodButton.UseVisualStyleBackColor = False
        '
        'AmountButton
        '
        Me.AmountButton.BackColor = System.Drawing.Color.Transparent
        Me.AmountButton.CausesValidation = False
        Me.AmountButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountButton.Location = New System.Drawing.Point(273, 10)
        Me.AmountButton.Name = "BtnImporte"
        Me.AmountButton.Size = New System.Drawing.Size(47, 26)
        Me.AmountButton.TabIndex = 3
        Me.AmountButton.TabStop = False
        Me.AmountButton.Text = ". . ."
        Me.AmountButton.UseVisualStyleBackColor = False
        '
        'CreatePaymentButton
        '
        Me.CreatePaymentButton.Appearance = Appearance7
        Me.CreatePaymentButton.BackColor = System.Drawing.Color.Transparent
        Me.CreatePaymentButton.ConHover = True
        Me.CreatePaymentButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CreatePaymentButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.CreatePaymentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreatePaymentButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CreatePaymentButton.Image = Nothing
        Me.CreatePaymentButton.Location = New System.Drawing.Point(579, 41)
        Me.CreatePaymentButton.Name = "BtnCrearPago"
        Me.CreatePaymentButton.PressedAppearance = Appearance7
        Me.CreatePaymentButton.Size = New System.Drawing.Size(117, 34)
        Me.CreatePaymentButton.TabIndex = 3
        Me.CreatePaymentButton.Text = "Crear Pago"
        Me.CreatePaymentButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CreatePaymentButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PaymentMethodDescLabel
        '
        Me.PaymentMethodDescLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaymentMethodDescLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodDescLabel.Location = New System.Drawing.Point(223, 47)
        Me.PaymentMethodDescLabel.Name = "DescFPCobro"
        Me.PaymentMethodDescLabel.Size = New System.Drawing.Size(279, 22)
        Me.PaymentMethodDescLabel.TabIndex = 59
        Me.PaymentMethodDescLabel.Tag = "1"
        Me.PaymentMethodDescLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PaymentMethodLabel
        '
        Me.PaymentMethodLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaymentMethodLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodLabel.Location = New System.Drawing.Point(158, 47)
        Me.PaymentMethodLabel.Name = "FPCobro"
        Me.PaymentMethodLabel.Size = New System.Drawing.Size(55, 22)
        Me.PaymentMethodLabel.TabIndex = 58
        Me.PaymentMethodLabel.Tag = "1"
        Me.PaymentMethodLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmountDueValue
        '
        Me.AmountDueValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AmountDueValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountDueValue.Location = New System.Drawing.Point(158, 10)
        Me.AmountDueValue.Name = "ImporteCobrar"
        Me.AmountDueValue.Size = New System.Drawing.Size(109, 22)
        Me.AmountDueValue.TabIndex = 57
        Me.AmountDueValue.Tag = "5"
        Me.AmountDueValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AmountDueValue.Value = Nothing
        Me.AmountDueValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.AmountDueValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(133, 21)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Forma de Pago"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmountLabel
        '
        Me.AmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountLabel.Location = New System.Drawing.Point(19, 11)
        Me.AmountLabel.Name = "LblImporte"
        Me.AmountLabel.Size = New System.Drawing.Size(133, 21)
        Me.AmountLabel.TabIndex = 8
        Me.AmountLabel.Text = "Importe a Cobrar"
        Me.AmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClientPanel
        '
        Me.ClientPanel.BackColor = System.Drawing.Color.White
        Me.ClientPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientPanel.Controls.Add(Me.TerminalNameLabel)
        Me.ClientPanel.Controls.Add(Me.CodCliente)
        Me.ClientPanel.Controls.Add(Me.CashierShiftLabel)
        Me.ClientPanel.Controls.Add(Me.ClientNameLabel)
        Me.ClientPanel.Controls.Add(Me.ShiftLabel)
        Me.ClientPanel.Controls.Add(Me.TerminalValueLabel)
        Me.ClientPanel.Controls.Add(Me.CashDateValue)
        Me.ClientPanel.Controls.Add(Me.Label6)
        Me.ClientPanel.Controls.Add(Me.TerminalCaptionLabel)
        Me.ClientPanel.Controls.Add(Me.ClientCaptionLabel)
        Me.ClientPanel.Location = New System.Drawing.Point(2, 7)
        Me.ClientPanel.Name = "Panel4"
        Me.ClientPanel.Size = New System.Drawing.Size(717, 78)
        Me.ClientPanel.TabIndex = 38
        '
        'TerminalNameLabel
        '
        Me.TerminalNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalNameLabel.Location = New System.Drawing.Point(308, 44)
        Me.TerminalNameLabel.Name = "NomTerminal"
        Me.TerminalNameLabel.Size = New System.Drawing.Size(234, 23)
        Me.TerminalNameLabel.TabIndex = 6
        Me.TerminalNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CodCliente
        '
        Me.CodCliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CodCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodCliente.Location = New System.Drawing.Point(72, 9)
        Me.CodCliente.Name = "CodCliente"
        Me.CodCliente.Size = New System.Drawing.Size(54, 23)
        Me.CodCliente.TabIndex = 8
        Me.CodCliente.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CashierShiftLabel
        '
        Me.CashierShiftLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CashierShiftLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CashierShiftLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashierShiftLabel.Location = New System.Drawing.Point(621, 44)
        Me.CashierShiftLabel.Name = "TurnoCaja"
        Me.CashierShiftLabel.Size = New System.Drawing.Size(77, 23)
        Me.CashierShiftLabel.TabIndex = 3
        Me.CashierShiftLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClientNameLabel
        '
        Me.ClientNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientNameLabel.Location = New System.Drawing.Point(131, 9)
        Me.ClientNameLabel.Name = "NomCliente"
        Me.ClientNameLabel.Size = New System.Drawing.Size(411, 23)
        Me.ClientNameLabel.TabIndex = 6
        Me.ClientNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShiftLabel
        '
        Me.ShiftLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShiftLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftLabel.Location = New System.Drawing.Point(548, 44)
        Me.ShiftLabel.Name = "LblTurno"
        Me.ShiftLabel.Size = New System.Drawing.Size(67, 23)
        Me.ShiftLabel.TabIndex = 2
        Me.ShiftLabel.Text = "Turno"
        Me.ShiftLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TerminalValueLabel
        '
        Me.TerminalValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalValueLabel.Location = New System.Drawing.Point(248, 44)
        Me.TerminalValueLabel.Name = "Terminal"
        Me.TerminalValueLabel.Size = New System.Drawing.Size(54, 23)
        Me.TerminalValueLabel.TabIndex = 5
        Me.TerminalValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CashDateValue
        '
        Me.CashDateValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CashDateValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CashDateValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashDateValue.Location = New System.Drawing.Point(621, 9)
        Me.CashDateValue.Name = "FechaCaja"
        Me.CashDateValue.Size = New System.Drawing.Size(77, 23)
        Me.CashDateValue.TabIndex = 1
        Me.CashDateValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CashDateValue.Value = Nothing
        Me.CashDateValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(548, 9)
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
        Me.TerminalCaptionLabel.Location = New System.Drawing.Point(9, 44)
        Me.TerminalCaptionLabel.Name = "LblTerminal"
        Me.TerminalCaptionLabel.Size = New System.Drawing.Size(232, 23)
        Me.TerminalCaptionLabel.TabIndex = 4
        Me.TerminalCaptionLabel.Text = "Terminal que Efectua el Cobro"
        Me.TerminalCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClientCaptionLabel
        '
        Me.ClientCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientCaptionLabel.Location = New System.Drawing.Point(10, 9)
        Me.ClientCaptionLabel.Name = "LblCliente"
        Me.ClientCaptionLabel.Size = New System.Drawing.Size(56, 23)
        Me.ClientCaptionLabel.TabIndex = 0
        Me.ClientCaptionLabel.Text = "Cliente"
        Me.ClientCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance8
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ocultar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(290, 15)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance8
        Me.CancelButton.Size = New System.Drawing.Size(117, 37)
        Me.CancelButton.TabIndex = 2
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance9
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(552, 15)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance9
        Me.AcceptButton.Size = New System.Drawing.Size(117, 37)
        Me.AcceptButton.TabIndex = 1
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'VoidPaymentButton
        '
        Me.VoidPaymentButton.Appearance = Appearance10
        Me.VoidPaymentButton.BackColor = System.Drawing.Color.Transparent
        Me.VoidPaymentButton.ConHover = True
        Me.VoidPaymentButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.VoidPaymentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoidPaymentButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.VoidPaymentButton.Image = Nothing
        Me.VoidPaymentButton.Location = New System.Drawing.Point(52, 15)
        Me.VoidPaymentButton.Name = "BtnAnularPago"
        Me.VoidPaymentButton.PressedAppearance = Appearance10
        Me.VoidPaymentButton.Size = New System.Drawing.Size(117, 37)
        Me.VoidPaymentButton.TabIndex = 0
        Me.VoidPaymentButton.Text = "Anular Pago"
        Me.VoidPaymentButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VoidPaymentButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SimpleCollectionsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(722, 561)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvCobrosSimple"
        Me.ShowInTaskbar = False
        Me.Text = "COBROS SIMPLES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PaymentsPanel.ResumeLayout(False)
        CType(Me.GridFP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KeypadPanel.ResumeLayout(False)
        Me.ButtonsPanel.ResumeLayout(False)
        Me.ClientPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Keypad As zCalculadora
    Friend WithEvents PaymentsPanel As System.Windows.Forms.Panel
    Friend WithEvents GridFP As CapaUtil.TellaNoGrid
    Friend WithEvents PendingTotalValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PendingTotalLabel As System.Windows.Forms.Label
    Friend WithEvents PaidTotalValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PaidTotalLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentsHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents TpvValueLabel As System.Windows.Forms.Label
    Friend WithEvents TpvLabel As System.Windows.Forms.Label
    Friend WithEvents Fecha As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents InvoiceValueLabel As System.Windows.Forms.Label
    Friend WithEvents InvoiceLabel As System.Windows.Forms.Label
    Friend WithEvents KeypadPanel As System.Windows.Forms.Panel
    Friend WithEvents ButtonsPanel As System.Windows.Forms.Panel
    Friend WithEvents AmountLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ClientPanel As System.Windows.Forms.Panel
    Friend WithEvents TerminalValueLabel As System.Windows.Forms.Label
    Friend WithEvents CashierShiftLabel As System.Windows.Forms.Label
    Friend WithEvents ShiftLabel As System.Windows.Forms.Label
    Friend WithEvents ClientNameLabel As System.Windows.Forms.Label
    Friend WithEvents CodCliente As System.Windows.Forms.Label
    Friend WithEvents TerminalNameLabel As System.Windows.Forms.Label
    Friend WithEvents CashDateValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TerminalCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ClientCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents AmountDueValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PaymentMethodDescLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentMethodLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VoidPaymentButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CreatePaymentButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PaymentMethodButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AmountButton As CapaUtil.TellaNoBotonClick
End Class
