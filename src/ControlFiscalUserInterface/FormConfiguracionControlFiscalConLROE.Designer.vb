<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConfiguracionControlFiscalConLROE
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
        Me.components = New System.ComponentModel.Container()
        Me.cmdGrabar = New System.Windows.Forms.Button()
        Me.Titulo = New System.Windows.Forms.Label()
        Me.GroupBoxParticipanteFiscal = New System.Windows.Forms.GroupBox()
        Me.ComboPresentadorRegimenIVA3 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboPresentadorRegimenIVA2 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtApellido2 = New System.Windows.Forms.TextBox()
        Me.LblApellido2 = New System.Windows.Forms.Label()
        Me.txtApellido1 = New System.Windows.Forms.TextBox()
        Me.lblApellido1 = New System.Windows.Forms.Label()
        Me.ComboTipoPresentador = New System.Windows.Forms.ComboBox()
        Me.ComboPresentadorRegimenIVA1 = New System.Windows.Forms.ComboBox()
        Me.lblRegimen = New System.Windows.Forms.Label()
        Me.txtPresentadorRazonSocial = New System.Windows.Forms.TextBox()
        Me.lblRazonSocial = New System.Windows.Forms.Label()
        Me.txtPresentadorNIF = New System.Windows.Forms.TextBox()
        Me.lblNIF = New System.Windows.Forms.Label()
        Me.ComboPlataformaFiscal = New System.Windows.Forms.ComboBox()
        Me.lblPlataforma2 = New System.Windows.Forms.Label()
        Me.txtSeriesAdicionales = New System.Windows.Forms.TextBox()
        Me.lblSeriesAdicionales = New System.Windows.Forms.Label()
        Me.txtEpigrafe = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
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
        Me.DataGridViewIVAS = New System.Windows.Forms.DataGridView()
        Me.cmdTerminalDelete = New System.Windows.Forms.Button()
        Me.cmdTerminalADD = New System.Windows.Forms.Button()
        Me.ComboEmpresasTerminal = New System.Windows.Forms.ComboBox()
        Me.btnEmpresaAgregar = New System.Windows.Forms.Button()
        Me.btnEmpresaBorrar = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.DateLROE_FechaInicial = New ControlFiscal.UserInterface.MyDateTimePicker()
        Me.txtLROE_FechaInicio = New System.Windows.Forms.Label()
        Me.ComboLROE_Modo = New System.Windows.Forms.ComboBox()
        Me.checkCriterioCobrosYPagos = New System.Windows.Forms.CheckBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.checkIngresoAComputarIRPFDiferenteBaseImpoIVA = New System.Windows.Forms.CheckBox()
        Me.GridEpigrafes = New System.Windows.Forms.DataGridView()
        Me.CodigoDeptDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EpigrafeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InfoConfiguracionEPIGRAFESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBoxParticipanteFiscal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GridTerminales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewIVAS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.GridEpigrafes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoConfiguracionEPIGRAFESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdGrabar
        '
        Me.cmdGrabar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdGrabar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrabar.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.cmdGrabar.Location = New System.Drawing.Point(836, 705)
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
        Me.Titulo.BackColor = System.Drawing.Color.Navy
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
        Me.GroupBoxParticipanteFiscal.Controls.Add(Me.ComboPresentadorRegimenIVA3)
        Me.GroupBoxParticipanteFiscal.Controls.Add(Me.Label8)
        Me.GroupBoxParticipanteFiscal.Controls.Add(Me.ComboPresentadorRegimenIVA2)
        Me.GroupBoxParticipanteFiscal.Controls.Add(Me.Label7)
        Me.GroupBoxParticipanteFiscal.Controls.Add(Me.txtApellido2)
        Me.GroupBoxParticipanteFiscal.Controls.Add(Me.LblApellido2)
        Me.GroupBoxParticipanteFiscal.Controls.Add(Me.txtApellido1)
        Me.GroupBoxParticipanteFiscal.Controls.Add(Me.lblApellido1)
        Me.GroupBoxParticipanteFiscal.Controls.Add(Me.ComboTipoPresentador)
        Me.GroupBoxParticipanteFiscal.Controls.Add(Me.ComboPresentadorRegimenIVA1)
        Me.GroupBoxParticipanteFiscal.Controls.Add(Me.lblRegimen)
        Me.GroupBoxParticipanteFiscal.Controls.Add(Me.txtPresentadorRazonSocial)
        Me.GroupBoxParticipanteFiscal.Controls.Add(Me.lblRazonSocial)
        Me.GroupBoxParticipanteFiscal.Controls.Add(Me.txtPresentadorNIF)
        Me.GroupBoxParticipanteFiscal.Controls.Add(Me.lblNIF)
        Me.GroupBoxParticipanteFiscal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxParticipanteFiscal.Location = New System.Drawing.Point(8, 81)
        Me.GroupBoxParticipanteFiscal.Name = "GroupBoxParticipanteFiscal"
        Me.GroupBoxParticipanteFiscal.Size = New System.Drawing.Size(499, 202)
        Me.GroupBoxParticipanteFiscal.TabIndex = 23
        Me.GroupBoxParticipanteFiscal.TabStop = False
        Me.GroupBoxParticipanteFiscal.Text = "Presentador Fiscal"
        '
        'ComboPresentadorRegimenIVA3
        '
        Me.ComboPresentadorRegimenIVA3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPresentadorRegimenIVA3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboPresentadorRegimenIVA3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPresentadorRegimenIVA3.FormattingEnabled = True
        Me.ComboPresentadorRegimenIVA3.Location = New System.Drawing.Point(120, 171)
        Me.ComboPresentadorRegimenIVA3.Name = "ComboPresentadorRegimenIVA3"
        Me.ComboPresentadorRegimenIVA3.Size = New System.Drawing.Size(370, 23)
        Me.ComboPresentadorRegimenIVA3.TabIndex = 35
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 171)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(107, 20)
        Me.Label8.TabIndex = 36
        Me.Label8.Text = "Régimen de IVA 3"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboPresentadorRegimenIVA2
        '
        Me.ComboPresentadorRegimenIVA2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPresentadorRegimenIVA2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboPresentadorRegimenIVA2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPresentadorRegimenIVA2.FormattingEnabled = True
        Me.ComboPresentadorRegimenIVA2.Location = New System.Drawing.Point(120, 146)
        Me.ComboPresentadorRegimenIVA2.Name = "ComboPresentadorRegimenIVA2"
        Me.ComboPresentadorRegimenIVA2.Size = New System.Drawing.Size(370, 23)
        Me.ComboPresentadorRegimenIVA2.TabIndex = 33
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 146)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(107, 20)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "Régimen de IVA 2"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtApellido2
        '
        Me.txtApellido2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtApellido2.Location = New System.Drawing.Point(120, 91)
        Me.txtApellido2.Name = "txtApellido2"
        Me.txtApellido2.Size = New System.Drawing.Size(287, 21)
        Me.txtApellido2.TabIndex = 4
        '
        'LblApellido2
        '
        Me.LblApellido2.BackColor = System.Drawing.Color.Transparent
        Me.LblApellido2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblApellido2.Location = New System.Drawing.Point(8, 91)
        Me.LblApellido2.Name = "LblApellido2"
        Me.LblApellido2.Size = New System.Drawing.Size(114, 20)
        Me.LblApellido2.TabIndex = 32
        Me.LblApellido2.Text = "Apellido 2"
        Me.LblApellido2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtApellido1
        '
        Me.txtApellido1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtApellido1.Location = New System.Drawing.Point(120, 68)
        Me.txtApellido1.Name = "txtApellido1"
        Me.txtApellido1.Size = New System.Drawing.Size(287, 21)
        Me.txtApellido1.TabIndex = 3
        '
        'lblApellido1
        '
        Me.lblApellido1.BackColor = System.Drawing.Color.Transparent
        Me.lblApellido1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApellido1.Location = New System.Drawing.Point(8, 68)
        Me.lblApellido1.Name = "lblApellido1"
        Me.lblApellido1.Size = New System.Drawing.Size(114, 20)
        Me.lblApellido1.TabIndex = 30
        Me.lblApellido1.Text = "Apellido 1"
        Me.lblApellido1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboTipoPresentador
        '
        Me.ComboTipoPresentador.BackColor = System.Drawing.SystemColors.Window
        Me.ComboTipoPresentador.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTipoPresentador.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboTipoPresentador.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboTipoPresentador.FormattingEnabled = True
        Me.ComboTipoPresentador.Location = New System.Drawing.Point(226, 20)
        Me.ComboTipoPresentador.Name = "ComboTipoPresentador"
        Me.ComboTipoPresentador.Size = New System.Drawing.Size(265, 23)
        Me.ComboTipoPresentador.TabIndex = 1
        '
        'ComboPresentadorRegimenIVA1
        '
        Me.ComboPresentadorRegimenIVA1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPresentadorRegimenIVA1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboPresentadorRegimenIVA1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPresentadorRegimenIVA1.FormattingEnabled = True
        Me.ComboPresentadorRegimenIVA1.Location = New System.Drawing.Point(120, 121)
        Me.ComboPresentadorRegimenIVA1.Name = "ComboPresentadorRegimenIVA1"
        Me.ComboPresentadorRegimenIVA1.Size = New System.Drawing.Size(370, 23)
        Me.ComboPresentadorRegimenIVA1.TabIndex = 5
        '
        'lblRegimen
        '
        Me.lblRegimen.BackColor = System.Drawing.Color.Transparent
        Me.lblRegimen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegimen.Location = New System.Drawing.Point(8, 121)
        Me.lblRegimen.Name = "lblRegimen"
        Me.lblRegimen.Size = New System.Drawing.Size(107, 20)
        Me.lblRegimen.TabIndex = 10
        Me.lblRegimen.Text = "Régimen de IVA 1"
        Me.lblRegimen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPresentadorRazonSocial
        '
        Me.txtPresentadorRazonSocial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPresentadorRazonSocial.Location = New System.Drawing.Point(120, 45)
        Me.txtPresentadorRazonSocial.Name = "txtPresentadorRazonSocial"
        Me.txtPresentadorRazonSocial.Size = New System.Drawing.Size(287, 21)
        Me.txtPresentadorRazonSocial.TabIndex = 2
        '
        'lblRazonSocial
        '
        Me.lblRazonSocial.BackColor = System.Drawing.Color.Transparent
        Me.lblRazonSocial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRazonSocial.Location = New System.Drawing.Point(8, 45)
        Me.lblRazonSocial.Name = "lblRazonSocial"
        Me.lblRazonSocial.Size = New System.Drawing.Size(114, 20)
        Me.lblRazonSocial.TabIndex = 9
        Me.lblRazonSocial.Text = "Razón / Nombre"
        Me.lblRazonSocial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPresentadorNIF
        '
        Me.txtPresentadorNIF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPresentadorNIF.Location = New System.Drawing.Point(120, 22)
        Me.txtPresentadorNIF.Name = "txtPresentadorNIF"
        Me.txtPresentadorNIF.Size = New System.Drawing.Size(98, 21)
        Me.txtPresentadorNIF.TabIndex = 0
        '
        'lblNIF
        '
        Me.lblNIF.BackColor = System.Drawing.Color.Transparent
        Me.lblNIF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNIF.Location = New System.Drawing.Point(8, 22)
        Me.lblNIF.Name = "lblNIF"
        Me.lblNIF.Size = New System.Drawing.Size(59, 20)
        Me.lblNIF.TabIndex = 7
        Me.lblNIF.Text = "NIF"
        Me.lblNIF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboPlataformaFiscal
        '
        Me.ComboPlataformaFiscal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPlataformaFiscal.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboPlataformaFiscal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPlataformaFiscal.FormattingEnabled = True
        Me.ComboPlataformaFiscal.Location = New System.Drawing.Point(121, 18)
        Me.ComboPlataformaFiscal.Name = "ComboPlataformaFiscal"
        Me.ComboPlataformaFiscal.Size = New System.Drawing.Size(265, 23)
        Me.ComboPlataformaFiscal.TabIndex = 5
        '
        'lblPlataforma2
        '
        Me.lblPlataforma2.BackColor = System.Drawing.Color.Transparent
        Me.lblPlataforma2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlataforma2.Location = New System.Drawing.Point(9, 18)
        Me.lblPlataforma2.Name = "lblPlataforma2"
        Me.lblPlataforma2.Size = New System.Drawing.Size(111, 20)
        Me.lblPlataforma2.TabIndex = 26
        Me.lblPlataforma2.Text = "Plataforma Fiscal"
        Me.lblPlataforma2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSeriesAdicionales
        '
        Me.txtSeriesAdicionales.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSeriesAdicionales.Location = New System.Drawing.Point(12, 32)
        Me.txtSeriesAdicionales.Name = "txtSeriesAdicionales"
        Me.txtSeriesAdicionales.Size = New System.Drawing.Size(463, 21)
        Me.txtSeriesAdicionales.TabIndex = 10
        '
        'lblSeriesAdicionales
        '
        Me.lblSeriesAdicionales.BackColor = System.Drawing.Color.Transparent
        Me.lblSeriesAdicionales.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeriesAdicionales.Location = New System.Drawing.Point(7, 11)
        Me.lblSeriesAdicionales.Name = "lblSeriesAdicionales"
        Me.lblSeriesAdicionales.Size = New System.Drawing.Size(322, 20)
        Me.lblSeriesAdicionales.TabIndex = 11
        Me.lblSeriesAdicionales.Text = "Series adicionales (separadas por comas)"
        Me.lblSeriesAdicionales.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEpigrafe
        '
        Me.txtEpigrafe.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEpigrafe.Location = New System.Drawing.Point(186, 60)
        Me.txtEpigrafe.Name = "txtEpigrafe"
        Me.txtEpigrafe.Size = New System.Drawing.Size(175, 21)
        Me.txtEpigrafe.TabIndex = 33
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(155, 20)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Epígrafe general"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdSelectorID_Dispositivo
        '
        Me.cmdSelectorID_Dispositivo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSelectorID_Dispositivo.ForeColor = System.Drawing.Color.Olive
        Me.cmdSelectorID_Dispositivo.Location = New System.Drawing.Point(859, 50)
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
        Me.lblDispositivo.Location = New System.Drawing.Point(180, 50)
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
        Me.lblCertificado.Location = New System.Drawing.Point(24, 24)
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
        Me.lblAviso.Location = New System.Drawing.Point(355, 716)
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
        Me.cmdCancelar.Location = New System.Drawing.Point(657, 705)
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
        Me.GroupBox1.Location = New System.Drawing.Point(7, 285)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1008, 82)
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
        Me.cmdSelectorCertificado.Location = New System.Drawing.Point(859, 24)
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
        Me.Label1.Location = New System.Drawing.Point(21, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(163, 20)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Número Serie Dispositivo"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GridTerminales
        '
        Me.GridTerminales.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridTerminales.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridTerminales.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.GridTerminales.Location = New System.Drawing.Point(5, 49)
        Me.GridTerminales.Name = "GridTerminales"
        Me.GridTerminales.Size = New System.Drawing.Size(989, 212)
        Me.GridTerminales.TabIndex = 31
        '
        'DataGridViewIVAS
        '
        Me.DataGridViewIVAS.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewIVAS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewIVAS.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridViewIVAS.Location = New System.Drawing.Point(206, 59)
        Me.DataGridViewIVAS.Name = "DataGridViewIVAS"
        Me.DataGridViewIVAS.Size = New System.Drawing.Size(609, 208)
        Me.DataGridViewIVAS.TabIndex = 15
        '
        'cmdTerminalDelete
        '
        Me.cmdTerminalDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdTerminalDelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminalDelete.ForeColor = System.Drawing.Color.DarkRed
        Me.cmdTerminalDelete.Location = New System.Drawing.Point(172, 267)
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
        Me.cmdTerminalADD.Location = New System.Drawing.Point(8, 267)
        Me.cmdTerminalADD.Name = "cmdTerminalADD"
        Me.cmdTerminalADD.Size = New System.Drawing.Size(155, 28)
        Me.cmdTerminalADD.TabIndex = 32
        Me.cmdTerminalADD.Text = "Agregar Terminal"
        Me.cmdTerminalADD.UseVisualStyleBackColor = True
        '
        'ComboEmpresasTerminal
        '
        Me.ComboEmpresasTerminal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboEmpresasTerminal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboEmpresasTerminal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboEmpresasTerminal.ForeColor = System.Drawing.Color.DarkGreen
        Me.ComboEmpresasTerminal.FormattingEnabled = True
        Me.ComboEmpresasTerminal.Location = New System.Drawing.Point(14, 46)
        Me.ComboEmpresasTerminal.Name = "ComboEmpresasTerminal"
        Me.ComboEmpresasTerminal.Size = New System.Drawing.Size(506, 27)
        Me.ComboEmpresasTerminal.TabIndex = 29
        '
        'btnEmpresaAgregar
        '
        Me.btnEmpresaAgregar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnEmpresaAgregar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEmpresaAgregar.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.btnEmpresaAgregar.Location = New System.Drawing.Point(532, 45)
        Me.btnEmpresaAgregar.Name = "btnEmpresaAgregar"
        Me.btnEmpresaAgregar.Size = New System.Drawing.Size(155, 28)
        Me.btnEmpresaAgregar.TabIndex = 33
        Me.btnEmpresaAgregar.Text = "Agregar empresa"
        Me.btnEmpresaAgregar.UseVisualStyleBackColor = True
        '
        'btnEmpresaBorrar
        '
        Me.btnEmpresaBorrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnEmpresaBorrar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEmpresaBorrar.ForeColor = System.Drawing.Color.DarkRed
        Me.btnEmpresaBorrar.Location = New System.Drawing.Point(694, 45)
        Me.btnEmpresaBorrar.Name = "btnEmpresaBorrar"
        Me.btnEmpresaBorrar.Size = New System.Drawing.Size(155, 28)
        Me.btnEmpresaBorrar.TabIndex = 34
        Me.btnEmpresaBorrar.Text = "Borrar empresa"
        Me.btnEmpresaBorrar.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.DateLROE_FechaInicial)
        Me.GroupBox4.Controls.Add(Me.txtLROE_FechaInicio)
        Me.GroupBox4.Controls.Add(Me.ComboLROE_Modo)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(513, 144)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(494, 62)
        Me.GroupBox4.TabIndex = 33
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "LROE"
        '
        'DateLROE_FechaInicial
        '
        Me.DateLROE_FechaInicial.BackDisabledColor = System.Drawing.SystemColors.Control
        Me.DateLROE_FechaInicial.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateLROE_FechaInicial.Image = Nothing
        Me.DateLROE_FechaInicial.Location = New System.Drawing.Point(368, 23)
        Me.DateLROE_FechaInicial.Name = "DateLROE_FechaInicial"
        Me.DateLROE_FechaInicial.Size = New System.Drawing.Size(103, 21)
        Me.DateLROE_FechaInicial.TabIndex = 2
        Me.DateLROE_FechaInicial.TextColor = System.Drawing.Color.Black
        '
        'txtLROE_FechaInicio
        '
        Me.txtLROE_FechaInicio.BackColor = System.Drawing.Color.Transparent
        Me.txtLROE_FechaInicio.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLROE_FechaInicio.Location = New System.Drawing.Point(289, 23)
        Me.txtLROE_FechaInicio.Name = "txtLROE_FechaInicio"
        Me.txtLROE_FechaInicio.Size = New System.Drawing.Size(81, 20)
        Me.txtLROE_FechaInicio.TabIndex = 31
        Me.txtLROE_FechaInicio.Text = "Fecha Inicio"
        Me.txtLROE_FechaInicio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboLROE_Modo
        '
        Me.ComboLROE_Modo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboLROE_Modo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboLROE_Modo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboLROE_Modo.FormattingEnabled = True
        Me.ComboLROE_Modo.Location = New System.Drawing.Point(7, 22)
        Me.ComboLROE_Modo.Name = "ComboLROE_Modo"
        Me.ComboLROE_Modo.Size = New System.Drawing.Size(265, 23)
        Me.ComboLROE_Modo.TabIndex = 1
        '
        'checkCriterioCobrosYPagos
        '
        Me.checkCriterioCobrosYPagos.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.checkCriterioCobrosYPagos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkCriterioCobrosYPagos.Location = New System.Drawing.Point(14, 90)
        Me.checkCriterioCobrosYPagos.Name = "checkCriterioCobrosYPagos"
        Me.checkCriterioCobrosYPagos.Size = New System.Drawing.Size(186, 20)
        Me.checkCriterioCobrosYPagos.TabIndex = 36
        Me.checkCriterioCobrosYPagos.Text = "Criterio de cobros y pagos"
        Me.checkCriterioCobrosYPagos.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(5, 370)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1014, 331)
        Me.TabControl1.TabIndex = 37
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.checkIngresoAComputarIRPFDiferenteBaseImpoIVA)
        Me.TabPage1.Controls.Add(Me.GridEpigrafes)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.checkCriterioCobrosYPagos)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.txtEpigrafe)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1006, 305)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Modelo 140 de Bizkaia"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'checkIngresoAComputarIRPFDiferenteBaseImpoIVA
        '
        Me.checkIngresoAComputarIRPFDiferenteBaseImpoIVA.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.checkIngresoAComputarIRPFDiferenteBaseImpoIVA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkIngresoAComputarIRPFDiferenteBaseImpoIVA.Location = New System.Drawing.Point(14, 123)
        Me.checkIngresoAComputarIRPFDiferenteBaseImpoIVA.Name = "checkIngresoAComputarIRPFDiferenteBaseImpoIVA"
        Me.checkIngresoAComputarIRPFDiferenteBaseImpoIVA.Size = New System.Drawing.Size(186, 35)
        Me.checkIngresoAComputarIRPFDiferenteBaseImpoIVA.TabIndex = 41
        Me.checkIngresoAComputarIRPFDiferenteBaseImpoIVA.Text = "Importe ingreso IRPF diferente a base imponible IVA"
        Me.checkIngresoAComputarIRPFDiferenteBaseImpoIVA.UseVisualStyleBackColor = True
        '
        'GridEpigrafes
        '
        Me.GridEpigrafes.AutoGenerateColumns = False
        Me.GridEpigrafes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridEpigrafes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodigoDeptDataGridViewTextBoxColumn, Me.EpigrafeDataGridViewTextBoxColumn})
        Me.GridEpigrafes.DataSource = Me.InfoConfiguracionEPIGRAFESBindingSource
        Me.GridEpigrafes.Location = New System.Drawing.Point(561, 68)
        Me.GridEpigrafes.Name = "GridEpigrafes"
        Me.GridEpigrafes.Size = New System.Drawing.Size(412, 209)
        Me.GridEpigrafes.TabIndex = 40
        '
        'CodigoDeptDataGridViewTextBoxColumn
        '
        Me.CodigoDeptDataGridViewTextBoxColumn.DataPropertyName = "CodigoDept"
        Me.CodigoDeptDataGridViewTextBoxColumn.HeaderText = "Código Dto."
        Me.CodigoDeptDataGridViewTextBoxColumn.Name = "CodigoDeptDataGridViewTextBoxColumn"
        '
        'EpigrafeDataGridViewTextBoxColumn
        '
        Me.EpigrafeDataGridViewTextBoxColumn.DataPropertyName = "Epigrafe"
        Me.EpigrafeDataGridViewTextBoxColumn.HeaderText = "Epígrafe"
        Me.EpigrafeDataGridViewTextBoxColumn.Name = "EpigrafeDataGridViewTextBoxColumn"
        Me.EpigrafeDataGridViewTextBoxColumn.Width = 200
        '
        'InfoConfiguracionEPIGRAFESBindingSource
        '
        Me.InfoConfiguracionEPIGRAFESBindingSource.DataSource = GetType(ControlFiscal.InfoConfiguracionEPIGRAFES)
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(556, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(290, 20)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "Epígrafes especiales por departamento"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.SteelBlue
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Location = New System.Drawing.Point(3, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(1000, 30)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Configuración del Modelo 140 de Bizkaia (personas físicas)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.cmdTerminalDelete)
        Me.TabPage2.Controls.Add(Me.GridTerminales)
        Me.TabPage2.Controls.Add(Me.cmdTerminalADD)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1006, 305)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Configuración por terminal online (opcional)"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.SteelBlue
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Location = New System.Drawing.Point(3, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(1000, 30)
        Me.Label4.TabIndex = 38
        Me.Label4.Text = "Certificados de dispositivo para terminales online (opcional)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.DataGridViewIVAS)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1006, 305)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Modos de IVA"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.SteelBlue
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Location = New System.Drawing.Point(3, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(1000, 30)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "Modos de IVA"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtSeriesAdicionales)
        Me.GroupBox2.Controls.Add(Me.lblSeriesAdicionales)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(513, 221)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(494, 62)
        Me.GroupBox2.TabIndex = 34
        Me.GroupBox2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.lblPlataforma2)
        Me.GroupBox3.Controls.Add(Me.ComboPlataformaFiscal)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(513, 81)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(494, 52)
        Me.GroupBox3.TabIndex = 35
        Me.GroupBox3.TabStop = False
        '
        'FormConfiguracionControlFiscalConLROE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1022, 748)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBoxParticipanteFiscal)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnEmpresaBorrar)
        Me.Controls.Add(Me.btnEmpresaAgregar)
        Me.Controls.Add(Me.ComboEmpresasTerminal)
        Me.Controls.Add(Me.cmdCancelar)
        Me.Controls.Add(Me.lblAviso)
        Me.Controls.Add(Me.Titulo)
        Me.Controls.Add(Me.cmdGrabar)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormConfiguracionControlFiscalConLROE"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBoxParticipanteFiscal.ResumeLayout(False)
        Me.GroupBoxParticipanteFiscal.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.GridTerminales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewIVAS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.GridEpigrafes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoConfiguracionEPIGRAFESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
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
    Friend WithEvents ComboPresentadorRegimenIVA1 As ComboBox
    Friend WithEvents lblRegimen As Label
    Friend WithEvents lblAviso As Label
    Friend WithEvents cmdCancelar As Button
    Friend WithEvents ComboPlataformaFiscal As ComboBox
    Friend WithEvents lblPlataforma2 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents DataGridViewIVAS As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents cmdSelectorCertificado As Button
    Friend WithEvents GridTerminales As DataGridView
    Friend WithEvents lblCertificadosPorTerminal As Label
    Friend WithEvents lblDispositivo As Button
    Friend WithEvents cmdSelectorID_Dispositivo As Button
    Friend WithEvents cmdTerminalDelete As Button
    Friend WithEvents cmdTerminalADD As Button
    Friend WithEvents ComboEmpresasTerminal As ComboBox
    Friend WithEvents btnEmpresaAgregar As Button
    Friend WithEvents btnEmpresaBorrar As Button
    Friend WithEvents ComboTipoPresentador As ComboBox
    Friend WithEvents txtApellido2 As TextBox
    Friend WithEvents LblApellido2 As Label
    Friend WithEvents txtApellido1 As TextBox
    Friend WithEvents lblApellido1 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents ComboLROE_Modo As ComboBox
    Friend WithEvents txtLROE_FechaInicio As Label
    Friend WithEvents DateLROE_FechaInicial As MyDateTimePicker
    Friend WithEvents txtEpigrafe As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtSeriesAdicionales As TextBox
    Friend WithEvents lblSeriesAdicionales As Label
    Friend WithEvents checkCriterioCobrosYPagos As CheckBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents Label3 As Label
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Label4 As Label
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents GridEpigrafes As DataGridView
    Friend WithEvents InfoConfiguracionEPIGRAFESBindingSource As BindingSource
    Friend WithEvents CodigoDeptDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents EpigrafeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents checkIngresoAComputarIRPFDiferenteBaseImpoIVA As CheckBox
    Friend WithEvents ComboPresentadorRegimenIVA3 As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents ComboPresentadorRegimenIVA2 As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents GroupBox3 As GroupBox
End Class
