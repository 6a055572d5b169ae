<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserFingerprintForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblNivel = New System.Windows.Forms.Label()
        Me.Nivel = New CapaUtil.TellaNoEditorNumerico()
        Me.UserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FingerprintDataSet = New CapaDatos.DsUsuariosHuella()
        Me.LblNombre = New System.Windows.Forms.Label()
        Me.Nombre = New CapaUtil.TellaNoEditorTexto()
        Me.LblNum_Persona = New System.Windows.Forms.Label()
        Me.Num_Persona = New CapaUtil.TellaNoEditorNumerico()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.ActionToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.SaveFingerprintButton = New System.Windows.Forms.ToolStripButton()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Nivel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FingerprintDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Persona, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.ActionToolStrip.SuspendLayout()
        Me.SuspendLayout()
        Me.PanelPpal.Controls.Add(Me.ActionToolStrip)
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(733, 350)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ActionToolStrip, 0)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(685, 237)
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.LblNivel)
        Me.GroupBox1.Controls.Add(Me.Nivel)
        Me.GroupBox1.Controls.Add(Me.LblNombre)
        Me.GroupBox1.Controls.Add(Me.Nombre)
        Me.GroupBox1.Controls.Add(Me.LblNum_Persona)
        Me.GroupBox1.Controls.Add(Me.Num_Persona)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 37)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(647, 167)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.CodigoBuscar.CausesValidation = False
        Me.CodigoBuscar.Cfg01_ControlEnlace = Nothing
        Me.CodigoBuscar.Cfg02_TablaSQL = Nothing
        Me.CodigoBuscar.Cfg03_ColumnasSQL = "*"
        Me.CodigoBuscar.Cfg04_WhereSQL = ""
        Me.CodigoBuscar.Cfg05_OrderBySQL = ""
        Me.CodigoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.CodigoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBuscar.Location = New System.Drawing.Point(244, 39)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 21)
        Me.CodigoBuscar.TabIndex = 80
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        Me.LblNivel.AutoSize = True
        Me.LblNivel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNivel.Location = New System.Drawing.Point(32, 109)
        Me.LblNivel.Name = "LblNivel"
        Me.LblNivel.Size = New System.Drawing.Size(126, 15)
        Me.LblNivel.TabIndex = 4
        Me.LblNivel.Text = "Nivel de Acceso (1-6)"
        Me.Nivel.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UserBindingSource, "Nivel", True))
        Me.Nivel.Location = New System.Drawing.Point(184, 106)
        Me.Nivel.Name = "Nivel"
        Me.Nivel.Size = New System.Drawing.Size(54, 22)
        Me.Nivel.TabIndex = 5
        Me.Nivel.Value = Nothing
        Me.UserBindingSource.DataMember = "Usuarios_Huella"
        Me.UserBindingSource.DataSource = Me.FingerprintDataSet
        Me.FingerprintDataSet.DataSetName = "DsUsuariosHuella"
        Me.FingerprintDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.LblNombre.AutoSize = True
        Me.LblNombre.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombre.Location = New System.Drawing.Point(32, 74)
        Me.LblNombre.Name = "LblNombre"
        Me.LblNombre.Size = New System.Drawing.Size(52, 15)
        Me.LblNombre.TabIndex = 2
        Me.LblNombre.Text = "Nombre"
        Me.Nombre.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UserBindingSource, "Nombre", True))
        Me.Nombre.Location = New System.Drawing.Point(184, 72)
        Me.Nombre.Name = "Nombre"
        Me.Nombre.Size = New System.Drawing.Size(427, 22)
        Me.Nombre.TabIndex = 3
        Me.LblNum_Persona.AutoSize = True
        Me.LblNum_Persona.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNum_Persona.Location = New System.Drawing.Point(32, 42)
        Me.LblNum_Persona.Name = "LblNum_Persona"
        Me.LblNum_Persona.Size = New System.Drawing.Size(103, 15)
        Me.LblNum_Persona.TabIndex = 0
        Me.LblNum_Persona.Text = "Número Persona"
        Me.Num_Persona.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UserBindingSource, "Num_Persona", True))
        Me.Num_Persona.Location = New System.Drawing.Point(184, 39)
        Me.Num_Persona.Name = "Num_Persona"
        Me.Num_Persona.Size = New System.Drawing.Size(54, 22)
        Me.Num_Persona.TabIndex = 1
        Me.Num_Persona.Value = Nothing
        Appearance1.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance1
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance2.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance3
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(22, 53)
        Me.MainTabControl.Name = "TellaNoPestanya1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(689, 263)
        Me.MainTabControl.TabIndex = 30
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(685, 237)
        Me.ActionToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.ActionToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ActionToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ActionToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ActionToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveFingerprintButton})
        Me.ActionToolStrip.Location = New System.Drawing.Point(0, 325)
        Me.ActionToolStrip.Name = "ToolStrip1"
        Me.ActionToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.Azul
        Me.ActionToolStrip.Size = New System.Drawing.Size(733, 25)
        Me.ActionToolStrip.TabIndex = 31
        Me.ActionToolStrip.Text = "ToolStrip1"
        Me.SaveFingerprintButton.Image = My.Resources.Image45
        Me.SaveFingerprintButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SaveFingerprintButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveFingerprintButton.Name = "GrabarHuella"
        Me.SaveFingerprintButton.Size = New System.Drawing.Size(136, 22)
        Me.SaveFingerprintButton.Text = "Grabar Huella Digital"
        Me.ClientSize = New System.Drawing.Size(733, 350)
        Me.Name = "FormUsuariosHuella"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Nivel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FingerprintDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Persona, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ActionToolStrip.ResumeLayout(False)
        Me.ActionToolStrip.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Nivel As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents UserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FingerprintDataSet As CapaDatos.DsUsuariosHuella
    Friend WithEvents Nombre As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Num_Persona As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ActionToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents SaveFingerprintButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents LblNivel As System.Windows.Forms.Label
    Friend WithEvents LblNombre As System.Windows.Forms.Label
    Friend WithEvents LblNum_Persona As System.Windows.Forms.Label
End Class
