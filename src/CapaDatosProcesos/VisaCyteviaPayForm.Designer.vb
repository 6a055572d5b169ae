<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VisaCyteviaPayForm
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim exitAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim retryAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim refundAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim reprintAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.AmountCaptionLabel = New System.Windows.Forms.Label()
        Me.AmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.TransactionCaptionLabel = New System.Windows.Forms.Label()
        Me.TransactionValueLabel = New System.Windows.Forms.Label()
        Me.ButtonsPanel = New System.Windows.Forms.Panel()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RetryButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RefundButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ReprintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPpal.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.ButtonsPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ContentPanel)
        Me.PanelPpal.Controls.Add(Me.ButtonsPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(463, 187)
        '
        'Panel1
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Controls.Add(Me.AmountCaptionLabel)
        Me.ContentPanel.Controls.Add(Me.AmountLabel)
        Me.ContentPanel.Controls.Add(Me.StatusLabel)
        Me.ContentPanel.Controls.Add(Me.TransactionCaptionLabel)
        Me.ContentPanel.Controls.Add(Me.TransactionValueLabel)
        Me.ContentPanel.Location = New System.Drawing.Point(3, 5)
        Me.ContentPanel.Name = "Panel1"
        Me.ContentPanel.Size = New System.Drawing.Size(457, 99)
        Me.ContentPanel.TabIndex = 61
        '
        'Label3
        '
        Me.AmountCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountCaptionLabel.Location = New System.Drawing.Point(296, 24)
        Me.AmountCaptionLabel.Name = "Label3"
        Me.AmountCaptionLabel.Size = New System.Drawing.Size(61, 20)
        Me.AmountCaptionLabel.TabIndex = 120
        Me.AmountCaptionLabel.Text = "Importe"
        Me.AmountCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblImporte
        '
        Me.AmountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountLabel.Location = New System.Drawing.Point(363, 24)
        Me.AmountLabel.Name = "LblImporte"
        Me.AmountLabel.Size = New System.Drawing.Size(75, 20)
        Me.AmountLabel.TabIndex = 119
        Me.AmountLabel.Text = "350,00 €"
        Me.AmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AmountLabel.Value = New Decimal(New Integer() {35000, 0, 0, 131072})
        Me.AmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.AmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.AmountLabel.VerMoneda = True
        '
        'LblEstado
        '
        Me.StatusLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatusLabel.BackColor = System.Drawing.Color.SteelBlue
        Me.StatusLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.White
        Me.StatusLabel.Location = New System.Drawing.Point(16, 47)
        Me.StatusLabel.Name = "LblEstado"
        Me.StatusLabel.Size = New System.Drawing.Size(422, 26)
        Me.StatusLabel.TabIndex = 118
        Me.StatusLabel.Text = "Estado"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusLabel.Visible = False
        '
        'Label2
        '
        Me.TransactionCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransactionCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransactionCaptionLabel.Location = New System.Drawing.Point(16, 24)
        Me.TransactionCaptionLabel.Name = "Label2"
        Me.TransactionCaptionLabel.Size = New System.Drawing.Size(84, 20)
        Me.TransactionCaptionLabel.TabIndex = 70
        Me.TransactionCaptionLabel.Text = "Transacción"
        Me.TransactionCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTransaccion
        '
        Me.TransactionValueLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TransactionValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TransactionValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransactionValueLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TransactionValueLabel.ForeColor = System.Drawing.Color.Red
        Me.TransactionValueLabel.Location = New System.Drawing.Point(106, 24)
        Me.TransactionValueLabel.Name = "LblTransaccion"
        Me.TransactionValueLabel.Size = New System.Drawing.Size(168, 20)
        Me.TransactionValueLabel.TabIndex = 69
        Me.TransactionValueLabel.Text = "DEVOLUCIÓN"
        Me.TransactionValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelBotones
        '
        Me.ButtonsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ButtonsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ButtonsPanel.Controls.Add(Me.ExitButton)
        Me.ButtonsPanel.Controls.Add(Me.RetryButton)
        Me.ButtonsPanel.Controls.Add(Me.RefundButton)
        Me.ButtonsPanel.Controls.Add(Me.ReprintButton)
        Me.ButtonsPanel.Location = New System.Drawing.Point(0, 110)
        Me.ButtonsPanel.Name = "PanelBotones"
        Me.ButtonsPanel.Size = New System.Drawing.Size(463, 77)
        Me.ButtonsPanel.TabIndex = 60
        '
        'BtnSalir
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.Appearance = exitAppearance
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cerrar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(322, 18)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = exitAppearance
        Me.ExitButton.Size = New System.Drawing.Size(122, 35)
        Me.ExitButton.TabIndex = 56
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'BtnReintentar
        '
        Me.RetryButton.Appearance = retryAppearance
        Me.RetryButton.BackColor = System.Drawing.Color.Transparent
        Me.RetryButton.ConHover = True
        Me.RetryButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RetryButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetryButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Siguiente
        Me.RetryButton.Image = Nothing
        Me.RetryButton.Location = New System.Drawing.Point(16, 18)
        Me.RetryButton.Name = "BtnReintentar"
        Me.RetryButton.PressedAppearance = retryAppearance
        Me.RetryButton.Size = New System.Drawing.Size(122, 35)
        Me.RetryButton.TabIndex = 57
        Me.RetryButton.Text = "Reintentar"
        Me.RetryButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RetryButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'BtnDevolucion
        '
        Me.RefundButton.Appearance = refundAppearance
        Me.RefundButton.BackColor = System.Drawing.Color.Transparent
        Me.RefundButton.ConHover = True
        Me.RefundButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RefundButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefundButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Siguiente
        Me.RefundButton.Image = Nothing
        Me.RefundButton.Location = New System.Drawing.Point(16, 39)
        Me.RefundButton.Name = "BtnDevolucion"
        Me.RefundButton.PressedAppearance = refundAppearance
        Me.RefundButton.Size = New System.Drawing.Size(122, 35)
        Me.RefundButton.TabIndex = 117
        Me.RefundButton.Text = "Devolución"
        Me.RefundButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RefundButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        Me.RefundButton.Visible = False
        '
        'BtnReimprimir
        '
        Me.ReprintButton.Appearance = reprintAppearance
        Me.ReprintButton.BackColor = System.Drawing.Color.Transparent
        Me.ReprintButton.ConHover = True
        Me.ReprintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReprintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReprintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Siguiente
        Me.ReprintButton.Image = Nothing
        Me.ReprintButton.Location = New System.Drawing.Point(166, 18)
        Me.ReprintButton.Name = "BtnReimprimir"
        Me.ReprintButton.PressedAppearance = reprintAppearance
        Me.ReprintButton.Size = New System.Drawing.Size(122, 35)
        Me.ReprintButton.TabIndex = 58
        Me.ReprintButton.Text = "Reimprimir"
        Me.ReprintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReprintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        Me.ReprintButton.Visible = False
        '
        'FormTpvVisaCyteviaPay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 187)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvVisaCyteviaPay"
        Me.ShowInTaskbar = False
        Me.Text = "INTRODUZCA LA TARJETA DE CRÉDITO"
        Me.PanelPpal.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        Me.ButtonsPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ContentPanel As Panel
    Friend WithEvents ButtonsPanel As Panel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RetryButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TransactionCaptionLabel As Label
    Friend WithEvents TransactionValueLabel As Label
    Friend WithEvents ReprintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RefundButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AmountCaptionLabel As Label
    Friend WithEvents AmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StatusLabel As Label
End Class
