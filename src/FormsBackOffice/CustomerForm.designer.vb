Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CustomerForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab9 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem16 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.DsClientes = New CapaDatos.DsClientes()
        Me.ClientsBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.CommissionBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.DiscountBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.ToolBar = New CapaUtil.TellaNoToolStrip()
        Me.ToolBarButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolBarButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolBarButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolBarButton4 = New System.Windows.Forms.ToolStripButton()
        Me.InactiveCustomerButton = New System.Windows.Forms.ToolStripButton()
        Me.CountryResidenceButton = New System.Windows.Forms.ToolStripButton()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.GeneralTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.BillingTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ObservationsTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ContactTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Nombre_FiscalLabel = New System.Windows.Forms.Label()
        Me.Nombre_Fiscal = New CapaUtil.TellaNoEditorTexto()
        Me.Nombre_ComercialLabel = New System.Windows.Forms.Label()
        Me.Nombre_Comercial = New CapaUtil.TellaNoEditorTexto()
        Me.E_MailLabel = New System.Windows.Forms.Label()
        Me.E_Mail = New CapaUtil.TellaNoEditorTexto()
        Me.Tel_MovilLabel = New System.Windows.Forms.Label()
        Me.Tel_Movil = New CapaUtil.TellaNoEditorTexto()
        Me.Tel_FijoLabel = New System.Windows.Forms.Label()
        Me.Tel_Fijo = New CapaUtil.TellaNoEditorTexto()
        Me.Una_Fra_Por_Albaran = New CapaUtil.TellaNoEditorCheck()
        Me.Num_Copias_FraLabel = New System.Windows.Forms.Label()
        Me.Num_Copias_Fra = New CapaUtil.TellaNoEditorNumerico()
        Me.Porcen_ComisionLabel = New System.Windows.Forms.Label()
        Me.Porcen_Comision = New CapaUtil.TellaNoEditorNumerico()
        Me.Facturar_Desde_Tpv_Que_HacerLabel = New System.Windows.Forms.Label()
        Me.Facturar_Desde_Tpv_Que_Hacer = New CapaUtil.TellaNoEditorOption()
        Me.LabelFormatPrimary = New CapaUtil.TellaNoLabelFormat()
        Me.LabelFormatSecondary = New CapaUtil.TellaNoLabelFormat()
        Me.Fecha_AltaLabel = New System.Windows.Forms.Label()
        Me.Fecha_Alta = New CapaUtil.TellaNoEditorFecha()
        Me.NoEnviar_Documentacion_Email = New CapaUtil.TellaNoEditorCheck()
        Me.Tpv_QueTarifaAplicarLabel = New System.Windows.Forms.Label()
        Me.Tpv_QueTarifaAplicar = New CapaUtil.TellaNoEditorOption()
        Me.Albaranes_No_Valorados = New CapaUtil.TellaNoEditorCheck()
        Me.Aplicar_Ofertas_En_TPV = New CapaUtil.TellaNoEditorCheck()
        Me.Tipo_Precio = New CapaUtil.TellaNoEditorNumerico()
        Me.Opcion_Documentos_Tpv = New CapaUtil.TellaNoEditorOption()
        Me.Serie_Venta_TpvLabel = New System.Windows.Forms.Label()
        Me.Serie_Venta_Tpv = New CapaUtil.TellaNoEditorTexto()
        Me.Cuenta_PGC = New CapaUtil.TellaNoEditorTexto()
        Me.Porcen_Retencion_ComercialLabel = New System.Windows.Forms.Label()
        Me.Porcen_Retencion_Comercial = New CapaUtil.TellaNoEditorNumerico()
        Me.Porcen_Retencion = New CapaUtil.TellaNoEditorNumerico()
        Me.Dia_Pago2Label = New System.Windows.Forms.Label()
        Me.Dia_Pago2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Dia_Pago1Label = New System.Windows.Forms.Label()
        Me.Dia_Pago1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Hombre_Mujer = New CapaUtil.TellaNoEditorOption()
        Me.Fecha_NacimientoLabel = New System.Windows.Forms.Label()
        Me.Fecha_Nacimiento = New CapaUtil.TellaNoEditorFecha()
        Me.ClienteDePago_EnTicketsPendientesLabel = New System.Windows.Forms.Label()
        Me.ClienteDePago_EnTicketsPendientes = New CapaUtil.TellaNoEditorNumerico()
        Me.Recordatorio_Descripcion3Label = New System.Windows.Forms.Label()
        Me.Recordatorio_Descripcion3 = New CapaUtil.TellaNoEditorTexto()
        Me.Recordatorio_Descripcion2Label = New System.Windows.Forms.Label()
        Me.Recordatorio_Descripcion2 = New CapaUtil.TellaNoEditorTexto()
        Me.Recordatorio_Descripcion1Label = New System.Windows.Forms.Label()
        Me.Recordatorio_Descripcion1 = New CapaUtil.TellaNoEditorTexto()
        Me.Recordatorio_Fecha3Label = New System.Windows.Forms.Label()
        Me.Recordatorio_Fecha3 = New CapaUtil.TellaNoEditorFecha()
        Me.Recordatorio_Fecha2Label = New System.Windows.Forms.Label()
        Me.Recordatorio_Fecha2 = New CapaUtil.TellaNoEditorFecha()
        Me.Recordatorio_Fecha1Label = New System.Windows.Forms.Label()
        Me.Recordatorio_Fecha1 = New CapaUtil.TellaNoEditorFecha()
        Me.Recordatorio_DescDia3Label = New System.Windows.Forms.Label()
        Me.Recordatorio_DescDia3 = New CapaUtil.TellaNoEditorTexto()
        Me.Recordatorio_DescDia2Label = New System.Windows.Forms.Label()
        Me.Recordatorio_DescDia2 = New CapaUtil.TellaNoEditorTexto()
        Me.Recordatorio_DescDia1Label = New System.Windows.Forms.Label()
        Me.Recordatorio_DescDia1 = New CapaUtil.TellaNoEditorTexto()
        Me.Recordatorio_Dia3Label = New System.Windows.Forms.Label()
        Me.Recordatorio_Dia3 = New CapaUtil.TellaNoEditorNumerico()
        Me.Recordatorio_Dia2Label = New System.Windows.Forms.Label()
        Me.Recordatorio_Dia2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Recordatorio_Dia1Label = New System.Windows.Forms.Label()
        Me.Recordatorio_Dia1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Recordatorio_DescDiaMes3Label = New System.Windows.Forms.Label()
        Me.Recordatorio_DescDiaMes3 = New CapaUtil.TellaNoEditorTexto()
        Me.Recordatorio_DescDiaMes2Label = New System.Windows.Forms.Label()
        Me.Recordatorio_DescDiaMes2 = New CapaUtil.TellaNoEditorTexto()
        Me.Recordatorio_DescDiaMes1Label = New System.Windows.Forms.Label()
        Me.Recordatorio_DescDiaMes1 = New CapaUtil.TellaNoEditorTexto()
        Me.Recordatorio_DiaMes6 = New CapaUtil.TellaNoEditorNumerico()
        Me.Recordatorio_DiaMes5Label = New System.Windows.Forms.Label()
        Me.Recordatorio_DiaMes5 = New CapaUtil.TellaNoEditorNumerico()
        Me.Recordatorio_DiaMes4 = New CapaUtil.TellaNoEditorNumerico()
        Me.Recordatorio_DiaMes3Label = New System.Windows.Forms.Label()
        Me.Recordatorio_DiaMes3 = New CapaUtil.TellaNoEditorNumerico()
        Me.Recordatorio_DiaMes2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Recordatorio_DiaMes1Label = New System.Windows.Forms.Label()
        Me.Recordatorio_DiaMes1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Cliente_Habitual = New CapaUtil.TellaNoEditorCheck()
        Me.Tipo_PrecioLabel2 = New System.Windows.Forms.Label()
        Me.PhotoBrowseButton = New System.Windows.Forms.Button()
        Me.PhotoClearButton = New System.Windows.Forms.Button()
        Me.Enviar_Email_Publicidad = New CapaUtil.TellaNoEditorCheck()
        Me.FieldLabel1 = New System.Windows.Forms.Label()
        Me.FieldLabel2 = New System.Windows.Forms.Label()
        Me.FieldLabel3 = New System.Windows.Forms.Label()
        Me.FieldLabel4 = New System.Windows.Forms.Label()
        Me.FieldLabel5 = New System.Windows.Forms.Label()
        Me.FieldLabel6 = New System.Windows.Forms.Label()
        Me.FieldLabel7 = New System.Windows.Forms.Label()
        Me.BankDataLabel1 = New System.Windows.Forms.Label()
        Me.BankDataLabel2 = New System.Windows.Forms.Label()
        Me.BankDataLabel3 = New System.Windows.Forms.Label()
        Me.BankDataLabel4 = New System.Windows.Forms.Label()
        Me.BankDataLabel5 = New System.Windows.Forms.Label()
        Me.BankDataLabel6 = New System.Windows.Forms.Label()
        Me.BankDataLabel7 = New System.Windows.Forms.Label()
        Me.Ruta_FotoLabel = New System.Windows.Forms.Label()
        Me.TpvSerieLabel = New System.Windows.Forms.Label()
        Me.NotesLabel2 = New System.Windows.Forms.Label()
        Me.NotesLabel3 = New System.Windows.Forms.Label()
        Me.NumericValueEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.EMail_Banco = New CapaUtil.TellaNoEditorTexto()
        Me.Telefono_Banco = New CapaUtil.TellaNoEditorTexto()
        Me.Poblacion_Banco = New CapaUtil.TellaNoEditorTexto()
        Me.Direccion_Banco = New CapaUtil.TellaNoEditorTexto()
        Me.Nombre_Banco = New CapaUtil.TellaNoEditorTexto()
        Me.Cuenta_Corriente = New CapaUtil.TellaNoEditorTexto()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.BankFieldLabel15 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.BankFieldLabel17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.BankFieldLabel20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Inicio_Cta_IBAN = New CapaUtil.TellaNoEditorTexto()
        Me.SEPA_IBAM_Anterior = New CapaUtil.TellaNoEditorTexto()
        Me.SEPA_Cta_Corriente_Anterior = New CapaUtil.TellaNoEditorTexto()
        Me.SEPA_Estado_Recibos = New CapaUtil.TellaNoEditorOption()
        Me.SEPA_Notificar_Cambio_Cuenta = New CapaUtil.TellaNoEditorCheck()
        Me.SEPA_BIC = New CapaUtil.TellaNoEditorTexto()
        Me.SEPA_Notificar_cambio_Banco = New CapaUtil.TellaNoEditorCheck()
        Me.SEPA_Codigo_Pais = New CapaUtil.TellaNoEditorTexto()
        Me.SEPA_Codigo_Mandato = New CapaUtil.TellaNoEditorTexto()
        Me.SEPA_Fecha_Mandato = New CapaUtil.TellaNoEditorFecha()
        Me.SEPA_Comunicar_Ref_Mandato = New CapaUtil.TellaNoEditorCheck()
        Me.BankLookupButton = New System.Windows.Forms.Button()
        Me.BankResetButton = New System.Windows.Forms.Button()
        Me.BankStatusLabel = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Serie_Venta_Tpv3 = New CapaUtil.TellaNoEditorTexto()
        Me.Serie_Venta_Tpv2 = New CapaUtil.TellaNoEditorTexto()
        Me.SerieInfoLabel = New System.Windows.Forms.Label()
        Me.Num_Perfil_DepArt = New CapaUtil.TellaNoEditorNumerico()
        Me.Fecha_CaducidadTarjeta = New CapaUtil.TellaNoEditorFecha()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.Direccion2 = New CapaUtil.TellaNoEditorTexto()
        Me.DireccionLabel = New System.Windows.Forms.Label()
        Me.Direccion = New CapaUtil.TellaNoEditorTexto()
        Me.WebLabel = New System.Windows.Forms.Label()
        Me.Web = New CapaUtil.TellaNoEditorTexto()
        Me.FaxLabel = New System.Windows.Forms.Label()
        Me.Fax = New CapaUtil.TellaNoEditorTexto()
        Me.Telefono2Label = New System.Windows.Forms.Label()
        Me.Telefono2 = New CapaUtil.TellaNoEditorTexto()
        Me.NifLabel = New System.Windows.Forms.Label()
        Me.Nif = New CapaUtil.TellaNoEditorTexto()
        Me.ProvinciaLabel = New System.Windows.Forms.Label()
        Me.Provincia = New CapaUtil.TellaNoEditorTexto()
        Me.PoblacionLabel = New System.Windows.Forms.Label()
        Me.Poblacion = New CapaUtil.TellaNoEditorTexto()
        Me.DescuentoLabel = New System.Windows.Forms.Label()
        Me.Descuento = New CapaUtil.TellaNoEditorNumerico()
        Me.RepresentanteLabel = New System.Windows.Forms.Label()
        Me.Representante = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.ObservacionesLabel = New System.Windows.Forms.Label()
        Me.Observaciones = New CapaUtil.TellaNoEditorTexto()
        Me.PaisLabel = New System.Windows.Forms.Label()
        Me.Pais = New CapaUtil.TellaNoEditorTexto()
        Me.Retencion = New CapaUtil.TellaNoEditorCheck()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.AvisosEnAlbaranes = New CapaUtil.TellaNoEditorTexto()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.CodigoAlternativoCliente = New CapaUtil.TellaNoEditorTexto()
        Me.Zona = New CapaUtil.TellaNoEditorNumerico()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Motivo_Cliente_Inactivo = New CapaUtil.TellaNoEditorTexto()
        Me.Cliente_Inactivo = New CapaUtil.TellaNoEditorCheck()
        Me.Numero_Identificacion_Local_TarjetasPrepago = New CapaUtil.TellaNoEditorTexto()
        Me.TipoDocumento_Cliente = New CapaUtil.TellaNoEditorCombo()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ResidenceCountryLabel = New System.Windows.Forms.Label()
        Me.CodigoPaisResidencia_Cliente = New CapaUtil.TellaNoEditorCombo()
        Me.Codigo_PostalLabel = New System.Windows.Forms.Label()
        Me.Codigo_Postal = New CapaUtil.TellaNoEditorTexto()
        Me.Tipo_Cliente = New CapaUtil.TellaNoEditorNumerico()
        Me.Codigo_Iva = New CapaUtil.TellaNoEditorNumerico()
        Me.Tarifa_Cliente = New CapaUtil.TellaNoEditorNumerico()
        Me.Forma_Pago = New CapaUtil.TellaNoEditorNumerico()
        Me.Tipo_Remesa = New CapaUtil.TellaNoEditorNumerico()
        Me.Ficha_Entrada1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Ficha_Entrada2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Ficha_Entrada3 = New CapaUtil.TellaNoEditorNumerico()
        Me.Ficha_Entrada4 = New CapaUtil.TellaNoEditorNumerico()
        Me.Ficha_Entrada5 = New CapaUtil.TellaNoEditorNumerico()
        Me.Nombre_Fiscal_Largo = New CapaUtil.TellaNoEditorTexto()
        Me.uGrid_Clientes_CCC = New CapaUtil.TellaNoGrid()
        Me.uGrid_Clientes_Precios = New CapaUtil.TellaNoGrid()
        Me.PanelPpal.SuspendLayout()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.UltraTabPageControl4.SuspendLayout()
        Me.UltraTabPageControl7.SuspendLayout()
        Me.BillingTabPage.SuspendLayout()
        Me.ObservationsTabPage.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.ContactTabPage.SuspendLayout()
        Me.UltraTabPageControl6.SuspendLayout()
        CType(Me.uGrid_Clientes_CCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uGrid_Clientes_Precios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommissionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiscountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsClientes
        '
        Me.DsClientes.DataSetName = "DsClientes"
        Me.DsClientes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClientsBindingSource
        '
        Me.ClientsBindingSource.DataMember = "Clientes"
        Me.ClientsBindingSource.DataSource = Me.DsClientes
        '
        'CommissionBindingSource
        '
        Me.CommissionBindingSource.DataMember = "FK_Clientes_PreciosPactadosArticulos_Clientes"
        Me.CommissionBindingSource.DataSource = Me.ClientsBindingSource
        '
        'DiscountBindingSource
        '
        Me.DiscountBindingSource.DataMember = "FK_Clientes_PersonasContacto_Clientes"
        Me.DiscountBindingSource.DataSource = Me.ClientsBindingSource
        '
        'ToolBar
        '
        Me.ToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolBarButton1, Me.ToolBarButton2, Me.ToolBarButton3, Me.ToolBarButton4, Me.InactiveCustomerButton, Me.CountryResidenceButton})
        Me.ToolBar.Name = "ToolBar"
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Text = "ToolBarButton1"
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Text = "ToolBarButton2"
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.Name = "ToolBarButton3"
        Me.ToolBarButton3.Text = "ToolBarButton3"
        '
        'ToolBarButton4
        '
        Me.ToolBarButton4.Name = "ToolBarButton4"
        Me.ToolBarButton4.Text = "ToolBarButton4"
        '
        'InactiveCustomerButton
        '
        Me.InactiveCustomerButton.Name = "InactiveCustomerButton"
        Me.InactiveCustomerButton.Text = "InactiveCustomerButton"
        '
        'CountryResidenceButton
        '
        Me.CountryResidenceButton.Name = "CountryResidenceButton"
        Me.CountryResidenceButton.Text = "CountryResidenceButton"
        '
        'GeneralTabPage
        '
        Me.GeneralTabPage.Controls.Add(Me.Nombre_FiscalLabel)
        Me.GeneralTabPage.Controls.Add(Me.Nombre_Fiscal)
        Me.GeneralTabPage.Controls.Add(Me.Nombre_ComercialLabel)
        Me.GeneralTabPage.Controls.Add(Me.Nombre_Comercial)
        Me.GeneralTabPage.Controls.Add(Me.E_MailLabel)
        Me.GeneralTabPage.Controls.Add(Me.E_Mail)
        Me.GeneralTabPage.Controls.Add(Me.Tel_MovilLabel)
        Me.GeneralTabPage.Controls.Add(Me.Tel_Movil)
        Me.GeneralTabPage.Controls.Add(Me.Tel_FijoLabel)
        Me.GeneralTabPage.Controls.Add(Me.Tel_Fijo)
        Me.GeneralTabPage.Controls.Add(Me.Una_Fra_Por_Albaran)
        Me.GeneralTabPage.Controls.Add(Me.Num_Copias_FraLabel)
        Me.GeneralTabPage.Controls.Add(Me.Num_Copias_Fra)
        Me.GeneralTabPage.Controls.Add(Me.Porcen_ComisionLabel)
        Me.GeneralTabPage.Controls.Add(Me.Porcen_Comision)
        Me.GeneralTabPage.Controls.Add(Me.Facturar_Desde_Tpv_Que_HacerLabel)
        Me.GeneralTabPage.Controls.Add(Me.Facturar_Desde_Tpv_Que_Hacer)
        Me.GeneralTabPage.Controls.Add(Me.LabelFormatPrimary)
        Me.GeneralTabPage.Controls.Add(Me.LabelFormatSecondary)
        Me.GeneralTabPage.Controls.Add(Me.Fecha_AltaLabel)
        Me.GeneralTabPage.Controls.Add(Me.Fecha_Alta)
        Me.GeneralTabPage.Controls.Add(Me.NoEnviar_Documentacion_Email)
        Me.GeneralTabPage.Controls.Add(Me.Tpv_QueTarifaAplicarLabel)
        Me.GeneralTabPage.Controls.Add(Me.Tpv_QueTarifaAplicar)
        Me.GeneralTabPage.Controls.Add(Me.Albaranes_No_Valorados)
        Me.GeneralTabPage.Controls.Add(Me.Aplicar_Ofertas_En_TPV)
        Me.GeneralTabPage.Controls.Add(Me.Tipo_Precio)
        Me.GeneralTabPage.Controls.Add(Me.Opcion_Documentos_Tpv)
        Me.GeneralTabPage.Controls.Add(Me.Serie_Venta_TpvLabel)
        Me.GeneralTabPage.Controls.Add(Me.Serie_Venta_Tpv)
        Me.GeneralTabPage.Controls.Add(Me.Cuenta_PGC)
        Me.GeneralTabPage.Controls.Add(Me.Porcen_Retencion_ComercialLabel)
        Me.GeneralTabPage.Controls.Add(Me.Porcen_Retencion_Comercial)
        Me.GeneralTabPage.Controls.Add(Me.Porcen_Retencion)
        Me.GeneralTabPage.Controls.Add(Me.Dia_Pago2Label)
        Me.GeneralTabPage.Controls.Add(Me.Dia_Pago2)
        Me.GeneralTabPage.Controls.Add(Me.Dia_Pago1Label)
        Me.GeneralTabPage.Controls.Add(Me.Dia_Pago1)
        Me.GeneralTabPage.Controls.Add(Me.Hombre_Mujer)
        Me.GeneralTabPage.Controls.Add(Me.Fecha_NacimientoLabel)
        Me.GeneralTabPage.Controls.Add(Me.Fecha_Nacimiento)
        Me.GeneralTabPage.Controls.Add(Me.ClienteDePago_EnTicketsPendientesLabel)
        Me.GeneralTabPage.Controls.Add(Me.ClienteDePago_EnTicketsPendientes)
        Me.GeneralTabPage.Controls.Add(Me.Recordatorio_Descripcion3Label)
        Me.GeneralTabPage.Controls.Add(Me.Recordatorio_Descripcion3)
        Me.GeneralTabPage.Controls.Add(Me.Recordatorio_Descripcion2Label)
        Me.GeneralTabPage.Controls.Add(Me.Recordatorio_Descripcion2)
        Me.GeneralTabPage.Controls.Add(Me.Recordatorio_Descripcion1Label)
        Me.GeneralTabPage.Controls.Add(Me.Recordatorio_Descripcion1)
        Me.GeneralTabPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralTabPage.Name = "GeneralTabPage"
        Me.GeneralTabPage.Size = New System.Drawing.Size(796, 444)
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_Fecha3Label)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_Fecha3)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_Fecha2Label)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_Fecha2)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_Fecha1Label)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_Fecha1)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_DescDia3Label)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_DescDia3)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_DescDia2Label)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_DescDia2)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_DescDia1Label)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_DescDia1)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_Dia3Label)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_Dia3)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_Dia2Label)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_Dia2)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_Dia1Label)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_Dia1)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_DescDiaMes3Label)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_DescDiaMes3)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_DescDiaMes2Label)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_DescDiaMes2)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_DescDiaMes1Label)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_DescDiaMes1)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_DiaMes6)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_DiaMes5Label)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_DiaMes5)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_DiaMes4)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_DiaMes3Label)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_DiaMes3)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_DiaMes2)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_DiaMes1Label)
        Me.UltraTabPageControl3.Controls.Add(Me.Recordatorio_DiaMes1)
        Me.UltraTabPageControl3.Controls.Add(Me.Cliente_Habitual)
        Me.UltraTabPageControl3.Controls.Add(Me.Tipo_PrecioLabel2)
        Me.UltraTabPageControl3.Controls.Add(Me.PhotoBrowseButton)
        Me.UltraTabPageControl3.Controls.Add(Me.PhotoClearButton)
        Me.UltraTabPageControl3.Controls.Add(Me.Enviar_Email_Publicidad)
        Me.UltraTabPageControl3.Controls.Add(Me.FieldLabel1)
        Me.UltraTabPageControl3.Controls.Add(Me.FieldLabel2)
        Me.UltraTabPageControl3.Controls.Add(Me.FieldLabel3)
        Me.UltraTabPageControl3.Controls.Add(Me.FieldLabel4)
        Me.UltraTabPageControl3.Controls.Add(Me.FieldLabel5)
        Me.UltraTabPageControl3.Controls.Add(Me.FieldLabel6)
        Me.UltraTabPageControl3.Controls.Add(Me.FieldLabel7)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(796, 444)
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.BankDataLabel1)
        Me.UltraTabPageControl4.Controls.Add(Me.BankDataLabel2)
        Me.UltraTabPageControl4.Controls.Add(Me.BankDataLabel3)
        Me.UltraTabPageControl4.Controls.Add(Me.BankDataLabel4)
        Me.UltraTabPageControl4.Controls.Add(Me.BankDataLabel5)
        Me.UltraTabPageControl4.Controls.Add(Me.BankDataLabel6)
        Me.UltraTabPageControl4.Controls.Add(Me.BankDataLabel7)
        Me.UltraTabPageControl4.Controls.Add(Me.Ruta_FotoLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.TpvSerieLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.NotesLabel2)
        Me.UltraTabPageControl4.Controls.Add(Me.NotesLabel3)
        Me.UltraTabPageControl4.Controls.Add(Me.NumericValueEditor)
        Me.UltraTabPageControl4.Controls.Add(Me.EMail_Banco)
        Me.UltraTabPageControl4.Controls.Add(Me.Telefono_Banco)
        Me.UltraTabPageControl4.Controls.Add(Me.Poblacion_Banco)
        Me.UltraTabPageControl4.Controls.Add(Me.Direccion_Banco)
        Me.UltraTabPageControl4.Controls.Add(Me.Nombre_Banco)
        Me.UltraTabPageControl4.Controls.Add(Me.Cuenta_Corriente)
        Me.UltraTabPageControl4.Controls.Add(Me.Label14)
        Me.UltraTabPageControl4.Controls.Add(Me.Label13)
        Me.UltraTabPageControl4.Controls.Add(Me.Label12)
        Me.UltraTabPageControl4.Controls.Add(Me.Label11)
        Me.UltraTabPageControl4.Controls.Add(Me.BankFieldLabel15)
        Me.UltraTabPageControl4.Controls.Add(Me.Label2)
        Me.UltraTabPageControl4.Controls.Add(Me.Label16)
        Me.UltraTabPageControl4.Controls.Add(Me.BankFieldLabel17)
        Me.UltraTabPageControl4.Controls.Add(Me.Label18)
        Me.UltraTabPageControl4.Controls.Add(Me.Label19)
        Me.UltraTabPageControl4.Controls.Add(Me.BankFieldLabel20)
        Me.UltraTabPageControl4.Controls.Add(Me.Label22)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(796, 444)
        '
        'UltraTabPageControl7
        '
        Me.UltraTabPageControl7.Controls.Add(Me.Inicio_Cta_IBAN)
        Me.UltraTabPageControl7.Controls.Add(Me.SEPA_IBAM_Anterior)
        Me.UltraTabPageControl7.Controls.Add(Me.SEPA_Cta_Corriente_Anterior)
        Me.UltraTabPageControl7.Controls.Add(Me.SEPA_Estado_Recibos)
        Me.UltraTabPageControl7.Controls.Add(Me.SEPA_Notificar_Cambio_Cuenta)
        Me.UltraTabPageControl7.Controls.Add(Me.SEPA_BIC)
        Me.UltraTabPageControl7.Controls.Add(Me.SEPA_Notificar_cambio_Banco)
        Me.UltraTabPageControl7.Controls.Add(Me.SEPA_Codigo_Pais)
        Me.UltraTabPageControl7.Controls.Add(Me.SEPA_Codigo_Mandato)
        Me.UltraTabPageControl7.Controls.Add(Me.SEPA_Fecha_Mandato)
        Me.UltraTabPageControl7.Controls.Add(Me.SEPA_Comunicar_Ref_Mandato)
        Me.UltraTabPageControl7.Controls.Add(Me.BankLookupButton)
        Me.UltraTabPageControl7.Controls.Add(Me.BankResetButton)
        Me.UltraTabPageControl7.Controls.Add(Me.BankStatusLabel)
        Me.UltraTabPageControl7.Controls.Add(Me.Label24)
        Me.UltraTabPageControl7.Controls.Add(Me.Label25)
        Me.UltraTabPageControl7.Controls.Add(Me.Serie_Venta_Tpv3)
        Me.UltraTabPageControl7.Controls.Add(Me.Serie_Venta_Tpv2)
        Me.UltraTabPageControl7.Controls.Add(Me.SerieInfoLabel)
        Me.UltraTabPageControl7.Controls.Add(Me.Num_Perfil_DepArt)
        Me.UltraTabPageControl7.Controls.Add(Me.Fecha_CaducidadTarjeta)
        Me.UltraTabPageControl7.Controls.Add(Me.CodigoLabel)
        Me.UltraTabPageControl7.Controls.Add(Me.Codigo)
        Me.UltraTabPageControl7.Controls.Add(Me.Direccion2)
        Me.UltraTabPageControl7.Controls.Add(Me.DireccionLabel)
        Me.UltraTabPageControl7.Controls.Add(Me.Direccion)
        Me.UltraTabPageControl7.Controls.Add(Me.WebLabel)
        Me.UltraTabPageControl7.Controls.Add(Me.Web)
        Me.UltraTabPageControl7.Controls.Add(Me.FaxLabel)
        Me.UltraTabPageControl7.Controls.Add(Me.Fax)
        Me.UltraTabPageControl7.Controls.Add(Me.Telefono2Label)
        Me.UltraTabPageControl7.Controls.Add(Me.Telefono2)
        Me.UltraTabPageControl7.Controls.Add(Me.NifLabel)
        Me.UltraTabPageControl7.Controls.Add(Me.Nif)
        Me.UltraTabPageControl7.Controls.Add(Me.ProvinciaLabel)
        Me.UltraTabPageControl7.Controls.Add(Me.Provincia)
        Me.UltraTabPageControl7.Controls.Add(Me.PoblacionLabel)
        Me.UltraTabPageControl7.Controls.Add(Me.Poblacion)
        Me.UltraTabPageControl7.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Size = New System.Drawing.Size(796, 444)
        '
        'BillingTabPage
        '
        Me.BillingTabPage.Controls.Add(Me.DescuentoLabel)
        Me.BillingTabPage.Controls.Add(Me.Descuento)
        Me.BillingTabPage.Controls.Add(Me.RepresentanteLabel)
        Me.BillingTabPage.Controls.Add(Me.Representante)
        Me.BillingTabPage.Controls.Add(Me.GroupBox11)
        Me.BillingTabPage.Controls.Add(Me.ObservacionesLabel)
        Me.BillingTabPage.Controls.Add(Me.Observaciones)
        Me.BillingTabPage.Controls.Add(Me.PaisLabel)
        Me.BillingTabPage.Controls.Add(Me.Pais)
        Me.BillingTabPage.Controls.Add(Me.Retencion)
        Me.BillingTabPage.Controls.Add(Me.Label5)
        Me.BillingTabPage.Controls.Add(Me.Label1)
        Me.BillingTabPage.Controls.Add(Me.Label8)
        Me.BillingTabPage.Controls.Add(Me.Label23)
        Me.BillingTabPage.Controls.Add(Me.AvisosEnAlbaranes)
        Me.BillingTabPage.Controls.Add(Me.Label27)
        Me.BillingTabPage.Controls.Add(Me.CodigoAlternativoCliente)
        Me.BillingTabPage.Controls.Add(Me.Zona)
        Me.BillingTabPage.Controls.Add(Me.Label31)
        Me.BillingTabPage.Controls.Add(Me.Label26)
        Me.BillingTabPage.Controls.Add(Me.Motivo_Cliente_Inactivo)
        Me.BillingTabPage.Controls.Add(Me.Cliente_Inactivo)
        Me.BillingTabPage.Controls.Add(Me.Numero_Identificacion_Local_TarjetasPrepago)
        Me.BillingTabPage.Controls.Add(Me.TipoDocumento_Cliente)
        Me.BillingTabPage.Controls.Add(Me.Label29)
        Me.BillingTabPage.Controls.Add(Me.ResidenceCountryLabel)
        Me.BillingTabPage.Controls.Add(Me.CodigoPaisResidencia_Cliente)
        Me.BillingTabPage.Controls.Add(Me.Codigo_PostalLabel)
        Me.BillingTabPage.Controls.Add(Me.Codigo_Postal)
        Me.BillingTabPage.Controls.Add(Me.Tipo_Cliente)
        Me.BillingTabPage.Controls.Add(Me.Codigo_Iva)
        Me.BillingTabPage.Controls.Add(Me.Tarifa_Cliente)
        Me.BillingTabPage.Controls.Add(Me.Forma_Pago)
        Me.BillingTabPage.Controls.Add(Me.Tipo_Remesa)
        Me.BillingTabPage.Controls.Add(Me.Ficha_Entrada1)
        Me.BillingTabPage.Location = New System.Drawing.Point(1, 23)
        Me.BillingTabPage.Name = "BillingTabPage"
        Me.BillingTabPage.Size = New System.Drawing.Size(796, 444)
        '
        'ObservationsTabPage
        '
        Me.ObservationsTabPage.Controls.Add(Me.Ficha_Entrada2)
        Me.ObservationsTabPage.Controls.Add(Me.Ficha_Entrada3)
        Me.ObservationsTabPage.Controls.Add(Me.Ficha_Entrada4)
        Me.ObservationsTabPage.Controls.Add(Me.Ficha_Entrada5)
        Me.ObservationsTabPage.Controls.Add(Me.Nombre_Fiscal_Largo)
        Me.ObservationsTabPage.Location = New System.Drawing.Point(1, 23)
        Me.ObservationsTabPage.Name = "ObservationsTabPage"
        Me.ObservationsTabPage.Size = New System.Drawing.Size(796, 444)
        '
        'ContactTabPage
        '
        Me.ContactTabPage.Controls.Add(Me.uGrid_Clientes_CCC)
        Me.ContactTabPage.Location = New System.Drawing.Point(1, 23)
        Me.ContactTabPage.Name = "ContactTabPage"
        Me.ContactTabPage.Size = New System.Drawing.Size(796, 444)
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.uGrid_Clientes_Precios)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(796, 444)
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.GeneralTabPage)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl3)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl4)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl7)
        Me.MainTabControl.Controls.Add(Me.BillingTabPage)
        Me.MainTabControl.Controls.Add(Me.ObservationsTabPage)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabControl.Controls.Add(Me.ContactTabPage)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl6)
        Me.MainTabControl.Location = New System.Drawing.Point(12, 40)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(800, 470)
        Me.MainTabControl.TabIndex = 0
        UltraTab1.TabPage = Me.GeneralTabPage
        UltraTab1.Text = "GeneralTabPage"
        UltraTab2.TabPage = Me.UltraTabPageControl3
        UltraTab2.Text = "UltraTabPageControl3"
        UltraTab3.TabPage = Me.UltraTabPageControl4
        UltraTab3.Text = "UltraTabPageControl4"
        UltraTab4.TabPage = Me.UltraTabPageControl7
        UltraTab4.Text = "UltraTabPageControl7"
        UltraTab5.TabPage = Me.BillingTabPage
        UltraTab5.Text = "BillingTabPage"
        UltraTab6.TabPage = Me.ObservationsTabPage
        UltraTab6.Text = "ObservationsTabPage"
        UltraTab7.TabPage = Me.UltraTabPageControl2
        UltraTab7.Text = "UltraTabPageControl2"
        UltraTab8.TabPage = Me.ContactTabPage
        UltraTab8.Text = "ContactTabPage"
        UltraTab9.TabPage = Me.UltraTabPageControl6
        UltraTab9.Text = "UltraTabPageControl6"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6, UltraTab7, UltraTab8, UltraTab9})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(796, 444)
        '
        'Nombre_FiscalLabel
        '
        Me.Nombre_FiscalLabel.Location = New System.Drawing.Point(12, 15)
        Me.Nombre_FiscalLabel.Name = "Nombre_FiscalLabel"
        Me.Nombre_FiscalLabel.Size = New System.Drawing.Size(140, 18)
        Me.Nombre_FiscalLabel.TabIndex = 0
        Me.Nombre_FiscalLabel.Text = "Nombre Fiscal"
        '
        'Nombre_Fiscal
        '
        Me.Nombre_Fiscal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Nombre_Fiscal", True))
        Me.Nombre_Fiscal.Location = New System.Drawing.Point(162, 12)
        Me.Nombre_Fiscal.Name = "Nombre_Fiscal"
        Me.Nombre_Fiscal.Size = New System.Drawing.Size(220, 22)
        Me.Nombre_Fiscal.TabIndex = 1
        '
        'Nombre_ComercialLabel
        '
        Me.Nombre_ComercialLabel.Location = New System.Drawing.Point(12, 42)
        Me.Nombre_ComercialLabel.Name = "Nombre_ComercialLabel"
        Me.Nombre_ComercialLabel.Size = New System.Drawing.Size(140, 18)
        Me.Nombre_ComercialLabel.TabIndex = 2
        Me.Nombre_ComercialLabel.Text = "Nombre Comercial"
        '
        'Nombre_Comercial
        '
        Me.Nombre_Comercial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Nombre_Comercial", True))
        Me.Nombre_Comercial.Location = New System.Drawing.Point(162, 39)
        Me.Nombre_Comercial.Name = "Nombre_Comercial"
        Me.Nombre_Comercial.Size = New System.Drawing.Size(220, 22)
        Me.Nombre_Comercial.TabIndex = 3
        '
        'E_MailLabel
        '
        Me.E_MailLabel.Location = New System.Drawing.Point(12, 69)
        Me.E_MailLabel.Name = "E_MailLabel"
        Me.E_MailLabel.Size = New System.Drawing.Size(140, 18)
        Me.E_MailLabel.TabIndex = 4
        Me.E_MailLabel.Text = "E Mail"
        '
        'E_Mail
        '
        Me.E_Mail.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "E_Mail", True))
        Me.E_Mail.Location = New System.Drawing.Point(162, 66)
        Me.E_Mail.Name = "E_Mail"
        Me.E_Mail.Size = New System.Drawing.Size(220, 22)
        Me.E_Mail.TabIndex = 5
        '
        'Tel_MovilLabel
        '
        Me.Tel_MovilLabel.Location = New System.Drawing.Point(12, 96)
        Me.Tel_MovilLabel.Name = "Tel_MovilLabel"
        Me.Tel_MovilLabel.Size = New System.Drawing.Size(140, 18)
        Me.Tel_MovilLabel.TabIndex = 6
        Me.Tel_MovilLabel.Text = "Tel Movil"
        '
        'Tel_Movil
        '
        Me.Tel_Movil.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Tel_Movil", True))
        Me.Tel_Movil.Location = New System.Drawing.Point(162, 93)
        Me.Tel_Movil.Name = "Tel_Movil"
        Me.Tel_Movil.Size = New System.Drawing.Size(220, 22)
        Me.Tel_Movil.TabIndex = 7
        '
        'Tel_FijoLabel
        '
        Me.Tel_FijoLabel.Location = New System.Drawing.Point(12, 123)
        Me.Tel_FijoLabel.Name = "Tel_FijoLabel"
        Me.Tel_FijoLabel.Size = New System.Drawing.Size(140, 18)
        Me.Tel_FijoLabel.TabIndex = 8
        Me.Tel_FijoLabel.Text = "Tel Fijo"
        '
        'Tel_Fijo
        '
        Me.Tel_Fijo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Tel_Fijo", True))
        Me.Tel_Fijo.Location = New System.Drawing.Point(162, 120)
        Me.Tel_Fijo.Name = "Tel_Fijo"
        Me.Tel_Fijo.Size = New System.Drawing.Size(220, 22)
        Me.Tel_Fijo.TabIndex = 9
        '
        'Una_Fra_Por_Albaran
        '
        Me.Una_Fra_Por_Albaran.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientsBindingSource, "Una_Fra_Por_Albaran", True))
        Me.Una_Fra_Por_Albaran.Location = New System.Drawing.Point(162, 147)
        Me.Una_Fra_Por_Albaran.Name = "Una_Fra_Por_Albaran"
        Me.Una_Fra_Por_Albaran.Size = New System.Drawing.Size(200, 22)
        Me.Una_Fra_Por_Albaran.TabIndex = 10
        Me.Una_Fra_Por_Albaran.Text = "Una Fra Por Albaran"
        '
        'Num_Copias_FraLabel
        '
        Me.Num_Copias_FraLabel.Location = New System.Drawing.Point(12, 177)
        Me.Num_Copias_FraLabel.Name = "Num_Copias_FraLabel"
        Me.Num_Copias_FraLabel.Size = New System.Drawing.Size(140, 18)
        Me.Num_Copias_FraLabel.TabIndex = 11
        Me.Num_Copias_FraLabel.Text = "Num Copias Fra"
        '
        'Num_Copias_Fra
        '
        Me.Num_Copias_Fra.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Num_Copias_Fra", True))
        Me.Num_Copias_Fra.Location = New System.Drawing.Point(162, 174)
        Me.Num_Copias_Fra.Name = "Num_Copias_Fra"
        Me.Num_Copias_Fra.Size = New System.Drawing.Size(100, 22)
        Me.Num_Copias_Fra.TabIndex = 12
        '
        'Porcen_ComisionLabel
        '
        Me.Porcen_ComisionLabel.Location = New System.Drawing.Point(12, 204)
        Me.Porcen_ComisionLabel.Name = "Porcen_ComisionLabel"
        Me.Porcen_ComisionLabel.Size = New System.Drawing.Size(140, 18)
        Me.Porcen_ComisionLabel.TabIndex = 13
        Me.Porcen_ComisionLabel.Text = "Porcen Comision"
        '
        'Porcen_Comision
        '
        Me.Porcen_Comision.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Porcen_Comision", True))
        Me.Porcen_Comision.Location = New System.Drawing.Point(162, 201)
        Me.Porcen_Comision.Name = "Porcen_Comision"
        Me.Porcen_Comision.Size = New System.Drawing.Size(100, 22)
        Me.Porcen_Comision.TabIndex = 14
        '
        'Facturar_Desde_Tpv_Que_HacerLabel
        '
        Me.Facturar_Desde_Tpv_Que_HacerLabel.Location = New System.Drawing.Point(12, 231)
        Me.Facturar_Desde_Tpv_Que_HacerLabel.Name = "Facturar_Desde_Tpv_Que_HacerLabel"
        Me.Facturar_Desde_Tpv_Que_HacerLabel.Size = New System.Drawing.Size(140, 18)
        Me.Facturar_Desde_Tpv_Que_HacerLabel.TabIndex = 15
        Me.Facturar_Desde_Tpv_Que_HacerLabel.Text = "Facturar Desde Tpv Que Hacer"
        '
        'Facturar_Desde_Tpv_Que_Hacer
        '
        Me.Facturar_Desde_Tpv_Que_Hacer.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Facturar_Desde_Tpv_Que_Hacer", True))
        ValueListItem12.DataValue = 1
        ValueListItem12.DisplayText = "Emitir Albarán"
        ValueListItem13.DataValue = 2
        ValueListItem13.DisplayText = "Emitir Factura"
        ValueListItem14.DataValue = 3
        ValueListItem14.DisplayText = "Indistinto"
        Me.Facturar_Desde_Tpv_Que_Hacer.Items.Add(ValueListItem12)
        Me.Facturar_Desde_Tpv_Que_Hacer.Items.Add(ValueListItem13)
        Me.Facturar_Desde_Tpv_Que_Hacer.Items.Add(ValueListItem14)
        Me.Facturar_Desde_Tpv_Que_Hacer.Location = New System.Drawing.Point(162, 228)
        Me.Facturar_Desde_Tpv_Que_Hacer.Name = "Facturar_Desde_Tpv_Que_Hacer"
        Me.Facturar_Desde_Tpv_Que_Hacer.Size = New System.Drawing.Size(220, 44)
        Me.Facturar_Desde_Tpv_Que_Hacer.TabIndex = 16
        '
        'LabelFormatPrimary
        '
        Me.LabelFormatPrimary.Location = New System.Drawing.Point(162, 282)
        Me.LabelFormatPrimary.Name = "LabelFormatPrimary"
        Me.LabelFormatPrimary.Size = New System.Drawing.Size(120, 20)
        Me.LabelFormatPrimary.TabIndex = 17
        '
        'LabelFormatSecondary
        '
        Me.LabelFormatSecondary.Location = New System.Drawing.Point(162, 309)
        Me.LabelFormatSecondary.Name = "LabelFormatSecondary"
        Me.LabelFormatSecondary.Size = New System.Drawing.Size(120, 20)
        Me.LabelFormatSecondary.TabIndex = 18
        '
        'Fecha_AltaLabel
        '
        Me.Fecha_AltaLabel.Location = New System.Drawing.Point(12, 339)
        Me.Fecha_AltaLabel.Name = "Fecha_AltaLabel"
        Me.Fecha_AltaLabel.Size = New System.Drawing.Size(140, 18)
        Me.Fecha_AltaLabel.TabIndex = 19
        Me.Fecha_AltaLabel.Text = "Fecha Alta"
        '
        'Fecha_Alta
        '
        Me.Fecha_Alta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Fecha_Alta", True))
        Me.Fecha_Alta.Location = New System.Drawing.Point(162, 336)
        Me.Fecha_Alta.Name = "Fecha_Alta"
        Me.Fecha_Alta.Size = New System.Drawing.Size(120, 22)
        Me.Fecha_Alta.TabIndex = 20
        '
        'NoEnviar_Documentacion_Email
        '
        Me.NoEnviar_Documentacion_Email.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientsBindingSource, "NoEnviar_Documentacion_Email", True))
        Me.NoEnviar_Documentacion_Email.Location = New System.Drawing.Point(162, 363)
        Me.NoEnviar_Documentacion_Email.Name = "NoEnviar_Documentacion_Email"
        Me.NoEnviar_Documentacion_Email.Size = New System.Drawing.Size(200, 22)
        Me.NoEnviar_Documentacion_Email.TabIndex = 21
        Me.NoEnviar_Documentacion_Email.Text = "NoEnviar Documentacion Email"
        '
        'Tpv_QueTarifaAplicarLabel
        '
        Me.Tpv_QueTarifaAplicarLabel.Location = New System.Drawing.Point(12, 393)
        Me.Tpv_QueTarifaAplicarLabel.Name = "Tpv_QueTarifaAplicarLabel"
        Me.Tpv_QueTarifaAplicarLabel.Size = New System.Drawing.Size(140, 18)
        Me.Tpv_QueTarifaAplicarLabel.TabIndex = 22
        Me.Tpv_QueTarifaAplicarLabel.Text = "Tpv QueTarifaAplicar"
        '
        'Tpv_QueTarifaAplicar
        '
        Me.Tpv_QueTarifaAplicar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Tpv_QueTarifaAplicar", True))
        ValueListItem8.DataValue = 1
        ValueListItem8.DisplayText = "Aplicar Tarifa General del TPV"
        ValueListItem9.DataValue = 4
        ValueListItem9.DisplayText = "Aplicar Tarifa Tpv nº "
        ValueListItem10.DataValue = 2
        ValueListItem10.DisplayText = "Aplicar Precios Gestión Cliente"
        ValueListItem11.DataValue = 3
        ValueListItem11.DisplayText = "Aplicar la más Ventajosa"
        Me.Tpv_QueTarifaAplicar.Items.Add(ValueListItem8)
        Me.Tpv_QueTarifaAplicar.Items.Add(ValueListItem9)
        Me.Tpv_QueTarifaAplicar.Items.Add(ValueListItem10)
        Me.Tpv_QueTarifaAplicar.Items.Add(ValueListItem11)
        Me.Tpv_QueTarifaAplicar.Location = New System.Drawing.Point(162, 390)
        Me.Tpv_QueTarifaAplicar.Name = "Tpv_QueTarifaAplicar"
        Me.Tpv_QueTarifaAplicar.Size = New System.Drawing.Size(220, 44)
        Me.Tpv_QueTarifaAplicar.TabIndex = 23
        '
        'Albaranes_No_Valorados
        '
        Me.Albaranes_No_Valorados.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientsBindingSource, "Albaranes_No_Valorados", True))
        Me.Albaranes_No_Valorados.Location = New System.Drawing.Point(552, 12)
        Me.Albaranes_No_Valorados.Name = "Albaranes_No_Valorados"
        Me.Albaranes_No_Valorados.Size = New System.Drawing.Size(200, 22)
        Me.Albaranes_No_Valorados.TabIndex = 24
        Me.Albaranes_No_Valorados.Text = "Albaranes No Valorados"
        '
        'Aplicar_Ofertas_En_TPV
        '
        Me.Aplicar_Ofertas_En_TPV.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientsBindingSource, "Aplicar_Ofertas_En_TPV", True))
        Me.Aplicar_Ofertas_En_TPV.Location = New System.Drawing.Point(552, 39)
        Me.Aplicar_Ofertas_En_TPV.Name = "Aplicar_Ofertas_En_TPV"
        Me.Aplicar_Ofertas_En_TPV.Size = New System.Drawing.Size(200, 22)
        Me.Aplicar_Ofertas_En_TPV.TabIndex = 25
        Me.Aplicar_Ofertas_En_TPV.Text = "Aplicar Ofertas En TPV"
        '
        'Tipo_Precio
        '
        Me.Tipo_Precio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Tipo_Precio", True))
        Me.Tipo_Precio.Location = New System.Drawing.Point(552, 66)
        Me.Tipo_Precio.Name = "Tipo_Precio"
        Me.Tipo_Precio.Size = New System.Drawing.Size(100, 22)
        Me.Tipo_Precio.TabIndex = 26
        '
        'Opcion_Documentos_Tpv
        '
        Me.Opcion_Documentos_Tpv.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Opcion_Documentos_Tpv", True))
        ValueListItem5.DataValue = 1
        ValueListItem5.DisplayText = "Albaranes"
        ValueListItem6.DataValue = 2
        ValueListItem6.DisplayText = "Facturas Simp."
        ValueListItem7.DataValue = 3
        ValueListItem7.DisplayText = "Indistinto"
        Me.Opcion_Documentos_Tpv.Items.Add(ValueListItem5)
        Me.Opcion_Documentos_Tpv.Items.Add(ValueListItem6)
        Me.Opcion_Documentos_Tpv.Items.Add(ValueListItem7)
        Me.Opcion_Documentos_Tpv.Location = New System.Drawing.Point(552, 93)
        Me.Opcion_Documentos_Tpv.Name = "Opcion_Documentos_Tpv"
        Me.Opcion_Documentos_Tpv.Size = New System.Drawing.Size(220, 44)
        Me.Opcion_Documentos_Tpv.TabIndex = 27
        '
        'Serie_Venta_TpvLabel
        '
        Me.Serie_Venta_TpvLabel.Location = New System.Drawing.Point(402, 150)
        Me.Serie_Venta_TpvLabel.Name = "Serie_Venta_TpvLabel"
        Me.Serie_Venta_TpvLabel.Size = New System.Drawing.Size(140, 18)
        Me.Serie_Venta_TpvLabel.TabIndex = 28
        Me.Serie_Venta_TpvLabel.Text = "Serie Venta Tpv"
        '
        'Serie_Venta_Tpv
        '
        Me.Serie_Venta_Tpv.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Serie_Venta_Tpv", True))
        Me.Serie_Venta_Tpv.Location = New System.Drawing.Point(552, 147)
        Me.Serie_Venta_Tpv.Name = "Serie_Venta_Tpv"
        Me.Serie_Venta_Tpv.Size = New System.Drawing.Size(220, 22)
        Me.Serie_Venta_Tpv.TabIndex = 29
        '
        'Cuenta_PGC
        '
        Me.Cuenta_PGC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Cuenta_PGC", True))
        Me.Cuenta_PGC.Location = New System.Drawing.Point(552, 174)
        Me.Cuenta_PGC.Name = "Cuenta_PGC"
        Me.Cuenta_PGC.Size = New System.Drawing.Size(220, 22)
        Me.Cuenta_PGC.TabIndex = 30
        '
        'Porcen_Retencion_ComercialLabel
        '
        Me.Porcen_Retencion_ComercialLabel.Location = New System.Drawing.Point(402, 204)
        Me.Porcen_Retencion_ComercialLabel.Name = "Porcen_Retencion_ComercialLabel"
        Me.Porcen_Retencion_ComercialLabel.Size = New System.Drawing.Size(140, 18)
        Me.Porcen_Retencion_ComercialLabel.TabIndex = 31
        Me.Porcen_Retencion_ComercialLabel.Text = "Porcen Retencion Comercial"
        '
        'Porcen_Retencion_Comercial
        '
        Me.Porcen_Retencion_Comercial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Porcen_Retencion_Comercial", True))
        Me.Porcen_Retencion_Comercial.Location = New System.Drawing.Point(552, 201)
        Me.Porcen_Retencion_Comercial.Name = "Porcen_Retencion_Comercial"
        Me.Porcen_Retencion_Comercial.Size = New System.Drawing.Size(100, 22)
        Me.Porcen_Retencion_Comercial.TabIndex = 32
        '
        'Porcen_Retencion
        '
        Me.Porcen_Retencion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Porcen_Retencion", True))
        Me.Porcen_Retencion.Location = New System.Drawing.Point(552, 228)
        Me.Porcen_Retencion.Name = "Porcen_Retencion"
        Me.Porcen_Retencion.Size = New System.Drawing.Size(100, 22)
        Me.Porcen_Retencion.TabIndex = 33
        '
        'Dia_Pago2Label
        '
        Me.Dia_Pago2Label.Location = New System.Drawing.Point(402, 258)
        Me.Dia_Pago2Label.Name = "Dia_Pago2Label"
        Me.Dia_Pago2Label.Size = New System.Drawing.Size(140, 18)
        Me.Dia_Pago2Label.TabIndex = 34
        Me.Dia_Pago2Label.Text = "Dia Pago2"
        '
        'Dia_Pago2
        '
        Me.Dia_Pago2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Dia_Pago2", True))
        Me.Dia_Pago2.Location = New System.Drawing.Point(552, 255)
        Me.Dia_Pago2.Name = "Dia_Pago2"
        Me.Dia_Pago2.Size = New System.Drawing.Size(100, 22)
        Me.Dia_Pago2.TabIndex = 35
        '
        'Dia_Pago1Label
        '
        Me.Dia_Pago1Label.Location = New System.Drawing.Point(402, 285)
        Me.Dia_Pago1Label.Name = "Dia_Pago1Label"
        Me.Dia_Pago1Label.Size = New System.Drawing.Size(140, 18)
        Me.Dia_Pago1Label.TabIndex = 36
        Me.Dia_Pago1Label.Text = "Dia Pago1"
        '
        'Dia_Pago1
        '
        Me.Dia_Pago1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Dia_Pago1", True))
        Me.Dia_Pago1.Location = New System.Drawing.Point(552, 282)
        Me.Dia_Pago1.Name = "Dia_Pago1"
        Me.Dia_Pago1.Size = New System.Drawing.Size(100, 22)
        Me.Dia_Pago1.TabIndex = 37
        '
        'Hombre_Mujer
        '
        Me.Hombre_Mujer.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Hombre_Mujer", True))
        ValueListItem15.DataValue = 1
        ValueListItem15.DisplayText = "Hombre"
        ValueListItem16.DataValue = 2
        ValueListItem16.DisplayText = "Mujer"
        Me.Hombre_Mujer.Items.Add(ValueListItem15)
        Me.Hombre_Mujer.Items.Add(ValueListItem16)
        Me.Hombre_Mujer.Location = New System.Drawing.Point(552, 309)
        Me.Hombre_Mujer.Name = "Hombre_Mujer"
        Me.Hombre_Mujer.Size = New System.Drawing.Size(220, 44)
        Me.Hombre_Mujer.TabIndex = 38
        '
        'Fecha_NacimientoLabel
        '
        Me.Fecha_NacimientoLabel.Location = New System.Drawing.Point(402, 366)
        Me.Fecha_NacimientoLabel.Name = "Fecha_NacimientoLabel"
        Me.Fecha_NacimientoLabel.Size = New System.Drawing.Size(140, 18)
        Me.Fecha_NacimientoLabel.TabIndex = 39
        Me.Fecha_NacimientoLabel.Text = "Fecha Nacimiento"
        '
        'Fecha_Nacimiento
        '
        Me.Fecha_Nacimiento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Fecha_Nacimiento", True))
        Me.Fecha_Nacimiento.Location = New System.Drawing.Point(552, 363)
        Me.Fecha_Nacimiento.Name = "Fecha_Nacimiento"
        Me.Fecha_Nacimiento.Size = New System.Drawing.Size(120, 22)
        Me.Fecha_Nacimiento.TabIndex = 40
        '
        'ClienteDePago_EnTicketsPendientesLabel
        '
        Me.ClienteDePago_EnTicketsPendientesLabel.Location = New System.Drawing.Point(402, 393)
        Me.ClienteDePago_EnTicketsPendientesLabel.Name = "ClienteDePago_EnTicketsPendientesLabel"
        Me.ClienteDePago_EnTicketsPendientesLabel.Size = New System.Drawing.Size(140, 18)
        Me.ClienteDePago_EnTicketsPendientesLabel.TabIndex = 41
        Me.ClienteDePago_EnTicketsPendientesLabel.Text = "ClienteDePago EnTicketsPendientes"
        '
        'ClienteDePago_EnTicketsPendientes
        '
        Me.ClienteDePago_EnTicketsPendientes.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "ClienteDePago_EnTicketsPendientes", True))
        Me.ClienteDePago_EnTicketsPendientes.Location = New System.Drawing.Point(552, 390)
        Me.ClienteDePago_EnTicketsPendientes.Name = "ClienteDePago_EnTicketsPendientes"
        Me.ClienteDePago_EnTicketsPendientes.Size = New System.Drawing.Size(100, 22)
        Me.ClienteDePago_EnTicketsPendientes.TabIndex = 42
        '
        'Recordatorio_Descripcion3Label
        '
        Me.Recordatorio_Descripcion3Label.Location = New System.Drawing.Point(792, 15)
        Me.Recordatorio_Descripcion3Label.Name = "Recordatorio_Descripcion3Label"
        Me.Recordatorio_Descripcion3Label.Size = New System.Drawing.Size(140, 18)
        Me.Recordatorio_Descripcion3Label.TabIndex = 43
        Me.Recordatorio_Descripcion3Label.Text = "Recordatorio Descripcion3"
        '
        'Recordatorio_Descripcion3
        '
        Me.Recordatorio_Descripcion3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Recordatorio_Descripcion3", True))
        Me.Recordatorio_Descripcion3.Location = New System.Drawing.Point(942, 12)
        Me.Recordatorio_Descripcion3.Name = "Recordatorio_Descripcion3"
        Me.Recordatorio_Descripcion3.Size = New System.Drawing.Size(220, 22)
        Me.Recordatorio_Descripcion3.TabIndex = 44
        '
        'Recordatorio_Descripcion2Label
        '
        Me.Recordatorio_Descripcion2Label.Location = New System.Drawing.Point(792, 42)
        Me.Recordatorio_Descripcion2Label.Name = "Recordatorio_Descripcion2Label"
        Me.Recordatorio_Descripcion2Label.Size = New System.Drawing.Size(140, 18)
        Me.Recordatorio_Descripcion2Label.TabIndex = 45
        Me.Recordatorio_Descripcion2Label.Text = "Recordatorio Descripcion2"
        '
        'Recordatorio_Descripcion2
        '
        Me.Recordatorio_Descripcion2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Recordatorio_Descripcion2", True))
        Me.Recordatorio_Descripcion2.Location = New System.Drawing.Point(942, 39)
        Me.Recordatorio_Descripcion2.Name = "Recordatorio_Descripcion2"
        Me.Recordatorio_Descripcion2.Size = New System.Drawing.Size(220, 22)
        Me.Recordatorio_Descripcion2.TabIndex = 46
        '
        'Recordatorio_Descripcion1Label
        '
        Me.Recordatorio_Descripcion1Label.Location = New System.Drawing.Point(792, 69)
        Me.Recordatorio_Descripcion1Label.Name = "Recordatorio_Descripcion1Label"
        Me.Recordatorio_Descripcion1Label.Size = New System.Drawing.Size(140, 18)
        Me.Recordatorio_Descripcion1Label.TabIndex = 47
        Me.Recordatorio_Descripcion1Label.Text = "Recordatorio Descripcion1"
        '
        'Recordatorio_Descripcion1
        '
        Me.Recordatorio_Descripcion1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Recordatorio_Descripcion1", True))
        Me.Recordatorio_Descripcion1.Location = New System.Drawing.Point(942, 66)
        Me.Recordatorio_Descripcion1.Name = "Recordatorio_Descripcion1"
        Me.Recordatorio_Descripcion1.Size = New System.Drawing.Size(220, 22)
        Me.Recordatorio_Descripcion1.TabIndex = 48
        '
        'Recordatorio_Fecha3Label
        '
        Me.Recordatorio_Fecha3Label.Location = New System.Drawing.Point(12, 15)
        Me.Recordatorio_Fecha3Label.Name = "Recordatorio_Fecha3Label"
        Me.Recordatorio_Fecha3Label.Size = New System.Drawing.Size(140, 18)
        Me.Recordatorio_Fecha3Label.TabIndex = 49
        Me.Recordatorio_Fecha3Label.Text = "Recordatorio Fecha3"
        '
        'Recordatorio_Fecha3
        '
        Me.Recordatorio_Fecha3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Recordatorio_Fecha3", True))
        Me.Recordatorio_Fecha3.Location = New System.Drawing.Point(162, 12)
        Me.Recordatorio_Fecha3.Name = "Recordatorio_Fecha3"
        Me.Recordatorio_Fecha3.Size = New System.Drawing.Size(120, 22)
        Me.Recordatorio_Fecha3.TabIndex = 50
        '
        'Recordatorio_Fecha2Label
        '
        Me.Recordatorio_Fecha2Label.Location = New System.Drawing.Point(12, 42)
        Me.Recordatorio_Fecha2Label.Name = "Recordatorio_Fecha2Label"
        Me.Recordatorio_Fecha2Label.Size = New System.Drawing.Size(140, 18)
        Me.Recordatorio_Fecha2Label.TabIndex = 51
        Me.Recordatorio_Fecha2Label.Text = "Recordatorio Fecha2"
        '
        'Recordatorio_Fecha2
        '
        Me.Recordatorio_Fecha2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Recordatorio_Fecha2", True))
        Me.Recordatorio_Fecha2.Location = New System.Drawing.Point(162, 39)
        Me.Recordatorio_Fecha2.Name = "Recordatorio_Fecha2"
        Me.Recordatorio_Fecha2.Size = New System.Drawing.Size(120, 22)
        Me.Recordatorio_Fecha2.TabIndex = 52
        '
        'Recordatorio_Fecha1Label
        '
        Me.Recordatorio_Fecha1Label.Location = New System.Drawing.Point(12, 69)
        Me.Recordatorio_Fecha1Label.Name = "Recordatorio_Fecha1Label"
        Me.Recordatorio_Fecha1Label.Size = New System.Drawing.Size(140, 18)
        Me.Recordatorio_Fecha1Label.TabIndex = 53
        Me.Recordatorio_Fecha1Label.Text = "Recordatorio Fecha1"
        '
        'Recordatorio_Fecha1
        '
        Me.Recordatorio_Fecha1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Recordatorio_Fecha1", True))
        Me.Recordatorio_Fecha1.Location = New System.Drawing.Point(162, 66)
        Me.Recordatorio_Fecha1.Name = "Recordatorio_Fecha1"
        Me.Recordatorio_Fecha1.Size = New System.Drawing.Size(120, 22)
        Me.Recordatorio_Fecha1.TabIndex = 54
        '
        'Recordatorio_DescDia3Label
        '
        Me.Recordatorio_DescDia3Label.Location = New System.Drawing.Point(12, 96)
        Me.Recordatorio_DescDia3Label.Name = "Recordatorio_DescDia3Label"
        Me.Recordatorio_DescDia3Label.Size = New System.Drawing.Size(140, 18)
        Me.Recordatorio_DescDia3Label.TabIndex = 55
        Me.Recordatorio_DescDia3Label.Text = "Recordatorio DescDia3"
        '
        'Recordatorio_DescDia3
        '
        Me.Recordatorio_DescDia3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Recordatorio_DescDia3", True))
        Me.Recordatorio_DescDia3.Location = New System.Drawing.Point(162, 93)
        Me.Recordatorio_DescDia3.Name = "Recordatorio_DescDia3"
        Me.Recordatorio_DescDia3.Size = New System.Drawing.Size(220, 22)
        Me.Recordatorio_DescDia3.TabIndex = 56
        '
        'Recordatorio_DescDia2Label
        '
        Me.Recordatorio_DescDia2Label.Location = New System.Drawing.Point(12, 123)
        Me.Recordatorio_DescDia2Label.Name = "Recordatorio_DescDia2Label"
        Me.Recordatorio_DescDia2Label.Size = New System.Drawing.Size(140, 18)
        Me.Recordatorio_DescDia2Label.TabIndex = 57
        Me.Recordatorio_DescDia2Label.Text = "Recordatorio DescDia2"
        '
        'Recordatorio_DescDia2
        '
        Me.Recordatorio_DescDia2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Recordatorio_DescDia2", True))
        Me.Recordatorio_DescDia2.Location = New System.Drawing.Point(162, 120)
        Me.Recordatorio_DescDia2.Name = "Recordatorio_DescDia2"
        Me.Recordatorio_DescDia2.Size = New System.Drawing.Size(220, 22)
        Me.Recordatorio_DescDia2.TabIndex = 58
        '
        'Recordatorio_DescDia1Label
        '
        Me.Recordatorio_DescDia1Label.Location = New System.Drawing.Point(12, 150)
        Me.Recordatorio_DescDia1Label.Name = "Recordatorio_DescDia1Label"
        Me.Recordatorio_DescDia1Label.Size = New System.Drawing.Size(140, 18)
        Me.Recordatorio_DescDia1Label.TabIndex = 59
        Me.Recordatorio_DescDia1Label.Text = "Recordatorio DescDia1"
        '
        'Recordatorio_DescDia1
        '
        Me.Recordatorio_DescDia1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Recordatorio_DescDia1", True))
        Me.Recordatorio_DescDia1.Location = New System.Drawing.Point(162, 147)
        Me.Recordatorio_DescDia1.Name = "Recordatorio_DescDia1"
        Me.Recordatorio_DescDia1.Size = New System.Drawing.Size(220, 22)
        Me.Recordatorio_DescDia1.TabIndex = 60
        '
        'Recordatorio_Dia3Label
        '
        Me.Recordatorio_Dia3Label.Location = New System.Drawing.Point(12, 177)
        Me.Recordatorio_Dia3Label.Name = "Recordatorio_Dia3Label"
        Me.Recordatorio_Dia3Label.Size = New System.Drawing.Size(140, 18)
        Me.Recordatorio_Dia3Label.TabIndex = 61
        Me.Recordatorio_Dia3Label.Text = "Recordatorio Dia3"
        '
        'Recordatorio_Dia3
        '
        Me.Recordatorio_Dia3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Recordatorio_Dia3", True))
        Me.Recordatorio_Dia3.Location = New System.Drawing.Point(162, 174)
        Me.Recordatorio_Dia3.Name = "Recordatorio_Dia3"
        Me.Recordatorio_Dia3.Size = New System.Drawing.Size(100, 22)
        Me.Recordatorio_Dia3.TabIndex = 62
        '
        'Recordatorio_Dia2Label
        '
        Me.Recordatorio_Dia2Label.Location = New System.Drawing.Point(12, 204)
        Me.Recordatorio_Dia2Label.Name = "Recordatorio_Dia2Label"
        Me.Recordatorio_Dia2Label.Size = New System.Drawing.Size(140, 18)
        Me.Recordatorio_Dia2Label.TabIndex = 63
        Me.Recordatorio_Dia2Label.Text = "Recordatorio Dia2"
        '
        'Recordatorio_Dia2
        '
        Me.Recordatorio_Dia2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Recordatorio_Dia2", True))
        Me.Recordatorio_Dia2.Location = New System.Drawing.Point(162, 201)
        Me.Recordatorio_Dia2.Name = "Recordatorio_Dia2"
        Me.Recordatorio_Dia2.Size = New System.Drawing.Size(100, 22)
        Me.Recordatorio_Dia2.TabIndex = 64
        '
        'Recordatorio_Dia1Label
        '
        Me.Recordatorio_Dia1Label.Location = New System.Drawing.Point(12, 231)
        Me.Recordatorio_Dia1Label.Name = "Recordatorio_Dia1Label"
        Me.Recordatorio_Dia1Label.Size = New System.Drawing.Size(140, 18)
        Me.Recordatorio_Dia1Label.TabIndex = 65
        Me.Recordatorio_Dia1Label.Text = "Recordatorio Dia1"
        '
        'Recordatorio_Dia1
        '
        Me.Recordatorio_Dia1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Recordatorio_Dia1", True))
        Me.Recordatorio_Dia1.Location = New System.Drawing.Point(162, 228)
        Me.Recordatorio_Dia1.Name = "Recordatorio_Dia1"
        Me.Recordatorio_Dia1.Size = New System.Drawing.Size(100, 22)
        Me.Recordatorio_Dia1.TabIndex = 66
        '
        'Recordatorio_DescDiaMes3Label
        '
        Me.Recordatorio_DescDiaMes3Label.Location = New System.Drawing.Point(12, 258)
        Me.Recordatorio_DescDiaMes3Label.Name = "Recordatorio_DescDiaMes3Label"
        Me.Recordatorio_DescDiaMes3Label.Size = New System.Drawing.Size(140, 18)
        Me.Recordatorio_DescDiaMes3Label.TabIndex = 67
        Me.Recordatorio_DescDiaMes3Label.Text = "Recordatorio DescDiaMes3"
        '
        'Recordatorio_DescDiaMes3
        '
        Me.Recordatorio_DescDiaMes3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Recordatorio_DescDiaMes3", True))
        Me.Recordatorio_DescDiaMes3.Location = New System.Drawing.Point(162, 255)
        Me.Recordatorio_DescDiaMes3.Name = "Recordatorio_DescDiaMes3"
        Me.Recordatorio_DescDiaMes3.Size = New System.Drawing.Size(220, 22)
        Me.Recordatorio_DescDiaMes3.TabIndex = 68
        '
        'Recordatorio_DescDiaMes2Label
        '
        Me.Recordatorio_DescDiaMes2Label.Location = New System.Drawing.Point(12, 285)
        Me.Recordatorio_DescDiaMes2Label.Name = "Recordatorio_DescDiaMes2Label"
        Me.Recordatorio_DescDiaMes2Label.Size = New System.Drawing.Size(140, 18)
        Me.Recordatorio_DescDiaMes2Label.TabIndex = 69
        Me.Recordatorio_DescDiaMes2Label.Text = "Recordatorio DescDiaMes2"
        '
        'Recordatorio_DescDiaMes2
        '
        Me.Recordatorio_DescDiaMes2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Recordatorio_DescDiaMes2", True))
        Me.Recordatorio_DescDiaMes2.Location = New System.Drawing.Point(162, 282)
        Me.Recordatorio_DescDiaMes2.Name = "Recordatorio_DescDiaMes2"
        Me.Recordatorio_DescDiaMes2.Size = New System.Drawing.Size(220, 22)
        Me.Recordatorio_DescDiaMes2.TabIndex = 70
        '
        'Recordatorio_DescDiaMes1Label
        '
        Me.Recordatorio_DescDiaMes1Label.Location = New System.Drawing.Point(12, 312)
        Me.Recordatorio_DescDiaMes1Label.Name = "Recordatorio_DescDiaMes1Label"
        Me.Recordatorio_DescDiaMes1Label.Size = New System.Drawing.Size(140, 18)
        Me.Recordatorio_DescDiaMes1Label.TabIndex = 71
        Me.Recordatorio_DescDiaMes1Label.Text = "Recordatorio DescDiaMes1"
        '
        'Recordatorio_DescDiaMes1
        '
        Me.Recordatorio_DescDiaMes1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Recordatorio_DescDiaMes1", True))
        Me.Recordatorio_DescDiaMes1.Location = New System.Drawing.Point(162, 309)
        Me.Recordatorio_DescDiaMes1.Name = "Recordatorio_DescDiaMes1"
        Me.Recordatorio_DescDiaMes1.Size = New System.Drawing.Size(220, 22)
        Me.Recordatorio_DescDiaMes1.TabIndex = 72
        '
        'Recordatorio_DiaMes6
        '
        Me.Recordatorio_DiaMes6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Recordatorio_DiaMes6", True))
        Me.Recordatorio_DiaMes6.Location = New System.Drawing.Point(162, 336)
        Me.Recordatorio_DiaMes6.Name = "Recordatorio_DiaMes6"
        Me.Recordatorio_DiaMes6.Size = New System.Drawing.Size(100, 22)
        Me.Recordatorio_DiaMes6.TabIndex = 73
        '
        'Recordatorio_DiaMes5Label
        '
        Me.Recordatorio_DiaMes5Label.Location = New System.Drawing.Point(12, 366)
        Me.Recordatorio_DiaMes5Label.Name = "Recordatorio_DiaMes5Label"
        Me.Recordatorio_DiaMes5Label.Size = New System.Drawing.Size(140, 18)
        Me.Recordatorio_DiaMes5Label.TabIndex = 74
        Me.Recordatorio_DiaMes5Label.Text = "Recordatorio DiaMes5"
        '
        'Recordatorio_DiaMes5
        '
        Me.Recordatorio_DiaMes5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Recordatorio_DiaMes5", True))
        Me.Recordatorio_DiaMes5.Location = New System.Drawing.Point(162, 363)
        Me.Recordatorio_DiaMes5.Name = "Recordatorio_DiaMes5"
        Me.Recordatorio_DiaMes5.Size = New System.Drawing.Size(100, 22)
        Me.Recordatorio_DiaMes5.TabIndex = 75
        '
        'Recordatorio_DiaMes4
        '
        Me.Recordatorio_DiaMes4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Recordatorio_DiaMes4", True))
        Me.Recordatorio_DiaMes4.Location = New System.Drawing.Point(162, 390)
        Me.Recordatorio_DiaMes4.Name = "Recordatorio_DiaMes4"
        Me.Recordatorio_DiaMes4.Size = New System.Drawing.Size(100, 22)
        Me.Recordatorio_DiaMes4.TabIndex = 76
        '
        'Recordatorio_DiaMes3Label
        '
        Me.Recordatorio_DiaMes3Label.Location = New System.Drawing.Point(402, 15)
        Me.Recordatorio_DiaMes3Label.Name = "Recordatorio_DiaMes3Label"
        Me.Recordatorio_DiaMes3Label.Size = New System.Drawing.Size(140, 18)
        Me.Recordatorio_DiaMes3Label.TabIndex = 77
        Me.Recordatorio_DiaMes3Label.Text = "Recordatorio DiaMes3"
        '
        'Recordatorio_DiaMes3
        '
        Me.Recordatorio_DiaMes3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Recordatorio_DiaMes3", True))
        Me.Recordatorio_DiaMes3.Location = New System.Drawing.Point(552, 12)
        Me.Recordatorio_DiaMes3.Name = "Recordatorio_DiaMes3"
        Me.Recordatorio_DiaMes3.Size = New System.Drawing.Size(100, 22)
        Me.Recordatorio_DiaMes3.TabIndex = 78
        '
        'Recordatorio_DiaMes2
        '
        Me.Recordatorio_DiaMes2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Recordatorio_DiaMes2", True))
        Me.Recordatorio_DiaMes2.Location = New System.Drawing.Point(552, 39)
        Me.Recordatorio_DiaMes2.Name = "Recordatorio_DiaMes2"
        Me.Recordatorio_DiaMes2.Size = New System.Drawing.Size(100, 22)
        Me.Recordatorio_DiaMes2.TabIndex = 79
        '
        'Recordatorio_DiaMes1Label
        '
        Me.Recordatorio_DiaMes1Label.Location = New System.Drawing.Point(402, 69)
        Me.Recordatorio_DiaMes1Label.Name = "Recordatorio_DiaMes1Label"
        Me.Recordatorio_DiaMes1Label.Size = New System.Drawing.Size(140, 18)
        Me.Recordatorio_DiaMes1Label.TabIndex = 80
        Me.Recordatorio_DiaMes1Label.Text = "Recordatorio DiaMes1"
        '
        'Recordatorio_DiaMes1
        '
        Me.Recordatorio_DiaMes1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Recordatorio_DiaMes1", True))
        Me.Recordatorio_DiaMes1.Location = New System.Drawing.Point(552, 66)
        Me.Recordatorio_DiaMes1.Name = "Recordatorio_DiaMes1"
        Me.Recordatorio_DiaMes1.Size = New System.Drawing.Size(100, 22)
        Me.Recordatorio_DiaMes1.TabIndex = 81
        '
        'Cliente_Habitual
        '
        Me.Cliente_Habitual.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientsBindingSource, "Cliente_Habitual", True))
        Me.Cliente_Habitual.Location = New System.Drawing.Point(552, 93)
        Me.Cliente_Habitual.Name = "Cliente_Habitual"
        Me.Cliente_Habitual.Size = New System.Drawing.Size(200, 22)
        Me.Cliente_Habitual.TabIndex = 82
        Me.Cliente_Habitual.Text = "Cliente Habitual"
        '
        'Tipo_PrecioLabel2
        '
        Me.Tipo_PrecioLabel2.Location = New System.Drawing.Point(402, 120)
        Me.Tipo_PrecioLabel2.Name = "Tipo_PrecioLabel2"
        Me.Tipo_PrecioLabel2.Size = New System.Drawing.Size(140, 18)
        Me.Tipo_PrecioLabel2.TabIndex = 83
        Me.Tipo_PrecioLabel2.Text = "Tipo PrecioLabel2"
        '
        'PhotoBrowseButton
        '
        Me.PhotoBrowseButton.Location = New System.Drawing.Point(402, 147)
        Me.PhotoBrowseButton.Name = "PhotoBrowseButton"
        Me.PhotoBrowseButton.Size = New System.Drawing.Size(100, 26)
        Me.PhotoBrowseButton.TabIndex = 84
        Me.PhotoBrowseButton.Text = "PhotoBrowseButton"
        '
        'PhotoClearButton
        '
        Me.PhotoClearButton.Location = New System.Drawing.Point(402, 174)
        Me.PhotoClearButton.Name = "PhotoClearButton"
        Me.PhotoClearButton.Size = New System.Drawing.Size(100, 26)
        Me.PhotoClearButton.TabIndex = 85
        Me.PhotoClearButton.Text = "PhotoClearButton"
        '
        'Enviar_Email_Publicidad
        '
        Me.Enviar_Email_Publicidad.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientsBindingSource, "Enviar_Email_Publicidad", True))
        Me.Enviar_Email_Publicidad.Location = New System.Drawing.Point(552, 201)
        Me.Enviar_Email_Publicidad.Name = "Enviar_Email_Publicidad"
        Me.Enviar_Email_Publicidad.Size = New System.Drawing.Size(200, 22)
        Me.Enviar_Email_Publicidad.TabIndex = 86
        Me.Enviar_Email_Publicidad.Text = "Enviar Email Publicidad"
        '
        'FieldLabel1
        '
        Me.FieldLabel1.Location = New System.Drawing.Point(402, 228)
        Me.FieldLabel1.Name = "FieldLabel1"
        Me.FieldLabel1.Size = New System.Drawing.Size(140, 18)
        Me.FieldLabel1.TabIndex = 87
        Me.FieldLabel1.Text = "FieldLabel1"
        '
        'FieldLabel2
        '
        Me.FieldLabel2.Location = New System.Drawing.Point(402, 255)
        Me.FieldLabel2.Name = "FieldLabel2"
        Me.FieldLabel2.Size = New System.Drawing.Size(140, 18)
        Me.FieldLabel2.TabIndex = 88
        Me.FieldLabel2.Text = "FieldLabel2"
        '
        'FieldLabel3
        '
        Me.FieldLabel3.Location = New System.Drawing.Point(402, 282)
        Me.FieldLabel3.Name = "FieldLabel3"
        Me.FieldLabel3.Size = New System.Drawing.Size(140, 18)
        Me.FieldLabel3.TabIndex = 89
        Me.FieldLabel3.Text = "FieldLabel3"
        '
        'FieldLabel4
        '
        Me.FieldLabel4.Location = New System.Drawing.Point(402, 309)
        Me.FieldLabel4.Name = "FieldLabel4"
        Me.FieldLabel4.Size = New System.Drawing.Size(140, 18)
        Me.FieldLabel4.TabIndex = 90
        Me.FieldLabel4.Text = "FieldLabel4"
        '
        'FieldLabel5
        '
        Me.FieldLabel5.Location = New System.Drawing.Point(402, 336)
        Me.FieldLabel5.Name = "FieldLabel5"
        Me.FieldLabel5.Size = New System.Drawing.Size(140, 18)
        Me.FieldLabel5.TabIndex = 91
        Me.FieldLabel5.Text = "FieldLabel5"
        '
        'FieldLabel6
        '
        Me.FieldLabel6.Location = New System.Drawing.Point(402, 363)
        Me.FieldLabel6.Name = "FieldLabel6"
        Me.FieldLabel6.Size = New System.Drawing.Size(140, 18)
        Me.FieldLabel6.TabIndex = 92
        Me.FieldLabel6.Text = "FieldLabel6"
        '
        'FieldLabel7
        '
        Me.FieldLabel7.Location = New System.Drawing.Point(402, 390)
        Me.FieldLabel7.Name = "FieldLabel7"
        Me.FieldLabel7.Size = New System.Drawing.Size(140, 18)
        Me.FieldLabel7.TabIndex = 93
        Me.FieldLabel7.Text = "FieldLabel7"
        '
        'BankDataLabel1
        '
        Me.BankDataLabel1.Location = New System.Drawing.Point(12, 12)
        Me.BankDataLabel1.Name = "BankDataLabel1"
        Me.BankDataLabel1.Size = New System.Drawing.Size(140, 18)
        Me.BankDataLabel1.TabIndex = 94
        Me.BankDataLabel1.Text = "BankDataLabel1"
        '
        'BankDataLabel2
        '
        Me.BankDataLabel2.Location = New System.Drawing.Point(12, 39)
        Me.BankDataLabel2.Name = "BankDataLabel2"
        Me.BankDataLabel2.Size = New System.Drawing.Size(140, 18)
        Me.BankDataLabel2.TabIndex = 95
        Me.BankDataLabel2.Text = "BankDataLabel2"
        '
        'BankDataLabel3
        '
        Me.BankDataLabel3.Location = New System.Drawing.Point(12, 66)
        Me.BankDataLabel3.Name = "BankDataLabel3"
        Me.BankDataLabel3.Size = New System.Drawing.Size(140, 18)
        Me.BankDataLabel3.TabIndex = 96
        Me.BankDataLabel3.Text = "BankDataLabel3"
        '
        'BankDataLabel4
        '
        Me.BankDataLabel4.Location = New System.Drawing.Point(12, 93)
        Me.BankDataLabel4.Name = "BankDataLabel4"
        Me.BankDataLabel4.Size = New System.Drawing.Size(140, 18)
        Me.BankDataLabel4.TabIndex = 97
        Me.BankDataLabel4.Text = "BankDataLabel4"
        '
        'BankDataLabel5
        '
        Me.BankDataLabel5.Location = New System.Drawing.Point(12, 120)
        Me.BankDataLabel5.Name = "BankDataLabel5"
        Me.BankDataLabel5.Size = New System.Drawing.Size(140, 18)
        Me.BankDataLabel5.TabIndex = 98
        Me.BankDataLabel5.Text = "BankDataLabel5"
        '
        'BankDataLabel6
        '
        Me.BankDataLabel6.Location = New System.Drawing.Point(12, 147)
        Me.BankDataLabel6.Name = "BankDataLabel6"
        Me.BankDataLabel6.Size = New System.Drawing.Size(140, 18)
        Me.BankDataLabel6.TabIndex = 99
        Me.BankDataLabel6.Text = "BankDataLabel6"
        '
        'BankDataLabel7
        '
        Me.BankDataLabel7.Location = New System.Drawing.Point(12, 174)
        Me.BankDataLabel7.Name = "BankDataLabel7"
        Me.BankDataLabel7.Size = New System.Drawing.Size(140, 18)
        Me.BankDataLabel7.TabIndex = 100
        Me.BankDataLabel7.Text = "BankDataLabel7"
        '
        'Ruta_FotoLabel
        '
        Me.Ruta_FotoLabel.Location = New System.Drawing.Point(12, 201)
        Me.Ruta_FotoLabel.Name = "Ruta_FotoLabel"
        Me.Ruta_FotoLabel.Size = New System.Drawing.Size(140, 18)
        Me.Ruta_FotoLabel.TabIndex = 101
        Me.Ruta_FotoLabel.Text = "Ruta Foto"
        '
        'TpvSerieLabel
        '
        Me.TpvSerieLabel.Location = New System.Drawing.Point(12, 228)
        Me.TpvSerieLabel.Name = "TpvSerieLabel"
        Me.TpvSerieLabel.Size = New System.Drawing.Size(140, 18)
        Me.TpvSerieLabel.TabIndex = 102
        Me.TpvSerieLabel.Text = "TpvSerie"
        '
        'NotesLabel2
        '
        Me.NotesLabel2.Location = New System.Drawing.Point(12, 255)
        Me.NotesLabel2.Name = "NotesLabel2"
        Me.NotesLabel2.Size = New System.Drawing.Size(140, 18)
        Me.NotesLabel2.TabIndex = 103
        Me.NotesLabel2.Text = "NotesLabel2"
        '
        'NotesLabel3
        '
        Me.NotesLabel3.Location = New System.Drawing.Point(12, 282)
        Me.NotesLabel3.Name = "NotesLabel3"
        Me.NotesLabel3.Size = New System.Drawing.Size(140, 18)
        Me.NotesLabel3.TabIndex = 104
        Me.NotesLabel3.Text = "NotesLabel3"
        '
        'NumericValueEditor
        '
        Me.NumericValueEditor.Location = New System.Drawing.Point(162, 309)
        Me.NumericValueEditor.Name = "NumericValueEditor"
        Me.NumericValueEditor.Size = New System.Drawing.Size(100, 22)
        Me.NumericValueEditor.TabIndex = 105
        '
        'EMail_Banco
        '
        Me.EMail_Banco.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "EMail_Banco", True))
        Me.EMail_Banco.Location = New System.Drawing.Point(162, 336)
        Me.EMail_Banco.Name = "EMail_Banco"
        Me.EMail_Banco.Size = New System.Drawing.Size(220, 22)
        Me.EMail_Banco.TabIndex = 106
        '
        'Telefono_Banco
        '
        Me.Telefono_Banco.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Telefono_Banco", True))
        Me.Telefono_Banco.Location = New System.Drawing.Point(162, 363)
        Me.Telefono_Banco.Name = "Telefono_Banco"
        Me.Telefono_Banco.Size = New System.Drawing.Size(220, 22)
        Me.Telefono_Banco.TabIndex = 107
        '
        'Poblacion_Banco
        '
        Me.Poblacion_Banco.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Poblacion_Banco", True))
        Me.Poblacion_Banco.Location = New System.Drawing.Point(162, 390)
        Me.Poblacion_Banco.Name = "Poblacion_Banco"
        Me.Poblacion_Banco.Size = New System.Drawing.Size(220, 22)
        Me.Poblacion_Banco.TabIndex = 108
        '
        'Direccion_Banco
        '
        Me.Direccion_Banco.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Direccion_Banco", True))
        Me.Direccion_Banco.Location = New System.Drawing.Point(552, 12)
        Me.Direccion_Banco.Name = "Direccion_Banco"
        Me.Direccion_Banco.Size = New System.Drawing.Size(220, 22)
        Me.Direccion_Banco.TabIndex = 109
        '
        'Nombre_Banco
        '
        Me.Nombre_Banco.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Nombre_Banco", True))
        Me.Nombre_Banco.Location = New System.Drawing.Point(552, 39)
        Me.Nombre_Banco.Name = "Nombre_Banco"
        Me.Nombre_Banco.Size = New System.Drawing.Size(220, 22)
        Me.Nombre_Banco.TabIndex = 110
        '
        'Cuenta_Corriente
        '
        Me.Cuenta_Corriente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Cuenta_Corriente", True))
        Me.Cuenta_Corriente.Location = New System.Drawing.Point(552, 66)
        Me.Cuenta_Corriente.Name = "Cuenta_Corriente"
        Me.Cuenta_Corriente.Size = New System.Drawing.Size(220, 22)
        Me.Cuenta_Corriente.TabIndex = 111
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(402, 93)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(140, 18)
        Me.Label14.TabIndex = 112
        Me.Label14.Text = "Label14"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(402, 120)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(140, 18)
        Me.Label13.TabIndex = 113
        Me.Label13.Text = "Label13"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(402, 147)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(140, 18)
        Me.Label12.TabIndex = 114
        Me.Label12.Text = "Label12"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(402, 174)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(140, 18)
        Me.Label11.TabIndex = 115
        Me.Label11.Text = "Label11"
        '
        'BankFieldLabel15
        '
        Me.BankFieldLabel15.Location = New System.Drawing.Point(402, 201)
        Me.BankFieldLabel15.Name = "BankFieldLabel15"
        Me.BankFieldLabel15.Size = New System.Drawing.Size(140, 18)
        Me.BankFieldLabel15.TabIndex = 116
        Me.BankFieldLabel15.Text = "BankFieldLabel15"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(402, 228)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 18)
        Me.Label2.TabIndex = 117
        Me.Label2.Text = "Label2"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(402, 255)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(140, 18)
        Me.Label16.TabIndex = 118
        Me.Label16.Text = "Label16"
        '
        'BankFieldLabel17
        '
        Me.BankFieldLabel17.Location = New System.Drawing.Point(402, 282)
        Me.BankFieldLabel17.Name = "BankFieldLabel17"
        Me.BankFieldLabel17.Size = New System.Drawing.Size(140, 18)
        Me.BankFieldLabel17.TabIndex = 119
        Me.BankFieldLabel17.Text = "BankFieldLabel17"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(402, 309)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(140, 18)
        Me.Label18.TabIndex = 120
        Me.Label18.Text = "Label18"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(402, 336)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(140, 18)
        Me.Label19.TabIndex = 121
        Me.Label19.Text = "Label19"
        '
        'BankFieldLabel20
        '
        Me.BankFieldLabel20.Location = New System.Drawing.Point(402, 363)
        Me.BankFieldLabel20.Name = "BankFieldLabel20"
        Me.BankFieldLabel20.Size = New System.Drawing.Size(140, 18)
        Me.BankFieldLabel20.TabIndex = 122
        Me.BankFieldLabel20.Text = "BankFieldLabel20"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(402, 390)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(140, 18)
        Me.Label22.TabIndex = 123
        Me.Label22.Text = "Label22"
        '
        'Inicio_Cta_IBAN
        '
        Me.Inicio_Cta_IBAN.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Inicio_Cta_IBAN", True))
        Me.Inicio_Cta_IBAN.Location = New System.Drawing.Point(162, 12)
        Me.Inicio_Cta_IBAN.Name = "Inicio_Cta_IBAN"
        Me.Inicio_Cta_IBAN.Size = New System.Drawing.Size(220, 22)
        Me.Inicio_Cta_IBAN.TabIndex = 124
        '
        'SEPA_IBAM_Anterior
        '
        Me.SEPA_IBAM_Anterior.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "SEPA_IBAM_Anterior", True))
        Me.SEPA_IBAM_Anterior.Location = New System.Drawing.Point(162, 39)
        Me.SEPA_IBAM_Anterior.Name = "SEPA_IBAM_Anterior"
        Me.SEPA_IBAM_Anterior.Size = New System.Drawing.Size(220, 22)
        Me.SEPA_IBAM_Anterior.TabIndex = 125
        '
        'SEPA_Cta_Corriente_Anterior
        '
        Me.SEPA_Cta_Corriente_Anterior.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "SEPA_Cta_Corriente_Anterior", True))
        Me.SEPA_Cta_Corriente_Anterior.Location = New System.Drawing.Point(162, 66)
        Me.SEPA_Cta_Corriente_Anterior.Name = "SEPA_Cta_Corriente_Anterior"
        Me.SEPA_Cta_Corriente_Anterior.Size = New System.Drawing.Size(220, 22)
        Me.SEPA_Cta_Corriente_Anterior.TabIndex = 126
        '
        'SEPA_Estado_Recibos
        '
        Me.SEPA_Estado_Recibos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "SEPA_Estado_Recibos", True))
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Primer Recibo"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Recibo Recurrente"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Recibo Recurrente Migrado"
        ValueListItem4.DataValue = 4
        ValueListItem4.DisplayText = "Último Recibo"
        Me.SEPA_Estado_Recibos.Items.Add(ValueListItem1)
        Me.SEPA_Estado_Recibos.Items.Add(ValueListItem2)
        Me.SEPA_Estado_Recibos.Items.Add(ValueListItem3)
        Me.SEPA_Estado_Recibos.Items.Add(ValueListItem4)
        Me.SEPA_Estado_Recibos.Location = New System.Drawing.Point(162, 93)
        Me.SEPA_Estado_Recibos.Name = "SEPA_Estado_Recibos"
        Me.SEPA_Estado_Recibos.Size = New System.Drawing.Size(220, 44)
        Me.SEPA_Estado_Recibos.TabIndex = 127
        '
        'SEPA_Notificar_Cambio_Cuenta
        '
        Me.SEPA_Notificar_Cambio_Cuenta.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientsBindingSource, "SEPA_Notificar_Cambio_Cuenta", True))
        Me.SEPA_Notificar_Cambio_Cuenta.Location = New System.Drawing.Point(162, 147)
        Me.SEPA_Notificar_Cambio_Cuenta.Name = "SEPA_Notificar_Cambio_Cuenta"
        Me.SEPA_Notificar_Cambio_Cuenta.Size = New System.Drawing.Size(200, 22)
        Me.SEPA_Notificar_Cambio_Cuenta.TabIndex = 128
        Me.SEPA_Notificar_Cambio_Cuenta.Text = "SEPA Notificar Cambio Cuenta"
        '
        'SEPA_BIC
        '
        Me.SEPA_BIC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "SEPA_BIC", True))
        Me.SEPA_BIC.Location = New System.Drawing.Point(162, 174)
        Me.SEPA_BIC.Name = "SEPA_BIC"
        Me.SEPA_BIC.Size = New System.Drawing.Size(220, 22)
        Me.SEPA_BIC.TabIndex = 129
        '
        'SEPA_Notificar_cambio_Banco
        '
        Me.SEPA_Notificar_cambio_Banco.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientsBindingSource, "SEPA_Notificar_cambio_Banco", True))
        Me.SEPA_Notificar_cambio_Banco.Location = New System.Drawing.Point(162, 201)
        Me.SEPA_Notificar_cambio_Banco.Name = "SEPA_Notificar_cambio_Banco"
        Me.SEPA_Notificar_cambio_Banco.Size = New System.Drawing.Size(200, 22)
        Me.SEPA_Notificar_cambio_Banco.TabIndex = 130
        Me.SEPA_Notificar_cambio_Banco.Text = "SEPA Notificar cambio Banco"
        '
        'SEPA_Codigo_Pais
        '
        Me.SEPA_Codigo_Pais.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "SEPA_Codigo_Pais", True))
        Me.SEPA_Codigo_Pais.Location = New System.Drawing.Point(162, 228)
        Me.SEPA_Codigo_Pais.Name = "SEPA_Codigo_Pais"
        Me.SEPA_Codigo_Pais.Size = New System.Drawing.Size(220, 22)
        Me.SEPA_Codigo_Pais.TabIndex = 131
        '
        'SEPA_Codigo_Mandato
        '
        Me.SEPA_Codigo_Mandato.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "SEPA_Codigo_Mandato", True))
        Me.SEPA_Codigo_Mandato.Location = New System.Drawing.Point(162, 255)
        Me.SEPA_Codigo_Mandato.Name = "SEPA_Codigo_Mandato"
        Me.SEPA_Codigo_Mandato.Size = New System.Drawing.Size(220, 22)
        Me.SEPA_Codigo_Mandato.TabIndex = 132
        '
        'SEPA_Fecha_Mandato
        '
        Me.SEPA_Fecha_Mandato.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "SEPA_Fecha_Mandato", True))
        Me.SEPA_Fecha_Mandato.Location = New System.Drawing.Point(162, 282)
        Me.SEPA_Fecha_Mandato.Name = "SEPA_Fecha_Mandato"
        Me.SEPA_Fecha_Mandato.Size = New System.Drawing.Size(120, 22)
        Me.SEPA_Fecha_Mandato.TabIndex = 133
        '
        'SEPA_Comunicar_Ref_Mandato
        '
        Me.SEPA_Comunicar_Ref_Mandato.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientsBindingSource, "SEPA_Comunicar_Ref_Mandato", True))
        Me.SEPA_Comunicar_Ref_Mandato.Location = New System.Drawing.Point(162, 309)
        Me.SEPA_Comunicar_Ref_Mandato.Name = "SEPA_Comunicar_Ref_Mandato"
        Me.SEPA_Comunicar_Ref_Mandato.Size = New System.Drawing.Size(200, 22)
        Me.SEPA_Comunicar_Ref_Mandato.TabIndex = 134
        Me.SEPA_Comunicar_Ref_Mandato.Text = "SEPA Comunicar Ref Mandato"
        '
        'BankLookupButton
        '
        Me.BankLookupButton.Location = New System.Drawing.Point(12, 336)
        Me.BankLookupButton.Name = "BankLookupButton"
        Me.BankLookupButton.Size = New System.Drawing.Size(100, 26)
        Me.BankLookupButton.TabIndex = 135
        Me.BankLookupButton.Text = "BankLookupButton"
        '
        'BankResetButton
        '
        Me.BankResetButton.Location = New System.Drawing.Point(12, 363)
        Me.BankResetButton.Name = "BankResetButton"
        Me.BankResetButton.Size = New System.Drawing.Size(100, 26)
        Me.BankResetButton.TabIndex = 136
        Me.BankResetButton.Text = "BankResetButton"
        '
        'BankStatusLabel
        '
        Me.BankStatusLabel.Location = New System.Drawing.Point(12, 390)
        Me.BankStatusLabel.Name = "BankStatusLabel"
        Me.BankStatusLabel.Size = New System.Drawing.Size(140, 18)
        Me.BankStatusLabel.TabIndex = 137
        Me.BankStatusLabel.Text = "BankStatus"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(402, 12)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(140, 18)
        Me.Label24.TabIndex = 138
        Me.Label24.Text = "Label24"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(402, 39)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(140, 18)
        Me.Label25.TabIndex = 139
        Me.Label25.Text = "Label25"
        '
        'Serie_Venta_Tpv3
        '
        Me.Serie_Venta_Tpv3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Serie_Venta_Tpv3", True))
        Me.Serie_Venta_Tpv3.Location = New System.Drawing.Point(552, 66)
        Me.Serie_Venta_Tpv3.Name = "Serie_Venta_Tpv3"
        Me.Serie_Venta_Tpv3.Size = New System.Drawing.Size(220, 22)
        Me.Serie_Venta_Tpv3.TabIndex = 140
        '
        'Serie_Venta_Tpv2
        '
        Me.Serie_Venta_Tpv2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Serie_Venta_Tpv2", True))
        Me.Serie_Venta_Tpv2.Location = New System.Drawing.Point(552, 93)
        Me.Serie_Venta_Tpv2.Name = "Serie_Venta_Tpv2"
        Me.Serie_Venta_Tpv2.Size = New System.Drawing.Size(220, 22)
        Me.Serie_Venta_Tpv2.TabIndex = 141
        '
        'SerieInfoLabel
        '
        Me.SerieInfoLabel.Location = New System.Drawing.Point(402, 120)
        Me.SerieInfoLabel.Name = "SerieInfoLabel"
        Me.SerieInfoLabel.Size = New System.Drawing.Size(140, 18)
        Me.SerieInfoLabel.TabIndex = 142
        Me.SerieInfoLabel.Text = "SerieInfo"
        '
        'Num_Perfil_DepArt
        '
        Me.Num_Perfil_DepArt.Location = New System.Drawing.Point(552, 147)
        Me.Num_Perfil_DepArt.Name = "Num_Perfil_DepArt"
        Me.Num_Perfil_DepArt.Size = New System.Drawing.Size(100, 22)
        Me.Num_Perfil_DepArt.TabIndex = 143
        '
        'Fecha_CaducidadTarjeta
        '
        Me.Fecha_CaducidadTarjeta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Fecha_CaducidadTarjeta", True))
        Me.Fecha_CaducidadTarjeta.Location = New System.Drawing.Point(552, 174)
        Me.Fecha_CaducidadTarjeta.Name = "Fecha_CaducidadTarjeta"
        Me.Fecha_CaducidadTarjeta.Size = New System.Drawing.Size(120, 22)
        Me.Fecha_CaducidadTarjeta.TabIndex = 144
        '
        'CodigoLabel
        '
        Me.CodigoLabel.Location = New System.Drawing.Point(402, 204)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(140, 18)
        Me.CodigoLabel.TabIndex = 145
        Me.CodigoLabel.Text = "Codigo"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(552, 201)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(100, 22)
        Me.Codigo.TabIndex = 146
        '
        'Direccion2
        '
        Me.Direccion2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Direccion2", True))
        Me.Direccion2.Location = New System.Drawing.Point(552, 228)
        Me.Direccion2.Name = "Direccion2"
        Me.Direccion2.Size = New System.Drawing.Size(220, 22)
        Me.Direccion2.TabIndex = 147
        '
        'DireccionLabel
        '
        Me.DireccionLabel.Location = New System.Drawing.Point(402, 258)
        Me.DireccionLabel.Name = "DireccionLabel"
        Me.DireccionLabel.Size = New System.Drawing.Size(140, 18)
        Me.DireccionLabel.TabIndex = 148
        Me.DireccionLabel.Text = "Direccion"
        '
        'Direccion
        '
        Me.Direccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Direccion", True))
        Me.Direccion.Location = New System.Drawing.Point(552, 255)
        Me.Direccion.Name = "Direccion"
        Me.Direccion.Size = New System.Drawing.Size(220, 22)
        Me.Direccion.TabIndex = 149
        '
        'WebLabel
        '
        Me.WebLabel.Location = New System.Drawing.Point(402, 285)
        Me.WebLabel.Name = "WebLabel"
        Me.WebLabel.Size = New System.Drawing.Size(140, 18)
        Me.WebLabel.TabIndex = 150
        Me.WebLabel.Text = "Web"
        '
        'Web
        '
        Me.Web.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Web", True))
        Me.Web.Location = New System.Drawing.Point(552, 282)
        Me.Web.Name = "Web"
        Me.Web.Size = New System.Drawing.Size(220, 22)
        Me.Web.TabIndex = 151
        '
        'FaxLabel
        '
        Me.FaxLabel.Location = New System.Drawing.Point(402, 312)
        Me.FaxLabel.Name = "FaxLabel"
        Me.FaxLabel.Size = New System.Drawing.Size(140, 18)
        Me.FaxLabel.TabIndex = 152
        Me.FaxLabel.Text = "Fax"
        '
        'Fax
        '
        Me.Fax.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Fax", True))
        Me.Fax.Location = New System.Drawing.Point(552, 309)
        Me.Fax.Name = "Fax"
        Me.Fax.Size = New System.Drawing.Size(220, 22)
        Me.Fax.TabIndex = 153
        '
        'Telefono2Label
        '
        Me.Telefono2Label.Location = New System.Drawing.Point(402, 339)
        Me.Telefono2Label.Name = "Telefono2Label"
        Me.Telefono2Label.Size = New System.Drawing.Size(140, 18)
        Me.Telefono2Label.TabIndex = 154
        Me.Telefono2Label.Text = "Telefono2"
        '
        'Telefono2
        '
        Me.Telefono2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Telefono2", True))
        Me.Telefono2.Location = New System.Drawing.Point(552, 336)
        Me.Telefono2.Name = "Telefono2"
        Me.Telefono2.Size = New System.Drawing.Size(220, 22)
        Me.Telefono2.TabIndex = 155
        '
        'NifLabel
        '
        Me.NifLabel.Location = New System.Drawing.Point(402, 366)
        Me.NifLabel.Name = "NifLabel"
        Me.NifLabel.Size = New System.Drawing.Size(140, 18)
        Me.NifLabel.TabIndex = 156
        Me.NifLabel.Text = "Nif"
        '
        'Nif
        '
        Me.Nif.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Nif", True))
        Me.Nif.Location = New System.Drawing.Point(552, 363)
        Me.Nif.Name = "Nif"
        Me.Nif.Size = New System.Drawing.Size(220, 22)
        Me.Nif.TabIndex = 157
        '
        'ProvinciaLabel
        '
        Me.ProvinciaLabel.Location = New System.Drawing.Point(402, 393)
        Me.ProvinciaLabel.Name = "ProvinciaLabel"
        Me.ProvinciaLabel.Size = New System.Drawing.Size(140, 18)
        Me.ProvinciaLabel.TabIndex = 158
        Me.ProvinciaLabel.Text = "Provincia"
        '
        'Provincia
        '
        Me.Provincia.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Provincia", True))
        Me.Provincia.Location = New System.Drawing.Point(552, 390)
        Me.Provincia.Name = "Provincia"
        Me.Provincia.Size = New System.Drawing.Size(220, 22)
        Me.Provincia.TabIndex = 159
        '
        'PoblacionLabel
        '
        Me.PoblacionLabel.Location = New System.Drawing.Point(792, 15)
        Me.PoblacionLabel.Name = "PoblacionLabel"
        Me.PoblacionLabel.Size = New System.Drawing.Size(140, 18)
        Me.PoblacionLabel.TabIndex = 160
        Me.PoblacionLabel.Text = "Poblacion"
        '
        'Poblacion
        '
        Me.Poblacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Poblacion", True))
        Me.Poblacion.Location = New System.Drawing.Point(942, 12)
        Me.Poblacion.Name = "Poblacion"
        Me.Poblacion.Size = New System.Drawing.Size(220, 22)
        Me.Poblacion.TabIndex = 161
        '
        'DescuentoLabel
        '
        Me.DescuentoLabel.Location = New System.Drawing.Point(12, 15)
        Me.DescuentoLabel.Name = "DescuentoLabel"
        Me.DescuentoLabel.Size = New System.Drawing.Size(140, 18)
        Me.DescuentoLabel.TabIndex = 162
        Me.DescuentoLabel.Text = "Descuento"
        '
        'Descuento
        '
        Me.Descuento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Descuento", True))
        Me.Descuento.Location = New System.Drawing.Point(162, 12)
        Me.Descuento.Name = "Descuento"
        Me.Descuento.Size = New System.Drawing.Size(100, 22)
        Me.Descuento.TabIndex = 163
        '
        'RepresentanteLabel
        '
        Me.RepresentanteLabel.Location = New System.Drawing.Point(12, 42)
        Me.RepresentanteLabel.Name = "RepresentanteLabel"
        Me.RepresentanteLabel.Size = New System.Drawing.Size(140, 18)
        Me.RepresentanteLabel.TabIndex = 164
        Me.RepresentanteLabel.Text = "Representante"
        '
        'Representante
        '
        Me.Representante.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Representante", True))
        Me.Representante.Location = New System.Drawing.Point(162, 39)
        Me.Representante.Name = "Representante"
        Me.Representante.Size = New System.Drawing.Size(100, 22)
        Me.Representante.TabIndex = 165
        '
        'GroupBox11
        '
        Me.GroupBox11.Location = New System.Drawing.Point(12, 66)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(200, 22)
        Me.GroupBox11.TabIndex = 166
        Me.GroupBox11.Text = "GroupBox11"
        '
        'ObservacionesLabel
        '
        Me.ObservacionesLabel.Location = New System.Drawing.Point(12, 96)
        Me.ObservacionesLabel.Name = "ObservacionesLabel"
        Me.ObservacionesLabel.Size = New System.Drawing.Size(140, 18)
        Me.ObservacionesLabel.TabIndex = 167
        Me.ObservacionesLabel.Text = "Observaciones"
        '
        'Observaciones
        '
        Me.Observaciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Observaciones", True))
        Me.Observaciones.Location = New System.Drawing.Point(162, 93)
        Me.Observaciones.Name = "Observaciones"
        Me.Observaciones.Size = New System.Drawing.Size(220, 22)
        Me.Observaciones.TabIndex = 168
        '
        'PaisLabel
        '
        Me.PaisLabel.Location = New System.Drawing.Point(12, 123)
        Me.PaisLabel.Name = "PaisLabel"
        Me.PaisLabel.Size = New System.Drawing.Size(140, 18)
        Me.PaisLabel.TabIndex = 169
        Me.PaisLabel.Text = "Pais"
        '
        'Pais
        '
        Me.Pais.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Pais", True))
        Me.Pais.Location = New System.Drawing.Point(162, 120)
        Me.Pais.Name = "Pais"
        Me.Pais.Size = New System.Drawing.Size(220, 22)
        Me.Pais.TabIndex = 170
        '
        'Retencion
        '
        Me.Retencion.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientsBindingSource, "Retencion", True))
        Me.Retencion.Location = New System.Drawing.Point(162, 147)
        Me.Retencion.Name = "Retencion"
        Me.Retencion.Size = New System.Drawing.Size(200, 22)
        Me.Retencion.TabIndex = 171
        Me.Retencion.Text = "Retencion"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 174)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 18)
        Me.Label5.TabIndex = 172
        Me.Label5.Text = "Label5"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 201)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 18)
        Me.Label1.TabIndex = 173
        Me.Label1.Text = "Label1"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 228)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 18)
        Me.Label8.TabIndex = 174
        Me.Label8.Text = "Label8"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(12, 255)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(140, 18)
        Me.Label23.TabIndex = 175
        Me.Label23.Text = "Label23"
        '
        'AvisosEnAlbaranes
        '
        Me.AvisosEnAlbaranes.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "AvisosEnAlbaranes", True))
        Me.AvisosEnAlbaranes.Location = New System.Drawing.Point(162, 282)
        Me.AvisosEnAlbaranes.Name = "AvisosEnAlbaranes"
        Me.AvisosEnAlbaranes.Size = New System.Drawing.Size(220, 22)
        Me.AvisosEnAlbaranes.TabIndex = 176
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(12, 309)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(140, 18)
        Me.Label27.TabIndex = 177
        Me.Label27.Text = "Label27"
        '
        'CodigoAlternativoCliente
        '
        Me.CodigoAlternativoCliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "CodigoAlternativoCliente", True))
        Me.CodigoAlternativoCliente.Location = New System.Drawing.Point(162, 336)
        Me.CodigoAlternativoCliente.Name = "CodigoAlternativoCliente"
        Me.CodigoAlternativoCliente.Size = New System.Drawing.Size(220, 22)
        Me.CodigoAlternativoCliente.TabIndex = 178
        '
        'Zona
        '
        Me.Zona.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Zona", True))
        Me.Zona.Location = New System.Drawing.Point(162, 363)
        Me.Zona.Name = "Zona"
        Me.Zona.Size = New System.Drawing.Size(100, 22)
        Me.Zona.TabIndex = 179
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(12, 390)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(140, 18)
        Me.Label31.TabIndex = 180
        Me.Label31.Text = "Label31"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(402, 12)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(140, 18)
        Me.Label26.TabIndex = 181
        Me.Label26.Text = "Label26"
        '
        'Motivo_Cliente_Inactivo
        '
        Me.Motivo_Cliente_Inactivo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Motivo_Cliente_Inactivo", True))
        Me.Motivo_Cliente_Inactivo.Location = New System.Drawing.Point(552, 39)
        Me.Motivo_Cliente_Inactivo.Name = "Motivo_Cliente_Inactivo"
        Me.Motivo_Cliente_Inactivo.Size = New System.Drawing.Size(220, 22)
        Me.Motivo_Cliente_Inactivo.TabIndex = 182
        '
        'Cliente_Inactivo
        '
        Me.Cliente_Inactivo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientsBindingSource, "Cliente_Inactivo", True))
        Me.Cliente_Inactivo.Location = New System.Drawing.Point(552, 66)
        Me.Cliente_Inactivo.Name = "Cliente_Inactivo"
        Me.Cliente_Inactivo.Size = New System.Drawing.Size(200, 22)
        Me.Cliente_Inactivo.TabIndex = 183
        Me.Cliente_Inactivo.Text = "Cliente Inactivo"
        '
        'Numero_Identificacion_Local_TarjetasPrepago
        '
        Me.Numero_Identificacion_Local_TarjetasPrepago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Numero_Identificacion_Local_TarjetasPrepago", True))
        Me.Numero_Identificacion_Local_TarjetasPrepago.Location = New System.Drawing.Point(552, 93)
        Me.Numero_Identificacion_Local_TarjetasPrepago.Name = "Numero_Identificacion_Local_TarjetasPrepago"
        Me.Numero_Identificacion_Local_TarjetasPrepago.Size = New System.Drawing.Size(220, 22)
        Me.Numero_Identificacion_Local_TarjetasPrepago.TabIndex = 184
        '
        'TipoDocumento_Cliente
        '
        Me.TipoDocumento_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "TipoDocumento_Cliente", True))
        Me.TipoDocumento_Cliente.Location = New System.Drawing.Point(552, 120)
        Me.TipoDocumento_Cliente.Name = "TipoDocumento_Cliente"
        Me.TipoDocumento_Cliente.Size = New System.Drawing.Size(220, 22)
        Me.TipoDocumento_Cliente.TabIndex = 185
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(402, 147)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(140, 18)
        Me.Label29.TabIndex = 186
        Me.Label29.Text = "Label29"
        '
        'ResidenceCountryLabel
        '
        Me.ResidenceCountryLabel.Location = New System.Drawing.Point(402, 174)
        Me.ResidenceCountryLabel.Name = "ResidenceCountryLabel"
        Me.ResidenceCountryLabel.Size = New System.Drawing.Size(140, 18)
        Me.ResidenceCountryLabel.TabIndex = 187
        Me.ResidenceCountryLabel.Text = "ResidenceCountry"
        '
        'CodigoPaisResidencia_Cliente
        '
        Me.CodigoPaisResidencia_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "CodigoPaisResidencia_Cliente", True))
        Me.CodigoPaisResidencia_Cliente.Location = New System.Drawing.Point(552, 201)
        Me.CodigoPaisResidencia_Cliente.Name = "CodigoPaisResidencia_Cliente"
        Me.CodigoPaisResidencia_Cliente.Size = New System.Drawing.Size(220, 22)
        Me.CodigoPaisResidencia_Cliente.TabIndex = 188
        '
        'Codigo_PostalLabel
        '
        Me.Codigo_PostalLabel.Location = New System.Drawing.Point(402, 231)
        Me.Codigo_PostalLabel.Name = "Codigo_PostalLabel"
        Me.Codigo_PostalLabel.Size = New System.Drawing.Size(140, 18)
        Me.Codigo_PostalLabel.TabIndex = 189
        Me.Codigo_PostalLabel.Text = "Codigo Postal"
        '
        'Codigo_Postal
        '
        Me.Codigo_Postal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Codigo_Postal", True))
        Me.Codigo_Postal.Location = New System.Drawing.Point(552, 228)
        Me.Codigo_Postal.Name = "Codigo_Postal"
        Me.Codigo_Postal.Size = New System.Drawing.Size(220, 22)
        Me.Codigo_Postal.TabIndex = 190
        '
        'Tipo_Cliente
        '
        Me.Tipo_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Tipo_Cliente", True))
        Me.Tipo_Cliente.Location = New System.Drawing.Point(552, 255)
        Me.Tipo_Cliente.Name = "Tipo_Cliente"
        Me.Tipo_Cliente.Size = New System.Drawing.Size(100, 22)
        Me.Tipo_Cliente.TabIndex = 191
        '
        'Codigo_Iva
        '
        Me.Codigo_Iva.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Codigo_Iva", True))
        Me.Codigo_Iva.Location = New System.Drawing.Point(552, 282)
        Me.Codigo_Iva.Name = "Codigo_Iva"
        Me.Codigo_Iva.Size = New System.Drawing.Size(100, 22)
        Me.Codigo_Iva.TabIndex = 192
        '
        'Tarifa_Cliente
        '
        Me.Tarifa_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Tarifa_Cliente", True))
        Me.Tarifa_Cliente.Location = New System.Drawing.Point(552, 309)
        Me.Tarifa_Cliente.Name = "Tarifa_Cliente"
        Me.Tarifa_Cliente.Size = New System.Drawing.Size(100, 22)
        Me.Tarifa_Cliente.TabIndex = 193
        '
        'Forma_Pago
        '
        Me.Forma_Pago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Forma_Pago", True))
        Me.Forma_Pago.Location = New System.Drawing.Point(552, 336)
        Me.Forma_Pago.Name = "Forma_Pago"
        Me.Forma_Pago.Size = New System.Drawing.Size(100, 22)
        Me.Forma_Pago.TabIndex = 194
        '
        'Tipo_Remesa
        '
        Me.Tipo_Remesa.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Tipo_Remesa", True))
        Me.Tipo_Remesa.Location = New System.Drawing.Point(552, 363)
        Me.Tipo_Remesa.Name = "Tipo_Remesa"
        Me.Tipo_Remesa.Size = New System.Drawing.Size(100, 22)
        Me.Tipo_Remesa.TabIndex = 195
        '
        'Ficha_Entrada1
        '
        Me.Ficha_Entrada1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Ficha_Entrada1", True))
        Me.Ficha_Entrada1.Location = New System.Drawing.Point(552, 390)
        Me.Ficha_Entrada1.Name = "Ficha_Entrada1"
        Me.Ficha_Entrada1.Size = New System.Drawing.Size(100, 22)
        Me.Ficha_Entrada1.TabIndex = 196
        '
        'Ficha_Entrada2
        '
        Me.Ficha_Entrada2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Ficha_Entrada2", True))
        Me.Ficha_Entrada2.Location = New System.Drawing.Point(162, 12)
        Me.Ficha_Entrada2.Name = "Ficha_Entrada2"
        Me.Ficha_Entrada2.Size = New System.Drawing.Size(100, 22)
        Me.Ficha_Entrada2.TabIndex = 197
        '
        'Ficha_Entrada3
        '
        Me.Ficha_Entrada3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Ficha_Entrada3", True))
        Me.Ficha_Entrada3.Location = New System.Drawing.Point(162, 39)
        Me.Ficha_Entrada3.Name = "Ficha_Entrada3"
        Me.Ficha_Entrada3.Size = New System.Drawing.Size(100, 22)
        Me.Ficha_Entrada3.TabIndex = 198
        '
        'Ficha_Entrada4
        '
        Me.Ficha_Entrada4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Ficha_Entrada4", True))
        Me.Ficha_Entrada4.Location = New System.Drawing.Point(162, 66)
        Me.Ficha_Entrada4.Name = "Ficha_Entrada4"
        Me.Ficha_Entrada4.Size = New System.Drawing.Size(100, 22)
        Me.Ficha_Entrada4.TabIndex = 199
        '
        'Ficha_Entrada5
        '
        Me.Ficha_Entrada5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Ficha_Entrada5", True))
        Me.Ficha_Entrada5.Location = New System.Drawing.Point(162, 93)
        Me.Ficha_Entrada5.Name = "Ficha_Entrada5"
        Me.Ficha_Entrada5.Size = New System.Drawing.Size(100, 22)
        Me.Ficha_Entrada5.TabIndex = 200
        '
        'Nombre_Fiscal_Largo
        '
        Me.Nombre_Fiscal_Largo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientsBindingSource, "Nombre_Fiscal_Largo", True))
        Me.Nombre_Fiscal_Largo.Location = New System.Drawing.Point(162, 120)
        Me.Nombre_Fiscal_Largo.Name = "Nombre_Fiscal_Largo"
        Me.Nombre_Fiscal_Largo.Size = New System.Drawing.Size(220, 22)
        Me.Nombre_Fiscal_Largo.TabIndex = 201
        '
        'uGrid_Clientes_CCC
        '
        Me.uGrid_Clientes_CCC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uGrid_Clientes_CCC.DataSource = Me.DiscountBindingSource
        Me.uGrid_Clientes_CCC.Name = "uGrid_Clientes_CCC"
        Me.uGrid_Clientes_CCC.TabIndex = 202
        '
        'uGrid_Clientes_Precios
        '
        Me.uGrid_Clientes_Precios.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uGrid_Clientes_Precios.DataSource = Me.CommissionBindingSource
        Me.uGrid_Clientes_Precios.Name = "uGrid_Clientes_Precios"
        Me.uGrid_Clientes_Precios.TabIndex = 203
        '
        'CustomerForm
        '
        Me.ClientSize = New System.Drawing.Size(830, 530)
        Me.PanelPpal.Controls.Add(Me.ToolBar)
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.Name = "CustomerForm"
        Me.GeneralTabPage.ResumeLayout(False)
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.UltraTabPageControl7.ResumeLayout(False)
        Me.BillingTabPage.ResumeLayout(False)
        Me.ObservationsTabPage.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.ContactTabPage.ResumeLayout(False)
        Me.UltraTabPageControl6.ResumeLayout(False)
        CType(Me.DsClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommissionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiscountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uGrid_Clientes_CCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uGrid_Clientes_Precios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabBar As TellaNoPestanya
    Friend WithEvents SharedTabControlsPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents TabPageControlMain As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents TabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents TabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents NombreFiscal As TellaNoEditorTexto
    Friend WithEvents BindingSourceA As System.Windows.Forms.BindingSource
    Friend WithEvents DsClientes As CapaDatos.DsClientes
    Friend WithEvents Codigo As TellaNoEditorNumerico
    Friend WithEvents CodigoBuscar As TellaNoBotonBuscador
    Friend WithEvents ToolStrip As TellaNoToolStrip
    Friend WithEvents Direccion2 As TellaNoEditorTexto
    Friend WithEvents Direccion As TellaNoEditorTexto
    Friend WithEvents NombreComercial As TellaNoEditorTexto
    Friend WithEvents Web As TellaNoEditorTexto
    Friend WithEvents EMail As TellaNoEditorTexto
    Friend WithEvents Fax As TellaNoEditorTexto
    Friend WithEvents Telefono2 As TellaNoEditorTexto
    Friend WithEvents TelMovil As TellaNoEditorTexto
    Friend WithEvents TelFijo As TellaNoEditorTexto
    Friend WithEvents Nif As TellaNoEditorTexto
    Friend WithEvents Provincia As TellaNoEditorTexto
    Friend WithEvents Poblacion As TellaNoEditorTexto
    Friend WithEvents BotonMtoA As TellaNoBotonMto
    Friend WithEvents BotonBuscadorA As TellaNoBotonBuscador
    Friend WithEvents BindingSourceB As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Descuento As TellaNoEditorNumerico
    Friend WithEvents BotonMtoB As TellaNoBotonMto
    Friend WithEvents BotonBuscadorB As TellaNoBotonBuscador
    Friend WithEvents LabelAsociadoA As TellaNoLabelAsociado
    Friend WithEvents UnaFraPorAlbaran As CapaUtil.TellaNoEditorCheck
    Friend WithEvents NumCopiasFra As TellaNoEditorNumerico
    Friend WithEvents Representante As TellaNoEditorNumerico
    Friend WithEvents BotonMtoC As TellaNoBotonMto
    Friend WithEvents BotonBuscadorC As TellaNoBotonBuscador
    Friend WithEvents LabelAsociadoB As TellaNoLabelAsociado
    Friend WithEvents BotonMtoD As TellaNoBotonMto
    Friend WithEvents BotonBuscadorD As TellaNoBotonBuscador
    Friend WithEvents LabelAsociadoC As TellaNoLabelAsociado
    Friend WithEvents PorcenComision As TellaNoEditorNumerico
    Friend WithEvents BindingSourceC As System.Windows.Forms.BindingSource
    Friend WithEvents TabPageControl7 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBoxA As System.Windows.Forms.GroupBox
    Friend WithEvents FacturarDesdeTpvQueHacer As CapaUtil.TellaNoEditorOption
    Friend WithEvents TabPageControlA As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Observaciones As TellaNoEditorTexto
    Friend WithEvents TabPageControlB As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBoxB As System.Windows.Forms.GroupBox
    Friend WithEvents LabelFormatA As TellaNoLabelFormat
    Friend WithEvents LabelFormatB As TellaNoLabelFormat
    Friend WithEvents FechaAlta As TellaNoEditorFecha
    Friend WithEvents Pais As TellaNoEditorTexto
    Friend WithEvents NoEnviarDocumentacionEmail As TellaNoEditorCheck
    Friend WithEvents LabelAsociadoD As TellaNoLabelAsociado
    Friend WithEvents BotonMtoE As TellaNoBotonMto
    Friend WithEvents BotonBuscadorE As TellaNoBotonBuscador
    Friend WithEvents TpvQueTarifaAplicar As CapaUtil.TellaNoEditorOption
    Friend WithEvents AlbaranesNoValorados As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AplicarOfertasEnTpv As CapaUtil.TellaNoEditorCheck
    Friend WithEvents TipoPrecio As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LabelParpadeo As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents LabelAsociadoE As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BotonBuscadorF As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents OpcionDocumentosTpv As CapaUtil.TellaNoEditorOption
    Friend WithEvents SerieVentaTpv As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TarifaBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LabelAsociadoF As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BotonBuscadorG As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents BotonMtoF As CapaUtil.TellaNoBotonMto
    Friend WithEvents LabelAsociadoG As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BotonBuscadorH As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents BotonMtoG As CapaUtil.TellaNoBotonMto
    Friend WithEvents LabelAsociadoH As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CuentaPgc As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PorcenRetencionComercial As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Retencion As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PorcenRetencion As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DiaPago2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DiaPago1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents MtoTarifa As CapaUtil.TellaNoBotonMto
    Friend WithEvents TabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents HombreMujer As CapaUtil.TellaNoEditorOption
    Friend WithEvents FechaNacimiento As CapaUtil.TellaNoEditorFecha
    Friend WithEvents ClienteDePagoEnTicketsPendientes As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BotonBuscadorI As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LabelAsociadoI As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents TabPageControlC As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents BotonMtoH As CapaUtil.TellaNoBotonMto
    Friend WithEvents BotonBuscadorJ As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LabelAsociadoJ As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BotonMtoI As CapaUtil.TellaNoBotonMto
    Friend WithEvents BotonBuscadorK As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LabelAsociadoK As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BotonMtoJ As CapaUtil.TellaNoBotonMto
    Friend WithEvents BotonBuscadorL As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LabelAsociadoL As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BotonMtoK As CapaUtil.TellaNoBotonMto
    Friend WithEvents BotonBuscadorM As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LabelAsociadoM As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BotonMtoL As CapaUtil.TellaNoBotonMto
    Friend WithEvents BotonBuscadorN As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LabelAsociadoN As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BotonClickA As CapaUtil.TellaNoBotonClick
    Friend WithEvents BotonClickB As CapaUtil.TellaNoBotonClick
    Friend WithEvents BotonClickC As CapaUtil.TellaNoBotonClick
    Friend WithEvents BotonClickD As CapaUtil.TellaNoBotonClick
    Friend WithEvents BotonClickE As CapaUtil.TellaNoBotonClick
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RecordatorioDescripcion3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents RecordatorioDescripcion2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents RecordatorioDescripcion1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents RecordatorioFecha3 As CapaUtil.TellaNoEditorFecha
    Friend WithEvents RecordatorioFecha2 As CapaUtil.TellaNoEditorFecha
    Friend WithEvents RecordatorioFecha1 As CapaUtil.TellaNoEditorFecha
    Friend WithEvents RecordatorioDescDia3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents RecordatorioDescDia2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents RecordatorioDescDia1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents RecordatorioDia3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RecordatorioDia2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RecordatorioDia1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RecordatorioDescDiaMes3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents RecordatorioDescDiaMes2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents RecordatorioDescDiaMes1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents RecordatorioDiaMes6 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RecordatorioDiaMes5 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RecordatorioDiaMes4 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RecordatorioDiaMes3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RecordatorioDiaMes2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RecordatorioDiaMes1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ClienteHabitual As CapaUtil.TellaNoEditorCheck
    Friend WithEvents NumericoA As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TipoPrecioLabel2 As Label
    Friend WithEvents RutaFoto As CapaUtil.TellaNoPictureBinding
    Friend WithEvents ButtonA As Button
    Friend WithEvents ButtonB As Button
    Friend WithEvents ToolStripButtonA As ToolStripButton
    Friend WithEvents ToolStripButtonB As ToolStripButton
    Friend WithEvents EnviarEmailPublicidad As TellaNoEditorCheck
    Friend WithEvents ToolStripButtonC As ToolStripButton
    Friend WithEvents Label5 As Label
    Friend WithEvents ToolStripButtonD As ToolStripButton
    Friend WithEvents Label1 As Label
    Friend WithEvents WebLabel As Label
    Friend WithEvents EMailLabel As Label
    Friend WithEvents FaxLabel As Label
    Friend WithEvents Telefono2Label As Label
    Friend WithEvents TelMovilLabel As Label
    Friend WithEvents TelFijoLabel As Label
    Friend WithEvents NifLabel As Label
    Friend WithEvents ProvinciaLabel As Label
    Friend WithEvents PoblacionLabel As Label
    Friend WithEvents CodigoPostalLabel As Label
    Friend WithEvents DireccionLabel As Label
    Friend WithEvents NombreComercialLabel As Label
    Friend WithEvents DescuentoLabel As Label
    Friend WithEvents LabelA As Label
    Friend WithEvents CodigoLabel As Label
    Friend WithEvents NombreFiscalLabel As Label
    Friend WithEvents LabelB As Label
    Friend WithEvents NumCopiasFraLabel As Label
    Friend WithEvents LabelC As Label
    Friend WithEvents PorcenComisionLabel As Label
    Friend WithEvents RepresentanteLabel As Label
    Friend WithEvents FechaAltaLabel As Label
    Friend WithEvents PaisLabel As Label
    Friend WithEvents LabelD As Label
    Friend WithEvents LabelE As Label
    Friend WithEvents PorcenRetencionComercialLabel As Label
    Friend WithEvents LabelF As Label
    Friend WithEvents DiaPago2Label As Label
    Friend WithEvents DiaPago1Label As Label
    Friend WithEvents LabelG As Label
    Friend WithEvents LabelH As Label
    Friend WithEvents LabelI As Label
    Friend WithEvents LabelJ As Label
    Friend WithEvents LabelK As Label
    Friend WithEvents LabelL As Label
    Friend WithEvents LabelM As Label
    Friend WithEvents LabelN As Label
    Friend WithEvents FechaNacimientoLabel As Label
    Friend WithEvents ClienteDePagoEnTicketsPendientesLabel As Label
    Friend WithEvents RutaFotoLabel As Label
    Friend WithEvents RecordatorioDescDia3Label As Label
    Friend WithEvents RecordatorioDescDia2Label As Label
    Friend WithEvents RecordatorioDescDia1Label As Label
    Friend WithEvents RecordatorioDia3Label As Label
    Friend WithEvents RecordatorioDia2Label As Label
    Friend WithEvents RecordatorioDia1Label As Label
    Friend WithEvents RecordatorioDescDiaMes3Label As Label
    Friend WithEvents RecordatorioDescDiaMes2Label As Label
    Friend WithEvents RecordatorioDescDiaMes1Label As Label
    Friend WithEvents RecordatorioDiaMes5Label As Label
    Friend WithEvents RecordatorioDiaMes3Label As Label
    Friend WithEvents RecordatorioDiaMes1Label As Label
    Friend WithEvents RecordatorioDescripcion3Label As Label
    Friend WithEvents RecordatorioDescripcion2Label As Label
    Friend WithEvents RecordatorioDescripcion1Label As Label
    Friend WithEvents RecordatorioFecha3Label As Label
    Friend WithEvents RecordatorioFecha2Label As Label
    Friend WithEvents RecordatorioFecha1Label As Label
    Friend WithEvents FacturarDesdeTpvQueHacerLabel As Label
    Friend WithEvents TpvQueTarifaAplicarLabel As Label
    Friend WithEvents LabelO As Label
    Friend WithEvents SerieVentaTpvLabel As Label
    Friend WithEvents ObservacionesLabel As Label
    Friend WithEvents LabelP As Label
    Friend WithEvents LabelQ As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents NumericoB As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents EMailBanco As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TelefonoBanco As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PoblacionBanco As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DireccionBanco As CapaUtil.TellaNoEditorTexto
    Friend WithEvents NombreBanco As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CuentaCorriente As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LabelR As Label
    Friend WithEvents LabelS As Label
    Friend WithEvents LabelT As Label
    Friend WithEvents LabelU As Label
    Friend WithEvents InicioCtaIban As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SepaIbanAnterior As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SepaCuentaCorrienteAnterior As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SepaEstadoRecibos As CapaUtil.TellaNoEditorOption
    Friend WithEvents SepaNotificarCambioCuenta As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SepaBic As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SepaNotificarCambioBanco As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SepaCodigoPais As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SepaCodigoMandato As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SepaFechaMandato As CapaUtil.TellaNoEditorFecha
    Friend WithEvents SepaComunicarRefMandato As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ButtonC As Button
    Friend WithEvents ButtonD As Button
    Friend WithEvents LabelAsociadoO As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LabelV As Label
    Friend WithEvents ToolStripButtonE As ToolStripButton
    Friend WithEvents Label23 As Label
    Friend WithEvents AvisosEnAlbaranes As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LabelAsociadoP As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BotonBuscadorO As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LabelAsociadoQ As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BotonBuscadorP As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SerieVentaTpv3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SerieVentaTpv2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents BotonBuscadorQ As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LabelAsociadoR As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LabelW As Label
    Friend WithEvents NumPerfilDepArt As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FechaCaducidadTarjeta As CapaUtil.TellaNoEditorFecha
    Friend WithEvents ToolStripButtonF As ToolStripButton
    Friend WithEvents Label27 As Label
    Friend WithEvents MotivoClienteInactivo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ClienteInactivo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ToolStripButtonG As ToolStripButton
    Friend WithEvents NumeroIdentificacionLocalTarjetasPrepago As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LabelX As Label
    Friend WithEvents LabelY As Label
    Friend WithEvents TipoDocumentoCliente As CapaUtil.TellaNoEditorCombo
    Friend WithEvents CodigoAlternativoCliente As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LabelZ As Label
    Friend WithEvents CodigoPaisResidenciaCliente As CapaUtil.TellaNoEditorCombo
    Friend WithEvents ToolStripButtonH As ToolStripButton
    Friend WithEvents CodigoPostal As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TipoCliente As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Zona As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoIva As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TarifaCliente As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FormaPago As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TipoRemesa As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FichaEntrada1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FichaEntrada2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FichaEntrada3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FichaEntrada4 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FichaEntrada5 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label31 As Label
    Friend WithEvents NombreFiscalLargo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents uGrid_Clientes_CCC As CapaUtil.TellaNoGrid
    Friend WithEvents uGrid_Clientes_Precios As CapaUtil.TellaNoGrid
End Class
