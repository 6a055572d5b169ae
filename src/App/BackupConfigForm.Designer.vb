<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class BackupConfigForm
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
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.BodyPanel = New System.Windows.Forms.Panel()
        Me.TellaNoEditorTexto1 = New CapaUtil.TellaNoEditorTexto()
        Me.ConfiguredLabel = New System.Windows.Forms.Label()
        Me.UserLabel = New System.Windows.Forms.Label()
        Me.UnconfiguredLabel = New System.Windows.Forms.Label()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.PasswordEditor = New CapaUtil.TellaNoEditorTexto()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.BodyPanel.SuspendLayout()
        CType(Me.TellaNoEditorTexto1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PasswordEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 156)
        Me.PanelPie.Size = New System.Drawing.Size(395, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.BodyPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(395, 225)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BodyPanel, 0)
        '
        'btn_salir
        '
        Me.ExitButton.Appearance = Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(11, 18)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(122, 30)
        Me.ExitButton.TabIndex = 15
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'btn_configurar
        '
        Me.AcceptButton.Appearance = Appearance2
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(229, 18)
        Me.AcceptButton.Name = "btn_configurar"
        Me.AcceptButton.PressedAppearance = Appearance2
        Me.AcceptButton.Size = New System.Drawing.Size(151, 30)
        Me.AcceptButton.TabIndex = 16
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'PanelBody
        '
        Me.BodyPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.BodyPanel.BackColor = System.Drawing.Color.White
        Me.BodyPanel.Controls.Add(Me.TellaNoEditorTexto1)
        Me.BodyPanel.Controls.Add(Me.ConfiguredLabel)
        Me.BodyPanel.Controls.Add(Me.UserLabel)
        Me.BodyPanel.Controls.Add(Me.UnconfiguredLabel)
        Me.BodyPanel.Controls.Add(Me.PasswordLabel)
        Me.BodyPanel.Controls.Add(Me.PasswordEditor)
        Me.BodyPanel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BodyPanel.Location = New System.Drawing.Point(3, 3)
        Me.BodyPanel.Name = "PanelBody"
        Me.BodyPanel.Size = New System.Drawing.Size(389, 150)
        Me.BodyPanel.TabIndex = 69
        '
        'TellaNoEditorTexto1
        '
        Appearance3.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Me.TellaNoEditorTexto1.Appearance = Appearance3
        Me.TellaNoEditorTexto1.Location = New System.Drawing.Point(180, 88)
        Me.TellaNoEditorTexto1.Name = "TellaNoEditorTexto1"
        Me.TellaNoEditorTexto1.ReadOnly = True
        Me.TellaNoEditorTexto1.Size = New System.Drawing.Size(198, 22)
        Me.TellaNoEditorTexto1.TabIndex = 18
        Me.TellaNoEditorTexto1.Text = "BdpSecurityBackupUser"
        '
        'LabelConfiguracionEstablecida
        '
        Me.ConfiguredLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ConfiguredLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ConfiguredLabel.ForeColor = System.Drawing.Color.ForestGreen
        Me.ConfiguredLabel.Location = New System.Drawing.Point(10, 6)
        Me.ConfiguredLabel.Name = "LabelConfiguracionEstablecida"
        Me.ConfiguredLabel.Size = New System.Drawing.Size(368, 70)
        Me.ConfiguredLabel.TabIndex = 17
        Me.ConfiguredLabel.Text = "Configuración establecida, si lo desea puede cambiar su contraseña"
        Me.ConfiguredLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ConfiguredLabel.Visible = False
        '
        'LabelUsuario
        '
        Me.UserLabel.AutoSize = True
        Me.UserLabel.BackColor = System.Drawing.Color.Transparent
        Me.UserLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserLabel.Location = New System.Drawing.Point(77, 91)
        Me.UserLabel.Name = "LabelUsuario"
        Me.UserLabel.Size = New System.Drawing.Size(97, 15)
        Me.UserLabel.TabIndex = 15
        Me.UserLabel.Text = "Usuario Backup"
        '
        'LabelConfiguracionNoEstablecida
        '
        Me.UnconfiguredLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.UnconfiguredLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.UnconfiguredLabel.ForeColor = System.Drawing.Color.Crimson
        Me.UnconfiguredLabel.Location = New System.Drawing.Point(10, 6)
        Me.UnconfiguredLabel.Name = "LabelConfiguracionNoEstablecida"
        Me.UnconfiguredLabel.Size = New System.Drawing.Size(368, 70)
        Me.UnconfiguredLabel.TabIndex = 14
        Me.UnconfiguredLabel.Text = "Configuración no establecida, establezca la contraseña para el usuario de backup"
        Me.UnconfiguredLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnconfiguredLabel.Visible = False
        '
        'LabelPassword
        '
        Me.PasswordLabel.AutoSize = True
        Me.PasswordLabel.BackColor = System.Drawing.Color.Transparent
        Me.PasswordLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordLabel.Location = New System.Drawing.Point(9, 120)
        Me.PasswordLabel.Name = "LabelPassword"
        Me.PasswordLabel.Size = New System.Drawing.Size(166, 15)
        Me.PasswordLabel.TabIndex = 12
        Me.PasswordLabel.Text = "Contraseña Usuario Backup"
        '
        'PasswordTellaNoEditorTexto
        '
        Me.PasswordEditor.Location = New System.Drawing.Point(179, 116)
        Me.PasswordEditor.Name = "PasswordTellaNoEditorTexto"
        Me.PasswordEditor.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordEditor.Size = New System.Drawing.Size(198, 22)
        Me.PasswordEditor.TabIndex = 13
        '
        'FormCopiaSegConfigMyCloud
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(395, 225)
        Me.Name = "FormCopiaSegConfigMyCloud"
        Me.Text = "CONFIGURACIÓN BDPSECURITY"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.BodyPanel.ResumeLayout(False)
        Me.BodyPanel.PerformLayout()
        CType(Me.TellaNoEditorTexto1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PasswordEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BodyPanel As System.Windows.Forms.Panel
    Friend WithEvents PasswordEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents UnconfiguredLabel As System.Windows.Forms.Label
    Friend WithEvents ConfiguredLabel As System.Windows.Forms.Label
    Friend WithEvents TellaNoEditorTexto1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents UserLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label

End Class
