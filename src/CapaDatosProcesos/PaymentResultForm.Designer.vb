Imports CapaRecursos


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaymentResultForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim BtnSalir_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim BtnManual_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CBtnDevolucion_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim BtnReimprimir_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        PanelDetail = New Panel()
        PayWithPointsLabel = New Label()
        PayWithMoneyLabel = New Label()
        AmountCaption = New Label()
        AmountLabel = New CapaUtil.TellaNoLabelFormat()
        StatusLabel = New Label()
        TransactionLabel = New Label()
        TransactionValueLabel = New Label()
        ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        ManualButton = New CapaUtil.TellaNoBotonSinFoco()
        RefundButton = New CapaUtil.TellaNoBotonSinFoco()
        ReprintButton = New CapaUtil.TellaNoBotonSinFoco()
        PanelPie.SuspendLayout()
        PanelPpal.SuspendLayout()
        PanelDetail.SuspendLayout()
        SuspendLayout()
        '
        'PanelPie
        '
        PanelPie.Controls.Add(ExitButton)
        PanelPie.Controls.Add(ManualButton)
        PanelPie.Controls.Add(ReprintButton)
        PanelPie.Controls.Add(RefundButton)
        PanelPie.Location = New Point(0, 158)
        PanelPie.Size = New Size(463, 69)
        '
        'PanelPpal
        '
        PanelPpal.Controls.Add(PanelDetail)
        PanelPpal.Size = New Size(463, 227)
        PanelPpal.Controls.SetChildIndex(PanelDetail, 0)
        PanelPpal.Controls.SetChildIndex(PanelPie, 0)
        '
        'PanelDetail
        '
        PanelDetail.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PanelDetail.BackColor = Color.White
        PanelDetail.BorderStyle = BorderStyle.FixedSingle
        PanelDetail.Controls.Add(PayWithPointsLabel)
        PanelDetail.Controls.Add(PayWithMoneyLabel)
        PanelDetail.Controls.Add(AmountCaption)
        PanelDetail.Controls.Add(AmountLabel)
        PanelDetail.Controls.Add(StatusLabel)
        PanelDetail.Controls.Add(TransactionLabel)
        PanelDetail.Controls.Add(TransactionValueLabel)
        PanelDetail.Location = New Point(3, 3)
        PanelDetail.Name = "Panel1"
        PanelDetail.Size = New Size(457, 152)
        PanelDetail.TabIndex = 61
        '
        'PayWithPointsLabel
        '
        PayWithPointsLabel.BackColor = Color.WhiteSmoke
        PayWithPointsLabel.BorderStyle = BorderStyle.FixedSingle
        PayWithPointsLabel.Font = New Font("Arial", 10F, FontStyle.Bold)
        PayWithPointsLabel.ForeColor = Color.DimGray
        PayWithPointsLabel.Location = New Point(253, 95)
        PayWithPointsLabel.Name = "LblPagarConPuntos"
        PayWithPointsLabel.Size = New Size(185, 31)
        PayWithPointsLabel.TabIndex = 143
        PayWithPointsLabel.Text = "Pagar con Puntos"
        PayWithPointsLabel.TextAlign = ContentAlignment.MiddleCenter
        '
        'PayWithMoneyLabel
        '
        PayWithMoneyLabel.BackColor = Color.GreenYellow
        PayWithMoneyLabel.BorderStyle = BorderStyle.FixedSingle
        PayWithMoneyLabel.Font = New Font("Arial", 10F, FontStyle.Bold)
        PayWithMoneyLabel.ForeColor = Color.Black
        PayWithMoneyLabel.Location = New Point(16, 95)
        PayWithMoneyLabel.Name = "LblPagarConDinero"
        PayWithMoneyLabel.Size = New Size(185, 31)
        PayWithMoneyLabel.TabIndex = 142
        PayWithMoneyLabel.Text = "Pagar con Dinero"
        PayWithMoneyLabel.TextAlign = ContentAlignment.MiddleCenter
        '
        'AmountCaption
        '
        AmountCaption.BorderStyle = BorderStyle.FixedSingle
        AmountCaption.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        AmountCaption.Location = New Point(296, 24)
        AmountCaption.Name = "Label3"
        AmountCaption.Size = New Size(61, 20)
        AmountCaption.TabIndex = 120
        AmountCaption.Text = "Importe"
        AmountCaption.TextAlign = ContentAlignment.MiddleLeft
        '
        'AmountLabel
        '
        AmountLabel.BackColor = Color.WhiteSmoke
        AmountLabel.BorderStyle = BorderStyle.FixedSingle
        AmountLabel.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        AmountLabel.Location = New Point(363, 24)
        AmountLabel.Name = "LblImporte"
        AmountLabel.Size = New Size(75, 20)
        AmountLabel.TabIndex = 119
        AmountLabel.Text = "350,00 €"
        AmountLabel.TextAlign = ContentAlignment.MiddleRight
        AmountLabel.Value = New Decimal(New Integer() {35000, 0, 0, 131072})
        AmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        AmountLabel.VerFechaLimite = New Date(0L)
        AmountLabel.VerMoneda = True
        '
        'StatusLabel
        '
        StatusLabel.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        StatusLabel.BackColor = Color.SteelBlue
        StatusLabel.BorderStyle = BorderStyle.FixedSingle
        StatusLabel.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        StatusLabel.ForeColor = Color.White
        StatusLabel.Location = New Point(16, 47)
        StatusLabel.Name = "LblEstado"
        StatusLabel.Size = New Size(422, 26)
        StatusLabel.TabIndex = 118
        StatusLabel.Text = "Estado"
        StatusLabel.TextAlign = ContentAlignment.MiddleCenter
        StatusLabel.Visible = False
        '
        'TransactionLabel
        '
        TransactionLabel.BorderStyle = BorderStyle.FixedSingle
        TransactionLabel.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TransactionLabel.Location = New Point(16, 24)
        TransactionLabel.Name = "Label2"
        TransactionLabel.Size = New Size(84, 20)
        TransactionLabel.TabIndex = 70
        TransactionLabel.Text = "Transacción"
        TransactionLabel.TextAlign = ContentAlignment.MiddleLeft
        '
        'TransactionValueLabel
        '
        TransactionValueLabel.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        TransactionValueLabel.BackColor = Color.WhiteSmoke
        TransactionValueLabel.BorderStyle = BorderStyle.FixedSingle
        TransactionValueLabel.Font = New Font("Arial", 8.0F, FontStyle.Bold)
        TransactionValueLabel.ForeColor = Color.Red
        TransactionValueLabel.Location = New Point(106, 24)
        TransactionValueLabel.Name = "LblTransaccion"
        TransactionValueLabel.Size = New Size(168, 20)
        TransactionValueLabel.TabIndex = 69
        TransactionValueLabel.Text = "DEVOLUCIÓN"
        TransactionValueLabel.TextAlign = ContentAlignment.MiddleCenter
        '
        'ExitButton
        '
        ExitButton.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        ExitButton.Appearance = BtnSalir_Appearance
        ExitButton.BackColor = Color.Transparent
        ExitButton.ConHover = True
        ExitButton.DialogResult = DialogResult.None
        ExitButton.Font = New Font("Arial", 9.0F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        ExitButton.Image = Nothing
        ExitButton.Location = New Point(321, 17)
        ExitButton.Name = "BtnSalir"
        ExitButton.PressedAppearance = BtnSalir_Appearance
        ExitButton.Size = New Size(122, 35)
        ExitButton.TabIndex = 56
        ExitButton.Text = "Salir"
        ExitButton.TextAlign = ContentAlignment.MiddleCenter
        ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'ManualButton
        '
        ManualButton.Appearance = BtnManual_Appearance
        ManualButton.BackColor = Color.Transparent
        ManualButton.ConHover = True
        ManualButton.DialogResult = DialogResult.None
        ManualButton.Font = New Font("Arial", 9.0F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ManualButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        ManualButton.Image = Nothing
        ManualButton.Location = New Point(18, 17)
        ManualButton.Name = "BtnManual"
        ManualButton.PressedAppearance = BtnManual_Appearance
        ManualButton.Size = New Size(122, 35)
        ManualButton.TabIndex = 57
        ManualButton.Text = "Manual"
        ManualButton.TextAlign = ContentAlignment.MiddleCenter
        ManualButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'RefundButton
        '
        RefundButton.Appearance = CBtnDevolucion_Appearance
        RefundButton.BackColor = Color.Transparent
        RefundButton.ConHover = True
        RefundButton.DialogResult = DialogResult.None
        RefundButton.Font = New Font("Arial", 9.0F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        RefundButton.ForeColor = Color.Red
        RefundButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        RefundButton.Image = Nothing
        RefundButton.Location = New Point(18, 38)
        RefundButton.Name = "BtnDevolucion"
        RefundButton.PressedAppearance = CBtnDevolucion_Appearance
        RefundButton.Size = New Size(122, 35)
        RefundButton.TabIndex = 117
        RefundButton.Text = "Devolución"
        RefundButton.TextAlign = ContentAlignment.MiddleCenter
        RefundButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        RefundButton.Visible = False
        '
        'ReprintButton
        '
        ReprintButton.Appearance = BtnReimprimir_Appearance
        ReprintButton.BackColor = Color.Transparent
        ReprintButton.ConHover = True
        ReprintButton.DialogResult = DialogResult.None
        ReprintButton.Font = New Font("Arial", 9.0F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ReprintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        ReprintButton.Image = Nothing
        ReprintButton.Location = New Point(168, 17)
        ReprintButton.Name = "BtnReimprimir"
        ReprintButton.PressedAppearance = BtnReimprimir_Appearance
        ReprintButton.Size = New Size(122, 35)
        ReprintButton.TabIndex = 58
        ReprintButton.Text = "Reimprimir"
        ReprintButton.TextAlign = ContentAlignment.MiddleCenter
        ReprintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        ReprintButton.Visible = False
        '
        'FormTpvePOMo
        '
        AutoScaleDimensions = New SizeF(9.0F, 18.0F)
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        ClientSize = New Size(463, 227)
        FormBorderStyle = FormBorderStyle.Fixed3D
        KeyPreview = True
        Name = "FormTpvePOMo"
        ShowInTaskbar = False
        Text = "ESCANEE EL CÓDIGO QR ePOMo"
        PanelPie.ResumeLayout(False)
        PanelPpal.ResumeLayout(False)
        PanelDetail.ResumeLayout(False)
        ResumeLayout(False)

    End Sub


    Friend WithEvents PanelDetail As Panel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ManualButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TransactionLabel As Label
    Friend WithEvents TransactionValueLabel As Label
    Friend WithEvents ReprintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RefundButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AmountCaption As Label
    Friend WithEvents AmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StatusLabel As Label
    Friend WithEvents PayWithPointsLabel As Label
    Friend WithEvents PayWithMoneyLabel As Label
End Class
