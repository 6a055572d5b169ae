<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SeasonsForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorTexto()
        Me.SeasonBindings = New System.Windows.Forms.BindingSource(Me.components)
        Me.SeasonsData = New CapaDatos.DsTemporadas()
        Me.Fecha_FinalLabel = New System.Windows.Forms.Label()
        Me.Fecha_Final = New CapaUtil.TellaNoEditorFecha()
        Me.Fecha_InicialLabel = New System.Windows.Forms.Label()
        Me.Fecha_Inicial = New CapaUtil.TellaNoEditorFecha()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.LblDescripcion = New System.Windows.Forms.Label()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeasonBindings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeasonsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_Final, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_Inicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(740, 429)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(723, 346)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Codigo)
        Me.GroupBox2.Controls.Add(Me.Fecha_FinalLabel)
        Me.GroupBox2.Controls.Add(Me.Fecha_Final)
        Me.GroupBox2.Controls.Add(Me.Fecha_InicialLabel)
        Me.GroupBox2.Controls.Add(Me.Fecha_Inicial)
        Me.GroupBox2.Controls.Add(Me.Descripcion)
        Me.GroupBox2.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox2.Controls.Add(Me.LblCodigo)
        Me.GroupBox2.Controls.Add(Me.LblDescripcion)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(711, 339)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(53, 228)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(605, 32)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "La temporada 1 será la temporada continua, para aquellos artículos que no tengan " &
    "temporada concreta."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeasonBindings, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(158, 78)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(100, 22)
        Me.Codigo.TabIndex = 84
        '
        'SeasonBindings
        '
        Me.SeasonBindings.DataMember = "Temporadas"
        Me.SeasonBindings.DataSource = Me.SeasonsData
        '
        'SeasonsData
        '
        Me.SeasonsData.DataSetName = "DsTemporadas"
        Me.SeasonsData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Fecha_FinalLabel
        '
        Me.Fecha_FinalLabel.AutoSize = True
        Me.Fecha_FinalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_FinalLabel.Location = New System.Drawing.Point(59, 173)
        Me.Fecha_FinalLabel.Name = "Fecha_FinalLabel"
        Me.Fecha_FinalLabel.Size = New System.Drawing.Size(70, 15)
        Me.Fecha_FinalLabel.TabIndex = 82
        Me.Fecha_FinalLabel.Text = "Fecha Final"
        '
        'Fecha_Final
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_Final.Appearance = Appearance11
        Me.Fecha_Final.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeasonBindings, "Fecha_Final", True))
        Me.Fecha_Final.DataFilter = zFiltroGridFecha1
        Me.Fecha_Final.Location = New System.Drawing.Point(158, 170)
        Me.Fecha_Final.Name = "Fecha_Final"
        Me.Fecha_Final.Size = New System.Drawing.Size(101, 22)
        Me.Fecha_Final.TabIndex = 83
        '
        'Fecha_InicialLabel
        '
        Me.Fecha_InicialLabel.AutoSize = True
        Me.Fecha_InicialLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_InicialLabel.Location = New System.Drawing.Point(59, 143)
        Me.Fecha_InicialLabel.Name = "Fecha_InicialLabel"
        Me.Fecha_InicialLabel.Size = New System.Drawing.Size(77, 15)
        Me.Fecha_InicialLabel.TabIndex = 81
        Me.Fecha_InicialLabel.Text = "Fecha Inicial"
        '
        'Fecha_Inicial
        '
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_Inicial.Appearance = Appearance12
        Me.Fecha_Inicial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeasonBindings, "Fecha_Inicial", True))
        Me.Fecha_Inicial.DataFilter = zFiltroGridFecha2
        Me.Fecha_Inicial.Location = New System.Drawing.Point(158, 140)
        Me.Fecha_Inicial.Name = "Fecha_Inicial"
        Me.Fecha_Inicial.Size = New System.Drawing.Size(101, 22)
        Me.Fecha_Inicial.TabIndex = 82
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeasonBindings, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(158, 110)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(446, 22)
        Me.Descripcion.TabIndex = 81
        '
        'CodigoBuscar
        '
        Me.CodigoBuscar.CausesValidation = False
        Me.CodigoBuscar.Cfg01_ControlEnlace = Nothing
        Me.CodigoBuscar.Cfg02_TablaSQL = Nothing
        Me.CodigoBuscar.Cfg03_ColumnasSQL = "*"
        Me.CodigoBuscar.Cfg04_WhereSQL = ""
        Me.CodigoBuscar.Cfg05_OrderBySQL = ""
        Me.CodigoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.CodigoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBuscar.Location = New System.Drawing.Point(265, 78)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 79
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(59, 81)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 75
        Me.LblCodigo.Text = "Código"
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(59, 112)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(75, 15)
        Me.LblDescripcion.TabIndex = 77
        Me.LblDescripcion.Text = "Descripción"
        '
        'MainTabs
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance2
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.Appearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.ClientAreaAppearance = Appearance4
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Location = New System.Drawing.Point(7, 48)
        Me.MainTabs.Name = "Marco"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(727, 372)
        Me.MainTabs.TabIndex = 32
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(723, 346)
        '
        'FormTemporadas
        '
        Me.ClientSize = New System.Drawing.Size(740, 429)
        Me.Name = "FormTemporadas"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeasonBindings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeasonsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_Final, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_Inicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya

    Friend WithEvents UltraTabSharedControlsPage1 As Global.Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage

    Friend WithEvents UltraTabPageControl1 As Global.Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As Global.System.Windows.Forms.GroupBox
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As Global.System.Windows.Forms.Label
    Friend WithEvents LblDescripcion As Global.System.Windows.Forms.Label
    Friend WithEvents Fecha_Final As CapaUtil.TellaNoEditorFecha
    Friend WithEvents SeasonBindings As Global.System.Windows.Forms.BindingSource
    Friend WithEvents SeasonsData As Global.CapaDatos.DsTemporadas
    Friend WithEvents Fecha_Inicial As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label1 As Global.System.Windows.Forms.Label
    Friend WithEvents Fecha_FinalLabel As Global.System.Windows.Forms.Label
    Friend WithEvents Fecha_InicialLabel As Global.System.Windows.Forms.Label
End Class
