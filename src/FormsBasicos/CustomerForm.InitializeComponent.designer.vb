Partial Class CustomerForm
    Inherits CapaUtil.zFormBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand27 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Limite_Credito_Diario")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha3 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha4 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CodigoPaisResidencia_Cliente = New CapaUtil.TellaNoEditorCombo()
        Me.CustomerBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.CustomerDataSet = New CapaDatos.DsClientes()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TipoDocumento_Cliente = New CapaUtil.TellaNoEditorCombo()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CopiarDatos = New System.Windows.Forms.Button()
        Me.Numero_SDO = New CapaUtil.TellaNoEditorTexto()
        Me.Codigo_Calle_SDO = New CapaUtil.TellaNoEditorNumerico()
        Me.NumeroLabel = New System.Windows.Forms.Label()
        Me.CalleHint = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CalleSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.MtoCalle1 = New CapaUtil.TellaNoBotonMto()
        Me.Codigo_CalleLabel = New System.Windows.Forms.Label()
        Me.LblObservaciones = New System.Windows.Forms.Label()
        Me.Observaciones = New CapaUtil.TellaNoEditorTexto()
        Me.LblProvincia = New System.Windows.Forms.Label()
        Me.Provincia = New CapaUtil.TellaNoEditorTexto()
        Me.LblNombre_Fiscal = New System.Windows.Forms.Label()
        Me.Nombre_Fiscal = New CapaUtil.TellaNoEditorTexto()
        Me.lblAvisoNIF = New CapaUtil.TellaNoLabelParpadeo()
        Me.Nif = New CapaUtil.TellaNoEditorTexto()
        Me.LblTel_Movil = New System.Windows.Forms.Label()
        Me.Tel_Movil = New CapaUtil.TellaNoEditorTexto()
        Me.LblTel_Fijo = New System.Windows.Forms.Label()
        Me.Tel_Fijo = New CapaUtil.TellaNoEditorTexto()
        Me.ClienteMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.ClienteSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.LblPoblacion = New System.Windows.Forms.Label()
        Me.Poblacion = New CapaUtil.TellaNoEditorTexto()
        Me.LblCodigo_Postal = New System.Windows.Forms.Label()
        Me.Codigo_Postal = New CapaUtil.TellaNoEditorTexto()
        Me.LblDireccion = New System.Windows.Forms.Label()
        Me.Direccion = New CapaUtil.TellaNoEditorTexto()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.DatosTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Nota_Ultimo_Pedido4_SDO = New CapaUtil.TellaNoEditorTexto()
        Me.Nota_Ultimo_Pedido3_SDO = New CapaUtil.TellaNoEditorTexto()
        Me.Nota_Ultimo_Pedido2_SDO = New CapaUtil.TellaNoEditorTexto()
        Me.Nota_Ultimo_Pedido1_SDO = New CapaUtil.TellaNoEditorTexto()
        Me.Tel_Movil_Envio_SDO = New CapaUtil.TellaNoEditorTexto()
        Me.Tel_Fijo_Envio_SDO = New CapaUtil.TellaNoEditorTexto()
        Me.Poblacion_Envio_SDO = New CapaUtil.TellaNoEditorTexto()
        Me.Codigo_Postal_Envio_SDO = New CapaUtil.TellaNoEditorTexto()
        Me.Numero_Envio_SDO = New CapaUtil.TellaNoEditorTexto()
        Me.Direccion_Envio_SDO = New CapaUtil.TellaNoEditorTexto()
        Me.Codigo_Calle_Envio_SDO = New CapaUtil.TellaNoEditorNumerico()
        Me.CopySearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.SdoMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.EnvioSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.EnvioMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.NifInfoLabel = New System.Windows.Forms.Label()
        Me.TelInfoLabel = New System.Windows.Forms.Label()
        Me.TelFijoInfoLabel = New System.Windows.Forms.Label()
        Me.FaxInfoLabel = New System.Windows.Forms.Label()
        Me.EmailInfoLabel = New System.Windows.Forms.Label()
        Me.EmailHint = New CapaUtil.TellaNoLabelAsociado()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.EnvioNumeroLabel = New System.Windows.Forms.Label()
        Me.EnvioDireccionLabel = New System.Windows.Forms.Label()
        Me.EnvioCodigoLabel = New System.Windows.Forms.Label()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Tipo_Cliente = New CapaUtil.TellaNoEditorNumerico()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Fecha_Nacimiento = New CapaUtil.TellaNoEditorFecha()
        Me.Numero_Identificacion_Local_TarjetasPrepago = New CapaUtil.TellaNoEditorTexto()
        Me.InactivoLabel = New System.Windows.Forms.Label()
        Me.NoEnviar_Documentacion_Email = New CapaUtil.TellaNoEditorCheck()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.CodigoHint = New CapaUtil.TellaNoLabelAsociado()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.Enviar_Email_Publicidad = New CapaUtil.TellaNoEditorCheck()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AssociatedLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.MaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.SearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Fecha_AltaLabel = New System.Windows.Forms.Label()
        Me.Fecha_Alta = New CapaUtil.TellaNoEditorFecha()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Cuenta_PGC = New CapaUtil.TellaNoEditorTexto()
        Me.LblE_Mail = New System.Windows.Forms.Label()
        Me.E_Mail = New CapaUtil.TellaNoEditorTexto()
        Me.Cliente_Habitual = New CapaUtil.TellaNoEditorCheck()
        Me.Aplicar_Tarifa_En_Venta = New CapaUtil.TellaNoEditorCheck()
        Me.LblTipo_Precio = New System.Windows.Forms.Label()
        Me.Tipo_Precio = New CapaUtil.TellaNoEditorNumerico()
        Me.LblDescuento = New System.Windows.Forms.Label()
        Me.Descuento = New CapaUtil.TellaNoEditorNumerico()
        Me.LblAlias = New System.Windows.Forms.Label()
        Me.AliasEditor = New CapaUtil.TellaNoEditorTexto()
        Me.LblNombre_Comercial = New System.Windows.Forms.Label()
        Me.Nombre_Comercial = New CapaUtil.TellaNoEditorTexto()
        Me.CreditTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LblImporte_Cobrado_Albaranes = New System.Windows.Forms.Label()
        Me.Importe_Cobrado_Albaranes = New CapaUtil.TellaNoLabelFormat()
        Me.Deshabilitar_Sin_Empleado = New CapaUtil.TellaNoEditorCheck()
        Me.No_Pend_Si_Credito_Superado = New CapaUtil.TellaNoEditorCheck()
        Me.Avisar_Credito_Superado = New CapaUtil.TellaNoEditorCheck()
        Me.Credito = New CapaUtil.TellaNoEditorCheck()
        Me.CustomerGrid = New CapaUtil.TellaNoGrid()
        Me.PaymentBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.Emitir_Fra_Por_Empleado = New CapaUtil.TellaNoEditorCheck()
        Me.LblImp_Max_Credito = New System.Windows.Forms.Label()
        Me.Imp_Max_Credito = New CapaUtil.TellaNoEditorNumerico()
        Me.LblTotal_Credito_Pendiente = New System.Windows.Forms.Label()
        Me.Total_Credito_Pendiente = New CapaUtil.TellaNoLabelFormat()
        Me.LblImp_Pendiente_Facturar = New System.Windows.Forms.Label()
        Me.Imp_Pendiente_Facturar = New CapaUtil.TellaNoLabelFormat()
        Me.LblImp_Pendiente_Cobrar = New System.Windows.Forms.Label()
        Me.Imp_Pendiente_Cobrar = New CapaUtil.TellaNoLabelFormat()
        Me.BankTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ActiveCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha = New CapaUtil.TellaNoEditorFecha()
        Me.SepaReferenceEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.SEPA_Codigo_PaisTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.SepaActiveCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SEPA_BICCMtoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.SEPA_Estado_RecibosTellaNoEditorOption = New CapaUtil.TellaNoEditorOption()
        Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.SepaBankEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Inicio_Cta_IBAN = New CapaUtil.TellaNoEditorTexto()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.EMail_BancoTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.Telefono_BancoTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.Poblacion_BancoTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.Direccion_BancoTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.Nombre_BancoTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.BankAccountEditor = New CapaUtil.TellaNoEditorTexto()
        Me.DetailLabel3 = New System.Windows.Forms.Label()
        Me.DetailLabel4 = New System.Windows.Forms.Label()
        Me.DetailLabel5 = New System.Windows.Forms.Label()
        Me.DetailLabel6 = New System.Windows.Forms.Label()
        Me.DetailLabel7 = New System.Windows.Forms.Label()
        Me.AccountingTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ReferenceLabel = New CapaUtil.TellaNoLabelFormat()
        Me.AccountingTotalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.DetailLabel1 = New System.Windows.Forms.Label()
        Me.DetailLabel2 = New System.Windows.Forms.Label()
        Me.EnvioTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Fecha_CaducidadTarjeta = New CapaUtil.TellaNoEditorFecha()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Motivo_Cliente_Inactivo = New CapaUtil.TellaNoEditorTexto()
        Me.Cliente_Inactivo = New CapaUtil.TellaNoEditorCheck()
        Me.PerfilBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblPerfil = New CapaUtil.TellaNoLabelAsociado()
        Me.PerfilLabel = New System.Windows.Forms.Label()
        Me.PerfilNumeric = New CapaUtil.TellaNoEditorNumerico()
        Me.MainTab = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.MainToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.SaveToolButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolbarPrintButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolbarSaveButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolbarDeleteButton = New System.Windows.Forms.ToolStripButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Nombre_Fiscal_Largo = New CapaUtil.TellaNoEditorTexto()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.CodigoPaisResidencia_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoDocumento_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numero_SDO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Calle_SDO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Provincia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Fiscal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nif, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel_Movil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel_Fijo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DatosTabPage.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.Nota_Ultimo_Pedido4_SDO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nota_Ultimo_Pedido3_SDO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nota_Ultimo_Pedido2_SDO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nota_Ultimo_Pedido1_SDO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel_Movil_Envio_SDO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel_Fijo_Envio_SDO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion_Envio_SDO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Postal_Envio_SDO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numero_Envio_SDO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion_Envio_SDO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Calle_Envio_SDO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Tipo_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_Nacimiento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numero_Identificacion_Local_TarjetasPrepago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_Alta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cuenta_PGC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Precio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descuento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AliasEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Comercial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CreditTabPage.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.CustomerGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Imp_Max_Credito, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BankTabPage.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.SEPA_Fecha_MandatoTellaNoEditorFecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SepaReferenceEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEPA_Codigo_PaisTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEPA_BICCMtoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEPA_Estado_RecibosTellaNoEditorOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SepaBankEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inicio_Cta_IBAN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EMail_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Telefono_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankAccountEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AccountingTabPage.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.EnvioTabPage.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.Fecha_CaducidadTarjeta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.Motivo_Cliente_Inactivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerfilNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTab.SuspendLayout()
        Me.MainToolStrip.SuspendLayout()
        CType(Me.Nombre_Fiscal_Largo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainToolStrip)
        Me.PanelPpal.Controls.Add(Me.MainTab)
        Me.PanelPpal.Size = New System.Drawing.Size(958, 668)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTab, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainToolStrip, 0)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(938, 557)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Nombre_Fiscal_Largo)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.CodigoPaisResidencia_Cliente)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.TipoDocumento_Cliente)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.CopiarDatos)
        Me.GroupBox2.Controls.Add(Me.Numero_SDO)
        Me.GroupBox2.Controls.Add(Me.Codigo_Calle_SDO)
        Me.GroupBox2.Controls.Add(Me.NumeroLabel)
        Me.GroupBox2.Controls.Add(Me.CalleHint)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.CalleSearchButton)
        Me.GroupBox2.Controls.Add(Me.MtoCalle1)
        Me.GroupBox2.Controls.Add(Me.Codigo_CalleLabel)
        Me.GroupBox2.Controls.Add(Me.LblObservaciones)
        Me.GroupBox2.Controls.Add(Me.Observaciones)
        Me.GroupBox2.Controls.Add(Me.LblProvincia)
        Me.GroupBox2.Controls.Add(Me.Provincia)
        Me.GroupBox2.Controls.Add(Me.LblNombre_Fiscal)
        Me.GroupBox2.Controls.Add(Me.Nombre_Fiscal)
        Me.GroupBox2.Controls.Add(Me.lblAvisoNIF)
        Me.GroupBox2.Controls.Add(Me.Nif)
        Me.GroupBox2.Controls.Add(Me.LblTel_Movil)
        Me.GroupBox2.Controls.Add(Me.Tel_Movil)
        Me.GroupBox2.Controls.Add(Me.LblTel_Fijo)
        Me.GroupBox2.Controls.Add(Me.Tel_Fijo)
        Me.GroupBox2.Controls.Add(Me.ClienteMaintenanceButton)
        Me.GroupBox2.Controls.Add(Me.ClienteSearchButton)
        Me.GroupBox2.Controls.Add(Me.LblPoblacion)
        Me.GroupBox2.Controls.Add(Me.Poblacion)
        Me.GroupBox2.Controls.Add(Me.LblCodigo_Postal)
        Me.GroupBox2.Controls.Add(Me.Codigo_Postal)
        Me.GroupBox2.Controls.Add(Me.LblDireccion)
        Me.GroupBox2.Controls.Add(Me.Direccion)
        Me.GroupBox2.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox2.Controls.Add(Me.LblCodigo)
        Me.GroupBox2.Controls.Add(Me.Codigo)
        Me.GroupBox2.Location = New System.Drawing.Point(5, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(926, 549)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(37, 260)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(115, 15)
        Me.Label9.TabIndex = 458
        Me.Label9.Text = "País de Residencia"
        '
        'CodigoPaisResidencia_Cliente
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.FontData.BoldAsString = "False"
        Me.CodigoPaisResidencia_Cliente.Appearance = Appearance1
        Me.CodigoPaisResidencia_Cliente.AutoSize = False
        Me.CodigoPaisResidencia_Cliente.BackColor = System.Drawing.Color.White
        Me.CodigoPaisResidencia_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "CodigoPaisResidencia_Cliente", True))
        Me.CodigoPaisResidencia_Cliente.Location = New System.Drawing.Point(156, 258)
        Me.CodigoPaisResidencia_Cliente.Name = "CodigoPaisResidencia_Cliente"
        Me.CodigoPaisResidencia_Cliente.Size = New System.Drawing.Size(173, 21)
        Me.CodigoPaisResidencia_Cliente.TabIndex = 457
        '
        'CustomerBindingSource
        '
        Me.CustomerBindingSource.DataMember = "Clientes"
        Me.CustomerBindingSource.DataSource = Me.CustomerDataSet
        '
        'CustomerDataSet
        '
        Me.CustomerDataSet.DataSetName = "DsClientes"
        Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(39, 291)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(99, 15)
        Me.Label20.TabIndex = 456
        Me.Label20.Text = "Tipo Documento"
        '
        'TipoDocumento_Cliente
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Appearance2.FontData.BoldAsString = "False"
        Me.TipoDocumento_Cliente.Appearance = Appearance2
        Me.TipoDocumento_Cliente.AutoSize = False
        Me.TipoDocumento_Cliente.BackColor = System.Drawing.Color.White
        Me.TipoDocumento_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "TipoDocumento_Cliente", True))
        Me.TipoDocumento_Cliente.Location = New System.Drawing.Point(157, 289)
        Me.TipoDocumento_Cliente.Name = "TipoDocumento_Cliente"
        Me.TipoDocumento_Cliente.Size = New System.Drawing.Size(172, 21)
        Me.TipoDocumento_Cliente.TabIndex = 455
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(370, 292)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(158, 15)
        Me.Label8.TabIndex = 454
        Me.Label8.Text = "Nº Documento (Nif/Cif/etc..)"
        '
        'CopiarDatos
        '
        Me.CopiarDatos.Location = New System.Drawing.Point(722, 497)
        Me.CopiarDatos.Name = "CopiarDatos"
        Me.CopiarDatos.Size = New System.Drawing.Size(174, 32)
        Me.CopiarDatos.TabIndex = 445
        Me.CopiarDatos.Text = "Copiar Datos Para Envíos"
        Me.CopiarDatos.UseVisualStyleBackColor = True
        '
        'Numero_SDO
        '
        Me.Numero_SDO.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Numero_SDO", True))
        Me.Numero_SDO.Location = New System.Drawing.Point(583, 130)
        Me.Numero_SDO.Name = "Numero_SDO"
        Me.Numero_SDO.Size = New System.Drawing.Size(81, 22)
        Me.Numero_SDO.TabIndex = 444
        '
        'Codigo_Calle_SDO
        '
        Me.Codigo_Calle_SDO.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Codigo_Calle_SDO", True))
        Me.Codigo_Calle_SDO.Location = New System.Drawing.Point(157, 99)
        Me.Codigo_Calle_SDO.Name = "Codigo_Calle_SDO"
        Me.Codigo_Calle_SDO.Size = New System.Drawing.Size(87, 22)
        Me.Codigo_Calle_SDO.TabIndex = 443
        Me.Codigo_Calle_SDO.Value = Nothing
        '
        'NumeroLabel
        '
        Me.NumeroLabel.AutoSize = True
        Me.NumeroLabel.BackColor = System.Drawing.Color.Transparent
        Me.NumeroLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumeroLabel.Location = New System.Drawing.Point(558, 134)
        Me.NumeroLabel.Name = "NumeroLabel"
        Me.NumeroLabel.Size = New System.Drawing.Size(19, 15)
        Me.NumeroLabel.TabIndex = 442
        Me.NumeroLabel.Text = "Nº"
        '
        'CalleHint
        '
        Me.CalleHint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CalleHint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CalleHint.Cfg01_ControlEnlace = Nothing
        Me.CalleHint.cfg02_TablaLectura = Nothing
        Me.CalleHint.cfg03_ColumnaLectura = Nothing
        Me.CalleHint.cfg04_ColumnaMostrar = Nothing
        Me.CalleHint.Location = New System.Drawing.Point(373, 99)
        Me.CalleHint.Name = "Zona1"
        Me.CalleHint.Size = New System.Drawing.Size(291, 22)
        Me.CalleHint.TabIndex = 441
        Me.CalleHint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CalleHint.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(332, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 15)
        Me.Label4.TabIndex = 440
        Me.Label4.Text = "Zona"
        '
        'CalleSearchButton
        '
        Me.CalleSearchButton.CausesValidation = False
        Me.CalleSearchButton.Cfg01_ControlEnlace = Nothing
        Me.CalleSearchButton.Cfg02_TablaSQL = Nothing
        Me.CalleSearchButton.Cfg03_ColumnasSQL = "*"
        Me.CalleSearchButton.Cfg04_WhereSQL = ""
        Me.CalleSearchButton.Cfg05_OrderBySQL = ""
        Me.CalleSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.CalleSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalleSearchButton.Location = New System.Drawing.Point(250, 99)
        Me.CalleSearchButton.Name = "BuscarCalle1"
        Me.CalleSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.CalleSearchButton.TabIndex = 439
        Me.CalleSearchButton.TabStop = False
        Me.CalleSearchButton.Text = "..."
        Me.CalleSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CalleSearchButton.UseVisualStyleBackColor = True
        '
        'MtoCalle1
        '
        Me.MtoCalle1.CausesValidation = False
        Me.MtoCalle1.Cfg01_ControlEnlace = Nothing
        Me.MtoCalle1.Cfg02_FormMto = Nothing
        Me.MtoCalle1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoCalle1.Location = New System.Drawing.Point(291, 99)
        Me.MtoCalle1.Name = "MtoCalle1"
        Me.MtoCalle1.Size = New System.Drawing.Size(35, 22)
        Me.MtoCalle1.TabIndex = 438
        Me.MtoCalle1.TabStop = False
        Me.MtoCalle1.Text = ">>"
        Me.MtoCalle1.UseVisualStyleBackColor = True
        '
        'Codigo_CalleLabel
        '
        Me.Codigo_CalleLabel.AutoSize = True
        Me.Codigo_CalleLabel.BackColor = System.Drawing.Color.Transparent
        Me.Codigo_CalleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo_CalleLabel.Location = New System.Drawing.Point(38, 103)
        Me.Codigo_CalleLabel.Name = "Codigo_CalleLabel"
        Me.Codigo_CalleLabel.Size = New System.Drawing.Size(77, 15)
        Me.Codigo_CalleLabel.TabIndex = 437
        Me.Codigo_CalleLabel.Text = "Código Calle"
        '
        'LblObservaciones
        '
        Me.LblObservaciones.AutoSize = True
        Me.LblObservaciones.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblObservaciones.Location = New System.Drawing.Point(38, 420)
        Me.LblObservaciones.Name = "LblObservaciones"
        Me.LblObservaciones.Size = New System.Drawing.Size(93, 15)
        Me.LblObservaciones.TabIndex = 434
        Me.LblObservaciones.Text = "Observaciones"
        '
        'Observaciones
        '
        Me.Observaciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Observaciones", True))
        Me.Observaciones.Location = New System.Drawing.Point(157, 419)
        Me.Observaciones.Multiline = True
        Me.Observaciones.Name = "Observaciones"
        Me.Observaciones.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.Observaciones.Size = New System.Drawing.Size(739, 72)
        Me.Observaciones.TabIndex = 435
        '
        'LblProvincia
        '
        Me.LblProvincia.AutoSize = True
        Me.LblProvincia.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblProvincia.Location = New System.Drawing.Point(38, 230)
        Me.LblProvincia.Name = "LblProvincia"
        Me.LblProvincia.Size = New System.Drawing.Size(60, 15)
        Me.LblProvincia.TabIndex = 432
        Me.LblProvincia.Text = "Provincia"
        '
        'Provincia
        '
        Me.Provincia.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Provincia", True))
        Me.Provincia.Location = New System.Drawing.Point(157, 226)
        Me.Provincia.Name = "Provincia"
        Me.Provincia.Size = New System.Drawing.Size(507, 22)
        Me.Provincia.TabIndex = 433
        '
        'LblNombre_Fiscal
        '
        Me.LblNombre_Fiscal.AutoSize = True
        Me.LblNombre_Fiscal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombre_Fiscal.Location = New System.Drawing.Point(38, 70)
        Me.LblNombre_Fiscal.Name = "LblNombre_Fiscal"
        Me.LblNombre_Fiscal.Size = New System.Drawing.Size(88, 15)
        Me.LblNombre_Fiscal.TabIndex = 430
        Me.LblNombre_Fiscal.Text = "Nombre Fiscal"
        '
        'Nombre_Fiscal
        '
        Me.Nombre_Fiscal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Nombre_Fiscal", True))
        Me.Nombre_Fiscal.Location = New System.Drawing.Point(157, 66)
        Me.Nombre_Fiscal.Name = "Nombre_Fiscal"
        Me.Nombre_Fiscal.Size = New System.Drawing.Size(507, 22)
        Me.Nombre_Fiscal.TabIndex = 431
        '
        'lblAvisoNIF
        '
        Me.lblAvisoNIF.Activo = False
        Me.lblAvisoNIF.BackColor = System.Drawing.Color.Red
        Me.lblAvisoNIF.BackColor1 = System.Drawing.Color.Blue
        Me.lblAvisoNIF.BackColor2 = System.Drawing.Color.Red
        Me.lblAvisoNIF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAvisoNIF.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvisoNIF.ForeColor = System.Drawing.Color.White
        Me.lblAvisoNIF.ForeColor1 = System.Drawing.Color.Yellow
        Me.lblAvisoNIF.ForeColor2 = System.Drawing.Color.White
        Me.lblAvisoNIF.Intervalo = 500.0R
        Me.lblAvisoNIF.Location = New System.Drawing.Point(644, 290)
        Me.lblAvisoNIF.Name = "lblAvisoNIF"
        Me.lblAvisoNIF.Size = New System.Drawing.Size(20, 21)
        Me.lblAvisoNIF.TabIndex = 429
        Me.lblAvisoNIF.Text = "!"
        Me.lblAvisoNIF.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblAvisoNIF.Visible = False
        '
        'Nif
        '
        Me.Nif.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Nif", True))
        Me.Nif.Location = New System.Drawing.Point(538, 289)
        Me.Nif.Name = "Nif"
        Me.Nif.Size = New System.Drawing.Size(100, 22)
        Me.Nif.TabIndex = 428
        '
        'LblTel_Movil
        '
        Me.LblTel_Movil.AutoSize = True
        Me.LblTel_Movil.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTel_Movil.Location = New System.Drawing.Point(260, 324)
        Me.LblTel_Movil.Name = "LblTel_Movil"
        Me.LblTel_Movil.Size = New System.Drawing.Size(58, 15)
        Me.LblTel_Movil.TabIndex = 425
        Me.LblTel_Movil.Text = "Tel. Móvil"
        '
        'Tel_Movil
        '
        Me.Tel_Movil.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Tel_Movil", True))
        Me.Tel_Movil.Location = New System.Drawing.Point(346, 320)
        Me.Tel_Movil.Name = "Tel_Movil"
        Me.Tel_Movil.Size = New System.Drawing.Size(90, 22)
        Me.Tel_Movil.TabIndex = 426
        '
        'LblTel_Fijo
        '
        Me.LblTel_Fijo.AutoSize = True
        Me.LblTel_Fijo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTel_Fijo.Location = New System.Drawing.Point(37, 324)
        Me.LblTel_Fijo.Name = "LblTel_Fijo"
        Me.LblTel_Fijo.Size = New System.Drawing.Size(48, 15)
        Me.LblTel_Fijo.TabIndex = 423
        Me.LblTel_Fijo.Text = "Tel. Fijo"
        '
        'Tel_Fijo
        '
        Me.Tel_Fijo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Tel_Fijo", True))
        Me.Tel_Fijo.Location = New System.Drawing.Point(156, 320)
        Me.Tel_Fijo.Name = "Tel_Fijo"
        Me.Tel_Fijo.Size = New System.Drawing.Size(100, 22)
        Me.Tel_Fijo.TabIndex = 424
        '
        'ClienteMaintenanceButton
        '
        Me.ClienteMaintenanceButton.CausesValidation = False
        Me.ClienteMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.ClienteMaintenanceButton.Cfg02_FormMto = Nothing
        Me.ClienteMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClienteMaintenanceButton.Location = New System.Drawing.Point(304, 162)
        Me.ClienteMaintenanceButton.Name = "MtoPoblaciones"
        Me.ClienteMaintenanceButton.Size = New System.Drawing.Size(35, 22)
        Me.ClienteMaintenanceButton.TabIndex = 406
        Me.ClienteMaintenanceButton.TabStop = False
        Me.ClienteMaintenanceButton.Text = ">>"
        Me.ClienteMaintenanceButton.UseVisualStyleBackColor = True
        '
        'ClienteSearchButton
        '
        Me.ClienteSearchButton.CausesValidation = False
        Me.ClienteSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ClienteSearchButton.Cfg02_TablaSQL = Nothing
        Me.ClienteSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ClienteSearchButton.Cfg04_WhereSQL = ""
        Me.ClienteSearchButton.Cfg05_OrderBySQL = ""
        Me.ClienteSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ClienteSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClienteSearchButton.Location = New System.Drawing.Point(263, 162)
        Me.ClienteSearchButton.Name = "CPBuscar"
        Me.ClienteSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.ClienteSearchButton.TabIndex = 405
        Me.ClienteSearchButton.TabStop = False
        Me.ClienteSearchButton.Text = "..."
        Me.ClienteSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ClienteSearchButton.UseVisualStyleBackColor = True
        '
        'LblPoblacion
        '
        Me.LblPoblacion.AutoSize = True
        Me.LblPoblacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPoblacion.Location = New System.Drawing.Point(38, 198)
        Me.LblPoblacion.Name = "LblPoblacion"
        Me.LblPoblacion.Size = New System.Drawing.Size(63, 15)
        Me.LblPoblacion.TabIndex = 403
        Me.LblPoblacion.Text = "Población"
        '
        'Poblacion
        '
        Me.Poblacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Poblacion", True))
        Me.Poblacion.Location = New System.Drawing.Point(157, 194)
        Me.Poblacion.Name = "Poblacion"
        Me.Poblacion.Size = New System.Drawing.Size(507, 22)
        Me.Poblacion.TabIndex = 404
        '
        'LblCodigo_Postal
        '
        Me.LblCodigo_Postal.AutoSize = True
        Me.LblCodigo_Postal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo_Postal.Location = New System.Drawing.Point(38, 166)
        Me.LblCodigo_Postal.Name = "LblCodigo_Postal"
        Me.LblCodigo_Postal.Size = New System.Drawing.Size(85, 15)
        Me.LblCodigo_Postal.TabIndex = 401
        Me.LblCodigo_Postal.Text = "Código Postal"
        '
        'Codigo_Postal
        '
        Me.Codigo_Postal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Codigo_Postal", True))
        Me.Codigo_Postal.Location = New System.Drawing.Point(157, 162)
        Me.Codigo_Postal.Name = "Codigo_Postal"
        Me.Codigo_Postal.Size = New System.Drawing.Size(100, 22)
        Me.Codigo_Postal.TabIndex = 402
        '
        'LblDireccion
        '
        Me.LblDireccion.AutoSize = True
        Me.LblDireccion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDireccion.Location = New System.Drawing.Point(38, 134)
        Me.LblDireccion.Name = "LblDireccion"
        Me.LblDireccion.Size = New System.Drawing.Size(61, 15)
        Me.LblDireccion.TabIndex = 78
        Me.LblDireccion.Text = "Dirección"
        '
        'Direccion
        '
        Me.Direccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Direccion", True))
        Me.Direccion.Location = New System.Drawing.Point(157, 130)
        Me.Direccion.Name = "Direccion"
        Me.Direccion.Size = New System.Drawing.Size(395, 22)
        Me.Direccion.TabIndex = 79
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(236, 35)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 77
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(38, 39)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 75
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(157, 35)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(73, 22)
        Me.Codigo.TabIndex = 76
        Me.Codigo.Value = Nothing
        '
        'DatosTabPage
        '
        Me.DatosTabPage.Controls.Add(Me.GroupBox5)
        Me.DatosTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.DatosTabPage.Name = "UltraTabPageControl6"
        Me.DatosTabPage.Size = New System.Drawing.Size(938, 557)
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.Nota_Ultimo_Pedido4_SDO)
        Me.GroupBox5.Controls.Add(Me.Nota_Ultimo_Pedido3_SDO)
        Me.GroupBox5.Controls.Add(Me.Nota_Ultimo_Pedido2_SDO)
        Me.GroupBox5.Controls.Add(Me.Nota_Ultimo_Pedido1_SDO)
        Me.GroupBox5.Controls.Add(Me.Tel_Movil_Envio_SDO)
        Me.GroupBox5.Controls.Add(Me.Tel_Fijo_Envio_SDO)
        Me.GroupBox5.Controls.Add(Me.Poblacion_Envio_SDO)
        Me.GroupBox5.Controls.Add(Me.Codigo_Postal_Envio_SDO)
        Me.GroupBox5.Controls.Add(Me.Numero_Envio_SDO)
        Me.GroupBox5.Controls.Add(Me.Direccion_Envio_SDO)
        Me.GroupBox5.Controls.Add(Me.Codigo_Calle_Envio_SDO)
        Me.GroupBox5.Controls.Add(Me.CopySearchButton)
        Me.GroupBox5.Controls.Add(Me.SdoMaintenanceButton)
        Me.GroupBox5.Controls.Add(Me.EnvioSearchButton)
        Me.GroupBox5.Controls.Add(Me.EnvioMaintenanceButton)
        Me.GroupBox5.Controls.Add(Me.NifInfoLabel)
        Me.GroupBox5.Controls.Add(Me.TelInfoLabel)
        Me.GroupBox5.Controls.Add(Me.TelFijoInfoLabel)
        Me.GroupBox5.Controls.Add(Me.FaxInfoLabel)
        Me.GroupBox5.Controls.Add(Me.EmailInfoLabel)
        Me.GroupBox5.Controls.Add(Me.EmailHint)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.EnvioNumeroLabel)
        Me.GroupBox5.Controls.Add(Me.EnvioDireccionLabel)
        Me.GroupBox5.Controls.Add(Me.EnvioCodigoLabel)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(89, 68)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(737, 435)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Datos Envío"
        '
        'Nota_Ultimo_Pedido4_SDO
        '
        Me.Nota_Ultimo_Pedido4_SDO.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Nota_Ultimo_Pedido4_SDO", True))
        Me.Nota_Ultimo_Pedido4_SDO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nota_Ultimo_Pedido4_SDO.Location = New System.Drawing.Point(157, 364)
        Me.Nota_Ultimo_Pedido4_SDO.Name = "Nota_Ultimo_Pedido4_SDO"
        Me.Nota_Ultimo_Pedido4_SDO.Size = New System.Drawing.Size(525, 21)
        Me.Nota_Ultimo_Pedido4_SDO.TabIndex = 448
        '
        'Nota_Ultimo_Pedido3_SDO
        '
        Me.Nota_Ultimo_Pedido3_SDO.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Nota_Ultimo_Pedido3_SDO", True))
        Me.Nota_Ultimo_Pedido3_SDO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nota_Ultimo_Pedido3_SDO.Location = New System.Drawing.Point(157, 332)
        Me.Nota_Ultimo_Pedido3_SDO.Name = "Nota_Ultimo_Pedido3_SDO"
        Me.Nota_Ultimo_Pedido3_SDO.Size = New System.Drawing.Size(525, 21)
        Me.Nota_Ultimo_Pedido3_SDO.TabIndex = 447
        '
        'Nota_Ultimo_Pedido2_SDO
        '
        Me.Nota_Ultimo_Pedido2_SDO.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Nota_Ultimo_Pedido2_SDO", True))
        Me.Nota_Ultimo_Pedido2_SDO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nota_Ultimo_Pedido2_SDO.Location = New System.Drawing.Point(157, 300)
        Me.Nota_Ultimo_Pedido2_SDO.Name = "Nota_Ultimo_Pedido2_SDO"
        Me.Nota_Ultimo_Pedido2_SDO.Size = New System.Drawing.Size(525, 21)
        Me.Nota_Ultimo_Pedido2_SDO.TabIndex = 446
        '
        'Nota_Ultimo_Pedido1_SDO
        '
        Me.Nota_Ultimo_Pedido1_SDO.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Nota_Ultimo_Pedido1_SDO", True))
        Me.Nota_Ultimo_Pedido1_SDO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nota_Ultimo_Pedido1_SDO.Location = New System.Drawing.Point(157, 268)
        Me.Nota_Ultimo_Pedido1_SDO.Name = "Nota_Ultimo_Pedido1_SDO"
        Me.Nota_Ultimo_Pedido1_SDO.Size = New System.Drawing.Size(525, 21)
        Me.Nota_Ultimo_Pedido1_SDO.TabIndex = 445
        '
        'Tel_Movil_Envio_SDO
        '
        Me.Tel_Movil_Envio_SDO.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Tel_Movil_Envio_SDO", True))
        Me.Tel_Movil_Envio_SDO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Tel_Movil_Envio_SDO.Location = New System.Drawing.Point(335, 236)
        Me.Tel_Movil_Envio_SDO.Name = "Tel_Movil_Envio_SDO"
        Me.Tel_Movil_Envio_SDO.Size = New System.Drawing.Size(100, 21)
        Me.Tel_Movil_Envio_SDO.TabIndex = 444
        '
        'Tel_Fijo_Envio_SDO
        '
        Me.Tel_Fijo_Envio_SDO.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Tel_Fijo_Envio_SDO", True))
        Me.Tel_Fijo_Envio_SDO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Tel_Fijo_Envio_SDO.Location = New System.Drawing.Point(157, 236)
        Me.Tel_Fijo_Envio_SDO.Name = "Tel_Fijo_Envio_SDO"
        Me.Tel_Fijo_Envio_SDO.Size = New System.Drawing.Size(100, 21)
        Me.Tel_Fijo_Envio_SDO.TabIndex = 443
        '
        'Poblacion_Envio_SDO
        '
        Me.Poblacion_Envio_SDO.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Poblacion_Envio_SDO", True))
        Me.Poblacion_Envio_SDO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Poblacion_Envio_SDO.Location = New System.Drawing.Point(157, 204)
        Me.Poblacion_Envio_SDO.Name = "Poblacion_Envio_SDO"
        Me.Poblacion_Envio_SDO.Size = New System.Drawing.Size(525, 21)
        Me.Poblacion_Envio_SDO.TabIndex = 442
        '
        'Codigo_Postal_Envio_SDO
        '
        Me.Codigo_Postal_Envio_SDO.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Codigo_Postal_Envio_SDO", True))
        Me.Codigo_Postal_Envio_SDO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Codigo_Postal_Envio_SDO.Location = New System.Drawing.Point(157, 173)
        Me.Codigo_Postal_Envio_SDO.Name = "Codigo_Postal_Envio_SDO"
        Me.Codigo_Postal_Envio_SDO.Size = New System.Drawing.Size(87, 21)
        Me.Codigo_Postal_Envio_SDO.TabIndex = 441
        '
        'Numero_Envio_SDO
        '
        Me.Numero_Envio_SDO.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Numero_Envio_SDO", True))
        Me.Numero_Envio_SDO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Numero_Envio_SDO.Location = New System.Drawing.Point(601, 141)
        Me.Numero_Envio_SDO.Name = "Numero_Envio_SDO"
        Me.Numero_Envio_SDO.Size = New System.Drawing.Size(81, 21)
        Me.Numero_Envio_SDO.TabIndex = 440
        '
        'Direccion_Envio_SDO
        '
        Me.Direccion_Envio_SDO.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Direccion_Envio_SDO", True))
        Me.Direccion_Envio_SDO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Direccion_Envio_SDO.Location = New System.Drawing.Point(157, 140)
        Me.Direccion_Envio_SDO.Name = "Direccion_Envio_SDO"
        Me.Direccion_Envio_SDO.Size = New System.Drawing.Size(411, 21)
        Me.Direccion_Envio_SDO.TabIndex = 439
        '
        'Codigo_Calle_Envio_SDO
        '
        Me.Codigo_Calle_Envio_SDO.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Codigo_Calle_Envio_SDO", True))
        Me.Codigo_Calle_Envio_SDO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Codigo_Calle_Envio_SDO.Location = New System.Drawing.Point(157, 109)
        Me.Codigo_Calle_Envio_SDO.Name = "Codigo_Calle_Envio_SDO"
        Me.Codigo_Calle_Envio_SDO.Size = New System.Drawing.Size(87, 21)
        Me.Codigo_Calle_Envio_SDO.TabIndex = 438
        Me.Codigo_Calle_Envio_SDO.Value = Nothing
        '
        'CopySearchButton
        '
        Me.CopySearchButton.CausesValidation = False
        Me.CopySearchButton.Cfg01_ControlEnlace = Nothing
        Me.CopySearchButton.Cfg02_TablaSQL = Nothing
        Me.CopySearchButton.Cfg03_ColumnasSQL = "*"
        Me.CopySearchButton.Cfg04_WhereSQL = ""
        Me.CopySearchButton.Cfg05_OrderBySQL = ""
        Me.CopySearchButton.Cfg06_Enlazado_A_Clave = False
        Me.CopySearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopySearchButton.Location = New System.Drawing.Point(250, 173)
        Me.CopySearchButton.Name = "BuscarCP2"
        Me.CopySearchButton.Size = New System.Drawing.Size(35, 21)
        Me.CopySearchButton.TabIndex = 437
        Me.CopySearchButton.TabStop = False
        Me.CopySearchButton.Text = "..."
        Me.CopySearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CopySearchButton.UseVisualStyleBackColor = True
        '
        'SdoMaintenanceButton
        '
        Me.SdoMaintenanceButton.CausesValidation = False
        Me.SdoMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.SdoMaintenanceButton.Cfg02_FormMto = Nothing
        Me.SdoMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SdoMaintenanceButton.Location = New System.Drawing.Point(291, 173)
        Me.SdoMaintenanceButton.Name = "MtoCP2"
        Me.SdoMaintenanceButton.Size = New System.Drawing.Size(35, 21)
        Me.SdoMaintenanceButton.TabIndex = 436
        Me.SdoMaintenanceButton.TabStop = False
        Me.SdoMaintenanceButton.Text = ">>"
        Me.SdoMaintenanceButton.UseVisualStyleBackColor = True
        '
        'EnvioSearchButton
        '
        Me.EnvioSearchButton.CausesValidation = False
        Me.EnvioSearchButton.Cfg01_ControlEnlace = Nothing
        Me.EnvioSearchButton.Cfg02_TablaSQL = Nothing
        Me.EnvioSearchButton.Cfg03_ColumnasSQL = "*"
        Me.EnvioSearchButton.Cfg04_WhereSQL = ""
        Me.EnvioSearchButton.Cfg05_OrderBySQL = ""
        Me.EnvioSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.EnvioSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnvioSearchButton.Location = New System.Drawing.Point(250, 109)
        Me.EnvioSearchButton.Name = "BuscarCalle2"
        Me.EnvioSearchButton.Size = New System.Drawing.Size(35, 21)
        Me.EnvioSearchButton.TabIndex = 435
        Me.EnvioSearchButton.TabStop = False
        Me.EnvioSearchButton.Text = "..."
        Me.EnvioSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EnvioSearchButton.UseVisualStyleBackColor = True
        '
        'EnvioMaintenanceButton
        '
        Me.EnvioMaintenanceButton.CausesValidation = False
        Me.EnvioMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.EnvioMaintenanceButton.Cfg02_FormMto = Nothing
        Me.EnvioMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnvioMaintenanceButton.Location = New System.Drawing.Point(291, 109)
        Me.EnvioMaintenanceButton.Name = "MtoCalle2"
        Me.EnvioMaintenanceButton.Size = New System.Drawing.Size(35, 21)
        Me.EnvioMaintenanceButton.TabIndex = 434
        Me.EnvioMaintenanceButton.TabStop = False
        Me.EnvioMaintenanceButton.Text = ">>"
        Me.EnvioMaintenanceButton.UseVisualStyleBackColor = True
        '
        'NifInfoLabel
        '
        Me.NifInfoLabel.AutoSize = True
        Me.NifInfoLabel.BackColor = System.Drawing.Color.Transparent
        Me.NifInfoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NifInfoLabel.Location = New System.Drawing.Point(54, 271)
        Me.NifInfoLabel.Name = "Notal_Ultimo_PedidoLabel"
        Me.NifInfoLabel.Size = New System.Drawing.Size(86, 15)
        Me.NifInfoLabel.TabIndex = 433
        Me.NifInfoLabel.Text = "Ultimas Notas"
        '
        'TelInfoLabel
        '
        Me.TelInfoLabel.AutoSize = True
        Me.TelInfoLabel.BackColor = System.Drawing.Color.Transparent
        Me.TelInfoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TelInfoLabel.Location = New System.Drawing.Point(268, 239)
        Me.TelInfoLabel.Name = "Tel_Movil_EnvioLabel"
        Me.TelInfoLabel.Size = New System.Drawing.Size(58, 15)
        Me.TelInfoLabel.TabIndex = 432
        Me.TelInfoLabel.Text = "Tel. Móvil"
        '
        'TelFijoInfoLabel
        '
        Me.TelFijoInfoLabel.AutoSize = True
        Me.TelFijoInfoLabel.BackColor = System.Drawing.Color.Transparent
        Me.TelFijoInfoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TelFijoInfoLabel.Location = New System.Drawing.Point(54, 239)
        Me.TelFijoInfoLabel.Name = "Tel_Fijo_EnvioLabel"
        Me.TelFijoInfoLabel.Size = New System.Drawing.Size(48, 15)
        Me.TelFijoInfoLabel.TabIndex = 431
        Me.TelFijoInfoLabel.Text = "Tel. Fijo"
        '
        'FaxInfoLabel
        '
        Me.FaxInfoLabel.AutoSize = True
        Me.FaxInfoLabel.BackColor = System.Drawing.Color.Transparent
        Me.FaxInfoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaxInfoLabel.Location = New System.Drawing.Point(54, 207)
        Me.FaxInfoLabel.Name = "Poblacion_EnvioLabel"
        Me.FaxInfoLabel.Size = New System.Drawing.Size(63, 15)
        Me.FaxInfoLabel.TabIndex = 430
        Me.FaxInfoLabel.Text = "Población"
        '
        'EmailInfoLabel
        '
        Me.EmailInfoLabel.AutoSize = True
        Me.EmailInfoLabel.BackColor = System.Drawing.Color.Transparent
        Me.EmailInfoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailInfoLabel.Location = New System.Drawing.Point(54, 176)
        Me.EmailInfoLabel.Name = "Codigo_Postal_EnvioLabel"
        Me.EmailInfoLabel.Size = New System.Drawing.Size(85, 15)
        Me.EmailInfoLabel.TabIndex = 428
        Me.EmailInfoLabel.Text = "Código Postal"
        '
        'EmailHint
        '
        Me.EmailHint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EmailHint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmailHint.Cfg01_ControlEnlace = Nothing
        Me.EmailHint.cfg02_TablaLectura = Nothing
        Me.EmailHint.cfg03_ColumnaLectura = Nothing
        Me.EmailHint.cfg04_ColumnaMostrar = Nothing
        Me.EmailHint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailHint.Location = New System.Drawing.Point(373, 109)
        Me.EmailHint.Name = "Zona2"
        Me.EmailHint.Size = New System.Drawing.Size(309, 21)
        Me.EmailHint.TabIndex = 429
        Me.EmailHint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EmailHint.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(332, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 15)
        Me.Label5.TabIndex = 427
        Me.Label5.Text = "Zona"
        '
        'EnvioNumeroLabel
        '
        Me.EnvioNumeroLabel.AutoSize = True
        Me.EnvioNumeroLabel.BackColor = System.Drawing.Color.Transparent
        Me.EnvioNumeroLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnvioNumeroLabel.Location = New System.Drawing.Point(574, 143)
        Me.EnvioNumeroLabel.Name = "Numero_EnvioLabel"
        Me.EnvioNumeroLabel.Size = New System.Drawing.Size(19, 15)
        Me.EnvioNumeroLabel.TabIndex = 426
        Me.EnvioNumeroLabel.Text = "Nº"
        '
        'EnvioDireccionLabel
        '
        Me.EnvioDireccionLabel.AutoSize = True
        Me.EnvioDireccionLabel.BackColor = System.Drawing.Color.Transparent
        Me.EnvioDireccionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnvioDireccionLabel.Location = New System.Drawing.Point(54, 143)
        Me.EnvioDireccionLabel.Name = "Direccion_EnvioLabel"
        Me.EnvioDireccionLabel.Size = New System.Drawing.Size(61, 15)
        Me.EnvioDireccionLabel.TabIndex = 425
        Me.EnvioDireccionLabel.Text = "Dirección"
        '
        'EnvioCodigoLabel
        '
        Me.EnvioCodigoLabel.AutoSize = True
        Me.EnvioCodigoLabel.BackColor = System.Drawing.Color.Transparent
        Me.EnvioCodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnvioCodigoLabel.Location = New System.Drawing.Point(54, 112)
        Me.EnvioCodigoLabel.Name = "Codigo_Calle_EnvioLabel"
        Me.EnvioCodigoLabel.Size = New System.Drawing.Size(77, 15)
        Me.EnvioCodigoLabel.TabIndex = 424
        Me.EnvioCodigoLabel.Text = "Código Calle"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(938, 557)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Tipo_Cliente)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Fecha_Nacimiento)
        Me.GroupBox1.Controls.Add(Me.Numero_Identificacion_Local_TarjetasPrepago)
        Me.GroupBox1.Controls.Add(Me.InactivoLabel)
        Me.GroupBox1.Controls.Add(Me.NoEnviar_Documentacion_Email)
        Me.GroupBox1.Controls.Add(Me.CloseButton)
        Me.GroupBox1.Controls.Add(Me.SaveButton)
        Me.GroupBox1.Controls.Add(Me.CodigoHint)
        Me.GroupBox1.Controls.Add(Me.StatusLabel)
        Me.GroupBox1.Controls.Add(Me.Enviar_Email_Publicidad)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.AssociatedLabel)
        Me.GroupBox1.Controls.Add(Me.MaintenanceButton)
        Me.GroupBox1.Controls.Add(Me.SearchButton)
        Me.GroupBox1.Controls.Add(Me.Fecha_AltaLabel)
        Me.GroupBox1.Controls.Add(Me.Fecha_Alta)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Cuenta_PGC)
        Me.GroupBox1.Controls.Add(Me.LblE_Mail)
        Me.GroupBox1.Controls.Add(Me.E_Mail)
        Me.GroupBox1.Controls.Add(Me.Cliente_Habitual)
        Me.GroupBox1.Controls.Add(Me.Aplicar_Tarifa_En_Venta)
        Me.GroupBox1.Controls.Add(Me.LblTipo_Precio)
        Me.GroupBox1.Controls.Add(Me.Tipo_Precio)
        Me.GroupBox1.Controls.Add(Me.LblDescuento)
        Me.GroupBox1.Controls.Add(Me.Descuento)
        Me.GroupBox1.Controls.Add(Me.LblAlias)
        Me.GroupBox1.Controls.Add(Me.AliasEditor)
        Me.GroupBox1.Controls.Add(Me.LblNombre_Comercial)
        Me.GroupBox1.Controls.Add(Me.Nombre_Comercial)
        Me.GroupBox1.Location = New System.Drawing.Point(100, 41)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(737, 470)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        '
        'Tipo_Cliente
        '
        Me.Tipo_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Tipo_Cliente", True))
        Me.Tipo_Cliente.Location = New System.Drawing.Point(174, 256)
        Me.Tipo_Cliente.Name = "Tipo_Cliente"
        Me.Tipo_Cliente.Size = New System.Drawing.Size(50, 22)
        Me.Tipo_Cliente.TabIndex = 498
        Me.Tipo_Cliente.Value = Nothing
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(318, 231)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(108, 15)
        Me.Label25.TabIndex = 496
        Me.Label25.Text = "Fecha Nacimiento"
        '
        'Fecha_Nacimiento
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_Nacimiento.Appearance = Appearance3
        Me.Fecha_Nacimiento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Fecha_Nacimiento", True))
        Me.Fecha_Nacimiento.DataFilter = ZFiltroGridFecha1
        Me.Fecha_Nacimiento.Location = New System.Drawing.Point(459, 227)
        Me.Fecha_Nacimiento.Name = "Fecha_Nacimiento"
        Me.Fecha_Nacimiento.Size = New System.Drawing.Size(106, 22)
        Me.Fecha_Nacimiento.TabIndex = 497
        '
        'Numero_Identificacion_Local_TarjetasPrepago
        '
        Me.Numero_Identificacion_Local_TarjetasPrepago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Numero_Identificacion_Local_TarjetasPrepago", True))
        Me.Numero_Identificacion_Local_TarjetasPrepago.Location = New System.Drawing.Point(353, 422)
        Me.Numero_Identificacion_Local_TarjetasPrepago.Name = "Numero_Identificacion_Local_TarjetasPrepago"
        Me.Numero_Identificacion_Local_TarjetasPrepago.Size = New System.Drawing.Size(100, 22)
        Me.Numero_Identificacion_Local_TarjetasPrepago.TabIndex = 442
        '
        'InactivoLabel
        '
        Me.InactivoLabel.AutoSize = True
        Me.InactivoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InactivoLabel.Location = New System.Drawing.Point(58, 425)
        Me.InactivoLabel.Name = "LblNumero_Identificacion_Local"
        Me.InactivoLabel.Size = New System.Drawing.Size(290, 15)
        Me.InactivoLabel.TabIndex = 441
        Me.InactivoLabel.Text = "Número de Identificación Local -Tarjetas Prepago-"
        '
        'NoEnviar_Documentacion_Email
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Me.NoEnviar_Documentacion_Email.Appearance = Appearance4
        Me.NoEnviar_Documentacion_Email.BackColor = System.Drawing.Color.Transparent
        Me.NoEnviar_Documentacion_Email.BitAsociado = 0
        Me.NoEnviar_Documentacion_Email.BloquearEdicion = False
        Me.NoEnviar_Documentacion_Email.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NoEnviar_Documentacion_Email.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.CustomerBindingSource, "NoEnviar_Documentacion_Email", True))
        Me.NoEnviar_Documentacion_Email.Location = New System.Drawing.Point(432, 323)
        Me.NoEnviar_Documentacion_Email.Name = "NoEnviar_Documentacion_Email"
        Me.NoEnviar_Documentacion_Email.Size = New System.Drawing.Size(249, 20)
        Me.NoEnviar_Documentacion_Email.TabIndex = 432
        Me.NoEnviar_Documentacion_Email.Text = "No Enviar Documentación por E-mail"
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(459, 391)
        Me.CloseButton.Name = "BorrarPulsera"
        Me.CloseButton.Size = New System.Drawing.Size(100, 21)
        Me.CloseButton.TabIndex = 426
        Me.CloseButton.Text = "Borrar Código"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(353, 391)
        Me.SaveButton.Name = "LeerPulsera"
        Me.SaveButton.Size = New System.Drawing.Size(100, 21)
        Me.SaveButton.TabIndex = 425
        Me.SaveButton.Text = "Leer Código"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'CodigoHint
        '
        Me.CodigoHint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CodigoHint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodigoHint.Cfg01_ControlEnlace = Nothing
        Me.CodigoHint.cfg02_TablaLectura = Nothing
        Me.CodigoHint.cfg03_ColumnaLectura = Nothing
        Me.CodigoHint.cfg04_ColumnaMostrar = Nothing
        Me.CodigoHint.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerBindingSource, "Codigo_Pulsera", True))
        Me.CodigoHint.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoHint.Location = New System.Drawing.Point(224, 391)
        Me.CodigoHint.Name = "Codigo_PulserazLabelAsociado"
        Me.CodigoHint.Size = New System.Drawing.Size(112, 21)
        Me.CodigoHint.TabIndex = 424
        Me.CodigoHint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CodigoHint.UseMnemonic = False
        '
        'StatusLabel
        '
        Me.StatusLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(57, 391)
        Me.StatusLabel.Name = "LblCodigo_Pulsera"
        Me.StatusLabel.Size = New System.Drawing.Size(169, 21)
        Me.StatusLabel.TabIndex = 423
        Me.StatusLabel.Text = "Código Pulsera Proximidad"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Enviar_Email_Publicidad.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.CustomerBindingSource, "Enviar_Email_Publicidad", True))
        Me.Enviar_Email_Publicidad.Location = New System.Drawing.Point(58, 357)
        Me.Enviar_Email_Publicidad.Name = "Enviar_Email_Publicidad"
        Me.Enviar_Email_Publicidad.Size = New System.Drawing.Size(327, 20)
        Me.Enviar_Email_Publicidad.TabIndex = 414
        Me.Enviar_Email_Publicidad.Text = "Enviar Publicidad por E-Mail y SMS"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(55, 260)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 15)
        Me.Label2.TabIndex = 413
        Me.Label2.Text = "Tipo de Cliente"
        '
        'AssociatedLabel
        '
        Me.AssociatedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AssociatedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AssociatedLabel.Cfg01_ControlEnlace = Nothing
        Me.AssociatedLabel.cfg02_TablaLectura = Nothing
        Me.AssociatedLabel.cfg03_ColumnaLectura = Nothing
        Me.AssociatedLabel.cfg04_ColumnaMostrar = Nothing
        Me.AssociatedLabel.Location = New System.Drawing.Point(318, 256)
        Me.AssociatedLabel.Name = "ZlblTipoCliente"
        Me.AssociatedLabel.Size = New System.Drawing.Size(363, 22)
        Me.AssociatedLabel.TabIndex = 412
        Me.AssociatedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AssociatedLabel.UseMnemonic = False
        '
        'MaintenanceButton
        '
        Me.MaintenanceButton.CausesValidation = False
        Me.MaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.MaintenanceButton.Cfg02_FormMto = Nothing
        Me.MaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaintenanceButton.Location = New System.Drawing.Point(274, 256)
        Me.MaintenanceButton.Name = "MtoTipoCliente"
        Me.MaintenanceButton.Size = New System.Drawing.Size(35, 22)
        Me.MaintenanceButton.TabIndex = 411
        Me.MaintenanceButton.TabStop = False
        Me.MaintenanceButton.Text = ">>"
        Me.MaintenanceButton.UseVisualStyleBackColor = True
        '
        'SearchButton
        '
        Me.SearchButton.CausesValidation = False
        Me.SearchButton.Cfg01_ControlEnlace = Nothing
        Me.SearchButton.Cfg02_TablaSQL = Nothing
        Me.SearchButton.Cfg03_ColumnasSQL = "*"
        Me.SearchButton.Cfg04_WhereSQL = ""
        Me.SearchButton.Cfg05_OrderBySQL = ""
        Me.SearchButton.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton.Location = New System.Drawing.Point(233, 256)
        Me.SearchButton.Name = "TipoClienteBuscar"
        Me.SearchButton.Size = New System.Drawing.Size(35, 22)
        Me.SearchButton.TabIndex = 410
        Me.SearchButton.TabStop = False
        Me.SearchButton.Text = "..."
        Me.SearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton.UseVisualStyleBackColor = True
        '
        'Fecha_AltaLabel
        '
        Me.Fecha_AltaLabel.AutoSize = True
        Me.Fecha_AltaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_AltaLabel.Location = New System.Drawing.Point(55, 231)
        Me.Fecha_AltaLabel.Name = "Fecha_AltaLabel"
        Me.Fecha_AltaLabel.Size = New System.Drawing.Size(66, 15)
        Me.Fecha_AltaLabel.TabIndex = 403
        Me.Fecha_AltaLabel.Text = "Fecha Alta"
        '
        'Fecha_Alta
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_Alta.Appearance = Appearance6
        Me.Fecha_Alta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Fecha_Alta", True))
        Me.Fecha_Alta.DataFilter = ZFiltroGridFecha2
        Me.Fecha_Alta.Location = New System.Drawing.Point(174, 227)
        Me.Fecha_Alta.Name = "Fecha_Alta"
        Me.Fecha_Alta.Size = New System.Drawing.Size(106, 22)
        Me.Fecha_Alta.TabIndex = 404
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(246, 142)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 19)
        Me.Label1.TabIndex = 403
        Me.Label1.Text = "Cuenta Contable"
        '
        'Cuenta_PGC
        '
        Me.Cuenta_PGC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Cuenta_PGC", True))
        Me.Cuenta_PGC.Location = New System.Drawing.Point(354, 140)
        Me.Cuenta_PGC.Name = "Cuenta_PGC"
        Me.Cuenta_PGC.Size = New System.Drawing.Size(116, 22)
        Me.Cuenta_PGC.TabIndex = 402
        '
        'LblE_Mail
        '
        Me.LblE_Mail.AutoSize = True
        Me.LblE_Mail.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblE_Mail.Location = New System.Drawing.Point(55, 202)
        Me.LblE_Mail.Name = "LblE_Mail"
        Me.LblE_Mail.Size = New System.Drawing.Size(41, 15)
        Me.LblE_Mail.TabIndex = 400
        Me.LblE_Mail.Text = "E-Mail"
        '
        'E_Mail
        '
        Me.E_Mail.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "E_Mail", True))
        Me.E_Mail.Location = New System.Drawing.Point(174, 198)
        Me.E_Mail.Name = "E_Mail"
        Me.E_Mail.Size = New System.Drawing.Size(507, 22)
        Me.E_Mail.TabIndex = 401
        '
        'Cliente_Habitual
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.Cliente_Habitual.Appearance = Appearance7
        Me.Cliente_Habitual.BackColor = System.Drawing.Color.Transparent
        Me.Cliente_Habitual.BitAsociado = 0
        Me.Cliente_Habitual.BloquearEdicion = False
        Me.Cliente_Habitual.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cliente_Habitual.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.CustomerBindingSource, "Cliente_Habitual", True))
        Me.Cliente_Habitual.Location = New System.Drawing.Point(58, 289)
        Me.Cliente_Habitual.Name = "Cliente_Habitual"
        Me.Cliente_Habitual.Size = New System.Drawing.Size(169, 20)
        Me.Cliente_Habitual.TabIndex = 31
        Me.Cliente_Habitual.Text = "Cliente Habitual"
        '
        'Aplicar_Tarifa_En_Venta
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Me.Aplicar_Tarifa_En_Venta.Appearance = Appearance8
        Me.Aplicar_Tarifa_En_Venta.BackColor = System.Drawing.Color.Transparent
        Me.Aplicar_Tarifa_En_Venta.BitAsociado = 0
        Me.Aplicar_Tarifa_En_Venta.BloquearEdicion = False
        Me.Aplicar_Tarifa_En_Venta.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Aplicar_Tarifa_En_Venta.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.CustomerBindingSource, "Aplicar_Tarifa_En_Venta", True))
        Me.Aplicar_Tarifa_En_Venta.Location = New System.Drawing.Point(58, 323)
        Me.Aplicar_Tarifa_En_Venta.Name = "Aplicar_Tarifa_En_Venta"
        Me.Aplicar_Tarifa_En_Venta.Size = New System.Drawing.Size(327, 20)
        Me.Aplicar_Tarifa_En_Venta.TabIndex = 29
        Me.Aplicar_Tarifa_En_Venta.Text = "Aplicar esta tarifa en tickets y facturas del TPV"
        '
        'LblTipo_Precio
        '
        Me.LblTipo_Precio.AutoSize = True
        Me.LblTipo_Precio.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipo_Precio.Location = New System.Drawing.Point(55, 173)
        Me.LblTipo_Precio.Name = "LblTipo_Precio"
        Me.LblTipo_Precio.Size = New System.Drawing.Size(100, 15)
        Me.LblTipo_Precio.TabIndex = 26
        Me.LblTipo_Precio.Text = "Tipo Precio (1-5)"
        '
        'Tipo_Precio
        '
        Me.Tipo_Precio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Tipo_Precio", True))
        Me.Tipo_Precio.Location = New System.Drawing.Point(174, 169)
        Me.Tipo_Precio.Name = "Tipo_Precio"
        Me.Tipo_Precio.Size = New System.Drawing.Size(39, 22)
        Me.Tipo_Precio.TabIndex = 27
        Me.Tipo_Precio.Value = Nothing
        '
        'LblDescuento
        '
        Me.LblDescuento.AutoSize = True
        Me.LblDescuento.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescuento.Location = New System.Drawing.Point(55, 144)
        Me.LblDescuento.Name = "LblDescuento"
        Me.LblDescuento.Size = New System.Drawing.Size(41, 15)
        Me.LblDescuento.TabIndex = 24
        Me.LblDescuento.Text = "% Dto."
        '
        'Descuento
        '
        Me.Descuento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Descuento", True))
        Me.Descuento.Location = New System.Drawing.Point(174, 140)
        Me.Descuento.Name = "Descuento"
        Me.Descuento.Size = New System.Drawing.Size(57, 22)
        Me.Descuento.TabIndex = 25
        Me.Descuento.Value = Nothing
        '
        'LblAlias
        '
        Me.LblAlias.AutoSize = True
        Me.LblAlias.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAlias.Location = New System.Drawing.Point(55, 115)
        Me.LblAlias.Name = "LblAlias"
        Me.LblAlias.Size = New System.Drawing.Size(35, 15)
        Me.LblAlias.TabIndex = 6
        Me.LblAlias.Text = "Alias"
        '
        'AliasEditor
        '
        Me.AliasEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Alias", True))
        Me.AliasEditor.Location = New System.Drawing.Point(174, 111)
        Me.AliasEditor.Name = "TxtAlias"
        Me.AliasEditor.Size = New System.Drawing.Size(507, 22)
        Me.AliasEditor.TabIndex = 7
        '
        'LblNombre_Comercial
        '
        Me.LblNombre_Comercial.AutoSize = True
        Me.LblNombre_Comercial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombre_Comercial.Location = New System.Drawing.Point(55, 86)
        Me.LblNombre_Comercial.Name = "LblNombre_Comercial"
        Me.LblNombre_Comercial.Size = New System.Drawing.Size(113, 15)
        Me.LblNombre_Comercial.TabIndex = 4
        Me.LblNombre_Comercial.Text = "Nombre Comercial"
        '
        'Nombre_Comercial
        '
        Me.Nombre_Comercial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Nombre_Comercial", True))
        Me.Nombre_Comercial.Location = New System.Drawing.Point(174, 82)
        Me.Nombre_Comercial.Name = "Nombre_Comercial"
        Me.Nombre_Comercial.Size = New System.Drawing.Size(507, 22)
        Me.Nombre_Comercial.TabIndex = 5
        '
        'CreditTabPage
        '
        Me.CreditTabPage.Controls.Add(Me.GroupBox3)
        Me.CreditTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.CreditTabPage.Name = "UltraTabPageControl3"
        Me.CreditTabPage.Size = New System.Drawing.Size(938, 557)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.LblImporte_Cobrado_Albaranes)
        Me.GroupBox3.Controls.Add(Me.Importe_Cobrado_Albaranes)
        Me.GroupBox3.Controls.Add(Me.Deshabilitar_Sin_Empleado)
        Me.GroupBox3.Controls.Add(Me.No_Pend_Si_Credito_Superado)
        Me.GroupBox3.Controls.Add(Me.Avisar_Credito_Superado)
        Me.GroupBox3.Controls.Add(Me.Credito)
        Me.GroupBox3.Controls.Add(Me.CustomerGrid)
        Me.GroupBox3.Controls.Add(Me.Emitir_Fra_Por_Empleado)
        Me.GroupBox3.Controls.Add(Me.LblImp_Max_Credito)
        Me.GroupBox3.Controls.Add(Me.Imp_Max_Credito)
        Me.GroupBox3.Controls.Add(Me.LblTotal_Credito_Pendiente)
        Me.GroupBox3.Controls.Add(Me.Total_Credito_Pendiente)
        Me.GroupBox3.Controls.Add(Me.LblImp_Pendiente_Facturar)
        Me.GroupBox3.Controls.Add(Me.Imp_Pendiente_Facturar)
        Me.GroupBox3.Controls.Add(Me.LblImp_Pendiente_Cobrar)
        Me.GroupBox3.Controls.Add(Me.Imp_Pendiente_Cobrar)
        Me.GroupBox3.Location = New System.Drawing.Point(98, 34)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(737, 495)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        '
        'LblImporte_Cobrado_Albaranes
        '
        Me.LblImporte_Cobrado_Albaranes.AutoSize = True
        Me.LblImporte_Cobrado_Albaranes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblImporte_Cobrado_Albaranes.Location = New System.Drawing.Point(32, 79)
        Me.LblImporte_Cobrado_Albaranes.Name = "LblImporte_Cobrado_Albaranes"
        Me.LblImporte_Cobrado_Albaranes.Size = New System.Drawing.Size(163, 15)
        Me.LblImporte_Cobrado_Albaranes.TabIndex = 38
        Me.LblImporte_Cobrado_Albaranes.Text = "Importe Cobrado Albaranes"
        '
        'Importe_Cobrado_Albaranes
        '
        Me.Importe_Cobrado_Albaranes.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Importe_Cobrado_Albaranes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Importe_Cobrado_Albaranes.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Importe_Cobrado_Albaranes", True))
        Me.Importe_Cobrado_Albaranes.ForeColor = System.Drawing.Color.Black
        Me.Importe_Cobrado_Albaranes.Location = New System.Drawing.Point(229, 75)
        Me.Importe_Cobrado_Albaranes.Name = "Importe_Cobrado_Albaranes"
        Me.Importe_Cobrado_Albaranes.Size = New System.Drawing.Size(100, 23)
        Me.Importe_Cobrado_Albaranes.TabIndex = 39
        Me.Importe_Cobrado_Albaranes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Importe_Cobrado_Albaranes.Value = Nothing
        Me.Importe_Cobrado_Albaranes.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Importe_Cobrado_Albaranes.VerFechaLimite = New Date(CType(0, Long))
        '
        'Deshabilitar_Sin_Empleado
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Me.Deshabilitar_Sin_Empleado.Appearance = Appearance9
        Me.Deshabilitar_Sin_Empleado.BackColor = System.Drawing.Color.Transparent
        Me.Deshabilitar_Sin_Empleado.BitAsociado = 0
        Me.Deshabilitar_Sin_Empleado.BloquearEdicion = False
        Me.Deshabilitar_Sin_Empleado.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Deshabilitar_Sin_Empleado.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.CustomerBindingSource, "Deshabilitar_Sin_Empleado", True))
        Me.Deshabilitar_Sin_Empleado.Location = New System.Drawing.Point(388, 463)
        Me.Deshabilitar_Sin_Empleado.Name = "Deshabilitar_Sin_Empleado"
        Me.Deshabilitar_Sin_Empleado.Size = New System.Drawing.Size(304, 20)
        Me.Deshabilitar_Sin_Empleado.TabIndex = 38
        Me.Deshabilitar_Sin_Empleado.Text = "Deshabilitar Opción ""Sin Empleado"""
        '
        'No_Pend_Si_Credito_Superado
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 9.0!
        Me.No_Pend_Si_Credito_Superado.Appearance = Appearance10
        Me.No_Pend_Si_Credito_Superado.BackColor = System.Drawing.Color.Transparent
        Me.No_Pend_Si_Credito_Superado.BitAsociado = 0
        Me.No_Pend_Si_Credito_Superado.BloquearEdicion = False
        Me.No_Pend_Si_Credito_Superado.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.No_Pend_Si_Credito_Superado.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.CustomerBindingSource, "No_Pend_Si_Credito_Superado", True))
        Me.No_Pend_Si_Credito_Superado.Location = New System.Drawing.Point(376, 76)
        Me.No_Pend_Si_Credito_Superado.Name = "No_Pend_Si_Credito_Superado"
        Me.No_Pend_Si_Credito_Superado.Size = New System.Drawing.Size(304, 20)
        Me.No_Pend_Si_Credito_Superado.TabIndex = 37
        Me.No_Pend_Si_Credito_Superado.Text = "No dejar nunca pendiente si crédito superado"
        '
        'Avisar_Credito_Superado
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        Me.Avisar_Credito_Superado.Appearance = Appearance11
        Me.Avisar_Credito_Superado.BackColor = System.Drawing.Color.Transparent
        Me.Avisar_Credito_Superado.BitAsociado = 0
        Me.Avisar_Credito_Superado.BloquearEdicion = False
        Me.Avisar_Credito_Superado.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Avisar_Credito_Superado.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.CustomerBindingSource, "Avisar_Credito_Superado", True))
        Me.Avisar_Credito_Superado.Location = New System.Drawing.Point(376, 46)
        Me.Avisar_Credito_Superado.Name = "Avisar_Credito_Superado"
        Me.Avisar_Credito_Superado.Size = New System.Drawing.Size(304, 20)
        Me.Avisar_Credito_Superado.TabIndex = 36
        Me.Avisar_Credito_Superado.Text = "Avisar si crédito superado"
        '
        'Credito
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        Me.Credito.Appearance = Appearance12
        Me.Credito.BackColor = System.Drawing.Color.Transparent
        Me.Credito.BitAsociado = 0
        Me.Credito.BloquearEdicion = False
        Me.Credito.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Credito.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.CustomerBindingSource, "Credito", True))
        Me.Credito.Location = New System.Drawing.Point(376, 18)
        Me.Credito.Name = "Credito"
        Me.Credito.Size = New System.Drawing.Size(304, 20)
        Me.Credito.TabIndex = 35
        Me.Credito.Text = "Cliente con Crédito"
        '
        'CustomerGrid
        '
        Me.CustomerGrid.ArribaAbajo = False
        Me.CustomerGrid.AsignarLayoutEdicion = False
        Me.CustomerGrid.AsignarLayoutLectura = False
        Me.CustomerGrid.BloquearEdicion = False
        Me.CustomerGrid.DataSource = Me.PaymentBindingSource
        UltraGridColumn16.Header.VisiblePosition = 0
        UltraGridColumn17.Header.VisiblePosition = 1
        UltraGridColumn18.Header.VisiblePosition = 2
        UltraGridColumn19.Header.VisiblePosition = 3
        UltraGridColumn47.Header.VisiblePosition = 4
        UltraGridColumn20.Header.VisiblePosition = 5
        UltraGridColumn21.Header.VisiblePosition = 6
        UltraGridBand27.Columns.AddRange(New Object() {UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn47, UltraGridColumn20, UltraGridColumn21})
        Me.CustomerGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand27)
        Me.CustomerGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.CustomerGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.CustomerGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerGrid.Location = New System.Drawing.Point(6, 180)
        Me.CustomerGrid.Name = "Cliente_Empleados"
        Me.CustomerGrid.Size = New System.Drawing.Size(725, 274)
        Me.CustomerGrid.TabIndex = 11
        '
        'PaymentBindingSource
        '
        Me.PaymentBindingSource.DataMember = "FK_Cliente_Empleados_Clientes"
        Me.PaymentBindingSource.DataSource = Me.CustomerBindingSource
        '
        'Emitir_Fra_Por_Empleado
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Arial"
        Appearance13.FontData.SizeInPoints = 9.0!
        Me.Emitir_Fra_Por_Empleado.Appearance = Appearance13
        Me.Emitir_Fra_Por_Empleado.BackColor = System.Drawing.Color.Transparent
        Me.Emitir_Fra_Por_Empleado.BitAsociado = 0
        Me.Emitir_Fra_Por_Empleado.BloquearEdicion = False
        Me.Emitir_Fra_Por_Empleado.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Emitir_Fra_Por_Empleado.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.CustomerBindingSource, "Emitir_Fra_Por_Empleado", True))
        Me.Emitir_Fra_Por_Empleado.Location = New System.Drawing.Point(44, 463)
        Me.Emitir_Fra_Por_Empleado.Name = "Emitir_Fra_Por_Empleado"
        Me.Emitir_Fra_Por_Empleado.Size = New System.Drawing.Size(206, 20)
        Me.Emitir_Fra_Por_Empleado.TabIndex = 11
        Me.Emitir_Fra_Por_Empleado.Text = "Emitir Factura por Empleado"
        '
        'LblImp_Max_Credito
        '
        Me.LblImp_Max_Credito.AutoSize = True
        Me.LblImp_Max_Credito.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblImp_Max_Credito.Location = New System.Drawing.Point(32, 142)
        Me.LblImp_Max_Credito.Name = "LblImp_Max_Credito"
        Me.LblImp_Max_Credito.Size = New System.Drawing.Size(143, 15)
        Me.LblImp_Max_Credito.TabIndex = 6
        Me.LblImp_Max_Credito.Text = "Importe Máximo Crédito"
        '
        'Imp_Max_Credito
        '
        Me.Imp_Max_Credito.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Imp_Max_Credito", True))
        Me.Imp_Max_Credito.Location = New System.Drawing.Point(229, 138)
        Me.Imp_Max_Credito.Name = "Imp_Max_Credito"
        Me.Imp_Max_Credito.Size = New System.Drawing.Size(100, 22)
        Me.Imp_Max_Credito.TabIndex = 7
        Me.Imp_Max_Credito.Value = Nothing
        '
        'LblTotal_Credito_Pendiente
        '
        Me.LblTotal_Credito_Pendiente.AutoSize = True
        Me.LblTotal_Credito_Pendiente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotal_Credito_Pendiente.Location = New System.Drawing.Point(32, 110)
        Me.LblTotal_Credito_Pendiente.Name = "LblTotal_Credito_Pendiente"
        Me.LblTotal_Credito_Pendiente.Size = New System.Drawing.Size(138, 15)
        Me.LblTotal_Credito_Pendiente.TabIndex = 4
        Me.LblTotal_Credito_Pendiente.Text = "Total Crédito Pendiente"
        '
        'Total_Credito_Pendiente
        '
        Me.Total_Credito_Pendiente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Credito_Pendiente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Credito_Pendiente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Total_Credito_Pendiente", True))
        Me.Total_Credito_Pendiente.Location = New System.Drawing.Point(229, 106)
        Me.Total_Credito_Pendiente.Name = "Total_Credito_Pendiente"
        Me.Total_Credito_Pendiente.Size = New System.Drawing.Size(100, 23)
        Me.Total_Credito_Pendiente.TabIndex = 5
        Me.Total_Credito_Pendiente.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Credito_Pendiente.Value = Nothing
        Me.Total_Credito_Pendiente.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Total_Credito_Pendiente.VerFechaLimite = New Date(CType(0, Long))
        '
        'LblImp_Pendiente_Facturar
        '
        Me.LblImp_Pendiente_Facturar.AutoSize = True
        Me.LblImp_Pendiente_Facturar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblImp_Pendiente_Facturar.Location = New System.Drawing.Point(32, 49)
        Me.LblImp_Pendiente_Facturar.Name = "LblImp_Pendiente_Facturar"
        Me.LblImp_Pendiente_Facturar.Size = New System.Drawing.Size(172, 15)
        Me.LblImp_Pendiente_Facturar.TabIndex = 2
        Me.LblImp_Pendiente_Facturar.Text = "Importe Pendiente a Facturar"
        '
        'Imp_Pendiente_Facturar
        '
        Me.Imp_Pendiente_Facturar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Imp_Pendiente_Facturar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Imp_Pendiente_Facturar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Imp_Pendiente_Facturar", True))
        Me.Imp_Pendiente_Facturar.Location = New System.Drawing.Point(229, 45)
        Me.Imp_Pendiente_Facturar.Name = "Imp_Pendiente_Facturar"
        Me.Imp_Pendiente_Facturar.Size = New System.Drawing.Size(100, 23)
        Me.Imp_Pendiente_Facturar.TabIndex = 3
        Me.Imp_Pendiente_Facturar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Imp_Pendiente_Facturar.Value = Nothing
        Me.Imp_Pendiente_Facturar.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Imp_Pendiente_Facturar.VerFechaLimite = New Date(CType(0, Long))
        '
        'LblImp_Pendiente_Cobrar
        '
        Me.LblImp_Pendiente_Cobrar.AutoSize = True
        Me.LblImp_Pendiente_Cobrar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblImp_Pendiente_Cobrar.Location = New System.Drawing.Point(32, 21)
        Me.LblImp_Pendiente_Cobrar.Name = "LblImp_Pendiente_Cobrar"
        Me.LblImp_Pendiente_Cobrar.Size = New System.Drawing.Size(163, 15)
        Me.LblImp_Pendiente_Cobrar.TabIndex = 0
        Me.LblImp_Pendiente_Cobrar.Text = "Importe Pendiente a Cobrar"
        '
        'Imp_Pendiente_Cobrar
        '
        Me.Imp_Pendiente_Cobrar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Imp_Pendiente_Cobrar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Imp_Pendiente_Cobrar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Imp_Pendiente_Cobrar", True))
        Me.Imp_Pendiente_Cobrar.Location = New System.Drawing.Point(229, 17)
        Me.Imp_Pendiente_Cobrar.Name = "Imp_Pendiente_Cobrar"
        Me.Imp_Pendiente_Cobrar.Size = New System.Drawing.Size(100, 23)
        Me.Imp_Pendiente_Cobrar.TabIndex = 1
        Me.Imp_Pendiente_Cobrar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Imp_Pendiente_Cobrar.Value = Nothing
        Me.Imp_Pendiente_Cobrar.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Imp_Pendiente_Cobrar.VerFechaLimite = New Date(CType(0, Long))
        '
        'BankTabPage
        '
        Me.BankTabPage.Controls.Add(Me.GroupBox7)
        Me.BankTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.BankTabPage.Name = "UltraTabPageControl5"
        Me.BankTabPage.Size = New System.Drawing.Size(938, 557)
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.ActiveCheck)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.SEPA_Fecha_MandatoTellaNoEditorFecha)
        Me.GroupBox7.Controls.Add(Me.SepaReferenceEditor)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.SEPA_Codigo_PaisTellaNoEditorTexto)
        Me.GroupBox7.Controls.Add(Me.SepaActiveCheck)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.SEPA_BICCMtoEditorTexto)
        Me.GroupBox7.Controls.Add(Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck)
        Me.GroupBox7.Controls.Add(Me.SEPA_Estado_RecibosTellaNoEditorOption)
        Me.GroupBox7.Controls.Add(Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto)
        Me.GroupBox7.Controls.Add(Me.SepaBankEditor)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Controls.Add(Me.Inicio_Cta_IBAN)
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Controls.Add(Me.EMail_BancoTellaNoEditorTexto)
        Me.GroupBox7.Controls.Add(Me.Telefono_BancoTellaNoEditorTexto)
        Me.GroupBox7.Controls.Add(Me.Poblacion_BancoTellaNoEditorTexto)
        Me.GroupBox7.Controls.Add(Me.Direccion_BancoTellaNoEditorTexto)
        Me.GroupBox7.Controls.Add(Me.Nombre_BancoTellaNoEditorTexto)
        Me.GroupBox7.Controls.Add(Me.BankAccountEditor)
        Me.GroupBox7.Controls.Add(Me.DetailLabel3)
        Me.GroupBox7.Controls.Add(Me.DetailLabel4)
        Me.GroupBox7.Controls.Add(Me.DetailLabel5)
        Me.GroupBox7.Controls.Add(Me.DetailLabel6)
        Me.GroupBox7.Controls.Add(Me.DetailLabel7)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(96, 36)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(738, 495)
        Me.GroupBox7.TabIndex = 431
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Datos Bancarios"
        '
        'ActiveCheck
        '
        Appearance49.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ActiveCheck.Appearance = Appearance49
        Me.ActiveCheck.BackColor = System.Drawing.Color.Transparent
        Me.ActiveCheck.BitAsociado = 0
        Me.ActiveCheck.BloquearEdicion = False
        Me.ActiveCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ActiveCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.CustomerBindingSource, "SEPA_Comunicar_Ref_Mandato", True))
        Me.ActiveCheck.Location = New System.Drawing.Point(41, 290)
        Me.ActiveCheck.Name = "SEPA_Comunicar_Ref_MandatoTellaNoEditorCheck"
        Me.ActiveCheck.Size = New System.Drawing.Size(246, 20)
        Me.ActiveCheck.TabIndex = 521
        Me.ActiveCheck.Text = "Notificar Referencia Mandato"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(41, 264)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(93, 15)
        Me.Label13.TabIndex = 520
        Me.Label13.Text = "Fecha Mandato"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(41, 238)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(121, 15)
        Me.Label12.TabIndex = 519
        Me.Label12.Text = "Referencia Mandato"
        '
        'SEPA_Fecha_MandatoTellaNoEditorFecha
        '
        Appearance50.BackColor = System.Drawing.Color.White
        Appearance50.BackColorDisabled = System.Drawing.Color.White
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.Appearance = Appearance50
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "SEPA_Fecha_Mandato", True))
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.DataFilter = ZFiltroGridFecha3
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.Location = New System.Drawing.Point(273, 261)
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.Name = "SEPA_Fecha_MandatoTellaNoEditorFecha"
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.Size = New System.Drawing.Size(110, 21)
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.TabIndex = 518
        '
        'SepaReferenceEditor
        '
        Me.SepaReferenceEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "SEPA_Codigo_Mandato", True))
        Me.SepaReferenceEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SepaReferenceEditor.Location = New System.Drawing.Point(273, 235)
        Me.SepaReferenceEditor.Name = "SEPA_Codigo_MandatoTellaNoEditorTexto"
        Me.SepaReferenceEditor.Size = New System.Drawing.Size(212, 21)
        Me.SepaReferenceEditor.TabIndex = 517
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(498, 181)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 15)
        Me.Label14.TabIndex = 516
        Me.Label14.Text = "Código País"
        '
        'SEPA_Codigo_PaisTellaNoEditorTexto
        '
        Me.SEPA_Codigo_PaisTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "SEPA_Codigo_Pais", True))
        Me.SEPA_Codigo_PaisTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SEPA_Codigo_PaisTellaNoEditorTexto.Location = New System.Drawing.Point(592, 178)
        Me.SEPA_Codigo_PaisTellaNoEditorTexto.Name = "SEPA_Codigo_PaisTellaNoEditorTexto"
        Me.SEPA_Codigo_PaisTellaNoEditorTexto.Size = New System.Drawing.Size(46, 21)
        Me.SEPA_Codigo_PaisTellaNoEditorTexto.TabIndex = 515
        '
        'SepaActiveCheck
        '
        Appearance51.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SepaActiveCheck.Appearance = Appearance51
        Me.SepaActiveCheck.BackColor = System.Drawing.Color.Transparent
        Me.SepaActiveCheck.BitAsociado = 0
        Me.SepaActiveCheck.BloquearEdicion = False
        Me.SepaActiveCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SepaActiveCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.CustomerBindingSource, "SEPA_Notificar_cambio_Banco", True))
        Me.SepaActiveCheck.Location = New System.Drawing.Point(41, 207)
        Me.SepaActiveCheck.Name = "SEPA_Notificar_cambio_BancoTellaNoEditorCheck"
        Me.SepaActiveCheck.Size = New System.Drawing.Size(246, 20)
        Me.SepaActiveCheck.TabIndex = 514
        Me.SepaActiveCheck.Text = "Notificar Cambio de Entidad Bancaria"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(41, 181)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(137, 15)
        Me.Label11.TabIndex = 513
        Me.Label11.Text = "Agencia Bancaria (BIC)"
        '
        'SEPA_BICCMtoEditorTexto
        '
        Me.SEPA_BICCMtoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "SEPA_BIC", True))
        Me.SEPA_BICCMtoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SEPA_BICCMtoEditorTexto.Location = New System.Drawing.Point(273, 178)
        Me.SEPA_BICCMtoEditorTexto.Name = "SEPA_BICCMtoEditorTexto"
        Me.SEPA_BICCMtoEditorTexto.Size = New System.Drawing.Size(212, 21)
        Me.SEPA_BICCMtoEditorTexto.TabIndex = 512
        '
        'SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck
        '
        Appearance52.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.Appearance = Appearance52
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.BitAsociado = 0
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.BloquearEdicion = False
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.CustomerBindingSource, "SEPA_Notificar_Cambio_Cuenta", True))
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.Location = New System.Drawing.Point(41, 150)
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.Name = "SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck"
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.Size = New System.Drawing.Size(246, 20)
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.TabIndex = 511
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.Text = "Notificar Cambio Cuenta Bancaria"
        '
        'SEPA_Estado_RecibosTellaNoEditorOption
        '
        Appearance53.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SEPA_Estado_RecibosTellaNoEditorOption.Appearance = Appearance53
        Me.SEPA_Estado_RecibosTellaNoEditorOption.BackColor = System.Drawing.Color.Transparent
        Me.SEPA_Estado_RecibosTellaNoEditorOption.BloquearEdicion = False
        Me.SEPA_Estado_RecibosTellaNoEditorOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.SEPA_Estado_RecibosTellaNoEditorOption.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "SEPA_Estado_Recibos", True))
        Me.SEPA_Estado_RecibosTellaNoEditorOption.ItemAppearance = Appearance54
        Me.SEPA_Estado_RecibosTellaNoEditorOption.ItemOrigin = New System.Drawing.Point(2, 0)
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Primer Recibo"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Recibo Recurrente"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Recibo Recurrente Migrado"
        ValueListItem4.DataValue = 4
        ValueListItem4.DisplayText = "Último Recibo"
        Me.SEPA_Estado_RecibosTellaNoEditorOption.Items.Add(ValueListItem1)
        Me.SEPA_Estado_RecibosTellaNoEditorOption.Items.Add(ValueListItem2)
        Me.SEPA_Estado_RecibosTellaNoEditorOption.Items.Add(ValueListItem3)
        Me.SEPA_Estado_RecibosTellaNoEditorOption.Items.Add(ValueListItem4)
        Me.SEPA_Estado_RecibosTellaNoEditorOption.ItemSpacingHorizontal = 2
        Me.SEPA_Estado_RecibosTellaNoEditorOption.ItemSpacingVertical = 2
        Me.SEPA_Estado_RecibosTellaNoEditorOption.Location = New System.Drawing.Point(501, 77)
        Me.SEPA_Estado_RecibosTellaNoEditorOption.Name = "SEPA_Estado_RecibosTellaNoEditorOption"
        Me.SEPA_Estado_RecibosTellaNoEditorOption.Size = New System.Drawing.Size(197, 66)
        Me.SEPA_Estado_RecibosTellaNoEditorOption.TabIndex = 510
        '
        'SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto
        '
        Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "SEPA_Cta_Corriente_Anterior", True))
        Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto.Location = New System.Drawing.Point(346, 121)
        Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto.Name = "SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto"
        Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto.Size = New System.Drawing.Size(139, 21)
        Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto.TabIndex = 509
        '
        'SepaBankEditor
        '
        Me.SepaBankEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "SEPA_IBAM_Anterior", True))
        Me.SepaBankEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SepaBankEditor.Location = New System.Drawing.Point(273, 121)
        Me.SepaBankEditor.Name = "SEPA_IBAM_AnteriorTellaNoEditorTexto"
        Me.SepaBankEditor.Size = New System.Drawing.Size(64, 21)
        Me.SepaBankEditor.TabIndex = 508
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(41, 124)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(230, 15)
        Me.Label10.TabIndex = 507
        Me.Label10.Text = "Cuenta Bancaria Anterior para Notificar"
        '
        'Inicio_Cta_IBAN
        '
        Me.Inicio_Cta_IBAN.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Inicio_Cta_IBAN", True))
        Me.Inicio_Cta_IBAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Inicio_Cta_IBAN.Location = New System.Drawing.Point(273, 95)
        Me.Inicio_Cta_IBAN.Name = "Inicio_Cta_IBAN"
        Me.Inicio_Cta_IBAN.Size = New System.Drawing.Size(64, 21)
        Me.Inicio_Cta_IBAN.TabIndex = 506
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(363, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 15)
        Me.Label3.TabIndex = 505
        Me.Label3.Text = "Cuenta Corriente"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(276, 76)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 14)
        Me.Label15.TabIndex = 504
        Me.Label15.Text = "Pref. IBAN"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(273, 52)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(212, 18)
        Me.Label21.TabIndex = 503
        Me.Label21.Text = "IBAN"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(41, 98)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(101, 15)
        Me.Label22.TabIndex = 502
        Me.Label22.Text = "Cuenta Bancaria"
        '
        'EMail_BancoTellaNoEditorTexto
        '
        Me.EMail_BancoTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "EMail_Banco", True))
        Me.EMail_BancoTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.EMail_BancoTellaNoEditorTexto.Location = New System.Drawing.Point(273, 422)
        Me.EMail_BancoTellaNoEditorTexto.Name = "EMail_BancoTellaNoEditorTexto"
        Me.EMail_BancoTellaNoEditorTexto.Size = New System.Drawing.Size(410, 21)
        Me.EMail_BancoTellaNoEditorTexto.TabIndex = 19
        '
        'Telefono_BancoTellaNoEditorTexto
        '
        Me.Telefono_BancoTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Telefono_Banco", True))
        Me.Telefono_BancoTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Telefono_BancoTellaNoEditorTexto.Location = New System.Drawing.Point(273, 396)
        Me.Telefono_BancoTellaNoEditorTexto.Name = "Telefono_BancoTellaNoEditorTexto"
        Me.Telefono_BancoTellaNoEditorTexto.Size = New System.Drawing.Size(163, 21)
        Me.Telefono_BancoTellaNoEditorTexto.TabIndex = 18
        '
        'Poblacion_BancoTellaNoEditorTexto
        '
        Me.Poblacion_BancoTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Poblacion_Banco", True))
        Me.Poblacion_BancoTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Poblacion_BancoTellaNoEditorTexto.Location = New System.Drawing.Point(273, 370)
        Me.Poblacion_BancoTellaNoEditorTexto.Name = "Poblacion_BancoTellaNoEditorTexto"
        Me.Poblacion_BancoTellaNoEditorTexto.Size = New System.Drawing.Size(410, 21)
        Me.Poblacion_BancoTellaNoEditorTexto.TabIndex = 17
        '
        'Direccion_BancoTellaNoEditorTexto
        '
        Me.Direccion_BancoTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Direccion_Banco", True))
        Me.Direccion_BancoTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Direccion_BancoTellaNoEditorTexto.Location = New System.Drawing.Point(273, 344)
        Me.Direccion_BancoTellaNoEditorTexto.Name = "Direccion_BancoTellaNoEditorTexto"
        Me.Direccion_BancoTellaNoEditorTexto.Size = New System.Drawing.Size(410, 21)
        Me.Direccion_BancoTellaNoEditorTexto.TabIndex = 16
        '
        'Nombre_BancoTellaNoEditorTexto
        '
        Me.Nombre_BancoTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Nombre_Banco", True))
        Me.Nombre_BancoTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nombre_BancoTellaNoEditorTexto.Location = New System.Drawing.Point(273, 318)
        Me.Nombre_BancoTellaNoEditorTexto.Name = "Nombre_BancoTellaNoEditorTexto"
        Me.Nombre_BancoTellaNoEditorTexto.Size = New System.Drawing.Size(410, 21)
        Me.Nombre_BancoTellaNoEditorTexto.TabIndex = 15
        '
        'BankAccountEditor
        '
        Me.BankAccountEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Cuenta_Corriente", True))
        Me.BankAccountEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.BankAccountEditor.Location = New System.Drawing.Point(346, 95)
        Me.BankAccountEditor.Name = "Cuenta_CorrienteTellaNoEditorTexto"
        Me.BankAccountEditor.Size = New System.Drawing.Size(139, 21)
        Me.BankAccountEditor.TabIndex = 14
        '
        'DetailLabel3
        '
        Me.DetailLabel3.AutoSize = True
        Me.DetailLabel3.Location = New System.Drawing.Point(41, 425)
        Me.DetailLabel3.Name = "EMail_BancoLabel"
        Me.DetailLabel3.Size = New System.Drawing.Size(140, 15)
        Me.DetailLabel3.TabIndex = 12
        Me.DetailLabel3.Text = "E-Mail Entidad Bancaria"
        '
        'DetailLabel4
        '
        Me.DetailLabel4.AutoSize = True
        Me.DetailLabel4.Location = New System.Drawing.Point(41, 399)
        Me.DetailLabel4.Name = "Telefono_BancoLabel"
        Me.DetailLabel4.Size = New System.Drawing.Size(154, 15)
        Me.DetailLabel4.TabIndex = 10
        Me.DetailLabel4.Text = "Teléfono Entidad Bancaria"
        '
        'DetailLabel5
        '
        Me.DetailLabel5.AutoSize = True
        Me.DetailLabel5.Location = New System.Drawing.Point(41, 373)
        Me.DetailLabel5.Name = "Poblacion_BancoLabel"
        Me.DetailLabel5.Size = New System.Drawing.Size(162, 15)
        Me.DetailLabel5.TabIndex = 8
        Me.DetailLabel5.Text = "Población Entidad Bancaria"
        '
        'DetailLabel6
        '
        Me.DetailLabel6.AutoSize = True
        Me.DetailLabel6.Location = New System.Drawing.Point(41, 347)
        Me.DetailLabel6.Name = "Direccion_BancoLabel"
        Me.DetailLabel6.Size = New System.Drawing.Size(160, 15)
        Me.DetailLabel6.TabIndex = 6
        Me.DetailLabel6.Text = "Dirección Entidad Bancaria"
        '
        'DetailLabel7
        '
        Me.DetailLabel7.AutoSize = True
        Me.DetailLabel7.Location = New System.Drawing.Point(41, 321)
        Me.DetailLabel7.Name = "Nombre_BancoLabel"
        Me.DetailLabel7.Size = New System.Drawing.Size(103, 15)
        Me.DetailLabel7.TabIndex = 4
        Me.DetailLabel7.Text = "Entidad Bancaria"
        '
        'AccountingTabPage
        '
        Me.AccountingTabPage.Controls.Add(Me.GroupBox4)
        Me.AccountingTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.AccountingTabPage.Name = "UltraTabPageControl4"
        Me.AccountingTabPage.Size = New System.Drawing.Size(938, 557)
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.ReferenceLabel)
        Me.GroupBox4.Controls.Add(Me.AccountingTotalLabel)
        Me.GroupBox4.Controls.Add(Me.DetailLabel1)
        Me.GroupBox4.Controls.Add(Me.DetailLabel2)
        Me.GroupBox4.Location = New System.Drawing.Point(102, 33)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(736, 495)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        '
        'ReferenceLabel
        '
        Me.ReferenceLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReferenceLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferenceLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferenceLabel.Location = New System.Drawing.Point(396, 262)
        Me.ReferenceLabel.Name = "Ult_Fecha_Mov_Puntos"
        Me.ReferenceLabel.Size = New System.Drawing.Size(100, 23)
        Me.ReferenceLabel.TabIndex = 2
        Me.ReferenceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReferenceLabel.Value = Nothing
        Me.ReferenceLabel.VerFechaLimite = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'AccountingTotalLabel
        '
        Me.AccountingTotalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AccountingTotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AccountingTotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountingTotalLabel.Location = New System.Drawing.Point(396, 210)
        Me.AccountingTotalLabel.Name = "Total_Puntos"
        Me.AccountingTotalLabel.Size = New System.Drawing.Size(100, 23)
        Me.AccountingTotalLabel.TabIndex = 4
        Me.AccountingTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AccountingTotalLabel.Value = Nothing
        Me.AccountingTotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.AccountingTotalLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'DetailLabel1
        '
        Me.DetailLabel1.AutoSize = True
        Me.DetailLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailLabel1.Location = New System.Drawing.Point(241, 266)
        Me.DetailLabel1.Name = "Fecha_Ult_MovimientoLabel"
        Me.DetailLabel1.Size = New System.Drawing.Size(130, 15)
        Me.DetailLabel1.TabIndex = 2
        Me.DetailLabel1.Text = "Últ. Fecha Movimiento"
        '
        'DetailLabel2
        '
        Me.DetailLabel2.AutoSize = True
        Me.DetailLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailLabel2.Location = New System.Drawing.Point(241, 214)
        Me.DetailLabel2.Name = "Total_PuntosLabel"
        Me.DetailLabel2.Size = New System.Drawing.Size(77, 15)
        Me.DetailLabel2.TabIndex = 0
        Me.DetailLabel2.Text = "Total Puntos"
        '
        'EnvioTabPage
        '
        Me.EnvioTabPage.Controls.Add(Me.GroupBox8)
        Me.EnvioTabPage.Controls.Add(Me.GroupBox6)
        Me.EnvioTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.EnvioTabPage.Name = "UltraTabPageControl7"
        Me.EnvioTabPage.Size = New System.Drawing.Size(938, 557)
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.White
        Me.GroupBox8.Controls.Add(Me.Fecha_CaducidadTarjeta)
        Me.GroupBox8.Controls.Add(Me.Label6)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(102, 303)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(736, 226)
        Me.GroupBox8.TabIndex = 5
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Tarjeta Cliente"
        '
        'Fecha_CaducidadTarjeta
        '
        Appearance37.BackColor = System.Drawing.Color.White
        Appearance37.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_CaducidadTarjeta.Appearance = Appearance37
        Me.Fecha_CaducidadTarjeta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Fecha_CaducidadTarjeta", True))
        Me.Fecha_CaducidadTarjeta.DataFilter = ZFiltroGridFecha4
        Me.Fecha_CaducidadTarjeta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Fecha_CaducidadTarjeta.Location = New System.Drawing.Point(395, 103)
        Me.Fecha_CaducidadTarjeta.Name = "Fecha_CaducidadTarjeta"
        Me.Fecha_CaducidadTarjeta.Size = New System.Drawing.Size(110, 21)
        Me.Fecha_CaducidadTarjeta.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(232, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(146, 15)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Fecha Caducidad Tarjeta"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.Motivo_Cliente_Inactivo)
        Me.GroupBox6.Controls.Add(Me.Cliente_Inactivo)
        Me.GroupBox6.Controls.Add(Me.PerfilBuscar)
        Me.GroupBox6.Controls.Add(Me.LblPerfil)
        Me.GroupBox6.Controls.Add(Me.PerfilLabel)
        Me.GroupBox6.Controls.Add(Me.PerfilNumeric)
        Me.GroupBox6.Location = New System.Drawing.Point(102, 34)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(736, 267)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(88, 169)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 15)
        Me.Label7.TabIndex = 91
        Me.Label7.Text = "Motivo"
        '
        'Motivo_Cliente_Inactivo
        '
        Me.Motivo_Cliente_Inactivo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Motivo_Cliente_Inactivo", True))
        Me.Motivo_Cliente_Inactivo.Location = New System.Drawing.Point(227, 167)
        Me.Motivo_Cliente_Inactivo.Name = "Motivo_Cliente_Inactivo"
        Me.Motivo_Cliente_Inactivo.Size = New System.Drawing.Size(421, 22)
        Me.Motivo_Cliente_Inactivo.TabIndex = 90
        '
        'Cliente_Inactivo
        '
        Appearance38.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance38.FontData.BoldAsString = "True"
        Appearance38.FontData.Name = "Arial"
        Appearance38.FontData.SizeInPoints = 9.0!
        Me.Cliente_Inactivo.Appearance = Appearance38
        Me.Cliente_Inactivo.BackColor = System.Drawing.Color.Transparent
        Me.Cliente_Inactivo.BitAsociado = 0
        Me.Cliente_Inactivo.BloquearEdicion = False
        Me.Cliente_Inactivo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cliente_Inactivo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.CustomerBindingSource, "Cliente_Inactivo", True))
        Me.Cliente_Inactivo.Location = New System.Drawing.Point(91, 128)
        Me.Cliente_Inactivo.Name = "Cliente_Inactivo"
        Me.Cliente_Inactivo.Size = New System.Drawing.Size(185, 20)
        Me.Cliente_Inactivo.TabIndex = 89
        Me.Cliente_Inactivo.Text = "Cliente Inactivo en TPV"
        '
        'PerfilBuscar
        '
        Me.PerfilBuscar.CausesValidation = False
        Me.PerfilBuscar.Cfg01_ControlEnlace = Nothing
        Me.PerfilBuscar.Cfg02_TablaSQL = Nothing
        Me.PerfilBuscar.Cfg03_ColumnasSQL = "*"
        Me.PerfilBuscar.Cfg04_WhereSQL = ""
        Me.PerfilBuscar.Cfg05_OrderBySQL = ""
        Me.PerfilBuscar.Cfg06_Enlazado_A_Clave = False
        Me.PerfilBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerfilBuscar.Location = New System.Drawing.Point(282, 78)
        Me.PerfilBuscar.Name = "PerfilBuscar"
        Me.PerfilBuscar.Size = New System.Drawing.Size(35, 21)
        Me.PerfilBuscar.TabIndex = 88
        Me.PerfilBuscar.TabStop = False
        Me.PerfilBuscar.Text = "..."
        Me.PerfilBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PerfilBuscar.UseVisualStyleBackColor = True
        '
        'LblPerfil
        '
        Me.LblPerfil.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblPerfil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblPerfil.Cfg01_ControlEnlace = Nothing
        Me.LblPerfil.cfg02_TablaLectura = Nothing
        Me.LblPerfil.cfg03_ColumnaLectura = Nothing
        Me.LblPerfil.cfg04_ColumnaMostrar = Nothing
        Me.LblPerfil.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPerfil.Location = New System.Drawing.Point(323, 78)
        Me.LblPerfil.Name = "LblPerfil"
        Me.LblPerfil.Size = New System.Drawing.Size(325, 21)
        Me.LblPerfil.TabIndex = 87
        Me.LblPerfil.UseMnemonic = False
        '
        'PerfilLabel
        '
        Me.PerfilLabel.AutoSize = True
        Me.PerfilLabel.BackColor = System.Drawing.Color.Transparent
        Me.PerfilLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerfilLabel.Location = New System.Drawing.Point(88, 81)
        Me.PerfilLabel.Name = "Num_Perfil_DepArtLabel"
        Me.PerfilLabel.Size = New System.Drawing.Size(133, 15)
        Me.PerfilLabel.TabIndex = 85
        Me.PerfilLabel.Text = "Código Perfil Artículos"
        '
        'PerfilNumeric
        '
        Appearance41.BackColor = System.Drawing.Color.White
        Appearance41.BackColorDisabled = System.Drawing.Color.White
        Appearance41.FontData.BoldAsString = "False"
        Appearance41.FontData.Name = "Arial"
        Appearance41.FontData.SizeInPoints = 8.0!
        Me.PerfilNumeric.Appearance = Appearance41
        Me.PerfilNumeric.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Perfil_Plus", True))
        Me.PerfilNumeric.Location = New System.Drawing.Point(227, 78)
        Me.PerfilNumeric.Name = "Num_Perfil_DepArt"
        Me.PerfilNumeric.Size = New System.Drawing.Size(49, 21)
        Me.PerfilNumeric.TabIndex = 86
        Me.PerfilNumeric.Value = Nothing
        '
        'MainTab
        '
        Appearance42.BackColor = System.Drawing.Color.White
        Me.MainTab.ActiveTabAppearance = Appearance42
        Me.MainTab.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance39.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance39.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance39.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance39.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance39.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTab.Appearance = Appearance39
        Appearance40.BackColor = System.Drawing.Color.White
        Appearance40.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance40.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance40.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance40.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance40.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTab.ClientAreaAppearance = Appearance40
        Me.MainTab.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTab.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTab.Controls.Add(Me.CreditTabPage)
        Me.MainTab.Controls.Add(Me.AccountingTabPage)
        Me.MainTab.Controls.Add(Me.BankTabPage)
        Me.MainTab.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTab.Controls.Add(Me.DatosTabPage)
        Me.MainTab.Controls.Add(Me.EnvioTabPage)
        Me.MainTab.Location = New System.Drawing.Point(8, 47)
        Me.MainTab.Name = "Pestanya"
        Me.MainTab.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTab.Size = New System.Drawing.Size(942, 583)
        Me.MainTab.TabIndex = 31
        UltraTab1.TabPage = Me.UltraTabPageControl2
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.DatosTabPage
        UltraTab2.Text = "Servicio Domicilio"
        UltraTab3.TabPage = Me.UltraTabPageControl1
        UltraTab3.Text = "Datos Generales TPV"
        UltraTab4.TabPage = Me.CreditTabPage
        UltraTab4.Text = "Créditos y Empleados"
        UltraTab5.TabPage = Me.BankTabPage
        UltraTab5.Text = "Datos Bancarios"
        UltraTab6.TabPage = Me.AccountingTabPage
        UltraTab6.Text = "Fidelización y Puntos"
        UltraTab7.TabPage = Me.EnvioTabPage
        UltraTab7.Text = "Varios"
        Me.MainTab.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6, UltraTab7})
        Me.MainTab.TabStop = False
        Me.MainTab.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(938, 557)
        '
        'MainToolStrip
        '
        Me.MainToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.MainToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MainToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.MainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolButton, Me.ToolbarPrintButton, Me.ToolbarSaveButton, Me.ToolbarDeleteButton})
        Me.MainToolStrip.Location = New System.Drawing.Point(0, 643)
        Me.MainToolStrip.Name = "ToolStrip1"
        Me.MainToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.MainToolStrip.Size = New System.Drawing.Size(958, 25)
        Me.MainToolStrip.TabIndex = 34
        Me.MainToolStrip.Text = "ToolStrip1"
        '
        'SaveToolButton
        '
        Me.SaveToolButton.Image = My.Resources.Resources.yqu
        Me.SaveToolButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SaveToolButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolButton.Name = "RecalcularImportes"
        Me.SaveToolButton.Size = New System.Drawing.Size(131, 22)
        Me.SaveToolButton.Text = "Recalcular Importes"
        '
        'ToolbarPrintButton
        '
        Me.ToolbarPrintButton.Image = My.Resources.Resources.yqy
        Me.ToolbarPrintButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolbarPrintButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolbarPrintButton.Name = "UtilidadesSEPA"
        Me.ToolbarPrintButton.Size = New System.Drawing.Size(108, 22)
        Me.ToolbarPrintButton.Text = "Utilidades SEPA"
        '
        'ToolbarSaveButton
        '
        Me.ToolbarSaveButton.Image = My.Resources.Resources.ypy
        Me.ToolbarSaveButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolbarSaveButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolbarSaveButton.Name = "CopiaDatosEnvio"
        Me.ToolbarSaveButton.Size = New System.Drawing.Size(158, 22)
        Me.ToolbarSaveButton.Text = "Copiar Datos Para Envíos"
        '
        'ToolbarDeleteButton
        '
        Me.ToolbarDeleteButton.Image = My.Resources.Resources.yqd
        Me.ToolbarDeleteButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolbarDeleteButton.Name = "BtnVerificar"
        Me.ToolbarDeleteButton.Size = New System.Drawing.Size(222, 22)
        Me.ToolbarDeleteButton.Text = "Verificar Datos Clientes Control Fiscal"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(42, 360)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(653, 15)
        Me.Label16.TabIndex = 471
        Me.Label16.Text = "Nombre Fiscal (Veri*Factu / TicketBai) solo para los casos en que el Nombre Fisca" & _
            "l del cliente supere los 40 dígitos"
        '
        'Nombre_Fiscal_Largo
        '
        Me.Nombre_Fiscal_Largo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Nombre_Fiscal_Largo", True))
        Me.Nombre_Fiscal_Largo.Location = New System.Drawing.Point(42, 380)
        Me.Nombre_Fiscal_Largo.Name = "Nombre_Fiscal_Largo"
        Me.Nombre_Fiscal_Largo.Size = New System.Drawing.Size(854, 22)
        Me.Nombre_Fiscal_Largo.TabIndex = 472
        '
        'CustomerForm
        '
        Me.ClientSize = New System.Drawing.Size(958, 668)
        Me.Name = "FormClientesUnificadosSDO"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.CodigoPaisResidencia_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoDocumento_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numero_SDO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Calle_SDO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Provincia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Fiscal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nif, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel_Movil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel_Fijo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DatosTabPage.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.Nota_Ultimo_Pedido4_SDO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nota_Ultimo_Pedido3_SDO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nota_Ultimo_Pedido2_SDO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nota_Ultimo_Pedido1_SDO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel_Movil_Envio_SDO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel_Fijo_Envio_SDO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion_Envio_SDO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Postal_Envio_SDO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numero_Envio_SDO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion_Envio_SDO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Calle_Envio_SDO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Tipo_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_Nacimiento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numero_Identificacion_Local_TarjetasPrepago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_Alta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cuenta_PGC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Precio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descuento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AliasEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Comercial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CreditTabPage.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.CustomerGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Imp_Max_Credito, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BankTabPage.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.SEPA_Fecha_MandatoTellaNoEditorFecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SepaReferenceEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEPA_Codigo_PaisTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEPA_BICCMtoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEPA_Estado_RecibosTellaNoEditorOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SepaBankEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inicio_Cta_IBAN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EMail_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Telefono_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankAccountEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AccountingTabPage.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.EnvioTabPage.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.Fecha_CaducidadTarjeta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.Motivo_Cliente_Inactivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerfilNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTab.ResumeLayout(False)
        Me.MainToolStrip.ResumeLayout(False)
        Me.MainToolStrip.PerformLayout()
        CType(Me.Nombre_Fiscal_Largo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
