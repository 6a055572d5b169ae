<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VivawalletConfigForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TerminalLabel As System.Windows.Forms.Label
        Me.ClientIdLabel = New System.Windows.Forms.Label()
        Me.ClientSecretLabel = New System.Windows.Forms.Label()
        Me.SourceIdLabel = New System.Windows.Forms.Label()
        Me.ComisionPorcenLabel = New System.Windows.Forms.Label()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConfigPasarelaPago = New CapaDatos.DsConfigPasarelaPago()
        Me.ISV_clientIdTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.ISV_clientSecretTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.SourcetIdTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.CommissionNumericEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TerminalNumericEditor = New CapaUtil.TellaNoEditorNumerico()
        TerminalLabel = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConfigPasarelaPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ISV_clientIdTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ISV_clientSecretTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SourcetIdTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommissionNumericEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.TerminalNumericEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(800, 323)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'TerminalLabel
        '
        TerminalLabel.AutoSize = True
        TerminalLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TerminalLabel.Location = New System.Drawing.Point(19, 8)
        TerminalLabel.Name = "TerminalLabel"
        TerminalLabel.Size = New System.Drawing.Size(67, 17)
        TerminalLabel.TabIndex = 0
        TerminalLabel.Text = "Terminal:"
        TerminalLabel.Visible = False
        '
        'ClientIdLabel
        '
        Me.ClientIdLabel.AutoSize = True
        Me.ClientIdLabel.BackColor = System.Drawing.Color.White
        Me.ClientIdLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientIdLabel.Location = New System.Drawing.Point(66, 61)
        Me.ClientIdLabel.Name = "ISV_clientIdLabel"
        Me.ClientIdLabel.Size = New System.Drawing.Size(83, 17)
        Me.ClientIdLabel.TabIndex = 6
        Me.ClientIdLabel.Text = "ISV client Id"
        '
        'ClientSecretLabel
        '
        Me.ClientSecretLabel.AutoSize = True
        Me.ClientSecretLabel.BackColor = System.Drawing.Color.White
        Me.ClientSecretLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientSecretLabel.Location = New System.Drawing.Point(66, 93)
        Me.ClientSecretLabel.Name = "ISV_clientSecretLabel"
        Me.ClientSecretLabel.Size = New System.Drawing.Size(115, 17)
        Me.ClientSecretLabel.TabIndex = 8
        Me.ClientSecretLabel.Text = "ISV client Secret"
        '
        'SourceIdLabel
        '
        Me.SourceIdLabel.AutoSize = True
        Me.SourceIdLabel.BackColor = System.Drawing.Color.White
        Me.SourceIdLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceIdLabel.Location = New System.Drawing.Point(66, 125)
        Me.SourceIdLabel.Name = "SourcetIdLabel"
        Me.SourceIdLabel.Size = New System.Drawing.Size(74, 17)
        Me.SourceIdLabel.TabIndex = 10
        Me.SourceIdLabel.Text = "Sourcet Id"
        '
        'ComisionPorcenLabel
        '
        Me.ComisionPorcenLabel.AutoSize = True
        Me.ComisionPorcenLabel.BackColor = System.Drawing.Color.White
        Me.ComisionPorcenLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComisionPorcenLabel.Location = New System.Drawing.Point(66, 157)
        Me.ComisionPorcenLabel.Name = "ComisionPorcenLabel"
        Me.ComisionPorcenLabel.Size = New System.Drawing.Size(87, 17)
        Me.ComisionPorcenLabel.TabIndex = 14
        Me.ComisionPorcenLabel.Text = "% Comision"
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_pasarelaVivawallet"
        Me.ConfigBindingSource.DataSource = Me.DsConfigPasarelaPago
        '
        'DsConfigPasarelaPago
        '
        Me.DsConfigPasarelaPago.DataSetName = "DsConfigPasarelaPago"
        Me.DsConfigPasarelaPago.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ISV_clientIdTellaNoEditorTexto
        '
        Me.ISV_clientIdTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "ISV_clientId", True))
        Me.ISV_clientIdTellaNoEditorTexto.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ISV_clientIdTellaNoEditorTexto.Location = New System.Drawing.Point(197, 61)
        Me.ISV_clientIdTellaNoEditorTexto.Name = "ISV_clientIdTellaNoEditorTexto"
        Me.ISV_clientIdTellaNoEditorTexto.Size = New System.Drawing.Size(496, 26)
        Me.ISV_clientIdTellaNoEditorTexto.TabIndex = 7
        Me.ISV_clientIdTellaNoEditorTexto.Text = "TellaNoEditorTexto1"
        '
        'ISV_clientSecretTellaNoEditorTexto
        '
        Me.ISV_clientSecretTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "ISV_clientSecret", True))
        Me.ISV_clientSecretTellaNoEditorTexto.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ISV_clientSecretTellaNoEditorTexto.Location = New System.Drawing.Point(197, 93)
        Me.ISV_clientSecretTellaNoEditorTexto.Name = "ISV_clientSecretTellaNoEditorTexto"
        Me.ISV_clientSecretTellaNoEditorTexto.Size = New System.Drawing.Size(496, 26)
        Me.ISV_clientSecretTellaNoEditorTexto.TabIndex = 9
        Me.ISV_clientSecretTellaNoEditorTexto.Text = "TellaNoEditorTexto1"
        '
        'SourcetIdTellaNoEditorTexto
        '
        Me.SourcetIdTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "SourceId", True))
        Me.SourcetIdTellaNoEditorTexto.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourcetIdTellaNoEditorTexto.Location = New System.Drawing.Point(197, 125)
        Me.SourcetIdTellaNoEditorTexto.Name = "SourcetIdTellaNoEditorTexto"
        Me.SourcetIdTellaNoEditorTexto.Size = New System.Drawing.Size(496, 26)
        Me.SourcetIdTellaNoEditorTexto.TabIndex = 11
        Me.SourcetIdTellaNoEditorTexto.Text = "TellaNoEditorTexto1"
        '
        'CommissionNumericEditor
        '
        Me.CommissionNumericEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "ComisionPorcen", True))
        Me.CommissionNumericEditor.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommissionNumericEditor.Location = New System.Drawing.Point(197, 157)
        Me.CommissionNumericEditor.Name = "ComisionPorcenTellaNoEditorNumerico"
        Me.CommissionNumericEditor.Size = New System.Drawing.Size(59, 26)
        Me.CommissionNumericEditor.TabIndex = 15
        Me.CommissionNumericEditor.Value = Nothing
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(TerminalLabel)
        Me.Panel1.Controls.Add(Me.TerminalNumericEditor)
        Me.Panel1.Controls.Add(Me.ClientIdLabel)
        Me.Panel1.Controls.Add(Me.ISV_clientIdTellaNoEditorTexto)
        Me.Panel1.Controls.Add(Me.CommissionNumericEditor)
        Me.Panel1.Controls.Add(Me.ClientSecretLabel)
        Me.Panel1.Controls.Add(Me.ComisionPorcenLabel)
        Me.Panel1.Controls.Add(Me.ISV_clientSecretTellaNoEditorTexto)
        Me.Panel1.Controls.Add(Me.SourceIdLabel)
        Me.Panel1.Controls.Add(Me.SourcetIdTellaNoEditorTexto)
        Me.Panel1.Location = New System.Drawing.Point(21, 57)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(758, 247)
        Me.Panel1.TabIndex = 31
        '
        'TerminalNumericEditor
        '
        Me.TerminalNumericEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Terminal", True))
        Me.TerminalNumericEditor.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalNumericEditor.Location = New System.Drawing.Point(101, 3)
        Me.TerminalNumericEditor.Name = "TerminalTellaNoEditorNumerico"
        Me.TerminalNumericEditor.Size = New System.Drawing.Size(100, 26)
        Me.TerminalNumericEditor.TabIndex = 1
        Me.TerminalNumericEditor.Value = Nothing
        Me.TerminalNumericEditor.Visible = False
        '
        'VivawalletConfigForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 323)
        Me.Name = "FormConfigPasarelaPago_DispositivoVivawallet"
        Me.Text = "Configuración vivawallet"
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConfigPasarelaPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ISV_clientIdTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ISV_clientSecretTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SourcetIdTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommissionNumericEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TerminalNumericEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents DsConfigPasarelaPago As CapaDatos.DsConfigPasarelaPago
    Friend WithEvents ConfigBindingSource As BindingSource
    Friend WithEvents TerminalNumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ISV_clientIdTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ISV_clientSecretTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SourcetIdTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CommissionNumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ClientIdLabel As Label
    Friend WithEvents ClientSecretLabel As Label
    Friend WithEvents ComisionPorcenLabel As Label
    Friend WithEvents SourceIdLabel As Label
End Class
