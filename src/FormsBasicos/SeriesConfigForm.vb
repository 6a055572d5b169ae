Imports System.ComponentModel
Imports CapaDatos
Imports CapaDatos_Gestion
Imports CapaDatos_Stocks
Imports CapaRecursos
Imports CapaUtil
Imports CapaUtil.zColeccionesUtil
Imports CapaUtil.zRutinasBD
Imports ControlFiscal
Imports Traducs

Partial Public Class SeriesConfigForm
    Inherits CapaUtil.zFormBase


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        _components = New ComponentModel.Container()
        Dim PerfilCertifFirmaDigitalLabel As System.Windows.Forms.Label
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BuscarAlmacenCompra = New CapaUtil.TellaNoBotonBuscador()
        Me.Almacen_Compra = New CapaUtil.TellaNoEditorNumerico()
        Me.SeriesBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.SeriesDataSet = New CapaDatos.DsSeries()
        Me.Serie_Bloqueada_Para_Facturas_Compras = New CapaUtil.TellaNoEditorCheck()
        Me.Serie_Bloqueada_Para_Albaranes_Compras = New CapaUtil.TellaNoEditorCheck()
        Me.Serie_Bloqueada_Para_Pedidos_Compras = New CapaUtil.TellaNoEditorCheck()
        Me.PriceChangeLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Avisar_Cambio_Precio_Compra = New CapaUtil.TellaNoEditorCheck()
        Me.SwiftLabel = New System.Windows.Forms.Label()
        Me.OpenLayoutSettingsButton = New CapaUtil.TellaNoBotonClick()
        Me.OpenSeriesListButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectAlbaranCompraLayoutButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectPedidoCompraLayoutButton = New CapaUtil.TellaNoBotonClick()
        Me.MovilLabel = New System.Windows.Forms.Label()
        Me.Disenyo_Albaranes_Compra = New CapaUtil.TellaNoLabelAsociado()
        Me.CuentaBancariaLabel = New System.Windows.Forms.Label()
        Me.Disenyos_Pedidos_Compra = New CapaUtil.TellaNoLabelAsociado()
        Me.Contadores = New CapaUtil.TellaNoBotonMto()
        Me.Contador_Facturas_Compra = New CapaUtil.TellaNoLabelFormat()
        Me.Contador_Pedidos_Compra = New CapaUtil.TellaNoLabelFormat()
        Me.Contador_Albaranes_Compras = New CapaUtil.TellaNoLabelFormat()
        Me.Recibir_Albaranes_De_Otra_Serie_Compras = New CapaUtil.TellaNoEditorCheck()
        Me.Recibir_Pedidos_De_Otra_Serie_Compras = New CapaUtil.TellaNoEditorCheck()
        Me.Cambiar_Albaranes_De_Serie_Compras = New CapaUtil.TellaNoEditorCheck()
        Me.Cambiar_Pedidos_De_Serie_Compras = New CapaUtil.TellaNoEditorCheck()
        Me.CodigoPostalLabel = New System.Windows.Forms.Label()
        Me.ProvinciaLabel = New System.Windows.Forms.Label()
        Me.PaisLabel = New System.Windows.Forms.Label()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PrefixEditor = New CapaUtil.TellaNoEditorTexto()
        Me.AlmacenLabel = New System.Windows.Forms.Label()
        Me.BuscarAlmacenVenta = New CapaUtil.TellaNoBotonBuscador()
        Me.Almacen_Venta = New CapaUtil.TellaNoEditorNumerico()
        Me.CertificadoLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.BuscarCertificadoDigital = New CapaUtil.TellaNoBotonBuscador()
        Me.CodSignaturaDigital = New CapaUtil.TellaNoEditorNumerico()
        Me.LblComentario_Repeticiones_TicFac = New System.Windows.Forms.Label()
        Me.Comentario_Repeticion_FacturasVenta = New CapaUtil.TellaNoEditorTexto()
        Me.AceptarButton = New CapaUtil.TellaNoBotonClick()
        Me.CancelarButton = New CapaUtil.TellaNoBotonClick()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Disenyo_RecibosSEPA = New CapaUtil.TellaNoLabelAsociado()
        Me.Serie_Bloqueada_Para_Facturas_Venta = New CapaUtil.TellaNoEditorCheck()
        Me.Serie_Bloqueada_Para_Albaranes_Venta = New CapaUtil.TellaNoEditorCheck()
        Me.Serie_Bloqueada_Para_Pedidos_Venta = New CapaUtil.TellaNoEditorCheck()
        Me.Serie_Bloqueada_Para_Presupuestos_Venta = New CapaUtil.TellaNoEditorCheck()
        Me.OpenCounterSetupButton = New CapaUtil.TellaNoBotonClick()
        Me.OpenCounterSetupTwoButton = New CapaUtil.TellaNoBotonClick()
        Me.OpenCounterDetailButton = New CapaUtil.TellaNoBotonClick()
        Me.OpenNumberingButton = New CapaUtil.TellaNoBotonClick()
        Me.OpenNumberingDetailButton = New CapaUtil.TellaNoBotonClick()
        Me.OpenPrintDefaultsButton = New CapaUtil.TellaNoBotonClick()
        Me.PrintLayoutLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.IbanLabel = New System.Windows.Forms.Label()
        Me.Serie_Para_Fra_Rectificativas = New CapaUtil.TellaNoEditorCheck()
        Me.Seleccionar_Disenyo_AlImprimir = New CapaUtil.TellaNoEditorCheck()
        Me.ContadoresDos = New CapaUtil.TellaNoBotonMto()
        Me.Contadores_Pedidos_Programados = New CapaUtil.TellaNoLabelFormat()
        Me.Contadores_Facturas_Venta = New CapaUtil.TellaNoLabelFormat()
        Me.Contadores_Albaranes_Venta = New CapaUtil.TellaNoLabelFormat()
        Me.Contadores_Pedidos_Venta = New CapaUtil.TellaNoLabelFormat()
        Me.Contadores_Presupuestos_Venta = New CapaUtil.TellaNoLabelFormat()
        Me.NumberingLabel = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.BuscarIva = New CapaUtil.TellaNoBotonBuscador()
        Me.Codigo_Iva = New CapaUtil.TellaNoEditorNumerico()
        Me.SepaLayoutLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.IvaLabel = New System.Windows.Forms.Label()
        Me.Iva_Incluidor_Venta = New CapaUtil.TellaNoEditorCheck()
        Me.Iva_Articulo_o_Iva_Cliente_Ventas = New CapaUtil.TellaNoEditorOption()
        Me.Num_Copias_Facturas_Ventas = New CapaUtil.TellaNoEditorNumerico()
        Me.WebLabel = New System.Windows.Forms.Label()
        Me.SelectReciboLayoutButton = New CapaUtil.TellaNoBotonClick()
        Me.DefaultSettingsLabel = New System.Windows.Forms.Label()
        Me.Disenyo_Recibos = New CapaUtil.TellaNoLabelAsociado()
        Me.SelectAlbaranNoValoradoLayoutButton = New CapaUtil.TellaNoBotonClick()
        Me.FaxLabel = New System.Windows.Forms.Label()
        Me.Disenyo_Albaranes_NOValorados_Venta = New CapaUtil.TellaNoLabelAsociado()
        Me.Recibir_Albaranes_De_Otra_Serie_Ventas = New CapaUtil.TellaNoEditorCheck()
        Me.Recibir_Pedidos_De_Otra_Serie_Ventas = New CapaUtil.TellaNoEditorCheck()
        Me.Recibir_Presupuestos_De_Otra_Serie_Ventas = New CapaUtil.TellaNoEditorCheck()
        Me.Cambiar_Albaranes_De_Serie_Ventas = New CapaUtil.TellaNoEditorCheck()
        Me.Cambiar_Pedidos_De_Serie_Ventas = New CapaUtil.TellaNoEditorCheck()
        Me.Cambiar_Presupuestos_De_Serie_Ventas = New CapaUtil.TellaNoEditorCheck()
        Me.Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas = New CapaUtil.TellaNoEditorCheck()
        Me.Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas = New CapaUtil.TellaNoEditorCheck()
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas = New CapaUtil.TellaNoEditorCheck()
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas = New CapaUtil.TellaNoEditorCheck()
        Me.SelectFacturaVentaLayoutButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectAlbaranVentaLayoutButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectPedidoVentaLayoutButton = New CapaUtil.TellaNoBotonClick()
        Me.Disenyos_Facturas_Venta = New CapaUtil.TellaNoLabelAsociado()
        Me.Disenyos_Albaranes_Venta = New CapaUtil.TellaNoLabelAsociado()
        Me.Disenyos_Pedidos_Venta = New CapaUtil.TellaNoLabelAsociado()
        Me.Disenyos_Presupuestos_Venta = New CapaUtil.TellaNoLabelAsociado()
        Me.SelectPresupuestoVentaLayoutButton = New CapaUtil.TellaNoBotonClick()
        Me.EmailLabel = New System.Windows.Forms.Label()
        Me.CounterSettingsLabel = New System.Windows.Forms.Label()
        Me.PurchaseSettingsLabel = New System.Windows.Forms.Label()
        Me.SalesSettingsLabel = New System.Windows.Forms.Label()
        Me.PrintSettingsLabel = New System.Windows.Forms.Label()
        Me.TaxSettingsLabel = New System.Windows.Forms.Label()
        Me.ReceivingSettingsLabel = New System.Windows.Forms.Label()
        Me.ShippingSettingsLabel = New System.Windows.Forms.Label()
        Me.NumberingTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TelefonosLabel = New System.Windows.Forms.Label()
        Me.Telefonos = New CapaUtil.TellaNoEditorTexto()
        Me.NifLabel = New System.Windows.Forms.Label()
        Me.Nif = New CapaUtil.TellaNoEditorTexto()
        Me.PoblacionLabel = New System.Windows.Forms.Label()
        Me.Poblacion = New CapaUtil.TellaNoEditorTexto()
        Me.DireccionLabel = New System.Windows.Forms.Label()
        Me.Direccion = New CapaUtil.TellaNoEditorTexto()
        Me.Nombre_ComercialLabel = New System.Windows.Forms.Label()
        Me.Nombre_Comercial = New CapaUtil.TellaNoEditorTexto()
        Me.Nombre_EmpresaLabel = New System.Windows.Forms.Label()
        Me.Nombre_Empresa = New CapaUtil.TellaNoEditorTexto()
        Me.PriceWarningLabel = New System.Windows.Forms.Label()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.Serie = New CapaUtil.TellaNoEditorTexto()
        Me.MainTab = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Serie_Inactiva = New CapaUtil.TellaNoEditorCheck()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Vencimientos_PorFechaFra_FechaOperacion = New CapaUtil.TellaNoEditorOption()
        Me.Label2 = New System.Windows.Forms.Label()
        PerfilCertifFirmaDigitalLabel = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Almacen_Compra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PrefixEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Almacen_Venta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodSignaturaDigital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Comentario_Repeticion_FacturasVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.Codigo_Iva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Iva_Articulo_o_Iva_Cliente_Ventas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Copias_Facturas_Ventas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NumberingTabPage.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Telefonos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nif, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Comercial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Empresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Serie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTab.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.Vencimientos_PorFechaFra_FechaOperacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 700)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        '
        'PerfilCertifFirmaDigitalLabel
        '
        PerfilCertifFirmaDigitalLabel.AutoSize = True
        PerfilCertifFirmaDigitalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        PerfilCertifFirmaDigitalLabel.Location = New System.Drawing.Point(495, 245)
        PerfilCertifFirmaDigitalLabel.Name = "PerfilCertifFirmaDigital"
        PerfilCertifFirmaDigitalLabel.Size = New System.Drawing.Size(140, 15)
        PerfilCertifFirmaDigitalLabel.TabIndex = 483
        PerfilCertifFirmaDigitalLabel.Text = "Perfil Cert. Firma Digital"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(951, 549)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.BuscarAlmacenCompra)
        Me.GroupBox2.Controls.Add(Me.Almacen_Compra)
        Me.GroupBox2.Controls.Add(Me.Serie_Bloqueada_Para_Facturas_Compras)
        Me.GroupBox2.Controls.Add(Me.Serie_Bloqueada_Para_Albaranes_Compras)
        Me.GroupBox2.Controls.Add(Me.Serie_Bloqueada_Para_Pedidos_Compras)
        Me.GroupBox2.Controls.Add(Me.PriceChangeLabel)
        Me.GroupBox2.Controls.Add(Me.Avisar_Cambio_Precio_Compra)
        Me.GroupBox2.Controls.Add(Me.SwiftLabel)
        Me.GroupBox2.Controls.Add(Me.OpenLayoutSettingsButton)
        Me.GroupBox2.Controls.Add(Me.OpenSeriesListButton)
        Me.GroupBox2.Controls.Add(Me.SelectAlbaranCompraLayoutButton)
        Me.GroupBox2.Controls.Add(Me.SelectPedidoCompraLayoutButton)
        Me.GroupBox2.Controls.Add(Me.MovilLabel)
        Me.GroupBox2.Controls.Add(Me.Disenyo_Albaranes_Compra)
        Me.GroupBox2.Controls.Add(Me.CuentaBancariaLabel)
        Me.GroupBox2.Controls.Add(Me.Disenyos_Pedidos_Compra)
        Me.GroupBox2.Controls.Add(Me.Contadores)
        Me.GroupBox2.Controls.Add(Me.Contador_Facturas_Compra)
        Me.GroupBox2.Controls.Add(Me.Contador_Pedidos_Compra)
        Me.GroupBox2.Controls.Add(Me.Contador_Albaranes_Compras)
        Me.GroupBox2.Controls.Add(Me.Recibir_Albaranes_De_Otra_Serie_Compras)
        Me.GroupBox2.Controls.Add(Me.Recibir_Pedidos_De_Otra_Serie_Compras)
        Me.GroupBox2.Controls.Add(Me.Cambiar_Albaranes_De_Serie_Compras)
        Me.GroupBox2.Controls.Add(Me.Cambiar_Pedidos_De_Serie_Compras)
        Me.GroupBox2.Controls.Add(Me.CodigoPostalLabel)
        Me.GroupBox2.Controls.Add(Me.ProvinciaLabel)
        Me.GroupBox2.Controls.Add(Me.PaisLabel)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(54, 29)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(844, 454)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Parámetros Compras"
        '
        'BuscarAlmacenCompra
        '
        Me.BuscarAlmacenCompra.CausesValidation = False
        Me.BuscarAlmacenCompra.Cfg01_ControlEnlace = Nothing
        Me.BuscarAlmacenCompra.Cfg02_TablaSQL = Nothing
        Me.BuscarAlmacenCompra.Cfg03_ColumnasSQL = "*"
        Me.BuscarAlmacenCompra.Cfg04_WhereSQL = ""
        Me.BuscarAlmacenCompra.Cfg05_OrderBySQL = ""
        Me.BuscarAlmacenCompra.Cfg06_Enlazado_A_Clave = False
        Me.BuscarAlmacenCompra.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarAlmacenCompra.Location = New System.Drawing.Point(241, 215)
        Me.BuscarAlmacenCompra.Name = "BuscarAlmacenCompra"
        Me.BuscarAlmacenCompra.Size = New System.Drawing.Size(35, 21)
        Me.BuscarAlmacenCompra.TabIndex = 488
        Me.BuscarAlmacenCompra.TabStop = False
        Me.BuscarAlmacenCompra.Text = "..."
        Me.BuscarAlmacenCompra.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarAlmacenCompra.UseVisualStyleBackColor = True
        '
        'Almacen_Compra
        '
        Me.Almacen_Compra.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Almacen_Compra", True))
        Me.Almacen_Compra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Almacen_Compra.Location = New System.Drawing.Point(188, 215)
        Me.Almacen_Compra.Name = "Almacen_Compra"
        Me.Almacen_Compra.Size = New System.Drawing.Size(47, 21)
        Me.Almacen_Compra.TabIndex = 473
        Me.Almacen_Compra.Value = Nothing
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
        'Serie_Bloqueada_Para_Facturas_Compras
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Serie_Bloqueada_Para_Facturas_Compras.Appearance = Appearance1
        Me.Serie_Bloqueada_Para_Facturas_Compras.BackColor = System.Drawing.Color.Transparent
        Me.Serie_Bloqueada_Para_Facturas_Compras.BitAsociado = 0
        Me.Serie_Bloqueada_Para_Facturas_Compras.BloquearEdicion = False
        Me.Serie_Bloqueada_Para_Facturas_Compras.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Serie_Bloqueada_Para_Facturas_Compras.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Serie_Bloqueada_Para_Facturas_Compras", True))
        Me.Serie_Bloqueada_Para_Facturas_Compras.Location = New System.Drawing.Point(478, 359)
        Me.Serie_Bloqueada_Para_Facturas_Compras.Name = "Serie_Bloqueada_Para_Facturas_Compras"
        Me.Serie_Bloqueada_Para_Facturas_Compras.Size = New System.Drawing.Size(328, 20)
        Me.Serie_Bloqueada_Para_Facturas_Compras.TabIndex = 472
        Me.Serie_Bloqueada_Para_Facturas_Compras.Text = "Serie Bloqueada para Facturas"
        '
        'Serie_Bloqueada_Para_Albaranes_Compras
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.Serie_Bloqueada_Para_Albaranes_Compras.Appearance = Appearance2
        Me.Serie_Bloqueada_Para_Albaranes_Compras.BackColor = System.Drawing.Color.Transparent
        Me.Serie_Bloqueada_Para_Albaranes_Compras.BitAsociado = 0
        Me.Serie_Bloqueada_Para_Albaranes_Compras.BloquearEdicion = False
        Me.Serie_Bloqueada_Para_Albaranes_Compras.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Serie_Bloqueada_Para_Albaranes_Compras.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Serie_Bloqueada_Para_Albaranes_Compras", True))
        Me.Serie_Bloqueada_Para_Albaranes_Compras.Location = New System.Drawing.Point(478, 333)
        Me.Serie_Bloqueada_Para_Albaranes_Compras.Name = "Serie_Bloqueada_Para_Albaranes_Compras"
        Me.Serie_Bloqueada_Para_Albaranes_Compras.Size = New System.Drawing.Size(328, 20)
        Me.Serie_Bloqueada_Para_Albaranes_Compras.TabIndex = 471
        Me.Serie_Bloqueada_Para_Albaranes_Compras.Text = "Serie Bloqueada para Albaranes"
        '
        'Serie_Bloqueada_Para_Pedidos_Compras
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.Serie_Bloqueada_Para_Pedidos_Compras.Appearance = Appearance3
        Me.Serie_Bloqueada_Para_Pedidos_Compras.BackColor = System.Drawing.Color.Transparent
        Me.Serie_Bloqueada_Para_Pedidos_Compras.BitAsociado = 0
        Me.Serie_Bloqueada_Para_Pedidos_Compras.BloquearEdicion = False
        Me.Serie_Bloqueada_Para_Pedidos_Compras.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Serie_Bloqueada_Para_Pedidos_Compras.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Serie_Bloqueada_Para_Pedidos_Compras", True))
        Me.Serie_Bloqueada_Para_Pedidos_Compras.Location = New System.Drawing.Point(478, 307)
        Me.Serie_Bloqueada_Para_Pedidos_Compras.Name = "Serie_Bloqueada_Para_Pedidos_Compras"
        Me.Serie_Bloqueada_Para_Pedidos_Compras.Size = New System.Drawing.Size(328, 20)
        Me.Serie_Bloqueada_Para_Pedidos_Compras.TabIndex = 470
        Me.Serie_Bloqueada_Para_Pedidos_Compras.Text = "Serie Bloqueada para Pedidos"
        '
        'PriceChangeLabel
        '
        Me.PriceChangeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PriceChangeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PriceChangeLabel.Cfg01_ControlEnlace = Nothing
        Me.PriceChangeLabel.cfg02_TablaLectura = Nothing
        Me.PriceChangeLabel.cfg03_ColumnaLectura = Nothing
        Me.PriceChangeLabel.cfg04_ColumnaMostrar = Nothing
        Me.PriceChangeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PriceChangeLabel.Location = New System.Drawing.Point(282, 215)
        Me.PriceChangeLabel.Name = "LblAlmacenCompra"
        Me.PriceChangeLabel.Size = New System.Drawing.Size(170, 20)
        Me.PriceChangeLabel.TabIndex = 469
        Me.PriceChangeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PriceChangeLabel.UseMnemonic = False
        '
        'Avisar_Cambio_Precio_Compra
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Me.Avisar_Cambio_Precio_Compra.Appearance = Appearance4
        Me.Avisar_Cambio_Precio_Compra.BackColor = System.Drawing.Color.Transparent
        Me.Avisar_Cambio_Precio_Compra.BitAsociado = 0
        Me.Avisar_Cambio_Precio_Compra.BloquearEdicion = False
        Me.Avisar_Cambio_Precio_Compra.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Avisar_Cambio_Precio_Compra.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Avisar_Cambio_Precio_Compra", True))
        Me.Avisar_Cambio_Precio_Compra.Location = New System.Drawing.Point(51, 396)
        Me.Avisar_Cambio_Precio_Compra.Name = "Avisar_Cambio_Precio_Compra"
        Me.Avisar_Cambio_Precio_Compra.Size = New System.Drawing.Size(312, 20)
        Me.Avisar_Cambio_Precio_Compra.TabIndex = 468
        Me.Avisar_Cambio_Precio_Compra.Text = "Avisar si se cambia precio de compra"
        '
        'SwiftLabel
        '
        Me.SwiftLabel.AutoSize = True
        Me.SwiftLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwiftLabel.Location = New System.Drawing.Point(48, 218)
        Me.SwiftLabel.Name = "Almacen_CompraLabel"
        Me.SwiftLabel.Size = New System.Drawing.Size(112, 15)
        Me.SwiftLabel.TabIndex = 466
        Me.SwiftLabel.Text = "Almacén Compras"
        '
        'OpenLayoutSettingsButton
        '
        Me.OpenLayoutSettingsButton.CausesValidation = False
        Me.OpenLayoutSettingsButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenLayoutSettingsButton.Image = Global.FormsBasicos.My.Resources.Resources.yvf
        Me.OpenLayoutSettingsButton.Location = New System.Drawing.Point(267, 340)
        Me.OpenLayoutSettingsButton.Name = "DisAlbaranCompraBorrar"
        Me.OpenLayoutSettingsButton.Size = New System.Drawing.Size(33, 21)
        Me.OpenLayoutSettingsButton.TabIndex = 466
        Me.OpenLayoutSettingsButton.TabStop = False
        Me.OpenLayoutSettingsButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OpenLayoutSettingsButton.UseVisualStyleBackColor = True
        '
        'OpenSeriesListButton
        '
        Me.OpenSeriesListButton.CausesValidation = False
        Me.OpenSeriesListButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenSeriesListButton.Image = Global.FormsBasicos.My.Resources.Resources.yvf
        Me.OpenSeriesListButton.Location = New System.Drawing.Point(266, 280)
        Me.OpenSeriesListButton.Name = "DisPedidoCompraBorrar"
        Me.OpenSeriesListButton.Size = New System.Drawing.Size(33, 21)
        Me.OpenSeriesListButton.TabIndex = 465
        Me.OpenSeriesListButton.TabStop = False
        Me.OpenSeriesListButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OpenSeriesListButton.UseVisualStyleBackColor = True
        '
        'SelectAlbaranCompraLayoutButton
        '
        Me.SelectAlbaranCompraLayoutButton.CausesValidation = False
        Me.SelectAlbaranCompraLayoutButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAlbaranCompraLayoutButton.Location = New System.Drawing.Point(227, 340)
        Me.SelectAlbaranCompraLayoutButton.Name = "DisAlbaranCompra"
        Me.SelectAlbaranCompraLayoutButton.Size = New System.Drawing.Size(35, 21)
        Me.SelectAlbaranCompraLayoutButton.TabIndex = 464
        Me.SelectAlbaranCompraLayoutButton.TabStop = False
        Me.SelectAlbaranCompraLayoutButton.Text = "..."
        Me.SelectAlbaranCompraLayoutButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SelectAlbaranCompraLayoutButton.UseVisualStyleBackColor = True
        '
        'SelectPedidoCompraLayoutButton
        '
        Me.SelectPedidoCompraLayoutButton.CausesValidation = False
        Me.SelectPedidoCompraLayoutButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPedidoCompraLayoutButton.Location = New System.Drawing.Point(226, 280)
        Me.SelectPedidoCompraLayoutButton.Name = "DisPedidoCompra"
        Me.SelectPedidoCompraLayoutButton.Size = New System.Drawing.Size(35, 21)
        Me.SelectPedidoCompraLayoutButton.TabIndex = 463
        Me.SelectPedidoCompraLayoutButton.TabStop = False
        Me.SelectPedidoCompraLayoutButton.Text = "..."
        Me.SelectPedidoCompraLayoutButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SelectPedidoCompraLayoutButton.UseVisualStyleBackColor = True
        '
        'MovilLabel
        '
        Me.MovilLabel.AutoSize = True
        Me.MovilLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MovilLabel.Location = New System.Drawing.Point(47, 320)
        Me.MovilLabel.Name = "Disenyo_Albaranes_CompraLabel"
        Me.MovilLabel.Size = New System.Drawing.Size(172, 15)
        Me.MovilLabel.TabIndex = 461
        Me.MovilLabel.Text = "Diseño Albaranes de Compra"
        '
        'Disenyo_Albaranes_Compra
        '
        Me.Disenyo_Albaranes_Compra.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Disenyo_Albaranes_Compra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Disenyo_Albaranes_Compra.Cfg01_ControlEnlace = Nothing
        Me.Disenyo_Albaranes_Compra.cfg02_TablaLectura = Nothing
        Me.Disenyo_Albaranes_Compra.cfg03_ColumnaLectura = Nothing
        Me.Disenyo_Albaranes_Compra.cfg04_ColumnaMostrar = Nothing
        Me.Disenyo_Albaranes_Compra.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SeriesBindingSource, "Disenyo_Albaranes_Compra", True))
        Me.Disenyo_Albaranes_Compra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Disenyo_Albaranes_Compra.Location = New System.Drawing.Point(51, 340)
        Me.Disenyo_Albaranes_Compra.Name = "Disenyo_Albaranes_Compra"
        Me.Disenyo_Albaranes_Compra.Size = New System.Drawing.Size(170, 21)
        Me.Disenyo_Albaranes_Compra.TabIndex = 462
        Me.Disenyo_Albaranes_Compra.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Disenyo_Albaranes_Compra.UseMnemonic = False
        '
        'CuentaBancariaLabel
        '
        Me.CuentaBancariaLabel.AutoSize = True
        Me.CuentaBancariaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CuentaBancariaLabel.Location = New System.Drawing.Point(47, 262)
        Me.CuentaBancariaLabel.Name = "Disenyos_Pedidos_CompraLabel"
        Me.CuentaBancariaLabel.Size = New System.Drawing.Size(160, 15)
        Me.CuentaBancariaLabel.TabIndex = 460
        Me.CuentaBancariaLabel.Text = "Diseño Pedidos de Compra"
        '
        'Disenyos_Pedidos_Compra
        '
        Me.Disenyos_Pedidos_Compra.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Disenyos_Pedidos_Compra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Disenyos_Pedidos_Compra.Cfg01_ControlEnlace = Nothing
        Me.Disenyos_Pedidos_Compra.cfg02_TablaLectura = Nothing
        Me.Disenyos_Pedidos_Compra.cfg03_ColumnaLectura = Nothing
        Me.Disenyos_Pedidos_Compra.cfg04_ColumnaMostrar = Nothing
        Me.Disenyos_Pedidos_Compra.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SeriesBindingSource, "Disenyos_Pedidos_Compra", True))
        Me.Disenyos_Pedidos_Compra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Disenyos_Pedidos_Compra.Location = New System.Drawing.Point(50, 280)
        Me.Disenyos_Pedidos_Compra.Name = "Disenyos_Pedidos_Compra"
        Me.Disenyos_Pedidos_Compra.Size = New System.Drawing.Size(170, 21)
        Me.Disenyos_Pedidos_Compra.TabIndex = 461
        Me.Disenyos_Pedidos_Compra.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Disenyos_Pedidos_Compra.UseMnemonic = False
        '
        'Contadores
        '
        Me.Contadores.CausesValidation = False
        Me.Contadores.Cfg01_ControlEnlace = Nothing
        Me.Contadores.Cfg02_FormMto = Nothing
        Me.Contadores.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Contadores.Location = New System.Drawing.Point(50, 165)
        Me.Contadores.Name = "Contadores"
        Me.Contadores.Size = New System.Drawing.Size(208, 26)
        Me.Contadores.TabIndex = 460
        Me.Contadores.TabStop = False
        Me.Contadores.Text = "Modificar Contador"
        Me.Contadores.UseVisualStyleBackColor = True
        '
        'Contador_Facturas_Compra
        '
        Me.Contador_Facturas_Compra.BackColor = System.Drawing.Color.White
        Me.Contador_Facturas_Compra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Contador_Facturas_Compra.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Contador_Facturas_Compra", True))
        Me.Contador_Facturas_Compra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Contador_Facturas_Compra.Location = New System.Drawing.Point(188, 135)
        Me.Contador_Facturas_Compra.Name = "Contador_Facturas_Compra"
        Me.Contador_Facturas_Compra.Size = New System.Drawing.Size(70, 21)
        Me.Contador_Facturas_Compra.TabIndex = 4
        Me.Contador_Facturas_Compra.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Contador_Facturas_Compra.Value = Nothing
        Me.Contador_Facturas_Compra.VerFechaLimite = New Date(CType(0, Long))
        '
        'Contador_Pedidos_Compra
        '
        Me.Contador_Pedidos_Compra.BackColor = System.Drawing.Color.White
        Me.Contador_Pedidos_Compra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Contador_Pedidos_Compra.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Contador_Pedidos_Compra", True))
        Me.Contador_Pedidos_Compra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Contador_Pedidos_Compra.Location = New System.Drawing.Point(188, 79)
        Me.Contador_Pedidos_Compra.Name = "Contador_Pedidos_Compra"
        Me.Contador_Pedidos_Compra.Size = New System.Drawing.Size(70, 21)
        Me.Contador_Pedidos_Compra.TabIndex = 2
        Me.Contador_Pedidos_Compra.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Contador_Pedidos_Compra.Value = Nothing
        Me.Contador_Pedidos_Compra.VerFechaLimite = New Date(CType(0, Long))
        '
        'Contador_Albaranes_Compras
        '
        Me.Contador_Albaranes_Compras.BackColor = System.Drawing.Color.White
        Me.Contador_Albaranes_Compras.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Contador_Albaranes_Compras.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Contador_Albaranes_Compras", True))
        Me.Contador_Albaranes_Compras.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Contador_Albaranes_Compras.Location = New System.Drawing.Point(188, 108)
        Me.Contador_Albaranes_Compras.Name = "Contador_Albaranes_Compras"
        Me.Contador_Albaranes_Compras.Size = New System.Drawing.Size(70, 21)
        Me.Contador_Albaranes_Compras.TabIndex = 2
        Me.Contador_Albaranes_Compras.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Contador_Albaranes_Compras.Value = Nothing
        Me.Contador_Albaranes_Compras.VerFechaLimite = New Date(CType(0, Long))
        '
        'Recibir_Albaranes_De_Otra_Serie_Compras
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.Recibir_Albaranes_De_Otra_Serie_Compras.Appearance = Appearance5
        Me.Recibir_Albaranes_De_Otra_Serie_Compras.BackColor = System.Drawing.Color.Transparent
        Me.Recibir_Albaranes_De_Otra_Serie_Compras.BitAsociado = 0
        Me.Recibir_Albaranes_De_Otra_Serie_Compras.BloquearEdicion = False
        Me.Recibir_Albaranes_De_Otra_Serie_Compras.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Recibir_Albaranes_De_Otra_Serie_Compras.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Recibir_Albaranes_De_Otra_Serie_Compras", True))
        Me.Recibir_Albaranes_De_Otra_Serie_Compras.Location = New System.Drawing.Point(478, 222)
        Me.Recibir_Albaranes_De_Otra_Serie_Compras.Name = "Recibir_Albaranes_De_Otra_Serie_Compras"
        Me.Recibir_Albaranes_De_Otra_Serie_Compras.Size = New System.Drawing.Size(328, 20)
        Me.Recibir_Albaranes_De_Otra_Serie_Compras.TabIndex = 11
        Me.Recibir_Albaranes_De_Otra_Serie_Compras.Text = "Permitir Recibir Albaranes de Otra Serie"
        '
        'Recibir_Pedidos_De_Otra_Serie_Compras
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.Recibir_Pedidos_De_Otra_Serie_Compras.Appearance = Appearance6
        Me.Recibir_Pedidos_De_Otra_Serie_Compras.BackColor = System.Drawing.Color.Transparent
        Me.Recibir_Pedidos_De_Otra_Serie_Compras.BitAsociado = 0
        Me.Recibir_Pedidos_De_Otra_Serie_Compras.BloquearEdicion = False
        Me.Recibir_Pedidos_De_Otra_Serie_Compras.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Recibir_Pedidos_De_Otra_Serie_Compras.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Recibir_Pedidos_De_Otra_Serie_Compras", True))
        Me.Recibir_Pedidos_De_Otra_Serie_Compras.Location = New System.Drawing.Point(478, 151)
        Me.Recibir_Pedidos_De_Otra_Serie_Compras.Name = "Recibir_Pedidos_De_Otra_Serie_Compras"
        Me.Recibir_Pedidos_De_Otra_Serie_Compras.Size = New System.Drawing.Size(328, 20)
        Me.Recibir_Pedidos_De_Otra_Serie_Compras.TabIndex = 10
        Me.Recibir_Pedidos_De_Otra_Serie_Compras.Text = "Permitir Recibir Pedidos de Otra Serie"
        '
        'Cambiar_Albaranes_De_Serie_Compras
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.Cambiar_Albaranes_De_Serie_Compras.Appearance = Appearance7
        Me.Cambiar_Albaranes_De_Serie_Compras.BackColor = System.Drawing.Color.Transparent
        Me.Cambiar_Albaranes_De_Serie_Compras.BitAsociado = 0
        Me.Cambiar_Albaranes_De_Serie_Compras.BloquearEdicion = False
        Me.Cambiar_Albaranes_De_Serie_Compras.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cambiar_Albaranes_De_Serie_Compras.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Cambiar_Albaranes_De_Serie_Compras", True))
        Me.Cambiar_Albaranes_De_Serie_Compras.Location = New System.Drawing.Point(478, 196)
        Me.Cambiar_Albaranes_De_Serie_Compras.Name = "Cambiar_Albaranes_De_Serie_Compras"
        Me.Cambiar_Albaranes_De_Serie_Compras.Size = New System.Drawing.Size(328, 20)
        Me.Cambiar_Albaranes_De_Serie_Compras.TabIndex = 9
        Me.Cambiar_Albaranes_De_Serie_Compras.Text = "Permitir Cambiar Albaranes a Otra Serie"
        '
        'Cambiar_Pedidos_De_Serie_Compras
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Me.Cambiar_Pedidos_De_Serie_Compras.Appearance = Appearance8
        Me.Cambiar_Pedidos_De_Serie_Compras.BackColor = System.Drawing.Color.Transparent
        Me.Cambiar_Pedidos_De_Serie_Compras.BitAsociado = 0
        Me.Cambiar_Pedidos_De_Serie_Compras.BloquearEdicion = False
        Me.Cambiar_Pedidos_De_Serie_Compras.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cambiar_Pedidos_De_Serie_Compras.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Cambiar_Pedidos_De_Serie_Compras", True))
        Me.Cambiar_Pedidos_De_Serie_Compras.Location = New System.Drawing.Point(478, 125)
        Me.Cambiar_Pedidos_De_Serie_Compras.Name = "Cambiar_Pedidos_De_Serie_Compras"
        Me.Cambiar_Pedidos_De_Serie_Compras.Size = New System.Drawing.Size(328, 20)
        Me.Cambiar_Pedidos_De_Serie_Compras.TabIndex = 7
        Me.Cambiar_Pedidos_De_Serie_Compras.Text = "Permitir Cambiar Pedidos a Otra Serie"
        '
        'CodigoPostalLabel
        '
        Me.CodigoPostalLabel.AutoSize = True
        Me.CodigoPostalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoPostalLabel.Location = New System.Drawing.Point(47, 137)
        Me.CodigoPostalLabel.Name = "Contador_Facturas_CompraLabel"
        Me.CodigoPostalLabel.Size = New System.Drawing.Size(105, 15)
        Me.CodigoPostalLabel.TabIndex = 4
        Me.CodigoPostalLabel.Text = "Número Facturas"
        '
        'ProvinciaLabel
        '
        Me.ProvinciaLabel.AutoSize = True
        Me.ProvinciaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProvinciaLabel.Location = New System.Drawing.Point(47, 110)
        Me.ProvinciaLabel.Name = "Contador_Albaranes_ComprasLabel"
        Me.ProvinciaLabel.Size = New System.Drawing.Size(113, 15)
        Me.ProvinciaLabel.TabIndex = 2
        Me.ProvinciaLabel.Text = "Número Albaranes"
        '
        'PaisLabel
        '
        Me.PaisLabel.AutoSize = True
        Me.PaisLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaisLabel.Location = New System.Drawing.Point(47, 83)
        Me.PaisLabel.Name = "Contador_Pedidos_CompraLabel"
        Me.PaisLabel.Size = New System.Drawing.Size(101, 15)
        Me.PaisLabel.TabIndex = 0
        Me.PaisLabel.Text = "Número Pedidos"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(951, 549)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Vencimientos_PorFechaFra_FechaOperacion)
        Me.GroupBox1.Controls.Add(Me.PrefixEditor)
        Me.GroupBox1.Controls.Add(Me.AlmacenLabel)
        Me.GroupBox1.Controls.Add(Me.BuscarAlmacenVenta)
        Me.GroupBox1.Controls.Add(Me.Almacen_Venta)
        Me.GroupBox1.Controls.Add(Me.CertificadoLabel)
        Me.GroupBox1.Controls.Add(Me.BuscarCertificadoDigital)
        Me.GroupBox1.Controls.Add(PerfilCertifFirmaDigitalLabel)
        Me.GroupBox1.Controls.Add(Me.CodSignaturaDigital)
        Me.GroupBox1.Controls.Add(Me.LblComentario_Repeticiones_TicFac)
        Me.GroupBox1.Controls.Add(Me.Comentario_Repeticion_FacturasVenta)
        Me.GroupBox1.Controls.Add(Me.AceptarButton)
        Me.GroupBox1.Controls.Add(Me.CancelarButton)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Disenyo_RecibosSEPA)
        Me.GroupBox1.Controls.Add(Me.Serie_Bloqueada_Para_Facturas_Venta)
        Me.GroupBox1.Controls.Add(Me.Serie_Bloqueada_Para_Albaranes_Venta)
        Me.GroupBox1.Controls.Add(Me.Serie_Bloqueada_Para_Pedidos_Venta)
        Me.GroupBox1.Controls.Add(Me.Serie_Bloqueada_Para_Presupuestos_Venta)
        Me.GroupBox1.Controls.Add(Me.OpenCounterSetupButton)
        Me.GroupBox1.Controls.Add(Me.OpenCounterSetupTwoButton)
        Me.GroupBox1.Controls.Add(Me.OpenCounterDetailButton)
        Me.GroupBox1.Controls.Add(Me.OpenNumberingButton)
        Me.GroupBox1.Controls.Add(Me.OpenNumberingDetailButton)
        Me.GroupBox1.Controls.Add(Me.OpenPrintDefaultsButton)
        Me.GroupBox1.Controls.Add(Me.PrintLayoutLabel)
        Me.GroupBox1.Controls.Add(Me.IbanLabel)
        Me.GroupBox1.Controls.Add(Me.Serie_Para_Fra_Rectificativas)
        Me.GroupBox1.Controls.Add(Me.Seleccionar_Disenyo_AlImprimir)
        Me.GroupBox1.Controls.Add(Me.ContadoresDos)
        Me.GroupBox1.Controls.Add(Me.Contadores_Pedidos_Programados)
        Me.GroupBox1.Controls.Add(Me.Contadores_Facturas_Venta)
        Me.GroupBox1.Controls.Add(Me.Contadores_Albaranes_Venta)
        Me.GroupBox1.Controls.Add(Me.Contadores_Pedidos_Venta)
        Me.GroupBox1.Controls.Add(Me.Contadores_Presupuestos_Venta)
        Me.GroupBox1.Controls.Add(Me.NumberingLabel)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.SelectReciboLayoutButton)
        Me.GroupBox1.Controls.Add(Me.DefaultSettingsLabel)
        Me.GroupBox1.Controls.Add(Me.Disenyo_Recibos)
        Me.GroupBox1.Controls.Add(Me.SelectAlbaranNoValoradoLayoutButton)
        Me.GroupBox1.Controls.Add(Me.FaxLabel)
        Me.GroupBox1.Controls.Add(Me.Disenyo_Albaranes_NOValorados_Venta)
        Me.GroupBox1.Controls.Add(Me.Recibir_Albaranes_De_Otra_Serie_Ventas)
        Me.GroupBox1.Controls.Add(Me.Recibir_Pedidos_De_Otra_Serie_Ventas)
        Me.GroupBox1.Controls.Add(Me.Recibir_Presupuestos_De_Otra_Serie_Ventas)
        Me.GroupBox1.Controls.Add(Me.Cambiar_Albaranes_De_Serie_Ventas)
        Me.GroupBox1.Controls.Add(Me.Cambiar_Pedidos_De_Serie_Ventas)
        Me.GroupBox1.Controls.Add(Me.Cambiar_Presupuestos_De_Serie_Ventas)
        Me.GroupBox1.Controls.Add(Me.Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas)
        Me.GroupBox1.Controls.Add(Me.Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas)
        Me.GroupBox1.Controls.Add(Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas)
        Me.GroupBox1.Controls.Add(Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas)
        Me.GroupBox1.Controls.Add(Me.SelectFacturaVentaLayoutButton)
        Me.GroupBox1.Controls.Add(Me.SelectAlbaranVentaLayoutButton)
        Me.GroupBox1.Controls.Add(Me.SelectPedidoVentaLayoutButton)
        Me.GroupBox1.Controls.Add(Me.Disenyos_Facturas_Venta)
        Me.GroupBox1.Controls.Add(Me.Disenyos_Albaranes_Venta)
        Me.GroupBox1.Controls.Add(Me.Disenyos_Pedidos_Venta)
        Me.GroupBox1.Controls.Add(Me.Disenyos_Presupuestos_Venta)
        Me.GroupBox1.Controls.Add(Me.SelectPresupuestoVentaLayoutButton)
        Me.GroupBox1.Controls.Add(Me.EmailLabel)
        Me.GroupBox1.Controls.Add(Me.CounterSettingsLabel)
        Me.GroupBox1.Controls.Add(Me.PurchaseSettingsLabel)
        Me.GroupBox1.Controls.Add(Me.SalesSettingsLabel)
        Me.GroupBox1.Controls.Add(Me.PrintSettingsLabel)
        Me.GroupBox1.Controls.Add(Me.TaxSettingsLabel)
        Me.GroupBox1.Controls.Add(Me.ReceivingSettingsLabel)
        Me.GroupBox1.Controls.Add(Me.ShippingSettingsLabel)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(928, 543)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Parámetros Ventas"
        '
        'PrefixEditor
        '
        Me.PrefixEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "VendedorNIF", True))
        Me.PrefixEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PrefixEditor.Location = New System.Drawing.Point(224, 178)
        Me.PrefixEditor.Name = "NIF_ForzadoVendedor"
        Me.PrefixEditor.Size = New System.Drawing.Size(158, 21)
        Me.PrefixEditor.TabIndex = 514
        '
        'AlmacenLabel
        '
        Me.AlmacenLabel.AutoSize = True
        Me.AlmacenLabel.BackColor = System.Drawing.Color.Transparent
        Me.AlmacenLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlmacenLabel.Location = New System.Drawing.Point(32, 181)
        Me.AlmacenLabel.Name = "lblNIF_ForzadoVendedor"
        Me.AlmacenLabel.Size = New System.Drawing.Size(143, 15)
        Me.AlmacenLabel.TabIndex = 513
        Me.AlmacenLabel.Text = "NIF forzado de vendedor"
        '
        'BuscarAlmacenVenta
        '
        Me.BuscarAlmacenVenta.CausesValidation = False
        Me.BuscarAlmacenVenta.Cfg01_ControlEnlace = Nothing
        Me.BuscarAlmacenVenta.Cfg02_TablaSQL = Nothing
        Me.BuscarAlmacenVenta.Cfg03_ColumnasSQL = "*"
        Me.BuscarAlmacenVenta.Cfg04_WhereSQL = ""
        Me.BuscarAlmacenVenta.Cfg05_OrderBySQL = ""
        Me.BuscarAlmacenVenta.Cfg06_Enlazado_A_Clave = False
        Me.BuscarAlmacenVenta.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarAlmacenVenta.Location = New System.Drawing.Point(690, 316)
        Me.BuscarAlmacenVenta.Name = "BuscarAlmacenVenta"
        Me.BuscarAlmacenVenta.Size = New System.Drawing.Size(35, 21)
        Me.BuscarAlmacenVenta.TabIndex = 487
        Me.BuscarAlmacenVenta.TabStop = False
        Me.BuscarAlmacenVenta.Text = "..."
        Me.BuscarAlmacenVenta.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarAlmacenVenta.UseVisualStyleBackColor = True
        '
        'Almacen_Venta
        '
        Me.Almacen_Venta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Almacen_Venta", True))
        Me.Almacen_Venta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Almacen_Venta.Location = New System.Drawing.Point(637, 316)
        Me.Almacen_Venta.Name = "Almacen_Venta"
        Me.Almacen_Venta.Size = New System.Drawing.Size(38, 21)
        Me.Almacen_Venta.TabIndex = 486
        Me.Almacen_Venta.Value = Nothing
        '
        'CertificadoLabel
        '
        Me.CertificadoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CertificadoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CertificadoLabel.Cfg01_ControlEnlace = Nothing
        Me.CertificadoLabel.cfg02_TablaLectura = Nothing
        Me.CertificadoLabel.cfg03_ColumnaLectura = Nothing
        Me.CertificadoLabel.cfg04_ColumnaMostrar = Nothing
        Me.CertificadoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CertificadoLabel.Location = New System.Drawing.Point(722, 242)
        Me.CertificadoLabel.Name = "LblPerfilCertifFirmaDigital"
        Me.CertificadoLabel.Size = New System.Drawing.Size(199, 20)
        Me.CertificadoLabel.TabIndex = 485
        Me.CertificadoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CertificadoLabel.UseMnemonic = False
        '
        'BuscarCertificadoDigital
        '
        Me.BuscarCertificadoDigital.CausesValidation = False
        Me.BuscarCertificadoDigital.Cfg01_ControlEnlace = Nothing
        Me.BuscarCertificadoDigital.Cfg02_TablaSQL = Nothing
        Me.BuscarCertificadoDigital.Cfg03_ColumnasSQL = "*"
        Me.BuscarCertificadoDigital.Cfg04_WhereSQL = ""
        Me.BuscarCertificadoDigital.Cfg05_OrderBySQL = ""
        Me.BuscarCertificadoDigital.Cfg06_Enlazado_A_Clave = False
        Me.BuscarCertificadoDigital.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarCertificadoDigital.Location = New System.Drawing.Point(681, 242)
        Me.BuscarCertificadoDigital.Name = "BuscarCertificadoDigital"
        Me.BuscarCertificadoDigital.Size = New System.Drawing.Size(35, 21)
        Me.BuscarCertificadoDigital.TabIndex = 475
        Me.BuscarCertificadoDigital.TabStop = False
        Me.BuscarCertificadoDigital.Text = "..."
        Me.BuscarCertificadoDigital.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarCertificadoDigital.UseVisualStyleBackColor = True
        '
        'CodSignaturaDigital
        '
        Me.CodSignaturaDigital.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "CodSignaturaDigital", True))
        Me.CodSignaturaDigital.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CodSignaturaDigital.Location = New System.Drawing.Point(637, 242)
        Me.CodSignaturaDigital.Name = "CodSignaturaDigital"
        Me.CodSignaturaDigital.Size = New System.Drawing.Size(38, 21)
        Me.CodSignaturaDigital.TabIndex = 484
        Me.CodSignaturaDigital.Value = Nothing
        '
        'LblComentario_Repeticiones_TicFac
        '
        Me.LblComentario_Repeticiones_TicFac.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblComentario_Repeticiones_TicFac.Location = New System.Drawing.Point(494, 270)
        Me.LblComentario_Repeticiones_TicFac.Name = "LblComentario_Repeticiones_TicFac"
        Me.LblComentario_Repeticiones_TicFac.Size = New System.Drawing.Size(319, 15)
        Me.LblComentario_Repeticiones_TicFac.TabIndex = 482
        Me.LblComentario_Repeticiones_TicFac.Text = "Comentario en Facturas de las Repeticiones"
        '
        'Comentario_Repeticion_FacturasVenta
        '
        Me.Comentario_Repeticion_FacturasVenta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Comentario_Repeticion_FacturasVenta", True))
        Me.Comentario_Repeticion_FacturasVenta.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Comentario_Repeticion_FacturasVenta.Location = New System.Drawing.Point(498, 289)
        Me.Comentario_Repeticion_FacturasVenta.Name = "Comentario_Repeticion_FacturasVenta"
        Me.Comentario_Repeticion_FacturasVenta.Size = New System.Drawing.Size(423, 21)
        Me.Comentario_Repeticion_FacturasVenta.TabIndex = 483
        '
        'AceptarButton
        '
        Me.AceptarButton.CausesValidation = False
        Me.AceptarButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AceptarButton.Image = Global.FormsBasicos.My.Resources.Resources.yvf
        Me.AceptarButton.Location = New System.Drawing.Point(880, 98)
        Me.AceptarButton.Name = "DisRecibosSEPABorrar"
        Me.AceptarButton.Size = New System.Drawing.Size(30, 21)
        Me.AceptarButton.TabIndex = 481
        Me.AceptarButton.TabStop = False
        Me.AceptarButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AceptarButton.UseVisualStyleBackColor = True
        '
        'CancelarButton
        '
        Me.CancelarButton.CausesValidation = False
        Me.CancelarButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelarButton.Location = New System.Drawing.Point(845, 98)
        Me.CancelarButton.Name = "DisRecibosSEPA"
        Me.CancelarButton.Size = New System.Drawing.Size(33, 21)
        Me.CancelarButton.TabIndex = 480
        Me.CancelarButton.TabStop = False
        Me.CancelarButton.Text = "..."
        Me.CancelarButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CancelarButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(469, 101)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 15)
        Me.Label1.TabIndex = 479
        Me.Label1.Text = "Diseño Recibos (SEPA)"
        '
        'Disenyo_RecibosSEPA
        '
        Me.Disenyo_RecibosSEPA.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Disenyo_RecibosSEPA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Disenyo_RecibosSEPA.Cfg01_ControlEnlace = Nothing
        Me.Disenyo_RecibosSEPA.cfg02_TablaLectura = Nothing
        Me.Disenyo_RecibosSEPA.cfg03_ColumnaLectura = Nothing
        Me.Disenyo_RecibosSEPA.cfg04_ColumnaMostrar = Nothing
        Me.Disenyo_RecibosSEPA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SeriesBindingSource, "Disenyo_RecibosSEPA", True))
        Me.Disenyo_RecibosSEPA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Disenyo_RecibosSEPA.Location = New System.Drawing.Point(669, 98)
        Me.Disenyo_RecibosSEPA.Name = "Disenyo_RecibosSEPA"
        Me.Disenyo_RecibosSEPA.Size = New System.Drawing.Size(170, 21)
        Me.Disenyo_RecibosSEPA.TabIndex = 478
        Me.Disenyo_RecibosSEPA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Disenyo_RecibosSEPA.UseMnemonic = False
        '
        'Serie_Bloqueada_Para_Facturas_Venta
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Me.Serie_Bloqueada_Para_Facturas_Venta.Appearance = Appearance9
        Me.Serie_Bloqueada_Para_Facturas_Venta.BackColor = System.Drawing.Color.Transparent
        Me.Serie_Bloqueada_Para_Facturas_Venta.BitAsociado = 0
        Me.Serie_Bloqueada_Para_Facturas_Venta.BloquearEdicion = False
        Me.Serie_Bloqueada_Para_Facturas_Venta.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Serie_Bloqueada_Para_Facturas_Venta.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Serie_Bloqueada_Para_Facturas_Venta", True))
        Me.Serie_Bloqueada_Para_Facturas_Venta.Location = New System.Drawing.Point(31, 514)
        Me.Serie_Bloqueada_Para_Facturas_Venta.Name = "Serie_Bloqueada_Para_Facturas_Venta"
        Me.Serie_Bloqueada_Para_Facturas_Venta.Size = New System.Drawing.Size(409, 20)
        Me.Serie_Bloqueada_Para_Facturas_Venta.TabIndex = 477
        Me.Serie_Bloqueada_Para_Facturas_Venta.Text = "Serie Bloqueada para Facturas"
        '
        'Serie_Bloqueada_Para_Albaranes_Venta
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 9.0!
        Me.Serie_Bloqueada_Para_Albaranes_Venta.Appearance = Appearance10
        Me.Serie_Bloqueada_Para_Albaranes_Venta.BackColor = System.Drawing.Color.Transparent
        Me.Serie_Bloqueada_Para_Albaranes_Venta.BitAsociado = 0
        Me.Serie_Bloqueada_Para_Albaranes_Venta.BloquearEdicion = False
        Me.Serie_Bloqueada_Para_Albaranes_Venta.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Serie_Bloqueada_Para_Albaranes_Venta.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Serie_Bloqueada_Para_Albaranes_Venta", True))
        Me.Serie_Bloqueada_Para_Albaranes_Venta.Location = New System.Drawing.Point(31, 491)
        Me.Serie_Bloqueada_Para_Albaranes_Venta.Name = "Serie_Bloqueada_Para_Albaranes_Venta"
        Me.Serie_Bloqueada_Para_Albaranes_Venta.Size = New System.Drawing.Size(409, 20)
        Me.Serie_Bloqueada_Para_Albaranes_Venta.TabIndex = 476
        Me.Serie_Bloqueada_Para_Albaranes_Venta.Text = "Serie Bloqueada para Albaranes"
        '
        'Serie_Bloqueada_Para_Pedidos_Venta
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        Me.Serie_Bloqueada_Para_Pedidos_Venta.Appearance = Appearance11
        Me.Serie_Bloqueada_Para_Pedidos_Venta.BackColor = System.Drawing.Color.Transparent
        Me.Serie_Bloqueada_Para_Pedidos_Venta.BitAsociado = 0
        Me.Serie_Bloqueada_Para_Pedidos_Venta.BloquearEdicion = False
        Me.Serie_Bloqueada_Para_Pedidos_Venta.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Serie_Bloqueada_Para_Pedidos_Venta.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Serie_Bloqueada_Para_Pedidos_Venta", True))
        Me.Serie_Bloqueada_Para_Pedidos_Venta.Location = New System.Drawing.Point(31, 468)
        Me.Serie_Bloqueada_Para_Pedidos_Venta.Name = "Serie_Bloqueada_Para_Pedidos_Venta"
        Me.Serie_Bloqueada_Para_Pedidos_Venta.Size = New System.Drawing.Size(409, 20)
        Me.Serie_Bloqueada_Para_Pedidos_Venta.TabIndex = 475
        Me.Serie_Bloqueada_Para_Pedidos_Venta.Text = "Serie Bloqueada para Pedidos"
        '
        'Serie_Bloqueada_Para_Presupuestos_Venta
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        Me.Serie_Bloqueada_Para_Presupuestos_Venta.Appearance = Appearance12
        Me.Serie_Bloqueada_Para_Presupuestos_Venta.BackColor = System.Drawing.Color.Transparent
        Me.Serie_Bloqueada_Para_Presupuestos_Venta.BitAsociado = 0
        Me.Serie_Bloqueada_Para_Presupuestos_Venta.BloquearEdicion = False
        Me.Serie_Bloqueada_Para_Presupuestos_Venta.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Serie_Bloqueada_Para_Presupuestos_Venta.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Serie_Bloqueada_Para_Presupuestos_Venta", True))
        Me.Serie_Bloqueada_Para_Presupuestos_Venta.Location = New System.Drawing.Point(31, 445)
        Me.Serie_Bloqueada_Para_Presupuestos_Venta.Name = "Serie_Bloqueada_Para_Presupuestos_Venta"
        Me.Serie_Bloqueada_Para_Presupuestos_Venta.Size = New System.Drawing.Size(409, 20)
        Me.Serie_Bloqueada_Para_Presupuestos_Venta.TabIndex = 474
        Me.Serie_Bloqueada_Para_Presupuestos_Venta.Text = "Serie Bloqueada para Presupuestos"
        '
        'OpenCounterSetupButton
        '
        Me.OpenCounterSetupButton.CausesValidation = False
        Me.OpenCounterSetupButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenCounterSetupButton.Image = Global.FormsBasicos.My.Resources.Resources.yvf
        Me.OpenCounterSetupButton.Location = New System.Drawing.Point(880, 178)
        Me.OpenCounterSetupButton.Name = "DisRecibosBorrar"
        Me.OpenCounterSetupButton.Size = New System.Drawing.Size(30, 21)
        Me.OpenCounterSetupButton.TabIndex = 473
        Me.OpenCounterSetupButton.TabStop = False
        Me.OpenCounterSetupButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OpenCounterSetupButton.UseVisualStyleBackColor = True
        '
        'OpenCounterSetupTwoButton
        '
        Me.OpenCounterSetupTwoButton.CausesValidation = False
        Me.OpenCounterSetupTwoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenCounterSetupTwoButton.Image = Global.FormsBasicos.My.Resources.Resources.yvf
        Me.OpenCounterSetupTwoButton.Location = New System.Drawing.Point(880, 151)
        Me.OpenCounterSetupTwoButton.Name = "DisAlbaranesNOValoradosBorrar"
        Me.OpenCounterSetupTwoButton.Size = New System.Drawing.Size(30, 21)
        Me.OpenCounterSetupTwoButton.TabIndex = 472
        Me.OpenCounterSetupTwoButton.TabStop = False
        Me.OpenCounterSetupTwoButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OpenCounterSetupTwoButton.UseVisualStyleBackColor = True
        '
        'OpenCounterDetailButton
        '
        Me.OpenCounterDetailButton.CausesValidation = False
        Me.OpenCounterDetailButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenCounterDetailButton.Image = Global.FormsBasicos.My.Resources.Resources.yvf
        Me.OpenCounterDetailButton.Location = New System.Drawing.Point(880, 124)
        Me.OpenCounterDetailButton.Name = "DisFacturasBorrar"
        Me.OpenCounterDetailButton.Size = New System.Drawing.Size(30, 21)
        Me.OpenCounterDetailButton.TabIndex = 471
        Me.OpenCounterDetailButton.TabStop = False
        Me.OpenCounterDetailButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OpenCounterDetailButton.UseVisualStyleBackColor = True
        '
        'OpenNumberingButton
        '
        Me.OpenNumberingButton.CausesValidation = False
        Me.OpenNumberingButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenNumberingButton.Image = Global.FormsBasicos.My.Resources.Resources.yvf
        Me.OpenNumberingButton.Location = New System.Drawing.Point(880, 71)
        Me.OpenNumberingButton.Name = "DisAlbaranesBorrar"
        Me.OpenNumberingButton.Size = New System.Drawing.Size(30, 21)
        Me.OpenNumberingButton.TabIndex = 470
        Me.OpenNumberingButton.TabStop = False
        Me.OpenNumberingButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OpenNumberingButton.UseVisualStyleBackColor = True
        '
        'OpenNumberingDetailButton
        '
        Me.OpenNumberingDetailButton.CausesValidation = False
        Me.OpenNumberingDetailButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenNumberingDetailButton.Image = Global.FormsBasicos.My.Resources.Resources.yvf
        Me.OpenNumberingDetailButton.Location = New System.Drawing.Point(880, 44)
        Me.OpenNumberingDetailButton.Name = "DisPedidosBorrar"
        Me.OpenNumberingDetailButton.Size = New System.Drawing.Size(30, 21)
        Me.OpenNumberingDetailButton.TabIndex = 469
        Me.OpenNumberingDetailButton.TabStop = False
        Me.OpenNumberingDetailButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OpenNumberingDetailButton.UseVisualStyleBackColor = True
        '
        'OpenPrintDefaultsButton
        '
        Me.OpenPrintDefaultsButton.CausesValidation = False
        Me.OpenPrintDefaultsButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenPrintDefaultsButton.Image = Global.FormsBasicos.My.Resources.Resources.yvf
        Me.OpenPrintDefaultsButton.Location = New System.Drawing.Point(880, 17)
        Me.OpenPrintDefaultsButton.Name = "DisPresupuestosBorrar"
        Me.OpenPrintDefaultsButton.Size = New System.Drawing.Size(30, 21)
        Me.OpenPrintDefaultsButton.TabIndex = 468
        Me.OpenPrintDefaultsButton.TabStop = False
        Me.OpenPrintDefaultsButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OpenPrintDefaultsButton.UseVisualStyleBackColor = True
        '
        'PrintLayoutLabel
        '
        Me.PrintLayoutLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PrintLayoutLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrintLayoutLabel.Cfg01_ControlEnlace = Nothing
        Me.PrintLayoutLabel.cfg02_TablaLectura = Nothing
        Me.PrintLayoutLabel.cfg03_ColumnaLectura = Nothing
        Me.PrintLayoutLabel.cfg04_ColumnaMostrar = Nothing
        Me.PrintLayoutLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PrintLayoutLabel.Location = New System.Drawing.Point(731, 316)
        Me.PrintLayoutLabel.Name = "LblAlmacenVenta"
        Me.PrintLayoutLabel.Size = New System.Drawing.Size(190, 20)
        Me.PrintLayoutLabel.TabIndex = 467
        Me.PrintLayoutLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PrintLayoutLabel.UseMnemonic = False
        '
        'IbanLabel
        '
        Me.IbanLabel.AutoSize = True
        Me.IbanLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IbanLabel.Location = New System.Drawing.Point(495, 319)
        Me.IbanLabel.Name = "Almacen_VentaLabel"
        Me.IbanLabel.Size = New System.Drawing.Size(99, 15)
        Me.IbanLabel.TabIndex = 464
        Me.IbanLabel.Text = "Almacén Ventas"
        '
        'Serie_Para_Fra_Rectificativas
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Arial"
        Appearance13.FontData.SizeInPoints = 9.0!
        Me.Serie_Para_Fra_Rectificativas.Appearance = Appearance13
        Me.Serie_Para_Fra_Rectificativas.BackColor = System.Drawing.Color.Transparent
        Me.Serie_Para_Fra_Rectificativas.BitAsociado = 0
        Me.Serie_Para_Fra_Rectificativas.BloquearEdicion = False
        Me.Serie_Para_Fra_Rectificativas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Serie_Para_Fra_Rectificativas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Serie_Para_Fra_Rectificativas", True))
        Me.Serie_Para_Fra_Rectificativas.Location = New System.Drawing.Point(31, 152)
        Me.Serie_Para_Fra_Rectificativas.Name = "Serie_Para_Fra_Rectificativas"
        Me.Serie_Para_Fra_Rectificativas.Size = New System.Drawing.Size(259, 20)
        Me.Serie_Para_Fra_Rectificativas.TabIndex = 462
        Me.Serie_Para_Fra_Rectificativas.Text = "Serie para Facturas Rectificativas"
        '
        'Seleccionar_Disenyo_AlImprimir
        '
        Appearance14.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 9.0!
        Me.Seleccionar_Disenyo_AlImprimir.Appearance = Appearance14
        Me.Seleccionar_Disenyo_AlImprimir.BackColor = System.Drawing.Color.Transparent
        Me.Seleccionar_Disenyo_AlImprimir.BitAsociado = 0
        Me.Seleccionar_Disenyo_AlImprimir.BloquearEdicion = False
        Me.Seleccionar_Disenyo_AlImprimir.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Seleccionar_Disenyo_AlImprimir.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Seleccionar_Disenyo_AlImprimir", True))
        Me.Seleccionar_Disenyo_AlImprimir.Location = New System.Drawing.Point(498, 215)
        Me.Seleccionar_Disenyo_AlImprimir.Name = "Seleccionar_Disenyo_AlImprimir"
        Me.Seleccionar_Disenyo_AlImprimir.Size = New System.Drawing.Size(423, 19)
        Me.Seleccionar_Disenyo_AlImprimir.TabIndex = 464
        Me.Seleccionar_Disenyo_AlImprimir.Text = "Poder Seleccionar Diseños al Imprimir Documentos"
        '
        'ContadoresDos
        '
        Me.ContadoresDos.CausesValidation = False
        Me.ContadoresDos.Cfg01_ControlEnlace = Nothing
        Me.ContadoresDos.Cfg02_FormMto = Nothing
        Me.ContadoresDos.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContadoresDos.Location = New System.Drawing.Point(31, 116)
        Me.ContadoresDos.Name = "ContadoresDos"
        Me.ContadoresDos.Size = New System.Drawing.Size(198, 26)
        Me.ContadoresDos.TabIndex = 461
        Me.ContadoresDos.TabStop = False
        Me.ContadoresDos.Text = "Modificar Contador"
        Me.ContadoresDos.UseVisualStyleBackColor = True
        '
        'Contadores_Pedidos_Programados
        '
        Me.Contadores_Pedidos_Programados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Contadores_Pedidos_Programados.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Contadores_Pedidos_Programados", True))
        Me.Contadores_Pedidos_Programados.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Contadores_Pedidos_Programados.Location = New System.Drawing.Point(365, 68)
        Me.Contadores_Pedidos_Programados.Name = "Contadores_Pedidos_Programados"
        Me.Contadores_Pedidos_Programados.Size = New System.Drawing.Size(60, 21)
        Me.Contadores_Pedidos_Programados.TabIndex = 433
        Me.Contadores_Pedidos_Programados.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Contadores_Pedidos_Programados.Value = Nothing
        Me.Contadores_Pedidos_Programados.VerFechaLimite = New Date(CType(0, Long))
        '
        'Contadores_Facturas_Venta
        '
        Me.Contadores_Facturas_Venta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Contadores_Facturas_Venta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Contadores_Facturas_Venta", True))
        Me.Contadores_Facturas_Venta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Contadores_Facturas_Venta.Location = New System.Drawing.Point(365, 31)
        Me.Contadores_Facturas_Venta.Name = "Contadores_Facturas_Venta"
        Me.Contadores_Facturas_Venta.Size = New System.Drawing.Size(60, 21)
        Me.Contadores_Facturas_Venta.TabIndex = 432
        Me.Contadores_Facturas_Venta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Contadores_Facturas_Venta.Value = Nothing
        Me.Contadores_Facturas_Venta.VerFechaLimite = New Date(CType(0, Long))
        '
        'Contadores_Albaranes_Venta
        '
        Me.Contadores_Albaranes_Venta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Contadores_Albaranes_Venta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Contadores_Albaranes_Venta", True))
        Me.Contadores_Albaranes_Venta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Contadores_Albaranes_Venta.Location = New System.Drawing.Point(169, 85)
        Me.Contadores_Albaranes_Venta.Name = "Contadores_Albaranes_Venta"
        Me.Contadores_Albaranes_Venta.Size = New System.Drawing.Size(60, 21)
        Me.Contadores_Albaranes_Venta.TabIndex = 431
        Me.Contadores_Albaranes_Venta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Contadores_Albaranes_Venta.Value = Nothing
        Me.Contadores_Albaranes_Venta.VerFechaLimite = New Date(CType(0, Long))
        '
        'Contadores_Pedidos_Venta
        '
        Me.Contadores_Pedidos_Venta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Contadores_Pedidos_Venta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Contadores_Pedidos_Venta", True))
        Me.Contadores_Pedidos_Venta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Contadores_Pedidos_Venta.Location = New System.Drawing.Point(169, 58)
        Me.Contadores_Pedidos_Venta.Name = "Contadores_Pedidos_Venta"
        Me.Contadores_Pedidos_Venta.Size = New System.Drawing.Size(60, 21)
        Me.Contadores_Pedidos_Venta.TabIndex = 430
        Me.Contadores_Pedidos_Venta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Contadores_Pedidos_Venta.Value = Nothing
        Me.Contadores_Pedidos_Venta.VerFechaLimite = New Date(CType(0, Long))
        '
        'Contadores_Presupuestos_Venta
        '
        Me.Contadores_Presupuestos_Venta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Contadores_Presupuestos_Venta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Contadores_Presupuestos_Venta", True))
        Me.Contadores_Presupuestos_Venta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Contadores_Presupuestos_Venta.Location = New System.Drawing.Point(169, 31)
        Me.Contadores_Presupuestos_Venta.Name = "Contadores_Presupuestos_Venta"
        Me.Contadores_Presupuestos_Venta.Size = New System.Drawing.Size(60, 21)
        Me.Contadores_Presupuestos_Venta.TabIndex = 429
        Me.Contadores_Presupuestos_Venta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Contadores_Presupuestos_Venta.Value = Nothing
        Me.Contadores_Presupuestos_Venta.VerFechaLimite = New Date(CType(0, Long))
        '
        'NumberingLabel
        '
        Me.NumberingLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NumberingLabel.Location = New System.Drawing.Point(241, 62)
        Me.NumberingLabel.Name = "Contadores_Pedidos_ProgramadosLabel"
        Me.NumberingLabel.Size = New System.Drawing.Size(105, 33)
        Me.NumberingLabel.TabIndex = 427
        Me.NumberingLabel.Text = "Número Pedidos Programados"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.BuscarIva)
        Me.GroupBox5.Controls.Add(Me.Codigo_Iva)
        Me.GroupBox5.Controls.Add(Me.SepaLayoutLabel)
        Me.GroupBox5.Controls.Add(Me.IvaLabel)
        Me.GroupBox5.Controls.Add(Me.Iva_Incluidor_Venta)
        Me.GroupBox5.Controls.Add(Me.Iva_Articulo_o_Iva_Cliente_Ventas)
        Me.GroupBox5.Controls.Add(Me.Num_Copias_Facturas_Ventas)
        Me.GroupBox5.Controls.Add(Me.WebLabel)
        Me.GroupBox5.Location = New System.Drawing.Point(31, 229)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(449, 118)
        Me.GroupBox5.TabIndex = 427
        Me.GroupBox5.TabStop = False
        '
        'BuscarIva
        '
        Me.BuscarIva.CausesValidation = False
        Me.BuscarIva.Cfg01_ControlEnlace = Nothing
        Me.BuscarIva.Cfg02_TablaSQL = Nothing
        Me.BuscarIva.Cfg03_ColumnasSQL = "*"
        Me.BuscarIva.Cfg04_WhereSQL = ""
        Me.BuscarIva.Cfg05_OrderBySQL = ""
        Me.BuscarIva.Cfg06_Enlazado_A_Clave = False
        Me.BuscarIva.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarIva.Location = New System.Drawing.Point(280, 73)
        Me.BuscarIva.Name = "BuscarIva"
        Me.BuscarIva.Size = New System.Drawing.Size(35, 21)
        Me.BuscarIva.TabIndex = 474
        Me.BuscarIva.TabStop = False
        Me.BuscarIva.Text = "..."
        Me.BuscarIva.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarIva.UseVisualStyleBackColor = True
        '
        'Codigo_Iva
        '
        Me.Codigo_Iva.AutoSize = False
        Me.Codigo_Iva.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Codigo_Iva", True))
        Me.Codigo_Iva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Codigo_Iva.Location = New System.Drawing.Point(236, 73)
        Me.Codigo_Iva.Name = "Codigo_Iva"
        Me.Codigo_Iva.Size = New System.Drawing.Size(38, 21)
        Me.Codigo_Iva.TabIndex = 474
        Me.Codigo_Iva.Value = Nothing
        '
        'SepaLayoutLabel
        '
        Me.SepaLayoutLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SepaLayoutLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SepaLayoutLabel.Cfg01_ControlEnlace = Nothing
        Me.SepaLayoutLabel.cfg02_TablaLectura = Nothing
        Me.SepaLayoutLabel.cfg03_ColumnaLectura = Nothing
        Me.SepaLayoutLabel.cfg04_ColumnaMostrar = Nothing
        Me.SepaLayoutLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SepaLayoutLabel.Location = New System.Drawing.Point(319, 73)
        Me.SepaLayoutLabel.Name = "LblIva"
        Me.SepaLayoutLabel.Size = New System.Drawing.Size(105, 21)
        Me.SepaLayoutLabel.TabIndex = 468
        Me.SepaLayoutLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SepaLayoutLabel.UseMnemonic = False
        '
        'IvaLabel
        '
        Me.IvaLabel.AutoSize = True
        Me.IvaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IvaLabel.Location = New System.Drawing.Point(165, 76)
        Me.IvaLabel.Name = "LblCodIva"
        Me.IvaLabel.Size = New System.Drawing.Size(65, 15)
        Me.IvaLabel.TabIndex = 416
        Me.IvaLabel.Text = "Código Iva"
        '
        'Iva_Incluidor_Venta
        '
        Appearance15.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.FontData.Name = "Arial"
        Appearance15.FontData.SizeInPoints = 9.0!
        Me.Iva_Incluidor_Venta.Appearance = Appearance15
        Me.Iva_Incluidor_Venta.BackColor = System.Drawing.Color.Transparent
        Me.Iva_Incluidor_Venta.BitAsociado = 0
        Me.Iva_Incluidor_Venta.BloquearEdicion = False
        Me.Iva_Incluidor_Venta.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Iva_Incluidor_Venta.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Iva_Incluidor_Venta", True))
        Me.Iva_Incluidor_Venta.Location = New System.Drawing.Point(25, 15)
        Me.Iva_Incluidor_Venta.Name = "Iva_Incluidor_Venta"
        Me.Iva_Incluidor_Venta.Size = New System.Drawing.Size(105, 20)
        Me.Iva_Incluidor_Venta.TabIndex = 9
        Me.Iva_Incluidor_Venta.Text = "IVA Incluido"
        '
        'Iva_Articulo_o_Iva_Cliente_Ventas
        '
        Appearance16.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance16.FontData.BoldAsString = "True"
        Appearance16.FontData.Name = "Arial"
        Appearance16.FontData.SizeInPoints = 9.0!
        Me.Iva_Articulo_o_Iva_Cliente_Ventas.Appearance = Appearance16
        Me.Iva_Articulo_o_Iva_Cliente_Ventas.BackColor = System.Drawing.Color.Transparent
        Me.Iva_Articulo_o_Iva_Cliente_Ventas.BloquearEdicion = False
        Me.Iva_Articulo_o_Iva_Cliente_Ventas.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Iva_Articulo_o_Iva_Cliente_Ventas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Iva_Articulo_o_Iva_Cliente_Ventas", True))
        Me.Iva_Articulo_o_Iva_Cliente_Ventas.ItemAppearance = Appearance17
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "IVA por Artículo"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "IVA por Cliente"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "IVA General"
        Me.Iva_Articulo_o_Iva_Cliente_Ventas.Items.Add(ValueListItem1)
        Me.Iva_Articulo_o_Iva_Cliente_Ventas.Items.Add(ValueListItem2)
        Me.Iva_Articulo_o_Iva_Cliente_Ventas.Items.Add(ValueListItem3)
        Me.Iva_Articulo_o_Iva_Cliente_Ventas.ItemSpacingHorizontal = 2
        Me.Iva_Articulo_o_Iva_Cliente_Ventas.ItemSpacingVertical = 2
        Me.Iva_Articulo_o_Iva_Cliente_Ventas.Location = New System.Drawing.Point(25, 44)
        Me.Iva_Articulo_o_Iva_Cliente_Ventas.Name = "Iva_Articulo_o_Iva_Cliente_Ventas"
        Me.Iva_Articulo_o_Iva_Cliente_Ventas.Size = New System.Drawing.Size(132, 53)
        Me.Iva_Articulo_o_Iva_Cliente_Ventas.TabIndex = 11
        Me.Iva_Articulo_o_Iva_Cliente_Ventas.TextIndentation = 2
        '
        'Num_Copias_Facturas_Ventas
        '
        Me.Num_Copias_Facturas_Ventas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Num_Copias_Facturas_Ventas", True))
        Me.Num_Copias_Facturas_Ventas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Num_Copias_Facturas_Ventas.Location = New System.Drawing.Point(306, 15)
        Me.Num_Copias_Facturas_Ventas.Name = "Num_Copias_Facturas_Ventas"
        Me.Num_Copias_Facturas_Ventas.Size = New System.Drawing.Size(70, 21)
        Me.Num_Copias_Facturas_Ventas.TabIndex = 12
        Me.Num_Copias_Facturas_Ventas.Value = Nothing
        '
        'WebLabel
        '
        Me.WebLabel.AutoSize = True
        Me.WebLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebLabel.Location = New System.Drawing.Point(165, 18)
        Me.WebLabel.Name = "Num_Copias_Facturas_VentasLabel"
        Me.WebLabel.Size = New System.Drawing.Size(109, 15)
        Me.WebLabel.TabIndex = 11
        Me.WebLabel.Text = "Copias de Factura"
        '
        'SelectReciboLayoutButton
        '
        Me.SelectReciboLayoutButton.CausesValidation = False
        Me.SelectReciboLayoutButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectReciboLayoutButton.Location = New System.Drawing.Point(845, 178)
        Me.SelectReciboLayoutButton.Name = "DisRecibos"
        Me.SelectReciboLayoutButton.Size = New System.Drawing.Size(33, 21)
        Me.SelectReciboLayoutButton.TabIndex = 426
        Me.SelectReciboLayoutButton.TabStop = False
        Me.SelectReciboLayoutButton.Text = "..."
        Me.SelectReciboLayoutButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SelectReciboLayoutButton.UseVisualStyleBackColor = True
        '
        'DefaultSettingsLabel
        '
        Me.DefaultSettingsLabel.AutoSize = True
        Me.DefaultSettingsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DefaultSettingsLabel.Location = New System.Drawing.Point(469, 181)
        Me.DefaultSettingsLabel.Name = "Disenyo_RecibosLabel"
        Me.DefaultSettingsLabel.Size = New System.Drawing.Size(95, 15)
        Me.DefaultSettingsLabel.TabIndex = 424
        Me.DefaultSettingsLabel.Text = "Diseño Recibos"
        '
        'Disenyo_Recibos
        '
        Me.Disenyo_Recibos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Disenyo_Recibos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Disenyo_Recibos.Cfg01_ControlEnlace = Nothing
        Me.Disenyo_Recibos.cfg02_TablaLectura = Nothing
        Me.Disenyo_Recibos.cfg03_ColumnaLectura = Nothing
        Me.Disenyo_Recibos.cfg04_ColumnaMostrar = Nothing
        Me.Disenyo_Recibos.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SeriesBindingSource, "Disenyo_Recibos", True))
        Me.Disenyo_Recibos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Disenyo_Recibos.Location = New System.Drawing.Point(669, 178)
        Me.Disenyo_Recibos.Name = "Disenyo_Recibos"
        Me.Disenyo_Recibos.Size = New System.Drawing.Size(170, 21)
        Me.Disenyo_Recibos.TabIndex = 425
        Me.Disenyo_Recibos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Disenyo_Recibos.UseMnemonic = False
        '
        'SelectAlbaranNoValoradoLayoutButton
        '
        Me.SelectAlbaranNoValoradoLayoutButton.CausesValidation = False
        Me.SelectAlbaranNoValoradoLayoutButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAlbaranNoValoradoLayoutButton.Location = New System.Drawing.Point(845, 151)
        Me.SelectAlbaranNoValoradoLayoutButton.Name = "DisAlbaranesNOValorados"
        Me.SelectAlbaranNoValoradoLayoutButton.Size = New System.Drawing.Size(33, 21)
        Me.SelectAlbaranNoValoradoLayoutButton.TabIndex = 424
        Me.SelectAlbaranNoValoradoLayoutButton.TabStop = False
        Me.SelectAlbaranNoValoradoLayoutButton.Text = "..."
        Me.SelectAlbaranNoValoradoLayoutButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SelectAlbaranNoValoradoLayoutButton.UseVisualStyleBackColor = True
        '
        'FaxLabel
        '
        Me.FaxLabel.AutoSize = True
        Me.FaxLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FaxLabel.Location = New System.Drawing.Point(469, 154)
        Me.FaxLabel.Name = "Disenyo_Albaranes_NOValorados_VentaLabel"
        Me.FaxLabel.Size = New System.Drawing.Size(187, 15)
        Me.FaxLabel.TabIndex = 422
        Me.FaxLabel.Text = "Diseño Albaranes NO Valorados"
        '
        'Disenyo_Albaranes_NOValorados_Venta
        '
        Me.Disenyo_Albaranes_NOValorados_Venta.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Disenyo_Albaranes_NOValorados_Venta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Disenyo_Albaranes_NOValorados_Venta.Cfg01_ControlEnlace = Nothing
        Me.Disenyo_Albaranes_NOValorados_Venta.cfg02_TablaLectura = Nothing
        Me.Disenyo_Albaranes_NOValorados_Venta.cfg03_ColumnaLectura = Nothing
        Me.Disenyo_Albaranes_NOValorados_Venta.cfg04_ColumnaMostrar = Nothing
        Me.Disenyo_Albaranes_NOValorados_Venta.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SeriesBindingSource, "Disenyo_Albaranes_NOValorados_Venta", True))
        Me.Disenyo_Albaranes_NOValorados_Venta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Disenyo_Albaranes_NOValorados_Venta.Location = New System.Drawing.Point(669, 151)
        Me.Disenyo_Albaranes_NOValorados_Venta.Name = "Disenyo_Albaranes_NOValorados_Venta"
        Me.Disenyo_Albaranes_NOValorados_Venta.Size = New System.Drawing.Size(170, 21)
        Me.Disenyo_Albaranes_NOValorados_Venta.TabIndex = 423
        Me.Disenyo_Albaranes_NOValorados_Venta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Disenyo_Albaranes_NOValorados_Venta.UseMnemonic = False
        '
        'Recibir_Albaranes_De_Otra_Serie_Ventas
        '
        Appearance18.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance18.FontData.BoldAsString = "True"
        Appearance18.FontData.Name = "Arial"
        Appearance18.FontData.SizeInPoints = 9.0!
        Me.Recibir_Albaranes_De_Otra_Serie_Ventas.Appearance = Appearance18
        Me.Recibir_Albaranes_De_Otra_Serie_Ventas.BackColor = System.Drawing.Color.Transparent
        Me.Recibir_Albaranes_De_Otra_Serie_Ventas.BitAsociado = 0
        Me.Recibir_Albaranes_De_Otra_Serie_Ventas.BloquearEdicion = False
        Me.Recibir_Albaranes_De_Otra_Serie_Ventas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Recibir_Albaranes_De_Otra_Serie_Ventas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Recibir_Albaranes_De_Otra_Serie_Ventas", True))
        Me.Recibir_Albaranes_De_Otra_Serie_Ventas.Location = New System.Drawing.Point(496, 513)
        Me.Recibir_Albaranes_De_Otra_Serie_Ventas.Name = "Recibir_Albaranes_De_Otra_Serie_Ventas"
        Me.Recibir_Albaranes_De_Otra_Serie_Ventas.Size = New System.Drawing.Size(349, 20)
        Me.Recibir_Albaranes_De_Otra_Serie_Ventas.TabIndex = 422
        Me.Recibir_Albaranes_De_Otra_Serie_Ventas.Text = "Permitir Recibir Albaranes de Otra Serie"
        '
        'Recibir_Pedidos_De_Otra_Serie_Ventas
        '
        Appearance19.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance19.FontData.BoldAsString = "True"
        Appearance19.FontData.Name = "Arial"
        Appearance19.FontData.SizeInPoints = 9.0!
        Me.Recibir_Pedidos_De_Otra_Serie_Ventas.Appearance = Appearance19
        Me.Recibir_Pedidos_De_Otra_Serie_Ventas.BackColor = System.Drawing.Color.Transparent
        Me.Recibir_Pedidos_De_Otra_Serie_Ventas.BitAsociado = 0
        Me.Recibir_Pedidos_De_Otra_Serie_Ventas.BloquearEdicion = False
        Me.Recibir_Pedidos_De_Otra_Serie_Ventas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Recibir_Pedidos_De_Otra_Serie_Ventas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Recibir_Pedidos_De_Otra_Serie_Ventas", True))
        Me.Recibir_Pedidos_De_Otra_Serie_Ventas.Location = New System.Drawing.Point(496, 466)
        Me.Recibir_Pedidos_De_Otra_Serie_Ventas.Name = "Recibir_Pedidos_De_Otra_Serie_Ventas"
        Me.Recibir_Pedidos_De_Otra_Serie_Ventas.Size = New System.Drawing.Size(349, 20)
        Me.Recibir_Pedidos_De_Otra_Serie_Ventas.TabIndex = 421
        Me.Recibir_Pedidos_De_Otra_Serie_Ventas.Text = "Permitir Recibir Pedidos de Otra Serie"
        '
        'Recibir_Presupuestos_De_Otra_Serie_Ventas
        '
        Appearance20.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance20.FontData.BoldAsString = "True"
        Appearance20.FontData.Name = "Arial"
        Appearance20.FontData.SizeInPoints = 9.0!
        Me.Recibir_Presupuestos_De_Otra_Serie_Ventas.Appearance = Appearance20
        Me.Recibir_Presupuestos_De_Otra_Serie_Ventas.BackColor = System.Drawing.Color.Transparent
        Me.Recibir_Presupuestos_De_Otra_Serie_Ventas.BitAsociado = 0
        Me.Recibir_Presupuestos_De_Otra_Serie_Ventas.BloquearEdicion = False
        Me.Recibir_Presupuestos_De_Otra_Serie_Ventas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Recibir_Presupuestos_De_Otra_Serie_Ventas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Recibir_Presupuestos_De_Otra_Serie_Ventas", True))
        Me.Recibir_Presupuestos_De_Otra_Serie_Ventas.Location = New System.Drawing.Point(496, 422)
        Me.Recibir_Presupuestos_De_Otra_Serie_Ventas.Name = "Recibir_Presupuestos_De_Otra_Serie_Ventas"
        Me.Recibir_Presupuestos_De_Otra_Serie_Ventas.Size = New System.Drawing.Size(349, 20)
        Me.Recibir_Presupuestos_De_Otra_Serie_Ventas.TabIndex = 420
        Me.Recibir_Presupuestos_De_Otra_Serie_Ventas.Text = "Permitir Recibir Presupuestos de Otra Serie"
        '
        'Cambiar_Albaranes_De_Serie_Ventas
        '
        Appearance21.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance21.FontData.BoldAsString = "True"
        Appearance21.FontData.Name = "Arial"
        Appearance21.FontData.SizeInPoints = 9.0!
        Me.Cambiar_Albaranes_De_Serie_Ventas.Appearance = Appearance21
        Me.Cambiar_Albaranes_De_Serie_Ventas.BackColor = System.Drawing.Color.Transparent
        Me.Cambiar_Albaranes_De_Serie_Ventas.BitAsociado = 0
        Me.Cambiar_Albaranes_De_Serie_Ventas.BloquearEdicion = False
        Me.Cambiar_Albaranes_De_Serie_Ventas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cambiar_Albaranes_De_Serie_Ventas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Cambiar_Albaranes_De_Serie_Ventas", True))
        Me.Cambiar_Albaranes_De_Serie_Ventas.Location = New System.Drawing.Point(496, 494)
        Me.Cambiar_Albaranes_De_Serie_Ventas.Name = "Cambiar_Albaranes_De_Serie_Ventas"
        Me.Cambiar_Albaranes_De_Serie_Ventas.Size = New System.Drawing.Size(349, 20)
        Me.Cambiar_Albaranes_De_Serie_Ventas.TabIndex = 419
        Me.Cambiar_Albaranes_De_Serie_Ventas.Text = "Permitir Cambiar Albaranes a Otra Serie"
        '
        'Cambiar_Pedidos_De_Serie_Ventas
        '
        Appearance22.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance22.FontData.BoldAsString = "True"
        Appearance22.FontData.Name = "Arial"
        Appearance22.FontData.SizeInPoints = 9.0!
        Me.Cambiar_Pedidos_De_Serie_Ventas.Appearance = Appearance22
        Me.Cambiar_Pedidos_De_Serie_Ventas.BackColor = System.Drawing.Color.Transparent
        Me.Cambiar_Pedidos_De_Serie_Ventas.BitAsociado = 0
        Me.Cambiar_Pedidos_De_Serie_Ventas.BloquearEdicion = False
        Me.Cambiar_Pedidos_De_Serie_Ventas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cambiar_Pedidos_De_Serie_Ventas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Cambiar_Pedidos_De_Serie_Ventas", True))
        Me.Cambiar_Pedidos_De_Serie_Ventas.Location = New System.Drawing.Point(496, 447)
        Me.Cambiar_Pedidos_De_Serie_Ventas.Name = "Cambiar_Pedidos_De_Serie_Ventas"
        Me.Cambiar_Pedidos_De_Serie_Ventas.Size = New System.Drawing.Size(349, 20)
        Me.Cambiar_Pedidos_De_Serie_Ventas.TabIndex = 418
        Me.Cambiar_Pedidos_De_Serie_Ventas.Text = "Permitir Cambiar Pedidos a Otra Serie"
        '
        'Cambiar_Presupuestos_De_Serie_Ventas
        '
        Appearance23.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance23.FontData.BoldAsString = "True"
        Appearance23.FontData.Name = "Arial"
        Appearance23.FontData.SizeInPoints = 9.0!
        Me.Cambiar_Presupuestos_De_Serie_Ventas.Appearance = Appearance23
        Me.Cambiar_Presupuestos_De_Serie_Ventas.BackColor = System.Drawing.Color.Transparent
        Me.Cambiar_Presupuestos_De_Serie_Ventas.BitAsociado = 0
        Me.Cambiar_Presupuestos_De_Serie_Ventas.BloquearEdicion = False
        Me.Cambiar_Presupuestos_De_Serie_Ventas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cambiar_Presupuestos_De_Serie_Ventas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Cambiar_Presupuestos_De_Serie_Ventas", True))
        Me.Cambiar_Presupuestos_De_Serie_Ventas.Location = New System.Drawing.Point(496, 403)
        Me.Cambiar_Presupuestos_De_Serie_Ventas.Name = "Cambiar_Presupuestos_De_Serie_Ventas"
        Me.Cambiar_Presupuestos_De_Serie_Ventas.Size = New System.Drawing.Size(349, 20)
        Me.Cambiar_Presupuestos_De_Serie_Ventas.TabIndex = 417
        Me.Cambiar_Presupuestos_De_Serie_Ventas.Text = "Permitir Cambiar Presupuestos a Otra Serie"
        '
        'Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas
        '
        Appearance24.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance24.FontData.BoldAsString = "True"
        Appearance24.FontData.Name = "Arial"
        Appearance24.FontData.SizeInPoints = 9.0!
        Me.Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas.Appearance = Appearance24
        Me.Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas.BackColor = System.Drawing.Color.Transparent
        Me.Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas.BitAsociado = 0
        Me.Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas.BloquearEdicion = False
        Me.Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas", True))
        Me.Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas.Location = New System.Drawing.Point(31, 422)
        Me.Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas.Name = "Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas"
        Me.Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas.Size = New System.Drawing.Size(409, 20)
        Me.Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas.TabIndex = 415
        Me.Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas.Text = "Procesar Albaranes de una serie a Facturas de otra serie"
        '
        'Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas
        '
        Appearance25.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance25.FontData.BoldAsString = "True"
        Appearance25.FontData.Name = "Arial"
        Appearance25.FontData.SizeInPoints = 9.0!
        Me.Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas.Appearance = Appearance25
        Me.Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas.BackColor = System.Drawing.Color.Transparent
        Me.Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas.BitAsociado = 0
        Me.Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas.BloquearEdicion = False
        Me.Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas", True))
        Me.Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas.Location = New System.Drawing.Point(31, 399)
        Me.Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas.Name = "Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas"
        Me.Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas.Size = New System.Drawing.Size(409, 20)
        Me.Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas.TabIndex = 414
        Me.Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas.Text = "Procesar Pedidos de una serie a Albaranes de otra serie"
        '
        'Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas
        '
        Appearance26.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance26.FontData.BoldAsString = "True"
        Appearance26.FontData.Name = "Arial"
        Appearance26.FontData.SizeInPoints = 9.0!
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas.Appearance = Appearance26
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas.BackColor = System.Drawing.Color.Transparent
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas.BitAsociado = 0
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas.BloquearEdicion = False
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas", True))
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas.Location = New System.Drawing.Point(31, 376)
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas.Name = "Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas"
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas.Size = New System.Drawing.Size(409, 20)
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas.TabIndex = 413
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas.Text = "Procesar Presupuestos de una serie a Albaranes de otra serie"
        '
        'Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas
        '
        Appearance27.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance27.FontData.BoldAsString = "True"
        Appearance27.FontData.Name = "Arial"
        Appearance27.FontData.SizeInPoints = 9.0!
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas.Appearance = Appearance27
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas.BackColor = System.Drawing.Color.Transparent
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas.BitAsociado = 0
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas.BloquearEdicion = False
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas", True))
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas.Location = New System.Drawing.Point(31, 353)
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas.Name = "Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas"
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas.Size = New System.Drawing.Size(409, 20)
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas.TabIndex = 412
        Me.Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas.Text = "Procesar Presupuestos de una serie a Pedidos de otra serie"
        '
        'SelectFacturaVentaLayoutButton
        '
        Me.SelectFacturaVentaLayoutButton.CausesValidation = False
        Me.SelectFacturaVentaLayoutButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectFacturaVentaLayoutButton.Location = New System.Drawing.Point(845, 124)
        Me.SelectFacturaVentaLayoutButton.Name = "DisFacturas"
        Me.SelectFacturaVentaLayoutButton.Size = New System.Drawing.Size(33, 21)
        Me.SelectFacturaVentaLayoutButton.TabIndex = 411
        Me.SelectFacturaVentaLayoutButton.TabStop = False
        Me.SelectFacturaVentaLayoutButton.Text = "..."
        Me.SelectFacturaVentaLayoutButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SelectFacturaVentaLayoutButton.UseVisualStyleBackColor = True
        '
        'SelectAlbaranVentaLayoutButton
        '
        Me.SelectAlbaranVentaLayoutButton.CausesValidation = False
        Me.SelectAlbaranVentaLayoutButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAlbaranVentaLayoutButton.Location = New System.Drawing.Point(845, 71)
        Me.SelectAlbaranVentaLayoutButton.Name = "DisAlbaranes"
        Me.SelectAlbaranVentaLayoutButton.Size = New System.Drawing.Size(33, 21)
        Me.SelectAlbaranVentaLayoutButton.TabIndex = 410
        Me.SelectAlbaranVentaLayoutButton.TabStop = False
        Me.SelectAlbaranVentaLayoutButton.Text = "..."
        Me.SelectAlbaranVentaLayoutButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SelectAlbaranVentaLayoutButton.UseVisualStyleBackColor = True
        '
        'SelectPedidoVentaLayoutButton
        '
        Me.SelectPedidoVentaLayoutButton.CausesValidation = False
        Me.SelectPedidoVentaLayoutButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPedidoVentaLayoutButton.Location = New System.Drawing.Point(845, 44)
        Me.SelectPedidoVentaLayoutButton.Name = "DisPedidos"
        Me.SelectPedidoVentaLayoutButton.Size = New System.Drawing.Size(33, 21)
        Me.SelectPedidoVentaLayoutButton.TabIndex = 409
        Me.SelectPedidoVentaLayoutButton.TabStop = False
        Me.SelectPedidoVentaLayoutButton.Text = "..."
        Me.SelectPedidoVentaLayoutButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SelectPedidoVentaLayoutButton.UseVisualStyleBackColor = True
        '
        'Disenyos_Facturas_Venta
        '
        Me.Disenyos_Facturas_Venta.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Disenyos_Facturas_Venta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Disenyos_Facturas_Venta.Cfg01_ControlEnlace = Nothing
        Me.Disenyos_Facturas_Venta.cfg02_TablaLectura = Nothing
        Me.Disenyos_Facturas_Venta.cfg03_ColumnaLectura = Nothing
        Me.Disenyos_Facturas_Venta.cfg04_ColumnaMostrar = Nothing
        Me.Disenyos_Facturas_Venta.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SeriesBindingSource, "Disenyos_Facturas_Venta", True))
        Me.Disenyos_Facturas_Venta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Disenyos_Facturas_Venta.Location = New System.Drawing.Point(669, 124)
        Me.Disenyos_Facturas_Venta.Name = "Disenyos_Facturas_Venta"
        Me.Disenyos_Facturas_Venta.Size = New System.Drawing.Size(170, 21)
        Me.Disenyos_Facturas_Venta.TabIndex = 408
        Me.Disenyos_Facturas_Venta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Disenyos_Facturas_Venta.UseMnemonic = False
        '
        'Disenyos_Albaranes_Venta
        '
        Me.Disenyos_Albaranes_Venta.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Disenyos_Albaranes_Venta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Disenyos_Albaranes_Venta.Cfg01_ControlEnlace = Nothing
        Me.Disenyos_Albaranes_Venta.cfg02_TablaLectura = Nothing
        Me.Disenyos_Albaranes_Venta.cfg03_ColumnaLectura = Nothing
        Me.Disenyos_Albaranes_Venta.cfg04_ColumnaMostrar = Nothing
        Me.Disenyos_Albaranes_Venta.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SeriesBindingSource, "Disenyos_Albaranes_Venta", True))
        Me.Disenyos_Albaranes_Venta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Disenyos_Albaranes_Venta.Location = New System.Drawing.Point(669, 71)
        Me.Disenyos_Albaranes_Venta.Name = "Disenyos_Albaranes_Venta"
        Me.Disenyos_Albaranes_Venta.Size = New System.Drawing.Size(170, 21)
        Me.Disenyos_Albaranes_Venta.TabIndex = 407
        Me.Disenyos_Albaranes_Venta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Disenyos_Albaranes_Venta.UseMnemonic = False
        '
        'Disenyos_Pedidos_Venta
        '
        Me.Disenyos_Pedidos_Venta.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Disenyos_Pedidos_Venta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Disenyos_Pedidos_Venta.Cfg01_ControlEnlace = Nothing
        Me.Disenyos_Pedidos_Venta.cfg02_TablaLectura = Nothing
        Me.Disenyos_Pedidos_Venta.cfg03_ColumnaLectura = Nothing
        Me.Disenyos_Pedidos_Venta.cfg04_ColumnaMostrar = Nothing
        Me.Disenyos_Pedidos_Venta.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SeriesBindingSource, "Disenyos_Pedidos_Venta", True))
        Me.Disenyos_Pedidos_Venta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Disenyos_Pedidos_Venta.Location = New System.Drawing.Point(669, 44)
        Me.Disenyos_Pedidos_Venta.Name = "Disenyos_Pedidos_Venta"
        Me.Disenyos_Pedidos_Venta.Size = New System.Drawing.Size(170, 21)
        Me.Disenyos_Pedidos_Venta.TabIndex = 406
        Me.Disenyos_Pedidos_Venta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Disenyos_Pedidos_Venta.UseMnemonic = False
        '
        'Disenyos_Presupuestos_Venta
        '
        Me.Disenyos_Presupuestos_Venta.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Disenyos_Presupuestos_Venta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Disenyos_Presupuestos_Venta.Cfg01_ControlEnlace = Nothing
        Me.Disenyos_Presupuestos_Venta.cfg02_TablaLectura = Nothing
        Me.Disenyos_Presupuestos_Venta.cfg03_ColumnaLectura = Nothing
        Me.Disenyos_Presupuestos_Venta.cfg04_ColumnaMostrar = Nothing
        Me.Disenyos_Presupuestos_Venta.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SeriesBindingSource, "Disenyos_Presupuestos_Venta", True))
        Me.Disenyos_Presupuestos_Venta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Disenyos_Presupuestos_Venta.Location = New System.Drawing.Point(669, 17)
        Me.Disenyos_Presupuestos_Venta.Name = "Disenyos_Presupuestos_Venta"
        Me.Disenyos_Presupuestos_Venta.Size = New System.Drawing.Size(170, 21)
        Me.Disenyos_Presupuestos_Venta.TabIndex = 405
        Me.Disenyos_Presupuestos_Venta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Disenyos_Presupuestos_Venta.UseMnemonic = False
        '
        'SelectPresupuestoVentaLayoutButton
        '
        Me.SelectPresupuestoVentaLayoutButton.CausesValidation = False
        Me.SelectPresupuestoVentaLayoutButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPresupuestoVentaLayoutButton.Location = New System.Drawing.Point(845, 17)
        Me.SelectPresupuestoVentaLayoutButton.Name = "DisPresupuestos"
        Me.SelectPresupuestoVentaLayoutButton.Size = New System.Drawing.Size(33, 21)
        Me.SelectPresupuestoVentaLayoutButton.TabIndex = 404
        Me.SelectPresupuestoVentaLayoutButton.TabStop = False
        Me.SelectPresupuestoVentaLayoutButton.Text = "..."
        Me.SelectPresupuestoVentaLayoutButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SelectPresupuestoVentaLayoutButton.UseVisualStyleBackColor = True
        '
        'EmailLabel
        '
        Me.EmailLabel.AutoSize = True
        Me.EmailLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailLabel.Location = New System.Drawing.Point(470, 127)
        Me.EmailLabel.Name = "Disenyos_Facturas_VentaLabel"
        Me.EmailLabel.Size = New System.Drawing.Size(106, 15)
        Me.EmailLabel.TabIndex = 18
        Me.EmailLabel.Text = "Diseños Facturas"
        '
        'CounterSettingsLabel
        '
        Me.CounterSettingsLabel.AutoSize = True
        Me.CounterSettingsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounterSettingsLabel.Location = New System.Drawing.Point(469, 74)
        Me.CounterSettingsLabel.Name = "Disenyos_Albaranes_VentaLabel"
        Me.CounterSettingsLabel.Size = New System.Drawing.Size(114, 15)
        Me.CounterSettingsLabel.TabIndex = 16
        Me.CounterSettingsLabel.Text = "Diseños Albaranes"
        '
        'PurchaseSettingsLabel
        '
        Me.PurchaseSettingsLabel.AutoSize = True
        Me.PurchaseSettingsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PurchaseSettingsLabel.Location = New System.Drawing.Point(469, 47)
        Me.PurchaseSettingsLabel.Name = "Disenyos_Pedidos_VentaLabel"
        Me.PurchaseSettingsLabel.Size = New System.Drawing.Size(102, 15)
        Me.PurchaseSettingsLabel.TabIndex = 14
        Me.PurchaseSettingsLabel.Text = "Diseños Pedidos"
        '
        'SalesSettingsLabel
        '
        Me.SalesSettingsLabel.AutoSize = True
        Me.SalesSettingsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesSettingsLabel.Location = New System.Drawing.Point(469, 20)
        Me.SalesSettingsLabel.Name = "Disenyos_Presupuestos_VentaLabel"
        Me.SalesSettingsLabel.Size = New System.Drawing.Size(129, 15)
        Me.SalesSettingsLabel.TabIndex = 12
        Me.SalesSettingsLabel.Text = "Diseño Presupuestos"
        '
        'PrintSettingsLabel
        '
        Me.PrintSettingsLabel.AutoSize = True
        Me.PrintSettingsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintSettingsLabel.Location = New System.Drawing.Point(239, 34)
        Me.PrintSettingsLabel.Name = "Contadores_Facturas_VentaLabel"
        Me.PrintSettingsLabel.Size = New System.Drawing.Size(105, 15)
        Me.PrintSettingsLabel.TabIndex = 6
        Me.PrintSettingsLabel.Text = "Número Facturas"
        '
        'TaxSettingsLabel
        '
        Me.TaxSettingsLabel.AutoSize = True
        Me.TaxSettingsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxSettingsLabel.Location = New System.Drawing.Point(28, 88)
        Me.TaxSettingsLabel.Name = "Contadores_Albaranes_VentaLabel"
        Me.TaxSettingsLabel.Size = New System.Drawing.Size(113, 15)
        Me.TaxSettingsLabel.TabIndex = 4
        Me.TaxSettingsLabel.Text = "Número Albaranes"
        '
        'ReceivingSettingsLabel
        '
        Me.ReceivingSettingsLabel.AutoSize = True
        Me.ReceivingSettingsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceivingSettingsLabel.Location = New System.Drawing.Point(28, 61)
        Me.ReceivingSettingsLabel.Name = "Contadores_Pedidos_VentaLabel"
        Me.ReceivingSettingsLabel.Size = New System.Drawing.Size(101, 15)
        Me.ReceivingSettingsLabel.TabIndex = 2
        Me.ReceivingSettingsLabel.Text = "Número Pedidos"
        '
        'ShippingSettingsLabel
        '
        Me.ShippingSettingsLabel.AutoSize = True
        Me.ShippingSettingsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShippingSettingsLabel.Location = New System.Drawing.Point(28, 34)
        Me.ShippingSettingsLabel.Name = "Contadores_Presupuestos_VentaLabel"
        Me.ShippingSettingsLabel.Size = New System.Drawing.Size(135, 15)
        Me.ShippingSettingsLabel.TabIndex = 0
        Me.ShippingSettingsLabel.Text = "Número Presupuestos"
        '
        'NumberingTabPage
        '
        Me.NumberingTabPage.Controls.Add(Me.GroupBox4)
        Me.NumberingTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.NumberingTabPage.Name = "UltraTabPageControl3"
        Me.NumberingTabPage.Size = New System.Drawing.Size(951, 549)
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.TelefonosLabel)
        Me.GroupBox4.Controls.Add(Me.Telefonos)
        Me.GroupBox4.Controls.Add(Me.NifLabel)
        Me.GroupBox4.Controls.Add(Me.Nif)
        Me.GroupBox4.Controls.Add(Me.PoblacionLabel)
        Me.GroupBox4.Controls.Add(Me.Poblacion)
        Me.GroupBox4.Controls.Add(Me.DireccionLabel)
        Me.GroupBox4.Controls.Add(Me.Direccion)
        Me.GroupBox4.Controls.Add(Me.Nombre_ComercialLabel)
        Me.GroupBox4.Controls.Add(Me.Nombre_Comercial)
        Me.GroupBox4.Controls.Add(Me.Nombre_EmpresaLabel)
        Me.GroupBox4.Controls.Add(Me.Nombre_Empresa)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(844, 543)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Datos Empresa para la Impresión de Pedidos y Albaranes de Compra"
        '
        'TelefonosLabel
        '
        Me.TelefonosLabel.AutoSize = True
        Me.TelefonosLabel.Location = New System.Drawing.Point(100, 333)
        Me.TelefonosLabel.Name = "TelefonosLabel"
        Me.TelefonosLabel.Size = New System.Drawing.Size(62, 15)
        Me.TelefonosLabel.TabIndex = 10
        Me.TelefonosLabel.Text = "Teléfonos"
        '
        'Telefonos
        '
        Me.Telefonos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Telefonos", True))
        Me.Telefonos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Telefonos.Location = New System.Drawing.Point(261, 330)
        Me.Telefonos.Name = "Telefonos"
        Me.Telefonos.Size = New System.Drawing.Size(485, 21)
        Me.Telefonos.TabIndex = 11
        '
        'NifLabel
        '
        Me.NifLabel.AutoSize = True
        Me.NifLabel.Location = New System.Drawing.Point(100, 305)
        Me.NifLabel.Name = "NifLabel"
        Me.NifLabel.Size = New System.Drawing.Size(32, 15)
        Me.NifLabel.TabIndex = 8
        Me.NifLabel.Text = "N.I.F."
        '
        'Nif
        '
        Me.Nif.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Nif", True))
        Me.Nif.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nif.Location = New System.Drawing.Point(261, 302)
        Me.Nif.Name = "Nif"
        Me.Nif.Size = New System.Drawing.Size(485, 21)
        Me.Nif.TabIndex = 9
        '
        'PoblacionLabel
        '
        Me.PoblacionLabel.AutoSize = True
        Me.PoblacionLabel.Location = New System.Drawing.Point(100, 277)
        Me.PoblacionLabel.Name = "PoblacionLabel"
        Me.PoblacionLabel.Size = New System.Drawing.Size(63, 15)
        Me.PoblacionLabel.TabIndex = 6
        Me.PoblacionLabel.Text = "Población"
        '
        'Poblacion
        '
        Me.Poblacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Poblacion", True))
        Me.Poblacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Poblacion.Location = New System.Drawing.Point(261, 274)
        Me.Poblacion.Name = "Poblacion"
        Me.Poblacion.Size = New System.Drawing.Size(485, 21)
        Me.Poblacion.TabIndex = 7
        '
        'DireccionLabel
        '
        Me.DireccionLabel.AutoSize = True
        Me.DireccionLabel.Location = New System.Drawing.Point(100, 249)
        Me.DireccionLabel.Name = "DireccionLabel"
        Me.DireccionLabel.Size = New System.Drawing.Size(61, 15)
        Me.DireccionLabel.TabIndex = 4
        Me.DireccionLabel.Text = "Dirección"
        '
        'Direccion
        '
        Me.Direccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Direccion", True))
        Me.Direccion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Direccion.Location = New System.Drawing.Point(261, 246)
        Me.Direccion.Name = "Direccion"
        Me.Direccion.Size = New System.Drawing.Size(485, 21)
        Me.Direccion.TabIndex = 5
        '
        'Nombre_ComercialLabel
        '
        Me.Nombre_ComercialLabel.AutoSize = True
        Me.Nombre_ComercialLabel.Location = New System.Drawing.Point(100, 221)
        Me.Nombre_ComercialLabel.Name = "Nombre_ComercialLabel"
        Me.Nombre_ComercialLabel.Size = New System.Drawing.Size(113, 15)
        Me.Nombre_ComercialLabel.TabIndex = 2
        Me.Nombre_ComercialLabel.Text = "Nombre Comercial"
        '
        'Nombre_Comercial
        '
        Me.Nombre_Comercial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Nombre_Comercial", True))
        Me.Nombre_Comercial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nombre_Comercial.Location = New System.Drawing.Point(261, 218)
        Me.Nombre_Comercial.Name = "Nombre_Comercial"
        Me.Nombre_Comercial.Size = New System.Drawing.Size(485, 21)
        Me.Nombre_Comercial.TabIndex = 3
        '
        'Nombre_EmpresaLabel
        '
        Me.Nombre_EmpresaLabel.AutoSize = True
        Me.Nombre_EmpresaLabel.Location = New System.Drawing.Point(100, 193)
        Me.Nombre_EmpresaLabel.Name = "Nombre_EmpresaLabel"
        Me.Nombre_EmpresaLabel.Size = New System.Drawing.Size(134, 15)
        Me.Nombre_EmpresaLabel.TabIndex = 0
        Me.Nombre_EmpresaLabel.Text = "Nombre / Razón Social"
        '
        'Nombre_Empresa
        '
        Me.Nombre_Empresa.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Nombre_Empresa", True))
        Me.Nombre_Empresa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nombre_Empresa.Location = New System.Drawing.Point(261, 190)
        Me.Nombre_Empresa.Name = "Nombre_Empresa"
        Me.Nombre_Empresa.Size = New System.Drawing.Size(485, 21)
        Me.Nombre_Empresa.TabIndex = 1
        '
        'PriceWarningLabel
        '
        Me.PriceWarningLabel.AutoSize = True
        Me.PriceWarningLabel.BackColor = System.Drawing.Color.Transparent
        Me.PriceWarningLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceWarningLabel.Location = New System.Drawing.Point(28, 17)
        Me.PriceWarningLabel.Name = "SerieLabel"
        Me.PriceWarningLabel.Size = New System.Drawing.Size(102, 15)
        Me.PriceWarningLabel.TabIndex = 2
        Me.PriceWarningLabel.Text = "Número de Serie"
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(275, 17)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionLabel.TabIndex = 4
        Me.DescripcionLabel.Text = "Descripción"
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(204, 13)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 81
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(356, 13)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(373, 22)
        Me.Descripcion.TabIndex = 5
        '
        'Serie
        '
        Me.Serie.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Serie", True))
        Me.Serie.Location = New System.Drawing.Point(136, 13)
        Me.Serie.Name = "Serie"
        Me.Serie.Size = New System.Drawing.Size(62, 22)
        Me.Serie.TabIndex = 3
        '
        'MainTab
        '
        Appearance28.BackColor = System.Drawing.Color.White
        Me.MainTab.ActiveTabAppearance = Appearance28
        Me.MainTab.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance29.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance29.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance29.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance29.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance29.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTab.Appearance = Appearance29
        Appearance30.BackColor = System.Drawing.Color.White
        Appearance30.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance30.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance30.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance30.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance30.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTab.ClientAreaAppearance = Appearance30
        Me.MainTab.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTab.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTab.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTab.Controls.Add(Me.NumberingTabPage)
        Me.MainTab.Location = New System.Drawing.Point(9, 66)
        Me.MainTab.Name = "Marco"
        Me.MainTab.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTab.Size = New System.Drawing.Size(955, 575)
        Me.MainTab.TabIndex = 33
        UltraTab1.Key = "Compras"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales Compras"
        UltraTab2.Key = "Ventas"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Datos Generales Ventas"
        UltraTab3.TabPage = Me.NumberingTabPage
        UltraTab3.Text = "Datos Empresa"
        Me.MainTab.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        Me.MainTab.TabStop = False
        Me.MainTab.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(951, 549)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Serie_Inactiva)
        Me.Panel1.Controls.Add(Me.CodigoBuscar)
        Me.Panel1.Controls.Add(Me.PriceWarningLabel)
        Me.Panel1.Controls.Add(Me.Serie)
        Me.Panel1.Controls.Add(Me.Descripcion)
        Me.Panel1.Controls.Add(Me.DescripcionLabel)
        Me.Panel1.Location = New System.Drawing.Point(9, 9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(952, 51)
        Me.Panel1.TabIndex = 34
        '
        'Serie_Inactiva
        '
        Appearance31.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance31.FontData.BoldAsString = "True"
        Appearance31.FontData.Name = "Arial"
        Appearance31.FontData.SizeInPoints = 9.0!
        Me.Serie_Inactiva.Appearance = Appearance31
        Me.Serie_Inactiva.BackColor = System.Drawing.Color.Transparent
        Me.Serie_Inactiva.BitAsociado = 0
        Me.Serie_Inactiva.BloquearEdicion = False
        Me.Serie_Inactiva.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Serie_Inactiva.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Serie_Inactiva", True))
        Me.Serie_Inactiva.Location = New System.Drawing.Point(744, 14)
        Me.Serie_Inactiva.Name = "Serie_Inactiva"
        Me.Serie_Inactiva.Size = New System.Drawing.Size(185, 20)
        Me.Serie_Inactiva.TabIndex = 82
        Me.Serie_Inactiva.Text = "Serie Oculta en Búsquedas"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.MainTab)
        Me.Panel2.Location = New System.Drawing.Point(7, 46)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(969, 647)
        Me.Panel2.TabIndex = 35
        '
        'Vencimientos_PorFechaFra_FechaOperacion
        '
        Appearance32.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance32.FontData.BoldAsString = "True"
        Appearance32.FontData.Name = "Arial"
        Appearance32.FontData.SizeInPoints = 9.0!
        Me.Vencimientos_PorFechaFra_FechaOperacion.Appearance = Appearance32
        Me.Vencimientos_PorFechaFra_FechaOperacion.BackColor = System.Drawing.Color.Transparent
        Me.Vencimientos_PorFechaFra_FechaOperacion.BloquearEdicion = False
        Me.Vencimientos_PorFechaFra_FechaOperacion.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Vencimientos_PorFechaFra_FechaOperacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Vencimientos_PorFechaFra_FechaOperacion", True))
        Me.Vencimientos_PorFechaFra_FechaOperacion.ItemAppearance = Appearance33
        ValueListItem4.DataValue = 0
        ValueListItem4.DisplayText = "Por Fecha Factura"
        ValueListItem5.DataValue = 1
        ValueListItem5.DisplayText = "Por Fecha Operación"
        Me.Vencimientos_PorFechaFra_FechaOperacion.Items.Add(ValueListItem4)
        Me.Vencimientos_PorFechaFra_FechaOperacion.Items.Add(ValueListItem5)
        Me.Vencimientos_PorFechaFra_FechaOperacion.ItemSpacingHorizontal = 2
        Me.Vencimientos_PorFechaFra_FechaOperacion.ItemSpacingVertical = 2
        Me.Vencimientos_PorFechaFra_FechaOperacion.Location = New System.Drawing.Point(646, 361)
        Me.Vencimientos_PorFechaFra_FechaOperacion.Name = "Vencimientos_PorFechaFra_FechaOperacion"
        Me.Vencimientos_PorFechaFra_FechaOperacion.Size = New System.Drawing.Size(199, 35)
        Me.Vencimientos_PorFechaFra_FechaOperacion.TabIndex = 515
        Me.Vencimientos_PorFechaFra_FechaOperacion.TextIndentation = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(493, 369)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 15)
        Me.Label2.TabIndex = 516
        Me.Label2.Text = "Cálculo Vencimientos ..."
        '
        'SeriesConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(988, 700)
        Me.Name = "FormSeries"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Almacen_Compra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PrefixEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Almacen_Venta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodSignaturaDigital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comentario_Repeticion_FacturasVenta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.Codigo_Iva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Iva_Articulo_o_Iva_Cliente_Ventas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Copias_Facturas_Ventas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NumberingTabPage.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Telefonos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nif, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Comercial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Empresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Serie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTab.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.Vencimientos_PorFechaFra_FechaOperacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
