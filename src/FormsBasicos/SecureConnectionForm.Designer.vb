<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SecureConnectionForm
#Disable Warning IDE1006 ' Estilos de nombres
    Inherits CapaUtil.FormBaseVisualConPie
#Enable Warning IDE1006 ' Estilos de nombres

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.UserListButton = New CapaUtil.TellaNoBotonClick()
        Me.PathCertificateButton = New CapaUtil.TellaNoBotonClick()
        Me.PasswordButton = New CapaUtil.TellaNoBotonClick()
        Me.Puerto = New System.Windows.Forms.Label()
        Me.PortLabel = New System.Windows.Forms.Label()
        Me.PathCertificateEditor = New CapaUtil.TellaNoEditorTexto()
        Me.PasswordCertificateLabel = New System.Windows.Forms.Label()
        Me.PathCertificateLabel = New System.Windows.Forms.Label()
        Me.PasswordCertificateEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Usuario = New CapaUtil.TellaNoEditorTexto()
        Me.UserLabel = New System.Windows.Forms.Label()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ConfigureButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PathCertificateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PasswordCertificateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Usuario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ConfigureButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 229)
        Me.PanelPie.Size = New System.Drawing.Size(715, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(715, 298)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.UserListButton)
        Me.Panel1.Controls.Add(Me.PathCertificateButton)
        Me.Panel1.Controls.Add(Me.PasswordButton)
        Me.Panel1.Controls.Add(Me.Puerto)
        Me.Panel1.Controls.Add(Me.PortLabel)
        Me.Panel1.Controls.Add(Me.PathCertificateEditor)
        Me.Panel1.Controls.Add(Me.PasswordCertificateLabel)
        Me.Panel1.Controls.Add(Me.PathCertificateLabel)
        Me.Panel1.Controls.Add(Me.PasswordCertificateEditor)
        Me.Panel1.Controls.Add(Me.Usuario)
        Me.Panel1.Controls.Add(Me.UserLabel)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(702, 216)
        Me.Panel1.TabIndex = 36
        '
        'UserListButton
        '
        Me.UserListButton.BackColor = System.Drawing.Color.Transparent
        Me.UserListButton.CausesValidation = False
        Me.UserListButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserListButton.Location = New System.Drawing.Point(414, 83)
        Me.UserListButton.Name = "BtnListaUsuarios"
        Me.UserListButton.Size = New System.Drawing.Size(43, 22)
        Me.UserListButton.TabIndex = 445
        Me.UserListButton.TabStop = False
        Me.UserListButton.Text = ". . ."
        Me.UserListButton.UseVisualStyleBackColor = False
        '
        'PathCertificateButton
        '
        Me.PathCertificateButton.BackColor = System.Drawing.Color.Transparent
        Me.PathCertificateButton.CausesValidation = False
        Me.PathCertificateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathCertificateButton.Location = New System.Drawing.Point(604, 114)
        Me.PathCertificateButton.Name = "BtnPathCertificado"
        Me.PathCertificateButton.Size = New System.Drawing.Size(43, 22)
        Me.PathCertificateButton.TabIndex = 444
        Me.PathCertificateButton.TabStop = False
        Me.PathCertificateButton.Text = ". . ."
        Me.PathCertificateButton.UseVisualStyleBackColor = False
        '
        'PasswordButton
        '
        Me.PasswordButton.BackColor = System.Drawing.Color.Transparent
        Me.PasswordButton.CausesValidation = False
        Me.PasswordButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordButton.Location = New System.Drawing.Point(376, 143)
        Me.PasswordButton.Name = "BtnPassword"
        Me.PasswordButton.Size = New System.Drawing.Size(43, 22)
        Me.PasswordButton.TabIndex = 443
        Me.PasswordButton.TabStop = False
        Me.PasswordButton.Text = ". . ."
        Me.PasswordButton.UseVisualStyleBackColor = False
        '
        'Puerto
        '
        Me.Puerto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Puerto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Puerto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Puerto.Location = New System.Drawing.Point(226, 50)
        Me.Puerto.Name = "Puerto"
        Me.Puerto.Size = New System.Drawing.Size(50, 22)
        Me.Puerto.TabIndex = 114
        Me.Puerto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel
        '
        Me.PortLabel.AutoSize = True
        Me.PortLabel.BackColor = System.Drawing.Color.Transparent
        Me.PortLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortLabel.Location = New System.Drawing.Point(54, 54)
        Me.PortLabel.Name = "PuertoLabel"
        Me.PortLabel.Size = New System.Drawing.Size(114, 15)
        Me.PortLabel.TabIndex = 112
        Me.PortLabel.Text = "Puerto de escucha"
        '
        'PathCertificateEditor
        '
        Me.PathCertificateEditor.AutoSize = False
        Me.PathCertificateEditor.Location = New System.Drawing.Point(226, 114)
        Me.PathCertificateEditor.Name = "PathCertificado"
        Me.PathCertificateEditor.Size = New System.Drawing.Size(372, 22)
        Me.PathCertificateEditor.TabIndex = 107
        '
        'PasswordCertificateLabel
        '
        Me.PasswordCertificateLabel.AutoSize = True
        Me.PasswordCertificateLabel.BackColor = System.Drawing.Color.Transparent
        Me.PasswordCertificateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordCertificateLabel.Location = New System.Drawing.Point(54, 147)
        Me.PasswordCertificateLabel.Name = "PasswordCertificadoLabel"
        Me.PasswordCertificateLabel.Size = New System.Drawing.Size(130, 15)
        Me.PasswordCertificateLabel.TabIndex = 109
        Me.PasswordCertificateLabel.Text = "Password Certificado"
        '
        'PathCertificateLabel
        '
        Me.PathCertificateLabel.AutoSize = True
        Me.PathCertificateLabel.BackColor = System.Drawing.Color.Transparent
        Me.PathCertificateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathCertificateLabel.Location = New System.Drawing.Point(54, 118)
        Me.PathCertificateLabel.Name = "PathCertificadoLabel"
        Me.PathCertificateLabel.Size = New System.Drawing.Size(98, 15)
        Me.PathCertificateLabel.TabIndex = 106
        Me.PathCertificateLabel.Text = "Path Certificado"
        '
        'PasswordCertificateEditor
        '
        Me.PasswordCertificateEditor.AutoSize = False
        Me.PasswordCertificateEditor.Location = New System.Drawing.Point(226, 143)
        Me.PasswordCertificateEditor.Name = "PasswordCertificado"
        Me.PasswordCertificateEditor.PasswordChar = "*"c
        Me.PasswordCertificateEditor.Size = New System.Drawing.Size(144, 22)
        Me.PasswordCertificateEditor.TabIndex = 110
        '
        'Usuario
        '
        Me.Usuario.AutoSize = False
        Me.Usuario.Location = New System.Drawing.Point(226, 83)
        Me.Usuario.Name = "Usuario"
        Me.Usuario.Size = New System.Drawing.Size(182, 22)
        Me.Usuario.TabIndex = 105
        '
        'UserLabel
        '
        Me.UserLabel.AutoSize = True
        Me.UserLabel.BackColor = System.Drawing.Color.Transparent
        Me.UserLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserLabel.Location = New System.Drawing.Point(54, 87)
        Me.UserLabel.Name = "UsuarioLabel"
        Me.UserLabel.Size = New System.Drawing.Size(151, 15)
        Me.UserLabel.TabIndex = 104
        Me.UserLabel.Text = "Usuario no administrador"
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(118, 15)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(134, 37)
        Me.ExitButton.TabIndex = 88
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'ConfigureButton
        '
        Me.ConfigureButton.Appearance = Appearance2
        Me.ConfigureButton.BackColor = System.Drawing.Color.Transparent
        Me.ConfigureButton.ConHover = True
        Me.ConfigureButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ConfigureButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfigureButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ConfigureButton.Image = Nothing
        Me.ConfigureButton.Location = New System.Drawing.Point(461, 15)
        Me.ConfigureButton.Name = "BtnInstalar"
        Me.ConfigureButton.PressedAppearance = Appearance2
        Me.ConfigureButton.Size = New System.Drawing.Size(134, 37)
        Me.ConfigureButton.TabIndex = 89
        Me.ConfigureButton.Text = "Configurar"
        Me.ConfigureButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ConfigureButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'SecureConnectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.ClientSize = New System.Drawing.Size(715, 298)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormConexionSegura"
        Me.ShowInTaskbar = False
        Me.Text = "CONFIGURACIÓN DE CONEXIONES SEGURAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PathCertificateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PasswordCertificateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Usuario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PathCertificateEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PasswordCertificateLabel As System.Windows.Forms.Label
    Friend WithEvents PathCertificateLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordCertificateEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Usuario As CapaUtil.TellaNoEditorTexto
    Friend WithEvents UserLabel As System.Windows.Forms.Label
    Friend WithEvents PortLabel As System.Windows.Forms.Label
    Friend WithEvents Puerto As System.Windows.Forms.Label
    Friend WithEvents ConfigureButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UserListButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PathCertificateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PasswordButton As CapaUtil.TellaNoBotonClick
End Class
