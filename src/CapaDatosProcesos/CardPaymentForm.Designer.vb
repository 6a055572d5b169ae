<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CardPaymentForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.AmountPanel = New System.Windows.Forms.Panel()
        Me.AmountCaptionLabel = New System.Windows.Forms.Label()
        Me.AmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.TransactionCaptionLabel = New System.Windows.Forms.Label()
        Me.TransactionTypeLabel = New System.Windows.Forms.Label()
        Me.ButtonPanel = New System.Windows.Forms.Panel()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RetryButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RefundButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ReprintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPpal.SuspendLayout()
        Me.AmountPanel.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.AmountPanel)
        Me.PanelPpal.Controls.Add(Me.ButtonPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(463, 173)
        '
        'AmountPanel
        '
        Me.AmountPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AmountPanel.BackColor = System.Drawing.Color.White
        Me.AmountPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountPanel.Controls.Add(Me.AmountCaptionLabel)
        Me.AmountPanel.Controls.Add(Me.AmountLabel)
        Me.AmountPanel.Controls.Add(Me.StatusLabel)
        Me.AmountPanel.Controls.Add(Me.TransactionCaptionLabel)
        Me.AmountPanel.Controls.Add(Me.TransactionTypeLabel)
        Me.AmountPanel.Location = New System.Drawing.Point(5, 5)
        Me.AmountPanel.Name = "Panel1"
        Me.AmountPanel.Size = New System.Drawing.Size(453, 89)
        Me.AmountPanel.TabIndex = 61
        '
        'AmountCaptionLabel
        '
        Me.AmountCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountCaptionLabel.Location = New System.Drawing.Point(296, 26)
        Me.AmountCaptionLabel.Name = "Label3"
        Me.AmountCaptionLabel.Size = New System.Drawing.Size(61, 20)
        Me.AmountCaptionLabel.TabIndex = 120
        Me.AmountCaptionLabel.Text = "Importe"
        Me.AmountCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmountLabel
        '
        Me.AmountLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountLabel.Location = New System.Drawing.Point(363, 26)
        Me.AmountLabel.Name = "LblImporte"
        Me.AmountLabel.Size = New System.Drawing.Size(76, 20)
        Me.AmountLabel.TabIndex = 119
        Me.AmountLabel.Text = "350,00 €"
        Me.AmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AmountLabel.Value = New Decimal(New Integer() {35000, 0, 0, 131072})
        Me.AmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.AmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.AmountLabel.VerMoneda = True
        '
        'StatusLabel
        '
        Me.StatusLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatusLabel.BackColor = System.Drawing.Color.SteelBlue
        Me.StatusLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.White
        Me.StatusLabel.Location = New System.Drawing.Point(16, 49)
        Me.StatusLabel.Name = "LblEstado"
        Me.StatusLabel.Size = New System.Drawing.Size(423, 26)
        Me.StatusLabel.TabIndex = 118
        Me.StatusLabel.Text = "Estado"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusLabel.Visible = False
        '
        'TransactionCaptionLabel
        '
        Me.TransactionCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransactionCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransactionCaptionLabel.Location = New System.Drawing.Point(16, 26)
        Me.TransactionCaptionLabel.Name = "Label2"
        Me.TransactionCaptionLabel.Size = New System.Drawing.Size(84, 20)
        Me.TransactionCaptionLabel.TabIndex = 70
        Me.TransactionCaptionLabel.Text = "Transacción"
        Me.TransactionCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TransactionTypeLabel
        '
        Me.TransactionTypeLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TransactionTypeLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TransactionTypeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransactionTypeLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TransactionTypeLabel.ForeColor = System.Drawing.Color.Red
        Me.TransactionTypeLabel.Location = New System.Drawing.Point(106, 26)
        Me.TransactionTypeLabel.Name = "LblTransaccion"
        Me.TransactionTypeLabel.Size = New System.Drawing.Size(164, 20)
        Me.TransactionTypeLabel.TabIndex = 69
        Me.TransactionTypeLabel.Text = "DEVOLUCIÓN"
        Me.TransactionTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonPanel
        '
        Me.ButtonPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ButtonPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ButtonPanel.Controls.Add(Me.ExitButton)
        Me.ButtonPanel.Controls.Add(Me.RetryButton)
        Me.ButtonPanel.Controls.Add(Me.RefundButton)
        Me.ButtonPanel.Controls.Add(Me.ReprintButton)
        Me.ButtonPanel.Location = New System.Drawing.Point(0, 99)
        Me.ButtonPanel.Name = "PanelBotones"
        Me.ButtonPanel.Size = New System.Drawing.Size(463, 74)
        Me.ButtonPanel.TabIndex = 60
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.Appearance = Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(322, 18)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(122, 35)
        Me.ExitButton.TabIndex = 56
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'RetryButton
        '
        Me.RetryButton.Appearance = Appearance3
        Me.RetryButton.BackColor = System.Drawing.Color.Transparent
        Me.RetryButton.ConHover = True
        Me.RetryButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RetryButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetryButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Guardar
        Me.RetryButton.Image = Nothing
        Me.RetryButton.Location = New System.Drawing.Point(16, 18)
        Me.RetryButton.Name = "BtnReintentar"
        Me.RetryButton.PressedAppearance = Appearance3
        Me.RetryButton.Size = New System.Drawing.Size(122, 35)
        Me.RetryButton.TabIndex = 57
        Me.RetryButton.Text = "Reintentar"
        Me.RetryButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RetryButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'RefundButton
        '
        Me.RefundButton.Appearance = Appearance4
        Me.RefundButton.BackColor = System.Drawing.Color.Transparent
        Me.RefundButton.ConHover = True
        Me.RefundButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RefundButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefundButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Guardar
        Me.RefundButton.Image = Nothing
        Me.RefundButton.Location = New System.Drawing.Point(16, 39)
        Me.RefundButton.Name = "BtnDevolucion"
        Me.RefundButton.PressedAppearance = Appearance4
        Me.RefundButton.Size = New System.Drawing.Size(122, 35)
        Me.RefundButton.TabIndex = 117
        Me.RefundButton.Text = "Devolución"
        Me.RefundButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RefundButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        Me.RefundButton.Visible = False
        '
        'ReprintButton
        '
        Me.ReprintButton.Appearance = Appearance5
        Me.ReprintButton.BackColor = System.Drawing.Color.Transparent
        Me.ReprintButton.ConHover = True
        Me.ReprintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReprintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReprintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Guardar
        Me.ReprintButton.Image = Nothing
        Me.ReprintButton.Location = New System.Drawing.Point(166, 18)
        Me.ReprintButton.Name = "BtnReimprimir"
        Me.ReprintButton.PressedAppearance = Appearance5
        Me.ReprintButton.Size = New System.Drawing.Size(122, 35)
        Me.ReprintButton.TabIndex = 58
        Me.ReprintButton.Text = "Reimprimir"
        Me.ReprintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReprintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        Me.ReprintButton.Visible = False
        '
        'FormTpvVisaEMV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 173)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvVisaEMV"
        Me.ShowInTaskbar = False
        Me.Text = "INTRODUZCA LA TARJETA DE CRÉDITO"
        Me.PanelPpal.ResumeLayout(False)
        Me.AmountPanel.ResumeLayout(False)
        Me.ButtonPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AmountPanel As System.Windows.Forms.Panel
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RetryButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TransactionCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TransactionTypeLabel As System.Windows.Forms.Label
    Friend WithEvents ReprintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RefundButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AmountCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents AmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
End Class
