<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CustomerChangeForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CreditPanel = New System.Windows.Forms.Panel()
        Me.InvoiceCreditValue = New System.Windows.Forms.Label()
        Me.MonthCreditValue = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MonthEndCreditLabel = New System.Windows.Forms.Label()
        Me.PricesOption = New CapaUtil.TellaNoEditorCheck()
        Me.PaymentMethodOption = New CapaUtil.TellaNoEditorCheck()
        Me.AgencyOption = New CapaUtil.TellaNoEditorCheck()
        Me.RepresentativeOption = New CapaUtil.TellaNoEditorCheck()
        Me.AcceptButton = New CapaRecursos.BotonNaranja()
        Me.CancelButton = New CapaRecursos.BotonNaranja()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.CreditPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 166)
        Me.PanelPie.Size = New System.Drawing.Size(534, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(534, 235)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CreditPanel)
        Me.Panel1.Controls.Add(Me.PricesOption)
        Me.Panel1.Controls.Add(Me.PaymentMethodOption)
        Me.Panel1.Controls.Add(Me.AgencyOption)
        Me.Panel1.Controls.Add(Me.RepresentativeOption)
        Me.Panel1.Location = New System.Drawing.Point(6, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(521, 152)
        Me.Panel1.TabIndex = 26
        '
        'CreditPanel
        '
        Me.CreditPanel.BackColor = System.Drawing.Color.White
        Me.CreditPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CreditPanel.Controls.Add(Me.InvoiceCreditValue)
        Me.CreditPanel.Controls.Add(Me.MonthCreditValue)
        Me.CreditPanel.Controls.Add(Me.Label1)
        Me.CreditPanel.Controls.Add(Me.MonthEndCreditLabel)
        Me.CreditPanel.Location = New System.Drawing.Point(22, 14)
        Me.CreditPanel.Name = "PanelCredito"
        Me.CreditPanel.Size = New System.Drawing.Size(481, 120)
        Me.CreditPanel.TabIndex = 27
        Me.CreditPanel.Visible = False
        '
        'InvoiceCreditValue
        '
        Me.InvoiceCreditValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.InvoiceCreditValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InvoiceCreditValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceCreditValue.Location = New System.Drawing.Point(218, 63)
        Me.InvoiceCreditValue.Name = "CreditoFactura"
        Me.InvoiceCreditValue.Size = New System.Drawing.Size(121, 21)
        Me.InvoiceCreditValue.TabIndex = 38
        Me.InvoiceCreditValue.Text = "12586.36"
        Me.InvoiceCreditValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MonthCreditValue
        '
        Me.MonthCreditValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MonthCreditValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MonthCreditValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthCreditValue.Location = New System.Drawing.Point(218, 23)
        Me.MonthCreditValue.Name = "CreditoMes"
        Me.MonthCreditValue.Size = New System.Drawing.Size(121, 21)
        Me.MonthCreditValue.TabIndex = 37
        Me.MonthCreditValue.Text = "12586.36"
        Me.MonthCreditValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(44, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 15)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Crédito Factura"
        '
        'MonthEndCreditLabel
        '
        Me.MonthEndCreditLabel.AutoSize = True
        Me.MonthEndCreditLabel.BackColor = System.Drawing.Color.Transparent
        Me.MonthEndCreditLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthEndCreditLabel.Location = New System.Drawing.Point(44, 25)
        Me.MonthEndCreditLabel.Name = "CodFamiliaLabel"
        Me.MonthEndCreditLabel.Size = New System.Drawing.Size(121, 15)
        Me.MonthEndCreditLabel.TabIndex = 35
        Me.MonthEndCreditLabel.Text = "Crédito Final de Mes"
        '
        'PricesOption
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 12.0!
        Me.PricesOption.Appearance = Appearance1
        Me.PricesOption.BackColor = System.Drawing.Color.Transparent
        Me.PricesOption.BitAsociado = CType(0, Long)
        Me.PricesOption.BloquearEdicion = False
        Me.PricesOption.Location = New System.Drawing.Point(244, 86)
        Me.PricesOption.Name = "Opc4"
        Me.PricesOption.Size = New System.Drawing.Size(259, 22)
        Me.PricesOption.TabIndex = 3
        Me.PricesOption.Text = "Precios (Según Tarifa Cliente)"
        '
        'PaymentMethodOption
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 12.0!
        Me.PaymentMethodOption.Appearance = Appearance2
        Me.PaymentMethodOption.BackColor = System.Drawing.Color.Transparent
        Me.PaymentMethodOption.BitAsociado = CType(0, Long)
        Me.PaymentMethodOption.BloquearEdicion = False
        Me.PaymentMethodOption.Location = New System.Drawing.Point(244, 34)
        Me.PaymentMethodOption.Name = "Opc3"
        Me.PaymentMethodOption.Size = New System.Drawing.Size(173, 27)
        Me.PaymentMethodOption.TabIndex = 2
        Me.PaymentMethodOption.Text = "Forma de Pago"
        '
        'AgencyOption
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 12.0!
        Me.AgencyOption.Appearance = Appearance3
        Me.AgencyOption.BackColor = System.Drawing.Color.Transparent
        Me.AgencyOption.BitAsociado = CType(0, Long)
        Me.AgencyOption.BloquearEdicion = False
        Me.AgencyOption.Location = New System.Drawing.Point(33, 81)
        Me.AgencyOption.Name = "Opc2"
        Me.AgencyOption.Size = New System.Drawing.Size(93, 27)
        Me.AgencyOption.TabIndex = 1
        Me.AgencyOption.Text = "Agencia"
        '
        'RepresentativeOption
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 12.0!
        Me.RepresentativeOption.Appearance = Appearance4
        Me.RepresentativeOption.BackColor = System.Drawing.Color.Transparent
        Me.RepresentativeOption.BitAsociado = CType(0, Long)
        Me.RepresentativeOption.BloquearEdicion = False
        Me.RepresentativeOption.Location = New System.Drawing.Point(33, 34)
        Me.RepresentativeOption.Name = "Opc1"
        Me.RepresentativeOption.Size = New System.Drawing.Size(177, 27)
        Me.RepresentativeOption.TabIndex = 0
        Me.RepresentativeOption.Text = "Representante"
        '
        'AcceptButton
        '
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(362, 13)
        Me.AcceptButton.Name = "Aceptar"
        Me.AcceptButton.Size = New System.Drawing.Size(133, 41)
        Me.AcceptButton.TabIndex = 87
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(37, 13)
        Me.CancelButton.Name = "Cancelar"
        Me.CancelButton.Size = New System.Drawing.Size(133, 41)
        Me.CancelButton.TabIndex = 86
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CustomerChangeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(534, 235)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormCambioClienteFactur"
        Me.ShowInTaskbar = False
        Me.Text = "MODIFICACIÓN CLIENTE"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.CreditPanel.ResumeLayout(False)
        Me.CreditPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents RepresentativeOption As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PricesOption As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PaymentMethodOption As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AgencyOption As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AcceptButton As CapaRecursos.BotonNaranja
    Friend WithEvents CancelButton As CapaRecursos.BotonNaranja
    Friend WithEvents CreditPanel As Panel
    Friend WithEvents InvoiceCreditValue As Label
    Friend WithEvents MonthCreditValue As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents MonthEndCreditLabel As Label
End Class
