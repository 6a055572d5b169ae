Partial Public Class ClientDataForm
    Inherits CapaUtil.zFormBase

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha3 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha4 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Nombre_Fiscal_Largo = New CapaUtil.TellaNoEditorTexto()
        Me.ClientBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.ClientData = New CapaDatos.DsClientes()
        Me.LblE_Mail = New System.Windows.Forms.Label()
        Me.E_Mail = New CapaUtil.TellaNoEditorTexto()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CodigoPaisResidencia_Cliente = New CapaUtil.TellaNoEditorCombo()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TipoDocumento_Cliente = New CapaUtil.TellaNoEditorCombo()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NoEnviar_Documentacion_Email = New CapaUtil.TellaNoEditorCheck()
        Me.lblAvisoNIF = New CapaUtil.TellaNoLabelParpadeo()
        Me.CodeMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.CodeLookupButton = New CapaUtil.TellaNoBotonBuscador()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.NifEditor = New CapaUtil.TellaNoEditorTexto()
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
        Me.AliasEditor = New CapaUtil.TellaNoEditorTexto()
        Me.LblNombre_Comercial = New System.Windows.Forms.Label()
        Me.Nombre_Comercial = New CapaUtil.TellaNoEditorTexto()
        Me.LblNombre_Fiscal = New System.Windows.Forms.Label()
        Me.Nombre_Fiscal = New CapaUtil.TellaNoEditorTexto()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.ContactTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Relaciones_Publicas = New CapaUtil.TellaNoEditorNumerico()
        Me.Tipo_Cliente = New CapaUtil.TellaNoEditorNumerico()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Fecha_Nacimiento = New CapaUtil.TellaNoEditorFecha()
        Me.Fecha_CaducidadTarjeta = New CapaUtil.TellaNoEditorFecha()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Motivo_Cliente_Inactivo = New CapaUtil.TellaNoEditorTexto()
        Me.Cliente_Inactivo = New CapaUtil.TellaNoEditorCheck()
        Me.PerfilBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblPerfil = New CapaUtil.TellaNoLabelAsociado()
        Me.ProfileCaptionLabel = New System.Windows.Forms.Label()
        Me.ProfileNumericEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Cuenta_PGC = New CapaUtil.TellaNoEditorTexto()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CodigoAlternativoCliente = New CapaUtil.TellaNoEditorTexto()
        Me.Numero_Identificacion_Local_TarjetasPrepago = New CapaUtil.TellaNoEditorTexto()
        Me.PrepaidCardLabel = New System.Windows.Forms.Label()
        Me.PrepaidCardAddButton = New System.Windows.Forms.Button()
        Me.PrepaidCardRemoveButton = New System.Windows.Forms.Button()
        Me.PrepaidCardLinkedLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.AdvertisingLabel = New System.Windows.Forms.Label()
        Me.Enviar_Email_Publicidad = New CapaUtil.TellaNoEditorCheck()
        Me.AdvertisingLinkedLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.AdvertisingMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.AdvertisingSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LinkedCaptionLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.LinkedMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.LinkedSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Fecha_AltaLabel = New System.Windows.Forms.Label()
        Me.Fecha_Alta = New CapaUtil.TellaNoEditorFecha()
        Me.Cliente_Habitual = New CapaUtil.TellaNoEditorCheck()
        Me.Aplicar_Tarifa_En_Venta = New CapaUtil.TellaNoEditorCheck()
        Me.LblTipo_Precio = New System.Windows.Forms.Label()
        Me.Tipo_Precio = New CapaUtil.TellaNoEditorNumerico()
        Me.LblDescuento = New System.Windows.Forms.Label()
        Me.Descuento = New CapaUtil.TellaNoEditorNumerico()
        Me.LblObservaciones = New System.Windows.Forms.Label()
        Me.Observaciones = New CapaUtil.TellaNoEditorTexto()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LblImporte_Cobrado_Albaranes = New System.Windows.Forms.Label()
        Me.Importe_Cobrado_Albaranes = New CapaUtil.TellaNoLabelFormat()
        Me.No_Pend_Si_Credito_Superado = New CapaUtil.TellaNoEditorCheck()
        Me.Avisar_Credito_Superado = New CapaUtil.TellaNoEditorCheck()
        Me.Credito = New CapaUtil.TellaNoEditorCheck()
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
        Me.SepaActiveCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha = New CapaUtil.TellaNoEditorFecha()
        Me.SepaReferenceText = New CapaUtil.TellaNoEditorTexto()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.SEPA_Codigo_PaisTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.SepaEnabledCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SEPA_BICCMtoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.SEPA_Estado_RecibosTellaNoEditorOption = New CapaUtil.TellaNoEditorOption()
        Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.BankCodeText = New CapaUtil.TellaNoEditorTexto()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Inicio_Cta_IBAN = New CapaUtil.TellaNoEditorTexto()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.EMail_BancoTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.Telefono_BancoTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.Poblacion_BancoTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.Direccion_BancoTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.Nombre_BancoTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.BankBranchText = New CapaUtil.TellaNoEditorTexto()
        Me.LabelEmailCaption = New System.Windows.Forms.Label()
        Me.LabelPhoneCaption = New System.Windows.Forms.Label()
        Me.LabelCityCaption = New System.Windows.Forms.Label()
        Me.LabelAddressCaption = New System.Windows.Forms.Label()
        Me.LabelBirthDateCaption = New System.Windows.Forms.Label()
        Me.ReferencesTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ReferenceAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.ReferenceFormatLabel = New CapaUtil.TellaNoLabelFormat()
        Me.ReferenceCaptionLabel = New System.Windows.Forms.Label()
        Me.ReferenceNoteLabel = New System.Windows.Forms.Label()
        Me.MainTab = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.MainToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.PrintButton = New System.Windows.Forms.ToolStripButton()
        Me.SearchButton = New System.Windows.Forms.ToolStripButton()
        Me.RefreshButton = New System.Windows.Forms.ToolStripButton()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Nombre_Fiscal_Largo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoPaisResidencia_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoDocumento_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NifEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel_Movil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel_Fijo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Provincia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AliasEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Comercial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Fiscal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContactTabPage.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Relaciones_Publicas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_Nacimiento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_CaducidadTarjeta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Motivo_Cliente_Inactivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProfileNumericEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cuenta_PGC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoAlternativoCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numero_Identificacion_Local_TarjetasPrepago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_Alta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Precio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descuento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Imp_Max_Credito, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BankTabPage.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.SEPA_Fecha_MandatoTellaNoEditorFecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SepaReferenceText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEPA_Codigo_PaisTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEPA_BICCMtoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEPA_Estado_RecibosTellaNoEditorOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankCodeText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inicio_Cta_IBAN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EMail_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Telefono_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankBranchText, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ReferencesTabPage.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.MainTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTab.SuspendLayout()
        Me.MainToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainToolStrip)
        Me.PanelPpal.Controls.Add(Me.MainTab)
        Me.PanelPpal.Size = New System.Drawing.Size(960, 612)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTab, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainToolStrip, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(933, 493)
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
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.NoEnviar_Documentacion_Email)
        Me.GroupBox1.Controls.Add(Me.lblAvisoNIF)
        Me.GroupBox1.Controls.Add(Me.CodeMaintenanceButton)
        Me.GroupBox1.Controls.Add(Me.CodeLookupButton)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.NifEditor)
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
        Me.GroupBox1.Controls.Add(Me.AliasEditor)
        Me.GroupBox1.Controls.Add(Me.LblNombre_Comercial)
        Me.GroupBox1.Controls.Add(Me.Nombre_Comercial)
        Me.GroupBox1.Controls.Add(Me.LblNombre_Fiscal)
        Me.GroupBox1.Controls.Add(Me.Nombre_Fiscal)
        Me.GroupBox1.Controls.Add(Me.LblCodigo)
        Me.GroupBox1.Controls.Add(Me.Codigo)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(919, 454)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(38, 380)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(653, 15)
        Me.Label8.TabIndex = 467
        Me.Label8.Text = "Nombre Fiscal (Veri*Factu / TicketBai) solo para los casos en que el Nombre Fisca" &
    "l del cliente supere los 40 dígitos"
        '
        'Nombre_Fiscal_Largo
        '
        Me.Nombre_Fiscal_Largo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Nombre_Fiscal_Largo", True))
        Me.Nombre_Fiscal_Largo.Location = New System.Drawing.Point(38, 400)
        Me.Nombre_Fiscal_Largo.Name = "Nombre_Fiscal_Largo"
        Me.Nombre_Fiscal_Largo.Size = New System.Drawing.Size(854, 22)
        Me.Nombre_Fiscal_Largo.TabIndex = 468
        '
        'ClientBindingSource
        '
        Me.ClientBindingSource.DataMember = "Clientes"
        Me.ClientBindingSource.DataSource = Me.ClientData
        '
        'ClientData
        '
        Me.ClientData.DataSetName = "DsClientes"
        Me.ClientData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LblE_Mail
        '
        Me.LblE_Mail.AutoSize = True
        Me.LblE_Mail.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblE_Mail.Location = New System.Drawing.Point(35, 347)
        Me.LblE_Mail.Name = "LblE_Mail"
        Me.LblE_Mail.Size = New System.Drawing.Size(41, 15)
        Me.LblE_Mail.TabIndex = 461
        Me.LblE_Mail.Text = "E-Mail"
        '
        'E_Mail
        '
        Me.E_Mail.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "E_Mail", True))
        Me.E_Mail.Location = New System.Drawing.Point(151, 344)
        Me.E_Mail.Name = "E_Mail"
        Me.E_Mail.Size = New System.Drawing.Size(546, 22)
        Me.E_Mail.TabIndex = 462
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(34, 264)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(115, 15)
        Me.Label7.TabIndex = 455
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
        Me.CodigoPaisResidencia_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "CodigoPaisResidencia_Cliente", True))
        Me.CodigoPaisResidencia_Cliente.Location = New System.Drawing.Point(153, 262)
        Me.CodigoPaisResidencia_Cliente.Name = "CodigoPaisResidencia_Cliente"
        Me.CodigoPaisResidencia_Cliente.Size = New System.Drawing.Size(171, 21)
        Me.CodigoPaisResidencia_Cliente.TabIndex = 454
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(34, 291)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(99, 15)
        Me.Label20.TabIndex = 453
        Me.Label20.Text = "Tipo Documento"
        '
        'TipoDocumento_Cliente
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColorDisabled = System.Drawing.Color.White
        Appearance11.FontData.BoldAsString = "False"
        Me.TipoDocumento_Cliente.Appearance = Appearance11
        Me.TipoDocumento_Cliente.AutoSize = False
        Me.TipoDocumento_Cliente.BackColor = System.Drawing.Color.White
        Me.TipoDocumento_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "TipoDocumento_Cliente", True))
        Me.TipoDocumento_Cliente.Location = New System.Drawing.Point(152, 289)
        Me.TipoDocumento_Cliente.Name = "TipoDocumento_Cliente"
        Me.TipoDocumento_Cliente.Size = New System.Drawing.Size(172, 21)
        Me.TipoDocumento_Cliente.TabIndex = 452
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(389, 293)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(158, 15)
        Me.Label4.TabIndex = 451
        Me.Label4.Text = "Nº Documento (Nif/Cif/etc..)"
        '
        'NoEnviar_Documentacion_Email
        '
        Appearance33.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance33.FontData.BoldAsString = "True"
        Appearance33.FontData.Name = "Arial"
        Appearance33.FontData.SizeInPoints = 9.0!
        Me.NoEnviar_Documentacion_Email.Appearance = Appearance33
        Me.NoEnviar_Documentacion_Email.BackColor = System.Drawing.Color.Transparent
        Me.NoEnviar_Documentacion_Email.BitAsociado = 0
        Me.NoEnviar_Documentacion_Email.BloquearEdicion = False
        Me.NoEnviar_Documentacion_Email.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NoEnviar_Documentacion_Email.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "NoEnviar_Documentacion_Email", True))
        Me.NoEnviar_Documentacion_Email.Location = New System.Drawing.Point(449, 318)
        Me.NoEnviar_Documentacion_Email.Name = "NoEnviar_Documentacion_Email"
        Me.NoEnviar_Documentacion_Email.Size = New System.Drawing.Size(248, 20)
        Me.NoEnviar_Documentacion_Email.TabIndex = 432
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
        Me.lblAvisoNIF.Location = New System.Drawing.Point(675, 289)
        Me.lblAvisoNIF.Name = "lblAvisoNIF"
        Me.lblAvisoNIF.Size = New System.Drawing.Size(22, 21)
        Me.lblAvisoNIF.TabIndex = 421
        Me.lblAvisoNIF.Text = "!"
        Me.lblAvisoNIF.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblAvisoNIF.Visible = False
        '
        'CodeMaintenanceButton
        '
        Me.CodeMaintenanceButton.CausesValidation = False
        Me.CodeMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.CodeMaintenanceButton.Cfg02_FormMto = Nothing
        Me.CodeMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeMaintenanceButton.Location = New System.Drawing.Point(300, 178)
        Me.CodeMaintenanceButton.Name = "MtoPoblaciones"
        Me.CodeMaintenanceButton.Size = New System.Drawing.Size(35, 22)
        Me.CodeMaintenanceButton.TabIndex = 400
        Me.CodeMaintenanceButton.TabStop = False
        Me.CodeMaintenanceButton.Text = ">>"
        Me.CodeMaintenanceButton.UseVisualStyleBackColor = True
        '
        'CodeLookupButton
        '
        Me.CodeLookupButton.CausesValidation = False
        Me.CodeLookupButton.Cfg01_ControlEnlace = Nothing
        Me.CodeLookupButton.Cfg02_TablaSQL = Nothing
        Me.CodeLookupButton.Cfg03_ColumnasSQL = "*"
        Me.CodeLookupButton.Cfg04_WhereSQL = ""
        Me.CodeLookupButton.Cfg05_OrderBySQL = ""
        Me.CodeLookupButton.Cfg06_Enlazado_A_Clave = False
        Me.CodeLookupButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeLookupButton.Location = New System.Drawing.Point(259, 178)
        Me.CodeLookupButton.Name = "CPBuscar"
        Me.CodeLookupButton.Size = New System.Drawing.Size(35, 22)
        Me.CodeLookupButton.TabIndex = 75
        Me.CodeLookupButton.TabStop = False
        Me.CodeLookupButton.Text = "..."
        Me.CodeLookupButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodeLookupButton.UseVisualStyleBackColor = True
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(232, 38)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 74
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'NifEditor
        '
        Me.NifEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Nif", True))
        Me.NifEditor.Location = New System.Drawing.Point(553, 289)
        Me.NifEditor.Name = "Nif"
        Me.NifEditor.Size = New System.Drawing.Size(116, 22)
        Me.NifEditor.TabIndex = 21
        '
        'LblTel_Movil
        '
        Me.LblTel_Movil.AutoSize = True
        Me.LblTel_Movil.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTel_Movil.Location = New System.Drawing.Point(260, 320)
        Me.LblTel_Movil.Name = "LblTel_Movil"
        Me.LblTel_Movil.Size = New System.Drawing.Size(58, 15)
        Me.LblTel_Movil.TabIndex = 18
        Me.LblTel_Movil.Text = "Tel. Móvil"
        '
        'Tel_Movil
        '
        Me.Tel_Movil.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Tel_Movil", True))
        Me.Tel_Movil.Location = New System.Drawing.Point(327, 316)
        Me.Tel_Movil.Name = "Tel_Movil"
        Me.Tel_Movil.Size = New System.Drawing.Size(100, 22)
        Me.Tel_Movil.TabIndex = 19
        '
        'LblTel_Fijo
        '
        Me.LblTel_Fijo.AutoSize = True
        Me.LblTel_Fijo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTel_Fijo.Location = New System.Drawing.Point(34, 320)
        Me.LblTel_Fijo.Name = "LblTel_Fijo"
        Me.LblTel_Fijo.Size = New System.Drawing.Size(48, 15)
        Me.LblTel_Fijo.TabIndex = 16
        Me.LblTel_Fijo.Text = "Tel. Fijo"
        '
        'Tel_Fijo
        '
        Me.Tel_Fijo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Tel_Fijo", True))
        Me.Tel_Fijo.Location = New System.Drawing.Point(152, 316)
        Me.Tel_Fijo.Name = "Tel_Fijo"
        Me.Tel_Fijo.Size = New System.Drawing.Size(100, 22)
        Me.Tel_Fijo.TabIndex = 17
        '
        'LblProvincia
        '
        Me.LblProvincia.AutoSize = True
        Me.LblProvincia.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblProvincia.Location = New System.Drawing.Point(34, 238)
        Me.LblProvincia.Name = "LblProvincia"
        Me.LblProvincia.Size = New System.Drawing.Size(60, 15)
        Me.LblProvincia.TabIndex = 14
        Me.LblProvincia.Text = "Provincia"
        '
        'Provincia
        '
        Me.Provincia.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Provincia", True))
        Me.Provincia.Location = New System.Drawing.Point(152, 234)
        Me.Provincia.Name = "Provincia"
        Me.Provincia.Size = New System.Drawing.Size(546, 22)
        Me.Provincia.TabIndex = 15
        '
        'LblPoblacion
        '
        Me.LblPoblacion.AutoSize = True
        Me.LblPoblacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPoblacion.Location = New System.Drawing.Point(34, 210)
        Me.LblPoblacion.Name = "LblPoblacion"
        Me.LblPoblacion.Size = New System.Drawing.Size(63, 15)
        Me.LblPoblacion.TabIndex = 12
        Me.LblPoblacion.Text = "Población"
        '
        'Poblacion
        '
        Me.Poblacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Poblacion", True))
        Me.Poblacion.Location = New System.Drawing.Point(152, 206)
        Me.Poblacion.Name = "Poblacion"
        Me.Poblacion.Size = New System.Drawing.Size(546, 22)
        Me.Poblacion.TabIndex = 13
        '
        'LblCodigo_Postal
        '
        Me.LblCodigo_Postal.AutoSize = True
        Me.LblCodigo_Postal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo_Postal.Location = New System.Drawing.Point(35, 182)
        Me.LblCodigo_Postal.Name = "LblCodigo_Postal"
        Me.LblCodigo_Postal.Size = New System.Drawing.Size(85, 15)
        Me.LblCodigo_Postal.TabIndex = 10
        Me.LblCodigo_Postal.Text = "Código Postal"
        '
        'Codigo_Postal
        '
        Me.Codigo_Postal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Codigo_Postal", True))
        Me.Codigo_Postal.Location = New System.Drawing.Point(153, 178)
        Me.Codigo_Postal.Name = "Codigo_Postal"
        Me.Codigo_Postal.Size = New System.Drawing.Size(100, 22)
        Me.Codigo_Postal.TabIndex = 11
        '
        'LblDireccion
        '
        Me.LblDireccion.AutoSize = True
        Me.LblDireccion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDireccion.Location = New System.Drawing.Point(35, 154)
        Me.LblDireccion.Name = "LblDireccion"
        Me.LblDireccion.Size = New System.Drawing.Size(61, 15)
        Me.LblDireccion.TabIndex = 8
        Me.LblDireccion.Text = "Dirección"
        '
        'Direccion
        '
        Me.Direccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Direccion", True))
        Me.Direccion.Location = New System.Drawing.Point(153, 150)
        Me.Direccion.Name = "Direccion"
        Me.Direccion.Size = New System.Drawing.Size(546, 22)
        Me.Direccion.TabIndex = 9
        '
        'LblAlias
        '
        Me.LblAlias.AutoSize = True
        Me.LblAlias.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAlias.Location = New System.Drawing.Point(35, 126)
        Me.LblAlias.Name = "LblAlias"
        Me.LblAlias.Size = New System.Drawing.Size(35, 15)
        Me.LblAlias.TabIndex = 6
        Me.LblAlias.Text = "Alias"
        '
        'AliasEditor
        '
        Me.AliasEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Alias", True))
        Me.AliasEditor.Location = New System.Drawing.Point(153, 122)
        Me.AliasEditor.Name = "TxtAlias"
        Me.AliasEditor.Size = New System.Drawing.Size(546, 22)
        Me.AliasEditor.TabIndex = 7
        '
        'LblNombre_Comercial
        '
        Me.LblNombre_Comercial.AutoSize = True
        Me.LblNombre_Comercial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombre_Comercial.Location = New System.Drawing.Point(35, 98)
        Me.LblNombre_Comercial.Name = "LblNombre_Comercial"
        Me.LblNombre_Comercial.Size = New System.Drawing.Size(113, 15)
        Me.LblNombre_Comercial.TabIndex = 4
        Me.LblNombre_Comercial.Text = "Nombre Comercial"
        '
        'Nombre_Comercial
        '
        Me.Nombre_Comercial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Nombre_Comercial", True))
        Me.Nombre_Comercial.Location = New System.Drawing.Point(153, 94)
        Me.Nombre_Comercial.Name = "Nombre_Comercial"
        Me.Nombre_Comercial.Size = New System.Drawing.Size(546, 22)
        Me.Nombre_Comercial.TabIndex = 5
        '
        'LblNombre_Fiscal
        '
        Me.LblNombre_Fiscal.AutoSize = True
        Me.LblNombre_Fiscal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombre_Fiscal.Location = New System.Drawing.Point(35, 70)
        Me.LblNombre_Fiscal.Name = "LblNombre_Fiscal"
        Me.LblNombre_Fiscal.Size = New System.Drawing.Size(88, 15)
        Me.LblNombre_Fiscal.TabIndex = 2
        Me.LblNombre_Fiscal.Text = "Nombre Fiscal"
        '
        'Nombre_Fiscal
        '
        Me.Nombre_Fiscal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Nombre_Fiscal", True))
        Me.Nombre_Fiscal.Location = New System.Drawing.Point(153, 66)
        Me.Nombre_Fiscal.Name = "Nombre_Fiscal"
        Me.Nombre_Fiscal.Size = New System.Drawing.Size(546, 22)
        Me.Nombre_Fiscal.TabIndex = 3
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(35, 42)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 0
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(153, 38)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(73, 22)
        Me.Codigo.TabIndex = 1
        Me.Codigo.Value = Nothing
        '
        'ContactTabPage
        '
        Me.ContactTabPage.Controls.Add(Me.GroupBox3)
        Me.ContactTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.ContactTabPage.Name = "UltraTabPageControl3"
        Me.ContactTabPage.Size = New System.Drawing.Size(933, 493)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Relaciones_Publicas)
        Me.GroupBox3.Controls.Add(Me.Tipo_Cliente)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Fecha_Nacimiento)
        Me.GroupBox3.Controls.Add(Me.Fecha_CaducidadTarjeta)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Motivo_Cliente_Inactivo)
        Me.GroupBox3.Controls.Add(Me.Cliente_Inactivo)
        Me.GroupBox3.Controls.Add(Me.PerfilBuscar)
        Me.GroupBox3.Controls.Add(Me.LblPerfil)
        Me.GroupBox3.Controls.Add(Me.ProfileCaptionLabel)
        Me.GroupBox3.Controls.Add(Me.ProfileNumericEditor)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Cuenta_PGC)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.CodigoAlternativoCliente)
        Me.GroupBox3.Controls.Add(Me.Numero_Identificacion_Local_TarjetasPrepago)
        Me.GroupBox3.Controls.Add(Me.PrepaidCardLabel)
        Me.GroupBox3.Controls.Add(Me.PrepaidCardAddButton)
        Me.GroupBox3.Controls.Add(Me.PrepaidCardRemoveButton)
        Me.GroupBox3.Controls.Add(Me.PrepaidCardLinkedLabel)
        Me.GroupBox3.Controls.Add(Me.AdvertisingLabel)
        Me.GroupBox3.Controls.Add(Me.Enviar_Email_Publicidad)
        Me.GroupBox3.Controls.Add(Me.AdvertisingLinkedLabel)
        Me.GroupBox3.Controls.Add(Me.AdvertisingMaintenanceButton)
        Me.GroupBox3.Controls.Add(Me.AdvertisingSearchButton)
        Me.GroupBox3.Controls.Add(Me.DateLabel)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.LinkedCaptionLabel)
        Me.GroupBox3.Controls.Add(Me.LinkedMaintenanceButton)
        Me.GroupBox3.Controls.Add(Me.LinkedSearchButton)
        Me.GroupBox3.Controls.Add(Me.Fecha_AltaLabel)
        Me.GroupBox3.Controls.Add(Me.Fecha_Alta)
        Me.GroupBox3.Controls.Add(Me.Cliente_Habitual)
        Me.GroupBox3.Controls.Add(Me.Aplicar_Tarifa_En_Venta)
        Me.GroupBox3.Controls.Add(Me.LblTipo_Precio)
        Me.GroupBox3.Controls.Add(Me.Tipo_Precio)
        Me.GroupBox3.Controls.Add(Me.LblDescuento)
        Me.GroupBox3.Controls.Add(Me.Descuento)
        Me.GroupBox3.Controls.Add(Me.LblObservaciones)
        Me.GroupBox3.Controls.Add(Me.Observaciones)
        Me.GroupBox3.Location = New System.Drawing.Point(92, 11)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(732, 468)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'Relaciones_Publicas
        '
        Me.Relaciones_Publicas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Relaciones_Publicas", True))
        Me.Relaciones_Publicas.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Relaciones_Publicas.Location = New System.Drawing.Point(151, 171)
        Me.Relaciones_Publicas.Name = "Relaciones_Publicas"
        Me.Relaciones_Publicas.Size = New System.Drawing.Size(78, 22)
        Me.Relaciones_Publicas.TabIndex = 497
        Me.Relaciones_Publicas.Value = Nothing
        '
        'Tipo_Cliente
        '
        Me.Tipo_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Tipo_Cliente", True))
        Me.Tipo_Cliente.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Tipo_Cliente.Location = New System.Drawing.Point(151, 143)
        Me.Tipo_Cliente.Name = "Tipo_Cliente"
        Me.Tipo_Cliente.Size = New System.Drawing.Size(78, 22)
        Me.Tipo_Cliente.TabIndex = 496
        Me.Tipo_Cliente.Value = Nothing
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(449, 98)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(108, 15)
        Me.Label25.TabIndex = 494
        Me.Label25.Text = "Fecha Nacimiento"
        '
        'Fecha_Nacimiento
        '
        Appearance40.BackColor = System.Drawing.Color.White
        Appearance40.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_Nacimiento.Appearance = Appearance40
        Me.Fecha_Nacimiento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_Nacimiento", True))
        Me.Fecha_Nacimiento.DataFilter = ZFiltroGridFecha1
        Me.Fecha_Nacimiento.Location = New System.Drawing.Point(590, 94)
        Me.Fecha_Nacimiento.Name = "Fecha_Nacimiento"
        Me.Fecha_Nacimiento.Size = New System.Drawing.Size(106, 22)
        Me.Fecha_Nacimiento.TabIndex = 495
        '
        'Fecha_CaducidadTarjeta
        '
        Appearance43.BackColor = System.Drawing.Color.White
        Appearance43.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_CaducidadTarjeta.Appearance = Appearance43
        Me.Fecha_CaducidadTarjeta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_CaducidadTarjeta", True))
        Me.Fecha_CaducidadTarjeta.DataFilter = ZFiltroGridFecha2
        Me.Fecha_CaducidadTarjeta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Fecha_CaducidadTarjeta.Location = New System.Drawing.Point(586, 389)
        Me.Fecha_CaducidadTarjeta.Name = "Fecha_CaducidadTarjeta"
        Me.Fecha_CaducidadTarjeta.Size = New System.Drawing.Size(113, 21)
        Me.Fecha_CaducidadTarjeta.TabIndex = 493
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(406, 392)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(146, 15)
        Me.Label6.TabIndex = 492
        Me.Label6.Text = "Fecha Caducidad Tarjeta"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(36, 419)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 15)
        Me.Label3.TabIndex = 491
        Me.Label3.Text = "Motivo"
        '
        'Motivo_Cliente_Inactivo
        '
        Me.Motivo_Cliente_Inactivo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Motivo_Cliente_Inactivo", True))
        Me.Motivo_Cliente_Inactivo.Location = New System.Drawing.Point(151, 416)
        Me.Motivo_Cliente_Inactivo.Name = "Motivo_Cliente_Inactivo"
        Me.Motivo_Cliente_Inactivo.Size = New System.Drawing.Size(548, 22)
        Me.Motivo_Cliente_Inactivo.TabIndex = 490
        '
        'Cliente_Inactivo
        '
        Appearance45.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance45.FontData.BoldAsString = "True"
        Appearance45.FontData.Name = "Arial"
        Appearance45.FontData.SizeInPoints = 9.0!
        Me.Cliente_Inactivo.Appearance = Appearance45
        Me.Cliente_Inactivo.BackColor = System.Drawing.Color.Transparent
        Me.Cliente_Inactivo.BitAsociado = 0
        Me.Cliente_Inactivo.BloquearEdicion = False
        Me.Cliente_Inactivo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cliente_Inactivo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Cliente_Inactivo", True))
        Me.Cliente_Inactivo.Location = New System.Drawing.Point(36, 388)
        Me.Cliente_Inactivo.Name = "Cliente_Inactivo"
        Me.Cliente_Inactivo.Size = New System.Drawing.Size(164, 20)
        Me.Cliente_Inactivo.TabIndex = 489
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
        Me.PerfilBuscar.Location = New System.Drawing.Point(206, 361)
        Me.PerfilBuscar.Name = "PerfilBuscar"
        Me.PerfilBuscar.Size = New System.Drawing.Size(35, 21)
        Me.PerfilBuscar.TabIndex = 488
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
        Me.LblPerfil.Location = New System.Drawing.Point(247, 361)
        Me.LblPerfil.Name = "LblPerfil"
        Me.LblPerfil.Size = New System.Drawing.Size(452, 21)
        Me.LblPerfil.TabIndex = 487
        Me.LblPerfil.UseMnemonic = False
        '
        'ProfileCaptionLabel
        '
        Me.ProfileCaptionLabel.AutoSize = True
        Me.ProfileCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.ProfileCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileCaptionLabel.Location = New System.Drawing.Point(35, 364)
        Me.ProfileCaptionLabel.Name = "Num_Perfil_DepArtLabel"
        Me.ProfileCaptionLabel.Size = New System.Drawing.Size(91, 15)
        Me.ProfileCaptionLabel.TabIndex = 485
        Me.ProfileCaptionLabel.Text = "Perfil Artículos"
        '
        'ProfileNumericEditor
        '
        Appearance46.BackColor = System.Drawing.Color.White
        Appearance46.BackColorDisabled = System.Drawing.Color.White
        Appearance46.FontData.BoldAsString = "False"
        Appearance46.FontData.Name = "Arial"
        Appearance46.FontData.SizeInPoints = 8.0!
        Me.ProfileNumericEditor.Appearance = Appearance46
        Me.ProfileNumericEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Perfil_Plus", True))
        Me.ProfileNumericEditor.Location = New System.Drawing.Point(151, 361)
        Me.ProfileNumericEditor.Name = "Num_Perfil_DepArt"
        Me.ProfileNumericEditor.Size = New System.Drawing.Size(49, 21)
        Me.ProfileNumericEditor.TabIndex = 486
        Me.ProfileNumericEditor.Value = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(449, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 15)
        Me.Label1.TabIndex = 484
        Me.Label1.Text = "Cuenta Contable"
        '
        'Cuenta_PGC
        '
        Me.Cuenta_PGC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Cuenta_PGC", True))
        Me.Cuenta_PGC.Location = New System.Drawing.Point(567, 39)
        Me.Cuenta_PGC.Name = "Cuenta_PGC"
        Me.Cuenta_PGC.Size = New System.Drawing.Size(129, 22)
        Me.Cuenta_PGC.TabIndex = 483
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(36, 277)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(152, 15)
        Me.Label29.TabIndex = 481
        Me.Label29.Text = "Código Cliente Alternativo"
        '
        'CodigoAlternativoCliente
        '
        Me.CodigoAlternativoCliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "CodigoAlternativoCliente", True))
        Me.CodigoAlternativoCliente.Location = New System.Drawing.Point(203, 274)
        Me.CodigoAlternativoCliente.Name = "CodigoAlternativoCliente"
        Me.CodigoAlternativoCliente.Size = New System.Drawing.Size(496, 22)
        Me.CodigoAlternativoCliente.TabIndex = 482
        '
        'Numero_Identificacion_Local_TarjetasPrepago
        '
        Me.Numero_Identificacion_Local_TarjetasPrepago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Numero_Identificacion_Local_TarjetasPrepago", True))
        Me.Numero_Identificacion_Local_TarjetasPrepago.Location = New System.Drawing.Point(329, 242)
        Me.Numero_Identificacion_Local_TarjetasPrepago.Name = "Numero_Identificacion_Local_TarjetasPrepago"
        Me.Numero_Identificacion_Local_TarjetasPrepago.Size = New System.Drawing.Size(100, 22)
        Me.Numero_Identificacion_Local_TarjetasPrepago.TabIndex = 480
        '
        'PrepaidCardLabel
        '
        Me.PrepaidCardLabel.AutoSize = True
        Me.PrepaidCardLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrepaidCardLabel.Location = New System.Drawing.Point(34, 245)
        Me.PrepaidCardLabel.Name = "LblNumero_Identificacion_Local"
        Me.PrepaidCardLabel.Size = New System.Drawing.Size(290, 15)
        Me.PrepaidCardLabel.TabIndex = 479
        Me.PrepaidCardLabel.Text = "Número de Identificación Local -Tarjetas Prepago-"
        '
        'PrepaidCardAddButton
        '
        Me.PrepaidCardAddButton.Location = New System.Drawing.Point(435, 211)
        Me.PrepaidCardAddButton.Name = "BorrarPulsera"
        Me.PrepaidCardAddButton.Size = New System.Drawing.Size(100, 21)
        Me.PrepaidCardAddButton.TabIndex = 478
        Me.PrepaidCardAddButton.Text = "Borrar Código"
        Me.PrepaidCardAddButton.UseVisualStyleBackColor = True
        '
        'PrepaidCardRemoveButton
        '
        Me.PrepaidCardRemoveButton.Location = New System.Drawing.Point(329, 211)
        Me.PrepaidCardRemoveButton.Name = "LeerPulsera"
        Me.PrepaidCardRemoveButton.Size = New System.Drawing.Size(100, 21)
        Me.PrepaidCardRemoveButton.TabIndex = 477
        Me.PrepaidCardRemoveButton.Text = "Leer Código"
        Me.PrepaidCardRemoveButton.UseVisualStyleBackColor = True
        '
        'PrepaidCardLinkedLabel
        '
        Me.PrepaidCardLinkedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PrepaidCardLinkedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrepaidCardLinkedLabel.Cfg01_ControlEnlace = Nothing
        Me.PrepaidCardLinkedLabel.cfg02_TablaLectura = Nothing
        Me.PrepaidCardLinkedLabel.cfg03_ColumnaLectura = Nothing
        Me.PrepaidCardLinkedLabel.cfg04_ColumnaMostrar = Nothing
        Me.PrepaidCardLinkedLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "Codigo_Pulsera", True))
        Me.PrepaidCardLinkedLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrepaidCardLinkedLabel.Location = New System.Drawing.Point(203, 211)
        Me.PrepaidCardLinkedLabel.Name = "Codigo_PulserazLabelAsociado"
        Me.PrepaidCardLinkedLabel.Size = New System.Drawing.Size(112, 21)
        Me.PrepaidCardLinkedLabel.TabIndex = 476
        Me.PrepaidCardLinkedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrepaidCardLinkedLabel.UseMnemonic = False
        '
        'AdvertisingLabel
        '
        Me.AdvertisingLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdvertisingLabel.Location = New System.Drawing.Point(35, 211)
        Me.AdvertisingLabel.Name = "LblCodigo_Pulsera"
        Me.AdvertisingLabel.Size = New System.Drawing.Size(169, 21)
        Me.AdvertisingLabel.TabIndex = 475
        Me.AdvertisingLabel.Text = "Código Pulsera Proximidad"
        Me.AdvertisingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Enviar_Email_Publicidad
        '
        Appearance65.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance65.FontData.BoldAsString = "True"
        Appearance65.FontData.Name = "Arial"
        Appearance65.FontData.SizeInPoints = 9.0!
        Me.Enviar_Email_Publicidad.Appearance = Appearance65
        Me.Enviar_Email_Publicidad.BackColor = System.Drawing.Color.Transparent
        Me.Enviar_Email_Publicidad.BitAsociado = 0
        Me.Enviar_Email_Publicidad.BloquearEdicion = False
        Me.Enviar_Email_Publicidad.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Enviar_Email_Publicidad.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Enviar_Email_Publicidad", True))
        Me.Enviar_Email_Publicidad.Location = New System.Drawing.Point(36, 97)
        Me.Enviar_Email_Publicidad.Name = "Enviar_Email_Publicidad"
        Me.Enviar_Email_Publicidad.Size = New System.Drawing.Size(332, 20)
        Me.Enviar_Email_Publicidad.TabIndex = 474
        Me.Enviar_Email_Publicidad.Text = "Enviar Publicidad por E-Mail y SMS"
        '
        'AdvertisingLinkedLabel
        '
        Me.AdvertisingLinkedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AdvertisingLinkedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AdvertisingLinkedLabel.Cfg01_ControlEnlace = Nothing
        Me.AdvertisingLinkedLabel.cfg02_TablaLectura = Nothing
        Me.AdvertisingLinkedLabel.cfg03_ColumnaLectura = Nothing
        Me.AdvertisingLinkedLabel.cfg04_ColumnaMostrar = Nothing
        Me.AdvertisingLinkedLabel.Location = New System.Drawing.Point(318, 170)
        Me.AdvertisingLinkedLabel.Name = "ZlblRP"
        Me.AdvertisingLinkedLabel.Size = New System.Drawing.Size(378, 22)
        Me.AdvertisingLinkedLabel.TabIndex = 472
        Me.AdvertisingLinkedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AdvertisingLinkedLabel.UseMnemonic = False
        '
        'AdvertisingMaintenanceButton
        '
        Me.AdvertisingMaintenanceButton.CausesValidation = False
        Me.AdvertisingMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.AdvertisingMaintenanceButton.Cfg02_FormMto = Nothing
        Me.AdvertisingMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdvertisingMaintenanceButton.Location = New System.Drawing.Point(277, 170)
        Me.AdvertisingMaintenanceButton.Name = "MtoRP"
        Me.AdvertisingMaintenanceButton.Size = New System.Drawing.Size(35, 22)
        Me.AdvertisingMaintenanceButton.TabIndex = 471
        Me.AdvertisingMaintenanceButton.TabStop = False
        Me.AdvertisingMaintenanceButton.Text = ">>"
        Me.AdvertisingMaintenanceButton.UseVisualStyleBackColor = True
        '
        'AdvertisingSearchButton
        '
        Me.AdvertisingSearchButton.CausesValidation = False
        Me.AdvertisingSearchButton.Cfg01_ControlEnlace = Nothing
        Me.AdvertisingSearchButton.Cfg02_TablaSQL = Nothing
        Me.AdvertisingSearchButton.Cfg03_ColumnasSQL = "*"
        Me.AdvertisingSearchButton.Cfg04_WhereSQL = ""
        Me.AdvertisingSearchButton.Cfg05_OrderBySQL = ""
        Me.AdvertisingSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.AdvertisingSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdvertisingSearchButton.Location = New System.Drawing.Point(236, 170)
        Me.AdvertisingSearchButton.Name = "RPbuscar"
        Me.AdvertisingSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.AdvertisingSearchButton.TabIndex = 470
        Me.AdvertisingSearchButton.TabStop = False
        Me.AdvertisingSearchButton.Text = "..."
        Me.AdvertisingSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AdvertisingSearchButton.UseVisualStyleBackColor = True
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(36, 174)
        Me.DateLabel.Name = "Relaciones_PublicasLabel"
        Me.DateLabel.Size = New System.Drawing.Size(94, 15)
        Me.DateLabel.TabIndex = 468
        Me.DateLabel.Text = "Relac. Públicas"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(36, 146)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 15)
        Me.Label2.TabIndex = 467
        Me.Label2.Text = "Tipo de Cliente"
        '
        'LinkedCaptionLabel
        '
        Me.LinkedCaptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkedCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkedCaptionLabel.Cfg01_ControlEnlace = Nothing
        Me.LinkedCaptionLabel.cfg02_TablaLectura = Nothing
        Me.LinkedCaptionLabel.cfg03_ColumnaLectura = Nothing
        Me.LinkedCaptionLabel.cfg04_ColumnaMostrar = Nothing
        Me.LinkedCaptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LinkedCaptionLabel.Location = New System.Drawing.Point(318, 142)
        Me.LinkedCaptionLabel.Name = "ZlblTipoCliente"
        Me.LinkedCaptionLabel.Size = New System.Drawing.Size(378, 22)
        Me.LinkedCaptionLabel.TabIndex = 466
        Me.LinkedCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkedCaptionLabel.UseMnemonic = False
        '
        'LinkedMaintenanceButton
        '
        Me.LinkedMaintenanceButton.CausesValidation = False
        Me.LinkedMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.LinkedMaintenanceButton.Cfg02_FormMto = Nothing
        Me.LinkedMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkedMaintenanceButton.Location = New System.Drawing.Point(277, 142)
        Me.LinkedMaintenanceButton.Name = "MtoTipoCliente"
        Me.LinkedMaintenanceButton.Size = New System.Drawing.Size(35, 22)
        Me.LinkedMaintenanceButton.TabIndex = 465
        Me.LinkedMaintenanceButton.TabStop = False
        Me.LinkedMaintenanceButton.Text = ">>"
        Me.LinkedMaintenanceButton.UseVisualStyleBackColor = True
        '
        'LinkedSearchButton
        '
        Me.LinkedSearchButton.CausesValidation = False
        Me.LinkedSearchButton.Cfg01_ControlEnlace = Nothing
        Me.LinkedSearchButton.Cfg02_TablaSQL = Nothing
        Me.LinkedSearchButton.Cfg03_ColumnasSQL = "*"
        Me.LinkedSearchButton.Cfg04_WhereSQL = ""
        Me.LinkedSearchButton.Cfg05_OrderBySQL = ""
        Me.LinkedSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.LinkedSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkedSearchButton.Location = New System.Drawing.Point(236, 142)
        Me.LinkedSearchButton.Name = "TipoClienteBuscar"
        Me.LinkedSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.LinkedSearchButton.TabIndex = 464
        Me.LinkedSearchButton.TabStop = False
        Me.LinkedSearchButton.Text = "..."
        Me.LinkedSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LinkedSearchButton.UseVisualStyleBackColor = True
        '
        'Fecha_AltaLabel
        '
        Me.Fecha_AltaLabel.AutoSize = True
        Me.Fecha_AltaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_AltaLabel.Location = New System.Drawing.Point(449, 71)
        Me.Fecha_AltaLabel.Name = "Fecha_AltaLabel"
        Me.Fecha_AltaLabel.Size = New System.Drawing.Size(66, 15)
        Me.Fecha_AltaLabel.TabIndex = 461
        Me.Fecha_AltaLabel.Text = "Fecha Alta"
        '
        'Fecha_Alta
        '
        Appearance66.BackColor = System.Drawing.Color.White
        Appearance66.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_Alta.Appearance = Appearance66
        Me.Fecha_Alta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_Alta", True))
        Me.Fecha_Alta.DataFilter = ZFiltroGridFecha3
        Me.Fecha_Alta.Location = New System.Drawing.Point(590, 67)
        Me.Fecha_Alta.Name = "Fecha_Alta"
        Me.Fecha_Alta.Size = New System.Drawing.Size(106, 22)
        Me.Fecha_Alta.TabIndex = 462
        '
        'Cliente_Habitual
        '
        Appearance67.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance67.FontData.BoldAsString = "True"
        Appearance67.FontData.Name = "Arial"
        Appearance67.FontData.SizeInPoints = 9.0!
        Me.Cliente_Habitual.Appearance = Appearance67
        Me.Cliente_Habitual.BackColor = System.Drawing.Color.Transparent
        Me.Cliente_Habitual.BitAsociado = 0
        Me.Cliente_Habitual.BloquearEdicion = False
        Me.Cliente_Habitual.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cliente_Habitual.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Cliente_Habitual", True))
        Me.Cliente_Habitual.Location = New System.Drawing.Point(452, 122)
        Me.Cliente_Habitual.Name = "Cliente_Habitual"
        Me.Cliente_Habitual.Size = New System.Drawing.Size(244, 15)
        Me.Cliente_Habitual.TabIndex = 458
        Me.Cliente_Habitual.Text = "Cliente Habitual"
        '
        'Aplicar_Tarifa_En_Venta
        '
        Appearance68.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance68.FontData.BoldAsString = "True"
        Appearance68.FontData.Name = "Arial"
        Appearance68.FontData.SizeInPoints = 9.0!
        Me.Aplicar_Tarifa_En_Venta.Appearance = Appearance68
        Me.Aplicar_Tarifa_En_Venta.BackColor = System.Drawing.Color.Transparent
        Me.Aplicar_Tarifa_En_Venta.BitAsociado = 0
        Me.Aplicar_Tarifa_En_Venta.BloquearEdicion = False
        Me.Aplicar_Tarifa_En_Venta.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Aplicar_Tarifa_En_Venta.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Aplicar_Tarifa_En_Venta", True))
        Me.Aplicar_Tarifa_En_Venta.Location = New System.Drawing.Point(36, 71)
        Me.Aplicar_Tarifa_En_Venta.Name = "Aplicar_Tarifa_En_Venta"
        Me.Aplicar_Tarifa_En_Venta.Size = New System.Drawing.Size(332, 20)
        Me.Aplicar_Tarifa_En_Venta.TabIndex = 457
        Me.Aplicar_Tarifa_En_Venta.Text = "Aplicar esta tarifa en tickets y facturas del TPV"
        '
        'LblTipo_Precio
        '
        Me.LblTipo_Precio.AutoSize = True
        Me.LblTipo_Precio.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipo_Precio.Location = New System.Drawing.Point(33, 47)
        Me.LblTipo_Precio.Name = "LblTipo_Precio"
        Me.LblTipo_Precio.Size = New System.Drawing.Size(100, 15)
        Me.LblTipo_Precio.TabIndex = 455
        Me.LblTipo_Precio.Text = "Tipo Precio (1-5)"
        '
        'Tipo_Precio
        '
        Me.Tipo_Precio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Tipo_Precio", True))
        Me.Tipo_Precio.Location = New System.Drawing.Point(151, 43)
        Me.Tipo_Precio.Name = "Tipo_Precio"
        Me.Tipo_Precio.Size = New System.Drawing.Size(39, 22)
        Me.Tipo_Precio.TabIndex = 456
        Me.Tipo_Precio.Value = Nothing
        '
        'LblDescuento
        '
        Me.LblDescuento.AutoSize = True
        Me.LblDescuento.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescuento.Location = New System.Drawing.Point(258, 46)
        Me.LblDescuento.Name = "LblDescuento"
        Me.LblDescuento.Size = New System.Drawing.Size(41, 15)
        Me.LblDescuento.TabIndex = 453
        Me.LblDescuento.Text = "% Dto."
        '
        'Descuento
        '
        Me.Descuento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Descuento", True))
        Me.Descuento.Location = New System.Drawing.Point(311, 43)
        Me.Descuento.Name = "Descuento"
        Me.Descuento.Size = New System.Drawing.Size(57, 22)
        Me.Descuento.TabIndex = 454
        Me.Descuento.Value = Nothing
        '
        'LblObservaciones
        '
        Me.LblObservaciones.AutoSize = True
        Me.LblObservaciones.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblObservaciones.Location = New System.Drawing.Point(35, 306)
        Me.LblObservaciones.Name = "LblObservaciones"
        Me.LblObservaciones.Size = New System.Drawing.Size(93, 15)
        Me.LblObservaciones.TabIndex = 451
        Me.LblObservaciones.Text = "Observaciones"
        '
        'Observaciones
        '
        Me.Observaciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Observaciones", True))
        Me.Observaciones.Location = New System.Drawing.Point(153, 306)
        Me.Observaciones.Multiline = True
        Me.Observaciones.Name = "Observaciones"
        Me.Observaciones.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.Observaciones.Size = New System.Drawing.Size(546, 46)
        Me.Observaciones.TabIndex = 452
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(933, 493)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.LblImporte_Cobrado_Albaranes)
        Me.GroupBox2.Controls.Add(Me.Importe_Cobrado_Albaranes)
        Me.GroupBox2.Controls.Add(Me.No_Pend_Si_Credito_Superado)
        Me.GroupBox2.Controls.Add(Me.Avisar_Credito_Superado)
        Me.GroupBox2.Controls.Add(Me.Credito)
        Me.GroupBox2.Controls.Add(Me.LblImp_Max_Credito)
        Me.GroupBox2.Controls.Add(Me.Imp_Max_Credito)
        Me.GroupBox2.Controls.Add(Me.LblTotal_Credito_Pendiente)
        Me.GroupBox2.Controls.Add(Me.Total_Credito_Pendiente)
        Me.GroupBox2.Controls.Add(Me.LblImp_Pendiente_Facturar)
        Me.GroupBox2.Controls.Add(Me.Imp_Pendiente_Facturar)
        Me.GroupBox2.Controls.Add(Me.LblImp_Pendiente_Cobrar)
        Me.GroupBox2.Controls.Add(Me.Imp_Pendiente_Cobrar)
        Me.GroupBox2.Location = New System.Drawing.Point(112, 72)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(711, 334)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'LblImporte_Cobrado_Albaranes
        '
        Me.LblImporte_Cobrado_Albaranes.AutoSize = True
        Me.LblImporte_Cobrado_Albaranes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblImporte_Cobrado_Albaranes.Location = New System.Drawing.Point(26, 141)
        Me.LblImporte_Cobrado_Albaranes.Name = "LblImporte_Cobrado_Albaranes"
        Me.LblImporte_Cobrado_Albaranes.Size = New System.Drawing.Size(163, 15)
        Me.LblImporte_Cobrado_Albaranes.TabIndex = 38
        Me.LblImporte_Cobrado_Albaranes.Text = "Importe Cobrado Albaranes"
        '
        'Importe_Cobrado_Albaranes
        '
        Me.Importe_Cobrado_Albaranes.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Importe_Cobrado_Albaranes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Importe_Cobrado_Albaranes.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Importe_Cobrado_Albaranes", True))
        Me.Importe_Cobrado_Albaranes.ForeColor = System.Drawing.Color.Black
        Me.Importe_Cobrado_Albaranes.Location = New System.Drawing.Point(223, 137)
        Me.Importe_Cobrado_Albaranes.Name = "Importe_Cobrado_Albaranes"
        Me.Importe_Cobrado_Albaranes.Size = New System.Drawing.Size(100, 23)
        Me.Importe_Cobrado_Albaranes.TabIndex = 39
        Me.Importe_Cobrado_Albaranes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Importe_Cobrado_Albaranes.Value = Nothing
        Me.Importe_Cobrado_Albaranes.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Importe_Cobrado_Albaranes.VerFechaLimite = New Date(CType(0, Long))
        '
        'No_Pend_Si_Credito_Superado
        '
        Appearance69.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance69.FontData.BoldAsString = "True"
        Appearance69.FontData.Name = "Arial"
        Appearance69.FontData.SizeInPoints = 9.0!
        Me.No_Pend_Si_Credito_Superado.Appearance = Appearance69
        Me.No_Pend_Si_Credito_Superado.BackColor = System.Drawing.Color.Transparent
        Me.No_Pend_Si_Credito_Superado.BitAsociado = 0
        Me.No_Pend_Si_Credito_Superado.BloquearEdicion = False
        Me.No_Pend_Si_Credito_Superado.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.No_Pend_Si_Credito_Superado.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "No_Pend_Si_Credito_Superado", True))
        Me.No_Pend_Si_Credito_Superado.Location = New System.Drawing.Point(370, 138)
        Me.No_Pend_Si_Credito_Superado.Name = "No_Pend_Si_Credito_Superado"
        Me.No_Pend_Si_Credito_Superado.Size = New System.Drawing.Size(304, 20)
        Me.No_Pend_Si_Credito_Superado.TabIndex = 37
        Me.No_Pend_Si_Credito_Superado.Text = "No dejar nunca pendiente si crédito superado"
        '
        'Avisar_Credito_Superado
        '
        Appearance70.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance70.FontData.BoldAsString = "True"
        Appearance70.FontData.Name = "Arial"
        Appearance70.FontData.SizeInPoints = 9.0!
        Me.Avisar_Credito_Superado.Appearance = Appearance70
        Me.Avisar_Credito_Superado.BackColor = System.Drawing.Color.Transparent
        Me.Avisar_Credito_Superado.BitAsociado = 0
        Me.Avisar_Credito_Superado.BloquearEdicion = False
        Me.Avisar_Credito_Superado.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Avisar_Credito_Superado.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Avisar_Credito_Superado", True))
        Me.Avisar_Credito_Superado.Location = New System.Drawing.Point(370, 108)
        Me.Avisar_Credito_Superado.Name = "Avisar_Credito_Superado"
        Me.Avisar_Credito_Superado.Size = New System.Drawing.Size(304, 20)
        Me.Avisar_Credito_Superado.TabIndex = 36
        Me.Avisar_Credito_Superado.Text = "Avisar si crédito superado"
        '
        'Credito
        '
        Appearance71.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance71.FontData.BoldAsString = "True"
        Appearance71.FontData.Name = "Arial"
        Appearance71.FontData.SizeInPoints = 9.0!
        Me.Credito.Appearance = Appearance71
        Me.Credito.BackColor = System.Drawing.Color.Transparent
        Me.Credito.BitAsociado = 0
        Me.Credito.BloquearEdicion = False
        Me.Credito.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Credito.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Credito", True))
        Me.Credito.Location = New System.Drawing.Point(370, 79)
        Me.Credito.Name = "Credito"
        Me.Credito.Size = New System.Drawing.Size(304, 20)
        Me.Credito.TabIndex = 35
        Me.Credito.Text = "Cliente con Crédito"
        '
        'LblImp_Max_Credito
        '
        Me.LblImp_Max_Credito.AutoSize = True
        Me.LblImp_Max_Credito.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblImp_Max_Credito.Location = New System.Drawing.Point(26, 204)
        Me.LblImp_Max_Credito.Name = "LblImp_Max_Credito"
        Me.LblImp_Max_Credito.Size = New System.Drawing.Size(143, 15)
        Me.LblImp_Max_Credito.TabIndex = 6
        Me.LblImp_Max_Credito.Text = "Importe Máximo Crédito"
        '
        'Imp_Max_Credito
        '
        Me.Imp_Max_Credito.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Imp_Max_Credito", True))
        Me.Imp_Max_Credito.Location = New System.Drawing.Point(223, 200)
        Me.Imp_Max_Credito.Name = "Imp_Max_Credito"
        Me.Imp_Max_Credito.Size = New System.Drawing.Size(100, 22)
        Me.Imp_Max_Credito.TabIndex = 7
        Me.Imp_Max_Credito.Value = Nothing
        '
        'LblTotal_Credito_Pendiente
        '
        Me.LblTotal_Credito_Pendiente.AutoSize = True
        Me.LblTotal_Credito_Pendiente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotal_Credito_Pendiente.Location = New System.Drawing.Point(26, 172)
        Me.LblTotal_Credito_Pendiente.Name = "LblTotal_Credito_Pendiente"
        Me.LblTotal_Credito_Pendiente.Size = New System.Drawing.Size(138, 15)
        Me.LblTotal_Credito_Pendiente.TabIndex = 4
        Me.LblTotal_Credito_Pendiente.Text = "Total Crédito Pendiente"
        '
        'Total_Credito_Pendiente
        '
        Me.Total_Credito_Pendiente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Credito_Pendiente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Credito_Pendiente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Total_Credito_Pendiente", True))
        Me.Total_Credito_Pendiente.Location = New System.Drawing.Point(223, 168)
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
        Me.LblImp_Pendiente_Facturar.Location = New System.Drawing.Point(26, 111)
        Me.LblImp_Pendiente_Facturar.Name = "LblImp_Pendiente_Facturar"
        Me.LblImp_Pendiente_Facturar.Size = New System.Drawing.Size(172, 15)
        Me.LblImp_Pendiente_Facturar.TabIndex = 2
        Me.LblImp_Pendiente_Facturar.Text = "Importe Pendiente a Facturar"
        '
        'Imp_Pendiente_Facturar
        '
        Me.Imp_Pendiente_Facturar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Imp_Pendiente_Facturar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Imp_Pendiente_Facturar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Imp_Pendiente_Facturar", True))
        Me.Imp_Pendiente_Facturar.Location = New System.Drawing.Point(223, 107)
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
        Me.LblImp_Pendiente_Cobrar.Location = New System.Drawing.Point(26, 82)
        Me.LblImp_Pendiente_Cobrar.Name = "LblImp_Pendiente_Cobrar"
        Me.LblImp_Pendiente_Cobrar.Size = New System.Drawing.Size(163, 15)
        Me.LblImp_Pendiente_Cobrar.TabIndex = 0
        Me.LblImp_Pendiente_Cobrar.Text = "Importe Pendiente a Cobrar"
        '
        'Imp_Pendiente_Cobrar
        '
        Me.Imp_Pendiente_Cobrar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Imp_Pendiente_Cobrar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Imp_Pendiente_Cobrar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Imp_Pendiente_Cobrar", True))
        Me.Imp_Pendiente_Cobrar.Location = New System.Drawing.Point(223, 78)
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
        Me.BankTabPage.Size = New System.Drawing.Size(933, 493)
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.SepaActiveCheck)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.SEPA_Fecha_MandatoTellaNoEditorFecha)
        Me.GroupBox7.Controls.Add(Me.SepaReferenceText)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.SEPA_Codigo_PaisTellaNoEditorTexto)
        Me.GroupBox7.Controls.Add(Me.SepaEnabledCheck)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.SEPA_BICCMtoEditorTexto)
        Me.GroupBox7.Controls.Add(Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck)
        Me.GroupBox7.Controls.Add(Me.SEPA_Estado_RecibosTellaNoEditorOption)
        Me.GroupBox7.Controls.Add(Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto)
        Me.GroupBox7.Controls.Add(Me.BankCodeText)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Controls.Add(Me.Inicio_Cta_IBAN)
        Me.GroupBox7.Controls.Add(Me.Label5)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Controls.Add(Me.EMail_BancoTellaNoEditorTexto)
        Me.GroupBox7.Controls.Add(Me.Telefono_BancoTellaNoEditorTexto)
        Me.GroupBox7.Controls.Add(Me.Poblacion_BancoTellaNoEditorTexto)
        Me.GroupBox7.Controls.Add(Me.Direccion_BancoTellaNoEditorTexto)
        Me.GroupBox7.Controls.Add(Me.Nombre_BancoTellaNoEditorTexto)
        Me.GroupBox7.Controls.Add(Me.BankBranchText)
        Me.GroupBox7.Controls.Add(Me.LabelEmailCaption)
        Me.GroupBox7.Controls.Add(Me.LabelPhoneCaption)
        Me.GroupBox7.Controls.Add(Me.LabelCityCaption)
        Me.GroupBox7.Controls.Add(Me.LabelAddressCaption)
        Me.GroupBox7.Controls.Add(Me.LabelBirthDateCaption)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(124, 18)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(699, 455)
        Me.GroupBox7.TabIndex = 432
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Datos Bancarios"
        '
        'SepaActiveCheck
        '
        Appearance81.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SepaActiveCheck.Appearance = Appearance81
        Me.SepaActiveCheck.BackColor = System.Drawing.Color.Transparent
        Me.SepaActiveCheck.BitAsociado = 0
        Me.SepaActiveCheck.BloquearEdicion = False
        Me.SepaActiveCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SepaActiveCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "SEPA_Comunicar_Ref_Mandato", True))
        Me.SepaActiveCheck.Location = New System.Drawing.Point(30, 274)
        Me.SepaActiveCheck.Name = "SEPA_Comunicar_Ref_MandatoTellaNoEditorCheck"
        Me.SepaActiveCheck.Size = New System.Drawing.Size(246, 20)
        Me.SepaActiveCheck.TabIndex = 521
        Me.SepaActiveCheck.Text = "Notificar Referencia Mandato"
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
        Appearance82.BackColor = System.Drawing.Color.White
        Appearance82.BackColorDisabled = System.Drawing.Color.White
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.Appearance = Appearance82
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "SEPA_Fecha_Mandato", True))
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.DataFilter = ZFiltroGridFecha4
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.Location = New System.Drawing.Point(262, 246)
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.Name = "SEPA_Fecha_MandatoTellaNoEditorFecha"
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.Size = New System.Drawing.Size(110, 21)
        Me.SEPA_Fecha_MandatoTellaNoEditorFecha.TabIndex = 518
        '
        'SepaReferenceText
        '
        Me.SepaReferenceText.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "SEPA_Codigo_Mandato", True))
        Me.SepaReferenceText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SepaReferenceText.Location = New System.Drawing.Point(262, 218)
        Me.SepaReferenceText.Name = "SEPA_Codigo_MandatoTellaNoEditorTexto"
        Me.SepaReferenceText.Size = New System.Drawing.Size(212, 21)
        Me.SepaReferenceText.TabIndex = 517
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
        Me.SEPA_Codigo_PaisTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "SEPA_Codigo_Pais", True))
        Me.SEPA_Codigo_PaisTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SEPA_Codigo_PaisTellaNoEditorTexto.Location = New System.Drawing.Point(581, 162)
        Me.SEPA_Codigo_PaisTellaNoEditorTexto.Name = "SEPA_Codigo_PaisTellaNoEditorTexto"
        Me.SEPA_Codigo_PaisTellaNoEditorTexto.Size = New System.Drawing.Size(46, 21)
        Me.SEPA_Codigo_PaisTellaNoEditorTexto.TabIndex = 515
        '
        'SepaEnabledCheck
        '
        Appearance83.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SepaEnabledCheck.Appearance = Appearance83
        Me.SepaEnabledCheck.BackColor = System.Drawing.Color.Transparent
        Me.SepaEnabledCheck.BitAsociado = 0
        Me.SepaEnabledCheck.BloquearEdicion = False
        Me.SepaEnabledCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SepaEnabledCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "SEPA_Notificar_cambio_Banco", True))
        Me.SepaEnabledCheck.Location = New System.Drawing.Point(30, 192)
        Me.SepaEnabledCheck.Name = "SEPA_Notificar_cambio_BancoTellaNoEditorCheck"
        Me.SepaEnabledCheck.Size = New System.Drawing.Size(246, 20)
        Me.SepaEnabledCheck.TabIndex = 514
        Me.SepaEnabledCheck.Text = "Notificar Cambio de Entidad Bancaria"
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
        Me.SEPA_BICCMtoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "SEPA_BIC", True))
        Me.SEPA_BICCMtoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SEPA_BICCMtoEditorTexto.Location = New System.Drawing.Point(262, 162)
        Me.SEPA_BICCMtoEditorTexto.Name = "SEPA_BICCMtoEditorTexto"
        Me.SEPA_BICCMtoEditorTexto.Size = New System.Drawing.Size(212, 21)
        Me.SEPA_BICCMtoEditorTexto.TabIndex = 512
        '
        'SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck
        '
        Appearance84.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.Appearance = Appearance84
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.BitAsociado = 0
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.BloquearEdicion = False
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "SEPA_Notificar_Cambio_Cuenta", True))
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.Location = New System.Drawing.Point(30, 136)
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.Name = "SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck"
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.Size = New System.Drawing.Size(246, 20)
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.TabIndex = 511
        Me.SEPA_Notificar_Cambio_CuentaTellaNoEditorCheck.Text = "Notificar Cambio Cuenta Bancaria"
        '
        'SEPA_Estado_RecibosTellaNoEditorOption
        '
        Appearance85.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SEPA_Estado_RecibosTellaNoEditorOption.Appearance = Appearance85
        Me.SEPA_Estado_RecibosTellaNoEditorOption.BackColor = System.Drawing.Color.Transparent
        Me.SEPA_Estado_RecibosTellaNoEditorOption.BloquearEdicion = False
        Me.SEPA_Estado_RecibosTellaNoEditorOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.SEPA_Estado_RecibosTellaNoEditorOption.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "SEPA_Estado_Recibos", True))
        Me.SEPA_Estado_RecibosTellaNoEditorOption.ItemAppearance = Appearance86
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
        Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "SEPA_Cta_Corriente_Anterior", True))
        Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto.Location = New System.Drawing.Point(335, 105)
        Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto.Name = "SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto"
        Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto.Size = New System.Drawing.Size(139, 21)
        Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto.TabIndex = 509
        '
        'BankCodeText
        '
        Me.BankCodeText.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "SEPA_IBAM_Anterior", True))
        Me.BankCodeText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.BankCodeText.Location = New System.Drawing.Point(262, 105)
        Me.BankCodeText.Name = "SEPA_IBAM_AnteriorTellaNoEditorTexto"
        Me.BankCodeText.Size = New System.Drawing.Size(64, 21)
        Me.BankCodeText.TabIndex = 508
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
        Me.Inicio_Cta_IBAN.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Inicio_Cta_IBAN", True))
        Me.Inicio_Cta_IBAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Inicio_Cta_IBAN.Location = New System.Drawing.Point(262, 77)
        Me.Inicio_Cta_IBAN.Name = "Inicio_Cta_IBAN"
        Me.Inicio_Cta_IBAN.Size = New System.Drawing.Size(64, 21)
        Me.Inicio_Cta_IBAN.TabIndex = 506
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(352, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(103, 15)
        Me.Label5.TabIndex = 505
        Me.Label5.Text = "Cuenta Corriente"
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
        Me.EMail_BancoTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "EMail_Banco", True))
        Me.EMail_BancoTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.EMail_BancoTellaNoEditorTexto.Location = New System.Drawing.Point(262, 408)
        Me.EMail_BancoTellaNoEditorTexto.Name = "EMail_BancoTellaNoEditorTexto"
        Me.EMail_BancoTellaNoEditorTexto.Size = New System.Drawing.Size(410, 21)
        Me.EMail_BancoTellaNoEditorTexto.TabIndex = 19
        '
        'Telefono_BancoTellaNoEditorTexto
        '
        Me.Telefono_BancoTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Telefono_Banco", True))
        Me.Telefono_BancoTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Telefono_BancoTellaNoEditorTexto.Location = New System.Drawing.Point(262, 381)
        Me.Telefono_BancoTellaNoEditorTexto.Name = "Telefono_BancoTellaNoEditorTexto"
        Me.Telefono_BancoTellaNoEditorTexto.Size = New System.Drawing.Size(163, 21)
        Me.Telefono_BancoTellaNoEditorTexto.TabIndex = 18
        '
        'Poblacion_BancoTellaNoEditorTexto
        '
        Me.Poblacion_BancoTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Poblacion_Banco", True))
        Me.Poblacion_BancoTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Poblacion_BancoTellaNoEditorTexto.Location = New System.Drawing.Point(262, 354)
        Me.Poblacion_BancoTellaNoEditorTexto.Name = "Poblacion_BancoTellaNoEditorTexto"
        Me.Poblacion_BancoTellaNoEditorTexto.Size = New System.Drawing.Size(410, 21)
        Me.Poblacion_BancoTellaNoEditorTexto.TabIndex = 17
        '
        'Direccion_BancoTellaNoEditorTexto
        '
        Me.Direccion_BancoTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Direccion_Banco", True))
        Me.Direccion_BancoTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Direccion_BancoTellaNoEditorTexto.Location = New System.Drawing.Point(262, 327)
        Me.Direccion_BancoTellaNoEditorTexto.Name = "Direccion_BancoTellaNoEditorTexto"
        Me.Direccion_BancoTellaNoEditorTexto.Size = New System.Drawing.Size(410, 21)
        Me.Direccion_BancoTellaNoEditorTexto.TabIndex = 16
        '
        'Nombre_BancoTellaNoEditorTexto
        '
        Me.Nombre_BancoTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Nombre_Banco", True))
        Me.Nombre_BancoTellaNoEditorTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nombre_BancoTellaNoEditorTexto.Location = New System.Drawing.Point(262, 300)
        Me.Nombre_BancoTellaNoEditorTexto.Name = "Nombre_BancoTellaNoEditorTexto"
        Me.Nombre_BancoTellaNoEditorTexto.Size = New System.Drawing.Size(410, 21)
        Me.Nombre_BancoTellaNoEditorTexto.TabIndex = 15
        '
        'BankBranchText
        '
        Me.BankBranchText.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Cuenta_Corriente", True))
        Me.BankBranchText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.BankBranchText.Location = New System.Drawing.Point(335, 78)
        Me.BankBranchText.Name = "Cuenta_CorrienteTellaNoEditorTexto"
        Me.BankBranchText.Size = New System.Drawing.Size(139, 21)
        Me.BankBranchText.TabIndex = 14
        '
        'LabelEmailCaption
        '
        Me.LabelEmailCaption.AutoSize = True
        Me.LabelEmailCaption.Location = New System.Drawing.Point(27, 410)
        Me.LabelEmailCaption.Name = "EMail_BancoLabel"
        Me.LabelEmailCaption.Size = New System.Drawing.Size(140, 15)
        Me.LabelEmailCaption.TabIndex = 12
        Me.LabelEmailCaption.Text = "E-Mail Entidad Bancaria"
        '
        'LabelPhoneCaption
        '
        Me.LabelPhoneCaption.AutoSize = True
        Me.LabelPhoneCaption.Location = New System.Drawing.Point(27, 383)
        Me.LabelPhoneCaption.Name = "Telefono_BancoLabel"
        Me.LabelPhoneCaption.Size = New System.Drawing.Size(154, 15)
        Me.LabelPhoneCaption.TabIndex = 10
        Me.LabelPhoneCaption.Text = "Teléfono Entidad Bancaria"
        '
        'LabelCityCaption
        '
        Me.LabelCityCaption.AutoSize = True
        Me.LabelCityCaption.Location = New System.Drawing.Point(27, 356)
        Me.LabelCityCaption.Name = "Poblacion_BancoLabel"
        Me.LabelCityCaption.Size = New System.Drawing.Size(162, 15)
        Me.LabelCityCaption.TabIndex = 8
        Me.LabelCityCaption.Text = "Población Entidad Bancaria"
        '
        'LabelAddressCaption
        '
        Me.LabelAddressCaption.AutoSize = True
        Me.LabelAddressCaption.Location = New System.Drawing.Point(27, 329)
        Me.LabelAddressCaption.Name = "Direccion_BancoLabel"
        Me.LabelAddressCaption.Size = New System.Drawing.Size(160, 15)
        Me.LabelAddressCaption.TabIndex = 6
        Me.LabelAddressCaption.Text = "Dirección Entidad Bancaria"
        '
        'LabelBirthDateCaption
        '
        Me.LabelBirthDateCaption.AutoSize = True
        Me.LabelBirthDateCaption.Location = New System.Drawing.Point(27, 302)
        Me.LabelBirthDateCaption.Name = "Nombre_BancoLabel"
        Me.LabelBirthDateCaption.Size = New System.Drawing.Size(103, 15)
        Me.LabelBirthDateCaption.TabIndex = 4
        Me.LabelBirthDateCaption.Text = "Entidad Bancaria"
        '
        'ReferencesTabPage
        '
        Me.ReferencesTabPage.Controls.Add(Me.GroupBox4)
        Me.ReferencesTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.ReferencesTabPage.Name = "UltraTabPageControl4"
        Me.ReferencesTabPage.Size = New System.Drawing.Size(933, 493)
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.ReferenceAmountLabel)
        Me.GroupBox4.Controls.Add(Me.ReferenceFormatLabel)
        Me.GroupBox4.Controls.Add(Me.ReferenceCaptionLabel)
        Me.GroupBox4.Controls.Add(Me.ReferenceNoteLabel)
        Me.GroupBox4.Location = New System.Drawing.Point(165, 88)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(602, 316)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        '
        'ReferenceAmountLabel
        '
        Me.ReferenceAmountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReferenceAmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferenceAmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferenceAmountLabel.Location = New System.Drawing.Point(309, 174)
        Me.ReferenceAmountLabel.Name = "Ult_Fecha_Mov_Puntos"
        Me.ReferenceAmountLabel.Size = New System.Drawing.Size(100, 23)
        Me.ReferenceAmountLabel.TabIndex = 2
        Me.ReferenceAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReferenceAmountLabel.Value = Nothing
        Me.ReferenceAmountLabel.VerFechaLimite = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'ReferenceFormatLabel
        '
        Me.ReferenceFormatLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReferenceFormatLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferenceFormatLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferenceFormatLabel.Location = New System.Drawing.Point(309, 122)
        Me.ReferenceFormatLabel.Name = "Total_Puntos"
        Me.ReferenceFormatLabel.Size = New System.Drawing.Size(100, 23)
        Me.ReferenceFormatLabel.TabIndex = 4
        Me.ReferenceFormatLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ReferenceFormatLabel.Value = Nothing
        Me.ReferenceFormatLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.ReferenceFormatLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'ReferenceCaptionLabel
        '
        Me.ReferenceCaptionLabel.AutoSize = True
        Me.ReferenceCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferenceCaptionLabel.Location = New System.Drawing.Point(154, 178)
        Me.ReferenceCaptionLabel.Name = "Fecha_Ult_MovimientoLabel"
        Me.ReferenceCaptionLabel.Size = New System.Drawing.Size(130, 15)
        Me.ReferenceCaptionLabel.TabIndex = 2
        Me.ReferenceCaptionLabel.Text = "Últ. Fecha Movimiento"
        '
        'ReferenceNoteLabel
        '
        Me.ReferenceNoteLabel.AutoSize = True
        Me.ReferenceNoteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferenceNoteLabel.Location = New System.Drawing.Point(154, 126)
        Me.ReferenceNoteLabel.Name = "Total_PuntosLabel"
        Me.ReferenceNoteLabel.Size = New System.Drawing.Size(77, 15)
        Me.ReferenceNoteLabel.TabIndex = 0
        Me.ReferenceNoteLabel.Text = "Total Puntos"
        '
        'MainTab
        '
        Appearance72.BackColor = System.Drawing.Color.White
        Me.MainTab.ActiveTabAppearance = Appearance72
        Me.MainTab.AlphaBlendMode = CType(0, Infragistics.Win.AlphaBlendMode)
        Appearance73.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance73.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance73.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance73.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance73.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.MainTab.Appearance = Appearance73
        Appearance74.BackColor = System.Drawing.Color.White
        Appearance74.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance74.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance74.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance74.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance74.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.MainTab.ClientAreaAppearance = Appearance74
        Me.MainTab.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTab.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTab.Controls.Add(Me.ReferencesTabPage)
        Me.MainTab.Controls.Add(Me.ContactTabPage)
        Me.MainTab.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTab.Controls.Add(Me.BankTabPage)
        Me.MainTab.Location = New System.Drawing.Point(17, 59)
        Me.MainTab.Name = "Pestanya"
        Me.MainTab.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTab.Size = New System.Drawing.Size(937, 519)
        Me.MainTab.TabIndex = 31
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.ContactTabPage
        UltraTab2.Text = "Datos Generales 2"
        UltraTab3.TabPage = Me.UltraTabPageControl2
        UltraTab3.Text = "Crédito"
        UltraTab4.TabPage = Me.BankTabPage
        UltraTab4.Text = "Datos Bancarios"
        UltraTab5.TabPage = Me.ReferencesTabPage
        UltraTab5.Text = "Fidelización y Puntos"
        Me.MainTab.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5})
        Me.MainTab.TabStop = False
        Me.MainTab.TextRenderingMode = CType(2, Infragistics.Win.TextRenderingMode)
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(933, 493)
        '
        'MainToolStrip
        '
        Me.MainToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.MainToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MainToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.MainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintButton, Me.SearchButton, Me.RefreshButton})
        Me.MainToolStrip.Location = New System.Drawing.Point(0, 587)
        Me.MainToolStrip.Name = "ToolStrip1"
        Me.MainToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.MainToolStrip.Size = New System.Drawing.Size(960, 25)
        Me.MainToolStrip.TabIndex = 35
        Me.MainToolStrip.Text = "ToolStrip1"
        '
        'PrintButton
        '
        Me.PrintButton.Image = My.Resources.Resources.yqu
        Me.PrintButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintButton.Name = "RecalcularImportes"
        Me.PrintButton.Size = New System.Drawing.Size(131, 22)
        Me.PrintButton.Text = "Recalcular Importes"
        '
        'SearchButton
        '
        Me.SearchButton.Image = My.Resources.Resources.yqy
        Me.SearchButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SearchButton.Name = "UtilidadesSEPA"
        Me.SearchButton.Size = New System.Drawing.Size(108, 22)
        Me.SearchButton.Text = "Utilidades SEPA"
        '
        'RefreshButton
        '
        Me.RefreshButton.Image = My.Resources.Resources.yqd
        Me.RefreshButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RefreshButton.Name = "BtnVerificar"
        Me.RefreshButton.Size = New System.Drawing.Size(222, 22)
        Me.RefreshButton.Text = "Verificar Datos Clientes Control Fiscal"
        '
        'ClientDataForm
        '
        Me.ClientSize = New System.Drawing.Size(960, 612)
        Me.Name = "FormClientesDIS"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Nombre_Fiscal_Largo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoPaisResidencia_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoDocumento_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NifEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel_Movil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel_Fijo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Provincia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AliasEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Comercial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Fiscal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContactTabPage.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Relaciones_Publicas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_Nacimiento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_CaducidadTarjeta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Motivo_Cliente_Inactivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProfileNumericEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cuenta_PGC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoAlternativoCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numero_Identificacion_Local_TarjetasPrepago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_Alta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Precio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descuento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Imp_Max_Credito, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BankTabPage.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.SEPA_Fecha_MandatoTellaNoEditorFecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SepaReferenceText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEPA_Codigo_PaisTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEPA_BICCMtoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEPA_Estado_RecibosTellaNoEditorOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEPA_Cta_Corriente_AnteriorTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankCodeText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inicio_Cta_IBAN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EMail_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Telefono_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_BancoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankBranchText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ReferencesTabPage.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.MainTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTab.ResumeLayout(False)
        Me.MainToolStrip.ResumeLayout(False)
        Me.MainToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
