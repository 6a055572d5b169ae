<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ElectronicLabelConfigForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfigEtiElectronicas()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Activar_Logs = New CapaUtil.TellaNoEditorCheck()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Password_Tienda = New CapaUtil.TellaNoEditorTexto()
        Me.Id_Aplicacion = New CapaUtil.TellaNoEditorTexto()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Codigo_Merchant = New CapaUtil.TellaNoEditorTexto()
        Me.Password_Plataforma = New CapaUtil.TellaNoEditorTexto()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Codigo_Tienda = New CapaUtil.TellaNoEditorTexto()
        Me.ConfigTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.TellaNoToolStrip1 = New CapaUtil.TellaNoToolStrip()
        Me.BorrarSalir = New System.Windows.Forms.ToolStripButton()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Password_Tienda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Id_Aplicacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Merchant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Password_Plataforma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Tienda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConfigTabControl.SuspendLayout()
        Me.TellaNoToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TellaNoToolStrip1)
        Me.PanelPpal.Controls.Add(Me.ConfigTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(900, 479)
        Me.PanelPpal.Controls.SetChildIndex(Me.ConfigTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TellaNoToolStrip1, 0)
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.Codigo)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(863, 363)
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(14, 3)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(100, 22)
        Me.Codigo.TabIndex = 83
        Me.Codigo.Value = Nothing
        Me.Codigo.Visible = False
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "ConfigEtielectronicas"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsConfigEtiElectronicas"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Activar_Logs)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Password_Tienda)
        Me.GroupBox1.Controls.Add(Me.Id_Aplicacion)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Codigo_Merchant)
        Me.GroupBox1.Controls.Add(Me.Password_Plataforma)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Codigo_Tienda)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 29)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(817, 304)
        Me.GroupBox1.TabIndex = 47
        Me.GroupBox1.TabStop = False
        '
        'Activar_Logs
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Activar_Logs.Appearance = Appearance6
        Me.Activar_Logs.BackColor = System.Drawing.Color.Transparent
        Me.Activar_Logs.BitAsociado = 0
        Me.Activar_Logs.BloquearEdicion = False
        Me.Activar_Logs.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Activar_Logs.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "Activar_Logs", True))
        Me.Activar_Logs.Location = New System.Drawing.Point(78, 212)
        Me.Activar_Logs.Name = "Activar_Logs"
        Me.Activar_Logs.Size = New System.Drawing.Size(168, 20)
        Me.Activar_Logs.TabIndex = 101
        Me.Activar_Logs.Text = "Activar Logs"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(75, 187)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 15)
        Me.Label1.TabIndex = 99
        Me.Label1.Text = "Contraseña Tienda"
        '
        'Password_Tienda
        '
        Me.Password_Tienda.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Password_Tienda", True))
        Me.Password_Tienda.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Password_Tienda.Location = New System.Drawing.Point(233, 184)
        Me.Password_Tienda.Name = "Password_Tienda"
        Me.Password_Tienda.Size = New System.Drawing.Size(508, 21)
        Me.Password_Tienda.TabIndex = 100
        '
        'Id_Aplicacion
        '
        Me.Id_Aplicacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Id_Aplicacion", True))
        Me.Id_Aplicacion.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Id_Aplicacion.Location = New System.Drawing.Point(233, 72)
        Me.Id_Aplicacion.Name = "Id_Aplicacion"
        Me.Id_Aplicacion.Size = New System.Drawing.Size(508, 21)
        Me.Id_Aplicacion.TabIndex = 92
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(75, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 15)
        Me.Label5.TabIndex = 91
        Me.Label5.Text = "Id Aplicación"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(75, 159)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(139, 15)
        Me.Label2.TabIndex = 96
        Me.Label2.Text = "Contraseña Plataforma"
        '
        'Codigo_Merchant
        '
        Me.Codigo_Merchant.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo_Merchant", True))
        Me.Codigo_Merchant.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Codigo_Merchant.Location = New System.Drawing.Point(233, 100)
        Me.Codigo_Merchant.Name = "Codigo_Merchant"
        Me.Codigo_Merchant.Size = New System.Drawing.Size(508, 21)
        Me.Codigo_Merchant.TabIndex = 94
        '
        'Password_Plataforma
        '
        Me.Password_Plataforma.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Password_Plataforma", True))
        Me.Password_Plataforma.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Password_Plataforma.Location = New System.Drawing.Point(233, 156)
        Me.Password_Plataforma.Name = "Password_Plataforma"
        Me.Password_Plataforma.Size = New System.Drawing.Size(508, 21)
        Me.Password_Plataforma.TabIndex = 98
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(75, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 15)
        Me.Label4.TabIndex = 93
        Me.Label4.Text = "Código Merchant"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(75, 131)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 15)
        Me.Label3.TabIndex = 95
        Me.Label3.Text = "Código Tienda"
        '
        'Codigo_Tienda
        '
        Me.Codigo_Tienda.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo_Tienda", True))
        Me.Codigo_Tienda.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Codigo_Tienda.Location = New System.Drawing.Point(233, 128)
        Me.Codigo_Tienda.Name = "Codigo_Tienda"
        Me.Codigo_Tienda.Size = New System.Drawing.Size(508, 21)
        Me.Codigo_Tienda.TabIndex = 97
        '
        'ConfigTabControl
        '
        Appearance15.BackColor = System.Drawing.Color.White
        Me.ConfigTabControl.ActiveTabAppearance = Appearance15
        Me.ConfigTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance10.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ConfigTabControl.Appearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance11.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance11.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance11.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ConfigTabControl.ClientAreaAppearance = Appearance11
        Me.ConfigTabControl.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.ConfigTabControl.Controls.Add(Me.UltraTabPageControl3)
        Me.ConfigTabControl.Location = New System.Drawing.Point(12, 54)
        Me.ConfigTabControl.Name = "UltraTabControl2"
        Me.ConfigTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.ConfigTabControl.Size = New System.Drawing.Size(867, 389)
        Me.ConfigTabControl.TabIndex = 37
        Appearance14.BackColor = System.Drawing.Color.White
        UltraTab5.ActiveAppearance = Appearance14
        UltraTab5.TabPage = Me.UltraTabPageControl3
        UltraTab5.Text = "Configuración"
        Me.ConfigTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab5})
        Me.ConfigTabControl.TabStop = False
        Me.ConfigTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(863, 363)
        '
        'TellaNoToolStrip1
        '
        Me.TellaNoToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TellaNoToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TellaNoToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TellaNoToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BorrarSalir})
        Me.TellaNoToolStrip1.Location = New System.Drawing.Point(0, 454)
        Me.TellaNoToolStrip1.Name = "TellaNoToolStrip1"
        Me.TellaNoToolStrip1.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.TellaNoToolStrip1.Size = New System.Drawing.Size(900, 25)
        Me.TellaNoToolStrip1.TabIndex = 39
        Me.TellaNoToolStrip1.Text = "TellaNoToolStrip1"
        '
        'BorrarSalir
        '
        Me.BorrarSalir.Image = Global.My.Resources.Resources.Image06
        Me.BorrarSalir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BorrarSalir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BorrarSalir.Name = "BorrarSalir"
        Me.BorrarSalir.Size = New System.Drawing.Size(172, 22)
        Me.BorrarSalir.Text = "Borrar Configuración y Salir"
        '
        'ElectronicLabelConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 479)
        Me.Name = "FormConfigEtiElectronicas"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Password_Tienda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Id_Aplicacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Merchant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Password_Plataforma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Tienda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConfigTabControl.ResumeLayout(False)
        Me.TellaNoToolStrip1.ResumeLayout(False)
        Me.TellaNoToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ConfigTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Activar_Logs As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Password_Tienda As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Id_Aplicacion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo_Merchant As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Password_Plataforma As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo_Tienda As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfigEtiElectronicas
    Friend WithEvents ConfigBindingSource As BindingSource
    Friend WithEvents TellaNoToolStrip1 As CapaUtil.TellaNoToolStrip
    Friend WithEvents BorrarSalir As ToolStripButton
    Friend WithEvents Label1 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
End Class
