<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormMenuGeneral
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMenuGeneral))
		Me.MenuLateral = New System.Windows.Forms.MenuStrip()
		Me.ToolStripMenuMonitor = New System.Windows.Forms.ToolStripMenuItem()
		Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
		Me.MonitorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.SalidaDePlatosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.ImpresorasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.ImpXSalonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.DiseñoDeImpresiónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.DiseñoDeImpresiónDriverToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.ToolStripMenuBorrador = New System.Windows.Forms.ToolStripMenuItem()
		Me.AyudaToolStripMenuAyuda = New System.Windows.Forms.ToolStripMenuItem()
		Me.SalirToolStripMenuSalir = New System.Windows.Forms.ToolStripMenuItem()
		Me.PictureBoxBdp = New System.Windows.Forms.PictureBox()
		Me.lblTipoRed = New System.Windows.Forms.Label()
		Me.lblVersion = New System.Windows.Forms.Label()
		Me.lblCopyright = New System.Windows.Forms.Label()
		Me.lblGestionTpvFechaHotel = New System.Windows.Forms.Label()
		Me.PanelDegradadoTitulo = New CapaUtil.TellaNoPanelDegradado()
		Me.lblTitulo = New System.Windows.Forms.Label()
		Me.MenuLateral.SuspendLayout()
		CType(Me.PictureBoxBdp, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PanelDegradadoTitulo.SuspendLayout()
		Me.SuspendLayout()
		'
		'MenuLateral
		'
		Me.MenuLateral.BackColor = System.Drawing.Color.Transparent
		Me.MenuLateral.Dock = System.Windows.Forms.DockStyle.None
		Me.MenuLateral.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MenuLateral.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.MenuLateral.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuMonitor, Me.ToolStripMenuItem1, Me.ToolStripMenuBorrador, Me.AyudaToolStripMenuAyuda, Me.SalirToolStripMenuSalir})
		Me.MenuLateral.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
		Me.MenuLateral.Location = New System.Drawing.Point(7, 237)
		Me.MenuLateral.Name = "MenuLateral"
		Me.MenuLateral.ShowItemToolTips = True
		Me.MenuLateral.Size = New System.Drawing.Size(268, 381)
		Me.MenuLateral.TabIndex = 24
		'
		'ToolStripMenuMonitor
		'
		Me.ToolStripMenuMonitor.AutoToolTip = True
		Me.ToolStripMenuMonitor.Image = My.Resources.Resources.ico_menu_gral_tpv
		Me.ToolStripMenuMonitor.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.ToolStripMenuMonitor.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
		Me.ToolStripMenuMonitor.Margin = New System.Windows.Forms.Padding(0, 30, 0, 0)
		Me.ToolStripMenuMonitor.MergeIndex = 0
		Me.ToolStripMenuMonitor.Name = "ToolStripMenuMonitor"
		Me.ToolStripMenuMonitor.Size = New System.Drawing.Size(261, 44)
		Me.ToolStripMenuMonitor.Text = "Monitor de Cocina"
		Me.ToolStripMenuMonitor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'ToolStripMenuItem1
		'
		Me.ToolStripMenuItem1.AutoToolTip = True
		Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MonitorToolStripMenuItem, Me.SalidaDePlatosToolStripMenuItem})
		Me.ToolStripMenuItem1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ToolStripMenuItem1.Image = My.Resources.Resources.ico_menu_gral_config_tpv
		Me.ToolStripMenuItem1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.ToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
		Me.ToolStripMenuItem1.Margin = New System.Windows.Forms.Padding(0, 30, 0, 0)
		Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
		Me.ToolStripMenuItem1.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
		Me.ToolStripMenuItem1.Size = New System.Drawing.Size(261, 49)
		Me.ToolStripMenuItem1.Text = "Configuración"
		Me.ToolStripMenuItem1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'MonitorToolStripMenuItem
		'
		Me.MonitorToolStripMenuItem.AutoSize = False
		Me.MonitorToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
		Me.MonitorToolStripMenuItem.ForeColor = System.Drawing.Color.White
		Me.MonitorToolStripMenuItem.Image = CType(resources.GetObject("MonitorToolStripMenuItem.Image"), System.Drawing.Image)
		Me.MonitorToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.TopLeft
		Me.MonitorToolStripMenuItem.Name = "MonitorToolStripMenuItem"
		Me.MonitorToolStripMenuItem.Padding = New System.Windows.Forms.Padding(0)
		Me.MonitorToolStripMenuItem.Size = New System.Drawing.Size(355, 30)
		Me.MonitorToolStripMenuItem.Text = "Monitor"
		Me.MonitorToolStripMenuItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'SalidaDePlatosToolStripMenuItem
		'
		Me.SalidaDePlatosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImpresorasToolStripMenuItem, Me.ImpXSalonToolStripMenuItem, Me.DiseñoDeImpresiónToolStripMenuItem, Me.DiseñoDeImpresiónDriverToolStripMenuItem})
		Me.SalidaDePlatosToolStripMenuItem.ForeColor = System.Drawing.Color.White
		Me.SalidaDePlatosToolStripMenuItem.Image = My.Resources.Resources.botonet_sig_hor_16
		Me.SalidaDePlatosToolStripMenuItem.Name = "SalidaDePlatosToolStripMenuItem"
		Me.SalidaDePlatosToolStripMenuItem.Size = New System.Drawing.Size(227, 26)
		Me.SalidaDePlatosToolStripMenuItem.Text = "Salida de platos"
		'
		'ImpresorasToolStripMenuItem
		'
		Me.ImpresorasToolStripMenuItem.AutoSize = False
		Me.ImpresorasToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
		Me.ImpresorasToolStripMenuItem.ForeColor = System.Drawing.Color.White
		Me.ImpresorasToolStripMenuItem.Image = CType(resources.GetObject("ImpresorasToolStripMenuItem.Image"), System.Drawing.Image)
		Me.ImpresorasToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.TopLeft
		Me.ImpresorasToolStripMenuItem.Name = "ImpresorasToolStripMenuItem"
		Me.ImpresorasToolStripMenuItem.Padding = New System.Windows.Forms.Padding(0)
		Me.ImpresorasToolStripMenuItem.Size = New System.Drawing.Size(355, 30)
		Me.ImpresorasToolStripMenuItem.Text = "Impresoras"
		Me.ImpresorasToolStripMenuItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'ImpXSalonToolStripMenuItem
		'
		Me.ImpXSalonToolStripMenuItem.AutoSize = False
		Me.ImpXSalonToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
		Me.ImpXSalonToolStripMenuItem.ForeColor = System.Drawing.Color.White
		Me.ImpXSalonToolStripMenuItem.Image = CType(resources.GetObject("ImpXSalonToolStripMenuItem.Image"), System.Drawing.Image)
		Me.ImpXSalonToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.TopLeft
		Me.ImpXSalonToolStripMenuItem.Name = "ImpXSalonToolStripMenuItem"
		Me.ImpXSalonToolStripMenuItem.Padding = New System.Windows.Forms.Padding(0)
		Me.ImpXSalonToolStripMenuItem.Size = New System.Drawing.Size(355, 30)
		Me.ImpXSalonToolStripMenuItem.Text = "Impresoras Por Salones"
		Me.ImpXSalonToolStripMenuItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'DiseñoDeImpresiónToolStripMenuItem
		'
		Me.DiseñoDeImpresiónToolStripMenuItem.AutoSize = False
		Me.DiseñoDeImpresiónToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
		Me.DiseñoDeImpresiónToolStripMenuItem.ForeColor = System.Drawing.Color.White
		Me.DiseñoDeImpresiónToolStripMenuItem.Image = CType(resources.GetObject("DiseñoDeImpresiónToolStripMenuItem.Image"), System.Drawing.Image)
		Me.DiseñoDeImpresiónToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.TopLeft
		Me.DiseñoDeImpresiónToolStripMenuItem.Name = "DiseñoDeImpresiónToolStripMenuItem"
		Me.DiseñoDeImpresiónToolStripMenuItem.Padding = New System.Windows.Forms.Padding(0)
		Me.DiseñoDeImpresiónToolStripMenuItem.Size = New System.Drawing.Size(355, 30)
		Me.DiseñoDeImpresiónToolStripMenuItem.Text = "Diseño de Impresión Matricial"
		Me.DiseñoDeImpresiónToolStripMenuItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'DiseñoDeImpresiónDriverToolStripMenuItem
		'
		Me.DiseñoDeImpresiónDriverToolStripMenuItem.AutoSize = False
		Me.DiseñoDeImpresiónDriverToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
		Me.DiseñoDeImpresiónDriverToolStripMenuItem.ForeColor = System.Drawing.Color.White
		Me.DiseñoDeImpresiónDriverToolStripMenuItem.Image = CType(resources.GetObject("DiseñoDeImpresiónDriverToolStripMenuItem.Image"), System.Drawing.Image)
		Me.DiseñoDeImpresiónDriverToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.TopLeft
		Me.DiseñoDeImpresiónDriverToolStripMenuItem.Name = "DiseñoDeImpresiónDriverToolStripMenuItem"
		Me.DiseñoDeImpresiónDriverToolStripMenuItem.Padding = New System.Windows.Forms.Padding(0)
		Me.DiseñoDeImpresiónDriverToolStripMenuItem.Size = New System.Drawing.Size(355, 30)
		Me.DiseñoDeImpresiónDriverToolStripMenuItem.Text = "Diseño de Impresión Driver"
		Me.DiseñoDeImpresiónDriverToolStripMenuItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'ToolStripMenuBorrador
		'
		Me.ToolStripMenuBorrador.AutoToolTip = True
		Me.ToolStripMenuBorrador.Image = My.Resources.Resources.ico_menu_gral_caja
		Me.ToolStripMenuBorrador.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.ToolStripMenuBorrador.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
		Me.ToolStripMenuBorrador.Margin = New System.Windows.Forms.Padding(0, 30, 0, 0)
		Me.ToolStripMenuBorrador.Name = "ToolStripMenuBorrador"
		Me.ToolStripMenuBorrador.Size = New System.Drawing.Size(261, 44)
		Me.ToolStripMenuBorrador.Text = "Borrador de Ficheros"
		Me.ToolStripMenuBorrador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'AyudaToolStripMenuAyuda
		'
		Me.AyudaToolStripMenuAyuda.AutoToolTip = True
		Me.AyudaToolStripMenuAyuda.Image = My.Resources.Resources.ico_menu_gral_ayuda
		Me.AyudaToolStripMenuAyuda.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.AyudaToolStripMenuAyuda.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
		Me.AyudaToolStripMenuAyuda.Margin = New System.Windows.Forms.Padding(0, 30, 0, 0)
		Me.AyudaToolStripMenuAyuda.Name = "AyudaToolStripMenuAyuda"
		Me.AyudaToolStripMenuAyuda.Size = New System.Drawing.Size(261, 44)
		Me.AyudaToolStripMenuAyuda.Text = "Ayuda"
		Me.AyudaToolStripMenuAyuda.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'SalirToolStripMenuSalir
		'
		Me.SalirToolStripMenuSalir.AutoToolTip = True
		Me.SalirToolStripMenuSalir.Image = My.Resources.Resources.ico_menu_gral_salir
		Me.SalirToolStripMenuSalir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SalirToolStripMenuSalir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
		Me.SalirToolStripMenuSalir.Margin = New System.Windows.Forms.Padding(0, 30, 0, 0)
		Me.SalirToolStripMenuSalir.Name = "SalirToolStripMenuSalir"
		Me.SalirToolStripMenuSalir.Size = New System.Drawing.Size(261, 44)
		Me.SalirToolStripMenuSalir.Text = "Salir"
		Me.SalirToolStripMenuSalir.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBoxBdp
		'
		Me.PictureBoxBdp.BackColor = System.Drawing.Color.Transparent
		Me.PictureBoxBdp.Image = My.Resources.Resources.LogoMonitor
		Me.PictureBoxBdp.Location = New System.Drawing.Point(481, 246)
		Me.PictureBoxBdp.Name = "PictureBoxBdp"
		Me.PictureBoxBdp.Size = New System.Drawing.Size(280, 280)
		Me.PictureBoxBdp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.PictureBoxBdp.TabIndex = 25
		Me.PictureBoxBdp.TabStop = False
		'
		'lblTipoRed
		'
		Me.lblTipoRed.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblTipoRed.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
		Me.lblTipoRed.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTipoRed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.lblTipoRed.Location = New System.Drawing.Point(579, 704)
		Me.lblTipoRed.Name = "lblTipoRed"
		Me.lblTipoRed.Size = New System.Drawing.Size(280, 24)
		Me.lblTipoRed.TabIndex = 29
		Me.lblTipoRed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblVersion
		'
		Me.lblVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblVersion.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
		Me.lblVersion.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.lblVersion.Location = New System.Drawing.Point(860, 704)
		Me.lblVersion.Name = "lblVersion"
		Me.lblVersion.Size = New System.Drawing.Size(143, 24)
		Me.lblVersion.TabIndex = 26
		Me.lblVersion.Text = "Versión:"
		Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblCopyright
		'
		Me.lblCopyright.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblCopyright.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.lblCopyright.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCopyright.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
		Me.lblCopyright.Location = New System.Drawing.Point(860, 729)
		Me.lblCopyright.Name = "lblCopyright"
		Me.lblCopyright.Size = New System.Drawing.Size(143, 20)
		Me.lblCopyright.TabIndex = 28
		Me.lblCopyright.Text = "© LORNERO S.L."
		Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblGestionTpvFechaHotel
		'
		Me.lblGestionTpvFechaHotel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblGestionTpvFechaHotel.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.lblGestionTpvFechaHotel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGestionTpvFechaHotel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
		Me.lblGestionTpvFechaHotel.Location = New System.Drawing.Point(579, 729)
		Me.lblGestionTpvFechaHotel.Name = "lblGestionTpvFechaHotel"
		Me.lblGestionTpvFechaHotel.Size = New System.Drawing.Size(280, 20)
		Me.lblGestionTpvFechaHotel.TabIndex = 27
		Me.lblGestionTpvFechaHotel.Text = "Gestión Aplicada Monitor de Cocina"
		Me.lblGestionTpvFechaHotel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PanelDegradadoTitulo
		'
		Me.PanelDegradadoTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
		Me.PanelDegradadoTitulo.ColorBorde = System.Drawing.Color.Transparent
		Me.PanelDegradadoTitulo.ColorDegradado1 = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
		Me.PanelDegradadoTitulo.ColorDegradado2 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
		Me.PanelDegradadoTitulo.Controls.Add(Me.lblTitulo)
		Me.PanelDegradadoTitulo.ForeColor = System.Drawing.Color.White
		Me.PanelDegradadoTitulo.Location = New System.Drawing.Point(10, 14)
		Me.PanelDegradadoTitulo.Name = "PanelDegradadoTitulo"
		Me.PanelDegradadoTitulo.Size = New System.Drawing.Size(1004, 42)
		Me.PanelDegradadoTitulo.TabIndex = 48
		Me.PanelDegradadoTitulo.TamanyoBorde = 0
		'
		'lblTitulo
		'
		Me.lblTitulo.BackColor = System.Drawing.Color.Transparent
		Me.lblTitulo.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblTitulo.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold)
		Me.lblTitulo.ForeColor = System.Drawing.Color.White
		Me.lblTitulo.Location = New System.Drawing.Point(0, 0)
		Me.lblTitulo.Name = "lblTitulo"
		Me.lblTitulo.Size = New System.Drawing.Size(1004, 42)
		Me.lblTitulo.TabIndex = 35
		Me.lblTitulo.Text = "Bdp-Net Monitor de Cocina"
		Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'FormMenuGeneral
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 22.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackgroundImage = My.Resources.Resources.fondo_monitor
		Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.ClientSize = New System.Drawing.Size(1024, 768)
		Me.ControlBox = False
		Me.Controls.Add(Me.PanelDegradadoTitulo)
		Me.Controls.Add(Me.lblTipoRed)
		Me.Controls.Add(Me.lblVersion)
		Me.Controls.Add(Me.lblCopyright)
		Me.Controls.Add(Me.lblGestionTpvFechaHotel)
		Me.Controls.Add(Me.PictureBoxBdp)
		Me.Controls.Add(Me.MenuLateral)
		Me.DoubleBuffered = True
		Me.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.KeyPreview = True
		Me.MainMenuStrip = Me.MenuLateral
		Me.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
		Me.MaximumSize = New System.Drawing.Size(1024, 768)
		Me.MinimumSize = New System.Drawing.Size(1024, 768)
		Me.Name = "FormMenuGeneral"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Monitor de Cocina"
		Me.MenuLateral.ResumeLayout(False)
		Me.MenuLateral.PerformLayout()
		CType(Me.PictureBoxBdp, System.ComponentModel.ISupportInitialize).EndInit()
		Me.PanelDegradadoTitulo.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents MenuLateral As System.Windows.Forms.MenuStrip
	Friend WithEvents ToolStripMenuMonitor As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents AyudaToolStripMenuAyuda As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalirToolStripMenuSalir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MonitorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImpresorasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImpXSalonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents DiseñoDeImpresiónToolStripMenuItem As ToolStripMenuItem
	Friend WithEvents DiseñoDeImpresiónDriverToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents SalidaDePlatosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents PictureBoxBdp As PictureBox
	Friend WithEvents lblTipoRed As Label
	Friend WithEvents lblVersion As Label
	Friend WithEvents lblCopyright As Label
	Friend WithEvents lblGestionTpvFechaHotel As Label
	Friend WithEvents PanelDegradadoTitulo As CapaUtil.TellaNoPanelDegradado
	Friend WithEvents lblTitulo As Label
	Friend WithEvents ToolStripMenuBorrador As ToolStripMenuItem
End Class
