Partial Class ClientEditForm
    Inherits CapaUtil.zFormBase

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ClientEditForm))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha3 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Limite_Credito_Diario")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha4 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LblE_Mail = New System.Windows.Forms.Label()
        Me.E_Mail = New CapaUtil.TellaNoEditorTexto()
        Me.ClientBindings = New System.Windows.Forms.BindingSource(Me._components)
        Me.ClientDataSet = New CapaDatos.DsClientes()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CodigoPaisResidencia_Cliente = New CapaUtil.TellaNoEditorCombo()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TipoDocumento_Cliente = New CapaUtil.TellaNoEditorCombo()
        Me.NoEnviar_Documentacion_Email = New CapaUtil.TellaNoEditorCheck()
        Me.lblAvisoNIF = New CapaUtil.TellaNoLabelParpadeo()
        Me.MaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.SearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblNif = New System.Windows.Forms.Label()
        Me.Nif = New CapaUtil.TellaNoEditorTexto()
        Me.LblTel_Movil = New System.Windows.Forms.Label()
        Me.Tel_Movil = New CapaUtil.TellaNoEditorTexto()
        Me.LblTel_Fijo = New System.Windows.Forms.Label()
        Me.Tel_Fijo = New CapaUtil.TellaNoEditorTexto()
        Me.LblProvincia = New System.Windows.Forms.Label()
        Me.Provincia = New CapaUtil.TellaNoEditorTexto()
        Me.LblPoblacion = New System.Windows.Forms.Label()
        Me.Poblacion = New CapaUtil.TellaNoEditorTexto()
        Me.LblCodigo_Postal = New System.Windows.Forms.Label()
        Me.Codigo_Postal = New CapaUtil.TellaNoEditorTexto()
        Me.LblDireccion = New System.Windows.Forms.Label()
        Me.Direccion = New CapaUtil.TellaNoEditorTexto()
        Me.LblAlias = New System.Windows.Forms.Label()
        Me.AliasText = New CapaUtil.TellaNoEditorTexto()
        Me.LblNombre_Comercial = New System.Windows.Forms.Label()
        Me.Nombre_Comercial = New CapaUtil.TellaNoEditorTexto()
        Me.LblNombre_Fiscal = New System.Windows.Forms.Label()
        Me.Nombre_Fiscal = New CapaUtil.TellaNoEditorTexto()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.DetailsTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Tipo_Cliente = New CapaUtil.TellaNoEditorNumerico()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Fecha_Nacimiento = New CapaUtil.TellaNoEditorFecha()
        Me.Fecha_CaducidadTarjeta = New CapaUtil.TellaNoEditorFecha()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Motivo_Cliente_Inactivo = New CapaUtil.TellaNoEditorTexto()
        Me.Cliente_Inactivo = New CapaUtil.TellaNoEditorCheck()
        Me.PerfilBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblPerfil = New CapaUtil.TellaNoLabelAsociado()
        Me.ProfileLabel = New System.Windows.Forms.Label()
        Me.ClientNumberEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CodigoAlternativoCliente = New CapaUtil.TellaNoEditorTexto()
        Me.Numero_Identificacion_Local_TarjetasPrepago = New CapaUtil.TellaNoEditorTexto()
        Me.PrepaidCardLabel = New System.Windows.Forms.Label()
        Me.PrepaidCardButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.RelatedLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.AdvertisingEmailLabel = New System.Windows.Forms.Label()
        Me.Enviar_Email_Publicidad = New CapaUtil.TellaNoEditorCheck()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RelatedLabelSecondary = New CapaUtil.TellaNoLabelAsociado()
        Me.MaintenanceButton2 = New CapaUtil.TellaNoBotonMto()
        Me.CustomerSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Fecha_AltaLabel = New System.Windows.Forms.Label()
        Me.Fecha_Alta = New CapaUtil.TellaNoEditorFecha()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Cuenta_PGC = New CapaUtil.TellaNoEditorTexto()
        Me.Cliente_Habitual = New CapaUtil.TellaNoEditorCheck()
        Me.Aplicar_Tarifa_En_Venta = New CapaUtil.TellaNoEditorCheck()
        Me.LblTipo_Precio = New System.Windows.Forms.Label()
        Me.Tipo_Precio = New CapaUtil.TellaNoEditorNumerico()
        Me.LblDescuento = New System.Windows.Forms.Label()
        Me.Descuento = New CapaUtil.TellaNoEditorNumerico()
        Me.LblObservaciones = New System.Windows.Forms.Label()
        Me.Observaciones = New CapaUtil.TellaNoEditorTexto()
        Me.CreditTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LblImporte_Cobrado_Albaranes = New System.Windows.Forms.Label()
        Me.Importe_Cobrado_Albaranes = New CapaUtil.TellaNoLabelFormat()
        Me.Deshabilitar_Sin_Empleado = New CapaUtil.TellaNoEditorCheck()
        Me.No_Pend_Si_Credito_Superado = New CapaUtil.TellaNoEditorCheck()
        Me.Avisar_Credito_Superado = New CapaUtil.TellaNoEditorCheck()
        Me.Credito = New CapaUtil.TellaNoEditorCheck()
        Me.PendingGrid = New CapaUtil.TellaNoGrid()
        Me.CreditBindings = New System.Windows.Forms.BindingSource(Me._components)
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
        Me.SepaMandateCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha = New CapaUtil.TellaNoEditorFecha()
        Me.SepaCreditorText = New CapaUtil.TellaNoEditorTexto()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.SEPA_Codigo_PaisTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.SepaActiveCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SEPA_BICCMtoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.SEPA_Estado_RecibosTellaNoEditorOption = New CapaUtil.TellaNoEditorOption()
        Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.SepaAccountText = New CapaUtil.TellaNoEditorTexto()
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
        Me.BankOtherText = New CapaUtil.TellaNoEditorTexto()
        Me.LblPendingBilling = New System.Windows.Forms.Label()
        Me.LblPendingCollection = New System.Windows.Forms.Label()
        Me.LblCollectedDelivery = New System.Windows.Forms.Label()
        Me.LblBankInfo = New System.Windows.Forms.Label()
        Me.LblDeliveryNote = New System.Windows.Forms.Label()
        Me.PendingTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CreditStatusLabel = New CapaUtil.TellaNoLabelFormat()
        Me.CreditLimitLabel = New CapaUtil.TellaNoLabelFormat()
        Me.LblCreditTotal = New System.Windows.Forms.Label()
        Me.LblCreditLimit = New System.Windows.Forms.Label()
        Me.TabSection = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.ToolBar = New CapaUtil.TellaNoToolStrip()
        Me.ToolBarButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolButton = New System.Windows.Forms.ToolStripButton()
        Me.DeleteToolButton = New System.Windows.Forms.ToolStripButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Nombre_Fiscal_Largo = New CapaUtil.TellaNoEditorTexto()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientBindings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoPaisResidencia_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoDocumento_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nif, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel_Movil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel_Fijo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Provincia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AliasText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Comercial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Fiscal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DetailsTabPage.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.Tipo_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_Nacimiento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_CaducidadTarjeta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Motivo_Cliente_Inactivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientNumberEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoAlternativoCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numero_Identificacion_Local_TarjetasPrepago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_Alta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cuenta_PGC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Precio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descuento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CreditTabPage.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PendingGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreditBindings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Imp_Max_Credito, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BankTabPage.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.SEPA_Fecha_MandatoTellaNoEditorFecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SepaCreditorText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEPA_Codigo_PaisTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEPA_BICCMtoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEPA_Estado_RecibosTellaNoEditorOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SepaAccountText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inicio_Cta_IBAN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EMail_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Telefono_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankOtherText, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PendingTabPage.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TabSection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabSection.SuspendLayout()
        Me.ToolBar.SuspendLayout()
        CType(Me.Nombre_Fiscal_Largo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ToolBar)
        Me.PanelPpal.Controls.Add(Me.TabSection)
        Me.PanelPpal.Size = New System.Drawing.Size(911, 619)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabSection, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ToolBar, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.Label4)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(886, 517)
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Maroon
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(7, 479)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(866, 37)
        Me.Label4.TabIndex = 432
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Nombre_Fiscal_Largo)
        Me.GroupBox1.Controls.Add(Me.LblE_Mail)
        Me.GroupBox1.Controls.Add(Me.E_Mail)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.CodigoPaisResidencia_Cliente)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.TipoDocumento_Cliente)
        Me.GroupBox1.Controls.Add(Me.NoEnviar_Documentacion_Email)
        Me.GroupBox1.Controls.Add(Me.lblAvisoNIF)
        Me.GroupBox1.Controls.Add(Me.MaintenanceButton)
        Me.GroupBox1.Controls.Add(Me.SearchButton)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.LblNif)
        Me.GroupBox1.Controls.Add(Me.Nif)
        Me.GroupBox1.Controls.Add(Me.LblTel_Movil)
        Me.GroupBox1.Controls.Add(Me.Tel_Movil)
        Me.GroupBox1.Controls.Add(Me.LblTel_Fijo)
        Me.GroupBox1.Controls.Add(Me.Tel_Fijo)
        Me.GroupBox1.Controls.Add(Me.LblProvincia)
        Me.GroupBox1.Controls.Add(Me.Provincia)
        Me.GroupBox1.Controls.Add(Me.LblPoblacion)
        Me.GroupBox1.Controls.Add(Me.Poblacion)
        Me.GroupBox1.Controls.Add(Me.LblCodigo_Postal)
        Me.GroupBox1.Controls.Add(Me.Codigo_Postal)
        Me.GroupBox1.Controls.Add(Me.LblDireccion)
        Me.GroupBox1.Controls.Add(Me.Direccion)
        Me.GroupBox1.Controls.Add(Me.LblAlias)
        Me.GroupBox1.Controls.Add(Me.AliasText)
        Me.GroupBox1.Controls.Add(Me.LblNombre_Comercial)
        Me.GroupBox1.Controls.Add(Me.Nombre_Comercial)
        Me.GroupBox1.Controls.Add(Me.LblNombre_Fiscal)
        Me.GroupBox1.Controls.Add(Me.Nombre_Fiscal)
        Me.GroupBox1.Controls.Add(Me.LblCodigo)
        Me.GroupBox1.Controls.Add(Me.Codigo)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 33)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(866, 443)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        '
        'LblE_Mail
        '
        Me.LblE_Mail.AutoSize = True
        Me.LblE_Mail.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblE_Mail.Location = New System.Drawing.Point(12, 343)
        Me.LblE_Mail.Name = "LblE_Mail"
        Me.LblE_Mail.Size = New System.Drawing.Size(41, 15)
        Me.LblE_Mail.TabIndex = 457
        Me.LblE_Mail.Text = "E-Mail"
        '
        'E_Mail
        '
        Me.E_Mail.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "E_Mail", True))
        Me.E_Mail.Location = New System.Drawing.Point(131, 339)
        Me.E_Mail.Name = "E_Mail"
        Me.E_Mail.Size = New System.Drawing.Size(507, 22)
        Me.E_Mail.TabIndex = 458
        '
        'ClientBindings
        '
        Me.ClientBindings.DataMember = "Clientes"
        Me.ClientBindings.DataSource = Me.ClientDataSet
        '
        'ClientDataSet
        '
        Me.ClientDataSet.DataSetName = "DsClientes"
        Me.ClientDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 259)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(115, 15)
        Me.Label7.TabIndex = 448
        Me.Label7.Text = "País de Residencia"
        '
        'CodigoPaisResidencia_Cliente
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.FontData.BoldAsString = "False"
        Me.CodigoPaisResidencia_Cliente.Appearance = Appearance1
        Me.CodigoPaisResidencia_Cliente.AutoSize = False
        Me.CodigoPaisResidencia_Cliente.BackColor = System.Drawing.Color.White
        Me.CodigoPaisResidencia_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "CodigoPaisResidencia_Cliente", True))
        Me.CodigoPaisResidencia_Cliente.Location = New System.Drawing.Point(131, 257)
        Me.CodigoPaisResidencia_Cliente.Name = "CodigoPaisResidencia_Cliente"
        Me.CodigoPaisResidencia_Cliente.Size = New System.Drawing.Size(163, 21)
        Me.CodigoPaisResidencia_Cliente.TabIndex = 447
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(12, 286)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(99, 15)
        Me.Label20.TabIndex = 444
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
        Me.TipoDocumento_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "TipoDocumento_Cliente", True))
        Me.TipoDocumento_Cliente.Location = New System.Drawing.Point(131, 284)
        Me.TipoDocumento_Cliente.Name = "TipoDocumento_Cliente"
        Me.TipoDocumento_Cliente.Size = New System.Drawing.Size(163, 21)
        Me.TipoDocumento_Cliente.TabIndex = 443
        '
        'NoEnviar_Documentacion_Email
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.NoEnviar_Documentacion_Email.Appearance = Appearance3
        Me.NoEnviar_Documentacion_Email.BackColor = System.Drawing.Color.Transparent
        Me.NoEnviar_Documentacion_Email.BitAsociado = 0
        Me.NoEnviar_Documentacion_Email.BloquearEdicion = False
        Me.NoEnviar_Documentacion_Email.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NoEnviar_Documentacion_Email.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindings, "NoEnviar_Documentacion_Email", True))
        Me.NoEnviar_Documentacion_Email.Location = New System.Drawing.Point(414, 313)
        Me.NoEnviar_Documentacion_Email.Name = "NoEnviar_Documentacion_Email"
        Me.NoEnviar_Documentacion_Email.Size = New System.Drawing.Size(224, 20)
        Me.NoEnviar_Documentacion_Email.TabIndex = 427
        Me.NoEnviar_Documentacion_Email.Text = "No Enviar Documentación por E-mail"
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
        Me.lblAvisoNIF.Location = New System.Drawing.Point(644, 284)
        Me.lblAvisoNIF.Name = "lblAvisoNIF"
        Me.lblAvisoNIF.Size = New System.Drawing.Size(19, 22)
        Me.lblAvisoNIF.TabIndex = 422
        Me.lblAvisoNIF.Text = "!"
        Me.lblAvisoNIF.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblAvisoNIF.Visible = False
        '
        'MaintenanceButton
        '
        Me.MaintenanceButton.CausesValidation = False
        Me.MaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.MaintenanceButton.Cfg02_FormMto = Nothing
        Me.MaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaintenanceButton.Location = New System.Drawing.Point(278, 173)
        Me.MaintenanceButton.Name = "MtoPoblaciones"
        Me.MaintenanceButton.Size = New System.Drawing.Size(35, 22)
        Me.MaintenanceButton.TabIndex = 400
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
        Me.SearchButton.Location = New System.Drawing.Point(237, 173)
        Me.SearchButton.Name = "CPBuscar"
        Me.SearchButton.Size = New System.Drawing.Size(35, 22)
        Me.SearchButton.TabIndex = 75
        Me.SearchButton.TabStop = False
        Me.SearchButton.Text = "..."
        Me.SearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton.UseVisualStyleBackColor = True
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(210, 33)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 74
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblNif
        '
        Me.LblNif.AutoSize = True
        Me.LblNif.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNif.Location = New System.Drawing.Point(354, 288)
        Me.LblNif.Name = "LblNif"
        Me.LblNif.Size = New System.Drawing.Size(158, 15)
        Me.LblNif.TabIndex = 20
        Me.LblNif.Text = "Nº Documento (Nif/Cif/etc..)"
        '
        'Nif
        '
        Me.Nif.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Nif", True))
        Me.Nif.Location = New System.Drawing.Point(522, 284)
        Me.Nif.Name = "Nif"
        Me.Nif.Size = New System.Drawing.Size(116, 22)
        Me.Nif.TabIndex = 21
        '
        'LblTel_Movil
        '
        Me.LblTel_Movil.AutoSize = True
        Me.LblTel_Movil.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTel_Movil.Location = New System.Drawing.Point(236, 315)
        Me.LblTel_Movil.Name = "LblTel_Movil"
        Me.LblTel_Movil.Size = New System.Drawing.Size(58, 15)
        Me.LblTel_Movil.TabIndex = 18
        Me.LblTel_Movil.Text = "Tel. Móvil"
        '
        'Tel_Movil
        '
        Me.Tel_Movil.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Tel_Movil", True))
        Me.Tel_Movil.Location = New System.Drawing.Point(304, 311)
        Me.Tel_Movil.Name = "Tel_Movil"
        Me.Tel_Movil.Size = New System.Drawing.Size(90, 22)
        Me.Tel_Movil.TabIndex = 19
        '
        'LblTel_Fijo
        '
        Me.LblTel_Fijo.AutoSize = True
        Me.LblTel_Fijo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTel_Fijo.Location = New System.Drawing.Point(12, 314)
        Me.LblTel_Fijo.Name = "LblTel_Fijo"
        Me.LblTel_Fijo.Size = New System.Drawing.Size(48, 15)
        Me.LblTel_Fijo.TabIndex = 16
        Me.LblTel_Fijo.Text = "Tel. Fijo"
        '
        'Tel_Fijo
        '
        Me.Tel_Fijo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Tel_Fijo", True))
        Me.Tel_Fijo.Location = New System.Drawing.Point(131, 311)
        Me.Tel_Fijo.Name = "Tel_Fijo"
        Me.Tel_Fijo.Size = New System.Drawing.Size(100, 22)
        Me.Tel_Fijo.TabIndex = 17
        '
        'LblProvincia
        '
        Me.LblProvincia.AutoSize = True
        Me.LblProvincia.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblProvincia.Location = New System.Drawing.Point(12, 233)
        Me.LblProvincia.Name = "LblProvincia"
        Me.LblProvincia.Size = New System.Drawing.Size(60, 15)
        Me.LblProvincia.TabIndex = 14
        Me.LblProvincia.Text = "Provincia"
        '
        'Provincia
        '
        Me.Provincia.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Provincia", True))
        Me.Provincia.Location = New System.Drawing.Point(131, 229)
        Me.Provincia.Name = "Provincia"
        Me.Provincia.Size = New System.Drawing.Size(507, 22)
        Me.Provincia.TabIndex = 15
        '
        'LblPoblacion
        '
        Me.LblPoblacion.AutoSize = True
        Me.LblPoblacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPoblacion.Location = New System.Drawing.Point(12, 205)
        Me.LblPoblacion.Name = "LblPoblacion"
        Me.LblPoblacion.Size = New System.Drawing.Size(63, 15)
        Me.LblPoblacion.TabIndex = 12
        Me.LblPoblacion.Text = "Población"
        '
        'Poblacion
        '
        Me.Poblacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Poblacion", True))
        Me.Poblacion.Location = New System.Drawing.Point(131, 201)
        Me.Poblacion.Name = "Poblacion"
        Me.Poblacion.Size = New System.Drawing.Size(507, 22)
        Me.Poblacion.TabIndex = 13
        '
        'LblCodigo_Postal
        '
        Me.LblCodigo_Postal.AutoSize = True
        Me.LblCodigo_Postal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo_Postal.Location = New System.Drawing.Point(12, 177)
        Me.LblCodigo_Postal.Name = "LblCodigo_Postal"
        Me.LblCodigo_Postal.Size = New System.Drawing.Size(85, 15)
        Me.LblCodigo_Postal.TabIndex = 10
        Me.LblCodigo_Postal.Text = "Código Postal"
        '
        'Codigo_Postal
        '
        Me.Codigo_Postal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Codigo_Postal", True))
        Me.Codigo_Postal.Location = New System.Drawing.Point(131, 173)
        Me.Codigo_Postal.Name = "Codigo_Postal"
        Me.Codigo_Postal.Size = New System.Drawing.Size(100, 22)
        Me.Codigo_Postal.TabIndex = 11
        '
        'LblDireccion
        '
        Me.LblDireccion.AutoSize = True
        Me.LblDireccion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDireccion.Location = New System.Drawing.Point(12, 149)
        Me.LblDireccion.Name = "LblDireccion"
        Me.LblDireccion.Size = New System.Drawing.Size(61, 15)
        Me.LblDireccion.TabIndex = 8
        Me.LblDireccion.Text = "Dirección"
        '
        'Direccion
        '
        Me.Direccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Direccion", True))
        Me.Direccion.Location = New System.Drawing.Point(131, 145)
        Me.Direccion.Name = "Direccion"
        Me.Direccion.Size = New System.Drawing.Size(507, 22)
        Me.Direccion.TabIndex = 9
        '
        'LblAlias
        '
        Me.LblAlias.AutoSize = True
        Me.LblAlias.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAlias.Location = New System.Drawing.Point(12, 121)
        Me.LblAlias.Name = "LblAlias"
        Me.LblAlias.Size = New System.Drawing.Size(35, 15)
        Me.LblAlias.TabIndex = 6
        Me.LblAlias.Text = "Alias"
        '
        'AliasText
        '
        Me.AliasText.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Alias", True))
        Me.AliasText.Location = New System.Drawing.Point(131, 117)
        Me.AliasText.Name = "TxtAlias"
        Me.AliasText.Size = New System.Drawing.Size(507, 22)
        Me.AliasText.TabIndex = 7
        '
        'LblNombre_Comercial
        '
        Me.LblNombre_Comercial.AutoSize = True
        Me.LblNombre_Comercial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombre_Comercial.Location = New System.Drawing.Point(12, 93)
        Me.LblNombre_Comercial.Name = "LblNombre_Comercial"
        Me.LblNombre_Comercial.Size = New System.Drawing.Size(113, 15)
        Me.LblNombre_Comercial.TabIndex = 4
        Me.LblNombre_Comercial.Text = "Nombre Comercial"
        '
        'Nombre_Comercial
        '
        Me.Nombre_Comercial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Nombre_Comercial", True))
        Me.Nombre_Comercial.Location = New System.Drawing.Point(131, 89)
        Me.Nombre_Comercial.Name = "Nombre_Comercial"
        Me.Nombre_Comercial.Size = New System.Drawing.Size(507, 22)
        Me.Nombre_Comercial.TabIndex = 5
        '
        'LblNombre_Fiscal
        '
        Me.LblNombre_Fiscal.AutoSize = True
        Me.LblNombre_Fiscal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombre_Fiscal.Location = New System.Drawing.Point(12, 65)
        Me.LblNombre_Fiscal.Name = "LblNombre_Fiscal"
        Me.LblNombre_Fiscal.Size = New System.Drawing.Size(88, 15)
        Me.LblNombre_Fiscal.TabIndex = 2
        Me.LblNombre_Fiscal.Text = "Nombre Fiscal"
        '
        'Nombre_Fiscal
        '
        Me.Nombre_Fiscal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Nombre_Fiscal", True))
        Me.Nombre_Fiscal.Location = New System.Drawing.Point(131, 61)
        Me.Nombre_Fiscal.Name = "Nombre_Fiscal"
        Me.Nombre_Fiscal.Size = New System.Drawing.Size(507, 22)
        Me.Nombre_Fiscal.TabIndex = 3
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(12, 37)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 0
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(131, 33)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(73, 22)
        Me.Codigo.TabIndex = 1
        Me.Codigo.Value = Nothing
        '
        'DetailsTabPage
        '
        Me.DetailsTabPage.Controls.Add(Me.GroupBox6)
        Me.DetailsTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.DetailsTabPage.Name = "UltraTabPageControl6"
        Me.DetailsTabPage.Size = New System.Drawing.Size(886, 517)
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.Tipo_Cliente)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.Fecha_Nacimiento)
        Me.GroupBox6.Controls.Add(Me.Fecha_CaducidadTarjeta)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.Motivo_Cliente_Inactivo)
        Me.GroupBox6.Controls.Add(Me.Cliente_Inactivo)
        Me.GroupBox6.Controls.Add(Me.PerfilBuscar)
        Me.GroupBox6.Controls.Add(Me.LblPerfil)
        Me.GroupBox6.Controls.Add(Me.ProfileLabel)
        Me.GroupBox6.Controls.Add(Me.ClientNumberEditor)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Controls.Add(Me.CodigoAlternativoCliente)
        Me.GroupBox6.Controls.Add(Me.Numero_Identificacion_Local_TarjetasPrepago)
        Me.GroupBox6.Controls.Add(Me.PrepaidCardLabel)
        Me.GroupBox6.Controls.Add(Me.PrepaidCardButton)
        Me.GroupBox6.Controls.Add(Me.CancelButton)
        Me.GroupBox6.Controls.Add(Me.RelatedLabel)
        Me.GroupBox6.Controls.Add(Me.AdvertisingEmailLabel)
        Me.GroupBox6.Controls.Add(Me.Enviar_Email_Publicidad)
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.Controls.Add(Me.RelatedLabelSecondary)
        Me.GroupBox6.Controls.Add(Me.MaintenanceButton2)
        Me.GroupBox6.Controls.Add(Me.CustomerSearchButton)
        Me.GroupBox6.Controls.Add(Me.Fecha_AltaLabel)
        Me.GroupBox6.Controls.Add(Me.Fecha_Alta)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.Cuenta_PGC)
        Me.GroupBox6.Controls.Add(Me.Cliente_Habitual)
        Me.GroupBox6.Controls.Add(Me.Aplicar_Tarifa_En_Venta)
        Me.GroupBox6.Controls.Add(Me.LblTipo_Precio)
        Me.GroupBox6.Controls.Add(Me.Tipo_Precio)
        Me.GroupBox6.Controls.Add(Me.LblDescuento)
        Me.GroupBox6.Controls.Add(Me.Descuento)
        Me.GroupBox6.Controls.Add(Me.LblObservaciones)
        Me.GroupBox6.Controls.Add(Me.Observaciones)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(77, 22)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(744, 468)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        '
        'Tipo_Cliente
        '
        Me.Tipo_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Tipo_Cliente", True))
        Me.Tipo_Cliente.Location = New System.Drawing.Point(172, 156)
        Me.Tipo_Cliente.Name = "Tipo_Cliente"
        Me.Tipo_Cliente.Size = New System.Drawing.Size(50, 22)
        Me.Tipo_Cliente.TabIndex = 486
        Me.Tipo_Cliente.Value = Nothing
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(442, 113)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(108, 15)
        Me.Label25.TabIndex = 484
        Me.Label25.Text = "Fecha Nacimiento"
        '
        'Fecha_Nacimiento
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_Nacimiento.Appearance = Appearance4
        Me.Fecha_Nacimiento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Fecha_Nacimiento", True))
        Me.Fecha_Nacimiento.DataFilter = ZFiltroGridFecha1
        Me.Fecha_Nacimiento.Location = New System.Drawing.Point(560, 111)
        Me.Fecha_Nacimiento.Name = "Fecha_Nacimiento"
        Me.Fecha_Nacimiento.Size = New System.Drawing.Size(116, 22)
        Me.Fecha_Nacimiento.TabIndex = 485
        '
        'Fecha_CaducidadTarjeta
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_CaducidadTarjeta.Appearance = Appearance5
        Me.Fecha_CaducidadTarjeta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Fecha_CaducidadTarjeta", True))
        Me.Fecha_CaducidadTarjeta.DataFilter = ZFiltroGridFecha2
        Me.Fecha_CaducidadTarjeta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Fecha_CaducidadTarjeta.Location = New System.Drawing.Point(576, 393)
        Me.Fecha_CaducidadTarjeta.Name = "Fecha_CaducidadTarjeta"
        Me.Fecha_CaducidadTarjeta.Size = New System.Drawing.Size(100, 21)
        Me.Fecha_CaducidadTarjeta.TabIndex = 483
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(410, 396)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(146, 15)
        Me.Label6.TabIndex = 482
        Me.Label6.Text = "Fecha Caducidad Tarjeta"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(50, 426)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 15)
        Me.Label5.TabIndex = 481
        Me.Label5.Text = "Motivo"
        '
        'Motivo_Cliente_Inactivo
        '
        Me.Motivo_Cliente_Inactivo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Motivo_Cliente_Inactivo", True))
        Me.Motivo_Cliente_Inactivo.Location = New System.Drawing.Point(169, 423)
        Me.Motivo_Cliente_Inactivo.Name = "Motivo_Cliente_Inactivo"
        Me.Motivo_Cliente_Inactivo.Size = New System.Drawing.Size(507, 22)
        Me.Motivo_Cliente_Inactivo.TabIndex = 480
        '
        'Cliente_Inactivo
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.Cliente_Inactivo.Appearance = Appearance6
        Me.Cliente_Inactivo.BackColor = System.Drawing.Color.Transparent
        Me.Cliente_Inactivo.BitAsociado = 0
        Me.Cliente_Inactivo.BloquearEdicion = False
        Me.Cliente_Inactivo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cliente_Inactivo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindings, "Cliente_Inactivo", True))
        Me.Cliente_Inactivo.Location = New System.Drawing.Point(53, 394)
        Me.Cliente_Inactivo.Name = "Cliente_Inactivo"
        Me.Cliente_Inactivo.Size = New System.Drawing.Size(185, 20)
        Me.Cliente_Inactivo.TabIndex = 479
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
        Me.PerfilBuscar.Location = New System.Drawing.Point(224, 363)
        Me.PerfilBuscar.Name = "PerfilBuscar"
        Me.PerfilBuscar.Size = New System.Drawing.Size(35, 21)
        Me.PerfilBuscar.TabIndex = 478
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
        Me.LblPerfil.Location = New System.Drawing.Point(265, 363)
        Me.LblPerfil.Name = "LblPerfil"
        Me.LblPerfil.Size = New System.Drawing.Size(411, 21)
        Me.LblPerfil.TabIndex = 477
        Me.LblPerfil.UseMnemonic = False
        '
        'ProfileLabel
        '
        Me.ProfileLabel.AutoSize = True
        Me.ProfileLabel.BackColor = System.Drawing.Color.Transparent
        Me.ProfileLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileLabel.Location = New System.Drawing.Point(50, 366)
        Me.ProfileLabel.Name = "Num_Perfil_DepArtLabel"
        Me.ProfileLabel.Size = New System.Drawing.Size(91, 15)
        Me.ProfileLabel.TabIndex = 475
        Me.ProfileLabel.Text = "Perfil Artículos"
        '
        'ClientNumberEditor
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Appearance7.FontData.BoldAsString = "False"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 8.0!
        Me.ClientNumberEditor.Appearance = Appearance7
        Me.ClientNumberEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Perfil_Plus", True))
        Me.ClientNumberEditor.Location = New System.Drawing.Point(169, 363)
        Me.ClientNumberEditor.Name = "Num_Perfil_DepArt"
        Me.ClientNumberEditor.Size = New System.Drawing.Size(49, 21)
        Me.ClientNumberEditor.TabIndex = 476
        Me.ClientNumberEditor.Value = Nothing
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(50, 260)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(152, 15)
        Me.Label29.TabIndex = 473
        Me.Label29.Text = "Código Cliente Alternativo"
        '
        'CodigoAlternativoCliente
        '
        Me.CodigoAlternativoCliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "CodigoAlternativoCliente", True))
        Me.CodigoAlternativoCliente.Location = New System.Drawing.Point(228, 257)
        Me.CodigoAlternativoCliente.Name = "CodigoAlternativoCliente"
        Me.CodigoAlternativoCliente.Size = New System.Drawing.Size(448, 22)
        Me.CodigoAlternativoCliente.TabIndex = 474
        '
        'Numero_Identificacion_Local_TarjetasPrepago
        '
        Me.Numero_Identificacion_Local_TarjetasPrepago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Numero_Identificacion_Local_TarjetasPrepago", True))
        Me.Numero_Identificacion_Local_TarjetasPrepago.Location = New System.Drawing.Point(357, 225)
        Me.Numero_Identificacion_Local_TarjetasPrepago.Name = "Numero_Identificacion_Local_TarjetasPrepago"
        Me.Numero_Identificacion_Local_TarjetasPrepago.Size = New System.Drawing.Size(100, 22)
        Me.Numero_Identificacion_Local_TarjetasPrepago.TabIndex = 472
        '
        'PrepaidCardLabel
        '
        Me.PrepaidCardLabel.AutoSize = True
        Me.PrepaidCardLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrepaidCardLabel.Location = New System.Drawing.Point(50, 228)
        Me.PrepaidCardLabel.Name = "LblNumero_Identificacion_Local"
        Me.PrepaidCardLabel.Size = New System.Drawing.Size(290, 15)
        Me.PrepaidCardLabel.TabIndex = 471
        Me.PrepaidCardLabel.Text = "Número de Identificación Local -Tarjetas Prepago-"
        '
        'PrepaidCardButton
        '
        Me.PrepaidCardButton.Location = New System.Drawing.Point(463, 193)
        Me.PrepaidCardButton.Name = "BorrarPulsera"
        Me.PrepaidCardButton.Size = New System.Drawing.Size(100, 22)
        Me.PrepaidCardButton.TabIndex = 470
        Me.PrepaidCardButton.Text = "Borrar Código"
        Me.PrepaidCardButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(357, 193)
        Me.CancelButton.Name = "LeerPulsera"
        Me.CancelButton.Size = New System.Drawing.Size(100, 22)
        Me.CancelButton.TabIndex = 469
        Me.CancelButton.Text = "Leer Código"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'RelatedLabel
        '
        Me.RelatedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RelatedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RelatedLabel.Cfg01_ControlEnlace = Nothing
        Me.RelatedLabel.cfg02_TablaLectura = Nothing
        Me.RelatedLabel.cfg03_ColumnaLectura = Nothing
        Me.RelatedLabel.cfg04_ColumnaMostrar = Nothing
        Me.RelatedLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindings, "Codigo_Pulsera", True))
        Me.RelatedLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelatedLabel.Location = New System.Drawing.Point(228, 194)
        Me.RelatedLabel.Name = "Codigo_PulserazLabelAsociado"
        Me.RelatedLabel.Size = New System.Drawing.Size(112, 21)
        Me.RelatedLabel.TabIndex = 468
        Me.RelatedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RelatedLabel.UseMnemonic = False
        '
        'AdvertisingEmailLabel
        '
        Me.AdvertisingEmailLabel.AutoSize = True
        Me.AdvertisingEmailLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdvertisingEmailLabel.Location = New System.Drawing.Point(50, 197)
        Me.AdvertisingEmailLabel.Name = "LblCodigo_Pulsera"
        Me.AdvertisingEmailLabel.Size = New System.Drawing.Size(161, 15)
        Me.AdvertisingEmailLabel.TabIndex = 467
        Me.AdvertisingEmailLabel.Text = "Código Pulsera Proximidad"
        Me.AdvertisingEmailLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Enviar_Email_Publicidad
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Me.Enviar_Email_Publicidad.Appearance = Appearance8
        Me.Enviar_Email_Publicidad.BackColor = System.Drawing.Color.Transparent
        Me.Enviar_Email_Publicidad.BitAsociado = 0
        Me.Enviar_Email_Publicidad.BloquearEdicion = False
        Me.Enviar_Email_Publicidad.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Enviar_Email_Publicidad.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindings, "Enviar_Email_Publicidad", True))
        Me.Enviar_Email_Publicidad.Location = New System.Drawing.Point(53, 109)
        Me.Enviar_Email_Publicidad.Name = "Enviar_Email_Publicidad"
        Me.Enviar_Email_Publicidad.Size = New System.Drawing.Size(299, 20)
        Me.Enviar_Email_Publicidad.TabIndex = 466
        Me.Enviar_Email_Publicidad.Text = "Enviar Publicidad por E-Mail y SMS"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(50, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 15)
        Me.Label2.TabIndex = 465
        Me.Label2.Text = "Tipo de Cliente"
        '
        'RelatedLabelSecondary
        '
        Me.RelatedLabelSecondary.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RelatedLabelSecondary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RelatedLabelSecondary.Cfg01_ControlEnlace = Nothing
        Me.RelatedLabelSecondary.cfg02_TablaLectura = Nothing
        Me.RelatedLabelSecondary.cfg03_ColumnaLectura = Nothing
        Me.RelatedLabelSecondary.cfg04_ColumnaMostrar = Nothing
        Me.RelatedLabelSecondary.Location = New System.Drawing.Point(313, 156)
        Me.RelatedLabelSecondary.Name = "ZlblTipoCliente"
        Me.RelatedLabelSecondary.Size = New System.Drawing.Size(363, 22)
        Me.RelatedLabelSecondary.TabIndex = 464
        Me.RelatedLabelSecondary.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RelatedLabelSecondary.UseMnemonic = False
        '
        'MaintenanceButton2
        '
        Me.MaintenanceButton2.CausesValidation = False
        Me.MaintenanceButton2.Cfg01_ControlEnlace = Nothing
        Me.MaintenanceButton2.Cfg02_FormMto = Nothing
        Me.MaintenanceButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaintenanceButton2.Location = New System.Drawing.Point(269, 156)
        Me.MaintenanceButton2.Name = "MtoTipoCliente"
        Me.MaintenanceButton2.Size = New System.Drawing.Size(35, 22)
        Me.MaintenanceButton2.TabIndex = 463
        Me.MaintenanceButton2.TabStop = False
        Me.MaintenanceButton2.Text = ">>"
        Me.MaintenanceButton2.UseVisualStyleBackColor = True
        '
        'CustomerSearchButton
        '
        Me.CustomerSearchButton.CausesValidation = False
        Me.CustomerSearchButton.Cfg01_ControlEnlace = Nothing
        Me.CustomerSearchButton.Cfg02_TablaSQL = Nothing
        Me.CustomerSearchButton.Cfg03_ColumnasSQL = "*"
        Me.CustomerSearchButton.Cfg04_WhereSQL = ""
        Me.CustomerSearchButton.Cfg05_OrderBySQL = ""
        Me.CustomerSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.CustomerSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerSearchButton.Location = New System.Drawing.Point(228, 156)
        Me.CustomerSearchButton.Name = "TipoClienteBuscar"
        Me.CustomerSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.CustomerSearchButton.TabIndex = 462
        Me.CustomerSearchButton.TabStop = False
        Me.CustomerSearchButton.Text = "..."
        Me.CustomerSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CustomerSearchButton.UseVisualStyleBackColor = True
        '
        'Fecha_AltaLabel
        '
        Me.Fecha_AltaLabel.AutoSize = True
        Me.Fecha_AltaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_AltaLabel.Location = New System.Drawing.Point(442, 87)
        Me.Fecha_AltaLabel.Name = "Fecha_AltaLabel"
        Me.Fecha_AltaLabel.Size = New System.Drawing.Size(66, 15)
        Me.Fecha_AltaLabel.TabIndex = 459
        Me.Fecha_AltaLabel.Text = "Fecha Alta"
        '
        'Fecha_Alta
        '
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_Alta.Appearance = Appearance9
        Me.Fecha_Alta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Fecha_Alta", True))
        Me.Fecha_Alta.DataFilter = ZFiltroGridFecha3
        Me.Fecha_Alta.Location = New System.Drawing.Point(560, 83)
        Me.Fecha_Alta.Name = "Fecha_Alta"
        Me.Fecha_Alta.Size = New System.Drawing.Size(116, 22)
        Me.Fecha_Alta.TabIndex = 460
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(442, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 15)
        Me.Label1.TabIndex = 458
        Me.Label1.Text = "Cuenta Contable"
        '
        'Cuenta_PGC
        '
        Me.Cuenta_PGC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Cuenta_PGC", True))
        Me.Cuenta_PGC.Location = New System.Drawing.Point(560, 55)
        Me.Cuenta_PGC.Name = "Cuenta_PGC"
        Me.Cuenta_PGC.Size = New System.Drawing.Size(116, 22)
        Me.Cuenta_PGC.TabIndex = 457
        '
        'Cliente_Habitual
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 9.0!
        Me.Cliente_Habitual.Appearance = Appearance10
        Me.Cliente_Habitual.BackColor = System.Drawing.Color.Transparent
        Me.Cliente_Habitual.BitAsociado = 0
        Me.Cliente_Habitual.BloquearEdicion = False
        Me.Cliente_Habitual.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cliente_Habitual.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindings, "Cliente_Habitual", True))
        Me.Cliente_Habitual.Location = New System.Drawing.Point(445, 138)
        Me.Cliente_Habitual.Name = "Cliente_Habitual"
        Me.Cliente_Habitual.Size = New System.Drawing.Size(231, 15)
        Me.Cliente_Habitual.TabIndex = 454
        Me.Cliente_Habitual.Text = "Cliente Habitual"
        '
        'Aplicar_Tarifa_En_Venta
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        Me.Aplicar_Tarifa_En_Venta.Appearance = Appearance11
        Me.Aplicar_Tarifa_En_Venta.BackColor = System.Drawing.Color.Transparent
        Me.Aplicar_Tarifa_En_Venta.BitAsociado = 0
        Me.Aplicar_Tarifa_En_Venta.BloquearEdicion = False
        Me.Aplicar_Tarifa_En_Venta.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Aplicar_Tarifa_En_Venta.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindings, "Aplicar_Tarifa_En_Venta", True))
        Me.Aplicar_Tarifa_En_Venta.Location = New System.Drawing.Point(53, 83)
        Me.Aplicar_Tarifa_En_Venta.Name = "Aplicar_Tarifa_En_Venta"
        Me.Aplicar_Tarifa_En_Venta.Size = New System.Drawing.Size(299, 20)
        Me.Aplicar_Tarifa_En_Venta.TabIndex = 453
        Me.Aplicar_Tarifa_En_Venta.Text = "Aplicar esta tarifa en tickets y facturas del TPV"
        '
        'LblTipo_Precio
        '
        Me.LblTipo_Precio.AutoSize = True
        Me.LblTipo_Precio.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipo_Precio.Location = New System.Drawing.Point(50, 59)
        Me.LblTipo_Precio.Name = "LblTipo_Precio"
        Me.LblTipo_Precio.Size = New System.Drawing.Size(100, 15)
        Me.LblTipo_Precio.TabIndex = 451
        Me.LblTipo_Precio.Text = "Tipo Precio (1-5)"
        '
        'Tipo_Precio
        '
        Me.Tipo_Precio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Tipo_Precio", True))
        Me.Tipo_Precio.Location = New System.Drawing.Point(169, 55)
        Me.Tipo_Precio.Name = "Tipo_Precio"
        Me.Tipo_Precio.Size = New System.Drawing.Size(39, 22)
        Me.Tipo_Precio.TabIndex = 452
        Me.Tipo_Precio.Value = Nothing
        '
        'LblDescuento
        '
        Me.LblDescuento.AutoSize = True
        Me.LblDescuento.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescuento.Location = New System.Drawing.Point(275, 59)
        Me.LblDescuento.Name = "LblDescuento"
        Me.LblDescuento.Size = New System.Drawing.Size(41, 15)
        Me.LblDescuento.TabIndex = 449
        Me.LblDescuento.Text = "% Dto."
        '
        'Descuento
        '
        Me.Descuento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Descuento", True))
        Me.Descuento.Location = New System.Drawing.Point(328, 55)
        Me.Descuento.Name = "Descuento"
        Me.Descuento.Size = New System.Drawing.Size(57, 22)
        Me.Descuento.TabIndex = 450
        Me.Descuento.Value = Nothing
        '
        'LblObservaciones
        '
        Me.LblObservaciones.AutoSize = True
        Me.LblObservaciones.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblObservaciones.Location = New System.Drawing.Point(50, 294)
        Me.LblObservaciones.Name = "LblObservaciones"
        Me.LblObservaciones.Size = New System.Drawing.Size(93, 15)
        Me.LblObservaciones.TabIndex = 447
        Me.LblObservaciones.Text = "Observaciones"
        '
        'Observaciones
        '
        Me.Observaciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Observaciones", True))
        Me.Observaciones.Location = New System.Drawing.Point(169, 293)
        Me.Observaciones.Multiline = True
        Me.Observaciones.Name = "Observaciones"
        Me.Observaciones.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.Observaciones.Size = New System.Drawing.Size(507, 59)
        Me.Observaciones.TabIndex = 448
        '
        'CreditTabPage
        '
        Me.CreditTabPage.Controls.Add(Me.GroupBox3)
        Me.CreditTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.CreditTabPage.Name = "UltraTabPageControl3"
        Me.CreditTabPage.Size = New System.Drawing.Size(886, 517)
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
        Me.GroupBox3.Controls.Add(Me.PendingGrid)
        Me.GroupBox3.Controls.Add(Me.Emitir_Fra_Por_Empleado)
        Me.GroupBox3.Controls.Add(Me.LblImp_Max_Credito)
        Me.GroupBox3.Controls.Add(Me.Imp_Max_Credito)
        Me.GroupBox3.Controls.Add(Me.LblTotal_Credito_Pendiente)
        Me.GroupBox3.Controls.Add(Me.Total_Credito_Pendiente)
        Me.GroupBox3.Controls.Add(Me.LblImp_Pendiente_Facturar)
        Me.GroupBox3.Controls.Add(Me.Imp_Pendiente_Facturar)
        Me.GroupBox3.Controls.Add(Me.LblImp_Pendiente_Cobrar)
        Me.GroupBox3.Controls.Add(Me.Imp_Pendiente_Cobrar)
        Me.GroupBox3.Location = New System.Drawing.Point(66, 15)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(742, 486)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        '
        'LblImporte_Cobrado_Albaranes
        '
        Me.LblImporte_Cobrado_Albaranes.AutoSize = True
        Me.LblImporte_Cobrado_Albaranes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblImporte_Cobrado_Albaranes.Location = New System.Drawing.Point(47, 83)
        Me.LblImporte_Cobrado_Albaranes.Name = "LblImporte_Cobrado_Albaranes"
        Me.LblImporte_Cobrado_Albaranes.Size = New System.Drawing.Size(163, 15)
        Me.LblImporte_Cobrado_Albaranes.TabIndex = 38
        Me.LblImporte_Cobrado_Albaranes.Text = "Importe Cobrado Albaranes"
        '
        'Importe_Cobrado_Albaranes
        '
        Me.Importe_Cobrado_Albaranes.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Importe_Cobrado_Albaranes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Importe_Cobrado_Albaranes.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Importe_Cobrado_Albaranes", True))
        Me.Importe_Cobrado_Albaranes.ForeColor = System.Drawing.Color.Black
        Me.Importe_Cobrado_Albaranes.Location = New System.Drawing.Point(244, 79)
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
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        Me.Deshabilitar_Sin_Empleado.Appearance = Appearance12
        Me.Deshabilitar_Sin_Empleado.BackColor = System.Drawing.Color.Transparent
        Me.Deshabilitar_Sin_Empleado.BitAsociado = 0
        Me.Deshabilitar_Sin_Empleado.BloquearEdicion = False
        Me.Deshabilitar_Sin_Empleado.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Deshabilitar_Sin_Empleado.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindings, "Deshabilitar_Sin_Empleado", True))
        Me.Deshabilitar_Sin_Empleado.Location = New System.Drawing.Point(391, 520)
        Me.Deshabilitar_Sin_Empleado.Name = "Deshabilitar_Sin_Empleado"
        Me.Deshabilitar_Sin_Empleado.Size = New System.Drawing.Size(304, 20)
        Me.Deshabilitar_Sin_Empleado.TabIndex = 38
        Me.Deshabilitar_Sin_Empleado.Text = "Deshabilitar Opción ""Sin Empleado"""
        '
        'No_Pend_Si_Credito_Superado
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Arial"
        Appearance13.FontData.SizeInPoints = 9.0!
        Me.No_Pend_Si_Credito_Superado.Appearance = Appearance13
        Me.No_Pend_Si_Credito_Superado.BackColor = System.Drawing.Color.Transparent
        Me.No_Pend_Si_Credito_Superado.BitAsociado = 0
        Me.No_Pend_Si_Credito_Superado.BloquearEdicion = False
        Me.No_Pend_Si_Credito_Superado.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.No_Pend_Si_Credito_Superado.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindings, "No_Pend_Si_Credito_Superado", True))
        Me.No_Pend_Si_Credito_Superado.Location = New System.Drawing.Point(391, 80)
        Me.No_Pend_Si_Credito_Superado.Name = "No_Pend_Si_Credito_Superado"
        Me.No_Pend_Si_Credito_Superado.Size = New System.Drawing.Size(304, 20)
        Me.No_Pend_Si_Credito_Superado.TabIndex = 37
        Me.No_Pend_Si_Credito_Superado.Text = "No dejar nunca pendiente si crédito superado"
        '
        'Avisar_Credito_Superado
        '
        Appearance14.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 9.0!
        Me.Avisar_Credito_Superado.Appearance = Appearance14
        Me.Avisar_Credito_Superado.BackColor = System.Drawing.Color.Transparent
        Me.Avisar_Credito_Superado.BitAsociado = 0
        Me.Avisar_Credito_Superado.BloquearEdicion = False
        Me.Avisar_Credito_Superado.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Avisar_Credito_Superado.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindings, "Avisar_Credito_Superado", True))
        Me.Avisar_Credito_Superado.Location = New System.Drawing.Point(391, 50)
        Me.Avisar_Credito_Superado.Name = "Avisar_Credito_Superado"
        Me.Avisar_Credito_Superado.Size = New System.Drawing.Size(304, 20)
        Me.Avisar_Credito_Superado.TabIndex = 36
        Me.Avisar_Credito_Superado.Text = "Avisar si crédito superado"
        '
        'Credito
        '
        Appearance15.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.FontData.Name = "Arial"
        Appearance15.FontData.SizeInPoints = 9.0!
        Me.Credito.Appearance = Appearance15
        Me.Credito.BackColor = System.Drawing.Color.Transparent
        Me.Credito.BitAsociado = 0
        Me.Credito.BloquearEdicion = False
        Me.Credito.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Credito.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindings, "Credito", True))
        Me.Credito.Location = New System.Drawing.Point(391, 21)
        Me.Credito.Name = "Credito"
        Me.Credito.Size = New System.Drawing.Size(304, 20)
        Me.Credito.TabIndex = 35
        Me.Credito.Text = "Cliente con Crédito"
        '
        'PendingGrid
        '
        Me.PendingGrid.ArribaAbajo = False
        Me.PendingGrid.AsignarLayoutEdicion = True
        Me.PendingGrid.AsignarLayoutLectura = False
        Me.PendingGrid.BloquearEdicion = False
        Me.PendingGrid.DataSource = Me.CreditBindings
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PendingGrid.DisplayLayout.Appearance = Appearance16
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        Me.PendingGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.PendingGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.PendingGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance17.ForeColor = System.Drawing.Color.Black
        Me.PendingGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.PendingGrid.DisplayLayout.Override.FixedRowAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.White
        Appearance19.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance19.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.PendingGrid.DisplayLayout.Override.HeaderAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.PendingGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PendingGrid.DisplayLayout.Override.RowAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PendingGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance22
        Appearance23.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        ScrollBarLook1.Appearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance24
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance25
        Me.PendingGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.PendingGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingGrid.Location = New System.Drawing.Point(10, 179)
        Me.PendingGrid.Name = "Cliente_Empleados"
        Me.PendingGrid.Size = New System.Drawing.Size(721, 303)
        Me.PendingGrid.TabIndex = 11
        '
        'CreditBindings
        '
        Me.CreditBindings.DataMember = "FK_Cliente_Empleados_Clientes"
        Me.CreditBindings.DataSource = Me.ClientBindings
        '
        'Emitir_Fra_Por_Empleado
        '
        Appearance26.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance26.FontData.BoldAsString = "True"
        Appearance26.FontData.Name = "Arial"
        Appearance26.FontData.SizeInPoints = 9.0!
        Me.Emitir_Fra_Por_Empleado.Appearance = Appearance26
        Me.Emitir_Fra_Por_Empleado.BackColor = System.Drawing.Color.Transparent
        Me.Emitir_Fra_Por_Empleado.BitAsociado = 0
        Me.Emitir_Fra_Por_Empleado.BloquearEdicion = False
        Me.Emitir_Fra_Por_Empleado.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Emitir_Fra_Por_Empleado.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindings, "Emitir_Fra_Por_Empleado", True))
        Me.Emitir_Fra_Por_Empleado.Location = New System.Drawing.Point(50, 520)
        Me.Emitir_Fra_Por_Empleado.Name = "Emitir_Fra_Por_Empleado"
        Me.Emitir_Fra_Por_Empleado.Size = New System.Drawing.Size(206, 20)
        Me.Emitir_Fra_Por_Empleado.TabIndex = 11
        Me.Emitir_Fra_Por_Empleado.Text = "Emitir Factura por Empleado"
        '
        'LblImp_Max_Credito
        '
        Me.LblImp_Max_Credito.AutoSize = True
        Me.LblImp_Max_Credito.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblImp_Max_Credito.Location = New System.Drawing.Point(47, 146)
        Me.LblImp_Max_Credito.Name = "LblImp_Max_Credito"
        Me.LblImp_Max_Credito.Size = New System.Drawing.Size(143, 15)
        Me.LblImp_Max_Credito.TabIndex = 6
        Me.LblImp_Max_Credito.Text = "Importe Máximo Crédito"
        '
        'Imp_Max_Credito
        '
        Me.Imp_Max_Credito.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Imp_Max_Credito", True))
        Me.Imp_Max_Credito.Location = New System.Drawing.Point(244, 142)
        Me.Imp_Max_Credito.Name = "Imp_Max_Credito"
        Me.Imp_Max_Credito.Size = New System.Drawing.Size(100, 22)
        Me.Imp_Max_Credito.TabIndex = 7
        Me.Imp_Max_Credito.Value = Nothing
        '
        'LblTotal_Credito_Pendiente
        '
        Me.LblTotal_Credito_Pendiente.AutoSize = True
        Me.LblTotal_Credito_Pendiente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotal_Credito_Pendiente.Location = New System.Drawing.Point(47, 114)
        Me.LblTotal_Credito_Pendiente.Name = "LblTotal_Credito_Pendiente"
        Me.LblTotal_Credito_Pendiente.Size = New System.Drawing.Size(138, 15)
        Me.LblTotal_Credito_Pendiente.TabIndex = 4
        Me.LblTotal_Credito_Pendiente.Text = "Total Crédito Pendiente"
        '
        'Total_Credito_Pendiente
        '
        Me.Total_Credito_Pendiente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Credito_Pendiente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Credito_Pendiente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Total_Credito_Pendiente", True))
        Me.Total_Credito_Pendiente.Location = New System.Drawing.Point(244, 110)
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
        Me.LblImp_Pendiente_Facturar.Location = New System.Drawing.Point(47, 53)
        Me.LblImp_Pendiente_Facturar.Name = "LblImp_Pendiente_Facturar"
        Me.LblImp_Pendiente_Facturar.Size = New System.Drawing.Size(172, 15)
        Me.LblImp_Pendiente_Facturar.TabIndex = 2
        Me.LblImp_Pendiente_Facturar.Text = "Importe Pendiente a Facturar"
        '
        'Imp_Pendiente_Facturar
        '
        Me.Imp_Pendiente_Facturar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Imp_Pendiente_Facturar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Imp_Pendiente_Facturar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Imp_Pendiente_Facturar", True))
        Me.Imp_Pendiente_Facturar.Location = New System.Drawing.Point(244, 49)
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
        Me.LblImp_Pendiente_Cobrar.Location = New System.Drawing.Point(47, 24)
        Me.LblImp_Pendiente_Cobrar.Name = "LblImp_Pendiente_Cobrar"
        Me.LblImp_Pendiente_Cobrar.Size = New System.Drawing.Size(163, 15)
        Me.LblImp_Pendiente_Cobrar.TabIndex = 0
        Me.LblImp_Pendiente_Cobrar.Text = "Importe Pendiente a Cobrar"
        '
        'Imp_Pendiente_Cobrar
        '
        Me.Imp_Pendiente_Cobrar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Imp_Pendiente_Cobrar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Imp_Pendiente_Cobrar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Imp_Pendiente_Cobrar", True))
        Me.Imp_Pendiente_Cobrar.Location = New System.Drawing.Point(244, 20)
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
        Me.BankTabPage.Size = New System.Drawing.Size(886, 517)
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.SepaMandateCheck)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.SEPA_Fecha_MandatoTellaNoEditorFecha)
        Me.GroupBox7.Controls.Add(Me.SepaCreditorText)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.SEPA_Codigo_PaisTellaNoEditorTexto)
        Me.GroupBox7.Controls.Add(Me.SepaActiveCheck)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.SEPA_BICCMtoEditorTexto)
        Me.GroupBox7.Controls.Add(Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck)
        Me.GroupBox7.Controls.Add(Me.SEPA_Estado_RecibosTellaNoEditorOption)
        Me.GroupBox7.Controls.Add(Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto)
        Me.GroupBox7.Controls.Add(Me.SepaAccountText)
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
        Me.GroupBox7.Controls.Add(Me.BankOtherText)
        Me.GroupBox7.Controls.Add(Me.LblPendingBilling)
        Me.GroupBox7.Controls.Add(Me.LblPendingCollection)
        Me.GroupBox7.Controls.Add(Me.LblCollectedDelivery)
        Me.GroupBox7.Controls.Add(Me.LblBankInfo)
        Me.GroupBox7.Controls.Add(Me.LblDeliveryNote)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(69, 19)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(742, 474)
        Me.GroupBox7.TabIndex = 431
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Datos Bancarios"
        '
        'SepaMandateCheck
        '
        Appearance27.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SepaMandateCheck.Appearance = Appearance27
        Me.SepaMandateCheck.BackColor = System.Drawing.Color.Transparent
        Me.SepaMandateCheck.BitAsociado = 0
        Me.SepaMandateCheck.BloquearEdicion = False
        Me.SepaMandateCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SepaMandateCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindings, "SEPA_Comunicar_Ref_Mandato", True))
        Me.SepaMandateCheck.Location = New System.Drawing.Point(30, 274)
        Me.SepaMandateCheck.Name = "SEPA_Comunicar_Ref_MandatoTellaNoEditorCheck"
        Me.SepaMandateCheck.Size = New System.Drawing.Size(246, 20)
        Me.SepaMandateCheck.TabIndex = 521
        Me.SepaMandateCheck.Text = "Notificar Referencia Mandato"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(27, 250)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(93, 15)
        Me.Label13.TabIndex = 520
        Me.Label13.Text = "Fecha Mandato"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(27, 221)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(121, 15)
        Me.Label12.TabIndex = 519
        Me.Label12.Text = "Referencia Mandato"
        '
        'SEPA_Fecha_MandatoTellaNoEditorFecha
        '
        Appearance28.BackColor = System.Drawing.Color.White
        Appearance28.BackColorDisabled = System.Drawing.Color.White
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.Appearance = Appearance28
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "SEPA_Fecha_Mandato", True))
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.DataFilter = ZFiltroGridFecha4
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.Location = New System.Drawing.Point(262, 246)
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.Name = "SEPA_Fecha_MandatoTellaNoEditorFecha"
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.Size = New System.Drawing.Size(110, 21)
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.TabIndex = 518
        '
        'SepaCreditorText
        '
        Me.SepaCreditorText.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "SEPA_Codigo_Mandato", True))
        Me.SepaCreditorText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SepaCreditorText.Location = New System.Drawing.Point(262, 218)
        Me.SepaCreditorText.Name = "SEPA_Codigo_MandatoTellaNoEditorTexto"
        Me.SepaCreditorText.Size = New System.Drawing.Size(212, 21)
        Me.SepaCreditorText.TabIndex = 517
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(487, 165)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 15)
        Me.Label14.TabIndex = 516
        Me.Label14.Text = "Código País"
        '
        'SEPA_Codigo_PaisTellaNoEditorTexto
        '
        Me.SEPA_Codigo_PaisTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "SEPA_Codigo_Pais", True))
        Me.SEPA_Codigo_PaisTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SEPA_Codigo_PaisTellaNoEditorTexto.Location = New System.Drawing.Point(581, 162)
        Me.SEPA_Codigo_PaisTellaNoEditorTexto.Name = "SEPA_Codigo_PaisTellaNoEditorTexto"
        Me.SEPA_Codigo_PaisTellaNoEditorTexto.Size = New System.Drawing.Size(46, 21)
        Me.SEPA_Codigo_PaisTellaNoEditorTexto.TabIndex = 515
        '
        'SepaActiveCheck
        '
        Appearance29.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SepaActiveCheck.Appearance = Appearance29
        Me.SepaActiveCheck.BackColor = System.Drawing.Color.Transparent
        Me.SepaActiveCheck.BitAsociado = 0
        Me.SepaActiveCheck.BloquearEdicion = False
        Me.SepaActiveCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SepaActiveCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindings, "SEPA_Notificar_cambio_Banco", True))
        Me.SepaActiveCheck.Location = New System.Drawing.Point(30, 192)
        Me.SepaActiveCheck.Name = "SEPA_Notificar_cambio_BancoTellaNoEditorCheck"
        Me.SepaActiveCheck.Size = New System.Drawing.Size(246, 20)
        Me.SepaActiveCheck.TabIndex = 514
        Me.SepaActiveCheck.Text = "Notificar Cambio de Entidad Bancaria"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(27, 165)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(137, 15)
        Me.Label11.TabIndex = 513
        Me.Label11.Text = "Agencia Bancaria (BIC)"
        '
        'SEPA_BICCMtoEditorTexto
        '
        Me.SEPA_BICCMtoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "SEPA_BIC", True))
        Me.SEPA_BICCMtoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SEPA_BICCMtoEditorTexto.Location = New System.Drawing.Point(262, 162)
        Me.SEPA_BICCMtoEditorTexto.Name = "SEPA_BICCMtoEditorTexto"
        Me.SEPA_BICCMtoEditorTexto.Size = New System.Drawing.Size(212, 21)
        Me.SEPA_BICCMtoEditorTexto.TabIndex = 512
        '
        'SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck
        '
        Appearance30.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.Appearance = Appearance30
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.BitAsociado = 0
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.BloquearEdicion = False
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindings, "SEPA_Notificar_Cambio_Cuenta", True))
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.Location = New System.Drawing.Point(30, 136)
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.Name = "SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck"
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.Size = New System.Drawing.Size(246, 20)
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.TabIndex = 511
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.Text = "Notificar Cambio Cuenta Bancaria"
        '
        'SEPA_Estado_RecibosTellaNoEditorOption
        '
        Appearance31.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SEPA_Estado_RecibosTellaNoEditorOption.Appearance = Appearance31
        Me.SEPA_Estado_RecibosTellaNoEditorOption.BackColor = System.Drawing.Color.Transparent
        Me.SEPA_Estado_RecibosTellaNoEditorOption.BloquearEdicion = False
        Me.SEPA_Estado_RecibosTellaNoEditorOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.SEPA_Estado_RecibosTellaNoEditorOption.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "SEPA_Estado_Recibos", True))
        Me.SEPA_Estado_RecibosTellaNoEditorOption.ItemAppearance = Appearance32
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
        Me.SEPA_Estado_RecibosTellaNoEditorOption.Location = New System.Drawing.Point(490, 59)
        Me.SEPA_Estado_RecibosTellaNoEditorOption.Name = "SEPA_Estado_RecibosTellaNoEditorOption"
        Me.SEPA_Estado_RecibosTellaNoEditorOption.Size = New System.Drawing.Size(197, 66)
        Me.SEPA_Estado_RecibosTellaNoEditorOption.TabIndex = 510
        '
        'SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto
        '
        Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "SEPA_Cta_Corriente_Anterior", True))
        Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto.Location = New System.Drawing.Point(335, 105)
        Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto.Name = "SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto"
        Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto.Size = New System.Drawing.Size(139, 21)
        Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto.TabIndex = 509
        '
        'SepaAccountText
        '
        Me.SepaAccountText.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "SEPA_IBAM_Anterior", True))
        Me.SepaAccountText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SepaAccountText.Location = New System.Drawing.Point(262, 105)
        Me.SepaAccountText.Name = "SEPA_IBAM_AnteriorTellaNoEditorTexto"
        Me.SepaAccountText.Size = New System.Drawing.Size(64, 21)
        Me.SepaAccountText.TabIndex = 508
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(27, 108)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(230, 15)
        Me.Label10.TabIndex = 507
        Me.Label10.Text = "Cuenta Bancaria Anterior para Notificar"
        '
        'Inicio_Cta_IBAN
        '
        Me.Inicio_Cta_IBAN.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Inicio_Cta_IBAN", True))
        Me.Inicio_Cta_IBAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Inicio_Cta_IBAN.Location = New System.Drawing.Point(262, 77)
        Me.Inicio_Cta_IBAN.Name = "Inicio_Cta_IBAN"
        Me.Inicio_Cta_IBAN.Size = New System.Drawing.Size(64, 21)
        Me.Inicio_Cta_IBAN.TabIndex = 506
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(352, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 15)
        Me.Label3.TabIndex = 505
        Me.Label3.Text = "Cuenta Corriente"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(265, 58)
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
        Me.Label21.Location = New System.Drawing.Point(262, 34)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(212, 18)
        Me.Label21.TabIndex = 503
        Me.Label21.Text = "IBAN"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(27, 80)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(101, 15)
        Me.Label22.TabIndex = 502
        Me.Label22.Text = "Cuenta Bancaria"
        '
        'EMail_BancoTellaNoEditorTexto
        '
        Me.EMail_BancoTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "EMail_Banco", True))
        Me.EMail_BancoTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.EMail_BancoTellaNoEditorTexto.Location = New System.Drawing.Point(262, 408)
        Me.EMail_BancoTellaNoEditorTexto.Name = "EMail_BancoTellaNoEditorTexto"
        Me.EMail_BancoTellaNoEditorTexto.Size = New System.Drawing.Size(410, 21)
        Me.EMail_BancoTellaNoEditorTexto.TabIndex = 19
        '
        'Telefono_BancoTellaNoEditorTexto
        '
        Me.Telefono_BancoTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Telefono_Banco", True))
        Me.Telefono_BancoTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Telefono_BancoTellaNoEditorTexto.Location = New System.Drawing.Point(262, 381)
        Me.Telefono_BancoTellaNoEditorTexto.Name = "Telefono_BancoTellaNoEditorTexto"
        Me.Telefono_BancoTellaNoEditorTexto.Size = New System.Drawing.Size(163, 21)
        Me.Telefono_BancoTellaNoEditorTexto.TabIndex = 18
        '
        'Poblacion_BancoTellaNoEditorTexto
        '
        Me.Poblacion_BancoTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Poblacion_Banco", True))
        Me.Poblacion_BancoTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Poblacion_BancoTellaNoEditorTexto.Location = New System.Drawing.Point(262, 354)
        Me.Poblacion_BancoTellaNoEditorTexto.Name = "Poblacion_BancoTellaNoEditorTexto"
        Me.Poblacion_BancoTellaNoEditorTexto.Size = New System.Drawing.Size(410, 21)
        Me.Poblacion_BancoTellaNoEditorTexto.TabIndex = 17
        '
        'Direccion_BancoTellaNoEditorTexto
        '
        Me.Direccion_BancoTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Direccion_Banco", True))
        Me.Direccion_BancoTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Direccion_BancoTellaNoEditorTexto.Location = New System.Drawing.Point(262, 327)
        Me.Direccion_BancoTellaNoEditorTexto.Name = "Direccion_BancoTellaNoEditorTexto"
        Me.Direccion_BancoTellaNoEditorTexto.Size = New System.Drawing.Size(410, 21)
        Me.Direccion_BancoTellaNoEditorTexto.TabIndex = 16
        '
        'Nombre_BancoTellaNoEditorTexto
        '
        Me.Nombre_BancoTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Nombre_Banco", True))
        Me.Nombre_BancoTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nombre_BancoTellaNoEditorTexto.Location = New System.Drawing.Point(262, 300)
        Me.Nombre_BancoTellaNoEditorTexto.Name = "Nombre_BancoTellaNoEditorTexto"
        Me.Nombre_BancoTellaNoEditorTexto.Size = New System.Drawing.Size(410, 21)
        Me.Nombre_BancoTellaNoEditorTexto.TabIndex = 15
        '
        'BankOtherText
        '
        Me.BankOtherText.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Cuenta_Corriente", True))
        Me.BankOtherText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.BankOtherText.Location = New System.Drawing.Point(335, 78)
        Me.BankOtherText.Name = "Cuenta_CorrienteTellaNoEditorTexto"
        Me.BankOtherText.Size = New System.Drawing.Size(139, 21)
        Me.BankOtherText.TabIndex = 14
        '
        'LblPendingBilling
        '
        Me.LblPendingBilling.AutoSize = True
        Me.LblPendingBilling.Location = New System.Drawing.Point(27, 410)
        Me.LblPendingBilling.Name = "EMail_BancoLabel"
        Me.LblPendingBilling.Size = New System.Drawing.Size(140, 15)
        Me.LblPendingBilling.TabIndex = 12
        Me.LblPendingBilling.Text = "E-Mail Entidad Bancaria"
        '
        'LblPendingCollection
        '
        Me.LblPendingCollection.AutoSize = True
        Me.LblPendingCollection.Location = New System.Drawing.Point(27, 383)
        Me.LblPendingCollection.Name = "Telefono_BancoLabel"
        Me.LblPendingCollection.Size = New System.Drawing.Size(154, 15)
        Me.LblPendingCollection.TabIndex = 10
        Me.LblPendingCollection.Text = "Teléfono Entidad Bancaria"
        '
        'LblCollectedDelivery
        '
        Me.LblCollectedDelivery.AutoSize = True
        Me.LblCollectedDelivery.Location = New System.Drawing.Point(27, 356)
        Me.LblCollectedDelivery.Name = "Poblacion_BancoLabel"
        Me.LblCollectedDelivery.Size = New System.Drawing.Size(162, 15)
        Me.LblCollectedDelivery.TabIndex = 8
        Me.LblCollectedDelivery.Text = "Población Entidad Bancaria"
        '
        'LblBankInfo
        '
        Me.LblBankInfo.AutoSize = True
        Me.LblBankInfo.Location = New System.Drawing.Point(27, 329)
        Me.LblBankInfo.Name = "Direccion_BancoLabel"
        Me.LblBankInfo.Size = New System.Drawing.Size(160, 15)
        Me.LblBankInfo.TabIndex = 6
        Me.LblBankInfo.Text = "Dirección Entidad Bancaria"
        '
        'LblDeliveryNote
        '
        Me.LblDeliveryNote.AutoSize = True
        Me.LblDeliveryNote.Location = New System.Drawing.Point(27, 302)
        Me.LblDeliveryNote.Name = "Nombre_BancoLabel"
        Me.LblDeliveryNote.Size = New System.Drawing.Size(103, 15)
        Me.LblDeliveryNote.TabIndex = 4
        Me.LblDeliveryNote.Text = "Entidad Bancaria"
        '
        'PendingTabPage
        '
        Me.PendingTabPage.Controls.Add(Me.GroupBox4)
        Me.PendingTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.PendingTabPage.Name = "UltraTabPageControl4"
        Me.PendingTabPage.Size = New System.Drawing.Size(886, 517)
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.CreditStatusLabel)
        Me.GroupBox4.Controls.Add(Me.CreditLimitLabel)
        Me.GroupBox4.Controls.Add(Me.LblCreditTotal)
        Me.GroupBox4.Controls.Add(Me.LblCreditLimit)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(67, 134)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(742, 246)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Fidelización y Puntos"
        '
        'CreditStatusLabel
        '
        Me.CreditStatusLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CreditStatusLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CreditStatusLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditStatusLabel.Location = New System.Drawing.Point(371, 161)
        Me.CreditStatusLabel.Name = "Ult_Fecha_Mov_Puntos"
        Me.CreditStatusLabel.Size = New System.Drawing.Size(100, 23)
        Me.CreditStatusLabel.TabIndex = 2
        Me.CreditStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CreditStatusLabel.Value = Nothing
        Me.CreditStatusLabel.VerFechaLimite = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'CreditLimitLabel
        '
        Me.CreditLimitLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CreditLimitLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CreditLimitLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditLimitLabel.Location = New System.Drawing.Point(371, 109)
        Me.CreditLimitLabel.Name = "Total_Puntos"
        Me.CreditLimitLabel.Size = New System.Drawing.Size(100, 23)
        Me.CreditLimitLabel.TabIndex = 4
        Me.CreditLimitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CreditLimitLabel.Value = Nothing
        Me.CreditLimitLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.CreditLimitLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'LblCreditTotal
        '
        Me.LblCreditTotal.AutoSize = True
        Me.LblCreditTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCreditTotal.Location = New System.Drawing.Point(216, 169)
        Me.LblCreditTotal.Name = "Fecha_Ult_MovimientoLabel"
        Me.LblCreditTotal.Size = New System.Drawing.Size(130, 15)
        Me.LblCreditTotal.TabIndex = 2
        Me.LblCreditTotal.Text = "Últ. Fecha Movimiento"
        '
        'LblCreditLimit
        '
        Me.LblCreditLimit.AutoSize = True
        Me.LblCreditLimit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCreditLimit.Location = New System.Drawing.Point(216, 116)
        Me.LblCreditLimit.Name = "Total_PuntosLabel"
        Me.LblCreditLimit.Size = New System.Drawing.Size(77, 15)
        Me.LblCreditLimit.TabIndex = 0
        Me.LblCreditLimit.Text = "Total Puntos"
        '
        'TabSection
        '
        Appearance33.BackColor = System.Drawing.Color.White
        Me.TabSection.ActiveTabAppearance = Appearance33
        Me.TabSection.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance34.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance34.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance34.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance34.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance34.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TabSection.Appearance = Appearance34
        Appearance35.BackColor = System.Drawing.Color.White
        Appearance35.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance35.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance35.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance35.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance35.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TabSection.ClientAreaAppearance = Appearance35
        Me.TabSection.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabSection.Controls.Add(Me.UltraTabPageControl1)
        Me.TabSection.Controls.Add(Me.CreditTabPage)
        Me.TabSection.Controls.Add(Me.PendingTabPage)
        Me.TabSection.Controls.Add(Me.BankTabPage)
        Me.TabSection.Controls.Add(Me.DetailsTabPage)
        Me.TabSection.Location = New System.Drawing.Point(9, 48)
        Me.TabSection.Name = "Pestanya"
        Me.TabSection.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabSection.Size = New System.Drawing.Size(890, 543)
        Me.TabSection.TabIndex = 31
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.DetailsTabPage
        UltraTab2.Text = "Datos Generales 2"
        UltraTab3.TabPage = Me.CreditTabPage
        UltraTab3.Text = "Créditos y Empleados"
        UltraTab4.TabPage = Me.BankTabPage
        UltraTab4.Text = "Datos Bancarios"
        UltraTab5.TabPage = Me.PendingTabPage
        UltraTab5.Text = "Fidelización y Puntos"
        Me.TabSection.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5})
        Me.TabSection.TabStop = False
        Me.TabSection.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(886, 517)
        '
        'ToolBar
        '
        Me.ToolBar.BackColor = System.Drawing.Color.Transparent
        Me.ToolBar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolBar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolBarButton, Me.SaveToolButton, Me.DeleteToolButton})
        Me.ToolBar.Location = New System.Drawing.Point(0, 594)
        Me.ToolBar.Name = "ToolStrip1"
        Me.ToolBar.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.ToolBar.Size = New System.Drawing.Size(911, 25)
        Me.ToolBar.TabIndex = 34
        Me.ToolBar.Text = "ToolStrip1"
        '
        'ToolBarButton
        '
        Me.ToolBarButton.Image = My.Resources.Resources.RecalcularImportes
        Me.ToolBarButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolBarButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolBarButton.Name = "RecalcularImportes"
        Me.ToolBarButton.Size = New System.Drawing.Size(131, 22)
        Me.ToolBarButton.Text = "Recalcular Importes"
        '
        'SaveToolButton
        '
        Me.SaveToolButton.Image = My.Resources.Resources.ValidarTraspasos
        Me.SaveToolButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolButton.Name = "UtilidadesSEPA"
        Me.SaveToolButton.Size = New System.Drawing.Size(108, 22)
        Me.SaveToolButton.Text = "Utilidades SEPA"
        '
        'DeleteToolButton
        '
        Me.DeleteToolButton.Image = My.Resources.Resources.Verificar
        Me.DeleteToolButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteToolButton.Name = "BtnVerificar"
        Me.DeleteToolButton.Size = New System.Drawing.Size(222, 22)
        Me.DeleteToolButton.Text = "Verificar Datos Clientes Control Fiscal"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 386)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(653, 15)
        Me.Label8.TabIndex = 459
        Me.Label8.Text = "Nombre Fiscal (Veri*Factu / TicketBai) solo para los casos en que el Nombre Fisca" &
    "l del cliente supere los 40 dígitos"
        '
        'Nombre_Fiscal_Largo
        '
        Me.Nombre_Fiscal_Largo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindings, "Nombre_Fiscal_Largo", True))
        Me.Nombre_Fiscal_Largo.Location = New System.Drawing.Point(6, 406)
        Me.Nombre_Fiscal_Largo.Name = "Nombre_Fiscal_Largo"
        Me.Nombre_Fiscal_Largo.Size = New System.Drawing.Size(854, 22)
        Me.Nombre_Fiscal_Largo.TabIndex = 460
        '
        'FormClientes
        '
        Me.ClientSize = New System.Drawing.Size(911, 619)
        Me.Name = "FormClientes"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientBindings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoPaisResidencia_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoDocumento_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nif, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel_Movil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel_Fijo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Provincia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AliasText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Comercial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Fiscal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DetailsTabPage.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.Tipo_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_Nacimiento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_CaducidadTarjeta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Motivo_Cliente_Inactivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientNumberEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoAlternativoCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numero_Identificacion_Local_TarjetasPrepago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_Alta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cuenta_PGC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Precio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descuento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CreditTabPage.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PendingGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreditBindings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Imp_Max_Credito, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BankTabPage.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.SEPA_Fecha_MandatoTellaNoEditorFecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SepaCreditorText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEPA_Codigo_PaisTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEPA_BICCMtoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEPA_Estado_RecibosTellaNoEditorOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SepaAccountText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inicio_Cta_IBAN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EMail_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Telefono_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankOtherText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PendingTabPage.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.TabSection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabSection.ResumeLayout(False)
        Me.ToolBar.ResumeLayout(False)
        Me.ToolBar.PerformLayout()
        CType(Me.Nombre_Fiscal_Largo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
