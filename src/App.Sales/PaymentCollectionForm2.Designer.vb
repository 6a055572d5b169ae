<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PaymentCollectionForm2
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim IBindingList1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim Serie1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Numero1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim Linea1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim Forma_Pago1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim Importe_Pago1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Pago")
        Dim Fecha_Pago1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Pago")
        Dim TPV_Pago1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TPV_Pago")
        Dim Pago_Aplazado1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pago_Aplazado")
        Dim Cobro_De_Remesa_Pago1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cobro_De_Remesa_Pago")
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.TotalsPanel = New System.Windows.Forms.Panel()
        Me.PendingTotalDisplay = New CapaUtil.TellaNoLabelFormat()
        Me.PendingTotalCaption = New System.Windows.Forms.Label()
        Me.PaidTotalDisplay = New CapaUtil.TellaNoLabelFormat()
        Me.PaidTotalCaption = New System.Windows.Forms.Label()
        Me.CalculatorPanel = New System.Windows.Forms.Panel()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.ButtonPanel = New System.Windows.Forms.Panel()
        Me.FindPaymentMethodButton = New CapaUtil.TellaNoBotonClick()
        Me.FindAmountButton = New CapaUtil.TellaNoBotonClick()
        Me.CreatePaymentButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PaymentMethodDescription = New System.Windows.Forms.Label()
        Me.PaymentMethodCode = New System.Windows.Forms.Label()
        Me.AmountToCollectDisplay = New CapaUtil.TellaNoLabelFormat()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AmountDueCaption = New System.Windows.Forms.Label()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.VoidPaymentButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GridFP = New CapaUtil.TellaNoGrid()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.TotalsPanel.SuspendLayout()
        Me.CalculatorPanel.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        CType(Me.GridFP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.VoidPaymentButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 419)
        Me.PanelPie.Size = New System.Drawing.Size(742, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ButtonPanel)
        Me.PanelPpal.Controls.Add(Me.CalculatorPanel)
        Me.PanelPpal.Controls.Add(Me.TotalsPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(742, 488)
        Me.PanelPpal.Controls.SetChildIndex(Me.TotalsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CalculatorPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ButtonPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'TotalsPanel
        '
        Me.TotalsPanel.BackColor = System.Drawing.Color.White
        Me.TotalsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalsPanel.Controls.Add(Me.GridFP)
        Me.TotalsPanel.Controls.Add(Me.PendingTotalDisplay)
        Me.TotalsPanel.Controls.Add(Me.PendingTotalCaption)
        Me.TotalsPanel.Controls.Add(Me.PaidTotalDisplay)
        Me.TotalsPanel.Controls.Add(Me.PaidTotalCaption)
        Me.TotalsPanel.Location = New System.Drawing.Point(12, 8)
        Me.TotalsPanel.Name = "Panel1"
        Me.TotalsPanel.Size = New System.Drawing.Size(413, 313)
        Me.TotalsPanel.TabIndex = 35
        '
        'PendingTotalDisplay
        '
        Me.PendingTotalDisplay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PendingTotalDisplay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PendingTotalDisplay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingTotalDisplay.Location = New System.Drawing.Point(229, 271)
        Me.PendingTotalDisplay.Name = "TPendiente"
        Me.PendingTotalDisplay.Size = New System.Drawing.Size(176, 23)
        Me.PendingTotalDisplay.TabIndex = 42
        Me.PendingTotalDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PendingTotalDisplay.Value = Nothing
        Me.PendingTotalDisplay.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.PendingTotalDisplay.VerFechaLimite = New Date(CType(0, Long))
        '
        'PendingTotalCaption
        '
        Me.PendingTotalCaption.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PendingTotalCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingTotalCaption.Location = New System.Drawing.Point(3, 271)
        Me.PendingTotalCaption.Name = "LblTPendiente"
        Me.PendingTotalCaption.Size = New System.Drawing.Size(219, 23)
        Me.PendingTotalCaption.TabIndex = 41
        Me.PendingTotalCaption.Text = "TOTAL PENDIENTE"
        Me.PendingTotalCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PaidTotalDisplay
        '
        Me.PaidTotalDisplay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaidTotalDisplay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaidTotalDisplay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidTotalDisplay.Location = New System.Drawing.Point(229, 244)
        Me.PaidTotalDisplay.Name = "TPagado"
        Me.PaidTotalDisplay.Size = New System.Drawing.Size(176, 23)
        Me.PaidTotalDisplay.TabIndex = 40
        Me.PaidTotalDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PaidTotalDisplay.Value = Nothing
        Me.PaidTotalDisplay.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.PaidTotalDisplay.VerFechaLimite = New Date(CType(0, Long))
        '
        'PaidTotalCaption
        '
        Me.PaidTotalCaption.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaidTotalCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidTotalCaption.Location = New System.Drawing.Point(3, 244)
        Me.PaidTotalCaption.Name = "LblTPagado"
        Me.PaidTotalCaption.Size = New System.Drawing.Size(219, 23)
        Me.PaidTotalCaption.TabIndex = 39
        Me.PaidTotalCaption.Text = "TOTAL PAGADO"
        Me.PaidTotalCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CalculatorPanel
        '
        Me.CalculatorPanel.BackColor = System.Drawing.Color.White
        Me.CalculatorPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CalculatorPanel.Controls.Add(Me.Calculator)
        Me.CalculatorPanel.Location = New System.Drawing.Point(429, 8)
        Me.CalculatorPanel.Name = "Panel2"
        Me.CalculatorPanel.Size = New System.Drawing.Size(300, 313)
        Me.CalculatorPanel.TabIndex = 36
        '
        'Calculator
        '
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
        Me.Calculator.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculator.ColorTexto = System.Drawing.Color.Empty
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(3, 2)
        Me.Calculator.MargenDer = 3
        Me.Calculator.MargenInf = 4
        Me.Calculator.MargenIzq = 3
        Me.Calculator.MargenSup = 3
        Me.Calculator.Name = "ZCalculadora1"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(291, 305)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'ButtonPanel
        '
        Me.ButtonPanel.BackColor = System.Drawing.Color.White
        Me.ButtonPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ButtonPanel.Controls.Add(Me.FindPaymentMethodButton)
        Me.ButtonPanel.Controls.Add(Me.FindAmountButton)
        Me.ButtonPanel.Controls.Add(Me.CreatePaymentButton)
        Me.ButtonPanel.Controls.Add(Me.PaymentMethodDescription)
        Me.ButtonPanel.Controls.Add(Me.PaymentMethodCode)
        Me.ButtonPanel.Controls.Add(Me.AmountToCollectDisplay)
        Me.ButtonPanel.Controls.Add(Me.Label3)
        Me.ButtonPanel.Controls.Add(Me.AmountDueCaption)
        Me.ButtonPanel.Location = New System.Drawing.Point(12, 327)
        Me.ButtonPanel.Name = "Panel3"
        Me.ButtonPanel.Size = New System.Drawing.Size(715, 84)
        Me.ButtonPanel.TabIndex = 37
        '
        'FindPaymentMethodButton
        '
        Me.FindPaymentMethodButton.BackColor = System.Drawing.Color.Transparent
        Me.FindPaymentMethodButton.CausesValidation = False
        Me.FindPaymentMethodButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FindPaymentMethodButton.Location = New System.Drawing.Point(508, 47)
        Me.FindPaymentMethodButton.Name = "BuscarFP"
        Me.FindPaymentMethodButton.Size = New System.Drawing.Size(47, 26)
        Me.FindPaymentMethodButton.TabIndex = 4
        Me.FindPaymentMethodButton.TabStop = False
        Me.FindPaymentMethodButton.Text = ". . ."
        Me.FindPaymentMethodButton.UseVisualStyleBackColor = False
        '
        'FindAmountButton
        '
        Me.FindAmountButton.BackColor = System.Drawing.Color.Transparent
        Me.FindAmountButton.CausesValidation = False
        Me.FindAmountButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FindAmountButton.Location = New System.Drawing.Point(273, 10)
        Me.FindAmountButton.Name = "ImporteBuscar"
        Me.FindAmountButton.Size = New System.Drawing.Size(47, 26)
        Me.FindAmountButton.TabIndex = 3
        Me.FindAmountButton.TabStop = False
        Me.FindAmountButton.Text = ". . ."
        Me.FindAmountButton.UseVisualStyleBackColor = False
        '
        'CreatePaymentButton
        '
        Me.CreatePaymentButton.Appearance = Appearance7
        Me.CreatePaymentButton.BackColor = System.Drawing.Color.Transparent
        Me.CreatePaymentButton.ConHover = True
        Me.CreatePaymentButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CreatePaymentButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.CreatePaymentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreatePaymentButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CreatePaymentButton.Image = Nothing
        Me.CreatePaymentButton.Location = New System.Drawing.Point(579, 41)
        Me.CreatePaymentButton.Name = "BtnAceptarCobro"
        Me.CreatePaymentButton.PressedAppearance = Appearance7
        Me.CreatePaymentButton.Size = New System.Drawing.Size(117, 34)
        Me.CreatePaymentButton.TabIndex = 3
        Me.CreatePaymentButton.Text = "Crear Pago"
        Me.CreatePaymentButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CreatePaymentButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PaymentMethodDescription
        '
        Me.PaymentMethodDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaymentMethodDescription.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaymentMethodDescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodDescription.Location = New System.Drawing.Point(223, 47)
        Me.PaymentMethodDescription.Name = "DescFPCobro"
        Me.PaymentMethodDescription.Size = New System.Drawing.Size(279, 22)
        Me.PaymentMethodDescription.TabIndex = 59
        Me.PaymentMethodDescription.Tag = "1"
        '
        'PaymentMethodCode
        '
        Me.PaymentMethodCode.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaymentMethodCode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaymentMethodCode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodCode.Location = New System.Drawing.Point(158, 47)
        Me.PaymentMethodCode.Name = "FPCobro"
        Me.PaymentMethodCode.Size = New System.Drawing.Size(55, 22)
        Me.PaymentMethodCode.TabIndex = 58
        Me.PaymentMethodCode.Tag = "1"
        '
        'AmountToCollectDisplay
        '
        Me.AmountToCollectDisplay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AmountToCollectDisplay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AmountToCollectDisplay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountToCollectDisplay.Location = New System.Drawing.Point(158, 10)
        Me.AmountToCollectDisplay.Name = "ImporteCobrar"
        Me.AmountToCollectDisplay.Size = New System.Drawing.Size(109, 22)
        Me.AmountToCollectDisplay.TabIndex = 57
        Me.AmountToCollectDisplay.Tag = "5"
        Me.AmountToCollectDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AmountToCollectDisplay.Value = Nothing
        Me.AmountToCollectDisplay.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.AmountToCollectDisplay.VerFechaLimite = New Date(CType(0, Long))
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
        'AmountDueCaption
        '
        Me.AmountDueCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountDueCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountDueCaption.Location = New System.Drawing.Point(19, 11)
        Me.AmountDueCaption.Name = "LblImporte"
        Me.AmountDueCaption.Size = New System.Drawing.Size(133, 21)
        Me.AmountDueCaption.TabIndex = 8
        Me.AmountDueCaption.Text = "Importe a Cobrar"
        Me.AmountDueCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance8
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cerrar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(300, 15)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance8
        Me.CancelButton.Size = New System.Drawing.Size(117, 37)
        Me.CancelButton.TabIndex = 2
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance9
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(562, 15)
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
        Me.VoidPaymentButton.Location = New System.Drawing.Point(62, 15)
        Me.VoidPaymentButton.Name = "BtnAnularApunte"
        Me.VoidPaymentButton.PressedAppearance = Appearance10
        Me.VoidPaymentButton.Size = New System.Drawing.Size(117, 37)
        Me.VoidPaymentButton.TabIndex = 0
        Me.VoidPaymentButton.Text = "Anular Pago"
        Me.VoidPaymentButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VoidPaymentButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GridFP
        '
        Me.GridFP.ArribaAbajo = False
        Me.GridFP.AsignarLayoutEdicion = False
        Me.GridFP.AsignarLayoutLectura = True
        Me.GridFP.BloquearEdicion = False
        Serie1.Header.VisiblePosition = 0
        Numero1.Header.VisiblePosition = 1
        Linea1.Header.VisiblePosition = 4
        Forma_Pago1.Header.VisiblePosition = 2
        Importe_Pago1.Header.VisiblePosition = 3
        Fecha_Pago1.Header.VisiblePosition = 5
        TPV_Pago1.Header.VisiblePosition = 6
        Pago_Aplazado1.Header.VisiblePosition = 7
        Cobro_De_Remesa_Pago1.Header.VisiblePosition = 8
        IBindingList1.Columns.AddRange(New Object() {Serie1, Numero1, Linea1, Forma_Pago1, Importe_Pago1, Fecha_Pago1, TPV_Pago1, Pago_Aplazado1, Cobro_De_Remesa_Pago1})
        Me.GridFP.DisplayLayout.BandsSerializer.Add(IBindingList1)
        Me.GridFP.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance49.BackColor = System.Drawing.Color.Lavender
        Appearance49.BackColor2 = System.Drawing.Color.SlateGray
        Appearance49.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance49.FontData.BoldAsString = "True"
        Appearance49.FontData.Name = "Arial"
        Appearance49.FontData.SizeInPoints = 9.0!
        Appearance49.ForeColor = System.Drawing.Color.Black
        Appearance49.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridFP.DisplayLayout.Override.HeaderAppearance = Appearance49
        Me.GridFP.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance50.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridFP.DisplayLayout.Override.RowAlternateAppearance = Appearance50
        Appearance51.BackColor = System.Drawing.Color.Lavender
        Appearance51.ForeColor = System.Drawing.Color.Black
        Me.GridFP.DisplayLayout.Override.RowAppearance = Appearance51
        Appearance52.BackColor = System.Drawing.Color.Lavender
        Me.GridFP.DisplayLayout.Override.RowSelectorAppearance = Appearance52
        Me.GridFP.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance53.BackColor = System.Drawing.Color.SlateGray
        Appearance53.FontData.BoldAsString = "True"
        Appearance53.FontData.Name = "Arial"
        Appearance53.FontData.SizeInPoints = 9.0!
        Appearance53.ForeColor = System.Drawing.Color.White
        Me.GridFP.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance53
        Me.GridFP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridFP.Location = New System.Drawing.Point(6, 3)
        Me.GridFP.Name = "GridFP"
        Me.GridFP.Size = New System.Drawing.Size(402, 238)
        Me.GridFP.TabIndex = 78
        '
        'FormTpvCobrosSimpleSDO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(742, 488)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvCobrosSimpleSDO"
        Me.ShowInTaskbar = False
        Me.Text = "COBROS SERVICIO A DOMICILIO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.TotalsPanel.ResumeLayout(False)
        Me.CalculatorPanel.ResumeLayout(False)
        Me.ButtonPanel.ResumeLayout(False)
        CType(Me.GridFP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents TotalsPanel As System.Windows.Forms.Panel
    Friend WithEvents PendingTotalDisplay As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PendingTotalCaption As System.Windows.Forms.Label
    Friend WithEvents PaidTotalDisplay As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PaidTotalCaption As System.Windows.Forms.Label
    Friend WithEvents CalculatorPanel As System.Windows.Forms.Panel
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents AmountDueCaption As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AmountToCollectDisplay As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PaymentMethodDescription As System.Windows.Forms.Label
    Friend WithEvents PaymentMethodCode As System.Windows.Forms.Label
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VoidPaymentButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FindPaymentMethodButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FindAmountButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CreatePaymentButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GridFP As CapaUtil.TellaNoGrid
End Class
