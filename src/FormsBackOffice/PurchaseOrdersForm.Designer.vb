<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PurchaseOrdersForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Pedido")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Pedido")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Articulo")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coeficiente")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Regaladas")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Servidas")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Pendientes")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Servidas_Regalo")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Pendientes_Regalo")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Servido")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Pendiente")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Indice_Coeficiente")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Lote")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Caducidad")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Observaciones")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impresion_Alternativo")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Pedidos_Sublineas_TyC_Pedidos_Lineas")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Pedidos_Sublineas_TyC_Pedidos_Lineas", 0)
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Pedido")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Pedido")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Servidas")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Pendientes")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PurchaseOrdersForm))
        Me.DataTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.TotalServidoTitleLabel = New System.Windows.Forms.Label()
        Me.Fecha_FacturaLabel = New System.Windows.Forms.Label()
        Me.Total_ServidoLabel = New CapaUtil.TellaNoLabelFormat()
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPedidos = New CapaDatos_Stocks.DsPedidos()
        Me.Total_PendienteLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TotalsGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Total_AlbaranLabel = New System.Windows.Forms.Label()
        Me.Total_BaseLabel1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_IVALabel1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_RELabel1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_PedidoLabel = New CapaUtil.TellaNoLabelFormat()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Total_RE_1Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_RE_2Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_RE_3Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_RE_4Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_RE_5Label = New CapaUtil.TellaNoLabelFormat()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Por_RE_1Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Por_RE_2Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Por_RE_3Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Por_RE_4Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Por_RE_5Label = New CapaUtil.TellaNoLabelFormat()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Total_IVA_1Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_IVA_2Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_IVA_3Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_IVA_4Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_IVA_5Label = New CapaUtil.TellaNoLabelFormat()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Por_IVA_1Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Por_IVA_2Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Por_IVA_3Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Por_IVA_4Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Por_IVA_5Label = New CapaUtil.TellaNoLabelFormat()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Total_Base_1Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Base_2Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Base_3Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Base_4Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Base_5Label = New CapaUtil.TellaNoLabelFormat()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BuscarSerie = New CapaUtil.TellaNoBotonClick()
        Me.Serie_PedidoLabel = New System.Windows.Forms.Label()
        Me.lblSerie = New CapaUtil.TellaNoLabelFormat()
        Me.PedidoConfirmadoLabel = New System.Windows.Forms.Label()
        Me.PedidoValidadoEditor = New CapaUtil.TellaNoEditorCheck()
        Me.MtoProveedores = New CapaUtil.TellaNoBotonMto()
        Me.ProvBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.AtencionDeEditor = New CapaUtil.TellaNoEditorTexto()
        Me.A_la_atencion_deLabel = New System.Windows.Forms.Label()
        Me.SolicitadoPorEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Solicitado_PorLabel = New System.Windows.Forms.Label()
        Me.LugarEntregaEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Lugar_EntregaLabel = New System.Windows.Forms.Label()
        Me.PlazoEntregaEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Plazo_EntregaLabel = New System.Windows.Forms.Label()
        Me.ServidoUltraOptionSet = New CapaUtil.TellaNoEditorOption()
        Me.CodPedidoProveedorEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Cod_Pedido_ProveedorLabel = New System.Windows.Forms.Label()
        Me.FechaEntregaEditor = New CapaUtil.TellaNoEditorFecha()
        Me.Fecha_EntregaLabel = New System.Windows.Forms.Label()
        Me.FechaPedidoEditor = New CapaUtil.TellaNoEditorFecha()
        Me.FechaPedidoLabel = New System.Windows.Forms.Label()
        Me.CAProveedor = New CapaUtil.TellaNoLabelAsociado()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.Cod_ProveedorUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico()
        Me.Cod_ProveedorLabel = New System.Windows.Forms.Label()
        Me.CodPedidoEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.LinesGrid = New CapaUtil.TellaNoGrid()
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.MainToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.PlantillasButton = New System.Windows.Forms.ToolStripButton()
        Me.ImprimirPedidoButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ImprimirPedidoMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GenerarPdfMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnviarPdfMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportarButton = New System.Windows.Forms.ToolStripButton()
        Me.CrearArticulosButton = New System.Windows.Forms.ToolStripButton()
        Me.TraspasarSerieButton = New System.Windows.Forms.ToolStripButton()
        Me.VerStockLineaButton = New System.Windows.Forms.ToolStripButton()
        Me.VerTyCButton = New System.Windows.Forms.ToolStripButton()
        Me.TeldalinButton = New System.Windows.Forms.ToolStripButton()
        Me.ImpresionDialog = New System.Windows.Forms.PrintDialog()
        Me.EnviarExcelMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelPpal.SuspendLayout()
        Me.DataTabPage.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPedidos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TotalsGroupBox.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AtencionDeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SolicitadoPorEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LugarEntregaEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlazoEntregaEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServidoUltraOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodPedidoProveedorEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaEntregaEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaPedidoEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cod_ProveedorUltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodPedidoEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.MainToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainToolStrip)
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(984, 693)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainToolStrip, 0)
        '
        'DataTabPage
        '
        Me.DataTabPage.Controls.Add(Me.GroupBox8)
        Me.DataTabPage.Controls.Add(Me.TotalsGroupBox)
        Me.DataTabPage.Controls.Add(Me.GroupBox6)
        Me.DataTabPage.Controls.Add(Me.GroupBox5)
        Me.DataTabPage.Controls.Add(Me.GroupBox4)
        Me.DataTabPage.Controls.Add(Me.GroupBox3)
        Me.DataTabPage.Controls.Add(Me.GroupBox2)
        Me.DataTabPage.Controls.Add(Me.GroupBox1)
        Me.DataTabPage.Controls.Add(Me.LinesGrid)
        Me.DataTabPage.Location = New System.Drawing.Point(1, 23)
        Me.DataTabPage.Name = "UltraTabPageControl1"
        Me.DataTabPage.Size = New System.Drawing.Size(966, 595)
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.TotalServidoTitleLabel)
        Me.GroupBox8.Controls.Add(Me.Fecha_FacturaLabel)
        Me.GroupBox8.Controls.Add(Me.Total_ServidoLabel)
        Me.GroupBox8.Controls.Add(Me.Total_PendienteLabel)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(769, 425)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(184, 151)
        Me.GroupBox8.TabIndex = 410
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "ESTADO DEL PEDIDO"
        '
        'TotalServidoTitleLabel
        '
        Me.TotalServidoTitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TotalServidoTitleLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalServidoTitleLabel.Location = New System.Drawing.Point(35, 27)
        Me.TotalServidoTitleLabel.Name = "Cod_FacturaLabel"
        Me.TotalServidoTitleLabel.Size = New System.Drawing.Size(114, 14)
        Me.TotalServidoTitleLabel.TabIndex = 88
        Me.TotalServidoTitleLabel.Text = "Total Servido"
        Me.TotalServidoTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fecha_FacturaLabel
        '
        Me.Fecha_FacturaLabel.BackColor = System.Drawing.Color.Transparent
        Me.Fecha_FacturaLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_FacturaLabel.Location = New System.Drawing.Point(35, 89)
        Me.Fecha_FacturaLabel.Name = "Fecha_FacturaLabel"
        Me.Fecha_FacturaLabel.Size = New System.Drawing.Size(114, 14)
        Me.Fecha_FacturaLabel.TabIndex = 90
        Me.Fecha_FacturaLabel.Text = "Total Pendiente"
        Me.Fecha_FacturaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Total_ServidoLabel
        '
        Me.Total_ServidoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_ServidoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_ServidoLabel.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_Servido", True))
        Me.Total_ServidoLabel.ForeColor = System.Drawing.Color.Black
        Me.Total_ServidoLabel.Location = New System.Drawing.Point(35, 47)
        Me.Total_ServidoLabel.Name = "Total_ServidoLabel1"
        Me.Total_ServidoLabel.Size = New System.Drawing.Size(114, 23)
        Me.Total_ServidoLabel.TabIndex = 89
        Me.Total_ServidoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_ServidoLabel.Value = Nothing
        Me.Total_ServidoLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "Pedidos_Cabecera"
        Me.HeaderBindingSource.DataSource = Me.DsPedidos
        '
        'DsPedidos
        '
        Me.DsPedidos.DataSetName = "DsPedidos"
        Me.DsPedidos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Total_PendienteLabel
        '
        Me.Total_PendienteLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_PendienteLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_PendienteLabel.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_Pendiente", True))
        Me.Total_PendienteLabel.ForeColor = System.Drawing.Color.Black
        Me.Total_PendienteLabel.Location = New System.Drawing.Point(35, 106)
        Me.Total_PendienteLabel.Name = "Total_PendienteLabel1"
        Me.Total_PendienteLabel.Size = New System.Drawing.Size(114, 23)
        Me.Total_PendienteLabel.TabIndex = 91
        Me.Total_PendienteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_PendienteLabel.Value = Nothing
        Me.Total_PendienteLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'TotalsGroupBox
        '
        Me.TotalsGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.TotalsGroupBox.Controls.Add(Me.Label1)
        Me.TotalsGroupBox.Controls.Add(Me.Label2)
        Me.TotalsGroupBox.Controls.Add(Me.Label3)
        Me.TotalsGroupBox.Controls.Add(Me.Total_AlbaranLabel)
        Me.TotalsGroupBox.Controls.Add(Me.Total_BaseLabel1)
        Me.TotalsGroupBox.Controls.Add(Me.Total_IVALabel1)
        Me.TotalsGroupBox.Controls.Add(Me.Total_RELabel1)
        Me.TotalsGroupBox.Controls.Add(Me.Total_PedidoLabel)
        Me.TotalsGroupBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalsGroupBox.Location = New System.Drawing.Point(539, 425)
        Me.TotalsGroupBox.Name = "GroupBox7"
        Me.TotalsGroupBox.Size = New System.Drawing.Size(207, 151)
        Me.TotalsGroupBox.TabIndex = 409
        Me.TotalsGroupBox.TabStop = False
        Me.TotalsGroupBox.Text = "TOTALES"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 14)
        Me.Label1.TabIndex = 78
        Me.Label1.Text = "Total Bases"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 14)
        Me.Label2.TabIndex = 80
        Me.Label2.Text = "Total IVA"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 14)
        Me.Label3.TabIndex = 82
        Me.Label3.Text = "Total RE"
        '
        'Total_AlbaranLabel
        '
        Me.Total_AlbaranLabel.AutoSize = True
        Me.Total_AlbaranLabel.Location = New System.Drawing.Point(3, 130)
        Me.Total_AlbaranLabel.Name = "Total_AlbaranLabel"
        Me.Total_AlbaranLabel.Size = New System.Drawing.Size(74, 14)
        Me.Total_AlbaranLabel.TabIndex = 84
        Me.Total_AlbaranLabel.Text = "Total Pedido"
        '
        'Total_BaseLabel1
        '
        Me.Total_BaseLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_BaseLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_BaseLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_Base", True))
        Me.Total_BaseLabel1.ForeColor = System.Drawing.Color.Black
        Me.Total_BaseLabel1.Location = New System.Drawing.Point(113, 18)
        Me.Total_BaseLabel1.Name = "Total_BaseLabel1"
        Me.Total_BaseLabel1.Size = New System.Drawing.Size(83, 23)
        Me.Total_BaseLabel1.TabIndex = 81
        Me.Total_BaseLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_BaseLabel1.Value = Nothing
        Me.Total_BaseLabel1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_IVALabel1
        '
        Me.Total_IVALabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_IVALabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_IVALabel1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_IVA", True))
        Me.Total_IVALabel1.ForeColor = System.Drawing.Color.Black
        Me.Total_IVALabel1.Location = New System.Drawing.Point(113, 49)
        Me.Total_IVALabel1.Name = "Total_IVALabel1"
        Me.Total_IVALabel1.Size = New System.Drawing.Size(83, 23)
        Me.Total_IVALabel1.TabIndex = 83
        Me.Total_IVALabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_IVALabel1.Value = Nothing
        Me.Total_IVALabel1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_RELabel1
        '
        Me.Total_RELabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_RELabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_RELabel1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_RE", True))
        Me.Total_RELabel1.ForeColor = System.Drawing.Color.Black
        Me.Total_RELabel1.Location = New System.Drawing.Point(113, 80)
        Me.Total_RELabel1.Name = "Total_RELabel1"
        Me.Total_RELabel1.Size = New System.Drawing.Size(83, 23)
        Me.Total_RELabel1.TabIndex = 85
        Me.Total_RELabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_RELabel1.Value = Nothing
        Me.Total_RELabel1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_PedidoLabel
        '
        Me.Total_PedidoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_PedidoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_PedidoLabel.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_Pedido", True))
        Me.Total_PedidoLabel.ForeColor = System.Drawing.Color.Black
        Me.Total_PedidoLabel.Location = New System.Drawing.Point(113, 122)
        Me.Total_PedidoLabel.Name = "Total_PedidoLabel1"
        Me.Total_PedidoLabel.Size = New System.Drawing.Size(83, 23)
        Me.Total_PedidoLabel.TabIndex = 87
        Me.Total_PedidoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_PedidoLabel.Value = Nothing
        Me.Total_PedidoLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.Total_RE_1Label1)
        Me.GroupBox6.Controls.Add(Me.Total_RE_2Label1)
        Me.GroupBox6.Controls.Add(Me.Total_RE_3Label1)
        Me.GroupBox6.Controls.Add(Me.Total_RE_4Label1)
        Me.GroupBox6.Controls.Add(Me.Total_RE_5Label)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(420, 425)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(94, 151)
        Me.GroupBox6.TabIndex = 408
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "RE"
        '
        'Total_RE_1Label1
        '
        Me.Total_RE_1Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_RE_1Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_RE_1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_RE_1", True))
        Me.Total_RE_1Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_RE_1Label1.Location = New System.Drawing.Point(6, 18)
        Me.Total_RE_1Label1.Name = "Total_RE_1Label1"
        Me.Total_RE_1Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_RE_1Label1.TabIndex = 31
        Me.Total_RE_1Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_RE_1Label1.Value = Nothing
        Me.Total_RE_1Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_RE_2Label1
        '
        Me.Total_RE_2Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_RE_2Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_RE_2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_RE_2", True))
        Me.Total_RE_2Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_RE_2Label1.Location = New System.Drawing.Point(6, 44)
        Me.Total_RE_2Label1.Name = "Total_RE_2Label1"
        Me.Total_RE_2Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_RE_2Label1.TabIndex = 43
        Me.Total_RE_2Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_RE_2Label1.Value = Nothing
        Me.Total_RE_2Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_RE_3Label1
        '
        Me.Total_RE_3Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_RE_3Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_RE_3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_RE_3", True))
        Me.Total_RE_3Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_RE_3Label1.Location = New System.Drawing.Point(6, 70)
        Me.Total_RE_3Label1.Name = "Total_RE_3Label1"
        Me.Total_RE_3Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_RE_3Label1.TabIndex = 55
        Me.Total_RE_3Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_RE_3Label1.Value = Nothing
        Me.Total_RE_3Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_RE_4Label1
        '
        Me.Total_RE_4Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_RE_4Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_RE_4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_RE_4", True))
        Me.Total_RE_4Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_RE_4Label1.Location = New System.Drawing.Point(6, 96)
        Me.Total_RE_4Label1.Name = "Total_RE_4Label1"
        Me.Total_RE_4Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_RE_4Label1.TabIndex = 67
        Me.Total_RE_4Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_RE_4Label1.Value = Nothing
        Me.Total_RE_4Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_RE_5Label
        '
        Me.Total_RE_5Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_RE_5Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_RE_5Label.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_RE_5", True))
        Me.Total_RE_5Label.ForeColor = System.Drawing.Color.Black
        Me.Total_RE_5Label.Location = New System.Drawing.Point(6, 122)
        Me.Total_RE_5Label.Name = "Total_RE_5Label1"
        Me.Total_RE_5Label.Size = New System.Drawing.Size(82, 23)
        Me.Total_RE_5Label.TabIndex = 79
        Me.Total_RE_5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_RE_5Label.Value = Nothing
        Me.Total_RE_5Label.VerFechaLimite = New Date(CType(0, Long))
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.Por_RE_1Label1)
        Me.GroupBox5.Controls.Add(Me.Por_RE_2Label1)
        Me.GroupBox5.Controls.Add(Me.Por_RE_3Label1)
        Me.GroupBox5.Controls.Add(Me.Por_RE_4Label1)
        Me.GroupBox5.Controls.Add(Me.Por_RE_5Label)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(354, 425)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(60, 151)
        Me.GroupBox5.TabIndex = 407
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "% RE"
        '
        'Por_RE_1Label1
        '
        Me.Por_RE_1Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Por_RE_1Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Por_RE_1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Por_RE_1", True))
        Me.Por_RE_1Label1.ForeColor = System.Drawing.Color.Black
        Me.Por_RE_1Label1.Location = New System.Drawing.Point(6, 18)
        Me.Por_RE_1Label1.Name = "Por_RE_1Label1"
        Me.Por_RE_1Label1.Size = New System.Drawing.Size(46, 23)
        Me.Por_RE_1Label1.TabIndex = 25
        Me.Por_RE_1Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Por_RE_1Label1.Value = Nothing
        Me.Por_RE_1Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Por_RE_2Label1
        '
        Me.Por_RE_2Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Por_RE_2Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Por_RE_2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Por_RE_2", True))
        Me.Por_RE_2Label1.ForeColor = System.Drawing.Color.Black
        Me.Por_RE_2Label1.Location = New System.Drawing.Point(6, 44)
        Me.Por_RE_2Label1.Name = "Por_RE_2Label1"
        Me.Por_RE_2Label1.Size = New System.Drawing.Size(46, 23)
        Me.Por_RE_2Label1.TabIndex = 37
        Me.Por_RE_2Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Por_RE_2Label1.Value = Nothing
        Me.Por_RE_2Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Por_RE_3Label1
        '
        Me.Por_RE_3Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Por_RE_3Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Por_RE_3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Por_RE_3", True))
        Me.Por_RE_3Label1.ForeColor = System.Drawing.Color.Black
        Me.Por_RE_3Label1.Location = New System.Drawing.Point(6, 70)
        Me.Por_RE_3Label1.Name = "Por_RE_3Label1"
        Me.Por_RE_3Label1.Size = New System.Drawing.Size(46, 23)
        Me.Por_RE_3Label1.TabIndex = 49
        Me.Por_RE_3Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Por_RE_3Label1.Value = Nothing
        Me.Por_RE_3Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Por_RE_4Label1
        '
        Me.Por_RE_4Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Por_RE_4Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Por_RE_4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Por_RE_4", True))
        Me.Por_RE_4Label1.ForeColor = System.Drawing.Color.Black
        Me.Por_RE_4Label1.Location = New System.Drawing.Point(6, 96)
        Me.Por_RE_4Label1.Name = "Por_RE_4Label1"
        Me.Por_RE_4Label1.Size = New System.Drawing.Size(46, 23)
        Me.Por_RE_4Label1.TabIndex = 61
        Me.Por_RE_4Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Por_RE_4Label1.Value = Nothing
        Me.Por_RE_4Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Por_RE_5Label
        '
        Me.Por_RE_5Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Por_RE_5Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Por_RE_5Label.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Por_RE_5", True))
        Me.Por_RE_5Label.ForeColor = System.Drawing.Color.Black
        Me.Por_RE_5Label.Location = New System.Drawing.Point(6, 122)
        Me.Por_RE_5Label.Name = "Por_RE_5Label1"
        Me.Por_RE_5Label.Size = New System.Drawing.Size(46, 23)
        Me.Por_RE_5Label.TabIndex = 73
        Me.Por_RE_5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Por_RE_5Label.Value = Nothing
        Me.Por_RE_5Label.VerFechaLimite = New Date(CType(0, Long))
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Total_IVA_1Label1)
        Me.GroupBox4.Controls.Add(Me.Total_IVA_2Label1)
        Me.GroupBox4.Controls.Add(Me.Total_IVA_3Label1)
        Me.GroupBox4.Controls.Add(Me.Total_IVA_4Label1)
        Me.GroupBox4.Controls.Add(Me.Total_IVA_5Label)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(219, 425)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(94, 151)
        Me.GroupBox4.TabIndex = 406
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "IVA"
        '
        'Total_IVA_1Label1
        '
        Me.Total_IVA_1Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_IVA_1Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_IVA_1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_IVA_1", True))
        Me.Total_IVA_1Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_IVA_1Label1.Location = New System.Drawing.Point(6, 18)
        Me.Total_IVA_1Label1.Name = "Total_IVA_1Label1"
        Me.Total_IVA_1Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_IVA_1Label1.TabIndex = 29
        Me.Total_IVA_1Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_IVA_1Label1.Value = Nothing
        Me.Total_IVA_1Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_IVA_2Label1
        '
        Me.Total_IVA_2Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_IVA_2Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_IVA_2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_IVA_2", True))
        Me.Total_IVA_2Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_IVA_2Label1.Location = New System.Drawing.Point(6, 44)
        Me.Total_IVA_2Label1.Name = "Total_IVA_2Label1"
        Me.Total_IVA_2Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_IVA_2Label1.TabIndex = 41
        Me.Total_IVA_2Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_IVA_2Label1.Value = Nothing
        Me.Total_IVA_2Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_IVA_3Label1
        '
        Me.Total_IVA_3Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_IVA_3Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_IVA_3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_IVA_3", True))
        Me.Total_IVA_3Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_IVA_3Label1.Location = New System.Drawing.Point(6, 70)
        Me.Total_IVA_3Label1.Name = "Total_IVA_3Label1"
        Me.Total_IVA_3Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_IVA_3Label1.TabIndex = 53
        Me.Total_IVA_3Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_IVA_3Label1.Value = Nothing
        Me.Total_IVA_3Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_IVA_4Label1
        '
        Me.Total_IVA_4Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_IVA_4Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_IVA_4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_IVA_4", True))
        Me.Total_IVA_4Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_IVA_4Label1.Location = New System.Drawing.Point(6, 96)
        Me.Total_IVA_4Label1.Name = "Total_IVA_4Label1"
        Me.Total_IVA_4Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_IVA_4Label1.TabIndex = 65
        Me.Total_IVA_4Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_IVA_4Label1.Value = Nothing
        Me.Total_IVA_4Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_IVA_5Label
        '
        Me.Total_IVA_5Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_IVA_5Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_IVA_5Label.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_IVA_5", True))
        Me.Total_IVA_5Label.ForeColor = System.Drawing.Color.Black
        Me.Total_IVA_5Label.Location = New System.Drawing.Point(6, 122)
        Me.Total_IVA_5Label.Name = "Total_IVA_5Label1"
        Me.Total_IVA_5Label.Size = New System.Drawing.Size(82, 23)
        Me.Total_IVA_5Label.TabIndex = 77
        Me.Total_IVA_5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_IVA_5Label.Value = Nothing
        Me.Total_IVA_5Label.VerFechaLimite = New Date(CType(0, Long))
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Por_IVA_1Label1)
        Me.GroupBox3.Controls.Add(Me.Por_IVA_2Label1)
        Me.GroupBox3.Controls.Add(Me.Por_IVA_3Label1)
        Me.GroupBox3.Controls.Add(Me.Por_IVA_4Label1)
        Me.GroupBox3.Controls.Add(Me.Por_IVA_5Label)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(154, 425)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(59, 151)
        Me.GroupBox3.TabIndex = 405
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "% IVA"
        '
        'Por_IVA_1Label1
        '
        Me.Por_IVA_1Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Por_IVA_1Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Por_IVA_1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Por_IVA_1", True))
        Me.Por_IVA_1Label1.ForeColor = System.Drawing.Color.Black
        Me.Por_IVA_1Label1.Location = New System.Drawing.Point(6, 18)
        Me.Por_IVA_1Label1.Name = "Por_IVA_1Label1"
        Me.Por_IVA_1Label1.Size = New System.Drawing.Size(46, 23)
        Me.Por_IVA_1Label1.TabIndex = 23
        Me.Por_IVA_1Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Por_IVA_1Label1.Value = Nothing
        Me.Por_IVA_1Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Por_IVA_2Label1
        '
        Me.Por_IVA_2Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Por_IVA_2Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Por_IVA_2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Por_IVA_2", True))
        Me.Por_IVA_2Label1.ForeColor = System.Drawing.Color.Black
        Me.Por_IVA_2Label1.Location = New System.Drawing.Point(6, 44)
        Me.Por_IVA_2Label1.Name = "Por_IVA_2Label1"
        Me.Por_IVA_2Label1.Size = New System.Drawing.Size(46, 23)
        Me.Por_IVA_2Label1.TabIndex = 35
        Me.Por_IVA_2Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Por_IVA_2Label1.Value = Nothing
        Me.Por_IVA_2Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Por_IVA_3Label1
        '
        Me.Por_IVA_3Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Por_IVA_3Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Por_IVA_3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Por_IVA_3", True))
        Me.Por_IVA_3Label1.ForeColor = System.Drawing.Color.Black
        Me.Por_IVA_3Label1.Location = New System.Drawing.Point(6, 70)
        Me.Por_IVA_3Label1.Name = "Por_IVA_3Label1"
        Me.Por_IVA_3Label1.Size = New System.Drawing.Size(46, 23)
        Me.Por_IVA_3Label1.TabIndex = 47
        Me.Por_IVA_3Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Por_IVA_3Label1.Value = Nothing
        Me.Por_IVA_3Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Por_IVA_4Label1
        '
        Me.Por_IVA_4Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Por_IVA_4Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Por_IVA_4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Por_IVA_4", True))
        Me.Por_IVA_4Label1.ForeColor = System.Drawing.Color.Black
        Me.Por_IVA_4Label1.Location = New System.Drawing.Point(6, 96)
        Me.Por_IVA_4Label1.Name = "Por_IVA_4Label1"
        Me.Por_IVA_4Label1.Size = New System.Drawing.Size(46, 23)
        Me.Por_IVA_4Label1.TabIndex = 59
        Me.Por_IVA_4Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Por_IVA_4Label1.Value = Nothing
        Me.Por_IVA_4Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Por_IVA_5Label
        '
        Me.Por_IVA_5Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Por_IVA_5Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Por_IVA_5Label.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Por_IVA_5", True))
        Me.Por_IVA_5Label.ForeColor = System.Drawing.Color.Black
        Me.Por_IVA_5Label.Location = New System.Drawing.Point(6, 122)
        Me.Por_IVA_5Label.Name = "Por_IVA_5Label1"
        Me.Por_IVA_5Label.Size = New System.Drawing.Size(46, 23)
        Me.Por_IVA_5Label.TabIndex = 71
        Me.Por_IVA_5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Por_IVA_5Label.Value = Nothing
        Me.Por_IVA_5Label.VerFechaLimite = New Date(CType(0, Long))
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Total_Base_1Label1)
        Me.GroupBox2.Controls.Add(Me.Total_Base_2Label1)
        Me.GroupBox2.Controls.Add(Me.Total_Base_3Label1)
        Me.GroupBox2.Controls.Add(Me.Total_Base_4Label1)
        Me.GroupBox2.Controls.Add(Me.Total_Base_5Label)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(19, 425)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(94, 151)
        Me.GroupBox2.TabIndex = 404
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "BASES"
        '
        'Total_Base_1Label1
        '
        Me.Total_Base_1Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Base_1Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Base_1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_Base_1", True))
        Me.Total_Base_1Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_Base_1Label1.Location = New System.Drawing.Point(6, 18)
        Me.Total_Base_1Label1.Name = "Total_Base_1Label1"
        Me.Total_Base_1Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_Base_1Label1.TabIndex = 27
        Me.Total_Base_1Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Base_1Label1.Value = Nothing
        Me.Total_Base_1Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_Base_2Label1
        '
        Me.Total_Base_2Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Base_2Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Base_2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_Base_2", True))
        Me.Total_Base_2Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_Base_2Label1.Location = New System.Drawing.Point(6, 44)
        Me.Total_Base_2Label1.Name = "Total_Base_2Label1"
        Me.Total_Base_2Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_Base_2Label1.TabIndex = 39
        Me.Total_Base_2Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Base_2Label1.Value = Nothing
        Me.Total_Base_2Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_Base_3Label1
        '
        Me.Total_Base_3Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Base_3Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Base_3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_Base_3", True))
        Me.Total_Base_3Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_Base_3Label1.Location = New System.Drawing.Point(6, 70)
        Me.Total_Base_3Label1.Name = "Total_Base_3Label1"
        Me.Total_Base_3Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_Base_3Label1.TabIndex = 51
        Me.Total_Base_3Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Base_3Label1.Value = Nothing
        Me.Total_Base_3Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_Base_4Label1
        '
        Me.Total_Base_4Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Base_4Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Base_4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_Base_4", True))
        Me.Total_Base_4Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_Base_4Label1.Location = New System.Drawing.Point(6, 96)
        Me.Total_Base_4Label1.Name = "Total_Base_4Label1"
        Me.Total_Base_4Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_Base_4Label1.TabIndex = 63
        Me.Total_Base_4Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Base_4Label1.Value = Nothing
        Me.Total_Base_4Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_Base_5Label
        '
        Me.Total_Base_5Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Base_5Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Base_5Label.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_Base_5", True))
        Me.Total_Base_5Label.ForeColor = System.Drawing.Color.Black
        Me.Total_Base_5Label.Location = New System.Drawing.Point(6, 122)
        Me.Total_Base_5Label.Name = "Total_Base_5Label1"
        Me.Total_Base_5Label.Size = New System.Drawing.Size(82, 23)
        Me.Total_Base_5Label.TabIndex = 75
        Me.Total_Base_5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Base_5Label.Value = Nothing
        Me.Total_Base_5Label.VerFechaLimite = New Date(CType(0, Long))
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.BuscarSerie)
        Me.GroupBox1.Controls.Add(Me.Serie_PedidoLabel)
        Me.GroupBox1.Controls.Add(Me.lblSerie)
        Me.GroupBox1.Controls.Add(Me.PedidoConfirmadoLabel)
        Me.GroupBox1.Controls.Add(Me.PedidoValidadoEditor)
        Me.GroupBox1.Controls.Add(Me.MtoProveedores)
        Me.GroupBox1.Controls.Add(Me.ProvBuscar)
        Me.GroupBox1.Controls.Add(Me.AtencionDeEditor)
        Me.GroupBox1.Controls.Add(Me.A_la_atencion_deLabel)
        Me.GroupBox1.Controls.Add(Me.SolicitadoPorEditor)
        Me.GroupBox1.Controls.Add(Me.Solicitado_PorLabel)
        Me.GroupBox1.Controls.Add(Me.LugarEntregaEditor)
        Me.GroupBox1.Controls.Add(Me.Lugar_EntregaLabel)
        Me.GroupBox1.Controls.Add(Me.PlazoEntregaEditor)
        Me.GroupBox1.Controls.Add(Me.Plazo_EntregaLabel)
        Me.GroupBox1.Controls.Add(Me.ServidoUltraOptionSet)
        Me.GroupBox1.Controls.Add(Me.CodPedidoProveedorEditor)
        Me.GroupBox1.Controls.Add(Me.Cod_Pedido_ProveedorLabel)
        Me.GroupBox1.Controls.Add(Me.FechaEntregaEditor)
        Me.GroupBox1.Controls.Add(Me.Fecha_EntregaLabel)
        Me.GroupBox1.Controls.Add(Me.FechaPedidoEditor)
        Me.GroupBox1.Controls.Add(Me.FechaPedidoLabel)
        Me.GroupBox1.Controls.Add(Me.CAProveedor)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.Cod_ProveedorUltraMaskedEdit)
        Me.GroupBox1.Controls.Add(Me.Cod_ProveedorLabel)
        Me.GroupBox1.Controls.Add(Me.CodPedidoEditor)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(19, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(939, 161)
        Me.GroupBox1.TabIndex = 97
        Me.GroupBox1.TabStop = False
        '
        'BuscarSerie
        '
        Me.BuscarSerie.BackColor = System.Drawing.Color.Transparent
        Me.BuscarSerie.CausesValidation = False
        Me.BuscarSerie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarSerie.Location = New System.Drawing.Point(142, 19)
        Me.BuscarSerie.Name = "BuscarSerie"
        Me.BuscarSerie.Size = New System.Drawing.Size(32, 22)
        Me.BuscarSerie.TabIndex = 406
        Me.BuscarSerie.TabStop = False
        Me.BuscarSerie.Text = "..."
        Me.BuscarSerie.UseVisualStyleBackColor = True
        '
        'Serie_PedidoLabel
        '
        Me.Serie_PedidoLabel.AutoSize = True
        Me.Serie_PedidoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Serie_PedidoLabel.Location = New System.Drawing.Point(14, 23)
        Me.Serie_PedidoLabel.Name = "Serie_PedidoLabel"
        Me.Serie_PedidoLabel.Size = New System.Drawing.Size(46, 15)
        Me.Serie_PedidoLabel.TabIndex = 404
        Me.Serie_PedidoLabel.Text = "Código"
        '
        'lblSerie
        '
        Me.lblSerie.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSerie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSerie.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Serie_Pedido", True))
        Me.lblSerie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerie.Location = New System.Drawing.Point(66, 19)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Size = New System.Drawing.Size(70, 22)
        Me.lblSerie.TabIndex = 405
        Me.lblSerie.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSerie.Value = Nothing
        Me.lblSerie.VerFechaLimite = New Date(CType(0, Long))
        '
        'PedidoConfirmadoLabel
        '
        Me.PedidoConfirmadoLabel.AutoSize = True
        Me.PedidoConfirmadoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PedidoConfirmadoLabel.Location = New System.Drawing.Point(782, 134)
        Me.PedidoConfirmadoLabel.Name = "Pedido_ValidadoLabel"
        Me.PedidoConfirmadoLabel.Size = New System.Drawing.Size(115, 15)
        Me.PedidoConfirmadoLabel.TabIndex = 403
        Me.PedidoConfirmadoLabel.Text = "Pedido Confirmado"
        Me.PedidoConfirmadoLabel.Visible = False
        '
        'PedidoValidadoEditor
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Me.PedidoValidadoEditor.Appearance = Appearance1
        Me.PedidoValidadoEditor.BackColor = System.Drawing.Color.Transparent
        Me.PedidoValidadoEditor.BitAsociado = 0
        Me.PedidoValidadoEditor.BloquearEdicion = False
        Me.PedidoValidadoEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.HeaderBindingSource, "Pedido_Validado", True))
        Me.PedidoValidadoEditor.Location = New System.Drawing.Point(903, 131)
        Me.PedidoValidadoEditor.Name = "Pedido_ValidadoTellaNoEditorCheck"
        Me.PedidoValidadoEditor.Size = New System.Drawing.Size(23, 20)
        Me.PedidoValidadoEditor.TabIndex = 404
        Me.PedidoValidadoEditor.Visible = False
        '
        'MtoProveedores
        '
        Me.MtoProveedores.CausesValidation = False
        Me.MtoProveedores.Cfg01_ControlEnlace = Nothing
        Me.MtoProveedores.Cfg02_FormMto = Nothing
        Me.MtoProveedores.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoProveedores.Location = New System.Drawing.Point(512, 19)
        Me.MtoProveedores.Name = "MtoProveedores"
        Me.MtoProveedores.Size = New System.Drawing.Size(33, 22)
        Me.MtoProveedores.TabIndex = 402
        Me.MtoProveedores.TabStop = False
        Me.MtoProveedores.Text = ">>"
        Me.MtoProveedores.UseVisualStyleBackColor = True
        '
        'ProvBuscar
        '
        Me.ProvBuscar.CausesValidation = False
        Me.ProvBuscar.Cfg01_ControlEnlace = Nothing
        Me.ProvBuscar.Cfg02_TablaSQL = Nothing
        Me.ProvBuscar.Cfg03_ColumnasSQL = "*"
        Me.ProvBuscar.Cfg04_WhereSQL = ""
        Me.ProvBuscar.Cfg05_OrderBySQL = ""
        Me.ProvBuscar.Cfg06_Enlazado_A_Clave = False
        Me.ProvBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProvBuscar.Location = New System.Drawing.Point(482, 19)
        Me.ProvBuscar.Name = "ProvBuscar"
        Me.ProvBuscar.Size = New System.Drawing.Size(28, 22)
        Me.ProvBuscar.TabIndex = 401
        Me.ProvBuscar.TabStop = False
        Me.ProvBuscar.Text = "..."
        Me.ProvBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ProvBuscar.UseVisualStyleBackColor = True
        '
        'AtencionDeEditor
        '
        Me.AtencionDeEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "A_la_atencion_de", True))
        Me.AtencionDeEditor.Location = New System.Drawing.Point(523, 130)
        Me.AtencionDeEditor.Name = "A_la_atencion_deUltraTextEditor"
        Me.AtencionDeEditor.Size = New System.Drawing.Size(245, 22)
        Me.AtencionDeEditor.TabIndex = 19
        '
        'A_la_atencion_deLabel
        '
        Me.A_la_atencion_deLabel.AutoSize = True
        Me.A_la_atencion_deLabel.BackColor = System.Drawing.Color.Transparent
        Me.A_la_atencion_deLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_la_atencion_deLabel.Location = New System.Drawing.Point(521, 114)
        Me.A_la_atencion_deLabel.Name = "A_la_atencion_deLabel"
        Me.A_la_atencion_deLabel.Size = New System.Drawing.Size(98, 15)
        Me.A_la_atencion_deLabel.TabIndex = 18
        Me.A_la_atencion_deLabel.Text = "A la Atención de"
        '
        'SolicitadoPorEditor
        '
        Me.SolicitadoPorEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Solicitado_Por", True))
        Me.SolicitadoPorEditor.Location = New System.Drawing.Point(255, 130)
        Me.SolicitadoPorEditor.Name = "Solicitado_PorUltraTextEditor"
        Me.SolicitadoPorEditor.Size = New System.Drawing.Size(251, 22)
        Me.SolicitadoPorEditor.TabIndex = 17
        '
        'Solicitado_PorLabel
        '
        Me.Solicitado_PorLabel.AutoSize = True
        Me.Solicitado_PorLabel.BackColor = System.Drawing.Color.Transparent
        Me.Solicitado_PorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Solicitado_PorLabel.Location = New System.Drawing.Point(250, 114)
        Me.Solicitado_PorLabel.Name = "Solicitado_PorLabel"
        Me.Solicitado_PorLabel.Size = New System.Drawing.Size(85, 15)
        Me.Solicitado_PorLabel.TabIndex = 16
        Me.Solicitado_PorLabel.Text = "Solicitado por"
        '
        'LugarEntregaEditor
        '
        Me.LugarEntregaEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Lugar_Entrega", True))
        Me.LugarEntregaEditor.Location = New System.Drawing.Point(14, 130)
        Me.LugarEntregaEditor.Name = "Lugar_EntregaUltraTextEditor"
        Me.LugarEntregaEditor.Size = New System.Drawing.Size(197, 22)
        Me.LugarEntregaEditor.TabIndex = 15
        '
        'Lugar_EntregaLabel
        '
        Me.Lugar_EntregaLabel.AutoSize = True
        Me.Lugar_EntregaLabel.BackColor = System.Drawing.Color.Transparent
        Me.Lugar_EntregaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lugar_EntregaLabel.Location = New System.Drawing.Point(12, 114)
        Me.Lugar_EntregaLabel.Name = "Lugar_EntregaLabel"
        Me.Lugar_EntregaLabel.Size = New System.Drawing.Size(104, 15)
        Me.Lugar_EntregaLabel.TabIndex = 14
        Me.Lugar_EntregaLabel.Text = "Lugar de Entrega"
        '
        'PlazoEntregaEditor
        '
        Me.PlazoEntregaEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Plazo_Entrega", True))
        Me.PlazoEntregaEditor.Location = New System.Drawing.Point(737, 78)
        Me.PlazoEntregaEditor.Name = "Plazo_EntregaUltraTextEditor"
        Me.PlazoEntregaEditor.Size = New System.Drawing.Size(189, 22)
        Me.PlazoEntregaEditor.TabIndex = 13
        '
        'Plazo_EntregaLabel
        '
        Me.Plazo_EntregaLabel.AutoSize = True
        Me.Plazo_EntregaLabel.BackColor = System.Drawing.Color.Transparent
        Me.Plazo_EntregaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Plazo_EntregaLabel.Location = New System.Drawing.Point(734, 61)
        Me.Plazo_EntregaLabel.Name = "Plazo_EntregaLabel"
        Me.Plazo_EntregaLabel.Size = New System.Drawing.Size(102, 15)
        Me.Plazo_EntregaLabel.TabIndex = 12
        Me.Plazo_EntregaLabel.Text = "Plazo de Entrega"
        '
        'ServidoUltraOptionSet
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ServidoUltraOptionSet.Appearance = Appearance2
        Me.ServidoUltraOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.ServidoUltraOptionSet.BloquearEdicion = False
        Me.ServidoUltraOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ServidoUltraOptionSet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Servido", True))
        Me.ServidoUltraOptionSet.FlatMode = True
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Appearance3.TextHAlign = Infragistics.Win.HAlign.Center
        Me.ServidoUltraOptionSet.ItemAppearance = Appearance3
        Me.ServidoUltraOptionSet.ItemOrigin = New System.Drawing.Point(3, 0)
        ValueListItem1.DataValue = New Decimal(New Integer() {1, 0, 0, 0})
        ValueListItem1.DisplayText = "Pendiente de Servir"
        ValueListItem2.DataValue = New Decimal(New Integer() {2, 0, 0, 0})
        ValueListItem2.DisplayText = "Servido parcialmente"
        ValueListItem3.DataValue = New Decimal(New Integer() {3, 0, 0, 0})
        ValueListItem3.DisplayText = "Servido"
        Me.ServidoUltraOptionSet.Items.Add(ValueListItem1)
        Me.ServidoUltraOptionSet.Items.Add(ValueListItem2)
        Me.ServidoUltraOptionSet.Items.Add(ValueListItem3)
        Me.ServidoUltraOptionSet.ItemSpacingVertical = 3
        Me.ServidoUltraOptionSet.Location = New System.Drawing.Point(252, 50)
        Me.ServidoUltraOptionSet.Name = "ServidoUltraOptionSet"
        Me.ServidoUltraOptionSet.Size = New System.Drawing.Size(150, 59)
        Me.ServidoUltraOptionSet.TabIndex = 11
        '
        'CodPedidoProveedorEditor
        '
        Me.CodPedidoProveedorEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Cod_Pedido_Proveedor", True))
        Me.CodPedidoProveedorEditor.Location = New System.Drawing.Point(523, 76)
        Me.CodPedidoProveedorEditor.Name = "Cod_Pedido_ProveedorUltraTextEditor"
        Me.CodPedidoProveedorEditor.Size = New System.Drawing.Size(163, 22)
        Me.CodPedidoProveedorEditor.TabIndex = 9
        '
        'Cod_Pedido_ProveedorLabel
        '
        Me.Cod_Pedido_ProveedorLabel.AutoSize = True
        Me.Cod_Pedido_ProveedorLabel.BackColor = System.Drawing.Color.Transparent
        Me.Cod_Pedido_ProveedorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cod_Pedido_ProveedorLabel.Location = New System.Drawing.Point(520, 58)
        Me.Cod_Pedido_ProveedorLabel.Name = "Cod_Pedido_ProveedorLabel"
        Me.Cod_Pedido_ProveedorLabel.Size = New System.Drawing.Size(105, 15)
        Me.Cod_Pedido_ProveedorLabel.TabIndex = 8
        Me.Cod_Pedido_ProveedorLabel.Text = "Cód. Pedido Prov."
        '
        'FechaEntregaEditor
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Me.FechaEntregaEditor.Appearance = Appearance4
        Me.FechaEntregaEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Fecha_Entrega", True))
        Me.FechaEntregaEditor.DataFilter = ZFiltroGridFecha1
        Me.FechaEntregaEditor.Location = New System.Drawing.Point(119, 79)
        Me.FechaEntregaEditor.Name = "Fecha_EntregaDateTimePicker"
        Me.FechaEntregaEditor.Size = New System.Drawing.Size(95, 22)
        Me.FechaEntregaEditor.TabIndex = 7
        '
        'Fecha_EntregaLabel
        '
        Me.Fecha_EntregaLabel.AutoSize = True
        Me.Fecha_EntregaLabel.BackColor = System.Drawing.Color.Transparent
        Me.Fecha_EntregaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_EntregaLabel.Location = New System.Drawing.Point(14, 83)
        Me.Fecha_EntregaLabel.Name = "Fecha_EntregaLabel"
        Me.Fecha_EntregaLabel.Size = New System.Drawing.Size(88, 15)
        Me.Fecha_EntregaLabel.TabIndex = 6
        Me.Fecha_EntregaLabel.Text = "Fecha Entrega"
        '
        'FechaPedidoEditor
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Me.FechaPedidoEditor.Appearance = Appearance5
        Me.FechaPedidoEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Fecha_Pedido", True))
        Me.FechaPedidoEditor.DataFilter = ZFiltroGridFecha2
        Me.FechaPedidoEditor.Location = New System.Drawing.Point(119, 53)
        Me.FechaPedidoEditor.Name = "Fecha_PedidoDateTimePicker"
        Me.FechaPedidoEditor.Size = New System.Drawing.Size(95, 22)
        Me.FechaPedidoEditor.TabIndex = 5
        '
        'FechaPedidoLabel
        '
        Me.FechaPedidoLabel.AutoSize = True
        Me.FechaPedidoLabel.BackColor = System.Drawing.Color.Transparent
        Me.FechaPedidoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaPedidoLabel.Location = New System.Drawing.Point(14, 57)
        Me.FechaPedidoLabel.Name = "Fecha_PedidoLabel"
        Me.FechaPedidoLabel.Size = New System.Drawing.Size(83, 15)
        Me.FechaPedidoLabel.TabIndex = 4
        Me.FechaPedidoLabel.Text = "Fecha Pedido"
        '
        'CAProveedor
        '
        Me.CAProveedor.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CAProveedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CAProveedor.Cfg01_ControlEnlace = Nothing
        Me.CAProveedor.cfg02_TablaLectura = Nothing
        Me.CAProveedor.cfg03_ColumnaLectura = Nothing
        Me.CAProveedor.cfg04_ColumnaMostrar = Nothing
        Me.CAProveedor.Location = New System.Drawing.Point(551, 19)
        Me.CAProveedor.Name = "CAProveedor"
        Me.CAProveedor.Size = New System.Drawing.Size(375, 22)
        Me.CAProveedor.TabIndex = 400
        Me.CAProveedor.UseMnemonic = False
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(246, 19)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(25, 22)
        Me.CodigoBuscar.TabIndex = 399
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'Cod_ProveedorUltraMaskedEdit
        '
        Me.Cod_ProveedorUltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Cod_Proveedor", True))
        Me.Cod_ProveedorUltraMaskedEdit.Location = New System.Drawing.Point(390, 19)
        Me.Cod_ProveedorUltraMaskedEdit.Name = "Cod_ProveedorUltraMaskedEdit"
        Me.Cod_ProveedorUltraMaskedEdit.Size = New System.Drawing.Size(89, 22)
        Me.Cod_ProveedorUltraMaskedEdit.TabIndex = 3
        Me.Cod_ProveedorUltraMaskedEdit.Value = 0
        '
        'Cod_ProveedorLabel
        '
        Me.Cod_ProveedorLabel.AutoSize = True
        Me.Cod_ProveedorLabel.BackColor = System.Drawing.Color.Transparent
        Me.Cod_ProveedorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cod_ProveedorLabel.Location = New System.Drawing.Point(290, 23)
        Me.Cod_ProveedorLabel.Name = "Cod_ProveedorLabel"
        Me.Cod_ProveedorLabel.Size = New System.Drawing.Size(94, 15)
        Me.Cod_ProveedorLabel.TabIndex = 2
        Me.Cod_ProveedorLabel.Text = "Cód. Proveedor"
        '
        'CodPedidoEditor
        '
        Me.CodPedidoEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Cod_Pedido", True))
        Me.CodPedidoEditor.Location = New System.Drawing.Point(180, 19)
        Me.CodPedidoEditor.Name = "Cod_PedidoUltraMaskedEdit"
        Me.CodPedidoEditor.Size = New System.Drawing.Size(60, 22)
        Me.CodPedidoEditor.TabIndex = 1
        Me.CodPedidoEditor.Value = 0
        '
        'LinesGrid
        '
        Me.LinesGrid.ArribaAbajo = False
        Me.LinesGrid.AsignarLayoutEdicion = True
        Me.LinesGrid.AsignarLayoutLectura = False
        Me.LinesGrid.BloquearEdicion = False
        Me.LinesGrid.DataSource = Me.LinesBindingSource
        Appearance6.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.LinesGrid.DisplayLayout.Appearance = Appearance6
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Width = 48
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn13.Width = 51
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridColumn18.Header.VisiblePosition = 17
        UltraGridColumn19.Header.VisiblePosition = 18
        UltraGridColumn20.Header.VisiblePosition = 19
        UltraGridColumn21.Header.VisiblePosition = 20
        UltraGridColumn22.Header.VisiblePosition = 21
        UltraGridColumn23.Header.VisiblePosition = 22
        UltraGridColumn24.Header.VisiblePosition = 23
        UltraGridColumn25.Header.VisiblePosition = 24
        UltraGridColumn26.Header.VisiblePosition = 25
        UltraGridColumn27.Header.VisiblePosition = 26
        UltraGridColumn28.Header.VisiblePosition = 27
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28})
        UltraGridColumn29.Header.VisiblePosition = 0
        UltraGridColumn30.Header.VisiblePosition = 1
        UltraGridColumn31.Header.VisiblePosition = 2
        UltraGridColumn32.Header.VisiblePosition = 3
        UltraGridColumn33.Header.VisiblePosition = 4
        UltraGridColumn34.Header.VisiblePosition = 5
        UltraGridColumn35.Header.VisiblePosition = 6
        UltraGridColumn36.Header.VisiblePosition = 7
        UltraGridColumn37.Header.VisiblePosition = 8
        UltraGridColumn38.Header.VisiblePosition = 9
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38})
        UltraGridBand2.UseRowLayout = True
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.LinesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.LinesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance7.BackColor = System.Drawing.Color.FromArgb(255, 216, 138)
        Appearance7.ForeColor = System.Drawing.Color.Black
        Me.LinesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColor2 = System.Drawing.Color.FromArgb(212, 207, 197)
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.HeaderAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(255, 237, 199)
        Me.LinesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.LinesGrid.DisplayLayout.Override.RowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.LinesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance12
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(212, 207, 197)
        ScrollBarLook1.ThumbAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(230, 230, 230)
        ScrollBarLook1.TrackAppearance = Appearance15
        Me.LinesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.LinesGrid.Location = New System.Drawing.Point(19, 171)
        Me.LinesGrid.Name = "Pedidos_LineasUltraGrid"
        Me.LinesGrid.Size = New System.Drawing.Size(934, 245)
        Me.LinesGrid.TabIndex = 96
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "FK_Pedidos_Lineas_Pedidos_Cabecera"
        Me.LinesBindingSource.DataSource = Me.HeaderBindingSource
        '
        'MainTabControl
        '
        Appearance16.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance16
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance17.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.Appearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance18.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance18.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance18.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance18.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.ClientAreaAppearance = Appearance18
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.DataTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(6, 43)
        Me.MainTabControl.Name = "UltraTabControl1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(970, 621)
        Me.MainTabControl.TabIndex = 31
        UltraTab1.TabPage = Me.DataTabPage
        UltraTab1.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(966, 595)
        '
        'MainToolStrip
        '
        Me.MainToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.MainToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MainToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.MainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PlantillasButton, Me.ImprimirPedidoButton, Me.ImportarButton, Me.CrearArticulosButton, Me.TraspasarSerieButton, Me.VerStockLineaButton, Me.VerTyCButton, Me.TeldalinButton})
        Me.MainToolStrip.Location = New System.Drawing.Point(0, 668)
        Me.MainToolStrip.Name = "ToolStrip1"
        Me.MainToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.Azul
        Me.MainToolStrip.Size = New System.Drawing.Size(984, 25)
        Me.MainToolStrip.TabIndex = 32
        Me.MainToolStrip.Text = "ToolStrip1"
        '
        'PlantillasButton
        '
        Me.PlantillasButton.Image = My.Resources.ImageResource04
        Me.PlantillasButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PlantillasButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PlantillasButton.Name = "btnPlantilla"
        Me.PlantillasButton.Size = New System.Drawing.Size(135, 22)
        Me.PlantillasButton.Text = "Plantillas de Pedidos"
        '
        'ImprimirPedidoButton
        '
        Me.ImprimirPedidoButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImprimirPedidoMenuItem, Me.GenerarPdfMenuItem, Me.EnviarPdfMenuItem, Me.EnviarExcelMenuItem})
        Me.ImprimirPedidoButton.Image = My.Resources.ImageResource05
        Me.ImprimirPedidoButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImprimirPedidoButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImprimirPedidoButton.Name = "ImpPedido"
        Me.ImprimirPedidoButton.Size = New System.Drawing.Size(122, 22)
        Me.ImprimirPedidoButton.Text = "Imprimir Pedido"
        '
        'ImprimirPedidoMenuItem
        '
        Me.ImprimirPedidoMenuItem.Name = "ImprimirPedidoToolStripMenuItem"
        Me.ImprimirPedidoMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.ImprimirPedidoMenuItem.Text = "Imprimir Pedido"
        '
        'GenerarPdfMenuItem
        '
        Me.GenerarPdfMenuItem.Name = "GenerarPDFToolStripMenuItem"
        Me.GenerarPdfMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.GenerarPdfMenuItem.Text = "Generar PDF"
        '
        'EnviarPdfMenuItem
        '
        Me.EnviarPdfMenuItem.Name = "EnviarPDFToolStripMenuItem"
        Me.EnviarPdfMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.EnviarPdfMenuItem.Text = "Generar PDF y Enviar por e-mail"
        '
        'ImportarButton
        '
        Me.ImportarButton.Image = My.Resources.ImageResource20
        Me.ImportarButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImportarButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImportarButton.Name = "btnImportar"
        Me.ImportarButton.Size = New System.Drawing.Size(131, 22)
        Me.ImportarButton.Text = "Importar de Fichero"
        '
        'CrearArticulosButton
        '
        Me.CrearArticulosButton.Image = My.Resources.ImageResource39
        Me.CrearArticulosButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CrearArticulosButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CrearArticulosButton.Name = "btnCrearArt"
        Me.CrearArticulosButton.Size = New System.Drawing.Size(96, 22)
        Me.CrearArticulosButton.Text = "Crear Artículos"
        '
        'TraspasarSerieButton
        '
        Me.TraspasarSerieButton.Image = My.Resources.ImageResource22
        Me.TraspasarSerieButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TraspasarSerieButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TraspasarSerieButton.Name = "ToolStripButton1"
        Me.TraspasarSerieButton.Size = New System.Drawing.Size(179, 22)
        Me.TraspasarSerieButton.Text = "Traspasar Pedido a Otra Serie"
        '
        'VerStockLineaButton
        '
        Me.VerStockLineaButton.Enabled = False
        Me.VerStockLineaButton.Image = My.Resources.ImageResource03
        Me.VerStockLineaButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.VerStockLineaButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.VerStockLineaButton.Name = "btnVerStockLinea"
        Me.VerStockLineaButton.Size = New System.Drawing.Size(106, 22)
        Me.VerStockLineaButton.Text = "Ver Stock Línea"
        '
        'VerTyCButton
        '
        Me.VerTyCButton.Image = My.Resources.ImageResource13
        Me.VerTyCButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.VerTyCButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.VerTyCButton.Name = "btnVerTyC"
        Me.VerTyCButton.Size = New System.Drawing.Size(63, 22)
        Me.VerTyCButton.Text = "Ver TyC"
        '
        'TeldalinButton
        '
        Me.TeldalinButton.Image = CType(resources.GetObject("btnTeldalin.Image"), System.Drawing.Image)
        Me.TeldalinButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TeldalinButton.Name = "btnTeldalin"
        Me.TeldalinButton.Size = New System.Drawing.Size(71, 22)
        Me.TeldalinButton.Text = "Teldalin"
        Me.TeldalinButton.Visible = False
        '
        'ImpresionDialog
        '
        Me.ImpresionDialog.UseEXDialog = True
        '
        'EnviarExcelMenuItem
        '
        Me.EnviarExcelMenuItem.Name = "EnviarExcelToolStripMenuItem"
        Me.EnviarExcelMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.EnviarExcelMenuItem.Text = "Generar Excel y Enviar por e-mail"
        '
        'PurchaseOrdersForm
        '
        Me.ClientSize = New System.Drawing.Size(984, 693)
        Me.Name = "FormPedidos"
        Me.Text = "PEDIDOS DE COMPRA"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.DataTabPage.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPedidos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TotalsGroupBox.ResumeLayout(False)
        Me.TotalsGroupBox.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.AtencionDeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SolicitadoPorEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LugarEntregaEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlazoEntregaEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServidoUltraOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodPedidoProveedorEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaEntregaEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaPedidoEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cod_ProveedorUltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodPedidoEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.MainToolStrip.ResumeLayout(False)
        Me.MainToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents DataTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents MainToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents LinesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsPedidos As CapaDatos_Stocks.DsPedidos
    Friend WithEvents CodPedidoEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Cod_ProveedorUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FechaPedidoEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents FechaEntregaEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents CodPedidoProveedorEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ServidoUltraOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents PlazoEntregaEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LugarEntregaEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SolicitadoPorEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents AtencionDeEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Por_IVA_1Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Por_RE_1Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_IVA_1Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_RE_1Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Por_IVA_2Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Por_RE_2Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_IVA_2Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_RE_2Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Por_IVA_3Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Por_RE_3Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_IVA_3Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_RE_3Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Por_IVA_4Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Por_RE_4Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_IVA_4Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_RE_4Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Por_IVA_5Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Por_RE_5Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_IVA_5Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_RE_5Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_BaseLabel1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_IVALabel1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_RELabel1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_PedidoLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_ServidoLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_PendienteLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MtoProveedores As CapaUtil.TellaNoBotonMto
    Friend WithEvents ProvBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CAProveedor As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Total_Base_1Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_Base_2Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_Base_3Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_Base_4Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_Base_5Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TotalsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents PlantillasButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImportarButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CrearArticulosButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PedidoValidadoEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents lblSerie As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BuscarSerie As CapaUtil.TellaNoBotonClick
    Friend WithEvents TraspasarSerieButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImpresionDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents ImprimirPedidoButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ImprimirPedidoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GenerarPdfMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnviarPdfMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerStockLineaButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents VerTyCButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Cod_ProveedorLabel As System.Windows.Forms.Label
    Friend WithEvents FechaPedidoLabel As System.Windows.Forms.Label
    Friend WithEvents Fecha_EntregaLabel As System.Windows.Forms.Label
    Friend WithEvents Cod_Pedido_ProveedorLabel As System.Windows.Forms.Label
    Friend WithEvents Plazo_EntregaLabel As System.Windows.Forms.Label
    Friend WithEvents Lugar_EntregaLabel As System.Windows.Forms.Label
    Friend WithEvents Solicitado_PorLabel As System.Windows.Forms.Label
    Friend WithEvents A_la_atencion_deLabel As System.Windows.Forms.Label
    Friend WithEvents TotalServidoTitleLabel As System.Windows.Forms.Label
    Friend WithEvents Fecha_FacturaLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Total_AlbaranLabel As System.Windows.Forms.Label
    Friend WithEvents Serie_PedidoLabel As System.Windows.Forms.Label
    Friend WithEvents PedidoConfirmadoLabel As System.Windows.Forms.Label
    Friend WithEvents TeldalinButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents EnviarExcelMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
