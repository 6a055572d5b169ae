Partial Class DeliveryNoteForm3
    Inherits CapaUtil.zFormBase

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Pedido")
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
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_Servidas")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_Pendientes")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_A_Traspasar")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_pendiente_Servir")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PosicionVisual")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Coste_UPC")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Coste_PMC")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Beneficio_PMC")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Beneficio_UPC")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste_PMC_Unitario")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste_UPC_Unitario")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_PedidosVenta_SubLineas_TyC_PedidosVenta_Lineas")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_PedidosVenta_SubLineas_TyC_PedidosVenta_Lineas", 0)
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Pedido")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_Servidas")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_Pendientes")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.E_Mail = New CapaUtil.TellaNoLabelAsociado
        Me.PedidoBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.DsPedidosGestion = New CapaDatos_Gestion.DsPedidosGestion
        Me.FaxAssociatedLabel = New CapaUtil.TellaNoLabelAsociado
        Me.TelefonoMovil = New CapaUtil.TellaNoLabelAsociado
        Me.Telefono2 = New CapaUtil.TellaNoLabelAsociado
        Me.Telefono1 = New CapaUtil.TellaNoLabelAsociado
        Me.Estado_Pedido = New CapaUtil.TellaNoEditorOption
        Me.AssociatedLabelOne = New CapaUtil.TellaNoLabelAsociado
        Me.PendingServiceLabel = New System.Windows.Forms.Label
        Me.Provincia_Cliente = New CapaUtil.TellaNoLabelAsociado
        Me.Poblacion_Cliente = New CapaUtil.TellaNoLabelAsociado
        Me.CP_Cliente = New CapaUtil.TellaNoLabelAsociado
        Me.Direccion2_Cliente = New CapaUtil.TellaNoLabelAsociado
        Me.Direccion1_Cliente = New CapaUtil.TellaNoLabelAsociado
        Me.Nombre_Cliente = New CapaUtil.TellaNoLabelAsociado
        Me.Codigo_Cliente = New CapaUtil.TellaNoEditorNumerico
        Me.Referencia = New CapaUtil.TellaNoEditorTexto
        Me.Num_Pedido = New CapaUtil.TellaNoEditorNumerico
        Me.Fecha_Pedido = New CapaUtil.TellaNoEditorFecha
        Me.Serie = New CapaUtil.TellaNoLabelFormat
        Me.ReferenciaLabel = New System.Windows.Forms.Label
        Me.BuscarSerie = New CapaUtil.TellaNoBotonClick
        Me.DelegacionMtoButton = New CapaUtil.TellaNoBotonMto
        Me.AgenciaSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.RepresentanteLabel3 = New CapaUtil.TellaNoLabelAsociado
        Me.RepresentanteSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.AgenciaMtoButton = New CapaUtil.TellaNoBotonMto
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.CodigoBuscarLabel = New CapaUtil.TellaNoLabelAsociado
        Me.BuscarRepresentante = New CapaUtil.TellaNoBotonBuscador
        Me.RepresentanteMtoButton = New CapaUtil.TellaNoBotonMto
        Me.CustomerCodeValueLabel = New System.Windows.Forms.Label
        Me.Codigo_ClienteLabel = New System.Windows.Forms.Label
        Me.RepresentanteLabel = New System.Windows.Forms.Label
        Me.Fecha_AlbaranLabel = New System.Windows.Forms.Label
        Me.Num_AlbaranLabel = New System.Windows.Forms.Label
        Me.DeliveryNoteDateValueLabel = New System.Windows.Forms.Label
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Fax_Delegacion = New CapaUtil.TellaNoLabelAsociado
        Me.TelefonoMovil_Delegacion = New CapaUtil.TellaNoLabelAsociado
        Me.Telefono2_Delegacion = New CapaUtil.TellaNoLabelAsociado
        Me.Telefono1_Delegacion = New CapaUtil.TellaNoLabelAsociado
        Me.EMail_Delegacion = New CapaUtil.TellaNoLabelAsociado
        Me.Provincia_Delegacion = New CapaUtil.TellaNoLabelAsociado
        Me.Poblacion_Delegacion = New CapaUtil.TellaNoLabelAsociado
        Me.CP_Delegacion = New CapaUtil.TellaNoLabelAsociado
        Me.Direccion2_Delegacion = New CapaUtil.TellaNoLabelAsociado
        Me.Direccion1_Delegacion = New CapaUtil.TellaNoLabelAsociado
        Me.Nombre_Delegacion = New CapaUtil.TellaNoLabelAsociado
        Me.Delegacion = New CapaUtil.TellaNoEditorNumerico
        Me.Forma_Envio = New CapaUtil.TellaNoEditorTexto
        Me.Num_Bultos = New CapaUtil.TellaNoEditorNumerico
        Me.Num_BultosLabel = New System.Windows.Forms.Label
        Me.Forma_EnvioLabel = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.BuscarDelegacion = New CapaUtil.TellaNoBotonClick
        Me.SerieSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.MtoAgencia = New CapaUtil.TellaNoBotonMto
        Me.DelegacionLabel = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.DelegacionLabel3 = New CapaUtil.TellaNoLabelAsociado
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.CarrierValueLabel = New System.Windows.Forms.Label
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Notas_Pedido5 = New CapaUtil.TellaNoEditorTexto
        Me.Notas_Pedido1 = New CapaUtil.TellaNoEditorTexto
        Me.Notas_Pedido4 = New CapaUtil.TellaNoEditorTexto
        Me.Notas_Albaran1Label = New System.Windows.Forms.Label
        Me.Notas_Pedido3 = New CapaUtil.TellaNoEditorTexto
        Me.Notas_Pedido2 = New CapaUtil.TellaNoEditorTexto
        Me.ThirdTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Total_Beneficio_UPC = New CapaUtil.TellaNoLabelFormat
        Me.Total_Beneficio_PMC = New CapaUtil.TellaNoLabelFormat
        Me.TotalProfitPmcLabelBase = New System.Windows.Forms.Label
        Me.Total_Beneficio_PMCLabel = New System.Windows.Forms.Label
        Me.Total_Beneficio_UPCLabel = New System.Windows.Forms.Label
        Me.Importe_Pendiente_ServirLabel = New System.Windows.Forms.Label
        Me.Importe_Pendiente_Servir = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel12 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel27 = New CapaUtil.TellaNoLabelFormat
        Me.LabelFormatOne = New CapaUtil.TellaNoLabelFormat
        Me.LabelFormatTwo = New CapaUtil.TellaNoLabelFormat
        Me.LabelFormatThree = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel22 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel17 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel8 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel23 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel13 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel18 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel24 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel1 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel14 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel25 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel19 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel9 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel26 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel15 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel20 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel2 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel16 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel21 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel10 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel3 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel11 = New CapaUtil.TellaNoLabelFormat
        Me.Total_Punto_VerdeLabel = New System.Windows.Forms.Label
        Me.PedidoFormatLabel7 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel4 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel5 = New CapaUtil.TellaNoLabelFormat
        Me.PedidoFormatLabel6 = New CapaUtil.TellaNoLabelFormat
        Me.RepresentativeValueLabel = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.DeliveryNoteNumberValueLabel = New System.Windows.Forms.Label
        Me.DelegationValueLabel = New System.Windows.Forms.Label
        Me.NotesValueLabel = New System.Windows.Forms.Label
        Me.ShippingMethodValueLabel = New System.Windows.Forms.Label
        Me.ReferenceValueLabel = New System.Windows.Forms.Label
        Me.PackageCountValueLabel = New System.Windows.Forms.Label
        Me.PendingServiceValueLabel = New System.Windows.Forms.Label
        Me.ThirdTabPageControl = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SerieLabel = New System.Windows.Forms.Label
        Me.NotesLabelTwo = New System.Windows.Forms.Label
        Me.MainTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Total_Pedido = New CapaUtil.TellaNoLabelFormat
        Me.Total_Rec = New CapaUtil.TellaNoLabelFormat
        Me.Total_Ivas = New CapaUtil.TellaNoLabelFormat
        Me.Total_Bases = New CapaUtil.TellaNoLabelFormat
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GridPedidosVenta_Lineas = New CapaUtil.TellaNoGrid
        Me.DeliveryNoteBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.SecondaryTab = New CapaUtil.TellaNoPestanya
        Me.SecondaryTabSharedPage = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.Label5 = New System.Windows.Forms.Label
        Me.ToolStripMenu = New CapaUtil.TellaNoToolStrip
        Me.PrintDropDownButton = New System.Windows.Forms.ToolStripDropDownButton
        Me.PrintMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SendMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PreviousRecordButton = New System.Windows.Forms.ToolStripButton
        Me.SearchButton = New System.Windows.Forms.ToolStripButton
        Me.FirstRecordButton = New System.Windows.Forms.ToolStripButton
        Me.NextRecordButton = New System.Windows.Forms.ToolStripButton
        Me.LastRecordButton = New System.Windows.Forms.ToolStripButton
        Me.SaveButton = New System.Windows.Forms.ToolStripButton
        Me.PrintButton = New System.Windows.Forms.ToolStripButton
        Me.CloseButton = New System.Windows.Forms.ToolStripButton
        Me.RefreshButton = New System.Windows.Forms.ToolStripButton
        Me.ExportButton = New System.Windows.Forms.ToolStripButton
        Me.MainTab = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.PrintDialogControl = New System.Windows.Forms.PrintDialog
        Me.Representante = New CapaUtil.TellaNoEditorNumerico
        Me.Tarifa_Venta = New CapaUtil.TellaNoEditorNumerico
        Me.Forma_Pago = New CapaUtil.TellaNoEditorNumerico
        Me.Agencia_Transporte = New CapaUtil.TellaNoEditorNumerico
        Me.BuscarTarifa = New CapaUtil.TellaNoBotonBuscador
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        ' PedidoBindingSource is not initialised in two steps: Mono builds a source's list only outside
        ' BeginInit/EndInit, and DeliveryNoteBindingSource needs its relation at once.
        CType(Me.DsPedidosGestion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Estado_Pedido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Referencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Pedido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_Pedido, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me.Delegacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Forma_Envio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Bultos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl6.SuspendLayout()
        CType(Me.Notas_Pedido5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Notas_Pedido1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Notas_Pedido4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Notas_Pedido3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Notas_Pedido2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ThirdTabPage.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.ThirdTabPageControl.SuspendLayout()
        Me.MainTabPage.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.GridPedidosVenta_Lineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliveryNoteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecondaryTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SecondaryTab.SuspendLayout()
        Me.ToolStripMenu.SuspendLayout()
        CType(Me.MainTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTab.SuspendLayout()
        CType(Me.Representante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tarifa_Venta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Forma_Pago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Agencia_Transporte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Label5)
        Me.PanelPpal.Controls.Add(Me.MainTab)
        Me.PanelPpal.Controls.Add(Me.ToolStripMenu)
        Me.PanelPpal.Size = New System.Drawing.Size(984, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.ToolStripMenu, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTab, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label5, 0)
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.BuscarTarifa)
        Me.UltraTabPageControl3.Controls.Add(Me.Forma_Pago)
        Me.UltraTabPageControl3.Controls.Add(Me.Tarifa_Venta)
        Me.UltraTabPageControl3.Controls.Add(Me.Representante)
        Me.UltraTabPageControl3.Controls.Add(Me.E_Mail)
        Me.UltraTabPageControl3.Controls.Add(Me.FaxAssociatedLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.TelefonoMovil)
        Me.UltraTabPageControl3.Controls.Add(Me.Telefono2)
        Me.UltraTabPageControl3.Controls.Add(Me.Telefono1)
        Me.UltraTabPageControl3.Controls.Add(Me.Estado_Pedido)
        Me.UltraTabPageControl3.Controls.Add(Me.AssociatedLabelOne)
        Me.UltraTabPageControl3.Controls.Add(Me.PendingServiceLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Provincia_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.Poblacion_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.CP_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.Direccion2_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.Direccion1_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.Nombre_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.Codigo_Cliente)
        Me.UltraTabPageControl3.Controls.Add(Me.Referencia)
        Me.UltraTabPageControl3.Controls.Add(Me.Num_Pedido)
        Me.UltraTabPageControl3.Controls.Add(Me.Fecha_Pedido)
        Me.UltraTabPageControl3.Controls.Add(Me.Serie)
        Me.UltraTabPageControl3.Controls.Add(Me.ReferenciaLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.BuscarSerie)
        Me.UltraTabPageControl3.Controls.Add(Me.DelegacionMtoButton)
        Me.UltraTabPageControl3.Controls.Add(Me.AgenciaSearchButton)
        Me.UltraTabPageControl3.Controls.Add(Me.RepresentanteLabel3)
        Me.UltraTabPageControl3.Controls.Add(Me.RepresentanteSearchButton)
        Me.UltraTabPageControl3.Controls.Add(Me.AgenciaMtoButton)
        Me.UltraTabPageControl3.Controls.Add(Me.CodigoBuscar)
        Me.UltraTabPageControl3.Controls.Add(Me.CodigoBuscarLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.BuscarRepresentante)
        Me.UltraTabPageControl3.Controls.Add(Me.RepresentanteMtoButton)
        Me.UltraTabPageControl3.Controls.Add(Me.CustomerCodeValueLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Codigo_ClienteLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.RepresentanteLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Fecha_AlbaranLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Num_AlbaranLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.DeliveryNoteDateValueLabel)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(966, 239)
        '
        'E_Mail
        '
        Me.E_Mail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.E_Mail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E_Mail.Cfg01_ControlEnlace = Nothing
        Me.E_Mail.cfg02_TablaLectura = Nothing
        Me.E_Mail.cfg03_ColumnaLectura = Nothing
        Me.E_Mail.cfg04_ColumnaMostrar = Nothing
        Me.E_Mail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PedidoBindingSource, "E_Mail", True))
        Me.E_Mail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.E_Mail.Location = New System.Drawing.Point(556, 190)
        Me.E_Mail.Name = "E_Mail"
        Me.E_Mail.Size = New System.Drawing.Size(385, 20)
        Me.E_Mail.TabIndex = 446
        Me.E_Mail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.E_Mail.UseMnemonic = False
        '
        'PedidoBindingSource
        '
        Me.PedidoBindingSource.DataMember = "PedidosVenta_Cabecera"
        Me.PedidoBindingSource.DataSource = Me.DsPedidosGestion
        '
        'DsPedidosGestion
        '
        Me.DsPedidosGestion.DataSetName = "DsPedidosGestion"
        Me.DsPedidosGestion.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FaxAssociatedLabel
        '
        Me.FaxAssociatedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FaxAssociatedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FaxAssociatedLabel.Cfg01_ControlEnlace = Nothing
        Me.FaxAssociatedLabel.cfg02_TablaLectura = Nothing
        Me.FaxAssociatedLabel.cfg03_ColumnaLectura = Nothing
        Me.FaxAssociatedLabel.cfg04_ColumnaMostrar = Nothing
        Me.FaxAssociatedLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PedidoBindingSource, "Fax", True))
        Me.FaxAssociatedLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FaxAssociatedLabel.Location = New System.Drawing.Point(816, 165)
        Me.FaxAssociatedLabel.Name = "Fax"
        Me.FaxAssociatedLabel.Size = New System.Drawing.Size(125, 20)
        Me.FaxAssociatedLabel.TabIndex = 445
        Me.FaxAssociatedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FaxAssociatedLabel.UseMnemonic = False
        '
        'TelefonoMovil
        '
        Me.TelefonoMovil.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TelefonoMovil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TelefonoMovil.Cfg01_ControlEnlace = Nothing
        Me.TelefonoMovil.cfg02_TablaLectura = Nothing
        Me.TelefonoMovil.cfg03_ColumnaLectura = Nothing
        Me.TelefonoMovil.cfg04_ColumnaMostrar = Nothing
        Me.TelefonoMovil.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PedidoBindingSource, "TelefonoMovil", True))
        Me.TelefonoMovil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TelefonoMovil.Location = New System.Drawing.Point(687, 165)
        Me.TelefonoMovil.Name = "TelefonoMovil"
        Me.TelefonoMovil.Size = New System.Drawing.Size(125, 20)
        Me.TelefonoMovil.TabIndex = 444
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
        Me.Telefono2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PedidoBindingSource, "Telefono2", True))
        Me.Telefono2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Telefono2.Location = New System.Drawing.Point(556, 165)
        Me.Telefono2.Name = "Telefono2"
        Me.Telefono2.Size = New System.Drawing.Size(125, 20)
        Me.Telefono2.TabIndex = 443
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
        Me.Telefono1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PedidoBindingSource, "Telefono1", True))
        Me.Telefono1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Telefono1.Location = New System.Drawing.Point(816, 140)
        Me.Telefono1.Name = "Telefono1"
        Me.Telefono1.Size = New System.Drawing.Size(125, 20)
        Me.Telefono1.TabIndex = 442
        Me.Telefono1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Telefono1.UseMnemonic = False
        '
        'Estado_Pedido
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Estado_Pedido.Appearance = Appearance9
        Me.Estado_Pedido.BackColor = System.Drawing.Color.Transparent
        Me.Estado_Pedido.BloquearEdicion = False
        Me.Estado_Pedido.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Estado_Pedido.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Estado_Pedido", True))
        Me.Estado_Pedido.ItemAppearance = Appearance10
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Pendiente de Servir"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Servido Parcialmente"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Servido"
        Me.Estado_Pedido.Items.Add(ValueListItem1)
        Me.Estado_Pedido.Items.Add(ValueListItem2)
        Me.Estado_Pedido.Items.Add(ValueListItem3)
        Me.Estado_Pedido.ItemSpacingVertical = 2
        Me.Estado_Pedido.Location = New System.Drawing.Point(323, 44)
        Me.Estado_Pedido.Name = "Estado_Pedido"
        Me.Estado_Pedido.Size = New System.Drawing.Size(166, 52)
        Me.Estado_Pedido.TabIndex = 441
        Me.Estado_Pedido.TextIndentation = 2
        '
        'AssociatedLabelOne
        '
        Me.AssociatedLabelOne.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AssociatedLabelOne.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AssociatedLabelOne.Cfg01_ControlEnlace = Nothing
        Me.AssociatedLabelOne.cfg02_TablaLectura = Nothing
        Me.AssociatedLabelOne.cfg03_ColumnaLectura = Nothing
        Me.AssociatedLabelOne.cfg04_ColumnaMostrar = Nothing
        Me.AssociatedLabelOne.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AssociatedLabelOne.Location = New System.Drawing.Point(234, 132)
        Me.AssociatedLabelOne.Name = "LblTarifa"
        Me.AssociatedLabelOne.Size = New System.Drawing.Size(207, 20)
        Me.AssociatedLabelOne.TabIndex = 439
        Me.AssociatedLabelOne.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AssociatedLabelOne.UseMnemonic = False
        '
        'PendingServiceLabel
        '
        Me.PendingServiceLabel.AutoSize = True
        Me.PendingServiceLabel.Location = New System.Drawing.Point(9, 135)
        Me.PendingServiceLabel.Name = "Tarifa_VentaLabel"
        Me.PendingServiceLabel.Size = New System.Drawing.Size(91, 15)
        Me.PendingServiceLabel.TabIndex = 437
        Me.PendingServiceLabel.Text = "Tarifa de Venta"
        '
        'Provincia_Cliente
        '
        Me.Provincia_Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Provincia_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Provincia_Cliente.Cfg01_ControlEnlace = Nothing
        Me.Provincia_Cliente.cfg02_TablaLectura = Nothing
        Me.Provincia_Cliente.cfg03_ColumnaLectura = Nothing
        Me.Provincia_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.Provincia_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PedidoBindingSource, "Provincia_Cliente", True))
        Me.Provincia_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Provincia_Cliente.Location = New System.Drawing.Point(556, 140)
        Me.Provincia_Cliente.Name = "Provincia_Cliente"
        Me.Provincia_Cliente.Size = New System.Drawing.Size(256, 20)
        Me.Provincia_Cliente.TabIndex = 436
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
        Me.Poblacion_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PedidoBindingSource, "Poblacion_Cliente", True))
        Me.Poblacion_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Poblacion_Cliente.Location = New System.Drawing.Point(670, 116)
        Me.Poblacion_Cliente.Name = "Poblacion_Cliente"
        Me.Poblacion_Cliente.Size = New System.Drawing.Size(271, 20)
        Me.Poblacion_Cliente.TabIndex = 435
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
        Me.CP_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PedidoBindingSource, "CP_Cliente", True))
        Me.CP_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CP_Cliente.Location = New System.Drawing.Point(556, 116)
        Me.CP_Cliente.Name = "CP_Cliente"
        Me.CP_Cliente.Size = New System.Drawing.Size(108, 20)
        Me.CP_Cliente.TabIndex = 434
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
        Me.Direccion2_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PedidoBindingSource, "Direccion2_Cliente", True))
        Me.Direccion2_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Direccion2_Cliente.Location = New System.Drawing.Point(556, 91)
        Me.Direccion2_Cliente.Name = "Direccion2_Cliente"
        Me.Direccion2_Cliente.Size = New System.Drawing.Size(385, 20)
        Me.Direccion2_Cliente.TabIndex = 433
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
        Me.Direccion1_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PedidoBindingSource, "Direccion1_Cliente", True))
        Me.Direccion1_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Direccion1_Cliente.Location = New System.Drawing.Point(556, 66)
        Me.Direccion1_Cliente.Name = "Direccion1_Cliente"
        Me.Direccion1_Cliente.Size = New System.Drawing.Size(385, 20)
        Me.Direccion1_Cliente.TabIndex = 432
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
        Me.Nombre_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PedidoBindingSource, "Nombre_Cliente", True))
        Me.Nombre_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nombre_Cliente.Location = New System.Drawing.Point(556, 41)
        Me.Nombre_Cliente.Name = "Nombre_Cliente"
        Me.Nombre_Cliente.Size = New System.Drawing.Size(385, 20)
        Me.Nombre_Cliente.TabIndex = 34
        Me.Nombre_Cliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nombre_Cliente.UseMnemonic = False
        '
        'Codigo_Cliente
        '
        Me.Codigo_Cliente.AutoSize = False
        Me.Codigo_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Codigo_Cliente", True))
        Me.Codigo_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Codigo_Cliente.Location = New System.Drawing.Point(556, 14)
        Me.Codigo_Cliente.Name = "Codigo_Cliente"
        Me.Codigo_Cliente.Size = New System.Drawing.Size(67, 21)
        Me.Codigo_Cliente.TabIndex = 34
        Me.Codigo_Cliente.Value = Nothing
        '
        'Referencia
        '
        Me.Referencia.AutoSize = False
        Me.Referencia.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Referencia", True))
        Me.Referencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Referencia.Location = New System.Drawing.Point(122, 189)
        Me.Referencia.Name = "Referencia"
        Me.Referencia.Size = New System.Drawing.Size(319, 21)
        Me.Referencia.TabIndex = 34
        '
        'Num_Pedido
        '
        Me.Num_Pedido.AutoSize = False
        Me.Num_Pedido.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Num_Pedido", True))
        Me.Num_Pedido.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Num_Pedido.Location = New System.Drawing.Point(323, 14)
        Me.Num_Pedido.Name = "Num_Pedido"
        Me.Num_Pedido.Size = New System.Drawing.Size(65, 21)
        Me.Num_Pedido.TabIndex = 34
        Me.Num_Pedido.Value = Nothing
        '
        'Fecha_Pedido
        '
        Appearance65.BackColor = System.Drawing.Color.White
        Appearance65.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_Pedido.Appearance = Appearance65
        Me.Fecha_Pedido.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Fecha_Pedido", True))
        Me.Fecha_Pedido.DataFilter = ZFiltroGridFecha1
        Me.Fecha_Pedido.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Fecha_Pedido.Location = New System.Drawing.Point(122, 41)
        Me.Fecha_Pedido.Name = "Fecha_Pedido"
        Me.Fecha_Pedido.Size = New System.Drawing.Size(104, 21)
        Me.Fecha_Pedido.TabIndex = 34
        '
        'Serie
        '
        Me.Serie.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Serie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Serie.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Serie", True))
        Me.Serie.Location = New System.Drawing.Point(122, 14)
        Me.Serie.Name = "Serie"
        Me.Serie.Size = New System.Drawing.Size(65, 21)
        Me.Serie.TabIndex = 34
        Me.Serie.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Serie.Value = Nothing
        Me.Serie.VerFechaLimite = New Date(CType(0, Long))
        '
        'ReferenciaLabel
        '
        Me.ReferenciaLabel.AutoSize = True
        Me.ReferenciaLabel.Location = New System.Drawing.Point(9, 192)
        Me.ReferenciaLabel.Name = "ReferenciaLabel"
        Me.ReferenciaLabel.Size = New System.Drawing.Size(69, 15)
        Me.ReferenciaLabel.TabIndex = 435
        Me.ReferenciaLabel.Text = "Referencia"
        '
        'BuscarSerie
        '
        Me.BuscarSerie.BackColor = System.Drawing.Color.Transparent
        Me.BuscarSerie.CausesValidation = False
        Me.BuscarSerie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarSerie.Location = New System.Drawing.Point(193, 14)
        Me.BuscarSerie.Name = "BuscarSerie"
        Me.BuscarSerie.Size = New System.Drawing.Size(35, 21)
        Me.BuscarSerie.TabIndex = 429
        Me.BuscarSerie.TabStop = False
        Me.BuscarSerie.Text = "..."
        Me.BuscarSerie.UseVisualStyleBackColor = True
        '
        'DelegacionMtoButton
        '
        Me.DelegacionMtoButton.CausesValidation = False
        Me.DelegacionMtoButton.Cfg01_ControlEnlace = Nothing
        Me.DelegacionMtoButton.Cfg02_FormMto = Nothing
        Me.DelegacionMtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelegacionMtoButton.Location = New System.Drawing.Point(670, 14)
        Me.DelegacionMtoButton.Name = "MtoCliente"
        Me.DelegacionMtoButton.Size = New System.Drawing.Size(35, 21)
        Me.DelegacionMtoButton.TabIndex = 427
        Me.DelegacionMtoButton.TabStop = False
        Me.DelegacionMtoButton.Text = ">>"
        Me.DelegacionMtoButton.UseVisualStyleBackColor = True
        '
        'AgenciaSearchButton
        '
        Me.AgenciaSearchButton.CausesValidation = False
        Me.AgenciaSearchButton.Cfg01_ControlEnlace = Nothing
        Me.AgenciaSearchButton.Cfg02_TablaSQL = Nothing
        Me.AgenciaSearchButton.Cfg03_ColumnasSQL = "*"
        Me.AgenciaSearchButton.Cfg04_WhereSQL = ""
        Me.AgenciaSearchButton.Cfg05_OrderBySQL = ""
        Me.AgenciaSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.AgenciaSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgenciaSearchButton.Location = New System.Drawing.Point(629, 14)
        Me.AgenciaSearchButton.Name = "BuscarCliente"
        Me.AgenciaSearchButton.Size = New System.Drawing.Size(35, 21)
        Me.AgenciaSearchButton.TabIndex = 418
        Me.AgenciaSearchButton.TabStop = False
        Me.AgenciaSearchButton.Text = "..."
        Me.AgenciaSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AgenciaSearchButton.UseVisualStyleBackColor = True
        '
        'RepresentanteLabel3
        '
        Me.RepresentanteLabel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RepresentanteLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RepresentanteLabel3.Cfg01_ControlEnlace = Nothing
        Me.RepresentanteLabel3.cfg02_TablaLectura = Nothing
        Me.RepresentanteLabel3.cfg03_ColumnaLectura = Nothing
        Me.RepresentanteLabel3.cfg04_ColumnaMostrar = Nothing
        Me.RepresentanteLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RepresentanteLabel3.Location = New System.Drawing.Point(273, 161)
        Me.RepresentanteLabel3.Name = "LblFP"
        Me.RepresentanteLabel3.Size = New System.Drawing.Size(168, 20)
        Me.RepresentanteLabel3.TabIndex = 417
        Me.RepresentanteLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RepresentanteLabel3.UseMnemonic = False
        '
        'RepresentanteSearchButton
        '
        Me.RepresentanteSearchButton.CausesValidation = False
        Me.RepresentanteSearchButton.Cfg01_ControlEnlace = Nothing
        Me.RepresentanteSearchButton.Cfg02_TablaSQL = Nothing
        Me.RepresentanteSearchButton.Cfg03_ColumnasSQL = "*"
        Me.RepresentanteSearchButton.Cfg04_WhereSQL = ""
        Me.RepresentanteSearchButton.Cfg05_OrderBySQL = ""
        Me.RepresentanteSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.RepresentanteSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepresentanteSearchButton.Location = New System.Drawing.Point(193, 161)
        Me.RepresentanteSearchButton.Name = "BuscarFP"
        Me.RepresentanteSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.RepresentanteSearchButton.TabIndex = 416
        Me.RepresentanteSearchButton.TabStop = False
        Me.RepresentanteSearchButton.Text = "..."
        Me.RepresentanteSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RepresentanteSearchButton.UseVisualStyleBackColor = True
        '
        'AgenciaMtoButton
        '
        Me.AgenciaMtoButton.CausesValidation = False
        Me.AgenciaMtoButton.Cfg01_ControlEnlace = Nothing
        Me.AgenciaMtoButton.Cfg02_FormMto = Nothing
        Me.AgenciaMtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgenciaMtoButton.Location = New System.Drawing.Point(234, 161)
        Me.AgenciaMtoButton.Name = "MtoFP"
        Me.AgenciaMtoButton.Size = New System.Drawing.Size(35, 20)
        Me.AgenciaMtoButton.TabIndex = 415
        Me.AgenciaMtoButton.TabStop = False
        Me.AgenciaMtoButton.Text = ">>"
        Me.AgenciaMtoButton.UseVisualStyleBackColor = True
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(394, 14)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 21)
        Me.CodigoBuscar.TabIndex = 411
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'CodigoBuscarLabel
        '
        Me.CodigoBuscarLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CodigoBuscarLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodigoBuscarLabel.Cfg01_ControlEnlace = Nothing
        Me.CodigoBuscarLabel.cfg02_TablaLectura = Nothing
        Me.CodigoBuscarLabel.cfg03_ColumnaLectura = Nothing
        Me.CodigoBuscarLabel.cfg04_ColumnaMostrar = Nothing
        Me.CodigoBuscarLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CodigoBuscarLabel.Location = New System.Drawing.Point(122, 106)
        Me.CodigoBuscarLabel.Name = "LblRepresentante"
        Me.CodigoBuscarLabel.Size = New System.Drawing.Size(319, 20)
        Me.CodigoBuscarLabel.TabIndex = 410
        Me.CodigoBuscarLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CodigoBuscarLabel.UseMnemonic = False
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
        Me.BuscarRepresentante.Location = New System.Drawing.Point(193, 80)
        Me.BuscarRepresentante.Name = "BuscarRepresentante"
        Me.BuscarRepresentante.Size = New System.Drawing.Size(35, 20)
        Me.BuscarRepresentante.TabIndex = 409
        Me.BuscarRepresentante.TabStop = False
        Me.BuscarRepresentante.Text = "..."
        Me.BuscarRepresentante.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarRepresentante.UseVisualStyleBackColor = True
        '
        'RepresentanteMtoButton
        '
        Me.RepresentanteMtoButton.CausesValidation = False
        Me.RepresentanteMtoButton.Cfg01_ControlEnlace = Nothing
        Me.RepresentanteMtoButton.Cfg02_FormMto = Nothing
        Me.RepresentanteMtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepresentanteMtoButton.Location = New System.Drawing.Point(234, 80)
        Me.RepresentanteMtoButton.Name = "MtoRepresentantes"
        Me.RepresentanteMtoButton.Size = New System.Drawing.Size(35, 20)
        Me.RepresentanteMtoButton.TabIndex = 408
        Me.RepresentanteMtoButton.TabStop = False
        Me.RepresentanteMtoButton.Text = ">>"
        Me.RepresentanteMtoButton.UseVisualStyleBackColor = True
        '
        'CustomerCodeValueLabel
        '
        Me.CustomerCodeValueLabel.AutoSize = True
        Me.CustomerCodeValueLabel.Location = New System.Drawing.Point(9, 163)
        Me.CustomerCodeValueLabel.Name = "Forma_PagoLabel"
        Me.CustomerCodeValueLabel.Size = New System.Drawing.Size(92, 15)
        Me.CustomerCodeValueLabel.TabIndex = 14
        Me.CustomerCodeValueLabel.Text = "Forma de Pago"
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
        Me.RepresentanteLabel.Location = New System.Drawing.Point(9, 83)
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
        Me.Fecha_AlbaranLabel.Size = New System.Drawing.Size(83, 15)
        Me.Fecha_AlbaranLabel.TabIndex = 4
        Me.Fecha_AlbaranLabel.Text = "Fecha Pedido"
        '
        'Num_AlbaranLabel
        '
        Me.Num_AlbaranLabel.AutoSize = True
        Me.Num_AlbaranLabel.Location = New System.Drawing.Point(236, 17)
        Me.Num_AlbaranLabel.Name = "Num_AlbaranLabel"
        Me.Num_AlbaranLabel.Size = New System.Drawing.Size(46, 15)
        Me.Num_AlbaranLabel.TabIndex = 2
        Me.Num_AlbaranLabel.Text = "Pedido"
        '
        'DeliveryNoteDateValueLabel
        '
        Me.DeliveryNoteDateValueLabel.AutoSize = True
        Me.DeliveryNoteDateValueLabel.Location = New System.Drawing.Point(9, 17)
        Me.DeliveryNoteDateValueLabel.Name = "SerieLabel"
        Me.DeliveryNoteDateValueLabel.Size = New System.Drawing.Size(37, 15)
        Me.DeliveryNoteDateValueLabel.TabIndex = 0
        Me.DeliveryNoteDateValueLabel.Text = "Serie"
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.Agencia_Transporte)
        Me.UltraTabPageControl4.Controls.Add(Me.Fax_Delegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.TelefonoMovil_Delegacion)
        Me.UltraTabPageControl4.Controls.Add(Me.Telefono2_Delegacion)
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
        Me.UltraTabPageControl4.Controls.Add(Me.SerieSearchButton)
        Me.UltraTabPageControl4.Controls.Add(Me.MtoAgencia)
        Me.UltraTabPageControl4.Controls.Add(Me.DelegacionLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.Label14)
        Me.UltraTabPageControl4.Controls.Add(Me.DelegacionLabel3)
        Me.UltraTabPageControl4.Controls.Add(Me.Label13)
        Me.UltraTabPageControl4.Controls.Add(Me.Label12)
        Me.UltraTabPageControl4.Controls.Add(Me.Label11)
        Me.UltraTabPageControl4.Controls.Add(Me.CarrierValueLabel)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(966, 239)
        '
        'Fax_Delegacion
        '
        Me.Fax_Delegacion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Fax_Delegacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fax_Delegacion.Cfg01_ControlEnlace = Nothing
        Me.Fax_Delegacion.cfg02_TablaLectura = Nothing
        Me.Fax_Delegacion.cfg03_ColumnaLectura = Nothing
        Me.Fax_Delegacion.cfg04_ColumnaMostrar = Nothing
        Me.Fax_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PedidoBindingSource, "Fax_Delegacion", True))
        Me.Fax_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Fax_Delegacion.Location = New System.Drawing.Point(794, 162)
        Me.Fax_Delegacion.Name = "Fax_Delegacion"
        Me.Fax_Delegacion.Size = New System.Drawing.Size(125, 20)
        Me.Fax_Delegacion.TabIndex = 457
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
        Me.TelefonoMovil_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PedidoBindingSource, "TelefonoMovil_Delegacion", True))
        Me.TelefonoMovil_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TelefonoMovil_Delegacion.Location = New System.Drawing.Point(663, 162)
        Me.TelefonoMovil_Delegacion.Name = "TelefonoMovil_Delegacion"
        Me.TelefonoMovil_Delegacion.Size = New System.Drawing.Size(125, 20)
        Me.TelefonoMovil_Delegacion.TabIndex = 456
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
        Me.Telefono2_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PedidoBindingSource, "Telefono2_Delegacion", True))
        Me.Telefono2_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Telefono2_Delegacion.Location = New System.Drawing.Point(532, 162)
        Me.Telefono2_Delegacion.Name = "Telefono2_Delegacion"
        Me.Telefono2_Delegacion.Size = New System.Drawing.Size(125, 20)
        Me.Telefono2_Delegacion.TabIndex = 455
        Me.Telefono2_Delegacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Telefono2_Delegacion.UseMnemonic = False
        '
        'Telefono1_Delegacion
        '
        Me.Telefono1_Delegacion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Telefono1_Delegacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Telefono1_Delegacion.Cfg01_ControlEnlace = Nothing
        Me.Telefono1_Delegacion.cfg02_TablaLectura = Nothing
        Me.Telefono1_Delegacion.cfg03_ColumnaLectura = Nothing
        Me.Telefono1_Delegacion.cfg04_ColumnaMostrar = Nothing
        Me.Telefono1_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PedidoBindingSource, "Telefono1_Delegacion", True))
        Me.Telefono1_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Telefono1_Delegacion.Location = New System.Drawing.Point(794, 137)
        Me.Telefono1_Delegacion.Name = "Telefono1_Delegacion"
        Me.Telefono1_Delegacion.Size = New System.Drawing.Size(125, 20)
        Me.Telefono1_Delegacion.TabIndex = 454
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
        Me.EMail_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PedidoBindingSource, "EMail_Delegacion", True))
        Me.EMail_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.EMail_Delegacion.Location = New System.Drawing.Point(532, 188)
        Me.EMail_Delegacion.Name = "EMail_Delegacion"
        Me.EMail_Delegacion.Size = New System.Drawing.Size(387, 20)
        Me.EMail_Delegacion.TabIndex = 453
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
        Me.Provincia_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PedidoBindingSource, "Provincia_Delegacion", True))
        Me.Provincia_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Provincia_Delegacion.Location = New System.Drawing.Point(532, 137)
        Me.Provincia_Delegacion.Name = "Provincia_Delegacion"
        Me.Provincia_Delegacion.Size = New System.Drawing.Size(256, 20)
        Me.Provincia_Delegacion.TabIndex = 452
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
        Me.Poblacion_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PedidoBindingSource, "Poblacion_Delegacion", True))
        Me.Poblacion_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Poblacion_Delegacion.Location = New System.Drawing.Point(646, 112)
        Me.Poblacion_Delegacion.Name = "Poblacion_Delegacion"
        Me.Poblacion_Delegacion.Size = New System.Drawing.Size(273, 20)
        Me.Poblacion_Delegacion.TabIndex = 451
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
        Me.CP_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PedidoBindingSource, "CP_Delegacion", True))
        Me.CP_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CP_Delegacion.Location = New System.Drawing.Point(532, 112)
        Me.CP_Delegacion.Name = "CP_Delegacion"
        Me.CP_Delegacion.Size = New System.Drawing.Size(108, 20)
        Me.CP_Delegacion.TabIndex = 450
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
        Me.Direccion2_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PedidoBindingSource, "Direccion2_Delegacion", True))
        Me.Direccion2_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Direccion2_Delegacion.Location = New System.Drawing.Point(532, 88)
        Me.Direccion2_Delegacion.Name = "Direccion2_Delegacion"
        Me.Direccion2_Delegacion.Size = New System.Drawing.Size(387, 20)
        Me.Direccion2_Delegacion.TabIndex = 449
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
        Me.Direccion1_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PedidoBindingSource, "Direccion1_Delegacion", True))
        Me.Direccion1_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Direccion1_Delegacion.Location = New System.Drawing.Point(532, 64)
        Me.Direccion1_Delegacion.Name = "Direccion1_Delegacion"
        Me.Direccion1_Delegacion.Size = New System.Drawing.Size(387, 20)
        Me.Direccion1_Delegacion.TabIndex = 34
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
        Me.Nombre_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PedidoBindingSource, "Nombre_Delegacion", True))
        Me.Nombre_Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nombre_Delegacion.Location = New System.Drawing.Point(532, 39)
        Me.Nombre_Delegacion.Name = "Nombre_Delegacion"
        Me.Nombre_Delegacion.Size = New System.Drawing.Size(387, 20)
        Me.Nombre_Delegacion.TabIndex = 34
        Me.Nombre_Delegacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nombre_Delegacion.UseMnemonic = False
        '
        'Delegacion
        '
        Me.Delegacion.AutoSize = False
        Me.Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Delegacion", True))
        Me.Delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Delegacion.Location = New System.Drawing.Point(532, 13)
        Me.Delegacion.Name = "Delegacion"
        Me.Delegacion.Size = New System.Drawing.Size(47, 21)
        Me.Delegacion.TabIndex = 34
        Me.Delegacion.Value = Nothing
        '
        'Forma_Envio
        '
        Me.Forma_Envio.AutoSize = False
        Me.Forma_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Forma_Envio", True))
        Me.Forma_Envio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Forma_Envio.Location = New System.Drawing.Point(114, 76)
        Me.Forma_Envio.Name = "Forma_Envio"
        Me.Forma_Envio.Size = New System.Drawing.Size(324, 21)
        Me.Forma_Envio.TabIndex = 34
        '
        'Num_Bultos
        '
        Me.Num_Bultos.AutoSize = False
        Me.Num_Bultos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Num_Bultos", True))
        Me.Num_Bultos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Num_Bultos.Location = New System.Drawing.Point(114, 45)
        Me.Num_Bultos.Name = "Num_Bultos"
        Me.Num_Bultos.Size = New System.Drawing.Size(57, 21)
        Me.Num_Bultos.TabIndex = 34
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
        Me.Label16.Location = New System.Drawing.Point(447, 42)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 15)
        Me.Label16.TabIndex = 446
        Me.Label16.Text = "Nombre"
        '
        'BuscarDelegacion
        '
        Me.BuscarDelegacion.CausesValidation = False
        Me.BuscarDelegacion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarDelegacion.Location = New System.Drawing.Point(585, 14)
        Me.BuscarDelegacion.Name = "BuscarDelegacion"
        Me.BuscarDelegacion.Size = New System.Drawing.Size(35, 20)
        Me.BuscarDelegacion.TabIndex = 444
        Me.BuscarDelegacion.TabStop = False
        Me.BuscarDelegacion.Text = "..."
        Me.BuscarDelegacion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarDelegacion.UseVisualStyleBackColor = True
        '
        'SerieSearchButton
        '
        Me.SerieSearchButton.CausesValidation = False
        Me.SerieSearchButton.Cfg01_ControlEnlace = Nothing
        Me.SerieSearchButton.Cfg02_TablaSQL = Nothing
        Me.SerieSearchButton.Cfg03_ColumnasSQL = "*"
        Me.SerieSearchButton.Cfg04_WhereSQL = ""
        Me.SerieSearchButton.Cfg05_OrderBySQL = ""
        Me.SerieSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.SerieSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerieSearchButton.Location = New System.Drawing.Point(178, 108)
        Me.SerieSearchButton.Name = "BuscarAgencia"
        Me.SerieSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.SerieSearchButton.TabIndex = 442
        Me.SerieSearchButton.TabStop = False
        Me.SerieSearchButton.Text = "..."
        Me.SerieSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SerieSearchButton.UseVisualStyleBackColor = True
        '
        'MtoAgencia
        '
        Me.MtoAgencia.CausesValidation = False
        Me.MtoAgencia.Cfg01_ControlEnlace = Nothing
        Me.MtoAgencia.Cfg02_FormMto = Nothing
        Me.MtoAgencia.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoAgencia.Location = New System.Drawing.Point(219, 108)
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
        Me.DelegacionLabel.Location = New System.Drawing.Point(447, 16)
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
        'DelegacionLabel3
        '
        Me.DelegacionLabel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DelegacionLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DelegacionLabel3.Cfg01_ControlEnlace = Nothing
        Me.DelegacionLabel3.cfg02_TablaLectura = Nothing
        Me.DelegacionLabel3.cfg03_ColumnaLectura = Nothing
        Me.DelegacionLabel3.cfg04_ColumnaMostrar = Nothing
        Me.DelegacionLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DelegacionLabel3.Location = New System.Drawing.Point(260, 108)
        Me.DelegacionLabel3.Name = "LblAgencia"
        Me.DelegacionLabel3.Size = New System.Drawing.Size(178, 20)
        Me.DelegacionLabel3.TabIndex = 437
        Me.DelegacionLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DelegacionLabel3.UseMnemonic = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(447, 189)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 15)
        Me.Label13.TabIndex = 436
        Me.Label13.Text = "E-mail"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(447, 140)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 15)
        Me.Label12.TabIndex = 435
        Me.Label12.Text = "Provincia"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(447, 115)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 15)
        Me.Label11.TabIndex = 434
        Me.Label11.Text = "C. Postal"
        '
        'CarrierValueLabel
        '
        Me.CarrierValueLabel.AutoSize = True
        Me.CarrierValueLabel.Location = New System.Drawing.Point(447, 66)
        Me.CarrierValueLabel.Name = "Label10"
        Me.CarrierValueLabel.Size = New System.Drawing.Size(61, 15)
        Me.CarrierValueLabel.TabIndex = 427
        Me.CarrierValueLabel.Text = "Dirección"
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.Notas_Pedido5)
        Me.UltraTabPageControl6.Controls.Add(Me.Notas_Pedido1)
        Me.UltraTabPageControl6.Controls.Add(Me.Notas_Pedido4)
        Me.UltraTabPageControl6.Controls.Add(Me.Notas_Albaran1Label)
        Me.UltraTabPageControl6.Controls.Add(Me.Notas_Pedido3)
        Me.UltraTabPageControl6.Controls.Add(Me.Notas_Pedido2)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(966, 239)
        '
        'Notas_Pedido5
        '
        Me.Notas_Pedido5.AutoSize = False
        Me.Notas_Pedido5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Notas_Pedido5", True))
        Me.Notas_Pedido5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Notas_Pedido5.Location = New System.Drawing.Point(271, 146)
        Me.Notas_Pedido5.Name = "Notas_Pedido5"
        Me.Notas_Pedido5.Size = New System.Drawing.Size(485, 21)
        Me.Notas_Pedido5.TabIndex = 38
        '
        'Notas_Pedido1
        '
        Me.Notas_Pedido1.AutoSize = False
        Me.Notas_Pedido1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Notas_Pedido1", True))
        Me.Notas_Pedido1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Notas_Pedido1.Location = New System.Drawing.Point(271, 38)
        Me.Notas_Pedido1.Name = "Notas_Pedido1"
        Me.Notas_Pedido1.Size = New System.Drawing.Size(485, 21)
        Me.Notas_Pedido1.TabIndex = 34
        '
        'Notas_Pedido4
        '
        Me.Notas_Pedido4.AutoSize = False
        Me.Notas_Pedido4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Notas_Pedido4", True))
        Me.Notas_Pedido4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Notas_Pedido4.Location = New System.Drawing.Point(271, 119)
        Me.Notas_Pedido4.Name = "Notas_Pedido4"
        Me.Notas_Pedido4.Size = New System.Drawing.Size(485, 21)
        Me.Notas_Pedido4.TabIndex = 37
        '
        'Notas_Albaran1Label
        '
        Me.Notas_Albaran1Label.AutoSize = True
        Me.Notas_Albaran1Label.Location = New System.Drawing.Point(162, 41)
        Me.Notas_Albaran1Label.Name = "Notas_Albaran1Label"
        Me.Notas_Albaran1Label.Size = New System.Drawing.Size(82, 15)
        Me.Notas_Albaran1Label.TabIndex = 0
        Me.Notas_Albaran1Label.Text = "Notas Pedido"
        '
        'Notas_Pedido3
        '
        Me.Notas_Pedido3.AutoSize = False
        Me.Notas_Pedido3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Notas_Pedido3", True))
        Me.Notas_Pedido3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Notas_Pedido3.Location = New System.Drawing.Point(271, 92)
        Me.Notas_Pedido3.Name = "Notas_Pedido3"
        Me.Notas_Pedido3.Size = New System.Drawing.Size(485, 21)
        Me.Notas_Pedido3.TabIndex = 36
        '
        'Notas_Pedido2
        '
        Me.Notas_Pedido2.AutoSize = False
        Me.Notas_Pedido2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Notas_Pedido2", True))
        Me.Notas_Pedido2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Notas_Pedido2.Location = New System.Drawing.Point(271, 65)
        Me.Notas_Pedido2.Name = "Notas_Pedido2"
        Me.Notas_Pedido2.Size = New System.Drawing.Size(485, 21)
        Me.Notas_Pedido2.TabIndex = 35
        '
        'ThirdTabPage
        '
        Me.ThirdTabPage.Controls.Add(Me.GroupBox1)
        Me.ThirdTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.ThirdTabPage.Name = "UltraTabPageControl5"
        Me.ThirdTabPage.Size = New System.Drawing.Size(966, 239)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Importe_Pendiente_ServirLabel)
        Me.GroupBox1.Controls.Add(Me.Importe_Pendiente_Servir)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel12)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel27)
        Me.GroupBox1.Controls.Add(Me.LabelFormatOne)
        Me.GroupBox1.Controls.Add(Me.LabelFormatTwo)
        Me.GroupBox1.Controls.Add(Me.LabelFormatThree)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel22)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel17)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel8)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel23)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel13)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel18)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel24)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel1)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel14)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel25)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel19)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel9)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel26)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel15)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel20)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel2)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel16)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel21)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel10)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel3)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel11)
        Me.GroupBox1.Controls.Add(Me.Total_Punto_VerdeLabel)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel7)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel4)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel5)
        Me.GroupBox1.Controls.Add(Me.PedidoFormatLabel6)
        Me.GroupBox1.Controls.Add(Me.RepresentativeValueLabel)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.DeliveryNoteNumberValueLabel)
        Me.GroupBox1.Controls.Add(Me.DelegationValueLabel)
        Me.GroupBox1.Controls.Add(Me.NotesValueLabel)
        Me.GroupBox1.Controls.Add(Me.ShippingMethodValueLabel)
        Me.GroupBox1.Controls.Add(Me.ReferenceValueLabel)
        Me.GroupBox1.Controls.Add(Me.PackageCountValueLabel)
        Me.GroupBox1.Controls.Add(Me.PendingServiceValueLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(928, 217)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Total_Beneficio_UPC)
        Me.GroupBox2.Controls.Add(Me.Total_Beneficio_PMC)
        Me.GroupBox2.Controls.Add(Me.TotalProfitPmcLabelBase)
        Me.GroupBox2.Controls.Add(Me.Total_Beneficio_PMCLabel)
        Me.GroupBox2.Controls.Add(Me.Total_Beneficio_UPCLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(20, 21)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(175, 158)
        Me.GroupBox2.TabIndex = 504
        Me.GroupBox2.TabStop = False
        '
        'Total_Beneficio_UPC
        '
        Me.Total_Beneficio_UPC.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Beneficio_UPC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Beneficio_UPC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Total_Beneficio_UPC", True))
        Me.Total_Beneficio_UPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Total_Beneficio_UPC.Location = New System.Drawing.Point(37, 64)
        Me.Total_Beneficio_UPC.Name = "Total_Beneficio_UPC"
        Me.Total_Beneficio_UPC.Size = New System.Drawing.Size(100, 23)
        Me.Total_Beneficio_UPC.TabIndex = 505
        Me.Total_Beneficio_UPC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Beneficio_UPC.Value = Nothing
        Me.Total_Beneficio_UPC.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_Beneficio_PMC
        '
        Me.Total_Beneficio_PMC.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Beneficio_PMC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Beneficio_PMC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Total_Beneficio_PMC", True))
        Me.Total_Beneficio_PMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Total_Beneficio_PMC.Location = New System.Drawing.Point(37, 113)
        Me.Total_Beneficio_PMC.Name = "Total_Beneficio_PMC"
        Me.Total_Beneficio_PMC.Size = New System.Drawing.Size(100, 23)
        Me.Total_Beneficio_PMC.TabIndex = 505
        Me.Total_Beneficio_PMC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Beneficio_PMC.Value = Nothing
        Me.Total_Beneficio_PMC.VerFechaLimite = New Date(CType(0, Long))
        '
        'TotalProfitPmcLabelBase
        '
        Me.TotalProfitPmcLabelBase.AutoSize = True
        Me.TotalProfitPmcLabelBase.Location = New System.Drawing.Point(27, 18)
        Me.TotalProfitPmcLabelBase.Name = "Label17"
        Me.TotalProfitPmcLabelBase.Size = New System.Drawing.Size(115, 15)
        Me.TotalProfitPmcLabelBase.TabIndex = 4
        Me.TotalProfitPmcLabelBase.Text = "Total Benef. Pedido"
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
        'Importe_Pendiente_ServirLabel
        '
        Me.Importe_Pendiente_ServirLabel.AutoSize = True
        Me.Importe_Pendiente_ServirLabel.Location = New System.Drawing.Point(637, 181)
        Me.Importe_Pendiente_ServirLabel.Name = "Importe_Pendiente_ServirLabel"
        Me.Importe_Pendiente_ServirLabel.Size = New System.Drawing.Size(145, 15)
        Me.Importe_Pendiente_ServirLabel.TabIndex = 501
        Me.Importe_Pendiente_ServirLabel.Text = "Imp. Pendiente de Servir"
        '
        'Importe_Pendiente_Servir
        '
        Me.Importe_Pendiente_Servir.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Importe_Pendiente_Servir.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Importe_Pendiente_Servir.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Importe_Pendiente_Servir", True))
        Me.Importe_Pendiente_Servir.Location = New System.Drawing.Point(788, 177)
        Me.Importe_Pendiente_Servir.Name = "Importe_Pendiente_Servir"
        Me.Importe_Pendiente_Servir.Size = New System.Drawing.Size(107, 22)
        Me.Importe_Pendiente_Servir.TabIndex = 502
        Me.Importe_Pendiente_Servir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Importe_Pendiente_Servir.Value = Nothing
        Me.Importe_Pendiente_Servir.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Importe_Pendiente_Servir.VerFechaLimite = New Date(CType(0, Long))
        Me.Importe_Pendiente_Servir.VerMoneda = True
        '
        'PedidoFormatLabel12
        '
        Me.PedidoFormatLabel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel12.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Impor_Iva5", True))
        Me.PedidoFormatLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel12.Location = New System.Drawing.Point(359, 157)
        Me.PedidoFormatLabel12.Name = "Impor_Iva5TellaNoLabelFormat1"
        Me.PedidoFormatLabel12.Size = New System.Drawing.Size(78, 22)
        Me.PedidoFormatLabel12.TabIndex = 38
        Me.PedidoFormatLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel12.Value = Nothing
        Me.PedidoFormatLabel12.VerCeros = False
        Me.PedidoFormatLabel12.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PedidoFormatLabel12.VerFechaLimite = New Date(CType(0, Long))
        Me.PedidoFormatLabel12.VerMoneda = True
        '
        'PedidoFormatLabel27
        '
        Me.PedidoFormatLabel27.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel27.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Total_Pedido", True))
        Me.PedidoFormatLabel27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PedidoFormatLabel27.Location = New System.Drawing.Point(788, 146)
        Me.PedidoFormatLabel27.Name = "Total_PedidoTellaNoLabelFormat"
        Me.PedidoFormatLabel27.Size = New System.Drawing.Size(107, 22)
        Me.PedidoFormatLabel27.TabIndex = 37
        Me.PedidoFormatLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel27.Value = Nothing
        Me.PedidoFormatLabel27.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PedidoFormatLabel27.VerFechaLimite = New Date(CType(0, Long))
        Me.PedidoFormatLabel27.VerMoneda = True
        '
        'LabelFormatOne
        '
        Me.LabelFormatOne.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormatOne.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormatOne.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Total_Rec", True))
        Me.LabelFormatOne.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelFormatOne.Location = New System.Drawing.Point(788, 117)
        Me.LabelFormatOne.Name = "Total_RecTellaNoLabelFormat1"
        Me.LabelFormatOne.Size = New System.Drawing.Size(107, 22)
        Me.LabelFormatOne.TabIndex = 36
        Me.LabelFormatOne.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormatOne.Value = Nothing
        Me.LabelFormatOne.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LabelFormatOne.VerFechaLimite = New Date(CType(0, Long))
        Me.LabelFormatOne.VerMoneda = True
        '
        'LabelFormatTwo
        '
        Me.LabelFormatTwo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormatTwo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormatTwo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Total_Ivas", True))
        Me.LabelFormatTwo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelFormatTwo.Location = New System.Drawing.Point(788, 88)
        Me.LabelFormatTwo.Name = "Total_IvasTellaNoLabelFormat1"
        Me.LabelFormatTwo.Size = New System.Drawing.Size(107, 22)
        Me.LabelFormatTwo.TabIndex = 35
        Me.LabelFormatTwo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormatTwo.Value = Nothing
        Me.LabelFormatTwo.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LabelFormatTwo.VerFechaLimite = New Date(CType(0, Long))
        Me.LabelFormatTwo.VerMoneda = True
        '
        'LabelFormatThree
        '
        Me.LabelFormatThree.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormatThree.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormatThree.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Total_Bases", True))
        Me.LabelFormatThree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelFormatThree.Location = New System.Drawing.Point(788, 59)
        Me.LabelFormatThree.Name = "Total_BasesTellaNoLabelFormat1"
        Me.LabelFormatThree.Size = New System.Drawing.Size(107, 22)
        Me.LabelFormatThree.TabIndex = 34
        Me.LabelFormatThree.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFormatThree.Value = Nothing
        Me.LabelFormatThree.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LabelFormatThree.VerFechaLimite = New Date(CType(0, Long))
        Me.LabelFormatThree.VerMoneda = True
        '
        'PedidoFormatLabel22
        '
        Me.PedidoFormatLabel22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel22.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Impor_Rec5", True))
        Me.PedidoFormatLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel22.Location = New System.Drawing.Point(500, 157)
        Me.PedidoFormatLabel22.Name = "Impor_Rec5TellaNoLabelFormat1"
        Me.PedidoFormatLabel22.Size = New System.Drawing.Size(78, 22)
        Me.PedidoFormatLabel22.TabIndex = 38
        Me.PedidoFormatLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel22.Value = Nothing
        Me.PedidoFormatLabel22.VerCeros = False
        Me.PedidoFormatLabel22.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PedidoFormatLabel22.VerFechaLimite = New Date(CType(0, Long))
        Me.PedidoFormatLabel22.VerMoneda = True
        '
        'PedidoFormatLabel17
        '
        Me.PedidoFormatLabel17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel17.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Porcen_Rec5", True))
        Me.PedidoFormatLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel17.Location = New System.Drawing.Point(443, 157)
        Me.PedidoFormatLabel17.Name = "Porcen_Rec5TellaNoLabelFormat1"
        Me.PedidoFormatLabel17.Size = New System.Drawing.Size(51, 22)
        Me.PedidoFormatLabel17.TabIndex = 38
        Me.PedidoFormatLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel17.Value = Nothing
        Me.PedidoFormatLabel17.VerCeros = False
        Me.PedidoFormatLabel17.VerFechaLimite = New Date(CType(0, Long))
        '
        'PedidoFormatLabel8
        '
        Me.PedidoFormatLabel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel8.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Porcen_Iva5", True))
        Me.PedidoFormatLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel8.Location = New System.Drawing.Point(302, 157)
        Me.PedidoFormatLabel8.Name = "Porcen_Iva5TellaNoLabelFormat"
        Me.PedidoFormatLabel8.Size = New System.Drawing.Size(51, 22)
        Me.PedidoFormatLabel8.TabIndex = 483
        Me.PedidoFormatLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel8.Value = Nothing
        Me.PedidoFormatLabel8.VerCeros = False
        Me.PedidoFormatLabel8.VerFechaLimite = New Date(CType(0, Long))
        '
        'PedidoFormatLabel23
        '
        Me.PedidoFormatLabel23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel23.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Impor_Rec4", True))
        Me.PedidoFormatLabel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel23.Location = New System.Drawing.Point(500, 126)
        Me.PedidoFormatLabel23.Name = "Impor_Rec4TellaNoLabelFormat1"
        Me.PedidoFormatLabel23.Size = New System.Drawing.Size(78, 22)
        Me.PedidoFormatLabel23.TabIndex = 37
        Me.PedidoFormatLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel23.Value = Nothing
        Me.PedidoFormatLabel23.VerCeros = False
        Me.PedidoFormatLabel23.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PedidoFormatLabel23.VerFechaLimite = New Date(CType(0, Long))
        Me.PedidoFormatLabel23.VerMoneda = True
        '
        'PedidoFormatLabel13
        '
        Me.PedidoFormatLabel13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel13.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Impor_Iva4", True))
        Me.PedidoFormatLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel13.Location = New System.Drawing.Point(359, 126)
        Me.PedidoFormatLabel13.Name = "Impor_Iva4TellaNoLabelFormat1"
        Me.PedidoFormatLabel13.Size = New System.Drawing.Size(78, 22)
        Me.PedidoFormatLabel13.TabIndex = 37
        Me.PedidoFormatLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel13.Value = Nothing
        Me.PedidoFormatLabel13.VerCeros = False
        Me.PedidoFormatLabel13.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PedidoFormatLabel13.VerFechaLimite = New Date(CType(0, Long))
        Me.PedidoFormatLabel13.VerMoneda = True
        '
        'PedidoFormatLabel18
        '
        Me.PedidoFormatLabel18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel18.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Porcen_Rec4", True))
        Me.PedidoFormatLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel18.Location = New System.Drawing.Point(443, 126)
        Me.PedidoFormatLabel18.Name = "Porcen_Rec4TellaNoLabelFormat1"
        Me.PedidoFormatLabel18.Size = New System.Drawing.Size(51, 22)
        Me.PedidoFormatLabel18.TabIndex = 37
        Me.PedidoFormatLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel18.Value = Nothing
        Me.PedidoFormatLabel18.VerCeros = False
        Me.PedidoFormatLabel18.VerFechaLimite = New Date(CType(0, Long))
        '
        'PedidoFormatLabel24
        '
        Me.PedidoFormatLabel24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel24.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Impor_Rec3", True))
        Me.PedidoFormatLabel24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel24.Location = New System.Drawing.Point(500, 97)
        Me.PedidoFormatLabel24.Name = "Impor_Rec3TellaNoLabelFormat1"
        Me.PedidoFormatLabel24.Size = New System.Drawing.Size(78, 22)
        Me.PedidoFormatLabel24.TabIndex = 36
        Me.PedidoFormatLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel24.Value = Nothing
        Me.PedidoFormatLabel24.VerCeros = False
        Me.PedidoFormatLabel24.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PedidoFormatLabel24.VerFechaLimite = New Date(CType(0, Long))
        Me.PedidoFormatLabel24.VerMoneda = True
        '
        'PedidoFormatLabel1
        '
        Me.PedidoFormatLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Base5", True))
        Me.PedidoFormatLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel1.Location = New System.Drawing.Point(218, 157)
        Me.PedidoFormatLabel1.Name = "Base5TellaNoLabelFormat1"
        Me.PedidoFormatLabel1.Size = New System.Drawing.Size(78, 22)
        Me.PedidoFormatLabel1.TabIndex = 38
        Me.PedidoFormatLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel1.Value = Nothing
        Me.PedidoFormatLabel1.VerCeros = False
        Me.PedidoFormatLabel1.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PedidoFormatLabel1.VerFechaLimite = New Date(CType(0, Long))
        Me.PedidoFormatLabel1.VerMoneda = True
        '
        'PedidoFormatLabel14
        '
        Me.PedidoFormatLabel14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel14.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Impor_Iva3", True))
        Me.PedidoFormatLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel14.Location = New System.Drawing.Point(359, 97)
        Me.PedidoFormatLabel14.Name = "Impor_Iva3TellaNoLabelFormat1"
        Me.PedidoFormatLabel14.Size = New System.Drawing.Size(78, 22)
        Me.PedidoFormatLabel14.TabIndex = 36
        Me.PedidoFormatLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel14.Value = Nothing
        Me.PedidoFormatLabel14.VerCeros = False
        Me.PedidoFormatLabel14.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PedidoFormatLabel14.VerFechaLimite = New Date(CType(0, Long))
        Me.PedidoFormatLabel14.VerMoneda = True
        '
        'PedidoFormatLabel25
        '
        Me.PedidoFormatLabel25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel25.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Impor_Rec2", True))
        Me.PedidoFormatLabel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel25.Location = New System.Drawing.Point(500, 68)
        Me.PedidoFormatLabel25.Name = "Impor_Rec2TellaNoLabelFormat1"
        Me.PedidoFormatLabel25.Size = New System.Drawing.Size(78, 22)
        Me.PedidoFormatLabel25.TabIndex = 35
        Me.PedidoFormatLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel25.Value = Nothing
        Me.PedidoFormatLabel25.VerCeros = False
        Me.PedidoFormatLabel25.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PedidoFormatLabel25.VerFechaLimite = New Date(CType(0, Long))
        Me.PedidoFormatLabel25.VerMoneda = True
        '
        'PedidoFormatLabel19
        '
        Me.PedidoFormatLabel19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel19.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Porcen_Rec3", True))
        Me.PedidoFormatLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel19.Location = New System.Drawing.Point(443, 97)
        Me.PedidoFormatLabel19.Name = "Porcen_Rec3TellaNoLabelFormat1"
        Me.PedidoFormatLabel19.Size = New System.Drawing.Size(51, 22)
        Me.PedidoFormatLabel19.TabIndex = 36
        Me.PedidoFormatLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel19.Value = Nothing
        Me.PedidoFormatLabel19.VerCeros = False
        Me.PedidoFormatLabel19.VerFechaLimite = New Date(CType(0, Long))
        '
        'PedidoFormatLabel9
        '
        Me.PedidoFormatLabel9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel9.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Porcen_Iva4", True))
        Me.PedidoFormatLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel9.Location = New System.Drawing.Point(302, 126)
        Me.PedidoFormatLabel9.Name = "Porcen_Iva4TellaNoLabelFormat"
        Me.PedidoFormatLabel9.Size = New System.Drawing.Size(51, 22)
        Me.PedidoFormatLabel9.TabIndex = 482
        Me.PedidoFormatLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel9.Value = Nothing
        Me.PedidoFormatLabel9.VerCeros = False
        Me.PedidoFormatLabel9.VerFechaLimite = New Date(CType(0, Long))
        '
        'PedidoFormatLabel26
        '
        Me.PedidoFormatLabel26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel26.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Impor_Rec1", True))
        Me.PedidoFormatLabel26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel26.Location = New System.Drawing.Point(500, 39)
        Me.PedidoFormatLabel26.Name = "Impor_Rec1TellaNoLabelFormat1"
        Me.PedidoFormatLabel26.Size = New System.Drawing.Size(78, 22)
        Me.PedidoFormatLabel26.TabIndex = 34
        Me.PedidoFormatLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel26.Value = Nothing
        Me.PedidoFormatLabel26.VerCeros = False
        Me.PedidoFormatLabel26.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PedidoFormatLabel26.VerFechaLimite = New Date(CType(0, Long))
        Me.PedidoFormatLabel26.VerMoneda = True
        '
        'PedidoFormatLabel15
        '
        Me.PedidoFormatLabel15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel15.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Impor_Iva2", True))
        Me.PedidoFormatLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel15.Location = New System.Drawing.Point(359, 68)
        Me.PedidoFormatLabel15.Name = "Impor_Iva2TellaNoLabelFormat1"
        Me.PedidoFormatLabel15.Size = New System.Drawing.Size(78, 22)
        Me.PedidoFormatLabel15.TabIndex = 35
        Me.PedidoFormatLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel15.Value = Nothing
        Me.PedidoFormatLabel15.VerCeros = False
        Me.PedidoFormatLabel15.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PedidoFormatLabel15.VerFechaLimite = New Date(CType(0, Long))
        Me.PedidoFormatLabel15.VerMoneda = True
        '
        'PedidoFormatLabel20
        '
        Me.PedidoFormatLabel20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel20.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Porcen_Rec2", True))
        Me.PedidoFormatLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel20.Location = New System.Drawing.Point(443, 68)
        Me.PedidoFormatLabel20.Name = "Porcen_Rec2TellaNoLabelFormat1"
        Me.PedidoFormatLabel20.Size = New System.Drawing.Size(51, 22)
        Me.PedidoFormatLabel20.TabIndex = 35
        Me.PedidoFormatLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel20.Value = Nothing
        Me.PedidoFormatLabel20.VerCeros = False
        Me.PedidoFormatLabel20.VerFechaLimite = New Date(CType(0, Long))
        '
        'PedidoFormatLabel2
        '
        Me.PedidoFormatLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Total_Punto_Verde", True))
        Me.PedidoFormatLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel2.Location = New System.Drawing.Point(788, 13)
        Me.PedidoFormatLabel2.Name = "Total_Punto_VerdeTellaNoLabelFormat1"
        Me.PedidoFormatLabel2.Size = New System.Drawing.Size(107, 22)
        Me.PedidoFormatLabel2.TabIndex = 34
        Me.PedidoFormatLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel2.Value = Nothing
        Me.PedidoFormatLabel2.VerCeros = False
        Me.PedidoFormatLabel2.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PedidoFormatLabel2.VerFechaLimite = New Date(CType(0, Long))
        Me.PedidoFormatLabel2.VerMoneda = True
        '
        'PedidoFormatLabel16
        '
        Me.PedidoFormatLabel16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel16.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Impor_Iva1", True))
        Me.PedidoFormatLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel16.Location = New System.Drawing.Point(359, 39)
        Me.PedidoFormatLabel16.Name = "Impor_Iva1TellaNoLabelFormat1"
        Me.PedidoFormatLabel16.Size = New System.Drawing.Size(78, 22)
        Me.PedidoFormatLabel16.TabIndex = 34
        Me.PedidoFormatLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel16.Value = Nothing
        Me.PedidoFormatLabel16.VerCeros = False
        Me.PedidoFormatLabel16.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PedidoFormatLabel16.VerFechaLimite = New Date(CType(0, Long))
        Me.PedidoFormatLabel16.VerMoneda = True
        '
        'PedidoFormatLabel21
        '
        Me.PedidoFormatLabel21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel21.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Porcen_Rec1", True))
        Me.PedidoFormatLabel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel21.Location = New System.Drawing.Point(443, 39)
        Me.PedidoFormatLabel21.Name = "Porcen_Rec1TellaNoLabelFormat1"
        Me.PedidoFormatLabel21.Size = New System.Drawing.Size(51, 22)
        Me.PedidoFormatLabel21.TabIndex = 34
        Me.PedidoFormatLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel21.Value = Nothing
        Me.PedidoFormatLabel21.VerCeros = False
        Me.PedidoFormatLabel21.VerFechaLimite = New Date(CType(0, Long))
        '
        'PedidoFormatLabel10
        '
        Me.PedidoFormatLabel10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel10.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Porcen_Iva3", True))
        Me.PedidoFormatLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel10.Location = New System.Drawing.Point(302, 97)
        Me.PedidoFormatLabel10.Name = "Porcen_Iva3TellaNoLabelFormat"
        Me.PedidoFormatLabel10.Size = New System.Drawing.Size(51, 22)
        Me.PedidoFormatLabel10.TabIndex = 481
        Me.PedidoFormatLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel10.Value = Nothing
        Me.PedidoFormatLabel10.VerCeros = False
        Me.PedidoFormatLabel10.VerFechaLimite = New Date(CType(0, Long))
        '
        'PedidoFormatLabel3
        '
        Me.PedidoFormatLabel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Base4", True))
        Me.PedidoFormatLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel3.Location = New System.Drawing.Point(218, 126)
        Me.PedidoFormatLabel3.Name = "Base4TellaNoLabelFormat1"
        Me.PedidoFormatLabel3.Size = New System.Drawing.Size(78, 22)
        Me.PedidoFormatLabel3.TabIndex = 37
        Me.PedidoFormatLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel3.Value = Nothing
        Me.PedidoFormatLabel3.VerCeros = False
        Me.PedidoFormatLabel3.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PedidoFormatLabel3.VerFechaLimite = New Date(CType(0, Long))
        Me.PedidoFormatLabel3.VerMoneda = True
        '
        'PedidoFormatLabel11
        '
        Me.PedidoFormatLabel11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel11.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Porcen_Iva2", True))
        Me.PedidoFormatLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel11.Location = New System.Drawing.Point(302, 68)
        Me.PedidoFormatLabel11.Name = "Porcen_Iva2TellaNoLabelFormat"
        Me.PedidoFormatLabel11.Size = New System.Drawing.Size(51, 22)
        Me.PedidoFormatLabel11.TabIndex = 480
        Me.PedidoFormatLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel11.Value = Nothing
        Me.PedidoFormatLabel11.VerCeros = False
        Me.PedidoFormatLabel11.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_Punto_VerdeLabel
        '
        Me.Total_Punto_VerdeLabel.AutoSize = True
        Me.Total_Punto_VerdeLabel.Location = New System.Drawing.Point(637, 17)
        Me.Total_Punto_VerdeLabel.Name = "Total_Punto_VerdeLabel"
        Me.Total_Punto_VerdeLabel.Size = New System.Drawing.Size(106, 15)
        Me.Total_Punto_VerdeLabel.TabIndex = 501
        Me.Total_Punto_VerdeLabel.Text = "Total Punto Verde"
        '
        'PedidoFormatLabel7
        '
        Me.PedidoFormatLabel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel7.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Porcen_Iva1", True))
        Me.PedidoFormatLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel7.Location = New System.Drawing.Point(302, 39)
        Me.PedidoFormatLabel7.Name = "Porcen_Iva1TellaNoLabelFormat1"
        Me.PedidoFormatLabel7.Size = New System.Drawing.Size(51, 22)
        Me.PedidoFormatLabel7.TabIndex = 479
        Me.PedidoFormatLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel7.Value = Nothing
        Me.PedidoFormatLabel7.VerCeros = False
        Me.PedidoFormatLabel7.VerFechaLimite = New Date(CType(0, Long))
        '
        'PedidoFormatLabel4
        '
        Me.PedidoFormatLabel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Base3", True))
        Me.PedidoFormatLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel4.Location = New System.Drawing.Point(218, 97)
        Me.PedidoFormatLabel4.Name = "Base3TellaNoLabelFormat1"
        Me.PedidoFormatLabel4.Size = New System.Drawing.Size(78, 22)
        Me.PedidoFormatLabel4.TabIndex = 36
        Me.PedidoFormatLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel4.Value = Nothing
        Me.PedidoFormatLabel4.VerCeros = False
        Me.PedidoFormatLabel4.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PedidoFormatLabel4.VerFechaLimite = New Date(CType(0, Long))
        Me.PedidoFormatLabel4.VerMoneda = True
        '
        'PedidoFormatLabel5
        '
        Me.PedidoFormatLabel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Base2", True))
        Me.PedidoFormatLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel5.Location = New System.Drawing.Point(218, 68)
        Me.PedidoFormatLabel5.Name = "Base2TellaNoLabelFormat1"
        Me.PedidoFormatLabel5.Size = New System.Drawing.Size(78, 22)
        Me.PedidoFormatLabel5.TabIndex = 35
        Me.PedidoFormatLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel5.Value = Nothing
        Me.PedidoFormatLabel5.VerCeros = False
        Me.PedidoFormatLabel5.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PedidoFormatLabel5.VerFechaLimite = New Date(CType(0, Long))
        Me.PedidoFormatLabel5.VerMoneda = True
        '
        'PedidoFormatLabel6
        '
        Me.PedidoFormatLabel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PedidoFormatLabel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedidoFormatLabel6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Base1", True))
        Me.PedidoFormatLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PedidoFormatLabel6.Location = New System.Drawing.Point(218, 39)
        Me.PedidoFormatLabel6.Name = "Base1TellaNoLabelFormat"
        Me.PedidoFormatLabel6.Size = New System.Drawing.Size(78, 22)
        Me.PedidoFormatLabel6.TabIndex = 34
        Me.PedidoFormatLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedidoFormatLabel6.Value = Nothing
        Me.PedidoFormatLabel6.VerCeros = False
        Me.PedidoFormatLabel6.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PedidoFormatLabel6.VerFechaLimite = New Date(CType(0, Long))
        Me.PedidoFormatLabel6.VerMoneda = True
        '
        'RepresentativeValueLabel
        '
        Me.RepresentativeValueLabel.AutoSize = True
        Me.RepresentativeValueLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RepresentativeValueLabel.Location = New System.Drawing.Point(637, 150)
        Me.RepresentativeValueLabel.Name = "Label9"
        Me.RepresentativeValueLabel.Size = New System.Drawing.Size(90, 15)
        Me.RepresentativeValueLabel.TabIndex = 434
        Me.RepresentativeValueLabel.Text = "TOTAL PEDIDO"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(637, 121)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 15)
        Me.Label8.TabIndex = 433
        Me.Label8.Text = "Total Recargo"
        '
        'DeliveryNoteNumberValueLabel
        '
        Me.DeliveryNoteNumberValueLabel.AutoSize = True
        Me.DeliveryNoteNumberValueLabel.Location = New System.Drawing.Point(637, 91)
        Me.DeliveryNoteNumberValueLabel.Name = "Label7"
        Me.DeliveryNoteNumberValueLabel.Size = New System.Drawing.Size(53, 15)
        Me.DeliveryNoteNumberValueLabel.TabIndex = 432
        Me.DeliveryNoteNumberValueLabel.Text = "Total Iva"
        '
        'DelegationValueLabel
        '
        Me.DelegationValueLabel.AutoSize = True
        Me.DelegationValueLabel.Location = New System.Drawing.Point(637, 63)
        Me.DelegationValueLabel.Name = "Label6"
        Me.DelegationValueLabel.Size = New System.Drawing.Size(73, 15)
        Me.DelegationValueLabel.TabIndex = 431
        Me.DelegationValueLabel.Text = "Total Bases"
        '
        'NotesValueLabel
        '
        Me.NotesValueLabel.AutoSize = True
        Me.NotesValueLabel.Location = New System.Drawing.Point(499, 21)
        Me.NotesValueLabel.Name = "Impor_Rec1Label"
        Me.NotesValueLabel.Size = New System.Drawing.Size(79, 15)
        Me.NotesValueLabel.TabIndex = 8
        Me.NotesValueLabel.Text = "Importe Rec."
        '
        'ShippingMethodValueLabel
        '
        Me.ShippingMethodValueLabel.AutoSize = True
        Me.ShippingMethodValueLabel.Location = New System.Drawing.Point(367, 21)
        Me.ShippingMethodValueLabel.Name = "Impor_Iva1Label"
        Me.ShippingMethodValueLabel.Size = New System.Drawing.Size(70, 15)
        Me.ShippingMethodValueLabel.TabIndex = 6
        Me.ShippingMethodValueLabel.Text = "Importe Iva"
        '
        'ReferenceValueLabel
        '
        Me.ReferenceValueLabel.AutoSize = True
        Me.ReferenceValueLabel.Location = New System.Drawing.Point(450, 20)
        Me.ReferenceValueLabel.Name = "Porcen_Rec1Label"
        Me.ReferenceValueLabel.Size = New System.Drawing.Size(44, 15)
        Me.ReferenceValueLabel.TabIndex = 4
        Me.ReferenceValueLabel.Text = "% Rec."
        '
        'PackageCountValueLabel
        '
        Me.PackageCountValueLabel.AutoSize = True
        Me.PackageCountValueLabel.Location = New System.Drawing.Point(308, 21)
        Me.PackageCountValueLabel.Name = "Porcen_Iva1Label"
        Me.PackageCountValueLabel.Size = New System.Drawing.Size(35, 15)
        Me.PackageCountValueLabel.TabIndex = 2
        Me.PackageCountValueLabel.Text = "% Iva"
        '
        'PendingServiceValueLabel
        '
        Me.PendingServiceValueLabel.AutoSize = True
        Me.PendingServiceValueLabel.Location = New System.Drawing.Point(241, 21)
        Me.PendingServiceValueLabel.Name = "Base1Label"
        Me.PendingServiceValueLabel.Size = New System.Drawing.Size(36, 15)
        Me.PendingServiceValueLabel.TabIndex = 0
        Me.PendingServiceValueLabel.Text = "Base"
        '
        'ThirdTabPageControl
        '
        Me.ThirdTabPageControl.Controls.Add(Me.SerieLabel)
        Me.ThirdTabPageControl.Controls.Add(Me.NotesLabelTwo)
        Me.ThirdTabPageControl.Location = New System.Drawing.Point(-10000, -10000)
        Me.ThirdTabPageControl.Name = "UltraTabPageControl8"
        Me.ThirdTabPageControl.Size = New System.Drawing.Size(966, 239)
        '
        'SerieLabel
        '
        Me.SerieLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SerieLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SerieLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SerieLabel.Location = New System.Drawing.Point(322, 36)
        Me.SerieLabel.Name = "ObservacionesCliente"
        Me.SerieLabel.Size = New System.Drawing.Size(438, 165)
        Me.SerieLabel.TabIndex = 430
        Me.SerieLabel.UseMnemonic = False
        '
        'NotesLabelTwo
        '
        Me.NotesLabelTwo.AutoSize = True
        Me.NotesLabelTwo.Location = New System.Drawing.Point(144, 39)
        Me.NotesLabelTwo.Name = "Label15"
        Me.NotesLabelTwo.Size = New System.Drawing.Size(135, 15)
        Me.NotesLabelTwo.TabIndex = 429
        Me.NotesLabelTwo.Text = "Observaciones Cliente"
        '
        'MainTabPage
        '
        Me.MainTabPage.Controls.Add(Me.Panel2)
        Me.MainTabPage.Controls.Add(Me.Panel1)
        Me.MainTabPage.Controls.Add(Me.SecondaryTab)
        Me.MainTabPage.Location = New System.Drawing.Point(1, 23)
        Me.MainTabPage.Name = "UltraTabPageControl1"
        Me.MainTabPage.Size = New System.Drawing.Size(976, 600)
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Total_Pedido)
        Me.Panel2.Controls.Add(Me.Total_Rec)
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
        'Total_Pedido
        '
        Me.Total_Pedido.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Pedido.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Pedido.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Total_Pedido", True))
        Me.Total_Pedido.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_Pedido.Location = New System.Drawing.Point(829, 9)
        Me.Total_Pedido.Name = "Total_Pedido"
        Me.Total_Pedido.Size = New System.Drawing.Size(108, 20)
        Me.Total_Pedido.TabIndex = 34
        Me.Total_Pedido.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Pedido.Value = Nothing
        Me.Total_Pedido.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Total_Pedido.VerFechaLimite = New Date(CType(0, Long))
        Me.Total_Pedido.VerMoneda = True
        '
        'Total_Rec
        '
        Me.Total_Rec.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Rec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Rec.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Total_Rec", True))
        Me.Total_Rec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Total_Rec.Location = New System.Drawing.Point(551, 9)
        Me.Total_Rec.Name = "Total_Rec"
        Me.Total_Rec.Size = New System.Drawing.Size(92, 20)
        Me.Total_Rec.TabIndex = 34
        Me.Total_Rec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Rec.Value = Nothing
        Me.Total_Rec.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Total_Rec.VerFechaLimite = New Date(CType(0, Long))
        Me.Total_Rec.VerMoneda = True
        '
        'Total_Ivas
        '
        Me.Total_Ivas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Ivas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Ivas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Total_Ivas", True))
        Me.Total_Ivas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Total_Ivas.Location = New System.Drawing.Point(291, 9)
        Me.Total_Ivas.Name = "Total_Ivas"
        Me.Total_Ivas.Size = New System.Drawing.Size(100, 20)
        Me.Total_Ivas.TabIndex = 34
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
        Me.Total_Bases.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Total_Bases", True))
        Me.Total_Bases.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Total_Bases.Location = New System.Drawing.Point(107, 9)
        Me.Total_Bases.Name = "Total_Bases"
        Me.Total_Bases.Size = New System.Drawing.Size(93, 20)
        Me.Total_Bases.TabIndex = 34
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
        Me.Label4.Location = New System.Drawing.Point(706, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 16)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "TOTAL PEDIDO"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(416, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 20)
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
        Me.Panel1.Controls.Add(Me.GridPedidosVenta_Lineas)
        Me.Panel1.Location = New System.Drawing.Point(3, 252)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(970, 296)
        Me.Panel1.TabIndex = 32
        '
        'GridPedidosVenta_Lineas
        '
        Me.GridPedidosVenta_Lineas.ArribaAbajo = False
        Me.GridPedidosVenta_Lineas.AsignarLayoutEdicion = True
        Me.GridPedidosVenta_Lineas.AsignarLayoutLectura = False
        Me.GridPedidosVenta_Lineas.BloquearEdicion = False
        Me.GridPedidosVenta_Lineas.DataSource = Me.DeliveryNoteBindingSource
        Appearance118.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridPedidosVenta_Lineas.DisplayLayout.Appearance = Appearance118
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
        UltraGridColumn26.Header.VisiblePosition = 26
        UltraGridColumn27.Header.VisiblePosition = 27
        UltraGridColumn28.Header.VisiblePosition = 28
        UltraGridColumn29.Header.VisiblePosition = 29
        UltraGridColumn30.Header.VisiblePosition = 30
        UltraGridColumn31.Header.VisiblePosition = 4
        UltraGridColumn32.Header.VisiblePosition = 31
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32})
        UltraGridColumn33.Header.VisiblePosition = 0
        UltraGridColumn34.Header.VisiblePosition = 1
        UltraGridColumn35.Header.VisiblePosition = 2
        UltraGridColumn36.Header.VisiblePosition = 3
        UltraGridColumn37.Header.VisiblePosition = 4
        UltraGridColumn38.Header.VisiblePosition = 5
        UltraGridColumn39.Header.VisiblePosition = 7
        UltraGridColumn40.Header.VisiblePosition = 6
        UltraGridColumn41.Header.VisiblePosition = 8
        UltraGridColumn42.Header.VisiblePosition = 9
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42})
        Me.GridPedidosVenta_Lineas.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridPedidosVenta_Lineas.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.GridPedidosVenta_Lineas.DisplayLayout.MaxColScrollRegions = 1
        Me.GridPedidosVenta_Lineas.DisplayLayout.MaxRowScrollRegions = 1
        Appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance35.ForeColor = System.Drawing.Color.Black
        Me.GridPedidosVenta_Lineas.DisplayLayout.Override.ActiveRowAppearance = Appearance35
        Appearance30.BackColor = System.Drawing.Color.White
        Appearance30.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridPedidosVenta_Lineas.DisplayLayout.Override.FixedRowAppearance = Appearance30
        Appearance33.BackColor = System.Drawing.Color.White
        Appearance33.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance33.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridPedidosVenta_Lineas.DisplayLayout.Override.HeaderAppearance = Appearance33
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GridPedidosVenta_Lineas.DisplayLayout.Override.RowAlternateAppearance = Appearance16
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridPedidosVenta_Lineas.DisplayLayout.Override.RowAppearance = Appearance22
        Appearance36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridPedidosVenta_Lineas.DisplayLayout.Override.RowSelectorAppearance = Appearance36
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance4
        Appearance119.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance119
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance5
        Me.GridPedidosVenta_Lineas.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.GridPedidosVenta_Lineas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridPedidosVenta_Lineas.Location = New System.Drawing.Point(1, 1)
        Me.GridPedidosVenta_Lineas.Name = "GridPedidosVenta_Lineas"
        Me.GridPedidosVenta_Lineas.Size = New System.Drawing.Size(965, 291)
        Me.GridPedidosVenta_Lineas.TabIndex = 0
        '
        'DeliveryNoteBindingSource
        '
        Me.DeliveryNoteBindingSource.DataMember = "FK_PedidosVenta_Lineas_PedidosVenta_Cabecera"
        Me.DeliveryNoteBindingSource.DataSource = Me.PedidoBindingSource
        '
        'SecondaryTab
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Me.SecondaryTab.ActiveTabAppearance = Appearance6
        Me.SecondaryTab.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance7.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance7.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance7.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance7.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.SecondaryTab.Appearance = Appearance7
        Me.SecondaryTab.BackColor = System.Drawing.Color.Transparent
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance8.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance8.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance8.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.SecondaryTab.ClientAreaAppearance = Appearance8
        Me.SecondaryTab.Controls.Add(Me.SecondaryTabSharedPage)
        Me.SecondaryTab.Controls.Add(Me.UltraTabPageControl3)
        Me.SecondaryTab.Controls.Add(Me.UltraTabPageControl4)
        Me.SecondaryTab.Controls.Add(Me.ThirdTabPage)
        Me.SecondaryTab.Controls.Add(Me.UltraTabPageControl6)
        Me.SecondaryTab.Controls.Add(Me.ThirdTabPageControl)
        Me.SecondaryTab.Location = New System.Drawing.Point(3, 3)
        Me.SecondaryTab.Name = "MarcoAlbaran"
        Me.SecondaryTab.SharedControlsPage = Me.SecondaryTabSharedPage
        Me.SecondaryTab.Size = New System.Drawing.Size(970, 265)
        Me.SecondaryTab.TabIndex = 31
        UltraTab2.TabPage = Me.UltraTabPageControl3
        UltraTab2.Text = "Datos Generales"
        UltraTab3.Key = "DatosE"
        UltraTab3.TabPage = Me.UltraTabPageControl4
        UltraTab3.Text = "Datos Envío"
        UltraTab4.Key = "Notas"
        UltraTab4.TabPage = Me.UltraTabPageControl6
        UltraTab4.Text = "Notas Pedido"
        UltraTab5.TabPage = Me.ThirdTabPage
        UltraTab5.Text = "Totales"
        UltraTab6.TabPage = Me.ThirdTabPageControl
        UltraTab6.Text = "Observaciones Cliente"
        Me.SecondaryTab.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6})
        Me.SecondaryTab.TabStop = False
        Me.SecondaryTab.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'SecondaryTabSharedPage
        '
        Me.SecondaryTabSharedPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.SecondaryTabSharedPage.Name = "UltraTabSharedControlsPage2"
        Me.SecondaryTabSharedPage.Size = New System.Drawing.Size(966, 239)
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Green
        Me.Label5.Location = New System.Drawing.Point(7, 35)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(984, 24)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "PEDIDOS DE VENTA"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolStripMenu
        '
        Me.ToolStripMenu.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenu.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStripMenu.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintDropDownButton, Me.PreviousRecordButton, Me.SearchButton, Me.FirstRecordButton, Me.NextRecordButton, Me.LastRecordButton, Me.SaveButton, Me.PrintButton, Me.CloseButton, Me.RefreshButton, Me.ExportButton})
        Me.ToolStripMenu.Location = New System.Drawing.Point(0, 679)
        Me.ToolStripMenu.Name = "ToolStrip1"
        Me.ToolStripMenu.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.ToolStripMenu.Size = New System.Drawing.Size(984, 25)
        Me.ToolStripMenu.TabIndex = 33
        Me.ToolStripMenu.Text = "ToolStrip1"
        '
        'PrintDropDownButton
        '
        Me.PrintDropDownButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintMenuItem, Me.SendMenuItem, Me.ExitMenuItem})
        Me.PrintDropDownButton.Image = My.Resources.Resources.ImageResource05
        Me.PrintDropDownButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintDropDownButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintDropDownButton.Name = "ImprimirPedido"
        Me.PrintDropDownButton.Size = New System.Drawing.Size(100, 22)
        Me.PrintDropDownButton.Text = "Imp. Pedido"
        '
        'PrintMenuItem
        '
        Me.PrintMenuItem.Name = "ImprimirPresupuestoToolStripMenuItem"
        Me.PrintMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.PrintMenuItem.Text = "Imprimir Pedido"
        '
        'SendMenuItem
        '
        Me.SendMenuItem.Name = "GenerarPorPDFToolStripMenuItem"
        Me.SendMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.SendMenuItem.Text = "Generar PDF"
        '
        'ExitMenuItem
        '
        Me.ExitMenuItem.Name = "GenerarEnPDFYEnviarPorEmailToolStripMenuItem"
        Me.ExitMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.ExitMenuItem.Text = "Generar PDF y Enviar por e-mail"
        '
        'PreviousRecordButton
        '
        Me.PreviousRecordButton.Image = My.Resources.Resources.ImageResource05
        Me.PreviousRecordButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PreviousRecordButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PreviousRecordButton.Name = "ReimpresionPedidos"
        Me.PreviousRecordButton.Size = New System.Drawing.Size(109, 22)
        Me.PreviousRecordButton.Text = "Reimp. Pedidos"
        '
        'SearchButton
        '
        Me.SearchButton.Image = My.Resources.Resources.ImageResource22
        Me.SearchButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SearchButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SearchButton.Name = "TraspasarPresupuesto"
        Me.SearchButton.Size = New System.Drawing.Size(99, 22)
        Me.SearchButton.Text = "Trasp. Presup."
        '
        'FirstRecordButton
        '
        Me.FirstRecordButton.Image = My.Resources.Resources.ImageResource15
        Me.FirstRecordButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.FirstRecordButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FirstRecordButton.Name = "CerrarPedido"
        Me.FirstRecordButton.Size = New System.Drawing.Size(96, 22)
        Me.FirstRecordButton.Text = "Cerrar Pedido"
        '
        'NextRecordButton
        '
        Me.NextRecordButton.Image = My.Resources.Resources.ImageResource22
        Me.NextRecordButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NextRecordButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NextRecordButton.Name = "TraspasarASerie"
        Me.NextRecordButton.Size = New System.Drawing.Size(144, 22)
        Me.NextRecordButton.Text = "Trasp. Ped. a otra Serie"
        '
        'LastRecordButton
        '
        Me.LastRecordButton.Image = My.Resources.Resources.ImageResource06
        Me.LastRecordButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.LastRecordButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.LastRecordButton.Name = "btnInsertarLinea"
        Me.LastRecordButton.Size = New System.Drawing.Size(76, 22)
        Me.LastRecordButton.Text = "Ins. Línea"
        '
        'SaveButton
        '
        Me.SaveButton.Image = My.Resources.Resources.ImageResource04
        Me.SaveButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SaveButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveButton.Name = "DuplicarPedido"
        Me.SaveButton.Size = New System.Drawing.Size(97, 22)
        Me.SaveButton.Text = "Duplicar Ped."
        '
        'PrintButton
        '
        Me.PrintButton.Image = My.Resources.Resources.ImageResource16
        Me.PrintButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintButton.Name = "Consumos"
        Me.PrintButton.Size = New System.Drawing.Size(84, 22)
        Me.PrintButton.Text = "Consumos"
        '
        'CloseButton
        '
        Me.CloseButton.Image = My.Resources.Resources.ImageResource03
        Me.CloseButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CloseButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CloseButton.Name = "VerDesgloseTyc"
        Me.CloseButton.Size = New System.Drawing.Size(74, 22)
        Me.CloseButton.Text = "Desglose"
        '
        'RefreshButton
        '
        Me.RefreshButton.Image = My.Resources.Resources.ImageResource13
        Me.RefreshButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RefreshButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RefreshButton.Name = "VerStock"
        Me.RefreshButton.Size = New System.Drawing.Size(53, 22)
        Me.RefreshButton.Text = "Stock"
        '
        'ExportButton
        '
        Me.ExportButton.Image = My.Resources.Resources.ImageResource06
        Me.ExportButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ExportButton.Name = "ActualizarCostes"
        Me.ExportButton.Size = New System.Drawing.Size(81, 20)
        Me.ExportButton.Text = "Act. Coste"
        '
        'MainTab
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Me.MainTab.ActiveTabAppearance = Appearance11
        Me.MainTab.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance61.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance61.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance61.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance61.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance61.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTab.Appearance = Appearance61
        Appearance70.BackColor = System.Drawing.Color.White
        Appearance70.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance70.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance70.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance70.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance70.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTab.ClientAreaAppearance = Appearance70
        Me.MainTab.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTab.Controls.Add(Me.MainTabPage)
        Me.MainTab.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTab.Location = New System.Drawing.Point(2, 56)
        Me.MainTab.Name = "MarcoGeneral"
        Me.MainTab.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTab.Size = New System.Drawing.Size(980, 626)
        Me.MainTab.TabIndex = 36
        Appearance73.Image = My.Resources.Resources.ImageResource06
        UltraTab1.Appearance = Appearance73
        UltraTab1.TabPage = Me.MainTabPage
        UltraTab1.Text = "Pedido"
        Me.MainTab.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTab.TabStop = False
        Me.MainTab.TextOrientation = Infragistics.Win.UltraWinTabs.TextOrientation.VerticalLeftFacing
        Me.MainTab.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(976, 600)
        '
        'PrintDialogControl
        '
        Me.PrintDialogControl.UseEXDialog = True
        '
        'Representante
        '
        Me.Representante.AutoSize = False
        Me.Representante.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Representante", True))
        Me.Representante.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Representante.Location = New System.Drawing.Point(122, 79)
        Me.Representante.Name = "Representante"
        Me.Representante.Size = New System.Drawing.Size(67, 21)
        Me.Representante.TabIndex = 447
        Me.Representante.Value = Nothing
        '
        'Tarifa_Venta
        '
        Me.Tarifa_Venta.AutoSize = False
        Me.Tarifa_Venta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Tarifa_Venta", True))
        Me.Tarifa_Venta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Tarifa_Venta.Location = New System.Drawing.Point(122, 132)
        Me.Tarifa_Venta.Name = "Tarifa_Venta"
        Me.Tarifa_Venta.Size = New System.Drawing.Size(67, 21)
        Me.Tarifa_Venta.TabIndex = 448
        Me.Tarifa_Venta.Value = Nothing
        '
        'Forma_Pago
        '
        Me.Forma_Pago.AutoSize = False
        Me.Forma_Pago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Forma_Pago", True))
        Me.Forma_Pago.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Forma_Pago.Location = New System.Drawing.Point(122, 161)
        Me.Forma_Pago.Name = "Forma_Pago"
        Me.Forma_Pago.Size = New System.Drawing.Size(67, 21)
        Me.Forma_Pago.TabIndex = 449
        Me.Forma_Pago.Value = Nothing
        '
        'Agencia_Transporte
        '
        Me.Agencia_Transporte.AutoSize = False
        Me.Agencia_Transporte.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PedidoBindingSource, "Agencia_Transporte", True))
        Me.Agencia_Transporte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Agencia_Transporte.Location = New System.Drawing.Point(114, 108)
        Me.Agencia_Transporte.Name = "Agencia_Transporte"
        Me.Agencia_Transporte.Size = New System.Drawing.Size(57, 21)
        Me.Agencia_Transporte.TabIndex = 458
        Me.Agencia_Transporte.Value = Nothing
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
        Me.BuscarTarifa.Location = New System.Drawing.Point(193, 132)
        Me.BuscarTarifa.Name = "BuscarTarifa"
        Me.BuscarTarifa.Size = New System.Drawing.Size(35, 20)
        Me.BuscarTarifa.TabIndex = 450
        Me.BuscarTarifa.TabStop = False
        Me.BuscarTarifa.Text = "..."
        Me.BuscarTarifa.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarTarifa.UseVisualStyleBackColor = True
        '
        'DeliveryNoteForm3
        '
        Me.ClientSize = New System.Drawing.Size(984, 704)
        Me.Name = "FormPedidosGestion"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.DsPedidosGestion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Estado_Pedido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Referencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Pedido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_Pedido, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.UltraTabPageControl4.PerformLayout()
        CType(Me.Delegacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Forma_Envio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Bultos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.UltraTabPageControl6.PerformLayout()
        CType(Me.Notas_Pedido5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Notas_Pedido1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Notas_Pedido4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Notas_Pedido3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Notas_Pedido2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ThirdTabPage.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ThirdTabPageControl.ResumeLayout(False)
        Me.ThirdTabPageControl.PerformLayout()
        Me.MainTabPage.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.GridPedidosVenta_Lineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliveryNoteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecondaryTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SecondaryTab.ResumeLayout(False)
        Me.ToolStripMenu.ResumeLayout(False)
        Me.ToolStripMenu.PerformLayout()
        CType(Me.MainTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTab.ResumeLayout(False)
        CType(Me.Representante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tarifa_Venta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Forma_Pago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Agencia_Transporte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridPedidosVenta_Lineas As CapaUtil.TellaNoGrid
End Class
