Partial Class BudgetForm
    Inherits CapaUtil.zFormBase

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Presupuesto")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Punto_Verde")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Representante")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Representante")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Recargo")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Punto_Verde")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Punto_Verde")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Punto_Verde_IncluidoEnPrecio")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PosicionVisual")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Coste_UPC")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Coste_PMC")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Beneficio_PMC")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Beneficio_UPC")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste_PMC_Unitario")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste_UPC_Unitario")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Traspasado_Albaran = New CapaUtil.TellaNoEditorCheck()
        Me.PresupuestosBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.PresupuestosDataSet = New CapaDatos_Gestion.DsPresupuestosGestion()
        Me.Traspasado_Pedido = New CapaUtil.TellaNoEditorCheck()
        Me.E_Mail = New CapaUtil.TellaNoLabelAsociado()
        Me.Fax = New CapaUtil.TellaNoLabelAsociado()
        Me.TelefonoMovil = New CapaUtil.TellaNoLabelAsociado()
        Me.Telefono2 = New CapaUtil.TellaNoLabelAsociado()
        Me.Telefono1 = New CapaUtil.TellaNoLabelAsociado()
        Me.ContactLabelLink = New CapaUtil.TellaNoLabelAsociado()
        Me.ClientLabel = New System.Windows.Forms.Label()
        Me.Provincia_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Poblacion_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.CP_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Direccion2_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Direccion1_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Nombre_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Codigo_Cliente = New CapaUtil.TellaNoEditorNumerico()
        Me.Referencia = New CapaUtil.TellaNoEditorTexto()
        Me.Fecha_Presupuesto = New CapaUtil.TellaNoEditorFecha()
        Me.Num_Presupuesto = New CapaUtil.TellaNoEditorNumerico()
        Me.Serie = New CapaUtil.TellaNoLabelFormat()
        Me.ReferenciaLabel = New System.Windows.Forms.Label()
        Me.BuscarSerie = New CapaUtil.TellaNoBotonClick()
        Me.ClienteMtoButton = New CapaUtil.TellaNoBotonMto()
        Me.AgenciaSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.SerieLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.DelegacionSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.DelegacionMtoButton = New CapaUtil.TellaNoBotonMto()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.RepresentanteLabel4 = New CapaUtil.TellaNoLabelAsociado()
        Me.BuscarRepresentante = New CapaUtil.TellaNoBotonBuscador()
        Me.RepresentanteMtoButton = New CapaUtil.TellaNoBotonMto()
        Me.CodeLabel = New System.Windows.Forms.Label()
        Me.Codigo_ClienteLabel = New System.Windows.Forms.Label()
        Me.RepresentanteLabel = New System.Windows.Forms.Label()
        Me.Fecha_AlbaranLabel = New System.Windows.Forms.Label()
        Me.Num_AlbaranLabel = New System.Windows.Forms.Label()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Fax_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.TelefonoMovil_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.Telefono2_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.ShippingLabel = New System.Windows.Forms.Label()
        Me.Telefono1_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.EMail_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.Provincia_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.Poblacion_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.CP_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.Direccion2_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.Direccion1_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.Nombre_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.Delegacion = New CapaUtil.TellaNoEditorNumerico()
        Me.Forma_Envio = New CapaUtil.TellaNoEditorTexto()
        Me.Num_Bultos = New CapaUtil.TellaNoEditorNumerico()
        Me.Num_BultosLabel = New System.Windows.Forms.Label()
        Me.Forma_EnvioLabel = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.BuscarDelegacion = New CapaUtil.TellaNoBotonClick()
        Me.ProvinciaSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.MtoAgencia = New CapaUtil.TellaNoBotonMto()
        Me.DelegacionLabel = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.DelegacionLabel4 = New CapaUtil.TellaNoLabelAsociado()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.BranchEmailLabel = New System.Windows.Forms.Label()
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Notas_Presupuesto5 = New CapaUtil.TellaNoEditorTexto()
        Me.Notas_Presupuesto4 = New CapaUtil.TellaNoEditorTexto()
        Me.Notas_Presupuesto3 = New CapaUtil.TellaNoEditorTexto()
        Me.Notas_Presupuesto2 = New CapaUtil.TellaNoEditorTexto()
        Me.Notas_Presupuesto1 = New CapaUtil.TellaNoEditorTexto()
        Me.Notas_Albaran1Label = New System.Windows.Forms.Label()
        Me.DetailsTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Total_Beneficio_PMC = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Beneficio_UPC = New CapaUtil.TellaNoLabelFormat()
        Me.TotalProfitLabel = New System.Windows.Forms.Label()
        Me.Total_Beneficio_PMCLabel = New System.Windows.Forms.Label()
        Me.Total_Beneficio_UPCLabel = New System.Windows.Forms.Label()
        Me.DeliveryFormat = New CapaUtil.TellaNoLabelFormat()
        Me.DateFormat = New CapaUtil.TellaNoLabelFormat()
        Me.NumberFormat = New CapaUtil.TellaNoLabelFormat()
        Me.ReferenceFormat = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel25 = New CapaUtil.TellaNoLabelFormat()
        Me.CodeFormat = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel24 = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel23 = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel22 = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel18 = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel19 = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel20 = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel21 = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel13 = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel14 = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel15 = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel16 = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel17 = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel12 = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel8 = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel9 = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel10 = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel11 = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel7 = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel1 = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel2 = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel3 = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel4 = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel5 = New CapaUtil.TellaNoLabelFormat()
        Me.LineTotalLabel6 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Punto_VerdeLabel = New System.Windows.Forms.Label()
        Me.AddressLabel = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PhoneLabel = New System.Windows.Forms.Label()
        Me.FaxLabel = New System.Windows.Forms.Label()
        Me.MobileLabel = New System.Windows.Forms.Label()
        Me.EmailLabel = New System.Windows.Forms.Label()
        Me.BranchPhoneLabel = New System.Windows.Forms.Label()
        Me.BranchFaxLabel = New System.Windows.Forms.Label()
        Me.BranchMobileLabel = New System.Windows.Forms.Label()
        Me.ClienteTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.DelegacionCaptionLabel = New System.Windows.Forms.Label()
        Me.NotesLabel = New System.Windows.Forms.Label()
        Me.GeneralTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Total_Rec = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Presupuesto = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Ivas = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Bases = New CapaUtil.TellaNoLabelFormat()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GridPresupuestosVenta_Lineas = New CapaUtil.TellaNoGrid()
        Me.LineasBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.SecondaryTabs = New CapaUtil.TellaNoPestanya()
        Me.SharedControlsTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MainToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.ExportDropDown = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ExportPdfItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportExcelItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveButton = New System.Windows.Forms.ToolStripButton()
        Me.CancelButton = New System.Windows.Forms.ToolStripButton()
        Me.SearchButton = New System.Windows.Forms.ToolStripButton()
        Me.FirstPageButton = New System.Windows.Forms.ToolStripButton()
        Me.LastPageButton = New System.Windows.Forms.ToolStripButton()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PrintDialog = New System.Windows.Forms.PrintDialog()
        Me.Representante = New CapaUtil.TellaNoEditorNumerico()
        Me.Tarifa_Venta = New CapaUtil.TellaNoEditorNumerico()
        Me.BuscarTarifa = New CapaUtil.TellaNoBotonBuscador()
        Me.Forma_Pago = New CapaUtil.TellaNoEditorNumerico()
        Me.Agencia_Transporte = New CapaUtil.TellaNoEditorNumerico()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        ' PresupuestosBindingSource is not initialised in two steps: Mono builds a source's list only outside
        ' BeginInit/EndInit, and LineasBindingSource needs its relation at once.
        CType(Me.PresupuestosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Referencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_Presupuesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Presupuesto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me.Delegacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Forma_Envio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Bultos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl6.SuspendLayout()
        CType(Me.Notas_Presupuesto5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Notas_Presupuesto4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Notas_Presupuesto3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Notas_Presupuesto2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Notas_Presupuesto1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DetailsTabPage.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.ClienteTabPage.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.GridPresupuestosVenta_Lineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecondaryTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SecondaryTabs.SuspendLayout()
        Me.MainToolStrip.SuspendLayout()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        CType(Me.Representante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tarifa_Venta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Forma_Pago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Agencia_Transporte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Label5)
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Controls.Add(Me.MainToolStrip)
        Me.PanelPpal.Size = New System.Drawing.Size(984, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainToolStrip, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label5, 0)
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.Forma_Pago)
        Me.UltraTabPageControl3.Controls.Add(Me.BuscarTarifa)
        Me.UltraTabPageControl3.Controls.Add(Me.Tarifa_Venta)
        Me.UltraTabPageControl3.Controls.Add(Me.Representante)
        Me.UltraTabPageControl3.Controls.Add(Me.Traspasado_Albaran)
        Me.UltraTabPageControl3.Controls.Add(Me.Traspasado_Pedido)
        Me.UltraTabPageControl3.Controls.Add(Me.E_Mail)
        Me.UltraTabPageControl3.Controls.Add(Me.Fax)
        Me.UltraTabPageControl3.Controls.Add(Me.TelefonoMovil)
        Me.UltraTabPageControl3.Controls.Add(Me.Telefono2)
        Me.UltraTabPageControl3.Controls.Add(Me.Telefono1)
        Me.UltraTabPageControl3.Controls.Add(Me.ContactLabelLink)
        Me.UltraTabPageControl3.Controls.Add(Me.ClientLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Provincia_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.Poblacion_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.CP_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.Direccion2_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.Direccion1_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.Nombre_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.Codigo_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.Referencia)
        Me.UltraTabPageControl3.Controls.Add(Me.Fecha_Presupuesto)
        Me.UltraTabPageControl3.Controls.Add(Me.Num_Presupuesto)
        Me.UltraTabPageControl3.Controls.Add(Me.Serie)
        Me.UltraTabPageControl3.Controls.Add(Me.ReferenciaLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.BuscarSerie)
        Me.UltraTabPageControl3.Controls.Add(Me.ClienteMtoButton)
        Me.UltraTabPageControl3.Controls.Add(Me.AgenciaSearchButton)
        Me.UltraTabPageControl3.Controls.Add(Me.SerieLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.DelegacionSearchButton)
        Me.UltraTabPageControl3.Controls.Add(Me.DelegacionMtoButton)
        Me.UltraTabPageControl3.Controls.Add(Me.CodigoBuscar)
        Me.UltraTabPageControl3.Controls.Add(Me.RepresentanteLabel4)
        Me.UltraTabPageControl3.Controls.Add(Me.BuscarRepresentante)
        Me.UltraTabPageControl3.Controls.Add(Me.RepresentanteMtoButton)
        Me.UltraTabPageControl3.Controls.Add(Me.CodeLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Codigo_ClienteLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.RepresentanteLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Fecha_AlbaranLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Num_AlbaranLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.DateLabel)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(966, 229)
        '
        'Traspasado_Albaran
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Traspasado_Albaran.Appearance = Appearance1
        Me.Traspasado_Albaran.BackColor = System.Drawing.Color.Transparent
        Me.Traspasado_Albaran.BitAsociado = 0
        Me.Traspasado_Albaran.BloquearEdicion = False
        Me.Traspasado_Albaran.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Traspasado_Albaran.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.PresupuestosBindingSource, "Traspasado_Albaran", True))
        Me.Traspasado_Albaran.Location = New System.Drawing.Point(275, 72)
        Me.Traspasado_Albaran.Name = "Traspasado_Albaran"
        Me.Traspasado_Albaran.Size = New System.Drawing.Size(166, 20)
        Me.Traspasado_Albaran.TabIndex = 458
        Me.Traspasado_Albaran.Text = "Traspasado a Albarán"
        '
        'PresupuestosBindingSource
        '
        Me.PresupuestosBindingSource.DataMember = "PresupuestosVenta_Cabecera"
        Me.PresupuestosBindingSource.DataSource = Me.PresupuestosDataSet
        '
        'PresupuestosDataSet
        '
        Me.PresupuestosDataSet.DataSetName = "DsPresupuestosGestion"
        Me.PresupuestosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Traspasado_Pedido
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.Traspasado_Pedido.Appearance = Appearance2
        Me.Traspasado_Pedido.BackColor = System.Drawing.Color.Transparent
        Me.Traspasado_Pedido.BitAsociado = 0
        Me.Traspasado_Pedido.BloquearEdicion = False
        Me.Traspasado_Pedido.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Traspasado_Pedido.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.PresupuestosBindingSource, "Traspasado_Pedido", True))
        Me.Traspasado_Pedido.Location = New System.Drawing.Point(275, 46)
        Me.Traspasado_Pedido.Name = "Traspasado_Pedido"
        Me.Traspasado_Pedido.Size = New System.Drawing.Size(166, 20)
        Me.Traspasado_Pedido.TabIndex = 457
        Me.Traspasado_Pedido.Text = "Traspasado a Pedido"
        '
        'E_Mail
        '
        Me.E_Mail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.E_Mail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E_Mail.Cfg01_ControlEnlace = Nothing
        Me.E_Mail.cfg02_TablaLectura = Nothing
        Me.E_Mail.cfg03_ColumnaLectura = Nothing
        Me.E_Mail.cfg04_ColumnaMostrar = Nothing
        Me.E_Mail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PresupuestosBindingSource, "E_Mail", True))
        Me.E_Mail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.E_Mail.Location = New System.Drawing.Point(556, 192)
        Me.E_Mail.Name = "E_Mail"
        Me.E_Mail.Size = New System.Drawing.Size(385, 20)
        Me.E_Mail.TabIndex = 456
        Me.E_Mail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.E_Mail.UseMnemonic = False
        '
        'Fax
        '
        Me.Fax.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Fax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fax.Cfg01_ControlEnlace = Nothing
        Me.Fax.cfg02_TablaLectura = Nothing
        Me.Fax.cfg03_ColumnaLectura = Nothing
        Me.Fax.cfg04_ColumnaMostrar = Nothing
        Me.Fax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PresupuestosBindingSource, "Fax", True))
        Me.Fax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Fax.Location = New System.Drawing.Point(816, 167)
        Me.Fax.Name = "Fax"
        Me.Fax.Size = New System.Drawing.Size(125, 20)
        Me.Fax.TabIndex = 455
        Me.Fax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Fax.UseMnemonic = False
        '
        'TelefonoMovil
        '
        Me.TelefonoMovil.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TelefonoMovil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TelefonoMovil.Cfg01_ControlEnlace = Nothing
        Me.TelefonoMovil.cfg02_TablaLectura = Nothing
        Me.TelefonoMovil.cfg03_ColumnaLectura = Nothing
        Me.TelefonoMovil.cfg04_ColumnaMostrar = Nothing
        Me.TelefonoMovil.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PresupuestosBindingSource, "TelefonoMovil", True))
        Me.TelefonoMovil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TelefonoMovil.Location = New System.Drawing.Point(687, 167)
        Me.TelefonoMovil.Name = "TelefonoMovil"
        Me.TelefonoMovil.Size = New System.Drawing.Size(125, 20)
        Me.TelefonoMovil.TabIndex = 454
        Me.TelefonoMovil.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TelefonoMovil.UseMnemonic = False
        '
        'Telefono2
        '
        Me.Telefono2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Telefono2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Telefono2.Cfg01_ControlEnlace = Nothing
        Me.Telefono2.cfg02_TablaLectura = Nothing
        Me.Telefono2.cfg03_ColumnaLectura = Nothing
        Me.Telefono2.cfg04_ColumnaMostrar = Nothing
        Me.Telefono2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PresupuestosBindingSource, "Telefono2", True))
        Me.Telefono2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Telefono2.Location = New System.Drawing.Point(556, 167)
        Me.Telefono2.Name = "Telefono2"
        Me.Telefono2.Size = New System.Drawing.Size(125, 20)
        Me.Telefono2.TabIndex = 453
        Me.Telefono2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Telefono2.UseMnemonic = False
        '
        'Telefono1
        '
        Me.Telefono1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Telefono1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Telefono1.Cfg01_ControlEnlace = Nothing
        Me.Telefono1.cfg02_TablaLectura = Nothing
        Me.Telefono1.cfg03_ColumnaLectura = Nothing
        Me.Telefono1.cfg04_ColumnaMostrar = Nothing
        Me.Telefono1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PresupuestosBindingSource, "Telefono1", True))
        Me.Telefono1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Telefono1.Location = New System.Drawing.Point(816, 142)
        Me.Telefono1.Name = "Telefono1"
        Me.Telefono1.Size = New System.Drawing.Size(125, 20)
        Me.Telefono1.TabIndex = 452
        Me.Telefono1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Telefono1.UseMnemonic = False
        '
        'LblTarifa
        '
        Me.ContactLabelLink.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ContactLabelLink.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContactLabelLink.Cfg01_ControlEnlace = Nothing
        Me.ContactLabelLink.cfg02_TablaLectura = Nothing
        Me.ContactLabelLink.cfg03_ColumnaLectura = Nothing
        Me.ContactLabelLink.cfg04_ColumnaMostrar = Nothing
        Me.ContactLabelLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ContactLabelLink.Location = New System.Drawing.Point(231, 128)
        Me.ContactLabelLink.Name = "LblTarifa"
        Me.ContactLabelLink.Size = New System.Drawing.Size(210, 20)
        Me.ContactLabelLink.TabIndex = 451
        Me.ContactLabelLink.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ContactLabelLink.UseMnemonic = False
        '
        'Tarifa_VentaLabel
        '
        Me.ClientLabel.AutoSize = True
        Me.ClientLabel.Location = New System.Drawing.Point(9, 130)
        Me.ClientLabel.Name = "Tarifa_VentaLabel"
        Me.ClientLabel.Size = New System.Drawing.Size(91, 15)
        Me.ClientLabel.TabIndex = 449
        Me.ClientLabel.Text = "Tarifa de Venta"
        '
        'Provincia_Cliente
        '
        Me.Provincia_Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Provincia_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Provincia_Cliente.Cfg01_ControlEnlace = Nothing
        Me.Provincia_Cliente.cfg02_TablaLectura = Nothing
        Me.Provincia_Cliente.cfg03_ColumnaLectura = Nothing
        Me.Provincia_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.Provincia_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PresupuestosBindingSource, "Provincia_Cliente", True))
        Me.Provincia_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Provincia_Cliente.Location = New System.Drawing.Point(556, 142)
        Me.Provincia_Cliente.Name = "Provincia_Cliente"
        Me.Provincia_Cliente.Size = New System.Drawing.Size(256, 20)
        Me.Provincia_Cliente.TabIndex = 449
        Me.Provincia_Cliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Provincia_Cliente.UseMnemonic = False
        '
        'Poblacion_Cliente
        '
        Me.Poblacion_Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Poblacion_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Poblacion_Cliente.Cfg01_ControlEnlace = Nothing
        Me.Poblacion_Cliente.cfg02_TablaLectura = Nothing
        Me.Poblacion_Cliente.cfg03_ColumnaLectura = Nothing
        Me.Poblacion_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.Poblacion_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PresupuestosBindingSource, "Poblacion_Cliente", True))
        Me.Poblacion_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Poblacion_Cliente.Location = New System.Drawing.Point(670, 117)
        Me.Poblacion_Cliente.Name = "Poblacion_Cliente"
        Me.Poblacion_Cliente.Size = New System.Drawing.Size(271, 20)
        Me.Poblacion_Cliente.TabIndex = 448
        Me.Poblacion_Cliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Poblacion_Cliente.UseMnemonic = False
        '
        'CP_Cliente
        '
        Me.CP_Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CP_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CP_Cliente.Cfg01_ControlEnlace = Nothing
        Me.CP_Cliente.cfg02_TablaLectura = Nothing
        Me.CP_Cliente.cfg03_ColumnaLectura = Nothing
        Me.CP_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.CP_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PresupuestosBindingSource, "CP_Cliente", True))
        Me.CP_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CP_Cliente.Location = New System.Drawing.Point(556, 117)
        Me.CP_Cliente.Name = "CP_Cliente"
        Me.CP_Cliente.Size = New System.Drawing.Size(108, 20)
        Me.CP_Cliente.TabIndex = 447
        Me.CP_Cliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CP_Cliente.UseMnemonic = False
        '
        'Direccion2_Cliente
        '
        Me.Direccion2_Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Direccion2_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Direccion2_Cliente.Cfg01_ControlEnlace = Nothing
        Me.Direccion2_Cliente.cfg02_TablaLectura = Nothing
        Me.Direccion2_Cliente.cfg03_ColumnaLectura = Nothing
        Me.Direccion2_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.Direccion2_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PresupuestosBindingSource, "Direccion2_Cliente", True))
        Me.Direccion2_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Direccion2_Cliente.Location = New System.Drawing.Point(556, 92)
        Me.Direccion2_Cliente.Name = "Direccion2_Cliente"
        Me.Direccion2_Cliente.Size = New System.Drawing.Size(385, 20)
        Me.Direccion2_Cliente.TabIndex = 446
        Me.Direccion2_Cliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Direccion2_Cliente.UseMnemonic = False
        '
        'Direccion1_Cliente
        '
        Me.Direccion1_Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Direccion1_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Direccion1_Cliente.Cfg01_ControlEnlace = Nothing
        Me.Direccion1_Cliente.cfg02_TablaLectura = Nothing
        Me.Direccion1_Cliente.cfg03_ColumnaLectura = Nothing
        Me.Direccion1_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.Direccion1_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PresupuestosBindingSource, "Direccion1_Cliente", True))
        Me.Direccion1_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Direccion1_Cliente.Location = New System.Drawing.Point(556, 66)
        Me.Direccion1_Cliente.Name = "Direccion1_Cliente"
        Me.Direccion1_Cliente.Size = New System.Drawing.Size(385, 20)
        Me.Direccion1_Cliente.TabIndex = 445
        Me.Direccion1_Cliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Direccion1_Cliente.UseMnemonic = False
        '
        'Nombre_Cliente
        '
        Me.Nombre_Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Nombre_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nombre_Cliente.Cfg01_ControlEnlace = Nothing
        Me.Nombre_Cliente.cfg02_TablaLectura = Nothing
        Me.Nombre_Cliente.cfg03_ColumnaLectura = Nothing
        Me.Nombre_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.Nombre_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PresupuestosBindingSource, "Nombre_Cliente", True))
        Me.Nombre_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nombre_Cliente.Location = New System.Drawing.Point(556, 42)
        Me.Nombre_Cliente.Name = "Nombre_Cliente"
        Me.Nombre_Cliente.Size = New System.Drawing.Size(385, 20)
        Me.Nombre_Cliente.TabIndex = 444
        Me.Nombre_Cliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nombre_Cliente.UseMnemonic = False
        '
        'Codigo_Cliente
        '
        Me.Codigo_Cliente.AutoSize = False
        Me.Codigo_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Codigo_Cliente", True))
        Me.Codigo_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Codigo_Cliente.Location = New System.Drawing.Point(556, 15)
        Me.Codigo_Cliente.Name = "Codigo_Cliente"
        Me.Codigo_Cliente.Size = New System.Drawing.Size(67, 21)
        Me.Codigo_Cliente.TabIndex = 443
        Me.Codigo_Cliente.Value = Nothing
        '
        'Referencia
        '
        Me.Referencia.AutoSize = False
        Me.Referencia.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Referencia", True))
        Me.Referencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Referencia.Location = New System.Drawing.Point(122, 188)
        Me.Referencia.Name = "Referencia"
        Me.Referencia.Size = New System.Drawing.Size(319, 21)
        Me.Referencia.TabIndex = 442
        '
        'Fecha_Presupuesto
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_Presupuesto.Appearance = Appearance3
        Me.Fecha_Presupuesto.AutoSize = False
        Me.Fecha_Presupuesto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Fecha_Presupuesto", True))
        Me.Fecha_Presupuesto.DataFilter = ZFiltroGridFecha1
        Me.Fecha_Presupuesto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Fecha_Presupuesto.Location = New System.Drawing.Point(122, 42)
        Me.Fecha_Presupuesto.Name = "Fecha_Presupuesto"
        Me.Fecha_Presupuesto.Size = New System.Drawing.Size(104, 21)
        Me.Fecha_Presupuesto.TabIndex = 439
        '
        'Num_Presupuesto
        '
        Me.Num_Presupuesto.AutoSize = False
        Me.Num_Presupuesto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Num_Presupuesto", True))
        Me.Num_Presupuesto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Num_Presupuesto.Location = New System.Drawing.Point(335, 15)
        Me.Num_Presupuesto.Name = "Num_Presupuesto"
        Me.Num_Presupuesto.Size = New System.Drawing.Size(65, 21)
        Me.Num_Presupuesto.TabIndex = 438
        Me.Num_Presupuesto.Value = Nothing
        '
        'Serie
        '
        Me.Serie.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Serie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Serie.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Serie", True))
        Me.Serie.Location = New System.Drawing.Point(122, 13)
        Me.Serie.Name = "Serie"
        Me.Serie.Size = New System.Drawing.Size(65, 21)
        Me.Serie.TabIndex = 437
        Me.Serie.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Serie.Value = Nothing
        Me.Serie.VerFechaLimite = New Date(CType(0, Long))
        '
        'ReferenciaLabel
        '
        Me.ReferenciaLabel.AutoSize = True
        Me.ReferenciaLabel.Location = New System.Drawing.Point(9, 191)
        Me.ReferenciaLabel.Name = "ReferenciaLabel"
        Me.ReferenciaLabel.Size = New System.Drawing.Size(69, 15)
        Me.ReferenciaLabel.TabIndex = 435
        Me.ReferenciaLabel.Text = "Referencia"
        '
        'BuscarSerie
        '
        Me.BuscarSerie.BackColor = System.Drawing.Color.Transparent
        Me.BuscarSerie.CausesValidation = False
        Me.BuscarSerie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarSerie.Location = New System.Drawing.Point(193, 14)
        Me.BuscarSerie.Name = "BuscarSerie"
        Me.BuscarSerie.Size = New System.Drawing.Size(35, 20)
        Me.BuscarSerie.TabIndex = 429
        Me.BuscarSerie.TabStop = False
        Me.BuscarSerie.Text = "..."
        Me.BuscarSerie.UseVisualStyleBackColor = False
        '
        'MtoCliente
        '
        Me.ClienteMtoButton.CausesValidation = False
        Me.ClienteMtoButton.Cfg01_ControlEnlace = Nothing
        Me.ClienteMtoButton.Cfg02_FormMto = Nothing
        Me.ClienteMtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClienteMtoButton.Location = New System.Drawing.Point(670, 15)
        Me.ClienteMtoButton.Name = "MtoCliente"
        Me.ClienteMtoButton.Size = New System.Drawing.Size(35, 20)
        Me.ClienteMtoButton.TabIndex = 427
        Me.ClienteMtoButton.TabStop = False
        Me.ClienteMtoButton.Text = ">>"
        Me.ClienteMtoButton.UseVisualStyleBackColor = True
        '
        'BuscarCliente
        '
        Me.AgenciaSearchButton.CausesValidation = False
        Me.AgenciaSearchButton.Cfg01_ControlEnlace = Nothing
        Me.AgenciaSearchButton.Cfg02_TablaSQL = Nothing
        Me.AgenciaSearchButton.Cfg03_ColumnasSQL = "*"
        Me.AgenciaSearchButton.Cfg04_WhereSQL = ""
        Me.AgenciaSearchButton.Cfg05_OrderBySQL = ""
        Me.AgenciaSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.AgenciaSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgenciaSearchButton.Location = New System.Drawing.Point(629, 15)
        Me.AgenciaSearchButton.Name = "BuscarCliente"
        Me.AgenciaSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.AgenciaSearchButton.TabIndex = 418
        Me.AgenciaSearchButton.TabStop = False
        Me.AgenciaSearchButton.Text = "..."
        Me.AgenciaSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AgenciaSearchButton.UseVisualStyleBackColor = True
        '
        'LblFP
        '
        Me.SerieLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SerieLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SerieLabel.Cfg01_ControlEnlace = Nothing
        Me.SerieLabel.cfg02_TablaLectura = Nothing
        Me.SerieLabel.cfg03_ColumnaLectura = Nothing
        Me.SerieLabel.cfg04_ColumnaMostrar = Nothing
        Me.SerieLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SerieLabel.Location = New System.Drawing.Point(273, 159)
        Me.SerieLabel.Name = "LblFP"
        Me.SerieLabel.Size = New System.Drawing.Size(168, 20)
        Me.SerieLabel.TabIndex = 417
        Me.SerieLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SerieLabel.UseMnemonic = False
        '
        'BuscarFP
        '
        Me.DelegacionSearchButton.CausesValidation = False
        Me.DelegacionSearchButton.Cfg01_ControlEnlace = Nothing
        Me.DelegacionSearchButton.Cfg02_TablaSQL = Nothing
        Me.DelegacionSearchButton.Cfg03_ColumnasSQL = "*"
        Me.DelegacionSearchButton.Cfg04_WhereSQL = ""
        Me.DelegacionSearchButton.Cfg05_OrderBySQL = ""
        Me.DelegacionSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.DelegacionSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelegacionSearchButton.Location = New System.Drawing.Point(193, 159)
        Me.DelegacionSearchButton.Name = "BuscarFP"
        Me.DelegacionSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.DelegacionSearchButton.TabIndex = 416
        Me.DelegacionSearchButton.TabStop = False
        Me.DelegacionSearchButton.Text = "..."
        Me.DelegacionSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DelegacionSearchButton.UseVisualStyleBackColor = True
        '
        'MtoFP
        '
        Me.DelegacionMtoButton.CausesValidation = False
        Me.DelegacionMtoButton.Cfg01_ControlEnlace = Nothing
        Me.DelegacionMtoButton.Cfg02_FormMto = Nothing
        Me.DelegacionMtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelegacionMtoButton.Location = New System.Drawing.Point(234, 159)
        Me.DelegacionMtoButton.Name = "MtoFP"
        Me.DelegacionMtoButton.Size = New System.Drawing.Size(35, 20)
        Me.DelegacionMtoButton.TabIndex = 415
        Me.DelegacionMtoButton.TabStop = False
        Me.DelegacionMtoButton.Text = ">>"
        Me.DelegacionMtoButton.UseVisualStyleBackColor = True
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(406, 15)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 411
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblRepresentante
        '
        Me.RepresentanteLabel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RepresentanteLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RepresentanteLabel4.Cfg01_ControlEnlace = Nothing
        Me.RepresentanteLabel4.cfg02_TablaLectura = Nothing
        Me.RepresentanteLabel4.cfg03_ColumnaLectura = Nothing
        Me.RepresentanteLabel4.cfg04_ColumnaMostrar = Nothing
        Me.RepresentanteLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RepresentanteLabel4.Location = New System.Drawing.Point(122, 100)
        Me.RepresentanteLabel4.Name = "LblRepresentante"
        Me.RepresentanteLabel4.Size = New System.Drawing.Size(319, 20)
        Me.RepresentanteLabel4.TabIndex = 410
        Me.RepresentanteLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RepresentanteLabel4.UseMnemonic = False
        '
        'BuscarRepresentante
        '
        Me.BuscarRepresentante.CausesValidation = False
        Me.BuscarRepresentante.Cfg01_ControlEnlace = Nothing
        Me.BuscarRepresentante.Cfg02_TablaSQL = Nothing
        Me.BuscarRepresentante.Cfg03_ColumnasSQL = "*"
        Me.BuscarRepresentante.Cfg04_WhereSQL = ""
        Me.BuscarRepresentante.Cfg05_OrderBySQL = ""
        Me.BuscarRepresentante.Cfg06_Enlazado_A_Clave = False
        Me.BuscarRepresentante.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarRepresentante.Location = New System.Drawing.Point(193, 72)
        Me.BuscarRepresentante.Name = "BuscarRepresentante"
        Me.BuscarRepresentante.Size = New System.Drawing.Size(35, 20)
        Me.BuscarRepresentante.TabIndex = 409
        Me.BuscarRepresentante.TabStop = False
        Me.BuscarRepresentante.Text = "..."
        Me.BuscarRepresentante.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarRepresentante.UseVisualStyleBackColor = True
        '
        'MtoRepresentantes
        '
        Me.RepresentanteMtoButton.CausesValidation = False
        Me.RepresentanteMtoButton.Cfg01_ControlEnlace = Nothing
        Me.RepresentanteMtoButton.Cfg02_FormMto = Nothing
        Me.RepresentanteMtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepresentanteMtoButton.Location = New System.Drawing.Point(234, 72)
        Me.RepresentanteMtoButton.Name = "MtoRepresentantes"
        Me.RepresentanteMtoButton.Size = New System.Drawing.Size(35, 20)
        Me.RepresentanteMtoButton.TabIndex = 408
        Me.RepresentanteMtoButton.TabStop = False
        Me.RepresentanteMtoButton.Text = ">>"
        Me.RepresentanteMtoButton.UseVisualStyleBackColor = True
        '
        'Forma_PagoLabel
        '
        Me.CodeLabel.AutoSize = True
        Me.CodeLabel.Location = New System.Drawing.Point(9, 161)
        Me.CodeLabel.Name = "Forma_PagoLabel"
        Me.CodeLabel.Size = New System.Drawing.Size(92, 15)
        Me.CodeLabel.TabIndex = 14
        Me.CodeLabel.Text = "Forma de Pago"
        '
        'Codigo_ClienteLabel
        '
        Me.Codigo_ClienteLabel.AutoSize = True
        Me.Codigo_ClienteLabel.Location = New System.Drawing.Point(462, 17)
        Me.Codigo_ClienteLabel.Name = "Codigo_ClienteLabel"
        Me.Codigo_ClienteLabel.Size = New System.Drawing.Size(88, 15)
        Me.Codigo_ClienteLabel.TabIndex = 12
        Me.Codigo_ClienteLabel.Text = "Código Cliente"
        '
        'RepresentanteLabel
        '
        Me.RepresentanteLabel.AutoSize = True
        Me.RepresentanteLabel.Location = New System.Drawing.Point(9, 75)
        Me.RepresentanteLabel.Name = "RepresentanteLabel"
        Me.RepresentanteLabel.Size = New System.Drawing.Size(91, 15)
        Me.RepresentanteLabel.TabIndex = 6
        Me.RepresentanteLabel.Text = "Representante"
        '
        'Fecha_AlbaranLabel
        '
        Me.Fecha_AlbaranLabel.AutoSize = True
        Me.Fecha_AlbaranLabel.Location = New System.Drawing.Point(9, 46)
        Me.Fecha_AlbaranLabel.Name = "Fecha_AlbaranLabel"
        Me.Fecha_AlbaranLabel.Size = New System.Drawing.Size(88, 15)
        Me.Fecha_AlbaranLabel.TabIndex = 4
        Me.Fecha_AlbaranLabel.Text = "Fecha Presup."
        '
        'Num_AlbaranLabel
        '
        Me.Num_AlbaranLabel.AutoSize = True
        Me.Num_AlbaranLabel.Location = New System.Drawing.Point(249, 17)
        Me.Num_AlbaranLabel.Name = "Num_AlbaranLabel"
        Me.Num_AlbaranLabel.Size = New System.Drawing.Size(80, 15)
        Me.Num_AlbaranLabel.TabIndex = 2
        Me.Num_AlbaranLabel.Text = "Presupuesto"
        '
        'SerieLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(9, 19)
        Me.DateLabel.Name = "SerieLabel"
        Me.DateLabel.Size = New System.Drawing.Size(37, 15)
        Me.DateLabel.TabIndex = 0
        Me.DateLabel.Text = "Serie"
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.Agencia_Transporte)
        Me.UltraTabPageControl4.Controls.Add(Me.Fax_Delegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.TelefonoMovil_Delegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.Telefono2_Delegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.ShippingLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.Telefono1_Delegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.EMail_Delegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.Provincia_Delegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.Poblacion_Delegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.CP_Delegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.Direccion2_Delegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.Direccion1_Delegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.Nombre_Delegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.Delegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.Forma_Envio)
        Me.UltraTabPageControl4.Controls.Add(Me.Num_Bultos)
        Me.UltraTabPageControl4.Controls.Add(Me.Num_BultosLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.Forma_EnvioLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.Label16)
        Me.UltraTabPageControl4.Controls.Add(Me.BuscarDelegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.ProvinciaSearchButton)
        Me.UltraTabPageControl4.Controls.Add(Me.MtoAgencia)
        Me.UltraTabPageControl4.Controls.Add(Me.DelegacionLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.Label14)
        Me.UltraTabPageControl4.Controls.Add(Me.DelegacionLabel4)
        Me.UltraTabPageControl4.Controls.Add(Me.Label13)
        Me.UltraTabPageControl4.Controls.Add(Me.Label12)
        Me.UltraTabPageControl4.Controls.Add(Me.Label11)
        Me.UltraTabPageControl4.Controls.Add(Me.BranchEmailLabel)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(966, 229)
        '
        'Fax_Delegacion
        '
        Me.Fax_Delegacion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Fax_Delegacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fax_Delegacion.Cfg01_ControlEnlace = Nothing
        Me.Fax_Delegacion.cfg02_TablaLectura = Nothing
        Me.Fax_Delegacion.cfg03_ColumnaLectura = Nothing
        Me.Fax_Delegacion.cfg04_ColumnaMostrar = Nothing
        Me.Fax_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PresupuestosBindingSource, "Fax_Delegacion", True))
        Me.Fax_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Fax_Delegacion.Location = New System.Drawing.Point(794, 166)
        Me.Fax_Delegacion.Name = "Fax_Delegacion"
        Me.Fax_Delegacion.Size = New System.Drawing.Size(125, 20)
        Me.Fax_Delegacion.TabIndex = 468
        Me.Fax_Delegacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Fax_Delegacion.UseMnemonic = False
        '
        'TelefonoMovil_Delegacion
        '
        Me.TelefonoMovil_Delegacion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TelefonoMovil_Delegacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TelefonoMovil_Delegacion.Cfg01_ControlEnlace = Nothing
        Me.TelefonoMovil_Delegacion.cfg02_TablaLectura = Nothing
        Me.TelefonoMovil_Delegacion.cfg03_ColumnaLectura = Nothing
        Me.TelefonoMovil_Delegacion.cfg04_ColumnaMostrar = Nothing
        Me.TelefonoMovil_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PresupuestosBindingSource, "TelefonoMovil_Delegacion", True))
        Me.TelefonoMovil_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TelefonoMovil_Delegacion.Location = New System.Drawing.Point(663, 166)
        Me.TelefonoMovil_Delegacion.Name = "TelefonoMovil_Delegacion"
        Me.TelefonoMovil_Delegacion.Size = New System.Drawing.Size(125, 20)
        Me.TelefonoMovil_Delegacion.TabIndex = 467
        Me.TelefonoMovil_Delegacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TelefonoMovil_Delegacion.UseMnemonic = False
        '
        'Telefono2_Delegacion
        '
        Me.Telefono2_Delegacion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Telefono2_Delegacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Telefono2_Delegacion.Cfg01_ControlEnlace = Nothing
        Me.Telefono2_Delegacion.cfg02_TablaLectura = Nothing
        Me.Telefono2_Delegacion.cfg03_ColumnaLectura = Nothing
        Me.Telefono2_Delegacion.cfg04_ColumnaMostrar = Nothing
        Me.Telefono2_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PresupuestosBindingSource, "Telefono2_Delegacion", True))
        Me.Telefono2_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Telefono2_Delegacion.Location = New System.Drawing.Point(532, 166)
        Me.Telefono2_Delegacion.Name = "Telefono2_Delegacion"
        Me.Telefono2_Delegacion.Size = New System.Drawing.Size(125, 20)
        Me.Telefono2_Delegacion.TabIndex = 466
        Me.Telefono2_Delegacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Telefono2_Delegacion.UseMnemonic = False
        '
        'Telefono1_DelegacionLabel
        '
        Me.ShippingLabel.AutoSize = True
        Me.ShippingLabel.Location = New System.Drawing.Point(448, 167)
        Me.ShippingLabel.Name = "Telefono1_DelegacionLabel"
        Me.ShippingLabel.Size = New System.Drawing.Size(62, 15)
        Me.ShippingLabel.TabIndex = 464
        Me.ShippingLabel.Text = "Teléfonos"
        '
        'Telefono1_Delegacion
        '
        Me.Telefono1_Delegacion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Telefono1_Delegacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Telefono1_Delegacion.Cfg01_ControlEnlace = Nothing
        Me.Telefono1_Delegacion.cfg02_TablaLectura = Nothing
        Me.Telefono1_Delegacion.cfg03_ColumnaLectura = Nothing
        Me.Telefono1_Delegacion.cfg04_ColumnaMostrar = Nothing
        Me.Telefono1_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PresupuestosBindingSource, "Telefono1_Delegacion", True))
        Me.Telefono1_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Telefono1_Delegacion.Location = New System.Drawing.Point(794, 141)
        Me.Telefono1_Delegacion.Name = "Telefono1_Delegacion"
        Me.Telefono1_Delegacion.Size = New System.Drawing.Size(125, 20)
        Me.Telefono1_Delegacion.TabIndex = 465
        Me.Telefono1_Delegacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Telefono1_Delegacion.UseMnemonic = False
        '
        'EMail_Delegacion
        '
        Me.EMail_Delegacion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EMail_Delegacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EMail_Delegacion.Cfg01_ControlEnlace = Nothing
        Me.EMail_Delegacion.cfg02_TablaLectura = Nothing
        Me.EMail_Delegacion.cfg03_ColumnaLectura = Nothing
        Me.EMail_Delegacion.cfg04_ColumnaMostrar = Nothing
        Me.EMail_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PresupuestosBindingSource, "EMail_Delegacion", True))
        Me.EMail_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.EMail_Delegacion.Location = New System.Drawing.Point(532, 191)
        Me.EMail_Delegacion.Name = "EMail_Delegacion"
        Me.EMail_Delegacion.Size = New System.Drawing.Size(387, 20)
        Me.EMail_Delegacion.TabIndex = 464
        Me.EMail_Delegacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EMail_Delegacion.UseMnemonic = False
        '
        'Provincia_Delegacion
        '
        Me.Provincia_Delegacion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Provincia_Delegacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Provincia_Delegacion.Cfg01_ControlEnlace = Nothing
        Me.Provincia_Delegacion.cfg02_TablaLectura = Nothing
        Me.Provincia_Delegacion.cfg03_ColumnaLectura = Nothing
        Me.Provincia_Delegacion.cfg04_ColumnaMostrar = Nothing
        Me.Provincia_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PresupuestosBindingSource, "Provincia_Delegacion", True))
        Me.Provincia_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Provincia_Delegacion.Location = New System.Drawing.Point(532, 141)
        Me.Provincia_Delegacion.Name = "Provincia_Delegacion"
        Me.Provincia_Delegacion.Size = New System.Drawing.Size(256, 20)
        Me.Provincia_Delegacion.TabIndex = 463
        Me.Provincia_Delegacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Provincia_Delegacion.UseMnemonic = False
        '
        'Poblacion_Delegacion
        '
        Me.Poblacion_Delegacion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Poblacion_Delegacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Poblacion_Delegacion.Cfg01_ControlEnlace = Nothing
        Me.Poblacion_Delegacion.cfg02_TablaLectura = Nothing
        Me.Poblacion_Delegacion.cfg03_ColumnaLectura = Nothing
        Me.Poblacion_Delegacion.cfg04_ColumnaMostrar = Nothing
        Me.Poblacion_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PresupuestosBindingSource, "Poblacion_Delegacion", True))
        Me.Poblacion_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Poblacion_Delegacion.Location = New System.Drawing.Point(646, 116)
        Me.Poblacion_Delegacion.Name = "Poblacion_Delegacion"
        Me.Poblacion_Delegacion.Size = New System.Drawing.Size(273, 20)
        Me.Poblacion_Delegacion.TabIndex = 462
        Me.Poblacion_Delegacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Poblacion_Delegacion.UseMnemonic = False
        '
        'CP_Delegacion
        '
        Me.CP_Delegacion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CP_Delegacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CP_Delegacion.Cfg01_ControlEnlace = Nothing
        Me.CP_Delegacion.cfg02_TablaLectura = Nothing
        Me.CP_Delegacion.cfg03_ColumnaLectura = Nothing
        Me.CP_Delegacion.cfg04_ColumnaMostrar = Nothing
        Me.CP_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PresupuestosBindingSource, "CP_Delegacion", True))
        Me.CP_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CP_Delegacion.Location = New System.Drawing.Point(532, 116)
        Me.CP_Delegacion.Name = "CP_Delegacion"
        Me.CP_Delegacion.Size = New System.Drawing.Size(108, 20)
        Me.CP_Delegacion.TabIndex = 461
        Me.CP_Delegacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CP_Delegacion.UseMnemonic = False
        '
        'Direccion2_Delegacion
        '
        Me.Direccion2_Delegacion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Direccion2_Delegacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Direccion2_Delegacion.Cfg01_ControlEnlace = Nothing
        Me.Direccion2_Delegacion.cfg02_TablaLectura = Nothing
        Me.Direccion2_Delegacion.cfg03_ColumnaLectura = Nothing
        Me.Direccion2_Delegacion.cfg04_ColumnaMostrar = Nothing
        Me.Direccion2_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PresupuestosBindingSource, "Direccion2_Delegacion", True))
        Me.Direccion2_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Direccion2_Delegacion.Location = New System.Drawing.Point(532, 92)
        Me.Direccion2_Delegacion.Name = "Direccion2_Delegacion"
        Me.Direccion2_Delegacion.Size = New System.Drawing.Size(387, 20)
        Me.Direccion2_Delegacion.TabIndex = 460
        Me.Direccion2_Delegacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Direccion2_Delegacion.UseMnemonic = False
        '
        'Direccion1_Delegacion
        '
        Me.Direccion1_Delegacion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Direccion1_Delegacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Direccion1_Delegacion.Cfg01_ControlEnlace = Nothing
        Me.Direccion1_Delegacion.cfg02_TablaLectura = Nothing
        Me.Direccion1_Delegacion.cfg03_ColumnaLectura = Nothing
        Me.Direccion1_Delegacion.cfg04_ColumnaMostrar = Nothing
        Me.Direccion1_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PresupuestosBindingSource, "Direccion1_Delegacion", True))
        Me.Direccion1_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Direccion1_Delegacion.Location = New System.Drawing.Point(532, 67)
        Me.Direccion1_Delegacion.Name = "Direccion1_Delegacion"
        Me.Direccion1_Delegacion.Size = New System.Drawing.Size(387, 20)
        Me.Direccion1_Delegacion.TabIndex = 459
        Me.Direccion1_Delegacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Direccion1_Delegacion.UseMnemonic = False
        '
        'Nombre_Delegacion
        '
        Me.Nombre_Delegacion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Nombre_Delegacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nombre_Delegacion.Cfg01_ControlEnlace = Nothing
        Me.Nombre_Delegacion.cfg02_TablaLectura = Nothing
        Me.Nombre_Delegacion.cfg03_ColumnaLectura = Nothing
        Me.Nombre_Delegacion.cfg04_ColumnaMostrar = Nothing
        Me.Nombre_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PresupuestosBindingSource, "Nombre_Delegacion", True))
        Me.Nombre_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nombre_Delegacion.Location = New System.Drawing.Point(532, 43)
        Me.Nombre_Delegacion.Name = "Nombre_Delegacion"
        Me.Nombre_Delegacion.Size = New System.Drawing.Size(387, 20)
        Me.Nombre_Delegacion.TabIndex = 458
        Me.Nombre_Delegacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nombre_Delegacion.UseMnemonic = False
        '
        'Delegacion
        '
        Me.Delegacion.AutoSize = False
        Me.Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Delegacion", True))
        Me.Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Delegacion.Location = New System.Drawing.Point(532, 17)
        Me.Delegacion.Name = "Delegacion"
        Me.Delegacion.Size = New System.Drawing.Size(47, 21)
        Me.Delegacion.TabIndex = 457
        Me.Delegacion.Value = Nothing
        '
        'Forma_Envio
        '
        Me.Forma_Envio.AutoSize = False
        Me.Forma_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Forma_Envio", True))
        Me.Forma_Envio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Forma_Envio.Location = New System.Drawing.Point(112, 76)
        Me.Forma_Envio.Name = "Forma_Envio"
        Me.Forma_Envio.Size = New System.Drawing.Size(328, 21)
        Me.Forma_Envio.TabIndex = 455
        '
        'Num_Bultos
        '
        Me.Num_Bultos.AutoSize = False
        Me.Num_Bultos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Num_Bultos", True))
        Me.Num_Bultos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Num_Bultos.Location = New System.Drawing.Point(112, 45)
        Me.Num_Bultos.Name = "Num_Bultos"
        Me.Num_Bultos.Size = New System.Drawing.Size(57, 21)
        Me.Num_Bultos.TabIndex = 454
        Me.Num_Bultos.Value = Nothing
        '
        'Num_BultosLabel
        '
        Me.Num_BultosLabel.AutoSize = True
        Me.Num_BultosLabel.Location = New System.Drawing.Point(13, 49)
        Me.Num_BultosLabel.Name = "Num_BultosLabel"
        Me.Num_BultosLabel.Size = New System.Drawing.Size(75, 15)
        Me.Num_BultosLabel.TabIndex = 453
        Me.Num_BultosLabel.Text = "Num. Bultos"
        '
        'Forma_EnvioLabel
        '
        Me.Forma_EnvioLabel.AutoSize = True
        Me.Forma_EnvioLabel.Location = New System.Drawing.Point(13, 79)
        Me.Forma_EnvioLabel.Name = "Forma_EnvioLabel"
        Me.Forma_EnvioLabel.Size = New System.Drawing.Size(76, 15)
        Me.Forma_EnvioLabel.TabIndex = 452
        Me.Forma_EnvioLabel.Text = "Forma Envío"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(448, 44)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 15)
        Me.Label16.TabIndex = 446
        Me.Label16.Text = "Nombre"
        '
        'BuscarDelegacion
        '
        Me.BuscarDelegacion.CausesValidation = False
        Me.BuscarDelegacion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarDelegacion.Location = New System.Drawing.Point(585, 18)
        Me.BuscarDelegacion.Name = "BuscarDelegacion"
        Me.BuscarDelegacion.Size = New System.Drawing.Size(35, 20)
        Me.BuscarDelegacion.TabIndex = 444
        Me.BuscarDelegacion.TabStop = False
        Me.BuscarDelegacion.Text = "..."
        Me.BuscarDelegacion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarDelegacion.UseVisualStyleBackColor = True
        '
        'BuscarAgencia
        '
        Me.ProvinciaSearchButton.CausesValidation = False
        Me.ProvinciaSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ProvinciaSearchButton.Cfg02_TablaSQL = Nothing
        Me.ProvinciaSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ProvinciaSearchButton.Cfg04_WhereSQL = ""
        Me.ProvinciaSearchButton.Cfg05_OrderBySQL = ""
        Me.ProvinciaSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ProvinciaSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProvinciaSearchButton.Location = New System.Drawing.Point(176, 108)
        Me.ProvinciaSearchButton.Name = "BuscarAgencia"
        Me.ProvinciaSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.ProvinciaSearchButton.TabIndex = 442
        Me.ProvinciaSearchButton.TabStop = False
        Me.ProvinciaSearchButton.Text = "..."
        Me.ProvinciaSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ProvinciaSearchButton.UseVisualStyleBackColor = True
        '
        'MtoAgencia
        '
        Me.MtoAgencia.CausesValidation = False
        Me.MtoAgencia.Cfg01_ControlEnlace = Nothing
        Me.MtoAgencia.Cfg02_FormMto = Nothing
        Me.MtoAgencia.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoAgencia.Location = New System.Drawing.Point(217, 108)
        Me.MtoAgencia.Name = "MtoAgencia"
        Me.MtoAgencia.Size = New System.Drawing.Size(35, 20)
        Me.MtoAgencia.TabIndex = 441
        Me.MtoAgencia.TabStop = False
        Me.MtoAgencia.Text = ">>"
        Me.MtoAgencia.UseVisualStyleBackColor = True
        '
        'DelegacionLabel
        '
        Me.DelegacionLabel.AutoSize = True
        Me.DelegacionLabel.Location = New System.Drawing.Point(448, 20)
        Me.DelegacionLabel.Name = "DelegacionLabel"
        Me.DelegacionLabel.Size = New System.Drawing.Size(70, 15)
        Me.DelegacionLabel.TabIndex = 438
        Me.DelegacionLabel.Text = "Delegación"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(13, 111)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(70, 15)
        Me.Label14.TabIndex = 438
        Me.Label14.Text = "Ag. Transp."
        '
        'LblAgencia
        '
        Me.DelegacionLabel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DelegacionLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DelegacionLabel4.Cfg01_ControlEnlace = Nothing
        Me.DelegacionLabel4.cfg02_TablaLectura = Nothing
        Me.DelegacionLabel4.cfg03_ColumnaLectura = Nothing
        Me.DelegacionLabel4.cfg04_ColumnaMostrar = Nothing
        Me.DelegacionLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DelegacionLabel4.Location = New System.Drawing.Point(258, 108)
        Me.DelegacionLabel4.Name = "LblAgencia"
        Me.DelegacionLabel4.Size = New System.Drawing.Size(182, 20)
        Me.DelegacionLabel4.TabIndex = 437
        Me.DelegacionLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DelegacionLabel4.UseMnemonic = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(448, 194)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 15)
        Me.Label13.TabIndex = 436
        Me.Label13.Text = "E-mail"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(448, 142)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 15)
        Me.Label12.TabIndex = 435
        Me.Label12.Text = "Provincia"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(448, 119)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 15)
        Me.Label11.TabIndex = 434
        Me.Label11.Text = "C. Postal"
        '
        'Label10
        '
        Me.BranchEmailLabel.AutoSize = True
        Me.BranchEmailLabel.Location = New System.Drawing.Point(448, 69)
        Me.BranchEmailLabel.Name = "Label10"
        Me.BranchEmailLabel.Size = New System.Drawing.Size(61, 15)
        Me.BranchEmailLabel.TabIndex = 427
        Me.BranchEmailLabel.Text = "Dirección"
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.Notas_Presupuesto5)
        Me.UltraTabPageControl6.Controls.Add(Me.Notas_Presupuesto4)
        Me.UltraTabPageControl6.Controls.Add(Me.Notas_Presupuesto3)
        Me.UltraTabPageControl6.Controls.Add(Me.Notas_Presupuesto2)
        Me.UltraTabPageControl6.Controls.Add(Me.Notas_Presupuesto1)
        Me.UltraTabPageControl6.Controls.Add(Me.Notas_Albaran1Label)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(966, 229)
        '
        'Notas_Presupuesto5
        '
        Me.Notas_Presupuesto5.AutoSize = False
        Me.Notas_Presupuesto5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Notas_Presupuesto5", True))
        Me.Notas_Presupuesto5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Notas_Presupuesto5.Location = New System.Drawing.Point(271, 146)
        Me.Notas_Presupuesto5.Name = "Notas_Presupuesto5"
        Me.Notas_Presupuesto5.Size = New System.Drawing.Size(485, 21)
        Me.Notas_Presupuesto5.TabIndex = 43
        '
        'Notas_Presupuesto4
        '
        Me.Notas_Presupuesto4.AutoSize = False
        Me.Notas_Presupuesto4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Notas_Presupuesto4", True))
        Me.Notas_Presupuesto4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Notas_Presupuesto4.Location = New System.Drawing.Point(271, 119)
        Me.Notas_Presupuesto4.Name = "Notas_Presupuesto4"
        Me.Notas_Presupuesto4.Size = New System.Drawing.Size(485, 21)
        Me.Notas_Presupuesto4.TabIndex = 42
        '
        'Notas_Presupuesto3
        '
        Me.Notas_Presupuesto3.AutoSize = False
        Me.Notas_Presupuesto3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Notas_Presupuesto3", True))
        Me.Notas_Presupuesto3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Notas_Presupuesto3.Location = New System.Drawing.Point(271, 92)
        Me.Notas_Presupuesto3.Name = "Notas_Presupuesto3"
        Me.Notas_Presupuesto3.Size = New System.Drawing.Size(485, 21)
        Me.Notas_Presupuesto3.TabIndex = 41
        '
        'Notas_Presupuesto2
        '
        Me.Notas_Presupuesto2.AutoSize = False
        Me.Notas_Presupuesto2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Notas_Presupuesto2", True))
        Me.Notas_Presupuesto2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Notas_Presupuesto2.Location = New System.Drawing.Point(271, 65)
        Me.Notas_Presupuesto2.Name = "Notas_Presupuesto2"
        Me.Notas_Presupuesto2.Size = New System.Drawing.Size(485, 21)
        Me.Notas_Presupuesto2.TabIndex = 40
        '
        'Notas_Presupuesto1
        '
        Me.Notas_Presupuesto1.AutoSize = False
        Me.Notas_Presupuesto1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Notas_Presupuesto1", True))
        Me.Notas_Presupuesto1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Notas_Presupuesto1.Location = New System.Drawing.Point(271, 38)
        Me.Notas_Presupuesto1.Name = "Notas_Presupuesto1"
        Me.Notas_Presupuesto1.Size = New System.Drawing.Size(485, 21)
        Me.Notas_Presupuesto1.TabIndex = 39
        '
        'Notas_Albaran1Label
        '
        Me.Notas_Albaran1Label.AutoSize = True
        Me.Notas_Albaran1Label.Location = New System.Drawing.Point(149, 41)
        Me.Notas_Albaran1Label.Name = "Notas_Albaran1Label"
        Me.Notas_Albaran1Label.Size = New System.Drawing.Size(116, 15)
        Me.Notas_Albaran1Label.TabIndex = 0
        Me.Notas_Albaran1Label.Text = "Notas Presupuesto"
        '
        'UltraTabPageControl5
        '
        Me.DetailsTabPage.Controls.Add(Me.GroupBox1)
        Me.DetailsTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.DetailsTabPage.Name = "UltraTabPageControl5"
        Me.DetailsTabPage.Size = New System.Drawing.Size(966, 229)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.DeliveryFormat)
        Me.GroupBox1.Controls.Add(Me.DateFormat)
        Me.GroupBox1.Controls.Add(Me.NumberFormat)
        Me.GroupBox1.Controls.Add(Me.ReferenceFormat)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel25)
        Me.GroupBox1.Controls.Add(Me.CodeFormat)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel24)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel23)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel22)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel18)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel19)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel20)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel21)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel13)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel14)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel15)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel16)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel17)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel12)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel8)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel9)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel10)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel11)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel7)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel1)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel2)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel3)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel4)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel5)
        Me.GroupBox1.Controls.Add(Me.LineTotalLabel6)
        Me.GroupBox1.Controls.Add(Me.Total_Punto_VerdeLabel)
        Me.GroupBox1.Controls.Add(Me.AddressLabel)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.PhoneLabel)
        Me.GroupBox1.Controls.Add(Me.FaxLabel)
        Me.GroupBox1.Controls.Add(Me.MobileLabel)
        Me.GroupBox1.Controls.Add(Me.EmailLabel)
        Me.GroupBox1.Controls.Add(Me.BranchPhoneLabel)
        Me.GroupBox1.Controls.Add(Me.BranchFaxLabel)
        Me.GroupBox1.Controls.Add(Me.BranchMobileLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(928, 199)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Total_Beneficio_PMC)
        Me.GroupBox2.Controls.Add(Me.Total_Beneficio_UPC)
        Me.GroupBox2.Controls.Add(Me.TotalProfitLabel)
        Me.GroupBox2.Controls.Add(Me.Total_Beneficio_PMCLabel)
        Me.GroupBox2.Controls.Add(Me.Total_Beneficio_UPCLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 22)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(175, 158)
        Me.GroupBox2.TabIndex = 532
        Me.GroupBox2.TabStop = False
        '
        'Total_Beneficio_PMC
        '
        Me.Total_Beneficio_PMC.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Beneficio_PMC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Beneficio_PMC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Total_Beneficio_PMC", True))
        Me.Total_Beneficio_PMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Total_Beneficio_PMC.Location = New System.Drawing.Point(37, 111)
        Me.Total_Beneficio_PMC.Name = "Total_Beneficio_PMC"
        Me.Total_Beneficio_PMC.Size = New System.Drawing.Size(100, 23)
        Me.Total_Beneficio_PMC.TabIndex = 2
        Me.Total_Beneficio_PMC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Beneficio_PMC.Value = Nothing
        Me.Total_Beneficio_PMC.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_Beneficio_UPC
        '
        Me.Total_Beneficio_UPC.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Beneficio_UPC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Beneficio_UPC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Total_Beneficio_UPC", True))
        Me.Total_Beneficio_UPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Total_Beneficio_UPC.Location = New System.Drawing.Point(37, 64)
        Me.Total_Beneficio_UPC.Name = "Total_Beneficio_UPC"
        Me.Total_Beneficio_UPC.Size = New System.Drawing.Size(100, 23)
        Me.Total_Beneficio_UPC.TabIndex = 2
        Me.Total_Beneficio_UPC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Beneficio_UPC.Value = Nothing
        Me.Total_Beneficio_UPC.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label17
        '
        Me.TotalProfitLabel.AutoSize = True
        Me.TotalProfitLabel.Location = New System.Drawing.Point(27, 18)
        Me.TotalProfitLabel.Name = "Label17"
        Me.TotalProfitLabel.Size = New System.Drawing.Size(115, 15)
        Me.TotalProfitLabel.TabIndex = 4
        Me.TotalProfitLabel.Text = "Total Benef. Pedido"
        '
        'Total_Beneficio_PMCLabel
        '
        Me.Total_Beneficio_PMCLabel.AutoSize = True
        Me.Total_Beneficio_PMCLabel.Location = New System.Drawing.Point(51, 95)
        Me.Total_Beneficio_PMCLabel.Name = "Total_Beneficio_PMCLabel"
        Me.Total_Beneficio_PMCLabel.Size = New System.Drawing.Size(72, 15)
        Me.Total_Beneficio_PMCLabel.TabIndex = 2
        Me.Total_Beneficio_PMCLabel.Text = "Benef. PMC"
        '
        'Total_Beneficio_UPCLabel
        '
        Me.Total_Beneficio_UPCLabel.AutoSize = True
        Me.Total_Beneficio_UPCLabel.Location = New System.Drawing.Point(51, 47)
        Me.Total_Beneficio_UPCLabel.Name = "Total_Beneficio_UPCLabel"
        Me.Total_Beneficio_UPCLabel.Size = New System.Drawing.Size(70, 15)
        Me.Total_Beneficio_UPCLabel.TabIndex = 0
        Me.Total_Beneficio_UPCLabel.Text = "Benef. UPC"
        '
        'Total_PresupuestoTellaNoLabelFormat
        '
        Me.DeliveryFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DeliveryFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeliveryFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Total_Presupuesto", True))
        Me.DeliveryFormat.Location = New System.Drawing.Point(780, 155)
        Me.DeliveryFormat.Name = "Total_PresupuestoTellaNoLabelFormat"
        Me.DeliveryFormat.Size = New System.Drawing.Size(107, 22)
        Me.DeliveryFormat.TabIndex = 531
        Me.DeliveryFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DeliveryFormat.Value = Nothing
        Me.DeliveryFormat.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.DeliveryFormat.VerFechaLimite = New Date(CType(0, Long))
        Me.DeliveryFormat.VerMoneda = True
        '
        'Total_RecTellaNoLabelFormat
        '
        Me.DateFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DateFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Total_Rec", True))
        Me.DateFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DateFormat.Location = New System.Drawing.Point(780, 126)
        Me.DateFormat.Name = "Total_RecTellaNoLabelFormat"
        Me.DateFormat.Size = New System.Drawing.Size(107, 22)
        Me.DateFormat.TabIndex = 530
        Me.DateFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DateFormat.Value = Nothing
        Me.DateFormat.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.DateFormat.VerFechaLimite = New Date(CType(0, Long))
        Me.DateFormat.VerMoneda = True
        '
        'Total_IvasTellaNoLabelFormat
        '
        Me.NumberFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NumberFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumberFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Total_Ivas", True))
        Me.NumberFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.NumberFormat.Location = New System.Drawing.Point(780, 97)
        Me.NumberFormat.Name = "Total_IvasTellaNoLabelFormat"
        Me.NumberFormat.Size = New System.Drawing.Size(107, 22)
        Me.NumberFormat.TabIndex = 529
        Me.NumberFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumberFormat.Value = Nothing
        Me.NumberFormat.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.NumberFormat.VerFechaLimite = New Date(CType(0, Long))
        Me.NumberFormat.VerMoneda = True
        '
        'Total_BasesTellaNoLabelFormat
        '
        Me.ReferenceFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReferenceFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferenceFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Total_Bases", True))
        Me.ReferenceFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ReferenceFormat.Location = New System.Drawing.Point(780, 66)
        Me.ReferenceFormat.Name = "Total_BasesTellaNoLabelFormat"
        Me.ReferenceFormat.Size = New System.Drawing.Size(107, 22)
        Me.ReferenceFormat.TabIndex = 528
        Me.ReferenceFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ReferenceFormat.Value = Nothing
        Me.ReferenceFormat.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.ReferenceFormat.VerFechaLimite = New Date(CType(0, Long))
        Me.ReferenceFormat.VerMoneda = True
        '
        'Impor_Rec5TellaNoLabelFormat
        '
        Me.LineTotalLabel25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel25.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Impor_Rec5", True))
        Me.LineTotalLabel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel25.Location = New System.Drawing.Point(485, 157)
        Me.LineTotalLabel25.Name = "Impor_Rec5TellaNoLabelFormat"
        Me.LineTotalLabel25.Size = New System.Drawing.Size(78, 22)
        Me.LineTotalLabel25.TabIndex = 527
        Me.LineTotalLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel25.Value = Nothing
        Me.LineTotalLabel25.VerCeros = False
        Me.LineTotalLabel25.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LineTotalLabel25.VerFechaLimite = New Date(CType(0, Long))
        Me.LineTotalLabel25.VerMoneda = True
        '
        'Porcen_Rec5TellaNoLabelFormat
        '
        Me.CodeFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CodeFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodeFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Porcen_Rec5", True))
        Me.CodeFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CodeFormat.Location = New System.Drawing.Point(428, 157)
        Me.CodeFormat.Name = "Porcen_Rec5TellaNoLabelFormat"
        Me.CodeFormat.Size = New System.Drawing.Size(51, 22)
        Me.CodeFormat.TabIndex = 526
        Me.CodeFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CodeFormat.Value = Nothing
        Me.CodeFormat.VerCeros = False
        Me.CodeFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'Porcen_Rec4TellaNoLabelFormat
        '
        Me.LineTotalLabel24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel24.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Porcen_Rec4", True))
        Me.LineTotalLabel24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel24.Location = New System.Drawing.Point(428, 126)
        Me.LineTotalLabel24.Name = "Porcen_Rec4TellaNoLabelFormat"
        Me.LineTotalLabel24.Size = New System.Drawing.Size(51, 22)
        Me.LineTotalLabel24.TabIndex = 525
        Me.LineTotalLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel24.Value = Nothing
        Me.LineTotalLabel24.VerCeros = False
        Me.LineTotalLabel24.VerFechaLimite = New Date(CType(0, Long))
        '
        'Impor_Rec2TellaNoLabelFormat
        '
        Me.LineTotalLabel23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel23.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Impor_Rec2", True))
        Me.LineTotalLabel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel23.Location = New System.Drawing.Point(485, 68)
        Me.LineTotalLabel23.Name = "Impor_Rec2TellaNoLabelFormat"
        Me.LineTotalLabel23.Size = New System.Drawing.Size(78, 22)
        Me.LineTotalLabel23.TabIndex = 524
        Me.LineTotalLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel23.Value = Nothing
        Me.LineTotalLabel23.VerCeros = False
        Me.LineTotalLabel23.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LineTotalLabel23.VerFechaLimite = New Date(CType(0, Long))
        Me.LineTotalLabel23.VerMoneda = True
        '
        'Impor_Rec1TellaNoLabelFormat
        '
        Me.LineTotalLabel22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel22.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Impor_Rec1", True))
        Me.LineTotalLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel22.Location = New System.Drawing.Point(485, 39)
        Me.LineTotalLabel22.Name = "Impor_Rec1TellaNoLabelFormat"
        Me.LineTotalLabel22.Size = New System.Drawing.Size(78, 22)
        Me.LineTotalLabel22.TabIndex = 523
        Me.LineTotalLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel22.Value = Nothing
        Me.LineTotalLabel22.VerCeros = False
        Me.LineTotalLabel22.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LineTotalLabel22.VerFechaLimite = New Date(CType(0, Long))
        Me.LineTotalLabel22.VerMoneda = True
        '
        'Impor_Rec4TellaNoLabelFormat
        '
        Me.LineTotalLabel18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel18.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Impor_Rec4", True))
        Me.LineTotalLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel18.Location = New System.Drawing.Point(485, 126)
        Me.LineTotalLabel18.Name = "Impor_Rec4TellaNoLabelFormat"
        Me.LineTotalLabel18.Size = New System.Drawing.Size(78, 22)
        Me.LineTotalLabel18.TabIndex = 522
        Me.LineTotalLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel18.Value = Nothing
        Me.LineTotalLabel18.VerCeros = False
        Me.LineTotalLabel18.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LineTotalLabel18.VerFechaLimite = New Date(CType(0, Long))
        Me.LineTotalLabel18.VerMoneda = True
        '
        'Impor_Rec3TellaNoLabelFormat
        '
        Me.LineTotalLabel19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel19.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Impor_Rec3", True))
        Me.LineTotalLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel19.Location = New System.Drawing.Point(485, 97)
        Me.LineTotalLabel19.Name = "Impor_Rec3TellaNoLabelFormat"
        Me.LineTotalLabel19.Size = New System.Drawing.Size(78, 22)
        Me.LineTotalLabel19.TabIndex = 521
        Me.LineTotalLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel19.Value = Nothing
        Me.LineTotalLabel19.VerCeros = False
        Me.LineTotalLabel19.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LineTotalLabel19.VerFechaLimite = New Date(CType(0, Long))
        Me.LineTotalLabel19.VerMoneda = True
        '
        'Porcen_Rec3TellaNoLabelFormat
        '
        Me.LineTotalLabel20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel20.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Porcen_Rec3", True))
        Me.LineTotalLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel20.Location = New System.Drawing.Point(428, 97)
        Me.LineTotalLabel20.Name = "Porcen_Rec3TellaNoLabelFormat"
        Me.LineTotalLabel20.Size = New System.Drawing.Size(51, 22)
        Me.LineTotalLabel20.TabIndex = 520
        Me.LineTotalLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel20.Value = Nothing
        Me.LineTotalLabel20.VerCeros = False
        Me.LineTotalLabel20.VerFechaLimite = New Date(CType(0, Long))
        '
        'Porcen_Rec2TellaNoLabelFormat
        '
        Me.LineTotalLabel21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel21.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Porcen_Rec2", True))
        Me.LineTotalLabel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel21.Location = New System.Drawing.Point(428, 68)
        Me.LineTotalLabel21.Name = "Porcen_Rec2TellaNoLabelFormat"
        Me.LineTotalLabel21.Size = New System.Drawing.Size(51, 22)
        Me.LineTotalLabel21.TabIndex = 519
        Me.LineTotalLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel21.Value = Nothing
        Me.LineTotalLabel21.VerCeros = False
        Me.LineTotalLabel21.VerFechaLimite = New Date(CType(0, Long))
        '
        'Porcen_Rec1TellaNoLabelFormat
        '
        Me.LineTotalLabel13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel13.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Porcen_Rec1", True))
        Me.LineTotalLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel13.Location = New System.Drawing.Point(428, 39)
        Me.LineTotalLabel13.Name = "Porcen_Rec1TellaNoLabelFormat"
        Me.LineTotalLabel13.Size = New System.Drawing.Size(51, 22)
        Me.LineTotalLabel13.TabIndex = 518
        Me.LineTotalLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel13.Value = Nothing
        Me.LineTotalLabel13.VerCeros = False
        Me.LineTotalLabel13.VerFechaLimite = New Date(CType(0, Long))
        '
        'Impor_Iva5TellaNoLabelFormat
        '
        Me.LineTotalLabel14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel14.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Impor_Iva5", True))
        Me.LineTotalLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel14.Location = New System.Drawing.Point(344, 157)
        Me.LineTotalLabel14.Name = "Impor_Iva5TellaNoLabelFormat"
        Me.LineTotalLabel14.Size = New System.Drawing.Size(78, 22)
        Me.LineTotalLabel14.TabIndex = 517
        Me.LineTotalLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel14.Value = Nothing
        Me.LineTotalLabel14.VerCeros = False
        Me.LineTotalLabel14.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LineTotalLabel14.VerFechaLimite = New Date(CType(0, Long))
        Me.LineTotalLabel14.VerMoneda = True
        '
        'Impor_Iva4TellaNoLabelFormat
        '
        Me.LineTotalLabel15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel15.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Impor_Iva4", True))
        Me.LineTotalLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel15.Location = New System.Drawing.Point(344, 126)
        Me.LineTotalLabel15.Name = "Impor_Iva4TellaNoLabelFormat"
        Me.LineTotalLabel15.Size = New System.Drawing.Size(78, 22)
        Me.LineTotalLabel15.TabIndex = 516
        Me.LineTotalLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel15.Value = Nothing
        Me.LineTotalLabel15.VerCeros = False
        Me.LineTotalLabel15.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LineTotalLabel15.VerFechaLimite = New Date(CType(0, Long))
        Me.LineTotalLabel15.VerMoneda = True
        '
        'Impor_Iva3TellaNoLabelFormat
        '
        Me.LineTotalLabel16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel16.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Impor_Iva3", True))
        Me.LineTotalLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel16.Location = New System.Drawing.Point(344, 97)
        Me.LineTotalLabel16.Name = "Impor_Iva3TellaNoLabelFormat"
        Me.LineTotalLabel16.Size = New System.Drawing.Size(78, 22)
        Me.LineTotalLabel16.TabIndex = 515
        Me.LineTotalLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel16.Value = Nothing
        Me.LineTotalLabel16.VerCeros = False
        Me.LineTotalLabel16.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LineTotalLabel16.VerFechaLimite = New Date(CType(0, Long))
        Me.LineTotalLabel16.VerMoneda = True
        '
        'Impor_Iva2TellaNoLabelFormat
        '
        Me.LineTotalLabel17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel17.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Impor_Iva2", True))
        Me.LineTotalLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel17.Location = New System.Drawing.Point(344, 68)
        Me.LineTotalLabel17.Name = "Impor_Iva2TellaNoLabelFormat"
        Me.LineTotalLabel17.Size = New System.Drawing.Size(78, 22)
        Me.LineTotalLabel17.TabIndex = 514
        Me.LineTotalLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel17.Value = Nothing
        Me.LineTotalLabel17.VerCeros = False
        Me.LineTotalLabel17.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LineTotalLabel17.VerFechaLimite = New Date(CType(0, Long))
        Me.LineTotalLabel17.VerMoneda = True
        '
        'Impor_Iva1TellaNoLabelFormat
        '
        Me.LineTotalLabel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel12.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Impor_Iva1", True))
        Me.LineTotalLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel12.Location = New System.Drawing.Point(344, 39)
        Me.LineTotalLabel12.Name = "Impor_Iva1TellaNoLabelFormat"
        Me.LineTotalLabel12.Size = New System.Drawing.Size(78, 22)
        Me.LineTotalLabel12.TabIndex = 513
        Me.LineTotalLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel12.Value = Nothing
        Me.LineTotalLabel12.VerCeros = False
        Me.LineTotalLabel12.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LineTotalLabel12.VerFechaLimite = New Date(CType(0, Long))
        Me.LineTotalLabel12.VerMoneda = True
        '
        'Porcen_Iva5TellaNoLabelFormat
        '
        Me.LineTotalLabel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel8.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Porcen_Iva5", True))
        Me.LineTotalLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel8.Location = New System.Drawing.Point(287, 157)
        Me.LineTotalLabel8.Name = "Porcen_Iva5TellaNoLabelFormat"
        Me.LineTotalLabel8.Size = New System.Drawing.Size(51, 22)
        Me.LineTotalLabel8.TabIndex = 512
        Me.LineTotalLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel8.Value = Nothing
        Me.LineTotalLabel8.VerCeros = False
        Me.LineTotalLabel8.VerFechaLimite = New Date(CType(0, Long))
        '
        'Porcen_Iva4TellaNoLabelFormat
        '
        Me.LineTotalLabel9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel9.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Porcen_Iva4", True))
        Me.LineTotalLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel9.Location = New System.Drawing.Point(287, 126)
        Me.LineTotalLabel9.Name = "Porcen_Iva4TellaNoLabelFormat"
        Me.LineTotalLabel9.Size = New System.Drawing.Size(51, 22)
        Me.LineTotalLabel9.TabIndex = 511
        Me.LineTotalLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel9.Value = Nothing
        Me.LineTotalLabel9.VerCeros = False
        Me.LineTotalLabel9.VerFechaLimite = New Date(CType(0, Long))
        '
        'Porcen_Iva3TellaNoLabelFormat
        '
        Me.LineTotalLabel10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel10.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Porcen_Iva3", True))
        Me.LineTotalLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel10.Location = New System.Drawing.Point(287, 97)
        Me.LineTotalLabel10.Name = "Porcen_Iva3TellaNoLabelFormat"
        Me.LineTotalLabel10.Size = New System.Drawing.Size(51, 22)
        Me.LineTotalLabel10.TabIndex = 510
        Me.LineTotalLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel10.Value = Nothing
        Me.LineTotalLabel10.VerCeros = False
        Me.LineTotalLabel10.VerFechaLimite = New Date(CType(0, Long))
        '
        'Porcen_Iva2TellaNoLabelFormat
        '
        Me.LineTotalLabel11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel11.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Porcen_Iva2", True))
        Me.LineTotalLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel11.Location = New System.Drawing.Point(287, 68)
        Me.LineTotalLabel11.Name = "Porcen_Iva2TellaNoLabelFormat"
        Me.LineTotalLabel11.Size = New System.Drawing.Size(51, 22)
        Me.LineTotalLabel11.TabIndex = 509
        Me.LineTotalLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel11.Value = Nothing
        Me.LineTotalLabel11.VerCeros = False
        Me.LineTotalLabel11.VerFechaLimite = New Date(CType(0, Long))
        '
        'Porcen_Iva1TellaNoLabelFormat
        '
        Me.LineTotalLabel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel7.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Porcen_Iva1", True))
        Me.LineTotalLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel7.Location = New System.Drawing.Point(287, 39)
        Me.LineTotalLabel7.Name = "Porcen_Iva1TellaNoLabelFormat"
        Me.LineTotalLabel7.Size = New System.Drawing.Size(51, 22)
        Me.LineTotalLabel7.TabIndex = 508
        Me.LineTotalLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel7.Value = Nothing
        Me.LineTotalLabel7.VerCeros = False
        Me.LineTotalLabel7.VerFechaLimite = New Date(CType(0, Long))
        '
        'Base5TellaNoLabelFormat
        '
        Me.LineTotalLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Base5", True))
        Me.LineTotalLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel1.Location = New System.Drawing.Point(203, 157)
        Me.LineTotalLabel1.Name = "Base5TellaNoLabelFormat"
        Me.LineTotalLabel1.Size = New System.Drawing.Size(78, 22)
        Me.LineTotalLabel1.TabIndex = 507
        Me.LineTotalLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel1.Value = Nothing
        Me.LineTotalLabel1.VerCeros = False
        Me.LineTotalLabel1.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LineTotalLabel1.VerFechaLimite = New Date(CType(0, Long))
        Me.LineTotalLabel1.VerMoneda = True
        '
        'Base4TellaNoLabelFormat
        '
        Me.LineTotalLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Base4", True))
        Me.LineTotalLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel2.Location = New System.Drawing.Point(203, 126)
        Me.LineTotalLabel2.Name = "Base4TellaNoLabelFormat"
        Me.LineTotalLabel2.Size = New System.Drawing.Size(78, 22)
        Me.LineTotalLabel2.TabIndex = 506
        Me.LineTotalLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel2.Value = Nothing
        Me.LineTotalLabel2.VerCeros = False
        Me.LineTotalLabel2.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LineTotalLabel2.VerFechaLimite = New Date(CType(0, Long))
        Me.LineTotalLabel2.VerMoneda = True
        '
        'Base3TellaNoLabelFormat
        '
        Me.LineTotalLabel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Base3", True))
        Me.LineTotalLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel3.Location = New System.Drawing.Point(203, 97)
        Me.LineTotalLabel3.Name = "Base3TellaNoLabelFormat"
        Me.LineTotalLabel3.Size = New System.Drawing.Size(78, 22)
        Me.LineTotalLabel3.TabIndex = 505
        Me.LineTotalLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel3.Value = Nothing
        Me.LineTotalLabel3.VerCeros = False
        Me.LineTotalLabel3.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LineTotalLabel3.VerFechaLimite = New Date(CType(0, Long))
        Me.LineTotalLabel3.VerMoneda = True
        '
        'Base2TellaNoLabelFormat
        '
        Me.LineTotalLabel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Base2", True))
        Me.LineTotalLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel4.Location = New System.Drawing.Point(203, 68)
        Me.LineTotalLabel4.Name = "Base2TellaNoLabelFormat"
        Me.LineTotalLabel4.Size = New System.Drawing.Size(78, 22)
        Me.LineTotalLabel4.TabIndex = 504
        Me.LineTotalLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel4.Value = Nothing
        Me.LineTotalLabel4.VerCeros = False
        Me.LineTotalLabel4.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LineTotalLabel4.VerFechaLimite = New Date(CType(0, Long))
        Me.LineTotalLabel4.VerMoneda = True
        '
        'Base1TellaNoLabelFormat1
        '
        Me.LineTotalLabel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Base1", True))
        Me.LineTotalLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel5.Location = New System.Drawing.Point(203, 39)
        Me.LineTotalLabel5.Name = "Base1TellaNoLabelFormat1"
        Me.LineTotalLabel5.Size = New System.Drawing.Size(78, 22)
        Me.LineTotalLabel5.TabIndex = 503
        Me.LineTotalLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel5.Value = Nothing
        Me.LineTotalLabel5.VerCeros = False
        Me.LineTotalLabel5.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LineTotalLabel5.VerFechaLimite = New Date(CType(0, Long))
        Me.LineTotalLabel5.VerMoneda = True
        '
        'Total_Punto_VerdeTellaNoLabelFormat
        '
        Me.LineTotalLabel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LineTotalLabel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineTotalLabel6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Total_Punto_Verde", True))
        Me.LineTotalLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LineTotalLabel6.Location = New System.Drawing.Point(780, 20)
        Me.LineTotalLabel6.Name = "Total_Punto_VerdeTellaNoLabelFormat"
        Me.LineTotalLabel6.Size = New System.Drawing.Size(107, 22)
        Me.LineTotalLabel6.TabIndex = 502
        Me.LineTotalLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineTotalLabel6.Value = Nothing
        Me.LineTotalLabel6.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LineTotalLabel6.VerFechaLimite = New Date(CType(0, Long))
        Me.LineTotalLabel6.VerMoneda = True
        '
        'Total_Punto_VerdeLabel
        '
        Me.Total_Punto_VerdeLabel.AutoSize = True
        Me.Total_Punto_VerdeLabel.Location = New System.Drawing.Point(642, 24)
        Me.Total_Punto_VerdeLabel.Name = "Total_Punto_VerdeLabel"
        Me.Total_Punto_VerdeLabel.Size = New System.Drawing.Size(106, 15)
        Me.Total_Punto_VerdeLabel.TabIndex = 501
        Me.Total_Punto_VerdeLabel.Text = "Total Punto Verde"
        '
        'Label9
        '
        Me.AddressLabel.AutoSize = True
        Me.AddressLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AddressLabel.Location = New System.Drawing.Point(642, 159)
        Me.AddressLabel.Name = "Label9"
        Me.AddressLabel.Size = New System.Drawing.Size(133, 15)
        Me.AddressLabel.TabIndex = 434
        Me.AddressLabel.Text = "TOTAL PRESUPUESTO"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(642, 131)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 15)
        Me.Label8.TabIndex = 433
        Me.Label8.Text = "Total Recargo"
        '
        'Label7
        '
        Me.PhoneLabel.AutoSize = True
        Me.PhoneLabel.Location = New System.Drawing.Point(642, 102)
        Me.PhoneLabel.Name = "Label7"
        Me.PhoneLabel.Size = New System.Drawing.Size(53, 15)
        Me.PhoneLabel.TabIndex = 432
        Me.PhoneLabel.Text = "Total Iva"
        '
        'Label6
        '
        Me.FaxLabel.AutoSize = True
        Me.FaxLabel.Location = New System.Drawing.Point(642, 73)
        Me.FaxLabel.Name = "Label6"
        Me.FaxLabel.Size = New System.Drawing.Size(73, 15)
        Me.FaxLabel.TabIndex = 431
        Me.FaxLabel.Text = "Total Bases"
        '
        'Impor_Rec1Label
        '
        Me.MobileLabel.AutoSize = True
        Me.MobileLabel.Location = New System.Drawing.Point(484, 21)
        Me.MobileLabel.Name = "Impor_Rec1Label"
        Me.MobileLabel.Size = New System.Drawing.Size(79, 15)
        Me.MobileLabel.TabIndex = 8
        Me.MobileLabel.Text = "Importe Rec."
        '
        'Impor_Iva1Label
        '
        Me.EmailLabel.AutoSize = True
        Me.EmailLabel.Location = New System.Drawing.Point(352, 21)
        Me.EmailLabel.Name = "Impor_Iva1Label"
        Me.EmailLabel.Size = New System.Drawing.Size(70, 15)
        Me.EmailLabel.TabIndex = 6
        Me.EmailLabel.Text = "Importe Iva"
        '
        'Porcen_Rec1Label
        '
        Me.BranchPhoneLabel.AutoSize = True
        Me.BranchPhoneLabel.Location = New System.Drawing.Point(435, 20)
        Me.BranchPhoneLabel.Name = "Porcen_Rec1Label"
        Me.BranchPhoneLabel.Size = New System.Drawing.Size(44, 15)
        Me.BranchPhoneLabel.TabIndex = 4
        Me.BranchPhoneLabel.Text = "% Rec."
        '
        'Porcen_Iva1Label
        '
        Me.BranchFaxLabel.AutoSize = True
        Me.BranchFaxLabel.Location = New System.Drawing.Point(293, 21)
        Me.BranchFaxLabel.Name = "Porcen_Iva1Label"
        Me.BranchFaxLabel.Size = New System.Drawing.Size(35, 15)
        Me.BranchFaxLabel.TabIndex = 2
        Me.BranchFaxLabel.Text = "% Iva"
        '
        'Base1Label
        '
        Me.BranchMobileLabel.AutoSize = True
        Me.BranchMobileLabel.Location = New System.Drawing.Point(226, 21)
        Me.BranchMobileLabel.Name = "Base1Label"
        Me.BranchMobileLabel.Size = New System.Drawing.Size(36, 15)
        Me.BranchMobileLabel.TabIndex = 0
        Me.BranchMobileLabel.Text = "Base"
        '
        'UltraTabPageControl8
        '
        Me.ClienteTabPage.Controls.Add(Me.DelegacionCaptionLabel)
        Me.ClienteTabPage.Controls.Add(Me.NotesLabel)
        Me.ClienteTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.ClienteTabPage.Name = "UltraTabPageControl8"
        Me.ClienteTabPage.Size = New System.Drawing.Size(966, 229)
        '
        'ObservacionesCliente
        '
        Me.DelegacionCaptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DelegacionCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DelegacionCaptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DelegacionCaptionLabel.Location = New System.Drawing.Point(324, 36)
        Me.DelegacionCaptionLabel.Name = "ObservacionesCliente"
        Me.DelegacionCaptionLabel.Size = New System.Drawing.Size(438, 165)
        Me.DelegacionCaptionLabel.TabIndex = 430
        Me.DelegacionCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DelegacionCaptionLabel.UseMnemonic = False
        '
        'Label15
        '
        Me.NotesLabel.AutoSize = True
        Me.NotesLabel.Location = New System.Drawing.Point(144, 39)
        Me.NotesLabel.Name = "Label15"
        Me.NotesLabel.Size = New System.Drawing.Size(135, 15)
        Me.NotesLabel.TabIndex = 429
        Me.NotesLabel.Text = "Observaciones Cliente"
        '
        'UltraTabPageControl1
        '
        Me.GeneralTabPage.Controls.Add(Me.Panel2)
        Me.GeneralTabPage.Controls.Add(Me.Panel1)
        Me.GeneralTabPage.Controls.Add(Me.SecondaryTabs)
        Me.GeneralTabPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralTabPage.Name = "UltraTabPageControl1"
        Me.GeneralTabPage.Size = New System.Drawing.Size(976, 598)
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Total_Rec)
        Me.Panel2.Controls.Add(Me.Total_Presupuesto)
        Me.Panel2.Controls.Add(Me.Total_Ivas)
        Me.Panel2.Controls.Add(Me.Total_Bases)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(3, 553)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(970, 42)
        Me.Panel2.TabIndex = 33
        '
        'Total_Rec
        '
        Me.Total_Rec.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Rec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Rec.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Total_Rec", True))
        Me.Total_Rec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Total_Rec.Location = New System.Drawing.Point(539, 9)
        Me.Total_Rec.Name = "Total_Rec"
        Me.Total_Rec.Size = New System.Drawing.Size(92, 20)
        Me.Total_Rec.TabIndex = 450
        Me.Total_Rec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Rec.Value = Nothing
        Me.Total_Rec.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Total_Rec.VerFechaLimite = New Date(CType(0, Long))
        Me.Total_Rec.VerMoneda = True
        '
        'Total_Presupuesto
        '
        Me.Total_Presupuesto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Presupuesto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Presupuesto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Total_Presupuesto", True))
        Me.Total_Presupuesto.Location = New System.Drawing.Point(829, 9)
        Me.Total_Presupuesto.Name = "Total_Presupuesto"
        Me.Total_Presupuesto.Size = New System.Drawing.Size(108, 20)
        Me.Total_Presupuesto.TabIndex = 450
        Me.Total_Presupuesto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Presupuesto.Value = Nothing
        Me.Total_Presupuesto.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Total_Presupuesto.VerFechaLimite = New Date(CType(0, Long))
        Me.Total_Presupuesto.VerMoneda = True
        '
        'Total_Ivas
        '
        Me.Total_Ivas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Ivas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Ivas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Total_Ivas", True))
        Me.Total_Ivas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Total_Ivas.Location = New System.Drawing.Point(291, 9)
        Me.Total_Ivas.Name = "Total_Ivas"
        Me.Total_Ivas.Size = New System.Drawing.Size(100, 20)
        Me.Total_Ivas.TabIndex = 450
        Me.Total_Ivas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Ivas.Value = Nothing
        Me.Total_Ivas.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Total_Ivas.VerFechaLimite = New Date(CType(0, Long))
        Me.Total_Ivas.VerMoneda = True
        '
        'Total_Bases
        '
        Me.Total_Bases.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Bases.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Bases.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Total_Bases", True))
        Me.Total_Bases.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Total_Bases.Location = New System.Drawing.Point(107, 9)
        Me.Total_Bases.Name = "Total_Bases"
        Me.Total_Bases.Size = New System.Drawing.Size(93, 20)
        Me.Total_Bases.TabIndex = 450
        Me.Total_Bases.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Bases.Value = Nothing
        Me.Total_Bases.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Total_Bases.VerFechaLimite = New Date(CType(0, Long))
        Me.Total_Bases.VerMoneda = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(667, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(151, 16)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "TOTAL PRESUPUESTO"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(416, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(117, 20)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Total Recargo"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(228, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 20)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Total Iva"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(25, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 20)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Total Bases"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.GridPresupuestosVenta_Lineas)
        Me.Panel1.Location = New System.Drawing.Point(3, 252)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(970, 295)
        Me.Panel1.TabIndex = 32
        '
        'GridPresupuestosVenta_Lineas
        '
        Me.GridPresupuestosVenta_Lineas.ArribaAbajo = False
        Me.GridPresupuestosVenta_Lineas.AsignarLayoutEdicion = True
        Me.GridPresupuestosVenta_Lineas.AsignarLayoutLectura = False
        Me.GridPresupuestosVenta_Lineas.BloquearEdicion = False
        Me.GridPresupuestosVenta_Lineas.DataSource = Me.LineasBindingSource
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridPresupuestosVenta_Lineas.DisplayLayout.Appearance = Appearance4
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 5
        UltraGridColumn6.Header.VisiblePosition = 6
        UltraGridColumn7.Header.VisiblePosition = 7
        UltraGridColumn8.Header.VisiblePosition = 8
        UltraGridColumn9.Header.VisiblePosition = 9
        UltraGridColumn10.Header.VisiblePosition = 10
        UltraGridColumn11.Header.VisiblePosition = 11
        UltraGridColumn12.Header.VisiblePosition = 12
        UltraGridColumn13.Header.VisiblePosition = 13
        UltraGridColumn14.Header.VisiblePosition = 14
        UltraGridColumn15.Header.VisiblePosition = 15
        UltraGridColumn16.Header.VisiblePosition = 16
        UltraGridColumn17.Header.VisiblePosition = 17
        UltraGridColumn18.Header.VisiblePosition = 18
        UltraGridColumn19.Header.VisiblePosition = 19
        UltraGridColumn20.Header.VisiblePosition = 20
        UltraGridColumn21.Header.VisiblePosition = 21
        UltraGridColumn22.Header.VisiblePosition = 22
        UltraGridColumn23.Header.VisiblePosition = 23
        UltraGridColumn24.Header.VisiblePosition = 24
        UltraGridColumn25.Header.VisiblePosition = 25
        UltraGridColumn26.Header.VisiblePosition = 4
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26})
        Me.GridPresupuestosVenta_Lineas.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridPresupuestosVenta_Lineas.DisplayLayout.MaxColScrollRegions = 1
        Me.GridPresupuestosVenta_Lineas.DisplayLayout.MaxRowScrollRegions = 1
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance5.ForeColor = System.Drawing.Color.Black
        Me.GridPresupuestosVenta_Lineas.DisplayLayout.Override.ActiveRowAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridPresupuestosVenta_Lineas.DisplayLayout.Override.FixedRowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridPresupuestosVenta_Lineas.DisplayLayout.Override.HeaderAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GridPresupuestosVenta_Lineas.DisplayLayout.Override.RowAlternateAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridPresupuestosVenta_Lineas.DisplayLayout.Override.RowAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridPresupuestosVenta_Lineas.DisplayLayout.Override.RowSelectorAppearance = Appearance10
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance13
        Me.GridPresupuestosVenta_Lineas.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.GridPresupuestosVenta_Lineas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridPresupuestosVenta_Lineas.Location = New System.Drawing.Point(1, 1)
        Me.GridPresupuestosVenta_Lineas.Name = "GridPresupuestosVenta_Lineas"
        Me.GridPresupuestosVenta_Lineas.Size = New System.Drawing.Size(965, 291)
        Me.GridPresupuestosVenta_Lineas.TabIndex = 0
        '
        'LineasBindingSource
        '
        Me.LineasBindingSource.DataMember = "FK_PresupuestosVenta_Lineas_PresupuestosVenta_Cabecera"
        Me.LineasBindingSource.DataSource = Me.PresupuestosBindingSource
        '
        'MarcoAlbaran
        '
        Appearance14.BackColor = System.Drawing.Color.White
        Me.SecondaryTabs.ActiveTabAppearance = Appearance14
        Me.SecondaryTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance15.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance15.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance15.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance15.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.SecondaryTabs.Appearance = Appearance15
        Me.SecondaryTabs.BackColor = System.Drawing.Color.Transparent
        Appearance16.BackColor = System.Drawing.Color.White
        Appearance16.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance16.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance16.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance16.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance16.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.SecondaryTabs.ClientAreaAppearance = Appearance16
        Me.SecondaryTabs.Controls.Add(Me.SharedControlsTabPage)
        Me.SecondaryTabs.Controls.Add(Me.UltraTabPageControl3)
        Me.SecondaryTabs.Controls.Add(Me.UltraTabPageControl4)
        Me.SecondaryTabs.Controls.Add(Me.DetailsTabPage)
        Me.SecondaryTabs.Controls.Add(Me.UltraTabPageControl6)
        Me.SecondaryTabs.Controls.Add(Me.ClienteTabPage)
        Me.SecondaryTabs.Location = New System.Drawing.Point(3, 3)
        Me.SecondaryTabs.Name = "MarcoAlbaran"
        Me.SecondaryTabs.SharedControlsPage = Me.SharedControlsTabPage
        Me.SecondaryTabs.Size = New System.Drawing.Size(970, 255)
        Me.SecondaryTabs.TabIndex = 31
        UltraTab1.TabPage = Me.UltraTabPageControl3
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.UltraTabPageControl4
        UltraTab2.Text = "Datos Envío"
        UltraTab3.TabPage = Me.UltraTabPageControl6
        UltraTab3.Text = "Notas Presupuesto"
        UltraTab4.TabPage = Me.DetailsTabPage
        UltraTab4.Text = "Totales"
        UltraTab5.TabPage = Me.ClienteTabPage
        UltraTab5.Text = "Observaciones Cliente"
        Me.SecondaryTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5})
        Me.SecondaryTabs.TabStop = False
        Me.SecondaryTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'UltraTabSharedControlsPage2
        '
        Me.SharedControlsTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.SharedControlsTabPage.Name = "UltraTabSharedControlsPage2"
        Me.SharedControlsTabPage.Size = New System.Drawing.Size(966, 229)
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(7, 36)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(984, 24)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "PRESUPUESTOS DE VENTA"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolStrip1
        '
        Me.MainToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.MainToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MainToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.MainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportDropDown, Me.OpenButton, Me.SaveButton, Me.CancelButton, Me.SearchButton, Me.FirstPageButton, Me.LastPageButton})
        Me.MainToolStrip.Location = New System.Drawing.Point(0, 679)
        Me.MainToolStrip.Name = "ToolStrip1"
        Me.MainToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.MainToolStrip.Size = New System.Drawing.Size(984, 25)
        Me.MainToolStrip.TabIndex = 33
        Me.MainToolStrip.Text = "ToolStrip1"
        '
        'ImprimirPresupuesto
        '
        Me.ExportDropDown.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportPdfItem, Me.ExportExcelItem, Me.PrintMenuItem})
        Me.ExportDropDown.Image = Global.FormsBackOffice.My.Resources.Resources.ImageResource05
        Me.ExportDropDown.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExportDropDown.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ExportDropDown.Name = "ImprimirPresupuesto"
        Me.ExportDropDown.Size = New System.Drawing.Size(124, 22)
        Me.ExportDropDown.Text = "Imprimir Presup."
        '
        'ImprimirPresupuestoToolStripMenuItem
        '
        Me.ExportPdfItem.Name = "ImprimirPresupuestoToolStripMenuItem"
        Me.ExportPdfItem.Size = New System.Drawing.Size(241, 22)
        Me.ExportPdfItem.Text = "Imprimir Presupuesto"
        '
        'GenerarPorPDFToolStripMenuItem
        '
        Me.ExportExcelItem.Name = "GenerarPorPDFToolStripMenuItem"
        Me.ExportExcelItem.Size = New System.Drawing.Size(241, 22)
        Me.ExportExcelItem.Text = "Generar PDF"
        '
        'GenerarEnPDFYEnviarPorEmailToolStripMenuItem
        '
        Me.PrintMenuItem.Name = "GenerarEnPDFYEnviarPorEmailToolStripMenuItem"
        Me.PrintMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.PrintMenuItem.Text = "Generar PDF y Enviar por e-mail"
        '
        'ReimpresionPresupuestos
        '
        Me.OpenButton.Image = Global.FormsBackOffice.My.Resources.Resources.ImageResource05
        Me.OpenButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OpenButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenButton.Name = "ReimpresionPresupuestos"
        Me.OpenButton.Size = New System.Drawing.Size(135, 22)
        Me.OpenButton.Text = "Reimpresión Presup."
        '
        'TraspasarASerie
        '
        Me.SaveButton.Image = Global.FormsBackOffice.My.Resources.Resources.ImageResource22
        Me.SaveButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SaveButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveButton.Name = "TraspasarASerie"
        Me.SaveButton.Size = New System.Drawing.Size(208, 22)
        Me.SaveButton.Text = "Traspasar Presupuesto A Otra Serie"
        '
        'btnInsertarLinea
        '
        Me.CancelButton.Image = Global.FormsBackOffice.My.Resources.Resources.ImageResource06
        Me.CancelButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CancelButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CancelButton.Name = "btnInsertarLinea"
        Me.CancelButton.Size = New System.Drawing.Size(97, 22)
        Me.CancelButton.Text = "Insertar Línea"
        '
        'Consumos
        '
        Me.SearchButton.Image = Global.FormsBackOffice.My.Resources.Resources.ImageResource16
        Me.SearchButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SearchButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SearchButton.Name = "Consumos"
        Me.SearchButton.Size = New System.Drawing.Size(129, 22)
        Me.SearchButton.Text = "Consumos Clientes"
        '
        'ActualizarCoste
        '
        Me.FirstPageButton.Image = Global.FormsBackOffice.My.Resources.Resources.ImageResource18
        Me.FirstPageButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.FirstPageButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FirstPageButton.Name = "ActualizarCoste"
        Me.FirstPageButton.Size = New System.Drawing.Size(105, 22)
        Me.FirstPageButton.Text = "Actualiz. Coste"
        '
        'DuplicarPresupuesto
        '
        Me.LastPageButton.Image = Global.FormsBackOffice.My.Resources.Resources.ImageResource04
        Me.LastPageButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.LastPageButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.LastPageButton.Name = "DuplicarPresupuesto"
        Me.LastPageButton.Size = New System.Drawing.Size(113, 22)
        Me.LastPageButton.Text = "Duplicar Presup."
        '
        'MarcoGeneral
        '
        Appearance17.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance17
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance18.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance18.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance18.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance18.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance18.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.Appearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.White
        Appearance19.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.ClientAreaAppearance = Appearance19
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.GeneralTabPage)
        Me.MainTabs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabs.Location = New System.Drawing.Point(2, 59)
        Me.MainTabs.Name = "MarcoGeneral"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(980, 624)
        Me.MainTabs.TabIndex = 36
        Appearance20.Image = Global.FormsBackOffice.My.Resources.Resources.ImageResource06
        UltraTab6.Appearance = Appearance20
        UltraTab6.TabPage = Me.GeneralTabPage
        UltraTab6.Text = "Presupuesto"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab6})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextOrientation = Infragistics.Win.UltraWinTabs.TextOrientation.Horizontal
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(976, 598)
        '
        'PrintDialog
        '
        Me.PrintDialog.UseEXDialog = True
        '
        'Representante
        '
        Me.Representante.AutoSize = False
        Me.Representante.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Representante", True))
        Me.Representante.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Representante.Location = New System.Drawing.Point(122, 71)
        Me.Representante.Name = "Representante"
        Me.Representante.Size = New System.Drawing.Size(67, 21)
        Me.Representante.TabIndex = 459
        Me.Representante.Value = Nothing
        '
        'Tarifa_Venta
        '
        Me.Tarifa_Venta.AutoSize = False
        Me.Tarifa_Venta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Tarifa_Venta", True))
        Me.Tarifa_Venta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Tarifa_Venta.Location = New System.Drawing.Point(122, 127)
        Me.Tarifa_Venta.Name = "Tarifa_Venta"
        Me.Tarifa_Venta.Size = New System.Drawing.Size(67, 21)
        Me.Tarifa_Venta.TabIndex = 460
        Me.Tarifa_Venta.Value = Nothing
        '
        'BuscarTarifa
        '
        Me.BuscarTarifa.CausesValidation = False
        Me.BuscarTarifa.Cfg01_ControlEnlace = Nothing
        Me.BuscarTarifa.Cfg02_TablaSQL = Nothing
        Me.BuscarTarifa.Cfg03_ColumnasSQL = "*"
        Me.BuscarTarifa.Cfg04_WhereSQL = ""
        Me.BuscarTarifa.Cfg05_OrderBySQL = ""
        Me.BuscarTarifa.Cfg06_Enlazado_A_Clave = False
        Me.BuscarTarifa.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarTarifa.Location = New System.Drawing.Point(193, 127)
        Me.BuscarTarifa.Name = "BuscarTarifa"
        Me.BuscarTarifa.Size = New System.Drawing.Size(35, 20)
        Me.BuscarTarifa.TabIndex = 461
        Me.BuscarTarifa.TabStop = False
        Me.BuscarTarifa.Text = "..."
        Me.BuscarTarifa.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarTarifa.UseVisualStyleBackColor = True
        '
        'Forma_Pago
        '
        Me.Forma_Pago.AutoSize = False
        Me.Forma_Pago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Forma_Pago", True))
        Me.Forma_Pago.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Forma_Pago.Location = New System.Drawing.Point(122, 159)
        Me.Forma_Pago.Name = "Forma_Pago"
        Me.Forma_Pago.Size = New System.Drawing.Size(67, 21)
        Me.Forma_Pago.TabIndex = 462
        Me.Forma_Pago.Value = Nothing
        '
        'Agencia_Transporte
        '
        Me.Agencia_Transporte.AutoSize = False
        Me.Agencia_Transporte.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PresupuestosBindingSource, "Agencia_Transporte", True))
        Me.Agencia_Transporte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Agencia_Transporte.Location = New System.Drawing.Point(112, 108)
        Me.Agencia_Transporte.Name = "Agencia_Transporte"
        Me.Agencia_Transporte.Size = New System.Drawing.Size(57, 21)
        Me.Agencia_Transporte.TabIndex = 469
        Me.Agencia_Transporte.Value = Nothing
        '
        'FormPresupuestosGestion
        '
        Me.ClientSize = New System.Drawing.Size(984, 704)
        Me.Name = "FormPresupuestosGestion"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.PresupuestosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Referencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_Presupuesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Presupuesto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.UltraTabPageControl4.PerformLayout()
        CType(Me.Delegacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Forma_Envio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Bultos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.UltraTabPageControl6.PerformLayout()
        CType(Me.Notas_Presupuesto5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Notas_Presupuesto4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Notas_Presupuesto3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Notas_Presupuesto2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Notas_Presupuesto1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DetailsTabPage.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ClienteTabPage.ResumeLayout(False)
        Me.ClienteTabPage.PerformLayout()
        Me.GeneralTabPage.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.GridPresupuestosVenta_Lineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecondaryTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SecondaryTabs.ResumeLayout(False)
        Me.MainToolStrip.ResumeLayout(False)
        Me.MainToolStrip.PerformLayout()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        CType(Me.Representante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tarifa_Venta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Forma_Pago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Agencia_Transporte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridPresupuestosVenta_Lineas As CapaUtil.TellaNoGrid
End Class
