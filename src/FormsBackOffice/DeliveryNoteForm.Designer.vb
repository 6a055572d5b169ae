Partial Class DeliveryNoteForm
    Inherits CapaUtil.zFormBase

#Region "Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.DsAlbaranesGestion = New CapaDatos_Gestion.DsAlbaranesGestion()
        Me.DeliveryBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.ArticleBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.PrimaryTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.TabPageDetails = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.TabPageAddress = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.TabPageNotes = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GridAlbaranesVenta_Lineas = New CapaUtil.TellaNoGrid()
        Me.Serie = New CapaUtil.TellaNoLabelFormat()
        Me.Num_AlbaranLabel = New System.Windows.Forms.Label()
        Me.Num_Albaran = New CapaUtil.TellaNoEditorNumerico()
        Me.Fecha_AlbaranLabel = New System.Windows.Forms.Label()
        Me.Fecha_Albaran = New CapaUtil.TellaNoEditorFecha()
        Me.Codigo_ClienteLabel = New System.Windows.Forms.Label()
        Me.Codigo_Cliente = New CapaUtil.TellaNoEditorNumerico()
        Me.Nombre_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.RepresentanteLabel = New System.Windows.Forms.Label()
        Me.Representante = New CapaUtil.TellaNoEditorNumerico()
        Me.AlmacenLabel = New System.Windows.Forms.Label()
        Me.Almacen = New CapaUtil.TellaNoEditorNumerico()
        Me.Forma_Pago = New CapaUtil.TellaNoEditorNumerico()
        Me.Tarifa_Venta = New CapaUtil.TellaNoEditorNumerico()
        Me.Agencia_Transporte = New CapaUtil.TellaNoEditorNumerico()
        Me.ReferenciaLabel = New System.Windows.Forms.Label()
        Me.Referencia = New CapaUtil.TellaNoEditorTexto()
        Me.Num_BultosLabel = New System.Windows.Forms.Label()
        Me.Num_Bultos = New CapaUtil.TellaNoEditorNumerico()
        Me.Forma_EnvioLabel = New System.Windows.Forms.Label()
        Me.Forma_Envio = New CapaUtil.TellaNoEditorTexto()
        Me.Albaran_NO_Valorado = New CapaUtil.TellaNoEditorCheck()
        Me.Aceptar_Credito_Superado = New CapaUtil.TellaNoEditorCheck()
        Me.Serie_Factura = New CapaUtil.TellaNoLabelAsociado()
        Me.Numero_Factura = New CapaUtil.TellaNoLabelAsociado()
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
        Me.DelegacionLabel = New System.Windows.Forms.Label()
        Me.Delegacion = New CapaUtil.TellaNoEditorNumerico()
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
        Me.Notas_Albaran1Label = New System.Windows.Forms.Label()
        Me.Notas_Albaran1 = New CapaUtil.TellaNoEditorTexto()
        Me.Notas_Albaran2 = New CapaUtil.TellaNoEditorTexto()
        Me.Notas_Albaran3 = New CapaUtil.TellaNoEditorTexto()
        Me.Notas_Albaran4 = New CapaUtil.TellaNoEditorTexto()
        Me.Notas_Albaran5 = New CapaUtil.TellaNoEditorTexto()
        Me.Fra_Rectidicada_Serie = New CapaUtil.TellaNoLabelAsociado()
        Me.Fra_Rectificada_NumFactura = New CapaUtil.TellaNoLabelFormat()
        Me.Fra_Rectificada_FechaLabel = New System.Windows.Forms.Label()
        Me.Fra_Rectificada_Fecha = New CapaUtil.TellaNoLabelFormat()
        Me.Fra_Rectificada_ImporteLabel = New System.Windows.Forms.Label()
        Me.Fra_Rectificada_Importe = New CapaUtil.TellaNoLabelFormat()
        Me.Fra_Rectificada_Concepto1Label = New System.Windows.Forms.Label()
        Me.Fra_Rectificada_Concepto1 = New CapaUtil.TellaNoEditorTexto()
        Me.Fra_Rectificada_Concepto2Label = New System.Windows.Forms.Label()
        Me.Fra_Rectificada_Concepto2 = New CapaUtil.TellaNoEditorTexto()
        Me.Fra_Rectificada_Concepto3Label = New System.Windows.Forms.Label()
        Me.Fra_Rectificada_Concepto3 = New CapaUtil.TellaNoEditorTexto()
        Me.Base1 = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Bases = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Ivas = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Rec = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Albaran = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Beneficio_PMCLabel = New System.Windows.Forms.Label()
        Me.Total_Beneficio_PMC = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Beneficio_UPCLabel = New System.Windows.Forms.Label()
        Me.Total_Beneficio_UPC = New CapaUtil.TellaNoLabelFormat()
        Me.PanelPpal.SuspendLayout()
        CType(Me.PrimaryTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PrimaryTabs.SuspendLayout()
        Me.TabPageDetails.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.TabPageAddress.SuspendLayout()
        Me.TabPageNotes.SuspendLayout()
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me.GridAlbaranesVenta_Lineas, System.ComponentModel.ISupportInitialize).BeginInit()
        ' DeliveryBindingSource is not initialised in two steps: Mono builds a source's list only outside
        ' BeginInit/EndInit, and ArticleBindingSource needs its relation at once.
        CType(Me.ArticleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAlbaranesGestion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsAlbaranesGestion
        '
        Me.DsAlbaranesGestion.DataSetName = "DsAlbaranesGestion"
        Me.DsAlbaranesGestion.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DeliveryBindingSource
        '
        Me.DeliveryBindingSource.DataMember = "AlbaranesVenta_Cabecera"
        Me.DeliveryBindingSource.DataSource = Me.DsAlbaranesGestion
        '
        'ArticleBindingSource
        '
        Me.ArticleBindingSource.DataMember = "FK_AlbaranesVenta_Lineas_AlbaranesVenta_Cabecera"
        Me.ArticleBindingSource.DataSource = Me.DeliveryBindingSource
        '
        'TabPageDetails
        '
        Me.TabPageDetails.Controls.Add(Me.Serie)
        Me.TabPageDetails.Controls.Add(Me.Num_AlbaranLabel)
        Me.TabPageDetails.Controls.Add(Me.Num_Albaran)
        Me.TabPageDetails.Controls.Add(Me.Fecha_AlbaranLabel)
        Me.TabPageDetails.Controls.Add(Me.Fecha_Albaran)
        Me.TabPageDetails.Controls.Add(Me.Codigo_ClienteLabel)
        Me.TabPageDetails.Controls.Add(Me.Codigo_Cliente)
        Me.TabPageDetails.Controls.Add(Me.Nombre_Cliente)
        Me.TabPageDetails.Controls.Add(Me.RepresentanteLabel)
        Me.TabPageDetails.Controls.Add(Me.Representante)
        Me.TabPageDetails.Controls.Add(Me.AlmacenLabel)
        Me.TabPageDetails.Controls.Add(Me.Almacen)
        Me.TabPageDetails.Controls.Add(Me.Forma_Pago)
        Me.TabPageDetails.Controls.Add(Me.Tarifa_Venta)
        Me.TabPageDetails.Controls.Add(Me.Agencia_Transporte)
        Me.TabPageDetails.Controls.Add(Me.ReferenciaLabel)
        Me.TabPageDetails.Controls.Add(Me.Referencia)
        Me.TabPageDetails.Controls.Add(Me.Num_BultosLabel)
        Me.TabPageDetails.Controls.Add(Me.Num_Bultos)
        Me.TabPageDetails.Controls.Add(Me.Forma_EnvioLabel)
        Me.TabPageDetails.Controls.Add(Me.Forma_Envio)
        Me.TabPageDetails.Controls.Add(Me.Albaran_NO_Valorado)
        Me.TabPageDetails.Controls.Add(Me.Aceptar_Credito_Superado)
        Me.TabPageDetails.Controls.Add(Me.Serie_Factura)
        Me.TabPageDetails.Controls.Add(Me.Numero_Factura)
        Me.TabPageDetails.Location = New System.Drawing.Point(1, 23)
        Me.TabPageDetails.Name = "TabPageDetails"
        Me.TabPageDetails.Size = New System.Drawing.Size(756, 434)
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.GridAlbaranesVenta_Lineas)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(756, 434)
        '
        'TabPageAddress
        '
        Me.TabPageAddress.Controls.Add(Me.Direccion1_Cliente)
        Me.TabPageAddress.Controls.Add(Me.Direccion2_Cliente)
        Me.TabPageAddress.Controls.Add(Me.CP_Cliente)
        Me.TabPageAddress.Controls.Add(Me.Poblacion_Cliente)
        Me.TabPageAddress.Controls.Add(Me.Provincia_Cliente)
        Me.TabPageAddress.Controls.Add(Me.Telefono1)
        Me.TabPageAddress.Controls.Add(Me.Telefono2)
        Me.TabPageAddress.Controls.Add(Me.TelefonoMovil)
        Me.TabPageAddress.Controls.Add(Me.Fax)
        Me.TabPageAddress.Controls.Add(Me.E_Mail)
        Me.TabPageAddress.Controls.Add(Me.DelegacionLabel)
        Me.TabPageAddress.Controls.Add(Me.Delegacion)
        Me.TabPageAddress.Controls.Add(Me.Nombre_Delegacion)
        Me.TabPageAddress.Controls.Add(Me.Direccion1_Delegacion)
        Me.TabPageAddress.Controls.Add(Me.Direccion2_Delegacion)
        Me.TabPageAddress.Controls.Add(Me.CP_Delegacion)
        Me.TabPageAddress.Controls.Add(Me.Poblacion_Delegacion)
        Me.TabPageAddress.Controls.Add(Me.Provincia_Delegacion)
        Me.TabPageAddress.Controls.Add(Me.EMail_Delegacion)
        Me.TabPageAddress.Controls.Add(Me.Telefono1_Delegacion)
        Me.TabPageAddress.Controls.Add(Me.Telefono2_Delegacion)
        Me.TabPageAddress.Controls.Add(Me.TelefonoMovil_Delegacion)
        Me.TabPageAddress.Controls.Add(Me.Fax_Delegacion)
        Me.TabPageAddress.Location = New System.Drawing.Point(1, 23)
        Me.TabPageAddress.Name = "TabPageAddress"
        Me.TabPageAddress.Size = New System.Drawing.Size(756, 434)
        '
        'TabPageNotes
        '
        Me.TabPageNotes.Controls.Add(Me.Notas_Albaran1Label)
        Me.TabPageNotes.Controls.Add(Me.Notas_Albaran1)
        Me.TabPageNotes.Controls.Add(Me.Notas_Albaran2)
        Me.TabPageNotes.Controls.Add(Me.Notas_Albaran3)
        Me.TabPageNotes.Controls.Add(Me.Notas_Albaran4)
        Me.TabPageNotes.Controls.Add(Me.Notas_Albaran5)
        Me.TabPageNotes.Controls.Add(Me.Fra_Rectidicada_Serie)
        Me.TabPageNotes.Controls.Add(Me.Fra_Rectificada_NumFactura)
        Me.TabPageNotes.Controls.Add(Me.Fra_Rectificada_FechaLabel)
        Me.TabPageNotes.Controls.Add(Me.Fra_Rectificada_Fecha)
        Me.TabPageNotes.Controls.Add(Me.Fra_Rectificada_ImporteLabel)
        Me.TabPageNotes.Controls.Add(Me.Fra_Rectificada_Importe)
        Me.TabPageNotes.Controls.Add(Me.Fra_Rectificada_Concepto1Label)
        Me.TabPageNotes.Controls.Add(Me.Fra_Rectificada_Concepto1)
        Me.TabPageNotes.Controls.Add(Me.Fra_Rectificada_Concepto2Label)
        Me.TabPageNotes.Controls.Add(Me.Fra_Rectificada_Concepto2)
        Me.TabPageNotes.Controls.Add(Me.Fra_Rectificada_Concepto3Label)
        Me.TabPageNotes.Controls.Add(Me.Fra_Rectificada_Concepto3)
        Me.TabPageNotes.Location = New System.Drawing.Point(1, 23)
        Me.TabPageNotes.Name = "TabPageNotes"
        Me.TabPageNotes.Size = New System.Drawing.Size(756, 434)
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.Base1)
        Me.UltraTabPageControl4.Controls.Add(Me.Total_Bases)
        Me.UltraTabPageControl4.Controls.Add(Me.Total_Ivas)
        Me.UltraTabPageControl4.Controls.Add(Me.Total_Rec)
        Me.UltraTabPageControl4.Controls.Add(Me.Total_Albaran)
        Me.UltraTabPageControl4.Controls.Add(Me.Total_Beneficio_PMCLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.Total_Beneficio_PMC)
        Me.UltraTabPageControl4.Controls.Add(Me.Total_Beneficio_UPCLabel)
        Me.UltraTabPageControl4.Controls.Add(Me.Total_Beneficio_UPC)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(756, 434)
        '
        'PrimaryTabs
        '
        Me.PrimaryTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.PrimaryTabs.Controls.Add(Me.TabPageDetails)
        Me.PrimaryTabs.Controls.Add(Me.UltraTabPageControl3)
        Me.PrimaryTabs.Controls.Add(Me.TabPageAddress)
        Me.PrimaryTabs.Controls.Add(Me.TabPageNotes)
        Me.PrimaryTabs.Controls.Add(Me.UltraTabPageControl4)
        Me.PrimaryTabs.Location = New System.Drawing.Point(12, 40)
        Me.PrimaryTabs.Name = "PrimaryTabs"
        Me.PrimaryTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.PrimaryTabs.Size = New System.Drawing.Size(760, 460)
        Me.PrimaryTabs.TabIndex = 0
        UltraTab1.TabPage = Me.TabPageDetails
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.UltraTabPageControl3
        UltraTab2.Text = "Líneas"
        UltraTab3.TabPage = Me.TabPageAddress
        UltraTab3.Text = "Direcciones"
        UltraTab4.TabPage = Me.TabPageNotes
        UltraTab4.Text = "Notas"
        UltraTab5.TabPage = Me.UltraTabPageControl4
        UltraTab5.Text = "Totales"
        Me.PrimaryTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(756, 434)
        '
        'Serie
        '
        Me.Serie.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Serie", True))
        Me.Serie.Location = New System.Drawing.Point(162, 12)
        Me.Serie.Name = "Serie"
        Me.Serie.Size = New System.Drawing.Size(120, 20)
        Me.Serie.TabIndex = 0
        '
        'Num_AlbaranLabel
        '
        Me.Num_AlbaranLabel.Location = New System.Drawing.Point(12, 43)
        Me.Num_AlbaranLabel.Name = "Num_AlbaranLabel"
        Me.Num_AlbaranLabel.Size = New System.Drawing.Size(140, 18)
        Me.Num_AlbaranLabel.TabIndex = 1
        Me.Num_AlbaranLabel.Text = "Número"
        '
        'Num_Albaran
        '
        Me.Num_Albaran.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Num_Albaran", True))
        Me.Num_Albaran.Location = New System.Drawing.Point(162, 40)
        Me.Num_Albaran.Name = "Num_Albaran"
        Me.Num_Albaran.Size = New System.Drawing.Size(100, 22)
        Me.Num_Albaran.TabIndex = 2
        '
        'Fecha_AlbaranLabel
        '
        Me.Fecha_AlbaranLabel.Location = New System.Drawing.Point(12, 71)
        Me.Fecha_AlbaranLabel.Name = "Fecha_AlbaranLabel"
        Me.Fecha_AlbaranLabel.Size = New System.Drawing.Size(140, 18)
        Me.Fecha_AlbaranLabel.TabIndex = 3
        Me.Fecha_AlbaranLabel.Text = "Fecha"
        '
        'Fecha_Albaran
        '
        Me.Fecha_Albaran.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Fecha_Albaran", True))
        Me.Fecha_Albaran.Location = New System.Drawing.Point(162, 68)
        Me.Fecha_Albaran.Name = "Fecha_Albaran"
        Me.Fecha_Albaran.Size = New System.Drawing.Size(120, 22)
        Me.Fecha_Albaran.TabIndex = 4
        '
        'Codigo_ClienteLabel
        '
        Me.Codigo_ClienteLabel.Location = New System.Drawing.Point(12, 99)
        Me.Codigo_ClienteLabel.Name = "Codigo_ClienteLabel"
        Me.Codigo_ClienteLabel.Size = New System.Drawing.Size(140, 18)
        Me.Codigo_ClienteLabel.TabIndex = 5
        Me.Codigo_ClienteLabel.Text = "Cliente"
        '
        'Codigo_Cliente
        '
        Me.Codigo_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Codigo_Cliente", True))
        Me.Codigo_Cliente.Location = New System.Drawing.Point(162, 96)
        Me.Codigo_Cliente.Name = "Codigo_Cliente"
        Me.Codigo_Cliente.Size = New System.Drawing.Size(100, 22)
        Me.Codigo_Cliente.TabIndex = 6
        '
        'Nombre_Cliente
        '
        Me.Nombre_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "Nombre_Cliente", True))
        Me.Nombre_Cliente.Location = New System.Drawing.Point(162, 124)
        Me.Nombre_Cliente.Name = "Nombre_Cliente"
        Me.Nombre_Cliente.Size = New System.Drawing.Size(220, 20)
        Me.Nombre_Cliente.TabIndex = 7
        '
        'RepresentanteLabel
        '
        Me.RepresentanteLabel.Location = New System.Drawing.Point(12, 155)
        Me.RepresentanteLabel.Name = "RepresentanteLabel"
        Me.RepresentanteLabel.Size = New System.Drawing.Size(140, 18)
        Me.RepresentanteLabel.TabIndex = 8
        Me.RepresentanteLabel.Text = "Representante"
        '
        'Representante
        '
        Me.Representante.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Representante", True))
        Me.Representante.Location = New System.Drawing.Point(162, 152)
        Me.Representante.Name = "Representante"
        Me.Representante.Size = New System.Drawing.Size(100, 22)
        Me.Representante.TabIndex = 9
        '
        'AlmacenLabel
        '
        Me.AlmacenLabel.Location = New System.Drawing.Point(12, 183)
        Me.AlmacenLabel.Name = "AlmacenLabel"
        Me.AlmacenLabel.Size = New System.Drawing.Size(140, 18)
        Me.AlmacenLabel.TabIndex = 10
        Me.AlmacenLabel.Text = "Almacén"
        '
        'Almacen
        '
        Me.Almacen.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Almacen", True))
        Me.Almacen.Location = New System.Drawing.Point(162, 180)
        Me.Almacen.Name = "Almacen"
        Me.Almacen.Size = New System.Drawing.Size(100, 22)
        Me.Almacen.TabIndex = 11
        '
        'Forma_Pago
        '
        Me.Forma_Pago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Forma_Pago", True))
        Me.Forma_Pago.Location = New System.Drawing.Point(162, 208)
        Me.Forma_Pago.Name = "Forma_Pago"
        Me.Forma_Pago.Size = New System.Drawing.Size(100, 22)
        Me.Forma_Pago.TabIndex = 12
        '
        'Tarifa_Venta
        '
        Me.Tarifa_Venta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Tarifa_Venta", True))
        Me.Tarifa_Venta.Location = New System.Drawing.Point(162, 236)
        Me.Tarifa_Venta.Name = "Tarifa_Venta"
        Me.Tarifa_Venta.Size = New System.Drawing.Size(100, 22)
        Me.Tarifa_Venta.TabIndex = 13
        '
        'Agencia_Transporte
        '
        Me.Agencia_Transporte.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Agencia_Transporte", True))
        Me.Agencia_Transporte.Location = New System.Drawing.Point(162, 264)
        Me.Agencia_Transporte.Name = "Agencia_Transporte"
        Me.Agencia_Transporte.Size = New System.Drawing.Size(100, 22)
        Me.Agencia_Transporte.TabIndex = 14
        '
        'ReferenciaLabel
        '
        Me.ReferenciaLabel.Location = New System.Drawing.Point(12, 295)
        Me.ReferenciaLabel.Name = "ReferenciaLabel"
        Me.ReferenciaLabel.Size = New System.Drawing.Size(140, 18)
        Me.ReferenciaLabel.TabIndex = 15
        Me.ReferenciaLabel.Text = "Referencia"
        '
        'Referencia
        '
        Me.Referencia.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Referencia", True))
        Me.Referencia.Location = New System.Drawing.Point(162, 292)
        Me.Referencia.Name = "Referencia"
        Me.Referencia.Size = New System.Drawing.Size(220, 22)
        Me.Referencia.TabIndex = 16
        '
        'Num_BultosLabel
        '
        Me.Num_BultosLabel.Location = New System.Drawing.Point(12, 323)
        Me.Num_BultosLabel.Name = "Num_BultosLabel"
        Me.Num_BultosLabel.Size = New System.Drawing.Size(140, 18)
        Me.Num_BultosLabel.TabIndex = 17
        Me.Num_BultosLabel.Text = "Bultos"
        '
        'Num_Bultos
        '
        Me.Num_Bultos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Num_Bultos", True))
        Me.Num_Bultos.Location = New System.Drawing.Point(162, 320)
        Me.Num_Bultos.Name = "Num_Bultos"
        Me.Num_Bultos.Size = New System.Drawing.Size(100, 22)
        Me.Num_Bultos.TabIndex = 18
        '
        'Forma_EnvioLabel
        '
        Me.Forma_EnvioLabel.Location = New System.Drawing.Point(12, 351)
        Me.Forma_EnvioLabel.Name = "Forma_EnvioLabel"
        Me.Forma_EnvioLabel.Size = New System.Drawing.Size(140, 18)
        Me.Forma_EnvioLabel.TabIndex = 19
        Me.Forma_EnvioLabel.Text = "Forma de envío"
        '
        'Forma_Envio
        '
        Me.Forma_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Forma_Envio", True))
        Me.Forma_Envio.Location = New System.Drawing.Point(162, 348)
        Me.Forma_Envio.Name = "Forma_Envio"
        Me.Forma_Envio.Size = New System.Drawing.Size(220, 22)
        Me.Forma_Envio.TabIndex = 20
        '
        'Albaran_NO_Valorado
        '
        Me.Albaran_NO_Valorado.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.DeliveryBindingSource, "Albaran_NO_Valorado", True))
        Me.Albaran_NO_Valorado.Location = New System.Drawing.Point(162, 376)
        Me.Albaran_NO_Valorado.Name = "Albaran_NO_Valorado"
        Me.Albaran_NO_Valorado.Size = New System.Drawing.Size(200, 22)
        Me.Albaran_NO_Valorado.TabIndex = 21
        Me.Albaran_NO_Valorado.Text = "Albarán no valorado"
        '
        'Aceptar_Credito_Superado
        '
        Me.Aceptar_Credito_Superado.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.DeliveryBindingSource, "Aceptar_Credito_Superado", True))
        Me.Aceptar_Credito_Superado.Location = New System.Drawing.Point(542, 12)
        Me.Aceptar_Credito_Superado.Name = "Aceptar_Credito_Superado"
        Me.Aceptar_Credito_Superado.Size = New System.Drawing.Size(200, 22)
        Me.Aceptar_Credito_Superado.TabIndex = 22
        Me.Aceptar_Credito_Superado.Text = "Aceptar crédito superado"
        '
        'Serie_Factura
        '
        Me.Serie_Factura.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "Serie_Factura", True))
        Me.Serie_Factura.Location = New System.Drawing.Point(542, 40)
        Me.Serie_Factura.Name = "Serie_Factura"
        Me.Serie_Factura.Size = New System.Drawing.Size(220, 20)
        Me.Serie_Factura.TabIndex = 23
        '
        'Numero_Factura
        '
        Me.Numero_Factura.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "Numero_Factura", True))
        Me.Numero_Factura.Location = New System.Drawing.Point(542, 68)
        Me.Numero_Factura.Name = "Numero_Factura"
        Me.Numero_Factura.Size = New System.Drawing.Size(220, 20)
        Me.Numero_Factura.TabIndex = 24
        '
        'GridAlbaranesVenta_Lineas
        '
        Me.GridAlbaranesVenta_Lineas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridAlbaranesVenta_Lineas.DataSource = Me.ArticleBindingSource
        Me.GridAlbaranesVenta_Lineas.Name = "GridAlbaranesVenta_Lineas"
        Me.GridAlbaranesVenta_Lineas.TabIndex = 25
        '
        'Direccion1_Cliente
        '
        Me.Direccion1_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "Direccion1_Cliente", True))
        Me.Direccion1_Cliente.Location = New System.Drawing.Point(162, 12)
        Me.Direccion1_Cliente.Name = "Direccion1_Cliente"
        Me.Direccion1_Cliente.Size = New System.Drawing.Size(220, 20)
        Me.Direccion1_Cliente.TabIndex = 26
        '
        'Direccion2_Cliente
        '
        Me.Direccion2_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "Direccion2_Cliente", True))
        Me.Direccion2_Cliente.Location = New System.Drawing.Point(162, 40)
        Me.Direccion2_Cliente.Name = "Direccion2_Cliente"
        Me.Direccion2_Cliente.Size = New System.Drawing.Size(220, 20)
        Me.Direccion2_Cliente.TabIndex = 27
        '
        'CP_Cliente
        '
        Me.CP_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "CP_Cliente", True))
        Me.CP_Cliente.Location = New System.Drawing.Point(162, 68)
        Me.CP_Cliente.Name = "CP_Cliente"
        Me.CP_Cliente.Size = New System.Drawing.Size(220, 20)
        Me.CP_Cliente.TabIndex = 28
        '
        'Poblacion_Cliente
        '
        Me.Poblacion_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "Poblacion_Cliente", True))
        Me.Poblacion_Cliente.Location = New System.Drawing.Point(162, 96)
        Me.Poblacion_Cliente.Name = "Poblacion_Cliente"
        Me.Poblacion_Cliente.Size = New System.Drawing.Size(220, 20)
        Me.Poblacion_Cliente.TabIndex = 29
        '
        'Provincia_Cliente
        '
        Me.Provincia_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "Provincia_Cliente", True))
        Me.Provincia_Cliente.Location = New System.Drawing.Point(162, 124)
        Me.Provincia_Cliente.Name = "Provincia_Cliente"
        Me.Provincia_Cliente.Size = New System.Drawing.Size(220, 20)
        Me.Provincia_Cliente.TabIndex = 30
        '
        'Telefono1
        '
        Me.Telefono1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "Telefono1", True))
        Me.Telefono1.Location = New System.Drawing.Point(162, 152)
        Me.Telefono1.Name = "Telefono1"
        Me.Telefono1.Size = New System.Drawing.Size(220, 20)
        Me.Telefono1.TabIndex = 31
        '
        'Telefono2
        '
        Me.Telefono2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "Telefono2", True))
        Me.Telefono2.Location = New System.Drawing.Point(162, 180)
        Me.Telefono2.Name = "Telefono2"
        Me.Telefono2.Size = New System.Drawing.Size(220, 20)
        Me.Telefono2.TabIndex = 32
        '
        'TelefonoMovil
        '
        Me.TelefonoMovil.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "TelefonoMovil", True))
        Me.TelefonoMovil.Location = New System.Drawing.Point(162, 208)
        Me.TelefonoMovil.Name = "TelefonoMovil"
        Me.TelefonoMovil.Size = New System.Drawing.Size(220, 20)
        Me.TelefonoMovil.TabIndex = 33
        '
        'Fax
        '
        Me.Fax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "Fax", True))
        Me.Fax.Location = New System.Drawing.Point(162, 236)
        Me.Fax.Name = "Fax"
        Me.Fax.Size = New System.Drawing.Size(220, 20)
        Me.Fax.TabIndex = 34
        '
        'E_Mail
        '
        Me.E_Mail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "E_Mail", True))
        Me.E_Mail.Location = New System.Drawing.Point(162, 264)
        Me.E_Mail.Name = "E_Mail"
        Me.E_Mail.Size = New System.Drawing.Size(220, 20)
        Me.E_Mail.TabIndex = 35
        '
        'DelegacionLabel
        '
        Me.DelegacionLabel.Location = New System.Drawing.Point(12, 295)
        Me.DelegacionLabel.Name = "DelegacionLabel"
        Me.DelegacionLabel.Size = New System.Drawing.Size(140, 18)
        Me.DelegacionLabel.TabIndex = 36
        Me.DelegacionLabel.Text = "Delegación"
        '
        'Delegacion
        '
        Me.Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Delegacion", True))
        Me.Delegacion.Location = New System.Drawing.Point(162, 292)
        Me.Delegacion.Name = "Delegacion"
        Me.Delegacion.Size = New System.Drawing.Size(100, 22)
        Me.Delegacion.TabIndex = 37
        '
        'Nombre_Delegacion
        '
        Me.Nombre_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "Nombre_Delegacion", True))
        Me.Nombre_Delegacion.Location = New System.Drawing.Point(162, 320)
        Me.Nombre_Delegacion.Name = "Nombre_Delegacion"
        Me.Nombre_Delegacion.Size = New System.Drawing.Size(220, 20)
        Me.Nombre_Delegacion.TabIndex = 38
        '
        'Direccion1_Delegacion
        '
        Me.Direccion1_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "Direccion1_Delegacion", True))
        Me.Direccion1_Delegacion.Location = New System.Drawing.Point(162, 348)
        Me.Direccion1_Delegacion.Name = "Direccion1_Delegacion"
        Me.Direccion1_Delegacion.Size = New System.Drawing.Size(220, 20)
        Me.Direccion1_Delegacion.TabIndex = 39
        '
        'Direccion2_Delegacion
        '
        Me.Direccion2_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "Direccion2_Delegacion", True))
        Me.Direccion2_Delegacion.Location = New System.Drawing.Point(162, 376)
        Me.Direccion2_Delegacion.Name = "Direccion2_Delegacion"
        Me.Direccion2_Delegacion.Size = New System.Drawing.Size(220, 20)
        Me.Direccion2_Delegacion.TabIndex = 40
        '
        'CP_Delegacion
        '
        Me.CP_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "CP_Delegacion", True))
        Me.CP_Delegacion.Location = New System.Drawing.Point(542, 12)
        Me.CP_Delegacion.Name = "CP_Delegacion"
        Me.CP_Delegacion.Size = New System.Drawing.Size(220, 20)
        Me.CP_Delegacion.TabIndex = 41
        '
        'Poblacion_Delegacion
        '
        Me.Poblacion_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "Poblacion_Delegacion", True))
        Me.Poblacion_Delegacion.Location = New System.Drawing.Point(542, 40)
        Me.Poblacion_Delegacion.Name = "Poblacion_Delegacion"
        Me.Poblacion_Delegacion.Size = New System.Drawing.Size(220, 20)
        Me.Poblacion_Delegacion.TabIndex = 42
        '
        'Provincia_Delegacion
        '
        Me.Provincia_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "Provincia_Delegacion", True))
        Me.Provincia_Delegacion.Location = New System.Drawing.Point(542, 68)
        Me.Provincia_Delegacion.Name = "Provincia_Delegacion"
        Me.Provincia_Delegacion.Size = New System.Drawing.Size(220, 20)
        Me.Provincia_Delegacion.TabIndex = 43
        '
        'EMail_Delegacion
        '
        Me.EMail_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "EMail_Delegacion", True))
        Me.EMail_Delegacion.Location = New System.Drawing.Point(542, 96)
        Me.EMail_Delegacion.Name = "EMail_Delegacion"
        Me.EMail_Delegacion.Size = New System.Drawing.Size(220, 20)
        Me.EMail_Delegacion.TabIndex = 44
        '
        'Telefono1_Delegacion
        '
        Me.Telefono1_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "Telefono1_Delegacion", True))
        Me.Telefono1_Delegacion.Location = New System.Drawing.Point(542, 124)
        Me.Telefono1_Delegacion.Name = "Telefono1_Delegacion"
        Me.Telefono1_Delegacion.Size = New System.Drawing.Size(220, 20)
        Me.Telefono1_Delegacion.TabIndex = 45
        '
        'Telefono2_Delegacion
        '
        Me.Telefono2_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "Telefono2_Delegacion", True))
        Me.Telefono2_Delegacion.Location = New System.Drawing.Point(542, 152)
        Me.Telefono2_Delegacion.Name = "Telefono2_Delegacion"
        Me.Telefono2_Delegacion.Size = New System.Drawing.Size(220, 20)
        Me.Telefono2_Delegacion.TabIndex = 46
        '
        'TelefonoMovil_Delegacion
        '
        Me.TelefonoMovil_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "TelefonoMovil_Delegacion", True))
        Me.TelefonoMovil_Delegacion.Location = New System.Drawing.Point(542, 180)
        Me.TelefonoMovil_Delegacion.Name = "TelefonoMovil_Delegacion"
        Me.TelefonoMovil_Delegacion.Size = New System.Drawing.Size(220, 20)
        Me.TelefonoMovil_Delegacion.TabIndex = 47
        '
        'Fax_Delegacion
        '
        Me.Fax_Delegacion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "Fax_Delegacion", True))
        Me.Fax_Delegacion.Location = New System.Drawing.Point(542, 208)
        Me.Fax_Delegacion.Name = "Fax_Delegacion"
        Me.Fax_Delegacion.Size = New System.Drawing.Size(220, 20)
        Me.Fax_Delegacion.TabIndex = 48
        '
        'Notas_Albaran1Label
        '
        Me.Notas_Albaran1Label.Location = New System.Drawing.Point(12, 15)
        Me.Notas_Albaran1Label.Name = "Notas_Albaran1Label"
        Me.Notas_Albaran1Label.Size = New System.Drawing.Size(140, 18)
        Me.Notas_Albaran1Label.TabIndex = 49
        Me.Notas_Albaran1Label.Text = "Notas"
        '
        'Notas_Albaran1
        '
        Me.Notas_Albaran1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Notas_Albaran1", True))
        Me.Notas_Albaran1.Location = New System.Drawing.Point(162, 12)
        Me.Notas_Albaran1.Name = "Notas_Albaran1"
        Me.Notas_Albaran1.Size = New System.Drawing.Size(220, 22)
        Me.Notas_Albaran1.TabIndex = 50
        '
        'Notas_Albaran2
        '
        Me.Notas_Albaran2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Notas_Albaran2", True))
        Me.Notas_Albaran2.Location = New System.Drawing.Point(162, 40)
        Me.Notas_Albaran2.Name = "Notas_Albaran2"
        Me.Notas_Albaran2.Size = New System.Drawing.Size(220, 22)
        Me.Notas_Albaran2.TabIndex = 51
        '
        'Notas_Albaran3
        '
        Me.Notas_Albaran3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Notas_Albaran3", True))
        Me.Notas_Albaran3.Location = New System.Drawing.Point(162, 68)
        Me.Notas_Albaran3.Name = "Notas_Albaran3"
        Me.Notas_Albaran3.Size = New System.Drawing.Size(220, 22)
        Me.Notas_Albaran3.TabIndex = 52
        '
        'Notas_Albaran4
        '
        Me.Notas_Albaran4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Notas_Albaran4", True))
        Me.Notas_Albaran4.Location = New System.Drawing.Point(162, 96)
        Me.Notas_Albaran4.Name = "Notas_Albaran4"
        Me.Notas_Albaran4.Size = New System.Drawing.Size(220, 22)
        Me.Notas_Albaran4.TabIndex = 53
        '
        'Notas_Albaran5
        '
        Me.Notas_Albaran5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Notas_Albaran5", True))
        Me.Notas_Albaran5.Location = New System.Drawing.Point(162, 124)
        Me.Notas_Albaran5.Name = "Notas_Albaran5"
        Me.Notas_Albaran5.Size = New System.Drawing.Size(220, 22)
        Me.Notas_Albaran5.TabIndex = 54
        '
        'Fra_Rectidicada_Serie
        '
        Me.Fra_Rectidicada_Serie.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DeliveryBindingSource, "Fra_Rectidicada_Serie", True))
        Me.Fra_Rectidicada_Serie.Location = New System.Drawing.Point(162, 152)
        Me.Fra_Rectidicada_Serie.Name = "Fra_Rectidicada_Serie"
        Me.Fra_Rectidicada_Serie.Size = New System.Drawing.Size(220, 20)
        Me.Fra_Rectidicada_Serie.TabIndex = 55
        '
        'Fra_Rectificada_NumFactura
        '
        Me.Fra_Rectificada_NumFactura.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Fra_Rectificada_NumFactura", True))
        Me.Fra_Rectificada_NumFactura.Location = New System.Drawing.Point(162, 180)
        Me.Fra_Rectificada_NumFactura.Name = "Fra_Rectificada_NumFactura"
        Me.Fra_Rectificada_NumFactura.Size = New System.Drawing.Size(120, 20)
        Me.Fra_Rectificada_NumFactura.TabIndex = 56
        '
        'Fra_Rectificada_FechaLabel
        '
        Me.Fra_Rectificada_FechaLabel.Location = New System.Drawing.Point(12, 211)
        Me.Fra_Rectificada_FechaLabel.Name = "Fra_Rectificada_FechaLabel"
        Me.Fra_Rectificada_FechaLabel.Size = New System.Drawing.Size(140, 18)
        Me.Fra_Rectificada_FechaLabel.TabIndex = 57
        Me.Fra_Rectificada_FechaLabel.Text = "Fecha factura rectificada"
        '
        'Fra_Rectificada_Fecha
        '
        Me.Fra_Rectificada_Fecha.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Fra_Rectificada_Fecha", True))
        Me.Fra_Rectificada_Fecha.Location = New System.Drawing.Point(162, 208)
        Me.Fra_Rectificada_Fecha.Name = "Fra_Rectificada_Fecha"
        Me.Fra_Rectificada_Fecha.Size = New System.Drawing.Size(120, 20)
        Me.Fra_Rectificada_Fecha.TabIndex = 58
        '
        'Fra_Rectificada_ImporteLabel
        '
        Me.Fra_Rectificada_ImporteLabel.Location = New System.Drawing.Point(12, 239)
        Me.Fra_Rectificada_ImporteLabel.Name = "Fra_Rectificada_ImporteLabel"
        Me.Fra_Rectificada_ImporteLabel.Size = New System.Drawing.Size(140, 18)
        Me.Fra_Rectificada_ImporteLabel.TabIndex = 59
        Me.Fra_Rectificada_ImporteLabel.Text = "Importe factura rectificada"
        '
        'Fra_Rectificada_Importe
        '
        Me.Fra_Rectificada_Importe.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Fra_Rectificada_Importe", True))
        Me.Fra_Rectificada_Importe.Location = New System.Drawing.Point(162, 236)
        Me.Fra_Rectificada_Importe.Name = "Fra_Rectificada_Importe"
        Me.Fra_Rectificada_Importe.Size = New System.Drawing.Size(120, 20)
        Me.Fra_Rectificada_Importe.TabIndex = 60
        '
        'Fra_Rectificada_Concepto1Label
        '
        Me.Fra_Rectificada_Concepto1Label.Location = New System.Drawing.Point(12, 267)
        Me.Fra_Rectificada_Concepto1Label.Name = "Fra_Rectificada_Concepto1Label"
        Me.Fra_Rectificada_Concepto1Label.Size = New System.Drawing.Size(140, 18)
        Me.Fra_Rectificada_Concepto1Label.TabIndex = 61
        Me.Fra_Rectificada_Concepto1Label.Text = "Concepto 1"
        '
        'Fra_Rectificada_Concepto1
        '
        Me.Fra_Rectificada_Concepto1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Fra_Rectificada_Concepto1", True))
        Me.Fra_Rectificada_Concepto1.Location = New System.Drawing.Point(162, 264)
        Me.Fra_Rectificada_Concepto1.Name = "Fra_Rectificada_Concepto1"
        Me.Fra_Rectificada_Concepto1.Size = New System.Drawing.Size(220, 22)
        Me.Fra_Rectificada_Concepto1.TabIndex = 62
        '
        'Fra_Rectificada_Concepto2Label
        '
        Me.Fra_Rectificada_Concepto2Label.Location = New System.Drawing.Point(12, 295)
        Me.Fra_Rectificada_Concepto2Label.Name = "Fra_Rectificada_Concepto2Label"
        Me.Fra_Rectificada_Concepto2Label.Size = New System.Drawing.Size(140, 18)
        Me.Fra_Rectificada_Concepto2Label.TabIndex = 63
        Me.Fra_Rectificada_Concepto2Label.Text = "Concepto 2"
        '
        'Fra_Rectificada_Concepto2
        '
        Me.Fra_Rectificada_Concepto2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Fra_Rectificada_Concepto2", True))
        Me.Fra_Rectificada_Concepto2.Location = New System.Drawing.Point(162, 292)
        Me.Fra_Rectificada_Concepto2.Name = "Fra_Rectificada_Concepto2"
        Me.Fra_Rectificada_Concepto2.Size = New System.Drawing.Size(220, 22)
        Me.Fra_Rectificada_Concepto2.TabIndex = 64
        '
        'Fra_Rectificada_Concepto3Label
        '
        Me.Fra_Rectificada_Concepto3Label.Location = New System.Drawing.Point(12, 323)
        Me.Fra_Rectificada_Concepto3Label.Name = "Fra_Rectificada_Concepto3Label"
        Me.Fra_Rectificada_Concepto3Label.Size = New System.Drawing.Size(140, 18)
        Me.Fra_Rectificada_Concepto3Label.TabIndex = 65
        Me.Fra_Rectificada_Concepto3Label.Text = "Concepto 3"
        '
        'Fra_Rectificada_Concepto3
        '
        Me.Fra_Rectificada_Concepto3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Fra_Rectificada_Concepto3", True))
        Me.Fra_Rectificada_Concepto3.Location = New System.Drawing.Point(162, 320)
        Me.Fra_Rectificada_Concepto3.Name = "Fra_Rectificada_Concepto3"
        Me.Fra_Rectificada_Concepto3.Size = New System.Drawing.Size(220, 22)
        Me.Fra_Rectificada_Concepto3.TabIndex = 66
        '
        'Base1
        '
        Me.Base1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Base1", True))
        Me.Base1.Location = New System.Drawing.Point(162, 12)
        Me.Base1.Name = "Base1"
        Me.Base1.Size = New System.Drawing.Size(120, 20)
        Me.Base1.TabIndex = 67
        '
        'Total_Bases
        '
        Me.Total_Bases.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Total_Bases", True))
        Me.Total_Bases.Location = New System.Drawing.Point(162, 40)
        Me.Total_Bases.Name = "Total_Bases"
        Me.Total_Bases.Size = New System.Drawing.Size(120, 20)
        Me.Total_Bases.TabIndex = 68
        '
        'Total_Ivas
        '
        Me.Total_Ivas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Total_Ivas", True))
        Me.Total_Ivas.Location = New System.Drawing.Point(162, 68)
        Me.Total_Ivas.Name = "Total_Ivas"
        Me.Total_Ivas.Size = New System.Drawing.Size(120, 20)
        Me.Total_Ivas.TabIndex = 69
        '
        'Total_Rec
        '
        Me.Total_Rec.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Total_Rec", True))
        Me.Total_Rec.Location = New System.Drawing.Point(162, 96)
        Me.Total_Rec.Name = "Total_Rec"
        Me.Total_Rec.Size = New System.Drawing.Size(120, 20)
        Me.Total_Rec.TabIndex = 70
        '
        'Total_Albaran
        '
        Me.Total_Albaran.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Total_Albaran", True))
        Me.Total_Albaran.Location = New System.Drawing.Point(162, 124)
        Me.Total_Albaran.Name = "Total_Albaran"
        Me.Total_Albaran.Size = New System.Drawing.Size(120, 20)
        Me.Total_Albaran.TabIndex = 71
        '
        'Total_Beneficio_PMCLabel
        '
        Me.Total_Beneficio_PMCLabel.Location = New System.Drawing.Point(12, 155)
        Me.Total_Beneficio_PMCLabel.Name = "Total_Beneficio_PMCLabel"
        Me.Total_Beneficio_PMCLabel.Size = New System.Drawing.Size(140, 18)
        Me.Total_Beneficio_PMCLabel.TabIndex = 72
        Me.Total_Beneficio_PMCLabel.Text = "Beneficio (PMC)"
        '
        'Total_Beneficio_PMC
        '
        Me.Total_Beneficio_PMC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Total_Beneficio_PMC", True))
        Me.Total_Beneficio_PMC.Location = New System.Drawing.Point(162, 152)
        Me.Total_Beneficio_PMC.Name = "Total_Beneficio_PMC"
        Me.Total_Beneficio_PMC.Size = New System.Drawing.Size(120, 20)
        Me.Total_Beneficio_PMC.TabIndex = 73
        '
        'Total_Beneficio_UPCLabel
        '
        Me.Total_Beneficio_UPCLabel.Location = New System.Drawing.Point(12, 183)
        Me.Total_Beneficio_UPCLabel.Name = "Total_Beneficio_UPCLabel"
        Me.Total_Beneficio_UPCLabel.Size = New System.Drawing.Size(140, 18)
        Me.Total_Beneficio_UPCLabel.TabIndex = 74
        Me.Total_Beneficio_UPCLabel.Text = "Beneficio (UPC)"
        '
        'Total_Beneficio_UPC
        '
        Me.Total_Beneficio_UPC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DeliveryBindingSource, "Total_Beneficio_UPC", True))
        Me.Total_Beneficio_UPC.Location = New System.Drawing.Point(162, 180)
        Me.Total_Beneficio_UPC.Name = "Total_Beneficio_UPC"
        Me.Total_Beneficio_UPC.Size = New System.Drawing.Size(120, 20)
        Me.Total_Beneficio_UPC.TabIndex = 75
        '
        'DeliveryNoteForm
        '
        Me.ClientSize = New System.Drawing.Size(790, 520)
        Me.PanelPpal.Controls.Add(Me.PrimaryTabs)
        Me.Name = "DeliveryNoteForm"
        Me.TabPageDetails.ResumeLayout(False)
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.TabPageAddress.ResumeLayout(False)
        Me.TabPageNotes.ResumeLayout(False)
        Me.UltraTabPageControl4.ResumeLayout(False)
        CType(Me.DsAlbaranesGestion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridAlbaranesVenta_Lineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrimaryTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PrimaryTabs.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents PrimaryTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents TabPageDetails As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SecondaryTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents SharedTabPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents TabPageNotes As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents DsAlbaranesGestion As CapaDatos_Gestion.DsAlbaranesGestion
    Friend WithEvents Fecha_Albaran As CapaUtil.TellaNoEditorFecha
    Friend WithEvents DeliveryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Num_Albaran As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Codigo_Cliente As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodeLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BuscarRepresentante As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodeMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents RepresentativeLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BuscarAlmacen As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents WarehouseMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents WarehouseLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents DeliveryLookupButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DeliveryMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents AgencySearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AgencyMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PaymentLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents TabPageAddress As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PaymentSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MtoAgencia As CapaUtil.TellaNoBotonMto
    Friend WithEvents Notas_Albaran5 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Notas_Albaran4 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Notas_Albaran3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Notas_Albaran2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Notas_Albaran1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents BuscarSerie As CapaUtil.TellaNoBotonClick
    Friend WithEvents Serie As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Nombre_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Provincia_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Poblacion_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CP_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Direccion2_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Direccion1_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Nombre_Delegacion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BuscarDelegacion As CapaUtil.TellaNoBotonClick
    Friend WithEvents Delegacion As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents EMail_Delegacion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Provincia_Delegacion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Poblacion_Delegacion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CP_Delegacion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Direccion2_Delegacion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Direccion1_Delegacion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Total_Albaran As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_Rec As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_Ivas As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_Bases As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BaseCaptionLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RecCaptionLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents IvaCaptionLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalCaptionLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Base1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatRate1Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatAmount1Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatRate2Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatAmount2Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatRate3Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatAmount3Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SurchargeRate1Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SurchargeAmount1Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SurchargeRate2Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SurchargeAmount2Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SurchargeRate3Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SurchargeAmount3Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BaseAmount1Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BaseAmount2Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BaseAmount3Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RecAmount1Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RecAmount2Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RecAmount3Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents IvaAmount1Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents IvaAmount2Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents IvaAmount3Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents IvaTotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RecTotalLabel As CapaUtil.TellaNoLabelFormat

#End Region

    Friend WithEvents GridAlbaranesVenta_Lineas As CapaUtil.TellaNoGrid
End Class
