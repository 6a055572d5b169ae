<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDisenyo
    Inherits FormBaseVisual

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDisenyo))
		Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.TextoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.LineaHorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.LineaVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.RectanguloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ImagenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.CampoAsociadoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.CodigoDeBarrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ButtonHerramientas = New System.Windows.Forms.Button
		Me.OpenFileDialogImagen = New System.Windows.Forms.OpenFileDialog
		Me.ToolTipCampoAsociado = New System.Windows.Forms.ToolTip(Me.components)
		Me.ToolStrip1 = New CapaUtil.TellaNoToolStrip
		Me.FuenteToolStripButton = New System.Windows.Forms.ToolStripButton
		Me.FuenteToolStripLabel = New System.Windows.Forms.ToolStripButton
		Me.FontDialog1 = New System.Windows.Forms.FontDialog
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.ReglaVertical = New CapaUtil.Regla
		Me.PanelEdicion = New CapaUtil.PanelDisenyoImpresion
		Me.ReglaHorizontal = New CapaUtil.Regla
		Me.PanelPpal.SuspendLayout()
		Me.ContextMenuStrip1.SuspendLayout()
		Me.ToolStrip1.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.SuspendLayout()
		'
		'PanelPpal
		'
		Me.PanelPpal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
		Me.PanelPpal.Controls.Add(Me.ButtonHerramientas)
		Me.PanelPpal.Controls.Add(Me.ReglaHorizontal)
		Me.PanelPpal.Controls.Add(Me.Panel1)
		Me.PanelPpal.Controls.Add(Me.ToolStrip1)
		Me.PanelPpal.Size = New System.Drawing.Size(994, 726)
		'
		'ContextMenuStrip1
		'
		Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TextoToolStripMenuItem, Me.LineaHorizontalToolStripMenuItem, Me.LineaVerticalToolStripMenuItem, Me.RectanguloToolStripMenuItem, Me.ImagenToolStripMenuItem, Me.CampoAsociadoToolStripMenuItem, Me.CodigoDeBarrasToolStripMenuItem})
		Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
		Me.ContextMenuStrip1.Size = New System.Drawing.Size(166, 158)
		'
		'TextoToolStripMenuItem
		'
		Me.TextoToolStripMenuItem.Name = "TextoToolStripMenuItem"
		Me.TextoToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
		Me.TextoToolStripMenuItem.Text = "Texto"
		'
		'LineaHorizontalToolStripMenuItem
		'
		Me.LineaHorizontalToolStripMenuItem.Name = "LineaHorizontalToolStripMenuItem"
		Me.LineaHorizontalToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
		Me.LineaHorizontalToolStripMenuItem.Text = "Linea Horizontal"
		'
		'LineaVerticalToolStripMenuItem
		'
		Me.LineaVerticalToolStripMenuItem.Name = "LineaVerticalToolStripMenuItem"
		Me.LineaVerticalToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
		Me.LineaVerticalToolStripMenuItem.Text = "Linea Vertical"
		'
		'RectanguloToolStripMenuItem
		'
		Me.RectanguloToolStripMenuItem.Name = "RectanguloToolStripMenuItem"
		Me.RectanguloToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
		Me.RectanguloToolStripMenuItem.Text = "Rectangulo"
		'
		'ImagenToolStripMenuItem
		'
		Me.ImagenToolStripMenuItem.Name = "ImagenToolStripMenuItem"
		Me.ImagenToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
		Me.ImagenToolStripMenuItem.Text = "Imagen"
		'
		'CampoAsociadoToolStripMenuItem
		'
		Me.CampoAsociadoToolStripMenuItem.Name = "CampoAsociadoToolStripMenuItem"
		Me.CampoAsociadoToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
		Me.CampoAsociadoToolStripMenuItem.Text = "Campo Asociado"
		'
		'CodigoDeBarrasToolStripMenuItem
		'
		Me.CodigoDeBarrasToolStripMenuItem.Name = "CodigoDeBarrasToolStripMenuItem"
		Me.CodigoDeBarrasToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
		Me.CodigoDeBarrasToolStripMenuItem.Text = "Código de Barras"
		'
		'ButtonHerramientas
		'
		Me.ButtonHerramientas.Location = New System.Drawing.Point(2, 181)
		Me.ButtonHerramientas.Name = "ButtonHerramientas"
		Me.ButtonHerramientas.Size = New System.Drawing.Size(28, 28)
		Me.ButtonHerramientas.TabIndex = 8
		Me.ButtonHerramientas.UseVisualStyleBackColor = True
		'
		'OpenFileDialogImagen
		'
		Me.OpenFileDialogImagen.AddExtension = False
		Me.OpenFileDialogImagen.RestoreDirectory = True
		'
		'ToolStrip1
		'
		Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
		Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FuenteToolStripButton, Me.FuenteToolStripLabel})
		Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
		Me.ToolStrip1.Location = New System.Drawing.Point(0, 704)
		Me.ToolStrip1.Name = "ToolStrip1"
		Me.ToolStrip1.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.CabeceraMto
		Me.ToolStrip1.Size = New System.Drawing.Size(994, 22)
		Me.ToolStrip1.TabIndex = 9
		Me.ToolStrip1.Text = "ToolStrip1"
		'
		'FuenteToolStripButton
		'
		Me.FuenteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.FuenteToolStripButton.Image = CType(resources.GetObject("FuenteToolStripButton.Image"), System.Drawing.Image)
		Me.FuenteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.FuenteToolStripButton.Name = "FuenteToolStripButton"
		Me.FuenteToolStripButton.Size = New System.Drawing.Size(115, 19)
		Me.FuenteToolStripButton.Text = "Fuente por Defecto:"
		'
		'FuenteToolStripLabel
		'
		Me.FuenteToolStripLabel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.FuenteToolStripLabel.Image = CType(resources.GetObject("FuenteToolStripLabel.Image"), System.Drawing.Image)
		Me.FuenteToolStripLabel.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.FuenteToolStripLabel.Name = "FuenteToolStripLabel"
		Me.FuenteToolStripLabel.Size = New System.Drawing.Size(47, 19)
		Me.FuenteToolStripLabel.Text = "Fuente"
		'
		'FontDialog1
		'
		Me.FontDialog1.FontMustExist = True
		Me.FontDialog1.ShowEffects = False
		'
		'Panel1
		'
		Me.Panel1.AutoScroll = True
		Me.Panel1.Controls.Add(Me.ReglaVertical)
		Me.Panel1.Controls.Add(Me.PanelEdicion)
		Me.Panel1.Location = New System.Drawing.Point(0, 210)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
		Me.Panel1.Size = New System.Drawing.Size(991, 490)
		Me.Panel1.TabIndex = 10
		'
		'ReglaVertical
		'
		Me.ReglaVertical.BackColor = System.Drawing.Color.Yellow
		Me.ReglaVertical.ForeColor = System.Drawing.Color.Black
		Me.ReglaVertical.Location = New System.Drawing.Point(3, 0)
		Me.ReglaVertical.Name = "ReglaVertical"
		Me.ReglaVertical.Orientacion = CapaUtil.Regla.enumOrientacion.Vertical
		Me.ReglaVertical.Size = New System.Drawing.Size(28, 300)
		Me.ReglaVertical.TabIndex = 5
		'
		'PanelEdicion
		'
		Me.PanelEdicion.AllowDrop = True
		Me.PanelEdicion.BackColor = System.Drawing.Color.White
		Me.PanelEdicion.ContextMenuStrip = Me.ContextMenuStrip1
		Me.PanelEdicion.Location = New System.Drawing.Point(31, 0)
		Me.PanelEdicion.Name = "PanelEdicion"
		Me.PanelEdicion.Size = New System.Drawing.Size(827, 300)
		Me.PanelEdicion.TabIndex = 3
		'
		'ReglaHorizontal
		'
		Me.ReglaHorizontal.BackColor = System.Drawing.Color.Yellow
		Me.ReglaHorizontal.ForeColor = System.Drawing.Color.Black
		Me.ReglaHorizontal.Location = New System.Drawing.Point(30, 182)
		Me.ReglaHorizontal.Name = "ReglaHorizontal"
		Me.ReglaHorizontal.Orientacion = CapaUtil.Regla.enumOrientacion.Horizontal
		Me.ReglaHorizontal.Size = New System.Drawing.Size(827, 28)
		Me.ReglaHorizontal.TabIndex = 6
		'
		'FormDisenyo
		'
		Me.AllowDrop = True
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
		Me.CaptionBarHeight = 30
		Me.ClientSize = New System.Drawing.Size(994, 726)
		Me.MaximumSize = New System.Drawing.Size(1010, 768)
		Me.MinimumSize = New System.Drawing.Size(1000, 762)
		Me.Name = "FormDisenyo"
		Me.ShowInTaskbar = False
		Me.Text = "Diseño Impresión"
		Me.PanelPpal.ResumeLayout(False)
		Me.PanelPpal.PerformLayout()
		Me.ContextMenuStrip1.ResumeLayout(False)
		Me.ToolStrip1.ResumeLayout(False)
		Me.ToolStrip1.PerformLayout()
		Me.Panel1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
	Friend WithEvents LineaHorizontalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents RectanguloToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents TextoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ImagenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents PanelEdicion As CapaUtil.PanelDisenyoImpresion
	Friend WithEvents ReglaVertical As CapaUtil.Regla
	Friend WithEvents ReglaHorizontal As CapaUtil.Regla
	Friend WithEvents ButtonHerramientas As System.Windows.Forms.Button
	Friend WithEvents OpenFileDialogImagen As System.Windows.Forms.OpenFileDialog
	Friend WithEvents CampoAsociadoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolTipCampoAsociado As System.Windows.Forms.ToolTip
	Friend WithEvents CodigoDeBarrasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents LineaVerticalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStrip1 As CapaUtil.TellaNoToolStrip
	Friend WithEvents FuenteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents FuenteToolStripLabel As System.Windows.Forms.ToolStripButton
End Class
