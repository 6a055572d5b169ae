Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CashDrawerUtilsForm
    Inherits FormBaseVisual

    Private components As System.ComponentModel.IContainer
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents WarningLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents ErrorLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents BackgroundPanel As CapaUtil.TellaNoPanelDegradado
    Friend WithEvents ClearButton As TellaNoBotonSinFoco
    Friend WithEvents ResetButton As TellaNoBotonSinFoco
    Friend WithEvents AccountingButton As TellaNoBotonSinFoco
    Friend WithEvents ChangeButton As TellaNoBotonSinFoco
    Friend WithEvents EmptyAllButton As TellaNoBotonSinFoco
    Friend WithEvents BackOfficeButton As TellaNoBotonSinFoco
    Friend WithEvents JamManagementButton As TellaNoBotonSinFoco

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ErrorLabel = New CapaUtil.TellaNoLabelParpadeo()
        Me.WarningLabel = New CapaUtil.TellaNoLabelParpadeo()
        Me.BackgroundPanel = New CapaUtil.TellaNoPanelDegradado()
        Me.ChangeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AccountingButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ClearButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ResetButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.EmptyAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.BackOfficeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.JamManagementButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPpal.SuspendLayout()
        Me.BackgroundPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.JamManagementButton)
        Me.PanelPpal.Controls.Add(Me.BackOfficeButton)
        Me.PanelPpal.Controls.Add(Me.EmptyAllButton)
        Me.PanelPpal.Controls.Add(Me.BackgroundPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(526, 555)
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(129, 481)
        Me.ExitButton.Name = "BtnAceptar"
        Me.ExitButton.PressedAppearance = Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(250, 50)
        Me.ExitButton.TabIndex = 181
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ErrorLabel
        '
        Me.ErrorLabel.Activo = False
        Me.ErrorLabel.BackColor = System.Drawing.Color.DarkRed
        Me.ErrorLabel.BackColor1 = System.Drawing.Color.DarkRed
        Me.ErrorLabel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ErrorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ErrorLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ErrorLabel.ForeColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ErrorLabel.ForeColor2 = System.Drawing.Color.DarkRed
        Me.ErrorLabel.Intervalo = 500.0R
        Me.ErrorLabel.Location = New System.Drawing.Point(288, 412)
        Me.ErrorLabel.Name = "LblErrorCajon"
        Me.ErrorLabel.Size = New System.Drawing.Size(216, 59)
        Me.ErrorLabel.TabIndex = 182
        Me.ErrorLabel.Text = "¡ERROR DEL CAJÓN!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(pulse encima para ver" &
    "lo)"
        Me.ErrorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrorLabel.Visible = False
        '
        'WarningLabel
        '
        Me.WarningLabel.Activo = False
        Me.WarningLabel.BackColor = System.Drawing.Color.SteelBlue
        Me.WarningLabel.BackColor1 = System.Drawing.Color.SteelBlue
        Me.WarningLabel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.WarningLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.WarningLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarningLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.WarningLabel.ForeColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.WarningLabel.ForeColor2 = System.Drawing.Color.SteelBlue
        Me.WarningLabel.Intervalo = 500.0R
        Me.WarningLabel.Location = New System.Drawing.Point(11, 412)
        Me.WarningLabel.Name = "LblAvisoCajon"
        Me.WarningLabel.Size = New System.Drawing.Size(216, 59)
        Me.WarningLabel.TabIndex = 120
        Me.WarningLabel.Text = "¡AVISO DEL CAJÓN!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(pulse encima para verl" &
    "o)"
        Me.WarningLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WarningLabel.Visible = False
        '
        'BackgroundPanel
        '
        Me.BackgroundPanel.ColorBorde = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BackgroundPanel.ColorDegradado1 = System.Drawing.Color.White
        Me.BackgroundPanel.ColorDegradado2 = System.Drawing.Color.White
        Me.BackgroundPanel.Controls.Add(Me.ChangeButton)
        Me.BackgroundPanel.Controls.Add(Me.AccountingButton)
        Me.BackgroundPanel.Controls.Add(Me.ClearButton)
        Me.BackgroundPanel.Controls.Add(Me.ResetButton)
        Me.BackgroundPanel.Controls.Add(Me.ExitButton)
        Me.BackgroundPanel.Controls.Add(Me.ErrorLabel)
        Me.BackgroundPanel.Controls.Add(Me.WarningLabel)
        Me.BackgroundPanel.Location = New System.Drawing.Point(6, 5)
        Me.BackgroundPanel.Name = "PanelFondo"
        Me.BackgroundPanel.Size = New System.Drawing.Size(514, 543)
        Me.BackgroundPanel.TabIndex = 203
        Me.BackgroundPanel.TamanyoBorde = 2
        '
        'ChangeButton
        '
        Me.ChangeButton.Appearance = Appearance3
        Me.ChangeButton.BackColor = System.Drawing.Color.Transparent
        Me.ChangeButton.ConHover = True
        Me.ChangeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ChangeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ChangeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ChangeButton.Image = Nothing
        Me.ChangeButton.Location = New System.Drawing.Point(129, 239)
        Me.ChangeButton.Name = "cmdCambio"
        Me.ChangeButton.PressedAppearance = Appearance3
        Me.ChangeButton.Size = New System.Drawing.Size(250, 50)
        Me.ChangeButton.TabIndex = 191
        Me.ChangeButton.Text = "CAMBIO"
        Me.ChangeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChangeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AccountingButton
        '
        Me.AccountingButton.Appearance = Appearance8
        Me.AccountingButton.BackColor = System.Drawing.Color.Transparent
        Me.AccountingButton.ConHover = True
        Me.AccountingButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AccountingButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.AccountingButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountingButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AccountingButton.Image = Nothing
        Me.AccountingButton.Location = New System.Drawing.Point(129, 71)
        Me.AccountingButton.Name = "cmdContabilidad"
        Me.AccountingButton.PressedAppearance = Appearance8
        Me.AccountingButton.Size = New System.Drawing.Size(250, 50)
        Me.AccountingButton.TabIndex = 190
        Me.AccountingButton.Text = "CONTABILIDAD"
        Me.AccountingButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AccountingButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ClearButton
        '
        Me.ClearButton.Appearance = Appearance2
        Me.ClearButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearButton.ConHover = True
        Me.ClearButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ClearButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ClearButton.Image = Nothing
        Me.ClearButton.Location = New System.Drawing.Point(129, 183)
        Me.ClearButton.Name = "cmdLimpiar"
        Me.ClearButton.PressedAppearance = Appearance2
        Me.ClearButton.Size = New System.Drawing.Size(250, 50)
        Me.ClearButton.TabIndex = 189
        Me.ClearButton.Text = "LIMPIAR"
        Me.ClearButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ResetButton
        '
        Me.ResetButton.Appearance = Appearance4
        Me.ResetButton.BackColor = System.Drawing.Color.Transparent
        Me.ResetButton.ConHover = True
        Me.ResetButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ResetButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ResetButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ResetButton.Image = Nothing
        Me.ResetButton.Location = New System.Drawing.Point(129, 15)
        Me.ResetButton.Name = "cmdReset"
        Me.ResetButton.PressedAppearance = Appearance4
        Me.ResetButton.Size = New System.Drawing.Size(250, 50)
        Me.ResetButton.TabIndex = 188
        Me.ResetButton.Text = "REINICIAR"
        Me.ResetButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ResetButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'EmptyAllButton
        '
        Me.EmptyAllButton.Appearance = Appearance5
        Me.EmptyAllButton.BackColor = System.Drawing.Color.Transparent
        Me.EmptyAllButton.ConHover = True
        Me.EmptyAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EmptyAllButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.EmptyAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmptyAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.EmptyAllButton.Image = Nothing
        Me.EmptyAllButton.Location = New System.Drawing.Point(135, 132)
        Me.EmptyAllButton.Name = "cmdVaciarCompletamente"
        Me.EmptyAllButton.PressedAppearance = Appearance5
        Me.EmptyAllButton.Size = New System.Drawing.Size(250, 50)
        Me.EmptyAllButton.TabIndex = 204
        Me.EmptyAllButton.Text = "VACIAR COMPLETAMENTE"
        Me.EmptyAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EmptyAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BackOfficeButton
        '
        Me.BackOfficeButton.Appearance = Appearance6
        Me.BackOfficeButton.BackColor = System.Drawing.Color.Transparent
        Me.BackOfficeButton.ConHover = True
        Me.BackOfficeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BackOfficeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.BackOfficeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackOfficeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BackOfficeButton.Image = Nothing
        Me.BackOfficeButton.Location = New System.Drawing.Point(134, 300)
        Me.BackOfficeButton.Name = "cmdBackOffice"
        Me.BackOfficeButton.PressedAppearance = Appearance6
        Me.BackOfficeButton.Size = New System.Drawing.Size(250, 50)
        Me.BackOfficeButton.TabIndex = 205
        Me.BackOfficeButton.Text = "BACKOFFICE"
        Me.BackOfficeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BackOfficeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'JamManagementButton
        '
        Me.JamManagementButton.Appearance = Appearance7
        Me.JamManagementButton.BackColor = System.Drawing.Color.Transparent
        Me.JamManagementButton.ConHover = True
        Me.JamManagementButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.JamManagementButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.JamManagementButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JamManagementButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.JamManagementButton.Image = Nothing
        Me.JamManagementButton.Location = New System.Drawing.Point(134, 357)
        Me.JamManagementButton.Name = "cmdGestionAtascos"
        Me.JamManagementButton.PressedAppearance = Appearance7
        Me.JamManagementButton.Size = New System.Drawing.Size(250, 50)
        Me.JamManagementButton.TabIndex = 206
        Me.JamManagementButton.Text = "GESTIÓN DE ATASCOS"
        Me.JamManagementButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JamManagementButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FormCajonAutomaticoUtilsSimple
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(526, 555)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "FormCajonAutomaticoUtilsSimple"
        Me.Text = "UTILIDADES DEL CAJÓN AUTOMÁTICO"
        Me.PanelPpal.ResumeLayout(False)
        Me.BackgroundPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
