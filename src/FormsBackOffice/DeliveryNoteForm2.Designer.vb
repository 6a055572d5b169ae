Partial Class DeliveryNoteForm2
    Inherits CapaUtil.zFormBase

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
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Me.InvoiceDataSet = New CapaDatos_Gestion.DsFacturasGestion()
        Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.Bindings = New System.Windows.Forms.BindingSource(Me._components)
        Me.ReceiptBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.GeneralTabHelper = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.FirstTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.FourthTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Serie = New CapaUtil.TellaNoLabelFormat()
        Me.NumberLabel = New System.Windows.Forms.Label()
        Me.Num_Factura = New CapaUtil.TellaNoEditorNumerico()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.FechaLabel = New System.Windows.Forms.Label()
        Me.Fecha_Factura = New CapaUtil.TellaNoLabelFormat()
        Me.Fecha_Operacion = New CapaUtil.TellaNoLabelFormat()
        Me.Codigo_ClienteLabel = New System.Windows.Forms.Label()
        Me.Codigo_Cliente = New CapaUtil.TellaNoLabelFormat()
        Me.Nombre_Fiscal = New CapaUtil.TellaNoLabelAsociado()
        Me.Nombre_Comercial = New CapaUtil.TellaNoLabelAsociado()
        Me.NifClienteLabel = New System.Windows.Forms.Label()
        Me.Nif_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.PaymentFormLabel = New System.Windows.Forms.Label()
        Me.Forma_Pago = New CapaUtil.TellaNoLabelFormat()
        Me.CustomerLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.RemittanceTypeLabel = New System.Windows.Forms.Label()
        Me.Tipo_Remesa = New CapaUtil.TellaNoEditorNumerico()
        Me.SecondSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.ShippingLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Grid_Busq_Albaranes = New CapaUtil.TellaNoGrid()
        Me.Total_Base_Antes_DtoLabel = New System.Windows.Forms.Label()
        Me.Total_Base_Antes_Dto = New CapaUtil.TellaNoLabelFormat()
        Me.DescuentoLabel = New System.Windows.Forms.Label()
        Me.Importe_Dto = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Dto = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Dto_ProntoPago = New CapaUtil.TellaNoLabelFormat()
        Me.Importe_Dto_ProntoPago = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Financiacion = New CapaUtil.TellaNoLabelFormat()
        Me.Importe_Financiacion = New CapaUtil.TellaNoLabelFormat()
        Me.Base1 = New CapaUtil.TellaNoLabelFormat()
        Me.Base2 = New CapaUtil.TellaNoLabelFormat()
        Me.Base3 = New CapaUtil.TellaNoLabelFormat()
        Me.Base4 = New CapaUtil.TellaNoLabelFormat()
        Me.Base5 = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Iva1 = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Iva2 = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Iva3 = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Iva4 = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Iva5 = New CapaUtil.TellaNoLabelFormat()
        Me.Impor_Iva1 = New CapaUtil.TellaNoLabelFormat()
        Me.Impor_Iva2 = New CapaUtil.TellaNoLabelFormat()
        Me.Impor_Iva3 = New CapaUtil.TellaNoLabelFormat()
        Me.Impor_Iva4 = New CapaUtil.TellaNoLabelFormat()
        Me.Impor_Iva5 = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Rec1 = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Rec2 = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Rec3 = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Rec4 = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Rec5 = New CapaUtil.TellaNoLabelFormat()
        Me.Impor_Rec1 = New CapaUtil.TellaNoLabelFormat()
        Me.Impor_Rec2 = New CapaUtil.TellaNoLabelFormat()
        Me.Impor_Rec3 = New CapaUtil.TellaNoLabelFormat()
        Me.Impor_Rec4 = New CapaUtil.TellaNoLabelFormat()
        Me.Impor_Rec5 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Bases = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Ivas = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Rec = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Punto_Verde = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Reten_FiscalLabel = New System.Windows.Forms.Label()
        Me.Porcen_Reten_Fiscal = New CapaUtil.TellaNoLabelFormat()
        Me.Base_Reten_Fiscal = New CapaUtil.TellaNoLabelFormat()
        Me.Importe_Reten_Fiscal = New CapaUtil.TellaNoLabelFormat()
        Me.Porcen_Reten_ComercialLabel = New System.Windows.Forms.Label()
        Me.Porcen_Reten_Comercial = New CapaUtil.TellaNoLabelFormat()
        Me.Base_Reten_Comercial = New CapaUtil.TellaNoLabelFormat()
        Me.Importe_Reten_Comercial = New CapaUtil.TellaNoLabelFormat()
        Me.TotalLabel = New System.Windows.Forms.Label()
        Me.Total_Factura = New CapaUtil.TellaNoLabelFormat()
        Me.Total_A_LiquidarLabel = New System.Windows.Forms.Label()
        Me.Total_A_Liquidar = New CapaUtil.TellaNoLabelFormat()
        Me.Cobros_Total_PagadoLabel = New System.Windows.Forms.Label()
        Me.Cobros_Total_Pagado = New CapaUtil.TellaNoLabelFormat()
        Me.Cobros_Total_PendienteLabel = New System.Windows.Forms.Label()
        Me.Cobros_Total_Pendiente = New CapaUtil.TellaNoLabelFormat()
        Me.Grid_Resumen_Forma_Pago = New CapaUtil.TellaNoGrid()
        Me.Direccion1_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Direccion2_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.CP_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Poblacion_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Provincia_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Telefono1 = New CapaUtil.TellaNoLabelAsociado()
        Me.Telefono2 = New CapaUtil.TellaNoLabelAsociado()
        Me.TelefonoMovil = New CapaUtil.TellaNoLabelAsociado()
        Me.Fax = New CapaUtil.TellaNoLabelAsociado()
        Me.E_Mail = New CapaUtil.TellaNoLabelAsociado()
        Me.Direccion1_Envio = New CapaUtil.TellaNoLabelAsociado()
        Me.Direccion2_Envio = New CapaUtil.TellaNoLabelAsociado()
        Me.CP_Envio = New CapaUtil.TellaNoLabelAsociado()
        Me.Poblacion_Envio = New CapaUtil.TellaNoLabelAsociado()
        Me.Provincia_Envio = New CapaUtil.TellaNoLabelAsociado()
        Me.EMail_Envio = New CapaUtil.TellaNoLabelAsociado()
        Me.Telefono1_Envio = New CapaUtil.TellaNoLabelAsociado()
        Me.Telefono2_Envio = New CapaUtil.TellaNoLabelAsociado()
        Me.TelefonoMovil_Envio = New CapaUtil.TellaNoLabelAsociado()
        Me.Fax_Envio = New CapaUtil.TellaNoLabelAsociado()
        Me.DelegacionLabel = New System.Windows.Forms.Label()
        Me.Delegacion = New CapaUtil.TellaNoLabelFormat()
        Me.Nombre_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.Direccion1_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.Direccion2_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.CP_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.Poblacion_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.Provincia_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.EMail_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.Telefono1_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.Telefono2_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.TelefonoMovil_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.Fax_Delegacion = New CapaUtil.TellaNoLabelAsociado()
        Me.Fra_Rectidicada_Serie = New CapaUtil.TellaNoLabelAsociado()
        Me.Fra_Rectificada_NumFactura = New CapaUtil.TellaNoLabelFormat()
        Me.Fra_Rectificada_FechaLabel = New System.Windows.Forms.Label()
        Me.Fra_Rectificada_Fecha = New CapaUtil.TellaNoLabelFormat()
        Me.Fra_Rectificada_ImporteLabel = New System.Windows.Forms.Label()
        Me.Fra_Rectificada_Importe = New CapaUtil.TellaNoLabelFormat()
        Me.Fra_Rectificada_Concepto1Label = New System.Windows.Forms.Label()
        Me.Fra_Rectificada_Concepto1 = New CapaUtil.TellaNoLabelAsociado()
        Me.Fra_Rectificada_Concepto2Label = New System.Windows.Forms.Label()
        Me.Fra_Rectificada_Concepto2 = New CapaUtil.TellaNoLabelAsociado()
        Me.Fra_Rectificada_Concepto3Label = New System.Windows.Forms.Label()
        Me.Fra_Rectificada_Concepto3 = New CapaUtil.TellaNoLabelAsociado()
        Me.PanelPpal.SuspendLayout()
        CType(Me.GeneralTabHelper, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GeneralTabHelper.SuspendLayout()
        Me.FirstTabPage.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.UltraTabPageControl4.SuspendLayout()
        Me.UltraTabPageControl6.SuspendLayout()
        Me.FourthTabPage.SuspendLayout()
        Me.UltraTabPageControl7.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.Grid_Busq_Albaranes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Resumen_Forma_Pago, System.ComponentModel.ISupportInitialize).BeginInit()
        ' InvoiceBindingSource is not initialised in two steps: Mono builds a source's list only outside
        ' BeginInit/EndInit, and Bindings and ReceiptBindingSource need its relations at once.
        CType(Me.Bindings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceiptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InvoiceDataSet
        '
        Me.InvoiceDataSet.DataSetName = "DsFacturasGestion"
        Me.InvoiceDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InvoiceBindingSource
        '
        Me.InvoiceBindingSource.DataMember = "FacturasVenta_Cabecera"
        Me.InvoiceBindingSource.DataSource = Me.InvoiceDataSet
        '
        'Bindings
        '
        Me.Bindings.DataMember = "FK_FacturasVenta_Lineas_FacturasVenta_Cabecera"
        Me.Bindings.DataSource = Me.InvoiceBindingSource
        '
        'ReceiptBindingSource
        '
        Me.ReceiptBindingSource.DataMember = "FK_Facturasventa_Vto_Facturasventa_Cabecera"
        Me.ReceiptBindingSource.DataSource = Me.InvoiceBindingSource
        '
        'FirstTabPage
        '
        Me.FirstTabPage.Controls.Add(Me.Serie)
        Me.FirstTabPage.Controls.Add(Me.NumberLabel)
        Me.FirstTabPage.Controls.Add(Me.Num_Factura)
        Me.FirstTabPage.Controls.Add(Me.CodigoBuscar)
        Me.FirstTabPage.Controls.Add(Me.FechaLabel)
        Me.FirstTabPage.Controls.Add(Me.Fecha_Factura)
        Me.FirstTabPage.Controls.Add(Me.Fecha_Operacion)
        Me.FirstTabPage.Controls.Add(Me.Codigo_ClienteLabel)
        Me.FirstTabPage.Controls.Add(Me.Codigo_Cliente)
        Me.FirstTabPage.Controls.Add(Me.Nombre_Fiscal)
        Me.FirstTabPage.Controls.Add(Me.Nombre_Comercial)
        Me.FirstTabPage.Controls.Add(Me.NifClienteLabel)
        Me.FirstTabPage.Controls.Add(Me.Nif_Cliente)
        Me.FirstTabPage.Controls.Add(Me.PaymentFormLabel)
        Me.FirstTabPage.Controls.Add(Me.Forma_Pago)
        Me.FirstTabPage.Controls.Add(Me.CustomerLabel)
        Me.FirstTabPage.Controls.Add(Me.RemittanceTypeLabel)
        Me.FirstTabPage.Controls.Add(Me.Tipo_Remesa)
        Me.FirstTabPage.Controls.Add(Me.SecondSearchButton)
        Me.FirstTabPage.Controls.Add(Me.ShippingLabel)
        Me.FirstTabPage.Location = New System.Drawing.Point(1, 23)
        Me.FirstTabPage.Name = "FirstTabPage"
        Me.FirstTabPage.Size = New System.Drawing.Size(826, 444)
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.Grid_Busq_Albaranes)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(826, 444)
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.Total_Base_Antes_DtoLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.Total_Base_Antes_Dto)
        Me.UltraTabPageControl4.Controls.Add(Me.DescuentoLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.Importe_Dto)
        Me.UltraTabPageControl4.Controls.Add(Me.Porcen_Dto)
        Me.UltraTabPageControl4.Controls.Add(Me.Porcen_Dto_ProntoPago)
        Me.UltraTabPageControl4.Controls.Add(Me.Importe_Dto_ProntoPago)
        Me.UltraTabPageControl4.Controls.Add(Me.Porcen_Financiacion)
        Me.UltraTabPageControl4.Controls.Add(Me.Importe_Financiacion)
        Me.UltraTabPageControl4.Controls.Add(Me.Base1)
        Me.UltraTabPageControl4.Controls.Add(Me.Base2)
        Me.UltraTabPageControl4.Controls.Add(Me.Base3)
        Me.UltraTabPageControl4.Controls.Add(Me.Base4)
        Me.UltraTabPageControl4.Controls.Add(Me.Base5)
        Me.UltraTabPageControl4.Controls.Add(Me.Porcen_Iva1)
        Me.UltraTabPageControl4.Controls.Add(Me.Porcen_Iva2)
        Me.UltraTabPageControl4.Controls.Add(Me.Porcen_Iva3)
        Me.UltraTabPageControl4.Controls.Add(Me.Porcen_Iva4)
        Me.UltraTabPageControl4.Controls.Add(Me.Porcen_Iva5)
        Me.UltraTabPageControl4.Controls.Add(Me.Impor_Iva1)
        Me.UltraTabPageControl4.Controls.Add(Me.Impor_Iva2)
        Me.UltraTabPageControl4.Controls.Add(Me.Impor_Iva3)
        Me.UltraTabPageControl4.Controls.Add(Me.Impor_Iva4)
        Me.UltraTabPageControl4.Controls.Add(Me.Impor_Iva5)
        Me.UltraTabPageControl4.Controls.Add(Me.Porcen_Rec1)
        Me.UltraTabPageControl4.Controls.Add(Me.Porcen_Rec2)
        Me.UltraTabPageControl4.Controls.Add(Me.Porcen_Rec3)
        Me.UltraTabPageControl4.Controls.Add(Me.Porcen_Rec4)
        Me.UltraTabPageControl4.Controls.Add(Me.Porcen_Rec5)
        Me.UltraTabPageControl4.Controls.Add(Me.Impor_Rec1)
        Me.UltraTabPageControl4.Controls.Add(Me.Impor_Rec2)
        Me.UltraTabPageControl4.Controls.Add(Me.Impor_Rec3)
        Me.UltraTabPageControl4.Controls.Add(Me.Impor_Rec4)
        Me.UltraTabPageControl4.Controls.Add(Me.Impor_Rec5)
        Me.UltraTabPageControl4.Controls.Add(Me.Total_Bases)
        Me.UltraTabPageControl4.Controls.Add(Me.Total_Ivas)
        Me.UltraTabPageControl4.Controls.Add(Me.Total_Rec)
        Me.UltraTabPageControl4.Controls.Add(Me.Total_Punto_Verde)
        Me.UltraTabPageControl4.Controls.Add(Me.Porcen_Reten_FiscalLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.Porcen_Reten_Fiscal)
        Me.UltraTabPageControl4.Controls.Add(Me.Base_Reten_Fiscal)
        Me.UltraTabPageControl4.Controls.Add(Me.Importe_Reten_Fiscal)
        Me.UltraTabPageControl4.Controls.Add(Me.Porcen_Reten_ComercialLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.Porcen_Reten_Comercial)
        Me.UltraTabPageControl4.Controls.Add(Me.Base_Reten_Comercial)
        Me.UltraTabPageControl4.Controls.Add(Me.Importe_Reten_Comercial)
        Me.UltraTabPageControl4.Controls.Add(Me.TotalLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.Total_Factura)
        Me.UltraTabPageControl4.Controls.Add(Me.Total_A_LiquidarLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.Total_A_Liquidar)
        Me.UltraTabPageControl4.Controls.Add(Me.Cobros_Total_PagadoLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.Cobros_Total_Pagado)
        Me.UltraTabPageControl4.Controls.Add(Me.Cobros_Total_PendienteLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.Cobros_Total_Pendiente)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(826, 444)
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.Grid_Resumen_Forma_Pago)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(826, 444)
        '
        'FourthTabPage
        '
        Me.FourthTabPage.Controls.Add(Me.Direccion1_Cliente)
        Me.FourthTabPage.Controls.Add(Me.Direccion2_Cliente)
        Me.FourthTabPage.Controls.Add(Me.CP_Cliente)
        Me.FourthTabPage.Controls.Add(Me.Poblacion_Cliente)
        Me.FourthTabPage.Controls.Add(Me.Provincia_Cliente)
        Me.FourthTabPage.Controls.Add(Me.Telefono1)
        Me.FourthTabPage.Controls.Add(Me.Telefono2)
        Me.FourthTabPage.Controls.Add(Me.TelefonoMovil)
        Me.FourthTabPage.Controls.Add(Me.Fax)
        Me.FourthTabPage.Controls.Add(Me.E_Mail)
        Me.FourthTabPage.Controls.Add(Me.Direccion1_Envio)
        Me.FourthTabPage.Controls.Add(Me.Direccion2_Envio)
        Me.FourthTabPage.Controls.Add(Me.CP_Envio)
        Me.FourthTabPage.Controls.Add(Me.Poblacion_Envio)
        Me.FourthTabPage.Controls.Add(Me.Provincia_Envio)
        Me.FourthTabPage.Controls.Add(Me.EMail_Envio)
        Me.FourthTabPage.Controls.Add(Me.Telefono1_Envio)
        Me.FourthTabPage.Controls.Add(Me.Telefono2_Envio)
        Me.FourthTabPage.Controls.Add(Me.TelefonoMovil_Envio)
        Me.FourthTabPage.Controls.Add(Me.Fax_Envio)
        Me.FourthTabPage.Location = New System.Drawing.Point(1, 23)
        Me.FourthTabPage.Name = "FourthTabPage"
        Me.FourthTabPage.Size = New System.Drawing.Size(826, 444)
        '
        'UltraTabPageControl7
        '
        Me.UltraTabPageControl7.Controls.Add(Me.DelegacionLabel)
        Me.UltraTabPageControl7.Controls.Add(Me.Delegacion)
        Me.UltraTabPageControl7.Controls.Add(Me.Nombre_Delegacion)
        Me.UltraTabPageControl7.Controls.Add(Me.Direccion1_Delegacion)
        Me.UltraTabPageControl7.Controls.Add(Me.Direccion2_Delegacion)
        Me.UltraTabPageControl7.Controls.Add(Me.CP_Delegacion)
        Me.UltraTabPageControl7.Controls.Add(Me.Poblacion_Delegacion)
        Me.UltraTabPageControl7.Controls.Add(Me.Provincia_Delegacion)
        Me.UltraTabPageControl7.Controls.Add(Me.EMail_Delegacion)
        Me.UltraTabPageControl7.Controls.Add(Me.Telefono1_Delegacion)
        Me.UltraTabPageControl7.Controls.Add(Me.Telefono2_Delegacion)
        Me.UltraTabPageControl7.Controls.Add(Me.TelefonoMovil_Delegacion)
        Me.UltraTabPageControl7.Controls.Add(Me.Fax_Delegacion)
        Me.UltraTabPageControl7.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Size = New System.Drawing.Size(826, 444)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.Fra_Rectidicada_Serie)
        Me.UltraTabPageControl2.Controls.Add(Me.Fra_Rectificada_NumFactura)
        Me.UltraTabPageControl2.Controls.Add(Me.Fra_Rectificada_FechaLabel)
        Me.UltraTabPageControl2.Controls.Add(Me.Fra_Rectificada_Fecha)
        Me.UltraTabPageControl2.Controls.Add(Me.Fra_Rectificada_ImporteLabel)
        Me.UltraTabPageControl2.Controls.Add(Me.Fra_Rectificada_Importe)
        Me.UltraTabPageControl2.Controls.Add(Me.Fra_Rectificada_Concepto1Label)
        Me.UltraTabPageControl2.Controls.Add(Me.Fra_Rectificada_Concepto1)
        Me.UltraTabPageControl2.Controls.Add(Me.Fra_Rectificada_Concepto2Label)
        Me.UltraTabPageControl2.Controls.Add(Me.Fra_Rectificada_Concepto2)
        Me.UltraTabPageControl2.Controls.Add(Me.Fra_Rectificada_Concepto3Label)
        Me.UltraTabPageControl2.Controls.Add(Me.Fra_Rectificada_Concepto3)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(826, 444)
        '
        'GeneralTabHelper
        '
        Me.GeneralTabHelper.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.GeneralTabHelper.Controls.Add(Me.FirstTabPage)
        Me.GeneralTabHelper.Controls.Add(Me.UltraTabPageControl3)
        Me.GeneralTabHelper.Controls.Add(Me.UltraTabPageControl4)
        Me.GeneralTabHelper.Controls.Add(Me.UltraTabPageControl6)
        Me.GeneralTabHelper.Controls.Add(Me.FourthTabPage)
        Me.GeneralTabHelper.Controls.Add(Me.UltraTabPageControl7)
        Me.GeneralTabHelper.Controls.Add(Me.UltraTabPageControl2)
        Me.GeneralTabHelper.Location = New System.Drawing.Point(12, 40)
        Me.GeneralTabHelper.Name = "GeneralTabHelper"
        Me.GeneralTabHelper.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.GeneralTabHelper.Size = New System.Drawing.Size(830, 470)
        Me.GeneralTabHelper.TabIndex = 0
        UltraTab1.TabPage = Me.FirstTabPage
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.UltraTabPageControl3
        UltraTab2.Text = "Albaranes"
        UltraTab3.TabPage = Me.UltraTabPageControl4
        UltraTab3.Text = "Totales"
        UltraTab4.TabPage = Me.UltraTabPageControl6
        UltraTab4.Text = "Vencimientos"
        UltraTab5.TabPage = Me.FourthTabPage
        UltraTab5.Text = "Direcciones"
        UltraTab6.TabPage = Me.UltraTabPageControl7
        UltraTab6.Text = "Delegación"
        UltraTab7.TabPage = Me.UltraTabPageControl2
        UltraTab7.Text = "Factura rectificada"
        Me.GeneralTabHelper.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6, UltraTab7})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(826, 444)
        '
        'Serie
        '
        Me.Serie.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Serie", True))
        Me.Serie.Location = New System.Drawing.Point(162, 12)
        Me.Serie.Name = "Serie"
        Me.Serie.Size = New System.Drawing.Size(120, 20)
        Me.Serie.TabIndex = 0
        '
        'NumberLabel
        '
        Me.NumberLabel.Location = New System.Drawing.Point(12, 42)
        Me.NumberLabel.Name = "NumberLabel"
        Me.NumberLabel.Size = New System.Drawing.Size(140, 18)
        Me.NumberLabel.TabIndex = 1
        Me.NumberLabel.Text = "Número"
        '
        'Num_Factura
        '
        Me.Num_Factura.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Num_Factura", True))
        Me.Num_Factura.Location = New System.Drawing.Point(162, 39)
        Me.Num_Factura.Name = "Num_Factura"
        Me.Num_Factura.Size = New System.Drawing.Size(100, 22)
        Me.Num_Factura.TabIndex = 2
        '
        'CodigoBuscar
        '
        Me.CodigoBuscar.Location = New System.Drawing.Point(392, 66)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 3
        Me.CodigoBuscar.Text = "..."
        '
        'FechaLabel
        '
        Me.FechaLabel.Location = New System.Drawing.Point(12, 69)
        Me.FechaLabel.Name = "FechaLabel"
        Me.FechaLabel.Size = New System.Drawing.Size(140, 18)
        Me.FechaLabel.TabIndex = 4
        Me.FechaLabel.Text = "Fecha"
        '
        'Fecha_Factura
        '
        Me.Fecha_Factura.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Fecha_Factura", True))
        Me.Fecha_Factura.Location = New System.Drawing.Point(162, 66)
        Me.Fecha_Factura.Name = "Fecha_Factura"
        Me.Fecha_Factura.Size = New System.Drawing.Size(120, 20)
        Me.Fecha_Factura.TabIndex = 5
        '
        'Fecha_Operacion
        '
        Me.Fecha_Operacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Fecha_Operacion", True))
        Me.Fecha_Operacion.Location = New System.Drawing.Point(162, 93)
        Me.Fecha_Operacion.Name = "Fecha_Operacion"
        Me.Fecha_Operacion.Size = New System.Drawing.Size(120, 20)
        Me.Fecha_Operacion.TabIndex = 6
        '
        'Codigo_ClienteLabel
        '
        Me.Codigo_ClienteLabel.Location = New System.Drawing.Point(12, 123)
        Me.Codigo_ClienteLabel.Name = "Codigo_ClienteLabel"
        Me.Codigo_ClienteLabel.Size = New System.Drawing.Size(140, 18)
        Me.Codigo_ClienteLabel.TabIndex = 7
        Me.Codigo_ClienteLabel.Text = "Cliente"
        '
        'Codigo_Cliente
        '
        Me.Codigo_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Codigo_Cliente", True))
        Me.Codigo_Cliente.Location = New System.Drawing.Point(162, 120)
        Me.Codigo_Cliente.Name = "Codigo_Cliente"
        Me.Codigo_Cliente.Size = New System.Drawing.Size(120, 20)
        Me.Codigo_Cliente.TabIndex = 8
        '
        'Nombre_Fiscal
        '
        Me.Nombre_Fiscal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Nombre_Fiscal", True))
        Me.Nombre_Fiscal.Location = New System.Drawing.Point(162, 147)
        Me.Nombre_Fiscal.Name = "Nombre_Fiscal"
        Me.Nombre_Fiscal.Size = New System.Drawing.Size(220, 20)
        Me.Nombre_Fiscal.TabIndex = 9
        '
        'Nombre_Comercial
        '
        Me.Nombre_Comercial.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Nombre_Comercial", True))
        Me.Nombre_Comercial.Location = New System.Drawing.Point(162, 174)
        Me.Nombre_Comercial.Name = "Nombre_Comercial"
        Me.Nombre_Comercial.Size = New System.Drawing.Size(220, 20)
        Me.Nombre_Comercial.TabIndex = 10
        '
        'NifClienteLabel
        '
        Me.NifClienteLabel.Location = New System.Drawing.Point(12, 204)
        Me.NifClienteLabel.Name = "NifClienteLabel"
        Me.NifClienteLabel.Size = New System.Drawing.Size(140, 18)
        Me.NifClienteLabel.TabIndex = 11
        Me.NifClienteLabel.Text = "NIF"
        '
        'Nif_Cliente
        '
        Me.Nif_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Nif_Cliente", True))
        Me.Nif_Cliente.Location = New System.Drawing.Point(162, 201)
        Me.Nif_Cliente.Name = "Nif_Cliente"
        Me.Nif_Cliente.Size = New System.Drawing.Size(220, 20)
        Me.Nif_Cliente.TabIndex = 12
        '
        'PaymentFormLabel
        '
        Me.PaymentFormLabel.Location = New System.Drawing.Point(12, 231)
        Me.PaymentFormLabel.Name = "PaymentFormLabel"
        Me.PaymentFormLabel.Size = New System.Drawing.Size(140, 18)
        Me.PaymentFormLabel.TabIndex = 13
        Me.PaymentFormLabel.Text = "Forma de pago"
        '
        'Forma_Pago
        '
        Me.Forma_Pago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Forma_Pago", True))
        Me.Forma_Pago.Location = New System.Drawing.Point(162, 228)
        Me.Forma_Pago.Name = "Forma_Pago"
        Me.Forma_Pago.Size = New System.Drawing.Size(120, 20)
        Me.Forma_Pago.TabIndex = 14
        '
        'CustomerLabel
        '
        Me.CustomerLabel.Location = New System.Drawing.Point(162, 255)
        Me.CustomerLabel.Name = "CustomerLabel"
        Me.CustomerLabel.Size = New System.Drawing.Size(220, 20)
        Me.CustomerLabel.TabIndex = 15
        '
        'RemittanceTypeLabel
        '
        Me.RemittanceTypeLabel.Location = New System.Drawing.Point(12, 285)
        Me.RemittanceTypeLabel.Name = "RemittanceTypeLabel"
        Me.RemittanceTypeLabel.Size = New System.Drawing.Size(140, 18)
        Me.RemittanceTypeLabel.TabIndex = 16
        Me.RemittanceTypeLabel.Text = "Tipo de remesa"
        '
        'Tipo_Remesa
        '
        Me.Tipo_Remesa.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Tipo_Remesa", True))
        Me.Tipo_Remesa.Location = New System.Drawing.Point(162, 282)
        Me.Tipo_Remesa.Name = "Tipo_Remesa"
        Me.Tipo_Remesa.Size = New System.Drawing.Size(100, 22)
        Me.Tipo_Remesa.TabIndex = 17
        '
        'SecondSearchButton
        '
        Me.SecondSearchButton.Location = New System.Drawing.Point(392, 309)
        Me.SecondSearchButton.Name = "SecondSearchButton"
        Me.SecondSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.SecondSearchButton.TabIndex = 18
        Me.SecondSearchButton.Text = "..."
        '
        'ShippingLabel
        '
        Me.ShippingLabel.Location = New System.Drawing.Point(162, 309)
        Me.ShippingLabel.Name = "ShippingLabel"
        Me.ShippingLabel.Size = New System.Drawing.Size(220, 20)
        Me.ShippingLabel.TabIndex = 19
        '
        'Grid_Busq_Albaranes
        '
        Me.Grid_Busq_Albaranes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid_Busq_Albaranes.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid_Busq_Albaranes.DataSource = Me.Bindings
        Me.Grid_Busq_Albaranes.Name = "Grid_Busq_Albaranes"
        Me.Grid_Busq_Albaranes.TabIndex = 20
        '
        'Total_Base_Antes_DtoLabel
        '
        Me.Total_Base_Antes_DtoLabel.Location = New System.Drawing.Point(12, 15)
        Me.Total_Base_Antes_DtoLabel.Name = "Total_Base_Antes_DtoLabel"
        Me.Total_Base_Antes_DtoLabel.Size = New System.Drawing.Size(140, 18)
        Me.Total_Base_Antes_DtoLabel.TabIndex = 21
        Me.Total_Base_Antes_DtoLabel.Text = "Base antes de dto."
        '
        'Total_Base_Antes_Dto
        '
        Me.Total_Base_Antes_Dto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Total_Base_Antes_Dto", True))
        Me.Total_Base_Antes_Dto.Location = New System.Drawing.Point(162, 12)
        Me.Total_Base_Antes_Dto.Name = "Total_Base_Antes_Dto"
        Me.Total_Base_Antes_Dto.Size = New System.Drawing.Size(120, 20)
        Me.Total_Base_Antes_Dto.TabIndex = 22
        '
        'DescuentoLabel
        '
        Me.DescuentoLabel.Location = New System.Drawing.Point(12, 42)
        Me.DescuentoLabel.Name = "DescuentoLabel"
        Me.DescuentoLabel.Size = New System.Drawing.Size(140, 18)
        Me.DescuentoLabel.TabIndex = 23
        Me.DescuentoLabel.Text = "Descuento"
        '
        'Importe_Dto
        '
        Me.Importe_Dto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Importe_Dto", True))
        Me.Importe_Dto.Location = New System.Drawing.Point(162, 39)
        Me.Importe_Dto.Name = "Importe_Dto"
        Me.Importe_Dto.Size = New System.Drawing.Size(120, 20)
        Me.Importe_Dto.TabIndex = 24
        '
        'Porcen_Dto
        '
        Me.Porcen_Dto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Porcen_Dto", True))
        Me.Porcen_Dto.Location = New System.Drawing.Point(162, 66)
        Me.Porcen_Dto.Name = "Porcen_Dto"
        Me.Porcen_Dto.Size = New System.Drawing.Size(120, 20)
        Me.Porcen_Dto.TabIndex = 25
        '
        'Porcen_Dto_ProntoPago
        '
        Me.Porcen_Dto_ProntoPago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Porcen_Dto_ProntoPago", True))
        Me.Porcen_Dto_ProntoPago.Location = New System.Drawing.Point(162, 93)
        Me.Porcen_Dto_ProntoPago.Name = "Porcen_Dto_ProntoPago"
        Me.Porcen_Dto_ProntoPago.Size = New System.Drawing.Size(120, 20)
        Me.Porcen_Dto_ProntoPago.TabIndex = 26
        '
        'Importe_Dto_ProntoPago
        '
        Me.Importe_Dto_ProntoPago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Importe_Dto_ProntoPago", True))
        Me.Importe_Dto_ProntoPago.Location = New System.Drawing.Point(162, 120)
        Me.Importe_Dto_ProntoPago.Name = "Importe_Dto_ProntoPago"
        Me.Importe_Dto_ProntoPago.Size = New System.Drawing.Size(120, 20)
        Me.Importe_Dto_ProntoPago.TabIndex = 27
        '
        'Porcen_Financiacion
        '
        Me.Porcen_Financiacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Porcen_Financiacion", True))
        Me.Porcen_Financiacion.Location = New System.Drawing.Point(162, 147)
        Me.Porcen_Financiacion.Name = "Porcen_Financiacion"
        Me.Porcen_Financiacion.Size = New System.Drawing.Size(120, 20)
        Me.Porcen_Financiacion.TabIndex = 28
        '
        'Importe_Financiacion
        '
        Me.Importe_Financiacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Importe_Financiacion", True))
        Me.Importe_Financiacion.Location = New System.Drawing.Point(162, 174)
        Me.Importe_Financiacion.Name = "Importe_Financiacion"
        Me.Importe_Financiacion.Size = New System.Drawing.Size(120, 20)
        Me.Importe_Financiacion.TabIndex = 29
        '
        'Base1
        '
        Me.Base1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Base1", True))
        Me.Base1.Location = New System.Drawing.Point(162, 201)
        Me.Base1.Name = "Base1"
        Me.Base1.Size = New System.Drawing.Size(120, 20)
        Me.Base1.TabIndex = 30
        '
        'Base2
        '
        Me.Base2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Base2", True))
        Me.Base2.Location = New System.Drawing.Point(162, 228)
        Me.Base2.Name = "Base2"
        Me.Base2.Size = New System.Drawing.Size(120, 20)
        Me.Base2.TabIndex = 31
        '
        'Base3
        '
        Me.Base3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Base3", True))
        Me.Base3.Location = New System.Drawing.Point(162, 255)
        Me.Base3.Name = "Base3"
        Me.Base3.Size = New System.Drawing.Size(120, 20)
        Me.Base3.TabIndex = 32
        '
        'Base4
        '
        Me.Base4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Base4", True))
        Me.Base4.Location = New System.Drawing.Point(162, 282)
        Me.Base4.Name = "Base4"
        Me.Base4.Size = New System.Drawing.Size(120, 20)
        Me.Base4.TabIndex = 33
        '
        'Base5
        '
        Me.Base5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Base5", True))
        Me.Base5.Location = New System.Drawing.Point(162, 309)
        Me.Base5.Name = "Base5"
        Me.Base5.Size = New System.Drawing.Size(120, 20)
        Me.Base5.TabIndex = 34
        '
        'Porcen_Iva1
        '
        Me.Porcen_Iva1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Porcen_Iva1", True))
        Me.Porcen_Iva1.Location = New System.Drawing.Point(162, 336)
        Me.Porcen_Iva1.Name = "Porcen_Iva1"
        Me.Porcen_Iva1.Size = New System.Drawing.Size(120, 20)
        Me.Porcen_Iva1.TabIndex = 35
        '
        'Porcen_Iva2
        '
        Me.Porcen_Iva2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Porcen_Iva2", True))
        Me.Porcen_Iva2.Location = New System.Drawing.Point(162, 363)
        Me.Porcen_Iva2.Name = "Porcen_Iva2"
        Me.Porcen_Iva2.Size = New System.Drawing.Size(120, 20)
        Me.Porcen_Iva2.TabIndex = 36
        '
        'Porcen_Iva3
        '
        Me.Porcen_Iva3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Porcen_Iva3", True))
        Me.Porcen_Iva3.Location = New System.Drawing.Point(162, 390)
        Me.Porcen_Iva3.Name = "Porcen_Iva3"
        Me.Porcen_Iva3.Size = New System.Drawing.Size(120, 20)
        Me.Porcen_Iva3.TabIndex = 37
        '
        'Porcen_Iva4
        '
        Me.Porcen_Iva4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Porcen_Iva4", True))
        Me.Porcen_Iva4.Location = New System.Drawing.Point(432, 12)
        Me.Porcen_Iva4.Name = "Porcen_Iva4"
        Me.Porcen_Iva4.Size = New System.Drawing.Size(120, 20)
        Me.Porcen_Iva4.TabIndex = 38
        '
        'Porcen_Iva5
        '
        Me.Porcen_Iva5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Porcen_Iva5", True))
        Me.Porcen_Iva5.Location = New System.Drawing.Point(432, 39)
        Me.Porcen_Iva5.Name = "Porcen_Iva5"
        Me.Porcen_Iva5.Size = New System.Drawing.Size(120, 20)
        Me.Porcen_Iva5.TabIndex = 39
        '
        'Impor_Iva1
        '
        Me.Impor_Iva1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Impor_Iva1", True))
        Me.Impor_Iva1.Location = New System.Drawing.Point(432, 66)
        Me.Impor_Iva1.Name = "Impor_Iva1"
        Me.Impor_Iva1.Size = New System.Drawing.Size(120, 20)
        Me.Impor_Iva1.TabIndex = 40
        '
        'Impor_Iva2
        '
        Me.Impor_Iva2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Impor_Iva2", True))
        Me.Impor_Iva2.Location = New System.Drawing.Point(432, 93)
        Me.Impor_Iva2.Name = "Impor_Iva2"
        Me.Impor_Iva2.Size = New System.Drawing.Size(120, 20)
        Me.Impor_Iva2.TabIndex = 41
        '
        'Impor_Iva3
        '
        Me.Impor_Iva3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Impor_Iva3", True))
        Me.Impor_Iva3.Location = New System.Drawing.Point(432, 120)
        Me.Impor_Iva3.Name = "Impor_Iva3"
        Me.Impor_Iva3.Size = New System.Drawing.Size(120, 20)
        Me.Impor_Iva3.TabIndex = 42
        '
        'Impor_Iva4
        '
        Me.Impor_Iva4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Impor_Iva4", True))
        Me.Impor_Iva4.Location = New System.Drawing.Point(432, 147)
        Me.Impor_Iva4.Name = "Impor_Iva4"
        Me.Impor_Iva4.Size = New System.Drawing.Size(120, 20)
        Me.Impor_Iva4.TabIndex = 43
        '
        'Impor_Iva5
        '
        Me.Impor_Iva5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Impor_Iva5", True))
        Me.Impor_Iva5.Location = New System.Drawing.Point(432, 174)
        Me.Impor_Iva5.Name = "Impor_Iva5"
        Me.Impor_Iva5.Size = New System.Drawing.Size(120, 20)
        Me.Impor_Iva5.TabIndex = 44
        '
        'Porcen_Rec1
        '
        Me.Porcen_Rec1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Porcen_Rec1", True))
        Me.Porcen_Rec1.Location = New System.Drawing.Point(432, 201)
        Me.Porcen_Rec1.Name = "Porcen_Rec1"
        Me.Porcen_Rec1.Size = New System.Drawing.Size(120, 20)
        Me.Porcen_Rec1.TabIndex = 45
        '
        'Porcen_Rec2
        '
        Me.Porcen_Rec2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Porcen_Rec2", True))
        Me.Porcen_Rec2.Location = New System.Drawing.Point(432, 228)
        Me.Porcen_Rec2.Name = "Porcen_Rec2"
        Me.Porcen_Rec2.Size = New System.Drawing.Size(120, 20)
        Me.Porcen_Rec2.TabIndex = 46
        '
        'Porcen_Rec3
        '
        Me.Porcen_Rec3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Porcen_Rec3", True))
        Me.Porcen_Rec3.Location = New System.Drawing.Point(432, 255)
        Me.Porcen_Rec3.Name = "Porcen_Rec3"
        Me.Porcen_Rec3.Size = New System.Drawing.Size(120, 20)
        Me.Porcen_Rec3.TabIndex = 47
        '
        'Porcen_Rec4
        '
        Me.Porcen_Rec4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Porcen_Rec4", True))
        Me.Porcen_Rec4.Location = New System.Drawing.Point(432, 282)
        Me.Porcen_Rec4.Name = "Porcen_Rec4"
        Me.Porcen_Rec4.Size = New System.Drawing.Size(120, 20)
        Me.Porcen_Rec4.TabIndex = 48
        '
        'Porcen_Rec5
        '
        Me.Porcen_Rec5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Porcen_Rec5", True))
        Me.Porcen_Rec5.Location = New System.Drawing.Point(432, 309)
        Me.Porcen_Rec5.Name = "Porcen_Rec5"
        Me.Porcen_Rec5.Size = New System.Drawing.Size(120, 20)
        Me.Porcen_Rec5.TabIndex = 49
        '
        'Impor_Rec1
        '
        Me.Impor_Rec1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Impor_Rec1", True))
        Me.Impor_Rec1.Location = New System.Drawing.Point(432, 336)
        Me.Impor_Rec1.Name = "Impor_Rec1"
        Me.Impor_Rec1.Size = New System.Drawing.Size(120, 20)
        Me.Impor_Rec1.TabIndex = 50
        '
        'Impor_Rec2
        '
        Me.Impor_Rec2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Impor_Rec2", True))
        Me.Impor_Rec2.Location = New System.Drawing.Point(432, 363)
        Me.Impor_Rec2.Name = "Impor_Rec2"
        Me.Impor_Rec2.Size = New System.Drawing.Size(120, 20)
        Me.Impor_Rec2.TabIndex = 51
        '
        'Impor_Rec3
        '
        Me.Impor_Rec3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Impor_Rec3", True))
        Me.Impor_Rec3.Location = New System.Drawing.Point(432, 390)
        Me.Impor_Rec3.Name = "Impor_Rec3"
        Me.Impor_Rec3.Size = New System.Drawing.Size(120, 20)
        Me.Impor_Rec3.TabIndex = 52
        '
        'Impor_Rec4
        '
        Me.Impor_Rec4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Impor_Rec4", True))
        Me.Impor_Rec4.Location = New System.Drawing.Point(702, 12)
        Me.Impor_Rec4.Name = "Impor_Rec4"
        Me.Impor_Rec4.Size = New System.Drawing.Size(120, 20)
        Me.Impor_Rec4.TabIndex = 53
        '
        'Impor_Rec5
        '
        Me.Impor_Rec5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Impor_Rec5", True))
        Me.Impor_Rec5.Location = New System.Drawing.Point(702, 39)
        Me.Impor_Rec5.Name = "Impor_Rec5"
        Me.Impor_Rec5.Size = New System.Drawing.Size(120, 20)
        Me.Impor_Rec5.TabIndex = 54
        '
        'Total_Bases
        '
        Me.Total_Bases.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Total_Bases", True))
        Me.Total_Bases.Location = New System.Drawing.Point(702, 66)
        Me.Total_Bases.Name = "Total_Bases"
        Me.Total_Bases.Size = New System.Drawing.Size(120, 20)
        Me.Total_Bases.TabIndex = 55
        '
        'Total_Ivas
        '
        Me.Total_Ivas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Total_Ivas", True))
        Me.Total_Ivas.Location = New System.Drawing.Point(702, 93)
        Me.Total_Ivas.Name = "Total_Ivas"
        Me.Total_Ivas.Size = New System.Drawing.Size(120, 20)
        Me.Total_Ivas.TabIndex = 56
        '
        'Total_Rec
        '
        Me.Total_Rec.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Total_Rec", True))
        Me.Total_Rec.Location = New System.Drawing.Point(702, 120)
        Me.Total_Rec.Name = "Total_Rec"
        Me.Total_Rec.Size = New System.Drawing.Size(120, 20)
        Me.Total_Rec.TabIndex = 57
        '
        'Total_Punto_Verde
        '
        Me.Total_Punto_Verde.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Total_Punto_Verde", True))
        Me.Total_Punto_Verde.Location = New System.Drawing.Point(702, 147)
        Me.Total_Punto_Verde.Name = "Total_Punto_Verde"
        Me.Total_Punto_Verde.Size = New System.Drawing.Size(120, 20)
        Me.Total_Punto_Verde.TabIndex = 58
        '
        'Porcen_Reten_FiscalLabel
        '
        Me.Porcen_Reten_FiscalLabel.Location = New System.Drawing.Point(552, 177)
        Me.Porcen_Reten_FiscalLabel.Name = "Porcen_Reten_FiscalLabel"
        Me.Porcen_Reten_FiscalLabel.Size = New System.Drawing.Size(140, 18)
        Me.Porcen_Reten_FiscalLabel.TabIndex = 59
        Me.Porcen_Reten_FiscalLabel.Text = "% Retención fiscal"
        '
        'Porcen_Reten_Fiscal
        '
        Me.Porcen_Reten_Fiscal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Porcen_Reten_Fiscal", True))
        Me.Porcen_Reten_Fiscal.Location = New System.Drawing.Point(702, 174)
        Me.Porcen_Reten_Fiscal.Name = "Porcen_Reten_Fiscal"
        Me.Porcen_Reten_Fiscal.Size = New System.Drawing.Size(120, 20)
        Me.Porcen_Reten_Fiscal.TabIndex = 60
        '
        'Base_Reten_Fiscal
        '
        Me.Base_Reten_Fiscal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Base_Reten_Fiscal", True))
        Me.Base_Reten_Fiscal.Location = New System.Drawing.Point(702, 201)
        Me.Base_Reten_Fiscal.Name = "Base_Reten_Fiscal"
        Me.Base_Reten_Fiscal.Size = New System.Drawing.Size(120, 20)
        Me.Base_Reten_Fiscal.TabIndex = 61
        '
        'Importe_Reten_Fiscal
        '
        Me.Importe_Reten_Fiscal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Importe_Reten_Fiscal", True))
        Me.Importe_Reten_Fiscal.Location = New System.Drawing.Point(702, 228)
        Me.Importe_Reten_Fiscal.Name = "Importe_Reten_Fiscal"
        Me.Importe_Reten_Fiscal.Size = New System.Drawing.Size(120, 20)
        Me.Importe_Reten_Fiscal.TabIndex = 62
        '
        'Porcen_Reten_ComercialLabel
        '
        Me.Porcen_Reten_ComercialLabel.Location = New System.Drawing.Point(552, 258)
        Me.Porcen_Reten_ComercialLabel.Name = "Porcen_Reten_ComercialLabel"
        Me.Porcen_Reten_ComercialLabel.Size = New System.Drawing.Size(140, 18)
        Me.Porcen_Reten_ComercialLabel.TabIndex = 63
        Me.Porcen_Reten_ComercialLabel.Text = "% Retención comercial"
        '
        'Porcen_Reten_Comercial
        '
        Me.Porcen_Reten_Comercial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Porcen_Reten_Comercial", True))
        Me.Porcen_Reten_Comercial.Location = New System.Drawing.Point(702, 255)
        Me.Porcen_Reten_Comercial.Name = "Porcen_Reten_Comercial"
        Me.Porcen_Reten_Comercial.Size = New System.Drawing.Size(120, 20)
        Me.Porcen_Reten_Comercial.TabIndex = 64
        '
        'Base_Reten_Comercial
        '
        Me.Base_Reten_Comercial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Base_Reten_Comercial", True))
        Me.Base_Reten_Comercial.Location = New System.Drawing.Point(702, 282)
        Me.Base_Reten_Comercial.Name = "Base_Reten_Comercial"
        Me.Base_Reten_Comercial.Size = New System.Drawing.Size(120, 20)
        Me.Base_Reten_Comercial.TabIndex = 65
        '
        'Importe_Reten_Comercial
        '
        Me.Importe_Reten_Comercial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Importe_Reten_Comercial", True))
        Me.Importe_Reten_Comercial.Location = New System.Drawing.Point(702, 309)
        Me.Importe_Reten_Comercial.Name = "Importe_Reten_Comercial"
        Me.Importe_Reten_Comercial.Size = New System.Drawing.Size(120, 20)
        Me.Importe_Reten_Comercial.TabIndex = 66
        '
        'TotalLabel
        '
        Me.TotalLabel.Location = New System.Drawing.Point(552, 339)
        Me.TotalLabel.Name = "TotalLabel"
        Me.TotalLabel.Size = New System.Drawing.Size(140, 18)
        Me.TotalLabel.TabIndex = 67
        Me.TotalLabel.Text = "Total factura"
        '
        'Total_Factura
        '
        Me.Total_Factura.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Total_Factura", True))
        Me.Total_Factura.Location = New System.Drawing.Point(702, 336)
        Me.Total_Factura.Name = "Total_Factura"
        Me.Total_Factura.Size = New System.Drawing.Size(120, 20)
        Me.Total_Factura.TabIndex = 68
        '
        'Total_A_LiquidarLabel
        '
        Me.Total_A_LiquidarLabel.Location = New System.Drawing.Point(552, 366)
        Me.Total_A_LiquidarLabel.Name = "Total_A_LiquidarLabel"
        Me.Total_A_LiquidarLabel.Size = New System.Drawing.Size(140, 18)
        Me.Total_A_LiquidarLabel.TabIndex = 69
        Me.Total_A_LiquidarLabel.Text = "Total a liquidar"
        '
        'Total_A_Liquidar
        '
        Me.Total_A_Liquidar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Total_A_Liquidar", True))
        Me.Total_A_Liquidar.Location = New System.Drawing.Point(702, 363)
        Me.Total_A_Liquidar.Name = "Total_A_Liquidar"
        Me.Total_A_Liquidar.Size = New System.Drawing.Size(120, 20)
        Me.Total_A_Liquidar.TabIndex = 70
        '
        'Cobros_Total_PagadoLabel
        '
        Me.Cobros_Total_PagadoLabel.Location = New System.Drawing.Point(552, 393)
        Me.Cobros_Total_PagadoLabel.Name = "Cobros_Total_PagadoLabel"
        Me.Cobros_Total_PagadoLabel.Size = New System.Drawing.Size(140, 18)
        Me.Cobros_Total_PagadoLabel.TabIndex = 71
        Me.Cobros_Total_PagadoLabel.Text = "Cobrado"
        '
        'Cobros_Total_Pagado
        '
        Me.Cobros_Total_Pagado.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Cobros_Total_Pagado", True))
        Me.Cobros_Total_Pagado.Location = New System.Drawing.Point(702, 390)
        Me.Cobros_Total_Pagado.Name = "Cobros_Total_Pagado"
        Me.Cobros_Total_Pagado.Size = New System.Drawing.Size(120, 20)
        Me.Cobros_Total_Pagado.TabIndex = 72
        '
        'Cobros_Total_PendienteLabel
        '
        Me.Cobros_Total_PendienteLabel.Location = New System.Drawing.Point(822, 15)
        Me.Cobros_Total_PendienteLabel.Name = "Cobros_Total_PendienteLabel"
        Me.Cobros_Total_PendienteLabel.Size = New System.Drawing.Size(140, 18)
        Me.Cobros_Total_PendienteLabel.TabIndex = 73
        Me.Cobros_Total_PendienteLabel.Text = "Pendiente"
        '
        'Cobros_Total_Pendiente
        '
        Me.Cobros_Total_Pendiente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Cobros_Total_Pendiente", True))
        Me.Cobros_Total_Pendiente.Location = New System.Drawing.Point(972, 12)
        Me.Cobros_Total_Pendiente.Name = "Cobros_Total_Pendiente"
        Me.Cobros_Total_Pendiente.Size = New System.Drawing.Size(120, 20)
        Me.Cobros_Total_Pendiente.TabIndex = 74
        '
        'Grid_Resumen_Forma_Pago
        '
        Me.Grid_Resumen_Forma_Pago.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid_Resumen_Forma_Pago.DataSource = Me.ReceiptBindingSource
        Me.Grid_Resumen_Forma_Pago.Name = "Grid_Resumen_Forma_Pago"
        Me.Grid_Resumen_Forma_Pago.TabIndex = 75
        '
        'Direccion1_Cliente
        '
        Me.Direccion1_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Direccion1_Cliente", True))
        Me.Direccion1_Cliente.Location = New System.Drawing.Point(162, 12)
        Me.Direccion1_Cliente.Name = "Direccion1_Cliente"
        Me.Direccion1_Cliente.Size = New System.Drawing.Size(220, 20)
        Me.Direccion1_Cliente.TabIndex = 76
        '
        'Direccion2_Cliente
        '
        Me.Direccion2_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Direccion2_Cliente", True))
        Me.Direccion2_Cliente.Location = New System.Drawing.Point(162, 39)
        Me.Direccion2_Cliente.Name = "Direccion2_Cliente"
        Me.Direccion2_Cliente.Size = New System.Drawing.Size(220, 20)
        Me.Direccion2_Cliente.TabIndex = 77
        '
        'CP_Cliente
        '
        Me.CP_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "CP_Cliente", True))
        Me.CP_Cliente.Location = New System.Drawing.Point(162, 66)
        Me.CP_Cliente.Name = "CP_Cliente"
        Me.CP_Cliente.Size = New System.Drawing.Size(220, 20)
        Me.CP_Cliente.TabIndex = 78
        '
        'Poblacion_Cliente
        '
        Me.Poblacion_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Poblacion_Cliente", True))
        Me.Poblacion_Cliente.Location = New System.Drawing.Point(162, 93)
        Me.Poblacion_Cliente.Name = "Poblacion_Cliente"
        Me.Poblacion_Cliente.Size = New System.Drawing.Size(220, 20)
        Me.Poblacion_Cliente.TabIndex = 79
        '
        'Provincia_Cliente
        '
        Me.Provincia_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Provincia_Cliente", True))
        Me.Provincia_Cliente.Location = New System.Drawing.Point(162, 120)
        Me.Provincia_Cliente.Name = "Provincia_Cliente"
        Me.Provincia_Cliente.Size = New System.Drawing.Size(220, 20)
        Me.Provincia_Cliente.TabIndex = 80
        '
        'Telefono1
        '
        Me.Telefono1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Telefono1", True))
        Me.Telefono1.Location = New System.Drawing.Point(162, 147)
        Me.Telefono1.Name = "Telefono1"
        Me.Telefono1.Size = New System.Drawing.Size(220, 20)
        Me.Telefono1.TabIndex = 81
        '
        'Telefono2
        '
        Me.Telefono2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Telefono2", True))
        Me.Telefono2.Location = New System.Drawing.Point(162, 174)
        Me.Telefono2.Name = "Telefono2"
        Me.Telefono2.Size = New System.Drawing.Size(220, 20)
        Me.Telefono2.TabIndex = 82
        '
        'TelefonoMovil
        '
        Me.TelefonoMovil.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "TelefonoMovil", True))
        Me.TelefonoMovil.Location = New System.Drawing.Point(162, 201)
        Me.TelefonoMovil.Name = "TelefonoMovil"
        Me.TelefonoMovil.Size = New System.Drawing.Size(220, 20)
        Me.TelefonoMovil.TabIndex = 83
        '
        'Fax
        '
        Me.Fax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Fax", True))
        Me.Fax.Location = New System.Drawing.Point(162, 228)
        Me.Fax.Name = "Fax"
        Me.Fax.Size = New System.Drawing.Size(220, 20)
        Me.Fax.TabIndex = 84
        '
        'E_Mail
        '
        Me.E_Mail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "E_Mail", True))
        Me.E_Mail.Location = New System.Drawing.Point(162, 255)
        Me.E_Mail.Name = "E_Mail"
        Me.E_Mail.Size = New System.Drawing.Size(220, 20)
        Me.E_Mail.TabIndex = 85
        '
        'Direccion1_Envio
        '
        Me.Direccion1_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Direccion1_Envio", True))
        Me.Direccion1_Envio.Location = New System.Drawing.Point(162, 282)
        Me.Direccion1_Envio.Name = "Direccion1_Envio"
        Me.Direccion1_Envio.Size = New System.Drawing.Size(220, 20)
        Me.Direccion1_Envio.TabIndex = 86
        '
        'Direccion2_Envio
        '
        Me.Direccion2_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Direccion2_Envio", True))
        Me.Direccion2_Envio.Location = New System.Drawing.Point(162, 309)
        Me.Direccion2_Envio.Name = "Direccion2_Envio"
        Me.Direccion2_Envio.Size = New System.Drawing.Size(220, 20)
        Me.Direccion2_Envio.TabIndex = 87
        '
        'CP_Envio
        '
        Me.CP_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "CP_Envio", True))
        Me.CP_Envio.Location = New System.Drawing.Point(162, 336)
        Me.CP_Envio.Name = "CP_Envio"
        Me.CP_Envio.Size = New System.Drawing.Size(220, 20)
        Me.CP_Envio.TabIndex = 88
        '
        'Poblacion_Envio
        '
        Me.Poblacion_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Poblacion_Envio", True))
        Me.Poblacion_Envio.Location = New System.Drawing.Point(162, 363)
        Me.Poblacion_Envio.Name = "Poblacion_Envio"
        Me.Poblacion_Envio.Size = New System.Drawing.Size(220, 20)
        Me.Poblacion_Envio.TabIndex = 89
        '
        'Provincia_Envio
        '
        Me.Provincia_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Provincia_Envio", True))
        Me.Provincia_Envio.Location = New System.Drawing.Point(162, 390)
        Me.Provincia_Envio.Name = "Provincia_Envio"
        Me.Provincia_Envio.Size = New System.Drawing.Size(220, 20)
        Me.Provincia_Envio.TabIndex = 90
        '
        'EMail_Envio
        '
        Me.EMail_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "EMail_Envio", True))
        Me.EMail_Envio.Location = New System.Drawing.Point(432, 12)
        Me.EMail_Envio.Name = "EMail_Envio"
        Me.EMail_Envio.Size = New System.Drawing.Size(220, 20)
        Me.EMail_Envio.TabIndex = 91
        '
        'Telefono1_Envio
        '
        Me.Telefono1_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Telefono1_Envio", True))
        Me.Telefono1_Envio.Location = New System.Drawing.Point(432, 39)
        Me.Telefono1_Envio.Name = "Telefono1_Envio"
        Me.Telefono1_Envio.Size = New System.Drawing.Size(220, 20)
        Me.Telefono1_Envio.TabIndex = 92
        '
        'Telefono2_Envio
        '
        Me.Telefono2_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Telefono2_Envio", True))
        Me.Telefono2_Envio.Location = New System.Drawing.Point(432, 66)
        Me.Telefono2_Envio.Name = "Telefono2_Envio"
        Me.Telefono2_Envio.Size = New System.Drawing.Size(220, 20)
        Me.Telefono2_Envio.TabIndex = 93
        '
        'TelefonoMovil_Envio
        '
        Me.TelefonoMovil_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "TelefonoMovil_Envio", True))
        Me.TelefonoMovil_Envio.Location = New System.Drawing.Point(432, 93)
        Me.TelefonoMovil_Envio.Name = "TelefonoMovil_Envio"
        Me.TelefonoMovil_Envio.Size = New System.Drawing.Size(220, 20)
        Me.TelefonoMovil_Envio.TabIndex = 94
        '
        'Fax_Envio
        '
        Me.Fax_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Fax_Envio", True))
        Me.Fax_Envio.Location = New System.Drawing.Point(432, 120)
        Me.Fax_Envio.Name = "Fax_Envio"
        Me.Fax_Envio.Size = New System.Drawing.Size(220, 20)
        Me.Fax_Envio.TabIndex = 95
        '
        'DelegacionLabel
        '
        Me.DelegacionLabel.Location = New System.Drawing.Point(12, 15)
        Me.DelegacionLabel.Name = "DelegacionLabel"
        Me.DelegacionLabel.Size = New System.Drawing.Size(140, 18)
        Me.DelegacionLabel.TabIndex = 96
        Me.DelegacionLabel.Text = "Delegación"
        '
        'Delegacion
        '
        Me.Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Delegacion", True))
        Me.Delegacion.Location = New System.Drawing.Point(162, 12)
        Me.Delegacion.Name = "Delegacion"
        Me.Delegacion.Size = New System.Drawing.Size(120, 20)
        Me.Delegacion.TabIndex = 97
        '
        'Nombre_Delegacion
        '
        Me.Nombre_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Nombre_Delegacion", True))
        Me.Nombre_Delegacion.Location = New System.Drawing.Point(162, 39)
        Me.Nombre_Delegacion.Name = "Nombre_Delegacion"
        Me.Nombre_Delegacion.Size = New System.Drawing.Size(220, 20)
        Me.Nombre_Delegacion.TabIndex = 98
        '
        'Direccion1_Delegacion
        '
        Me.Direccion1_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Direccion1_Delegacion", True))
        Me.Direccion1_Delegacion.Location = New System.Drawing.Point(162, 66)
        Me.Direccion1_Delegacion.Name = "Direccion1_Delegacion"
        Me.Direccion1_Delegacion.Size = New System.Drawing.Size(220, 20)
        Me.Direccion1_Delegacion.TabIndex = 99
        '
        'Direccion2_Delegacion
        '
        Me.Direccion2_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Direccion2_Delegacion", True))
        Me.Direccion2_Delegacion.Location = New System.Drawing.Point(162, 93)
        Me.Direccion2_Delegacion.Name = "Direccion2_Delegacion"
        Me.Direccion2_Delegacion.Size = New System.Drawing.Size(220, 20)
        Me.Direccion2_Delegacion.TabIndex = 100
        '
        'CP_Delegacion
        '
        Me.CP_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "CP_Delegacion", True))
        Me.CP_Delegacion.Location = New System.Drawing.Point(162, 120)
        Me.CP_Delegacion.Name = "CP_Delegacion"
        Me.CP_Delegacion.Size = New System.Drawing.Size(220, 20)
        Me.CP_Delegacion.TabIndex = 101
        '
        'Poblacion_Delegacion
        '
        Me.Poblacion_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Poblacion_Delegacion", True))
        Me.Poblacion_Delegacion.Location = New System.Drawing.Point(162, 147)
        Me.Poblacion_Delegacion.Name = "Poblacion_Delegacion"
        Me.Poblacion_Delegacion.Size = New System.Drawing.Size(220, 20)
        Me.Poblacion_Delegacion.TabIndex = 102
        '
        'Provincia_Delegacion
        '
        Me.Provincia_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Provincia_Delegacion", True))
        Me.Provincia_Delegacion.Location = New System.Drawing.Point(162, 174)
        Me.Provincia_Delegacion.Name = "Provincia_Delegacion"
        Me.Provincia_Delegacion.Size = New System.Drawing.Size(220, 20)
        Me.Provincia_Delegacion.TabIndex = 103
        '
        'EMail_Delegacion
        '
        Me.EMail_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "EMail_Delegacion", True))
        Me.EMail_Delegacion.Location = New System.Drawing.Point(162, 201)
        Me.EMail_Delegacion.Name = "EMail_Delegacion"
        Me.EMail_Delegacion.Size = New System.Drawing.Size(220, 20)
        Me.EMail_Delegacion.TabIndex = 104
        '
        'Telefono1_Delegacion
        '
        Me.Telefono1_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Telefono1_Delegacion", True))
        Me.Telefono1_Delegacion.Location = New System.Drawing.Point(162, 228)
        Me.Telefono1_Delegacion.Name = "Telefono1_Delegacion"
        Me.Telefono1_Delegacion.Size = New System.Drawing.Size(220, 20)
        Me.Telefono1_Delegacion.TabIndex = 105
        '
        'Telefono2_Delegacion
        '
        Me.Telefono2_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Telefono2_Delegacion", True))
        Me.Telefono2_Delegacion.Location = New System.Drawing.Point(162, 255)
        Me.Telefono2_Delegacion.Name = "Telefono2_Delegacion"
        Me.Telefono2_Delegacion.Size = New System.Drawing.Size(220, 20)
        Me.Telefono2_Delegacion.TabIndex = 106
        '
        'TelefonoMovil_Delegacion
        '
        Me.TelefonoMovil_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "TelefonoMovil_Delegacion", True))
        Me.TelefonoMovil_Delegacion.Location = New System.Drawing.Point(162, 282)
        Me.TelefonoMovil_Delegacion.Name = "TelefonoMovil_Delegacion"
        Me.TelefonoMovil_Delegacion.Size = New System.Drawing.Size(220, 20)
        Me.TelefonoMovil_Delegacion.TabIndex = 107
        '
        'Fax_Delegacion
        '
        Me.Fax_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Fax_Delegacion", True))
        Me.Fax_Delegacion.Location = New System.Drawing.Point(162, 309)
        Me.Fax_Delegacion.Name = "Fax_Delegacion"
        Me.Fax_Delegacion.Size = New System.Drawing.Size(220, 20)
        Me.Fax_Delegacion.TabIndex = 108
        '
        'Fra_Rectidicada_Serie
        '
        Me.Fra_Rectidicada_Serie.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Fra_Rectidicada_Serie", True))
        Me.Fra_Rectidicada_Serie.Location = New System.Drawing.Point(162, 12)
        Me.Fra_Rectidicada_Serie.Name = "Fra_Rectidicada_Serie"
        Me.Fra_Rectidicada_Serie.Size = New System.Drawing.Size(220, 20)
        Me.Fra_Rectidicada_Serie.TabIndex = 109
        '
        'Fra_Rectificada_NumFactura
        '
        Me.Fra_Rectificada_NumFactura.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Fra_Rectificada_NumFactura", True))
        Me.Fra_Rectificada_NumFactura.Location = New System.Drawing.Point(162, 39)
        Me.Fra_Rectificada_NumFactura.Name = "Fra_Rectificada_NumFactura"
        Me.Fra_Rectificada_NumFactura.Size = New System.Drawing.Size(120, 20)
        Me.Fra_Rectificada_NumFactura.TabIndex = 110
        '
        'Fra_Rectificada_FechaLabel
        '
        Me.Fra_Rectificada_FechaLabel.Location = New System.Drawing.Point(12, 69)
        Me.Fra_Rectificada_FechaLabel.Name = "Fra_Rectificada_FechaLabel"
        Me.Fra_Rectificada_FechaLabel.Size = New System.Drawing.Size(140, 18)
        Me.Fra_Rectificada_FechaLabel.TabIndex = 111
        Me.Fra_Rectificada_FechaLabel.Text = "Fecha"
        '
        'Fra_Rectificada_Fecha
        '
        Me.Fra_Rectificada_Fecha.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Fra_Rectificada_Fecha", True))
        Me.Fra_Rectificada_Fecha.Location = New System.Drawing.Point(162, 66)
        Me.Fra_Rectificada_Fecha.Name = "Fra_Rectificada_Fecha"
        Me.Fra_Rectificada_Fecha.Size = New System.Drawing.Size(120, 20)
        Me.Fra_Rectificada_Fecha.TabIndex = 112
        '
        'Fra_Rectificada_ImporteLabel
        '
        Me.Fra_Rectificada_ImporteLabel.Location = New System.Drawing.Point(12, 96)
        Me.Fra_Rectificada_ImporteLabel.Name = "Fra_Rectificada_ImporteLabel"
        Me.Fra_Rectificada_ImporteLabel.Size = New System.Drawing.Size(140, 18)
        Me.Fra_Rectificada_ImporteLabel.TabIndex = 113
        Me.Fra_Rectificada_ImporteLabel.Text = "Importe"
        '
        'Fra_Rectificada_Importe
        '
        Me.Fra_Rectificada_Importe.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "Fra_Rectificada_Importe", True))
        Me.Fra_Rectificada_Importe.Location = New System.Drawing.Point(162, 93)
        Me.Fra_Rectificada_Importe.Name = "Fra_Rectificada_Importe"
        Me.Fra_Rectificada_Importe.Size = New System.Drawing.Size(120, 20)
        Me.Fra_Rectificada_Importe.TabIndex = 114
        '
        'Fra_Rectificada_Concepto1Label
        '
        Me.Fra_Rectificada_Concepto1Label.Location = New System.Drawing.Point(12, 123)
        Me.Fra_Rectificada_Concepto1Label.Name = "Fra_Rectificada_Concepto1Label"
        Me.Fra_Rectificada_Concepto1Label.Size = New System.Drawing.Size(140, 18)
        Me.Fra_Rectificada_Concepto1Label.TabIndex = 115
        Me.Fra_Rectificada_Concepto1Label.Text = "Concepto 1"
        '
        'Fra_Rectificada_Concepto1
        '
        Me.Fra_Rectificada_Concepto1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Fra_Rectificada_Concepto1", True))
        Me.Fra_Rectificada_Concepto1.Location = New System.Drawing.Point(162, 120)
        Me.Fra_Rectificada_Concepto1.Name = "Fra_Rectificada_Concepto1"
        Me.Fra_Rectificada_Concepto1.Size = New System.Drawing.Size(220, 20)
        Me.Fra_Rectificada_Concepto1.TabIndex = 116
        '
        'Fra_Rectificada_Concepto2Label
        '
        Me.Fra_Rectificada_Concepto2Label.Location = New System.Drawing.Point(12, 150)
        Me.Fra_Rectificada_Concepto2Label.Name = "Fra_Rectificada_Concepto2Label"
        Me.Fra_Rectificada_Concepto2Label.Size = New System.Drawing.Size(140, 18)
        Me.Fra_Rectificada_Concepto2Label.TabIndex = 117
        Me.Fra_Rectificada_Concepto2Label.Text = "Concepto 2"
        '
        'Fra_Rectificada_Concepto2
        '
        Me.Fra_Rectificada_Concepto2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Fra_Rectificada_Concepto2", True))
        Me.Fra_Rectificada_Concepto2.Location = New System.Drawing.Point(162, 147)
        Me.Fra_Rectificada_Concepto2.Name = "Fra_Rectificada_Concepto2"
        Me.Fra_Rectificada_Concepto2.Size = New System.Drawing.Size(220, 20)
        Me.Fra_Rectificada_Concepto2.TabIndex = 118
        '
        'Fra_Rectificada_Concepto3Label
        '
        Me.Fra_Rectificada_Concepto3Label.Location = New System.Drawing.Point(12, 177)
        Me.Fra_Rectificada_Concepto3Label.Name = "Fra_Rectificada_Concepto3Label"
        Me.Fra_Rectificada_Concepto3Label.Size = New System.Drawing.Size(140, 18)
        Me.Fra_Rectificada_Concepto3Label.TabIndex = 119
        Me.Fra_Rectificada_Concepto3Label.Text = "Concepto 3"
        '
        'Fra_Rectificada_Concepto3
        '
        Me.Fra_Rectificada_Concepto3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "Fra_Rectificada_Concepto3", True))
        Me.Fra_Rectificada_Concepto3.Location = New System.Drawing.Point(162, 174)
        Me.Fra_Rectificada_Concepto3.Name = "Fra_Rectificada_Concepto3"
        Me.Fra_Rectificada_Concepto3.Size = New System.Drawing.Size(220, 20)
        Me.Fra_Rectificada_Concepto3.TabIndex = 120
        '
        'DeliveryNoteForm2
        '
        Me.ClientSize = New System.Drawing.Size(860, 530)
        Me.PanelPpal.Controls.Add(Me.GeneralTabHelper)
        Me.Name = "DeliveryNoteForm2"
        Me.FirstTabPage.ResumeLayout(False)
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.FourthTabPage.ResumeLayout(False)
        Me.UltraTabPageControl7.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.InvoiceDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceiptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Busq_Albaranes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Resumen_Forma_Pago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralTabHelper, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GeneralTabHelper.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ToolStripMenu As CapaUtil.TellaNoToolStrip
    Friend WithEvents GeneralTabHelper As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents FirstTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ClientTabHelper As CapaUtil.TellaNoPestanya
    Friend WithEvents SharedTabControlsPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents FourthTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CustomerLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BuscarSerie As CapaUtil.TellaNoBotonClick
    Friend WithEvents Total_Punto_VerdeLabel As System.Windows.Forms.Label
    Friend WithEvents Fecha_Factura As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceDataSet As CapaDatos_Gestion.DsFacturasGestion
    Friend WithEvents Num_Factura As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Serie As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Poblacion_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CP_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Direccion2_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Direccion1_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Nombre_Comercial As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Nombre_Fiscal As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Codigo_Cliente As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Forma_Pago As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Provincia_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ReceiptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Total_Rec As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_Ivas As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_Bases As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_Factura As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Porcen_Iva1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Base5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Base4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Base3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Base2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Base1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_Punto_Verde As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Impor_Iva1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Porcen_Iva5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Porcen_Iva4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Porcen_Iva3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Porcen_Iva2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Porcen_Rec1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Impor_Iva5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Impor_Iva4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Impor_Iva3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Impor_Iva2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Porcen_Rec5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Porcen_Rec4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Porcen_Rec3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Porcen_Rec2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Impor_Rec1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SummaryLabel1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SummaryLabel2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SummaryLabel3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SummaryLabel4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Impor_Rec5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Impor_Rec4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Impor_Rec3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Impor_Rec2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Porcen_Reten_Fiscal As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Importe_Dto As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Porcen_Dto As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Importe_Reten_Fiscal As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Importe_Reten_Comercial As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Porcen_Reten_Comercial As CapaUtil.TellaNoLabelFormat
    Friend WithEvents EMail_Envio As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Provincia_Envio As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Poblacion_Envio As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CP_Envio As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Direccion2_Envio As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Direccion1_Envio As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Total_A_Liquidar As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Base_Reten_Comercial As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Base_Reten_Fiscal As CapaUtil.TellaNoLabelFormat
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents TotalsLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Cobros_Total_Pendiente As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Cobros_Total_Pagado As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PaymentsLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SecondSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SecondSearchLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents Grid_Busq_Albaranes As CapaUtil.TellaNoGrid
    Friend WithEvents Grid_Resumen_Forma_Pago As CapaUtil.TellaNoGrid
    Friend WithEvents ShippingLabel As CapaUtil.TellaNoLabelAsociado
End Class
