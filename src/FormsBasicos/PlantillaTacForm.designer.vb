<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlantillaTacForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Series", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Contador_Pedidos_Compra")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Contador_Albaranes_Compras")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Contador_Facturas_Compra")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Contadores_Presupuestos_Venta")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Contadores_Pedidos_Venta")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Contadores_Albaranes_Venta")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Contadores_Facturas_Venta")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva_Incluidor_Venta")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva_Articulo_o_Iva_Cliente_Ventas")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Copias_Facturas_Ventas")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Disenyos_Presupuestos_Venta")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Disenyos_Pedidos_Venta")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Disenyos_Albaranes_Venta")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Disenyos_Facturas_Venta")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cambiar_Presupuestos_De_Serie_Ventas")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cambiar_Pedidos_De_Serie_Ventas")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cambiar_Albaranes_De_Serie_Ventas")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cambiar_Pedidos_De_Serie_Compras")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cambiar_Albaranes_De_Serie_Compras")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibir_Presupuestos_De_Otra_Serie_Ventas")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibir_Pedidos_De_Otra_Serie_Ventas")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibir_Albaranes_De_Otra_Serie_Ventas")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibir_Pedidos_De_Otra_Serie_Compras")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibir_Albaranes_De_Otra_Serie_Compras")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Empresa")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Comercial")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nif")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefonos")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Disenyo_Albaranes_NOValorados_Venta")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Disenyo_Recibos")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Contadores_Pedidos_Programados")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Para_Fra_Rectificativas")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Disenyos_Pedidos_Compra")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Disenyo_Albaranes_Compra")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Seleccionar_Disenyo_AlImprimir")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen_Venta")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen_Compra")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Avisar_Cambio_Precio_Compra")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Iva")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Bloqueada_Para_Presupuestos_Venta")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Bloqueada_Para_Pedidos_Venta")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Bloqueada_Para_Albaranes_Venta")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Bloqueada_Para_Facturas_Venta")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Disenyo_RecibosSEPA")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario_Repeticion_FacturasVenta")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodSignaturaDigital")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Bloqueada_Para_Pedidos_Compras")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Bloqueada_Para_Albaranes_Compras")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Bloqueada_Para_Facturas_Compras")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TerminalesTAC", -1)
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Comu")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ruta_Dest")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.MessageTextEditor = New CapaUtil.TellaNoEditorTexto()
        Me.TemplateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TemplateDataSet = New CapaDatos_Comunicaciones.DsPlantillaTAC()
        Me.SeriesGroupBox = New System.Windows.Forms.GroupBox()
        Me.NoSeriesButton = New CapaUtil.TellaNoBotonClick()
        Me.AllSeriesButton = New CapaUtil.TellaNoBotonClick()
        Me.SeriesGrid = New CapaUtil.TellaNoGrid()
        Me.SeriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SeriesDataSet = New CapaDatos.DsSeries()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.QueueUnsentCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DestinationText = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.ButtonKeyboard = New CapaUtil.TellaNoBotonClick()
        Me.TypeOptionSet = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.GroupBoxSales = New System.Windows.Forms.GroupBox()
        Me.TerminalsGrid = New CapaUtil.TellaNoGrid()
        Me.TerminalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TerminalsDataSet = New CapaDatos_Comunicaciones.DsTerminalesTAC()
        Me.ButtonNoneTerminals = New CapaUtil.TellaNoBotonClick()
        Me.ButtonAllTerminals = New CapaUtil.TellaNoBotonClick()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ManufacturingCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.gp_datos_compra = New System.Windows.Forms.GroupBox()
        Me.chk_pedidos = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.chk_facturas = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.chk_traspasos = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.RegularizationsCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.chk_comstock = New CapaUtil.TellaNoEditorCheck()
        Me.chk_controlP = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.uchk_Pedidos = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.PurchasesCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.zbusca_codigo = New CapaUtil.TellaNoBotonBuscador()
        Me.utxt_descripcion = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.umsk_codigo = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.TemplateLinesRelationSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.FolderBrowser = New System.Windows.Forms.FolderBrowserDialog()
        Me.TemplateLinesSourceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.MessageTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TemplateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TemplateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SeriesGroupBox.SuspendLayout()
        CType(Me.SeriesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DestinationText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TypeOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxSales.SuspendLayout()
        CType(Me.TerminalsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.gp_datos_compra.SuspendLayout()
        CType(Me.utxt_descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TemplateLinesRelationSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        CType(Me.TemplateLinesSourceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(877, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Controls.Add(Me.SeriesGroupBox)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBoxSales)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox3)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(859, 564)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.MessageTextEditor)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 105)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(832, 100)
        Me.GroupBox2.TabIndex = 72
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Mensaje"
        '
        'mensaje
        '
        Me.MessageTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TemplateBindingSource, "Mensaje", True))
        Me.MessageTextEditor.Location = New System.Drawing.Point(6, 19)
        Me.MessageTextEditor.Multiline = True
        Me.MessageTextEditor.Name = "mensaje"
        Me.MessageTextEditor.Size = New System.Drawing.Size(820, 76)
        Me.MessageTextEditor.TabIndex = 1
        '
        'TemplateBindingSource
        '
        Me.TemplateBindingSource.DataMember = "PlantillaTAC"
        Me.TemplateBindingSource.DataSource = Me.TemplateDataSet
        '
        'TemplateDataSet
        '
        Me.TemplateDataSet.DataSetName = "DsPlantillaTAC"
        Me.TemplateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gp_series
        '
        Me.SeriesGroupBox.BackColor = System.Drawing.Color.White
        Me.SeriesGroupBox.Controls.Add(Me.NoSeriesButton)
        Me.SeriesGroupBox.Controls.Add(Me.AllSeriesButton)
        Me.SeriesGroupBox.Controls.Add(Me.SeriesGrid)
        Me.SeriesGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesGroupBox.Location = New System.Drawing.Point(369, 206)
        Me.SeriesGroupBox.Name = "gp_series"
        Me.SeriesGroupBox.Size = New System.Drawing.Size(226, 348)
        Me.SeriesGroupBox.TabIndex = 71
        Me.SeriesGroupBox.TabStop = False
        Me.SeriesGroupBox.Text = "Datos de Facturación"
        '
        'btn_ningunSerie
        '
        Me.NoSeriesButton.BackColor = System.Drawing.Color.Transparent
        Me.NoSeriesButton.CausesValidation = False
        Me.NoSeriesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoSeriesButton.Location = New System.Drawing.Point(148, 314)
        Me.NoSeriesButton.Name = "btn_ningunSerie"
        Me.NoSeriesButton.Size = New System.Drawing.Size(72, 28)
        Me.NoSeriesButton.TabIndex = 69
        Me.NoSeriesButton.TabStop = False
        Me.NoSeriesButton.Text = "NINGUNO"
        Me.NoSeriesButton.UseVisualStyleBackColor = True
        '
        'btn_todosSerie
        '
        Me.AllSeriesButton.BackColor = System.Drawing.Color.Transparent
        Me.AllSeriesButton.CausesValidation = False
        Me.AllSeriesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllSeriesButton.Location = New System.Drawing.Point(6, 314)
        Me.AllSeriesButton.Name = "btn_todosSerie"
        Me.AllSeriesButton.Size = New System.Drawing.Size(72, 28)
        Me.AllSeriesButton.TabIndex = 68
        Me.AllSeriesButton.TabStop = False
        Me.AllSeriesButton.Text = "TODOS"
        Me.AllSeriesButton.UseVisualStyleBackColor = True
        '
        'ug_Series
        '
        Me.SeriesGrid.ArribaAbajo = False
        Me.SeriesGrid.AsignarLayoutEdicion = False
        Me.SeriesGrid.AsignarLayoutLectura = False
        Me.SeriesGrid.BloquearEdicion = False
        Me.SeriesGrid.DataSource = Me.SeriesBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 77
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 114
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Hidden = True
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn14.Hidden = True
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn15.Hidden = True
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn16.Hidden = True
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.Header.VisiblePosition = 17
        UltraGridColumn18.Hidden = True
        UltraGridColumn19.Header.VisiblePosition = 18
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.Header.VisiblePosition = 19
        UltraGridColumn20.Hidden = True
        UltraGridColumn21.Header.VisiblePosition = 20
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.Header.VisiblePosition = 21
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.Header.VisiblePosition = 22
        UltraGridColumn23.Hidden = True
        UltraGridColumn24.Header.VisiblePosition = 23
        UltraGridColumn24.Hidden = True
        UltraGridColumn25.Header.VisiblePosition = 24
        UltraGridColumn25.Hidden = True
        UltraGridColumn26.Header.VisiblePosition = 25
        UltraGridColumn26.Hidden = True
        UltraGridColumn27.Header.VisiblePosition = 26
        UltraGridColumn27.Hidden = True
        UltraGridColumn28.Header.VisiblePosition = 27
        UltraGridColumn28.Hidden = True
        UltraGridColumn29.Header.VisiblePosition = 28
        UltraGridColumn29.Hidden = True
        UltraGridColumn30.Header.VisiblePosition = 29
        UltraGridColumn30.Hidden = True
        UltraGridColumn31.Header.VisiblePosition = 30
        UltraGridColumn31.Hidden = True
        UltraGridColumn32.Header.VisiblePosition = 31
        UltraGridColumn32.Hidden = True
        UltraGridColumn33.Header.VisiblePosition = 32
        UltraGridColumn33.Hidden = True
        UltraGridColumn34.Header.VisiblePosition = 33
        UltraGridColumn34.Hidden = True
        UltraGridColumn35.Header.VisiblePosition = 34
        UltraGridColumn35.Hidden = True
        UltraGridColumn36.Header.VisiblePosition = 35
        UltraGridColumn36.Hidden = True
        UltraGridColumn37.Header.VisiblePosition = 36
        UltraGridColumn37.Hidden = True
        UltraGridColumn38.Header.VisiblePosition = 37
        UltraGridColumn38.Hidden = True
        UltraGridColumn39.Header.VisiblePosition = 38
        UltraGridColumn39.Hidden = True
        UltraGridColumn40.Header.VisiblePosition = 39
        UltraGridColumn40.Hidden = True
        UltraGridColumn41.Header.VisiblePosition = 40
        UltraGridColumn41.Hidden = True
        UltraGridColumn42.Header.VisiblePosition = 41
        UltraGridColumn42.Hidden = True
        UltraGridColumn43.Header.VisiblePosition = 42
        UltraGridColumn43.Hidden = True
        UltraGridColumn44.Header.VisiblePosition = 43
        UltraGridColumn44.Hidden = True
        UltraGridColumn45.Header.VisiblePosition = 44
        UltraGridColumn45.Hidden = True
        UltraGridColumn46.Header.VisiblePosition = 45
        UltraGridColumn46.Hidden = True
        UltraGridColumn47.Header.VisiblePosition = 46
        UltraGridColumn47.Hidden = True
        UltraGridColumn48.Header.VisiblePosition = 47
        UltraGridColumn48.Hidden = True
        UltraGridColumn49.Header.VisiblePosition = 48
        UltraGridColumn49.Hidden = True
        UltraGridColumn50.Header.VisiblePosition = 49
        UltraGridColumn50.Hidden = True
        UltraGridColumn51.Header.VisiblePosition = 50
        UltraGridColumn51.Hidden = True
        UltraGridColumn52.Header.VisiblePosition = 51
        UltraGridColumn52.Hidden = True
        UltraGridColumn53.Header.VisiblePosition = 52
        UltraGridColumn54.Header.VisiblePosition = 53
        UltraGridColumn55.Header.VisiblePosition = 54
        UltraGridColumn56.Header.VisiblePosition = 55
        UltraGridColumn57.Header.VisiblePosition = 56
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57})
        Me.SeriesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.SeriesGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.SeriesGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.ExtendRowSelector
        Me.SeriesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.SeriesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.SeriesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Synchronized
        Appearance1.BackColor = System.Drawing.Color.Lavender
        Appearance1.BackColor2 = System.Drawing.Color.SlateGray
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.SeriesGrid.DisplayLayout.Override.HeaderAppearance = Appearance1
        Me.SeriesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SeriesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Appearance3.ForeColor = System.Drawing.Color.Black
        Me.SeriesGrid.DisplayLayout.Override.RowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.Lavender
        Me.SeriesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance4
        Me.SeriesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Extended
        Me.SeriesGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance5.BackColor = System.Drawing.Color.SlateGray
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Appearance5.ForeColor = System.Drawing.Color.White
        Me.SeriesGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance5
        Me.SeriesGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesGrid.Location = New System.Drawing.Point(6, 20)
        Me.SeriesGrid.Name = "ug_Series"
        Me.SeriesGrid.Size = New System.Drawing.Size(214, 288)
        Me.SeriesGrid.TabIndex = 67
        '
        'SeriesBindingSource
        '
        Me.SeriesBindingSource.DataMember = "Series"
        Me.SeriesBindingSource.DataSource = Me.SeriesDataSet
        '
        'SeriesDataSet
        '
        Me.SeriesDataSet.DataSetName = "DsSeries"
        Me.SeriesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.QueueUnsentCheck)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.DestinationText)
        Me.GroupBox1.Controls.Add(Me.ButtonKeyboard)
        Me.GroupBox1.Controls.Add(Me.TypeOptionSet)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(840, 92)
        Me.GroupBox1.TabIndex = 65
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Parámetros Envío"
        '
        'AcumularNoEnviadosTellaNoEditorCheck
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Me.QueueUnsentCheck.Appearance = Appearance6
        Me.QueueUnsentCheck.BackColor = System.Drawing.Color.Transparent
        Me.QueueUnsentCheck.BitAsociado = 0
        Me.QueueUnsentCheck.BloquearEdicion = False
        Me.QueueUnsentCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "AcumularNoEnviados", True))
        Me.QueueUnsentCheck.Location = New System.Drawing.Point(195, 66)
        Me.QueueUnsentCheck.Name = "AcumularNoEnviadosTellaNoEditorCheck"
        Me.QueueUnsentCheck.Size = New System.Drawing.Size(573, 20)
        Me.QueueUnsentCheck.TabIndex = 69
        Me.QueueUnsentCheck.Text = "Poner en cola envíos no realizados para enviarlos posteriormente"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(195, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 23)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "Ruta Destino"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'utxt_destino
        '
        Me.DestinationText.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TemplateBindingSource, "Ruta", True))
        Me.DestinationText.Location = New System.Drawing.Point(294, 20)
        Me.DestinationText.Name = "utxt_destino"
        Me.DestinationText.Size = New System.Drawing.Size(474, 22)
        Me.DestinationText.TabIndex = 66
        '
        'zteclado
        '
        Me.ButtonKeyboard.BackColor = System.Drawing.Color.Transparent
        Me.ButtonKeyboard.CausesValidation = False
        Me.ButtonKeyboard.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonKeyboard.Location = New System.Drawing.Point(774, 20)
        Me.ButtonKeyboard.Name = "zteclado"
        Me.ButtonKeyboard.Size = New System.Drawing.Size(46, 23)
        Me.ButtonKeyboard.TabIndex = 65
        Me.ButtonKeyboard.TabStop = False
        Me.ButtonKeyboard.Tag = "1"
        Me.ButtonKeyboard.Text = ". . ."
        Me.ButtonKeyboard.UseVisualStyleBackColor = True
        '
        'uopt_tipo
        '
        Appearance7.BackColor = System.Drawing.Color.Transparent
        Appearance7.BackColorDisabled = System.Drawing.SystemColors.GradientInactiveCaption
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TypeOptionSet.Appearance = Appearance7
        Me.TypeOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TypeOptionSet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TemplateBindingSource, "Tipo", True))
        Me.TypeOptionSet.ItemAppearance = Appearance8
        ValueListItem1.DataValue = CType(0, Short)
        ValueListItem1.DisplayText = "Unidad"
        ValueListItem2.DataValue = CType(2, Short)
        ValueListItem2.DisplayText = "Carpeta"
        ValueListItem3.DataValue = CType(3, Short)
        ValueListItem3.DisplayText = "Otros (Mail, Ftp)"
        Me.TypeOptionSet.Items.Add(ValueListItem1)
        Me.TypeOptionSet.Items.Add(ValueListItem2)
        Me.TypeOptionSet.Items.Add(ValueListItem3)
        Me.TypeOptionSet.ItemSpacingVertical = 4
        Me.TypeOptionSet.Location = New System.Drawing.Point(16, 18)
        Me.TypeOptionSet.Name = "uopt_tipo"
        Me.TypeOptionSet.Size = New System.Drawing.Size(146, 58)
        Me.TypeOptionSet.TabIndex = 67
        '
        'gp_ventas
        '
        Me.GroupBoxSales.BackColor = System.Drawing.Color.White
        Me.GroupBoxSales.Controls.Add(Me.TerminalsGrid)
        Me.GroupBoxSales.Controls.Add(Me.ButtonNoneTerminals)
        Me.GroupBoxSales.Controls.Add(Me.ButtonAllTerminals)
        Me.GroupBoxSales.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSales.Location = New System.Drawing.Point(11, 206)
        Me.GroupBoxSales.Name = "gp_ventas"
        Me.GroupBoxSales.Size = New System.Drawing.Size(352, 348)
        Me.GroupBoxSales.TabIndex = 66
        Me.GroupBoxSales.TabStop = False
        Me.GroupBoxSales.Text = "Datos de Ventas"
        '
        'ug_TerminalesTAC
        '
        Me.TerminalsGrid.ArribaAbajo = False
        Me.TerminalsGrid.AsignarLayoutEdicion = False
        Me.TerminalsGrid.AsignarLayoutLectura = False
        Me.TerminalsGrid.BloquearEdicion = False
        Me.TerminalsGrid.DataSource = Me.TerminalsBindingSource
        UltraGridColumn58.Header.VisiblePosition = 0
        UltraGridColumn58.Width = 69
        UltraGridColumn59.Header.VisiblePosition = 1
        UltraGridColumn59.Width = 89
        UltraGridColumn60.Header.VisiblePosition = 2
        UltraGridColumn60.Width = 72
        UltraGridColumn61.Header.VisiblePosition = 3
        UltraGridColumn61.Width = 89
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61})
        Me.TerminalsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.TerminalsGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.TerminalsGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Me.TerminalsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.TerminalsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.TerminalsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Synchronized
        Appearance9.BackColor = System.Drawing.Color.Lavender
        Appearance9.BackColor2 = System.Drawing.Color.SlateGray
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Appearance9.ForeColor = System.Drawing.Color.Black
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TerminalsGrid.DisplayLayout.Override.HeaderAppearance = Appearance9
        Me.TerminalsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TerminalsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.Lavender
        Appearance11.ForeColor = System.Drawing.Color.Black
        Me.TerminalsGrid.DisplayLayout.Override.RowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.Lavender
        Me.TerminalsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance12
        Me.TerminalsGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Extended
        Me.TerminalsGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance13.BackColor = System.Drawing.Color.SlateGray
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Arial"
        Appearance13.FontData.SizeInPoints = 9.0!
        Appearance13.ForeColor = System.Drawing.Color.White
        Me.TerminalsGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance13
        Me.TerminalsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalsGrid.Location = New System.Drawing.Point(6, 19)
        Me.TerminalsGrid.Name = "ug_TerminalesTAC"
        Me.TerminalsGrid.Size = New System.Drawing.Size(340, 289)
        Me.TerminalsGrid.TabIndex = 64
        '
        'TerminalsBindingSource
        '
        Me.TerminalsBindingSource.DataMember = "TerminalesTAC"
        Me.TerminalsBindingSource.DataSource = Me.TerminalsDataSet
        '
        'TerminalsDataSet
        '
        Me.TerminalsDataSet.DataSetName = "DsTerminalesTAC"
        Me.TerminalsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'zbtn_ningun_term
        '
        Me.ButtonNoneTerminals.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoneTerminals.CausesValidation = False
        Me.ButtonNoneTerminals.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoneTerminals.Location = New System.Drawing.Point(274, 314)
        Me.ButtonNoneTerminals.Name = "zbtn_ningun_term"
        Me.ButtonNoneTerminals.Size = New System.Drawing.Size(72, 28)
        Me.ButtonNoneTerminals.TabIndex = 64
        Me.ButtonNoneTerminals.TabStop = False
        Me.ButtonNoneTerminals.Text = "NINGUNO"
        Me.ButtonNoneTerminals.UseVisualStyleBackColor = True
        '
        'zbtn_todos_term
        '
        Me.ButtonAllTerminals.BackColor = System.Drawing.Color.Transparent
        Me.ButtonAllTerminals.CausesValidation = False
        Me.ButtonAllTerminals.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAllTerminals.Location = New System.Drawing.Point(6, 314)
        Me.ButtonAllTerminals.Name = "zbtn_todos_term"
        Me.ButtonAllTerminals.Size = New System.Drawing.Size(72, 28)
        Me.ButtonAllTerminals.TabIndex = 62
        Me.ButtonAllTerminals.TabStop = False
        Me.ButtonAllTerminals.Text = "TODOS"
        Me.ButtonAllTerminals.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.ManufacturingCheck)
        Me.GroupBox3.Controls.Add(Me.gp_datos_compra)
        Me.GroupBox3.Controls.Add(Me.chk_comstock)
        Me.GroupBox3.Controls.Add(Me.chk_controlP)
        Me.GroupBox3.Controls.Add(Me.uchk_Pedidos)
        Me.GroupBox3.Controls.Add(Me.PurchasesCheck)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(601, 209)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(243, 345)
        Me.GroupBox3.TabIndex = 67
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Datos de Compras"
        '
        'chk_fabricacion
        '
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.Name = "Arial"
        Me.ManufacturingCheck.Appearance = Appearance14
        Me.ManufacturingCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "Fabricacion", True))
        Me.ManufacturingCheck.Location = New System.Drawing.Point(16, 102)
        Me.ManufacturingCheck.Name = "chk_fabricacion"
        Me.ManufacturingCheck.Size = New System.Drawing.Size(162, 20)
        Me.ManufacturingCheck.TabIndex = 75
        Me.ManufacturingCheck.Text = "Enviar Fabricación"
        '
        'gp_datos_compra
        '
        Me.gp_datos_compra.Controls.Add(Me.chk_pedidos)
        Me.gp_datos_compra.Controls.Add(Me.chk_facturas)
        Me.gp_datos_compra.Controls.Add(Me.chk_traspasos)
        Me.gp_datos_compra.Controls.Add(Me.RegularizationsCheck)
        Me.gp_datos_compra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gp_datos_compra.Location = New System.Drawing.Point(34, 149)
        Me.gp_datos_compra.Name = "gp_datos_compra"
        Me.gp_datos_compra.Size = New System.Drawing.Size(183, 124)
        Me.gp_datos_compra.TabIndex = 74
        Me.gp_datos_compra.TabStop = False
        '
        'chk_pedidos
        '
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.FontData.SizeInPoints = 9.0!
        Me.chk_pedidos.Appearance = Appearance15
        Me.chk_pedidos.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "PedidosCompra", True))
        Me.chk_pedidos.Location = New System.Drawing.Point(6, 65)
        Me.chk_pedidos.Name = "chk_pedidos"
        Me.chk_pedidos.Size = New System.Drawing.Size(94, 17)
        Me.chk_pedidos.TabIndex = 73
        Me.chk_pedidos.Text = "Pedidos"
        '
        'chk_facturas
        '
        Appearance16.FontData.BoldAsString = "True"
        Appearance16.FontData.SizeInPoints = 9.0!
        Me.chk_facturas.Appearance = Appearance16
        Me.chk_facturas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "FacturasCompra", True))
        Me.chk_facturas.Location = New System.Drawing.Point(6, 87)
        Me.chk_facturas.Name = "chk_facturas"
        Me.chk_facturas.Size = New System.Drawing.Size(147, 24)
        Me.chk_facturas.TabIndex = 72
        Me.chk_facturas.Text = "Albaranes y Facturas"
        '
        'chk_traspasos
        '
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.SizeInPoints = 9.0!
        Me.chk_traspasos.Appearance = Appearance17
        Me.chk_traspasos.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "Traspasos", True))
        Me.chk_traspasos.Location = New System.Drawing.Point(6, 42)
        Me.chk_traspasos.Name = "chk_traspasos"
        Me.chk_traspasos.Size = New System.Drawing.Size(94, 17)
        Me.chk_traspasos.TabIndex = 72
        Me.chk_traspasos.Text = "Traspasos"
        '
        'chk_regularizaciones
        '
        Appearance18.FontData.BoldAsString = "True"
        Appearance18.FontData.SizeInPoints = 9.0!
        Me.RegularizationsCheck.Appearance = Appearance18
        Me.RegularizationsCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "Regularizaciones", True))
        Me.RegularizationsCheck.Location = New System.Drawing.Point(6, 19)
        Me.RegularizationsCheck.Name = "chk_regularizaciones"
        Me.RegularizationsCheck.Size = New System.Drawing.Size(125, 17)
        Me.RegularizationsCheck.TabIndex = 72
        Me.RegularizationsCheck.Text = "Regularizaciones"
        '
        'chk_comstock
        '
        Appearance19.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance19.FontData.BoldAsString = "True"
        Appearance19.FontData.Name = "Arial"
        Me.chk_comstock.Appearance = Appearance19
        Me.chk_comstock.BackColor = System.Drawing.Color.Transparent
        Me.chk_comstock.BitAsociado = 0
        Me.chk_comstock.BloquearEdicion = False
        Me.chk_comstock.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "ComStock", True))
        Me.chk_comstock.Location = New System.Drawing.Point(16, 76)
        Me.chk_comstock.Name = "chk_comstock"
        Me.chk_comstock.Size = New System.Drawing.Size(178, 20)
        Me.chk_comstock.TabIndex = 73
        Me.chk_comstock.Text = "Enviar Comprobación Stock"
        '
        'chk_controlP
        '
        Appearance20.FontData.BoldAsString = "True"
        Appearance20.FontData.Name = "Arial"
        Me.chk_controlP.Appearance = Appearance20
        Me.chk_controlP.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "ControlP", True))
        Me.chk_controlP.Location = New System.Drawing.Point(16, 24)
        Me.chk_controlP.Name = "chk_controlP"
        Me.chk_controlP.Size = New System.Drawing.Size(194, 20)
        Me.chk_controlP.TabIndex = 72
        Me.chk_controlP.Text = "Enviar Control de Presencia"
        '
        'uchk_Pedidos
        '
        Appearance21.FontData.BoldAsString = "True"
        Appearance21.FontData.Name = "Arial"
        Me.uchk_Pedidos.Appearance = Appearance21
        Me.uchk_Pedidos.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "Pedidos", True))
        Me.uchk_Pedidos.Location = New System.Drawing.Point(16, 50)
        Me.uchk_Pedidos.Name = "uchk_Pedidos"
        Me.uchk_Pedidos.Size = New System.Drawing.Size(161, 20)
        Me.uchk_Pedidos.TabIndex = 69
        Me.uchk_Pedidos.Text = "Enviar Pedidos a Central"
        '
        'uchk_Compras
        '
        Appearance22.FontData.BoldAsString = "True"
        Appearance22.FontData.Name = "Arial"
        Me.PurchasesCheck.Appearance = Appearance22
        Me.PurchasesCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "Compras", True))
        Me.PurchasesCheck.Location = New System.Drawing.Point(16, 128)
        Me.PurchasesCheck.Name = "uchk_Compras"
        Me.PurchasesCheck.Size = New System.Drawing.Size(162, 20)
        Me.PurchasesCheck.TabIndex = 68
        Me.PurchasesCheck.Text = "Enviar Datos de Compras"
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(24, 14)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 0
        Me.CodigoLabel.Text = "Código"
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(244, 14)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionLabel.TabIndex = 2
        Me.DescripcionLabel.Text = "Descripción"
        '
        'zbusca_codigo
        '
        Me.zbusca_codigo.CausesValidation = False
        Me.zbusca_codigo.Cfg01_ControlEnlace = Nothing
        Me.zbusca_codigo.Cfg02_TablaSQL = Nothing
        Me.zbusca_codigo.Cfg03_ColumnasSQL = "*"
        Me.zbusca_codigo.Cfg04_WhereSQL = ""
        Me.zbusca_codigo.Cfg05_OrderBySQL = ""
        Me.zbusca_codigo.Cfg06_Enlazado_A_Clave = False
        Me.zbusca_codigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zbusca_codigo.Location = New System.Drawing.Point(182, 12)
        Me.zbusca_codigo.Name = "zbusca_codigo"
        Me.zbusca_codigo.Size = New System.Drawing.Size(35, 21)
        Me.zbusca_codigo.TabIndex = 51
        Me.zbusca_codigo.TabStop = False
        Me.zbusca_codigo.Text = "..."
        Me.zbusca_codigo.UseVisualStyleBackColor = True
        '
        'utxt_descripcion
        '
        Me.utxt_descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TemplateBindingSource, "Descripcion", True))
        Me.utxt_descripcion.Location = New System.Drawing.Point(325, 12)
        Me.utxt_descripcion.Name = "utxt_descripcion"
        Me.utxt_descripcion.Size = New System.Drawing.Size(506, 22)
        Me.utxt_descripcion.TabIndex = 3
        '
        'umsk_codigo
        '
        Me.umsk_codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TemplateBindingSource, "Codigo", True))
        Me.umsk_codigo.Location = New System.Drawing.Point(76, 12)
        Me.umsk_codigo.Name = "umsk_codigo"
        Me.umsk_codigo.Size = New System.Drawing.Size(100, 21)
        Me.umsk_codigo.TabIndex = 1
        '
        'TemplateLinesRelationSource
        '
        Me.TemplateLinesRelationSource.DataMember = "FK_PlantillaTAC_lineasT_PlantillaTAC"
        Me.TemplateLinesRelationSource.DataSource = Me.TemplateBindingSource
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.zbusca_codigo)
        Me.Panel1.Controls.Add(Me.umsk_codigo)
        Me.Panel1.Controls.Add(Me.DescripcionLabel)
        Me.Panel1.Controls.Add(Me.CodigoLabel)
        Me.Panel1.Controls.Add(Me.utxt_descripcion)
        Me.Panel1.Location = New System.Drawing.Point(8, 48)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(853, 52)
        Me.Panel1.TabIndex = 69
        '
        'TellaNoPestanya1
        '
        Appearance23.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance23
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Standard
        Appearance24.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance24.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance24.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance24.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance24.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance24
        Appearance25.BackColor = System.Drawing.Color.White
        Appearance25.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance25.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance25.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance25.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance25.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance25
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(7, 102)
        Me.MainTabControl.Name = "TellaNoPestanya1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(863, 590)
        Me.MainTabControl.TabIndex = 70
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Configuración"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(859, 564)
        '
        'TemplateLinesSourceBindingSource
        '
        Me.TemplateLinesSourceBindingSource.DataMember = "PlantillaTAC_lineasS"
        Me.TemplateLinesSourceBindingSource.DataSource = Me.TemplateDataSet
        '
        'FormPlantillaTAC
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(877, 704)
        Me.Name = "FormPlantillaTAC"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.MessageTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TemplateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TemplateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SeriesGroupBox.ResumeLayout(False)
        CType(Me.SeriesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DestinationText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypeOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxSales.ResumeLayout(False)
        CType(Me.TerminalsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.gp_datos_compra.ResumeLayout(False)
        CType(Me.utxt_descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TemplateLinesRelationSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        CType(Me.TemplateLinesSourceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxSales As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonNoneTerminals As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonAllTerminals As CapaUtil.TellaNoBotonClick
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonKeyboard As CapaUtil.TellaNoBotonClick
    Friend WithEvents DestinationText As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents TemplateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TemplateDataSet As CapaDatos_Comunicaciones.DsPlantillaTAC
    Friend WithEvents utxt_descripcion As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents umsk_codigo As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents TypeOptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents TemplateLinesRelationSource As System.Windows.Forms.BindingSource
    Friend WithEvents zbusca_codigo As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents uchk_Pedidos As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents PurchasesCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents TerminalsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents TerminalsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TerminalsDataSet As CapaDatos_Comunicaciones.DsTerminalesTAC
    Friend WithEvents FolderBrowser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents SeriesGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents NoSeriesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AllSeriesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SeriesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SeriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SeriesDataSet As CapaDatos.DsSeries
    Friend WithEvents TemplateLinesSourceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents chk_controlP As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MessageTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents chk_comstock As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents DescripcionLabel As System.Windows.Forms.Label
    Friend WithEvents gp_datos_compra As System.Windows.Forms.GroupBox
    Friend WithEvents chk_pedidos As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chk_facturas As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chk_traspasos As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents RegularizationsCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents ManufacturingCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents QueueUnsentCheck As CapaUtil.TellaNoEditorCheck
End Class
