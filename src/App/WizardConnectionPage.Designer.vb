<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WizardConnectionPage
    Inherits System.Windows.Forms.UserControl

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RemoteAgentIpTextBox = New System.Windows.Forms.TextBox()
        Me.RemoteAgentLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.ItemsListBox = New System.Windows.Forms.ListBox()
        Me.LanAgentLabel = New System.Windows.Forms.Label()
        Me.LanAgentTextBox = New System.Windows.Forms.TextBox()
        Me.RemoteAgentPanel = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SendIntervalTextBox = New System.Windows.Forms.TextBox()
        Me.TokenLabel = New System.Windows.Forms.Label()
        Me.TokenTextBox = New System.Windows.Forms.TextBox()
        Me.PortPanel = New System.Windows.Forms.Panel()
        Me.PortLabel = New System.Windows.Forms.Label()
        Me.PortTextBox = New System.Windows.Forms.TextBox()
        Me.LanAgentPanel = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ReceiveIntervalLabel = New System.Windows.Forms.Label()
        Me.ReceiveIntervalTextBox = New System.Windows.Forms.TextBox()
        Me.HelpButton = New CapaRecursos.BotonNaranja()
        Me.RemoteAgentPanel.SuspendLayout()
        Me.PortPanel.SuspendLayout()
        Me.LanAgentPanel.SuspendLayout()
        Me.SuspendLayout()
        Me.RemoteAgentIpTextBox.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.RemoteAgentIpTextBox.Location = New System.Drawing.Point(177, 7)
        Me.RemoteAgentIpTextBox.MaxLength = 80
        Me.RemoteAgentIpTextBox.Name = "AgenteSincronizacionRemotoTextBox"
        Me.RemoteAgentIpTextBox.Size = New System.Drawing.Size(259, 26)
        Me.RemoteAgentIpTextBox.TabIndex = 0
        Me.RemoteAgentLabel.AutoSize = True
        Me.RemoteAgentLabel.Location = New System.Drawing.Point(4, 10)
        Me.RemoteAgentLabel.Name = "AgenteRemotolLabel"
        Me.RemoteAgentLabel.Size = New System.Drawing.Size(152, 18)
        Me.RemoteAgentLabel.TabIndex = 1
        Me.RemoteAgentLabel.Text = "IP del agente remoto"
        Me.TitleLabel.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(19, 9)
        Me.TitleLabel.Name = "LabelTitulo"
        Me.TitleLabel.Size = New System.Drawing.Size(626, 25)
        Me.TitleLabel.TabIndex = 2
        Me.TitleLabel.Text = "Titulo"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ItemsListBox.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.ItemsListBox.FormattingEnabled = True
        Me.ItemsListBox.ItemHeight = 18
        Me.ItemsListBox.Location = New System.Drawing.Point(22, 215)
        Me.ItemsListBox.Name = "ListBox1"
        Me.ItemsListBox.Size = New System.Drawing.Size(626, 238)
        Me.ItemsListBox.TabIndex = 3
        Me.LanAgentLabel.AutoSize = True
        Me.LanAgentLabel.Location = New System.Drawing.Point(4, 7)
        Me.LanAgentLabel.Name = "SincroAgenteLANLabel"
        Me.LanAgentLabel.Size = New System.Drawing.Size(352, 18)
        Me.LanAgentLabel.TabIndex = 5
        Me.LanAgentLabel.Text = "Nombre de máquina del agente de sincronización"
        Me.LanAgentTextBox.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.LanAgentTextBox.Location = New System.Drawing.Point(359, 4)
        Me.LanAgentTextBox.MaxLength = 60
        Me.LanAgentTextBox.Name = "AgenteSicronizacionLANTextBox"
        Me.LanAgentTextBox.Size = New System.Drawing.Size(264, 26)
        Me.LanAgentTextBox.TabIndex = 4
        Me.RemoteAgentPanel.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.RemoteAgentPanel.Controls.Add(Me.Label2)
        Me.RemoteAgentPanel.Controls.Add(Me.Label1)
        Me.RemoteAgentPanel.Controls.Add(Me.SendIntervalTextBox)
        Me.RemoteAgentPanel.Controls.Add(Me.TokenLabel)
        Me.RemoteAgentPanel.Controls.Add(Me.TokenTextBox)
        Me.RemoteAgentPanel.Controls.Add(Me.PortPanel)
        Me.RemoteAgentPanel.Controls.Add(Me.RemoteAgentLabel)
        Me.RemoteAgentPanel.Controls.Add(Me.RemoteAgentIpTextBox)
        Me.RemoteAgentPanel.Location = New System.Drawing.Point(22, 106)
        Me.RemoteAgentPanel.Name = "PanelAgenteSincronizacionRemoto"
        Me.RemoteAgentPanel.Size = New System.Drawing.Size(626, 105)
        Me.RemoteAgentPanel.TabIndex = 6
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(241, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 18)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "minutos"
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(129, 18)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Intervalo de Envío"
        Me.SendIntervalTextBox.Location = New System.Drawing.Point(177, 71)
        Me.SendIntervalTextBox.MaxLength = 3
        Me.SendIntervalTextBox.Name = "IntervaloEnvioTextBox"
        Me.SendIntervalTextBox.Size = New System.Drawing.Size(58, 26)
        Me.SendIntervalTextBox.TabIndex = 13
        Me.SendIntervalTextBox.Text = "0"
        Me.SendIntervalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TokenLabel.AutoSize = True
        Me.TokenLabel.Location = New System.Drawing.Point(4, 42)
        Me.TokenLabel.Name = "LabelTokenAcceso"
        Me.TokenLabel.Size = New System.Drawing.Size(126, 18)
        Me.TokenLabel.TabIndex = 10
        Me.TokenLabel.Text = "Token de acceso"
        Me.TokenTextBox.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.TokenTextBox.Location = New System.Drawing.Point(177, 39)
        Me.TokenTextBox.MaxLength = 30
        Me.TokenTextBox.Name = "TokenaccesoTextBox"
        Me.TokenTextBox.Size = New System.Drawing.Size(259, 26)
        Me.TokenTextBox.TabIndex = 9
        Me.PortPanel.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.PortPanel.Controls.Add(Me.PortLabel)
        Me.PortPanel.Controls.Add(Me.PortTextBox)
        Me.PortPanel.Location = New System.Drawing.Point(467, 5)
        Me.PortPanel.Name = "PanelPuerto"
        Me.PortPanel.Size = New System.Drawing.Size(156, 30)
        Me.PortPanel.TabIndex = 8
        Me.PortLabel.AutoSize = True
        Me.PortLabel.Location = New System.Drawing.Point(3, 5)
        Me.PortLabel.Name = "LabelPuerto"
        Me.PortLabel.Size = New System.Drawing.Size(54, 18)
        Me.PortLabel.TabIndex = 5
        Me.PortLabel.Text = "Puerto"
        Me.PortTextBox.Location = New System.Drawing.Point(79, 2)
        Me.PortTextBox.Name = "PuertoTextBox"
        Me.PortTextBox.Size = New System.Drawing.Size(65, 26)
        Me.PortTextBox.TabIndex = 4
        Me.PortTextBox.Text = "9022"
        Me.PortTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LanAgentPanel.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.LanAgentPanel.Controls.Add(Me.HelpButton)
        Me.LanAgentPanel.Controls.Add(Me.Label3)
        Me.LanAgentPanel.Controls.Add(Me.LanAgentLabel)
        Me.LanAgentPanel.Controls.Add(Me.LanAgentTextBox)
        Me.LanAgentPanel.Controls.Add(Me.ReceiveIntervalLabel)
        Me.LanAgentPanel.Controls.Add(Me.ReceiveIntervalTextBox)
        Me.LanAgentPanel.Location = New System.Drawing.Point(22, 34)
        Me.LanAgentPanel.Name = "PanelAgenteSincronizacionLAN"
        Me.LanAgentPanel.Size = New System.Drawing.Size(626, 67)
        Me.LanAgentPanel.TabIndex = 7
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(241, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 18)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "minutos"
        Me.ReceiveIntervalLabel.AutoSize = True
        Me.ReceiveIntervalLabel.Location = New System.Drawing.Point(4, 40)
        Me.ReceiveIntervalLabel.Name = "LabelIntervaloRecep"
        Me.ReceiveIntervalLabel.Size = New System.Drawing.Size(160, 18)
        Me.ReceiveIntervalLabel.TabIndex = 12
        Me.ReceiveIntervalLabel.Text = "Intervalo de recepción"
        Me.ReceiveIntervalTextBox.Location = New System.Drawing.Point(177, 38)
        Me.ReceiveIntervalTextBox.MaxLength = 3
        Me.ReceiveIntervalTextBox.Name = "IntervaloRecepcionTextBox"
        Me.ReceiveIntervalTextBox.Size = New System.Drawing.Size(58, 26)
        Me.ReceiveIntervalTextBox.TabIndex = 11
        Me.ReceiveIntervalTextBox.Text = "0"
        Me.ReceiveIntervalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HelpButton.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(501, 34)
        Me.HelpButton.Name = "BotonNaranjaAyuda"
        Me.HelpButton.Size = New System.Drawing.Size(122, 30)
        Me.HelpButton.TabIndex = 17
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.LanAgentPanel)
        Me.Controls.Add(Me.RemoteAgentPanel)
        Me.Controls.Add(Me.ItemsListBox)
        Me.Controls.Add(Me.TitleLabel)
        Me.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Name = "PaginaWizardConexion2"
        Me.Size = New System.Drawing.Size(681, 469)
        Me.RemoteAgentPanel.ResumeLayout(False)
        Me.RemoteAgentPanel.PerformLayout()
        Me.PortPanel.ResumeLayout(False)
        Me.PortPanel.PerformLayout()
        Me.LanAgentPanel.ResumeLayout(False)
        Me.LanAgentPanel.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents RemoteAgentIpTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RemoteAgentLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ItemsListBox As System.Windows.Forms.ListBox
    Friend WithEvents LanAgentLabel As System.Windows.Forms.Label
    Friend WithEvents LanAgentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RemoteAgentPanel As System.Windows.Forms.Panel
    Friend WithEvents LanAgentPanel As System.Windows.Forms.Panel
    Friend WithEvents PortPanel As System.Windows.Forms.Panel
    Friend WithEvents PortLabel As System.Windows.Forms.Label
    Friend WithEvents PortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TokenLabel As System.Windows.Forms.Label
    Friend WithEvents TokenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ReceiveIntervalLabel As System.Windows.Forms.Label
    Friend WithEvents ReceiveIntervalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SendIntervalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents HelpButton As CapaRecursos.BotonNaranja
End Class
