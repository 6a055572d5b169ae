<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CardBalanceForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Required by Windows Form Designer
    Private components As System.ComponentModel.IContainer


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.SearchCustomerButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.InfoPanel = New System.Windows.Forms.Panel()
        Me.BlockedStatusLabel = New CapaUtil.TellaNoLabelParpadeo()
        Me.CardBalanceLabel = New CapaUtil.TellaNoLabelFormat()
        Me.ExchangeRateLabel = New System.Windows.Forms.Label()
        Me.EquivalentAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.EquivalentAmountCaption = New System.Windows.Forms.Label()
        Me.CustomerCodeLabel = New System.Windows.Forms.Label()
        Me.PointsValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CustomerNameLabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.InfoPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.PrintButton)
        Me.PanelPie.Controls.Add(Me.SearchCustomerButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 165)
        Me.PanelPie.Size = New System.Drawing.Size(536, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.InfoPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(536, 234)
        Me.PanelPpal.Controls.SetChildIndex(Me.InfoPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'BtnCliente
        '
        Me.SearchCustomerButton.Appearance = Appearance1
        Me.SearchCustomerButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchCustomerButton.ConHover = True
        Me.SearchCustomerButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SearchCustomerButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchCustomerButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SearchCustomerButton.Image = Nothing
        Me.SearchCustomerButton.Location = New System.Drawing.Point(208, 16)
        Me.SearchCustomerButton.Name = "BtnCliente"
        Me.SearchCustomerButton.PressedAppearance = Appearance1
        Me.SearchCustomerButton.Size = New System.Drawing.Size(120, 35)
        Me.SearchCustomerButton.TabIndex = 56
        Me.SearchCustomerButton.Text = "Buscar Cliente"
        Me.SearchCustomerButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SearchCustomerButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnSalir
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(387, 16)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(120, 35)
        Me.ExitButton.TabIndex = 55
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'BtnImprimir
        '
        Me.PrintButton.Appearance = Appearance3
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(28, 16)
        Me.PrintButton.Name = "BtnImprimir"
        Me.PrintButton.PressedAppearance = Appearance3
        Me.PrintButton.Size = New System.Drawing.Size(120, 35)
        Me.PrintButton.TabIndex = 57
        Me.PrintButton.Text = "Imprimir"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Panel1
        '
        Me.InfoPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InfoPanel.BackColor = System.Drawing.Color.White
        Me.InfoPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoPanel.Controls.Add(Me.BlockedStatusLabel)
        Me.InfoPanel.Controls.Add(Me.CardBalanceLabel)
        Me.InfoPanel.Controls.Add(Me.ExchangeRateLabel)
        Me.InfoPanel.Controls.Add(Me.EquivalentAmountLabel)
        Me.InfoPanel.Controls.Add(Me.EquivalentAmountCaption)
        Me.InfoPanel.Controls.Add(Me.CustomerCodeLabel)
        Me.InfoPanel.Controls.Add(Me.PointsValueLabel)
        Me.InfoPanel.Controls.Add(Me.Label4)
        Me.InfoPanel.Controls.Add(Me.CustomerNameLabel)
        Me.InfoPanel.Controls.Add(Me.Label3)
        Me.InfoPanel.Location = New System.Drawing.Point(6, 5)
        Me.InfoPanel.Name = "Panel1"
        Me.InfoPanel.Size = New System.Drawing.Size(524, 151)
        Me.InfoPanel.TabIndex = 58
        '
        'LblEstado
        '
        Me.BlockedStatusLabel.Activo = False
        Me.BlockedStatusLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BlockedStatusLabel.BackColor = System.Drawing.Color.Red
        Me.BlockedStatusLabel.BackColor1 = System.Drawing.Color.Red
        Me.BlockedStatusLabel.BackColor2 = System.Drawing.Color.Red
        Me.BlockedStatusLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockedStatusLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlockedStatusLabel.ForeColor = System.Drawing.Color.White
        Me.BlockedStatusLabel.ForeColor1 = System.Drawing.Color.White
        Me.BlockedStatusLabel.ForeColor2 = System.Drawing.Color.Red
        Me.BlockedStatusLabel.Intervalo = 500.0R
        Me.BlockedStatusLabel.Location = New System.Drawing.Point(266, 47)
        Me.BlockedStatusLabel.Name = "LblEstado"
        Me.BlockedStatusLabel.Size = New System.Drawing.Size(248, 23)
        Me.BlockedStatusLabel.TabIndex = 134
        Me.BlockedStatusLabel.Text = "TARJETA BLOQUEADA"
        Me.BlockedStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BlockedStatusLabel.Visible = False
        '
        'LblSaldoTarjeta
        '
        Me.CardBalanceLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CardBalanceLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CardBalanceLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CardBalanceLabel.Location = New System.Drawing.Point(151, 48)
        Me.CardBalanceLabel.Name = "LblSaldoTarjeta"
        Me.CardBalanceLabel.Size = New System.Drawing.Size(106, 22)
        Me.CardBalanceLabel.TabIndex = 32
        Me.CardBalanceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CardBalanceLabel.Value = Nothing
        Me.CardBalanceLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.CardBalanceLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.CardBalanceLabel.VerMoneda = True
        '
        'LblEquivalencia
        '
        Me.ExchangeRateLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExchangeRateLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ExchangeRateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExchangeRateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExchangeRateLabel.Location = New System.Drawing.Point(8, 114)
        Me.ExchangeRateLabel.Name = "LblEquivalencia"
        Me.ExchangeRateLabel.Size = New System.Drawing.Size(506, 22)
        Me.ExchangeRateLabel.TabIndex = 31
        Me.ExchangeRateLabel.Text = "1 gallifante equivale a 22.50 euros"
        Me.ExchangeRateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblImportePuntos
        '
        Me.EquivalentAmountLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EquivalentAmountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EquivalentAmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EquivalentAmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.EquivalentAmountLabel.Location = New System.Drawing.Point(408, 83)
        Me.EquivalentAmountLabel.Name = "LblImportePuntos"
        Me.EquivalentAmountLabel.Size = New System.Drawing.Size(106, 22)
        Me.EquivalentAmountLabel.TabIndex = 30
        Me.EquivalentAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EquivalentAmountLabel.Value = Nothing
        Me.EquivalentAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.EquivalentAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.EquivalentAmountLabel.VerMoneda = True
        '
        'Label5
        '
        Me.EquivalentAmountCaption.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EquivalentAmountCaption.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EquivalentAmountCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EquivalentAmountCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquivalentAmountCaption.Location = New System.Drawing.Point(266, 83)
        Me.EquivalentAmountCaption.Name = "Label5"
        Me.EquivalentAmountCaption.Size = New System.Drawing.Size(137, 22)
        Me.EquivalentAmountCaption.TabIndex = 29
        Me.EquivalentAmountCaption.Text = "Importe equivalente"
        Me.EquivalentAmountCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCodCliente
        '
        Me.CustomerCodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CustomerCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerCodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerCodeLabel.Location = New System.Drawing.Point(8, 13)
        Me.CustomerCodeLabel.Name = "LblCodCliente"
        Me.CustomerCodeLabel.Size = New System.Drawing.Size(137, 22)
        Me.CustomerCodeLabel.TabIndex = 28
        Me.CustomerCodeLabel.Text = "Cliente"
        Me.CustomerCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblPuntos
        '
        Me.PointsValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PointsValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PointsValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PointsValueLabel.Location = New System.Drawing.Point(150, 83)
        Me.PointsValueLabel.Name = "LblPuntos"
        Me.PointsValueLabel.Size = New System.Drawing.Size(107, 22)
        Me.PointsValueLabel.TabIndex = 26
        Me.PointsValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PointsValueLabel.Value = Nothing
        Me.PointsValueLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PointsValueLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(137, 22)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Puntos disponibles"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblNomCliente
        '
        Me.CustomerNameLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CustomerNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CustomerNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerNameLabel.Location = New System.Drawing.Point(150, 13)
        Me.CustomerNameLabel.Name = "LblNomCliente"
        Me.CustomerNameLabel.Size = New System.Drawing.Size(364, 22)
        Me.CustomerNameLabel.TabIndex = 12
        Me.CustomerNameLabel.Text = "TARJETA ANÓNIMA / FULANITO DE TAL"
        Me.CustomerNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(137, 22)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Saldo tarjeta"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FormTpvConsultaSaldo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(536, 234)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "FormTpvConsultaSaldo"
        Me.ShowInTaskbar = False
        Me.Text = "INTRODUZCA TARJETA CLIENTE"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.InfoPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SearchCustomerButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InfoPanel As System.Windows.Forms.Panel
    Friend WithEvents CustomerNameLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PointsValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CustomerCodeLabel As System.Windows.Forms.Label
    Friend WithEvents EquivalentAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents EquivalentAmountCaption As System.Windows.Forms.Label
    Friend WithEvents ExchangeRateLabel As System.Windows.Forms.Label
    Friend WithEvents CardBalanceLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BlockedStatusLabel As CapaUtil.TellaNoLabelParpadeo
End Class
