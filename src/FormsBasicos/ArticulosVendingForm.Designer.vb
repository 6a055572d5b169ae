<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArticulosVendingForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Color_Borde_Vending = New CapaUtil.TellaNoEditorColor
        Me.ArticulosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ArticulosIdiomasDataSet = New CapaDatos.DsArticulosIdiomas
        Me.Label3 = New System.Windows.Forms.Label
        Me.BuscarGraficoVending = New System.Windows.Forms.Button
        Me.Color_Precio_Vending = New CapaUtil.TellaNoEditorColor
        Me.Label2 = New System.Windows.Forms.Label
        Me.VendingPluPreview = New CapaUtil.PLUVendingVer34
        Me.Label7 = New System.Windows.Forms.Label
        Me.Color_Letra1_Vending = New CapaUtil.TellaNoEditorColor
        Me.Label6 = New System.Windows.Forms.Label
        Me.Color_Fondo_Vending = New CapaUtil.TellaNoEditorColor
        Me.Label5 = New System.Windows.Forms.Label
        Me.Ruta_Grafico_Vending = New CapaUtil.TellaNoEditorTexto
        Me.Label9 = New System.Windows.Forms.Label
        Me.Desc_Grafico_Lin3_Vending = New CapaUtil.TellaNoEditorTexto
        Me.Label8 = New System.Windows.Forms.Label
        Me.Desc_Grafico_Lin2_Vending = New CapaUtil.TellaNoEditorTexto
        Me.Label10 = New System.Windows.Forms.Label
        Me.Desc_Grafico_Lin1_Vending = New CapaUtil.TellaNoEditorTexto
        Me.ExtendedDataTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.BuscarGraficoGrande = New System.Windows.Forms.Button
        Me.Descripcion_Ampliada = New CapaUtil.TellaNoEditorTexto
        Me.LblDescripcion = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Ruta_Grafico_Vending_GrandezPLU = New CapaUtil.zPLU
        Me.Ruta_Grafico_Vending_Grande = New CapaUtil.TellaNoEditorTexto
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Articulo = New CapaUtil.TellaNoEditorNumerico
        Me.LblCodigo = New System.Windows.Forms.Label
        Me.Descripcion = New CapaUtil.TellaNoLabelAsociado
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.MainTabControl = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.BottomToolStrip = New CapaUtil.TellaNoToolStrip
        Me.BottomSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.SearchArticlesButton = New System.Windows.Forms.ToolStripButton
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Color_Borde_Vending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticulosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticulosIdiomasDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Color_Precio_Vending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Color_Letra1_Vending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Color_Fondo_Vending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ruta_Grafico_Vending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Desc_Grafico_Lin3_Vending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Desc_Grafico_Lin2_Vending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Desc_Grafico_Lin1_Vending, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExtendedDataTabPage.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Descripcion_Ampliada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ruta_Grafico_Vending_Grande, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Articulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.BottomToolStrip.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.BottomToolStrip)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 648)
        Me.PanelPpal.Controls.SetChildIndex(Me.BottomToolStrip, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(965, 453)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Color_Borde_Vending)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.BuscarGraficoVending)
        Me.GroupBox1.Controls.Add(Me.Color_Precio_Vending)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.VendingPluPreview)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Color_Letra1_Vending)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Color_Fondo_Vending)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Ruta_Grafico_Vending)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Desc_Grafico_Lin3_Vending)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Desc_Grafico_Lin2_Vending)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Desc_Grafico_Lin1_Vending)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(949, 444)
        Me.GroupBox1.TabIndex = 116
        Me.GroupBox1.TabStop = False
        '
        'Color_Borde_Vending
        '
        Me.Color_Borde_Vending.AllowTransparent = False
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Me.Color_Borde_Vending.Appearance = Appearance2
        Me.Color_Borde_Vending.DataBindings.Add(New System.Windows.Forms.Binding("ColorOle", Me.ArticulosBindingSource, "Color_Borde_Vending", True))
        Me.Color_Borde_Vending.Location = New System.Drawing.Point(597, 261)
        Me.Color_Borde_Vending.Name = "Color_Borde_Vending"
        Me.Color_Borde_Vending.Size = New System.Drawing.Size(144, 22)
        Me.Color_Borde_Vending.TabIndex = 120
        Me.Color_Borde_Vending.Text = "Control"
        '
        'ArticulosBindingSource
        '
        Me.ArticulosBindingSource.DataMember = "Articulos_Idiomas_Cabecera"
        Me.ArticulosBindingSource.DataSource = Me.ArticulosIdiomasDataSet
        '
        'ArticulosIdiomasDataSet
        '
        Me.ArticulosIdiomasDataSet.DataSetName = "DsArticulosIdiomas"
        Me.ArticulosIdiomasDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(458, 263)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 15)
        Me.Label3.TabIndex = 119
        Me.Label3.Text = "Color Borde"
        '
        'BuscarGraficoVending
        '
        Me.BuscarGraficoVending.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarGraficoVending.Location = New System.Drawing.Point(759, 331)
        Me.BuscarGraficoVending.Name = "BuscarGraficoVending"
        Me.BuscarGraficoVending.Size = New System.Drawing.Size(36, 22)
        Me.BuscarGraficoVending.TabIndex = 118
        Me.BuscarGraficoVending.Text = "..."
        Me.BuscarGraficoVending.UseVisualStyleBackColor = True
        '
        'Color_Precio_Vending
        '
        Me.Color_Precio_Vending.AllowTransparent = False
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Me.Color_Precio_Vending.Appearance = Appearance3
        Me.Color_Precio_Vending.DataBindings.Add(New System.Windows.Forms.Binding("ColorOle", Me.ArticulosBindingSource, "Color_Precio_Vending", True))
        Me.Color_Precio_Vending.Location = New System.Drawing.Point(597, 233)
        Me.Color_Precio_Vending.Name = "Color_Precio_Vending"
        Me.Color_Precio_Vending.Size = New System.Drawing.Size(144, 22)
        Me.Color_Precio_Vending.TabIndex = 117
        Me.Color_Precio_Vending.Text = "Control"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(458, 235)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 15)
        Me.Label2.TabIndex = 116
        Me.Label2.Text = "Color Precio"
        '
        'VendingPluPreview
        '
        Me.VendingPluPreview.BackColor = System.Drawing.Color.Transparent
        Me.VendingPluPreview.ColorBorde = System.Drawing.Color.Black
        Me.VendingPluPreview.ColorBordeOLE = CType(0, Long)
        Me.VendingPluPreview.ColorFondoOLE = CType(12632256, Long)
        Me.VendingPluPreview.ColorGradienteAngulo = 105.0!
        Me.VendingPluPreview.ColorLetraOLE = -2147483630
        Me.VendingPluPreview.ColorLetraPrecioOLE = -2147483630
        Me.VendingPluPreview.ColorSubtitulo = System.Drawing.SystemColors.ControlText
        Me.VendingPluPreview.ColorSubtituloOLE = -2147483630
        Me.VendingPluPreview.DataBindings.Add(New System.Windows.Forms.Binding("ColorFondoOLE", Me.ArticulosBindingSource, "Color_Fondo_Vending", True))
        Me.VendingPluPreview.DataBindings.Add(New System.Windows.Forms.Binding("ColorLetraOLE", Me.ArticulosBindingSource, "Color_Letra1_Vending", True))
        Me.VendingPluPreview.DataBindings.Add(New System.Windows.Forms.Binding("LinGraf1", Me.ArticulosBindingSource, "Desc_Grafico_Lin1_Vending", True))
        Me.VendingPluPreview.DataBindings.Add(New System.Windows.Forms.Binding("LinGraf2", Me.ArticulosBindingSource, "Desc_Grafico_Lin2_Vending", True))
        Me.VendingPluPreview.DataBindings.Add(New System.Windows.Forms.Binding("LinGraf3", Me.ArticulosBindingSource, "Desc_Grafico_Lin3_Vending", True))
        Me.VendingPluPreview.DataBindings.Add(New System.Windows.Forms.Binding("RutaImagen", Me.ArticulosBindingSource, "Ruta_Grafico_Vending", True))
        Me.VendingPluPreview.DataBindings.Add(New System.Windows.Forms.Binding("ColorLetraPrecioOLE", Me.ArticulosBindingSource, "Color_Precio_Vending", True))
        Me.VendingPluPreview.DataBindings.Add(New System.Windows.Forms.Binding("ColorBordeOLE", Me.ArticulosBindingSource, "Color_Borde_Vending", True))
        Me.VendingPluPreview.Descripcion = "Descripción Artículo"
        Me.VendingPluPreview.drDatos = Nothing
        Me.VendingPluPreview.FondoColor = System.Drawing.Color.Silver
        Me.VendingPluPreview.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!)
        Me.VendingPluPreview.FontPrecio = New System.Drawing.Font("Microsoft Sans Serif", 16.0!)
        Me.VendingPluPreview.ForeColor = System.Drawing.SystemColors.ControlText
        Me.VendingPluPreview.ForeColorPrecio = System.Drawing.SystemColors.ControlText
        Me.VendingPluPreview.Imagen = Nothing
        Me.VendingPluPreview.LinGraf1 = ""
        Me.VendingPluPreview.LinGraf2 = ""
        Me.VendingPluPreview.LinGraf3 = ""
        Me.VendingPluPreview.Location = New System.Drawing.Point(221, 105)
        Me.VendingPluPreview.Margin = New System.Windows.Forms.Padding(6)
        Me.VendingPluPreview.MinimumSize = New System.Drawing.Size(40, 40)
        Me.VendingPluPreview.Name = "PluVending1"
        Me.VendingPluPreview.PctReduccionPulsado = 0.0!
        Me.VendingPluPreview.Precio = "1,00 €"
        Me.VendingPluPreview.RadioEsquinas = 20
        Me.VendingPluPreview.Reflejo = True
        Me.VendingPluPreview.ReflejoAlto = 0.333!
        Me.VendingPluPreview.ReflejoAncho = 5.0!
        Me.VendingPluPreview.ReflejoAngulo = 135.0!
        Me.VendingPluPreview.ReflejoOpacidad = 0.5!
        Me.VendingPluPreview.RutaImagen = Nothing
        Me.VendingPluPreview.Size = New System.Drawing.Size(154, 170)
        Me.VendingPluPreview.SombraTamanyo = 10
        Me.VendingPluPreview.SoyBoton = False
        Me.VendingPluPreview.TabIndex = 115
        Me.VendingPluPreview.TamanyoBorde = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(458, 155)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(113, 15)
        Me.Label7.TabIndex = 104
        Me.Label7.Text = "Desc. Gráf. Línea 3"
        '
        'Color_Letra1_Vending
        '
        Me.Color_Letra1_Vending.AllowTransparent = False
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Me.Color_Letra1_Vending.Appearance = Appearance4
        Me.Color_Letra1_Vending.DataBindings.Add(New System.Windows.Forms.Binding("ColorOle", Me.ArticulosBindingSource, "Color_Letra1_Vending", True))
        Me.Color_Letra1_Vending.Location = New System.Drawing.Point(597, 206)
        Me.Color_Letra1_Vending.Name = "Color_Letra1_Vending"
        Me.Color_Letra1_Vending.Size = New System.Drawing.Size(144, 22)
        Me.Color_Letra1_Vending.TabIndex = 114
        Me.Color_Letra1_Vending.Text = "Control"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(458, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 15)
        Me.Label6.TabIndex = 103
        Me.Label6.Text = "Desc. Gráf. Línea 2"
        '
        'Color_Fondo_Vending
        '
        Me.Color_Fondo_Vending.AllowTransparent = True
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Me.Color_Fondo_Vending.Appearance = Appearance5
        Me.Color_Fondo_Vending.DataBindings.Add(New System.Windows.Forms.Binding("ColorOle", Me.ArticulosBindingSource, "Color_Fondo_Vending", True))
        Me.Color_Fondo_Vending.Location = New System.Drawing.Point(597, 179)
        Me.Color_Fondo_Vending.Name = "Color_Fondo_Vending"
        Me.Color_Fondo_Vending.Size = New System.Drawing.Size(144, 22)
        Me.Color_Fondo_Vending.TabIndex = 113
        Me.Color_Fondo_Vending.Text = "Control"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(458, 101)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 15)
        Me.Label5.TabIndex = 102
        Me.Label5.Text = "Desc. Gráf. Línea 1"
        '
        'Ruta_Grafico_Vending
        '
        Me.Ruta_Grafico_Vending.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Ruta_Grafico_Vending", True))
        Me.Ruta_Grafico_Vending.Location = New System.Drawing.Point(221, 331)
        Me.Ruta_Grafico_Vending.Name = "Ruta_Grafico_Vending"
        Me.Ruta_Grafico_Vending.Size = New System.Drawing.Size(532, 22)
        Me.Ruta_Grafico_Vending.TabIndex = 112
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(458, 209)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 15)
        Me.Label9.TabIndex = 106
        Me.Label9.Text = "Color de Letra"
        '
        'Desc_Grafico_Lin3_Vending
        '
        Me.Desc_Grafico_Lin3_Vending.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Desc_Grafico_Lin3_Vending", True))
        Me.Desc_Grafico_Lin3_Vending.Location = New System.Drawing.Point(597, 152)
        Me.Desc_Grafico_Lin3_Vending.Name = "Desc_Grafico_Lin3_Vending"
        Me.Desc_Grafico_Lin3_Vending.Size = New System.Drawing.Size(144, 22)
        Me.Desc_Grafico_Lin3_Vending.TabIndex = 111
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(458, 182)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 15)
        Me.Label8.TabIndex = 105
        Me.Label8.Text = "Color de Fondo"
        '
        'Desc_Grafico_Lin2_Vending
        '
        Me.Desc_Grafico_Lin2_Vending.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Desc_Grafico_Lin2_Vending", True))
        Me.Desc_Grafico_Lin2_Vending.Location = New System.Drawing.Point(597, 125)
        Me.Desc_Grafico_Lin2_Vending.Name = "Desc_Grafico_Lin2_Vending"
        Me.Desc_Grafico_Lin2_Vending.Size = New System.Drawing.Size(144, 22)
        Me.Desc_Grafico_Lin2_Vending.TabIndex = 110
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(130, 335)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 15)
        Me.Label10.TabIndex = 107
        Me.Label10.Text = "Ruta Gráfico"
        '
        'Desc_Grafico_Lin1_Vending
        '
        Me.Desc_Grafico_Lin1_Vending.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Desc_Grafico_Lin1_Vending", True))
        Me.Desc_Grafico_Lin1_Vending.Location = New System.Drawing.Point(597, 98)
        Me.Desc_Grafico_Lin1_Vending.Name = "Desc_Grafico_Lin1_Vending"
        Me.Desc_Grafico_Lin1_Vending.Size = New System.Drawing.Size(144, 22)
        Me.Desc_Grafico_Lin1_Vending.TabIndex = 109
        '
        'ExtendedDataTabPage
        '
        Me.ExtendedDataTabPage.Controls.Add(Me.GroupBox2)
        Me.ExtendedDataTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.ExtendedDataTabPage.Name = "UltraTabPageControl3"
        Me.ExtendedDataTabPage.Size = New System.Drawing.Size(965, 453)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.BuscarGraficoGrande)
        Me.GroupBox2.Controls.Add(Me.Descripcion_Ampliada)
        Me.GroupBox2.Controls.Add(Me.LblDescripcion)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Ruta_Grafico_Vending_GrandezPLU)
        Me.GroupBox2.Controls.Add(Me.Ruta_Grafico_Vending_Grande)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(949, 444)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'BuscarGraficoGrande
        '
        Me.BuscarGraficoGrande.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarGraficoGrande.Location = New System.Drawing.Point(806, 363)
        Me.BuscarGraficoGrande.Name = "BuscarGraficoGrande"
        Me.BuscarGraficoGrande.Size = New System.Drawing.Size(36, 22)
        Me.BuscarGraficoGrande.TabIndex = 119
        Me.BuscarGraficoGrande.Text = "..."
        Me.BuscarGraficoGrande.UseVisualStyleBackColor = True
        '
        'Descripcion_Ampliada
        '
        Me.Descripcion_Ampliada.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Ampliada", True))
        Me.Descripcion_Ampliada.Location = New System.Drawing.Point(256, 400)
        Me.Descripcion_Ampliada.Name = "Descripcion_Ampliada"
        Me.Descripcion_Ampliada.Size = New System.Drawing.Size(586, 22)
        Me.Descripcion_Ampliada.TabIndex = 107
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(105, 402)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(131, 15)
        Me.LblDescripcion.TabIndex = 106
        Me.LblDescripcion.Text = "Descripción Ampliada"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(105, 367)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 15)
        Me.Label1.TabIndex = 104
        Me.Label1.Text = "Ruta Gráfico"
        '
        'Ruta_Grafico_Vending_GrandezPLU
        '
        Me.Ruta_Grafico_Vending_GrandezPLU.AltoImagen = 317
        Me.Ruta_Grafico_Vending_GrandezPLU.AnchoImagen = 544
        Me.Ruta_Grafico_Vending_GrandezPLU.Codigo = ""
        Me.Ruta_Grafico_Vending_GrandezPLU.ColorBorde = System.Drawing.Color.Black
        Me.Ruta_Grafico_Vending_GrandezPLU.ColorDegradado = False
        Me.Ruta_Grafico_Vending_GrandezPLU.ColorFondo = System.Drawing.Color.White
        Me.Ruta_Grafico_Vending_GrandezPLU.ColorFondoOle = CType(16777215, Long)
        Me.Ruta_Grafico_Vending_GrandezPLU.ColorLetra = System.Drawing.Color.White
        Me.Ruta_Grafico_Vending_GrandezPLU.ColorLetraOle = CType(16777215, Long)
        Me.Ruta_Grafico_Vending_GrandezPLU.ColorSubtitulo = System.Drawing.Color.Black
        Me.Ruta_Grafico_Vending_GrandezPLU.DataBindings.Add(New System.Windows.Forms.Binding("Foto", Me.ArticulosBindingSource, "Ruta_Grafico_Vending_Grande", True))
        Me.Ruta_Grafico_Vending_GrandezPLU.Deshabilitado = False
        Me.Ruta_Grafico_Vending_GrandezPLU.Enabled = False
        Me.Ruta_Grafico_Vending_GrandezPLU.IndiceEnContenedor = -1
        Me.Ruta_Grafico_Vending_GrandezPLU.Location = New System.Drawing.Point(202, 23)
        Me.Ruta_Grafico_Vending_GrandezPLU.Name = "Ruta_Grafico_Vending_GrandezPLU"
        Me.Ruta_Grafico_Vending_GrandezPLU.RadioImgPorcentaje = 0
        Me.Ruta_Grafico_Vending_GrandezPLU.Size = New System.Drawing.Size(544, 317)
        Me.Ruta_Grafico_Vending_GrandezPLU.Subtitulo = False
        Me.Ruta_Grafico_Vending_GrandezPLU.TabIndex = 0
        Me.Ruta_Grafico_Vending_GrandezPLU.TabStop = False
        Me.Ruta_Grafico_Vending_GrandezPLU.TamanyoBorde = 1
        Me.Ruta_Grafico_Vending_GrandezPLU.Text = "ZPLU1"
        Me.Ruta_Grafico_Vending_GrandezPLU.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        '
        'Ruta_Grafico_Vending_Grande
        '
        Me.Ruta_Grafico_Vending_Grande.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Ruta_Grafico_Vending_Grande", True))
        Me.Ruta_Grafico_Vending_Grande.Location = New System.Drawing.Point(256, 363)
        Me.Ruta_Grafico_Vending_Grande.Name = "Ruta_Grafico_Vending_Grande"
        Me.Ruta_Grafico_Vending_Grande.Size = New System.Drawing.Size(544, 22)
        Me.Ruta_Grafico_Vending_Grande.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Articulo)
        Me.Panel1.Controls.Add(Me.LblCodigo)
        Me.Panel1.Controls.Add(Me.Descripcion)
        Me.Panel1.Controls.Add(Me.CodigoBuscar)
        Me.Panel1.Location = New System.Drawing.Point(5, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(969, 69)
        Me.Panel1.TabIndex = 33
        '
        'Articulo
        '
        Me.Articulo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Articulo", True))
        Me.Articulo.Location = New System.Drawing.Point(252, 22)
        Me.Articulo.Name = "Articulo"
        Me.Articulo.Size = New System.Drawing.Size(137, 22)
        Me.Articulo.TabIndex = 91
        Me.Articulo.Value = Nothing
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(109, 26)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(93, 15)
        Me.LblCodigo.TabIndex = 75
        Me.LblCodigo.Text = "Código Artículo"
        '
        'Descripcion
        '
        Me.Descripcion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Descripcion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Descripcion.Cfg01_ControlEnlace = Nothing
        Me.Descripcion.cfg02_TablaLectura = Nothing
        Me.Descripcion.cfg03_ColumnaLectura = Nothing
        Me.Descripcion.cfg04_ColumnaMostrar = Nothing
        Me.Descripcion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descripcion.Location = New System.Drawing.Point(436, 22)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(422, 22)
        Me.Descripcion.TabIndex = 90
        Me.Descripcion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Descripcion.UseMnemonic = False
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(395, 22)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 79
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'MainTabControl
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance6
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance7.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance7.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance7.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance7.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.Appearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance8.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance8.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance8.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.ClientAreaAppearance = Appearance8
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabControl.Controls.Add(Me.ExtendedDataTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(5, 81)
        Me.MainTabControl.Name = "Marco"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(969, 479)
        Me.MainTabControl.TabIndex = 34
        UltraTab4.Key = "DatosGenerales"
        UltraTab4.TabPage = Me.UltraTabPageControl2
        UltraTab4.Text = "Datos Generales"
        UltraTab5.Key = "Ampliadas"
        UltraTab5.TabPage = Me.ExtendedDataTabPage
        UltraTab5.Text = "Datos Ampliados"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab4, UltraTab5})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(965, 453)
        '
        'BottomToolStrip
        '
        Me.BottomToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.BottomToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BottomToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BottomToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BottomSeparator, Me.SearchArticlesButton})
        Me.BottomToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.BottomToolStrip.Location = New System.Drawing.Point(0, 625)
        Me.BottomToolStrip.Name = "tsInferior"
        Me.BottomToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.BottomToolStrip.Size = New System.Drawing.Size(988, 23)
        Me.BottomToolStrip.TabIndex = 388
        Me.BottomToolStrip.Text = "ToolStrip1"
        '
        'BottomSeparator
        '
        Me.BottomSeparator.Name = "ToolStripSeparatorA"
        Me.BottomSeparator.Size = New System.Drawing.Size(6, 23)
        '
        'SearchArticlesButton
        '
        Me.SearchArticlesButton.Image = Global.FormsBasicos.My.Resources.Resources.ypx
        Me.SearchArticlesButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SearchArticlesButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SearchArticlesButton.Name = "BuscarArticulos"
        Me.SearchArticlesButton.Size = New System.Drawing.Size(145, 20)
        Me.SearchArticlesButton.Text = "Búsqueda de Artículos"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.MainTabControl)
        Me.Panel2.Location = New System.Drawing.Point(7, 45)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(981, 569)
        Me.Panel2.TabIndex = 92
        '
        'ArticulosVendingForm
        '
        Me.ClientSize = New System.Drawing.Size(988, 648)
        Me.Name = "FormArticulos_Vending"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Color_Borde_Vending, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticulosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticulosIdiomasDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Color_Precio_Vending, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Color_Letra1_Vending, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Color_Fondo_Vending, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ruta_Grafico_Vending, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Desc_Grafico_Lin3_Vending, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Desc_Grafico_Lin2_Vending, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Desc_Grafico_Lin1_Vending, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExtendedDataTabPage.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Descripcion_Ampliada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ruta_Grafico_Vending_Grande, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Articulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.BottomToolStrip.ResumeLayout(False)
        Me.BottomToolStrip.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents Descripcion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Articulo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ArticulosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ArticulosIdiomasDataSet As CapaDatos.DsArticulosIdiomas
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents BottomToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents BottomSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SearchArticlesButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ExtendedDataTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Desc_Grafico_Lin3_Vending As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Desc_Grafico_Lin2_Vending As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Desc_Grafico_Lin1_Vending As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Ruta_Grafico_Vending As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Color_Letra1_Vending As CapaUtil.TellaNoEditorColor
    Friend WithEvents Color_Fondo_Vending As CapaUtil.TellaNoEditorColor
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Ruta_Grafico_Vending_GrandezPLU As CapaUtil.zPLU
    Friend WithEvents Ruta_Grafico_Vending_Grande As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Descripcion_Ampliada As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblDescripcion As System.Windows.Forms.Label
    Friend WithEvents VendingPluPreview As CapaUtil.PLUVendingVer34
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Color_Precio_Vending As CapaUtil.TellaNoEditorColor
    Friend WithEvents BuscarGraficoVending As System.Windows.Forms.Button
    Friend WithEvents BuscarGraficoGrande As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Color_Borde_Vending As CapaUtil.TellaNoEditorColor
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
