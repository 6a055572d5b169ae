<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomerSearchForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GeneralPanel = New System.Windows.Forms.Panel()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.CustomerIdPanel = New System.Windows.Forms.Panel()
        Me.PhoneLabel = New System.Windows.Forms.Label()
        Me.PhoneButton = New CapaUtil.TellaNoBotonClick()
        Me.CustomerIdLabel = New System.Windows.Forms.Label()
        Me.CustomerDataPanel = New System.Windows.Forms.Panel()
        Me.CouponsListBox = New System.Windows.Forms.ListBox()
        Me.RewardsLabel = New System.Windows.Forms.Label()
        Me.CustomerDataListBox = New System.Windows.Forms.ListBox()
        Me.CustomerDataLabel = New System.Windows.Forms.Label()
        Me.NoCouponsWarningLabel = New System.Windows.Forms.Label()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GeneralPanel.SuspendLayout()
        Me.CustomerIdPanel.SuspendLayout()
        Me.CustomerDataPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 379)
        Me.PanelPie.Size = New System.Drawing.Size(623, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.GeneralPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(623, 448)
        Me.PanelPpal.Controls.SetChildIndex(Me.GeneralPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'GeneralPanel
        '
        Me.GeneralPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GeneralPanel.BackColor = System.Drawing.Color.White
        Me.GeneralPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GeneralPanel.Controls.Add(Me.StatusLabel)
        Me.GeneralPanel.Controls.Add(Me.CustomerIdPanel)
        Me.GeneralPanel.Controls.Add(Me.CustomerDataPanel)
        Me.GeneralPanel.Location = New System.Drawing.Point(6, 6)
        Me.GeneralPanel.Name = "PanelGeneral"
        Me.GeneralPanel.Size = New System.Drawing.Size(611, 366)
        Me.GeneralPanel.TabIndex = 68
        '
        'StatusLabel
        '
        Me.StatusLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatusLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(5, 74)
        Me.StatusLabel.Name = "LabelStatus"
        Me.StatusLabel.Size = New System.Drawing.Size(599, 59)
        Me.StatusLabel.TabIndex = 146
        Me.StatusLabel.Text = "Escanee la tarjeta del cliente"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusLabel.Visible = False
        '
        'CustomerIdPanel
        '
        Me.CustomerIdPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CustomerIdPanel.Controls.Add(Me.PhoneLabel)
        Me.CustomerIdPanel.Controls.Add(Me.PhoneButton)
        Me.CustomerIdPanel.Controls.Add(Me.CustomerIdLabel)
        Me.CustomerIdPanel.Location = New System.Drawing.Point(5, 5)
        Me.CustomerIdPanel.Name = "PanelIdCliente"
        Me.CustomerIdPanel.Size = New System.Drawing.Size(599, 41)
        Me.CustomerIdPanel.TabIndex = 145
        '
        'PhoneLabel
        '
        Me.PhoneLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PhoneLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhoneLabel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneLabel.Location = New System.Drawing.Point(251, 9)
        Me.PhoneLabel.Name = "LblTelefono"
        Me.PhoneLabel.Size = New System.Drawing.Size(134, 23)
        Me.PhoneLabel.TabIndex = 137
        Me.PhoneLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PhoneButton
        '
        Me.PhoneButton.BackColor = System.Drawing.Color.Transparent
        Me.PhoneButton.CausesValidation = False
        Me.PhoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneButton.Location = New System.Drawing.Point(391, 9)
        Me.PhoneButton.Name = "BtnTelefono"
        Me.PhoneButton.Size = New System.Drawing.Size(40, 23)
        Me.PhoneButton.TabIndex = 123
        Me.PhoneButton.TabStop = False
        Me.PhoneButton.Text = ". . ."
        Me.PhoneButton.UseVisualStyleBackColor = True
        '
        'CustomerIdLabel
        '
        Me.CustomerIdLabel.AutoSize = True
        Me.CustomerIdLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerIdLabel.Location = New System.Drawing.Point(162, 13)
        Me.CustomerIdLabel.Name = "IdClienteLabel"
        Me.CustomerIdLabel.Size = New System.Drawing.Size(59, 15)
        Me.CustomerIdLabel.TabIndex = 122
        Me.CustomerIdLabel.Text = "Id Cliente"
        Me.CustomerIdLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CustomerDataPanel
        '
        Me.CustomerDataPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CustomerDataPanel.Controls.Add(Me.CouponsListBox)
        Me.CustomerDataPanel.Controls.Add(Me.RewardsLabel)
        Me.CustomerDataPanel.Controls.Add(Me.CustomerDataListBox)
        Me.CustomerDataPanel.Controls.Add(Me.CustomerDataLabel)
        Me.CustomerDataPanel.Controls.Add(Me.NoCouponsWarningLabel)
        Me.CustomerDataPanel.Location = New System.Drawing.Point(5, 52)
        Me.CustomerDataPanel.Name = "DatosClientePanel"
        Me.CustomerDataPanel.Size = New System.Drawing.Size(599, 309)
        Me.CustomerDataPanel.TabIndex = 144
        '
        'CouponsListBox
        '
        Me.CouponsListBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CouponsListBox.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CouponsListBox.FormattingEnabled = True
        Me.CouponsListBox.ItemHeight = 22
        Me.CouponsListBox.Items.AddRange(New Object() {"Obten un café americano gratis por 10 consumiciones", "Descuento de 2%", "Cupón de 10€", "Patatas fritas gratis", "4x3 en amortiguadores"})
        Me.CouponsListBox.Location = New System.Drawing.Point(12, 172)
        Me.CouponsListBox.Name = "ListCupones"
        Me.CouponsListBox.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.CouponsListBox.Size = New System.Drawing.Size(578, 92)
        Me.CouponsListBox.TabIndex = 139
        '
        'RewardsLabel
        '
        Me.RewardsLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RewardsLabel.AutoSize = True
        Me.RewardsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RewardsLabel.Location = New System.Drawing.Point(9, 146)
        Me.RewardsLabel.Name = "RecompensasLabel"
        Me.RewardsLabel.Size = New System.Drawing.Size(92, 15)
        Me.RewardsLabel.TabIndex = 140
        Me.RewardsLabel.Text = "Recompensas:"
        Me.RewardsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CustomerDataListBox
        '
        Me.CustomerDataListBox.BackColor = System.Drawing.Color.White
        Me.CustomerDataListBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CustomerDataListBox.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerDataListBox.FormattingEnabled = True
        Me.CustomerDataListBox.ItemHeight = 17
        Me.CustomerDataListBox.Items.AddRange(New Object() {"John Doe", "50 puntos", "Programa de fidelización VIP", "Status: Bronze 333 puntos", "Silver dentro de 667 puntos", "Si hay más líneas se ve el scroll automáticamente"})
        Me.CustomerDataListBox.Location = New System.Drawing.Point(12, 34)
        Me.CustomerDataListBox.Margin = New System.Windows.Forms.Padding(0)
        Me.CustomerDataListBox.Name = "ListDatosCliente"
        Me.CustomerDataListBox.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.CustomerDataListBox.Size = New System.Drawing.Size(578, 102)
        Me.CustomerDataListBox.TabIndex = 142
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
        'NoCouponsWarningLabel
        '
        Me.NoCouponsWarningLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NoCouponsWarningLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoCouponsWarningLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NoCouponsWarningLabel.Location = New System.Drawing.Point(38, 270)
        Me.NoCouponsWarningLabel.Name = "LblAvisoNoCupones"
        Me.NoCouponsWarningLabel.Size = New System.Drawing.Size(522, 32)
        Me.NoCouponsWarningLabel.TabIndex = 143
        Me.NoCouponsWarningLabel.Text = "No es posible aplicar descuentos sobre una comanda ya facturada."
        Me.NoCouponsWarningLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.NoCouponsWarningLabel.Visible = False
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.Appearance = Appearance1
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(50, 13)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance1
        Me.CancelButton.Size = New System.Drawing.Size(131, 40)
        Me.CancelButton.TabIndex = 56
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.Appearance = Appearance2
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ok
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(439, 13)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance2
        Me.AcceptButton.Size = New System.Drawing.Size(131, 40)
        Me.AcceptButton.TabIndex = 55
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CustomerSearchForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(623, 448)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormLoyaltyBuscarCliente"
        Me.ShowInTaskbar = False
        Me.Text = "BUSCAR CLIENTE"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GeneralPanel.ResumeLayout(False)
        Me.CustomerIdPanel.ResumeLayout(False)
        Me.CustomerIdPanel.PerformLayout()
        Me.CustomerDataPanel.ResumeLayout(False)
        Me.CustomerDataPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GeneralPanel As Panel
    Friend WithEvents CustomerIdLabel As Label
    Friend WithEvents PhoneButton As CapaUtil.TellaNoBotonClick
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PhoneLabel As Label
    Friend WithEvents CustomerDataLabel As Label
    Friend WithEvents RewardsLabel As Label
    Friend WithEvents CouponsListBox As ListBox
    Friend WithEvents CustomerDataListBox As ListBox
    Friend WithEvents NoCouponsWarningLabel As Label
    Friend WithEvents CustomerDataPanel As Panel
    Friend WithEvents CustomerIdPanel As Panel
    Friend WithEvents StatusLabel As Label
End Class
