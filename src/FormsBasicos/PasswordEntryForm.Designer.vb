<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PasswordEntryForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.PasswordEditor = New CapaUtil.TellaNoEditorTexto()
        Me.ConfirmButton = New CapaRecursos.BotonNaranja()
        Me.CancelButton = New CapaRecursos.BotonNaranja()
        Me.VerContraseñaBotonNaranja = New CapaRecursos.BotonNaranja()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        CType(Me.PasswordEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(754, 250)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainPanel, 0)
        '
        'MainPanel
        '
        Me.MainPanel.BackColor = System.Drawing.Color.White
        Me.MainPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainPanel.Controls.Add(Me.PasswordLabel)
        Me.MainPanel.Controls.Add(Me.PasswordEditor)
        Me.MainPanel.Controls.Add(Me.ConfirmButton)
        Me.MainPanel.Controls.Add(Me.CancelButton)
        Me.MainPanel.Controls.Add(Me.VerContraseñaBotonNaranja)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainPanel.Name = "Panel1"
        Me.MainPanel.Size = New System.Drawing.Size(754, 216)
        Me.MainPanel.TabIndex = 0
        '
        'PasswordEditor
        '
        Me.PasswordEditor.Location = New System.Drawing.Point(197, 80)
        Me.PasswordEditor.Name = "ContraseñaTellaNoEditorTexto"
        Me.PasswordEditor.Size = New System.Drawing.Size(188, 26)
        Me.PasswordEditor.TabIndex = 0
        '
        'ConfirmButton
        '
        Me.ConfirmButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ConfirmButton.Location = New System.Drawing.Point(387, 77)
        Me.ConfirmButton.Name = "CeldasCambiarContraseña"
        Me.ConfirmButton.Size = New System.Drawing.Size(150, 33)
        Me.ConfirmButton.TabIndex = 1
        Me.ConfirmButton.Text = "Eliminar"
        '
        'CancelButton
        '
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CancelButton.Location = New System.Drawing.Point(387, 114)
        Me.CancelButton.Name = "TellaNoEditorTextoDerecha_sencilleA1"
        Me.CancelButton.Size = New System.Drawing.Size(150, 33)
        Me.CancelButton.TabIndex = 1
        Me.CancelButton.Text = "Insertar con Picc"
        '
        'VerContraseñaBotonNaranja
        '
        Me.VerContraseñaBotonNaranja.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.VerContraseñaBotonNaranja.Location = New System.Drawing.Point(387, 151)
        Me.VerContraseñaBotonNaranja.Name = "VerContraseñaBotonNaranja"
        Me.VerContraseñaBotonNaranja.Size = New System.Drawing.Size(150, 33)
        Me.VerContraseñaBotonNaranja.TabIndex = 1
        Me.VerContraseñaBotonNaranja.Text = "Ver contraseña"
        '
        'PasswordLabel
        '
        Me.PasswordLabel.AutoSize = True
        Me.PasswordLabel.BackColor = System.Drawing.Color.White
        Me.PasswordLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordLabel.Location = New System.Drawing.Point(66, 83)
        Me.PasswordLabel.Name = "ContraseñaLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(92, 17)
        Me.PasswordLabel.TabIndex = 28
        Me.PasswordLabel.Text = "Contraseña"
        '
        'PasswordEntryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(754, 250)
        Me.Name = "FormContraseñaDeUsario"
        Me.Text = "Contraseña usario"
        Me.PanelPpal.ResumeLayout(False)
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        CType(Me.PasswordEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainPanel As Panel
    Friend WithEvents PasswordEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ConfirmButton As CapaRecursos.BotonNaranja
    Friend WithEvents CancelButton As CapaRecursos.BotonNaranja
    Friend WithEvents VerContraseñaBotonNaranja As CapaRecursos.BotonNaranja
    Friend WithEvents PasswordLabel As Label
End Class
