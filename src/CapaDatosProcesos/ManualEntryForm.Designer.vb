<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManualEntryForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.OptionsPanel = New System.Windows.Forms.Panel()
        Me.PayWithPointsLabel = New System.Windows.Forms.Label()
        Me.PayWithMoneyLabel = New System.Windows.Forms.Label()
        Me.TokenLabel = New System.Windows.Forms.Label()
        Me.PhoneValueLabel = New System.Windows.Forms.Label()
        Me.EpomoCodeLabel = New System.Windows.Forms.Label()
        Me.TokenButton = New CapaUtil.TellaNoBotonClick()
        Me.PhoneNumberLabel = New System.Windows.Forms.Label()
        Me.PhoneButton = New CapaUtil.TellaNoBotonClick()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.OptionsPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 204)
        Me.PanelPie.Size = New System.Drawing.Size(433, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.OptionsPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(433, 273)
        Me.PanelPpal.Controls.SetChildIndex(Me.OptionsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'OptionsPanel
        '
        Me.OptionsPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptionsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OptionsPanel.Controls.Add(Me.PayWithPointsLabel)
        Me.OptionsPanel.Controls.Add(Me.PayWithMoneyLabel)
        Me.OptionsPanel.Controls.Add(Me.TokenLabel)
        Me.OptionsPanel.Controls.Add(Me.PhoneValueLabel)
        Me.OptionsPanel.Controls.Add(Me.EpomoCodeLabel)
        Me.OptionsPanel.Controls.Add(Me.TokenButton)
        Me.OptionsPanel.Controls.Add(Me.PhoneNumberLabel)
        Me.OptionsPanel.Controls.Add(Me.PhoneButton)
        Me.OptionsPanel.Location = New System.Drawing.Point(6, 6)
        Me.OptionsPanel.Name = "Panel5"
        Me.OptionsPanel.Size = New System.Drawing.Size(421, 191)
        Me.OptionsPanel.TabIndex = 68
        '
        'PayWithPointsLabel
        '
        Me.PayWithPointsLabel.BackColor = System.Drawing.Color.LightGray
        Me.PayWithPointsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayWithPointsLabel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.PayWithPointsLabel.ForeColor = System.Drawing.Color.DimGray
        Me.PayWithPointsLabel.Location = New System.Drawing.Point(218, 125)
        Me.PayWithPointsLabel.Name = "LblPagarConPuntos"
        Me.PayWithPointsLabel.Size = New System.Drawing.Size(155, 31)
        Me.PayWithPointsLabel.TabIndex = 141
        Me.PayWithPointsLabel.Text = "Pagar con Puntos"
        Me.PayWithPointsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PayWithMoneyLabel
        '
        Me.PayWithMoneyLabel.BackColor = System.Drawing.Color.Lime
        Me.PayWithMoneyLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayWithMoneyLabel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.PayWithMoneyLabel.ForeColor = System.Drawing.Color.Black
        Me.PayWithMoneyLabel.Location = New System.Drawing.Point(43, 125)
        Me.PayWithMoneyLabel.Name = "LblPagarConDinero"
        Me.PayWithMoneyLabel.Size = New System.Drawing.Size(155, 31)
        Me.PayWithMoneyLabel.TabIndex = 140
        Me.PayWithMoneyLabel.Text = "Pagar con Dinero"
        Me.PayWithMoneyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TokenLabel
        '
        Me.TokenLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TokenLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TokenLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TokenLabel.Location = New System.Drawing.Point(228, 74)
        Me.TokenLabel.Name = "LblToken"
        Me.TokenLabel.Size = New System.Drawing.Size(99, 23)
        Me.TokenLabel.TabIndex = 138
        Me.TokenLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PhoneValueLabel
        '
        Me.PhoneValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PhoneValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhoneValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneValueLabel.Location = New System.Drawing.Point(228, 25)
        Me.PhoneValueLabel.Name = "LblTelefono"
        Me.PhoneValueLabel.Size = New System.Drawing.Size(99, 23)
        Me.PhoneValueLabel.TabIndex = 137
        Me.PhoneValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EpomoCodeLabel
        '
        Me.EpomoCodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EpomoCodeLabel.Location = New System.Drawing.Point(40, 78)
        Me.EpomoCodeLabel.Name = "Label7"
        Me.EpomoCodeLabel.Size = New System.Drawing.Size(161, 15)
        Me.EpomoCodeLabel.TabIndex = 133
        Me.EpomoCodeLabel.Text = "Código ePOMo"
        Me.EpomoCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TokenButton
        '
        Me.TokenButton.BackColor = System.Drawing.Color.Transparent
        Me.TokenButton.CausesValidation = False
        Me.TokenButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TokenButton.Location = New System.Drawing.Point(333, 74)
        Me.TokenButton.Name = "BtnToken"
        Me.TokenButton.Size = New System.Drawing.Size(40, 23)
        Me.TokenButton.TabIndex = 132
        Me.TokenButton.TabStop = False
        Me.TokenButton.Text = ". . ."
        Me.TokenButton.UseVisualStyleBackColor = True
        '
        'PhoneNumberLabel
        '
        Me.PhoneNumberLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneNumberLabel.Location = New System.Drawing.Point(40, 29)
        Me.PhoneNumberLabel.Name = "Label3"
        Me.PhoneNumberLabel.Size = New System.Drawing.Size(161, 15)
        Me.PhoneNumberLabel.TabIndex = 122
        Me.PhoneNumberLabel.Text = "Número de Teléfono"
        Me.PhoneNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PhoneButton
        '
        Me.PhoneButton.BackColor = System.Drawing.Color.Transparent
        Me.PhoneButton.CausesValidation = False
        Me.PhoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneButton.Location = New System.Drawing.Point(333, 25)
        Me.PhoneButton.Name = "BtnTelefono"
        Me.PhoneButton.Size = New System.Drawing.Size(40, 23)
        Me.PhoneButton.TabIndex = 123
        Me.PhoneButton.TabStop = False
        Me.PhoneButton.Text = ". . ."
        Me.PhoneButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.Appearance = Appearance2
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(50, 13)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance2
        Me.CancelButton.Size = New System.Drawing.Size(131, 40)
        Me.CancelButton.TabIndex = 56
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.Appearance = Appearance1
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(249, 13)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance1
        Me.AcceptButton.Size = New System.Drawing.Size(131, 40)
        Me.AcceptButton.TabIndex = 55
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ManualEntryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(433, 273)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvePOMoManual"
        Me.ShowInTaskbar = False
        Me.Text = "ENTRADA MANUAL"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.OptionsPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents OptionsPanel As System.Windows.Forms.Panel
    Friend WithEvents PhoneNumberLabel As System.Windows.Forms.Label
    Friend WithEvents PhoneButton As CapaUtil.TellaNoBotonClick
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EpomoCodeLabel As Label
    Friend WithEvents TokenButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TokenLabel As Label
    Friend WithEvents PhoneValueLabel As Label
    Friend WithEvents PayWithPointsLabel As Label
    Friend WithEvents PayWithMoneyLabel As Label
End Class
