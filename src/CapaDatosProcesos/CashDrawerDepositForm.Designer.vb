<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CashDrawerDepositForm
    Inherits CapaUtil.FormBaseVisualConPie


    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.TotalAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.EnteredLabel = New System.Windows.Forms.Label()
        Me.DrawerErrorLabel = New CapaUtil.TellaNoLabelParpadeo()
        Me.DrawerWarningLabel = New CapaUtil.TellaNoLabelParpadeo()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 240)
        Me.PanelPie.Size = New System.Drawing.Size(668, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.DrawerErrorLabel)
        Me.PanelPpal.Controls.Add(Me.ContentPanel)
        Me.PanelPpal.Controls.Add(Me.DrawerWarningLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(668, 309)
        Me.PanelPpal.Controls.SetChildIndex(Me.DrawerWarningLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ContentPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DrawerErrorLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'BtnAceptar
        '
        Me.AcceptButton.Appearance = Appearance
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.GUARDAR
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(233, 12)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance
        Me.AcceptButton.Size = New System.Drawing.Size(200, 43)
        Me.AcceptButton.TabIndex = 181
        Me.AcceptButton.Text = "ACEPTAR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'Panel1
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Controls.Add(Me.TotalAmountLabel)
        Me.ContentPanel.Controls.Add(Me.EnteredLabel)
        Me.ContentPanel.Location = New System.Drawing.Point(9, 9)
        Me.ContentPanel.Name = "Panel1"
        Me.ContentPanel.Size = New System.Drawing.Size(650, 162)
        Me.ContentPanel.TabIndex = 58
        '
        'LblCobrado
        '
        Me.TotalAmountLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalAmountLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.TotalAmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalAmountLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalAmountLabel.Location = New System.Drawing.Point(252, 65)
        Me.TotalAmountLabel.Name = "LblCobrado"
        Me.TotalAmountLabel.Size = New System.Drawing.Size(144, 55)
        Me.TotalAmountLabel.TabIndex = 34
        Me.TotalAmountLabel.Text = "88888,00 €"
        Me.TotalAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalAmountLabel.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.TotalAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalAmountLabel.VerMoneda = True
        '
        'Label2
        '
        Me.EnteredLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.EnteredLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EnteredLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EnteredLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnteredLabel.Location = New System.Drawing.Point(252, 30)
        Me.EnteredLabel.Name = "Label2"
        Me.EnteredLabel.Size = New System.Drawing.Size(144, 36)
        Me.EnteredLabel.TabIndex = 33
        Me.EnteredLabel.Text = "ENTRADO"
        Me.EnteredLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblErrorCajon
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
        Me.DrawerErrorLabel.Location = New System.Drawing.Point(355, 179)
        Me.DrawerErrorLabel.Name = "LblErrorCajon"
        Me.DrawerErrorLabel.Size = New System.Drawing.Size(304, 54)
        Me.DrawerErrorLabel.TabIndex = 182
        Me.DrawerErrorLabel.Text = "¡ERROR DEL CAJÓN!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(pulse encima para verlo)"
        Me.DrawerErrorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DrawerErrorLabel.Visible = False
        '
        'LblAvisoCajon
        '
        Me.DrawerWarningLabel.Activo = False
        Me.DrawerWarningLabel.BackColor = System.Drawing.Color.SteelBlue
        Me.DrawerWarningLabel.BackColor1 = System.Drawing.Color.SteelBlue
        Me.DrawerWarningLabel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DrawerWarningLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DrawerWarningLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DrawerWarningLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DrawerWarningLabel.ForeColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DrawerWarningLabel.ForeColor2 = System.Drawing.Color.SteelBlue
        Me.DrawerWarningLabel.Intervalo = 500.0R
        Me.DrawerWarningLabel.Location = New System.Drawing.Point(9, 179)
        Me.DrawerWarningLabel.Name = "LblAvisoCajon"
        Me.DrawerWarningLabel.Size = New System.Drawing.Size(302, 54)
        Me.DrawerWarningLabel.TabIndex = 120
        Me.DrawerWarningLabel.Text = "¡AVISO DEL CAJÓN!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(pulse encima para verlo)"
        Me.DrawerWarningLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DrawerWarningLabel.Visible = False
        '
        'FormCajonAutomaticoEntradaDinero
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(668, 309)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "FormCajonAutomaticoEntradaDinero"
        Me.Text = "ENTRADA DINERO CON CAJÓN AUTOMÁTICO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents TotalAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents EnteredLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DrawerWarningLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents DrawerErrorLabel As CapaUtil.TellaNoLabelParpadeo
End Class
