Partial Class CustomerEditForm2
    Inherits CapaUtil.zFormBase

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim Tipo_PrecioLabel1 As System.Windows.Forms.Label
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cargo")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E_mail")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha3 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Sin_Iva")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Con_Iva")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Inicial")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Final")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Comision")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha4 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.GeneralTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Tipo_Cliente = New CapaUtil.TellaNoEditorNumerico()
        Me.ClientBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.DsClientes = New CapaDatos.DsClientes()
        Me.Codigo_Postal = New CapaUtil.TellaNoEditorTexto()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Fecha_Nacimiento = New CapaUtil.TellaNoEditorFecha()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CodigoPaisResidencia_Cliente = New CapaUtil.TellaNoEditorCombo()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TipoDocumento_Cliente = New CapaUtil.TellaNoEditorCombo()
        Me.Numero_Identificacion_Local_TarjetasPrepago = New CapaUtil.TellaNoEditorTexto()
        Me.CaptionLabelThree = New System.Windows.Forms.Label()
        Me.BuscarBancoButton = New System.Windows.Forms.Button()
        Me.BuscarCuentaButton = New System.Windows.Forms.Button()
        Me.BancoLabelAsociado = New CapaUtil.TellaNoLabelAsociado()
        Me.BancoLabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LimiteCredito = New CapaUtil.TellaNoEditorNumerico()
        Me.Tipo_PrecioLabel2 = New System.Windows.Forms.Label()
        Me.LoyaltyNumeric = New CapaUtil.TellaNoEditorNumerico()
        Me.Cliente_Habitual = New CapaUtil.TellaNoEditorCheck()
        Me.Enviar_Email_Publicidad = New CapaUtil.TellaNoEditorCheck()
        Me.BlinkingLabel = New CapaUtil.TellaNoLabelParpadeo()
        Me.EmailLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.EmailMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.EmailSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.TarifaLabel = New System.Windows.Forms.Label()
        Me.NoEnviar_Documentacion_Email = New CapaUtil.TellaNoEditorCheck()
        Me.PaisLabel = New System.Windows.Forms.Label()
        Me.Pais = New CapaUtil.TellaNoEditorTexto()
        Me.Fecha_AltaLabel = New System.Windows.Forms.Label()
        Me.Fecha_Alta = New CapaUtil.TellaNoEditorFecha()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GridPersonasContacto = New CapaUtil.TellaNoGrid()
        Me.DiscountBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.PopulationMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.PopulationSearchButton = New CapaUtil.TellaNoBotonBuscador()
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
        Me.Codigo_PostalLabel = New System.Windows.Forms.Label()
        Me.Direccion2 = New CapaUtil.TellaNoEditorTexto()
        Me.DireccionLabel = New System.Windows.Forms.Label()
        Me.Direccion = New CapaUtil.TellaNoEditorTexto()
        Me.Nombre_ComercialLabel = New System.Windows.Forms.Label()
        Me.Nombre_Comercial = New CapaUtil.TellaNoEditorTexto()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Tipo_Remesa = New CapaUtil.TellaNoEditorNumerico()
        Me.Forma_Pago = New CapaUtil.TellaNoEditorNumerico()
        Me.Tarifa_Cliente = New CapaUtil.TellaNoEditorNumerico()
        Me.Codigo_Iva = New CapaUtil.TellaNoEditorNumerico()
        Me.Zona = New CapaUtil.TellaNoEditorNumerico()
        Me.Recargo_Equiv = New CapaUtil.TellaNoEditorCheck()
        Me.MtoTarifa = New CapaUtil.TellaNoBotonMto()
        Me.Cuenta_PGC = New CapaUtil.TellaNoEditorTexto()
        Me.RetencionLabel = New System.Windows.Forms.Label()
        Me.Porcen_Retencion_ComercialLabel = New System.Windows.Forms.Label()
        Me.Porcen_Retencion_Comercial = New CapaUtil.TellaNoEditorNumerico()
        Me.Retencion = New CapaUtil.TellaNoEditorCheck()
        Me.Porcen_Retencion = New CapaUtil.TellaNoEditorNumerico()
        Me.CuentaBancariaLabel = New System.Windows.Forms.Label()
        Me.Dia_Pago2Label = New System.Windows.Forms.Label()
        Me.Dia_Pago2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Dia_Pago1Label = New System.Windows.Forms.Label()
        Me.Dia_Pago1 = New CapaUtil.TellaNoEditorNumerico()
        Me.TariffAssociatedSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.TariffAssociatedMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.AccountLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.IdiomaLabel = New System.Windows.Forms.Label()
        Me.AccountSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.AccountMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.AccountNameLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.ZonaLabel = New System.Windows.Forms.Label()
        Me.TarifaBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.TariffAssociatedLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Albaranes_No_Valorados = New CapaUtil.TellaNoEditorCheck()
        Me.CommissionMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.CommissionSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.CommissionLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.MonedaLabel = New System.Windows.Forms.Label()
        Me.Porcen_ComisionLabel = New System.Windows.Forms.Label()
        Me.Porcen_Comision = New CapaUtil.TellaNoEditorNumerico()
        Me.RepresentativeMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.RepresentativeSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.RepresentativeLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.RepresentanteLabel = New System.Windows.Forms.Label()
        Me.Representante = New CapaUtil.TellaNoEditorNumerico()
        Me.Una_Fra_Por_Albaran = New CapaUtil.TellaNoEditorCheck()
        Me.DiscountMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.DiscountSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.DiscountLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Num_Copias_FraLabel = New System.Windows.Forms.Label()
        Me.Num_Copias_Fra = New CapaUtil.TellaNoEditorNumerico()
        Me.FormaPagoLabel = New System.Windows.Forms.Label()
        Me.DescuentoLabel = New System.Windows.Forms.Label()
        Me.Descuento = New CapaUtil.TellaNoEditorNumerico()
        Me.ImporteMinimoLabel = New System.Windows.Forms.Label()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SEPA_Codigo_Pais = New CapaUtil.TellaNoEditorTexto()
        Me.SEPA_Comunicar_Ref_Mandato = New CapaUtil.TellaNoEditorCheck()
        Me.SEPA_Fecha_Mandato = New CapaUtil.TellaNoEditorFecha()
        Me.SEPA_Codigo_Mandato = New CapaUtil.TellaNoEditorTexto()
        Me.SEPA_Notificar_cambio_Banco = New CapaUtil.TellaNoEditorCheck()
        Me.SEPA_BIC = New CapaUtil.TellaNoEditorTexto()
        Me.SEPA_Notificar_Cambio_Cuenta = New CapaUtil.TellaNoEditorCheck()
        Me.SEPA_Estado_Recibos = New CapaUtil.TellaNoEditorOption()
        Me.SEPA_Cta_Corriente_Anterior = New CapaUtil.TellaNoEditorTexto()
        Me.SEPA_IBAM_Anterior = New CapaUtil.TellaNoEditorTexto()
        Me.Inicio_Cta_IBAN = New CapaUtil.TellaNoEditorTexto()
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
        Me.CuentaLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FormaCobroLabel = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ImpuestoLabel = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GridClientes_PreciosPactadosArticulos = New CapaUtil.TellaNoGrid()
        Me.CommissionBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.CanalVentaLabel = New System.Windows.Forms.Label()
        Me.UltraTabPageControl7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.TpvOptionsGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CodigoAlternativoCliente = New CapaUtil.TellaNoEditorTexto()
        Me.Motivo_Cliente_Inactivo = New CapaUtil.TellaNoEditorTexto()
        Me.CaptionLabelTwo = New System.Windows.Forms.Label()
        Me.Cliente_Inactivo = New CapaUtil.TellaNoEditorCheck()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Fecha_CaducidadTarjeta = New CapaUtil.TellaNoEditorFecha()
        Me.BuscadorSerieTpv = New CapaUtil.TellaNoBotonBuscador()
        Me.AssociatedLabelEditor = New CapaUtil.TellaNoLabelAsociado()
        Me.CaptionLabelOne = New System.Windows.Forms.Label()
        Me.Num_Perfil_DepArt = New CapaUtil.TellaNoEditorNumerico()
        Me.Serie_Venta_Tpv3 = New CapaUtil.TellaNoEditorTexto()
        Me.Serie_Venta_Tpv2 = New CapaUtil.TellaNoEditorTexto()
        Me.SerieLabelAsociado = New CapaUtil.TellaNoLabelAsociado()
        Me.BuscadorSerie = New CapaUtil.TellaNoBotonBuscador()
        Me.AlbaranLabel = New System.Windows.Forms.Label()
        Me.SerieTpvLabelAsociado = New CapaUtil.TellaNoLabelAsociado()
        Me.BuscadorTarifa = New CapaUtil.TellaNoBotonBuscador()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SerieLabel = New System.Windows.Forms.Label()
        Me.TariffLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.DocumentsSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Opcion_Documentos_Tpv = New CapaUtil.TellaNoEditorOption()
        Me.Serie_Venta_TpvLabel = New System.Windows.Forms.Label()
        Me.Serie_Venta_Tpv = New CapaUtil.TellaNoEditorTexto()
        Me.Tipo_Precio = New CapaUtil.TellaNoEditorNumerico()
        Me.Tpv_QueTarifaAplicarLabel = New System.Windows.Forms.Label()
        Me.Tpv_QueTarifaAplicar = New CapaUtil.TellaNoEditorOption()
        Me.Facturar_Desde_Tpv_Que_HacerLabel = New System.Windows.Forms.Label()
        Me.Facturar_Desde_Tpv_Que_Hacer = New CapaUtil.TellaNoEditorOption()
        Me.TpvTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.AvisosEnAlbaranes = New CapaUtil.TellaNoEditorTexto()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ObservacionesLabel = New System.Windows.Forms.Label()
        Me.Observaciones = New CapaUtil.TellaNoEditorTexto()
        Me.NotesTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.NotesGroupBox = New System.Windows.Forms.GroupBox()
        Me.FormatLabelLeft = New CapaUtil.TellaNoLabelFormat()
        Me.FormatLabelRight = New CapaUtil.TellaNoLabelFormat()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.EstadoLabel = New System.Windows.Forms.Label()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.Nombre_FiscalLabel = New System.Windows.Forms.Label()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.Nombre_Fiscal = New CapaUtil.TellaNoEditorTexto()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.ActionToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.ToolStripSendButton = New System.Windows.Forms.ToolStripButton()
        Me.GuardarToolButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolbarSaveButton = New System.Windows.Forms.ToolStripButton()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Nombre_Fiscal_Largo = New CapaUtil.TellaNoEditorTexto()
        Tipo_PrecioLabel1 = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Tipo_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_Nacimiento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoPaisResidencia_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoDocumento_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numero_Identificacion_Local_TarjetasPrepago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimiteCredito, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoyaltyNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pais, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_Alta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridPersonasContacto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiscountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Web, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Telefono2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel_Movil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel_Fijo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nif, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Provincia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Comercial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Tipo_Remesa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Forma_Pago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tarifa_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Iva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Zona, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cuenta_PGC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Porcen_Retencion_Comercial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Porcen_Retencion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dia_Pago2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dia_Pago1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Porcen_Comision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Representante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Copias_Fra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descuento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.SEPA_Codigo_Pais, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEPA_Fecha_Mandato, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEPA_Codigo_Mandato, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEPA_BIC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEPA_Estado_Recibos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEPA_Cta_Corriente_Anterior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEPA_IBAM_Anterior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inicio_Cta_IBAN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EMail_Banco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Telefono_Banco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion_Banco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion_Banco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Banco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cuenta_Corriente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me.GridClientes_PreciosPactadosArticulos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommissionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl7.SuspendLayout()
        Me.TpvOptionsGroupBox.SuspendLayout()
        CType(Me.CodigoAlternativoCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Motivo_Cliente_Inactivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_CaducidadTarjeta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Perfil_DepArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Serie_Venta_Tpv3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Serie_Venta_Tpv2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Opcion_Documentos_Tpv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Serie_Venta_Tpv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Precio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tpv_QueTarifaAplicar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Facturar_Desde_Tpv_Que_Hacer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TpvTabPage.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.AvisosEnAlbaranes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NotesTabPage.SuspendLayout()
        Me.NotesGroupBox.SuspendLayout()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Nombre_Fiscal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ActionToolStrip.SuspendLayout()
        CType(Me.Nombre_Fiscal_Largo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ActionToolStrip)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(937, 700)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ActionToolStrip, 0)
        '
        'Tipo_PrecioLabel1
        '
        Tipo_PrecioLabel1.AutoSize = True
        Tipo_PrecioLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tipo_PrecioLabel1.Location = New System.Drawing.Point(444, 255)
        Tipo_PrecioLabel1.Name = "Tipo_PrecioLabel1"
        Tipo_PrecioLabel1.Size = New System.Drawing.Size(24, 15)
        Tipo_PrecioLabel1.TabIndex = 8
        Tipo_PrecioLabel1.Text = "1/5"
        '
        'GeneralTabPage
        '
        Me.GeneralTabPage.Controls.Add(Me.GroupBox1)
        Me.GeneralTabPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralTabPage.Name = "UltraTabPageControl1"
        Me.GeneralTabPage.Size = New System.Drawing.Size(908, 546)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Nombre_Fiscal_Largo)
        Me.GroupBox1.Controls.Add(Me.Tipo_Cliente)
        Me.GroupBox1.Controls.Add(Me.Codigo_Postal)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Fecha_Nacimiento)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.CodigoPaisResidencia_Cliente)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.TipoDocumento_Cliente)
        Me.GroupBox1.Controls.Add(Me.Numero_Identificacion_Local_TarjetasPrepago)
        Me.GroupBox1.Controls.Add(Me.CaptionLabelThree)
        Me.GroupBox1.Controls.Add(Me.BuscarBancoButton)
        Me.GroupBox1.Controls.Add(Me.BuscarCuentaButton)
        Me.GroupBox1.Controls.Add(Me.BancoLabelAsociado)
        Me.GroupBox1.Controls.Add(Me.BancoLabel)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.LimiteCredito)
        Me.GroupBox1.Controls.Add(Me.Tipo_PrecioLabel2)
        Me.GroupBox1.Controls.Add(Me.LoyaltyNumeric)
        Me.GroupBox1.Controls.Add(Me.Cliente_Habitual)
        Me.GroupBox1.Controls.Add(Me.Enviar_Email_Publicidad)
        Me.GroupBox1.Controls.Add(Me.BlinkingLabel)
        Me.GroupBox1.Controls.Add(Me.EmailLabel)
        Me.GroupBox1.Controls.Add(Me.EmailMaintenanceButton)
        Me.GroupBox1.Controls.Add(Me.EmailSearchButton)
        Me.GroupBox1.Controls.Add(Me.TarifaLabel)
        Me.GroupBox1.Controls.Add(Me.NoEnviar_Documentacion_Email)
        Me.GroupBox1.Controls.Add(Me.PaisLabel)
        Me.GroupBox1.Controls.Add(Me.Pais)
        Me.GroupBox1.Controls.Add(Me.Fecha_AltaLabel)
        Me.GroupBox1.Controls.Add(Me.Fecha_Alta)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.GridPersonasContacto)
        Me.GroupBox1.Controls.Add(Me.PopulationMaintenanceButton)
        Me.GroupBox1.Controls.Add(Me.PopulationSearchButton)
        Me.GroupBox1.Controls.Add(Me.WebLabel)
        Me.GroupBox1.Controls.Add(Me.Web)
        Me.GroupBox1.Controls.Add(Me.E_MailLabel)
        Me.GroupBox1.Controls.Add(Me.E_Mail)
        Me.GroupBox1.Controls.Add(Me.FaxLabel)
        Me.GroupBox1.Controls.Add(Me.Fax)
        Me.GroupBox1.Controls.Add(Me.Telefono2Label)
        Me.GroupBox1.Controls.Add(Me.Telefono2)
        Me.GroupBox1.Controls.Add(Me.Tel_MovilLabel)
        Me.GroupBox1.Controls.Add(Me.Tel_Movil)
        Me.GroupBox1.Controls.Add(Me.Tel_FijoLabel)
        Me.GroupBox1.Controls.Add(Me.Tel_Fijo)
        Me.GroupBox1.Controls.Add(Me.NifLabel)
        Me.GroupBox1.Controls.Add(Me.Nif)
        Me.GroupBox1.Controls.Add(Me.ProvinciaLabel)
        Me.GroupBox1.Controls.Add(Me.Provincia)
        Me.GroupBox1.Controls.Add(Me.PoblacionLabel)
        Me.GroupBox1.Controls.Add(Me.Poblacion)
        Me.GroupBox1.Controls.Add(Me.Codigo_PostalLabel)
        Me.GroupBox1.Controls.Add(Me.Direccion2)
        Me.GroupBox1.Controls.Add(Me.DireccionLabel)
        Me.GroupBox1.Controls.Add(Me.Direccion)
        Me.GroupBox1.Controls.Add(Me.Nombre_ComercialLabel)
        Me.GroupBox1.Controls.Add(Me.Nombre_Comercial)
        Me.GroupBox1.Location = New System.Drawing.Point(18, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(886, 537)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Tipo_Cliente
        '
        Me.Tipo_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Tipo_Cliente", True))
        Me.Tipo_Cliente.Location = New System.Drawing.Point(709, 309)
        Me.Tipo_Cliente.Name = "Tipo_Cliente"
        Me.Tipo_Cliente.Size = New System.Drawing.Size(50, 22)
        Me.Tipo_Cliente.TabIndex = 457
        Me.Tipo_Cliente.Value = Nothing
        '
        'ClientBindingSource
        '
        Me.ClientBindingSource.DataMember = "Clientes"
        Me.ClientBindingSource.DataSource = Me.DsClientes
        '
        'DsClientes
        '
        Me.DsClientes.DataSetName = "DsClientes"
        Me.DsClientes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Codigo_Postal
        '
        Me.Codigo_Postal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Codigo_Postal", True))
        Me.Codigo_Postal.Location = New System.Drawing.Point(135, 94)
        Me.Codigo_Postal.Name = "Codigo_Postal"
        Me.Codigo_Postal.Size = New System.Drawing.Size(100, 22)
        Me.Codigo_Postal.TabIndex = 456
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(591, 238)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(108, 15)
        Me.Label25.TabIndex = 453
        Me.Label25.Text = "Fecha Nacimiento"
        '
        'Fecha_Nacimiento
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_Nacimiento.Appearance = Appearance1
        Me.Fecha_Nacimiento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_Nacimiento", True))
        Me.Fecha_Nacimiento.DataFilter = ZFiltroGridFecha1
        Me.Fecha_Nacimiento.Location = New System.Drawing.Point(709, 236)
        Me.Fecha_Nacimiento.Name = "Fecha_Nacimiento"
        Me.Fecha_Nacimiento.Size = New System.Drawing.Size(132, 22)
        Me.Fecha_Nacimiento.TabIndex = 454
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(590, 124)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(115, 15)
        Me.Label24.TabIndex = 450
        Me.Label24.Text = "País de Residencia"
        '
        'CodigoPaisResidencia_Cliente
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Appearance2.FontData.BoldAsString = "False"
        Me.CodigoPaisResidencia_Cliente.Appearance = Appearance2
        Me.CodigoPaisResidencia_Cliente.AutoSize = False
        Me.CodigoPaisResidencia_Cliente.BackColor = System.Drawing.Color.White
        Me.CodigoPaisResidencia_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "CodigoPaisResidencia_Cliente", True))
        Me.CodigoPaisResidencia_Cliente.Location = New System.Drawing.Point(709, 122)
        Me.CodigoPaisResidencia_Cliente.Name = "CodigoPaisResidencia_Cliente"
        Me.CodigoPaisResidencia_Cliente.Size = New System.Drawing.Size(132, 21)
        Me.CodigoPaisResidencia_Cliente.TabIndex = 449
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(591, 151)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(99, 15)
        Me.Label23.TabIndex = 444
        Me.Label23.Text = "Tipo Documento"
        '
        'TipoDocumento_Cliente
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Appearance3.FontData.BoldAsString = "False"
        Me.TipoDocumento_Cliente.Appearance = Appearance3
        Me.TipoDocumento_Cliente.AutoSize = False
        Me.TipoDocumento_Cliente.BackColor = System.Drawing.Color.White
        Me.TipoDocumento_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "TipoDocumento_Cliente", True))
        Me.TipoDocumento_Cliente.Location = New System.Drawing.Point(709, 149)
        Me.TipoDocumento_Cliente.Name = "TipoDocumento_Cliente"
        Me.TipoDocumento_Cliente.Size = New System.Drawing.Size(132, 21)
        Me.TipoDocumento_Cliente.TabIndex = 443
        '
        'Numero_Identificacion_Local_TarjetasPrepago
        '
        Me.Numero_Identificacion_Local_TarjetasPrepago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Numero_Identificacion_Local_TarjetasPrepago", True))
        Me.Numero_Identificacion_Local_TarjetasPrepago.Location = New System.Drawing.Point(309, 312)
        Me.Numero_Identificacion_Local_TarjetasPrepago.Name = "Numero_Identificacion_Local_TarjetasPrepago"
        Me.Numero_Identificacion_Local_TarjetasPrepago.Size = New System.Drawing.Size(100, 22)
        Me.Numero_Identificacion_Local_TarjetasPrepago.TabIndex = 442
        '
        'CaptionLabelThree
        '
        Me.CaptionLabelThree.AutoSize = True
        Me.CaptionLabelThree.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabelThree.Location = New System.Drawing.Point(14, 315)
        Me.CaptionLabelThree.Name = "LblNumero_Identificacion_Local"
        Me.CaptionLabelThree.Size = New System.Drawing.Size(290, 15)
        Me.CaptionLabelThree.TabIndex = 441
        Me.CaptionLabelThree.Text = "Número de Identificación Local -Tarjetas Prepago-"
        '
        'BuscarBancoButton
        '
        Me.BuscarBancoButton.Location = New System.Drawing.Point(415, 284)
        Me.BuscarBancoButton.Name = "BorrarPulsera"
        Me.BuscarBancoButton.Size = New System.Drawing.Size(100, 22)
        Me.BuscarBancoButton.TabIndex = 434
        Me.BuscarBancoButton.Text = "Borrar Código"
        Me.BuscarBancoButton.UseVisualStyleBackColor = True
        '
        'BuscarCuentaButton
        '
        Me.BuscarCuentaButton.Location = New System.Drawing.Point(309, 284)
        Me.BuscarCuentaButton.Name = "LeerPulsera"
        Me.BuscarCuentaButton.Size = New System.Drawing.Size(100, 22)
        Me.BuscarCuentaButton.TabIndex = 433
        Me.BuscarCuentaButton.Text = "Leer Código"
        Me.BuscarCuentaButton.UseVisualStyleBackColor = True
        '
        'BancoLabelAsociado
        '
        Me.BancoLabelAsociado.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BancoLabelAsociado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BancoLabelAsociado.Cfg01_ControlEnlace = Nothing
        Me.BancoLabelAsociado.cfg02_TablaLectura = Nothing
        Me.BancoLabelAsociado.cfg03_ColumnaLectura = Nothing
        Me.BancoLabelAsociado.cfg04_ColumnaMostrar = Nothing
        Me.BancoLabelAsociado.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "Codigo_Pulsera", True))
        Me.BancoLabelAsociado.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BancoLabelAsociado.Location = New System.Drawing.Point(180, 285)
        Me.BancoLabelAsociado.Name = "Codigo_PulserazLabelAsociado"
        Me.BancoLabelAsociado.Size = New System.Drawing.Size(112, 21)
        Me.BancoLabelAsociado.TabIndex = 432
        Me.BancoLabelAsociado.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BancoLabelAsociado.UseMnemonic = False
        '
        'BancoLabel
        '
        Me.BancoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BancoLabel.Location = New System.Drawing.Point(13, 285)
        Me.BancoLabel.Name = "LblCodigo_Pulsera"
        Me.BancoLabel.Size = New System.Drawing.Size(169, 21)
        Me.BancoLabel.TabIndex = 431
        Me.BancoLabel.Text = "Código Pulsera Proximidad"
        Me.BancoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(132, 259)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 15)
        Me.Label3.TabIndex = 416
        Me.Label3.Text = "% Dto."
        '
        'LimiteCredito
        '
        Me.LimiteCredito.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Descuento", True))
        Me.LimiteCredito.Location = New System.Drawing.Point(195, 256)
        Me.LimiteCredito.Name = "DescuentoTellaNoEditorNumerico"
        Me.LimiteCredito.Size = New System.Drawing.Size(40, 22)
        Me.LimiteCredito.TabIndex = 415
        Me.LimiteCredito.Value = Nothing
        '
        'Tipo_PrecioLabel2
        '
        Me.Tipo_PrecioLabel2.AutoSize = True
        Me.Tipo_PrecioLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tipo_PrecioLabel2.Location = New System.Drawing.Point(255, 259)
        Me.Tipo_PrecioLabel2.Name = "Tipo_PrecioLabel2"
        Me.Tipo_PrecioLabel2.Size = New System.Drawing.Size(99, 15)
        Me.Tipo_PrecioLabel2.TabIndex = 413
        Me.Tipo_PrecioLabel2.Text = "Tipo Precio (1/5)"
        Me.Tipo_PrecioLabel2.Visible = False
        '
        'LoyaltyNumeric
        '
        Me.LoyaltyNumeric.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Tipo_Precio", True))
        Me.LoyaltyNumeric.Location = New System.Drawing.Point(360, 256)
        Me.LoyaltyNumeric.Name = "Tipo_PrecioTellaNoEditorNumerico"
        Me.LoyaltyNumeric.Size = New System.Drawing.Size(48, 22)
        Me.LoyaltyNumeric.TabIndex = 414
        Me.LoyaltyNumeric.Value = Nothing
        Me.LoyaltyNumeric.Visible = False
        '
        'Cliente_Habitual
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Me.Cliente_Habitual.Appearance = Appearance4
        Me.Cliente_Habitual.BackColor = System.Drawing.Color.Transparent
        Me.Cliente_Habitual.BitAsociado = 0
        Me.Cliente_Habitual.BloquearEdicion = False
        Me.Cliente_Habitual.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cliente_Habitual.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Cliente_Habitual", True))
        Me.Cliente_Habitual.Location = New System.Drawing.Point(414, 256)
        Me.Cliente_Habitual.Name = "Cliente_Habitual"
        Me.Cliente_Habitual.Size = New System.Drawing.Size(155, 20)
        Me.Cliente_Habitual.TabIndex = 413
        Me.Cliente_Habitual.Text = "Cliente Habitual"
        '
        'Enviar_Email_Publicidad
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.Enviar_Email_Publicidad.Appearance = Appearance5
        Me.Enviar_Email_Publicidad.BackColor = System.Drawing.Color.Transparent
        Me.Enviar_Email_Publicidad.BitAsociado = 0
        Me.Enviar_Email_Publicidad.BloquearEdicion = False
        Me.Enviar_Email_Publicidad.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Enviar_Email_Publicidad.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Enviar_Email_Publicidad", True))
        Me.Enviar_Email_Publicidad.Location = New System.Drawing.Point(594, 284)
        Me.Enviar_Email_Publicidad.Name = "Enviar_Email_Publicidad"
        Me.Enviar_Email_Publicidad.Size = New System.Drawing.Size(247, 20)
        Me.Enviar_Email_Publicidad.TabIndex = 412
        Me.Enviar_Email_Publicidad.Text = "Enviar Publicidad por E-Mail y SMS"
        '
        'BlinkingLabel
        '
        Me.BlinkingLabel.Activo = False
        Me.BlinkingLabel.BackColor = System.Drawing.Color.Red
        Me.BlinkingLabel.BackColor1 = System.Drawing.Color.Blue
        Me.BlinkingLabel.BackColor2 = System.Drawing.Color.Red
        Me.BlinkingLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlinkingLabel.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlinkingLabel.ForeColor = System.Drawing.Color.White
        Me.BlinkingLabel.ForeColor1 = System.Drawing.Color.Yellow
        Me.BlinkingLabel.ForeColor2 = System.Drawing.Color.White
        Me.BlinkingLabel.Intervalo = 500.0R
        Me.BlinkingLabel.Location = New System.Drawing.Point(844, 178)
        Me.BlinkingLabel.Name = "lblAvisoNIF"
        Me.BlinkingLabel.Size = New System.Drawing.Size(22, 21)
        Me.BlinkingLabel.TabIndex = 411
        Me.BlinkingLabel.Text = "!"
        Me.BlinkingLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BlinkingLabel.Visible = False
        '
        'EmailLabel
        '
        Me.EmailLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EmailLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmailLabel.Cfg01_ControlEnlace = Nothing
        Me.EmailLabel.cfg02_TablaLectura = Nothing
        Me.EmailLabel.cfg03_ColumnaLectura = Nothing
        Me.EmailLabel.cfg04_ColumnaMostrar = Nothing
        Me.EmailLabel.Location = New System.Drawing.Point(594, 336)
        Me.EmailLabel.Name = "ZlblTipoCliente"
        Me.EmailLabel.Size = New System.Drawing.Size(247, 20)
        Me.EmailLabel.TabIndex = 410
        Me.EmailLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EmailLabel.UseMnemonic = False
        '
        'EmailMaintenanceButton
        '
        Me.EmailMaintenanceButton.CausesValidation = False
        Me.EmailMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.EmailMaintenanceButton.Cfg02_FormMto = Nothing
        Me.EmailMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailMaintenanceButton.Location = New System.Drawing.Point(806, 310)
        Me.EmailMaintenanceButton.Name = "MtoTipoCliente"
        Me.EmailMaintenanceButton.Size = New System.Drawing.Size(35, 20)
        Me.EmailMaintenanceButton.TabIndex = 409
        Me.EmailMaintenanceButton.TabStop = False
        Me.EmailMaintenanceButton.Text = ">>"
        Me.EmailMaintenanceButton.UseVisualStyleBackColor = True
        '
        'EmailSearchButton
        '
        Me.EmailSearchButton.CausesValidation = False
        Me.EmailSearchButton.Cfg01_ControlEnlace = Nothing
        Me.EmailSearchButton.Cfg02_TablaSQL = Nothing
        Me.EmailSearchButton.Cfg03_ColumnasSQL = "*"
        Me.EmailSearchButton.Cfg04_WhereSQL = ""
        Me.EmailSearchButton.Cfg05_OrderBySQL = ""
        Me.EmailSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.EmailSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailSearchButton.Location = New System.Drawing.Point(765, 310)
        Me.EmailSearchButton.Name = "TipoClienteBuscar"
        Me.EmailSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.EmailSearchButton.TabIndex = 408
        Me.EmailSearchButton.TabStop = False
        Me.EmailSearchButton.Text = "..."
        Me.EmailSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EmailSearchButton.UseVisualStyleBackColor = True
        '
        'TarifaLabel
        '
        Me.TarifaLabel.AutoSize = True
        Me.TarifaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TarifaLabel.Location = New System.Drawing.Point(591, 312)
        Me.TarifaLabel.Name = "Tipo_ClienteLabel"
        Me.TarifaLabel.Size = New System.Drawing.Size(73, 15)
        Me.TarifaLabel.TabIndex = 406
        Me.TarifaLabel.Text = "Tipo Cliente"
        '
        'NoEnviar_Documentacion_Email
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.NoEnviar_Documentacion_Email.Appearance = Appearance6
        Me.NoEnviar_Documentacion_Email.BackColor = System.Drawing.Color.Transparent
        Me.NoEnviar_Documentacion_Email.BitAsociado = 0
        Me.NoEnviar_Documentacion_Email.BloquearEdicion = False
        Me.NoEnviar_Documentacion_Email.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NoEnviar_Documentacion_Email.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "NoEnviar_Documentacion_Email", True))
        Me.NoEnviar_Documentacion_Email.Location = New System.Drawing.Point(594, 264)
        Me.NoEnviar_Documentacion_Email.Name = "NoEnviar_Documentacion_Email"
        Me.NoEnviar_Documentacion_Email.Size = New System.Drawing.Size(247, 20)
        Me.NoEnviar_Documentacion_Email.TabIndex = 406
        Me.NoEnviar_Documentacion_Email.Text = "NO Enviar Documentación x E-Mail"
        '
        'PaisLabel
        '
        Me.PaisLabel.AutoSize = True
        Me.PaisLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaisLabel.Location = New System.Drawing.Point(10, 177)
        Me.PaisLabel.Name = "PaisLabel"
        Me.PaisLabel.Size = New System.Drawing.Size(32, 15)
        Me.PaisLabel.TabIndex = 404
        Me.PaisLabel.Text = "País"
        '
        'Pais
        '
        Me.Pais.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Pais", True))
        Me.Pais.Location = New System.Drawing.Point(135, 175)
        Me.Pais.Name = "Pais"
        Me.Pais.Size = New System.Drawing.Size(434, 22)
        Me.Pais.TabIndex = 405
        '
        'Fecha_AltaLabel
        '
        Me.Fecha_AltaLabel.AutoSize = True
        Me.Fecha_AltaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_AltaLabel.Location = New System.Drawing.Point(591, 213)
        Me.Fecha_AltaLabel.Name = "Fecha_AltaLabel"
        Me.Fecha_AltaLabel.Size = New System.Drawing.Size(66, 15)
        Me.Fecha_AltaLabel.TabIndex = 403
        Me.Fecha_AltaLabel.Text = "Fecha Alta"
        '
        'Fecha_Alta
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_Alta.Appearance = Appearance7
        Me.Fecha_Alta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_Alta", True))
        Me.Fecha_Alta.DataFilter = ZFiltroGridFecha2
        Me.Fecha_Alta.Location = New System.Drawing.Point(709, 208)
        Me.Fecha_Alta.Name = "Fecha_Alta"
        Me.Fecha_Alta.Size = New System.Drawing.Size(132, 22)
        Me.Fecha_Alta.TabIndex = 404
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(25, 343)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(133, 15)
        Me.Label1.TabIndex = 403
        Me.Label1.Text = "Personas de Contacto"
        '
        'GridPersonasContacto
        '
        Me.GridPersonasContacto.ArribaAbajo = False
        Me.GridPersonasContacto.AsignarLayoutEdicion = False
        Me.GridPersonasContacto.AsignarLayoutLectura = False
        Me.GridPersonasContacto.BloquearEdicion = False
        Me.GridPersonasContacto.DataSource = Me.DiscountBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        Me.GridPersonasContacto.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridPersonasContacto.DisplayLayout.MaxColScrollRegions = 1
        Me.GridPersonasContacto.DisplayLayout.MaxRowScrollRegions = 1
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 8.0!
        Me.GridPersonasContacto.DisplayLayout.Override.HeaderAppearance = Appearance8
        Me.GridPersonasContacto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridPersonasContacto.Location = New System.Drawing.Point(15, 362)
        Me.GridPersonasContacto.Name = "GridPersonasContacto"
        Me.GridPersonasContacto.Size = New System.Drawing.Size(840, 111)
        Me.GridPersonasContacto.TabIndex = 402
        '
        'DiscountBindingSource
        '
        Me.DiscountBindingSource.DataMember = "FK_Clientes_PersonasContacto_Clientes"
        Me.DiscountBindingSource.DataSource = Me.ClientBindingSource
        '
        'PopulationMaintenanceButton
        '
        Me.PopulationMaintenanceButton.CausesValidation = False
        Me.PopulationMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.PopulationMaintenanceButton.Cfg02_FormMto = Nothing
        Me.PopulationMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopulationMaintenanceButton.Location = New System.Drawing.Point(282, 95)
        Me.PopulationMaintenanceButton.Name = "MtoPoblaciones"
        Me.PopulationMaintenanceButton.Size = New System.Drawing.Size(35, 20)
        Me.PopulationMaintenanceButton.TabIndex = 402
        Me.PopulationMaintenanceButton.TabStop = False
        Me.PopulationMaintenanceButton.Text = ">>"
        Me.PopulationMaintenanceButton.UseVisualStyleBackColor = True
        '
        'PopulationSearchButton
        '
        Me.PopulationSearchButton.CausesValidation = False
        Me.PopulationSearchButton.Cfg01_ControlEnlace = Nothing
        Me.PopulationSearchButton.Cfg02_TablaSQL = Nothing
        Me.PopulationSearchButton.Cfg03_ColumnasSQL = "*"
        Me.PopulationSearchButton.Cfg04_WhereSQL = ""
        Me.PopulationSearchButton.Cfg05_OrderBySQL = ""
        Me.PopulationSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.PopulationSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopulationSearchButton.Location = New System.Drawing.Point(241, 95)
        Me.PopulationSearchButton.Name = "CPBuscar"
        Me.PopulationSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.PopulationSearchButton.TabIndex = 401
        Me.PopulationSearchButton.TabStop = False
        Me.PopulationSearchButton.Text = "..."
        Me.PopulationSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PopulationSearchButton.UseVisualStyleBackColor = True
        '
        'WebLabel
        '
        Me.WebLabel.AutoSize = True
        Me.WebLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebLabel.Location = New System.Drawing.Point(10, 231)
        Me.WebLabel.Name = "WebLabel"
        Me.WebLabel.Size = New System.Drawing.Size(33, 15)
        Me.WebLabel.TabIndex = 24
        Me.WebLabel.Text = "Web"
        '
        'Web
        '
        Me.Web.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Web", True))
        Me.Web.Location = New System.Drawing.Point(135, 229)
        Me.Web.Name = "Web"
        Me.Web.Size = New System.Drawing.Size(434, 22)
        Me.Web.TabIndex = 25
        '
        'E_MailLabel
        '
        Me.E_MailLabel.AutoSize = True
        Me.E_MailLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_MailLabel.Location = New System.Drawing.Point(10, 204)
        Me.E_MailLabel.Name = "E_MailLabel"
        Me.E_MailLabel.Size = New System.Drawing.Size(41, 15)
        Me.E_MailLabel.TabIndex = 22
        Me.E_MailLabel.Text = "E-Mail"
        '
        'E_Mail
        '
        Me.E_Mail.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "E_Mail", True))
        Me.E_Mail.Location = New System.Drawing.Point(135, 202)
        Me.E_Mail.Name = "E_Mail"
        Me.E_Mail.Size = New System.Drawing.Size(434, 22)
        Me.E_Mail.TabIndex = 23
        '
        'FaxLabel
        '
        Me.FaxLabel.AutoSize = True
        Me.FaxLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaxLabel.Location = New System.Drawing.Point(591, 96)
        Me.FaxLabel.Name = "FaxLabel"
        Me.FaxLabel.Size = New System.Drawing.Size(27, 15)
        Me.FaxLabel.TabIndex = 20
        Me.FaxLabel.Text = "Fax"
        '
        'Fax
        '
        Me.Fax.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fax", True))
        Me.Fax.Location = New System.Drawing.Point(709, 94)
        Me.Fax.Name = "Fax"
        Me.Fax.Size = New System.Drawing.Size(132, 22)
        Me.Fax.TabIndex = 21
        '
        'Telefono2Label
        '
        Me.Telefono2Label.AutoSize = True
        Me.Telefono2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Telefono2Label.Location = New System.Drawing.Point(591, 42)
        Me.Telefono2Label.Name = "Telefono2Label"
        Me.Telefono2Label.Size = New System.Drawing.Size(65, 15)
        Me.Telefono2Label.TabIndex = 18
        Me.Telefono2Label.Text = "Teléfono 2"
        '
        'Telefono2
        '
        Me.Telefono2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Telefono2", True))
        Me.Telefono2.Location = New System.Drawing.Point(709, 40)
        Me.Telefono2.Name = "Telefono2"
        Me.Telefono2.Size = New System.Drawing.Size(132, 22)
        Me.Telefono2.TabIndex = 19
        '
        'Tel_MovilLabel
        '
        Me.Tel_MovilLabel.AutoSize = True
        Me.Tel_MovilLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tel_MovilLabel.Location = New System.Drawing.Point(591, 69)
        Me.Tel_MovilLabel.Name = "Tel_MovilLabel"
        Me.Tel_MovilLabel.Size = New System.Drawing.Size(87, 15)
        Me.Tel_MovilLabel.TabIndex = 16
        Me.Tel_MovilLabel.Text = "Teléfono Móvil"
        '
        'Tel_Movil
        '
        Me.Tel_Movil.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Tel_Movil", True))
        Me.Tel_Movil.Location = New System.Drawing.Point(709, 67)
        Me.Tel_Movil.Name = "Tel_Movil"
        Me.Tel_Movil.Size = New System.Drawing.Size(132, 22)
        Me.Tel_Movil.TabIndex = 17
        '
        'Tel_FijoLabel
        '
        Me.Tel_FijoLabel.AutoSize = True
        Me.Tel_FijoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tel_FijoLabel.Location = New System.Drawing.Point(591, 15)
        Me.Tel_FijoLabel.Name = "Tel_FijoLabel"
        Me.Tel_FijoLabel.Size = New System.Drawing.Size(65, 15)
        Me.Tel_FijoLabel.TabIndex = 14
        Me.Tel_FijoLabel.Text = "Teléfono 1"
        '
        'Tel_Fijo
        '
        Me.Tel_Fijo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Tel_Fijo", True))
        Me.Tel_Fijo.Location = New System.Drawing.Point(709, 13)
        Me.Tel_Fijo.Name = "Tel_Fijo"
        Me.Tel_Fijo.Size = New System.Drawing.Size(132, 22)
        Me.Tel_Fijo.TabIndex = 15
        '
        'NifLabel
        '
        Me.NifLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NifLabel.Location = New System.Drawing.Point(591, 174)
        Me.NifLabel.Name = "NifLabel"
        Me.NifLabel.Size = New System.Drawing.Size(99, 34)
        Me.NifLabel.TabIndex = 12
        Me.NifLabel.Text = "Nº Documento (Nif/Cif/etc..)"
        '
        'Nif
        '
        Me.Nif.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Nif", True))
        Me.Nif.Location = New System.Drawing.Point(709, 178)
        Me.Nif.Name = "Nif"
        Me.Nif.Size = New System.Drawing.Size(132, 22)
        Me.Nif.TabIndex = 13
        '
        'ProvinciaLabel
        '
        Me.ProvinciaLabel.AutoSize = True
        Me.ProvinciaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProvinciaLabel.Location = New System.Drawing.Point(10, 150)
        Me.ProvinciaLabel.Name = "ProvinciaLabel"
        Me.ProvinciaLabel.Size = New System.Drawing.Size(60, 15)
        Me.ProvinciaLabel.TabIndex = 10
        Me.ProvinciaLabel.Text = "Provincia"
        '
        'Provincia
        '
        Me.Provincia.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Provincia", True))
        Me.Provincia.Location = New System.Drawing.Point(135, 148)
        Me.Provincia.Name = "Provincia"
        Me.Provincia.Size = New System.Drawing.Size(434, 22)
        Me.Provincia.TabIndex = 11
        '
        'PoblacionLabel
        '
        Me.PoblacionLabel.AutoSize = True
        Me.PoblacionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoblacionLabel.Location = New System.Drawing.Point(10, 123)
        Me.PoblacionLabel.Name = "PoblacionLabel"
        Me.PoblacionLabel.Size = New System.Drawing.Size(63, 15)
        Me.PoblacionLabel.TabIndex = 8
        Me.PoblacionLabel.Text = "Población"
        '
        'Poblacion
        '
        Me.Poblacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Poblacion", True))
        Me.Poblacion.Location = New System.Drawing.Point(135, 121)
        Me.Poblacion.Name = "Poblacion"
        Me.Poblacion.Size = New System.Drawing.Size(434, 22)
        Me.Poblacion.TabIndex = 9
        '
        'Codigo_PostalLabel
        '
        Me.Codigo_PostalLabel.AutoSize = True
        Me.Codigo_PostalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo_PostalLabel.Location = New System.Drawing.Point(10, 96)
        Me.Codigo_PostalLabel.Name = "Codigo_PostalLabel"
        Me.Codigo_PostalLabel.Size = New System.Drawing.Size(85, 15)
        Me.Codigo_PostalLabel.TabIndex = 6
        Me.Codigo_PostalLabel.Text = "Código Postal"
        '
        'Direccion2
        '
        Me.Direccion2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Direccion2", True))
        Me.Direccion2.Location = New System.Drawing.Point(135, 67)
        Me.Direccion2.Name = "Direccion2"
        Me.Direccion2.Size = New System.Drawing.Size(434, 22)
        Me.Direccion2.TabIndex = 5
        '
        'DireccionLabel
        '
        Me.DireccionLabel.AutoSize = True
        Me.DireccionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DireccionLabel.Location = New System.Drawing.Point(10, 42)
        Me.DireccionLabel.Name = "DireccionLabel"
        Me.DireccionLabel.Size = New System.Drawing.Size(61, 15)
        Me.DireccionLabel.TabIndex = 2
        Me.DireccionLabel.Text = "Dirección"
        '
        'Direccion
        '
        Me.Direccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Direccion", True))
        Me.Direccion.Location = New System.Drawing.Point(135, 40)
        Me.Direccion.Name = "Direccion"
        Me.Direccion.Size = New System.Drawing.Size(434, 22)
        Me.Direccion.TabIndex = 3
        '
        'Nombre_ComercialLabel
        '
        Me.Nombre_ComercialLabel.AutoSize = True
        Me.Nombre_ComercialLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nombre_ComercialLabel.Location = New System.Drawing.Point(10, 15)
        Me.Nombre_ComercialLabel.Name = "Nombre_ComercialLabel"
        Me.Nombre_ComercialLabel.Size = New System.Drawing.Size(113, 15)
        Me.Nombre_ComercialLabel.TabIndex = 0
        Me.Nombre_ComercialLabel.Text = "Nombre Comercial"
        '
        'Nombre_Comercial
        '
        Me.Nombre_Comercial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Nombre_Comercial", True))
        Me.Nombre_Comercial.Location = New System.Drawing.Point(135, 13)
        Me.Nombre_Comercial.Name = "Nombre_Comercial"
        Me.Nombre_Comercial.Size = New System.Drawing.Size(434, 22)
        Me.Nombre_Comercial.TabIndex = 1
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox3)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(908, 492)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Tipo_Remesa)
        Me.GroupBox3.Controls.Add(Me.Forma_Pago)
        Me.GroupBox3.Controls.Add(Me.Tarifa_Cliente)
        Me.GroupBox3.Controls.Add(Me.Codigo_Iva)
        Me.GroupBox3.Controls.Add(Me.Zona)
        Me.GroupBox3.Controls.Add(Me.Recargo_Equiv)
        Me.GroupBox3.Controls.Add(Me.MtoTarifa)
        Me.GroupBox3.Controls.Add(Me.Cuenta_PGC)
        Me.GroupBox3.Controls.Add(Me.RetencionLabel)
        Me.GroupBox3.Controls.Add(Me.Porcen_Retencion_ComercialLabel)
        Me.GroupBox3.Controls.Add(Me.Porcen_Retencion_Comercial)
        Me.GroupBox3.Controls.Add(Me.Retencion)
        Me.GroupBox3.Controls.Add(Me.Porcen_Retencion)
        Me.GroupBox3.Controls.Add(Me.CuentaBancariaLabel)
        Me.GroupBox3.Controls.Add(Me.Dia_Pago2Label)
        Me.GroupBox3.Controls.Add(Me.Dia_Pago2)
        Me.GroupBox3.Controls.Add(Me.Dia_Pago1Label)
        Me.GroupBox3.Controls.Add(Me.Dia_Pago1)
        Me.GroupBox3.Controls.Add(Me.TariffAssociatedSearchButton)
        Me.GroupBox3.Controls.Add(Me.TariffAssociatedMaintenanceButton)
        Me.GroupBox3.Controls.Add(Me.AccountLabel)
        Me.GroupBox3.Controls.Add(Me.IdiomaLabel)
        Me.GroupBox3.Controls.Add(Me.AccountSearchButton)
        Me.GroupBox3.Controls.Add(Me.AccountMaintenanceButton)
        Me.GroupBox3.Controls.Add(Me.AccountNameLabel)
        Me.GroupBox3.Controls.Add(Me.ZonaLabel)
        Me.GroupBox3.Controls.Add(Me.TarifaBuscar)
        Me.GroupBox3.Controls.Add(Me.TariffAssociatedLabel)
        Me.GroupBox3.Controls.Add(Me.Albaranes_No_Valorados)
        Me.GroupBox3.Controls.Add(Me.CommissionMaintenanceButton)
        Me.GroupBox3.Controls.Add(Me.CommissionSearchButton)
        Me.GroupBox3.Controls.Add(Me.CommissionLabel)
        Me.GroupBox3.Controls.Add(Me.MonedaLabel)
        Me.GroupBox3.Controls.Add(Me.Porcen_ComisionLabel)
        Me.GroupBox3.Controls.Add(Me.Porcen_Comision)
        Me.GroupBox3.Controls.Add(Me.RepresentativeMaintenanceButton)
        Me.GroupBox3.Controls.Add(Me.RepresentativeSearchButton)
        Me.GroupBox3.Controls.Add(Me.RepresentativeLabel)
        Me.GroupBox3.Controls.Add(Me.RepresentanteLabel)
        Me.GroupBox3.Controls.Add(Me.Representante)
        Me.GroupBox3.Controls.Add(Me.Una_Fra_Por_Albaran)
        Me.GroupBox3.Controls.Add(Me.DiscountMaintenanceButton)
        Me.GroupBox3.Controls.Add(Me.DiscountSearchButton)
        Me.GroupBox3.Controls.Add(Me.DiscountLabel)
        Me.GroupBox3.Controls.Add(Me.Num_Copias_FraLabel)
        Me.GroupBox3.Controls.Add(Me.Num_Copias_Fra)
        Me.GroupBox3.Controls.Add(Me.FormaPagoLabel)
        Me.GroupBox3.Controls.Add(Me.DescuentoLabel)
        Me.GroupBox3.Controls.Add(Me.Descuento)
        Me.GroupBox3.Controls.Add(Me.ImporteMinimoLabel)
        Me.GroupBox3.Location = New System.Drawing.Point(18, 14)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(875, 468)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        '
        'Tipo_Remesa
        '
        Me.Tipo_Remesa.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Tipo_Remesa", True))
        Me.Tipo_Remesa.Location = New System.Drawing.Point(186, 200)
        Me.Tipo_Remesa.Name = "Tipo_Remesa"
        Me.Tipo_Remesa.Size = New System.Drawing.Size(47, 22)
        Me.Tipo_Remesa.TabIndex = 487
        Me.Tipo_Remesa.Value = Nothing
        '
        'Forma_Pago
        '
        Me.Forma_Pago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Forma_Pago", True))
        Me.Forma_Pago.Location = New System.Drawing.Point(186, 168)
        Me.Forma_Pago.Name = "Forma_Pago"
        Me.Forma_Pago.Size = New System.Drawing.Size(47, 22)
        Me.Forma_Pago.TabIndex = 486
        Me.Forma_Pago.Value = Nothing
        '
        'Tarifa_Cliente
        '
        Me.Tarifa_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Tarifa_Cliente", True))
        Me.Tarifa_Cliente.Location = New System.Drawing.Point(186, 135)
        Me.Tarifa_Cliente.Name = "Tarifa_Cliente"
        Me.Tarifa_Cliente.Size = New System.Drawing.Size(47, 22)
        Me.Tarifa_Cliente.TabIndex = 485
        Me.Tarifa_Cliente.Value = Nothing
        '
        'Codigo_Iva
        '
        Me.Codigo_Iva.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Codigo_Iva", True))
        Me.Codigo_Iva.Location = New System.Drawing.Point(186, 103)
        Me.Codigo_Iva.Name = "Codigo_Iva"
        Me.Codigo_Iva.Size = New System.Drawing.Size(47, 22)
        Me.Codigo_Iva.TabIndex = 484
        Me.Codigo_Iva.Value = Nothing
        '
        'Zona
        '
        Me.Zona.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Zona", True))
        Me.Zona.Location = New System.Drawing.Point(186, 68)
        Me.Zona.Name = "Zona"
        Me.Zona.Size = New System.Drawing.Size(47, 22)
        Me.Zona.TabIndex = 483
        Me.Zona.Value = Nothing
        '
        'Recargo_Equiv
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Me.Recargo_Equiv.Appearance = Appearance9
        Me.Recargo_Equiv.BackColor = System.Drawing.Color.Transparent
        Me.Recargo_Equiv.BitAsociado = 0
        Me.Recargo_Equiv.BloquearEdicion = False
        Me.Recargo_Equiv.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Recargo_Equiv.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Recargo_Equiv", True))
        Me.Recargo_Equiv.Location = New System.Drawing.Point(84, 272)
        Me.Recargo_Equiv.Name = "Recargo_Equiv"
        Me.Recargo_Equiv.Size = New System.Drawing.Size(207, 20)
        Me.Recargo_Equiv.TabIndex = 482
        Me.Recargo_Equiv.Text = "Recargo de Equivalencia"
        '
        'MtoTarifa
        '
        Me.MtoTarifa.CausesValidation = False
        Me.MtoTarifa.Cfg01_ControlEnlace = Nothing
        Me.MtoTarifa.Cfg02_FormMto = Nothing
        Me.MtoTarifa.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoTarifa.Location = New System.Drawing.Point(279, 136)
        Me.MtoTarifa.Name = "MtoTarifa"
        Me.MtoTarifa.Size = New System.Drawing.Size(35, 21)
        Me.MtoTarifa.TabIndex = 481
        Me.MtoTarifa.TabStop = False
        Me.MtoTarifa.Text = ">>"
        Me.MtoTarifa.UseVisualStyleBackColor = True
        '
        'Cuenta_PGC
        '
        Me.Cuenta_PGC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Cuenta_PGC", True))
        Me.Cuenta_PGC.Location = New System.Drawing.Point(219, 410)
        Me.Cuenta_PGC.Name = "Cuenta_PGC"
        Me.Cuenta_PGC.Size = New System.Drawing.Size(103, 22)
        Me.Cuenta_PGC.TabIndex = 467
        '
        'RetencionLabel
        '
        Me.RetencionLabel.AutoSize = True
        Me.RetencionLabel.BackColor = System.Drawing.Color.White
        Me.RetencionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetencionLabel.Location = New System.Drawing.Point(81, 412)
        Me.RetencionLabel.Name = "Cuenta_PGCLabel"
        Me.RetencionLabel.Size = New System.Drawing.Size(100, 15)
        Me.RetencionLabel.TabIndex = 466
        Me.RetencionLabel.Text = "Cuenta Contable"
        '
        'Porcen_Retencion_ComercialLabel
        '
        Me.Porcen_Retencion_ComercialLabel.AutoSize = True
        Me.Porcen_Retencion_ComercialLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Porcen_Retencion_ComercialLabel.Location = New System.Drawing.Point(81, 357)
        Me.Porcen_Retencion_ComercialLabel.Name = "Porcen_Retencion_ComercialLabel"
        Me.Porcen_Retencion_ComercialLabel.Size = New System.Drawing.Size(137, 15)
        Me.Porcen_Retencion_ComercialLabel.TabIndex = 464
        Me.Porcen_Retencion_ComercialLabel.Text = "% Retención Comercial"
        '
        'Porcen_Retencion_Comercial
        '
        Me.Porcen_Retencion_Comercial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Porcen_Retencion_Comercial", True))
        Me.Porcen_Retencion_Comercial.Location = New System.Drawing.Point(244, 354)
        Me.Porcen_Retencion_Comercial.Name = "Porcen_Retencion_Comercial"
        Me.Porcen_Retencion_Comercial.Size = New System.Drawing.Size(47, 22)
        Me.Porcen_Retencion_Comercial.TabIndex = 465
        Me.Porcen_Retencion_Comercial.Value = Nothing
        '
        'Retencion
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 9.0!
        Me.Retencion.Appearance = Appearance10
        Me.Retencion.BackColor = System.Drawing.Color.Transparent
        Me.Retencion.BitAsociado = 0
        Me.Retencion.BloquearEdicion = False
        Me.Retencion.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Retencion.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Retencion", True))
        Me.Retencion.Location = New System.Drawing.Point(84, 298)
        Me.Retencion.Name = "Retencion"
        Me.Retencion.Size = New System.Drawing.Size(207, 20)
        Me.Retencion.TabIndex = 461
        Me.Retencion.Text = "Retención"
        '
        'Porcen_Retencion
        '
        Me.Porcen_Retencion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Porcen_Retencion", True))
        Me.Porcen_Retencion.Location = New System.Drawing.Point(244, 326)
        Me.Porcen_Retencion.Name = "Porcen_Retencion"
        Me.Porcen_Retencion.Size = New System.Drawing.Size(47, 22)
        Me.Porcen_Retencion.TabIndex = 463
        Me.Porcen_Retencion.Value = Nothing
        '
        'CuentaBancariaLabel
        '
        Me.CuentaBancariaLabel.AutoSize = True
        Me.CuentaBancariaLabel.BackColor = System.Drawing.Color.White
        Me.CuentaBancariaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CuentaBancariaLabel.Location = New System.Drawing.Point(81, 329)
        Me.CuentaBancariaLabel.Name = "Porcen_RetencionLabel"
        Me.CuentaBancariaLabel.Size = New System.Drawing.Size(112, 15)
        Me.CuentaBancariaLabel.TabIndex = 462
        Me.CuentaBancariaLabel.Text = "% Retención Fiscal"
        '
        'Dia_Pago2Label
        '
        Me.Dia_Pago2Label.AutoSize = True
        Me.Dia_Pago2Label.BackColor = System.Drawing.Color.White
        Me.Dia_Pago2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dia_Pago2Label.Location = New System.Drawing.Point(499, 408)
        Me.Dia_Pago2Label.Name = "Dia_Pago2Label"
        Me.Dia_Pago2Label.Size = New System.Drawing.Size(88, 15)
        Me.Dia_Pago2Label.TabIndex = 459
        Me.Dia_Pago2Label.Text = "2º Día de Pago"
        '
        'Dia_Pago2
        '
        Me.Dia_Pago2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Dia_Pago2", True))
        Me.Dia_Pago2.Location = New System.Drawing.Point(662, 405)
        Me.Dia_Pago2.Name = "Dia_Pago2"
        Me.Dia_Pago2.Size = New System.Drawing.Size(34, 22)
        Me.Dia_Pago2.TabIndex = 460
        Me.Dia_Pago2.Value = Nothing
        '
        'Dia_Pago1Label
        '
        Me.Dia_Pago1Label.AutoSize = True
        Me.Dia_Pago1Label.BackColor = System.Drawing.Color.White
        Me.Dia_Pago1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dia_Pago1Label.Location = New System.Drawing.Point(499, 381)
        Me.Dia_Pago1Label.Name = "Dia_Pago1Label"
        Me.Dia_Pago1Label.Size = New System.Drawing.Size(88, 15)
        Me.Dia_Pago1Label.TabIndex = 457
        Me.Dia_Pago1Label.Text = "1º Día de Pago"
        '
        'Dia_Pago1
        '
        Me.Dia_Pago1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Dia_Pago1", True))
        Me.Dia_Pago1.Location = New System.Drawing.Point(662, 378)
        Me.Dia_Pago1.Name = "Dia_Pago1"
        Me.Dia_Pago1.Size = New System.Drawing.Size(34, 22)
        Me.Dia_Pago1.TabIndex = 458
        Me.Dia_Pago1.Value = Nothing
        '
        'TariffAssociatedSearchButton
        '
        Me.TariffAssociatedSearchButton.CausesValidation = False
        Me.TariffAssociatedSearchButton.Cfg01_ControlEnlace = Nothing
        Me.TariffAssociatedSearchButton.Cfg02_TablaSQL = Nothing
        Me.TariffAssociatedSearchButton.Cfg03_ColumnasSQL = "*"
        Me.TariffAssociatedSearchButton.Cfg04_WhereSQL = ""
        Me.TariffAssociatedSearchButton.Cfg05_OrderBySQL = ""
        Me.TariffAssociatedSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.TariffAssociatedSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TariffAssociatedSearchButton.Location = New System.Drawing.Point(238, 201)
        Me.TariffAssociatedSearchButton.Name = "TipoRemesaBuscar"
        Me.TariffAssociatedSearchButton.Size = New System.Drawing.Size(35, 21)
        Me.TariffAssociatedSearchButton.TabIndex = 455
        Me.TariffAssociatedSearchButton.TabStop = False
        Me.TariffAssociatedSearchButton.Text = "..."
        Me.TariffAssociatedSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TariffAssociatedSearchButton.UseVisualStyleBackColor = True
        '
        'TariffAssociatedMaintenanceButton
        '
        Me.TariffAssociatedMaintenanceButton.CausesValidation = False
        Me.TariffAssociatedMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.TariffAssociatedMaintenanceButton.Cfg02_FormMto = Nothing
        Me.TariffAssociatedMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TariffAssociatedMaintenanceButton.Location = New System.Drawing.Point(279, 201)
        Me.TariffAssociatedMaintenanceButton.Name = "MtoTipoRemesa"
        Me.TariffAssociatedMaintenanceButton.Size = New System.Drawing.Size(35, 21)
        Me.TariffAssociatedMaintenanceButton.TabIndex = 456
        Me.TariffAssociatedMaintenanceButton.TabStop = False
        Me.TariffAssociatedMaintenanceButton.Text = ">>"
        Me.TariffAssociatedMaintenanceButton.UseVisualStyleBackColor = True
        '
        'AccountLabel
        '
        Me.AccountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AccountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AccountLabel.Cfg01_ControlEnlace = Nothing
        Me.AccountLabel.cfg02_TablaLectura = Nothing
        Me.AccountLabel.cfg03_ColumnaLectura = Nothing
        Me.AccountLabel.cfg04_ColumnaMostrar = Nothing
        Me.AccountLabel.Location = New System.Drawing.Point(321, 201)
        Me.AccountLabel.Name = "ZlblTipoRemesa"
        Me.AccountLabel.Size = New System.Drawing.Size(313, 21)
        Me.AccountLabel.TabIndex = 454
        Me.AccountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AccountLabel.UseMnemonic = False
        '
        'IdiomaLabel
        '
        Me.IdiomaLabel.AutoSize = True
        Me.IdiomaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdiomaLabel.Location = New System.Drawing.Point(81, 203)
        Me.IdiomaLabel.Name = "Tipo_RemesaLabel"
        Me.IdiomaLabel.Size = New System.Drawing.Size(81, 15)
        Me.IdiomaLabel.TabIndex = 452
        Me.IdiomaLabel.Text = "Tipo Remesa"
        '
        'AccountSearchButton
        '
        Me.AccountSearchButton.CausesValidation = False
        Me.AccountSearchButton.Cfg01_ControlEnlace = Nothing
        Me.AccountSearchButton.Cfg02_TablaSQL = Nothing
        Me.AccountSearchButton.Cfg03_ColumnasSQL = "*"
        Me.AccountSearchButton.Cfg04_WhereSQL = ""
        Me.AccountSearchButton.Cfg05_OrderBySQL = ""
        Me.AccountSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.AccountSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountSearchButton.Location = New System.Drawing.Point(238, 168)
        Me.AccountSearchButton.Name = "FPBuscar"
        Me.AccountSearchButton.Size = New System.Drawing.Size(35, 21)
        Me.AccountSearchButton.TabIndex = 450
        Me.AccountSearchButton.TabStop = False
        Me.AccountSearchButton.Text = "..."
        Me.AccountSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AccountSearchButton.UseVisualStyleBackColor = True
        '
        'AccountMaintenanceButton
        '
        Me.AccountMaintenanceButton.CausesValidation = False
        Me.AccountMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.AccountMaintenanceButton.Cfg02_FormMto = Nothing
        Me.AccountMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountMaintenanceButton.Location = New System.Drawing.Point(279, 168)
        Me.AccountMaintenanceButton.Name = "MtoFP"
        Me.AccountMaintenanceButton.Size = New System.Drawing.Size(35, 21)
        Me.AccountMaintenanceButton.TabIndex = 451
        Me.AccountMaintenanceButton.TabStop = False
        Me.AccountMaintenanceButton.Text = ">>"
        Me.AccountMaintenanceButton.UseVisualStyleBackColor = True
        '
        'AccountNameLabel
        '
        Me.AccountNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AccountNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AccountNameLabel.Cfg01_ControlEnlace = Nothing
        Me.AccountNameLabel.cfg02_TablaLectura = Nothing
        Me.AccountNameLabel.cfg03_ColumnaLectura = Nothing
        Me.AccountNameLabel.cfg04_ColumnaMostrar = Nothing
        Me.AccountNameLabel.Location = New System.Drawing.Point(321, 168)
        Me.AccountNameLabel.Name = "ZLblFormaPago"
        Me.AccountNameLabel.Size = New System.Drawing.Size(313, 21)
        Me.AccountNameLabel.TabIndex = 449
        Me.AccountNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AccountNameLabel.UseMnemonic = False
        '
        'ZonaLabel
        '
        Me.ZonaLabel.AutoSize = True
        Me.ZonaLabel.BackColor = System.Drawing.Color.White
        Me.ZonaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZonaLabel.Location = New System.Drawing.Point(81, 171)
        Me.ZonaLabel.Name = "Forma_PagoLabel"
        Me.ZonaLabel.Size = New System.Drawing.Size(75, 15)
        Me.ZonaLabel.TabIndex = 447
        Me.ZonaLabel.Text = "Forma Pago"
        '
        'TarifaBuscar
        '
        Me.TarifaBuscar.CausesValidation = False
        Me.TarifaBuscar.Cfg01_ControlEnlace = Nothing
        Me.TarifaBuscar.Cfg02_TablaSQL = Nothing
        Me.TarifaBuscar.Cfg03_ColumnasSQL = "*"
        Me.TarifaBuscar.Cfg04_WhereSQL = ""
        Me.TarifaBuscar.Cfg05_OrderBySQL = ""
        Me.TarifaBuscar.Cfg06_Enlazado_A_Clave = False
        Me.TarifaBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TarifaBuscar.Location = New System.Drawing.Point(239, 136)
        Me.TarifaBuscar.Name = "TarifaBuscar"
        Me.TarifaBuscar.Size = New System.Drawing.Size(35, 21)
        Me.TarifaBuscar.TabIndex = 445
        Me.TarifaBuscar.TabStop = False
        Me.TarifaBuscar.Text = "..."
        Me.TarifaBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TarifaBuscar.UseVisualStyleBackColor = True
        '
        'TariffAssociatedLabel
        '
        Me.TariffAssociatedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TariffAssociatedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TariffAssociatedLabel.Cfg01_ControlEnlace = Nothing
        Me.TariffAssociatedLabel.cfg02_TablaLectura = Nothing
        Me.TariffAssociatedLabel.cfg03_ColumnaLectura = Nothing
        Me.TariffAssociatedLabel.cfg04_ColumnaMostrar = Nothing
        Me.TariffAssociatedLabel.Location = New System.Drawing.Point(322, 136)
        Me.TariffAssociatedLabel.Name = "LblTarifa"
        Me.TariffAssociatedLabel.Size = New System.Drawing.Size(312, 21)
        Me.TariffAssociatedLabel.TabIndex = 444
        Me.TariffAssociatedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TariffAssociatedLabel.UseMnemonic = False
        '
        'Albaranes_No_Valorados
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        Me.Albaranes_No_Valorados.Appearance = Appearance11
        Me.Albaranes_No_Valorados.BackColor = System.Drawing.Color.Transparent
        Me.Albaranes_No_Valorados.BitAsociado = 0
        Me.Albaranes_No_Valorados.BloquearEdicion = False
        Me.Albaranes_No_Valorados.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Albaranes_No_Valorados.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Albaranes_No_Valorados", True))
        Me.Albaranes_No_Valorados.Location = New System.Drawing.Point(502, 298)
        Me.Albaranes_No_Valorados.Name = "Albaranes_No_Valorados"
        Me.Albaranes_No_Valorados.Size = New System.Drawing.Size(207, 20)
        Me.Albaranes_No_Valorados.TabIndex = 441
        Me.Albaranes_No_Valorados.Text = "Albaranes NO Valorados"
        '
        'CommissionMaintenanceButton
        '
        Me.CommissionMaintenanceButton.CausesValidation = False
        Me.CommissionMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.CommissionMaintenanceButton.Cfg02_FormMto = Nothing
        Me.CommissionMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommissionMaintenanceButton.Location = New System.Drawing.Point(280, 69)
        Me.CommissionMaintenanceButton.Name = "MtoZona"
        Me.CommissionMaintenanceButton.Size = New System.Drawing.Size(35, 21)
        Me.CommissionMaintenanceButton.TabIndex = 432
        Me.CommissionMaintenanceButton.TabStop = False
        Me.CommissionMaintenanceButton.Text = ">>"
        Me.CommissionMaintenanceButton.UseVisualStyleBackColor = True
        '
        'CommissionSearchButton
        '
        Me.CommissionSearchButton.CausesValidation = False
        Me.CommissionSearchButton.Cfg01_ControlEnlace = Nothing
        Me.CommissionSearchButton.Cfg02_TablaSQL = Nothing
        Me.CommissionSearchButton.Cfg03_ColumnasSQL = "*"
        Me.CommissionSearchButton.Cfg04_WhereSQL = ""
        Me.CommissionSearchButton.Cfg05_OrderBySQL = ""
        Me.CommissionSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.CommissionSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommissionSearchButton.Location = New System.Drawing.Point(239, 69)
        Me.CommissionSearchButton.Name = "ZonaBuscar"
        Me.CommissionSearchButton.Size = New System.Drawing.Size(35, 21)
        Me.CommissionSearchButton.TabIndex = 431
        Me.CommissionSearchButton.TabStop = False
        Me.CommissionSearchButton.Text = "..."
        Me.CommissionSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CommissionSearchButton.UseVisualStyleBackColor = True
        '
        'CommissionLabel
        '
        Me.CommissionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CommissionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CommissionLabel.Cfg01_ControlEnlace = Nothing
        Me.CommissionLabel.cfg02_TablaLectura = Nothing
        Me.CommissionLabel.cfg03_ColumnaLectura = Nothing
        Me.CommissionLabel.cfg04_ColumnaMostrar = Nothing
        Me.CommissionLabel.Location = New System.Drawing.Point(322, 69)
        Me.CommissionLabel.Name = "zLblZona"
        Me.CommissionLabel.Size = New System.Drawing.Size(312, 21)
        Me.CommissionLabel.TabIndex = 430
        Me.CommissionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CommissionLabel.UseMnemonic = False
        '
        'MonedaLabel
        '
        Me.MonedaLabel.AutoSize = True
        Me.MonedaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonedaLabel.Location = New System.Drawing.Point(81, 73)
        Me.MonedaLabel.Name = "ZonaLabel"
        Me.MonedaLabel.Size = New System.Drawing.Size(77, 15)
        Me.MonedaLabel.TabIndex = 428
        Me.MonedaLabel.Text = "Código Zona"
        '
        'Porcen_ComisionLabel
        '
        Me.Porcen_ComisionLabel.AutoSize = True
        Me.Porcen_ComisionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Porcen_ComisionLabel.Location = New System.Drawing.Point(637, 43)
        Me.Porcen_ComisionLabel.Name = "Porcen_ComisionLabel"
        Me.Porcen_ComisionLabel.Size = New System.Drawing.Size(72, 15)
        Me.Porcen_ComisionLabel.TabIndex = 427
        Me.Porcen_ComisionLabel.Text = "% Comisión"
        '
        'Porcen_Comision
        '
        Me.Porcen_Comision.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Porcen_Comision", True))
        Me.Porcen_Comision.Location = New System.Drawing.Point(746, 38)
        Me.Porcen_Comision.Name = "Porcen_Comision"
        Me.Porcen_Comision.Size = New System.Drawing.Size(48, 22)
        Me.Porcen_Comision.TabIndex = 428
        Me.Porcen_Comision.Value = Nothing
        '
        'RepresentativeMaintenanceButton
        '
        Me.RepresentativeMaintenanceButton.CausesValidation = False
        Me.RepresentativeMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.RepresentativeMaintenanceButton.Cfg02_FormMto = Nothing
        Me.RepresentativeMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepresentativeMaintenanceButton.Location = New System.Drawing.Point(280, 38)
        Me.RepresentativeMaintenanceButton.Name = "MtoRepresentante"
        Me.RepresentativeMaintenanceButton.Size = New System.Drawing.Size(35, 21)
        Me.RepresentativeMaintenanceButton.TabIndex = 427
        Me.RepresentativeMaintenanceButton.TabStop = False
        Me.RepresentativeMaintenanceButton.Text = ">>"
        Me.RepresentativeMaintenanceButton.UseVisualStyleBackColor = True
        '
        'RepresentativeSearchButton
        '
        Me.RepresentativeSearchButton.CausesValidation = False
        Me.RepresentativeSearchButton.Cfg01_ControlEnlace = Nothing
        Me.RepresentativeSearchButton.Cfg02_TablaSQL = Nothing
        Me.RepresentativeSearchButton.Cfg03_ColumnasSQL = "*"
        Me.RepresentativeSearchButton.Cfg04_WhereSQL = ""
        Me.RepresentativeSearchButton.Cfg05_OrderBySQL = ""
        Me.RepresentativeSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.RepresentativeSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepresentativeSearchButton.Location = New System.Drawing.Point(239, 38)
        Me.RepresentativeSearchButton.Name = "RepresentanteBuscar"
        Me.RepresentativeSearchButton.Size = New System.Drawing.Size(35, 21)
        Me.RepresentativeSearchButton.TabIndex = 426
        Me.RepresentativeSearchButton.TabStop = False
        Me.RepresentativeSearchButton.Text = "..."
        Me.RepresentativeSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RepresentativeSearchButton.UseVisualStyleBackColor = True
        '
        'RepresentativeLabel
        '
        Me.RepresentativeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RepresentativeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RepresentativeLabel.Cfg01_ControlEnlace = Nothing
        Me.RepresentativeLabel.cfg02_TablaLectura = Nothing
        Me.RepresentativeLabel.cfg03_ColumnaLectura = Nothing
        Me.RepresentativeLabel.cfg04_ColumnaMostrar = Nothing
        Me.RepresentativeLabel.Location = New System.Drawing.Point(322, 38)
        Me.RepresentativeLabel.Name = "zLblRepresentante"
        Me.RepresentativeLabel.Size = New System.Drawing.Size(312, 21)
        Me.RepresentativeLabel.TabIndex = 425
        Me.RepresentativeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RepresentativeLabel.UseMnemonic = False
        '
        'RepresentanteLabel
        '
        Me.RepresentanteLabel.AutoSize = True
        Me.RepresentanteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepresentanteLabel.Location = New System.Drawing.Point(81, 40)
        Me.RepresentanteLabel.Name = "RepresentanteLabel"
        Me.RepresentanteLabel.Size = New System.Drawing.Size(91, 15)
        Me.RepresentanteLabel.TabIndex = 423
        Me.RepresentanteLabel.Text = "Representante"
        '
        'Representante
        '
        Me.Representante.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Representante", True))
        Me.Representante.Location = New System.Drawing.Point(186, 38)
        Me.Representante.Name = "Representante"
        Me.Representante.Size = New System.Drawing.Size(47, 22)
        Me.Representante.TabIndex = 424
        Me.Representante.Value = Nothing
        '
        'Una_Fra_Por_Albaran
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        Me.Una_Fra_Por_Albaran.Appearance = Appearance12
        Me.Una_Fra_Por_Albaran.BackColor = System.Drawing.Color.Transparent
        Me.Una_Fra_Por_Albaran.BitAsociado = 0
        Me.Una_Fra_Por_Albaran.BloquearEdicion = False
        Me.Una_Fra_Por_Albaran.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Una_Fra_Por_Albaran.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Una_Fra_Por_Albaran", True))
        Me.Una_Fra_Por_Albaran.Location = New System.Drawing.Point(502, 272)
        Me.Una_Fra_Por_Albaran.Name = "Una_Fra_Por_Albaran"
        Me.Una_Fra_Por_Albaran.Size = New System.Drawing.Size(207, 20)
        Me.Una_Fra_Por_Albaran.TabIndex = 423
        Me.Una_Fra_Por_Albaran.Text = "Una Factura por Albarán"
        '
        'DiscountMaintenanceButton
        '
        Me.DiscountMaintenanceButton.CausesValidation = False
        Me.DiscountMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.DiscountMaintenanceButton.Cfg02_FormMto = Nothing
        Me.DiscountMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountMaintenanceButton.Location = New System.Drawing.Point(280, 103)
        Me.DiscountMaintenanceButton.Name = "MtoIva"
        Me.DiscountMaintenanceButton.Size = New System.Drawing.Size(35, 21)
        Me.DiscountMaintenanceButton.TabIndex = 406
        Me.DiscountMaintenanceButton.TabStop = False
        Me.DiscountMaintenanceButton.Text = ">>"
        Me.DiscountMaintenanceButton.UseVisualStyleBackColor = True
        '
        'DiscountSearchButton
        '
        Me.DiscountSearchButton.CausesValidation = False
        Me.DiscountSearchButton.Cfg01_ControlEnlace = Nothing
        Me.DiscountSearchButton.Cfg02_TablaSQL = Nothing
        Me.DiscountSearchButton.Cfg03_ColumnasSQL = "*"
        Me.DiscountSearchButton.Cfg04_WhereSQL = ""
        Me.DiscountSearchButton.Cfg05_OrderBySQL = ""
        Me.DiscountSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.DiscountSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountSearchButton.Location = New System.Drawing.Point(239, 103)
        Me.DiscountSearchButton.Name = "IvaBuscar"
        Me.DiscountSearchButton.Size = New System.Drawing.Size(35, 21)
        Me.DiscountSearchButton.TabIndex = 405
        Me.DiscountSearchButton.TabStop = False
        Me.DiscountSearchButton.Text = "..."
        Me.DiscountSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DiscountSearchButton.UseVisualStyleBackColor = True
        '
        'DiscountLabel
        '
        Me.DiscountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DiscountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DiscountLabel.Cfg01_ControlEnlace = Nothing
        Me.DiscountLabel.cfg02_TablaLectura = Nothing
        Me.DiscountLabel.cfg03_ColumnaLectura = Nothing
        Me.DiscountLabel.cfg04_ColumnaMostrar = Nothing
        Me.DiscountLabel.Location = New System.Drawing.Point(322, 103)
        Me.DiscountLabel.Name = "zLblIva"
        Me.DiscountLabel.Size = New System.Drawing.Size(312, 21)
        Me.DiscountLabel.TabIndex = 404
        Me.DiscountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DiscountLabel.UseMnemonic = False
        '
        'Num_Copias_FraLabel
        '
        Me.Num_Copias_FraLabel.AutoSize = True
        Me.Num_Copias_FraLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_Copias_FraLabel.Location = New System.Drawing.Point(499, 327)
        Me.Num_Copias_FraLabel.Name = "Num_Copias_FraLabel"
        Me.Num_Copias_FraLabel.Size = New System.Drawing.Size(99, 15)
        Me.Num_Copias_FraLabel.TabIndex = 18
        Me.Num_Copias_FraLabel.Text = "Num. Copias Fra"
        '
        'Num_Copias_Fra
        '
        Me.Num_Copias_Fra.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Num_Copias_Fra", True))
        Me.Num_Copias_Fra.Location = New System.Drawing.Point(662, 324)
        Me.Num_Copias_Fra.Name = "Num_Copias_Fra"
        Me.Num_Copias_Fra.Size = New System.Drawing.Size(47, 22)
        Me.Num_Copias_Fra.TabIndex = 19
        Me.Num_Copias_Fra.Value = Nothing
        '
        'FormaPagoLabel
        '
        Me.FormaPagoLabel.AutoSize = True
        Me.FormaPagoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormaPagoLabel.Location = New System.Drawing.Point(81, 106)
        Me.FormaPagoLabel.Name = "Codigo_IvaLabel"
        Me.FormaPagoLabel.Size = New System.Drawing.Size(65, 15)
        Me.FormaPagoLabel.TabIndex = 9
        Me.FormaPagoLabel.Text = "Código Iva"
        '
        'DescuentoLabel
        '
        Me.DescuentoLabel.AutoSize = True
        Me.DescuentoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescuentoLabel.Location = New System.Drawing.Point(499, 354)
        Me.DescuentoLabel.Name = "DescuentoLabel"
        Me.DescuentoLabel.Size = New System.Drawing.Size(41, 15)
        Me.DescuentoLabel.TabIndex = 4
        Me.DescuentoLabel.Text = "% Dto."
        '
        'Descuento
        '
        Me.Descuento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Descuento", True))
        Me.Descuento.Location = New System.Drawing.Point(662, 351)
        Me.Descuento.Name = "Descuento"
        Me.Descuento.Size = New System.Drawing.Size(47, 22)
        Me.Descuento.TabIndex = 5
        Me.Descuento.Value = Nothing
        '
        'ImporteMinimoLabel
        '
        Me.ImporteMinimoLabel.AutoSize = True
        Me.ImporteMinimoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImporteMinimoLabel.Location = New System.Drawing.Point(81, 138)
        Me.ImporteMinimoLabel.Name = "Tipo_PrecioLabel"
        Me.ImporteMinimoLabel.Size = New System.Drawing.Size(67, 15)
        Me.ImporteMinimoLabel.TabIndex = 2
        Me.ImporteMinimoLabel.Text = "Cod. Tarifa"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(908, 492)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.SEPA_Codigo_Pais)
        Me.GroupBox2.Controls.Add(Me.SEPA_Comunicar_Ref_Mandato)
        Me.GroupBox2.Controls.Add(Me.SEPA_Fecha_Mandato)
        Me.GroupBox2.Controls.Add(Me.SEPA_Codigo_Mandato)
        Me.GroupBox2.Controls.Add(Me.SEPA_Notificar_cambio_Banco)
        Me.GroupBox2.Controls.Add(Me.SEPA_BIC)
        Me.GroupBox2.Controls.Add(Me.SEPA_Notificar_Cambio_Cuenta)
        Me.GroupBox2.Controls.Add(Me.SEPA_Estado_Recibos)
        Me.GroupBox2.Controls.Add(Me.SEPA_Cta_Corriente_Anterior)
        Me.GroupBox2.Controls.Add(Me.SEPA_IBAM_Anterior)
        Me.GroupBox2.Controls.Add(Me.Inicio_Cta_IBAN)
        Me.GroupBox2.Controls.Add(Me.EMail_Banco)
        Me.GroupBox2.Controls.Add(Me.Telefono_Banco)
        Me.GroupBox2.Controls.Add(Me.Poblacion_Banco)
        Me.GroupBox2.Controls.Add(Me.Direccion_Banco)
        Me.GroupBox2.Controls.Add(Me.Nombre_Banco)
        Me.GroupBox2.Controls.Add(Me.Cuenta_Corriente)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.CuentaLabel)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.FormaCobroLabel)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.ImpuestoLabel)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(18, 25)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(873, 442)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Datos Bancarios"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(23, 245)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 15)
        Me.Label2.TabIndex = 537
        Me.Label2.Text = "Entidad Bancaria"
        '
        'SEPA_Codigo_Pais
        '
        Me.SEPA_Codigo_Pais.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "SEPA_Codigo_Pais", True))
        Me.SEPA_Codigo_Pais.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SEPA_Codigo_Pais.Location = New System.Drawing.Point(258, 382)
        Me.SEPA_Codigo_Pais.Name = "SEPA_Codigo_Pais"
        Me.SEPA_Codigo_Pais.Size = New System.Drawing.Size(45, 21)
        Me.SEPA_Codigo_Pais.TabIndex = 536
        '
        'SEPA_Comunicar_Ref_Mandato
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SEPA_Comunicar_Ref_Mandato.Appearance = Appearance13
        Me.SEPA_Comunicar_Ref_Mandato.BackColor = System.Drawing.Color.Transparent
        Me.SEPA_Comunicar_Ref_Mandato.BitAsociado = 0
        Me.SEPA_Comunicar_Ref_Mandato.BloquearEdicion = False
        Me.SEPA_Comunicar_Ref_Mandato.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SEPA_Comunicar_Ref_Mandato.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "SEPA_Comunicar_Ref_Mandato", True))
        Me.SEPA_Comunicar_Ref_Mandato.Location = New System.Drawing.Point(494, 205)
        Me.SEPA_Comunicar_Ref_Mandato.Name = "SEPA_Comunicar_Ref_Mandato"
        Me.SEPA_Comunicar_Ref_Mandato.Size = New System.Drawing.Size(212, 20)
        Me.SEPA_Comunicar_Ref_Mandato.TabIndex = 535
        Me.SEPA_Comunicar_Ref_Mandato.Text = "Notificar Referencia Mandato"
        '
        'SEPA_Fecha_Mandato
        '
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.BackColorDisabled = System.Drawing.Color.White
        Me.SEPA_Fecha_Mandato.Appearance = Appearance14
        Me.SEPA_Fecha_Mandato.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "SEPA_Fecha_Mandato", True))
        Me.SEPA_Fecha_Mandato.DataFilter = ZFiltroGridFecha3
        Me.SEPA_Fecha_Mandato.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SEPA_Fecha_Mandato.Location = New System.Drawing.Point(593, 171)
        Me.SEPA_Fecha_Mandato.Name = "SEPA_Fecha_Mandato"
        Me.SEPA_Fecha_Mandato.Size = New System.Drawing.Size(113, 21)
        Me.SEPA_Fecha_Mandato.TabIndex = 534
        '
        'SEPA_Codigo_Mandato
        '
        Me.SEPA_Codigo_Mandato.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "SEPA_Codigo_Mandato", True))
        Me.SEPA_Codigo_Mandato.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SEPA_Codigo_Mandato.Location = New System.Drawing.Point(593, 143)
        Me.SEPA_Codigo_Mandato.Name = "SEPA_Codigo_Mandato"
        Me.SEPA_Codigo_Mandato.Size = New System.Drawing.Size(256, 21)
        Me.SEPA_Codigo_Mandato.TabIndex = 533
        '
        'SEPA_Notificar_cambio_Banco
        '
        Appearance15.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SEPA_Notificar_cambio_Banco.Appearance = Appearance15
        Me.SEPA_Notificar_cambio_Banco.BackColor = System.Drawing.Color.Transparent
        Me.SEPA_Notificar_cambio_Banco.BitAsociado = 0
        Me.SEPA_Notificar_cambio_Banco.BloquearEdicion = False
        Me.SEPA_Notificar_cambio_Banco.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SEPA_Notificar_cambio_Banco.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "SEPA_Notificar_cambio_Banco", True))
        Me.SEPA_Notificar_cambio_Banco.Location = New System.Drawing.Point(26, 205)
        Me.SEPA_Notificar_cambio_Banco.Name = "SEPA_Notificar_cambio_Banco"
        Me.SEPA_Notificar_cambio_Banco.Size = New System.Drawing.Size(247, 20)
        Me.SEPA_Notificar_cambio_Banco.TabIndex = 532
        Me.SEPA_Notificar_cambio_Banco.Text = "Notificar Cambio de Entidad Bancaria"
        '
        'SEPA_BIC
        '
        Me.SEPA_BIC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "SEPA_BIC", True))
        Me.SEPA_BIC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SEPA_BIC.Location = New System.Drawing.Point(258, 168)
        Me.SEPA_BIC.Name = "SEPA_BIC"
        Me.SEPA_BIC.Size = New System.Drawing.Size(212, 21)
        Me.SEPA_BIC.TabIndex = 531
        '
        'SEPA_Notificar_Cambio_Cuenta
        '
        Appearance16.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SEPA_Notificar_Cambio_Cuenta.Appearance = Appearance16
        Me.SEPA_Notificar_Cambio_Cuenta.BackColor = System.Drawing.Color.Transparent
        Me.SEPA_Notificar_Cambio_Cuenta.BitAsociado = 0
        Me.SEPA_Notificar_Cambio_Cuenta.BloquearEdicion = False
        Me.SEPA_Notificar_Cambio_Cuenta.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SEPA_Notificar_Cambio_Cuenta.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "SEPA_Notificar_Cambio_Cuenta", True))
        Me.SEPA_Notificar_Cambio_Cuenta.Location = New System.Drawing.Point(26, 144)
        Me.SEPA_Notificar_Cambio_Cuenta.Name = "SEPA_Notificar_Cambio_Cuenta"
        Me.SEPA_Notificar_Cambio_Cuenta.Size = New System.Drawing.Size(247, 20)
        Me.SEPA_Notificar_Cambio_Cuenta.TabIndex = 530
        Me.SEPA_Notificar_Cambio_Cuenta.Text = "Notificar Cambio de Cuenta Bancaria"
        '
        'SEPA_Estado_Recibos
        '
        Appearance17.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SEPA_Estado_Recibos.Appearance = Appearance17
        Me.SEPA_Estado_Recibos.BackColor = System.Drawing.Color.Transparent
        Me.SEPA_Estado_Recibos.BloquearEdicion = False
        Me.SEPA_Estado_Recibos.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.SEPA_Estado_Recibos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "SEPA_Estado_Recibos", True))
        Me.SEPA_Estado_Recibos.ItemAppearance = Appearance18
        Me.SEPA_Estado_Recibos.ItemOrigin = New System.Drawing.Point(2, 0)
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
        Me.SEPA_Estado_Recibos.ItemSpacingHorizontal = 2
        Me.SEPA_Estado_Recibos.ItemSpacingVertical = 2
        Me.SEPA_Estado_Recibos.Location = New System.Drawing.Point(494, 58)
        Me.SEPA_Estado_Recibos.Name = "SEPA_Estado_Recibos"
        Me.SEPA_Estado_Recibos.Size = New System.Drawing.Size(261, 76)
        Me.SEPA_Estado_Recibos.TabIndex = 529
        '
        'SEPA_Cta_Corriente_Anterior
        '
        Me.SEPA_Cta_Corriente_Anterior.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "SEPA_Cta_Corriente_Anterior", True))
        Me.SEPA_Cta_Corriente_Anterior.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SEPA_Cta_Corriente_Anterior.Location = New System.Drawing.Point(331, 108)
        Me.SEPA_Cta_Corriente_Anterior.Name = "SEPA_Cta_Corriente_Anterior"
        Me.SEPA_Cta_Corriente_Anterior.Size = New System.Drawing.Size(139, 21)
        Me.SEPA_Cta_Corriente_Anterior.TabIndex = 528
        '
        'SEPA_IBAM_Anterior
        '
        Me.SEPA_IBAM_Anterior.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "SEPA_IBAM_Anterior", True))
        Me.SEPA_IBAM_Anterior.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SEPA_IBAM_Anterior.Location = New System.Drawing.Point(258, 108)
        Me.SEPA_IBAM_Anterior.Name = "SEPA_IBAM_Anterior"
        Me.SEPA_IBAM_Anterior.Size = New System.Drawing.Size(64, 21)
        Me.SEPA_IBAM_Anterior.TabIndex = 527
        '
        'Inicio_Cta_IBAN
        '
        Me.Inicio_Cta_IBAN.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Inicio_Cta_IBAN", True))
        Me.Inicio_Cta_IBAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Inicio_Cta_IBAN.Location = New System.Drawing.Point(258, 77)
        Me.Inicio_Cta_IBAN.Name = "Inicio_Cta_IBAN"
        Me.Inicio_Cta_IBAN.Size = New System.Drawing.Size(64, 21)
        Me.Inicio_Cta_IBAN.TabIndex = 526
        '
        'EMail_Banco
        '
        Me.EMail_Banco.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "EMail_Banco", True))
        Me.EMail_Banco.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.EMail_Banco.Location = New System.Drawing.Point(258, 355)
        Me.EMail_Banco.Name = "EMail_Banco"
        Me.EMail_Banco.Size = New System.Drawing.Size(448, 21)
        Me.EMail_Banco.TabIndex = 525
        '
        'Telefono_Banco
        '
        Me.Telefono_Banco.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Telefono_Banco", True))
        Me.Telefono_Banco.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Telefono_Banco.Location = New System.Drawing.Point(258, 327)
        Me.Telefono_Banco.Name = "Telefono_Banco"
        Me.Telefono_Banco.Size = New System.Drawing.Size(163, 21)
        Me.Telefono_Banco.TabIndex = 524
        '
        'Poblacion_Banco
        '
        Me.Poblacion_Banco.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Poblacion_Banco", True))
        Me.Poblacion_Banco.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Poblacion_Banco.Location = New System.Drawing.Point(258, 299)
        Me.Poblacion_Banco.Name = "Poblacion_Banco"
        Me.Poblacion_Banco.Size = New System.Drawing.Size(448, 21)
        Me.Poblacion_Banco.TabIndex = 523
        '
        'Direccion_Banco
        '
        Me.Direccion_Banco.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Direccion_Banco", True))
        Me.Direccion_Banco.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Direccion_Banco.Location = New System.Drawing.Point(258, 271)
        Me.Direccion_Banco.Name = "Direccion_Banco"
        Me.Direccion_Banco.Size = New System.Drawing.Size(448, 21)
        Me.Direccion_Banco.TabIndex = 522
        '
        'Nombre_Banco
        '
        Me.Nombre_Banco.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Nombre_Banco", True))
        Me.Nombre_Banco.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nombre_Banco.Location = New System.Drawing.Point(258, 243)
        Me.Nombre_Banco.Name = "Nombre_Banco"
        Me.Nombre_Banco.Size = New System.Drawing.Size(448, 21)
        Me.Nombre_Banco.TabIndex = 521
        '
        'Cuenta_Corriente
        '
        Me.Cuenta_Corriente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Cuenta_Corriente", True))
        Me.Cuenta_Corriente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Cuenta_Corriente.Location = New System.Drawing.Point(331, 78)
        Me.Cuenta_Corriente.Name = "Cuenta_Corriente"
        Me.Cuenta_Corriente.Size = New System.Drawing.Size(139, 21)
        Me.Cuenta_Corriente.TabIndex = 520
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(23, 385)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 15)
        Me.Label14.TabIndex = 519
        Me.Label14.Text = "Código País"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(491, 175)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(93, 15)
        Me.Label13.TabIndex = 518
        Me.Label13.Text = "Fecha Mandato"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(491, 146)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(81, 15)
        Me.Label12.TabIndex = 517
        Me.Label12.Text = "Ref. Mandato"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(23, 175)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(137, 15)
        Me.Label11.TabIndex = 516
        Me.Label11.Text = "Agencia Bancaria (BIC)"
        '
        'CuentaLabel
        '
        Me.CuentaLabel.AutoSize = True
        Me.CuentaLabel.Location = New System.Drawing.Point(23, 111)
        Me.CuentaLabel.Name = "Label10"
        Me.CuentaLabel.Size = New System.Drawing.Size(230, 15)
        Me.CuentaLabel.TabIndex = 515
        Me.CuentaLabel.Text = "Cuenta Bancaria Anterior para Notificar"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(348, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 15)
        Me.Label4.TabIndex = 514
        Me.Label4.Text = "Cuenta Corriente"
        '
        'FormaCobroLabel
        '
        Me.FormaCobroLabel.AutoSize = True
        Me.FormaCobroLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormaCobroLabel.Location = New System.Drawing.Point(261, 62)
        Me.FormaCobroLabel.Name = "Label15"
        Me.FormaCobroLabel.Size = New System.Drawing.Size(61, 14)
        Me.FormaCobroLabel.TabIndex = 513
        Me.FormaCobroLabel.Text = "Pref. IBAN"
        Me.FormaCobroLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(23, 357)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(140, 15)
        Me.Label16.TabIndex = 512
        Me.Label16.Text = "E-Mail Entidad Bancaria"
        '
        'ImpuestoLabel
        '
        Me.ImpuestoLabel.AutoSize = True
        Me.ImpuestoLabel.Location = New System.Drawing.Point(23, 329)
        Me.ImpuestoLabel.Name = "Label17"
        Me.ImpuestoLabel.Size = New System.Drawing.Size(154, 15)
        Me.ImpuestoLabel.TabIndex = 511
        Me.ImpuestoLabel.Text = "Teléfono Entidad Bancaria"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(23, 301)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(162, 15)
        Me.Label18.TabIndex = 510
        Me.Label18.Text = "Población Entidad Bancaria"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(23, 273)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(160, 15)
        Me.Label19.TabIndex = 509
        Me.Label19.Text = "Dirección Entidad Bancaria"
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(258, 38)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(212, 18)
        Me.Label21.TabIndex = 508
        Me.Label21.Text = "IBAN"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(23, 84)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(101, 15)
        Me.Label22.TabIndex = 507
        Me.Label22.Text = "Cuenta Bancaria"
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.GridClientes_PreciosPactadosArticulos)
        Me.UltraTabPageControl4.Controls.Add(Me.CanalVentaLabel)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(908, 492)
        '
        'GridClientes_PreciosPactadosArticulos
        '
        Me.GridClientes_PreciosPactadosArticulos.ArribaAbajo = False
        Me.GridClientes_PreciosPactadosArticulos.AsignarLayoutEdicion = True
        Me.GridClientes_PreciosPactadosArticulos.AsignarLayoutLectura = False
        Me.GridClientes_PreciosPactadosArticulos.BloquearEdicion = False
        Me.GridClientes_PreciosPactadosArticulos.DataSource = Me.CommissionBindingSource
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridClientes_PreciosPactadosArticulos.DisplayLayout.Appearance = Appearance19
        UltraGridColumn8.Header.VisiblePosition = 0
        UltraGridColumn9.Header.VisiblePosition = 1
        UltraGridColumn10.Header.VisiblePosition = 2
        UltraGridColumn11.Header.VisiblePosition = 3
        UltraGridColumn12.Header.VisiblePosition = 4
        UltraGridColumn13.Header.VisiblePosition = 5
        UltraGridColumn14.Header.VisiblePosition = 6
        UltraGridColumn15.Header.VisiblePosition = 7
        UltraGridColumn16.Header.VisiblePosition = 8
        UltraGridColumn17.Header.VisiblePosition = 9
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17})
        Me.GridClientes_PreciosPactadosArticulos.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.GridClientes_PreciosPactadosArticulos.DisplayLayout.MaxColScrollRegions = 1
        Me.GridClientes_PreciosPactadosArticulos.DisplayLayout.MaxRowScrollRegions = 1
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance20.ForeColor = System.Drawing.Color.Black
        Me.GridClientes_PreciosPactadosArticulos.DisplayLayout.Override.ActiveRowAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.White
        Appearance21.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridClientes_PreciosPactadosArticulos.DisplayLayout.Override.FixedRowAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.White
        Appearance22.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance22.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridClientes_PreciosPactadosArticulos.DisplayLayout.Override.HeaderAppearance = Appearance22
        Me.GridClientes_PreciosPactadosArticulos.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GridClientes_PreciosPactadosArticulos.DisplayLayout.Override.RowAlternateAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridClientes_PreciosPactadosArticulos.DisplayLayout.Override.RowAppearance = Appearance24
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridClientes_PreciosPactadosArticulos.DisplayLayout.Override.RowSelectorAppearance = Appearance25
        Appearance26.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance26
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance27
        Appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance28
        Me.GridClientes_PreciosPactadosArticulos.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.GridClientes_PreciosPactadosArticulos.Location = New System.Drawing.Point(12, 44)
        Me.GridClientes_PreciosPactadosArticulos.Name = "GridClientes_PreciosPactadosArticulos"
        Me.GridClientes_PreciosPactadosArticulos.Size = New System.Drawing.Size(884, 423)
        Me.GridClientes_PreciosPactadosArticulos.TabIndex = 422
        '
        'CommissionBindingSource
        '
        Me.CommissionBindingSource.DataMember = "FK_Clientes_PreciosPactadosArticulos_Clientes"
        Me.CommissionBindingSource.DataSource = Me.ClientBindingSource
        '
        'CanalVentaLabel
        '
        Me.CanalVentaLabel.AutoSize = True
        Me.CanalVentaLabel.BackColor = System.Drawing.Color.White
        Me.CanalVentaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CanalVentaLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CanalVentaLabel.Location = New System.Drawing.Point(25, 17)
        Me.CanalVentaLabel.Name = "Label6"
        Me.CanalVentaLabel.Size = New System.Drawing.Size(179, 15)
        Me.CanalVentaLabel.TabIndex = 422
        Me.CanalVentaLabel.Text = "Precios Pactados por Atículos"
        '
        'UltraTabPageControl7
        '
        Me.UltraTabPageControl7.Controls.Add(Me.TpvOptionsGroupBox)
        Me.UltraTabPageControl7.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Size = New System.Drawing.Size(908, 492)
        '
        'TpvOptionsGroupBox
        '
        Me.TpvOptionsGroupBox.BackColor = System.Drawing.Color.White
        Me.TpvOptionsGroupBox.Controls.Add(Me.Label29)
        Me.TpvOptionsGroupBox.Controls.Add(Me.CodigoAlternativoCliente)
        Me.TpvOptionsGroupBox.Controls.Add(Me.Motivo_Cliente_Inactivo)
        Me.TpvOptionsGroupBox.Controls.Add(Me.CaptionLabelTwo)
        Me.TpvOptionsGroupBox.Controls.Add(Me.Cliente_Inactivo)
        Me.TpvOptionsGroupBox.Controls.Add(Me.Label26)
        Me.TpvOptionsGroupBox.Controls.Add(Me.Fecha_CaducidadTarjeta)
        Me.TpvOptionsGroupBox.Controls.Add(Me.BuscadorSerieTpv)
        Me.TpvOptionsGroupBox.Controls.Add(Me.AssociatedLabelEditor)
        Me.TpvOptionsGroupBox.Controls.Add(Me.CaptionLabelOne)
        Me.TpvOptionsGroupBox.Controls.Add(Me.Num_Perfil_DepArt)
        Me.TpvOptionsGroupBox.Controls.Add(Me.Serie_Venta_Tpv3)
        Me.TpvOptionsGroupBox.Controls.Add(Me.Serie_Venta_Tpv2)
        Me.TpvOptionsGroupBox.Controls.Add(Me.SerieLabelAsociado)
        Me.TpvOptionsGroupBox.Controls.Add(Me.BuscadorSerie)
        Me.TpvOptionsGroupBox.Controls.Add(Me.AlbaranLabel)
        Me.TpvOptionsGroupBox.Controls.Add(Me.SerieTpvLabelAsociado)
        Me.TpvOptionsGroupBox.Controls.Add(Me.BuscadorTarifa)
        Me.TpvOptionsGroupBox.Controls.Add(Me.Label8)
        Me.TpvOptionsGroupBox.Controls.Add(Me.SerieLabel)
        Me.TpvOptionsGroupBox.Controls.Add(Me.TariffLabel)
        Me.TpvOptionsGroupBox.Controls.Add(Me.DocumentsSearchButton)
        Me.TpvOptionsGroupBox.Controls.Add(Me.Opcion_Documentos_Tpv)
        Me.TpvOptionsGroupBox.Controls.Add(Me.Serie_Venta_TpvLabel)
        Me.TpvOptionsGroupBox.Controls.Add(Me.Serie_Venta_Tpv)
        Me.TpvOptionsGroupBox.Controls.Add(Tipo_PrecioLabel1)
        Me.TpvOptionsGroupBox.Controls.Add(Me.Tipo_Precio)
        Me.TpvOptionsGroupBox.Controls.Add(Me.Tpv_QueTarifaAplicarLabel)
        Me.TpvOptionsGroupBox.Controls.Add(Me.Tpv_QueTarifaAplicar)
        Me.TpvOptionsGroupBox.Controls.Add(Me.Facturar_Desde_Tpv_Que_HacerLabel)
        Me.TpvOptionsGroupBox.Controls.Add(Me.Facturar_Desde_Tpv_Que_Hacer)
        Me.TpvOptionsGroupBox.Location = New System.Drawing.Point(63, 16)
        Me.TpvOptionsGroupBox.Name = "GroupBox9"
        Me.TpvOptionsGroupBox.Size = New System.Drawing.Size(783, 462)
        Me.TpvOptionsGroupBox.TabIndex = 0
        Me.TpvOptionsGroupBox.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(39, 23)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(152, 15)
        Me.Label29.TabIndex = 442
        Me.Label29.Text = "Código Cliente Alternativo"
        '
        'CodigoAlternativoCliente
        '
        Me.CodigoAlternativoCliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "CodigoAlternativoCliente", True))
        Me.CodigoAlternativoCliente.Location = New System.Drawing.Point(218, 20)
        Me.CodigoAlternativoCliente.Name = "CodigoAlternativoCliente"
        Me.CodigoAlternativoCliente.Size = New System.Drawing.Size(544, 22)
        Me.CodigoAlternativoCliente.TabIndex = 443
        '
        'Motivo_Cliente_Inactivo
        '
        Me.Motivo_Cliente_Inactivo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Motivo_Cliente_Inactivo", True))
        Me.Motivo_Cliente_Inactivo.Location = New System.Drawing.Point(309, 418)
        Me.Motivo_Cliente_Inactivo.Name = "Motivo_Cliente_Inactivo"
        Me.Motivo_Cliente_Inactivo.Size = New System.Drawing.Size(453, 22)
        Me.Motivo_Cliente_Inactivo.TabIndex = 440
        '
        'CaptionLabelTwo
        '
        Me.CaptionLabelTwo.AutoSize = True
        Me.CaptionLabelTwo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabelTwo.Location = New System.Drawing.Point(244, 420)
        Me.CaptionLabelTwo.Name = "Label20"
        Me.CaptionLabelTwo.Size = New System.Drawing.Size(44, 15)
        Me.CaptionLabelTwo.TabIndex = 439
        Me.CaptionLabelTwo.Text = "Motivo"
        '
        'Cliente_Inactivo
        '
        Appearance29.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance29.FontData.BoldAsString = "True"
        Appearance29.FontData.Name = "Arial"
        Appearance29.FontData.SizeInPoints = 9.0!
        Me.Cliente_Inactivo.Appearance = Appearance29
        Me.Cliente_Inactivo.BackColor = System.Drawing.Color.Transparent
        Me.Cliente_Inactivo.BitAsociado = 0
        Me.Cliente_Inactivo.BloquearEdicion = False
        Me.Cliente_Inactivo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cliente_Inactivo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Cliente_Inactivo", True))
        Me.Cliente_Inactivo.Location = New System.Drawing.Point(42, 418)
        Me.Cliente_Inactivo.Name = "Cliente_Inactivo"
        Me.Cliente_Inactivo.Size = New System.Drawing.Size(171, 20)
        Me.Cliente_Inactivo.TabIndex = 438
        Me.Cliente_Inactivo.Text = "Cliente Inactivo en TPV"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(39, 382)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(146, 15)
        Me.Label26.TabIndex = 437
        Me.Label26.Text = "Fecha Caducidad Tarjeta"
        '
        'Fecha_CaducidadTarjeta
        '
        Appearance30.BackColor = System.Drawing.Color.White
        Appearance30.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_CaducidadTarjeta.Appearance = Appearance30
        Me.Fecha_CaducidadTarjeta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_CaducidadTarjeta", True))
        Me.Fecha_CaducidadTarjeta.DataFilter = ZFiltroGridFecha4
        Me.Fecha_CaducidadTarjeta.Location = New System.Drawing.Point(202, 376)
        Me.Fecha_CaducidadTarjeta.Name = "Fecha_CaducidadTarjeta"
        Me.Fecha_CaducidadTarjeta.Size = New System.Drawing.Size(99, 22)
        Me.Fecha_CaducidadTarjeta.TabIndex = 435
        '
        'BuscadorSerieTpv
        '
        Me.BuscadorSerieTpv.CausesValidation = False
        Me.BuscadorSerieTpv.Cfg01_ControlEnlace = Nothing
        Me.BuscadorSerieTpv.Cfg02_TablaSQL = Nothing
        Me.BuscadorSerieTpv.Cfg03_ColumnasSQL = "*"
        Me.BuscadorSerieTpv.Cfg04_WhereSQL = ""
        Me.BuscadorSerieTpv.Cfg05_OrderBySQL = ""
        Me.BuscadorSerieTpv.Cfg06_Enlazado_A_Clave = False
        Me.BuscadorSerieTpv.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscadorSerieTpv.Location = New System.Drawing.Point(257, 336)
        Me.BuscadorSerieTpv.Name = "PerfilBuscar"
        Me.BuscadorSerieTpv.Size = New System.Drawing.Size(35, 21)
        Me.BuscadorSerieTpv.TabIndex = 434
        Me.BuscadorSerieTpv.TabStop = False
        Me.BuscadorSerieTpv.Text = "..."
        Me.BuscadorSerieTpv.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscadorSerieTpv.UseVisualStyleBackColor = True
        '
        'AssociatedLabelEditor
        '
        Me.AssociatedLabelEditor.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AssociatedLabelEditor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AssociatedLabelEditor.Cfg01_ControlEnlace = Nothing
        Me.AssociatedLabelEditor.cfg02_TablaLectura = Nothing
        Me.AssociatedLabelEditor.cfg03_ColumnaLectura = Nothing
        Me.AssociatedLabelEditor.cfg04_ColumnaMostrar = Nothing
        Me.AssociatedLabelEditor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssociatedLabelEditor.Location = New System.Drawing.Point(298, 336)
        Me.AssociatedLabelEditor.Name = "LblPerfil"
        Me.AssociatedLabelEditor.Size = New System.Drawing.Size(349, 21)
        Me.AssociatedLabelEditor.TabIndex = 433
        Me.AssociatedLabelEditor.UseMnemonic = False
        '
        'CaptionLabelOne
        '
        Me.CaptionLabelOne.AutoSize = True
        Me.CaptionLabelOne.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabelOne.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabelOne.Location = New System.Drawing.Point(39, 339)
        Me.CaptionLabelOne.Name = "Num_Perfil_DepArtLabel"
        Me.CaptionLabelOne.Size = New System.Drawing.Size(133, 15)
        Me.CaptionLabelOne.TabIndex = 431
        Me.CaptionLabelOne.Text = "Código Perfil Artículos"
        '
        'Num_Perfil_DepArt
        '
        Appearance31.BackColor = System.Drawing.Color.White
        Appearance31.BackColorDisabled = System.Drawing.Color.White
        Appearance31.FontData.BoldAsString = "False"
        Appearance31.FontData.Name = "Arial"
        Appearance31.FontData.SizeInPoints = 8.0!
        Me.Num_Perfil_DepArt.Appearance = Appearance31
        Me.Num_Perfil_DepArt.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Perfil_Plus", True))
        Me.Num_Perfil_DepArt.Location = New System.Drawing.Point(202, 336)
        Me.Num_Perfil_DepArt.Name = "Num_Perfil_DepArt"
        Me.Num_Perfil_DepArt.Size = New System.Drawing.Size(49, 21)
        Me.Num_Perfil_DepArt.TabIndex = 432
        Me.Num_Perfil_DepArt.Value = Nothing
        '
        'Serie_Venta_Tpv3
        '
        Me.Serie_Venta_Tpv3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Serie_Venta_Tpv3", True))
        Me.Serie_Venta_Tpv3.Location = New System.Drawing.Point(218, 102)
        Me.Serie_Venta_Tpv3.Name = "Serie_Venta_Tpv3"
        Me.Serie_Venta_Tpv3.Size = New System.Drawing.Size(83, 22)
        Me.Serie_Venta_Tpv3.TabIndex = 430
        '
        'Serie_Venta_Tpv2
        '
        Me.Serie_Venta_Tpv2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Serie_Venta_Tpv2", True))
        Me.Serie_Venta_Tpv2.Location = New System.Drawing.Point(218, 75)
        Me.Serie_Venta_Tpv2.Name = "Serie_Venta_Tpv2"
        Me.Serie_Venta_Tpv2.Size = New System.Drawing.Size(83, 22)
        Me.Serie_Venta_Tpv2.TabIndex = 429
        '
        'SerieLabelAsociado
        '
        Me.SerieLabelAsociado.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SerieLabelAsociado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SerieLabelAsociado.Cfg01_ControlEnlace = Nothing
        Me.SerieLabelAsociado.cfg02_TablaLectura = Nothing
        Me.SerieLabelAsociado.cfg03_ColumnaLectura = Nothing
        Me.SerieLabelAsociado.cfg04_ColumnaMostrar = Nothing
        Me.SerieLabelAsociado.Location = New System.Drawing.Point(355, 102)
        Me.SerieLabelAsociado.Name = "ZlblSerie3"
        Me.SerieLabelAsociado.Size = New System.Drawing.Size(407, 20)
        Me.SerieLabelAsociado.TabIndex = 428
        Me.SerieLabelAsociado.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SerieLabelAsociado.UseMnemonic = False
        '
        'BuscadorSerie
        '
        Me.BuscadorSerie.CausesValidation = False
        Me.BuscadorSerie.Cfg01_ControlEnlace = Nothing
        Me.BuscadorSerie.Cfg02_TablaSQL = Nothing
        Me.BuscadorSerie.Cfg03_ColumnasSQL = "*"
        Me.BuscadorSerie.Cfg04_WhereSQL = ""
        Me.BuscadorSerie.Cfg05_OrderBySQL = ""
        Me.BuscadorSerie.Cfg06_Enlazado_A_Clave = False
        Me.BuscadorSerie.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscadorSerie.Location = New System.Drawing.Point(314, 101)
        Me.BuscadorSerie.Name = "SerieBuscar3"
        Me.BuscadorSerie.Size = New System.Drawing.Size(35, 20)
        Me.BuscadorSerie.TabIndex = 427
        Me.BuscadorSerie.TabStop = False
        Me.BuscadorSerie.Text = "..."
        Me.BuscadorSerie.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscadorSerie.UseVisualStyleBackColor = True
        '
        'AlbaranLabel
        '
        Me.AlbaranLabel.AutoSize = True
        Me.AlbaranLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlbaranLabel.Location = New System.Drawing.Point(38, 104)
        Me.AlbaranLabel.Name = "Label7"
        Me.AlbaranLabel.Size = New System.Drawing.Size(159, 15)
        Me.AlbaranLabel.TabIndex = 426
        Me.AlbaranLabel.Text = "Serie 3 Para Ventas en Tpv"
        '
        'SerieTpvLabelAsociado
        '
        Me.SerieTpvLabelAsociado.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SerieTpvLabelAsociado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SerieTpvLabelAsociado.Cfg01_ControlEnlace = Nothing
        Me.SerieTpvLabelAsociado.cfg02_TablaLectura = Nothing
        Me.SerieTpvLabelAsociado.cfg03_ColumnaLectura = Nothing
        Me.SerieTpvLabelAsociado.cfg04_ColumnaMostrar = Nothing
        Me.SerieTpvLabelAsociado.Location = New System.Drawing.Point(355, 75)
        Me.SerieTpvLabelAsociado.Name = "ZlblSerie2"
        Me.SerieTpvLabelAsociado.Size = New System.Drawing.Size(407, 20)
        Me.SerieTpvLabelAsociado.TabIndex = 425
        Me.SerieTpvLabelAsociado.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SerieTpvLabelAsociado.UseMnemonic = False
        '
        'BuscadorTarifa
        '
        Me.BuscadorTarifa.CausesValidation = False
        Me.BuscadorTarifa.Cfg01_ControlEnlace = Nothing
        Me.BuscadorTarifa.Cfg02_TablaSQL = Nothing
        Me.BuscadorTarifa.Cfg03_ColumnasSQL = "*"
        Me.BuscadorTarifa.Cfg04_WhereSQL = ""
        Me.BuscadorTarifa.Cfg05_OrderBySQL = ""
        Me.BuscadorTarifa.Cfg06_Enlazado_A_Clave = False
        Me.BuscadorTarifa.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscadorTarifa.Location = New System.Drawing.Point(314, 74)
        Me.BuscadorTarifa.Name = "SerieBuscar2"
        Me.BuscadorTarifa.Size = New System.Drawing.Size(35, 20)
        Me.BuscadorTarifa.TabIndex = 424
        Me.BuscadorTarifa.TabStop = False
        Me.BuscadorTarifa.Text = "..."
        Me.BuscadorTarifa.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscadorTarifa.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(38, 78)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(162, 15)
        Me.Label8.TabIndex = 423
        Me.Label8.Text = "Serie 2 Para Ventas en Tpv "
        '
        'SerieLabel
        '
        Me.SerieLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerieLabel.Location = New System.Drawing.Point(39, 164)
        Me.SerieLabel.Name = "Label9"
        Me.SerieLabel.Size = New System.Drawing.Size(225, 46)
        Me.SerieLabel.TabIndex = 414
        Me.SerieLabel.Text = "Al Asignar Cliente en el Tpv siempre ...."
        '
        'TariffLabel
        '
        Me.TariffLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TariffLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TariffLabel.Cfg01_ControlEnlace = Nothing
        Me.TariffLabel.cfg02_TablaLectura = Nothing
        Me.TariffLabel.cfg03_ColumnaLectura = Nothing
        Me.TariffLabel.cfg04_ColumnaMostrar = Nothing
        Me.TariffLabel.Location = New System.Drawing.Point(355, 49)
        Me.TariffLabel.Name = "ZlblSerie"
        Me.TariffLabel.Size = New System.Drawing.Size(407, 20)
        Me.TariffLabel.TabIndex = 413
        Me.TariffLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TariffLabel.UseMnemonic = False
        '
        'DocumentsSearchButton
        '
        Me.DocumentsSearchButton.CausesValidation = False
        Me.DocumentsSearchButton.Cfg01_ControlEnlace = Nothing
        Me.DocumentsSearchButton.Cfg02_TablaSQL = Nothing
        Me.DocumentsSearchButton.Cfg03_ColumnasSQL = "*"
        Me.DocumentsSearchButton.Cfg04_WhereSQL = ""
        Me.DocumentsSearchButton.Cfg05_OrderBySQL = ""
        Me.DocumentsSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.DocumentsSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DocumentsSearchButton.Location = New System.Drawing.Point(314, 48)
        Me.DocumentsSearchButton.Name = "SerieBuscar"
        Me.DocumentsSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.DocumentsSearchButton.TabIndex = 411
        Me.DocumentsSearchButton.TabStop = False
        Me.DocumentsSearchButton.Text = "..."
        Me.DocumentsSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DocumentsSearchButton.UseVisualStyleBackColor = True
        '
        'Opcion_Documentos_Tpv
        '
        Appearance32.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance32.FontData.BoldAsString = "True"
        Appearance32.FontData.Name = "Arial"
        Appearance32.FontData.SizeInPoints = 9.0!
        Me.Opcion_Documentos_Tpv.Appearance = Appearance32
        Me.Opcion_Documentos_Tpv.BackColor = System.Drawing.Color.Transparent
        Me.Opcion_Documentos_Tpv.BloquearEdicion = False
        Me.Opcion_Documentos_Tpv.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Opcion_Documentos_Tpv.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Opcion_Documentos_Tpv", True))
        Me.Opcion_Documentos_Tpv.ItemAppearance = Appearance33
        ValueListItem5.DataValue = 1
        ValueListItem5.DisplayText = "Albaranes"
        ValueListItem6.DataValue = 2
        ValueListItem6.DisplayText = "Facturas Simp."
        ValueListItem7.DataValue = 3
        ValueListItem7.DisplayText = "Indistinto"
        Me.Opcion_Documentos_Tpv.Items.Add(ValueListItem5)
        Me.Opcion_Documentos_Tpv.Items.Add(ValueListItem6)
        Me.Opcion_Documentos_Tpv.Items.Add(ValueListItem7)
        Me.Opcion_Documentos_Tpv.ItemSpacingHorizontal = 2
        Me.Opcion_Documentos_Tpv.ItemSpacingVertical = 2
        Me.Opcion_Documentos_Tpv.Location = New System.Drawing.Point(282, 163)
        Me.Opcion_Documentos_Tpv.Name = "Opcion_Documentos_Tpv"
        Me.Opcion_Documentos_Tpv.Size = New System.Drawing.Size(127, 59)
        Me.Opcion_Documentos_Tpv.TabIndex = 12
        '
        'Serie_Venta_TpvLabel
        '
        Me.Serie_Venta_TpvLabel.AutoSize = True
        Me.Serie_Venta_TpvLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Serie_Venta_TpvLabel.Location = New System.Drawing.Point(39, 51)
        Me.Serie_Venta_TpvLabel.Name = "Serie_Venta_TpvLabel"
        Me.Serie_Venta_TpvLabel.Size = New System.Drawing.Size(159, 15)
        Me.Serie_Venta_TpvLabel.TabIndex = 10
        Me.Serie_Venta_TpvLabel.Text = "Serie 1 Para Ventas en Tpv"
        '
        'Serie_Venta_Tpv
        '
        Me.Serie_Venta_Tpv.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Serie_Venta_Tpv", True))
        Me.Serie_Venta_Tpv.Location = New System.Drawing.Point(218, 48)
        Me.Serie_Venta_Tpv.Name = "Serie_Venta_Tpv"
        Me.Serie_Venta_Tpv.Size = New System.Drawing.Size(83, 22)
        Me.Serie_Venta_Tpv.TabIndex = 11
        '
        'Tipo_Precio
        '
        Me.Tipo_Precio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Tipo_Precio", True))
        Me.Tipo_Precio.Location = New System.Drawing.Point(394, 252)
        Me.Tipo_Precio.Name = "Tipo_Precio"
        Me.Tipo_Precio.Size = New System.Drawing.Size(44, 22)
        Me.Tipo_Precio.TabIndex = 9
        Me.Tipo_Precio.Value = Nothing
        '
        'Tpv_QueTarifaAplicarLabel
        '
        Me.Tpv_QueTarifaAplicarLabel.AutoSize = True
        Me.Tpv_QueTarifaAplicarLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tpv_QueTarifaAplicarLabel.Location = New System.Drawing.Point(39, 240)
        Me.Tpv_QueTarifaAplicarLabel.Name = "Tpv_QueTarifaAplicarLabel"
        Me.Tpv_QueTarifaAplicarLabel.Size = New System.Drawing.Size(110, 15)
        Me.Tpv_QueTarifaAplicarLabel.TabIndex = 5
        Me.Tpv_QueTarifaAplicarLabel.Text = "En Ventas TPV ......"
        '
        'Tpv_QueTarifaAplicar
        '
        Appearance34.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Tpv_QueTarifaAplicar.Appearance = Appearance34
        Me.Tpv_QueTarifaAplicar.BackColor = System.Drawing.Color.Transparent
        Me.Tpv_QueTarifaAplicar.BloquearEdicion = False
        Me.Tpv_QueTarifaAplicar.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Tpv_QueTarifaAplicar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Tpv_QueTarifaAplicar", True))
        Me.Tpv_QueTarifaAplicar.ItemAppearance = Appearance35
        Appearance36.FontData.BoldAsString = "True"
        Appearance36.FontData.Name = "Arial"
        Appearance36.FontData.SizeInPoints = 9.0!
        ValueListItem8.Appearance = Appearance36
        ValueListItem8.DataValue = 1
        ValueListItem8.DisplayText = "Aplicar Tarifa General del TPV"
        Appearance37.FontData.BoldAsString = "True"
        Appearance37.FontData.Name = "Arial"
        Appearance37.FontData.SizeInPoints = 9.0!
        ValueListItem9.Appearance = Appearance37
        ValueListItem9.DataValue = 4
        ValueListItem9.DisplayText = "Aplicar Tarifa Tpv nº "
        Appearance38.FontData.BoldAsString = "True"
        Appearance38.FontData.Name = "Arial"
        Appearance38.FontData.SizeInPoints = 9.0!
        ValueListItem10.Appearance = Appearance38
        ValueListItem10.DataValue = 2
        ValueListItem10.DisplayText = "Aplicar Precios Gestión Cliente"
        Appearance39.FontData.BoldAsString = "True"
        Appearance39.FontData.Name = "Arial"
        Appearance39.FontData.SizeInPoints = 9.0!
        ValueListItem11.Appearance = Appearance39
        ValueListItem11.DataValue = 3
        ValueListItem11.DisplayText = "Aplicar la más Ventajosa"
        Me.Tpv_QueTarifaAplicar.Items.Add(ValueListItem8)
        Me.Tpv_QueTarifaAplicar.Items.Add(ValueListItem9)
        Me.Tpv_QueTarifaAplicar.Items.Add(ValueListItem10)
        Me.Tpv_QueTarifaAplicar.Items.Add(ValueListItem11)
        Me.Tpv_QueTarifaAplicar.ItemSpacingHorizontal = 2
        Me.Tpv_QueTarifaAplicar.ItemSpacingVertical = 2
        Me.Tpv_QueTarifaAplicar.Location = New System.Drawing.Point(178, 239)
        Me.Tpv_QueTarifaAplicar.Name = "Tpv_QueTarifaAplicar"
        Me.Tpv_QueTarifaAplicar.Size = New System.Drawing.Size(210, 76)
        Me.Tpv_QueTarifaAplicar.TabIndex = 6
        Me.Tpv_QueTarifaAplicar.TextIndentation = 2
        '
        'Facturar_Desde_Tpv_Que_HacerLabel
        '
        Me.Facturar_Desde_Tpv_Que_HacerLabel.AutoSize = True
        Me.Facturar_Desde_Tpv_Que_HacerLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Facturar_Desde_Tpv_Que_HacerLabel.Location = New System.Drawing.Point(415, 164)
        Me.Facturar_Desde_Tpv_Que_HacerLabel.Name = "Facturar_Desde_Tpv_Que_HacerLabel"
        Me.Facturar_Desde_Tpv_Que_HacerLabel.Size = New System.Drawing.Size(208, 15)
        Me.Facturar_Desde_Tpv_Que_HacerLabel.TabIndex = 2
        Me.Facturar_Desde_Tpv_Que_HacerLabel.Text = "Al Facturar desde el Tpv siempre ...."
        '
        'Facturar_Desde_Tpv_Que_Hacer
        '
        Appearance40.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Facturar_Desde_Tpv_Que_Hacer.Appearance = Appearance40
        Me.Facturar_Desde_Tpv_Que_Hacer.BackColor = System.Drawing.Color.Transparent
        Me.Facturar_Desde_Tpv_Que_Hacer.BloquearEdicion = False
        Me.Facturar_Desde_Tpv_Que_Hacer.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Facturar_Desde_Tpv_Que_Hacer.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Facturar_Desde_Tpv_Que_Hacer", True))
        Me.Facturar_Desde_Tpv_Que_Hacer.ItemAppearance = Appearance41
        Me.Facturar_Desde_Tpv_Que_Hacer.ItemOrigin = New System.Drawing.Point(2, 2)
        Appearance42.FontData.BoldAsString = "True"
        Appearance42.FontData.Name = "Arial"
        Appearance42.FontData.SizeInPoints = 9.0!
        ValueListItem12.Appearance = Appearance42
        ValueListItem12.DataValue = 1
        ValueListItem12.DisplayText = "Emitir Albarán"
        Appearance43.FontData.BoldAsString = "True"
        Appearance43.FontData.Name = "Arial"
        Appearance43.FontData.SizeInPoints = 9.0!
        ValueListItem13.Appearance = Appearance43
        ValueListItem13.DataValue = 2
        ValueListItem13.DisplayText = "Emitir Factura"
        Appearance44.FontData.BoldAsString = "True"
        Appearance44.FontData.Name = "Arial"
        Appearance44.FontData.SizeInPoints = 9.0!
        ValueListItem14.Appearance = Appearance44
        ValueListItem14.DataValue = 3
        ValueListItem14.DisplayText = "Indistinto"
        Me.Facturar_Desde_Tpv_Que_Hacer.Items.Add(ValueListItem12)
        Me.Facturar_Desde_Tpv_Que_Hacer.Items.Add(ValueListItem13)
        Me.Facturar_Desde_Tpv_Que_Hacer.Items.Add(ValueListItem14)
        Me.Facturar_Desde_Tpv_Que_Hacer.ItemSpacingHorizontal = 2
        Me.Facturar_Desde_Tpv_Que_Hacer.ItemSpacingVertical = 2
        Me.Facturar_Desde_Tpv_Que_Hacer.Location = New System.Drawing.Point(636, 161)
        Me.Facturar_Desde_Tpv_Que_Hacer.Name = "Facturar_Desde_Tpv_Que_Hacer"
        Me.Facturar_Desde_Tpv_Que_Hacer.Size = New System.Drawing.Size(118, 60)
        Me.Facturar_Desde_Tpv_Que_Hacer.TabIndex = 3
        Me.Facturar_Desde_Tpv_Que_Hacer.TextIndentation = 2
        '
        'TpvTabPage
        '
        Me.TpvTabPage.Controls.Add(Me.GroupBox11)
        Me.TpvTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.TpvTabPage.Name = "UltraTabPageControl8"
        Me.TpvTabPage.Size = New System.Drawing.Size(908, 492)
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.White
        Me.GroupBox11.Controls.Add(Me.AvisosEnAlbaranes)
        Me.GroupBox11.Controls.Add(Me.Label5)
        Me.GroupBox11.Controls.Add(Me.ObservacionesLabel)
        Me.GroupBox11.Controls.Add(Me.Observaciones)
        Me.GroupBox11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(47, 28)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(815, 446)
        Me.GroupBox11.TabIndex = 0
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Observaciones/Avisos"
        '
        'AvisosEnAlbaranes
        '
        Me.AvisosEnAlbaranes.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "AvisosEnAlbaranes", True))
        Me.AvisosEnAlbaranes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AvisosEnAlbaranes.Location = New System.Drawing.Point(76, 221)
        Me.AvisosEnAlbaranes.Multiline = True
        Me.AvisosEnAlbaranes.Name = "AvisosEnAlbaranes"
        Me.AvisosEnAlbaranes.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.AvisosEnAlbaranes.Size = New System.Drawing.Size(662, 201)
        Me.AvisosEnAlbaranes.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(79, 198)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(157, 15)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Avisos al Entrar Albaranes"
        '
        'ObservacionesLabel
        '
        Me.ObservacionesLabel.AutoSize = True
        Me.ObservacionesLabel.Location = New System.Drawing.Point(79, 35)
        Me.ObservacionesLabel.Name = "ObservacionesLabel"
        Me.ObservacionesLabel.Size = New System.Drawing.Size(93, 15)
        Me.ObservacionesLabel.TabIndex = 0
        Me.ObservacionesLabel.Text = "Observaciones"
        '
        'Observaciones
        '
        Me.Observaciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Observaciones", True))
        Me.Observaciones.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Observaciones.Location = New System.Drawing.Point(76, 60)
        Me.Observaciones.Multiline = True
        Me.Observaciones.Name = "Observaciones"
        Me.Observaciones.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.Observaciones.Size = New System.Drawing.Size(662, 105)
        Me.Observaciones.TabIndex = 1
        '
        'NotesTabPage
        '
        Me.NotesTabPage.Controls.Add(Me.NotesGroupBox)
        Me.NotesTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.NotesTabPage.Name = "UltraTabPageControl9"
        Me.NotesTabPage.Size = New System.Drawing.Size(908, 492)
        '
        'NotesGroupBox
        '
        Me.NotesGroupBox.BackColor = System.Drawing.Color.White
        Me.NotesGroupBox.Controls.Add(Me.FormatLabelLeft)
        Me.NotesGroupBox.Controls.Add(Me.FormatLabelRight)
        Me.NotesGroupBox.Controls.Add(Me.DescripcionLabel)
        Me.NotesGroupBox.Controls.Add(Me.EstadoLabel)
        Me.NotesGroupBox.Location = New System.Drawing.Point(143, 114)
        Me.NotesGroupBox.Name = "GroupBox12"
        Me.NotesGroupBox.Size = New System.Drawing.Size(627, 241)
        Me.NotesGroupBox.TabIndex = 0
        Me.NotesGroupBox.TabStop = False
        '
        'FormatLabelLeft
        '
        Me.FormatLabelLeft.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FormatLabelLeft.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FormatLabelLeft.Location = New System.Drawing.Point(295, 76)
        Me.FormatLabelLeft.Name = "Total_Puntos"
        Me.FormatLabelLeft.Size = New System.Drawing.Size(100, 23)
        Me.FormatLabelLeft.TabIndex = 6
        Me.FormatLabelLeft.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FormatLabelLeft.Value = Nothing
        Me.FormatLabelLeft.VerFechaLimite = New Date(CType(0, Long))
        '
        'FormatLabelRight
        '
        Me.FormatLabelRight.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FormatLabelRight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FormatLabelRight.Location = New System.Drawing.Point(295, 129)
        Me.FormatLabelRight.Name = "Ult_Fecha_Mov_Puntos"
        Me.FormatLabelRight.Size = New System.Drawing.Size(100, 23)
        Me.FormatLabelRight.TabIndex = 5
        Me.FormatLabelRight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FormatLabelRight.Value = Nothing
        Me.FormatLabelRight.VerFechaLimite = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(143, 134)
        Me.DescripcionLabel.Name = "Fecha_Ult_MovimientoLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(130, 15)
        Me.DescripcionLabel.TabIndex = 4
        Me.DescripcionLabel.Text = "Últ. Fecha Movimiento"
        '
        'EstadoLabel
        '
        Me.EstadoLabel.AutoSize = True
        Me.EstadoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstadoLabel.Location = New System.Drawing.Point(143, 81)
        Me.EstadoLabel.Name = "Total_PuntosLabel"
        Me.EstadoLabel.Size = New System.Drawing.Size(77, 15)
        Me.EstadoLabel.TabIndex = 3
        Me.EstadoLabel.Text = "Total Puntos"
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(71, 16)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 0
        Me.CodigoLabel.Text = "Código"
        '
        'Nombre_FiscalLabel
        '
        Me.Nombre_FiscalLabel.AutoSize = True
        Me.Nombre_FiscalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nombre_FiscalLabel.Location = New System.Drawing.Point(278, 16)
        Me.Nombre_FiscalLabel.Name = "Nombre_FiscalLabel"
        Me.Nombre_FiscalLabel.Size = New System.Drawing.Size(52, 15)
        Me.Nombre_FiscalLabel.TabIndex = 2
        Me.Nombre_FiscalLabel.Text = "Nombre"
        '
        'MainTabs
        '
        Appearance45.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance45
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance46.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance46.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance46.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance46.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance46.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabs.Appearance = Appearance46
        Appearance47.BackColor = System.Drawing.Color.White
        Appearance47.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance47.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance47.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance47.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance47.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabs.ClientAreaAppearance = Appearance47
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.GeneralTabPage)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl3)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl4)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl7)
        Me.MainTabs.Controls.Add(Me.TpvTabPage)
        Me.MainTabs.Controls.Add(Me.NotesTabPage)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabs.Location = New System.Drawing.Point(14, 99)
        Me.MainTabs.Name = "TellaNoPestanya1"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(912, 572)
        Me.MainTabs.TabIndex = 30
        UltraTab1.TabPage = Me.GeneralTabPage
        UltraTab1.Text = "Datos Generales"
        UltraTab2.Key = "DatosFac"
        UltraTab2.TabPage = Me.UltraTabPageControl3
        UltraTab2.Text = "Datos Facturación"
        UltraTab3.Key = "DatosRec"
        UltraTab3.TabPage = Me.UltraTabPageControl2
        UltraTab3.Text = "Datos Bancarios"
        UltraTab4.Key = "Precios"
        UltraTab4.TabPage = Me.UltraTabPageControl4
        UltraTab4.Text = "Precios Pactados"
        UltraTab5.Key = "ParamTpv"
        UltraTab5.TabPage = Me.UltraTabPageControl7
        UltraTab5.Text = "Parámetros Venta Tpv"
        UltraTab6.Key = "Obs"
        UltraTab6.TabPage = Me.TpvTabPage
        UltraTab6.Text = "Observaciones/Avisos"
        UltraTab7.Key = "Fide"
        UltraTab7.TabPage = Me.NotesTabPage
        UltraTab7.Text = "Fidelización y Puntos"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6, UltraTab7})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(908, 546)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CodigoBuscar)
        Me.Panel1.Controls.Add(Me.Nombre_FiscalLabel)
        Me.Panel1.Controls.Add(Me.Nombre_Fiscal)
        Me.Panel1.Controls.Add(Me.CodigoLabel)
        Me.Panel1.Controls.Add(Me.Codigo)
        Me.Panel1.Location = New System.Drawing.Point(13, 44)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(912, 49)
        Me.Panel1.TabIndex = 31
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(196, 14)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 75
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'Nombre_Fiscal
        '
        Me.Nombre_Fiscal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Nombre_Fiscal", True))
        Me.Nombre_Fiscal.Location = New System.Drawing.Point(372, 13)
        Me.Nombre_Fiscal.Name = "Nombre_Fiscal"
        Me.Nombre_Fiscal.Size = New System.Drawing.Size(445, 22)
        Me.Nombre_Fiscal.TabIndex = 3
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(123, 13)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(67, 22)
        Me.Codigo.TabIndex = 1
        Me.Codigo.Value = Nothing
        '
        'ActionToolStrip
        '
        Me.ActionToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.ActionToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ActionToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ActionToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ActionToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSendButton, Me.GuardarToolButton, Me.ToolbarSaveButton})
        Me.ActionToolStrip.Location = New System.Drawing.Point(0, 675)
        Me.ActionToolStrip.Name = "ToolStrip1"
        Me.ActionToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.ActionToolStrip.Size = New System.Drawing.Size(937, 25)
        Me.ActionToolStrip.TabIndex = 32
        Me.ActionToolStrip.Text = "ToolStrip1"
        '
        'ToolStripSendButton
        '
        Me.ToolStripSendButton.Image = Global.FormsBackOffice.My.Resources.Resources.ImageResource16
        Me.ToolStripSendButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripSendButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSendButton.Name = "Consumos"
        Me.ToolStripSendButton.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripSendButton.Text = "Consumos Clientes"
        '
        'GuardarToolButton
        '
        Me.GuardarToolButton.Image = Global.FormsBackOffice.My.Resources.Resources.ImageResource23
        Me.GuardarToolButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.GuardarToolButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.GuardarToolButton.Name = "UtilidadesSEPA"
        Me.GuardarToolButton.Size = New System.Drawing.Size(108, 22)
        Me.GuardarToolButton.Text = "Utilidades SEPA"
        '
        'ToolbarSaveButton
        '
        Me.ToolbarSaveButton.Image = Global.FormsBackOffice.My.Resources.Resources.ImageResource06
        Me.ToolbarSaveButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolbarSaveButton.Name = "BtnVerificar"
        Me.ToolbarSaveButton.Size = New System.Drawing.Size(222, 22)
        Me.ToolbarSaveButton.Text = "Verificar Datos Clientes Control Fiscal"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(17, 487)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(653, 15)
        Me.Label31.TabIndex = 477
        Me.Label31.Text = "Nombre Fiscal (Veri*Factu / TicketBai) solo para los casos en que el Nombre Fisca" & _
    "l del cliente supere los 40 dígitos"
        '
        'Nombre_Fiscal_Largo
        '
        Me.Nombre_Fiscal_Largo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Nombre_Fiscal_Largo", True))
        Me.Nombre_Fiscal_Largo.Location = New System.Drawing.Point(17, 507)
        Me.Nombre_Fiscal_Largo.Name = "Nombre_Fiscal_Largo"
        Me.Nombre_Fiscal_Largo.Size = New System.Drawing.Size(854, 22)
        Me.Nombre_Fiscal_Largo.TabIndex = 478
        '
        'CustomerEditForm2
        '
        Me.ClientSize = New System.Drawing.Size(937, 700)
        Me.Name = "FormClientesTyC"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.GeneralTabPage.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Tipo_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_Nacimiento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoPaisResidencia_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoDocumento_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numero_Identificacion_Local_TarjetasPrepago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LimiteCredito, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoyaltyNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pais, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_Alta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridPersonasContacto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiscountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Web, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Telefono2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel_Movil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel_Fijo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nif, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Provincia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Comercial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Tipo_Remesa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Forma_Pago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tarifa_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Iva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zona, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cuenta_PGC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Porcen_Retencion_Comercial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Porcen_Retencion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dia_Pago2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dia_Pago1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Porcen_Comision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Representante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Copias_Fra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descuento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.SEPA_Codigo_Pais, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEPA_Fecha_Mandato, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEPA_Codigo_Mandato, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEPA_BIC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEPA_Estado_Recibos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEPA_Cta_Corriente_Anterior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEPA_IBAM_Anterior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inicio_Cta_IBAN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EMail_Banco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Telefono_Banco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion_Banco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion_Banco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Banco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cuenta_Corriente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.UltraTabPageControl4.PerformLayout()
        CType(Me.GridClientes_PreciosPactadosArticulos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommissionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl7.ResumeLayout(False)
        Me.TpvOptionsGroupBox.ResumeLayout(False)
        Me.TpvOptionsGroupBox.PerformLayout()
        CType(Me.CodigoAlternativoCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Motivo_Cliente_Inactivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_CaducidadTarjeta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Perfil_DepArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Serie_Venta_Tpv3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Serie_Venta_Tpv2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Opcion_Documentos_Tpv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Serie_Venta_Tpv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Precio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tpv_QueTarifaAplicar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Facturar_Desde_Tpv_Que_Hacer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TpvTabPage.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.AvisosEnAlbaranes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NotesTabPage.ResumeLayout(False)
        Me.NotesGroupBox.ResumeLayout(False)
        Me.NotesGroupBox.PerformLayout()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Nombre_Fiscal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ActionToolStrip.ResumeLayout(False)
        Me.ActionToolStrip.PerformLayout()
        CType(Me.Nombre_Fiscal_Largo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridPersonasContacto As CapaUtil.TellaNoGrid
    Friend WithEvents GridClientes_PreciosPactadosArticulos As CapaUtil.TellaNoGrid
End Class
