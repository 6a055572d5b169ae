<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SendTerminalSalesForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TermLineControl", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Local")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Conexion")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ip")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Series", -1)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Contador_Pedidos_Compra")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Contador_Albaranes_Compras")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Contador_Facturas_Compra")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Contadores_Presupuestos_Venta")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Contadores_Pedidos_Venta")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Contadores_Albaranes_Venta")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Contadores_Facturas_Venta")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva_Incluidor_Venta")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva_Articulo_o_Iva_Cliente_Ventas")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Copias_Facturas_Ventas")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Disenyos_Presupuestos_Venta")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Disenyos_Pedidos_Venta")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Disenyos_Albaranes_Venta")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Disenyos_Facturas_Venta")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cambiar_Presupuestos_De_Serie_Ventas")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cambiar_Pedidos_De_Serie_Ventas")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cambiar_Albaranes_De_Serie_Ventas")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cambiar_Pedidos_De_Serie_Compras")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cambiar_Albaranes_De_Serie_Compras")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibir_Presupuestos_De_Otra_Serie_Ventas")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibir_Pedidos_De_Otra_Serie_Ventas")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibir_Albaranes_De_Otra_Serie_Ventas")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibir_Pedidos_De_Otra_Serie_Compras")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibir_Albaranes_De_Otra_Serie_Compras")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Empresa")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Comercial")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nif")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefonos")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Disenyo_Albaranes_NOValorados_Venta")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Disenyo_Recibos")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Contadores_Pedidos_Programados")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Para_Fra_Rectificativas")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Disenyos_Pedidos_Compra")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Disenyo_Albaranes_Compra")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Seleccionar_Disenyo_AlImprimir")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen_Venta")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen_Compra")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Avisar_Cambio_Precio_Compra")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Iva")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Bloqueada_Para_Presupuestos_Venta")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Bloqueada_Para_Pedidos_Venta")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Bloqueada_Para_Albaranes_Venta")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Bloqueada_Para_Facturas_Venta")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Disenyo_RecibosSEPA")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario_Repeticion_FacturasVenta")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodSignaturaDigital")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Bloqueada_Para_Pedidos_Compras")
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Bloqueada_Para_Albaranes_Compras")
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Bloqueada_Para_Facturas_Compras")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ParamsGroup = New System.Windows.Forms.GroupBox()
        Me.SinglePathCheck = New CapaUtil.TellaNoEditorCheck()
        Me.PathBrowseButton = New CapaUtil.TellaNoBotonClick()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DestinationPathBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.SendTypeOptions = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.StartDateLabel = New System.Windows.Forms.Label()
        Me.SalesGroup = New System.Windows.Forms.GroupBox()
        Me.ForceReceiptCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.AddTerminalsButton = New CapaUtil.TellaNoBotonClick()
        Me.ClearTerminalsButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectAllTerminalsButton = New CapaUtil.TellaNoBotonClick()
        Me.TerminalsGrid = New CapaUtil.TellaNoGrid()
        Me.TerminalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TerminalsDataSet = New CapaDatos_Comunicaciones.DsTermLineControl()
        Me.KeyboardPanel = New CapaUtil.zTecladoTactil()
        Me.PurchasesGroup = New System.Windows.Forms.GroupBox()
        Me.PosSalesCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.ManufacturingCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.PurchaseDataCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.PurchaseDataGroup = New System.Windows.Forms.GroupBox()
        Me.OrdersCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.InvoicesCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.TransfersCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.AdjustmentsCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.StockCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.PresenceControlCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.CentralOrdersCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.SeriesGroup = New System.Windows.Forms.GroupBox()
        Me.ClearSeriesButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectAllSeriesButton = New CapaUtil.TellaNoBotonClick()
        Me.SeriesGrid = New CapaUtil.TellaNoGrid()
        Me.SeriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SeriesDataSet = New CapaDatos.DsSeries()
        Me.KeyboardButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SendButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SendingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.MessageGroup = New System.Windows.Forms.GroupBox()
        Me.MessageEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.EndDateLabel = New CapaUtil.TellaNoLabelFormat()
        Me.FechaInicial = New CapaUtil.TellaNoLabelFormat()
        Me.SearchStartDateButton = New CapaUtil.TellaNoBotonClick()
        Me.SearchEndDateButton = New CapaUtil.TellaNoBotonClick()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ParamsGroup.SuspendLayout()
        CType(Me.DestinationPathBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SendTypeOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SalesGroup.SuspendLayout()
        CType(Me.TerminalsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PurchasesGroup.SuspendLayout()
        Me.PurchaseDataGroup.SuspendLayout()
        Me.SeriesGroup.SuspendLayout()
        CType(Me.SeriesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MessageGroup.SuspendLayout()
        CType(Me.MessageEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.KeyboardButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.SendButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.SendingLabel)
        Me.PanelPie.Location = New System.Drawing.Point(0, 635)
        Me.PanelPie.Size = New System.Drawing.Size(834, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ParamsGroup)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.MessageGroup)
        Me.PanelPpal.Controls.Add(Me.PurchasesGroup)
        Me.PanelPpal.Controls.Add(Me.SalesGroup)
        Me.PanelPpal.Controls.Add(Me.SeriesGroup)
        Me.PanelPpal.Controls.Add(Me.KeyboardPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(834, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.KeyboardPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.SeriesGroup, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.SalesGroup, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PurchasesGroup, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MessageGroup, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ParamsGroup, 0)
        '
        'ParamsGroup
        '
        Me.ParamsGroup.BackColor = System.Drawing.Color.White
        Me.ParamsGroup.Controls.Add(Me.SinglePathCheck)
        Me.ParamsGroup.Controls.Add(Me.PathBrowseButton)
        Me.ParamsGroup.Controls.Add(Me.Label2)
        Me.ParamsGroup.Controls.Add(Me.DestinationPathBox)
        Me.ParamsGroup.Controls.Add(Me.SendTypeOptions)
        Me.ParamsGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParamsGroup.Location = New System.Drawing.Point(5, 45)
        Me.ParamsGroup.Name = "gp_param"
        Me.ParamsGroup.Size = New System.Drawing.Size(822, 77)
        Me.ParamsGroup.TabIndex = 0
        Me.ParamsGroup.TabStop = False
        Me.ParamsGroup.Text = " "
        '
        'SinglePathCheck
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SinglePathCheck.Appearance = Appearance1
        Me.SinglePathCheck.BackColor = System.Drawing.Color.Transparent
        Me.SinglePathCheck.BitArray = 1
        Me.SinglePathCheck.BitAsociado = 0
        Me.SinglePathCheck.BloquearEdicion = False
        Me.SinglePathCheck.Checked = True
        Me.SinglePathCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SinglePathCheck.Location = New System.Drawing.Point(187, 48)
        Me.SinglePathCheck.Name = "chk_destino_unico"
        Me.SinglePathCheck.Size = New System.Drawing.Size(253, 20)
        Me.SinglePathCheck.TabIndex = 68
        Me.SinglePathCheck.Text = "Usar Ruta Destino por defecto"
        '
        'PathBrowseButton
        '
        Me.PathBrowseButton.BackColor = System.Drawing.Color.Transparent
        Me.PathBrowseButton.CausesValidation = False
        Me.PathBrowseButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathBrowseButton.Location = New System.Drawing.Point(740, 19)
        Me.PathBrowseButton.Name = "btn_ruta"
        Me.PathBrowseButton.Size = New System.Drawing.Size(46, 23)
        Me.PathBrowseButton.TabIndex = 65
        Me.PathBrowseButton.TabStop = False
        Me.PathBrowseButton.Tag = "1"
        Me.PathBrowseButton.Text = ". . ."
        Me.PathBrowseButton.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(187, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 23)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "Ruta Destino"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DestinationPathBox
        '
        Me.DestinationPathBox.Location = New System.Drawing.Point(286, 20)
        Me.DestinationPathBox.Name = "utxt_destino"
        Me.DestinationPathBox.Size = New System.Drawing.Size(449, 22)
        Me.DestinationPathBox.TabIndex = 1
        '
        'SendTypeOptions
        '
        Me.SendTypeOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.SendTypeOptions.CheckedIndex = 1
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.SendTypeOptions.ItemAppearance = Appearance2
        ValueListItem1.DataValue = CType(0, Short)
        ValueListItem1.DisplayText = "Carpeta"
        ValueListItem1.Tag = "Carpeta"
        ValueListItem2.DataValue = CType(1, Short)
        ValueListItem2.DisplayText = "Otros (Mail, Ftp)"
        Me.SendTypeOptions.Items.Add(ValueListItem1)
        Me.SendTypeOptions.Items.Add(ValueListItem2)
        Me.SendTypeOptions.ItemSpacingHorizontal = 15
        Me.SendTypeOptions.ItemSpacingVertical = 10
        Me.SendTypeOptions.Location = New System.Drawing.Point(16, 20)
        Me.SendTypeOptions.Name = "uo_envios"
        Me.SendTypeOptions.Size = New System.Drawing.Size(165, 56)
        Me.SendTypeOptions.TabIndex = 0
        Me.SendTypeOptions.Text = "Otros (Mail, Ftp)"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(420, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 23)
        Me.Label5.TabIndex = 60
        Me.Label5.Text = "Fecha Final"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StartDateLabel
        '
        Me.StartDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateLabel.Location = New System.Drawing.Point(180, 5)
        Me.StartDateLabel.Name = "LblFecha"
        Me.StartDateLabel.Size = New System.Drawing.Size(79, 23)
        Me.StartDateLabel.TabIndex = 56
        Me.StartDateLabel.Text = "Fecha Inicial"
        Me.StartDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SalesGroup
        '
        Me.SalesGroup.BackColor = System.Drawing.Color.White
        Me.SalesGroup.Controls.Add(Me.ForceReceiptCheck)
        Me.SalesGroup.Controls.Add(Me.AddTerminalsButton)
        Me.SalesGroup.Controls.Add(Me.ClearTerminalsButton)
        Me.SalesGroup.Controls.Add(Me.SelectAllTerminalsButton)
        Me.SalesGroup.Controls.Add(Me.TerminalsGrid)
        Me.SalesGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesGroup.Location = New System.Drawing.Point(5, 125)
        Me.SalesGroup.Name = "gp_ventas"
        Me.SalesGroup.Size = New System.Drawing.Size(370, 386)
        Me.SalesGroup.TabIndex = 1
        Me.SalesGroup.TabStop = False
        Me.SalesGroup.Text = "Datos de Ventas"
        '
        'ForceReceiptCheck
        '
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.ForceReceiptCheck.Appearance = Appearance3
        Me.ForceReceiptCheck.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ForceReceiptCheck.Location = New System.Drawing.Point(3, 363)
        Me.ForceReceiptCheck.Name = "ForzarRecepcionDeDocumentosUltraCheckEditor"
        Me.ForceReceiptCheck.Size = New System.Drawing.Size(364, 20)
        Me.ForceReceiptCheck.TabIndex = 88
        Me.ForceReceiptCheck.Text = "Actualizar documentos ya recibidos"
        '
        'AddTerminalsButton
        '
        Me.AddTerminalsButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AddTerminalsButton.BackColor = System.Drawing.Color.Transparent
        Me.AddTerminalsButton.CausesValidation = False
        Me.AddTerminalsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddTerminalsButton.Location = New System.Drawing.Point(96, 314)
        Me.AddTerminalsButton.Name = "zbtn_cargarTerminalesLineControl"
        Me.AddTerminalsButton.Size = New System.Drawing.Size(179, 44)
        Me.AddTerminalsButton.TabIndex = 72
        Me.AddTerminalsButton.TabStop = False
        Me.AddTerminalsButton.Text = "Añadir Terminales"
        Me.AddTerminalsButton.UseVisualStyleBackColor = True
        '
        'ClearTerminalsButton
        '
        Me.ClearTerminalsButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearTerminalsButton.CausesValidation = False
        Me.ClearTerminalsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearTerminalsButton.Location = New System.Drawing.Point(288, 314)
        Me.ClearTerminalsButton.Name = "zbtn_ningun_term_BorrarLineaLC"
        Me.ClearTerminalsButton.Size = New System.Drawing.Size(72, 44)
        Me.ClearTerminalsButton.TabIndex = 64
        Me.ClearTerminalsButton.TabStop = False
        Me.ClearTerminalsButton.Text = "NINGUNO"
        Me.ClearTerminalsButton.UseVisualStyleBackColor = True
        '
        'SelectAllTerminalsButton
        '
        Me.SelectAllTerminalsButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllTerminalsButton.CausesValidation = False
        Me.SelectAllTerminalsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllTerminalsButton.Location = New System.Drawing.Point(11, 314)
        Me.SelectAllTerminalsButton.Name = "zbtn_todos_term_BorrarTodoLC"
        Me.SelectAllTerminalsButton.Size = New System.Drawing.Size(72, 44)
        Me.SelectAllTerminalsButton.TabIndex = 62
        Me.SelectAllTerminalsButton.TabStop = False
        Me.SelectAllTerminalsButton.Text = "TODOS"
        Me.SelectAllTerminalsButton.UseVisualStyleBackColor = True
        '
        'TerminalsGrid
        '
        Me.TerminalsGrid.ArribaAbajo = False
        Me.TerminalsGrid.AsignarLayoutEdicion = False
        Me.TerminalsGrid.AsignarLayoutLectura = True
        Me.TerminalsGrid.BloquearEdicion = False
        Me.TerminalsGrid.DataSource = Me.TerminalsBindingSource
        Me.TerminalsGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 43
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 48
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 63
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 63
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 63
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 48
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        Me.TerminalsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.TerminalsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance4.BackColor = System.Drawing.Color.Lavender
        Appearance4.BackColor2 = System.Drawing.Color.SlateGray
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Appearance4.ForeColor = System.Drawing.Color.Black
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TerminalsGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Me.TerminalsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TerminalsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.Lavender
        Appearance6.ForeColor = System.Drawing.Color.Black
        Me.TerminalsGrid.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.Lavender
        Me.TerminalsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Me.TerminalsGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance8.BackColor = System.Drawing.Color.SlateGray
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Appearance8.ForeColor = System.Drawing.Color.White
        Me.TerminalsGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance8
        Me.TerminalsGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalsGrid.Location = New System.Drawing.Point(10, 20)
        Me.TerminalsGrid.Name = "ug_terminales"
        Me.TerminalsGrid.Size = New System.Drawing.Size(349, 288)
        Me.TerminalsGrid.TabIndex = 64
        '
        'TerminalsBindingSource
        '
        Me.TerminalsBindingSource.DataMember = "TermLineControl"
        Me.TerminalsBindingSource.DataSource = Me.TerminalsDataSet
        '
        'TerminalsDataSet
        '
        Me.TerminalsDataSet.DataSetName = "DsTermLineControl"
        Me.TerminalsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KeyboardPanel
        '
        Me.KeyboardPanel.BackColor = System.Drawing.SystemColors.Control
        Me.KeyboardPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyboardPanel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardPanel.Location = New System.Drawing.Point(0, 0)
        Me.KeyboardPanel.Name = "zteclado2"
        Me.KeyboardPanel.Size = New System.Drawing.Size(822, 352)
        Me.KeyboardPanel.TabIndex = 71
        Me.KeyboardPanel.zColorFondoTitulo = System.Drawing.Color.White
        Me.KeyboardPanel.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.KeyboardPanel.zControlTexto = Nothing
        Me.KeyboardPanel.zCursores = False
        Me.KeyboardPanel.zEntradaTexto = False
        Me.KeyboardPanel.zEnviarPulsacionToParentOwner = False
        Me.KeyboardPanel.zPosicionFija = True
        Me.KeyboardPanel.zTitulo = "Descripción Teclado"
        Me.KeyboardPanel.zVisualizarTitulo = False
        '
        'PurchasesGroup
        '
        Me.PurchasesGroup.BackColor = System.Drawing.Color.White
        Me.PurchasesGroup.Controls.Add(Me.PosSalesCheck)
        Me.PurchasesGroup.Controls.Add(Me.ManufacturingCheck)
        Me.PurchasesGroup.Controls.Add(Me.PurchaseDataCheck)
        Me.PurchasesGroup.Controls.Add(Me.PurchaseDataGroup)
        Me.PurchasesGroup.Controls.Add(Me.StockCheck)
        Me.PurchasesGroup.Controls.Add(Me.PresenceControlCheck)
        Me.PurchasesGroup.Controls.Add(Me.CentralOrdersCheck)
        Me.PurchasesGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PurchasesGroup.Location = New System.Drawing.Point(613, 125)
        Me.PurchasesGroup.Name = "gp_compras"
        Me.PurchasesGroup.Size = New System.Drawing.Size(214, 386)
        Me.PurchasesGroup.TabIndex = 2
        Me.PurchasesGroup.TabStop = False
        Me.PurchasesGroup.Text = "Otros Datos"
        '
        'PosSalesCheck
        '
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.SizeInPoints = 9.0!
        Me.PosSalesCheck.Appearance = Appearance9
        Me.PosSalesCheck.Checked = True
        Me.PosSalesCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PosSalesCheck.Location = New System.Drawing.Point(6, 31)
        Me.PosSalesCheck.Name = "uchk_Ventas_TPV"
        Me.PosSalesCheck.Size = New System.Drawing.Size(167, 19)
        Me.PosSalesCheck.TabIndex = 73
        Me.PosSalesCheck.Text = "Ventas TPV"
        '
        'ManufacturingCheck
        '
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.SizeInPoints = 9.0!
        Me.ManufacturingCheck.Appearance = Appearance10
        Me.ManufacturingCheck.Location = New System.Drawing.Point(6, 127)
        Me.ManufacturingCheck.Name = "chk_fabricacion"
        Me.ManufacturingCheck.Size = New System.Drawing.Size(202, 20)
        Me.ManufacturingCheck.TabIndex = 72
        Me.ManufacturingCheck.Text = "Fabricación"
        '
        'PurchaseDataCheck
        '
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.SizeInPoints = 9.0!
        Me.PurchaseDataCheck.Appearance = Appearance11
        Me.PurchaseDataCheck.Location = New System.Drawing.Point(6, 153)
        Me.PurchaseDataCheck.Name = "uchk_edatoscompra"
        Me.PurchaseDataCheck.Size = New System.Drawing.Size(202, 20)
        Me.PurchaseDataCheck.TabIndex = 66
        Me.PurchaseDataCheck.Text = "Datos de Compras"
        '
        'PurchaseDataGroup
        '
        Me.PurchaseDataGroup.Controls.Add(Me.OrdersCheck)
        Me.PurchaseDataGroup.Controls.Add(Me.InvoicesCheck)
        Me.PurchaseDataGroup.Controls.Add(Me.TransfersCheck)
        Me.PurchaseDataGroup.Controls.Add(Me.AdjustmentsCheck)
        Me.PurchaseDataGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PurchaseDataGroup.Location = New System.Drawing.Point(20, 175)
        Me.PurchaseDataGroup.Name = "gp_datos_compra"
        Me.PurchaseDataGroup.Size = New System.Drawing.Size(183, 124)
        Me.PurchaseDataGroup.TabIndex = 67
        Me.PurchaseDataGroup.TabStop = False
        '
        'OrdersCheck
        '
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.SizeInPoints = 9.0!
        Me.OrdersCheck.Appearance = Appearance12
        Me.OrdersCheck.Location = New System.Drawing.Point(6, 65)
        Me.OrdersCheck.Name = "chk_pedidos"
        Me.OrdersCheck.Size = New System.Drawing.Size(94, 17)
        Me.OrdersCheck.TabIndex = 73
        Me.OrdersCheck.Text = "Pedidos"
        '
        'InvoicesCheck
        '
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.SizeInPoints = 9.0!
        Me.InvoicesCheck.Appearance = Appearance13
        Me.InvoicesCheck.Location = New System.Drawing.Point(6, 87)
        Me.InvoicesCheck.Name = "chk_facturas"
        Me.InvoicesCheck.Size = New System.Drawing.Size(147, 24)
        Me.InvoicesCheck.TabIndex = 72
        Me.InvoicesCheck.Text = "Albaranes y Facturas"
        '
        'TransfersCheck
        '
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.SizeInPoints = 9.0!
        Me.TransfersCheck.Appearance = Appearance14
        Me.TransfersCheck.Location = New System.Drawing.Point(6, 42)
        Me.TransfersCheck.Name = "chk_traspasos"
        Me.TransfersCheck.Size = New System.Drawing.Size(94, 17)
        Me.TransfersCheck.TabIndex = 72
        Me.TransfersCheck.Text = "Traspasos"
        '
        'AdjustmentsCheck
        '
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.FontData.SizeInPoints = 9.0!
        Me.AdjustmentsCheck.Appearance = Appearance15
        Me.AdjustmentsCheck.Location = New System.Drawing.Point(6, 19)
        Me.AdjustmentsCheck.Name = "chk_regularizaciones"
        Me.AdjustmentsCheck.Size = New System.Drawing.Size(125, 17)
        Me.AdjustmentsCheck.TabIndex = 72
        Me.AdjustmentsCheck.Text = "Regularizaciones"
        '
        'StockCheck
        '
        Appearance16.FontData.BoldAsString = "True"
        Appearance16.FontData.SizeInPoints = 9.0!
        Me.StockCheck.Appearance = Appearance16
        Me.StockCheck.Location = New System.Drawing.Point(6, 104)
        Me.StockCheck.Name = "chk_comprobacion_stock"
        Me.StockCheck.Size = New System.Drawing.Size(203, 17)
        Me.StockCheck.TabIndex = 71
        Me.StockCheck.Text = "Comprobación Stock"
        '
        'PresenceControlCheck
        '
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.SizeInPoints = 9.0!
        Me.PresenceControlCheck.Appearance = Appearance17
        Me.PresenceControlCheck.Location = New System.Drawing.Point(6, 56)
        Me.PresenceControlCheck.Name = "chk_ControlP"
        Me.PresenceControlCheck.Size = New System.Drawing.Size(201, 19)
        Me.PresenceControlCheck.TabIndex = 70
        Me.PresenceControlCheck.Text = "Control de Presencia"
        '
        'CentralOrdersCheck
        '
        Appearance18.FontData.BoldAsString = "True"
        Appearance18.FontData.SizeInPoints = 9.0!
        Me.CentralOrdersCheck.Appearance = Appearance18
        Me.CentralOrdersCheck.Location = New System.Drawing.Point(6, 81)
        Me.CentralOrdersCheck.Name = "uchk_epedidos"
        Me.CentralOrdersCheck.Size = New System.Drawing.Size(201, 17)
        Me.CentralOrdersCheck.TabIndex = 67
        Me.CentralOrdersCheck.Text = "Pedidos a Central"
        '
        'SeriesGroup
        '
        Me.SeriesGroup.BackColor = System.Drawing.Color.White
        Me.SeriesGroup.Controls.Add(Me.ClearSeriesButton)
        Me.SeriesGroup.Controls.Add(Me.SelectAllSeriesButton)
        Me.SeriesGroup.Controls.Add(Me.SeriesGrid)
        Me.SeriesGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesGroup.Location = New System.Drawing.Point(381, 125)
        Me.SeriesGroup.Name = "gp_series"
        Me.SeriesGroup.Size = New System.Drawing.Size(226, 386)
        Me.SeriesGroup.TabIndex = 70
        Me.SeriesGroup.TabStop = False
        Me.SeriesGroup.Text = "Datos de Facturación"
        '
        'ClearSeriesButton
        '
        Me.ClearSeriesButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearSeriesButton.CausesValidation = False
        Me.ClearSeriesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearSeriesButton.Location = New System.Drawing.Point(148, 314)
        Me.ClearSeriesButton.Name = "btn_ningunSerie"
        Me.ClearSeriesButton.Size = New System.Drawing.Size(72, 44)
        Me.ClearSeriesButton.TabIndex = 69
        Me.ClearSeriesButton.TabStop = False
        Me.ClearSeriesButton.Text = "NINGUNO"
        Me.ClearSeriesButton.UseVisualStyleBackColor = True
        '
        'SelectAllSeriesButton
        '
        Me.SelectAllSeriesButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllSeriesButton.CausesValidation = False
        Me.SelectAllSeriesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllSeriesButton.Location = New System.Drawing.Point(6, 314)
        Me.SelectAllSeriesButton.Name = "btn_todosSerie"
        Me.SelectAllSeriesButton.Size = New System.Drawing.Size(72, 44)
        Me.SelectAllSeriesButton.TabIndex = 68
        Me.SelectAllSeriesButton.TabStop = False
        Me.SelectAllSeriesButton.Text = "TODOS"
        Me.SelectAllSeriesButton.UseVisualStyleBackColor = True
        '
        'SeriesGrid
        '
        Me.SeriesGrid.ArribaAbajo = False
        Me.SeriesGrid.AsignarLayoutEdicion = False
        Me.SeriesGrid.AsignarLayoutLectura = True
        Me.SeriesGrid.BloquearEdicion = False
        Me.SeriesGrid.DataSource = Me.SeriesBindingSource
        UltraGridColumn7.Header.VisiblePosition = 0
        UltraGridColumn8.Header.VisiblePosition = 1
        UltraGridColumn9.Header.VisiblePosition = 2
        UltraGridColumn10.Header.VisiblePosition = 3
        UltraGridColumn11.Header.VisiblePosition = 4
        UltraGridColumn12.Header.VisiblePosition = 5
        UltraGridColumn13.Header.VisiblePosition = 6
        UltraGridColumn14.Header.VisiblePosition = 7
        UltraGridColumn15.Header.VisiblePosition = 8
        UltraGridColumn16.Header.VisiblePosition = 9
        UltraGridColumn17.Header.VisiblePosition = 10
        UltraGridColumn18.Header.VisiblePosition = 11
        UltraGridColumn19.Header.VisiblePosition = 12
        UltraGridColumn20.Header.VisiblePosition = 13
        UltraGridColumn21.Header.VisiblePosition = 14
        UltraGridColumn22.Header.VisiblePosition = 15
        UltraGridColumn23.Header.VisiblePosition = 16
        UltraGridColumn24.Header.VisiblePosition = 17
        UltraGridColumn25.Header.VisiblePosition = 18
        UltraGridColumn26.Header.VisiblePosition = 19
        UltraGridColumn27.Header.VisiblePosition = 20
        UltraGridColumn28.Header.VisiblePosition = 21
        UltraGridColumn29.Header.VisiblePosition = 22
        UltraGridColumn30.Header.VisiblePosition = 23
        UltraGridColumn31.Header.VisiblePosition = 24
        UltraGridColumn32.Header.VisiblePosition = 25
        UltraGridColumn33.Header.VisiblePosition = 26
        UltraGridColumn34.Header.VisiblePosition = 27
        UltraGridColumn35.Header.VisiblePosition = 28
        UltraGridColumn36.Header.VisiblePosition = 29
        UltraGridColumn37.Header.VisiblePosition = 30
        UltraGridColumn38.Header.VisiblePosition = 31
        UltraGridColumn39.Header.VisiblePosition = 32
        UltraGridColumn40.Header.VisiblePosition = 33
        UltraGridColumn41.Header.VisiblePosition = 34
        UltraGridColumn42.Header.VisiblePosition = 35
        UltraGridColumn43.Header.VisiblePosition = 36
        UltraGridColumn44.Header.VisiblePosition = 37
        UltraGridColumn45.Header.VisiblePosition = 38
        UltraGridColumn46.Header.VisiblePosition = 39
        UltraGridColumn47.Header.VisiblePosition = 40
        UltraGridColumn48.Header.VisiblePosition = 41
        UltraGridColumn49.Header.VisiblePosition = 42
        UltraGridColumn50.Header.VisiblePosition = 43
        UltraGridColumn51.Header.VisiblePosition = 44
        UltraGridColumn52.Header.VisiblePosition = 45
        UltraGridColumn53.Header.VisiblePosition = 46
        UltraGridColumn54.Header.VisiblePosition = 47
        UltraGridColumn55.Header.VisiblePosition = 48
        UltraGridColumn56.Header.VisiblePosition = 49
        UltraGridColumn57.Header.VisiblePosition = 50
        UltraGridColumn58.Header.VisiblePosition = 51
        UltraGridColumn59.Header.VisiblePosition = 52
        UltraGridColumn60.Header.VisiblePosition = 53
        UltraGridColumn61.Header.VisiblePosition = 54
        UltraGridColumn62.Header.VisiblePosition = 55
        UltraGridColumn63.Header.VisiblePosition = 56
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61, UltraGridColumn62, UltraGridColumn63})
        Me.SeriesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.SeriesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance19.BackColor = System.Drawing.Color.Lavender
        Appearance19.BackColor2 = System.Drawing.Color.SlateGray
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance19.FontData.BoldAsString = "True"
        Appearance19.FontData.Name = "Arial"
        Appearance19.FontData.SizeInPoints = 9.0!
        Appearance19.ForeColor = System.Drawing.Color.Black
        Appearance19.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.SeriesGrid.DisplayLayout.Override.HeaderAppearance = Appearance19
        Me.SeriesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance20.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SeriesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.Lavender
        Appearance21.ForeColor = System.Drawing.Color.Black
        Me.SeriesGrid.DisplayLayout.Override.RowAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.Lavender
        Me.SeriesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance22
        Me.SeriesGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance23.BackColor = System.Drawing.Color.SlateGray
        Appearance23.FontData.BoldAsString = "True"
        Appearance23.FontData.Name = "Arial"
        Appearance23.FontData.SizeInPoints = 9.0!
        Appearance23.ForeColor = System.Drawing.Color.White
        Me.SeriesGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance23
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
        'KeyboardButton
        '
        Me.KeyboardButton.Appearance = Appearance24
        Me.KeyboardButton.BackColor = System.Drawing.Color.Transparent
        Me.KeyboardButton.ConHover = True
        Me.KeyboardButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.KeyboardButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.KeyboardButton.Image = Nothing
        Me.KeyboardButton.Location = New System.Drawing.Point(368, 13)
        Me.KeyboardButton.Name = "btn_teclado"
        Me.KeyboardButton.PressedAppearance = Appearance24
        Me.KeyboardButton.Size = New System.Drawing.Size(119, 40)
        Me.KeyboardButton.TabIndex = 66
        Me.KeyboardButton.Text = "TECLADO"
        Me.KeyboardButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KeyboardButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance25
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(16, 13)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance25
        Me.ExitButton.Size = New System.Drawing.Size(119, 40)
        Me.ExitButton.TabIndex = 7
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'SendButton
        '
        Me.SendButton.Appearance = Appearance26
        Me.SendButton.BackColor = System.Drawing.Color.Transparent
        Me.SendButton.ConHover = True
        Me.SendButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SendButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SendButton.Image = Nothing
        Me.SendButton.Location = New System.Drawing.Point(697, 13)
        Me.SendButton.Name = "btn_enviar"
        Me.SendButton.PressedAppearance = Appearance26
        Me.SendButton.Size = New System.Drawing.Size(119, 40)
        Me.SendButton.TabIndex = 6
        Me.SendButton.Text = "ENVIAR"
        Me.SendButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SendButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance27
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(165, 13)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance27
        Me.HelpButton.Size = New System.Drawing.Size(119, 40)
        Me.HelpButton.TabIndex = 4
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'SendingLabel
        '
        Appearance28.BackColor = System.Drawing.Color.Transparent
        Appearance28.BackColor2 = System.Drawing.Color.Transparent
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance28.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance28.BorderColor = System.Drawing.Color.Transparent
        Appearance28.BorderColor3DBase = System.Drawing.Color.Red
        Appearance28.FontData.BoldAsString = "True"
        Appearance28.FontData.Name = "Arial"
        Appearance28.FontData.SizeInPoints = 12.0!
        Appearance28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance28.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance28.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.SendingLabel.Appearance = Appearance28
        Me.SendingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.SendingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.SendingLabel.Location = New System.Drawing.Point(4, 3)
        Me.SendingLabel.Name = "lbl_envio"
        Me.SendingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SendingLabel.Size = New System.Drawing.Size(825, 61)
        Me.SendingLabel.TabIndex = 65
        Me.SendingLabel.Text = "PROCESANDO ENVIO . . ."
        '
        'MessageGroup
        '
        Me.MessageGroup.BackColor = System.Drawing.Color.White
        Me.MessageGroup.Controls.Add(Me.MessageEditor)
        Me.MessageGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageGroup.Location = New System.Drawing.Point(5, 514)
        Me.MessageGroup.Name = "GroupBoxMensaje"
        Me.MessageGroup.Size = New System.Drawing.Size(822, 115)
        Me.MessageGroup.TabIndex = 66
        Me.MessageGroup.TabStop = False
        Me.MessageGroup.Text = "Mensaje"
        '
        'MessageEditor
        '
        Me.MessageEditor.AcceptsReturn = True
        Me.MessageEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageEditor.Location = New System.Drawing.Point(6, 17)
        Me.MessageEditor.Multiline = True
        Me.MessageEditor.Name = "txt_mensaje"
        Me.MessageEditor.Size = New System.Drawing.Size(809, 91)
        Me.MessageEditor.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.StartDateLabel)
        Me.Panel1.Controls.Add(Me.EndDateLabel)
        Me.Panel1.Controls.Add(Me.FechaInicial)
        Me.Panel1.Controls.Add(Me.SearchStartDateButton)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.SearchEndDateButton)
        Me.Panel1.Location = New System.Drawing.Point(5, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(822, 35)
        Me.Panel1.TabIndex = 71
        '
        'EndDateLabel
        '
        Me.EndDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateLabel.Location = New System.Drawing.Point(505, 5)
        Me.EndDateLabel.Name = "FechaFinal"
        Me.EndDateLabel.Size = New System.Drawing.Size(84, 23)
        Me.EndDateLabel.TabIndex = 61
        Me.EndDateLabel.Text = "99/99/9999"
        Me.EndDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndDateLabel.Value = "99/99/9999"
        Me.EndDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'FechaInicial
        '
        Me.FechaInicial.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FechaInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaInicial.Location = New System.Drawing.Point(265, 5)
        Me.FechaInicial.Name = "FechaInicial"
        Me.FechaInicial.Size = New System.Drawing.Size(84, 23)
        Me.FechaInicial.TabIndex = 57
        Me.FechaInicial.Text = "99/99/9999"
        Me.FechaInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FechaInicial.Value = "99/99/9999"
        Me.FechaInicial.VerFechaLimite = New Date(CType(0, Long))
        '
        'SearchStartDateButton
        '
        Me.SearchStartDateButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchStartDateButton.CausesValidation = False
        Me.SearchStartDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchStartDateButton.Location = New System.Drawing.Point(355, 5)
        Me.SearchStartDateButton.Name = "BuscarFec1"
        Me.SearchStartDateButton.Size = New System.Drawing.Size(46, 23)
        Me.SearchStartDateButton.TabIndex = 58
        Me.SearchStartDateButton.TabStop = False
        Me.SearchStartDateButton.Tag = "1"
        Me.SearchStartDateButton.Text = ". . ."
        Me.SearchStartDateButton.UseVisualStyleBackColor = True
        '
        'SearchEndDateButton
        '
        Me.SearchEndDateButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchEndDateButton.CausesValidation = False
        Me.SearchEndDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchEndDateButton.Location = New System.Drawing.Point(595, 5)
        Me.SearchEndDateButton.Name = "BuscarFec2"
        Me.SearchEndDateButton.Size = New System.Drawing.Size(46, 23)
        Me.SearchEndDateButton.TabIndex = 59
        Me.SearchEndDateButton.TabStop = False
        Me.SearchEndDateButton.Tag = "2"
        Me.SearchEndDateButton.Text = ". . ."
        Me.SearchEndDateButton.UseVisualStyleBackColor = True
        '
        'FormEnvioTAC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(834, 704)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormEnvioTAC"
        Me.ShowInTaskbar = False
        Me.Text = "ENVIAR VENTAS DE TERMINAL A CENTRAL"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ParamsGroup.ResumeLayout(False)
        Me.ParamsGroup.PerformLayout()
        CType(Me.DestinationPathBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SendTypeOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SalesGroup.ResumeLayout(False)
        CType(Me.TerminalsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PurchasesGroup.ResumeLayout(False)
        Me.PurchaseDataGroup.ResumeLayout(False)
        Me.SeriesGroup.ResumeLayout(False)
        CType(Me.SeriesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MessageGroup.ResumeLayout(False)
        Me.MessageGroup.PerformLayout()
        CType(Me.MessageEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ParamsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SalesGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PurchasesGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SendTypeOptions As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents DestinationPathBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SearchEndDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchStartDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FechaInicial As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StartDateLabel As System.Windows.Forms.Label
    Friend WithEvents ClearTerminalsButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SelectAllTerminalsButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SendButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CentralOrdersCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents PurchaseDataCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents PathBrowseButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SendingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TerminalsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents SinglePathCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SeriesGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SeriesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents SeriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SeriesDataSet As CapaDatos.DsSeries
    Friend WithEvents ClearSeriesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SelectAllSeriesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents PresenceControlCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents MessageGroup As System.Windows.Forms.GroupBox
    Friend WithEvents MessageEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents KeyboardButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents KeyboardPanel As CapaUtil.zTecladoTactil
    Friend WithEvents StockCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents PurchaseDataGroup As System.Windows.Forms.GroupBox
    Friend WithEvents InvoicesCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents TransfersCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents AdjustmentsCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents OrdersCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents ManufacturingCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents AddTerminalsButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TerminalsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TerminalsDataSet As CapaDatos_Comunicaciones.DsTermLineControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PosSalesCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents ForceReceiptCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
End Class
