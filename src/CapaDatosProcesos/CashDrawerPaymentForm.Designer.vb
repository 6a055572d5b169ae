<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CashDrawerPaymentForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ManualPaymentButton = New CapaUtil.TellaNoBotonSinFoco
        Me.SummaryPanel = New System.Windows.Forms.Panel
        Me.DrawerErrorLabel = New CapaUtil.TellaNoLabelParpadeo
        Me.FinishManualButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ManualPaidValue = New CapaUtil.TellaNoLabelFormat
        Me.ManualTitle = New System.Windows.Forms.Label
        Me.DrawerPaidValue = New CapaUtil.TellaNoLabelFormat
        Me.DrawerTitle = New System.Windows.Forms.Label
        Me.ChangeTitle = New System.Windows.Forms.Label
        Me.ChangeValue = New CapaUtil.TellaNoLabelFormat
        Me.CashDrawerWarning = New CapaUtil.TellaNoLabelParpadeo
        Me.ShortfallValue = New CapaUtil.TellaNoLabelFormat
        Me.ShortfallTitle = New System.Windows.Forms.Label
        Me.PaidValue = New CapaUtil.TellaNoLabelFormat
        Me.PaidTitle = New System.Windows.Forms.Label
        Me.TotalDueValue = New CapaUtil.TellaNoLabelFormat
        Me.TotalDueTitle = New System.Windows.Forms.Label
        Me.ClearButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.SummaryPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.ClearButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 310)
        Me.PanelPie.Size = New System.Drawing.Size(694, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.SummaryPanel)
        Me.PanelPpal.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelPpal.Size = New System.Drawing.Size(694, 379)
        Me.PanelPpal.Controls.SetChildIndex(Me.SummaryPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance1
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(471, 13)
        Me.AcceptButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance1
        Me.AcceptButton.Size = New System.Drawing.Size(201, 40)
        Me.AcceptButton.TabIndex = 181
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance2
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(21, 13)
        Me.CancelButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance2
        Me.CancelButton.Size = New System.Drawing.Size(201, 40)
        Me.CancelButton.TabIndex = 179
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'ManualPaymentButton
        '
        Me.ManualPaymentButton.Appearance = Appearance3
        Me.ManualPaymentButton.BackColor = System.Drawing.Color.Transparent
        Me.ManualPaymentButton.ConHover = True
        Me.ManualPaymentButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ManualPaymentButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.ManualPaymentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualPaymentButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ManualPaymentButton.Image = Nothing
        Me.ManualPaymentButton.Location = New System.Drawing.Point(186, 240)
        Me.ManualPaymentButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ManualPaymentButton.Name = "BtnFPAlternativa"
        Me.ManualPaymentButton.PressedAppearance = Appearance3
        Me.ManualPaymentButton.Size = New System.Drawing.Size(138, 35)
        Me.ManualPaymentButton.TabIndex = 180
        Me.ManualPaymentButton.Text = "Cobro Manual"
        Me.ManualPaymentButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ManualPaymentButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Sin_Imagen
        '
        'SummaryPanel
        '
        Me.SummaryPanel.BackColor = System.Drawing.Color.White
        Me.SummaryPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SummaryPanel.Controls.Add(Me.DrawerErrorLabel)
        Me.SummaryPanel.Controls.Add(Me.FinishManualButton)
        Me.SummaryPanel.Controls.Add(Me.ManualPaidValue)
        Me.SummaryPanel.Controls.Add(Me.ManualPaymentButton)
        Me.SummaryPanel.Controls.Add(Me.ManualTitle)
        Me.SummaryPanel.Controls.Add(Me.DrawerPaidValue)
        Me.SummaryPanel.Controls.Add(Me.DrawerTitle)
        Me.SummaryPanel.Controls.Add(Me.ChangeTitle)
        Me.SummaryPanel.Controls.Add(Me.ChangeValue)
        Me.SummaryPanel.Controls.Add(Me.CashDrawerWarning)
        Me.SummaryPanel.Controls.Add(Me.ShortfallValue)
        Me.SummaryPanel.Controls.Add(Me.ShortfallTitle)
        Me.SummaryPanel.Controls.Add(Me.PaidValue)
        Me.SummaryPanel.Controls.Add(Me.PaidTitle)
        Me.SummaryPanel.Controls.Add(Me.TotalDueValue)
        Me.SummaryPanel.Controls.Add(Me.TotalDueTitle)
        Me.SummaryPanel.Location = New System.Drawing.Point(8, 8)
        Me.SummaryPanel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SummaryPanel.Name = "Panel1"
        Me.SummaryPanel.Size = New System.Drawing.Size(678, 294)
        Me.SummaryPanel.TabIndex = 58
        '
        'DrawerErrorLabel
        '
        Me.DrawerErrorLabel.Activo = False
        Me.DrawerErrorLabel.BackColor = System.Drawing.Color.DarkRed
        Me.DrawerErrorLabel.BackColor1 = System.Drawing.Color.DarkRed
        Me.DrawerErrorLabel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DrawerErrorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DrawerErrorLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DrawerErrorLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DrawerErrorLabel.ForeColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DrawerErrorLabel.ForeColor2 = System.Drawing.Color.DarkRed
        Me.DrawerErrorLabel.Intervalo = 500.0R
        Me.DrawerErrorLabel.Location = New System.Drawing.Point(359, 204)
        Me.DrawerErrorLabel.Name = "LblErrorCajon"
        Me.DrawerErrorLabel.Size = New System.Drawing.Size(300, 46)
        Me.DrawerErrorLabel.TabIndex = 182
        Me.DrawerErrorLabel.Text = "¡ERROR DEL CAJÓN!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(pulse encima para verlo)"
        Me.DrawerErrorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DrawerErrorLabel.Visible = False
        '
        'FinishManualButton
        '
        Me.FinishManualButton.Appearance = Appearance4
        Me.FinishManualButton.BackColor = System.Drawing.Color.Transparent
        Me.FinishManualButton.ConHover = True
        Me.FinishManualButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FinishManualButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinishManualButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.FinishManualButton.Image = Nothing
        Me.FinishManualButton.Location = New System.Drawing.Point(352, 108)
        Me.FinishManualButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.FinishManualButton.Name = "BtnFPAlternativaFinalizar"
        Me.FinishManualButton.PressedAppearance = Appearance4
        Me.FinishManualButton.Size = New System.Drawing.Size(138, 35)
        Me.FinishManualButton.TabIndex = 181
        Me.FinishManualButton.Text = "Cobro Manual"
        Me.FinishManualButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinishManualButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Sin_Imagen
        '
        'ManualPaidValue
        '
        Me.ManualPaidValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.ManualPaidValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ManualPaidValue.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualPaidValue.Location = New System.Drawing.Point(186, 202)
        Me.ManualPaidValue.Name = "LblCobradoManual"
        Me.ManualPaidValue.Size = New System.Drawing.Size(137, 38)
        Me.ManualPaidValue.TabIndex = 126
        Me.ManualPaidValue.Text = "88888,00 €"
        Me.ManualPaidValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ManualPaidValue.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.ManualPaidValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.ManualPaidValue.VerFechaLimite = New Date(CType(0, Long))
        Me.ManualPaidValue.VerMoneda = True
        '
        'ManualTitle
        '
        Me.ManualTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ManualTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ManualTitle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualTitle.Location = New System.Drawing.Point(186, 180)
        Me.ManualTitle.Name = "Label7"
        Me.ManualTitle.Size = New System.Drawing.Size(137, 22)
        Me.ManualTitle.TabIndex = 125
        Me.ManualTitle.Text = "MANUAL"
        Me.ManualTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DrawerPaidValue
        '
        Me.DrawerPaidValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DrawerPaidValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DrawerPaidValue.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DrawerPaidValue.Location = New System.Drawing.Point(186, 137)
        Me.DrawerPaidValue.Name = "LblCobradoCajon"
        Me.DrawerPaidValue.Size = New System.Drawing.Size(137, 38)
        Me.DrawerPaidValue.TabIndex = 124
        Me.DrawerPaidValue.Text = "88888,00 €"
        Me.DrawerPaidValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DrawerPaidValue.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.DrawerPaidValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.DrawerPaidValue.VerFechaLimite = New Date(CType(0, Long))
        Me.DrawerPaidValue.VerMoneda = True
        '
        'DrawerTitle
        '
        Me.DrawerTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DrawerTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DrawerTitle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DrawerTitle.Location = New System.Drawing.Point(186, 114)
        Me.DrawerTitle.Name = "Label6"
        Me.DrawerTitle.Size = New System.Drawing.Size(137, 22)
        Me.DrawerTitle.TabIndex = 123
        Me.DrawerTitle.Text = "CAJÓN"
        Me.DrawerTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ChangeTitle
        '
        Me.ChangeTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ChangeTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChangeTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeTitle.Location = New System.Drawing.Point(520, 18)
        Me.ChangeTitle.Name = "Label5"
        Me.ChangeTitle.Size = New System.Drawing.Size(137, 36)
        Me.ChangeTitle.TabIndex = 122
        Me.ChangeTitle.Text = "CAMBIO"
        Me.ChangeTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ChangeValue
        '
        Me.ChangeValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.ChangeValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChangeValue.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeValue.Location = New System.Drawing.Point(520, 53)
        Me.ChangeValue.Name = "lblCambio"
        Me.ChangeValue.Size = New System.Drawing.Size(137, 55)
        Me.ChangeValue.TabIndex = 121
        Me.ChangeValue.Text = "88888,00 €"
        Me.ChangeValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChangeValue.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.ChangeValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.ChangeValue.VerFechaLimite = New Date(CType(0, Long))
        Me.ChangeValue.VerMoneda = True
        '
        'CashDrawerWarning
        '
        Me.CashDrawerWarning.Activo = False
        Me.CashDrawerWarning.BackColor = System.Drawing.Color.SteelBlue
        Me.CashDrawerWarning.BackColor1 = System.Drawing.Color.SteelBlue
        Me.CashDrawerWarning.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CashDrawerWarning.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CashDrawerWarning.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashDrawerWarning.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CashDrawerWarning.ForeColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CashDrawerWarning.ForeColor2 = System.Drawing.Color.SteelBlue
        Me.CashDrawerWarning.Intervalo = 500.0R
        Me.CashDrawerWarning.Location = New System.Drawing.Point(359, 156)
        Me.CashDrawerWarning.Name = "LblAvisoCajon"
        Me.CashDrawerWarning.Size = New System.Drawing.Size(300, 46)
        Me.CashDrawerWarning.TabIndex = 120
        Me.CashDrawerWarning.Text = "¡AVISO DEL CAJÓN!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(pulse encima para verlo)"
        Me.CashDrawerWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CashDrawerWarning.Visible = False
        '
        'ShortfallValue
        '
        Me.ShortfallValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.ShortfallValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShortfallValue.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortfallValue.Location = New System.Drawing.Point(352, 53)
        Me.ShortfallValue.Name = "LblFalta"
        Me.ShortfallValue.Size = New System.Drawing.Size(137, 55)
        Me.ShortfallValue.TabIndex = 36
        Me.ShortfallValue.Text = "88888,00 €"
        Me.ShortfallValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShortfallValue.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.ShortfallValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.ShortfallValue.VerFechaLimite = New Date(CType(0, Long))
        Me.ShortfallValue.VerMoneda = True
        '
        'ShortfallTitle
        '
        Me.ShortfallTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ShortfallTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShortfallTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortfallTitle.Location = New System.Drawing.Point(352, 18)
        Me.ShortfallTitle.Name = "Label4"
        Me.ShortfallTitle.Size = New System.Drawing.Size(137, 36)
        Me.ShortfallTitle.TabIndex = 35
        Me.ShortfallTitle.Text = "FALTA"
        Me.ShortfallTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PaidValue
        '
        Me.PaidValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.PaidValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaidValue.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidValue.Location = New System.Drawing.Point(186, 53)
        Me.PaidValue.Name = "LblCobrado"
        Me.PaidValue.Size = New System.Drawing.Size(137, 55)
        Me.PaidValue.TabIndex = 34
        Me.PaidValue.Text = "88888,00 €"
        Me.PaidValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PaidValue.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.PaidValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PaidValue.VerFechaLimite = New Date(CType(0, Long))
        Me.PaidValue.VerMoneda = True
        '
        'PaidTitle
        '
        Me.PaidTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PaidTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaidTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidTitle.Location = New System.Drawing.Point(186, 18)
        Me.PaidTitle.Name = "Label2"
        Me.PaidTitle.Size = New System.Drawing.Size(137, 36)
        Me.PaidTitle.TabIndex = 33
        Me.PaidTitle.Text = "COBRADO"
        Me.PaidTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalDueValue
        '
        Me.TotalDueValue.BackColor = System.Drawing.Color.LightBlue
        Me.TotalDueValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalDueValue.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalDueValue.Location = New System.Drawing.Point(17, 53)
        Me.TotalDueValue.Name = "LblTotal"
        Me.TotalDueValue.Size = New System.Drawing.Size(137, 55)
        Me.TotalDueValue.TabIndex = 32
        Me.TotalDueValue.Text = "88888,00 €"
        Me.TotalDueValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalDueValue.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.TotalDueValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalDueValue.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalDueValue.VerMoneda = True
        '
        'TotalDueTitle
        '
        Me.TotalDueTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalDueTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalDueTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalDueTitle.Location = New System.Drawing.Point(17, 18)
        Me.TotalDueTitle.Name = "Label3"
        Me.TotalDueTitle.Size = New System.Drawing.Size(137, 36)
        Me.TotalDueTitle.TabIndex = 11
        Me.TotalDueTitle.Text = "A COBRAR"
        Me.TotalDueTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClearButton
        '
        Me.ClearButton.Appearance = Appearance5
        Me.ClearButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearButton.ConHover = True
        Me.ClearButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ClearButton.Image = Nothing
        Me.ClearButton.Location = New System.Drawing.Point(246, 13)
        Me.ClearButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ClearButton.Name = "btnLimpiar"
        Me.ClearButton.PressedAppearance = Appearance5
        Me.ClearButton.Size = New System.Drawing.Size(201, 40)
        Me.ClearButton.TabIndex = 204
        Me.ClearButton.Text = "LIMPIAR"
        Me.ClearButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Sin_Imagen
        Me.ClearButton.Visible = False
        '
        'FormCajonAutomaticoCobrar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(694, 379)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(6, 8, 6, 8)
        Me.Name = "FormCajonAutomaticoCobrar"
        Me.Text = "COBRO CON CAJÓN AUTOMÁTICO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.SummaryPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SummaryPanel As System.Windows.Forms.Panel
    Friend WithEvents TotalDueTitle As System.Windows.Forms.Label
    Friend WithEvents TotalDueValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ShortfallValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ShortfallTitle As System.Windows.Forms.Label
    Friend WithEvents PaidValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PaidTitle As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ManualPaymentButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CashDrawerWarning As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents ChangeValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ChangeTitle As System.Windows.Forms.Label
    Friend WithEvents ManualPaidValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ManualTitle As System.Windows.Forms.Label
    Friend WithEvents DrawerPaidValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DrawerTitle As System.Windows.Forms.Label
    Friend WithEvents FinishManualButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DrawerErrorLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents ClearButton As CapaUtil.TellaNoBotonSinFoco
End Class
