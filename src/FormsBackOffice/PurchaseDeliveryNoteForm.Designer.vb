<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PurchaseDeliveryNoteForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn154 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
        Dim UltraGridColumn155 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn156 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn157 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn158 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Articulo")
        Dim UltraGridColumn159 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
        Dim UltraGridColumn160 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coeficiente")
        Dim UltraGridColumn161 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn162 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto")
        Dim UltraGridColumn163 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn164 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Regaladas")
        Dim UltraGridColumn165 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA")
        Dim UltraGridColumn166 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA")
        Dim UltraGridColumn167 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE")
        Dim UltraGridColumn168 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Pedido")
        Dim UltraGridColumn169 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Pedido")
        Dim UltraGridColumn170 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lin_Pedido")
        Dim UltraGridColumn171 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn172 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Proveedor")
        Dim UltraGridColumn173 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Almacen")
        Dim UltraGridColumn174 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Indice_Coeficiente")
        Dim UltraGridColumn175 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
        Dim UltraGridColumn176 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Lote")
        Dim UltraGridColumn177 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Caducidad")
        Dim UltraGridColumn178 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Trazabilidad")
        Dim UltraGridColumn179 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Trasp_Orig")
        Dim UltraGridColumn180 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Regalo_Trasp_Orig")
        Dim UltraGridColumn181 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Lote_Trazabilidad")
        Dim UltraGridColumn182 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVerde")
        Dim UltraGridColumn183 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PosicionVisual")
        Dim UltraGridColumn184 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_NSerie")
        Dim UltraGridColumn185 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Observaciones")
        Dim UltraGridColumn186 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
        Dim UltraGridColumn187 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada_Articulo")
        Dim UltraGridColumn188 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada_Actual")
        Dim UltraGridColumn189 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PrecioCosteActualizar")
        Dim UltraGridColumn190 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesC_Sublineas_AlbaranesC_Lineas")
        Dim UltraGridColumn191 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesC_Sublineas_TyC_AlbaranesC_Lineas")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesC_Sublineas_AlbaranesC_Lineas", 0)
        Dim UltraGridColumn192 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
        Dim UltraGridColumn193 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn194 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn195 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
        Dim UltraGridColumn196 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn197 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn198 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesC_Sublineas_TyC_AlbaranesC_Lineas", 0)
        Dim UltraGridColumn199 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
        Dim UltraGridColumn200 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn201 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn202 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn203 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
        Dim UltraGridColumn204 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
        Dim UltraGridColumn205 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
        Dim UltraGridColumn206 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
        Dim UltraGridColumn207 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn208 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.GeneralTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.AlbaranesC_LineasUltraGrid = New CapaUtil.TellaNoGrid()
        Me.RootBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DeliveryNoteDataSet = New CapaDatos_Stocks.DsAlbaranesC()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Fecha_FRA_ProveedorLabel = New System.Windows.Forms.Label()
        Me.Cod_FRA_ProveedorLabel = New System.Windows.Forms.Label()
        Me.Fecha_FacturaLabel = New System.Windows.Forms.Label()
        Me.InvoiceSeriesLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Cod_FacturaLabel1 = New System.Windows.Forms.Label()
        Me.InvoiceNumberLabel = New CapaUtil.TellaNoLabelFormat()
        Me.InvoiceSeriesCaption = New System.Windows.Forms.Label()
        Me.TraspasadoLabel = New System.Windows.Forms.Label()
        Me.TraspasadoUltraCheckEditor = New CapaUtil.TellaNoEditorCheck()
        Me.Fecha_FacturaLabel1 = New CapaUtil.TellaNoLabelFormat()
        Me.Cod_FRA_ProveedorLabel1 = New CapaUtil.TellaNoLabelFormat()
        Me.SupplierInvoiceDateLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TotalsGroupBox = New System.Windows.Forms.GroupBox()
        Me.BaseTotalCaption = New System.Windows.Forms.Label()
        Me.TaxTotalCaption = New System.Windows.Forms.Label()
        Me.Total_RELabel = New System.Windows.Forms.Label()
        Me.Total_AlbaranLabel = New System.Windows.Forms.Label()
        Me.Total_BaseLabel1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_AlbaranLabel1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_RELabel1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_IVALabel1 = New CapaUtil.TellaNoLabelFormat()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Total_RE_1Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_RE_2Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_RE_3Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_RE_4Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.SurchargeTotal5Label = New CapaUtil.TellaNoLabelFormat()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Por_RE_1Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Por_RE_2Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Por_RE_3Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Por_RE_4Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.SurchargePercent5Label = New CapaUtil.TellaNoLabelFormat()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Total_IVA_1Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_IVA_2Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_IVA_3Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_IVA_4Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.TaxTotal5Label = New CapaUtil.TellaNoLabelFormat()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Por_IVA_1Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Por_IVA_2Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Por_IVA_3Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Por_IVA_4Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.TaxPercent5Label = New CapaUtil.TellaNoLabelFormat()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Total_Base_1Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Base_2Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Base_3Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Base_4Label1 = New CapaUtil.TellaNoLabelFormat()
        Me.BaseTotal5Label = New CapaUtil.TellaNoLabelFormat()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SupplierNoteWarningLabel = New CapaUtil.TellaNoLabelParpadeo()
        Me.BuscarSerie = New CapaUtil.TellaNoBotonClick()
        Me.lblSerie = New CapaUtil.TellaNoLabelFormat()
        Me.NoteTypeMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.TaxExemptEditor = New CapaUtil.TellaNoEditorCheck()
        Me.NoteTypeSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.CATipoAlba = New CapaUtil.TellaNoLabelAsociado()
        Me.CodigoUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico()
        Me.NoteTypeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.NoteTypeCaption = New System.Windows.Forms.Label()
        Me.MtoAlmacenes = New CapaUtil.TellaNoBotonMto()
        Me.WarehouseEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.AlmaBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.WarehouseCaption = New System.Windows.Forms.Label()
        Me.CAAlmacen = New CapaUtil.TellaNoLabelAsociado()
        Me.SupplierNoteTextEditor = New CapaUtil.TellaNoEditorTexto()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.SupplierNoteCaption = New System.Windows.Forms.Label()
        Me.MtoProveedores = New CapaUtil.TellaNoBotonMto()
        Me.DeliveryDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.ProvBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.Fecha_EntregaLabel = New System.Windows.Forms.Label()
        Me.CAProveedor = New CapaUtil.TellaNoLabelAsociado()
        Me.NoteDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.Fecha_AlbaranLabel = New System.Windows.Forms.Label()
        Me.Cod_ProveedorUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico()
        Me.Cod_ProveedorLabel = New System.Windows.Forms.Label()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.BottomToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.TransferOrderButton = New System.Windows.Forms.ToolStripButton()
        Me.FirstSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.TemplateButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintNoteButton = New System.Windows.Forms.ToolStripButton()
        Me.InvoiceNoteButton = New System.Windows.Forms.ToolStripButton()
        Me.CreateArticleButton = New System.Windows.Forms.ToolStripButton()
        Me.InsertLineButton = New System.Windows.Forms.ToolStripButton()
        Me.TransferNoteSeriesButton = New System.Windows.Forms.ToolStripButton()
        Me.ViewLineStockButton = New System.Windows.Forms.ToolStripButton()
        Me.ViewSizeColorButton = New System.Windows.Forms.ToolStripButton()
        Me.AutoLotButton = New System.Windows.Forms.ToolStripButton()
        Me.UpdateCostBreakdownButton = New System.Windows.Forms.ToolStripButton()
        Me.GenerateSizeColorButton = New System.Windows.Forms.ToolStripButton()
        Me.ImportFileButton = New System.Windows.Forms.ToolStripButton()
        Me.ImportSalesNoteButton = New System.Windows.Forms.ToolStripButton()
        Me.ImportCustomNoteButton = New System.Windows.Forms.ToolStripButton()
        Me.ViewImportedNotesButton = New System.Windows.Forms.ToolStripButton()
        Me.NoteInquiryButton = New System.Windows.Forms.ToolStripButton()
        Me.DeleteNotesButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintSetupDialog = New System.Windows.Forms.PrintDialog()
        Me.AutoLotActiveLabel = New System.Windows.Forms.Label()
        Me.PrintSpecialNoteButton = New System.Windows.Forms.ToolStripButton()
        Me.PanelPpal.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        CType(Me.AlbaranesC_LineasUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RootBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliveryNoteDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.TotalsGroupBox.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CodigoUltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoteTypeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierNoteTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliveryDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoteDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cod_ProveedorUltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.BottomToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.AutoLotActiveLabel)
        Me.PanelPpal.Controls.Add(Me.BottomToolStrip)
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(974, 709)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BottomToolStrip, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.AutoLotActiveLabel, 0)
        '
        'GeneralTabPage
        '
        Me.GeneralTabPage.Controls.Add(Me.AlbaranesC_LineasUltraGrid)
        Me.GeneralTabPage.Controls.Add(Me.GroupBox8)
        Me.GeneralTabPage.Controls.Add(Me.TotalsGroupBox)
        Me.GeneralTabPage.Controls.Add(Me.GroupBox6)
        Me.GeneralTabPage.Controls.Add(Me.GroupBox5)
        Me.GeneralTabPage.Controls.Add(Me.GroupBox4)
        Me.GeneralTabPage.Controls.Add(Me.GroupBox3)
        Me.GeneralTabPage.Controls.Add(Me.GroupBox2)
        Me.GeneralTabPage.Controls.Add(Me.GroupBox1)
        Me.GeneralTabPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralTabPage.Name = "UltraTabPageControl1"
        Me.GeneralTabPage.Size = New System.Drawing.Size(946, 576)
        '
        'AlbaranesC_LineasUltraGrid
        '
        Me.AlbaranesC_LineasUltraGrid.ArribaAbajo = False
        Me.AlbaranesC_LineasUltraGrid.AsignarLayoutEdicion = True
        Me.AlbaranesC_LineasUltraGrid.AsignarLayoutLectura = False
        Me.AlbaranesC_LineasUltraGrid.BloquearEdicion = False
        Me.AlbaranesC_LineasUltraGrid.DataSource = Me.RootBindingSource
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AlbaranesC_LineasUltraGrid.DisplayLayout.Appearance = Appearance17
        UltraGridColumn154.Header.VisiblePosition = 0
        UltraGridColumn154.Width = 168
        UltraGridColumn155.Header.VisiblePosition = 1
        UltraGridColumn155.Width = 112
        UltraGridColumn156.Header.VisiblePosition = 2
        UltraGridColumn156.Width = 116
        UltraGridColumn157.Header.VisiblePosition = 3
        UltraGridColumn157.Width = 116
        UltraGridColumn158.Header.VisiblePosition = 4
        UltraGridColumn158.Width = 116
        UltraGridColumn159.Header.VisiblePosition = 5
        UltraGridColumn159.Width = 116
        UltraGridColumn160.Header.VisiblePosition = 6
        UltraGridColumn160.Width = 143
        UltraGridColumn161.Header.VisiblePosition = 7
        UltraGridColumn161.Width = 66
        UltraGridColumn162.Header.VisiblePosition = 8
        UltraGridColumn162.Width = 66
        UltraGridColumn163.Header.VisiblePosition = 9
        UltraGridColumn163.Width = 74
        UltraGridColumn164.Header.VisiblePosition = 10
        UltraGridColumn164.Width = 13
        UltraGridColumn165.Header.VisiblePosition = 11
        UltraGridColumn165.Width = 12
        UltraGridColumn166.Header.VisiblePosition = 12
        UltraGridColumn166.Width = 12
        UltraGridColumn167.Header.VisiblePosition = 13
        UltraGridColumn167.Width = 12
        UltraGridColumn168.Header.VisiblePosition = 14
        UltraGridColumn168.Width = 14
        UltraGridColumn169.Header.VisiblePosition = 15
        UltraGridColumn169.Width = 12
        UltraGridColumn170.Header.VisiblePosition = 16
        UltraGridColumn170.Width = 12
        UltraGridColumn171.Header.VisiblePosition = 17
        UltraGridColumn171.Width = 20
        UltraGridColumn172.Header.VisiblePosition = 18
        UltraGridColumn172.Width = 13
        UltraGridColumn173.Header.VisiblePosition = 19
        UltraGridColumn173.Width = 13
        UltraGridColumn174.Header.VisiblePosition = 20
        UltraGridColumn174.Width = 14
        UltraGridColumn175.Header.VisiblePosition = 21
        UltraGridColumn175.Width = 14
        UltraGridColumn176.Header.VisiblePosition = 22
        UltraGridColumn176.Width = 20
        UltraGridColumn177.Header.VisiblePosition = 23
        UltraGridColumn177.Width = 20
        UltraGridColumn178.Header.VisiblePosition = 24
        UltraGridColumn178.Width = 20
        UltraGridColumn179.Header.VisiblePosition = 25
        UltraGridColumn179.Width = 14
        UltraGridColumn180.Header.VisiblePosition = 26
        UltraGridColumn180.Width = 18
        UltraGridColumn181.Header.VisiblePosition = 27
        UltraGridColumn181.Width = 17
        UltraGridColumn182.Header.VisiblePosition = 28
        UltraGridColumn182.Width = 12
        UltraGridColumn183.Header.VisiblePosition = 29
        UltraGridColumn183.Width = 13
        UltraGridColumn184.Header.VisiblePosition = 30
        UltraGridColumn184.Width = 20
        UltraGridColumn185.Header.VisiblePosition = 31
        UltraGridColumn185.Width = 14
        UltraGridColumn186.Header.VisiblePosition = 32
        UltraGridColumn186.Width = 20
        UltraGridColumn187.Header.VisiblePosition = 33
        UltraGridColumn187.Width = 17
        UltraGridColumn188.Header.VisiblePosition = 34
        UltraGridColumn188.Width = 14
        UltraGridColumn189.Header.VisiblePosition = 35
        UltraGridColumn189.Width = 20
        UltraGridColumn190.Header.VisiblePosition = 36
        UltraGridColumn191.Header.VisiblePosition = 37
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn154, UltraGridColumn155, UltraGridColumn156, UltraGridColumn157, UltraGridColumn158, UltraGridColumn159, UltraGridColumn160, UltraGridColumn161, UltraGridColumn162, UltraGridColumn163, UltraGridColumn164, UltraGridColumn165, UltraGridColumn166, UltraGridColumn167, UltraGridColumn168, UltraGridColumn169, UltraGridColumn170, UltraGridColumn171, UltraGridColumn172, UltraGridColumn173, UltraGridColumn174, UltraGridColumn175, UltraGridColumn176, UltraGridColumn177, UltraGridColumn178, UltraGridColumn179, UltraGridColumn180, UltraGridColumn181, UltraGridColumn182, UltraGridColumn183, UltraGridColumn184, UltraGridColumn185, UltraGridColumn186, UltraGridColumn187, UltraGridColumn188, UltraGridColumn189, UltraGridColumn190, UltraGridColumn191})
        UltraGridColumn192.Header.VisiblePosition = 0
        UltraGridColumn192.Width = 149
        UltraGridColumn193.Header.VisiblePosition = 1
        UltraGridColumn193.Width = 112
        UltraGridColumn194.Header.VisiblePosition = 2
        UltraGridColumn194.Width = 116
        UltraGridColumn195.Header.VisiblePosition = 3
        UltraGridColumn195.Width = 116
        UltraGridColumn196.Header.VisiblePosition = 4
        UltraGridColumn196.Width = 116
        UltraGridColumn197.Header.VisiblePosition = 5
        UltraGridColumn197.Width = 116
        UltraGridColumn198.Header.VisiblePosition = 6
        UltraGridColumn198.Width = 143
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn192, UltraGridColumn193, UltraGridColumn194, UltraGridColumn195, UltraGridColumn196, UltraGridColumn197, UltraGridColumn198})
        UltraGridColumn199.Header.VisiblePosition = 0
        UltraGridColumn199.Width = 149
        UltraGridColumn200.Header.VisiblePosition = 1
        UltraGridColumn200.Width = 112
        UltraGridColumn201.Header.VisiblePosition = 2
        UltraGridColumn201.Width = 116
        UltraGridColumn202.Header.VisiblePosition = 3
        UltraGridColumn202.Width = 116
        UltraGridColumn203.Header.VisiblePosition = 4
        UltraGridColumn203.Width = 116
        UltraGridColumn204.Header.VisiblePosition = 5
        UltraGridColumn204.Width = 116
        UltraGridColumn205.Header.VisiblePosition = 6
        UltraGridColumn205.Width = 143
        UltraGridColumn206.Header.VisiblePosition = 7
        UltraGridColumn206.Width = 66
        UltraGridColumn207.Header.VisiblePosition = 8
        UltraGridColumn207.Width = 66
        UltraGridColumn208.Header.VisiblePosition = 9
        UltraGridColumn208.Width = 74
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn199, UltraGridColumn200, UltraGridColumn201, UltraGridColumn202, UltraGridColumn203, UltraGridColumn204, UltraGridColumn205, UltraGridColumn206, UltraGridColumn207, UltraGridColumn208})
        Me.AlbaranesC_LineasUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.AlbaranesC_LineasUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.AlbaranesC_LineasUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.AlbaranesC_LineasUltraGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.AlbaranesC_LineasUltraGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance4.ForeColor = System.Drawing.Color.Black
        Me.AlbaranesC_LineasUltraGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance4
        Me.AlbaranesC_LineasUltraGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Synchronized
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.AlbaranesC_LineasUltraGrid.DisplayLayout.Override.FixedRowAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.AlbaranesC_LineasUltraGrid.DisplayLayout.Override.HeaderAppearance = Appearance6
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.AlbaranesC_LineasUltraGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance3
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AlbaranesC_LineasUltraGrid.DisplayLayout.Override.RowAppearance = Appearance1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AlbaranesC_LineasUltraGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance2
        Appearance19.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance19
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance18
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance20
        Me.AlbaranesC_LineasUltraGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.AlbaranesC_LineasUltraGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlbaranesC_LineasUltraGrid.Location = New System.Drawing.Point(11, 131)
        Me.AlbaranesC_LineasUltraGrid.Name = "AlbaranesC_LineasUltraGrid"
        Me.AlbaranesC_LineasUltraGrid.Size = New System.Drawing.Size(927, 267)
        Me.AlbaranesC_LineasUltraGrid.TabIndex = 409
        '
        'RootBindingSource
        '
        Me.RootBindingSource.DataMember = "FK_AlbaranesC_Lineas_AlbaranesC_Cabecera"
        Me.RootBindingSource.DataSource = Me.HeaderBindingSource
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "AlbaranesC_Cabecera"
        Me.HeaderBindingSource.DataSource = Me.DeliveryNoteDataSet
        '
        'DeliveryNoteDataSet
        '
        Me.DeliveryNoteDataSet.DataSetName = "DsAlbaranesC"
        Me.DeliveryNoteDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.Fecha_FRA_ProveedorLabel)
        Me.GroupBox8.Controls.Add(Me.Cod_FRA_ProveedorLabel)
        Me.GroupBox8.Controls.Add(Me.Fecha_FacturaLabel)
        Me.GroupBox8.Controls.Add(Me.InvoiceSeriesLabel)
        Me.GroupBox8.Controls.Add(Me.Cod_FacturaLabel1)
        Me.GroupBox8.Controls.Add(Me.InvoiceNumberLabel)
        Me.GroupBox8.Controls.Add(Me.InvoiceSeriesCaption)
        Me.GroupBox8.Controls.Add(Me.TraspasadoLabel)
        Me.GroupBox8.Controls.Add(Me.TraspasadoUltraCheckEditor)
        Me.GroupBox8.Controls.Add(Me.Fecha_FacturaLabel1)
        Me.GroupBox8.Controls.Add(Me.Cod_FRA_ProveedorLabel1)
        Me.GroupBox8.Controls.Add(Me.SupplierInvoiceDateLabel)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(681, 402)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(257, 164)
        Me.GroupBox8.TabIndex = 409
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "FACTURACIÓN"
        '
        'Fecha_FRA_ProveedorLabel
        '
        Me.Fecha_FRA_ProveedorLabel.AutoSize = True
        Me.Fecha_FRA_ProveedorLabel.Location = New System.Drawing.Point(13, 140)
        Me.Fecha_FRA_ProveedorLabel.Name = "Fecha_FRA_ProveedorLabel"
        Me.Fecha_FRA_ProveedorLabel.Size = New System.Drawing.Size(69, 14)
        Me.Fecha_FRA_ProveedorLabel.TabIndex = 102
        Me.Fecha_FRA_ProveedorLabel.Text = "Fecha Prov."
        '
        'Cod_FRA_ProveedorLabel
        '
        Me.Cod_FRA_ProveedorLabel.AutoSize = True
        Me.Cod_FRA_ProveedorLabel.Location = New System.Drawing.Point(13, 114)
        Me.Cod_FRA_ProveedorLabel.Name = "Cod_FRA_ProveedorLabel"
        Me.Cod_FRA_ProveedorLabel.Size = New System.Drawing.Size(61, 14)
        Me.Cod_FRA_ProveedorLabel.TabIndex = 101
        Me.Cod_FRA_ProveedorLabel.Text = "FRA. Prov."
        '
        'Fecha_FacturaLabel
        '
        Me.Fecha_FacturaLabel.AutoSize = True
        Me.Fecha_FacturaLabel.Location = New System.Drawing.Point(13, 87)
        Me.Fecha_FacturaLabel.Name = "Fecha_FacturaLabel"
        Me.Fecha_FacturaLabel.Size = New System.Drawing.Size(39, 14)
        Me.Fecha_FacturaLabel.TabIndex = 100
        Me.Fecha_FacturaLabel.Text = "Fecha"
        '
        'InvoiceSeriesLabel
        '
        Me.InvoiceSeriesLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InvoiceSeriesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InvoiceSeriesLabel.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Serie_Factura", True))
        Me.InvoiceSeriesLabel.Location = New System.Drawing.Point(13, 53)
        Me.InvoiceSeriesLabel.Name = "Serie_FacturaTellaNoLabelFormat"
        Me.InvoiceSeriesLabel.Size = New System.Drawing.Size(87, 23)
        Me.InvoiceSeriesLabel.TabIndex = 99
        Me.InvoiceSeriesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.InvoiceSeriesLabel.Value = Nothing
        Me.InvoiceSeriesLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Cod_FacturaLabel1
        '
        Me.Cod_FacturaLabel1.AutoSize = True
        Me.Cod_FacturaLabel1.Location = New System.Drawing.Point(162, 36)
        Me.Cod_FacturaLabel1.Name = "Cod_FacturaLabel1"
        Me.Cod_FacturaLabel1.Size = New System.Drawing.Size(41, 14)
        Me.Cod_FacturaLabel1.TabIndex = 97
        Me.Cod_FacturaLabel1.Text = "N.FRA."
        '
        'InvoiceNumberLabel
        '
        Me.InvoiceNumberLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InvoiceNumberLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InvoiceNumberLabel.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Cod_Factura", True))
        Me.InvoiceNumberLabel.ForeColor = System.Drawing.Color.Black
        Me.InvoiceNumberLabel.Location = New System.Drawing.Point(162, 53)
        Me.InvoiceNumberLabel.Name = "Cod_FacturazLabelFormat"
        Me.InvoiceNumberLabel.Size = New System.Drawing.Size(85, 23)
        Me.InvoiceNumberLabel.TabIndex = 98
        Me.InvoiceNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.InvoiceNumberLabel.Value = Nothing
        Me.InvoiceNumberLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'InvoiceSeriesCaption
        '
        Me.InvoiceSeriesCaption.AutoSize = True
        Me.InvoiceSeriesCaption.Location = New System.Drawing.Point(13, 36)
        Me.InvoiceSeriesCaption.Name = "Tipo_FacturaLabel"
        Me.InvoiceSeriesCaption.Size = New System.Drawing.Size(36, 14)
        Me.InvoiceSeriesCaption.TabIndex = 95
        Me.InvoiceSeriesCaption.Text = "Serie"
        '
        'TraspasadoLabel
        '
        Me.TraspasadoLabel.AutoSize = True
        Me.TraspasadoLabel.BackColor = System.Drawing.Color.Transparent
        Me.TraspasadoLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TraspasadoLabel.Location = New System.Drawing.Point(13, 16)
        Me.TraspasadoLabel.Name = "TraspasadoLabel"
        Me.TraspasadoLabel.Size = New System.Drawing.Size(71, 14)
        Me.TraspasadoLabel.TabIndex = 86
        Me.TraspasadoLabel.Text = "Traspasado"
        '
        'TraspasadoUltraCheckEditor
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Transparent
        Me.TraspasadoUltraCheckEditor.Appearance = Appearance13
        Me.TraspasadoUltraCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.TraspasadoUltraCheckEditor.BitAsociado = 0
        Me.TraspasadoUltraCheckEditor.BloquearEdicion = False
        Me.TraspasadoUltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.HeaderBindingSource, "Traspasado", True))
        Me.TraspasadoUltraCheckEditor.Location = New System.Drawing.Point(88, 14)
        Me.TraspasadoUltraCheckEditor.Name = "TraspasadoUltraCheckEditor"
        Me.TraspasadoUltraCheckEditor.Size = New System.Drawing.Size(23, 20)
        Me.TraspasadoUltraCheckEditor.TabIndex = 87
        '
        'Fecha_FacturaLabel1
        '
        Me.Fecha_FacturaLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Fecha_FacturaLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fecha_FacturaLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Fecha_Factura", True))
        Me.Fecha_FacturaLabel1.ForeColor = System.Drawing.Color.Black
        Me.Fecha_FacturaLabel1.Location = New System.Drawing.Point(104, 83)
        Me.Fecha_FacturaLabel1.Name = "Fecha_FacturaLabel1"
        Me.Fecha_FacturaLabel1.Size = New System.Drawing.Size(99, 23)
        Me.Fecha_FacturaLabel1.TabIndex = 91
        Me.Fecha_FacturaLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Fecha_FacturaLabel1.Value = Nothing
        Me.Fecha_FacturaLabel1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Cod_FRA_ProveedorLabel1
        '
        Me.Cod_FRA_ProveedorLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Cod_FRA_ProveedorLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cod_FRA_ProveedorLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Cod_FRA_Proveedor", True))
        Me.Cod_FRA_ProveedorLabel1.ForeColor = System.Drawing.Color.Black
        Me.Cod_FRA_ProveedorLabel1.Location = New System.Drawing.Point(104, 110)
        Me.Cod_FRA_ProveedorLabel1.Name = "Cod_FRA_ProveedorLabel1"
        Me.Cod_FRA_ProveedorLabel1.Size = New System.Drawing.Size(99, 23)
        Me.Cod_FRA_ProveedorLabel1.TabIndex = 93
        Me.Cod_FRA_ProveedorLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cod_FRA_ProveedorLabel1.Value = Nothing
        Me.Cod_FRA_ProveedorLabel1.VerFechaLimite = New Date(CType(0, Long))
        '
        'SupplierInvoiceDateLabel
        '
        Me.SupplierInvoiceDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SupplierInvoiceDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SupplierInvoiceDateLabel.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Fecha_FRA_Proveedor", True))
        Me.SupplierInvoiceDateLabel.ForeColor = System.Drawing.Color.Black
        Me.SupplierInvoiceDateLabel.Location = New System.Drawing.Point(104, 136)
        Me.SupplierInvoiceDateLabel.Name = "Fecha_FRA_ProveedorLabel1"
        Me.SupplierInvoiceDateLabel.Size = New System.Drawing.Size(99, 23)
        Me.SupplierInvoiceDateLabel.TabIndex = 95
        Me.SupplierInvoiceDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SupplierInvoiceDateLabel.Value = Nothing
        Me.SupplierInvoiceDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'TotalsGroupBox
        '
        Me.TotalsGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.TotalsGroupBox.Controls.Add(Me.BaseTotalCaption)
        Me.TotalsGroupBox.Controls.Add(Me.TaxTotalCaption)
        Me.TotalsGroupBox.Controls.Add(Me.Total_RELabel)
        Me.TotalsGroupBox.Controls.Add(Me.Total_AlbaranLabel)
        Me.TotalsGroupBox.Controls.Add(Me.Total_BaseLabel1)
        Me.TotalsGroupBox.Controls.Add(Me.Total_AlbaranLabel1)
        Me.TotalsGroupBox.Controls.Add(Me.Total_RELabel1)
        Me.TotalsGroupBox.Controls.Add(Me.Total_IVALabel1)
        Me.TotalsGroupBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalsGroupBox.Location = New System.Drawing.Point(457, 416)
        Me.TotalsGroupBox.Name = "GroupBox7"
        Me.TotalsGroupBox.Size = New System.Drawing.Size(206, 150)
        Me.TotalsGroupBox.TabIndex = 408
        Me.TotalsGroupBox.TabStop = False
        Me.TotalsGroupBox.Text = "TOTALES"
        '
        'BaseTotalCaption
        '
        Me.BaseTotalCaption.AutoSize = True
        Me.BaseTotalCaption.Location = New System.Drawing.Point(4, 23)
        Me.BaseTotalCaption.Name = "Total_BaseLabel"
        Me.BaseTotalCaption.Size = New System.Drawing.Size(70, 14)
        Me.BaseTotalCaption.TabIndex = 78
        Me.BaseTotalCaption.Text = "Total Bases"
        '
        'TaxTotalCaption
        '
        Me.TaxTotalCaption.AutoSize = True
        Me.TaxTotalCaption.Location = New System.Drawing.Point(4, 48)
        Me.TaxTotalCaption.Name = "Total_IVALabel"
        Me.TaxTotalCaption.Size = New System.Drawing.Size(54, 14)
        Me.TaxTotalCaption.TabIndex = 80
        Me.TaxTotalCaption.Text = "Total IVA"
        '
        'Total_RELabel
        '
        Me.Total_RELabel.AutoSize = True
        Me.Total_RELabel.Location = New System.Drawing.Point(4, 75)
        Me.Total_RELabel.Name = "Total_RELabel"
        Me.Total_RELabel.Size = New System.Drawing.Size(49, 14)
        Me.Total_RELabel.TabIndex = 82
        Me.Total_RELabel.Text = "Total RE"
        '
        'Total_AlbaranLabel
        '
        Me.Total_AlbaranLabel.AutoSize = True
        Me.Total_AlbaranLabel.Location = New System.Drawing.Point(4, 122)
        Me.Total_AlbaranLabel.Name = "Total_AlbaranLabel"
        Me.Total_AlbaranLabel.Size = New System.Drawing.Size(78, 14)
        Me.Total_AlbaranLabel.TabIndex = 84
        Me.Total_AlbaranLabel.Text = "Total Albarán"
        '
        'Total_BaseLabel1
        '
        Me.Total_BaseLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_BaseLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_BaseLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_Base", True))
        Me.Total_BaseLabel1.ForeColor = System.Drawing.Color.Black
        Me.Total_BaseLabel1.Location = New System.Drawing.Point(104, 18)
        Me.Total_BaseLabel1.Name = "Total_BaseLabel1"
        Me.Total_BaseLabel1.Size = New System.Drawing.Size(93, 23)
        Me.Total_BaseLabel1.TabIndex = 79
        Me.Total_BaseLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_BaseLabel1.Value = Nothing
        Me.Total_BaseLabel1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_AlbaranLabel1
        '
        Me.Total_AlbaranLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_AlbaranLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_AlbaranLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_Albaran", True))
        Me.Total_AlbaranLabel1.ForeColor = System.Drawing.Color.Black
        Me.Total_AlbaranLabel1.Location = New System.Drawing.Point(104, 118)
        Me.Total_AlbaranLabel1.Name = "Total_AlbaranLabel1"
        Me.Total_AlbaranLabel1.Size = New System.Drawing.Size(93, 23)
        Me.Total_AlbaranLabel1.TabIndex = 85
        Me.Total_AlbaranLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_AlbaranLabel1.Value = Nothing
        Me.Total_AlbaranLabel1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_RELabel1
        '
        Me.Total_RELabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_RELabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_RELabel1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_RE", True))
        Me.Total_RELabel1.ForeColor = System.Drawing.Color.Black
        Me.Total_RELabel1.Location = New System.Drawing.Point(104, 70)
        Me.Total_RELabel1.Name = "Total_RELabel1"
        Me.Total_RELabel1.Size = New System.Drawing.Size(93, 23)
        Me.Total_RELabel1.TabIndex = 83
        Me.Total_RELabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_RELabel1.Value = Nothing
        Me.Total_RELabel1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_IVALabel1
        '
        Me.Total_IVALabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_IVALabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_IVALabel1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_IVA", True))
        Me.Total_IVALabel1.ForeColor = System.Drawing.Color.Black
        Me.Total_IVALabel1.Location = New System.Drawing.Point(104, 44)
        Me.Total_IVALabel1.Name = "Total_IVALabel1"
        Me.Total_IVALabel1.Size = New System.Drawing.Size(93, 23)
        Me.Total_IVALabel1.TabIndex = 81
        Me.Total_IVALabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_IVALabel1.Value = Nothing
        Me.Total_IVALabel1.VerFechaLimite = New Date(CType(0, Long))
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.Total_RE_1Label1)
        Me.GroupBox6.Controls.Add(Me.Total_RE_2Label1)
        Me.GroupBox6.Controls.Add(Me.Total_RE_3Label1)
        Me.GroupBox6.Controls.Add(Me.Total_RE_4Label1)
        Me.GroupBox6.Controls.Add(Me.SurchargeTotal5Label)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(357, 415)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(94, 151)
        Me.GroupBox6.TabIndex = 407
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "RE"
        '
        'Total_RE_1Label1
        '
        Me.Total_RE_1Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_RE_1Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_RE_1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_RE_1", True))
        Me.Total_RE_1Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_RE_1Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_RE_1Label1.Location = New System.Drawing.Point(6, 18)
        Me.Total_RE_1Label1.Name = "Total_RE_1Label1"
        Me.Total_RE_1Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_RE_1Label1.TabIndex = 29
        Me.Total_RE_1Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_RE_1Label1.Value = Nothing
        Me.Total_RE_1Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_RE_2Label1
        '
        Me.Total_RE_2Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_RE_2Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_RE_2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_RE_2", True))
        Me.Total_RE_2Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_RE_2Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_RE_2Label1.Location = New System.Drawing.Point(6, 44)
        Me.Total_RE_2Label1.Name = "Total_RE_2Label1"
        Me.Total_RE_2Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_RE_2Label1.TabIndex = 41
        Me.Total_RE_2Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_RE_2Label1.Value = Nothing
        Me.Total_RE_2Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_RE_3Label1
        '
        Me.Total_RE_3Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_RE_3Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_RE_3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_RE_3", True))
        Me.Total_RE_3Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_RE_3Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_RE_3Label1.Location = New System.Drawing.Point(6, 70)
        Me.Total_RE_3Label1.Name = "Total_RE_3Label1"
        Me.Total_RE_3Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_RE_3Label1.TabIndex = 53
        Me.Total_RE_3Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_RE_3Label1.Value = Nothing
        Me.Total_RE_3Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_RE_4Label1
        '
        Me.Total_RE_4Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_RE_4Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_RE_4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_RE_4", True))
        Me.Total_RE_4Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_RE_4Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_RE_4Label1.Location = New System.Drawing.Point(6, 96)
        Me.Total_RE_4Label1.Name = "Total_RE_4Label1"
        Me.Total_RE_4Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_RE_4Label1.TabIndex = 65
        Me.Total_RE_4Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_RE_4Label1.Value = Nothing
        Me.Total_RE_4Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'SurchargeTotal5Label
        '
        Me.SurchargeTotal5Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SurchargeTotal5Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SurchargeTotal5Label.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_RE_5", True))
        Me.SurchargeTotal5Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SurchargeTotal5Label.ForeColor = System.Drawing.Color.Black
        Me.SurchargeTotal5Label.Location = New System.Drawing.Point(6, 122)
        Me.SurchargeTotal5Label.Name = "Total_RE_5Label1"
        Me.SurchargeTotal5Label.Size = New System.Drawing.Size(82, 23)
        Me.SurchargeTotal5Label.TabIndex = 77
        Me.SurchargeTotal5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SurchargeTotal5Label.Value = Nothing
        Me.SurchargeTotal5Label.VerFechaLimite = New Date(CType(0, Long))
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.Por_RE_1Label1)
        Me.GroupBox5.Controls.Add(Me.Por_RE_2Label1)
        Me.GroupBox5.Controls.Add(Me.Por_RE_3Label1)
        Me.GroupBox5.Controls.Add(Me.Por_RE_4Label1)
        Me.GroupBox5.Controls.Add(Me.SurchargePercent5Label)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(291, 415)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(60, 151)
        Me.GroupBox5.TabIndex = 406
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "% RE"
        '
        'Por_RE_1Label1
        '
        Me.Por_RE_1Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Por_RE_1Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Por_RE_1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Por_RE_1", True))
        Me.Por_RE_1Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Por_RE_1Label1.ForeColor = System.Drawing.Color.Black
        Me.Por_RE_1Label1.Location = New System.Drawing.Point(7, 18)
        Me.Por_RE_1Label1.Name = "Por_RE_1Label1"
        Me.Por_RE_1Label1.Size = New System.Drawing.Size(46, 23)
        Me.Por_RE_1Label1.TabIndex = 23
        Me.Por_RE_1Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Por_RE_1Label1.Value = Nothing
        Me.Por_RE_1Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Por_RE_2Label1
        '
        Me.Por_RE_2Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Por_RE_2Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Por_RE_2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Por_RE_2", True))
        Me.Por_RE_2Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Por_RE_2Label1.ForeColor = System.Drawing.Color.Black
        Me.Por_RE_2Label1.Location = New System.Drawing.Point(7, 44)
        Me.Por_RE_2Label1.Name = "Por_RE_2Label1"
        Me.Por_RE_2Label1.Size = New System.Drawing.Size(46, 23)
        Me.Por_RE_2Label1.TabIndex = 35
        Me.Por_RE_2Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Por_RE_2Label1.Value = Nothing
        Me.Por_RE_2Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Por_RE_3Label1
        '
        Me.Por_RE_3Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Por_RE_3Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Por_RE_3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Por_RE_3", True))
        Me.Por_RE_3Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Por_RE_3Label1.ForeColor = System.Drawing.Color.Black
        Me.Por_RE_3Label1.Location = New System.Drawing.Point(7, 70)
        Me.Por_RE_3Label1.Name = "Por_RE_3Label1"
        Me.Por_RE_3Label1.Size = New System.Drawing.Size(46, 23)
        Me.Por_RE_3Label1.TabIndex = 47
        Me.Por_RE_3Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Por_RE_3Label1.Value = Nothing
        Me.Por_RE_3Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Por_RE_4Label1
        '
        Me.Por_RE_4Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Por_RE_4Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Por_RE_4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Por_RE_4", True))
        Me.Por_RE_4Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Por_RE_4Label1.ForeColor = System.Drawing.Color.Black
        Me.Por_RE_4Label1.Location = New System.Drawing.Point(7, 96)
        Me.Por_RE_4Label1.Name = "Por_RE_4Label1"
        Me.Por_RE_4Label1.Size = New System.Drawing.Size(46, 23)
        Me.Por_RE_4Label1.TabIndex = 59
        Me.Por_RE_4Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Por_RE_4Label1.Value = Nothing
        Me.Por_RE_4Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'SurchargePercent5Label
        '
        Me.SurchargePercent5Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SurchargePercent5Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SurchargePercent5Label.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Por_RE_5", True))
        Me.SurchargePercent5Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SurchargePercent5Label.ForeColor = System.Drawing.Color.Black
        Me.SurchargePercent5Label.Location = New System.Drawing.Point(7, 122)
        Me.SurchargePercent5Label.Name = "Por_RE_5Label1"
        Me.SurchargePercent5Label.Size = New System.Drawing.Size(46, 23)
        Me.SurchargePercent5Label.TabIndex = 71
        Me.SurchargePercent5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SurchargePercent5Label.Value = Nothing
        Me.SurchargePercent5Label.VerFechaLimite = New Date(CType(0, Long))
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Total_IVA_1Label1)
        Me.GroupBox4.Controls.Add(Me.Total_IVA_2Label1)
        Me.GroupBox4.Controls.Add(Me.Total_IVA_3Label1)
        Me.GroupBox4.Controls.Add(Me.Total_IVA_4Label1)
        Me.GroupBox4.Controls.Add(Me.TaxTotal5Label)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(182, 415)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(94, 151)
        Me.GroupBox4.TabIndex = 405
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "IVA"
        '
        'Total_IVA_1Label1
        '
        Me.Total_IVA_1Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_IVA_1Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_IVA_1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_IVA_1", True))
        Me.Total_IVA_1Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_IVA_1Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_IVA_1Label1.Location = New System.Drawing.Point(6, 18)
        Me.Total_IVA_1Label1.Name = "Total_IVA_1Label1"
        Me.Total_IVA_1Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_IVA_1Label1.TabIndex = 27
        Me.Total_IVA_1Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_IVA_1Label1.Value = Nothing
        Me.Total_IVA_1Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_IVA_2Label1
        '
        Me.Total_IVA_2Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_IVA_2Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_IVA_2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_IVA_2", True))
        Me.Total_IVA_2Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_IVA_2Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_IVA_2Label1.Location = New System.Drawing.Point(6, 44)
        Me.Total_IVA_2Label1.Name = "Total_IVA_2Label1"
        Me.Total_IVA_2Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_IVA_2Label1.TabIndex = 39
        Me.Total_IVA_2Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_IVA_2Label1.Value = Nothing
        Me.Total_IVA_2Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_IVA_3Label1
        '
        Me.Total_IVA_3Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_IVA_3Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_IVA_3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_IVA_3", True))
        Me.Total_IVA_3Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_IVA_3Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_IVA_3Label1.Location = New System.Drawing.Point(6, 70)
        Me.Total_IVA_3Label1.Name = "Total_IVA_3Label1"
        Me.Total_IVA_3Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_IVA_3Label1.TabIndex = 51
        Me.Total_IVA_3Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_IVA_3Label1.Value = Nothing
        Me.Total_IVA_3Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_IVA_4Label1
        '
        Me.Total_IVA_4Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_IVA_4Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_IVA_4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_IVA_4", True))
        Me.Total_IVA_4Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_IVA_4Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_IVA_4Label1.Location = New System.Drawing.Point(6, 96)
        Me.Total_IVA_4Label1.Name = "Total_IVA_4Label1"
        Me.Total_IVA_4Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_IVA_4Label1.TabIndex = 63
        Me.Total_IVA_4Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_IVA_4Label1.Value = Nothing
        Me.Total_IVA_4Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'TaxTotal5Label
        '
        Me.TaxTotal5Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TaxTotal5Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxTotal5Label.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_IVA_5", True))
        Me.TaxTotal5Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxTotal5Label.ForeColor = System.Drawing.Color.Black
        Me.TaxTotal5Label.Location = New System.Drawing.Point(6, 122)
        Me.TaxTotal5Label.Name = "Total_IVA_5Label1"
        Me.TaxTotal5Label.Size = New System.Drawing.Size(82, 23)
        Me.TaxTotal5Label.TabIndex = 75
        Me.TaxTotal5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TaxTotal5Label.Value = Nothing
        Me.TaxTotal5Label.VerFechaLimite = New Date(CType(0, Long))
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Por_IVA_1Label1)
        Me.GroupBox3.Controls.Add(Me.Por_IVA_2Label1)
        Me.GroupBox3.Controls.Add(Me.Por_IVA_3Label1)
        Me.GroupBox3.Controls.Add(Me.Por_IVA_4Label1)
        Me.GroupBox3.Controls.Add(Me.TaxPercent5Label)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(117, 416)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(59, 151)
        Me.GroupBox3.TabIndex = 404
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "% IVA"
        '
        'Por_IVA_1Label1
        '
        Me.Por_IVA_1Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Por_IVA_1Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Por_IVA_1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Por_IVA_1", True))
        Me.Por_IVA_1Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Por_IVA_1Label1.ForeColor = System.Drawing.Color.Black
        Me.Por_IVA_1Label1.Location = New System.Drawing.Point(6, 18)
        Me.Por_IVA_1Label1.Name = "Por_IVA_1Label1"
        Me.Por_IVA_1Label1.Size = New System.Drawing.Size(46, 23)
        Me.Por_IVA_1Label1.TabIndex = 21
        Me.Por_IVA_1Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Por_IVA_1Label1.Value = Nothing
        Me.Por_IVA_1Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Por_IVA_2Label1
        '
        Me.Por_IVA_2Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Por_IVA_2Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Por_IVA_2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Por_IVA_2", True))
        Me.Por_IVA_2Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Por_IVA_2Label1.ForeColor = System.Drawing.Color.Black
        Me.Por_IVA_2Label1.Location = New System.Drawing.Point(6, 44)
        Me.Por_IVA_2Label1.Name = "Por_IVA_2Label1"
        Me.Por_IVA_2Label1.Size = New System.Drawing.Size(46, 23)
        Me.Por_IVA_2Label1.TabIndex = 33
        Me.Por_IVA_2Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Por_IVA_2Label1.Value = Nothing
        Me.Por_IVA_2Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Por_IVA_3Label1
        '
        Me.Por_IVA_3Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Por_IVA_3Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Por_IVA_3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Por_IVA_3", True))
        Me.Por_IVA_3Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Por_IVA_3Label1.ForeColor = System.Drawing.Color.Black
        Me.Por_IVA_3Label1.Location = New System.Drawing.Point(6, 70)
        Me.Por_IVA_3Label1.Name = "Por_IVA_3Label1"
        Me.Por_IVA_3Label1.Size = New System.Drawing.Size(46, 23)
        Me.Por_IVA_3Label1.TabIndex = 45
        Me.Por_IVA_3Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Por_IVA_3Label1.Value = Nothing
        Me.Por_IVA_3Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Por_IVA_4Label1
        '
        Me.Por_IVA_4Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Por_IVA_4Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Por_IVA_4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Por_IVA_4", True))
        Me.Por_IVA_4Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Por_IVA_4Label1.ForeColor = System.Drawing.Color.Black
        Me.Por_IVA_4Label1.Location = New System.Drawing.Point(6, 96)
        Me.Por_IVA_4Label1.Name = "Por_IVA_4Label1"
        Me.Por_IVA_4Label1.Size = New System.Drawing.Size(46, 23)
        Me.Por_IVA_4Label1.TabIndex = 57
        Me.Por_IVA_4Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Por_IVA_4Label1.Value = Nothing
        Me.Por_IVA_4Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'TaxPercent5Label
        '
        Me.TaxPercent5Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TaxPercent5Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPercent5Label.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Por_IVA_5", True))
        Me.TaxPercent5Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPercent5Label.ForeColor = System.Drawing.Color.Black
        Me.TaxPercent5Label.Location = New System.Drawing.Point(6, 122)
        Me.TaxPercent5Label.Name = "Por_IVA_5Label1"
        Me.TaxPercent5Label.Size = New System.Drawing.Size(46, 23)
        Me.TaxPercent5Label.TabIndex = 69
        Me.TaxPercent5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TaxPercent5Label.Value = Nothing
        Me.TaxPercent5Label.VerFechaLimite = New Date(CType(0, Long))
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Total_Base_1Label1)
        Me.GroupBox2.Controls.Add(Me.Total_Base_2Label1)
        Me.GroupBox2.Controls.Add(Me.Total_Base_3Label1)
        Me.GroupBox2.Controls.Add(Me.Total_Base_4Label1)
        Me.GroupBox2.Controls.Add(Me.BaseTotal5Label)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(14, 415)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(94, 151)
        Me.GroupBox2.TabIndex = 403
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "BASES"
        '
        'Total_Base_1Label1
        '
        Me.Total_Base_1Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Base_1Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Base_1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_Base_1", True))
        Me.Total_Base_1Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_Base_1Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_Base_1Label1.Location = New System.Drawing.Point(6, 18)
        Me.Total_Base_1Label1.Name = "Total_Base_1Label1"
        Me.Total_Base_1Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_Base_1Label1.TabIndex = 25
        Me.Total_Base_1Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Base_1Label1.Value = Nothing
        Me.Total_Base_1Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_Base_2Label1
        '
        Me.Total_Base_2Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Base_2Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Base_2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_Base_2", True))
        Me.Total_Base_2Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_Base_2Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_Base_2Label1.Location = New System.Drawing.Point(6, 44)
        Me.Total_Base_2Label1.Name = "Total_Base_2Label1"
        Me.Total_Base_2Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_Base_2Label1.TabIndex = 37
        Me.Total_Base_2Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Base_2Label1.Value = Nothing
        Me.Total_Base_2Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_Base_3Label1
        '
        Me.Total_Base_3Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Base_3Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Base_3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_Base_3", True))
        Me.Total_Base_3Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_Base_3Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_Base_3Label1.Location = New System.Drawing.Point(6, 70)
        Me.Total_Base_3Label1.Name = "Total_Base_3Label1"
        Me.Total_Base_3Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_Base_3Label1.TabIndex = 49
        Me.Total_Base_3Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Base_3Label1.Value = Nothing
        Me.Total_Base_3Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_Base_4Label1
        '
        Me.Total_Base_4Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Base_4Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Base_4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_Base_4", True))
        Me.Total_Base_4Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_Base_4Label1.ForeColor = System.Drawing.Color.Black
        Me.Total_Base_4Label1.Location = New System.Drawing.Point(6, 96)
        Me.Total_Base_4Label1.Name = "Total_Base_4Label1"
        Me.Total_Base_4Label1.Size = New System.Drawing.Size(82, 23)
        Me.Total_Base_4Label1.TabIndex = 61
        Me.Total_Base_4Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Base_4Label1.Value = Nothing
        Me.Total_Base_4Label1.VerFechaLimite = New Date(CType(0, Long))
        '
        'BaseTotal5Label
        '
        Me.BaseTotal5Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BaseTotal5Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BaseTotal5Label.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_Base_5", True))
        Me.BaseTotal5Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaseTotal5Label.ForeColor = System.Drawing.Color.Black
        Me.BaseTotal5Label.Location = New System.Drawing.Point(6, 122)
        Me.BaseTotal5Label.Name = "Total_Base_5Label1"
        Me.BaseTotal5Label.Size = New System.Drawing.Size(82, 23)
        Me.BaseTotal5Label.TabIndex = 73
        Me.BaseTotal5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BaseTotal5Label.Value = Nothing
        Me.BaseTotal5Label.VerFechaLimite = New Date(CType(0, Long))
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.SupplierNoteWarningLabel)
        Me.GroupBox1.Controls.Add(Me.BuscarSerie)
        Me.GroupBox1.Controls.Add(Me.lblSerie)
        Me.GroupBox1.Controls.Add(Me.NoteTypeMaintenanceButton)
        Me.GroupBox1.Controls.Add(Me.TaxExemptEditor)
        Me.GroupBox1.Controls.Add(Me.NoteTypeSearchButton)
        Me.GroupBox1.Controls.Add(Me.CATipoAlba)
        Me.GroupBox1.Controls.Add(Me.CodigoUltraMaskedEdit)
        Me.GroupBox1.Controls.Add(Me.NoteTypeEditor)
        Me.GroupBox1.Controls.Add(Me.NoteTypeCaption)
        Me.GroupBox1.Controls.Add(Me.MtoAlmacenes)
        Me.GroupBox1.Controls.Add(Me.WarehouseEditor)
        Me.GroupBox1.Controls.Add(Me.AlmaBuscar)
        Me.GroupBox1.Controls.Add(Me.WarehouseCaption)
        Me.GroupBox1.Controls.Add(Me.CAAlmacen)
        Me.GroupBox1.Controls.Add(Me.SupplierNoteTextEditor)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.SupplierNoteCaption)
        Me.GroupBox1.Controls.Add(Me.MtoProveedores)
        Me.GroupBox1.Controls.Add(Me.DeliveryDateEditor)
        Me.GroupBox1.Controls.Add(Me.ProvBuscar)
        Me.GroupBox1.Controls.Add(Me.Fecha_EntregaLabel)
        Me.GroupBox1.Controls.Add(Me.CAProveedor)
        Me.GroupBox1.Controls.Add(Me.NoteDateEditor)
        Me.GroupBox1.Controls.Add(Me.CodigoLabel)
        Me.GroupBox1.Controls.Add(Me.Fecha_AlbaranLabel)
        Me.GroupBox1.Controls.Add(Me.Cod_ProveedorUltraMaskedEdit)
        Me.GroupBox1.Controls.Add(Me.Cod_ProveedorLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(927, 125)
        Me.GroupBox1.TabIndex = 402
        Me.GroupBox1.TabStop = False
        '
        'SupplierNoteWarningLabel
        '
        Me.SupplierNoteWarningLabel.Activo = False
        Me.SupplierNoteWarningLabel.BackColor = System.Drawing.Color.Red
        Me.SupplierNoteWarningLabel.BackColor1 = System.Drawing.Color.Blue
        Me.SupplierNoteWarningLabel.BackColor2 = System.Drawing.Color.Red
        Me.SupplierNoteWarningLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SupplierNoteWarningLabel.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierNoteWarningLabel.ForeColor = System.Drawing.Color.White
        Me.SupplierNoteWarningLabel.ForeColor1 = System.Drawing.Color.Yellow
        Me.SupplierNoteWarningLabel.ForeColor2 = System.Drawing.Color.White
        Me.SupplierNoteWarningLabel.Intervalo = 500.0R
        Me.SupplierNoteWarningLabel.Location = New System.Drawing.Point(575, 35)
        Me.SupplierNoteWarningLabel.Name = "lblAvisoNumAlbProv"
        Me.SupplierNoteWarningLabel.Size = New System.Drawing.Size(22, 21)
        Me.SupplierNoteWarningLabel.TabIndex = 412
        Me.SupplierNoteWarningLabel.Text = "!"
        Me.SupplierNoteWarningLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SupplierNoteWarningLabel.Visible = False
        '
        'BuscarSerie
        '
        Me.BuscarSerie.BackColor = System.Drawing.Color.Transparent
        Me.BuscarSerie.CausesValidation = False
        Me.BuscarSerie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarSerie.Location = New System.Drawing.Point(139, 8)
        Me.BuscarSerie.Name = "BuscarSerie"
        Me.BuscarSerie.Size = New System.Drawing.Size(32, 21)
        Me.BuscarSerie.TabIndex = 407
        Me.BuscarSerie.TabStop = False
        Me.BuscarSerie.Text = "..."
        Me.BuscarSerie.UseVisualStyleBackColor = False
        '
        'lblSerie
        '
        Me.lblSerie.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSerie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSerie.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Serie_Albaran", True))
        Me.lblSerie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerie.Location = New System.Drawing.Point(66, 8)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Size = New System.Drawing.Size(71, 23)
        Me.lblSerie.TabIndex = 405
        Me.lblSerie.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSerie.Value = Nothing
        Me.lblSerie.VerFechaLimite = New Date(CType(0, Long))
        '
        'NoteTypeMaintenanceButton
        '
        Me.NoteTypeMaintenanceButton.CausesValidation = False
        Me.NoteTypeMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.NoteTypeMaintenanceButton.Cfg02_FormMto = Nothing
        Me.NoteTypeMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteTypeMaintenanceButton.Location = New System.Drawing.Point(493, 86)
        Me.NoteTypeMaintenanceButton.Name = "MtoTipoAlba"
        Me.NoteTypeMaintenanceButton.Size = New System.Drawing.Size(30, 20)
        Me.NoteTypeMaintenanceButton.TabIndex = 404
        Me.NoteTypeMaintenanceButton.TabStop = False
        Me.NoteTypeMaintenanceButton.Text = ">>"
        Me.NoteTypeMaintenanceButton.UseVisualStyleBackColor = True
        '
        'TaxExemptEditor
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        Me.TaxExemptEditor.Appearance = Appearance12
        Me.TaxExemptEditor.BackColor = System.Drawing.Color.Transparent
        Me.TaxExemptEditor.BitAsociado = 0
        Me.TaxExemptEditor.BloquearEdicion = False
        Me.TaxExemptEditor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TaxExemptEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.HeaderBindingSource, "IVA_Exento", True))
        Me.TaxExemptEditor.Location = New System.Drawing.Point(12, 90)
        Me.TaxExemptEditor.Name = "IVA_ExentoUltraCheckEditor"
        Me.TaxExemptEditor.Size = New System.Drawing.Size(107, 20)
        Me.TaxExemptEditor.TabIndex = 17
        Me.TaxExemptEditor.Text = "IVA Exento"
        '
        'NoteTypeSearchButton
        '
        Me.NoteTypeSearchButton.CausesValidation = False
        Me.NoteTypeSearchButton.Cfg01_ControlEnlace = Nothing
        Me.NoteTypeSearchButton.Cfg02_TablaSQL = Nothing
        Me.NoteTypeSearchButton.Cfg03_ColumnasSQL = "*"
        Me.NoteTypeSearchButton.Cfg04_WhereSQL = ""
        Me.NoteTypeSearchButton.Cfg05_OrderBySQL = ""
        Me.NoteTypeSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.NoteTypeSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteTypeSearchButton.Location = New System.Drawing.Point(457, 86)
        Me.NoteTypeSearchButton.Name = "TipoAlbaBuscar"
        Me.NoteTypeSearchButton.Size = New System.Drawing.Size(30, 20)
        Me.NoteTypeSearchButton.TabIndex = 403
        Me.NoteTypeSearchButton.TabStop = False
        Me.NoteTypeSearchButton.Text = "..."
        Me.NoteTypeSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.NoteTypeSearchButton.UseVisualStyleBackColor = True
        '
        'CATipoAlba
        '
        Me.CATipoAlba.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CATipoAlba.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CATipoAlba.Cfg01_ControlEnlace = Nothing
        Me.CATipoAlba.cfg02_TablaLectura = Nothing
        Me.CATipoAlba.cfg03_ColumnaLectura = Nothing
        Me.CATipoAlba.cfg04_ColumnaMostrar = Nothing
        Me.CATipoAlba.Location = New System.Drawing.Point(528, 86)
        Me.CATipoAlba.Name = "CATipoAlba"
        Me.CATipoAlba.Size = New System.Drawing.Size(386, 20)
        Me.CATipoAlba.TabIndex = 402
        Me.CATipoAlba.UseMnemonic = False
        '
        'CodigoUltraMaskedEdit
        '
        Me.CodigoUltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Codigo", True))
        Me.CodigoUltraMaskedEdit.Location = New System.Drawing.Point(176, 9)
        Me.CodigoUltraMaskedEdit.Name = "CodigoUltraMaskedEdit"
        Me.CodigoUltraMaskedEdit.Size = New System.Drawing.Size(78, 22)
        Me.CodigoUltraMaskedEdit.TabIndex = 1
        Me.CodigoUltraMaskedEdit.Value = 0
        '
        'NoteTypeEditor
        '
        Me.NoteTypeEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Tipo_Albaran", True))
        Me.NoteTypeEditor.Location = New System.Drawing.Point(380, 86)
        Me.NoteTypeEditor.Name = "Tipo_AlbaranUltraMaskedEdit"
        Me.NoteTypeEditor.Size = New System.Drawing.Size(71, 22)
        Me.NoteTypeEditor.TabIndex = 15
        Me.NoteTypeEditor.Value = 0
        '
        'NoteTypeCaption
        '
        Me.NoteTypeCaption.AutoSize = True
        Me.NoteTypeCaption.BackColor = System.Drawing.Color.Transparent
        Me.NoteTypeCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteTypeCaption.Location = New System.Drawing.Point(246, 89)
        Me.NoteTypeCaption.Name = "Tipo_AlbaranLabel"
        Me.NoteTypeCaption.Size = New System.Drawing.Size(78, 15)
        Me.NoteTypeCaption.TabIndex = 14
        Me.NoteTypeCaption.Text = "Tipo Albarán"
        '
        'MtoAlmacenes
        '
        Me.MtoAlmacenes.CausesValidation = False
        Me.MtoAlmacenes.Cfg01_ControlEnlace = Nothing
        Me.MtoAlmacenes.Cfg02_FormMto = Nothing
        Me.MtoAlmacenes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoAlmacenes.Location = New System.Drawing.Point(493, 60)
        Me.MtoAlmacenes.Name = "MtoAlmacenes"
        Me.MtoAlmacenes.Size = New System.Drawing.Size(30, 20)
        Me.MtoAlmacenes.TabIndex = 401
        Me.MtoAlmacenes.TabStop = False
        Me.MtoAlmacenes.Text = ">>"
        Me.MtoAlmacenes.UseVisualStyleBackColor = True
        '
        'WarehouseEditor
        '
        Me.WarehouseEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Cod_Almacen", True))
        Me.WarehouseEditor.Location = New System.Drawing.Point(380, 59)
        Me.WarehouseEditor.Name = "Cod_AlmacenUltraMaskedEdit"
        Me.WarehouseEditor.Size = New System.Drawing.Size(71, 22)
        Me.WarehouseEditor.TabIndex = 13
        Me.WarehouseEditor.Value = 0
        '
        'AlmaBuscar
        '
        Me.AlmaBuscar.CausesValidation = False
        Me.AlmaBuscar.Cfg01_ControlEnlace = Nothing
        Me.AlmaBuscar.Cfg02_TablaSQL = Nothing
        Me.AlmaBuscar.Cfg03_ColumnasSQL = "*"
        Me.AlmaBuscar.Cfg04_WhereSQL = ""
        Me.AlmaBuscar.Cfg05_OrderBySQL = ""
        Me.AlmaBuscar.Cfg06_Enlazado_A_Clave = False
        Me.AlmaBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlmaBuscar.Location = New System.Drawing.Point(457, 60)
        Me.AlmaBuscar.Name = "AlmaBuscar"
        Me.AlmaBuscar.Size = New System.Drawing.Size(30, 20)
        Me.AlmaBuscar.TabIndex = 400
        Me.AlmaBuscar.TabStop = False
        Me.AlmaBuscar.Text = "..."
        Me.AlmaBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AlmaBuscar.UseVisualStyleBackColor = True
        '
        'WarehouseCaption
        '
        Me.WarehouseCaption.AutoSize = True
        Me.WarehouseCaption.BackColor = System.Drawing.Color.Transparent
        Me.WarehouseCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarehouseCaption.Location = New System.Drawing.Point(246, 62)
        Me.WarehouseCaption.Name = "Cod_AlmacenLabel"
        Me.WarehouseCaption.Size = New System.Drawing.Size(126, 15)
        Me.WarehouseCaption.TabIndex = 12
        Me.WarehouseCaption.Text = "Almacén por Defecto"
        '
        'CAAlmacen
        '
        Me.CAAlmacen.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CAAlmacen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CAAlmacen.Cfg01_ControlEnlace = Nothing
        Me.CAAlmacen.cfg02_TablaLectura = Nothing
        Me.CAAlmacen.cfg03_ColumnaLectura = Nothing
        Me.CAAlmacen.cfg04_ColumnaMostrar = Nothing
        Me.CAAlmacen.Location = New System.Drawing.Point(528, 60)
        Me.CAAlmacen.Name = "CAAlmacen"
        Me.CAAlmacen.Size = New System.Drawing.Size(386, 20)
        Me.CAAlmacen.TabIndex = 399
        Me.CAAlmacen.UseMnemonic = False
        '
        'SupplierNoteTextEditor
        '
        Me.SupplierNoteTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Cod_Alba_Proveedor", True))
        Me.SupplierNoteTextEditor.Location = New System.Drawing.Point(380, 35)
        Me.SupplierNoteTextEditor.Name = "Cod_Alba_ProveedorUltraTextEditor"
        Me.SupplierNoteTextEditor.Size = New System.Drawing.Size(189, 22)
        Me.SupplierNoteTextEditor.TabIndex = 11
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(258, 9)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(30, 20)
        Me.CodigoBuscar.TabIndex = 398
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'SupplierNoteCaption
        '
        Me.SupplierNoteCaption.AutoSize = True
        Me.SupplierNoteCaption.BackColor = System.Drawing.Color.Transparent
        Me.SupplierNoteCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierNoteCaption.Location = New System.Drawing.Point(246, 39)
        Me.SupplierNoteCaption.Name = "Cod_Alba_ProveedorLabel"
        Me.SupplierNoteCaption.Size = New System.Drawing.Size(127, 15)
        Me.SupplierNoteCaption.TabIndex = 10
        Me.SupplierNoteCaption.Text = "N. Albarán Proveedor"
        '
        'MtoProveedores
        '
        Me.MtoProveedores.CausesValidation = False
        Me.MtoProveedores.Cfg01_ControlEnlace = Nothing
        Me.MtoProveedores.Cfg02_FormMto = Nothing
        Me.MtoProveedores.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoProveedores.Location = New System.Drawing.Point(518, 9)
        Me.MtoProveedores.Name = "MtoProveedores"
        Me.MtoProveedores.Size = New System.Drawing.Size(30, 20)
        Me.MtoProveedores.TabIndex = 397
        Me.MtoProveedores.TabStop = False
        Me.MtoProveedores.Text = ">>"
        Me.MtoProveedores.UseVisualStyleBackColor = True
        '
        'DeliveryDateEditor
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColorDisabled = System.Drawing.Color.White
        Me.DeliveryDateEditor.Appearance = Appearance11
        Me.DeliveryDateEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Fecha_Entrega", True))
        Me.DeliveryDateEditor.DataFilter = ZFiltroGridFecha1
        Me.DeliveryDateEditor.Location = New System.Drawing.Point(103, 60)
        Me.DeliveryDateEditor.Name = "Fecha_EntregaDateTimePicker"
        Me.DeliveryDateEditor.Size = New System.Drawing.Size(93, 22)
        Me.DeliveryDateEditor.TabIndex = 9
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
        Me.ProvBuscar.Location = New System.Drawing.Point(482, 9)
        Me.ProvBuscar.Name = "ProvBuscar"
        Me.ProvBuscar.Size = New System.Drawing.Size(30, 20)
        Me.ProvBuscar.TabIndex = 396
        Me.ProvBuscar.TabStop = False
        Me.ProvBuscar.Text = "..."
        Me.ProvBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ProvBuscar.UseVisualStyleBackColor = True
        '
        'Fecha_EntregaLabel
        '
        Me.Fecha_EntregaLabel.AutoSize = True
        Me.Fecha_EntregaLabel.BackColor = System.Drawing.Color.Transparent
        Me.Fecha_EntregaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_EntregaLabel.Location = New System.Drawing.Point(9, 63)
        Me.Fecha_EntregaLabel.Name = "Fecha_EntregaLabel"
        Me.Fecha_EntregaLabel.Size = New System.Drawing.Size(88, 15)
        Me.Fecha_EntregaLabel.TabIndex = 8
        Me.Fecha_EntregaLabel.Text = "Fecha Entrega"
        '
        'CAProveedor
        '
        Me.CAProveedor.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CAProveedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CAProveedor.Cfg01_ControlEnlace = Nothing
        Me.CAProveedor.cfg02_TablaLectura = Nothing
        Me.CAProveedor.cfg03_ColumnaLectura = Nothing
        Me.CAProveedor.cfg04_ColumnaMostrar = Nothing
        Me.CAProveedor.Location = New System.Drawing.Point(554, 9)
        Me.CAProveedor.Name = "CAProveedor"
        Me.CAProveedor.Size = New System.Drawing.Size(360, 20)
        Me.CAProveedor.TabIndex = 395
        Me.CAProveedor.UseMnemonic = False
        '
        'NoteDateEditor
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Me.NoteDateEditor.Appearance = Appearance7
        Me.NoteDateEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Fecha_Albaran", True))
        Me.NoteDateEditor.DataFilter = ZFiltroGridFecha2
        Me.NoteDateEditor.Location = New System.Drawing.Point(103, 34)
        Me.NoteDateEditor.Name = "Fecha_AlbaranDateTimePicker"
        Me.NoteDateEditor.Size = New System.Drawing.Size(93, 22)
        Me.NoteDateEditor.TabIndex = 7
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.BackColor = System.Drawing.Color.Transparent
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(9, 13)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(51, 15)
        Me.CodigoLabel.TabIndex = 0
        Me.CodigoLabel.Text = "Albarán"
        '
        'Fecha_AlbaranLabel
        '
        Me.Fecha_AlbaranLabel.AutoSize = True
        Me.Fecha_AlbaranLabel.BackColor = System.Drawing.Color.Transparent
        Me.Fecha_AlbaranLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_AlbaranLabel.Location = New System.Drawing.Point(9, 37)
        Me.Fecha_AlbaranLabel.Name = "Fecha_AlbaranLabel"
        Me.Fecha_AlbaranLabel.Size = New System.Drawing.Size(88, 15)
        Me.Fecha_AlbaranLabel.TabIndex = 6
        Me.Fecha_AlbaranLabel.Text = "Fecha Albarán"
        '
        'Cod_ProveedorUltraMaskedEdit
        '
        Me.Cod_ProveedorUltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Cod_Proveedor", True))
        Me.Cod_ProveedorUltraMaskedEdit.Location = New System.Drawing.Point(380, 10)
        Me.Cod_ProveedorUltraMaskedEdit.Name = "Cod_ProveedorUltraMaskedEdit"
        Me.Cod_ProveedorUltraMaskedEdit.Size = New System.Drawing.Size(96, 22)
        Me.Cod_ProveedorUltraMaskedEdit.TabIndex = 3
        Me.Cod_ProveedorUltraMaskedEdit.Value = 0
        '
        'Cod_ProveedorLabel
        '
        Me.Cod_ProveedorLabel.AutoSize = True
        Me.Cod_ProveedorLabel.BackColor = System.Drawing.Color.Transparent
        Me.Cod_ProveedorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cod_ProveedorLabel.Location = New System.Drawing.Point(293, 13)
        Me.Cod_ProveedorLabel.Name = "Cod_ProveedorLabel"
        Me.Cod_ProveedorLabel.Size = New System.Drawing.Size(80, 15)
        Me.Cod_ProveedorLabel.TabIndex = 2
        Me.Cod_ProveedorLabel.Text = "C. Proveedor"
        '
        'MainTabControl
        '
        Appearance16.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance16
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance14.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance14.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance14.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance14.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.Appearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.White
        Appearance15.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance15.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance15.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance15.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.ClientAreaAppearance = Appearance15
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.GeneralTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(12, 43)
        Me.MainTabControl.Name = "UltraTabControl1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(950, 602)
        Me.MainTabControl.TabIndex = 30
        UltraTab2.TabPage = Me.GeneralTabPage
        UltraTab2.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(946, 576)
        '
        'BottomToolStrip
        '
        Me.BottomToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.BottomToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BottomToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BottomToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TransferOrderButton, Me.FirstSeparator, Me.TemplateButton, Me.PrintNoteButton, Me.InvoiceNoteButton, Me.CreateArticleButton, Me.InsertLineButton, Me.TransferNoteSeriesButton, Me.ViewLineStockButton, Me.ViewSizeColorButton, Me.AutoLotButton, Me.UpdateCostBreakdownButton, Me.GenerateSizeColorButton, Me.ImportFileButton, Me.ImportSalesNoteButton, Me.ImportCustomNoteButton, Me.ViewImportedNotesButton, Me.NoteInquiryButton, Me.DeleteNotesButton, Me.PrintSpecialNoteButton})
        Me.BottomToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.BottomToolStrip.Location = New System.Drawing.Point(0, 640)
        Me.BottomToolStrip.Name = "tsInferior"
        Me.BottomToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.BottomToolStrip.Size = New System.Drawing.Size(974, 69)
        Me.BottomToolStrip.TabIndex = 31
        Me.BottomToolStrip.Text = "ToolStrip1"
        '
        'TransferOrderButton
        '
        Me.TransferOrderButton.Image = My.Resources.Resources.ImageResource22
        Me.TransferOrderButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TransferOrderButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TransferOrderButton.Name = "btnTraspaso"
        Me.TransferOrderButton.Size = New System.Drawing.Size(104, 20)
        Me.TransferOrderButton.Text = "Tra. Ped. a Alb."
        '
        'FirstSeparator
        '
        Me.FirstSeparator.Name = "ToolStripSeparatorA"
        Me.FirstSeparator.Size = New System.Drawing.Size(6, 23)
        '
        'TemplateButton
        '
        Me.TemplateButton.Image = My.Resources.Resources.ImageResource04
        Me.TemplateButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TemplateButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TemplateButton.Name = "btnPlantilla"
        Me.TemplateButton.Size = New System.Drawing.Size(97, 20)
        Me.TemplateButton.Text = "Plant. de Alb."
        '
        'PrintNoteButton
        '
        Me.PrintNoteButton.Image = My.Resources.Resources.ImageResource05
        Me.PrintNoteButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintNoteButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintNoteButton.Name = "ImpAlbaran"
        Me.PrintNoteButton.Size = New System.Drawing.Size(75, 20)
        Me.PrintNoteButton.Text = "Imp. Alb."
        '
        'InvoiceNoteButton
        '
        Me.InvoiceNoteButton.Image = My.Resources.Resources.ImageResource39
        Me.InvoiceNoteButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.InvoiceNoteButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.InvoiceNoteButton.Name = "FactuAlba"
        Me.InvoiceNoteButton.Size = New System.Drawing.Size(94, 19)
        Me.InvoiceNoteButton.Text = "Factur. de Alb."
        '
        'CreateArticleButton
        '
        Me.CreateArticleButton.Image = My.Resources.Resources.ImageResource08
        Me.CreateArticleButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CreateArticleButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CreateArticleButton.Name = "btnCrearArt"
        Me.CreateArticleButton.Size = New System.Drawing.Size(100, 20)
        Me.CreateArticleButton.Text = "Crear Artículo"
        '
        'InsertLineButton
        '
        Me.InsertLineButton.Image = My.Resources.Resources.ImageResource06
        Me.InsertLineButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.InsertLineButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.InsertLineButton.Name = "btnInsertarLinea"
        Me.InsertLineButton.Size = New System.Drawing.Size(97, 20)
        Me.InsertLineButton.Text = "Insertar Línea"
        '
        'TransferNoteSeriesButton
        '
        Me.TransferNoteSeriesButton.Image = My.Resources.Resources.ImageResource22
        Me.TransferNoteSeriesButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TransferNoteSeriesButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TransferNoteSeriesButton.Name = "TrAlbaSerie"
        Me.TransferNoteSeriesButton.Size = New System.Drawing.Size(133, 20)
        Me.TransferNoteSeriesButton.Text = "Trasp. Alb. otra Serie"
        '
        'ViewLineStockButton
        '
        Me.ViewLineStockButton.Enabled = False
        Me.ViewLineStockButton.Image = My.Resources.Resources.ImageResource13
        Me.ViewLineStockButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ViewLineStockButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ViewLineStockButton.Name = "btnVerStockLinea"
        Me.ViewLineStockButton.Size = New System.Drawing.Size(94, 20)
        Me.ViewLineStockButton.Text = "Ver Stock Lín."
        '
        'ViewSizeColorButton
        '
        Me.ViewSizeColorButton.Image = My.Resources.Resources.ImageResource03
        Me.ViewSizeColorButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ViewSizeColorButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ViewSizeColorButton.Name = "VerDesgloseTyC"
        Me.ViewSizeColorButton.Size = New System.Drawing.Size(65, 20)
        Me.ViewSizeColorButton.Text = "Ver TyC"
        '
        'AutoLotButton
        '
        Me.AutoLotButton.Image = My.Resources.Resources.ImageResource04
        Me.AutoLotButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AutoLotButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AutoLotButton.Name = "btnLotesAuto"
        Me.AutoLotButton.Size = New System.Drawing.Size(82, 20)
        Me.AutoLotButton.Text = "Lote Auto."
        '
        'UpdateCostBreakdownButton
        '
        Me.UpdateCostBreakdownButton.Image = My.Resources.Resources.ImageResource07
        Me.UpdateCostBreakdownButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.UpdateCostBreakdownButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.UpdateCostBreakdownButton.Name = "btnActEsc"
        Me.UpdateCostBreakdownButton.Size = New System.Drawing.Size(143, 20)
        Me.UpdateCostBreakdownButton.Text = "Actualizar Escandallos"
        '
        'GenerateSizeColorButton
        '
        Me.GenerateSizeColorButton.Image = My.Resources.Resources.ImageResource09
        Me.GenerateSizeColorButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.GenerateSizeColorButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.GenerateSizeColorButton.Name = "ToolStripGenerarTYCdesdeAlbaran"
        Me.GenerateSizeColorButton.Size = New System.Drawing.Size(213, 20)
        Me.GenerateSizeColorButton.Text = "Generar Tallas y Colores en Venta"
        '
        'ImportFileButton
        '
        Me.ImportFileButton.Image = My.Resources.Resources.ImageResource20
        Me.ImportFileButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImportFileButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImportFileButton.Name = "btnImportar"
        Me.ImportFileButton.Size = New System.Drawing.Size(131, 20)
        Me.ImportFileButton.Text = "Importar de Fichero"
        '
        'ImportSalesNoteButton
        '
        Me.ImportSalesNoteButton.Image = My.Resources.Resources.ImageResource20
        Me.ImportSalesNoteButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImportSalesNoteButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImportSalesNoteButton.Name = "ImportarAlbaV"
        Me.ImportSalesNoteButton.Size = New System.Drawing.Size(144, 20)
        Me.ImportSalesNoteButton.Text = "Import. de Alba. Venta"
        '
        'ImportCustomNoteButton
        '
        Me.ImportCustomNoteButton.Image = My.Resources.Resources.ImageResource20
        Me.ImportCustomNoteButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImportCustomNoteButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImportCustomNoteButton.Name = "ImportarAlbaZensalix"
        Me.ImportCustomNoteButton.Size = New System.Drawing.Size(161, 20)
        Me.ImportCustomNoteButton.Text = "Import. Alba. Papelera Sur"
        '
        'ViewImportedNotesButton
        '
        Me.ViewImportedNotesButton.Image = My.Resources.Resources.ImageResource03
        Me.ViewImportedNotesButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ViewImportedNotesButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ViewImportedNotesButton.Name = "VerAlbaImport"
        Me.ViewImportedNotesButton.Size = New System.Drawing.Size(137, 20)
        Me.ViewImportedNotesButton.Text = "Ver Alba. Importados"
        '
        'NoteInquiryButton
        '
        Me.NoteInquiryButton.Image = My.Resources.Resources.ImageResource04
        Me.NoteInquiryButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NoteInquiryButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NoteInquiryButton.Name = "ConsultaAlbaranes"
        Me.NoteInquiryButton.Size = New System.Drawing.Size(129, 20)
        Me.NoteInquiryButton.Text = "Consulta Albaranes"
        '
        'DeleteNotesButton
        '
        Me.DeleteNotesButton.Image = My.Resources.Resources.ImageResource14
        Me.DeleteNotesButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteNotesButton.Name = "BtnBorrarAlbaranes"
        Me.DeleteNotesButton.Size = New System.Drawing.Size(114, 20)
        Me.DeleteNotesButton.Text = "Borrar Albaranes"
        '
        'PrintSetupDialog
        '
        Me.PrintSetupDialog.UseEXDialog = True
        '
        'AutoLotActiveLabel
        '
        Me.AutoLotActiveLabel.BackColor = System.Drawing.Color.Red
        Me.AutoLotActiveLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AutoLotActiveLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoLotActiveLabel.ForeColor = System.Drawing.Color.White
        Me.AutoLotActiveLabel.Location = New System.Drawing.Point(430, 39)
        Me.AutoLotActiveLabel.Name = "lblLoteAuto"
        Me.AutoLotActiveLabel.Size = New System.Drawing.Size(183, 23)
        Me.AutoLotActiveLabel.TabIndex = 32
        Me.AutoLotActiveLabel.Text = "LOTE AUTOMÁTICO ACTIVO"
        Me.AutoLotActiveLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AutoLotActiveLabel.Visible = False
        '
        'PrintSpecialNoteButton
        '
        Me.PrintSpecialNoteButton.Image = My.Resources.Resources.ImageResource20
        Me.PrintSpecialNoteButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintSpecialNoteButton.Name = "BtnImpAlbEspecial"
        Me.PrintSpecialNoteButton.Size = New System.Drawing.Size(114, 20)
        Me.PrintSpecialNoteButton.Text = "Imp.Alb.Especial"
        '
        'FormAlbaC
        '
        Me.CaptionBarHeight = 30
        Me.ClientSize = New System.Drawing.Size(974, 709)
        Me.Name = "FormAlbaC"
        Me.Text = "ALBARANES DE COMPRA"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.GeneralTabPage.ResumeLayout(False)
        CType(Me.AlbaranesC_LineasUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RootBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliveryNoteDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TotalsGroupBox.ResumeLayout(False)
        Me.TotalsGroupBox.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.CodigoUltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoteTypeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierNoteTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliveryDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoteDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cod_ProveedorUltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.BottomToolStrip.ResumeLayout(False)
        Me.BottomToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents CodigoUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents HeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DeliveryNoteDataSet As CapaDatos_Stocks.DsAlbaranesC
    Friend WithEvents Cod_ProveedorUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents NoteDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents DeliveryDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents SupplierNoteTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents WarehouseEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents NoteTypeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TaxExemptEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Por_IVA_1Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Por_RE_1Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_Base_1Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_IVA_1Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_RE_1Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Por_IVA_2Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Por_RE_2Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_Base_2Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_IVA_2Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_RE_2Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Por_IVA_3Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Por_RE_3Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_Base_3Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_IVA_3Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_RE_3Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Por_IVA_4Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Por_RE_4Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_Base_4Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_IVA_4Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_RE_4Label1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TaxPercent5Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SurchargePercent5Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BaseTotal5Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TaxTotal5Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SurchargeTotal5Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_BaseLabel1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_IVALabel1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_RELabel1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_AlbaranLabel1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TraspasadoUltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents MtoProveedores As CapaUtil.TellaNoBotonMto
    Friend WithEvents ProvBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CAProveedor As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MtoAlmacenes As CapaUtil.TellaNoBotonMto
    Friend WithEvents AlmaBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CAAlmacen As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents NoteTypeMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents NoteTypeSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CATipoAlba As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents RootBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TotalsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents BottomToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents Fecha_FacturaLabel1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Cod_FRA_ProveedorLabel1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SupplierInvoiceDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TransferOrderButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FirstSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TemplateButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents InvoiceNumberLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PrintNoteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents InvoiceNoteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CreateArticleButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblSerie As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InvoiceSeriesLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BuscarSerie As CapaUtil.TellaNoBotonClick
    Friend WithEvents InsertLineButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TransferNoteSeriesButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintSetupDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents ViewLineStockButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ViewSizeColorButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents AutoLotButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents AutoLotActiveLabel As System.Windows.Forms.Label
    Friend WithEvents UpdateCostBreakdownButton As System.Windows.Forms.ToolStripButton
    Private WithEvents Fecha_FRA_ProveedorLabel As System.Windows.Forms.Label
    Private WithEvents Cod_FRA_ProveedorLabel As System.Windows.Forms.Label
    Private WithEvents Fecha_FacturaLabel As System.Windows.Forms.Label
    Friend WithEvents Cod_FacturaLabel1 As System.Windows.Forms.Label
    Friend WithEvents InvoiceSeriesCaption As System.Windows.Forms.Label
    Friend WithEvents BaseTotalCaption As System.Windows.Forms.Label
    Friend WithEvents TaxTotalCaption As System.Windows.Forms.Label
    Friend WithEvents Total_RELabel As System.Windows.Forms.Label
    Friend WithEvents Total_AlbaranLabel As System.Windows.Forms.Label
    Friend WithEvents NoteTypeCaption As System.Windows.Forms.Label
    Friend WithEvents WarehouseCaption As System.Windows.Forms.Label
    Friend WithEvents SupplierNoteCaption As System.Windows.Forms.Label
    Friend WithEvents Fecha_EntregaLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents Fecha_AlbaranLabel As System.Windows.Forms.Label
    Friend WithEvents Cod_ProveedorLabel As System.Windows.Forms.Label
    Friend WithEvents TraspasadoLabel As System.Windows.Forms.Label
    Friend WithEvents GenerateSizeColorButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImportFileButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImportSalesNoteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImportCustomNoteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ViewImportedNotesButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents NoteInquiryButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SupplierNoteWarningLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents DeleteNotesButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintSpecialNoteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents AlbaranesC_LineasUltraGrid As CapaUtil.TellaNoGrid
End Class
