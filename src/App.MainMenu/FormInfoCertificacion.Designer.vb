<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormInfoCertificacion
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ExitButton As CapaRecursos.BotonNaranja

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TypeLabel = New System.Windows.Forms.Label
        Me.ModuleLabel = New System.Windows.Forms.Label
        Me.ScaleGroup = New System.Windows.Forms.GroupBox
        Me.CertificateValueLabel = New System.Windows.Forms.Label
        Me.ChecksumValueLabel = New System.Windows.Forms.Label
        Me.ModuleValueLabel = New System.Windows.Forms.Label
        Me.TypeValueLabel = New System.Windows.Forms.Label
        Me.ChecksumLabel = New System.Windows.Forms.Label
        Me.CertificateLabel = New System.Windows.Forms.Label
        Me.ExitButton = New CapaRecursos.BotonNaranja
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ScaleGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 183)
        Me.PanelPie.Size = New System.Drawing.Size(593, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ScaleGroup)
        Me.PanelPpal.Size = New System.Drawing.Size(593, 252)
        Me.PanelPpal.Controls.SetChildIndex(Me.ScaleGroup, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'TypeLabel
        '
        Me.TypeLabel.AutoSize = True
        Me.TypeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeLabel.Location = New System.Drawing.Point(28, 37)
        Me.TypeLabel.Name = "lblType"
        Me.TypeLabel.Size = New System.Drawing.Size(36, 15)
        Me.TypeLabel.TabIndex = 85
        Me.TypeLabel.Text = "Type:"
        '
        'ModuleLabel
        '
        Me.ModuleLabel.AutoSize = True
        Me.ModuleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModuleLabel.Location = New System.Drawing.Point(28, 58)
        Me.ModuleLabel.Name = "lblModule"
        Me.ModuleLabel.Size = New System.Drawing.Size(51, 15)
        Me.ModuleLabel.TabIndex = 86
        Me.ModuleLabel.Text = "Module:"
        '
        'ScaleGroup
        '
        Me.ScaleGroup.Controls.Add(Me.CertificateValueLabel)
        Me.ScaleGroup.Controls.Add(Me.ChecksumValueLabel)
        Me.ScaleGroup.Controls.Add(Me.ModuleValueLabel)
        Me.ScaleGroup.Controls.Add(Me.TypeValueLabel)
        Me.ScaleGroup.Controls.Add(Me.ChecksumLabel)
        Me.ScaleGroup.Controls.Add(Me.CertificateLabel)
        Me.ScaleGroup.Controls.Add(Me.TypeLabel)
        Me.ScaleGroup.Controls.Add(Me.ModuleLabel)
        Me.ScaleGroup.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScaleGroup.Location = New System.Drawing.Point(19, 15)
        Me.ScaleGroup.Name = "GroupBox3"
        Me.ScaleGroup.Size = New System.Drawing.Size(554, 149)
        Me.ScaleGroup.TabIndex = 88
        Me.ScaleGroup.TabStop = False
        Me.ScaleGroup.Text = "Scale Device"
        '
        'CertificateValueLabel
        '
        Me.CertificateValueLabel.AutoSize = True
        Me.CertificateValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CertificateValueLabel.Location = New System.Drawing.Point(161, 79)
        Me.CertificateValueLabel.Name = "lblCertificateValor"
        Me.CertificateValueLabel.Size = New System.Drawing.Size(76, 15)
        Me.CertificateValueLabel.TabIndex = 92
        Me.CertificateValueLabel.Text = "DLLBDP.DLL"
        '
        'ChecksumValueLabel
        '
        Me.ChecksumValueLabel.AutoSize = True
        Me.ChecksumValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChecksumValueLabel.Location = New System.Drawing.Point(161, 100)
        Me.ChecksumValueLabel.Name = "lblChecksumValor"
        Me.ChecksumValueLabel.Size = New System.Drawing.Size(234, 15)
        Me.ChecksumValueLabel.TabIndex = 91
        Me.ChecksumValueLabel.Text = "D4F4C57263FFD2FE942D864E70C7D0D4"
        '
        'ModuleValueLabel
        '
        Me.ModuleValueLabel.AutoSize = True
        Me.ModuleValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModuleValueLabel.Location = New System.Drawing.Point(161, 58)
        Me.ModuleValueLabel.Name = "lblModuleValor"
        Me.ModuleValueLabel.Size = New System.Drawing.Size(223, 15)
        Me.ModuleValueLabel.TabIndex = 90
        Me.ModuleValueLabel.Text = "BDP/EPELSA Scale Module version 1.0"
        '
        'TypeValueLabel
        '
        Me.TypeValueLabel.AutoSize = True
        Me.TypeValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeValueLabel.Location = New System.Drawing.Point(161, 37)
        Me.TypeValueLabel.Name = "lblTypeValor"
        Me.TypeValueLabel.Size = New System.Drawing.Size(128, 15)
        Me.TypeValueLabel.TabIndex = 89
        Me.TypeValueLabel.Text = "EPELSA OPEN SCALE"
        '
        'ChecksumLabel
        '
        Me.ChecksumLabel.AutoSize = True
        Me.ChecksumLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChecksumLabel.Location = New System.Drawing.Point(28, 100)
        Me.ChecksumLabel.Name = "lblChecksum"
        Me.ChecksumLabel.Size = New System.Drawing.Size(71, 15)
        Me.ChecksumLabel.TabIndex = 88
        Me.ChecksumLabel.Text = "Checksum:"
        '
        'CertificateLabel
        '
        Me.CertificateLabel.AutoSize = True
        Me.CertificateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CertificateLabel.Location = New System.Drawing.Point(28, 79)
        Me.CertificateLabel.Name = "lblCertificate"
        Me.CertificateLabel.Size = New System.Drawing.Size(69, 15)
        Me.CertificateLabel.TabIndex = 87
        Me.CertificateLabel.Text = "Certificate:"
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(452, 14)
        Me.ExitButton.Name = "cmdAceptar"
        Me.ExitButton.Size = New System.Drawing.Size(120, 41)
        Me.ExitButton.TabIndex = 21
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormInfoCertificacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(593, 252)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormInfoCertificacion"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ScaleGroup.ResumeLayout(False)
        Me.ScaleGroup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TypeLabel As System.Windows.Forms.Label
    Friend WithEvents ModuleLabel As System.Windows.Forms.Label
    Friend WithEvents ScaleGroup As System.Windows.Forms.GroupBox
    Friend WithEvents CertificateValueLabel As System.Windows.Forms.Label
    Friend WithEvents ChecksumValueLabel As System.Windows.Forms.Label
    Friend WithEvents ModuleValueLabel As System.Windows.Forms.Label
    Friend WithEvents TypeValueLabel As System.Windows.Forms.Label
    Friend WithEvents ChecksumLabel As System.Windows.Forms.Label
    Friend WithEvents CertificateLabel As System.Windows.Forms.Label
End Class
