<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CashDrawerPaymentForm2
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.DrawerErrorLabel = New CapaUtil.TellaNoLabelParpadeo()
        Me.ManualPaidLabel = New CapaUtil.TellaNoLabelFormat()
        Me.ManualCaptionLabel = New System.Windows.Forms.Label()
        Me.DrawerPaidLabel = New CapaUtil.TellaNoLabelFormat()
        Me.DrawerCaptionLabel = New System.Windows.Forms.Label()
        Me.ManualTitleLabel = New System.Windows.Forms.Label()
        Me.ManualTotalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.DrawerNoticeLabel = New CapaUtil.TellaNoLabelParpadeo()
        Me.ErrorValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.ErrorTitleLabel = New System.Windows.Forms.Label()
        Me.PaidAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.PaidTitleLabel = New System.Windows.Forms.Label()
        Me.TotalAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.PayableLabel = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 274)
        Me.PanelPie.Size = New System.Drawing.Size(683, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ContentPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(683, 343)
        Me.PanelPpal.Controls.SetChildIndex(Me.ContentPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance1
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Enabled = False
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(240, 11)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance1
        Me.AcceptButton.Size = New System.Drawing.Size(200, 44)
        Me.AcceptButton.TabIndex = 181
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Controls.Add(Me.DrawerErrorLabel)
        Me.ContentPanel.Controls.Add(Me.ManualPaidLabel)
        Me.ContentPanel.Controls.Add(Me.ManualCaptionLabel)
        Me.ContentPanel.Controls.Add(Me.DrawerPaidLabel)
        Me.ContentPanel.Controls.Add(Me.DrawerCaptionLabel)
        Me.ContentPanel.Controls.Add(Me.ManualTitleLabel)
        Me.ContentPanel.Controls.Add(Me.ManualTotalLabel)
        Me.ContentPanel.Controls.Add(Me.DrawerNoticeLabel)
        Me.ContentPanel.Controls.Add(Me.ErrorValueLabel)
        Me.ContentPanel.Controls.Add(Me.ErrorTitleLabel)
        Me.ContentPanel.Controls.Add(Me.PaidAmountLabel)
        Me.ContentPanel.Controls.Add(Me.PaidTitleLabel)
        Me.ContentPanel.Controls.Add(Me.TotalAmountLabel)
        Me.ContentPanel.Controls.Add(Me.PayableLabel)
        Me.ContentPanel.Location = New System.Drawing.Point(6, 6)
        Me.ContentPanel.Name = "Panel1"
        Me.ContentPanel.Size = New System.Drawing.Size(670, 261)
        Me.ContentPanel.TabIndex = 58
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
        Me.DrawerErrorLabel.Location = New System.Drawing.Point(348, 172)
        Me.DrawerErrorLabel.Name = "LblErrorCajon"
        Me.DrawerErrorLabel.Size = New System.Drawing.Size(306, 46)
        Me.DrawerErrorLabel.TabIndex = 127
        Me.DrawerErrorLabel.Text = "¡ERROR DEL CAJÓN!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(pulse encima para verlo)"
        Me.DrawerErrorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DrawerErrorLabel.Visible = False
        '
        'ManualPaidLabel
        '
        Me.ManualPaidLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.ManualPaidLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ManualPaidLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualPaidLabel.Location = New System.Drawing.Point(182, 202)
        Me.ManualPaidLabel.Name = "LblPagadoManual"
        Me.ManualPaidLabel.Size = New System.Drawing.Size(137, 38)
        Me.ManualPaidLabel.TabIndex = 126
        Me.ManualPaidLabel.Text = "88888,00 €"
        Me.ManualPaidLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ManualPaidLabel.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.ManualPaidLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.ManualPaidLabel.VerFechaLimite = New Date(0L)
        Me.ManualPaidLabel.VerMoneda = True
        '
        'ManualCaptionLabel
        '
        Me.ManualCaptionLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ManualCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ManualCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualCaptionLabel.Location = New System.Drawing.Point(182, 180)
        Me.ManualCaptionLabel.Name = "Label7"
        Me.ManualCaptionLabel.Size = New System.Drawing.Size(137, 23)
        Me.ManualCaptionLabel.TabIndex = 125
        Me.ManualCaptionLabel.Text = "MANUAL"
        Me.ManualCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DrawerPaidLabel
        '
        Me.DrawerPaidLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DrawerPaidLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DrawerPaidLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DrawerPaidLabel.Location = New System.Drawing.Point(182, 137)
        Me.DrawerPaidLabel.Name = "LblPagadoCajon"
        Me.DrawerPaidLabel.Size = New System.Drawing.Size(137, 38)
        Me.DrawerPaidLabel.TabIndex = 124
        Me.DrawerPaidLabel.Text = "88888,00 €"
        Me.DrawerPaidLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DrawerPaidLabel.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.DrawerPaidLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.DrawerPaidLabel.VerFechaLimite = New Date(0L)
        Me.DrawerPaidLabel.VerMoneda = True
        '
        'DrawerCaptionLabel
        '
        Me.DrawerCaptionLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DrawerCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DrawerCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DrawerCaptionLabel.Location = New System.Drawing.Point(182, 115)
        Me.DrawerCaptionLabel.Name = "Label6"
        Me.DrawerCaptionLabel.Size = New System.Drawing.Size(137, 23)
        Me.DrawerCaptionLabel.TabIndex = 123
        Me.DrawerCaptionLabel.Text = "CAJÓN"
        Me.DrawerCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ManualTitleLabel
        '
        Me.ManualTitleLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ManualTitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ManualTitleLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualTitleLabel.Location = New System.Drawing.Point(516, 18)
        Me.ManualTitleLabel.Name = "Label5"
        Me.ManualTitleLabel.Size = New System.Drawing.Size(137, 36)
        Me.ManualTitleLabel.TabIndex = 122
        Me.ManualTitleLabel.Text = "MANUAL"
        Me.ManualTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ManualTotalLabel
        '
        Me.ManualTotalLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ManualTotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ManualTotalLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualTotalLabel.Location = New System.Drawing.Point(516, 53)
        Me.ManualTotalLabel.Name = "lblTotalManual"
        Me.ManualTotalLabel.Size = New System.Drawing.Size(137, 55)
        Me.ManualTotalLabel.TabIndex = 121
        Me.ManualTotalLabel.Text = "88888,00 €"
        Me.ManualTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ManualTotalLabel.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.ManualTotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.ManualTotalLabel.VerFechaLimite = New Date(0L)
        Me.ManualTotalLabel.VerMoneda = True
        '
        'DrawerNoticeLabel
        '
        Me.DrawerNoticeLabel.Activo = False
        Me.DrawerNoticeLabel.BackColor = System.Drawing.Color.SteelBlue
        Me.DrawerNoticeLabel.BackColor1 = System.Drawing.Color.SteelBlue
        Me.DrawerNoticeLabel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DrawerNoticeLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DrawerNoticeLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DrawerNoticeLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DrawerNoticeLabel.ForeColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DrawerNoticeLabel.ForeColor2 = System.Drawing.Color.SteelBlue
        Me.DrawerNoticeLabel.Intervalo = 500.0R
        Me.DrawerNoticeLabel.Location = New System.Drawing.Point(348, 121)
        Me.DrawerNoticeLabel.Name = "LblAvisoCajon"
        Me.DrawerNoticeLabel.Size = New System.Drawing.Size(306, 46)
        Me.DrawerNoticeLabel.TabIndex = 120
        Me.DrawerNoticeLabel.Text = "¡AVISO DEL CAJÓN!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(pulse encima para verlo)"
        Me.DrawerNoticeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DrawerNoticeLabel.Visible = False
        '
        'ErrorValueLabel
        '
        Me.ErrorValueLabel.BackColor = System.Drawing.Color.Red
        Me.ErrorValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorValueLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorValueLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ErrorValueLabel.Location = New System.Drawing.Point(348, 53)
        Me.ErrorValueLabel.Name = "LblError"
        Me.ErrorValueLabel.Size = New System.Drawing.Size(137, 55)
        Me.ErrorValueLabel.TabIndex = 36
        Me.ErrorValueLabel.Text = "88888,00 €"
        Me.ErrorValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrorValueLabel.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.ErrorValueLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.ErrorValueLabel.VerFechaLimite = New Date(0L)
        Me.ErrorValueLabel.VerMoneda = True
        Me.ErrorValueLabel.Visible = False
        '
        'ErrorTitleLabel
        '
        Me.ErrorTitleLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ErrorTitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorTitleLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorTitleLabel.ForeColor = System.Drawing.Color.Red
        Me.ErrorTitleLabel.Location = New System.Drawing.Point(348, 18)
        Me.ErrorTitleLabel.Name = "Label4"
        Me.ErrorTitleLabel.Size = New System.Drawing.Size(137, 36)
        Me.ErrorTitleLabel.TabIndex = 35
        Me.ErrorTitleLabel.Text = "ERROR"
        Me.ErrorTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrorTitleLabel.Visible = False
        '
        'PaidAmountLabel
        '
        Me.PaidAmountLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.PaidAmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaidAmountLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidAmountLabel.Location = New System.Drawing.Point(182, 53)
        Me.PaidAmountLabel.Name = "LblPagado"
        Me.PaidAmountLabel.Size = New System.Drawing.Size(137, 55)
        Me.PaidAmountLabel.TabIndex = 34
        Me.PaidAmountLabel.Text = "88888,00 €"
        Me.PaidAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PaidAmountLabel.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.PaidAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PaidAmountLabel.VerFechaLimite = New Date(0L)
        Me.PaidAmountLabel.VerMoneda = True
        '
        'PaidTitleLabel
        '
        Me.PaidTitleLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PaidTitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaidTitleLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidTitleLabel.Location = New System.Drawing.Point(182, 18)
        Me.PaidTitleLabel.Name = "Label2"
        Me.PaidTitleLabel.Size = New System.Drawing.Size(137, 36)
        Me.PaidTitleLabel.TabIndex = 33
        Me.PaidTitleLabel.Text = "PAGADO"
        Me.PaidTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalAmountLabel
        '
        Me.TotalAmountLabel.BackColor = System.Drawing.Color.LightBlue
        Me.TotalAmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalAmountLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalAmountLabel.Location = New System.Drawing.Point(14, 53)
        Me.TotalAmountLabel.Name = "LblTotal"
        Me.TotalAmountLabel.Size = New System.Drawing.Size(137, 55)
        Me.TotalAmountLabel.TabIndex = 32
        Me.TotalAmountLabel.Text = "88888,00 €"
        Me.TotalAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalAmountLabel.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.TotalAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalAmountLabel.VerFechaLimite = New Date(0L)
        Me.TotalAmountLabel.VerMoneda = True
        '
        'PayableLabel
        '
        Me.PayableLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PayableLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayableLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayableLabel.Location = New System.Drawing.Point(14, 18)
        Me.PayableLabel.Name = "Label3"
        Me.PayableLabel.Size = New System.Drawing.Size(137, 36)
        Me.PayableLabel.TabIndex = 11
        Me.PayableLabel.Text = "A PAGAR"
        Me.PayableLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormCajonAutomaticoPagar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(683, 343)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "FormCajonAutomaticoPagar"
        Me.Text = "PAGO CON CAJÓN AUTOMÁTICO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ContentPanel As Panel
    Friend WithEvents PayableLabel As Label
    Friend WithEvents TotalAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ErrorValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ErrorTitleLabel As Label
    Friend WithEvents PaidAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PaidTitleLabel As Label
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DrawerNoticeLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents ManualTotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ManualTitleLabel As Label
    Friend WithEvents ManualPaidLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ManualCaptionLabel As Label
    Friend WithEvents DrawerPaidLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DrawerCaptionLabel As Label
    Friend WithEvents DrawerErrorLabel As CapaUtil.TellaNoLabelParpadeo
End Class
