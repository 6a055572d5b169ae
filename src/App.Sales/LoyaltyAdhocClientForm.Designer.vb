<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoyaltyAdhocClientForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.PanelGeneral = New System.Windows.Forms.Panel()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.CustomerDataPanel = New System.Windows.Forms.Panel()
        Me.RewardsPanel = New System.Windows.Forms.Panel()
        Me.CashbackLabel = New System.Windows.Forms.Label()
        Me.WelcomeDiscountLabel = New System.Windows.Forms.Label()
        Me.NoCouponsWarningLabel = New System.Windows.Forms.Label()
        Me.CustomerDataList = New System.Windows.Forms.ListBox()
        Me.CustomerDataLabel = New System.Windows.Forms.Label()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.PanelGeneral.SuspendLayout()
        Me.CustomerDataPanel.SuspendLayout()
        Me.RewardsPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 268)
        Me.PanelPie.Size = New System.Drawing.Size(623, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PanelGeneral)
        Me.PanelPpal.Size = New System.Drawing.Size(623, 337)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelGeneral, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'PanelGeneral
        '
        Me.PanelGeneral.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelGeneral.BackColor = System.Drawing.Color.White
        Me.PanelGeneral.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelGeneral.Controls.Add(Me.StatusLabel)
        Me.PanelGeneral.Controls.Add(Me.CustomerDataPanel)
        Me.PanelGeneral.Location = New System.Drawing.Point(6, 6)
        Me.PanelGeneral.Name = "PanelGeneral"
        Me.PanelGeneral.Size = New System.Drawing.Size(611, 255)
        Me.PanelGeneral.TabIndex = 68
        '
        'StatusLabel
        '
        Me.StatusLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatusLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(5, 107)
        Me.StatusLabel.Name = "LabelStatus"
        Me.StatusLabel.Size = New System.Drawing.Size(599, 59)
        Me.StatusLabel.TabIndex = 146
        Me.StatusLabel.Text = "Escanee la tarjeta del cliente"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusLabel.Visible = False
        '
        'CustomerDataPanel
        '
        Me.CustomerDataPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CustomerDataPanel.Controls.Add(Me.RewardsPanel)
        Me.CustomerDataPanel.Controls.Add(Me.CustomerDataList)
        Me.CustomerDataPanel.Controls.Add(Me.CustomerDataLabel)
        Me.CustomerDataPanel.Location = New System.Drawing.Point(5, 5)
        Me.CustomerDataPanel.Name = "DatosClientePanel"
        Me.CustomerDataPanel.Size = New System.Drawing.Size(599, 245)
        Me.CustomerDataPanel.TabIndex = 144
        '
        'RewardsPanel
        '
        Me.RewardsPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RewardsPanel.Controls.Add(Me.CashbackLabel)
        Me.RewardsPanel.Controls.Add(Me.WelcomeDiscountLabel)
        Me.RewardsPanel.Controls.Add(Me.NoCouponsWarningLabel)
        Me.RewardsPanel.Location = New System.Drawing.Point(12, 152)
        Me.RewardsPanel.Name = "PanelRecompensas"
        Me.RewardsPanel.Size = New System.Drawing.Size(578, 85)
        Me.RewardsPanel.TabIndex = 145
        '
        'CashbackLabel
        '
        Me.CashbackLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CashbackLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CashbackLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashbackLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.CashbackLabel.Location = New System.Drawing.Point(323, 2)
        Me.CashbackLabel.Name = "LblDtoCashback"
        Me.CashbackLabel.Size = New System.Drawing.Size(148, 59)
        Me.CashbackLabel.TabIndex = 146
        Me.CashbackLabel.Text = "Cashback"
        Me.CashbackLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WelcomeDiscountLabel
        '
        Me.WelcomeDiscountLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WelcomeDiscountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WelcomeDiscountLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WelcomeDiscountLabel.ForeColor = System.Drawing.Color.Green
        Me.WelcomeDiscountLabel.Location = New System.Drawing.Point(100, 2)
        Me.WelcomeDiscountLabel.Name = "LblDtoPrimeraVisita"
        Me.WelcomeDiscountLabel.Size = New System.Drawing.Size(148, 59)
        Me.WelcomeDiscountLabel.TabIndex = 144
        Me.WelcomeDiscountLabel.Text = "Welcome discount"
        Me.WelcomeDiscountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NoCouponsWarningLabel
        '
        Me.NoCouponsWarningLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NoCouponsWarningLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoCouponsWarningLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NoCouponsWarningLabel.Location = New System.Drawing.Point(25, 66)
        Me.NoCouponsWarningLabel.Name = "LblAvisoNoCupones"
        Me.NoCouponsWarningLabel.Size = New System.Drawing.Size(522, 19)
        Me.NoCouponsWarningLabel.TabIndex = 143
        Me.NoCouponsWarningLabel.Text = "No es posible aplicar descuentos sobre una comanda ya facturada."
        Me.NoCouponsWarningLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.NoCouponsWarningLabel.Visible = False
        '
        'CustomerDataList
        '
        Me.CustomerDataList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CustomerDataList.BackColor = System.Drawing.Color.White
        Me.CustomerDataList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CustomerDataList.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerDataList.FormattingEnabled = True
        Me.CustomerDataList.ItemHeight = 17
        Me.CustomerDataList.Items.AddRange(New Object() {"John Doe", "50 puntos", "Programa de fidelización VIP", "Status: Bronze 333 puntos", "Silver dentro de 667 puntos", "Si hay más líneas se ve el scroll automáticamente"})
        Me.CustomerDataList.Location = New System.Drawing.Point(12, 34)
        Me.CustomerDataList.Margin = New System.Windows.Forms.Padding(0)
        Me.CustomerDataList.Name = "ListDatosCliente"
        Me.CustomerDataList.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.CustomerDataList.Size = New System.Drawing.Size(578, 102)
        Me.CustomerDataList.TabIndex = 142
        '
        'CustomerDataLabel
        '
        Me.CustomerDataLabel.AutoSize = True
        Me.CustomerDataLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerDataLabel.Location = New System.Drawing.Point(3, 10)
        Me.CustomerDataLabel.Name = "DatosClienteLabel"
        Me.CustomerDataLabel.Size = New System.Drawing.Size(104, 15)
        Me.CustomerDataLabel.TabIndex = 141
        Me.CustomerDataLabel.Text = "Datos del cliente:"
        Me.CustomerDataLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.Appearance = Appearance11
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(50, 13)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance11
        Me.CancelButton.Size = New System.Drawing.Size(131, 40)
        Me.CancelButton.TabIndex = 56
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.Appearance = Appearance12
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(439, 13)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance12
        Me.AcceptButton.Size = New System.Drawing.Size(131, 40)
        Me.AcceptButton.TabIndex = 55
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'LoyaltyAdhocClientForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(623, 337)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormLoyaltyBuscarClienteAdhoc"
        Me.ShowInTaskbar = False
        Me.Text = "Adhoc"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelGeneral.ResumeLayout(False)
        Me.CustomerDataPanel.ResumeLayout(False)
        Me.CustomerDataPanel.PerformLayout()
        Me.RewardsPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelGeneral As System.Windows.Forms.Panel
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CustomerDataLabel As Label
    Friend WithEvents CustomerDataList As ListBox
    Friend WithEvents NoCouponsWarningLabel As Label
    Friend WithEvents CustomerDataPanel As Panel
    Friend WithEvents StatusLabel As Label
    Friend WithEvents RewardsPanel As Panel
    Friend WithEvents CashbackLabel As Label
    Friend WithEvents WelcomeDiscountLabel As Label
End Class
