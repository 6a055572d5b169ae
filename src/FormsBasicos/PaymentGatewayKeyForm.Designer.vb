<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaymentGatewayKeyForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ' NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    ' Se puede modificar usando el Diseñador de Windows Forms.  
    ' No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PaymentGatewayKeyForm))
        Me.FieldsPanel = New System.Windows.Forms.Panel()
        Me.TestConnectionButton = New CapaRecursos.BotonNaranja()
        Me.VerContraseñaBotonNaranja = New CapaRecursos.BotonNaranja()
        Me.KeyTextEditor = New CapaUtil.TellaNoEditorTexto()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConfigPasarelaPago = New CapaDatos.DsConfigPasarelaPago()
        Me.CancelButton = New CapaRecursos.BotonNaranja()
        Me.AcceptButton = New CapaRecursos.BotonNaranja()
        Me.ValidationErrors = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.KeyLabel = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.FieldsPanel.SuspendLayout()
        CType(Me.KeyTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConfigPasarelaPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValidationErrors, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 242)
        Me.PanelPie.Size = New System.Drawing.Size(800, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.FieldsPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(800, 311)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.FieldsPanel, 0)
        '
        'KeyLabel
        '
        Me.KeyLabel.AutoSize = True
        Me.KeyLabel.Location = New System.Drawing.Point(160, 59)
        Me.KeyLabel.Name = "EPOMo_TokenLabel"
        Me.KeyLabel.Size = New System.Drawing.Size(102, 18)
        Me.KeyLabel.TabIndex = 2
        Me.KeyLabel.Text = "Inserte Clave "
        '
        'FieldsPanel
        '
        Me.FieldsPanel.BackColor = System.Drawing.Color.White
        Me.FieldsPanel.Controls.Add(Me.TestConnectionButton)
        Me.FieldsPanel.Controls.Add(Me.VerContraseñaBotonNaranja)
        Me.FieldsPanel.Controls.Add(Me.KeyLabel)
        Me.FieldsPanel.Controls.Add(Me.KeyTextEditor)
        Me.FieldsPanel.Location = New System.Drawing.Point(13, 31)
        Me.FieldsPanel.Name = "PanelCampos"
        Me.FieldsPanel.Size = New System.Drawing.Size(775, 188)
        Me.FieldsPanel.TabIndex = 1
        '
        'TestConnectionButton
        '
        Me.TestConnectionButton.BackColor = System.Drawing.Color.Transparent
        Me.TestConnectionButton.ConHover = True
        Me.TestConnectionButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TestConnectionButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.TestConnectionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestConnectionButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.TestConnectionButton.Image = Nothing
        Me.TestConnectionButton.Location = New System.Drawing.Point(299, 115)
        Me.TestConnectionButton.Name = "ProbarBotonNaranja"
        Me.TestConnectionButton.Size = New System.Drawing.Size(176, 37)
        Me.TestConnectionButton.TabIndex = 4
        Me.TestConnectionButton.Text = "Probar Conexión"
        Me.TestConnectionButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VerContraseñaBotonNaranja
        '
        Me.VerContraseñaBotonNaranja.BackColor = System.Drawing.Color.Transparent
        Me.VerContraseñaBotonNaranja.ConHover = True
        Me.VerContraseñaBotonNaranja.DialogResult = System.Windows.Forms.DialogResult.None
        Me.VerContraseñaBotonNaranja.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.VerContraseñaBotonNaranja.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerContraseñaBotonNaranja.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.VerContraseñaBotonNaranja.Image = CType(resources.GetObject("VerContraseñaBotonNaranja.Image"), System.Drawing.Image)
        Me.VerContraseñaBotonNaranja.Location = New System.Drawing.Point(621, 56)
        Me.VerContraseñaBotonNaranja.Name = "VerContraseñaBotonNaranja"
        Me.VerContraseñaBotonNaranja.Size = New System.Drawing.Size(54, 27)
        Me.VerContraseñaBotonNaranja.TabIndex = 2
        Me.VerContraseñaBotonNaranja.Text = Nothing
        Me.VerContraseñaBotonNaranja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyTextEditor
        '
        Me.KeyTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "ePOMo_Token", True))
        Me.KeyTextEditor.Location = New System.Drawing.Point(279, 56)
        Me.KeyTextEditor.Name = "Clave_TellaNoEditorTexto"
        Me.KeyTextEditor.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.KeyTextEditor.Size = New System.Drawing.Size(336, 27)
        Me.KeyTextEditor.TabIndex = 3
        Me.KeyTextEditor.Text = "TellaNoEditorTexto1"
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_VisaPaylink"
        Me.ConfigBindingSource.DataSource = Me.DsConfigPasarelaPago
        '
        'DsConfigPasarelaPago
        '
        Me.DsConfigPasarelaPago.DataSetName = "DsConfigPasarelaPago"
        Me.DsConfigPasarelaPago.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(237, 12)
        Me.CancelButton.Name = "CancelarBotonNaranja"
        Me.CancelButton.Size = New System.Drawing.Size(122, 45)
        Me.CancelButton.TabIndex = 0
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AcceptButton
        '
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(439, 10)
        Me.AcceptButton.Name = "AceptarBotonNaranja"
        Me.AcceptButton.Size = New System.Drawing.Size(122, 45)
        Me.AcceptButton.TabIndex = 1
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValidationErrors
        '
        Me.ValidationErrors.ContainerControl = Me
        '
        'PaymentGatewayKeyForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 311)
        Me.Name = "FormConfigPasarelaPago_PayPlazaClave"
        Me.Text = "Establecer clave CM.com"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.FieldsPanel.ResumeLayout(False)
        Me.FieldsPanel.PerformLayout()
        CType(Me.KeyTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConfigPasarelaPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValidationErrors, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FieldsPanel As System.Windows.Forms.Panel
    Friend WithEvents KeyTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsConfigPasarelaPago As CapaDatos.DsConfigPasarelaPago
    Friend WithEvents AcceptButton As CapaRecursos.BotonNaranja
    Friend WithEvents CancelButton As CapaRecursos.BotonNaranja
    Friend WithEvents VerContraseñaBotonNaranja As CapaRecursos.BotonNaranja
    Friend WithEvents ValidationErrors As System.Windows.Forms.ErrorProvider
    Friend WithEvents TestConnectionButton As CapaRecursos.BotonNaranja
    Friend WithEvents KeyLabel As System.Windows.Forms.Label
End Class
