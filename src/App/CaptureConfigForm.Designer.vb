<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CaptureConfigForm
 Inherits CapaUtil.zFormBase

 'Requerido por el Diseñador de Windows Forms
 Private components As System.ComponentModel.IContainer

 'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
 'Se puede modificar usando el Diseñador de Windows Forms.  
 'No lo modifique con el editor de código.
 <System.Diagnostics.DebuggerStepThrough()>
 Private Sub InitializeComponent()
  Me.components = New System.ComponentModel.Container()
  Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
  Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
  Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
  Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
  Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
  Me.CodigoTextBox = New System.Windows.Forms.TextBox()
  Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
  Me.DsCapturador = New CapaDatos_Comunicaciones.DsCapturador()
  Me.PortEditor = New CapaUtil.TellaNoEditorNumerico()
  Me.CodigoLabel = New System.Windows.Forms.Label()
  Me.DescripcionLabel = New System.Windows.Forms.Label()
  Me.DescriptionEditor = New CapaUtil.TellaNoEditorTexto()
  Me.IPLabel = New System.Windows.Forms.Label()
  Me.IpEditor = New CapaUtil.TellaNoEditorTexto()
  Me.PuertoLabel = New System.Windows.Forms.Label()
  Me.PasswordConexionesLabel = New System.Windows.Forms.Label()
  Me.PasswordEditor = New CapaUtil.TellaNoEditorTexto()
  Me.TabControl = New CapaUtil.TellaNoPestanya()
  Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
  Me.TellaNoToolStrip1 = New CapaUtil.TellaNoToolStrip()
  Me.DeleteButton = New System.Windows.Forms.ToolStripButton()
  Me.PanelPpal.SuspendLayout()
  Me.UltraTabPageControl1.SuspendLayout()
  CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.DsCapturador, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.PortEditor, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.DescriptionEditor, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.IpEditor, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.PasswordEditor, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
  Me.TabControl.SuspendLayout()
  Me.TellaNoToolStrip1.SuspendLayout()
  Me.SuspendLayout()
  '
  'PanelPpal
  '
  Me.PanelPpal.Controls.Add(Me.TellaNoToolStrip1)
  Me.PanelPpal.Controls.Add(Me.TabControl)
  Me.PanelPpal.Size = New System.Drawing.Size(664, 234)
  Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
  Me.PanelPpal.Controls.SetChildIndex(Me.TellaNoToolStrip1, 0)
  '
  'UltraTabPageControl1
  '
  Me.UltraTabPageControl1.Controls.Add(Me.CodigoTextBox)
  Me.UltraTabPageControl1.Controls.Add(Me.PortEditor)
  Me.UltraTabPageControl1.Controls.Add(Me.CodigoLabel)
  Me.UltraTabPageControl1.Controls.Add(Me.DescripcionLabel)
  Me.UltraTabPageControl1.Controls.Add(Me.DescriptionEditor)
  Me.UltraTabPageControl1.Controls.Add(Me.IPLabel)
  Me.UltraTabPageControl1.Controls.Add(Me.IpEditor)
  Me.UltraTabPageControl1.Controls.Add(Me.PuertoLabel)
  Me.UltraTabPageControl1.Controls.Add(Me.PasswordConexionesLabel)
  Me.UltraTabPageControl1.Controls.Add(Me.PasswordEditor)
  Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
  Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
  Me.UltraTabPageControl1.Size = New System.Drawing.Size(648, 129)
  '
  'CodigoTextBox
  '
  Me.CodigoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "Codigo", True))
  Me.CodigoTextBox.Location = New System.Drawing.Point(532, 91)
  Me.CodigoTextBox.Name = "CodigoTextBox"
  Me.CodigoTextBox.Size = New System.Drawing.Size(30, 21)
  Me.CodigoTextBox.TabIndex = 13
  Me.CodigoTextBox.Visible = False
  '
  'ConfigBindingSource
  '
  Me.ConfigBindingSource.DataMember = "Capturador_Configuracion"
  Me.ConfigBindingSource.DataSource = Me.DsCapturador
  '
  'DsCapturador
  '
  Me.DsCapturador.DataSetName = "DsCapturador"
  Me.DsCapturador.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
  '
  'PortEditor
  '
  Me.PortEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Puerto", True))
  Me.PortEditor.Location = New System.Drawing.Point(428, 54)
  Me.PortEditor.MaxValue = New Decimal(New Integer() {65535, 0, 0, 0})
  Me.PortEditor.MinValue = New Decimal(New Integer() {1025, 0, 0, 0})
  Me.PortEditor.Name = "PuertoTellaNoEditorNumerico"
  Me.PortEditor.Size = New System.Drawing.Size(92, 22)
  Me.PortEditor.TabIndex = 2
  Me.PortEditor.Value = Nothing
  '
  'CodigoLabel
  '
  Me.CodigoLabel.AutoSize = True
  Me.CodigoLabel.BackColor = System.Drawing.Color.Transparent
  Me.CodigoLabel.Location = New System.Drawing.Point(529, 73)
  Me.CodigoLabel.Name = "CodigoLabel"
  Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
  Me.CodigoLabel.TabIndex = 7
  Me.CodigoLabel.Text = "Código"
  Me.CodigoLabel.Visible = False
  '
  'DescripcionLabel
  '
  Me.DescripcionLabel.AutoSize = True
  Me.DescripcionLabel.BackColor = System.Drawing.Color.Transparent
  Me.DescripcionLabel.Location = New System.Drawing.Point(59, 24)
  Me.DescripcionLabel.Name = "DescripcionLabel"
  Me.DescripcionLabel.Size = New System.Drawing.Size(75, 15)
  Me.DescripcionLabel.TabIndex = 8
  Me.DescripcionLabel.Text = "Descripción"
  '
  'DescriptionEditor
  '
  Me.DescriptionEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Descripcion", True))
  Me.DescriptionEditor.Location = New System.Drawing.Point(207, 21)
  Me.DescriptionEditor.Name = "DescripcionTellaNoEditorTexto"
  Me.DescriptionEditor.Size = New System.Drawing.Size(313, 22)
  Me.DescriptionEditor.TabIndex = 0
  '
  'IPLabel
  '
  Me.IPLabel.AutoSize = True
  Me.IPLabel.BackColor = System.Drawing.Color.Transparent
  Me.IPLabel.Location = New System.Drawing.Point(59, 58)
  Me.IPLabel.Name = "IPLabel"
  Me.IPLabel.Size = New System.Drawing.Size(89, 15)
  Me.IPLabel.TabIndex = 9
  Me.IPLabel.Text = "Dirección ( IP )"
  '
  'IpEditor
  '
  Me.IpEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "IP", True))
  Me.IpEditor.Location = New System.Drawing.Point(207, 55)
  Me.IpEditor.Name = "IPCMtoEditorTexto"
  Me.IpEditor.Size = New System.Drawing.Size(161, 22)
  Me.IpEditor.TabIndex = 1
  '
  'PuertoLabel
  '
  Me.PuertoLabel.AutoSize = True
  Me.PuertoLabel.BackColor = System.Drawing.Color.Transparent
  Me.PuertoLabel.Location = New System.Drawing.Point(377, 58)
  Me.PuertoLabel.Name = "PuertoLabel"
  Me.PuertoLabel.Size = New System.Drawing.Size(45, 15)
  Me.PuertoLabel.TabIndex = 4
  Me.PuertoLabel.Text = "Puerto"
  '
  'PasswordConexionesLabel
  '
  Me.PasswordConexionesLabel.AutoSize = True
  Me.PasswordConexionesLabel.BackColor = System.Drawing.Color.Transparent
  Me.PasswordConexionesLabel.Location = New System.Drawing.Point(59, 94)
  Me.PasswordConexionesLabel.Name = "PasswordConexionesLabel"
  Me.PasswordConexionesLabel.Size = New System.Drawing.Size(65, 15)
  Me.PasswordConexionesLabel.TabIndex = 6
  Me.PasswordConexionesLabel.Text = "Password"
  '
  'PasswordEditor
  '
  Me.PasswordEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Password", True))
  Me.PasswordEditor.Location = New System.Drawing.Point(207, 91)
  Me.PasswordEditor.Name = "PasswordConexionesTellaNoEditorTexto"
  Me.PasswordEditor.Size = New System.Drawing.Size(313, 22)
  Me.PasswordEditor.TabIndex = 3
  '
  'TellaNoPestanya1
  '
  Appearance1.BackColor = System.Drawing.Color.White
  Me.TabControl.ActiveTabAppearance = Appearance1
  Me.TabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
  Me.TabControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
          Or System.Windows.Forms.AnchorStyles.Left) _
          Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
  Appearance2.BackColorAlpha = Infragistics.Win.Alpha.Opaque
  Appearance2.BorderAlpha = Infragistics.Win.Alpha.Opaque
  Appearance2.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
  Appearance2.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
  Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
  Me.TabControl.Appearance = Appearance2
  Appearance5.BackColor = System.Drawing.Color.White
  Appearance5.BackColorAlpha = Infragistics.Win.Alpha.Opaque
  Appearance5.BorderAlpha = Infragistics.Win.Alpha.Opaque
  Appearance5.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
  Appearance5.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
  Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
  Me.TabControl.ClientAreaAppearance = Appearance5
  Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
  Me.TabControl.Controls.Add(Me.UltraTabPageControl1)
  Me.TabControl.Location = New System.Drawing.Point(6, 45)
  Me.TabControl.Name = "TellaNoPestanya1"
  Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
  Me.TabControl.Size = New System.Drawing.Size(652, 155)
  Me.TabControl.TabIndex = 0
  UltraTab3.TabPage = Me.UltraTabPageControl1
  UltraTab3.Text = "Datos Generales"
  Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab3})
  Me.TabControl.TabStop = False
  Me.TabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
  '
  'UltraTabSharedControlsPage1
  '
  Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
  Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
  Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(648, 129)
  '
  'TellaNoToolStrip1
  '
  Me.TellaNoToolStrip1.BackColor = System.Drawing.Color.Transparent
  Me.TellaNoToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
  Me.TellaNoToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
  Me.TellaNoToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
  Me.TellaNoToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteButton})
  Me.TellaNoToolStrip1.Location = New System.Drawing.Point(0, 209)
  Me.TellaNoToolStrip1.Name = "TellaNoToolStrip1"
  Me.TellaNoToolStrip1.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
  Me.TellaNoToolStrip1.Size = New System.Drawing.Size(664, 25)
  Me.TellaNoToolStrip1.TabIndex = 30
  Me.TellaNoToolStrip1.Text = "TellaNoToolStrip1"
  '
  'ToolStripButtonEliminar
  '
  Me.DeleteButton.Image = My.Resources.Resources.Image52
  Me.DeleteButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
  Me.DeleteButton.ImageTransparentColor = System.Drawing.Color.Magenta
  Me.DeleteButton.Name = "ToolStripButtonEliminar"
  Me.DeleteButton.Size = New System.Drawing.Size(144, 22)
  Me.DeleteButton.Text = "Eliminar Configuración"
  '
  'CapturadorConfiguracion
  '
  Me.ClientSize = New System.Drawing.Size(664, 234)
  Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Name = "FormCapturadorConfiguracion"
  Me.Text = "Configuración Conexión Capturador"
  Me.PanelPpal.ResumeLayout(False)
  Me.PanelPpal.PerformLayout()
  Me.UltraTabPageControl1.ResumeLayout(False)
  Me.UltraTabPageControl1.PerformLayout()
  CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.DsCapturador, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.PortEditor, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.DescriptionEditor, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.IpEditor, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.PasswordEditor, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
  Me.TabControl.ResumeLayout(False)
  Me.TellaNoToolStrip1.ResumeLayout(False)
  Me.TellaNoToolStrip1.PerformLayout()
  Me.ResumeLayout(False)

 End Sub
 Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
 Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
 Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
 Friend WithEvents PortEditor As CapaUtil.TellaNoEditorNumerico
 Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
 Friend WithEvents CodigoLabel As System.Windows.Forms.Label
 Friend WithEvents DescripcionLabel As System.Windows.Forms.Label
 Friend WithEvents DescriptionEditor As CapaUtil.TellaNoEditorTexto
 Friend WithEvents IPLabel As System.Windows.Forms.Label
 Friend WithEvents IpEditor As CapaUtil.TellaNoEditorTexto
 Friend WithEvents PuertoLabel As System.Windows.Forms.Label
 Friend WithEvents PasswordConexionesLabel As System.Windows.Forms.Label
 Friend WithEvents PasswordEditor As CapaUtil.TellaNoEditorTexto
 Friend WithEvents DsCapturador As CapaDatos_Comunicaciones.DsCapturador
 Friend WithEvents CodigoTextBox As System.Windows.Forms.TextBox
 Friend WithEvents TellaNoToolStrip1 As CapaUtil.TellaNoToolStrip
 Friend WithEvents DeleteButton As System.Windows.Forms.ToolStripButton

End Class
