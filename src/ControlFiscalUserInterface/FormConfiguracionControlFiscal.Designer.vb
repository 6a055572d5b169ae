<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConfiguracionControlFiscal
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdGrabar = New System.Windows.Forms.Button()
        Me.Titulo = New System.Windows.Forms.Label()
        Me.GroupBoxParticipanteFiscal = New System.Windows.Forms.GroupBox()
        Me.ComboPlataformaFiscal = New System.Windows.Forms.ComboBox()
        Me.lblPlataforma2 = New System.Windows.Forms.Label()
        Me.ComboPresentadorRegimenIVA = New System.Windows.Forms.ComboBox()
        Me.lblRegimen = New System.Windows.Forms.Label()
        Me.txtPresentadorRazonSocial = New System.Windows.Forms.TextBox()
        Me.lblRazonSocial = New System.Windows.Forms.Label()
        Me.txtPresentadorNIF = New System.Windows.Forms.TextBox()
        Me.lblNIF = New System.Windows.Forms.Label()
        Me.cmdSelectorID_Dispositivo = New System.Windows.Forms.Button()
        Me.lblDispositivo = New System.Windows.Forms.Button()
        Me.lblCertificado = New System.Windows.Forms.Button()
        Me.lblAviso = New System.Windows.Forms.Label()
        Me.cmdCancelar = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblCertificadosPorTerminal = New System.Windows.Forms.Label()
        Me.cmdSelectorCertificado = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GridTerminales = New System.Windows.Forms.DataGridView()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DataGridViewIVAS = New System.Windows.Forms.DataGridView()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmdTerminalDelete = New System.Windows.Forms.Button()
        Me.cmdTerminalADD = New System.Windows.Forms.Button()
        Me.GroupBoxParticipanteFiscal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GridTerminales, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridViewIVAS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdGrabar
        '
        Me.cmdGrabar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdGrabar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrabar.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.cmdGrabar.Location = New System.Drawing.Point(836, 697)
        Me.cmdGrabar.Name = "cmdGrabar"
        Me.cmdGrabar.Size = New System.Drawing.Size(155, 38)
        Me.cmdGrabar.TabIndex = 0
        Me.cmdGrabar.Text = "GRABAR"
        Me.cmdGrabar.UseVisualStyleBackColor = True
        '
        'Titulo
        '
        Me.Titulo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Titulo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titulo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Titulo.Location = New System.Drawing.Point(0, 0)
        Me.Titulo.Name = "Titulo"
        Me.Titulo.Size = New System.Drawing.Size(1022, 38)
        Me.Titulo.TabIndex = 6
        Me.Titulo.Text = "CONFIGURACIÓN CONTROL FISCAL"
        Me.Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxParticipanteFiscal
        '
        Me.GroupBoxParticipanteFiscal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxParticipanteFiscal.Controls.Add(Me.ComboPlataformaFiscal)
        Me.GroupBoxParticipanteFiscal.Controls.Add(Me.lblPlataforma2)
        Me.GroupBoxParticipanteFiscal.Controls.Add(Me.ComboPresentadorRegimenIVA)
        Me.GroupBoxParticipanteFiscal.Controls.Add(Me.lblRegimen)
        Me.GroupBoxParticipanteFiscal.Controls.Add(Me.txtPresentadorRazonSocial)
        Me.GroupBoxParticipanteFiscal.Controls.Add(Me.lblRazonSocial)
        Me.GroupBoxParticipanteFiscal.Controls.Add(Me.txtPresentadorNIF)
        Me.GroupBoxParticipanteFiscal.Controls.Add(Me.lblNIF)
        Me.GroupBoxParticipanteFiscal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxParticipanteFiscal.Location = New System.Drawing.Point(8, 47)
        Me.GroupBoxParticipanteFiscal.Name = "GroupBoxParticipanteFiscal"
        Me.GroupBoxParticipanteFiscal.Size = New System.Drawing.Size(1007, 139)
        Me.GroupBoxParticipanteFiscal.TabIndex = 23
        Me.GroupBoxParticipanteFiscal.TabStop = False
        Me.GroupBoxParticipanteFiscal.Text = "Presentador Fiscal"
        '
        'ComboPlataformaFiscal
        '
        Me.ComboPlataformaFiscal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPlataformaFiscal.FormattingEnabled = True
        Me.ComboPlataformaFiscal.Location = New System.Drawing.Point(120, 107)
        Me.ComboPlataformaFiscal.Name = "ComboPlataformaFiscal"
        Me.ComboPlataformaFiscal.Size = New System.Drawing.Size(265, 23)
        Me.ComboPlataformaFiscal.TabIndex = 27
        '
        'lblPlataforma2
        '
        Me.lblPlataforma2.BackColor = System.Drawing.Color.Transparent
        Me.lblPlataforma2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlataforma2.Location = New System.Drawing.Point(8, 107)
        Me.lblPlataforma2.Name = "lblPlataforma2"
        Me.lblPlataforma2.Size = New System.Drawing.Size(111, 20)
        Me.lblPlataforma2.TabIndex = 26
        Me.lblPlataforma2.Text = "Plataforma Fiscal"
        Me.lblPlataforma2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboPresentadorRegimenIVA
        '
        Me.ComboPresentadorRegimenIVA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPresentadorRegimenIVA.FormattingEnabled = True
        Me.ComboPresentadorRegimenIVA.Location = New System.Drawing.Point(120, 80)
        Me.ComboPresentadorRegimenIVA.Name = "ComboPresentadorRegimenIVA"
        Me.ComboPresentadorRegimenIVA.Size = New System.Drawing.Size(748, 23)
        Me.ComboPresentadorRegimenIVA.TabIndex = 11
        '
        'lblRegimen
        '
        Me.lblRegimen.BackColor = System.Drawing.Color.Transparent
        Me.lblRegimen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegimen.Location = New System.Drawing.Point(8, 80)
        Me.lblRegimen.Name = "lblRegimen"
        Me.lblRegimen.Size = New System.Drawing.Size(101, 20)
        Me.lblRegimen.TabIndex = 10
        Me.lblRegimen.Text = "Régimen de IVA"
        Me.lblRegimen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPresentadorRazonSocial
        '
        Me.txtPresentadorRazonSocial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPresentadorRazonSocial.Location = New System.Drawing.Point(120, 55)
        Me.txtPresentadorRazonSocial.Name = "txtPresentadorRazonSocial"
        Me.txtPresentadorRazonSocial.Size = New System.Drawing.Size(287, 21)
        Me.txtPresentadorRazonSocial.TabIndex = 8
        '
        'lblRazonSocial
        '
        Me.lblRazonSocial.BackColor = System.Drawing.Color.Transparent
        Me.lblRazonSocial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRazonSocial.Location = New System.Drawing.Point(8, 55)
        Me.lblRazonSocial.Name = "lblRazonSocial"
        Me.lblRazonSocial.Size = New System.Drawing.Size(100, 20)
        Me.lblRazonSocial.TabIndex = 9
        Me.lblRazonSocial.Text = "Razón"
        Me.lblRazonSocial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPresentadorNIF
        '
        Me.txtPresentadorNIF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPresentadorNIF.Location = New System.Drawing.Point(120, 31)
        Me.txtPresentadorNIF.Name = "txtPresentadorNIF"
        Me.txtPresentadorNIF.Size = New System.Drawing.Size(98, 21)
        Me.txtPresentadorNIF.TabIndex = 6
        '
        'lblNIF
        '
        Me.lblNIF.BackColor = System.Drawing.Color.Transparent
        Me.lblNIF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNIF.Location = New System.Drawing.Point(8, 31)
        Me.lblNIF.Name = "lblNIF"
        Me.lblNIF.Size = New System.Drawing.Size(59, 20)
        Me.lblNIF.TabIndex = 7
        Me.lblNIF.Text = "NIF"
        Me.lblNIF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdSelectorID_Dispositivo
        '
        Me.cmdSelectorID_Dispositivo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSelectorID_Dispositivo.ForeColor = System.Drawing.Color.Olive
        Me.cmdSelectorID_Dispositivo.Location = New System.Drawing.Point(859, 55)
        Me.cmdSelectorID_Dispositivo.Name = "cmdSelectorID_Dispositivo"
        Me.cmdSelectorID_Dispositivo.Size = New System.Drawing.Size(67, 24)
        Me.cmdSelectorID_Dispositivo.TabIndex = 34
        Me.cmdSelectorID_Dispositivo.Text = "..."
        Me.cmdSelectorID_Dispositivo.UseVisualStyleBackColor = True
        '
        'lblDispositivo
        '
        Me.lblDispositivo.BackColor = System.Drawing.Color.DarkGreen
        Me.lblDispositivo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblDispositivo.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblDispositivo.Location = New System.Drawing.Point(180, 55)
        Me.lblDispositivo.Name = "lblDispositivo"
        Me.lblDispositivo.Size = New System.Drawing.Size(673, 24)
        Me.lblDispositivo.TabIndex = 33
        Me.lblDispositivo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDispositivo.UseVisualStyleBackColor = False
        '
        'lblCertificado
        '
        Me.lblCertificado.BackColor = System.Drawing.Color.DarkGreen
        Me.lblCertificado.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblCertificado.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblCertificado.Location = New System.Drawing.Point(24, 27)
        Me.lblCertificado.Name = "lblCertificado"
        Me.lblCertificado.Size = New System.Drawing.Size(829, 24)
        Me.lblCertificado.TabIndex = 22
        Me.lblCertificado.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCertificado.UseVisualStyleBackColor = False
        '
        'lblAviso
        '
        Me.lblAviso.AutoSize = True
        Me.lblAviso.BackColor = System.Drawing.Color.Transparent
        Me.lblAviso.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAviso.ForeColor = System.Drawing.Color.DarkRed
        Me.lblAviso.Location = New System.Drawing.Point(701, 664)
        Me.lblAviso.Name = "lblAviso"
        Me.lblAviso.Size = New System.Drawing.Size(276, 15)
        Me.lblAviso.TabIndex = 24
        Me.lblAviso.Text = "Recuerde distinguir entre productos y servicios"
        Me.lblAviso.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdCancelar
        '
        Me.cmdCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar.ForeColor = System.Drawing.Color.DarkRed
        Me.cmdCancelar.Location = New System.Drawing.Point(657, 697)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.Size = New System.Drawing.Size(155, 38)
        Me.cmdCancelar.TabIndex = 25
        Me.cmdCancelar.Text = "CANCELAR"
        Me.cmdCancelar.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.cmdSelectorID_Dispositivo)
        Me.GroupBox1.Controls.Add(Me.lblCertificadosPorTerminal)
        Me.GroupBox1.Controls.Add(Me.lblDispositivo)
        Me.GroupBox1.Controls.Add(Me.cmdSelectorCertificado)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lblCertificado)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 190)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1006, 88)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Certificado digitar para firma (Todos los terminales)"
        '
        'lblCertificadosPorTerminal
        '
        Me.lblCertificadosPorTerminal.BackColor = System.Drawing.Color.Transparent
        Me.lblCertificadosPorTerminal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCertificadosPorTerminal.Location = New System.Drawing.Point(23, 86)
        Me.lblCertificadosPorTerminal.Name = "lblCertificadosPorTerminal"
        Me.lblCertificadosPorTerminal.Size = New System.Drawing.Size(163, 20)
        Me.lblCertificadosPorTerminal.TabIndex = 32
        Me.lblCertificadosPorTerminal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdSelectorCertificado
        '
        Me.cmdSelectorCertificado.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSelectorCertificado.ForeColor = System.Drawing.Color.Olive
        Me.cmdSelectorCertificado.Location = New System.Drawing.Point(859, 27)
        Me.cmdSelectorCertificado.Name = "cmdSelectorCertificado"
        Me.cmdSelectorCertificado.Size = New System.Drawing.Size(67, 24)
        Me.cmdSelectorCertificado.TabIndex = 30
        Me.cmdSelectorCertificado.Text = "..."
        Me.cmdSelectorCertificado.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(163, 20)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Número Serie Dispositivo"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GridTerminales
        '
        Me.GridTerminales.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridTerminales.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridTerminales.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.GridTerminales.Location = New System.Drawing.Point(10, 22)
        Me.GridTerminales.Name = "GridTerminales"
        Me.GridTerminales.Size = New System.Drawing.Size(989, 223)
        Me.GridTerminales.TabIndex = 31
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.DataGridViewIVAS)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 571)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(643, 160)
        Me.GroupBox2.TabIndex = 27
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Exenciones IVA"
        '
        'DataGridViewIVAS
        '
        Me.DataGridViewIVAS.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewIVAS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewIVAS.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridViewIVAS.Location = New System.Drawing.Point(17, 23)
        Me.DataGridViewIVAS.Name = "DataGridViewIVAS"
        Me.DataGridViewIVAS.Size = New System.Drawing.Size(609, 127)
        Me.DataGridViewIVAS.TabIndex = 15
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.cmdTerminalDelete)
        Me.GroupBox3.Controls.Add(Me.cmdTerminalADD)
        Me.GroupBox3.Controls.Add(Me.GridTerminales)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 281)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1008, 285)
        Me.GroupBox3.TabIndex = 28
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Configuración por terminal online (opcional)"
        '
        'cmdTerminalDelete
        '
        Me.cmdTerminalDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdTerminalDelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminalDelete.ForeColor = System.Drawing.Color.DarkRed
        Me.cmdTerminalDelete.Location = New System.Drawing.Point(178, 249)
        Me.cmdTerminalDelete.Name = "cmdTerminalDelete"
        Me.cmdTerminalDelete.Size = New System.Drawing.Size(155, 28)
        Me.cmdTerminalDelete.TabIndex = 33
        Me.cmdTerminalDelete.Text = "Borrar Terminal"
        Me.cmdTerminalDelete.UseVisualStyleBackColor = True
        '
        'cmdTerminalADD
        '
        Me.cmdTerminalADD.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdTerminalADD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminalADD.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.cmdTerminalADD.Location = New System.Drawing.Point(14, 249)
        Me.cmdTerminalADD.Name = "cmdTerminalADD"
        Me.cmdTerminalADD.Size = New System.Drawing.Size(155, 28)
        Me.cmdTerminalADD.TabIndex = 32
        Me.cmdTerminalADD.Text = "Agregar Terminal"
        Me.cmdTerminalADD.UseVisualStyleBackColor = True
        '
        'FormConfiguracionControlFiscal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1022, 748)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.cmdCancelar)
        Me.Controls.Add(Me.lblAviso)
        Me.Controls.Add(Me.GroupBoxParticipanteFiscal)
        Me.Controls.Add(Me.Titulo)
        Me.Controls.Add(Me.cmdGrabar)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormConfiguracionControlFiscal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBoxParticipanteFiscal.ResumeLayout(False)
        Me.GroupBoxParticipanteFiscal.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.GridTerminales, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DataGridViewIVAS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdGrabar As Button
    Friend WithEvents Titulo As Label
    Friend WithEvents lblCertificado As Button
    Friend WithEvents GroupBoxParticipanteFiscal As GroupBox
    Friend WithEvents txtPresentadorNIF As TextBox
    Friend WithEvents lblNIF As Label
    Friend WithEvents txtPresentadorRazonSocial As TextBox
    Friend WithEvents lblRazonSocial As Label
    Friend WithEvents ComboPresentadorRegimenIVA As ComboBox
    Friend WithEvents lblRegimen As Label
    Friend WithEvents lblAviso As Label
    Friend WithEvents cmdCancelar As Button
    Friend WithEvents ComboPlataformaFiscal As ComboBox
    Friend WithEvents lblPlataforma2 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents DataGridViewIVAS As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents cmdSelectorCertificado As Button
    Friend WithEvents GridTerminales As DataGridView
    Friend WithEvents lblCertificadosPorTerminal As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents lblDispositivo As Button
    Friend WithEvents cmdSelectorID_Dispositivo As Button
    Friend WithEvents cmdTerminalDelete As Button
    Friend WithEvents cmdTerminalADD As Button
End Class
