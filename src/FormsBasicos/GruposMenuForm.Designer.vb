<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GruposMenuForm
    Inherits CapaUtil.zFormBase

    'Components.Container is required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Idioma")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_General")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook5 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.MenuGroupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MenuGroupsDataSet = New CapaDatos.DsGruposMenu()
        Me.BrowseGraphicButton = New System.Windows.Forms.Button()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.GraficoLabel = New System.Windows.Forms.Label()
        Me.ZPLU1 = New CapaUtil.zPLU()
        Me.GraphicTextEditor = New CapaUtil.TellaNoEditorTexto()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.TextoLinea1Label = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.TextoLinea1 = New CapaUtil.TellaNoEditorTexto()
        Me.TextoLinea2Label = New System.Windows.Forms.Label()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.TextoLinea2 = New CapaUtil.TellaNoEditorTexto()
        Me.ColorLetra = New CapaUtil.TellaNoEditorColor()
        Me.TextoLinea3Label = New System.Windows.Forms.Label()
        Me.ColorLetraLabel = New System.Windows.Forms.Label()
        Me.TextoLinea3 = New CapaUtil.TellaNoEditorTexto()
        Me.ColorFondo = New CapaUtil.TellaNoEditorColor()
        Me.DescripAbreviadaLabel = New System.Windows.Forms.Label()
        Me.ColorFondoLabel = New System.Windows.Forms.Label()
        Me.DescripAbreviada = New CapaUtil.TellaNoEditorTexto()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DescripcionIdioma4 = New CapaUtil.TellaNoEditorTexto()
        Me.DescripcionIdioma4Label = New System.Windows.Forms.Label()
        Me.DescripcionIdioma3 = New CapaUtil.TellaNoEditorTexto()
        Me.DescripcionIdioma3Label = New System.Windows.Forms.Label()
        Me.DescripcionIdioma2 = New CapaUtil.TellaNoEditorTexto()
        Me.DescripcionIdioma2Label = New System.Windows.Forms.Label()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.LanguagesTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.GridBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MenuGroupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MenuGroupsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GraphicTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextoLinea1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextoLinea2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorLetra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextoLinea3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorFondo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescripAbreviada, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DescripcionIdioma4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescripcionIdioma3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescripcionIdioma2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.LanguagesTabPage.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(697, 420)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(681, 340)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Descripcion)
        Me.GroupBox2.Controls.Add(Me.BrowseGraphicButton)
        Me.GroupBox2.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox2.Controls.Add(Me.GraficoLabel)
        Me.GroupBox2.Controls.Add(Me.ZPLU1)
        Me.GroupBox2.Controls.Add(Me.GraphicTextEditor)
        Me.GroupBox2.Controls.Add(Me.DescripcionLabel)
        Me.GroupBox2.Controls.Add(Me.TextoLinea1Label)
        Me.GroupBox2.Controls.Add(Me.Codigo)
        Me.GroupBox2.Controls.Add(Me.TextoLinea1)
        Me.GroupBox2.Controls.Add(Me.TextoLinea2Label)
        Me.GroupBox2.Controls.Add(Me.CodigoLabel)
        Me.GroupBox2.Controls.Add(Me.TextoLinea2)
        Me.GroupBox2.Controls.Add(Me.ColorLetra)
        Me.GroupBox2.Controls.Add(Me.TextoLinea3Label)
        Me.GroupBox2.Controls.Add(Me.ColorLetraLabel)
        Me.GroupBox2.Controls.Add(Me.TextoLinea3)
        Me.GroupBox2.Controls.Add(Me.ColorFondo)
        Me.GroupBox2.Controls.Add(Me.DescripAbreviadaLabel)
        Me.GroupBox2.Controls.Add(Me.ColorFondoLabel)
        Me.GroupBox2.Controls.Add(Me.DescripAbreviada)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(669, 332)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MenuGroupsBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(160, 52)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(454, 22)
        Me.Descripcion.TabIndex = 33
        '
        'MenuGroupsBindingSource
        '
        Me.MenuGroupsBindingSource.DataMember = "GruposMenu"
        Me.MenuGroupsBindingSource.DataSource = Me.MenuGroupsDataSet
        '
        'MenuGroupsDataSet
        '
        Me.MenuGroupsDataSet.DataSetName = "DsGruposMenu"
        Me.MenuGroupsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BrowseGraphicButton
        '
        Me.BrowseGraphicButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseGraphicButton.Location = New System.Drawing.Point(579, 265)
        Me.BrowseGraphicButton.Name = "cmdBuscarGrafico"
        Me.BrowseGraphicButton.Size = New System.Drawing.Size(35, 22)
        Me.BrowseGraphicButton.TabIndex = 427
        Me.BrowseGraphicButton.Text = "..."
        Me.BrowseGraphicButton.UseVisualStyleBackColor = True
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(228, 26)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 429
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'GraficoLabel
        '
        Me.GraficoLabel.AutoSize = True
        Me.GraficoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraficoLabel.Location = New System.Drawing.Point(36, 247)
        Me.GraficoLabel.Name = "GraficoLabel"
        Me.GraficoLabel.Size = New System.Drawing.Size(48, 15)
        Me.GraficoLabel.TabIndex = 46
        Me.GraficoLabel.Text = "Gráfico"
        '
        'ZPLU1
        '
        Me.ZPLU1.AltoImagen = 58
        Me.ZPLU1.AnchoImagen = 58
        Me.ZPLU1.Codigo = ""
        Me.ZPLU1.ColorBorde = System.Drawing.Color.Black
        Me.ZPLU1.ColorDegradado = False
        Me.ZPLU1.ColorFondo = System.Drawing.Color.Green
        Me.ZPLU1.ColorFondoOle = CType(16777215, Long)
        Me.ZPLU1.ColorLetra = System.Drawing.Color.White
        Me.ZPLU1.ColorLetraOle = CType(0, Long)
        Me.ZPLU1.ColorSubtitulo = System.Drawing.Color.Black
        Me.ZPLU1.DataBindings.Add(New System.Windows.Forms.Binding("TextoLinea1", Me.MenuGroupsBindingSource, "TextoLinea1", True))
        Me.ZPLU1.DataBindings.Add(New System.Windows.Forms.Binding("TextoLinea2", Me.MenuGroupsBindingSource, "TextoLinea2", True))
        Me.ZPLU1.DataBindings.Add(New System.Windows.Forms.Binding("TextoLinea3", Me.MenuGroupsBindingSource, "TextoLinea3", True))
        Me.ZPLU1.DataBindings.Add(New System.Windows.Forms.Binding("ColorFondoOle", Me.MenuGroupsBindingSource, "ColorFondo", True))
        Me.ZPLU1.DataBindings.Add(New System.Windows.Forms.Binding("ColorLetraOle", Me.MenuGroupsBindingSource, "ColorLetra", True))
        Me.ZPLU1.DataBindings.Add(New System.Windows.Forms.Binding("TextoSubtitulo", Me.MenuGroupsBindingSource, "DescripAbreviada", True))
        Me.ZPLU1.DataBindings.Add(New System.Windows.Forms.Binding("Foto", Me.MenuGroupsBindingSource, "Grafico", True))
        Me.ZPLU1.Deshabilitado = False
        Me.ZPLU1.Enabled = False
        Me.ZPLU1.IndiceEnContenedor = -1
        Me.ZPLU1.Location = New System.Drawing.Point(540, 108)
        Me.ZPLU1.Name = "ZPLU1"
        Me.ZPLU1.Size = New System.Drawing.Size(58, 71)
        Me.ZPLU1.Subtitulo = True
        Me.ZPLU1.TabIndex = 0
        Me.ZPLU1.TabStop = False
        Me.ZPLU1.TamanyoBorde = 1
        Me.ZPLU1.Text = "ZPLU1"
        Me.ZPLU1.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.Grafico
        '
        'GraphicTextEditor
        '
        Me.GraphicTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MenuGroupsBindingSource, "Grafico", True))
        Me.GraphicTextEditor.Location = New System.Drawing.Point(39, 265)
        Me.GraphicTextEditor.Name = "GraficoUltraTextEditor"
        Me.GraphicTextEditor.Size = New System.Drawing.Size(534, 22)
        Me.GraphicTextEditor.TabIndex = 47
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(36, 56)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionLabel.TabIndex = 32
        Me.DescripcionLabel.Text = "Descripción"
        '
        'TextoLinea1Label
        '
        Me.TextoLinea1Label.AutoSize = True
        Me.TextoLinea1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextoLinea1Label.Location = New System.Drawing.Point(36, 83)
        Me.TextoLinea1Label.Name = "TextoLinea1Label"
        Me.TextoLinea1Label.Size = New System.Drawing.Size(82, 15)
        Me.TextoLinea1Label.TabIndex = 34
        Me.TextoLinea1Label.Text = "Texto Línea 1"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MenuGroupsBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(160, 26)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(62, 22)
        Me.Codigo.TabIndex = 31
        Me.Codigo.Value = Nothing
        '
        'TextoLinea1
        '
        Me.TextoLinea1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MenuGroupsBindingSource, "TextoLinea1", True))
        Me.TextoLinea1.Location = New System.Drawing.Point(160, 79)
        Me.TextoLinea1.Name = "TextoLinea1"
        Me.TextoLinea1.Size = New System.Drawing.Size(110, 22)
        Me.TextoLinea1.TabIndex = 35
        '
        'TextoLinea2Label
        '
        Me.TextoLinea2Label.AutoSize = True
        Me.TextoLinea2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextoLinea2Label.Location = New System.Drawing.Point(36, 110)
        Me.TextoLinea2Label.Name = "TextoLinea2Label"
        Me.TextoLinea2Label.Size = New System.Drawing.Size(82, 15)
        Me.TextoLinea2Label.TabIndex = 36
        Me.TextoLinea2Label.Text = "Texto Línea 2"
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(36, 30)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 30
        Me.CodigoLabel.Text = "Código"
        '
        'TextoLinea2
        '
        Me.TextoLinea2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MenuGroupsBindingSource, "TextoLinea2", True))
        Me.TextoLinea2.Location = New System.Drawing.Point(160, 106)
        Me.TextoLinea2.Name = "TextoLinea2"
        Me.TextoLinea2.Size = New System.Drawing.Size(110, 22)
        Me.TextoLinea2.TabIndex = 37
        '
        'ColorLetra
        '
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.BackColorDisabled = System.Drawing.Color.White
        Me.ColorLetra.Appearance = Appearance14
        Me.ColorLetra.DataBindings.Add(New System.Windows.Forms.Binding("ColorOle", Me.MenuGroupsBindingSource, "ColorLetra", True))
        Me.ColorLetra.Location = New System.Drawing.Point(160, 216)
        Me.ColorLetra.Name = "ColorLetra"
        Me.ColorLetra.Size = New System.Drawing.Size(144, 22)
        Me.ColorLetra.TabIndex = 45
        Me.ColorLetra.Text = "Control"
        '
        'TextoLinea3Label
        '
        Me.TextoLinea3Label.AutoSize = True
        Me.TextoLinea3Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextoLinea3Label.Location = New System.Drawing.Point(36, 137)
        Me.TextoLinea3Label.Name = "TextoLinea3Label"
        Me.TextoLinea3Label.Size = New System.Drawing.Size(82, 15)
        Me.TextoLinea3Label.TabIndex = 38
        Me.TextoLinea3Label.Text = "Texto Línea 3"
        '
        'ColorLetraLabel
        '
        Me.ColorLetraLabel.AutoSize = True
        Me.ColorLetraLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColorLetraLabel.Location = New System.Drawing.Point(36, 220)
        Me.ColorLetraLabel.Name = "ColorLetraLabel"
        Me.ColorLetraLabel.Size = New System.Drawing.Size(70, 15)
        Me.ColorLetraLabel.TabIndex = 44
        Me.ColorLetraLabel.Text = "Color Letra"
        '
        'TextoLinea3
        '
        Me.TextoLinea3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MenuGroupsBindingSource, "TextoLinea3", True))
        Me.TextoLinea3.Location = New System.Drawing.Point(160, 133)
        Me.TextoLinea3.Name = "TextoLinea3"
        Me.TextoLinea3.Size = New System.Drawing.Size(110, 22)
        Me.TextoLinea3.TabIndex = 39
        '
        'ColorFondo
        '
        Appearance15.BackColor = System.Drawing.Color.White
        Appearance15.BackColorDisabled = System.Drawing.Color.White
        Me.ColorFondo.Appearance = Appearance15
        Me.ColorFondo.DataBindings.Add(New System.Windows.Forms.Binding("ColorOle", Me.MenuGroupsBindingSource, "ColorFondo", True))
        Me.ColorFondo.Location = New System.Drawing.Point(160, 189)
        Me.ColorFondo.Name = "ColorFondo"
        Me.ColorFondo.Size = New System.Drawing.Size(144, 22)
        Me.ColorFondo.TabIndex = 43
        Me.ColorFondo.Text = "Control"
        '
        'DescripAbreviadaLabel
        '
        Me.DescripAbreviadaLabel.AutoSize = True
        Me.DescripAbreviadaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripAbreviadaLabel.Location = New System.Drawing.Point(36, 164)
        Me.DescripAbreviadaLabel.Name = "DescripAbreviadaLabel"
        Me.DescripAbreviadaLabel.Size = New System.Drawing.Size(114, 15)
        Me.DescripAbreviadaLabel.TabIndex = 40
        Me.DescripAbreviadaLabel.Text = "Descrip. Abreviada"
        '
        'ColorFondoLabel
        '
        Me.ColorFondoLabel.AutoSize = True
        Me.ColorFondoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColorFondoLabel.Location = New System.Drawing.Point(36, 193)
        Me.ColorFondoLabel.Name = "ColorFondoLabel"
        Me.ColorFondoLabel.Size = New System.Drawing.Size(74, 15)
        Me.ColorFondoLabel.TabIndex = 42
        Me.ColorFondoLabel.Text = "Color Fondo"
        '
        'DescripAbreviada
        '
        Me.DescripAbreviada.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MenuGroupsBindingSource, "DescripAbreviada", True))
        Me.DescripAbreviada.Location = New System.Drawing.Point(160, 160)
        Me.DescripAbreviada.Name = "DescripAbreviada"
        Me.DescripAbreviada.Size = New System.Drawing.Size(110, 22)
        Me.DescripAbreviada.TabIndex = 41
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(524, 97)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 91)
        Me.Label1.TabIndex = 431
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(681, 340)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.DescripcionIdioma4)
        Me.GroupBox1.Controls.Add(Me.DescripcionIdioma4Label)
        Me.GroupBox1.Controls.Add(Me.DescripcionIdioma3)
        Me.GroupBox1.Controls.Add(Me.DescripcionIdioma3Label)
        Me.GroupBox1.Controls.Add(Me.DescripcionIdioma2)
        Me.GroupBox1.Controls.Add(Me.DescripcionIdioma2Label)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(667, 332)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'DescripcionIdioma4
        '
        Me.DescripcionIdioma4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MenuGroupsBindingSource, "DescripcionIdioma4", True))
        Me.DescripcionIdioma4.Location = New System.Drawing.Point(165, 164)
        Me.DescripcionIdioma4.Name = "DescripcionIdioma4"
        Me.DescripcionIdioma4.Size = New System.Drawing.Size(454, 22)
        Me.DescripcionIdioma4.TabIndex = 37
        '
        'DescripcionIdioma4Label
        '
        Me.DescripcionIdioma4Label.AutoSize = True
        Me.DescripcionIdioma4Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionIdioma4Label.Location = New System.Drawing.Point(41, 166)
        Me.DescripcionIdioma4Label.Name = "DescripcionIdioma4Label"
        Me.DescripcionIdioma4Label.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionIdioma4Label.TabIndex = 36
        Me.DescripcionIdioma4Label.Text = "Descripción"
        '
        'DescripcionIdioma3
        '
        Me.DescripcionIdioma3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MenuGroupsBindingSource, "DescripcionIdioma3", True))
        Me.DescripcionIdioma3.Location = New System.Drawing.Point(165, 109)
        Me.DescripcionIdioma3.Name = "DescripcionIdioma3"
        Me.DescripcionIdioma3.Size = New System.Drawing.Size(454, 22)
        Me.DescripcionIdioma3.TabIndex = 35
        '
        'DescripcionIdioma3Label
        '
        Me.DescripcionIdioma3Label.AutoSize = True
        Me.DescripcionIdioma3Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionIdioma3Label.Location = New System.Drawing.Point(41, 111)
        Me.DescripcionIdioma3Label.Name = "DescripcionIdioma3Label"
        Me.DescripcionIdioma3Label.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionIdioma3Label.TabIndex = 34
        Me.DescripcionIdioma3Label.Text = "Descripción"
        '
        'DescripcionIdioma2
        '
        Me.DescripcionIdioma2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MenuGroupsBindingSource, "DescripcionIdioma2", True))
        Me.DescripcionIdioma2.Location = New System.Drawing.Point(165, 54)
        Me.DescripcionIdioma2.Name = "DescripcionIdioma2"
        Me.DescripcionIdioma2.Size = New System.Drawing.Size(454, 22)
        Me.DescripcionIdioma2.TabIndex = 33
        '
        'DescripcionIdioma2Label
        '
        Me.DescripcionIdioma2Label.AutoSize = True
        Me.DescripcionIdioma2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionIdioma2Label.Location = New System.Drawing.Point(41, 56)
        Me.DescripcionIdioma2Label.Name = "DescripcionIdioma2Label"
        Me.DescripcionIdioma2Label.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionIdioma2Label.TabIndex = 32
        Me.DescripcionIdioma2Label.Text = "Descripción"
        '
        'MainTabControl
        '
        Appearance16.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance16
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance17.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance17.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance17.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance17.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance18.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance18.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance18.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance18.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance18
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabControl.Controls.Add(Me.LanguagesTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(7, 47)
        Me.MainTabControl.Name = "UltraTabControl1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(685, 366)
        Me.MainTabControl.TabIndex = 431
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        UltraTab2.Key = "KeyCartaElectronica"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Carta Electrónica"
        UltraTab3.Key = "KeyIdiomas"
        UltraTab3.TabPage = Me.LanguagesTabPage
        UltraTab3.Text = "Idiomas"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(681, 340)
        '
        'LanguagesTabPage
        '
        Me.LanguagesTabPage.Controls.Add(Me.Grid)
        Me.LanguagesTabPage.Location = New System.Drawing.Point(1, 23)
        Me.LanguagesTabPage.Name = "UltraTabPageControl3"
        Me.LanguagesTabPage.Size = New System.Drawing.Size(681, 340)
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = True
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.GridBindingSource
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Appearance = Appearance19
        UltraGridColumn13.Header.VisiblePosition = 0
        UltraGridColumn1.Header.VisiblePosition = 1
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn13, UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance6.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.ActiveRowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid.DisplayLayout.Override.FixedRowAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance11
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        ScrollBarLook5.Appearance = Appearance12
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook5.ThumbAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook5.TrackAppearance = Appearance3
        Me.Grid.DisplayLayout.ScrollBarLook = ScrollBarLook5
        Me.Grid.Location = New System.Drawing.Point(3, 41)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(674, 258)
        Me.Grid.TabIndex = 4
        '
        'GridBindingSource
        '
        Me.GridBindingSource.DataMember = "FK_GruposMenu_Idiomas_GruposMenu"
        Me.GridBindingSource.DataSource = Me.MenuGroupsBindingSource
        '
        'GruposMenuForm
        '
        Me.ClientSize = New System.Drawing.Size(697, 420)
        Me.Name = "FormGruposMenu"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MenuGroupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MenuGroupsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GraphicTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextoLinea1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextoLinea2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorLetra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextoLinea3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorFondo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescripAbreviada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DescripcionIdioma4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescripcionIdioma3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescripcionIdioma2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.LanguagesTabPage.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MenuGroupsDataSet As CapaDatos.DsGruposMenu
    Friend WithEvents MenuGroupsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TextoLinea1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TextoLinea2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TextoLinea3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DescripAbreviada As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ColorFondo As CapaUtil.TellaNoEditorColor
    Friend WithEvents ColorLetra As CapaUtil.TellaNoEditorColor
    Friend WithEvents GraphicTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ZPLU1 As CapaUtil.zPLU
    Friend WithEvents BrowseGraphicButton As System.Windows.Forms.Button
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Private CodigoLabel As System.Windows.Forms.Label
    Private DescripcionLabel As System.Windows.Forms.Label
    Private TextoLinea1Label As System.Windows.Forms.Label
    Private TextoLinea2Label As System.Windows.Forms.Label
    Private TextoLinea3Label As System.Windows.Forms.Label
    Private DescripAbreviadaLabel As System.Windows.Forms.Label
    Private ColorFondoLabel As System.Windows.Forms.Label
    Private ColorLetraLabel As System.Windows.Forms.Label
    Private GraficoLabel As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DescripcionIdioma4 As CapaUtil.TellaNoEditorTexto
    Private WithEvents DescripcionIdioma4Label As System.Windows.Forms.Label
    Friend WithEvents DescripcionIdioma3 As CapaUtil.TellaNoEditorTexto
    Private WithEvents DescripcionIdioma3Label As System.Windows.Forms.Label
    Friend WithEvents DescripcionIdioma2 As CapaUtil.TellaNoEditorTexto
    Private WithEvents DescripcionIdioma2Label As System.Windows.Forms.Label
    Friend WithEvents LanguagesTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents GridBindingSource As System.Windows.Forms.BindingSource
End Class
