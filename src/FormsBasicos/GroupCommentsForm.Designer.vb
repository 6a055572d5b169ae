<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GroupCommentsForm

    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBindingSource As BindingSource
    Friend WithEvents CommentGroupsDataSet As CapaDatos.DsGrupoComentarios
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LetterColorPicker As CapaUtil.TellaNoEditorColor
    Friend WithEvents BackgroundColorPicker As CapaUtil.TellaNoEditorColor
    Friend WithEvents LblColor_Letra As Label
    Friend WithEvents LblColor_Fondo As Label
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As Label
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblDescripcion As Label
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblLinea_grafica1 As Label
    Friend WithEvents Linea_grafica1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblLinea_grafica2 As Label
    Friend WithEvents Linea_grafica2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblLinea_grafica3 As Label
    Friend WithEvents Linea_grafica3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblDescripcion_Abreviada As Label
    Friend WithEvents Descripcion_Abreviada As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblRuta_Imagen As Label
    Friend WithEvents Ruta_Imagen As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label1 As Label
    Friend WithEvents ItemPreview As CapaUtil.zPLU
    Friend WithEvents ImagenBuscar As Button
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents LinesBindingSource As BindingSource
    Friend WithEvents Grid As CapaUtil.TellaNoGrid

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Idioma")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_General")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook4 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ImagenBuscar = New System.Windows.Forms.Button()
        Me.LetterColorPicker = New CapaUtil.TellaNoEditorColor()
        Me.GroupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CommentGroupsDataSet = New CapaDatos.DsGrupoComentarios()
        Me.ItemPreview = New CapaUtil.zPLU()
        Me.BackgroundColorPicker = New CapaUtil.TellaNoEditorColor()
        Me.LblColor_Letra = New System.Windows.Forms.Label()
        Me.LblColor_Fondo = New System.Windows.Forms.Label()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.LblDescripcion = New System.Windows.Forms.Label()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.LblLinea_grafica1 = New System.Windows.Forms.Label()
        Me.Linea_grafica1 = New CapaUtil.TellaNoEditorTexto()
        Me.LblLinea_grafica2 = New System.Windows.Forms.Label()
        Me.Linea_grafica2 = New CapaUtil.TellaNoEditorTexto()
        Me.LblLinea_grafica3 = New System.Windows.Forms.Label()
        Me.Linea_grafica3 = New CapaUtil.TellaNoEditorTexto()
        Me.LblDescripcion_Abreviada = New System.Windows.Forms.Label()
        Me.Descripcion_Abreviada = New CapaUtil.TellaNoEditorTexto()
        Me.LblRuta_Imagen = New System.Windows.Forms.Label()
        Me.Ruta_Imagen = New CapaUtil.TellaNoEditorTexto()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LetterColorPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommentGroupsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BackgroundColorPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Linea_grafica1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Linea_grafica2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Linea_grafica3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Abreviada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ruta_Imagen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(763, 346)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(747, 266)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.ImagenBuscar)
        Me.GroupBox1.Controls.Add(Me.LetterColorPicker)
        Me.GroupBox1.Controls.Add(Me.ItemPreview)
        Me.GroupBox1.Controls.Add(Me.BackgroundColorPicker)
        Me.GroupBox1.Controls.Add(Me.LblColor_Letra)
        Me.GroupBox1.Controls.Add(Me.LblColor_Fondo)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.LblCodigo)
        Me.GroupBox1.Controls.Add(Me.Codigo)
        Me.GroupBox1.Controls.Add(Me.LblDescripcion)
        Me.GroupBox1.Controls.Add(Me.Descripcion)
        Me.GroupBox1.Controls.Add(Me.LblLinea_grafica1)
        Me.GroupBox1.Controls.Add(Me.Linea_grafica1)
        Me.GroupBox1.Controls.Add(Me.LblLinea_grafica2)
        Me.GroupBox1.Controls.Add(Me.Linea_grafica2)
        Me.GroupBox1.Controls.Add(Me.LblLinea_grafica3)
        Me.GroupBox1.Controls.Add(Me.Linea_grafica3)
        Me.GroupBox1.Controls.Add(Me.LblDescripcion_Abreviada)
        Me.GroupBox1.Controls.Add(Me.Descripcion_Abreviada)
        Me.GroupBox1.Controls.Add(Me.LblRuta_Imagen)
        Me.GroupBox1.Controls.Add(Me.Ruta_Imagen)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(733, 255)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        '
        'ImagenBuscar
        '
        Me.ImagenBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImagenBuscar.Location = New System.Drawing.Point(679, 207)
        Me.ImagenBuscar.Name = "ImagenBuscar"
        Me.ImagenBuscar.Size = New System.Drawing.Size(36, 22)
        Me.ImagenBuscar.TabIndex = 105
        Me.ImagenBuscar.Text = "..."
        Me.ImagenBuscar.UseVisualStyleBackColor = True
        '
        'LetterColorPicker
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.LetterColorPicker.Appearance = Appearance1
        Me.LetterColorPicker.DataBindings.Add(New System.Windows.Forms.Binding("ColorOle", Me.GroupBindingSource, "Color_Letra", True))
        Me.LetterColorPicker.DefaultColor = System.Drawing.Color.White
        Me.LetterColorPicker.Location = New System.Drawing.Point(497, 160)
        Me.LetterColorPicker.Name = "ColorL"
        Me.LetterColorPicker.Size = New System.Drawing.Size(120, 22)
        Me.LetterColorPicker.TabIndex = 83
        Me.LetterColorPicker.Text = "White"
        '
        'GroupBindingSource
        '
        Me.GroupBindingSource.DataMember = "GrupoComentarios"
        Me.GroupBindingSource.DataSource = Me.CommentGroupsDataSet
        '
        'CommentGroupsDataSet
        '
        Me.CommentGroupsDataSet.DataSetName = "DsGrupoComentarios"
        Me.CommentGroupsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ItemPreview
        '
        Me.ItemPreview.AltoImagen = 58
        Me.ItemPreview.AnchoImagen = 58
        Me.ItemPreview.Codigo = ""
        Me.ItemPreview.ColorBorde = System.Drawing.Color.Black
        Me.ItemPreview.ColorDegradado = False
        Me.ItemPreview.ColorFondo = System.Drawing.Color.Green
        Me.ItemPreview.ColorFondoOle = 16777215
        Me.ItemPreview.ColorLetra = System.Drawing.Color.White
        Me.ItemPreview.ColorLetraOle = 0
        Me.ItemPreview.ColorSubtitulo = System.Drawing.Color.Black
        Me.ItemPreview.DataBindings.Add(New System.Windows.Forms.Binding("ColorFondoOle", Me.GroupBindingSource, "Color_Fondo", True))
        Me.ItemPreview.DataBindings.Add(New System.Windows.Forms.Binding("ColorLetraOle", Me.GroupBindingSource, "Color_Letra", True))
        Me.ItemPreview.DataBindings.Add(New System.Windows.Forms.Binding("Foto", Me.GroupBindingSource, "Ruta_Imagen", True))
        Me.ItemPreview.DataBindings.Add(New System.Windows.Forms.Binding("TextoLinea1", Me.GroupBindingSource, "Linea_grafica1", True))
        Me.ItemPreview.DataBindings.Add(New System.Windows.Forms.Binding("TextoLinea2", Me.GroupBindingSource, "Linea_grafica2", True))
        Me.ItemPreview.DataBindings.Add(New System.Windows.Forms.Binding("TextoLinea3", Me.GroupBindingSource, "Linea_grafica3", True))
        Me.ItemPreview.DataBindings.Add(New System.Windows.Forms.Binding("TextoSubtitulo", Me.GroupBindingSource, "Descripcion_Abreviada", True))
        Me.ItemPreview.Deshabilitado = False
        Me.ItemPreview.Enabled = False
        Me.ItemPreview.IndiceEnContenedor = -1
        Me.ItemPreview.Location = New System.Drawing.Point(637, 40)
        Me.ItemPreview.Name = "Ruta_ImagenzPLU"
        Me.ItemPreview.Size = New System.Drawing.Size(58, 71)
        Me.ItemPreview.Subtitulo = True
        Me.ItemPreview.TabIndex = 0
        Me.ItemPreview.TabStop = False
        Me.ItemPreview.TamanyoBorde = 1
        Me.ItemPreview.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        '
        'BackgroundColorPicker
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Me.BackgroundColorPicker.Appearance = Appearance2
        Me.BackgroundColorPicker.Color = System.Drawing.SystemColors.Control
        Me.BackgroundColorPicker.DataBindings.Add(New System.Windows.Forms.Binding("ColorOle", Me.GroupBindingSource, "Color_Fondo", True))
        Me.BackgroundColorPicker.DefaultColor = System.Drawing.Color.White
        Me.BackgroundColorPicker.Location = New System.Drawing.Point(497, 133)
        Me.BackgroundColorPicker.Name = "ColorF"
        Me.BackgroundColorPicker.Size = New System.Drawing.Size(120, 22)
        Me.BackgroundColorPicker.TabIndex = 82
        Me.BackgroundColorPicker.Text = "Control"
        '
        'LblColor_Letra
        '
        Me.LblColor_Letra.AutoSize = True
        Me.LblColor_Letra.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblColor_Letra.Location = New System.Drawing.Point(374, 162)
        Me.LblColor_Letra.Name = "LblColor_Letra"
        Me.LblColor_Letra.Size = New System.Drawing.Size(87, 15)
        Me.LblColor_Letra.TabIndex = 76
        Me.LblColor_Letra.Text = "Color de Letra"
        '
        'LblColor_Fondo
        '
        Me.LblColor_Fondo.AutoSize = True
        Me.LblColor_Fondo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblColor_Fondo.Location = New System.Drawing.Point(374, 135)
        Me.LblColor_Fondo.Name = "LblColor_Fondo"
        Me.LblColor_Fondo.Size = New System.Drawing.Size(91, 15)
        Me.LblColor_Fondo.TabIndex = 75
        Me.LblColor_Fondo.Text = "Color de Fondo"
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(259, 26)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 74
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(18, 30)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 0
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GroupBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(200, 26)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(53, 22)
        Me.Codigo.TabIndex = 1
        Me.Codigo.Value = Nothing
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(18, 54)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(75, 15)
        Me.LblDescripcion.TabIndex = 2
        Me.LblDescripcion.Text = "Descripción"
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GroupBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(200, 52)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(383, 22)
        Me.Descripcion.TabIndex = 3
        '
        'LblLinea_grafica1
        '
        Me.LblLinea_grafica1.AutoSize = True
        Me.LblLinea_grafica1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLinea_grafica1.Location = New System.Drawing.Point(18, 81)
        Me.LblLinea_grafica1.Name = "LblLinea_grafica1"
        Me.LblLinea_grafica1.Size = New System.Drawing.Size(127, 15)
        Me.LblLinea_grafica1.TabIndex = 4
        Me.LblLinea_grafica1.Text = "Desc. Línea Gráfico 1"
        '
        'Linea_grafica1
        '
        Me.Linea_grafica1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GroupBindingSource, "Linea_grafica1", True))
        Me.Linea_grafica1.Location = New System.Drawing.Point(200, 79)
        Me.Linea_grafica1.Name = "Linea_grafica1"
        Me.Linea_grafica1.Size = New System.Drawing.Size(100, 22)
        Me.Linea_grafica1.TabIndex = 5
        '
        'LblLinea_grafica2
        '
        Me.LblLinea_grafica2.AutoSize = True
        Me.LblLinea_grafica2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLinea_grafica2.Location = New System.Drawing.Point(18, 108)
        Me.LblLinea_grafica2.Name = "LblLinea_grafica2"
        Me.LblLinea_grafica2.Size = New System.Drawing.Size(127, 15)
        Me.LblLinea_grafica2.TabIndex = 6
        Me.LblLinea_grafica2.Text = "Desc. Línea Gráfico 2"
        '
        'Linea_grafica2
        '
        Me.Linea_grafica2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GroupBindingSource, "Linea_grafica2", True))
        Me.Linea_grafica2.Location = New System.Drawing.Point(200, 106)
        Me.Linea_grafica2.Name = "Linea_grafica2"
        Me.Linea_grafica2.Size = New System.Drawing.Size(100, 22)
        Me.Linea_grafica2.TabIndex = 7
        '
        'LblLinea_grafica3
        '
        Me.LblLinea_grafica3.AutoSize = True
        Me.LblLinea_grafica3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLinea_grafica3.Location = New System.Drawing.Point(18, 135)
        Me.LblLinea_grafica3.Name = "LblLinea_grafica3"
        Me.LblLinea_grafica3.Size = New System.Drawing.Size(127, 15)
        Me.LblLinea_grafica3.TabIndex = 8
        Me.LblLinea_grafica3.Text = "Desc. Línea Gráfico 3"
        '
        'Linea_grafica3
        '
        Me.Linea_grafica3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GroupBindingSource, "Linea_grafica3", True))
        Me.Linea_grafica3.Location = New System.Drawing.Point(200, 133)
        Me.Linea_grafica3.Name = "Linea_grafica3"
        Me.Linea_grafica3.Size = New System.Drawing.Size(100, 22)
        Me.Linea_grafica3.TabIndex = 9
        '
        'LblDescripcion_Abreviada
        '
        Me.LblDescripcion_Abreviada.AutoSize = True
        Me.LblDescripcion_Abreviada.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion_Abreviada.Location = New System.Drawing.Point(18, 162)
        Me.LblDescripcion_Abreviada.Name = "LblDescripcion_Abreviada"
        Me.LblDescripcion_Abreviada.Size = New System.Drawing.Size(135, 15)
        Me.LblDescripcion_Abreviada.TabIndex = 10
        Me.LblDescripcion_Abreviada.Text = "Descripción Abreviada"
        '
        'Descripcion_Abreviada
        '
        Me.Descripcion_Abreviada.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GroupBindingSource, "Descripcion_Abreviada", True))
        Me.Descripcion_Abreviada.Location = New System.Drawing.Point(200, 160)
        Me.Descripcion_Abreviada.Name = "Descripcion_Abreviada"
        Me.Descripcion_Abreviada.Size = New System.Drawing.Size(145, 22)
        Me.Descripcion_Abreviada.TabIndex = 11
        '
        'LblRuta_Imagen
        '
        Me.LblRuta_Imagen.AutoSize = True
        Me.LblRuta_Imagen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRuta_Imagen.Location = New System.Drawing.Point(18, 189)
        Me.LblRuta_Imagen.Name = "LblRuta_Imagen"
        Me.LblRuta_Imagen.Size = New System.Drawing.Size(78, 15)
        Me.LblRuta_Imagen.TabIndex = 12
        Me.LblRuta_Imagen.Text = "Ruta Imagen"
        '
        'Ruta_Imagen
        '
        Me.Ruta_Imagen.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GroupBindingSource, "Ruta_Imagen", True))
        Me.Ruta_Imagen.Location = New System.Drawing.Point(21, 207)
        Me.Ruta_Imagen.Name = "Ruta_Imagen"
        Me.Ruta_Imagen.Size = New System.Drawing.Size(652, 22)
        Me.Ruta_Imagen.TabIndex = 13
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(622, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 91)
        Me.Label1.TabIndex = 86
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.Grid)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(747, 266)
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = True
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.LinesBindingSource
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Appearance = Appearance3
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance4.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.ActiveRowAppearance = Appearance4
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.FixedRowAppearance = Appearance10
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance6
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance11
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook4.Appearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook4.ThumbAppearance = Appearance9
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook4.TrackAppearance = Appearance12
        Me.Grid.DisplayLayout.ScrollBarLook = ScrollBarLook4
        Me.Grid.Location = New System.Drawing.Point(36, 4)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(674, 258)
        Me.Grid.TabIndex = 3
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "FK_GrupoComentarios_Lineas_Idiomas_GrupoComentarios"
        Me.LinesBindingSource.DataSource = Me.GroupBindingSource
        '
        'MainTabControl
        '
        Appearance15.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance15
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance13.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance13.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance13.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance13.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabControl.Appearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance14.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance14.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance14.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabControl.ClientAreaAppearance = Appearance14
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabControl.Location = New System.Drawing.Point(7, 47)
        Me.MainTabControl.Name = "UltraTabControl1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(751, 292)
        Me.MainTabControl.TabIndex = 31
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        UltraTab2.Key = "Idiomas"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Idiomas"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(747, 266)
        '
        'FormGrupoComentarios
        '
        Me.ClientSize = New System.Drawing.Size(763, 346)
        Me.Name = "FormGrupoComentarios"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.LetterColorPicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommentGroupsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BackgroundColorPicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Linea_grafica1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Linea_grafica2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Linea_grafica3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Abreviada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ruta_Imagen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
