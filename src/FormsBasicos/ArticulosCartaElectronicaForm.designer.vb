<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArticulosCartaElectronicaForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Comentario")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Alergia")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Idioma1")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Idioma2")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Idioma3")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Idioma4")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Descripcion_idioma1 = New CapaUtil.TellaNoEditorTexto
        Me.ArticuloBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ArticulosDataSet = New CapaDatos.DsArticulosCartaElectronica
        Me.Label10 = New System.Windows.Forms.Label
        Me.Explicacion_Detallada_Idioma1 = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Ampliada_Idioma1 = New CapaUtil.TellaNoEditorTexto
        Me.Label1 = New System.Windows.Forms.Label
        Me.LblDescripcion = New System.Windows.Forms.Label
        Me.Idioma2TabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Descripcion_Detallada_Idioma2 = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Ampliada_Idioma2 = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Idioma2 = New CapaUtil.TellaNoEditorTexto
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Idioma3TabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Descripcion_Detallada_Idioma3 = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Ampliada_Idioma3 = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Idioma3 = New CapaUtil.TellaNoEditorTexto
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Idioma4TabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Descripcion_Detallada_Idioma4 = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Ampliada_Idioma4 = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Idioma4 = New CapaUtil.TellaNoEditorTexto
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ClearImageButton = New System.Windows.Forms.Button
        Me.AssignImageButton = New System.Windows.Forms.Button
        Me.Ruta_GraficoTellaNoLabelAsociado = New CapaUtil.TellaNoLabelAsociado
        Me.Ruta_Grafico = New CapaUtil.TellaNoPictureBinding
        Me.Label3 = New System.Windows.Forms.Label
        Me.CommentsTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CommentsGrid = New CapaUtil.TellaNoGrid
        Me.CommentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AllergensTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.AllergensGrid = New CapaUtil.TellaNoGrid
        Me.AllergensBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Articulo_Con_Alergias = New CapaUtil.TellaNoEditorCheck
        Me.AllergensDescriptionTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.DescAmpliada_Alergias_Idioma4 = New CapaUtil.TellaNoEditorTexto
        Me.DescAmpliada_Alergias_Idioma3 = New CapaUtil.TellaNoEditorTexto
        Me.DescAmpliada_Alergias_Idioma2 = New CapaUtil.TellaNoEditorTexto
        Me.DescAmpliada_Alergias_Idioma1 = New CapaUtil.TellaNoEditorTexto
        Me.Label2 = New System.Windows.Forms.Label
        Me.Descripcion = New CapaUtil.TellaNoLabelAsociado
        Me.Articulo = New CapaUtil.TellaNoEditorNumerico
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.LblCodigo = New System.Windows.Forms.Label
        Me.MainTabControl = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Descripcion_idioma1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticuloBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticulosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Explicacion_Detallada_Idioma1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Ampliada_Idioma1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Idioma2TabPage.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Descripcion_Detallada_Idioma2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Ampliada_Idioma2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Idioma2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Idioma3TabPage.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.Descripcion_Detallada_Idioma3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Ampliada_Idioma3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Idioma3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Idioma4TabPage.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.Descripcion_Detallada_Idioma4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Ampliada_Idioma4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Idioma4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Ruta_Grafico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CommentsTabPage.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.CommentsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AllergensTabPage.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.AllergensGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AllergensBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AllergensDescriptionTabPage.SuspendLayout()
        CType(Me.DescAmpliada_Alergias_Idioma4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescAmpliada_Alergias_Idioma3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescAmpliada_Alergias_Idioma2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescAmpliada_Alergias_Idioma1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Articulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(894, 608)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(865, 451)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Descripcion_idioma1)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Explicacion_Detallada_Idioma1)
        Me.GroupBox2.Controls.Add(Me.Descripcion_Ampliada_Idioma1)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.LblDescripcion)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(852, 447)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'Descripcion_idioma1
        '
        Me.Descripcion_idioma1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticuloBindingSource, "Descripcion_idioma1", True))
        Me.Descripcion_idioma1.Location = New System.Drawing.Point(195, 54)
        Me.Descripcion_idioma1.Name = "Descripcion_idioma1"
        Me.Descripcion_idioma1.Size = New System.Drawing.Size(380, 22)
        Me.Descripcion_idioma1.TabIndex = 94
        '
        'ArticuloBindingSource
        '
        Me.ArticuloBindingSource.DataMember = "Articulos_CartaElectronica_Cabecera"
        Me.ArticuloBindingSource.DataSource = Me.ArticulosDataSet
        '
        'ArticulosDataSet
        '
        Me.ArticulosDataSet.DataSetName = "DsArticulosCartaElectronica"
        Me.ArticulosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(52, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 15)
        Me.Label10.TabIndex = 93
        Me.Label10.Text = "Descripción"
        '
        'Explicacion_Detallada_Idioma1
        '
        Me.Explicacion_Detallada_Idioma1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticuloBindingSource, "Explicacion_Detallada_Idioma1", True))
        Me.Explicacion_Detallada_Idioma1.Location = New System.Drawing.Point(55, 166)
        Me.Explicacion_Detallada_Idioma1.Multiline = True
        Me.Explicacion_Detallada_Idioma1.Name = "Explicacion_Detallada_Idioma1"
        Me.Explicacion_Detallada_Idioma1.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.Explicacion_Detallada_Idioma1.Size = New System.Drawing.Size(746, 227)
        Me.Explicacion_Detallada_Idioma1.TabIndex = 92
        '
        'Descripcion_Ampliada_Idioma1
        '
        Me.Descripcion_Ampliada_Idioma1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticuloBindingSource, "Descripcion_Ampliada_Idioma1", True))
        Me.Descripcion_Ampliada_Idioma1.Location = New System.Drawing.Point(195, 95)
        Me.Descripcion_Ampliada_Idioma1.Name = "Descripcion_Ampliada_Idioma1"
        Me.Descripcion_Ampliada_Idioma1.Size = New System.Drawing.Size(606, 22)
        Me.Descripcion_Ampliada_Idioma1.TabIndex = 91
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(52, 138)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 15)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Explicación Detallada del Plato"
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(52, 97)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(131, 15)
        Me.LblDescripcion.TabIndex = 77
        Me.LblDescripcion.Text = "Descripción Ampliada"
        '
        'Idioma2TabPage
        '
        Me.Idioma2TabPage.Controls.Add(Me.GroupBox4)
        Me.Idioma2TabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.Idioma2TabPage.Name = "UltraTabPageControl4"
        Me.Idioma2TabPage.Size = New System.Drawing.Size(865, 451)
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.Descripcion_Detallada_Idioma2)
        Me.GroupBox4.Controls.Add(Me.Descripcion_Ampliada_Idioma2)
        Me.GroupBox4.Controls.Add(Me.Descripcion_Idioma2)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Location = New System.Drawing.Point(7, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(852, 447)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        '
        'Descripcion_Detallada_Idioma2
        '
        Me.Descripcion_Detallada_Idioma2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticuloBindingSource, "Descripcion_Detallada_Idioma2", True))
        Me.Descripcion_Detallada_Idioma2.Location = New System.Drawing.Point(55, 166)
        Me.Descripcion_Detallada_Idioma2.Multiline = True
        Me.Descripcion_Detallada_Idioma2.Name = "Descripcion_Detallada_Idioma2"
        Me.Descripcion_Detallada_Idioma2.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.Descripcion_Detallada_Idioma2.Size = New System.Drawing.Size(746, 227)
        Me.Descripcion_Detallada_Idioma2.TabIndex = 99
        '
        'Descripcion_Ampliada_Idioma2
        '
        Me.Descripcion_Ampliada_Idioma2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticuloBindingSource, "Descripcion_Ampliada_Idioma2", True))
        Me.Descripcion_Ampliada_Idioma2.Location = New System.Drawing.Point(195, 95)
        Me.Descripcion_Ampliada_Idioma2.Name = "Descripcion_Ampliada_Idioma2"
        Me.Descripcion_Ampliada_Idioma2.Size = New System.Drawing.Size(606, 22)
        Me.Descripcion_Ampliada_Idioma2.TabIndex = 98
        '
        'Descripcion_Idioma2
        '
        Me.Descripcion_Idioma2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticuloBindingSource, "Descripcion_Idioma2", True))
        Me.Descripcion_Idioma2.Location = New System.Drawing.Point(195, 54)
        Me.Descripcion_Idioma2.Name = "Descripcion_Idioma2"
        Me.Descripcion_Idioma2.Size = New System.Drawing.Size(380, 22)
        Me.Descripcion_Idioma2.TabIndex = 97
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(52, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 15)
        Me.Label4.TabIndex = 96
        Me.Label4.Text = "Descripción"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(52, 138)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(180, 15)
        Me.Label5.TabIndex = 95
        Me.Label5.Text = "Explicación Detallada del Plato"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(52, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(131, 15)
        Me.Label6.TabIndex = 94
        Me.Label6.Text = "Descripción Ampliada"
        '
        'Idioma3TabPage
        '
        Me.Idioma3TabPage.Controls.Add(Me.GroupBox5)
        Me.Idioma3TabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.Idioma3TabPage.Name = "UltraTabPageControl5"
        Me.Idioma3TabPage.Size = New System.Drawing.Size(865, 451)
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.Descripcion_Detallada_Idioma3)
        Me.GroupBox5.Controls.Add(Me.Descripcion_Ampliada_Idioma3)
        Me.GroupBox5.Controls.Add(Me.Descripcion_Idioma3)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Location = New System.Drawing.Point(7, 0)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(852, 447)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        '
        'Descripcion_Detallada_Idioma3
        '
        Me.Descripcion_Detallada_Idioma3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticuloBindingSource, "Descripcion_Detallada_Idioma3", True))
        Me.Descripcion_Detallada_Idioma3.Location = New System.Drawing.Point(55, 166)
        Me.Descripcion_Detallada_Idioma3.Multiline = True
        Me.Descripcion_Detallada_Idioma3.Name = "Descripcion_Detallada_Idioma3"
        Me.Descripcion_Detallada_Idioma3.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.Descripcion_Detallada_Idioma3.Size = New System.Drawing.Size(746, 227)
        Me.Descripcion_Detallada_Idioma3.TabIndex = 99
        '
        'Descripcion_Ampliada_Idioma3
        '
        Me.Descripcion_Ampliada_Idioma3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticuloBindingSource, "Descripcion_Ampliada_Idioma3", True))
        Me.Descripcion_Ampliada_Idioma3.Location = New System.Drawing.Point(195, 95)
        Me.Descripcion_Ampliada_Idioma3.Name = "Descripcion_Ampliada_Idioma3"
        Me.Descripcion_Ampliada_Idioma3.Size = New System.Drawing.Size(606, 22)
        Me.Descripcion_Ampliada_Idioma3.TabIndex = 98
        '
        'Descripcion_Idioma3
        '
        Me.Descripcion_Idioma3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticuloBindingSource, "Descripcion_Idioma3", True))
        Me.Descripcion_Idioma3.Location = New System.Drawing.Point(195, 54)
        Me.Descripcion_Idioma3.Name = "Descripcion_Idioma3"
        Me.Descripcion_Idioma3.Size = New System.Drawing.Size(380, 22)
        Me.Descripcion_Idioma3.TabIndex = 97
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(52, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 15)
        Me.Label7.TabIndex = 96
        Me.Label7.Text = "Descripción"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(52, 138)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(180, 15)
        Me.Label8.TabIndex = 95
        Me.Label8.Text = "Explicación Detallada del Plato"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(52, 97)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(131, 15)
        Me.Label9.TabIndex = 94
        Me.Label9.Text = "Descripción Ampliada"
        '
        'Idioma4TabPage
        '
        Me.Idioma4TabPage.Controls.Add(Me.GroupBox6)
        Me.Idioma4TabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.Idioma4TabPage.Name = "UltraTabPageControl6"
        Me.Idioma4TabPage.Size = New System.Drawing.Size(865, 451)
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.Descripcion_Detallada_Idioma4)
        Me.GroupBox6.Controls.Add(Me.Descripcion_Ampliada_Idioma4)
        Me.GroupBox6.Controls.Add(Me.Descripcion_Idioma4)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Location = New System.Drawing.Point(7, 0)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(852, 447)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        '
        'Descripcion_Detallada_Idioma4
        '
        Me.Descripcion_Detallada_Idioma4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticuloBindingSource, "Descripcion_Detallada_Idioma4", True))
        Me.Descripcion_Detallada_Idioma4.Location = New System.Drawing.Point(55, 166)
        Me.Descripcion_Detallada_Idioma4.Multiline = True
        Me.Descripcion_Detallada_Idioma4.Name = "Descripcion_Detallada_Idioma4"
        Me.Descripcion_Detallada_Idioma4.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.Descripcion_Detallada_Idioma4.Size = New System.Drawing.Size(746, 227)
        Me.Descripcion_Detallada_Idioma4.TabIndex = 99
        '
        'Descripcion_Ampliada_Idioma4
        '
        Me.Descripcion_Ampliada_Idioma4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticuloBindingSource, "Descripcion_Ampliada_Idioma4", True))
        Me.Descripcion_Ampliada_Idioma4.Location = New System.Drawing.Point(195, 95)
        Me.Descripcion_Ampliada_Idioma4.Name = "Descripcion_Ampliada_Idioma4"
        Me.Descripcion_Ampliada_Idioma4.Size = New System.Drawing.Size(606, 22)
        Me.Descripcion_Ampliada_Idioma4.TabIndex = 98
        '
        'Descripcion_Idioma4
        '
        Me.Descripcion_Idioma4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticuloBindingSource, "Descripcion_Idioma4", True))
        Me.Descripcion_Idioma4.Location = New System.Drawing.Point(195, 54)
        Me.Descripcion_Idioma4.Name = "Descripcion_Idioma4"
        Me.Descripcion_Idioma4.Size = New System.Drawing.Size(380, 22)
        Me.Descripcion_Idioma4.TabIndex = 97
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(52, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(75, 15)
        Me.Label11.TabIndex = 96
        Me.Label11.Text = "Descripción"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(52, 138)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(180, 15)
        Me.Label12.TabIndex = 95
        Me.Label12.Text = "Explicación Detallada del Plato"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(52, 97)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(131, 15)
        Me.Label13.TabIndex = 94
        Me.Label13.Text = "Descripción Ampliada"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(865, 451)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.ClearImageButton)
        Me.GroupBox1.Controls.Add(Me.AssignImageButton)
        Me.GroupBox1.Controls.Add(Me.Ruta_GraficoTellaNoLabelAsociado)
        Me.GroupBox1.Controls.Add(Me.Ruta_Grafico)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(852, 447)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'ClearImageButton
        '
        Me.ClearImageButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearImageButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearImageButton.Location = New System.Drawing.Point(643, 366)
        Me.ClearImageButton.Name = "BorrarFoto"
        Me.ClearImageButton.Size = New System.Drawing.Size(135, 32)
        Me.ClearImageButton.TabIndex = 101
        Me.ClearImageButton.Text = "Desasignar Gráfico"
        Me.ClearImageButton.UseVisualStyleBackColor = False
        '
        'AssignImageButton
        '
        Me.AssignImageButton.BackColor = System.Drawing.Color.Transparent
        Me.AssignImageButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignImageButton.Location = New System.Drawing.Point(643, 314)
        Me.AssignImageButton.Name = "AsignarFoto"
        Me.AssignImageButton.Size = New System.Drawing.Size(135, 32)
        Me.AssignImageButton.TabIndex = 100
        Me.AssignImageButton.Text = "Asignar Gráfico"
        Me.AssignImageButton.UseVisualStyleBackColor = False
        '
        'Ruta_GraficoTellaNoLabelAsociado
        '
        Me.Ruta_GraficoTellaNoLabelAsociado.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Ruta_GraficoTellaNoLabelAsociado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ruta_GraficoTellaNoLabelAsociado.Cfg01_ControlEnlace = Nothing
        Me.Ruta_GraficoTellaNoLabelAsociado.cfg02_TablaLectura = Nothing
        Me.Ruta_GraficoTellaNoLabelAsociado.cfg03_ColumnaLectura = Nothing
        Me.Ruta_GraficoTellaNoLabelAsociado.cfg04_ColumnaMostrar = Nothing
        Me.Ruta_GraficoTellaNoLabelAsociado.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArticuloBindingSource, "Ruta_Grafico", True))
        Me.Ruta_GraficoTellaNoLabelAsociado.Location = New System.Drawing.Point(143, 48)
        Me.Ruta_GraficoTellaNoLabelAsociado.Name = "Ruta_GraficoTellaNoLabelAsociado"
        Me.Ruta_GraficoTellaNoLabelAsociado.Size = New System.Drawing.Size(478, 21)
        Me.Ruta_GraficoTellaNoLabelAsociado.TabIndex = 99
        Me.Ruta_GraficoTellaNoLabelAsociado.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ruta_GraficoTellaNoLabelAsociado.UseMnemonic = False
        '
        'Ruta_Grafico
        '
        Me.Ruta_Grafico.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ruta_Grafico.DataBindings.Add(New System.Windows.Forms.Binding("RutaImagen", Me.ArticuloBindingSource, "Ruta_Grafico", True))
        Me.Ruta_Grafico.Location = New System.Drawing.Point(77, 81)
        Me.Ruta_Grafico.Name = "Ruta_Grafico"
        Me.Ruta_Grafico.Size = New System.Drawing.Size(544, 317)
        Me.Ruta_Grafico.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ruta_Grafico.TabIndex = 95
        Me.Ruta_Grafico.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(74, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 15)
        Me.Label3.TabIndex = 93
        Me.Label3.Text = "Gráfico"
        '
        'CommentsTabPage
        '
        Me.CommentsTabPage.Controls.Add(Me.GroupBox3)
        Me.CommentsTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.CommentsTabPage.Name = "UltraTabPageControl3"
        Me.CommentsTabPage.Size = New System.Drawing.Size(865, 451)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.CommentsGrid)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(852, 447)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        '
        'CommentsGrid
        '
        Me.CommentsGrid.ArribaAbajo = False
        Me.CommentsGrid.AsignarLayoutEdicion = True
        Me.CommentsGrid.AsignarLayoutLectura = False
        Me.CommentsGrid.BloquearEdicion = False
        Me.CommentsGrid.DataSource = Me.CommentsBindingSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CommentsGrid.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4})
        Me.CommentsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.CommentsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.CommentsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.CommentsGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.CommentsGrid.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.CommentsGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.CommentsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CommentsGrid.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CommentsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance10
        Me.CommentsGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.CommentsGrid.Location = New System.Drawing.Point(9, 17)
        Me.CommentsGrid.Name = "GridComentarios"
        Me.CommentsGrid.Size = New System.Drawing.Size(836, 424)
        Me.CommentsGrid.TabIndex = 0
        '
        'CommentsBindingSource
        '
        Me.CommentsBindingSource.DataMember = "FK_Articulos_CartaElectronica_Lineas_Articulos_CartaElectronica_Cabecera"
        Me.CommentsBindingSource.DataSource = Me.ArticuloBindingSource
        '
        'AllergensTabPage
        '
        Me.AllergensTabPage.Controls.Add(Me.GroupBox7)
        Me.AllergensTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.AllergensTabPage.Name = "UltraTabPageControl7"
        Me.AllergensTabPage.Size = New System.Drawing.Size(865, 451)
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.AllergensGrid)
        Me.GroupBox7.Controls.Add(Me.Articulo_Con_Alergias)
        Me.GroupBox7.Location = New System.Drawing.Point(7, 0)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(852, 447)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        '
        'AllergensGrid
        '
        Me.AllergensGrid.ArribaAbajo = False
        Me.AllergensGrid.AsignarLayoutEdicion = True
        Me.AllergensGrid.AsignarLayoutLectura = False
        Me.AllergensGrid.BloquearEdicion = False
        Me.AllergensGrid.DataSource = Me.AllergensBindingSource
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AllergensGrid.DisplayLayout.Appearance = Appearance11
        UltraGridColumn5.Header.VisiblePosition = 0
        UltraGridColumn6.Header.VisiblePosition = 1
        UltraGridColumn7.Header.VisiblePosition = 2
        UltraGridColumn8.Header.VisiblePosition = 3
        UltraGridColumn9.Header.VisiblePosition = 4
        UltraGridColumn10.Header.VisiblePosition = 5
        UltraGridColumn11.Header.VisiblePosition = 6
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11})
        Me.AllergensGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.AllergensGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.AllergensGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance12.ForeColor = System.Drawing.Color.Black
        Me.AllergensGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.AllergensGrid.DisplayLayout.Override.FixedRowAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.AllergensGrid.DisplayLayout.Override.HeaderAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.AllergensGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AllergensGrid.DisplayLayout.Override.RowAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AllergensGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance17
        Appearance18.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance20
        Me.AllergensGrid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.AllergensGrid.Location = New System.Drawing.Point(6, 40)
        Me.AllergensGrid.Name = "GridAlergias"
        Me.AllergensGrid.Size = New System.Drawing.Size(840, 401)
        Me.AllergensGrid.TabIndex = 3
        '
        'AllergensBindingSource
        '
        Me.AllergensBindingSource.DataMember = "FK_Articulos_Alergias_CartaElectronica_Lineas_Articulos_CartaElectronica_Cabecera"
        Me.AllergensBindingSource.DataSource = Me.ArticuloBindingSource
        '
        'Articulo_Con_Alergias
        '
        Appearance21.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance21.FontData.BoldAsString = "True"
        Appearance21.FontData.Name = "Arial"
        Appearance21.FontData.SizeInPoints = 9.0!
        Me.Articulo_Con_Alergias.Appearance = Appearance21
        Me.Articulo_Con_Alergias.BackColor = System.Drawing.Color.Transparent
        Me.Articulo_Con_Alergias.BitAsociado = 0
        Me.Articulo_Con_Alergias.BloquearEdicion = False
        Me.Articulo_Con_Alergias.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticuloBindingSource, "Articulo_Con_Alergias", True))
        Me.Articulo_Con_Alergias.Location = New System.Drawing.Point(6, 14)
        Me.Articulo_Con_Alergias.Name = "Articulo_Con_Alergias"
        Me.Articulo_Con_Alergias.Size = New System.Drawing.Size(222, 20)
        Me.Articulo_Con_Alergias.TabIndex = 2
        Me.Articulo_Con_Alergias.Text = "Artículo con Productos Alérgenos"
        '
        'AllergensDescriptionTabPage
        '
        Me.AllergensDescriptionTabPage.Controls.Add(Me.Label15)
        Me.AllergensDescriptionTabPage.Controls.Add(Me.Label16)
        Me.AllergensDescriptionTabPage.Controls.Add(Me.Label14)
        Me.AllergensDescriptionTabPage.Controls.Add(Me.DescAmpliada_Alergias_Idioma4)
        Me.AllergensDescriptionTabPage.Controls.Add(Me.DescAmpliada_Alergias_Idioma3)
        Me.AllergensDescriptionTabPage.Controls.Add(Me.DescAmpliada_Alergias_Idioma2)
        Me.AllergensDescriptionTabPage.Controls.Add(Me.DescAmpliada_Alergias_Idioma1)
        Me.AllergensDescriptionTabPage.Controls.Add(Me.Label2)
        Me.AllergensDescriptionTabPage.Location = New System.Drawing.Point(1, 23)
        Me.AllergensDescriptionTabPage.Name = "UltraTabPageControl8"
        Me.AllergensDescriptionTabPage.Size = New System.Drawing.Size(865, 451)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(448, 237)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(182, 15)
        Me.Label15.TabIndex = 91
        Me.Label15.Text = "Descripción Ampliada Idioma 1"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(34, 237)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(182, 15)
        Me.Label16.TabIndex = 90
        Me.Label16.Text = "Descripción Ampliada Idioma 1"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(448, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(182, 15)
        Me.Label14.TabIndex = 89
        Me.Label14.Text = "Descripción Ampliada Idioma 1"
        '
        'DescAmpliada_Alergias_Idioma4
        '
        Me.DescAmpliada_Alergias_Idioma4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticuloBindingSource, "DescAmpliada_Alergias_Idioma4", True))
        Me.DescAmpliada_Alergias_Idioma4.Location = New System.Drawing.Point(446, 261)
        Me.DescAmpliada_Alergias_Idioma4.Multiline = True
        Me.DescAmpliada_Alergias_Idioma4.Name = "DescAmpliada_Alergias_Idioma4"
        Me.DescAmpliada_Alergias_Idioma4.Size = New System.Drawing.Size(390, 177)
        Me.DescAmpliada_Alergias_Idioma4.TabIndex = 88
        '
        'DescAmpliada_Alergias_Idioma3
        '
        Me.DescAmpliada_Alergias_Idioma3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticuloBindingSource, "DescAmpliada_Alergias_Idioma3", True))
        Me.DescAmpliada_Alergias_Idioma3.Location = New System.Drawing.Point(32, 261)
        Me.DescAmpliada_Alergias_Idioma3.Multiline = True
        Me.DescAmpliada_Alergias_Idioma3.Name = "DescAmpliada_Alergias_Idioma3"
        Me.DescAmpliada_Alergias_Idioma3.Size = New System.Drawing.Size(390, 177)
        Me.DescAmpliada_Alergias_Idioma3.TabIndex = 87
        '
        'DescAmpliada_Alergias_Idioma2
        '
        Me.DescAmpliada_Alergias_Idioma2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticuloBindingSource, "DescAmpliada_Alergias_Idioma2", True))
        Me.DescAmpliada_Alergias_Idioma2.Location = New System.Drawing.Point(446, 47)
        Me.DescAmpliada_Alergias_Idioma2.Multiline = True
        Me.DescAmpliada_Alergias_Idioma2.Name = "DescAmpliada_Alergias_Idioma2"
        Me.DescAmpliada_Alergias_Idioma2.Size = New System.Drawing.Size(390, 177)
        Me.DescAmpliada_Alergias_Idioma2.TabIndex = 86
        '
        'DescAmpliada_Alergias_Idioma1
        '
        Me.DescAmpliada_Alergias_Idioma1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticuloBindingSource, "DescAmpliada_Alergias_Idioma1", True))
        Me.DescAmpliada_Alergias_Idioma1.Location = New System.Drawing.Point(32, 47)
        Me.DescAmpliada_Alergias_Idioma1.Multiline = True
        Me.DescAmpliada_Alergias_Idioma1.Name = "DescAmpliada_Alergias_Idioma1"
        Me.DescAmpliada_Alergias_Idioma1.Size = New System.Drawing.Size(390, 177)
        Me.DescAmpliada_Alergias_Idioma1.TabIndex = 85
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(34, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(182, 15)
        Me.Label2.TabIndex = 84
        Me.Label2.Text = "Descripción Ampliada Idioma 1"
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
        Me.Descripcion.Location = New System.Drawing.Point(386, 17)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(422, 22)
        Me.Descripcion.TabIndex = 90
        Me.Descripcion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Descripcion.UseMnemonic = False
        '
        'Articulo
        '
        Me.Articulo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticuloBindingSource, "Articulo", True))
        Me.Articulo.Location = New System.Drawing.Point(202, 17)
        Me.Articulo.Name = "Articulo"
        Me.Articulo.Size = New System.Drawing.Size(137, 22)
        Me.Articulo.TabIndex = 80
        Me.Articulo.Value = Nothing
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(345, 17)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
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
        Me.LblCodigo.Location = New System.Drawing.Point(59, 21)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(93, 15)
        Me.LblCodigo.TabIndex = 75
        Me.LblCodigo.Text = "Código Artículo"
        '
        'MainTabControl
        '
        Appearance22.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance22
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance23.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.Appearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.White
        Appearance24.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance24.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance24.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance24.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance24.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.ClientAreaAppearance = Appearance24
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabControl.Controls.Add(Me.CommentsTabPage)
        Me.MainTabControl.Controls.Add(Me.Idioma2TabPage)
        Me.MainTabControl.Controls.Add(Me.Idioma3TabPage)
        Me.MainTabControl.Controls.Add(Me.Idioma4TabPage)
        Me.MainTabControl.Controls.Add(Me.AllergensTabPage)
        Me.MainTabControl.Controls.Add(Me.AllergensDescriptionTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(6, 71)
        Me.MainTabControl.Name = "Marco"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(869, 477)
        Me.MainTabControl.TabIndex = 31
        UltraTab1.Key = "Idioma1"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Idioma 1"
        UltraTab2.Key = "Idioma2"
        UltraTab2.TabPage = Me.Idioma2TabPage
        UltraTab2.Text = "Idioma 2"
        UltraTab3.Key = "Idioma3"
        UltraTab3.TabPage = Me.Idioma3TabPage
        UltraTab3.Text = "Idioma 3"
        UltraTab4.Key = "Idioma4"
        UltraTab4.TabPage = Me.Idioma4TabPage
        UltraTab4.Text = "Idioma 4"
        UltraTab5.TabPage = Me.UltraTabPageControl2
        UltraTab5.Text = "Gráfico"
        UltraTab6.Key = "Comentarios"
        UltraTab6.TabPage = Me.CommentsTabPage
        UltraTab6.Text = "Comentarios"
        UltraTab7.TabPage = Me.AllergensTabPage
        UltraTab7.Text = "Alérgenos"
        UltraTab8.TabPage = Me.AllergensDescriptionTabPage
        UltraTab8.Text = "Descripción Ampliada Alérgenos"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6, UltraTab7, UltraTab8})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(865, 451)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Articulo)
        Me.Panel1.Controls.Add(Me.LblCodigo)
        Me.Panel1.Controls.Add(Me.Descripcion)
        Me.Panel1.Controls.Add(Me.CodigoBuscar)
        Me.Panel1.Location = New System.Drawing.Point(6, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(869, 59)
        Me.Panel1.TabIndex = 32
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.MainTabControl)
        Me.Panel2.Location = New System.Drawing.Point(6, 45)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(882, 557)
        Me.Panel2.TabIndex = 33
        '
        'FormArticulosCartaElectronica
        '
        Me.ClientSize = New System.Drawing.Size(894, 608)
        Me.Name = "FormArticulosCartaElectronica"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Descripcion_idioma1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticuloBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticulosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Explicacion_Detallada_Idioma1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Ampliada_Idioma1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Idioma2TabPage.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Descripcion_Detallada_Idioma2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Ampliada_Idioma2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Idioma2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Idioma3TabPage.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.Descripcion_Detallada_Idioma3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Ampliada_Idioma3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Idioma3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Idioma4TabPage.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.Descripcion_Detallada_Idioma4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Ampliada_Idioma4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Idioma4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Ruta_Grafico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CommentsTabPage.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.CommentsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AllergensTabPage.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.AllergensGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AllergensBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AllergensDescriptionTabPage.ResumeLayout(False)
        Me.AllergensDescriptionTabPage.PerformLayout()
        CType(Me.DescAmpliada_Alergias_Idioma4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescAmpliada_Alergias_Idioma3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescAmpliada_Alergias_Idioma2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescAmpliada_Alergias_Idioma1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Articulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents LblDescripcion As System.Windows.Forms.Label
    Friend WithEvents Articulo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ArticuloBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ArticulosDataSet As CapaDatos.DsArticulosCartaElectronica
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Descripcion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CommentsTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CommentsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents CommentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Explicacion_Detallada_Idioma1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Ampliada_Idioma1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Idioma2TabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Idioma3TabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Idioma4TabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Descripcion_idioma1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Descripcion_Detallada_Idioma2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Ampliada_Idioma2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Idioma2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Detallada_Idioma3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Ampliada_Idioma3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Idioma3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Idioma4 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Detallada_Idioma4 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Ampliada_Idioma4 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Ruta_Grafico As CapaUtil.TellaNoPictureBinding
    Friend WithEvents Ruta_GraficoTellaNoLabelAsociado As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AllergensTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Articulo_Con_Alergias As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AllergensBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AllergensDescriptionTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents DescAmpliada_Alergias_Idioma4 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DescAmpliada_Alergias_Idioma3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DescAmpliada_Alergias_Idioma2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DescAmpliada_Alergias_Idioma1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AllergensGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ClearImageButton As System.Windows.Forms.Button
    Friend WithEvents AssignImageButton As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel

End Class
