<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomerEditForm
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
        Dim UltraTab10 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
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
        Me.DsClientes = New CapaDatos.DsClientes()
        Me.ClientBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.BloqueoBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.ShippingBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.DiscountBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.MainToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.AddButton = New System.Windows.Forms.ToolStripButton()
        Me.EditButton = New System.Windows.Forms.ToolStripButton()
        Me.DeleteButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintButton = New System.Windows.Forms.ToolStripButton()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.GeneralTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.VacationTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.CreditoTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.TrazabilidadTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PublicidadTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Nombre_FiscalLabel = New System.Windows.Forms.Label()
        Me.Nombre_Fiscal = New CapaUtil.TellaNoEditorTexto()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.Direccion2 = New CapaUtil.TellaNoEditorTexto()
        Me.DireccionLabel = New System.Windows.Forms.Label()
        Me.Direccion = New CapaUtil.TellaNoEditorTexto()
        Me.Nombre_ComercialLabel = New System.Windows.Forms.Label()
        Me.Nombre_Comercial = New CapaUtil.TellaNoEditorTexto()
        Me.WebLabel = New System.Windows.Forms.Label()
        Me.Web = New CapaUtil.TellaNoEditorTexto()
        Me.E_MailLabel = New System.Windows.Forms.Label()
        Me.E_Mail = New CapaUtil.TellaNoEditorTexto()
        Me.FaxLabel = New System.Windows.Forms.Label()
        Me.Fax = New CapaUtil.TellaNoEditorTexto()
        Me.Telefono2Label = New System.Windows.Forms.Label()
        Me.Telefono2 = New CapaUtil.TellaNoEditorTexto()
        Me.Tel_MovilLabel = New System.Windows.Forms.Label()
        Me.Tel_Movil = New CapaUtil.TellaNoEditorTexto()
        Me.Tel_FijoLabel = New System.Windows.Forms.Label()
        Me.Tel_Fijo = New CapaUtil.TellaNoEditorTexto()
        Me.NifLabel = New System.Windows.Forms.Label()
        Me.Nif = New CapaUtil.TellaNoEditorTexto()
        Me.ProvinciaLabel = New System.Windows.Forms.Label()
        Me.Provincia = New CapaUtil.TellaNoEditorTexto()
        Me.PoblacionLabel = New System.Windows.Forms.Label()
        Me.Poblacion = New CapaUtil.TellaNoEditorTexto()
        Me.Forma_EnvioLabel = New System.Windows.Forms.Label()
        Me.Forma_Envio = New CapaUtil.TellaNoEditorTexto()
        Me.EMail_EnvioLabel = New System.Windows.Forms.Label()
        Me.EMail_Envio = New CapaUtil.TellaNoEditorTexto()
        Me.Fax_Envio = New CapaUtil.TellaNoEditorTexto()
        Me.Telefono2_Envio = New CapaUtil.TellaNoEditorTexto()
        Me.Telefono1_Envio = New CapaUtil.TellaNoEditorTexto()
        Me.Provincia_EnvioLabel = New System.Windows.Forms.Label()
        Me.Provincia_Envio = New CapaUtil.TellaNoEditorTexto()
        Me.Poblacion_Envio = New CapaUtil.TellaNoEditorTexto()
        Me.Direccion2_Envio = New CapaUtil.TellaNoEditorTexto()
        Me.Direccion1_EnvioLabel = New System.Windows.Forms.Label()
        Me.Direccion1_Envio = New CapaUtil.TellaNoEditorTexto()
        Me.DescuentoLabel = New System.Windows.Forms.Label()
        Me.Descuento = New CapaUtil.TellaNoEditorNumerico()
        Me.Recargo_Equiv = New CapaUtil.TellaNoEditorCheck()
        Me.Una_Fra_Por_Albaran = New CapaUtil.TellaNoEditorCheck()
        Me.Num_Copias_FraLabel = New System.Windows.Forms.Label()
        Me.Num_Copias_Fra = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Imp_Max_CreditoLabel = New System.Windows.Forms.Label()
        Me.Imp_Max_Credito = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Fecha_Inicio_Vacaciones4Label = New System.Windows.Forms.Label()
        Me.Fecha_Inicio_Vacaciones4 = New CapaUtil.TellaNoEditorFecha()
        Me.Fecha_Inicio_Vacaciones3Label = New System.Windows.Forms.Label()
        Me.Fecha_Inicio_Vacaciones3 = New CapaUtil.TellaNoEditorFecha()
        Me.Fecha_Inicio_Vacaciones2Label = New System.Windows.Forms.Label()
        Me.Fecha_Inicio_Vacaciones2 = New CapaUtil.TellaNoEditorFecha()
        Me.Fecha_Inicio_Vacaciones1Label = New System.Windows.Forms.Label()
        Me.Fecha_Inicio_Vacaciones1 = New CapaUtil.TellaNoEditorFecha()
        Me.Fecha_Final_Vacaciones3Label = New System.Windows.Forms.Label()
        Me.Fecha_Final_Vacaciones3 = New CapaUtil.TellaNoEditorFecha()
        Me.Fecha_Final_Vacaciones2Label = New System.Windows.Forms.Label()
        Me.Fecha_Final_Vacaciones2 = New CapaUtil.TellaNoEditorFecha()
        Me.Fecha_Final_Vacaciones1Label = New System.Windows.Forms.Label()
        Me.Fecha_Final_Vacaciones1 = New CapaUtil.TellaNoEditorFecha()
        Me.Fecha_Final_Vacaciones4 = New CapaUtil.TellaNoEditorFecha()
        Me.Fecha_Vto_Vacaciones2 = New CapaUtil.TellaNoEditorFecha()
        Me.Fecha_Vto_Vacaciones1Label = New System.Windows.Forms.Label()
        Me.Fecha_Vto_Vacaciones1 = New CapaUtil.TellaNoEditorFecha()
        Me.Fecha_Vto_Vacaciones4 = New CapaUtil.TellaNoEditorFecha()
        Me.Fecha_Vto_Vacaciones3Label = New System.Windows.Forms.Label()
        Me.Fecha_Vto_Vacaciones3 = New CapaUtil.TellaNoEditorFecha()
        Me.Dias_Vto_Vacaciones4 = New CapaUtil.TellaNoEditorNumerico()
        Me.Dias_Vto_Vacaciones2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Dias_Vto_Vacaciones3Label = New System.Windows.Forms.Label()
        Me.Dias_Vto_Vacaciones3 = New CapaUtil.TellaNoEditorNumerico()
        Me.Dias_Vto_Vacaciones1Label = New System.Windows.Forms.Label()
        Me.Dias_Vto_Vacaciones1 = New CapaUtil.TellaNoEditorNumerico()
        Me.En_Vacaciones_No_Facturas = New CapaUtil.TellaNoEditorCheck()
        Me.En_Vacaciones_No_Albaranes = New CapaUtil.TellaNoEditorCheck()
        Me.En_Vacaciones_No_Pedidos = New CapaUtil.TellaNoEditorCheck()
        Me.Cuenta_PGC = New CapaUtil.TellaNoEditorTexto()
        Me.Dia_Pago2Label = New System.Windows.Forms.Label()
        Me.Dia_Pago2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Retencion = New CapaUtil.TellaNoEditorCheck()
        Me.Dia_Pago1Label = New System.Windows.Forms.Label()
        Me.Dia_Pago1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Porcen_Retencion = New CapaUtil.TellaNoEditorNumerico()
        Me.RepresentanteLabel = New System.Windows.Forms.Label()
        Me.Representante = New CapaUtil.TellaNoEditorNumerico()
        Me.Porcen_ComisionLabel = New System.Windows.Forms.Label()
        Me.Porcen_Comision = New CapaUtil.TellaNoEditorNumerico()
        Me.Fecha_Final_BloqueoLabel = New System.Windows.Forms.Label()
        Me.Fecha_Final_Bloqueo = New CapaUtil.TellaNoEditorFecha()
        Me.Fecha_Inicio_Bloqueo = New CapaUtil.TellaNoEditorFecha()
        Me.Motivo_Bloqueo = New CapaUtil.TellaNoEditorTexto()
        Me.Bloquear_Ventas = New CapaUtil.TellaNoEditorCheck()
        Me.Minimo_A_FacturarLabel = New System.Windows.Forms.Label()
        Me.Minimo_A_Facturar = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Facturar_Desde_Tpv_Que_HacerLabel = New System.Windows.Forms.Label()
        Me.Facturar_Desde_Tpv_Que_Hacer = New CapaUtil.TellaNoEditorOption()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.EMail_TrazabilidadLabel = New System.Windows.Forms.Label()
        Me.EMail_Trazabilidad = New CapaUtil.TellaNoEditorTexto()
        Me.Telefono2_TrazabilidadLabel = New System.Windows.Forms.Label()
        Me.Telefono2_Trazabilidad = New CapaUtil.TellaNoEditorTexto()
        Me.Telefono1_TrazabilidadLabel = New System.Windows.Forms.Label()
        Me.Telefono1_Trazabilidad = New CapaUtil.TellaNoEditorTexto()
        Me.Poblacion_TrazabilidadLabel = New System.Windows.Forms.Label()
        Me.Poblacion_Trazabilidad = New CapaUtil.TellaNoEditorTexto()
        Me.Direccion_TrazabilidadLabel = New System.Windows.Forms.Label()
        Me.Direccion_Trazabilidad = New CapaUtil.TellaNoEditorTexto()
        Me.Responsable_TrazabilidadLabel = New System.Windows.Forms.Label()
        Me.Responsable_Trazabilidad = New CapaUtil.TellaNoEditorTexto()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Bloquear_Si_Credito_Superado = New CapaUtil.TellaNoEditorCheck()
        Me.FechaAltaLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.FechaAltaLabelFormat2 = New CapaUtil.TellaNoLabelFormat()
        Me.Fecha_AltaLabel = New System.Windows.Forms.Label()
        Me.Fecha_Alta = New CapaUtil.TellaNoEditorFecha()
        Me.PaisLabel = New System.Windows.Forms.Label()
        Me.Pais = New CapaUtil.TellaNoEditorTexto()
        Me.NoEnviar_Documentacion_Email = New CapaUtil.TellaNoEditorCheck()
        Me.Persona_QueEfectua_BloqueoVentasLabel = New System.Windows.Forms.Label()
        Me.Persona_QueEfectua_BloqueoVentas = New CapaUtil.TellaNoEditorTexto()
        Me.Porcen_Retencion_ComercialLabel = New System.Windows.Forms.Label()
        Me.Porcen_Retencion_Comercial = New CapaUtil.TellaNoEditorNumerico()
        Me.UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion = New CapaUtil.TellaNoEditorCheck()
        Me.UnaFra_Por_Delegacion = New CapaUtil.TellaNoEditorCheck()
        Me.Tpv_QueTarifaAplicarLabel = New System.Windows.Forms.Label()
        Me.Tpv_QueTarifaAplicar = New CapaUtil.TellaNoEditorOption()
        Me.RiesgoEnEmpresaDeCredito = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Albaranes_No_Valorados = New CapaUtil.TellaNoEditorCheck()
        Me.Aplicar_Ofertas_En_TPV = New CapaUtil.TellaNoEditorCheck()
        Me.Tipo_Precio = New CapaUtil.TellaNoEditorNumerico()
        Me.Cliente_Habitual = New CapaUtil.TellaNoEditorCheck()
        Me.Opcion_Documentos_Tpv = New CapaUtil.TellaNoEditorOption()
        Me.Serie_Venta_TpvLabel = New System.Windows.Forms.Label()
        Me.Serie_Venta_Tpv = New CapaUtil.TellaNoEditorTexto()
        Me.Enviar_Email_Publicidad = New CapaUtil.TellaNoEditorCheck()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PublicidadGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BancoSectionLabel = New System.Windows.Forms.Label()
        Me.EMail_BancoLabel = New System.Windows.Forms.Label()
        Me.EMail_Banco = New CapaUtil.TellaNoEditorTexto()
        Me.Telefono_BancoLabel = New System.Windows.Forms.Label()
        Me.Telefono_Banco = New CapaUtil.TellaNoEditorTexto()
        Me.Poblacion_BancoLabel = New System.Windows.Forms.Label()
        Me.Poblacion_Banco = New CapaUtil.TellaNoEditorTexto()
        Me.Direccion_BancoLabel = New System.Windows.Forms.Label()
        Me.Direccion_Banco = New CapaUtil.TellaNoEditorTexto()
        Me.Nombre_BancoLabel = New System.Windows.Forms.Label()
        Me.Nombre_Banco = New CapaUtil.TellaNoEditorTexto()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Inicio_Cta_IBAN = New CapaUtil.TellaNoEditorTexto()
        Me.Cuenta_CorrienteLabel = New System.Windows.Forms.Label()
        Me.Cuenta_Corriente = New CapaUtil.TellaNoEditorTexto()
        Me.IbanLabel = New System.Windows.Forms.Label()
        Me.SEPA_Cta_Corriente_Anterior = New CapaUtil.TellaNoEditorTexto()
        Me.SEPA_IBAM_Anterior = New CapaUtil.TellaNoEditorTexto()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SEPA_BIC = New CapaUtil.TellaNoEditorTexto()
        Me.SEPA_Estado_Recibos = New CapaUtil.TellaNoEditorOption()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SEPA_Codigo_Mandato = New CapaUtil.TellaNoEditorTexto()
        Me.SEPA_Notificar_cambio_Banco = New CapaUtil.TellaNoEditorCheck()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.SEPA_Fecha_Mandato = New CapaUtil.TellaNoEditorFecha()
        Me.SEPA_Comunicar_Ref_Mandato = New CapaUtil.TellaNoEditorCheck()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.SEPA_Codigo_Pais = New CapaUtil.TellaNoEditorTexto()
        Me.SEPA_Notificar_Cambio_Cuenta = New CapaUtil.TellaNoEditorCheck()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.AvisosEnAlbaranes = New CapaUtil.TellaNoEditorTexto()
        Me.ObservacionesLabel = New System.Windows.Forms.Label()
        Me.Observaciones = New CapaUtil.TellaNoEditorTexto()
        Me.PhoneLabel = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Serie_Venta_Tpv3 = New CapaUtil.TellaNoEditorTexto()
        Me.Serie_Venta_Tpv2 = New CapaUtil.TellaNoEditorTexto()
        Me.TaxNoteLabel = New System.Windows.Forms.Label()
        Me.Num_Perfil_DepArt = New CapaUtil.TellaNoEditorNumerico()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Fecha_CaducidadTarjeta = New CapaUtil.TellaNoEditorFecha()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Motivo_Cliente_Inactivo = New CapaUtil.TellaNoEditorTexto()
        Me.Cliente_Inactivo = New CapaUtil.TellaNoEditorCheck()
        Me.Numero_Identificacion_Local_TarjetasPrepago = New CapaUtil.TellaNoEditorTexto()
        Me.TipoDocumento_Cliente = New CapaUtil.TellaNoEditorCombo()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CodigoAlternativoCliente = New CapaUtil.TellaNoEditorTexto()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.CodigoPaisResidencia_Cliente = New CapaUtil.TellaNoEditorCombo()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Fecha_Nacimiento = New CapaUtil.TellaNoEditorFecha()
        Me.Tipo_Cliente = New CapaUtil.TellaNoEditorNumerico()
        Me.Codigo_Agencia_Transporte = New CapaUtil.TellaNoEditorNumerico()
        Me.Tarifa_Cliente = New CapaUtil.TellaNoEditorNumerico()
        Me.Codigo_Iva = New CapaUtil.TellaNoEditorNumerico()
        Me.Zona = New CapaUtil.TellaNoEditorNumerico()
        Me.Forma_Pago = New CapaUtil.TellaNoEditorNumerico()
        Me.Tipo_Remesa = New CapaUtil.TellaNoEditorNumerico()
        Me.Codigo_PostalLabel = New System.Windows.Forms.Label()
        Me.Codigo_Postal = New CapaUtil.TellaNoEditorTexto()
        Me.Codigo_Postal_Envio = New CapaUtil.TellaNoEditorTexto()
        Me.Codigo_Postal_Trazabilidad = New CapaUtil.TellaNoEditorTexto()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Nombre_Fiscal_Largo = New CapaUtil.TellaNoEditorTexto()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TaxIdLabel = New System.Windows.Forms.Label()
        Me.ContactLabel = New System.Windows.Forms.Label()
        Me.BankAccountLabel = New System.Windows.Forms.Label()
        Me.BankLabel = New System.Windows.Forms.Label()
        Me.MunicipalityLabel = New System.Windows.Forms.Label()
        Me.AddressLabel2 = New System.Windows.Forms.Label()
        Me.ZipCodeLabel = New System.Windows.Forms.Label()
        Me.TaxCodeLabel = New System.Windows.Forms.Label()
        Me.DaysExpiry4Label = New System.Windows.Forms.Label()
        Me.DaysExpiry2Label = New System.Windows.Forms.Label()
        Me.DateExpiry4Label = New System.Windows.Forms.Label()
        Me.DateExpiry2Label = New System.Windows.Forms.Label()
        Me.EndDate4Label = New System.Windows.Forms.Label()
        Me.CreditLabel = New System.Windows.Forms.Label()
        Me.Total_Credito_PendienteLabel = New System.Windows.Forms.Label()
        Me.Importe_Pendiente_FacturasLabel = New System.Windows.Forms.Label()
        Me.Importe_Pendiente_AlbaranesLabel = New System.Windows.Forms.Label()
        Me.Importe_Pendiente_PedidosLabel = New System.Windows.Forms.Label()
        Me.BlockDateLabel = New System.Windows.Forms.Label()
        Me.MinimumLabel = New System.Windows.Forms.Label()
        Me.CommercialLabel = New System.Windows.Forms.Label()
        Me.PaymentNoteLabel = New System.Windows.Forms.Label()
        Me.ClaimLabel = New System.Windows.Forms.Label()
        Me.ShipDaysLabel = New System.Windows.Forms.Label()
        Me.TpvLabel = New System.Windows.Forms.Label()
        Me.PostalCodeTrackLabel = New System.Windows.Forms.Label()
        Me.ResponsibleLabel2 = New System.Windows.Forms.Label()
        Me.CreditNoteLabel = New System.Windows.Forms.Label()
        Me.PersonLabel = New System.Windows.Forms.Label()
        Me.BlockTypeLabel = New System.Windows.Forms.Label()
        Me.RetentionLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BillingLabel = New System.Windows.Forms.Label()
        Me.GridPersonasContacto = New CapaUtil.TellaNoGrid()
        Me.GridClientes_Delegaciones = New CapaUtil.TellaNoGrid()
        Me.GridClientes_PreciosPactadosArticulos = New CapaUtil.TellaNoGrid()
        Me.PanelPpal.SuspendLayout()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.UltraTabPageControl4.SuspendLayout()
        Me.VacationTabPage.SuspendLayout()
        Me.CreditoTabPage.SuspendLayout()
        Me.TrazabilidadTabPage.SuspendLayout()
        Me.PublicidadTabPage.SuspendLayout()
        Me.UltraTabPageControl6.SuspendLayout()
        Me.UltraTabPageControl7.SuspendLayout()
        CType(Me.GridPersonasContacto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridClientes_Delegaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridClientes_PreciosPactadosArticulos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BloqueoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShippingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiscountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsClientes
        '
        Me.DsClientes.DataSetName = "DsClientes"
        Me.DsClientes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClientBindingSource
        '
        Me.ClientBindingSource.DataMember = "Clientes"
        Me.ClientBindingSource.DataSource = Me.DsClientes
        '
        'BloqueoBindingSource
        '
        Me.BloqueoBindingSource.DataMember = "FK_Clientes_PreciosPactadosArticulos_Clientes"
        Me.BloqueoBindingSource.DataSource = Me.ClientBindingSource
        '
        'ShippingBindingSource
        '
        Me.ShippingBindingSource.DataMember = "FK_Clientes_Delegaciones_Clientes"
        Me.ShippingBindingSource.DataSource = Me.ClientBindingSource
        '
        'DiscountBindingSource
        '
        Me.DiscountBindingSource.DataMember = "FK_Clientes_PersonasContacto_Clientes"
        Me.DiscountBindingSource.DataSource = Me.ClientBindingSource
        '
        'MainToolStrip
        '
        Me.MainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddButton, Me.EditButton, Me.DeleteButton, Me.PrintButton})
        Me.MainToolStrip.Name = "MainToolStrip"
        '
        'AddButton
        '
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Text = "AddButton"
        '
        'EditButton
        '
        Me.EditButton.Name = "EditButton"
        Me.EditButton.Text = "EditButton"
        '
        'DeleteButton
        '
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Text = "DeleteButton"
        '
        'PrintButton
        '
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Text = "PrintButton"
        '
        'GeneralTabPage
        '
        Me.GeneralTabPage.Controls.Add(Me.Nombre_FiscalLabel)
        Me.GeneralTabPage.Controls.Add(Me.Nombre_Fiscal)
        Me.GeneralTabPage.Controls.Add(Me.CodigoLabel)
        Me.GeneralTabPage.Controls.Add(Me.Codigo)
        Me.GeneralTabPage.Controls.Add(Me.Direccion2)
        Me.GeneralTabPage.Controls.Add(Me.DireccionLabel)
        Me.GeneralTabPage.Controls.Add(Me.Direccion)
        Me.GeneralTabPage.Controls.Add(Me.Nombre_ComercialLabel)
        Me.GeneralTabPage.Controls.Add(Me.Nombre_Comercial)
        Me.GeneralTabPage.Controls.Add(Me.WebLabel)
        Me.GeneralTabPage.Controls.Add(Me.Web)
        Me.GeneralTabPage.Controls.Add(Me.E_MailLabel)
        Me.GeneralTabPage.Controls.Add(Me.E_Mail)
        Me.GeneralTabPage.Controls.Add(Me.FaxLabel)
        Me.GeneralTabPage.Controls.Add(Me.Fax)
        Me.GeneralTabPage.Controls.Add(Me.Telefono2Label)
        Me.GeneralTabPage.Controls.Add(Me.Telefono2)
        Me.GeneralTabPage.Controls.Add(Me.Tel_MovilLabel)
        Me.GeneralTabPage.Controls.Add(Me.Tel_Movil)
        Me.GeneralTabPage.Controls.Add(Me.Tel_FijoLabel)
        Me.GeneralTabPage.Controls.Add(Me.Tel_Fijo)
        Me.GeneralTabPage.Controls.Add(Me.NifLabel)
        Me.GeneralTabPage.Controls.Add(Me.Nif)
        Me.GeneralTabPage.Controls.Add(Me.ProvinciaLabel)
        Me.GeneralTabPage.Controls.Add(Me.Provincia)
        Me.GeneralTabPage.Controls.Add(Me.PoblacionLabel)
        Me.GeneralTabPage.Controls.Add(Me.Poblacion)
        Me.GeneralTabPage.Controls.Add(Me.Forma_EnvioLabel)
        Me.GeneralTabPage.Controls.Add(Me.Forma_Envio)
        Me.GeneralTabPage.Controls.Add(Me.EMail_EnvioLabel)
        Me.GeneralTabPage.Controls.Add(Me.EMail_Envio)
        Me.GeneralTabPage.Controls.Add(Me.Fax_Envio)
        Me.GeneralTabPage.Controls.Add(Me.Telefono2_Envio)
        Me.GeneralTabPage.Controls.Add(Me.Telefono1_Envio)
        Me.GeneralTabPage.Controls.Add(Me.Provincia_EnvioLabel)
        Me.GeneralTabPage.Controls.Add(Me.Provincia_Envio)
        Me.GeneralTabPage.Controls.Add(Me.Poblacion_Envio)
        Me.GeneralTabPage.Controls.Add(Me.Direccion2_Envio)
        Me.GeneralTabPage.Controls.Add(Me.Direccion1_EnvioLabel)
        Me.GeneralTabPage.Controls.Add(Me.Direccion1_Envio)
        Me.GeneralTabPage.Controls.Add(Me.DescuentoLabel)
        Me.GeneralTabPage.Controls.Add(Me.Descuento)
        Me.GeneralTabPage.Controls.Add(Me.Recargo_Equiv)
        Me.GeneralTabPage.Controls.Add(Me.Una_Fra_Por_Albaran)
        Me.GeneralTabPage.Controls.Add(Me.Num_Copias_FraLabel)
        Me.GeneralTabPage.Controls.Add(Me.Num_Copias_Fra)
        Me.GeneralTabPage.Controls.Add(Me.GroupBox5)
        Me.GeneralTabPage.Controls.Add(Me.Imp_Max_CreditoLabel)
        Me.GeneralTabPage.Controls.Add(Me.Imp_Max_Credito)
        Me.GeneralTabPage.Controls.Add(Me.GroupBox6)
        Me.GeneralTabPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralTabPage.Name = "GeneralTabPage"
        Me.GeneralTabPage.Size = New System.Drawing.Size(796, 444)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Inicio_Vacaciones4Label)
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Inicio_Vacaciones4)
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Inicio_Vacaciones3Label)
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Inicio_Vacaciones3)
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Inicio_Vacaciones2Label)
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Inicio_Vacaciones2)
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Inicio_Vacaciones1Label)
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Inicio_Vacaciones1)
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Final_Vacaciones3Label)
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Final_Vacaciones3)
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Final_Vacaciones2Label)
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Final_Vacaciones2)
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Final_Vacaciones1Label)
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Final_Vacaciones1)
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Final_Vacaciones4)
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Vto_Vacaciones2)
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Vto_Vacaciones1Label)
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Vto_Vacaciones1)
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Vto_Vacaciones4)
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Vto_Vacaciones3Label)
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Vto_Vacaciones3)
        Me.UltraTabPageControl2.Controls.Add(Me.Dias_Vto_Vacaciones4)
        Me.UltraTabPageControl2.Controls.Add(Me.Dias_Vto_Vacaciones2)
        Me.UltraTabPageControl2.Controls.Add(Me.Dias_Vto_Vacaciones3Label)
        Me.UltraTabPageControl2.Controls.Add(Me.Dias_Vto_Vacaciones3)
        Me.UltraTabPageControl2.Controls.Add(Me.Dias_Vto_Vacaciones1Label)
        Me.UltraTabPageControl2.Controls.Add(Me.Dias_Vto_Vacaciones1)
        Me.UltraTabPageControl2.Controls.Add(Me.En_Vacaciones_No_Facturas)
        Me.UltraTabPageControl2.Controls.Add(Me.En_Vacaciones_No_Albaranes)
        Me.UltraTabPageControl2.Controls.Add(Me.En_Vacaciones_No_Pedidos)
        Me.UltraTabPageControl2.Controls.Add(Me.Cuenta_PGC)
        Me.UltraTabPageControl2.Controls.Add(Me.Dia_Pago2Label)
        Me.UltraTabPageControl2.Controls.Add(Me.Dia_Pago2)
        Me.UltraTabPageControl2.Controls.Add(Me.Retencion)
        Me.UltraTabPageControl2.Controls.Add(Me.Dia_Pago1Label)
        Me.UltraTabPageControl2.Controls.Add(Me.Dia_Pago1)
        Me.UltraTabPageControl2.Controls.Add(Me.Porcen_Retencion)
        Me.UltraTabPageControl2.Controls.Add(Me.RepresentanteLabel)
        Me.UltraTabPageControl2.Controls.Add(Me.Representante)
        Me.UltraTabPageControl2.Controls.Add(Me.Porcen_ComisionLabel)
        Me.UltraTabPageControl2.Controls.Add(Me.Porcen_Comision)
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Final_BloqueoLabel)
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Final_Bloqueo)
        Me.UltraTabPageControl2.Controls.Add(Me.Fecha_Inicio_Bloqueo)
        Me.UltraTabPageControl2.Controls.Add(Me.Motivo_Bloqueo)
        Me.UltraTabPageControl2.Controls.Add(Me.Bloquear_Ventas)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(796, 444)
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.Minimo_A_FacturarLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Minimo_A_Facturar)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox8)
        Me.UltraTabPageControl3.Controls.Add(Me.Facturar_Desde_Tpv_Que_HacerLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Facturar_Desde_Tpv_Que_Hacer)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox10)
        Me.UltraTabPageControl3.Controls.Add(Me.EMail_TrazabilidadLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.EMail_Trazabilidad)
        Me.UltraTabPageControl3.Controls.Add(Me.Telefono2_TrazabilidadLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Telefono2_Trazabilidad)
        Me.UltraTabPageControl3.Controls.Add(Me.Telefono1_TrazabilidadLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Telefono1_Trazabilidad)
        Me.UltraTabPageControl3.Controls.Add(Me.Poblacion_TrazabilidadLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Poblacion_Trazabilidad)
        Me.UltraTabPageControl3.Controls.Add(Me.Direccion_TrazabilidadLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Direccion_Trazabilidad)
        Me.UltraTabPageControl3.Controls.Add(Me.Responsable_TrazabilidadLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Responsable_Trazabilidad)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox11)
        Me.UltraTabPageControl3.Controls.Add(Me.Bloquear_Si_Credito_Superado)
        Me.UltraTabPageControl3.Controls.Add(Me.FechaAltaLabelFormat)
        Me.UltraTabPageControl3.Controls.Add(Me.FechaAltaLabelFormat2)
        Me.UltraTabPageControl3.Controls.Add(Me.Fecha_AltaLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Fecha_Alta)
        Me.UltraTabPageControl3.Controls.Add(Me.PaisLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Pais)
        Me.UltraTabPageControl3.Controls.Add(Me.NoEnviar_Documentacion_Email)
        Me.UltraTabPageControl3.Controls.Add(Me.Persona_QueEfectua_BloqueoVentasLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Persona_QueEfectua_BloqueoVentas)
        Me.UltraTabPageControl3.Controls.Add(Me.Porcen_Retencion_ComercialLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Porcen_Retencion_Comercial)
        Me.UltraTabPageControl3.Controls.Add(Me.UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion)
        Me.UltraTabPageControl3.Controls.Add(Me.UnaFra_Por_Delegacion)
        Me.UltraTabPageControl3.Controls.Add(Me.Tpv_QueTarifaAplicarLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Tpv_QueTarifaAplicar)
        Me.UltraTabPageControl3.Controls.Add(Me.RiesgoEnEmpresaDeCredito)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox13)
        Me.UltraTabPageControl3.Controls.Add(Me.Albaranes_No_Valorados)
        Me.UltraTabPageControl3.Controls.Add(Me.Aplicar_Ofertas_En_TPV)
        Me.UltraTabPageControl3.Controls.Add(Me.Tipo_Precio)
        Me.UltraTabPageControl3.Controls.Add(Me.Cliente_Habitual)
        Me.UltraTabPageControl3.Controls.Add(Me.Opcion_Documentos_Tpv)
        Me.UltraTabPageControl3.Controls.Add(Me.Serie_Venta_TpvLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Serie_Venta_Tpv)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(796, 444)
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.Enviar_Email_Publicidad)
        Me.UltraTabPageControl4.Controls.Add(Me.Label3)
        Me.UltraTabPageControl4.Controls.Add(Me.PublicidadGroupBox)
        Me.UltraTabPageControl4.Controls.Add(Me.Label8)
        Me.UltraTabPageControl4.Controls.Add(Me.BancoSectionLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.EMail_BancoLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.EMail_Banco)
        Me.UltraTabPageControl4.Controls.Add(Me.Telefono_BancoLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.Telefono_Banco)
        Me.UltraTabPageControl4.Controls.Add(Me.Poblacion_BancoLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.Poblacion_Banco)
        Me.UltraTabPageControl4.Controls.Add(Me.Direccion_BancoLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.Direccion_Banco)
        Me.UltraTabPageControl4.Controls.Add(Me.Nombre_BancoLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.Nombre_Banco)
        Me.UltraTabPageControl4.Controls.Add(Me.Label4)
        Me.UltraTabPageControl4.Controls.Add(Me.Inicio_Cta_IBAN)
        Me.UltraTabPageControl4.Controls.Add(Me.Cuenta_CorrienteLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.Cuenta_Corriente)
        Me.UltraTabPageControl4.Controls.Add(Me.IbanLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.SEPA_Cta_Corriente_Anterior)
        Me.UltraTabPageControl4.Controls.Add(Me.SEPA_IBAM_Anterior)
        Me.UltraTabPageControl4.Controls.Add(Me.Label11)
        Me.UltraTabPageControl4.Controls.Add(Me.SEPA_BIC)
        Me.UltraTabPageControl4.Controls.Add(Me.SEPA_Estado_Recibos)
        Me.UltraTabPageControl4.Controls.Add(Me.Label12)
        Me.UltraTabPageControl4.Controls.Add(Me.SEPA_Codigo_Mandato)
        Me.UltraTabPageControl4.Controls.Add(Me.SEPA_Notificar_cambio_Banco)
        Me.UltraTabPageControl4.Controls.Add(Me.Label13)
        Me.UltraTabPageControl4.Controls.Add(Me.SEPA_Fecha_Mandato)
        Me.UltraTabPageControl4.Controls.Add(Me.SEPA_Comunicar_Ref_Mandato)
        Me.UltraTabPageControl4.Controls.Add(Me.Label14)
        Me.UltraTabPageControl4.Controls.Add(Me.SEPA_Codigo_Pais)
        Me.UltraTabPageControl4.Controls.Add(Me.SEPA_Notificar_Cambio_Cuenta)
        Me.UltraTabPageControl4.Controls.Add(Me.DescriptionLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.NoteLabel)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(796, 444)
        '
        'VacationTabPage
        '
        Me.VacationTabPage.Controls.Add(Me.AvisosEnAlbaranes)
        Me.VacationTabPage.Controls.Add(Me.ObservacionesLabel)
        Me.VacationTabPage.Controls.Add(Me.Observaciones)
        Me.VacationTabPage.Controls.Add(Me.PhoneLabel)
        Me.VacationTabPage.Controls.Add(Me.Label16)
        Me.VacationTabPage.Controls.Add(Me.Serie_Venta_Tpv3)
        Me.VacationTabPage.Controls.Add(Me.Serie_Venta_Tpv2)
        Me.VacationTabPage.Controls.Add(Me.TaxNoteLabel)
        Me.VacationTabPage.Controls.Add(Me.Num_Perfil_DepArt)
        Me.VacationTabPage.Controls.Add(Me.Label18)
        Me.VacationTabPage.Controls.Add(Me.Fecha_CaducidadTarjeta)
        Me.VacationTabPage.Controls.Add(Me.Label19)
        Me.VacationTabPage.Controls.Add(Me.Motivo_Cliente_Inactivo)
        Me.VacationTabPage.Controls.Add(Me.Cliente_Inactivo)
        Me.VacationTabPage.Controls.Add(Me.Numero_Identificacion_Local_TarjetasPrepago)
        Me.VacationTabPage.Controls.Add(Me.TipoDocumento_Cliente)
        Me.VacationTabPage.Controls.Add(Me.Label21)
        Me.VacationTabPage.Controls.Add(Me.CodigoAlternativoCliente)
        Me.VacationTabPage.Controls.Add(Me.Label22)
        Me.VacationTabPage.Controls.Add(Me.CodigoPaisResidencia_Cliente)
        Me.VacationTabPage.Controls.Add(Me.Label23)
        Me.VacationTabPage.Controls.Add(Me.Fecha_Nacimiento)
        Me.VacationTabPage.Controls.Add(Me.Tipo_Cliente)
        Me.VacationTabPage.Controls.Add(Me.Codigo_Agencia_Transporte)
        Me.VacationTabPage.Controls.Add(Me.Tarifa_Cliente)
        Me.VacationTabPage.Controls.Add(Me.Codigo_Iva)
        Me.VacationTabPage.Controls.Add(Me.Zona)
        Me.VacationTabPage.Controls.Add(Me.Forma_Pago)
        Me.VacationTabPage.Controls.Add(Me.Tipo_Remesa)
        Me.VacationTabPage.Controls.Add(Me.Codigo_PostalLabel)
        Me.VacationTabPage.Controls.Add(Me.Codigo_Postal)
        Me.VacationTabPage.Controls.Add(Me.Codigo_Postal_Envio)
        Me.VacationTabPage.Location = New System.Drawing.Point(1, 23)
        Me.VacationTabPage.Name = "VacationTabPage"
        Me.VacationTabPage.Size = New System.Drawing.Size(796, 444)
        '
        'CreditoTabPage
        '
        Me.CreditoTabPage.Controls.Add(Me.Codigo_Postal_Trazabilidad)
        Me.CreditoTabPage.Controls.Add(Me.Label24)
        Me.CreditoTabPage.Controls.Add(Me.Nombre_Fiscal_Largo)
        Me.CreditoTabPage.Controls.Add(Me.Label1)
        Me.CreditoTabPage.Controls.Add(Me.Label2)
        Me.CreditoTabPage.Controls.Add(Me.TaxIdLabel)
        Me.CreditoTabPage.Controls.Add(Me.ContactLabel)
        Me.CreditoTabPage.Controls.Add(Me.BankAccountLabel)
        Me.CreditoTabPage.Controls.Add(Me.BankLabel)
        Me.CreditoTabPage.Controls.Add(Me.MunicipalityLabel)
        Me.CreditoTabPage.Controls.Add(Me.AddressLabel2)
        Me.CreditoTabPage.Controls.Add(Me.ZipCodeLabel)
        Me.CreditoTabPage.Controls.Add(Me.TaxCodeLabel)
        Me.CreditoTabPage.Controls.Add(Me.DaysExpiry4Label)
        Me.CreditoTabPage.Controls.Add(Me.DaysExpiry2Label)
        Me.CreditoTabPage.Controls.Add(Me.DateExpiry4Label)
        Me.CreditoTabPage.Controls.Add(Me.DateExpiry2Label)
        Me.CreditoTabPage.Controls.Add(Me.EndDate4Label)
        Me.CreditoTabPage.Controls.Add(Me.CreditLabel)
        Me.CreditoTabPage.Controls.Add(Me.Total_Credito_PendienteLabel)
        Me.CreditoTabPage.Controls.Add(Me.Importe_Pendiente_FacturasLabel)
        Me.CreditoTabPage.Controls.Add(Me.Importe_Pendiente_AlbaranesLabel)
        Me.CreditoTabPage.Controls.Add(Me.Importe_Pendiente_PedidosLabel)
        Me.CreditoTabPage.Controls.Add(Me.BlockDateLabel)
        Me.CreditoTabPage.Controls.Add(Me.MinimumLabel)
        Me.CreditoTabPage.Controls.Add(Me.CommercialLabel)
        Me.CreditoTabPage.Controls.Add(Me.PaymentNoteLabel)
        Me.CreditoTabPage.Controls.Add(Me.ClaimLabel)
        Me.CreditoTabPage.Controls.Add(Me.ShipDaysLabel)
        Me.CreditoTabPage.Controls.Add(Me.TpvLabel)
        Me.CreditoTabPage.Location = New System.Drawing.Point(1, 23)
        Me.CreditoTabPage.Name = "CreditoTabPage"
        Me.CreditoTabPage.Size = New System.Drawing.Size(796, 444)
        '
        'TrazabilidadTabPage
        '
        Me.TrazabilidadTabPage.Controls.Add(Me.PostalCodeTrackLabel)
        Me.TrazabilidadTabPage.Controls.Add(Me.ResponsibleLabel2)
        Me.TrazabilidadTabPage.Controls.Add(Me.CreditNoteLabel)
        Me.TrazabilidadTabPage.Controls.Add(Me.PersonLabel)
        Me.TrazabilidadTabPage.Controls.Add(Me.BlockTypeLabel)
        Me.TrazabilidadTabPage.Controls.Add(Me.RetentionLabel)
        Me.TrazabilidadTabPage.Controls.Add(Me.Label5)
        Me.TrazabilidadTabPage.Controls.Add(Me.BillingLabel)
        Me.TrazabilidadTabPage.Location = New System.Drawing.Point(1, 23)
        Me.TrazabilidadTabPage.Name = "TrazabilidadTabPage"
        Me.TrazabilidadTabPage.Size = New System.Drawing.Size(796, 444)
        '
        'PublicidadTabPage
        '
        Me.PublicidadTabPage.Controls.Add(Me.GridPersonasContacto)
        Me.PublicidadTabPage.Location = New System.Drawing.Point(1, 23)
        Me.PublicidadTabPage.Name = "PublicidadTabPage"
        Me.PublicidadTabPage.Size = New System.Drawing.Size(796, 444)
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.GridClientes_Delegaciones)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(796, 444)
        '
        'UltraTabPageControl7
        '
        Me.UltraTabPageControl7.Controls.Add(Me.GridClientes_PreciosPactadosArticulos)
        Me.UltraTabPageControl7.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Size = New System.Drawing.Size(796, 444)
        '
        'MainTabs
        '
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.GeneralTabPage)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl3)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl4)
        Me.MainTabs.Controls.Add(Me.VacationTabPage)
        Me.MainTabs.Controls.Add(Me.CreditoTabPage)
        Me.MainTabs.Controls.Add(Me.TrazabilidadTabPage)
        Me.MainTabs.Controls.Add(Me.PublicidadTabPage)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl6)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl7)
        Me.MainTabs.Location = New System.Drawing.Point(12, 40)
        Me.MainTabs.Name = "MainTabs"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(800, 470)
        Me.MainTabs.TabIndex = 0
        UltraTab1.TabPage = Me.GeneralTabPage
        UltraTab1.Text = "GeneralTabPage"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "UltraTabPageControl2"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "UltraTabPageControl3"
        UltraTab4.TabPage = Me.UltraTabPageControl4
        UltraTab4.Text = "UltraTabPageControl4"
        UltraTab5.TabPage = Me.VacationTabPage
        UltraTab5.Text = "VacationTabPage"
        UltraTab6.TabPage = Me.CreditoTabPage
        UltraTab6.Text = "CreditoTabPage"
        UltraTab7.TabPage = Me.TrazabilidadTabPage
        UltraTab7.Text = "TrazabilidadTabPage"
        UltraTab8.TabPage = Me.PublicidadTabPage
        UltraTab8.Text = "PublicidadTabPage"
        UltraTab9.TabPage = Me.UltraTabPageControl6
        UltraTab9.Text = "UltraTabPageControl6"
        UltraTab10.TabPage = Me.UltraTabPageControl7
        UltraTab10.Text = "UltraTabPageControl7"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6, UltraTab7, UltraTab8, UltraTab9, UltraTab10})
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
        Me.Nombre_Fiscal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Nombre_Fiscal", True))
        Me.Nombre_Fiscal.Location = New System.Drawing.Point(162, 12)
        Me.Nombre_Fiscal.Name = "Nombre_Fiscal"
        Me.Nombre_Fiscal.Size = New System.Drawing.Size(220, 22)
        Me.Nombre_Fiscal.TabIndex = 1
        '
        'CodigoLabel
        '
        Me.CodigoLabel.Location = New System.Drawing.Point(12, 42)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(140, 18)
        Me.CodigoLabel.TabIndex = 2
        Me.CodigoLabel.Text = "Codigo"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(162, 39)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(100, 22)
        Me.Codigo.TabIndex = 3
        '
        'Direccion2
        '
        Me.Direccion2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Direccion2", True))
        Me.Direccion2.Location = New System.Drawing.Point(162, 66)
        Me.Direccion2.Name = "Direccion2"
        Me.Direccion2.Size = New System.Drawing.Size(220, 22)
        Me.Direccion2.TabIndex = 4
        '
        'DireccionLabel
        '
        Me.DireccionLabel.Location = New System.Drawing.Point(12, 96)
        Me.DireccionLabel.Name = "DireccionLabel"
        Me.DireccionLabel.Size = New System.Drawing.Size(140, 18)
        Me.DireccionLabel.TabIndex = 5
        Me.DireccionLabel.Text = "Direccion"
        '
        'Direccion
        '
        Me.Direccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Direccion", True))
        Me.Direccion.Location = New System.Drawing.Point(162, 93)
        Me.Direccion.Name = "Direccion"
        Me.Direccion.Size = New System.Drawing.Size(220, 22)
        Me.Direccion.TabIndex = 6
        '
        'Nombre_ComercialLabel
        '
        Me.Nombre_ComercialLabel.Location = New System.Drawing.Point(12, 123)
        Me.Nombre_ComercialLabel.Name = "Nombre_ComercialLabel"
        Me.Nombre_ComercialLabel.Size = New System.Drawing.Size(140, 18)
        Me.Nombre_ComercialLabel.TabIndex = 7
        Me.Nombre_ComercialLabel.Text = "Nombre Comercial"
        '
        'Nombre_Comercial
        '
        Me.Nombre_Comercial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Nombre_Comercial", True))
        Me.Nombre_Comercial.Location = New System.Drawing.Point(162, 120)
        Me.Nombre_Comercial.Name = "Nombre_Comercial"
        Me.Nombre_Comercial.Size = New System.Drawing.Size(220, 22)
        Me.Nombre_Comercial.TabIndex = 8
        '
        'WebLabel
        '
        Me.WebLabel.Location = New System.Drawing.Point(12, 150)
        Me.WebLabel.Name = "WebLabel"
        Me.WebLabel.Size = New System.Drawing.Size(140, 18)
        Me.WebLabel.TabIndex = 9
        Me.WebLabel.Text = "Web"
        '
        'Web
        '
        Me.Web.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Web", True))
        Me.Web.Location = New System.Drawing.Point(162, 147)
        Me.Web.Name = "Web"
        Me.Web.Size = New System.Drawing.Size(220, 22)
        Me.Web.TabIndex = 10
        '
        'E_MailLabel
        '
        Me.E_MailLabel.Location = New System.Drawing.Point(12, 177)
        Me.E_MailLabel.Name = "E_MailLabel"
        Me.E_MailLabel.Size = New System.Drawing.Size(140, 18)
        Me.E_MailLabel.TabIndex = 11
        Me.E_MailLabel.Text = "E Mail"
        '
        'E_Mail
        '
        Me.E_Mail.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "E_Mail", True))
        Me.E_Mail.Location = New System.Drawing.Point(162, 174)
        Me.E_Mail.Name = "E_Mail"
        Me.E_Mail.Size = New System.Drawing.Size(220, 22)
        Me.E_Mail.TabIndex = 12
        '
        'FaxLabel
        '
        Me.FaxLabel.Location = New System.Drawing.Point(12, 204)
        Me.FaxLabel.Name = "FaxLabel"
        Me.FaxLabel.Size = New System.Drawing.Size(140, 18)
        Me.FaxLabel.TabIndex = 13
        Me.FaxLabel.Text = "Fax"
        '
        'Fax
        '
        Me.Fax.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fax", True))
        Me.Fax.Location = New System.Drawing.Point(162, 201)
        Me.Fax.Name = "Fax"
        Me.Fax.Size = New System.Drawing.Size(220, 22)
        Me.Fax.TabIndex = 14
        '
        'Telefono2Label
        '
        Me.Telefono2Label.Location = New System.Drawing.Point(12, 231)
        Me.Telefono2Label.Name = "Telefono2Label"
        Me.Telefono2Label.Size = New System.Drawing.Size(140, 18)
        Me.Telefono2Label.TabIndex = 15
        Me.Telefono2Label.Text = "Telefono2"
        '
        'Telefono2
        '
        Me.Telefono2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Telefono2", True))
        Me.Telefono2.Location = New System.Drawing.Point(162, 228)
        Me.Telefono2.Name = "Telefono2"
        Me.Telefono2.Size = New System.Drawing.Size(220, 22)
        Me.Telefono2.TabIndex = 16
        '
        'Tel_MovilLabel
        '
        Me.Tel_MovilLabel.Location = New System.Drawing.Point(12, 258)
        Me.Tel_MovilLabel.Name = "Tel_MovilLabel"
        Me.Tel_MovilLabel.Size = New System.Drawing.Size(140, 18)
        Me.Tel_MovilLabel.TabIndex = 17
        Me.Tel_MovilLabel.Text = "Tel Movil"
        '
        'Tel_Movil
        '
        Me.Tel_Movil.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Tel_Movil", True))
        Me.Tel_Movil.Location = New System.Drawing.Point(162, 255)
        Me.Tel_Movil.Name = "Tel_Movil"
        Me.Tel_Movil.Size = New System.Drawing.Size(220, 22)
        Me.Tel_Movil.TabIndex = 18
        '
        'Tel_FijoLabel
        '
        Me.Tel_FijoLabel.Location = New System.Drawing.Point(12, 285)
        Me.Tel_FijoLabel.Name = "Tel_FijoLabel"
        Me.Tel_FijoLabel.Size = New System.Drawing.Size(140, 18)
        Me.Tel_FijoLabel.TabIndex = 19
        Me.Tel_FijoLabel.Text = "Tel Fijo"
        '
        'Tel_Fijo
        '
        Me.Tel_Fijo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Tel_Fijo", True))
        Me.Tel_Fijo.Location = New System.Drawing.Point(162, 282)
        Me.Tel_Fijo.Name = "Tel_Fijo"
        Me.Tel_Fijo.Size = New System.Drawing.Size(220, 22)
        Me.Tel_Fijo.TabIndex = 20
        '
        'NifLabel
        '
        Me.NifLabel.Location = New System.Drawing.Point(12, 312)
        Me.NifLabel.Name = "NifLabel"
        Me.NifLabel.Size = New System.Drawing.Size(140, 18)
        Me.NifLabel.TabIndex = 21
        Me.NifLabel.Text = "Nif"
        '
        'Nif
        '
        Me.Nif.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Nif", True))
        Me.Nif.Location = New System.Drawing.Point(162, 309)
        Me.Nif.Name = "Nif"
        Me.Nif.Size = New System.Drawing.Size(220, 22)
        Me.Nif.TabIndex = 22
        '
        'ProvinciaLabel
        '
        Me.ProvinciaLabel.Location = New System.Drawing.Point(12, 339)
        Me.ProvinciaLabel.Name = "ProvinciaLabel"
        Me.ProvinciaLabel.Size = New System.Drawing.Size(140, 18)
        Me.ProvinciaLabel.TabIndex = 23
        Me.ProvinciaLabel.Text = "Provincia"
        '
        'Provincia
        '
        Me.Provincia.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Provincia", True))
        Me.Provincia.Location = New System.Drawing.Point(162, 336)
        Me.Provincia.Name = "Provincia"
        Me.Provincia.Size = New System.Drawing.Size(220, 22)
        Me.Provincia.TabIndex = 24
        '
        'PoblacionLabel
        '
        Me.PoblacionLabel.Location = New System.Drawing.Point(12, 366)
        Me.PoblacionLabel.Name = "PoblacionLabel"
        Me.PoblacionLabel.Size = New System.Drawing.Size(140, 18)
        Me.PoblacionLabel.TabIndex = 25
        Me.PoblacionLabel.Text = "Poblacion"
        '
        'Poblacion
        '
        Me.Poblacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Poblacion", True))
        Me.Poblacion.Location = New System.Drawing.Point(162, 363)
        Me.Poblacion.Name = "Poblacion"
        Me.Poblacion.Size = New System.Drawing.Size(220, 22)
        Me.Poblacion.TabIndex = 26
        '
        'Forma_EnvioLabel
        '
        Me.Forma_EnvioLabel.Location = New System.Drawing.Point(12, 393)
        Me.Forma_EnvioLabel.Name = "Forma_EnvioLabel"
        Me.Forma_EnvioLabel.Size = New System.Drawing.Size(140, 18)
        Me.Forma_EnvioLabel.TabIndex = 27
        Me.Forma_EnvioLabel.Text = "Forma Envio"
        '
        'Forma_Envio
        '
        Me.Forma_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Forma_Envio", True))
        Me.Forma_Envio.Location = New System.Drawing.Point(162, 390)
        Me.Forma_Envio.Name = "Forma_Envio"
        Me.Forma_Envio.Size = New System.Drawing.Size(220, 22)
        Me.Forma_Envio.TabIndex = 28
        '
        'EMail_EnvioLabel
        '
        Me.EMail_EnvioLabel.Location = New System.Drawing.Point(402, 15)
        Me.EMail_EnvioLabel.Name = "EMail_EnvioLabel"
        Me.EMail_EnvioLabel.Size = New System.Drawing.Size(140, 18)
        Me.EMail_EnvioLabel.TabIndex = 29
        Me.EMail_EnvioLabel.Text = "EMail Envio"
        '
        'EMail_Envio
        '
        Me.EMail_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "EMail_Envio", True))
        Me.EMail_Envio.Location = New System.Drawing.Point(552, 12)
        Me.EMail_Envio.Name = "EMail_Envio"
        Me.EMail_Envio.Size = New System.Drawing.Size(220, 22)
        Me.EMail_Envio.TabIndex = 30
        '
        'Fax_Envio
        '
        Me.Fax_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fax_Envio", True))
        Me.Fax_Envio.Location = New System.Drawing.Point(552, 39)
        Me.Fax_Envio.Name = "Fax_Envio"
        Me.Fax_Envio.Size = New System.Drawing.Size(220, 22)
        Me.Fax_Envio.TabIndex = 31
        '
        'Telefono2_Envio
        '
        Me.Telefono2_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Telefono2_Envio", True))
        Me.Telefono2_Envio.Location = New System.Drawing.Point(552, 66)
        Me.Telefono2_Envio.Name = "Telefono2_Envio"
        Me.Telefono2_Envio.Size = New System.Drawing.Size(220, 22)
        Me.Telefono2_Envio.TabIndex = 32
        '
        'Telefono1_Envio
        '
        Me.Telefono1_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Telefono1_Envio", True))
        Me.Telefono1_Envio.Location = New System.Drawing.Point(552, 93)
        Me.Telefono1_Envio.Name = "Telefono1_Envio"
        Me.Telefono1_Envio.Size = New System.Drawing.Size(220, 22)
        Me.Telefono1_Envio.TabIndex = 33
        '
        'Provincia_EnvioLabel
        '
        Me.Provincia_EnvioLabel.Location = New System.Drawing.Point(402, 123)
        Me.Provincia_EnvioLabel.Name = "Provincia_EnvioLabel"
        Me.Provincia_EnvioLabel.Size = New System.Drawing.Size(140, 18)
        Me.Provincia_EnvioLabel.TabIndex = 34
        Me.Provincia_EnvioLabel.Text = "Provincia Envio"
        '
        'Provincia_Envio
        '
        Me.Provincia_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Provincia_Envio", True))
        Me.Provincia_Envio.Location = New System.Drawing.Point(552, 120)
        Me.Provincia_Envio.Name = "Provincia_Envio"
        Me.Provincia_Envio.Size = New System.Drawing.Size(220, 22)
        Me.Provincia_Envio.TabIndex = 35
        '
        'Poblacion_Envio
        '
        Me.Poblacion_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Poblacion_Envio", True))
        Me.Poblacion_Envio.Location = New System.Drawing.Point(552, 147)
        Me.Poblacion_Envio.Name = "Poblacion_Envio"
        Me.Poblacion_Envio.Size = New System.Drawing.Size(220, 22)
        Me.Poblacion_Envio.TabIndex = 36
        '
        'Direccion2_Envio
        '
        Me.Direccion2_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Direccion2_Envio", True))
        Me.Direccion2_Envio.Location = New System.Drawing.Point(552, 174)
        Me.Direccion2_Envio.Name = "Direccion2_Envio"
        Me.Direccion2_Envio.Size = New System.Drawing.Size(220, 22)
        Me.Direccion2_Envio.TabIndex = 37
        '
        'Direccion1_EnvioLabel
        '
        Me.Direccion1_EnvioLabel.Location = New System.Drawing.Point(402, 204)
        Me.Direccion1_EnvioLabel.Name = "Direccion1_EnvioLabel"
        Me.Direccion1_EnvioLabel.Size = New System.Drawing.Size(140, 18)
        Me.Direccion1_EnvioLabel.TabIndex = 38
        Me.Direccion1_EnvioLabel.Text = "Direccion1 Envio"
        '
        'Direccion1_Envio
        '
        Me.Direccion1_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Direccion1_Envio", True))
        Me.Direccion1_Envio.Location = New System.Drawing.Point(552, 201)
        Me.Direccion1_Envio.Name = "Direccion1_Envio"
        Me.Direccion1_Envio.Size = New System.Drawing.Size(220, 22)
        Me.Direccion1_Envio.TabIndex = 39
        '
        'DescuentoLabel
        '
        Me.DescuentoLabel.Location = New System.Drawing.Point(402, 231)
        Me.DescuentoLabel.Name = "DescuentoLabel"
        Me.DescuentoLabel.Size = New System.Drawing.Size(140, 18)
        Me.DescuentoLabel.TabIndex = 40
        Me.DescuentoLabel.Text = "Descuento"
        '
        'Descuento
        '
        Me.Descuento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Descuento", True))
        Me.Descuento.Location = New System.Drawing.Point(552, 228)
        Me.Descuento.Name = "Descuento"
        Me.Descuento.Size = New System.Drawing.Size(100, 22)
        Me.Descuento.TabIndex = 41
        '
        'Recargo_Equiv
        '
        Me.Recargo_Equiv.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Recargo_Equiv", True))
        Me.Recargo_Equiv.Location = New System.Drawing.Point(552, 255)
        Me.Recargo_Equiv.Name = "Recargo_Equiv"
        Me.Recargo_Equiv.Size = New System.Drawing.Size(200, 22)
        Me.Recargo_Equiv.TabIndex = 42
        Me.Recargo_Equiv.Text = "Recargo Equiv"
        '
        'Una_Fra_Por_Albaran
        '
        Me.Una_Fra_Por_Albaran.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Una_Fra_Por_Albaran", True))
        Me.Una_Fra_Por_Albaran.Location = New System.Drawing.Point(552, 282)
        Me.Una_Fra_Por_Albaran.Name = "Una_Fra_Por_Albaran"
        Me.Una_Fra_Por_Albaran.Size = New System.Drawing.Size(200, 22)
        Me.Una_Fra_Por_Albaran.TabIndex = 43
        Me.Una_Fra_Por_Albaran.Text = "Una Fra Por Albaran"
        '
        'Num_Copias_FraLabel
        '
        Me.Num_Copias_FraLabel.Location = New System.Drawing.Point(402, 312)
        Me.Num_Copias_FraLabel.Name = "Num_Copias_FraLabel"
        Me.Num_Copias_FraLabel.Size = New System.Drawing.Size(140, 18)
        Me.Num_Copias_FraLabel.TabIndex = 44
        Me.Num_Copias_FraLabel.Text = "Num Copias Fra"
        '
        'Num_Copias_Fra
        '
        Me.Num_Copias_Fra.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Num_Copias_Fra", True))
        Me.Num_Copias_Fra.Location = New System.Drawing.Point(552, 309)
        Me.Num_Copias_Fra.Name = "Num_Copias_Fra"
        Me.Num_Copias_Fra.Size = New System.Drawing.Size(100, 22)
        Me.Num_Copias_Fra.TabIndex = 45
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(402, 336)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(200, 22)
        Me.GroupBox5.TabIndex = 46
        Me.GroupBox5.Text = "GroupBox5"
        '
        'Imp_Max_CreditoLabel
        '
        Me.Imp_Max_CreditoLabel.Location = New System.Drawing.Point(402, 366)
        Me.Imp_Max_CreditoLabel.Name = "Imp_Max_CreditoLabel"
        Me.Imp_Max_CreditoLabel.Size = New System.Drawing.Size(140, 18)
        Me.Imp_Max_CreditoLabel.TabIndex = 47
        Me.Imp_Max_CreditoLabel.Text = "Imp Max Credito"
        '
        'Imp_Max_Credito
        '
        Me.Imp_Max_Credito.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Imp_Max_Credito", True))
        Me.Imp_Max_Credito.Location = New System.Drawing.Point(552, 363)
        Me.Imp_Max_Credito.Name = "Imp_Max_Credito"
        Me.Imp_Max_Credito.Size = New System.Drawing.Size(100, 22)
        Me.Imp_Max_Credito.TabIndex = 48
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(402, 390)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(200, 22)
        Me.GroupBox6.TabIndex = 49
        Me.GroupBox6.Text = "GroupBox6"
        '
        'Fecha_Inicio_Vacaciones4Label
        '
        Me.Fecha_Inicio_Vacaciones4Label.Location = New System.Drawing.Point(12, 15)
        Me.Fecha_Inicio_Vacaciones4Label.Name = "Fecha_Inicio_Vacaciones4Label"
        Me.Fecha_Inicio_Vacaciones4Label.Size = New System.Drawing.Size(140, 18)
        Me.Fecha_Inicio_Vacaciones4Label.TabIndex = 50
        Me.Fecha_Inicio_Vacaciones4Label.Text = "Fecha Inicio Vacaciones4"
        '
        'Fecha_Inicio_Vacaciones4
        '
        Me.Fecha_Inicio_Vacaciones4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_Inicio_Vacaciones4", True))
        Me.Fecha_Inicio_Vacaciones4.Location = New System.Drawing.Point(162, 12)
        Me.Fecha_Inicio_Vacaciones4.Name = "Fecha_Inicio_Vacaciones4"
        Me.Fecha_Inicio_Vacaciones4.Size = New System.Drawing.Size(120, 22)
        Me.Fecha_Inicio_Vacaciones4.TabIndex = 51
        '
        'Fecha_Inicio_Vacaciones3Label
        '
        Me.Fecha_Inicio_Vacaciones3Label.Location = New System.Drawing.Point(12, 42)
        Me.Fecha_Inicio_Vacaciones3Label.Name = "Fecha_Inicio_Vacaciones3Label"
        Me.Fecha_Inicio_Vacaciones3Label.Size = New System.Drawing.Size(140, 18)
        Me.Fecha_Inicio_Vacaciones3Label.TabIndex = 52
        Me.Fecha_Inicio_Vacaciones3Label.Text = "Fecha Inicio Vacaciones3"
        '
        'Fecha_Inicio_Vacaciones3
        '
        Me.Fecha_Inicio_Vacaciones3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_Inicio_Vacaciones3", True))
        Me.Fecha_Inicio_Vacaciones3.Location = New System.Drawing.Point(162, 39)
        Me.Fecha_Inicio_Vacaciones3.Name = "Fecha_Inicio_Vacaciones3"
        Me.Fecha_Inicio_Vacaciones3.Size = New System.Drawing.Size(120, 22)
        Me.Fecha_Inicio_Vacaciones3.TabIndex = 53
        '
        'Fecha_Inicio_Vacaciones2Label
        '
        Me.Fecha_Inicio_Vacaciones2Label.Location = New System.Drawing.Point(12, 69)
        Me.Fecha_Inicio_Vacaciones2Label.Name = "Fecha_Inicio_Vacaciones2Label"
        Me.Fecha_Inicio_Vacaciones2Label.Size = New System.Drawing.Size(140, 18)
        Me.Fecha_Inicio_Vacaciones2Label.TabIndex = 54
        Me.Fecha_Inicio_Vacaciones2Label.Text = "Fecha Inicio Vacaciones2"
        '
        'Fecha_Inicio_Vacaciones2
        '
        Me.Fecha_Inicio_Vacaciones2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_Inicio_Vacaciones2", True))
        Me.Fecha_Inicio_Vacaciones2.Location = New System.Drawing.Point(162, 66)
        Me.Fecha_Inicio_Vacaciones2.Name = "Fecha_Inicio_Vacaciones2"
        Me.Fecha_Inicio_Vacaciones2.Size = New System.Drawing.Size(120, 22)
        Me.Fecha_Inicio_Vacaciones2.TabIndex = 55
        '
        'Fecha_Inicio_Vacaciones1Label
        '
        Me.Fecha_Inicio_Vacaciones1Label.Location = New System.Drawing.Point(12, 96)
        Me.Fecha_Inicio_Vacaciones1Label.Name = "Fecha_Inicio_Vacaciones1Label"
        Me.Fecha_Inicio_Vacaciones1Label.Size = New System.Drawing.Size(140, 18)
        Me.Fecha_Inicio_Vacaciones1Label.TabIndex = 56
        Me.Fecha_Inicio_Vacaciones1Label.Text = "Fecha Inicio Vacaciones1"
        '
        'Fecha_Inicio_Vacaciones1
        '
        Me.Fecha_Inicio_Vacaciones1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_Inicio_Vacaciones1", True))
        Me.Fecha_Inicio_Vacaciones1.Location = New System.Drawing.Point(162, 93)
        Me.Fecha_Inicio_Vacaciones1.Name = "Fecha_Inicio_Vacaciones1"
        Me.Fecha_Inicio_Vacaciones1.Size = New System.Drawing.Size(120, 22)
        Me.Fecha_Inicio_Vacaciones1.TabIndex = 57
        '
        'Fecha_Final_Vacaciones3Label
        '
        Me.Fecha_Final_Vacaciones3Label.Location = New System.Drawing.Point(12, 123)
        Me.Fecha_Final_Vacaciones3Label.Name = "Fecha_Final_Vacaciones3Label"
        Me.Fecha_Final_Vacaciones3Label.Size = New System.Drawing.Size(140, 18)
        Me.Fecha_Final_Vacaciones3Label.TabIndex = 58
        Me.Fecha_Final_Vacaciones3Label.Text = "Fecha Final Vacaciones3"
        '
        'Fecha_Final_Vacaciones3
        '
        Me.Fecha_Final_Vacaciones3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_Final_Vacaciones3", True))
        Me.Fecha_Final_Vacaciones3.Location = New System.Drawing.Point(162, 120)
        Me.Fecha_Final_Vacaciones3.Name = "Fecha_Final_Vacaciones3"
        Me.Fecha_Final_Vacaciones3.Size = New System.Drawing.Size(120, 22)
        Me.Fecha_Final_Vacaciones3.TabIndex = 59
        '
        'Fecha_Final_Vacaciones2Label
        '
        Me.Fecha_Final_Vacaciones2Label.Location = New System.Drawing.Point(12, 150)
        Me.Fecha_Final_Vacaciones2Label.Name = "Fecha_Final_Vacaciones2Label"
        Me.Fecha_Final_Vacaciones2Label.Size = New System.Drawing.Size(140, 18)
        Me.Fecha_Final_Vacaciones2Label.TabIndex = 60
        Me.Fecha_Final_Vacaciones2Label.Text = "Fecha Final Vacaciones2"
        '
        'Fecha_Final_Vacaciones2
        '
        Me.Fecha_Final_Vacaciones2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_Final_Vacaciones2", True))
        Me.Fecha_Final_Vacaciones2.Location = New System.Drawing.Point(162, 147)
        Me.Fecha_Final_Vacaciones2.Name = "Fecha_Final_Vacaciones2"
        Me.Fecha_Final_Vacaciones2.Size = New System.Drawing.Size(120, 22)
        Me.Fecha_Final_Vacaciones2.TabIndex = 61
        '
        'Fecha_Final_Vacaciones1Label
        '
        Me.Fecha_Final_Vacaciones1Label.Location = New System.Drawing.Point(12, 177)
        Me.Fecha_Final_Vacaciones1Label.Name = "Fecha_Final_Vacaciones1Label"
        Me.Fecha_Final_Vacaciones1Label.Size = New System.Drawing.Size(140, 18)
        Me.Fecha_Final_Vacaciones1Label.TabIndex = 62
        Me.Fecha_Final_Vacaciones1Label.Text = "Fecha Final Vacaciones1"
        '
        'Fecha_Final_Vacaciones1
        '
        Me.Fecha_Final_Vacaciones1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_Final_Vacaciones1", True))
        Me.Fecha_Final_Vacaciones1.Location = New System.Drawing.Point(162, 174)
        Me.Fecha_Final_Vacaciones1.Name = "Fecha_Final_Vacaciones1"
        Me.Fecha_Final_Vacaciones1.Size = New System.Drawing.Size(120, 22)
        Me.Fecha_Final_Vacaciones1.TabIndex = 63
        '
        'Fecha_Final_Vacaciones4
        '
        Me.Fecha_Final_Vacaciones4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_Final_Vacaciones4", True))
        Me.Fecha_Final_Vacaciones4.Location = New System.Drawing.Point(162, 201)
        Me.Fecha_Final_Vacaciones4.Name = "Fecha_Final_Vacaciones4"
        Me.Fecha_Final_Vacaciones4.Size = New System.Drawing.Size(120, 22)
        Me.Fecha_Final_Vacaciones4.TabIndex = 64
        '
        'Fecha_Vto_Vacaciones2
        '
        Me.Fecha_Vto_Vacaciones2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_Vto_Vacaciones2", True))
        Me.Fecha_Vto_Vacaciones2.Location = New System.Drawing.Point(162, 228)
        Me.Fecha_Vto_Vacaciones2.Name = "Fecha_Vto_Vacaciones2"
        Me.Fecha_Vto_Vacaciones2.Size = New System.Drawing.Size(120, 22)
        Me.Fecha_Vto_Vacaciones2.TabIndex = 65
        '
        'Fecha_Vto_Vacaciones1Label
        '
        Me.Fecha_Vto_Vacaciones1Label.Location = New System.Drawing.Point(12, 258)
        Me.Fecha_Vto_Vacaciones1Label.Name = "Fecha_Vto_Vacaciones1Label"
        Me.Fecha_Vto_Vacaciones1Label.Size = New System.Drawing.Size(140, 18)
        Me.Fecha_Vto_Vacaciones1Label.TabIndex = 66
        Me.Fecha_Vto_Vacaciones1Label.Text = "Fecha Vto Vacaciones1"
        '
        'Fecha_Vto_Vacaciones1
        '
        Me.Fecha_Vto_Vacaciones1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_Vto_Vacaciones1", True))
        Me.Fecha_Vto_Vacaciones1.Location = New System.Drawing.Point(162, 255)
        Me.Fecha_Vto_Vacaciones1.Name = "Fecha_Vto_Vacaciones1"
        Me.Fecha_Vto_Vacaciones1.Size = New System.Drawing.Size(120, 22)
        Me.Fecha_Vto_Vacaciones1.TabIndex = 67
        '
        'Fecha_Vto_Vacaciones4
        '
        Me.Fecha_Vto_Vacaciones4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_Vto_Vacaciones4", True))
        Me.Fecha_Vto_Vacaciones4.Location = New System.Drawing.Point(162, 282)
        Me.Fecha_Vto_Vacaciones4.Name = "Fecha_Vto_Vacaciones4"
        Me.Fecha_Vto_Vacaciones4.Size = New System.Drawing.Size(120, 22)
        Me.Fecha_Vto_Vacaciones4.TabIndex = 68
        '
        'Fecha_Vto_Vacaciones3Label
        '
        Me.Fecha_Vto_Vacaciones3Label.Location = New System.Drawing.Point(12, 312)
        Me.Fecha_Vto_Vacaciones3Label.Name = "Fecha_Vto_Vacaciones3Label"
        Me.Fecha_Vto_Vacaciones3Label.Size = New System.Drawing.Size(140, 18)
        Me.Fecha_Vto_Vacaciones3Label.TabIndex = 69
        Me.Fecha_Vto_Vacaciones3Label.Text = "Fecha Vto Vacaciones3"
        '
        'Fecha_Vto_Vacaciones3
        '
        Me.Fecha_Vto_Vacaciones3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_Vto_Vacaciones3", True))
        Me.Fecha_Vto_Vacaciones3.Location = New System.Drawing.Point(162, 309)
        Me.Fecha_Vto_Vacaciones3.Name = "Fecha_Vto_Vacaciones3"
        Me.Fecha_Vto_Vacaciones3.Size = New System.Drawing.Size(120, 22)
        Me.Fecha_Vto_Vacaciones3.TabIndex = 70
        '
        'Dias_Vto_Vacaciones4
        '
        Me.Dias_Vto_Vacaciones4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Dias_Vto_Vacaciones4", True))
        Me.Dias_Vto_Vacaciones4.Location = New System.Drawing.Point(162, 336)
        Me.Dias_Vto_Vacaciones4.Name = "Dias_Vto_Vacaciones4"
        Me.Dias_Vto_Vacaciones4.Size = New System.Drawing.Size(100, 22)
        Me.Dias_Vto_Vacaciones4.TabIndex = 71
        '
        'Dias_Vto_Vacaciones2
        '
        Me.Dias_Vto_Vacaciones2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Dias_Vto_Vacaciones2", True))
        Me.Dias_Vto_Vacaciones2.Location = New System.Drawing.Point(162, 363)
        Me.Dias_Vto_Vacaciones2.Name = "Dias_Vto_Vacaciones2"
        Me.Dias_Vto_Vacaciones2.Size = New System.Drawing.Size(100, 22)
        Me.Dias_Vto_Vacaciones2.TabIndex = 72
        '
        'Dias_Vto_Vacaciones3Label
        '
        Me.Dias_Vto_Vacaciones3Label.Location = New System.Drawing.Point(12, 393)
        Me.Dias_Vto_Vacaciones3Label.Name = "Dias_Vto_Vacaciones3Label"
        Me.Dias_Vto_Vacaciones3Label.Size = New System.Drawing.Size(140, 18)
        Me.Dias_Vto_Vacaciones3Label.TabIndex = 73
        Me.Dias_Vto_Vacaciones3Label.Text = "Dias Vto Vacaciones3"
        '
        'Dias_Vto_Vacaciones3
        '
        Me.Dias_Vto_Vacaciones3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Dias_Vto_Vacaciones3", True))
        Me.Dias_Vto_Vacaciones3.Location = New System.Drawing.Point(162, 390)
        Me.Dias_Vto_Vacaciones3.Name = "Dias_Vto_Vacaciones3"
        Me.Dias_Vto_Vacaciones3.Size = New System.Drawing.Size(100, 22)
        Me.Dias_Vto_Vacaciones3.TabIndex = 74
        '
        'Dias_Vto_Vacaciones1Label
        '
        Me.Dias_Vto_Vacaciones1Label.Location = New System.Drawing.Point(402, 15)
        Me.Dias_Vto_Vacaciones1Label.Name = "Dias_Vto_Vacaciones1Label"
        Me.Dias_Vto_Vacaciones1Label.Size = New System.Drawing.Size(140, 18)
        Me.Dias_Vto_Vacaciones1Label.TabIndex = 75
        Me.Dias_Vto_Vacaciones1Label.Text = "Dias Vto Vacaciones1"
        '
        'Dias_Vto_Vacaciones1
        '
        Me.Dias_Vto_Vacaciones1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Dias_Vto_Vacaciones1", True))
        Me.Dias_Vto_Vacaciones1.Location = New System.Drawing.Point(552, 12)
        Me.Dias_Vto_Vacaciones1.Name = "Dias_Vto_Vacaciones1"
        Me.Dias_Vto_Vacaciones1.Size = New System.Drawing.Size(100, 22)
        Me.Dias_Vto_Vacaciones1.TabIndex = 76
        '
        'En_Vacaciones_No_Facturas
        '
        Me.En_Vacaciones_No_Facturas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "En_Vacaciones_No_Facturas", True))
        Me.En_Vacaciones_No_Facturas.Location = New System.Drawing.Point(552, 39)
        Me.En_Vacaciones_No_Facturas.Name = "En_Vacaciones_No_Facturas"
        Me.En_Vacaciones_No_Facturas.Size = New System.Drawing.Size(200, 22)
        Me.En_Vacaciones_No_Facturas.TabIndex = 77
        Me.En_Vacaciones_No_Facturas.Text = "En Vacaciones No Facturas"
        '
        'En_Vacaciones_No_Albaranes
        '
        Me.En_Vacaciones_No_Albaranes.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "En_Vacaciones_No_Albaranes", True))
        Me.En_Vacaciones_No_Albaranes.Location = New System.Drawing.Point(552, 66)
        Me.En_Vacaciones_No_Albaranes.Name = "En_Vacaciones_No_Albaranes"
        Me.En_Vacaciones_No_Albaranes.Size = New System.Drawing.Size(200, 22)
        Me.En_Vacaciones_No_Albaranes.TabIndex = 78
        Me.En_Vacaciones_No_Albaranes.Text = "En Vacaciones No Albaranes"
        '
        'En_Vacaciones_No_Pedidos
        '
        Me.En_Vacaciones_No_Pedidos.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "En_Vacaciones_No_Pedidos", True))
        Me.En_Vacaciones_No_Pedidos.Location = New System.Drawing.Point(552, 93)
        Me.En_Vacaciones_No_Pedidos.Name = "En_Vacaciones_No_Pedidos"
        Me.En_Vacaciones_No_Pedidos.Size = New System.Drawing.Size(200, 22)
        Me.En_Vacaciones_No_Pedidos.TabIndex = 79
        Me.En_Vacaciones_No_Pedidos.Text = "En Vacaciones No Pedidos"
        '
        'Cuenta_PGC
        '
        Me.Cuenta_PGC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Cuenta_PGC", True))
        Me.Cuenta_PGC.Location = New System.Drawing.Point(552, 120)
        Me.Cuenta_PGC.Name = "Cuenta_PGC"
        Me.Cuenta_PGC.Size = New System.Drawing.Size(220, 22)
        Me.Cuenta_PGC.TabIndex = 80
        '
        'Dia_Pago2Label
        '
        Me.Dia_Pago2Label.Location = New System.Drawing.Point(402, 150)
        Me.Dia_Pago2Label.Name = "Dia_Pago2Label"
        Me.Dia_Pago2Label.Size = New System.Drawing.Size(140, 18)
        Me.Dia_Pago2Label.TabIndex = 81
        Me.Dia_Pago2Label.Text = "Dia Pago2"
        '
        'Dia_Pago2
        '
        Me.Dia_Pago2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Dia_Pago2", True))
        Me.Dia_Pago2.Location = New System.Drawing.Point(552, 147)
        Me.Dia_Pago2.Name = "Dia_Pago2"
        Me.Dia_Pago2.Size = New System.Drawing.Size(100, 22)
        Me.Dia_Pago2.TabIndex = 82
        '
        'Retencion
        '
        Me.Retencion.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Retencion", True))
        Me.Retencion.Location = New System.Drawing.Point(552, 174)
        Me.Retencion.Name = "Retencion"
        Me.Retencion.Size = New System.Drawing.Size(200, 22)
        Me.Retencion.TabIndex = 83
        Me.Retencion.Text = "Retencion"
        '
        'Dia_Pago1Label
        '
        Me.Dia_Pago1Label.Location = New System.Drawing.Point(402, 204)
        Me.Dia_Pago1Label.Name = "Dia_Pago1Label"
        Me.Dia_Pago1Label.Size = New System.Drawing.Size(140, 18)
        Me.Dia_Pago1Label.TabIndex = 84
        Me.Dia_Pago1Label.Text = "Dia Pago1"
        '
        'Dia_Pago1
        '
        Me.Dia_Pago1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Dia_Pago1", True))
        Me.Dia_Pago1.Location = New System.Drawing.Point(552, 201)
        Me.Dia_Pago1.Name = "Dia_Pago1"
        Me.Dia_Pago1.Size = New System.Drawing.Size(100, 22)
        Me.Dia_Pago1.TabIndex = 85
        '
        'Porcen_Retencion
        '
        Me.Porcen_Retencion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Porcen_Retencion", True))
        Me.Porcen_Retencion.Location = New System.Drawing.Point(552, 228)
        Me.Porcen_Retencion.Name = "Porcen_Retencion"
        Me.Porcen_Retencion.Size = New System.Drawing.Size(100, 22)
        Me.Porcen_Retencion.TabIndex = 86
        '
        'RepresentanteLabel
        '
        Me.RepresentanteLabel.Location = New System.Drawing.Point(402, 258)
        Me.RepresentanteLabel.Name = "RepresentanteLabel"
        Me.RepresentanteLabel.Size = New System.Drawing.Size(140, 18)
        Me.RepresentanteLabel.TabIndex = 87
        Me.RepresentanteLabel.Text = "Representante"
        '
        'Representante
        '
        Me.Representante.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Representante", True))
        Me.Representante.Location = New System.Drawing.Point(552, 255)
        Me.Representante.Name = "Representante"
        Me.Representante.Size = New System.Drawing.Size(100, 22)
        Me.Representante.TabIndex = 88
        '
        'Porcen_ComisionLabel
        '
        Me.Porcen_ComisionLabel.Location = New System.Drawing.Point(402, 285)
        Me.Porcen_ComisionLabel.Name = "Porcen_ComisionLabel"
        Me.Porcen_ComisionLabel.Size = New System.Drawing.Size(140, 18)
        Me.Porcen_ComisionLabel.TabIndex = 89
        Me.Porcen_ComisionLabel.Text = "Porcen Comision"
        '
        'Porcen_Comision
        '
        Me.Porcen_Comision.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Porcen_Comision", True))
        Me.Porcen_Comision.Location = New System.Drawing.Point(552, 282)
        Me.Porcen_Comision.Name = "Porcen_Comision"
        Me.Porcen_Comision.Size = New System.Drawing.Size(100, 22)
        Me.Porcen_Comision.TabIndex = 90
        '
        'Fecha_Final_BloqueoLabel
        '
        Me.Fecha_Final_BloqueoLabel.Location = New System.Drawing.Point(402, 312)
        Me.Fecha_Final_BloqueoLabel.Name = "Fecha_Final_BloqueoLabel"
        Me.Fecha_Final_BloqueoLabel.Size = New System.Drawing.Size(140, 18)
        Me.Fecha_Final_BloqueoLabel.TabIndex = 91
        Me.Fecha_Final_BloqueoLabel.Text = "Fecha Final Bloqueo"
        '
        'Fecha_Final_Bloqueo
        '
        Me.Fecha_Final_Bloqueo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_Final_Bloqueo", True))
        Me.Fecha_Final_Bloqueo.Location = New System.Drawing.Point(552, 309)
        Me.Fecha_Final_Bloqueo.Name = "Fecha_Final_Bloqueo"
        Me.Fecha_Final_Bloqueo.Size = New System.Drawing.Size(120, 22)
        Me.Fecha_Final_Bloqueo.TabIndex = 92
        '
        'Fecha_Inicio_Bloqueo
        '
        Me.Fecha_Inicio_Bloqueo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_Inicio_Bloqueo", True))
        Me.Fecha_Inicio_Bloqueo.Location = New System.Drawing.Point(552, 336)
        Me.Fecha_Inicio_Bloqueo.Name = "Fecha_Inicio_Bloqueo"
        Me.Fecha_Inicio_Bloqueo.Size = New System.Drawing.Size(120, 22)
        Me.Fecha_Inicio_Bloqueo.TabIndex = 93
        '
        'Motivo_Bloqueo
        '
        Me.Motivo_Bloqueo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Motivo_Bloqueo", True))
        Me.Motivo_Bloqueo.Location = New System.Drawing.Point(552, 363)
        Me.Motivo_Bloqueo.Name = "Motivo_Bloqueo"
        Me.Motivo_Bloqueo.Size = New System.Drawing.Size(220, 22)
        Me.Motivo_Bloqueo.TabIndex = 94
        '
        'Bloquear_Ventas
        '
        Me.Bloquear_Ventas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Bloquear_Ventas", True))
        Me.Bloquear_Ventas.Location = New System.Drawing.Point(552, 390)
        Me.Bloquear_Ventas.Name = "Bloquear_Ventas"
        Me.Bloquear_Ventas.Size = New System.Drawing.Size(200, 22)
        Me.Bloquear_Ventas.TabIndex = 95
        Me.Bloquear_Ventas.Text = "Bloquear Ventas"
        '
        'Minimo_A_FacturarLabel
        '
        Me.Minimo_A_FacturarLabel.Location = New System.Drawing.Point(12, 15)
        Me.Minimo_A_FacturarLabel.Name = "Minimo_A_FacturarLabel"
        Me.Minimo_A_FacturarLabel.Size = New System.Drawing.Size(140, 18)
        Me.Minimo_A_FacturarLabel.TabIndex = 96
        Me.Minimo_A_FacturarLabel.Text = "Minimo A Facturar"
        '
        'Minimo_A_Facturar
        '
        Me.Minimo_A_Facturar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Minimo_A_Facturar", True))
        Me.Minimo_A_Facturar.Location = New System.Drawing.Point(162, 12)
        Me.Minimo_A_Facturar.Name = "Minimo_A_Facturar"
        Me.Minimo_A_Facturar.Size = New System.Drawing.Size(100, 22)
        Me.Minimo_A_Facturar.TabIndex = 97
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(12, 39)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(200, 22)
        Me.GroupBox8.TabIndex = 98
        Me.GroupBox8.Text = "GroupBox8"
        '
        'Facturar_Desde_Tpv_Que_HacerLabel
        '
        Me.Facturar_Desde_Tpv_Que_HacerLabel.Location = New System.Drawing.Point(12, 69)
        Me.Facturar_Desde_Tpv_Que_HacerLabel.Name = "Facturar_Desde_Tpv_Que_HacerLabel"
        Me.Facturar_Desde_Tpv_Que_HacerLabel.Size = New System.Drawing.Size(140, 18)
        Me.Facturar_Desde_Tpv_Que_HacerLabel.TabIndex = 99
        Me.Facturar_Desde_Tpv_Que_HacerLabel.Text = "Facturar Desde Tpv Que Hacer"
        '
        'Facturar_Desde_Tpv_Que_Hacer
        '
        Me.Facturar_Desde_Tpv_Que_Hacer.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Facturar_Desde_Tpv_Que_Hacer", True))
        ValueListItem12.DataValue = 1
        ValueListItem12.DisplayText = "Emitir Albarán"
        ValueListItem13.DataValue = 2
        ValueListItem13.DisplayText = "Emitir Factura"
        ValueListItem14.DataValue = 3
        ValueListItem14.DisplayText = "Indistinto"
        Me.Facturar_Desde_Tpv_Que_Hacer.Items.Add(ValueListItem12)
        Me.Facturar_Desde_Tpv_Que_Hacer.Items.Add(ValueListItem13)
        Me.Facturar_Desde_Tpv_Que_Hacer.Items.Add(ValueListItem14)
        Me.Facturar_Desde_Tpv_Que_Hacer.Location = New System.Drawing.Point(162, 66)
        Me.Facturar_Desde_Tpv_Que_Hacer.Name = "Facturar_Desde_Tpv_Que_Hacer"
        Me.Facturar_Desde_Tpv_Que_Hacer.Size = New System.Drawing.Size(220, 44)
        Me.Facturar_Desde_Tpv_Que_Hacer.TabIndex = 100
        '
        'GroupBox10
        '
        Me.GroupBox10.Location = New System.Drawing.Point(12, 120)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(200, 22)
        Me.GroupBox10.TabIndex = 101
        Me.GroupBox10.Text = "GroupBox10"
        '
        'EMail_TrazabilidadLabel
        '
        Me.EMail_TrazabilidadLabel.Location = New System.Drawing.Point(12, 150)
        Me.EMail_TrazabilidadLabel.Name = "EMail_TrazabilidadLabel"
        Me.EMail_TrazabilidadLabel.Size = New System.Drawing.Size(140, 18)
        Me.EMail_TrazabilidadLabel.TabIndex = 102
        Me.EMail_TrazabilidadLabel.Text = "EMail Trazabilidad"
        '
        'EMail_Trazabilidad
        '
        Me.EMail_Trazabilidad.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "EMail_Trazabilidad", True))
        Me.EMail_Trazabilidad.Location = New System.Drawing.Point(162, 147)
        Me.EMail_Trazabilidad.Name = "EMail_Trazabilidad"
        Me.EMail_Trazabilidad.Size = New System.Drawing.Size(220, 22)
        Me.EMail_Trazabilidad.TabIndex = 103
        '
        'Telefono2_TrazabilidadLabel
        '
        Me.Telefono2_TrazabilidadLabel.Location = New System.Drawing.Point(12, 177)
        Me.Telefono2_TrazabilidadLabel.Name = "Telefono2_TrazabilidadLabel"
        Me.Telefono2_TrazabilidadLabel.Size = New System.Drawing.Size(140, 18)
        Me.Telefono2_TrazabilidadLabel.TabIndex = 104
        Me.Telefono2_TrazabilidadLabel.Text = "Telefono2 Trazabilidad"
        '
        'Telefono2_Trazabilidad
        '
        Me.Telefono2_Trazabilidad.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Telefono2_Trazabilidad", True))
        Me.Telefono2_Trazabilidad.Location = New System.Drawing.Point(162, 174)
        Me.Telefono2_Trazabilidad.Name = "Telefono2_Trazabilidad"
        Me.Telefono2_Trazabilidad.Size = New System.Drawing.Size(220, 22)
        Me.Telefono2_Trazabilidad.TabIndex = 105
        '
        'Telefono1_TrazabilidadLabel
        '
        Me.Telefono1_TrazabilidadLabel.Location = New System.Drawing.Point(12, 204)
        Me.Telefono1_TrazabilidadLabel.Name = "Telefono1_TrazabilidadLabel"
        Me.Telefono1_TrazabilidadLabel.Size = New System.Drawing.Size(140, 18)
        Me.Telefono1_TrazabilidadLabel.TabIndex = 106
        Me.Telefono1_TrazabilidadLabel.Text = "Telefono1 Trazabilidad"
        '
        'Telefono1_Trazabilidad
        '
        Me.Telefono1_Trazabilidad.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Telefono1_Trazabilidad", True))
        Me.Telefono1_Trazabilidad.Location = New System.Drawing.Point(162, 201)
        Me.Telefono1_Trazabilidad.Name = "Telefono1_Trazabilidad"
        Me.Telefono1_Trazabilidad.Size = New System.Drawing.Size(220, 22)
        Me.Telefono1_Trazabilidad.TabIndex = 107
        '
        'Poblacion_TrazabilidadLabel
        '
        Me.Poblacion_TrazabilidadLabel.Location = New System.Drawing.Point(12, 231)
        Me.Poblacion_TrazabilidadLabel.Name = "Poblacion_TrazabilidadLabel"
        Me.Poblacion_TrazabilidadLabel.Size = New System.Drawing.Size(140, 18)
        Me.Poblacion_TrazabilidadLabel.TabIndex = 108
        Me.Poblacion_TrazabilidadLabel.Text = "Poblacion Trazabilidad"
        '
        'Poblacion_Trazabilidad
        '
        Me.Poblacion_Trazabilidad.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Poblacion_Trazabilidad", True))
        Me.Poblacion_Trazabilidad.Location = New System.Drawing.Point(162, 228)
        Me.Poblacion_Trazabilidad.Name = "Poblacion_Trazabilidad"
        Me.Poblacion_Trazabilidad.Size = New System.Drawing.Size(220, 22)
        Me.Poblacion_Trazabilidad.TabIndex = 109
        '
        'Direccion_TrazabilidadLabel
        '
        Me.Direccion_TrazabilidadLabel.Location = New System.Drawing.Point(12, 258)
        Me.Direccion_TrazabilidadLabel.Name = "Direccion_TrazabilidadLabel"
        Me.Direccion_TrazabilidadLabel.Size = New System.Drawing.Size(140, 18)
        Me.Direccion_TrazabilidadLabel.TabIndex = 110
        Me.Direccion_TrazabilidadLabel.Text = "Direccion Trazabilidad"
        '
        'Direccion_Trazabilidad
        '
        Me.Direccion_Trazabilidad.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Direccion_Trazabilidad", True))
        Me.Direccion_Trazabilidad.Location = New System.Drawing.Point(162, 255)
        Me.Direccion_Trazabilidad.Name = "Direccion_Trazabilidad"
        Me.Direccion_Trazabilidad.Size = New System.Drawing.Size(220, 22)
        Me.Direccion_Trazabilidad.TabIndex = 111
        '
        'Responsable_TrazabilidadLabel
        '
        Me.Responsable_TrazabilidadLabel.Location = New System.Drawing.Point(12, 285)
        Me.Responsable_TrazabilidadLabel.Name = "Responsable_TrazabilidadLabel"
        Me.Responsable_TrazabilidadLabel.Size = New System.Drawing.Size(140, 18)
        Me.Responsable_TrazabilidadLabel.TabIndex = 112
        Me.Responsable_TrazabilidadLabel.Text = "Responsable Trazabilidad"
        '
        'Responsable_Trazabilidad
        '
        Me.Responsable_Trazabilidad.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Responsable_Trazabilidad", True))
        Me.Responsable_Trazabilidad.Location = New System.Drawing.Point(162, 282)
        Me.Responsable_Trazabilidad.Name = "Responsable_Trazabilidad"
        Me.Responsable_Trazabilidad.Size = New System.Drawing.Size(220, 22)
        Me.Responsable_Trazabilidad.TabIndex = 113
        '
        'GroupBox11
        '
        Me.GroupBox11.Location = New System.Drawing.Point(12, 309)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(200, 22)
        Me.GroupBox11.TabIndex = 114
        Me.GroupBox11.Text = "GroupBox11"
        '
        'Bloquear_Si_Credito_Superado
        '
        Me.Bloquear_Si_Credito_Superado.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Bloquear_Si_Credito_Superado", True))
        Me.Bloquear_Si_Credito_Superado.Location = New System.Drawing.Point(162, 336)
        Me.Bloquear_Si_Credito_Superado.Name = "Bloquear_Si_Credito_Superado"
        Me.Bloquear_Si_Credito_Superado.Size = New System.Drawing.Size(200, 22)
        Me.Bloquear_Si_Credito_Superado.TabIndex = 115
        Me.Bloquear_Si_Credito_Superado.Text = "Bloquear Si Credito Superado"
        '
        'FechaAltaLabelFormat
        '
        Me.FechaAltaLabelFormat.Location = New System.Drawing.Point(162, 363)
        Me.FechaAltaLabelFormat.Name = "FechaAltaLabelFormat"
        Me.FechaAltaLabelFormat.Size = New System.Drawing.Size(120, 20)
        Me.FechaAltaLabelFormat.TabIndex = 116
        '
        'FechaAltaLabelFormat2
        '
        Me.FechaAltaLabelFormat2.Location = New System.Drawing.Point(162, 390)
        Me.FechaAltaLabelFormat2.Name = "FechaAltaLabelFormat2"
        Me.FechaAltaLabelFormat2.Size = New System.Drawing.Size(120, 20)
        Me.FechaAltaLabelFormat2.TabIndex = 117
        '
        'Fecha_AltaLabel
        '
        Me.Fecha_AltaLabel.Location = New System.Drawing.Point(402, 15)
        Me.Fecha_AltaLabel.Name = "Fecha_AltaLabel"
        Me.Fecha_AltaLabel.Size = New System.Drawing.Size(140, 18)
        Me.Fecha_AltaLabel.TabIndex = 118
        Me.Fecha_AltaLabel.Text = "Fecha Alta"
        '
        'Fecha_Alta
        '
        Me.Fecha_Alta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_Alta", True))
        Me.Fecha_Alta.Location = New System.Drawing.Point(552, 12)
        Me.Fecha_Alta.Name = "Fecha_Alta"
        Me.Fecha_Alta.Size = New System.Drawing.Size(120, 22)
        Me.Fecha_Alta.TabIndex = 119
        '
        'PaisLabel
        '
        Me.PaisLabel.Location = New System.Drawing.Point(402, 42)
        Me.PaisLabel.Name = "PaisLabel"
        Me.PaisLabel.Size = New System.Drawing.Size(140, 18)
        Me.PaisLabel.TabIndex = 120
        Me.PaisLabel.Text = "Pais"
        '
        'Pais
        '
        Me.Pais.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Pais", True))
        Me.Pais.Location = New System.Drawing.Point(552, 39)
        Me.Pais.Name = "Pais"
        Me.Pais.Size = New System.Drawing.Size(220, 22)
        Me.Pais.TabIndex = 121
        '
        'NoEnviar_Documentacion_Email
        '
        Me.NoEnviar_Documentacion_Email.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "NoEnviar_Documentacion_Email", True))
        Me.NoEnviar_Documentacion_Email.Location = New System.Drawing.Point(552, 66)
        Me.NoEnviar_Documentacion_Email.Name = "NoEnviar_Documentacion_Email"
        Me.NoEnviar_Documentacion_Email.Size = New System.Drawing.Size(200, 22)
        Me.NoEnviar_Documentacion_Email.TabIndex = 122
        Me.NoEnviar_Documentacion_Email.Text = "NoEnviar Documentacion Email"
        '
        'Persona_QueEfectua_BloqueoVentasLabel
        '
        Me.Persona_QueEfectua_BloqueoVentasLabel.Location = New System.Drawing.Point(402, 96)
        Me.Persona_QueEfectua_BloqueoVentasLabel.Name = "Persona_QueEfectua_BloqueoVentasLabel"
        Me.Persona_QueEfectua_BloqueoVentasLabel.Size = New System.Drawing.Size(140, 18)
        Me.Persona_QueEfectua_BloqueoVentasLabel.TabIndex = 123
        Me.Persona_QueEfectua_BloqueoVentasLabel.Text = "Persona QueEfectua BloqueoVentas"
        '
        'Persona_QueEfectua_BloqueoVentas
        '
        Me.Persona_QueEfectua_BloqueoVentas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Persona_QueEfectua_BloqueoVentas", True))
        Me.Persona_QueEfectua_BloqueoVentas.Location = New System.Drawing.Point(552, 93)
        Me.Persona_QueEfectua_BloqueoVentas.Name = "Persona_QueEfectua_BloqueoVentas"
        Me.Persona_QueEfectua_BloqueoVentas.Size = New System.Drawing.Size(220, 22)
        Me.Persona_QueEfectua_BloqueoVentas.TabIndex = 124
        '
        'Porcen_Retencion_ComercialLabel
        '
        Me.Porcen_Retencion_ComercialLabel.Location = New System.Drawing.Point(402, 123)
        Me.Porcen_Retencion_ComercialLabel.Name = "Porcen_Retencion_ComercialLabel"
        Me.Porcen_Retencion_ComercialLabel.Size = New System.Drawing.Size(140, 18)
        Me.Porcen_Retencion_ComercialLabel.TabIndex = 125
        Me.Porcen_Retencion_ComercialLabel.Text = "Porcen Retencion Comercial"
        '
        'Porcen_Retencion_Comercial
        '
        Me.Porcen_Retencion_Comercial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Porcen_Retencion_Comercial", True))
        Me.Porcen_Retencion_Comercial.Location = New System.Drawing.Point(552, 120)
        Me.Porcen_Retencion_Comercial.Name = "Porcen_Retencion_Comercial"
        Me.Porcen_Retencion_Comercial.Size = New System.Drawing.Size(100, 22)
        Me.Porcen_Retencion_Comercial.TabIndex = 126
        '
        'UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion
        '
        Me.UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion", True))
        Me.UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion.Location = New System.Drawing.Point(552, 147)
        Me.UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion.Name = "UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion"
        Me.UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion.Size = New System.Drawing.Size(200, 22)
        Me.UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion.TabIndex = 127
        Me.UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion.Text = "UsarDirecEnviodelegacion CuandoSeFactura PorDelegacion"
        '
        'UnaFra_Por_Delegacion
        '
        Me.UnaFra_Por_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "UnaFra_Por_Delegacion", True))
        Me.UnaFra_Por_Delegacion.Location = New System.Drawing.Point(552, 174)
        Me.UnaFra_Por_Delegacion.Name = "UnaFra_Por_Delegacion"
        Me.UnaFra_Por_Delegacion.Size = New System.Drawing.Size(200, 22)
        Me.UnaFra_Por_Delegacion.TabIndex = 128
        Me.UnaFra_Por_Delegacion.Text = "UnaFra Por Delegacion"
        '
        'Tpv_QueTarifaAplicarLabel
        '
        Me.Tpv_QueTarifaAplicarLabel.Location = New System.Drawing.Point(402, 204)
        Me.Tpv_QueTarifaAplicarLabel.Name = "Tpv_QueTarifaAplicarLabel"
        Me.Tpv_QueTarifaAplicarLabel.Size = New System.Drawing.Size(140, 18)
        Me.Tpv_QueTarifaAplicarLabel.TabIndex = 129
        Me.Tpv_QueTarifaAplicarLabel.Text = "Tpv QueTarifaAplicar"
        '
        'Tpv_QueTarifaAplicar
        '
        Me.Tpv_QueTarifaAplicar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Tpv_QueTarifaAplicar", True))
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
        Me.Tpv_QueTarifaAplicar.Location = New System.Drawing.Point(552, 201)
        Me.Tpv_QueTarifaAplicar.Name = "Tpv_QueTarifaAplicar"
        Me.Tpv_QueTarifaAplicar.Size = New System.Drawing.Size(220, 44)
        Me.Tpv_QueTarifaAplicar.TabIndex = 130
        '
        'RiesgoEnEmpresaDeCredito
        '
        Me.RiesgoEnEmpresaDeCredito.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "RiesgoEnEmpresaDeCredito", True))
        Me.RiesgoEnEmpresaDeCredito.Location = New System.Drawing.Point(552, 255)
        Me.RiesgoEnEmpresaDeCredito.Name = "RiesgoEnEmpresaDeCredito"
        Me.RiesgoEnEmpresaDeCredito.Size = New System.Drawing.Size(100, 22)
        Me.RiesgoEnEmpresaDeCredito.TabIndex = 131
        '
        'GroupBox13
        '
        Me.GroupBox13.Location = New System.Drawing.Point(402, 282)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(200, 22)
        Me.GroupBox13.TabIndex = 132
        Me.GroupBox13.Text = "GroupBox13"
        '
        'Albaranes_No_Valorados
        '
        Me.Albaranes_No_Valorados.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Albaranes_No_Valorados", True))
        Me.Albaranes_No_Valorados.Location = New System.Drawing.Point(552, 309)
        Me.Albaranes_No_Valorados.Name = "Albaranes_No_Valorados"
        Me.Albaranes_No_Valorados.Size = New System.Drawing.Size(200, 22)
        Me.Albaranes_No_Valorados.TabIndex = 133
        Me.Albaranes_No_Valorados.Text = "Albaranes No Valorados"
        '
        'Aplicar_Ofertas_En_TPV
        '
        Me.Aplicar_Ofertas_En_TPV.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Aplicar_Ofertas_En_TPV", True))
        Me.Aplicar_Ofertas_En_TPV.Location = New System.Drawing.Point(552, 336)
        Me.Aplicar_Ofertas_En_TPV.Name = "Aplicar_Ofertas_En_TPV"
        Me.Aplicar_Ofertas_En_TPV.Size = New System.Drawing.Size(200, 22)
        Me.Aplicar_Ofertas_En_TPV.TabIndex = 134
        Me.Aplicar_Ofertas_En_TPV.Text = "Aplicar Ofertas En TPV"
        '
        'Tipo_Precio
        '
        Me.Tipo_Precio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Tipo_Precio", True))
        Me.Tipo_Precio.Location = New System.Drawing.Point(552, 363)
        Me.Tipo_Precio.Name = "Tipo_Precio"
        Me.Tipo_Precio.Size = New System.Drawing.Size(100, 22)
        Me.Tipo_Precio.TabIndex = 135
        '
        'Cliente_Habitual
        '
        Me.Cliente_Habitual.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Cliente_Habitual", True))
        Me.Cliente_Habitual.Location = New System.Drawing.Point(552, 390)
        Me.Cliente_Habitual.Name = "Cliente_Habitual"
        Me.Cliente_Habitual.Size = New System.Drawing.Size(200, 22)
        Me.Cliente_Habitual.TabIndex = 136
        Me.Cliente_Habitual.Text = "Cliente Habitual"
        '
        'Opcion_Documentos_Tpv
        '
        Me.Opcion_Documentos_Tpv.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Opcion_Documentos_Tpv", True))
        ValueListItem5.DataValue = 1
        ValueListItem5.DisplayText = "Albaranes"
        ValueListItem6.DataValue = 2
        ValueListItem6.DisplayText = "Facturas Simp."
        ValueListItem7.DataValue = 3
        ValueListItem7.DisplayText = "Indistinto"
        Me.Opcion_Documentos_Tpv.Items.Add(ValueListItem5)
        Me.Opcion_Documentos_Tpv.Items.Add(ValueListItem6)
        Me.Opcion_Documentos_Tpv.Items.Add(ValueListItem7)
        Me.Opcion_Documentos_Tpv.Location = New System.Drawing.Point(942, 12)
        Me.Opcion_Documentos_Tpv.Name = "Opcion_Documentos_Tpv"
        Me.Opcion_Documentos_Tpv.Size = New System.Drawing.Size(220, 44)
        Me.Opcion_Documentos_Tpv.TabIndex = 137
        '
        'Serie_Venta_TpvLabel
        '
        Me.Serie_Venta_TpvLabel.Location = New System.Drawing.Point(792, 69)
        Me.Serie_Venta_TpvLabel.Name = "Serie_Venta_TpvLabel"
        Me.Serie_Venta_TpvLabel.Size = New System.Drawing.Size(140, 18)
        Me.Serie_Venta_TpvLabel.TabIndex = 138
        Me.Serie_Venta_TpvLabel.Text = "Serie Venta Tpv"
        '
        'Serie_Venta_Tpv
        '
        Me.Serie_Venta_Tpv.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Serie_Venta_Tpv", True))
        Me.Serie_Venta_Tpv.Location = New System.Drawing.Point(942, 66)
        Me.Serie_Venta_Tpv.Name = "Serie_Venta_Tpv"
        Me.Serie_Venta_Tpv.Size = New System.Drawing.Size(220, 22)
        Me.Serie_Venta_Tpv.TabIndex = 139
        '
        'Enviar_Email_Publicidad
        '
        Me.Enviar_Email_Publicidad.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Enviar_Email_Publicidad", True))
        Me.Enviar_Email_Publicidad.Location = New System.Drawing.Point(162, 12)
        Me.Enviar_Email_Publicidad.Name = "Enviar_Email_Publicidad"
        Me.Enviar_Email_Publicidad.Size = New System.Drawing.Size(200, 22)
        Me.Enviar_Email_Publicidad.TabIndex = 140
        Me.Enviar_Email_Publicidad.Text = "Enviar Email Publicidad"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 18)
        Me.Label3.TabIndex = 141
        Me.Label3.Text = "Label3"
        '
        'PublicidadGroupBox
        '
        Me.PublicidadGroupBox.Location = New System.Drawing.Point(12, 66)
        Me.PublicidadGroupBox.Name = "PublicidadGroupBox"
        Me.PublicidadGroupBox.Size = New System.Drawing.Size(200, 22)
        Me.PublicidadGroupBox.TabIndex = 142
        Me.PublicidadGroupBox.Text = "PublicidadGroupBox"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 93)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 18)
        Me.Label8.TabIndex = 143
        Me.Label8.Text = "Label8"
        '
        'BancoSectionLabel
        '
        Me.BancoSectionLabel.Location = New System.Drawing.Point(12, 120)
        Me.BancoSectionLabel.Name = "BancoSectionLabel"
        Me.BancoSectionLabel.Size = New System.Drawing.Size(140, 18)
        Me.BancoSectionLabel.TabIndex = 144
        Me.BancoSectionLabel.Text = "BancoSection"
        '
        'EMail_BancoLabel
        '
        Me.EMail_BancoLabel.Location = New System.Drawing.Point(12, 150)
        Me.EMail_BancoLabel.Name = "EMail_BancoLabel"
        Me.EMail_BancoLabel.Size = New System.Drawing.Size(140, 18)
        Me.EMail_BancoLabel.TabIndex = 145
        Me.EMail_BancoLabel.Text = "EMail Banco"
        '
        'EMail_Banco
        '
        Me.EMail_Banco.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "EMail_Banco", True))
        Me.EMail_Banco.Location = New System.Drawing.Point(162, 147)
        Me.EMail_Banco.Name = "EMail_Banco"
        Me.EMail_Banco.Size = New System.Drawing.Size(220, 22)
        Me.EMail_Banco.TabIndex = 146
        '
        'Telefono_BancoLabel
        '
        Me.Telefono_BancoLabel.Location = New System.Drawing.Point(12, 177)
        Me.Telefono_BancoLabel.Name = "Telefono_BancoLabel"
        Me.Telefono_BancoLabel.Size = New System.Drawing.Size(140, 18)
        Me.Telefono_BancoLabel.TabIndex = 147
        Me.Telefono_BancoLabel.Text = "Telefono Banco"
        '
        'Telefono_Banco
        '
        Me.Telefono_Banco.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Telefono_Banco", True))
        Me.Telefono_Banco.Location = New System.Drawing.Point(162, 174)
        Me.Telefono_Banco.Name = "Telefono_Banco"
        Me.Telefono_Banco.Size = New System.Drawing.Size(220, 22)
        Me.Telefono_Banco.TabIndex = 148
        '
        'Poblacion_BancoLabel
        '
        Me.Poblacion_BancoLabel.Location = New System.Drawing.Point(12, 204)
        Me.Poblacion_BancoLabel.Name = "Poblacion_BancoLabel"
        Me.Poblacion_BancoLabel.Size = New System.Drawing.Size(140, 18)
        Me.Poblacion_BancoLabel.TabIndex = 149
        Me.Poblacion_BancoLabel.Text = "Poblacion Banco"
        '
        'Poblacion_Banco
        '
        Me.Poblacion_Banco.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Poblacion_Banco", True))
        Me.Poblacion_Banco.Location = New System.Drawing.Point(162, 201)
        Me.Poblacion_Banco.Name = "Poblacion_Banco"
        Me.Poblacion_Banco.Size = New System.Drawing.Size(220, 22)
        Me.Poblacion_Banco.TabIndex = 150
        '
        'Direccion_BancoLabel
        '
        Me.Direccion_BancoLabel.Location = New System.Drawing.Point(12, 231)
        Me.Direccion_BancoLabel.Name = "Direccion_BancoLabel"
        Me.Direccion_BancoLabel.Size = New System.Drawing.Size(140, 18)
        Me.Direccion_BancoLabel.TabIndex = 151
        Me.Direccion_BancoLabel.Text = "Direccion Banco"
        '
        'Direccion_Banco
        '
        Me.Direccion_Banco.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Direccion_Banco", True))
        Me.Direccion_Banco.Location = New System.Drawing.Point(162, 228)
        Me.Direccion_Banco.Name = "Direccion_Banco"
        Me.Direccion_Banco.Size = New System.Drawing.Size(220, 22)
        Me.Direccion_Banco.TabIndex = 152
        '
        'Nombre_BancoLabel
        '
        Me.Nombre_BancoLabel.Location = New System.Drawing.Point(12, 258)
        Me.Nombre_BancoLabel.Name = "Nombre_BancoLabel"
        Me.Nombre_BancoLabel.Size = New System.Drawing.Size(140, 18)
        Me.Nombre_BancoLabel.TabIndex = 153
        Me.Nombre_BancoLabel.Text = "Nombre Banco"
        '
        'Nombre_Banco
        '
        Me.Nombre_Banco.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Nombre_Banco", True))
        Me.Nombre_Banco.Location = New System.Drawing.Point(162, 255)
        Me.Nombre_Banco.Name = "Nombre_Banco"
        Me.Nombre_Banco.Size = New System.Drawing.Size(220, 22)
        Me.Nombre_Banco.TabIndex = 154
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 282)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 18)
        Me.Label4.TabIndex = 155
        Me.Label4.Text = "Label4"
        '
        'Inicio_Cta_IBAN
        '
        Me.Inicio_Cta_IBAN.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Inicio_Cta_IBAN", True))
        Me.Inicio_Cta_IBAN.Location = New System.Drawing.Point(162, 309)
        Me.Inicio_Cta_IBAN.Name = "Inicio_Cta_IBAN"
        Me.Inicio_Cta_IBAN.Size = New System.Drawing.Size(220, 22)
        Me.Inicio_Cta_IBAN.TabIndex = 156
        '
        'Cuenta_CorrienteLabel
        '
        Me.Cuenta_CorrienteLabel.Location = New System.Drawing.Point(12, 339)
        Me.Cuenta_CorrienteLabel.Name = "Cuenta_CorrienteLabel"
        Me.Cuenta_CorrienteLabel.Size = New System.Drawing.Size(140, 18)
        Me.Cuenta_CorrienteLabel.TabIndex = 157
        Me.Cuenta_CorrienteLabel.Text = "Cuenta Corriente"
        '
        'Cuenta_Corriente
        '
        Me.Cuenta_Corriente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Cuenta_Corriente", True))
        Me.Cuenta_Corriente.Location = New System.Drawing.Point(162, 336)
        Me.Cuenta_Corriente.Name = "Cuenta_Corriente"
        Me.Cuenta_Corriente.Size = New System.Drawing.Size(220, 22)
        Me.Cuenta_Corriente.TabIndex = 158
        '
        'IbanLabel
        '
        Me.IbanLabel.Location = New System.Drawing.Point(12, 363)
        Me.IbanLabel.Name = "IbanLabel"
        Me.IbanLabel.Size = New System.Drawing.Size(140, 18)
        Me.IbanLabel.TabIndex = 159
        Me.IbanLabel.Text = "Iban"
        '
        'SEPA_Cta_Corriente_Anterior
        '
        Me.SEPA_Cta_Corriente_Anterior.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "SEPA_Cta_Corriente_Anterior", True))
        Me.SEPA_Cta_Corriente_Anterior.Location = New System.Drawing.Point(162, 390)
        Me.SEPA_Cta_Corriente_Anterior.Name = "SEPA_Cta_Corriente_Anterior"
        Me.SEPA_Cta_Corriente_Anterior.Size = New System.Drawing.Size(220, 22)
        Me.SEPA_Cta_Corriente_Anterior.TabIndex = 160
        '
        'SEPA_IBAM_Anterior
        '
        Me.SEPA_IBAM_Anterior.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "SEPA_IBAM_Anterior", True))
        Me.SEPA_IBAM_Anterior.Location = New System.Drawing.Point(552, 12)
        Me.SEPA_IBAM_Anterior.Name = "SEPA_IBAM_Anterior"
        Me.SEPA_IBAM_Anterior.Size = New System.Drawing.Size(220, 22)
        Me.SEPA_IBAM_Anterior.TabIndex = 161
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(402, 39)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(140, 18)
        Me.Label11.TabIndex = 162
        Me.Label11.Text = "Label11"
        '
        'SEPA_BIC
        '
        Me.SEPA_BIC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "SEPA_BIC", True))
        Me.SEPA_BIC.Location = New System.Drawing.Point(552, 66)
        Me.SEPA_BIC.Name = "SEPA_BIC"
        Me.SEPA_BIC.Size = New System.Drawing.Size(220, 22)
        Me.SEPA_BIC.TabIndex = 163
        '
        'SEPA_Estado_Recibos
        '
        Me.SEPA_Estado_Recibos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "SEPA_Estado_Recibos", True))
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
        Me.SEPA_Estado_Recibos.Location = New System.Drawing.Point(552, 93)
        Me.SEPA_Estado_Recibos.Name = "SEPA_Estado_Recibos"
        Me.SEPA_Estado_Recibos.Size = New System.Drawing.Size(220, 44)
        Me.SEPA_Estado_Recibos.TabIndex = 164
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(402, 147)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(140, 18)
        Me.Label12.TabIndex = 165
        Me.Label12.Text = "Label12"
        '
        'SEPA_Codigo_Mandato
        '
        Me.SEPA_Codigo_Mandato.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "SEPA_Codigo_Mandato", True))
        Me.SEPA_Codigo_Mandato.Location = New System.Drawing.Point(552, 174)
        Me.SEPA_Codigo_Mandato.Name = "SEPA_Codigo_Mandato"
        Me.SEPA_Codigo_Mandato.Size = New System.Drawing.Size(220, 22)
        Me.SEPA_Codigo_Mandato.TabIndex = 166
        '
        'SEPA_Notificar_cambio_Banco
        '
        Me.SEPA_Notificar_cambio_Banco.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "SEPA_Notificar_cambio_Banco", True))
        Me.SEPA_Notificar_cambio_Banco.Location = New System.Drawing.Point(552, 201)
        Me.SEPA_Notificar_cambio_Banco.Name = "SEPA_Notificar_cambio_Banco"
        Me.SEPA_Notificar_cambio_Banco.Size = New System.Drawing.Size(200, 22)
        Me.SEPA_Notificar_cambio_Banco.TabIndex = 167
        Me.SEPA_Notificar_cambio_Banco.Text = "SEPA Notificar cambio Banco"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(402, 228)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(140, 18)
        Me.Label13.TabIndex = 168
        Me.Label13.Text = "Label13"
        '
        'SEPA_Fecha_Mandato
        '
        Me.SEPA_Fecha_Mandato.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "SEPA_Fecha_Mandato", True))
        Me.SEPA_Fecha_Mandato.Location = New System.Drawing.Point(552, 255)
        Me.SEPA_Fecha_Mandato.Name = "SEPA_Fecha_Mandato"
        Me.SEPA_Fecha_Mandato.Size = New System.Drawing.Size(120, 22)
        Me.SEPA_Fecha_Mandato.TabIndex = 169
        '
        'SEPA_Comunicar_Ref_Mandato
        '
        Me.SEPA_Comunicar_Ref_Mandato.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "SEPA_Comunicar_Ref_Mandato", True))
        Me.SEPA_Comunicar_Ref_Mandato.Location = New System.Drawing.Point(552, 282)
        Me.SEPA_Comunicar_Ref_Mandato.Name = "SEPA_Comunicar_Ref_Mandato"
        Me.SEPA_Comunicar_Ref_Mandato.Size = New System.Drawing.Size(200, 22)
        Me.SEPA_Comunicar_Ref_Mandato.TabIndex = 170
        Me.SEPA_Comunicar_Ref_Mandato.Text = "SEPA Comunicar Ref Mandato"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(402, 309)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(140, 18)
        Me.Label14.TabIndex = 171
        Me.Label14.Text = "Label14"
        '
        'SEPA_Codigo_Pais
        '
        Me.SEPA_Codigo_Pais.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "SEPA_Codigo_Pais", True))
        Me.SEPA_Codigo_Pais.Location = New System.Drawing.Point(552, 336)
        Me.SEPA_Codigo_Pais.Name = "SEPA_Codigo_Pais"
        Me.SEPA_Codigo_Pais.Size = New System.Drawing.Size(220, 22)
        Me.SEPA_Codigo_Pais.TabIndex = 172
        '
        'SEPA_Notificar_Cambio_Cuenta
        '
        Me.SEPA_Notificar_Cambio_Cuenta.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "SEPA_Notificar_Cambio_Cuenta", True))
        Me.SEPA_Notificar_Cambio_Cuenta.Location = New System.Drawing.Point(552, 363)
        Me.SEPA_Notificar_Cambio_Cuenta.Name = "SEPA_Notificar_Cambio_Cuenta"
        Me.SEPA_Notificar_Cambio_Cuenta.Size = New System.Drawing.Size(200, 22)
        Me.SEPA_Notificar_Cambio_Cuenta.TabIndex = 173
        Me.SEPA_Notificar_Cambio_Cuenta.Text = "SEPA Notificar Cambio Cuenta"
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.Location = New System.Drawing.Point(402, 390)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Size = New System.Drawing.Size(140, 18)
        Me.DescriptionLabel.TabIndex = 174
        Me.DescriptionLabel.Text = "Description"
        '
        'NoteLabel
        '
        Me.NoteLabel.Location = New System.Drawing.Point(792, 12)
        Me.NoteLabel.Name = "NoteLabel"
        Me.NoteLabel.Size = New System.Drawing.Size(140, 18)
        Me.NoteLabel.TabIndex = 175
        Me.NoteLabel.Text = "Note"
        '
        'AvisosEnAlbaranes
        '
        Me.AvisosEnAlbaranes.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "AvisosEnAlbaranes", True))
        Me.AvisosEnAlbaranes.Location = New System.Drawing.Point(162, 12)
        Me.AvisosEnAlbaranes.Name = "AvisosEnAlbaranes"
        Me.AvisosEnAlbaranes.Size = New System.Drawing.Size(220, 22)
        Me.AvisosEnAlbaranes.TabIndex = 176
        '
        'ObservacionesLabel
        '
        Me.ObservacionesLabel.Location = New System.Drawing.Point(12, 42)
        Me.ObservacionesLabel.Name = "ObservacionesLabel"
        Me.ObservacionesLabel.Size = New System.Drawing.Size(140, 18)
        Me.ObservacionesLabel.TabIndex = 177
        Me.ObservacionesLabel.Text = "Observaciones"
        '
        'Observaciones
        '
        Me.Observaciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Observaciones", True))
        Me.Observaciones.Location = New System.Drawing.Point(162, 39)
        Me.Observaciones.Name = "Observaciones"
        Me.Observaciones.Size = New System.Drawing.Size(220, 22)
        Me.Observaciones.TabIndex = 178
        '
        'PhoneLabel
        '
        Me.PhoneLabel.Location = New System.Drawing.Point(12, 66)
        Me.PhoneLabel.Name = "PhoneLabel"
        Me.PhoneLabel.Size = New System.Drawing.Size(140, 18)
        Me.PhoneLabel.TabIndex = 179
        Me.PhoneLabel.Text = "Phone"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(12, 93)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(140, 18)
        Me.Label16.TabIndex = 180
        Me.Label16.Text = "Label16"
        '
        'Serie_Venta_Tpv3
        '
        Me.Serie_Venta_Tpv3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Serie_Venta_Tpv3", True))
        Me.Serie_Venta_Tpv3.Location = New System.Drawing.Point(162, 120)
        Me.Serie_Venta_Tpv3.Name = "Serie_Venta_Tpv3"
        Me.Serie_Venta_Tpv3.Size = New System.Drawing.Size(220, 22)
        Me.Serie_Venta_Tpv3.TabIndex = 181
        '
        'Serie_Venta_Tpv2
        '
        Me.Serie_Venta_Tpv2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Serie_Venta_Tpv2", True))
        Me.Serie_Venta_Tpv2.Location = New System.Drawing.Point(162, 147)
        Me.Serie_Venta_Tpv2.Name = "Serie_Venta_Tpv2"
        Me.Serie_Venta_Tpv2.Size = New System.Drawing.Size(220, 22)
        Me.Serie_Venta_Tpv2.TabIndex = 182
        '
        'TaxNoteLabel
        '
        Me.TaxNoteLabel.Location = New System.Drawing.Point(12, 174)
        Me.TaxNoteLabel.Name = "TaxNoteLabel"
        Me.TaxNoteLabel.Size = New System.Drawing.Size(140, 18)
        Me.TaxNoteLabel.TabIndex = 183
        Me.TaxNoteLabel.Text = "TaxNote"
        '
        'Num_Perfil_DepArt
        '
        Me.Num_Perfil_DepArt.Location = New System.Drawing.Point(162, 201)
        Me.Num_Perfil_DepArt.Name = "Num_Perfil_DepArt"
        Me.Num_Perfil_DepArt.Size = New System.Drawing.Size(100, 22)
        Me.Num_Perfil_DepArt.TabIndex = 184
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(12, 228)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(140, 18)
        Me.Label18.TabIndex = 185
        Me.Label18.Text = "Label18"
        '
        'Fecha_CaducidadTarjeta
        '
        Me.Fecha_CaducidadTarjeta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_CaducidadTarjeta", True))
        Me.Fecha_CaducidadTarjeta.Location = New System.Drawing.Point(162, 255)
        Me.Fecha_CaducidadTarjeta.Name = "Fecha_CaducidadTarjeta"
        Me.Fecha_CaducidadTarjeta.Size = New System.Drawing.Size(120, 22)
        Me.Fecha_CaducidadTarjeta.TabIndex = 186
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(12, 282)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(140, 18)
        Me.Label19.TabIndex = 187
        Me.Label19.Text = "Label19"
        '
        'Motivo_Cliente_Inactivo
        '
        Me.Motivo_Cliente_Inactivo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Motivo_Cliente_Inactivo", True))
        Me.Motivo_Cliente_Inactivo.Location = New System.Drawing.Point(162, 309)
        Me.Motivo_Cliente_Inactivo.Name = "Motivo_Cliente_Inactivo"
        Me.Motivo_Cliente_Inactivo.Size = New System.Drawing.Size(220, 22)
        Me.Motivo_Cliente_Inactivo.TabIndex = 188
        '
        'Cliente_Inactivo
        '
        Me.Cliente_Inactivo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Cliente_Inactivo", True))
        Me.Cliente_Inactivo.Location = New System.Drawing.Point(162, 336)
        Me.Cliente_Inactivo.Name = "Cliente_Inactivo"
        Me.Cliente_Inactivo.Size = New System.Drawing.Size(200, 22)
        Me.Cliente_Inactivo.TabIndex = 189
        Me.Cliente_Inactivo.Text = "Cliente Inactivo"
        '
        'Numero_Identificacion_Local_TarjetasPrepago
        '
        Me.Numero_Identificacion_Local_TarjetasPrepago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Numero_Identificacion_Local_TarjetasPrepago", True))
        Me.Numero_Identificacion_Local_TarjetasPrepago.Location = New System.Drawing.Point(162, 363)
        Me.Numero_Identificacion_Local_TarjetasPrepago.Name = "Numero_Identificacion_Local_TarjetasPrepago"
        Me.Numero_Identificacion_Local_TarjetasPrepago.Size = New System.Drawing.Size(220, 22)
        Me.Numero_Identificacion_Local_TarjetasPrepago.TabIndex = 190
        '
        'TipoDocumento_Cliente
        '
        Me.TipoDocumento_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "TipoDocumento_Cliente", True))
        Me.TipoDocumento_Cliente.Location = New System.Drawing.Point(162, 390)
        Me.TipoDocumento_Cliente.Name = "TipoDocumento_Cliente"
        Me.TipoDocumento_Cliente.Size = New System.Drawing.Size(220, 22)
        Me.TipoDocumento_Cliente.TabIndex = 191
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(402, 12)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(140, 18)
        Me.Label21.TabIndex = 192
        Me.Label21.Text = "Label21"
        '
        'CodigoAlternativoCliente
        '
        Me.CodigoAlternativoCliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "CodigoAlternativoCliente", True))
        Me.CodigoAlternativoCliente.Location = New System.Drawing.Point(552, 39)
        Me.CodigoAlternativoCliente.Name = "CodigoAlternativoCliente"
        Me.CodigoAlternativoCliente.Size = New System.Drawing.Size(220, 22)
        Me.CodigoAlternativoCliente.TabIndex = 193
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(402, 66)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(140, 18)
        Me.Label22.TabIndex = 194
        Me.Label22.Text = "Label22"
        '
        'CodigoPaisResidencia_Cliente
        '
        Me.CodigoPaisResidencia_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "CodigoPaisResidencia_Cliente", True))
        Me.CodigoPaisResidencia_Cliente.Location = New System.Drawing.Point(552, 93)
        Me.CodigoPaisResidencia_Cliente.Name = "CodigoPaisResidencia_Cliente"
        Me.CodigoPaisResidencia_Cliente.Size = New System.Drawing.Size(220, 22)
        Me.CodigoPaisResidencia_Cliente.TabIndex = 195
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(402, 120)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(140, 18)
        Me.Label23.TabIndex = 196
        Me.Label23.Text = "Label23"
        '
        'Fecha_Nacimiento
        '
        Me.Fecha_Nacimiento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_Nacimiento", True))
        Me.Fecha_Nacimiento.Location = New System.Drawing.Point(552, 147)
        Me.Fecha_Nacimiento.Name = "Fecha_Nacimiento"
        Me.Fecha_Nacimiento.Size = New System.Drawing.Size(120, 22)
        Me.Fecha_Nacimiento.TabIndex = 197
        '
        'Tipo_Cliente
        '
        Me.Tipo_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Tipo_Cliente", True))
        Me.Tipo_Cliente.Location = New System.Drawing.Point(552, 174)
        Me.Tipo_Cliente.Name = "Tipo_Cliente"
        Me.Tipo_Cliente.Size = New System.Drawing.Size(100, 22)
        Me.Tipo_Cliente.TabIndex = 198
        '
        'Codigo_Agencia_Transporte
        '
        Me.Codigo_Agencia_Transporte.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Codigo_Agencia_Transporte", True))
        Me.Codigo_Agencia_Transporte.Location = New System.Drawing.Point(552, 201)
        Me.Codigo_Agencia_Transporte.Name = "Codigo_Agencia_Transporte"
        Me.Codigo_Agencia_Transporte.Size = New System.Drawing.Size(100, 22)
        Me.Codigo_Agencia_Transporte.TabIndex = 199
        '
        'Tarifa_Cliente
        '
        Me.Tarifa_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Tarifa_Cliente", True))
        Me.Tarifa_Cliente.Location = New System.Drawing.Point(552, 228)
        Me.Tarifa_Cliente.Name = "Tarifa_Cliente"
        Me.Tarifa_Cliente.Size = New System.Drawing.Size(100, 22)
        Me.Tarifa_Cliente.TabIndex = 200
        '
        'Codigo_Iva
        '
        Me.Codigo_Iva.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Codigo_Iva", True))
        Me.Codigo_Iva.Location = New System.Drawing.Point(552, 255)
        Me.Codigo_Iva.Name = "Codigo_Iva"
        Me.Codigo_Iva.Size = New System.Drawing.Size(100, 22)
        Me.Codigo_Iva.TabIndex = 201
        '
        'Zona
        '
        Me.Zona.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Zona", True))
        Me.Zona.Location = New System.Drawing.Point(552, 282)
        Me.Zona.Name = "Zona"
        Me.Zona.Size = New System.Drawing.Size(100, 22)
        Me.Zona.TabIndex = 202
        '
        'Forma_Pago
        '
        Me.Forma_Pago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Forma_Pago", True))
        Me.Forma_Pago.Location = New System.Drawing.Point(552, 309)
        Me.Forma_Pago.Name = "Forma_Pago"
        Me.Forma_Pago.Size = New System.Drawing.Size(100, 22)
        Me.Forma_Pago.TabIndex = 203
        '
        'Tipo_Remesa
        '
        Me.Tipo_Remesa.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Tipo_Remesa", True))
        Me.Tipo_Remesa.Location = New System.Drawing.Point(552, 336)
        Me.Tipo_Remesa.Name = "Tipo_Remesa"
        Me.Tipo_Remesa.Size = New System.Drawing.Size(100, 22)
        Me.Tipo_Remesa.TabIndex = 204
        '
        'Codigo_PostalLabel
        '
        Me.Codigo_PostalLabel.Location = New System.Drawing.Point(402, 366)
        Me.Codigo_PostalLabel.Name = "Codigo_PostalLabel"
        Me.Codigo_PostalLabel.Size = New System.Drawing.Size(140, 18)
        Me.Codigo_PostalLabel.TabIndex = 205
        Me.Codigo_PostalLabel.Text = "Codigo Postal"
        '
        'Codigo_Postal
        '
        Me.Codigo_Postal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Codigo_Postal", True))
        Me.Codigo_Postal.Location = New System.Drawing.Point(552, 363)
        Me.Codigo_Postal.Name = "Codigo_Postal"
        Me.Codigo_Postal.Size = New System.Drawing.Size(220, 22)
        Me.Codigo_Postal.TabIndex = 206
        '
        'Codigo_Postal_Envio
        '
        Me.Codigo_Postal_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Codigo_Postal_Envio", True))
        Me.Codigo_Postal_Envio.Location = New System.Drawing.Point(552, 390)
        Me.Codigo_Postal_Envio.Name = "Codigo_Postal_Envio"
        Me.Codigo_Postal_Envio.Size = New System.Drawing.Size(220, 22)
        Me.Codigo_Postal_Envio.TabIndex = 207
        '
        'Codigo_Postal_Trazabilidad
        '
        Me.Codigo_Postal_Trazabilidad.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Codigo_Postal_Trazabilidad", True))
        Me.Codigo_Postal_Trazabilidad.Location = New System.Drawing.Point(162, 12)
        Me.Codigo_Postal_Trazabilidad.Name = "Codigo_Postal_Trazabilidad"
        Me.Codigo_Postal_Trazabilidad.Size = New System.Drawing.Size(220, 22)
        Me.Codigo_Postal_Trazabilidad.TabIndex = 208
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(12, 39)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(140, 18)
        Me.Label24.TabIndex = 209
        Me.Label24.Text = "Label24"
        '
        'Nombre_Fiscal_Largo
        '
        Me.Nombre_Fiscal_Largo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Nombre_Fiscal_Largo", True))
        Me.Nombre_Fiscal_Largo.Location = New System.Drawing.Point(162, 66)
        Me.Nombre_Fiscal_Largo.Name = "Nombre_Fiscal_Largo"
        Me.Nombre_Fiscal_Largo.Size = New System.Drawing.Size(220, 22)
        Me.Nombre_Fiscal_Largo.TabIndex = 210
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 18)
        Me.Label1.TabIndex = 211
        Me.Label1.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 18)
        Me.Label2.TabIndex = 212
        Me.Label2.Text = "Label2"
        '
        'TaxIdLabel
        '
        Me.TaxIdLabel.Location = New System.Drawing.Point(12, 147)
        Me.TaxIdLabel.Name = "TaxIdLabel"
        Me.TaxIdLabel.Size = New System.Drawing.Size(140, 18)
        Me.TaxIdLabel.TabIndex = 213
        Me.TaxIdLabel.Text = "TaxId"
        '
        'ContactLabel
        '
        Me.ContactLabel.Location = New System.Drawing.Point(12, 174)
        Me.ContactLabel.Name = "ContactLabel"
        Me.ContactLabel.Size = New System.Drawing.Size(140, 18)
        Me.ContactLabel.TabIndex = 214
        Me.ContactLabel.Text = "Contact"
        '
        'BankAccountLabel
        '
        Me.BankAccountLabel.Location = New System.Drawing.Point(12, 201)
        Me.BankAccountLabel.Name = "BankAccountLabel"
        Me.BankAccountLabel.Size = New System.Drawing.Size(140, 18)
        Me.BankAccountLabel.TabIndex = 215
        Me.BankAccountLabel.Text = "BankAccount"
        '
        'BankLabel
        '
        Me.BankLabel.Location = New System.Drawing.Point(12, 228)
        Me.BankLabel.Name = "BankLabel"
        Me.BankLabel.Size = New System.Drawing.Size(140, 18)
        Me.BankLabel.TabIndex = 216
        Me.BankLabel.Text = "Bank"
        '
        'MunicipalityLabel
        '
        Me.MunicipalityLabel.Location = New System.Drawing.Point(12, 255)
        Me.MunicipalityLabel.Name = "MunicipalityLabel"
        Me.MunicipalityLabel.Size = New System.Drawing.Size(140, 18)
        Me.MunicipalityLabel.TabIndex = 217
        Me.MunicipalityLabel.Text = "Municipality"
        '
        'AddressLabel2
        '
        Me.AddressLabel2.Location = New System.Drawing.Point(12, 282)
        Me.AddressLabel2.Name = "AddressLabel2"
        Me.AddressLabel2.Size = New System.Drawing.Size(140, 18)
        Me.AddressLabel2.TabIndex = 218
        Me.AddressLabel2.Text = "AddressLabel2"
        '
        'ZipCodeLabel
        '
        Me.ZipCodeLabel.Location = New System.Drawing.Point(12, 309)
        Me.ZipCodeLabel.Name = "ZipCodeLabel"
        Me.ZipCodeLabel.Size = New System.Drawing.Size(140, 18)
        Me.ZipCodeLabel.TabIndex = 219
        Me.ZipCodeLabel.Text = "ZipCode"
        '
        'TaxCodeLabel
        '
        Me.TaxCodeLabel.Location = New System.Drawing.Point(12, 336)
        Me.TaxCodeLabel.Name = "TaxCodeLabel"
        Me.TaxCodeLabel.Size = New System.Drawing.Size(140, 18)
        Me.TaxCodeLabel.TabIndex = 220
        Me.TaxCodeLabel.Text = "TaxCode"
        '
        'DaysExpiry4Label
        '
        Me.DaysExpiry4Label.Location = New System.Drawing.Point(12, 363)
        Me.DaysExpiry4Label.Name = "DaysExpiry4Label"
        Me.DaysExpiry4Label.Size = New System.Drawing.Size(140, 18)
        Me.DaysExpiry4Label.TabIndex = 221
        Me.DaysExpiry4Label.Text = "DaysExpiry4"
        '
        'DaysExpiry2Label
        '
        Me.DaysExpiry2Label.Location = New System.Drawing.Point(12, 390)
        Me.DaysExpiry2Label.Name = "DaysExpiry2Label"
        Me.DaysExpiry2Label.Size = New System.Drawing.Size(140, 18)
        Me.DaysExpiry2Label.TabIndex = 222
        Me.DaysExpiry2Label.Text = "DaysExpiry2"
        '
        'DateExpiry4Label
        '
        Me.DateExpiry4Label.Location = New System.Drawing.Point(402, 12)
        Me.DateExpiry4Label.Name = "DateExpiry4Label"
        Me.DateExpiry4Label.Size = New System.Drawing.Size(140, 18)
        Me.DateExpiry4Label.TabIndex = 223
        Me.DateExpiry4Label.Text = "DateExpiry4"
        '
        'DateExpiry2Label
        '
        Me.DateExpiry2Label.Location = New System.Drawing.Point(402, 39)
        Me.DateExpiry2Label.Name = "DateExpiry2Label"
        Me.DateExpiry2Label.Size = New System.Drawing.Size(140, 18)
        Me.DateExpiry2Label.TabIndex = 224
        Me.DateExpiry2Label.Text = "DateExpiry2"
        '
        'EndDate4Label
        '
        Me.EndDate4Label.Location = New System.Drawing.Point(402, 66)
        Me.EndDate4Label.Name = "EndDate4Label"
        Me.EndDate4Label.Size = New System.Drawing.Size(140, 18)
        Me.EndDate4Label.TabIndex = 225
        Me.EndDate4Label.Text = "EndDate4"
        '
        'CreditLabel
        '
        Me.CreditLabel.Location = New System.Drawing.Point(402, 93)
        Me.CreditLabel.Name = "CreditLabel"
        Me.CreditLabel.Size = New System.Drawing.Size(140, 18)
        Me.CreditLabel.TabIndex = 226
        Me.CreditLabel.Text = "Credit"
        '
        'Total_Credito_PendienteLabel
        '
        Me.Total_Credito_PendienteLabel.Location = New System.Drawing.Point(402, 120)
        Me.Total_Credito_PendienteLabel.Name = "Total_Credito_PendienteLabel"
        Me.Total_Credito_PendienteLabel.Size = New System.Drawing.Size(140, 18)
        Me.Total_Credito_PendienteLabel.TabIndex = 227
        Me.Total_Credito_PendienteLabel.Text = "Total Credito Pendiente"
        '
        'Importe_Pendiente_FacturasLabel
        '
        Me.Importe_Pendiente_FacturasLabel.Location = New System.Drawing.Point(402, 147)
        Me.Importe_Pendiente_FacturasLabel.Name = "Importe_Pendiente_FacturasLabel"
        Me.Importe_Pendiente_FacturasLabel.Size = New System.Drawing.Size(140, 18)
        Me.Importe_Pendiente_FacturasLabel.TabIndex = 228
        Me.Importe_Pendiente_FacturasLabel.Text = "Importe Pendiente Facturas"
        '
        'Importe_Pendiente_AlbaranesLabel
        '
        Me.Importe_Pendiente_AlbaranesLabel.Location = New System.Drawing.Point(402, 174)
        Me.Importe_Pendiente_AlbaranesLabel.Name = "Importe_Pendiente_AlbaranesLabel"
        Me.Importe_Pendiente_AlbaranesLabel.Size = New System.Drawing.Size(140, 18)
        Me.Importe_Pendiente_AlbaranesLabel.TabIndex = 229
        Me.Importe_Pendiente_AlbaranesLabel.Text = "Importe Pendiente Albaranes"
        '
        'Importe_Pendiente_PedidosLabel
        '
        Me.Importe_Pendiente_PedidosLabel.Location = New System.Drawing.Point(402, 201)
        Me.Importe_Pendiente_PedidosLabel.Name = "Importe_Pendiente_PedidosLabel"
        Me.Importe_Pendiente_PedidosLabel.Size = New System.Drawing.Size(140, 18)
        Me.Importe_Pendiente_PedidosLabel.TabIndex = 230
        Me.Importe_Pendiente_PedidosLabel.Text = "Importe Pendiente Pedidos"
        '
        'BlockDateLabel
        '
        Me.BlockDateLabel.Location = New System.Drawing.Point(402, 228)
        Me.BlockDateLabel.Name = "BlockDateLabel"
        Me.BlockDateLabel.Size = New System.Drawing.Size(140, 18)
        Me.BlockDateLabel.TabIndex = 231
        Me.BlockDateLabel.Text = "BlockDate"
        '
        'MinimumLabel
        '
        Me.MinimumLabel.Location = New System.Drawing.Point(402, 255)
        Me.MinimumLabel.Name = "MinimumLabel"
        Me.MinimumLabel.Size = New System.Drawing.Size(140, 18)
        Me.MinimumLabel.TabIndex = 232
        Me.MinimumLabel.Text = "Minimum"
        '
        'CommercialLabel
        '
        Me.CommercialLabel.Location = New System.Drawing.Point(402, 282)
        Me.CommercialLabel.Name = "CommercialLabel"
        Me.CommercialLabel.Size = New System.Drawing.Size(140, 18)
        Me.CommercialLabel.TabIndex = 233
        Me.CommercialLabel.Text = "Commercial"
        '
        'PaymentNoteLabel
        '
        Me.PaymentNoteLabel.Location = New System.Drawing.Point(402, 309)
        Me.PaymentNoteLabel.Name = "PaymentNoteLabel"
        Me.PaymentNoteLabel.Size = New System.Drawing.Size(140, 18)
        Me.PaymentNoteLabel.TabIndex = 234
        Me.PaymentNoteLabel.Text = "PaymentNote"
        '
        'ClaimLabel
        '
        Me.ClaimLabel.Location = New System.Drawing.Point(402, 336)
        Me.ClaimLabel.Name = "ClaimLabel"
        Me.ClaimLabel.Size = New System.Drawing.Size(140, 18)
        Me.ClaimLabel.TabIndex = 235
        Me.ClaimLabel.Text = "Claim"
        '
        'ShipDaysLabel
        '
        Me.ShipDaysLabel.Location = New System.Drawing.Point(402, 363)
        Me.ShipDaysLabel.Name = "ShipDaysLabel"
        Me.ShipDaysLabel.Size = New System.Drawing.Size(140, 18)
        Me.ShipDaysLabel.TabIndex = 236
        Me.ShipDaysLabel.Text = "ShipDays"
        '
        'TpvLabel
        '
        Me.TpvLabel.Location = New System.Drawing.Point(402, 390)
        Me.TpvLabel.Name = "TpvLabel"
        Me.TpvLabel.Size = New System.Drawing.Size(140, 18)
        Me.TpvLabel.TabIndex = 237
        Me.TpvLabel.Text = "Tpv"
        '
        'PostalCodeTrackLabel
        '
        Me.PostalCodeTrackLabel.Location = New System.Drawing.Point(12, 12)
        Me.PostalCodeTrackLabel.Name = "PostalCodeTrackLabel"
        Me.PostalCodeTrackLabel.Size = New System.Drawing.Size(140, 18)
        Me.PostalCodeTrackLabel.TabIndex = 238
        Me.PostalCodeTrackLabel.Text = "PostalCodeTrack"
        '
        'ResponsibleLabel2
        '
        Me.ResponsibleLabel2.Location = New System.Drawing.Point(12, 39)
        Me.ResponsibleLabel2.Name = "ResponsibleLabel2"
        Me.ResponsibleLabel2.Size = New System.Drawing.Size(140, 18)
        Me.ResponsibleLabel2.TabIndex = 239
        Me.ResponsibleLabel2.Text = "ResponsibleLabel2"
        '
        'CreditNoteLabel
        '
        Me.CreditNoteLabel.Location = New System.Drawing.Point(12, 66)
        Me.CreditNoteLabel.Name = "CreditNoteLabel"
        Me.CreditNoteLabel.Size = New System.Drawing.Size(140, 18)
        Me.CreditNoteLabel.TabIndex = 240
        Me.CreditNoteLabel.Text = "CreditNote"
        '
        'PersonLabel
        '
        Me.PersonLabel.Location = New System.Drawing.Point(12, 93)
        Me.PersonLabel.Name = "PersonLabel"
        Me.PersonLabel.Size = New System.Drawing.Size(140, 18)
        Me.PersonLabel.TabIndex = 241
        Me.PersonLabel.Text = "Person"
        '
        'BlockTypeLabel
        '
        Me.BlockTypeLabel.Location = New System.Drawing.Point(12, 120)
        Me.BlockTypeLabel.Name = "BlockTypeLabel"
        Me.BlockTypeLabel.Size = New System.Drawing.Size(140, 18)
        Me.BlockTypeLabel.TabIndex = 242
        Me.BlockTypeLabel.Text = "BlockType"
        '
        'RetentionLabel
        '
        Me.RetentionLabel.Location = New System.Drawing.Point(12, 147)
        Me.RetentionLabel.Name = "RetentionLabel"
        Me.RetentionLabel.Size = New System.Drawing.Size(140, 18)
        Me.RetentionLabel.TabIndex = 243
        Me.RetentionLabel.Text = "Retention"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 174)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 18)
        Me.Label5.TabIndex = 244
        Me.Label5.Text = "Label5"
        '
        'BillingLabel
        '
        Me.BillingLabel.Location = New System.Drawing.Point(12, 201)
        Me.BillingLabel.Name = "BillingLabel"
        Me.BillingLabel.Size = New System.Drawing.Size(140, 18)
        Me.BillingLabel.TabIndex = 245
        Me.BillingLabel.Text = "Billing"
        '
        'GridPersonasContacto
        '
        Me.GridPersonasContacto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridPersonasContacto.DataSource = Me.DiscountBindingSource
        Me.GridPersonasContacto.Name = "GridPersonasContacto"
        Me.GridPersonasContacto.TabIndex = 246
        '
        'GridClientes_Delegaciones
        '
        Me.GridClientes_Delegaciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridClientes_Delegaciones.DataSource = Me.ShippingBindingSource
        Me.GridClientes_Delegaciones.Name = "GridClientes_Delegaciones"
        Me.GridClientes_Delegaciones.TabIndex = 247
        '
        'GridClientes_PreciosPactadosArticulos
        '
        Me.GridClientes_PreciosPactadosArticulos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridClientes_PreciosPactadosArticulos.DataSource = Me.BloqueoBindingSource
        Me.GridClientes_PreciosPactadosArticulos.Name = "GridClientes_PreciosPactadosArticulos"
        Me.GridClientes_PreciosPactadosArticulos.TabIndex = 248
        '
        'CustomerEditForm
        '
        Me.ClientSize = New System.Drawing.Size(830, 530)
        Me.PanelPpal.Controls.Add(Me.MainToolStrip)
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.Name = "CustomerEditForm"
        Me.GeneralTabPage.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.VacationTabPage.ResumeLayout(False)
        Me.CreditoTabPage.ResumeLayout(False)
        Me.TrazabilidadTabPage.ResumeLayout(False)
        Me.PublicidadTabPage.ResumeLayout(False)
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.UltraTabPageControl7.ResumeLayout(False)
        CType(Me.DsClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BloqueoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShippingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiscountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridPersonasContacto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridClientes_Delegaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridClientes_PreciosPactadosArticulos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents _tabBar As CapaUtil.TellaNoPestanya
    Friend WithEvents _sharedControlsPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents _secondTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _thirdTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _fourthTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _fifthTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _groupBoxIdentity As System.Windows.Forms.GroupBox
    Friend WithEvents _panelMain As System.Windows.Forms.Panel
    Friend WithEvents _fiscalNameEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _customersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _customersDataSet As CapaDatos.DsClientes
    Friend WithEvents _codeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _codeSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _address2Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _addressEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _tradeNameEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _webEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _emailEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _faxEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _phone2Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _mobilePhoneEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _landlinePhoneEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _nifEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _provinceEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _townEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _maintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents _searchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _secondBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _groupBoxShipping As System.Windows.Forms.GroupBox
    Friend WithEvents _shippingMethodEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _shippingEmailEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _shippingFaxEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _shippingPhone2Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _shippingPhone1Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _shippingProvinceEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _shippingTownEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _shippingAddress2Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _shippingAddress1Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _agencyMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents _agencySearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _agencyLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _shippingTownsButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents _shippingPostalSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _thirdBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _groupBoxDiscounts As System.Windows.Forms.GroupBox
    Friend WithEvents _discountEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _surchargeCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _onePerNoteCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _sixthTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _invoiceCopiesEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _groupBoxBalances As System.Windows.Forms.GroupBox
    Friend WithEvents _pendingInvoicesLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _pendingNotesLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _pendingOrdersLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _availableCreditLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _maxCreditEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _pendingCreditLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _groupBoxVacations As System.Windows.Forms.GroupBox
    Friend WithEvents _vacationStart4Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationStart3Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationStart2Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationStart1Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationEnd3Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationEnd2Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationEnd1Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationEnd4Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationDue2Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationDue1Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationDue4Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationDue3Editor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _vacationDays4Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _vacationDays2Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _vacationDays3Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _vacationDays1Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _noInvoicesOnVacationCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _noNotesOnVacationCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _noOrdersOnVacationCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _groupBoseldaFen As System.Windows.Forms.GroupBox
    Friend WithEvents _ledgerAccountEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _paymentDay2Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _withholdingCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _paymentDay1Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _withholdingPercentEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _paymentMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents _paymentLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _representativeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _representativeMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents _representativeSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _representativeLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _commissionMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents _commissionSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _commissionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _commissionPercentEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _blockEndEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _blockStartEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _blockReasonEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _blockSalesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _minimumToInvoiceEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _groupBoxBilling As System.Windows.Forms.GroupBox
    Friend WithEvents _fourthBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _seventhTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _groupBoxTpvBilling As System.Windows.Forms.GroupBox
    Friend WithEvents _tpvBillingOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents _groupBoxTraceability As System.Windows.Forms.GroupBox
    Friend WithEvents _traceabilityEmailEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _traceabilityPhone2Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _traceabilityPhone1Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _traceabilityTownEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _traceabilityAddressEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _traceabilityManagerEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _traceabilityMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents _traceabilitySearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _eighthTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _groupBoxBlocking As System.Windows.Forms.GroupBox
    Friend WithEvents _blockOverCreditCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _ninthTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _groupBoxDates As System.Windows.Forms.GroupBox
    Friend WithEvents _firstDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _secondDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _creationDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _countryEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _noEmailDocumentsCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _blockingPersonEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _commercialWithholdingPercentEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _useDelegationShippingCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _onePerDelegationCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _delegationLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _delegationMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents _delegationSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _tpvTariffOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents _tpvSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _tpvMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents _tpvLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _creditRiskEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _groupBoxTpvSettings As System.Windows.Forms.GroupBox
    Friend WithEvents _unvaluedNotesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _applyTpvOffersCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _priceTypeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _regularCustomerCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _blinkingLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents _tpvDocumentLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _tpvDocumentSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _tpvDocumentsOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents _tpvSeriesEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _sendAdvertisingEmailCheck As CapaUtil.TellaNoEditorCheck
    Private Label1 As System.Windows.Forms.Label
    Private WebLabel As System.Windows.Forms.Label
    Private E_MailLabel As System.Windows.Forms.Label
    Private FaxLabel As System.Windows.Forms.Label
    Private Telefono2Label As System.Windows.Forms.Label
    Private Tel_MovilLabel As System.Windows.Forms.Label
    Private Tel_FijoLabel As System.Windows.Forms.Label
    Private NifLabel As System.Windows.Forms.Label
    Private ProvinciaLabel As System.Windows.Forms.Label
    Private PoblacionLabel As System.Windows.Forms.Label
    Private Codigo_PostalLabel As System.Windows.Forms.Label
    Private DireccionLabel As System.Windows.Forms.Label
    Private Nombre_ComercialLabel As System.Windows.Forms.Label
    Private Label2 As System.Windows.Forms.Label
    Private TaxIdLabel As System.Windows.Forms.Label
    Private Forma_EnvioLabel As System.Windows.Forms.Label
    Private EMail_EnvioLabel As System.Windows.Forms.Label
    Private ContactLabel As System.Windows.Forms.Label
    Private BankAccountLabel As System.Windows.Forms.Label
    Private BankLabel As System.Windows.Forms.Label
    Private Provincia_EnvioLabel As System.Windows.Forms.Label
    Private MunicipalityLabel As System.Windows.Forms.Label
    Private AddressLabel2 As System.Windows.Forms.Label
    Private Direccion1_EnvioLabel As System.Windows.Forms.Label
    Private DescuentoLabel As System.Windows.Forms.Label
    Private ZipCodeLabel As System.Windows.Forms.Label
    Private CodigoLabel As System.Windows.Forms.Label
    Private Nombre_FiscalLabel As System.Windows.Forms.Label
    Private TaxCodeLabel As System.Windows.Forms.Label
    Private Num_Copias_FraLabel As System.Windows.Forms.Label
    Private DaysExpiry4Label As System.Windows.Forms.Label
    Private DaysExpiry2Label As System.Windows.Forms.Label
    Private DateExpiry4Label As System.Windows.Forms.Label
    Private Dias_Vto_Vacaciones3Label As System.Windows.Forms.Label
    Private DateExpiry2Label As System.Windows.Forms.Label
    Private Dias_Vto_Vacaciones1Label As System.Windows.Forms.Label
    Private Fecha_Vto_Vacaciones3Label As System.Windows.Forms.Label
    Private EndDate4Label As System.Windows.Forms.Label
    Private Fecha_Vto_Vacaciones1Label As System.Windows.Forms.Label
    Private Fecha_Final_Vacaciones3Label As System.Windows.Forms.Label
    Private Fecha_Final_Vacaciones2Label As System.Windows.Forms.Label
    Private Fecha_Final_Vacaciones1Label As System.Windows.Forms.Label
    Private Fecha_Inicio_Vacaciones4Label As System.Windows.Forms.Label
    Private Fecha_Inicio_Vacaciones3Label As System.Windows.Forms.Label
    Private Fecha_Inicio_Vacaciones2Label As System.Windows.Forms.Label
    Private Fecha_Inicio_Vacaciones1Label As System.Windows.Forms.Label
    Private CreditLabel As System.Windows.Forms.Label
    Private Imp_Max_CreditoLabel As System.Windows.Forms.Label
    Private Total_Credito_PendienteLabel As System.Windows.Forms.Label
    Private Importe_Pendiente_FacturasLabel As System.Windows.Forms.Label
    Private Importe_Pendiente_AlbaranesLabel As System.Windows.Forms.Label
    Private Importe_Pendiente_PedidosLabel As System.Windows.Forms.Label
    Private Fecha_Final_BloqueoLabel As System.Windows.Forms.Label
    Private BlockDateLabel As System.Windows.Forms.Label
    Private MinimumLabel As System.Windows.Forms.Label
    Private CommercialLabel As System.Windows.Forms.Label
    Private Porcen_ComisionLabel As System.Windows.Forms.Label
    Private RepresentanteLabel As System.Windows.Forms.Label
    Private Dia_Pago2Label As System.Windows.Forms.Label
    Private PaymentNoteLabel As System.Windows.Forms.Label
    Private Dia_Pago1Label As System.Windows.Forms.Label
    Private ClaimLabel As System.Windows.Forms.Label
    Private ShipDaysLabel As System.Windows.Forms.Label
    Private Minimo_A_FacturarLabel As System.Windows.Forms.Label
    Private TpvLabel As System.Windows.Forms.Label
    Private Facturar_Desde_Tpv_Que_HacerLabel As System.Windows.Forms.Label
    Private EMail_TrazabilidadLabel As System.Windows.Forms.Label
    Private Telefono2_TrazabilidadLabel As System.Windows.Forms.Label
    Private Telefono1_TrazabilidadLabel As System.Windows.Forms.Label
    Private Poblacion_TrazabilidadLabel As System.Windows.Forms.Label
    Private PostalCodeTrackLabel As System.Windows.Forms.Label
    Private Direccion_TrazabilidadLabel As System.Windows.Forms.Label
    Private Responsable_TrazabilidadLabel As System.Windows.Forms.Label
    Private ObservacionesLabel As System.Windows.Forms.Label
    Private ResponsibleLabel2 As System.Windows.Forms.Label
    Private CreditNoteLabel As System.Windows.Forms.Label
    Private Fecha_AltaLabel As System.Windows.Forms.Label
    Private PaisLabel As System.Windows.Forms.Label
    Private PersonLabel As System.Windows.Forms.Label
    Private Persona_QueEfectua_BloqueoVentasLabel As System.Windows.Forms.Label
    Private BlockTypeLabel As System.Windows.Forms.Label
    Private Porcen_Retencion_ComercialLabel As System.Windows.Forms.Label
    Private RetentionLabel As System.Windows.Forms.Label
    Private Tpv_QueTarifaAplicarLabel As System.Windows.Forms.Label
    Private Label5 As System.Windows.Forms.Label
    Private BillingLabel As System.Windows.Forms.Label
    Private Serie_Venta_TpvLabel As System.Windows.Forms.Label
    Friend WithEvents _thirdLabel As System.Windows.Forms.Label
    Friend WithEvents _tenthTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _groupBoxBank As System.Windows.Forms.GroupBox
    Friend WithEvents _eighthLabel As System.Windows.Forms.Label
    Friend WithEvents _bankCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents _bankEmailLabel As System.Windows.Forms.Label
    Friend WithEvents _bankEmailEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _bankPhoneLabel As System.Windows.Forms.Label
    Friend WithEvents _bankPhoneEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _bankTownLabel As System.Windows.Forms.Label
    Friend WithEvents _bankTownEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _bankAddressLabel As System.Windows.Forms.Label
    Friend WithEvents _bankAddressEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _bankNameLabel As System.Windows.Forms.Label
    Friend WithEvents _bankNameEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _fourthLabel As System.Windows.Forms.Label
    Friend WithEvents _ibanStartEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _accountLabel As System.Windows.Forms.Label
    Friend WithEvents _accountEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _bankAccountCaption As System.Windows.Forms.Label
    Friend WithEvents _sepaPreviousAccountEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _sepaPreviousIbanEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _eleventhLabel As System.Windows.Forms.Label
    Friend WithEvents _sepaBicEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _sepaReceiptStatusOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents _twelfthLabel As System.Windows.Forms.Label
    Friend WithEvents _sepaMandateCodeEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _sepaNotifyBankChangeCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _thirteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _sepaMandateDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _sepaMandateRefCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _fourteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _sepaCountryCodeEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _sepaNotifyAccountChangeCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _toolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents _firstToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _secondToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _thirdToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _firstButton As System.Windows.Forms.Button
    Friend WithEvents _secondButton As System.Windows.Forms.Button
    Friend WithEvents _associatedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _hiddenLabel As System.Windows.Forms.Label
    Friend WithEvents _fourthToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _noteWarningsEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _remarksEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _remarksAssociatedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _remarksSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _remarksCaption As System.Windows.Forms.Label
    Friend WithEvents _remarksAuxLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _remarksAuxSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _sixteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _tpvSeries3Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _tpvSeries2Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _seriesSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _seriesLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents _seriesCaption As System.Windows.Forms.Label
    Friend WithEvents _departmentProfileEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _eighteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _cardExpiryEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _nineteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _inactiveReasonEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _inactiveCustomerCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _fifthToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _prepaidCardLocalIdEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _prepaidCaption As System.Windows.Forms.Label
    Friend WithEvents _prepaidNoteLabel As System.Windows.Forms.Label
    Friend WithEvents _documentTypeCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents _twentyFirstLabel As System.Windows.Forms.Label
    Friend WithEvents _alternateCodeEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _twentySecondLabel As System.Windows.Forms.Label
    Friend WithEvents _residenceCountryCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents _twentyThirdLabel As System.Windows.Forms.Label
    Friend WithEvents _birthDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _sixthToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _customerTypeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _transportAgencyCodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _customerTariffEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _tariffSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _vatCodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _zoneEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _paymentMethodEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _remittanceTypeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _postalCodeEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _shippingPostalCodeEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _traceabilityPostalCodeEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _twentyFourthLabel As System.Windows.Forms.Label
    Friend WithEvents _longFiscalNameEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents GridPersonasContacto As CapaUtil.TellaNoGrid
    Friend WithEvents GridClientes_Delegaciones As CapaUtil.TellaNoGrid
    Friend WithEvents GridClientes_PreciosPactadosArticulos As CapaUtil.TellaNoGrid
End Class
