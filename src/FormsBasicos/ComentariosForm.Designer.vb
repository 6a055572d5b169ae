<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ComentariosForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Idioma")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_General")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1999 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim tabCoctelera As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Idiomas As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim tabVending As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.GeneralDataPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ImagenBuscar = New System.Windows.Forms.Button
        Me.GroupMaintenanceButton = New CapaUtil.TellaNoBotonMto
        Me.ProductCard = New CapaUtil.zPLU
        Me.ComentariosSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComentariosDataSet = New CapaDatos.DsComentarios
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupLabel = New CapaUtil.TellaNoLabelAsociado
        Me.GroupSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.LblCodigo = New System.Windows.Forms.Label
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico
        Me.LblDescripcion = New System.Windows.Forms.Label
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto
        Me.LblGrupo = New System.Windows.Forms.Label
        Me.Grupo = New CapaUtil.TellaNoEditorNumerico
        Me.LblLinea_Grafico1 = New System.Windows.Forms.Label
        Me.Linea_Grafico1 = New CapaUtil.TellaNoEditorTexto
        Me.LblLinea_Grafico2 = New System.Windows.Forms.Label
        Me.Linea_Grafico2 = New CapaUtil.TellaNoEditorTexto
        Me.LblLinea_Grafico3 = New System.Windows.Forms.Label
        Me.Linea_Grafico3 = New CapaUtil.TellaNoEditorTexto
        Me.LblDescripcion_Abreviada = New System.Windows.Forms.Label
        Me.Descripcion_Abreviada = New CapaUtil.TellaNoEditorTexto
        Me.LblRuta_Imagen = New System.Windows.Forms.Label
        Me.Ruta_Imagen = New CapaUtil.TellaNoEditorTexto
        Me.LblColor_Fondo = New System.Windows.Forms.Label
        Me.Color_Fondo = New CapaUtil.TellaNoEditorColor
        Me.LblColor_Letra = New System.Windows.Forms.Label
        Me.Color_Letra = New CapaUtil.TellaNoEditorColor
        Me.ElectronicCardPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.DescriptionCaptionLabel = New System.Windows.Forms.Label
        Me.LabelDescripcion = New CapaUtil.TellaNoLabelAsociado
        Me.Label53 = New System.Windows.Forms.Label
        Me.Descripcion_Idioma4 = New CapaUtil.TellaNoEditorTexto
        Me.Label52 = New System.Windows.Forms.Label
        Me.Descripcion_Idioma3 = New CapaUtil.TellaNoEditorTexto
        Me.Label51 = New System.Windows.Forms.Label
        Me.Descripcion_Idioma2 = New CapaUtil.TellaNoEditorTexto
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Grid = New CapaUtil.TellaNoGrid
        Me.IdiomasSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainTabControl = New CapaUtil.TellaNoPestanya
        Me.SharedControlsPage = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.PanelPpal.SuspendLayout()
        Me.GeneralDataPage.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ComentariosSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComentariosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grupo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Linea_Grafico1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Linea_Grafico2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Linea_Grafico3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Abreviada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ruta_Imagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Color_Fondo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Color_Letra, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElectronicCardPage.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Descripcion_Idioma4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Idioma3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Idioma2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdiomasSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(756, 433)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'GeneralDataPage
        '
        Me.GeneralDataPage.Controls.Add(Me.GroupBox1)
        Me.GeneralDataPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralDataPage.Name = "UltraTabPageControl3"
        Me.GeneralDataPage.Size = New System.Drawing.Size(738, 352)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.ImagenBuscar)
        Me.GroupBox1.Controls.Add(Me.GroupMaintenanceButton)
        Me.GroupBox1.Controls.Add(Me.ProductCard)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.GroupLabel)
        Me.GroupBox1.Controls.Add(Me.GroupSearchButton)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.LblCodigo)
        Me.GroupBox1.Controls.Add(Me.Codigo)
        Me.GroupBox1.Controls.Add(Me.LblDescripcion)
        Me.GroupBox1.Controls.Add(Me.Descripcion)
        Me.GroupBox1.Controls.Add(Me.LblGrupo)
        Me.GroupBox1.Controls.Add(Me.Grupo)
        Me.GroupBox1.Controls.Add(Me.LblLinea_Grafico1)
        Me.GroupBox1.Controls.Add(Me.Linea_Grafico1)
        Me.GroupBox1.Controls.Add(Me.LblLinea_Grafico2)
        Me.GroupBox1.Controls.Add(Me.Linea_Grafico2)
        Me.GroupBox1.Controls.Add(Me.LblLinea_Grafico3)
        Me.GroupBox1.Controls.Add(Me.Linea_Grafico3)
        Me.GroupBox1.Controls.Add(Me.LblDescripcion_Abreviada)
        Me.GroupBox1.Controls.Add(Me.Descripcion_Abreviada)
        Me.GroupBox1.Controls.Add(Me.LblRuta_Imagen)
        Me.GroupBox1.Controls.Add(Me.Ruta_Imagen)
        Me.GroupBox1.Controls.Add(Me.LblColor_Fondo)
        Me.GroupBox1.Controls.Add(Me.Color_Fondo)
        Me.GroupBox1.Controls.Add(Me.LblColor_Letra)
        Me.GroupBox1.Controls.Add(Me.Color_Letra)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(727, 344)
        Me.GroupBox1.TabIndex = 32
        Me.GroupBox1.TabStop = False
        '
        'ImagenBuscar
        '
        Me.ImagenBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImagenBuscar.Location = New System.Drawing.Point(633, 278)
        Me.ImagenBuscar.Name = "ImagenBuscar"
        Me.ImagenBuscar.Size = New System.Drawing.Size(36, 22)
        Me.ImagenBuscar.TabIndex = 400
        Me.ImagenBuscar.Text = "..."
        Me.ImagenBuscar.UseVisualStyleBackColor = True
        '
        'GroupMaintenanceButton
        '
        Me.GroupMaintenanceButton.CausesValidation = False
        Me.GroupMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.GroupMaintenanceButton.Cfg02_FormMto = Nothing
        Me.GroupMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupMaintenanceButton.Location = New System.Drawing.Point(338, 97)
        Me.GroupMaintenanceButton.Name = "MtoGrupo"
        Me.GroupMaintenanceButton.Size = New System.Drawing.Size(35, 22)
        Me.GroupMaintenanceButton.TabIndex = 398
        Me.GroupMaintenanceButton.TabStop = False
        Me.GroupMaintenanceButton.Text = ">>"
        Me.GroupMaintenanceButton.UseVisualStyleBackColor = True
        '
        'ProductCard
        '
        Me.ProductCard.AltoImagen = 58
        Me.ProductCard.AnchoImagen = 58
        Me.ProductCard.Codigo = ""
        Me.ProductCard.ColorBorde = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProductCard.ColorDegradado = False
        Me.ProductCard.ColorFondo = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProductCard.ColorFondoOle = 14737632
        Me.ProductCard.ColorLetra = System.Drawing.Color.Black
        Me.ProductCard.ColorLetraOle = 0
        Me.ProductCard.ColorSubtitulo = System.Drawing.Color.Black
        Me.ProductCard.DataBindings.Add(New System.Windows.Forms.Binding("Foto", Me.ComentariosSource, "Ruta_Imagen", True))
        Me.ProductCard.DataBindings.Add(New System.Windows.Forms.Binding("TextoLinea1", Me.ComentariosSource, "Linea_Grafico1", True))
        Me.ProductCard.DataBindings.Add(New System.Windows.Forms.Binding("TextoLinea2", Me.ComentariosSource, "Linea_Grafico2", True))
        Me.ProductCard.DataBindings.Add(New System.Windows.Forms.Binding("TextoLinea3", Me.ComentariosSource, "Linea_Grafico3", True))
        Me.ProductCard.DataBindings.Add(New System.Windows.Forms.Binding("TextoSubtitulo", Me.ComentariosSource, "Descripcion_Abreviada", True))
        Me.ProductCard.DataBindings.Add(New System.Windows.Forms.Binding("ColorFondoOle", Me.ComentariosSource, "Color_Fondo", True))
        Me.ProductCard.DataBindings.Add(New System.Windows.Forms.Binding("ColorLetraOle", Me.ComentariosSource, "Color_Letra", True))
        Me.ProductCard.Deshabilitado = False
        Me.ProductCard.Enabled = False
        Me.ProductCard.IndiceEnContenedor = -1
        Me.ProductCard.Location = New System.Drawing.Point(595, 138)
        Me.ProductCard.Name = "Ruta_ImagenzPLU"
        Me.ProductCard.Size = New System.Drawing.Size(58, 71)
        Me.ProductCard.Subtitulo = True
        Me.ProductCard.TabIndex = 0
        Me.ProductCard.TabStop = False
        Me.ProductCard.TamanyoBorde = 1
        Me.ProductCard.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.Grafico
        '
        'ComentariosSource
        '
        Me.ComentariosSource.DataMember = "Comentarios"
        Me.ComentariosSource.DataSource = Me.ComentariosDataSet
        '
        'ComentariosDataSet
        '
        Me.ComentariosDataSet.DataSetName = "DsComentarios"
        Me.ComentariosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(579, 128)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 91)
        Me.Label1.TabIndex = 87
        '
        'GroupLabel
        '
        Me.GroupLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GroupLabel.Cfg01_ControlEnlace = Nothing
        Me.GroupLabel.cfg02_TablaLectura = Nothing
        Me.GroupLabel.cfg03_ColumnaLectura = Nothing
        Me.GroupLabel.cfg04_ColumnaMostrar = Nothing
        Me.GroupLabel.Location = New System.Drawing.Point(379, 97)
        Me.GroupLabel.Name = "zLblGrupo"
        Me.GroupLabel.Size = New System.Drawing.Size(288, 22)
        Me.GroupLabel.TabIndex = 79
        Me.GroupLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupLabel.UseMnemonic = False
        '
        'GroupSearchButton
        '
        Me.GroupSearchButton.CausesValidation = False
        Me.GroupSearchButton.Cfg01_ControlEnlace = Nothing
        Me.GroupSearchButton.Cfg02_TablaSQL = Nothing
        Me.GroupSearchButton.Cfg03_ColumnasSQL = "*"
        Me.GroupSearchButton.Cfg04_WhereSQL = ""
        Me.GroupSearchButton.Cfg05_OrderBySQL = ""
        Me.GroupSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.GroupSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupSearchButton.Location = New System.Drawing.Point(297, 97)
        Me.GroupSearchButton.Name = "GrupoBuscar"
        Me.GroupSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.GroupSearchButton.TabIndex = 78
        Me.GroupSearchButton.TabStop = False
        Me.GroupSearchButton.Text = "..."
        Me.GroupSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GroupSearchButton.UseVisualStyleBackColor = True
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(321, 45)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 76
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(54, 49)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 0
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComentariosSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(233, 45)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(82, 22)
        Me.Codigo.TabIndex = 1
        Me.Codigo.Value = Nothing
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(54, 75)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(75, 15)
        Me.LblDescripcion.TabIndex = 2
        Me.LblDescripcion.Text = "Descripción"
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComentariosSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(233, 71)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(434, 22)
        Me.Descripcion.TabIndex = 3
        '
        'LblGrupo
        '
        Me.LblGrupo.AutoSize = True
        Me.LblGrupo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGrupo.Location = New System.Drawing.Point(54, 101)
        Me.LblGrupo.Name = "LblGrupo"
        Me.LblGrupo.Size = New System.Drawing.Size(110, 15)
        Me.LblGrupo.TabIndex = 4
        Me.LblGrupo.Text = "Grupo Comentario"
        '
        'Grupo
        '
        Me.Grupo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComentariosSource, "Grupo", True))
        Me.Grupo.Location = New System.Drawing.Point(233, 97)
        Me.Grupo.Name = "Grupo"
        Me.Grupo.Size = New System.Drawing.Size(58, 22)
        Me.Grupo.TabIndex = 5
        Me.Grupo.Value = Nothing
        '
        'LblLinea_Grafico1
        '
        Me.LblLinea_Grafico1.AutoSize = True
        Me.LblLinea_Grafico1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLinea_Grafico1.Location = New System.Drawing.Point(54, 127)
        Me.LblLinea_Grafico1.Name = "LblLinea_Grafico1"
        Me.LblLinea_Grafico1.Size = New System.Drawing.Size(127, 15)
        Me.LblLinea_Grafico1.TabIndex = 6
        Me.LblLinea_Grafico1.Text = "Desc. Línea Gráfico 1"
        '
        'Linea_Grafico1
        '
        Me.Linea_Grafico1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComentariosSource, "Linea_Grafico1", True))
        Me.Linea_Grafico1.Location = New System.Drawing.Point(233, 123)
        Me.Linea_Grafico1.Name = "Linea_Grafico1"
        Me.Linea_Grafico1.Size = New System.Drawing.Size(123, 22)
        Me.Linea_Grafico1.TabIndex = 7
        '
        'LblLinea_Grafico2
        '
        Me.LblLinea_Grafico2.AutoSize = True
        Me.LblLinea_Grafico2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLinea_Grafico2.Location = New System.Drawing.Point(54, 153)
        Me.LblLinea_Grafico2.Name = "LblLinea_Grafico2"
        Me.LblLinea_Grafico2.Size = New System.Drawing.Size(127, 15)
        Me.LblLinea_Grafico2.TabIndex = 8
        Me.LblLinea_Grafico2.Text = "Desc. Línea Gráfico 2"
        '
        'Linea_Grafico2
        '
        Me.Linea_Grafico2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComentariosSource, "Linea_Grafico2", True))
        Me.Linea_Grafico2.Location = New System.Drawing.Point(233, 149)
        Me.Linea_Grafico2.Name = "Linea_Grafico2"
        Me.Linea_Grafico2.Size = New System.Drawing.Size(123, 22)
        Me.Linea_Grafico2.TabIndex = 9
        '
        'LblLinea_Grafico3
        '
        Me.LblLinea_Grafico3.AutoSize = True
        Me.LblLinea_Grafico3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLinea_Grafico3.Location = New System.Drawing.Point(54, 179)
        Me.LblLinea_Grafico3.Name = "LblLinea_Grafico3"
        Me.LblLinea_Grafico3.Size = New System.Drawing.Size(127, 15)
        Me.LblLinea_Grafico3.TabIndex = 10
        Me.LblLinea_Grafico3.Text = "Desc. Línea Gráfico 3"
        '
        'Linea_Grafico3
        '
        Me.Linea_Grafico3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComentariosSource, "Linea_Grafico3", True))
        Me.Linea_Grafico3.Location = New System.Drawing.Point(233, 175)
        Me.Linea_Grafico3.Name = "Linea_Grafico3"
        Me.Linea_Grafico3.Size = New System.Drawing.Size(123, 22)
        Me.Linea_Grafico3.TabIndex = 11
        '
        'LblDescripcion_Abreviada
        '
        Me.LblDescripcion_Abreviada.AutoSize = True
        Me.LblDescripcion_Abreviada.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion_Abreviada.Location = New System.Drawing.Point(54, 205)
        Me.LblDescripcion_Abreviada.Name = "LblDescripcion_Abreviada"
        Me.LblDescripcion_Abreviada.Size = New System.Drawing.Size(135, 15)
        Me.LblDescripcion_Abreviada.TabIndex = 12
        Me.LblDescripcion_Abreviada.Text = "Descripción Abreviada"
        '
        'Descripcion_Abreviada
        '
        Me.Descripcion_Abreviada.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComentariosSource, "Descripcion_Abreviada", True))
        Me.Descripcion_Abreviada.Location = New System.Drawing.Point(233, 201)
        Me.Descripcion_Abreviada.Name = "Descripcion_Abreviada"
        Me.Descripcion_Abreviada.Size = New System.Drawing.Size(158, 22)
        Me.Descripcion_Abreviada.TabIndex = 13
        '
        'LblRuta_Imagen
        '
        Me.LblRuta_Imagen.AutoSize = True
        Me.LblRuta_Imagen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRuta_Imagen.Location = New System.Drawing.Point(54, 260)
        Me.LblRuta_Imagen.Name = "LblRuta_Imagen"
        Me.LblRuta_Imagen.Size = New System.Drawing.Size(78, 15)
        Me.LblRuta_Imagen.TabIndex = 14
        Me.LblRuta_Imagen.Text = "Ruta Imagen"
        '
        'Ruta_Imagen
        '
        Me.Ruta_Imagen.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComentariosSource, "Ruta_Imagen", True))
        Me.Ruta_Imagen.Location = New System.Drawing.Point(57, 278)
        Me.Ruta_Imagen.Name = "Ruta_Imagen"
        Me.Ruta_Imagen.Size = New System.Drawing.Size(570, 22)
        Me.Ruta_Imagen.TabIndex = 15
        '
        'LblColor_Fondo
        '
        Me.LblColor_Fondo.AutoSize = True
        Me.LblColor_Fondo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblColor_Fondo.Location = New System.Drawing.Point(54, 234)
        Me.LblColor_Fondo.Name = "LblColor_Fondo"
        Me.LblColor_Fondo.Size = New System.Drawing.Size(91, 15)
        Me.LblColor_Fondo.TabIndex = 16
        Me.LblColor_Fondo.Text = "Color de Fondo"
        '
        'Color_Fondo
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.Color_Fondo.Appearance = Appearance1
        Me.Color_Fondo.DataBindings.Add(New System.Windows.Forms.Binding("ColorOle", Me.ComentariosSource, "Color_Fondo", True))
        Me.Color_Fondo.Location = New System.Drawing.Point(233, 230)
        Me.Color_Fondo.Name = "Color_Fondo"
        Me.Color_Fondo.Size = New System.Drawing.Size(144, 22)
        Me.Color_Fondo.TabIndex = 17
        Me.Color_Fondo.Text = "Control"
        '
        'LblColor_Letra
        '
        Me.LblColor_Letra.AutoSize = True
        Me.LblColor_Letra.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblColor_Letra.Location = New System.Drawing.Point(423, 234)
        Me.LblColor_Letra.Name = "LblColor_Letra"
        Me.LblColor_Letra.Size = New System.Drawing.Size(87, 15)
        Me.LblColor_Letra.TabIndex = 18
        Me.LblColor_Letra.Text = "Color de Letra"
        '
        'Color_Letra
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Me.Color_Letra.Appearance = Appearance3
        Me.Color_Letra.DataBindings.Add(New System.Windows.Forms.Binding("ColorOle", Me.ComentariosSource, "Color_Letra", True))
        Me.Color_Letra.Location = New System.Drawing.Point(528, 230)
        Me.Color_Letra.Name = "Color_Letra"
        Me.Color_Letra.Size = New System.Drawing.Size(144, 22)
        Me.Color_Letra.TabIndex = 19
        Me.Color_Letra.Text = "Control"
        '
        'ElectronicCardPage
        '
        Me.ElectronicCardPage.Controls.Add(Me.GroupBox2)
        Me.ElectronicCardPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.ElectronicCardPage.Name = "UltraTabPageControl4"
        Me.ElectronicCardPage.Size = New System.Drawing.Size(738, 352)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.DescriptionCaptionLabel)
        Me.GroupBox2.Controls.Add(Me.LabelDescripcion)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.Descripcion_Idioma4)
        Me.GroupBox2.Controls.Add(Me.Label52)
        Me.GroupBox2.Controls.Add(Me.Descripcion_Idioma3)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.Descripcion_Idioma2)
        Me.GroupBox2.Location = New System.Drawing.Point(5, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(727, 344)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(203, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(320, 21)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Traducciones sólo para carta electrónica"
        '
        'DescriptionCaptionLabel
        '
        Me.DescriptionCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionCaptionLabel.Location = New System.Drawing.Point(128, 141)
        Me.DescriptionCaptionLabel.Name = "label50"
        Me.DescriptionCaptionLabel.Size = New System.Drawing.Size(150, 13)
        Me.DescriptionCaptionLabel.TabIndex = 6
        Me.DescriptionCaptionLabel.Text = "Descripción"
        '
        'LabelDescripcion
        '
        Me.LabelDescripcion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelDescripcion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDescripcion.Cfg01_ControlEnlace = Nothing
        Me.LabelDescripcion.cfg02_TablaLectura = Nothing
        Me.LabelDescripcion.cfg03_ColumnaLectura = Nothing
        Me.LabelDescripcion.cfg04_ColumnaMostrar = Nothing
        Me.LabelDescripcion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ComentariosSource, "Descripcion", True))
        Me.LabelDescripcion.Location = New System.Drawing.Point(284, 137)
        Me.LabelDescripcion.Name = "LabelDescripcion"
        Me.LabelDescripcion.Size = New System.Drawing.Size(315, 21)
        Me.LabelDescripcion.TabIndex = 7
        Me.LabelDescripcion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelDescripcion.UseMnemonic = False
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(128, 261)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(150, 13)
        Me.Label53.TabIndex = 4
        Me.Label53.Text = "Descripción"
        '
        'Descripcion_Idioma4
        '
        Me.Descripcion_Idioma4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComentariosSource, "Descripcion_Idioma4", True))
        Me.Descripcion_Idioma4.Location = New System.Drawing.Point(284, 256)
        Me.Descripcion_Idioma4.Name = "Descripcion_Idioma4"
        Me.Descripcion_Idioma4.Size = New System.Drawing.Size(315, 22)
        Me.Descripcion_Idioma4.TabIndex = 5
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(128, 221)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(150, 13)
        Me.Label52.TabIndex = 2
        Me.Label52.Text = "Descripción"
        '
        'Descripcion_Idioma3
        '
        Me.Descripcion_Idioma3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComentariosSource, "Descripcion_Idioma3", True))
        Me.Descripcion_Idioma3.Location = New System.Drawing.Point(284, 216)
        Me.Descripcion_Idioma3.Name = "Descripcion_Idioma3"
        Me.Descripcion_Idioma3.Size = New System.Drawing.Size(315, 22)
        Me.Descripcion_Idioma3.TabIndex = 3
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(128, 181)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(150, 13)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "Descripción"
        '
        'Descripcion_Idioma2
        '
        Me.Descripcion_Idioma2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComentariosSource, "Descripcion_Idioma2", True))
        Me.Descripcion_Idioma2.Location = New System.Drawing.Point(284, 176)
        Me.Descripcion_Idioma2.Name = "Descripcion_Idioma2"
        Me.Descripcion_Idioma2.Size = New System.Drawing.Size(315, 22)
        Me.Descripcion_Idioma2.TabIndex = 1
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.Grid)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(738, 352)
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = True
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.IdiomasSource
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Appearance = Appearance2
        UltraGridColumn8.Header.VisiblePosition = 0
        UltraGridColumn9.Header.VisiblePosition = 1
        UltraGridColumn10.Header.VisiblePosition = 2
        UltraGridColumn11.Header.VisiblePosition = 3
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance9.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.ActiveRowAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.FixedRowAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance14
        Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance17
        Me.Grid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.Grid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.Location = New System.Drawing.Point(5, 6)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(727, 340)
        Me.Grid.TabIndex = 106
        '
        'IdiomasSource
        '
        Me.IdiomasSource.DataMember = "FK_Comentarios_Lineas_Idiomas_Comentarios"
        Me.IdiomasSource.DataSource = Me.ComentariosSource
        '
        'MainTabControl
        '
        Appearance18.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance18
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[Default]
        Appearance1999.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance1999.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance1999.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance1999.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance1999.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.Appearance = Appearance1999
        Appearance19.BackColor = System.Drawing.Color.White
        Appearance19.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.ClientAreaAppearance = Appearance19
        Me.MainTabControl.Controls.Add(Me.SharedControlsPage)
        Me.MainTabControl.Controls.Add(Me.GeneralDataPage)
        Me.MainTabControl.Controls.Add(Me.ElectronicCardPage)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(7, 47)
        Me.MainTabControl.Name = "Marco"
        Me.MainTabControl.SharedControlsPage = Me.SharedControlsPage
        Me.MainTabControl.Size = New System.Drawing.Size(742, 378)
        Me.MainTabControl.TabIndex = 32
        tabCoctelera.TabPage = Me.GeneralDataPage
        tabCoctelera.Text = "Datos Generales"
        Idiomas.Key = "Idiomas"
        Idiomas.TabPage = Me.ElectronicCardPage
        Idiomas.Text = "Carta Electronica"
        tabVending.Key = "Vending"
        tabVending.TabPage = Me.UltraTabPageControl1
        tabVending.Text = "Idiomas"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {tabCoctelera, Idiomas, tabVending})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'SharedControlsPage
        '
        Me.SharedControlsPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.SharedControlsPage.Name = "UltraTabSharedControlsPage2"
        Me.SharedControlsPage.Size = New System.Drawing.Size(738, 352)
        '
        'ComentariosForm
        '
        Me.ClientSize = New System.Drawing.Size(756, 433)
        Me.Name = "FormComentarios"
        Me.PanelPpal.ResumeLayout(False)
        Me.GeneralDataPage.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ComentariosSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComentariosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grupo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Linea_Grafico1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Linea_Grafico2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Linea_Grafico3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Abreviada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ruta_Imagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Color_Fondo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Color_Letra, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElectronicCardPage.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Descripcion_Idioma4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Idioma3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Idioma2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdiomasSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ComentariosSource As System.Windows.Forms.BindingSource
    Friend WithEvents ComentariosDataSet As CapaDatos.DsComentarios
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents SharedControlsPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralDataPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents ProductCard As CapaUtil.zPLU
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents GroupSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblDescripcion As System.Windows.Forms.Label
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblGrupo As System.Windows.Forms.Label
    Friend WithEvents Grupo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblLinea_Grafico1 As System.Windows.Forms.Label
    Friend WithEvents Linea_Grafico1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblLinea_Grafico2 As System.Windows.Forms.Label
    Friend WithEvents Linea_Grafico2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblLinea_Grafico3 As System.Windows.Forms.Label
    Friend WithEvents Linea_Grafico3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblDescripcion_Abreviada As System.Windows.Forms.Label
    Friend WithEvents Descripcion_Abreviada As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblRuta_Imagen As System.Windows.Forms.Label
    Friend WithEvents Ruta_Imagen As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblColor_Fondo As System.Windows.Forms.Label
    Friend WithEvents Color_Fondo As CapaUtil.TellaNoEditorColor
    Friend WithEvents LblColor_Letra As System.Windows.Forms.Label
    Friend WithEvents Color_Letra As CapaUtil.TellaNoEditorColor
    Friend WithEvents ElectronicCardPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DescriptionCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents LabelDescripcion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Descripcion_Idioma4 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Descripcion_Idioma3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Descripcion_Idioma2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents IdiomasSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImagenBuscar As System.Windows.Forms.Button
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
End Class
