<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProveedoresForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SEPA_BIC = New CapaUtil.TellaNoEditorTexto()
        Me.ProveedoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProveedoresDataSet = New CapaDatos_Stocks.DsProveedores()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Inicio_Cta_IBAN = New CapaUtil.TellaNoEditorTexto()
        Me.Cuenta_CorrienteLabel = New System.Windows.Forms.Label()
        Me.Cuenta_Corriente = New CapaUtil.TellaNoEditorTexto()
        Me.Cuenta_PGC_Gastos = New CapaUtil.TellaNoEditorTexto()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblAvisoNIF = New CapaUtil.TellaNoLabelParpadeo()
        Me.Enviar_Email_PublicidadLabel = New System.Windows.Forms.Label()
        Me.EnviarEmailPublicidadCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Cuenta_PGC = New CapaUtil.TellaNoEditorTexto()
        Me.FormaPagoMtoButton = New CapaUtil.TellaNoBotonMto()
        Me.PoblacionesMtoButton = New CapaUtil.TellaNoBotonMto()
        Me.FormaPagoSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.FormaPagoLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.CodigoPostalSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.LblNombre = New System.Windows.Forms.Label()
        Me.Nombre = New CapaUtil.TellaNoEditorTexto()
        Me.LblDireccion = New System.Windows.Forms.Label()
        Me.Direccion = New CapaUtil.TellaNoEditorTexto()
        Me.LblCodigo_Postal = New System.Windows.Forms.Label()
        Me.Codigo_Postal = New CapaUtil.TellaNoEditorTexto()
        Me.LblPoblacion = New System.Windows.Forms.Label()
        Me.Poblacion = New CapaUtil.TellaNoEditorTexto()
        Me.LblProvincia = New System.Windows.Forms.Label()
        Me.Provincia = New CapaUtil.TellaNoEditorTexto()
        Me.LblNif = New System.Windows.Forms.Label()
        Me.Nif = New CapaUtil.TellaNoEditorTexto()
        Me.LblTelefono = New System.Windows.Forms.Label()
        Me.Telefono = New CapaUtil.TellaNoEditorTexto()
        Me.LblFax = New System.Windows.Forms.Label()
        Me.Fax = New CapaUtil.TellaNoEditorTexto()
        Me.LblE_Mail = New System.Windows.Forms.Label()
        Me.E_Mail = New CapaUtil.TellaNoEditorTexto()
        Me.LblDto_Factura = New System.Windows.Forms.Label()
        Me.Dto_Factura = New CapaUtil.TellaNoEditorNumerico()
        Me.LblForma_Pago = New System.Windows.Forms.Label()
        Me.Forma_Pago = New CapaUtil.TellaNoEditorNumerico()
        Me.LblObservaciones = New System.Windows.Forms.Label()
        Me.Observaciones = New CapaUtil.TellaNoEditorTexto()
        Me.RecargoEquivalenciaLabel = New System.Windows.Forms.Label()
        Me.Recargo_Equivalencia = New CapaUtil.TellaNoEditorCheck()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CodigoPostalTrazabilidadEditor = New CapaUtil.TellaNoEditorTexto()
        Me.PoblacionesTrazabilidadMtoButton = New CapaUtil.TellaNoBotonMto()
        Me.CodigoPostalTrazabilidadSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.EMail_TrazabilidadLabel = New System.Windows.Forms.Label()
        Me.EmailTrazabilidadEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Telefono2_TrazabilidadLabel = New System.Windows.Forms.Label()
        Me.Telefono2TrazabilidadEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Telefono1_TrazabilidadLabel = New System.Windows.Forms.Label()
        Me.Telefono1TrazabilidadEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Poblacion_TrazabilidadLabel = New System.Windows.Forms.Label()
        Me.PoblacionTrazabilidadEditor = New CapaUtil.TellaNoEditorTexto()
        Me.CodigoPostalTrazabilidadLabel = New System.Windows.Forms.Label()
        Me.Direccion_TrazabilidadLabel = New System.Windows.Forms.Label()
        Me.DireccionTrazabilidadEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Responsable_TrazabilidadLabel = New System.Windows.Forms.Label()
        Me.ResponsableTrazabilidadEditor = New CapaUtil.TellaNoEditorTexto()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SEPA_BIC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProveedoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProveedoresDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inicio_Cta_IBAN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cuenta_Corriente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cuenta_PGC_Gastos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cuenta_PGC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Provincia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nif, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Telefono, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dto_Factura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Forma_Pago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.CodigoPostalTrazabilidadEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmailTrazabilidadEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Telefono2TrazabilidadEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Telefono1TrazabilidadEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PoblacionTrazabilidadEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DireccionTrazabilidadEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResponsableTrazabilidadEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(774, 672)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(746, 592)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.GroupBox37)
        Me.GroupBox1.Controls.Add(Me.Cuenta_PGC_Gastos)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.lblAvisoNIF)
        Me.GroupBox1.Controls.Add(Me.Enviar_Email_PublicidadLabel)
        Me.GroupBox1.Controls.Add(Me.EnviarEmailPublicidadCheck)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Cuenta_PGC)
        Me.GroupBox1.Controls.Add(Me.FormaPagoMtoButton)
        Me.GroupBox1.Controls.Add(Me.PoblacionesMtoButton)
        Me.GroupBox1.Controls.Add(Me.FormaPagoSearchButton)
        Me.GroupBox1.Controls.Add(Me.FormaPagoLabel)
        Me.GroupBox1.Controls.Add(Me.CodigoPostalSearchButton)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.LblCodigo)
        Me.GroupBox1.Controls.Add(Me.Codigo)
        Me.GroupBox1.Controls.Add(Me.LblNombre)
        Me.GroupBox1.Controls.Add(Me.Nombre)
        Me.GroupBox1.Controls.Add(Me.LblDireccion)
        Me.GroupBox1.Controls.Add(Me.Direccion)
        Me.GroupBox1.Controls.Add(Me.LblCodigo_Postal)
        Me.GroupBox1.Controls.Add(Me.Codigo_Postal)
        Me.GroupBox1.Controls.Add(Me.LblPoblacion)
        Me.GroupBox1.Controls.Add(Me.Poblacion)
        Me.GroupBox1.Controls.Add(Me.LblProvincia)
        Me.GroupBox1.Controls.Add(Me.Provincia)
        Me.GroupBox1.Controls.Add(Me.LblNif)
        Me.GroupBox1.Controls.Add(Me.Nif)
        Me.GroupBox1.Controls.Add(Me.LblTelefono)
        Me.GroupBox1.Controls.Add(Me.Telefono)
        Me.GroupBox1.Controls.Add(Me.LblFax)
        Me.GroupBox1.Controls.Add(Me.Fax)
        Me.GroupBox1.Controls.Add(Me.LblE_Mail)
        Me.GroupBox1.Controls.Add(Me.E_Mail)
        Me.GroupBox1.Controls.Add(Me.LblDto_Factura)
        Me.GroupBox1.Controls.Add(Me.Dto_Factura)
        Me.GroupBox1.Controls.Add(Me.LblForma_Pago)
        Me.GroupBox1.Controls.Add(Me.Forma_Pago)
        Me.GroupBox1.Controls.Add(Me.LblObservaciones)
        Me.GroupBox1.Controls.Add(Me.Observaciones)
        Me.GroupBox1.Controls.Add(Me.RecargoEquivalenciaLabel)
        Me.GroupBox1.Controls.Add(Me.Recargo_Equivalencia)
        Me.GroupBox1.Location = New System.Drawing.Point(21, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(705, 561)
        Me.GroupBox1.TabIndex = 32
        Me.GroupBox1.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(16, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(137, 15)
        Me.Label11.TabIndex = 432
        Me.Label11.Text = "Agencia Bancaria (BIC)"
        '
        'SEPA_BIC
        '
        Me.SEPA_BIC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "BIC", True))
        Me.SEPA_BIC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SEPA_BIC.Location = New System.Drawing.Point(208, 70)
        Me.SEPA_BIC.Name = "SEPA_BIC"
        Me.SEPA_BIC.Size = New System.Drawing.Size(140, 21)
        Me.SEPA_BIC.TabIndex = 431
        '
        'ProveedoresBindingSource
        '
        Me.ProveedoresBindingSource.DataMember = "Proveedores"
        Me.ProveedoresBindingSource.DataSource = Me.ProveedoresDataSet
        '
        'ProveedoresDataSet
        '
        Me.ProveedoresDataSet.DataSetName = "DsProveedores"
        Me.ProveedoresDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(226, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 15)
        Me.Label8.TabIndex = 430
        Me.Label8.Text = "Cuenta Corriente"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(139, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 14)
        Me.Label7.TabIndex = 429
        Me.Label7.Text = "Pref. IBAN"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Inicio_Cta_IBAN
        '
        Me.Inicio_Cta_IBAN.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "Inicio_Cta_IBAN", True))
        Me.Inicio_Cta_IBAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Inicio_Cta_IBAN.Location = New System.Drawing.Point(136, 37)
        Me.Inicio_Cta_IBAN.Name = "Inicio_Cta_IBAN"
        Me.Inicio_Cta_IBAN.Size = New System.Drawing.Size(67, 21)
        Me.Inicio_Cta_IBAN.TabIndex = 428
        '
        'Cuenta_CorrienteLabel
        '
        Me.Cuenta_CorrienteLabel.AutoSize = True
        Me.Cuenta_CorrienteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Cuenta_CorrienteLabel.Location = New System.Drawing.Point(16, 39)
        Me.Cuenta_CorrienteLabel.Name = "Cuenta_CorrienteLabel"
        Me.Cuenta_CorrienteLabel.Size = New System.Drawing.Size(101, 15)
        Me.Cuenta_CorrienteLabel.TabIndex = 426
        Me.Cuenta_CorrienteLabel.Text = "Cuenta Bancaria"
        '
        'Cuenta_Corriente
        '
        Me.Cuenta_Corriente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "Cuenta_Corriente", True))
        Me.Cuenta_Corriente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Cuenta_Corriente.Location = New System.Drawing.Point(209, 37)
        Me.Cuenta_Corriente.Name = "Cuenta_Corriente"
        Me.Cuenta_Corriente.Size = New System.Drawing.Size(139, 21)
        Me.Cuenta_Corriente.TabIndex = 427
        '
        'Cuenta_PGC_Gastos
        '
        Me.Cuenta_PGC_Gastos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "Cuenta_PGC_Gastos", True))
        Me.Cuenta_PGC_Gastos.Location = New System.Drawing.Point(515, 287)
        Me.Cuenta_PGC_Gastos.Name = "Cuenta_PGC_Gastos"
        Me.Cuenta_PGC_Gastos.Size = New System.Drawing.Size(151, 22)
        Me.Cuenta_PGC_Gastos.TabIndex = 425
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(314, 290)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 15)
        Me.Label2.TabIndex = 424
        Me.Label2.Text = "Cta. Contable Compras/Gastos"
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
        Me.lblAvisoNIF.Location = New System.Drawing.Point(275, 152)
        Me.lblAvisoNIF.Name = "lblAvisoNIF"
        Me.lblAvisoNIF.Size = New System.Drawing.Size(22, 21)
        Me.lblAvisoNIF.TabIndex = 423
        Me.lblAvisoNIF.Text = "!"
        Me.lblAvisoNIF.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblAvisoNIF.Visible = False
        '
        'Enviar_Email_PublicidadLabel
        '
        Me.Enviar_Email_PublicidadLabel.AutoSize = True
        Me.Enviar_Email_PublicidadLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enviar_Email_PublicidadLabel.Location = New System.Drawing.Point(29, 416)
        Me.Enviar_Email_PublicidadLabel.Name = "Enviar_Email_PublicidadLabel"
        Me.Enviar_Email_PublicidadLabel.Size = New System.Drawing.Size(239, 15)
        Me.Enviar_Email_PublicidadLabel.TabIndex = 398
        Me.Enviar_Email_PublicidadLabel.Text = "Permitir Enviar Documentación por Email"
        '
        'EnviarEmailPublicidadCheck
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Me.EnviarEmailPublicidadCheck.Appearance = Appearance1
        Me.EnviarEmailPublicidadCheck.BackColor = System.Drawing.Color.Transparent
        Me.EnviarEmailPublicidadCheck.BitAsociado = 0
        Me.EnviarEmailPublicidadCheck.BloquearEdicion = False
        Me.EnviarEmailPublicidadCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProveedoresBindingSource, "Enviar_Email_Publicidad", True))
        Me.EnviarEmailPublicidadCheck.Location = New System.Drawing.Point(289, 415)
        Me.EnviarEmailPublicidadCheck.Name = "Enviar_Email_PublicidadTellaNoEditorCheck"
        Me.EnviarEmailPublicidadCheck.Size = New System.Drawing.Size(24, 20)
        Me.EnviarEmailPublicidadCheck.TabIndex = 399
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(29, 290)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 15)
        Me.Label1.TabIndex = 398
        Me.Label1.Text = "Cta. Contable Prov."
        '
        'Cuenta_PGC
        '
        Me.Cuenta_PGC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "Cuenta_PGC", True))
        Me.Cuenta_PGC.Location = New System.Drawing.Point(149, 287)
        Me.Cuenta_PGC.Name = "Cuenta_PGC"
        Me.Cuenta_PGC.Size = New System.Drawing.Size(150, 22)
        Me.Cuenta_PGC.TabIndex = 397
        '
        'FormaPagoMtoButton
        '
        Me.FormaPagoMtoButton.CausesValidation = False
        Me.FormaPagoMtoButton.Cfg01_ControlEnlace = Nothing
        Me.FormaPagoMtoButton.Cfg02_FormMto = Nothing
        Me.FormaPagoMtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormaPagoMtoButton.Location = New System.Drawing.Point(262, 260)
        Me.FormaPagoMtoButton.Name = "MtoFP"
        Me.FormaPagoMtoButton.Size = New System.Drawing.Size(35, 20)
        Me.FormaPagoMtoButton.TabIndex = 396
        Me.FormaPagoMtoButton.TabStop = False
        Me.FormaPagoMtoButton.Text = ">>"
        Me.FormaPagoMtoButton.UseVisualStyleBackColor = True
        '
        'PoblacionesMtoButton
        '
        Me.PoblacionesMtoButton.CausesValidation = False
        Me.PoblacionesMtoButton.Cfg01_ControlEnlace = Nothing
        Me.PoblacionesMtoButton.Cfg02_FormMto = Nothing
        Me.PoblacionesMtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoblacionesMtoButton.Location = New System.Drawing.Point(278, 100)
        Me.PoblacionesMtoButton.Name = "MtoPoblaciones"
        Me.PoblacionesMtoButton.Size = New System.Drawing.Size(35, 20)
        Me.PoblacionesMtoButton.TabIndex = 395
        Me.PoblacionesMtoButton.TabStop = False
        Me.PoblacionesMtoButton.Text = ">>"
        Me.PoblacionesMtoButton.UseVisualStyleBackColor = True
        '
        'FormaPagoSearchButton
        '
        Me.FormaPagoSearchButton.CausesValidation = False
        Me.FormaPagoSearchButton.Cfg01_ControlEnlace = Nothing
        Me.FormaPagoSearchButton.Cfg02_TablaSQL = Nothing
        Me.FormaPagoSearchButton.Cfg03_ColumnasSQL = "*"
        Me.FormaPagoSearchButton.Cfg04_WhereSQL = ""
        Me.FormaPagoSearchButton.Cfg05_OrderBySQL = ""
        Me.FormaPagoSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.FormaPagoSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormaPagoSearchButton.Location = New System.Drawing.Point(221, 260)
        Me.FormaPagoSearchButton.Name = "FPBuscar"
        Me.FormaPagoSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.FormaPagoSearchButton.TabIndex = 80
        Me.FormaPagoSearchButton.TabStop = False
        Me.FormaPagoSearchButton.Text = "..."
        Me.FormaPagoSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FormaPagoSearchButton.UseVisualStyleBackColor = True
        '
        'FormaPagoLabel
        '
        Me.FormaPagoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FormaPagoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FormaPagoLabel.Cfg01_ControlEnlace = Nothing
        Me.FormaPagoLabel.cfg02_TablaLectura = Nothing
        Me.FormaPagoLabel.cfg03_ColumnaLectura = Nothing
        Me.FormaPagoLabel.cfg04_ColumnaMostrar = Nothing
        Me.FormaPagoLabel.Location = New System.Drawing.Point(303, 260)
        Me.FormaPagoLabel.Name = "ZlblFormaPago"
        Me.FormaPagoLabel.Size = New System.Drawing.Size(363, 20)
        Me.FormaPagoLabel.TabIndex = 78
        Me.FormaPagoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FormaPagoLabel.UseMnemonic = False
        '
        'CodigoPostalSearchButton
        '
        Me.CodigoPostalSearchButton.CausesValidation = False
        Me.CodigoPostalSearchButton.Cfg01_ControlEnlace = Nothing
        Me.CodigoPostalSearchButton.Cfg02_TablaSQL = Nothing
        Me.CodigoPostalSearchButton.Cfg03_ColumnasSQL = "*"
        Me.CodigoPostalSearchButton.Cfg04_WhereSQL = ""
        Me.CodigoPostalSearchButton.Cfg05_OrderBySQL = ""
        Me.CodigoPostalSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.CodigoPostalSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoPostalSearchButton.Location = New System.Drawing.Point(238, 100)
        Me.CodigoPostalSearchButton.Name = "CPBuscar"
        Me.CodigoPostalSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.CodigoPostalSearchButton.TabIndex = 77
        Me.CodigoPostalSearchButton.TabStop = False
        Me.CodigoPostalSearchButton.Text = "..."
        Me.CodigoPostalSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoPostalSearchButton.UseVisualStyleBackColor = True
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(238, 19)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 76
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(29, 21)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 0
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(149, 19)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(83, 22)
        Me.Codigo.TabIndex = 1
        Me.Codigo.Value = Nothing
        '
        'LblNombre
        '
        Me.LblNombre.AutoSize = True
        Me.LblNombre.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombre.Location = New System.Drawing.Point(29, 47)
        Me.LblNombre.Name = "LblNombre"
        Me.LblNombre.Size = New System.Drawing.Size(52, 15)
        Me.LblNombre.TabIndex = 2
        Me.LblNombre.Text = "Nombre"
        '
        'Nombre
        '
        Me.Nombre.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "Nombre", True))
        Me.Nombre.Location = New System.Drawing.Point(149, 45)
        Me.Nombre.Name = "Nombre"
        Me.Nombre.Size = New System.Drawing.Size(517, 22)
        Me.Nombre.TabIndex = 3
        '
        'LblDireccion
        '
        Me.LblDireccion.AutoSize = True
        Me.LblDireccion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDireccion.Location = New System.Drawing.Point(29, 74)
        Me.LblDireccion.Name = "LblDireccion"
        Me.LblDireccion.Size = New System.Drawing.Size(61, 15)
        Me.LblDireccion.TabIndex = 4
        Me.LblDireccion.Text = "Dirección"
        '
        'Direccion
        '
        Me.Direccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "Direccion", True))
        Me.Direccion.Location = New System.Drawing.Point(149, 72)
        Me.Direccion.Name = "Direccion"
        Me.Direccion.Size = New System.Drawing.Size(517, 22)
        Me.Direccion.TabIndex = 5
        '
        'LblCodigo_Postal
        '
        Me.LblCodigo_Postal.AutoSize = True
        Me.LblCodigo_Postal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo_Postal.Location = New System.Drawing.Point(29, 103)
        Me.LblCodigo_Postal.Name = "LblCodigo_Postal"
        Me.LblCodigo_Postal.Size = New System.Drawing.Size(85, 15)
        Me.LblCodigo_Postal.TabIndex = 6
        Me.LblCodigo_Postal.Text = "Código Postal"
        '
        'Codigo_Postal
        '
        Me.Codigo_Postal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "Codigo_Postal", True))
        Me.Codigo_Postal.Location = New System.Drawing.Point(149, 99)
        Me.Codigo_Postal.Name = "Codigo_Postal"
        Me.Codigo_Postal.Size = New System.Drawing.Size(83, 22)
        Me.Codigo_Postal.TabIndex = 7
        '
        'LblPoblacion
        '
        Me.LblPoblacion.AutoSize = True
        Me.LblPoblacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPoblacion.Location = New System.Drawing.Point(314, 103)
        Me.LblPoblacion.Name = "LblPoblacion"
        Me.LblPoblacion.Size = New System.Drawing.Size(63, 15)
        Me.LblPoblacion.TabIndex = 8
        Me.LblPoblacion.Text = "Población"
        '
        'Poblacion
        '
        Me.Poblacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "Poblacion", True))
        Me.Poblacion.Location = New System.Drawing.Point(383, 99)
        Me.Poblacion.Name = "Poblacion"
        Me.Poblacion.Size = New System.Drawing.Size(283, 22)
        Me.Poblacion.TabIndex = 9
        '
        'LblProvincia
        '
        Me.LblProvincia.AutoSize = True
        Me.LblProvincia.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblProvincia.Location = New System.Drawing.Point(29, 128)
        Me.LblProvincia.Name = "LblProvincia"
        Me.LblProvincia.Size = New System.Drawing.Size(60, 15)
        Me.LblProvincia.TabIndex = 10
        Me.LblProvincia.Text = "Provincia"
        '
        'Provincia
        '
        Me.Provincia.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "Provincia", True))
        Me.Provincia.Location = New System.Drawing.Point(149, 126)
        Me.Provincia.Name = "Provincia"
        Me.Provincia.Size = New System.Drawing.Size(517, 22)
        Me.Provincia.TabIndex = 11
        '
        'LblNif
        '
        Me.LblNif.AutoSize = True
        Me.LblNif.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNif.Location = New System.Drawing.Point(29, 155)
        Me.LblNif.Name = "LblNif"
        Me.LblNif.Size = New System.Drawing.Size(32, 15)
        Me.LblNif.TabIndex = 12
        Me.LblNif.Text = "N.I.F."
        '
        'Nif
        '
        Me.Nif.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "Nif", True))
        Me.Nif.Location = New System.Drawing.Point(149, 153)
        Me.Nif.Name = "Nif"
        Me.Nif.Size = New System.Drawing.Size(120, 22)
        Me.Nif.TabIndex = 13
        '
        'LblTelefono
        '
        Me.LblTelefono.AutoSize = True
        Me.LblTelefono.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTelefono.Location = New System.Drawing.Point(29, 182)
        Me.LblTelefono.Name = "LblTelefono"
        Me.LblTelefono.Size = New System.Drawing.Size(55, 15)
        Me.LblTelefono.TabIndex = 14
        Me.LblTelefono.Text = "Teléfono"
        '
        'Telefono
        '
        Me.Telefono.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "Telefono", True))
        Me.Telefono.Location = New System.Drawing.Point(149, 180)
        Me.Telefono.Name = "Telefono"
        Me.Telefono.Size = New System.Drawing.Size(120, 22)
        Me.Telefono.TabIndex = 15
        '
        'LblFax
        '
        Me.LblFax.AutoSize = True
        Me.LblFax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFax.Location = New System.Drawing.Point(280, 182)
        Me.LblFax.Name = "LblFax"
        Me.LblFax.Size = New System.Drawing.Size(27, 15)
        Me.LblFax.TabIndex = 16
        Me.LblFax.Text = "Fax"
        '
        'Fax
        '
        Me.Fax.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "Fax", True))
        Me.Fax.Location = New System.Drawing.Point(349, 180)
        Me.Fax.Name = "Fax"
        Me.Fax.Size = New System.Drawing.Size(120, 22)
        Me.Fax.TabIndex = 17
        '
        'LblE_Mail
        '
        Me.LblE_Mail.AutoSize = True
        Me.LblE_Mail.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblE_Mail.Location = New System.Drawing.Point(29, 209)
        Me.LblE_Mail.Name = "LblE_Mail"
        Me.LblE_Mail.Size = New System.Drawing.Size(41, 15)
        Me.LblE_Mail.TabIndex = 18
        Me.LblE_Mail.Text = "E-Mail"
        '
        'E_Mail
        '
        Me.E_Mail.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "E_Mail", True))
        Me.E_Mail.Location = New System.Drawing.Point(149, 207)
        Me.E_Mail.Name = "E_Mail"
        Me.E_Mail.Size = New System.Drawing.Size(517, 22)
        Me.E_Mail.TabIndex = 19
        '
        'LblDto_Factura
        '
        Me.LblDto_Factura.AutoSize = True
        Me.LblDto_Factura.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDto_Factura.Location = New System.Drawing.Point(29, 236)
        Me.LblDto_Factura.Name = "LblDto_Factura"
        Me.LblDto_Factura.Size = New System.Drawing.Size(75, 15)
        Me.LblDto_Factura.TabIndex = 20
        Me.LblDto_Factura.Text = "Dto. Factura"
        '
        'Dto_Factura
        '
        Me.Dto_Factura.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "Dto_Factura", True))
        Me.Dto_Factura.Location = New System.Drawing.Point(149, 234)
        Me.Dto_Factura.Name = "Dto_Factura"
        Me.Dto_Factura.Size = New System.Drawing.Size(66, 22)
        Me.Dto_Factura.TabIndex = 21
        Me.Dto_Factura.Value = Nothing
        '
        'LblForma_Pago
        '
        Me.LblForma_Pago.AutoSize = True
        Me.LblForma_Pago.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblForma_Pago.Location = New System.Drawing.Point(29, 262)
        Me.LblForma_Pago.Name = "LblForma_Pago"
        Me.LblForma_Pago.Size = New System.Drawing.Size(92, 15)
        Me.LblForma_Pago.TabIndex = 22
        Me.LblForma_Pago.Text = "Forma de Pago"
        '
        'Forma_Pago
        '
        Me.Forma_Pago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "Forma_Pago", True))
        Me.Forma_Pago.Location = New System.Drawing.Point(149, 260)
        Me.Forma_Pago.Name = "Forma_Pago"
        Me.Forma_Pago.Size = New System.Drawing.Size(66, 22)
        Me.Forma_Pago.TabIndex = 23
        Me.Forma_Pago.Value = Nothing
        '
        'LblObservaciones
        '
        Me.LblObservaciones.AutoSize = True
        Me.LblObservaciones.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblObservaciones.Location = New System.Drawing.Point(29, 317)
        Me.LblObservaciones.Name = "LblObservaciones"
        Me.LblObservaciones.Size = New System.Drawing.Size(93, 15)
        Me.LblObservaciones.TabIndex = 26
        Me.LblObservaciones.Text = "Observaciones"
        '
        'Observaciones
        '
        Me.Observaciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "Observaciones", True))
        Me.Observaciones.Location = New System.Drawing.Point(149, 316)
        Me.Observaciones.Multiline = True
        Me.Observaciones.Name = "Observaciones"
        Me.Observaciones.Size = New System.Drawing.Size(517, 87)
        Me.Observaciones.TabIndex = 27
        '
        'RecargoEquivalenciaLabel
        '
        Me.RecargoEquivalenciaLabel.AutoSize = True
        Me.RecargoEquivalenciaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecargoEquivalenciaLabel.Location = New System.Drawing.Point(331, 236)
        Me.RecargoEquivalenciaLabel.Name = "LblRecargo_Equivalencia"
        Me.RecargoEquivalenciaLabel.Size = New System.Drawing.Size(90, 15)
        Me.RecargoEquivalenciaLabel.TabIndex = 28
        Me.RecargoEquivalenciaLabel.Text = "Recargo Equiv."
        '
        'Recargo_Equivalencia
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Recargo_Equivalencia.Appearance = Appearance4
        Me.Recargo_Equivalencia.BackColor = System.Drawing.Color.Transparent
        Me.Recargo_Equivalencia.BitAsociado = 0
        Me.Recargo_Equivalencia.BloquearEdicion = False
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Recargo_Equivalencia.CheckedAppearance = Appearance2
        Me.Recargo_Equivalencia.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProveedoresBindingSource, "Recargo_Equivalencia", True))
        Me.Recargo_Equivalencia.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Recargo_Equivalencia.IndeterminateAppearance = Appearance3
        Me.Recargo_Equivalencia.Location = New System.Drawing.Point(451, 234)
        Me.Recargo_Equivalencia.Name = "Recargo_Equivalencia"
        Me.Recargo_Equivalencia.Size = New System.Drawing.Size(18, 20)
        Me.Recargo_Equivalencia.TabIndex = 29
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(746, 592)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.CodigoPostalTrazabilidadEditor)
        Me.GroupBox2.Controls.Add(Me.PoblacionesTrazabilidadMtoButton)
        Me.GroupBox2.Controls.Add(Me.CodigoPostalTrazabilidadSearchButton)
        Me.GroupBox2.Controls.Add(Me.EMail_TrazabilidadLabel)
        Me.GroupBox2.Controls.Add(Me.EmailTrazabilidadEditor)
        Me.GroupBox2.Controls.Add(Me.Telefono2_TrazabilidadLabel)
        Me.GroupBox2.Controls.Add(Me.Telefono2TrazabilidadEditor)
        Me.GroupBox2.Controls.Add(Me.Telefono1_TrazabilidadLabel)
        Me.GroupBox2.Controls.Add(Me.Telefono1TrazabilidadEditor)
        Me.GroupBox2.Controls.Add(Me.Poblacion_TrazabilidadLabel)
        Me.GroupBox2.Controls.Add(Me.PoblacionTrazabilidadEditor)
        Me.GroupBox2.Controls.Add(Me.CodigoPostalTrazabilidadLabel)
        Me.GroupBox2.Controls.Add(Me.Direccion_TrazabilidadLabel)
        Me.GroupBox2.Controls.Add(Me.DireccionTrazabilidadEditor)
        Me.GroupBox2.Controls.Add(Me.Responsable_TrazabilidadLabel)
        Me.GroupBox2.Controls.Add(Me.ResponsableTrazabilidadEditor)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(33, 42)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(682, 338)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Datos Localización 24 Horas"
        '
        'CodigoPostalTrazabilidadEditor
        '
        Me.CodigoPostalTrazabilidadEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "Codigo_Postal_Trazabilidad", True))
        Me.CodigoPostalTrazabilidadEditor.Location = New System.Drawing.Point(146, 130)
        Me.CodigoPostalTrazabilidadEditor.Name = "Codigo_Postal_TrazabilidadTellaNoEditorTexto"
        Me.CodigoPostalTrazabilidadEditor.Size = New System.Drawing.Size(100, 22)
        Me.CodigoPostalTrazabilidadEditor.TabIndex = 405
        '
        'PoblacionesTrazabilidadMtoButton
        '
        Me.PoblacionesTrazabilidadMtoButton.CausesValidation = False
        Me.PoblacionesTrazabilidadMtoButton.Cfg01_ControlEnlace = Nothing
        Me.PoblacionesTrazabilidadMtoButton.Cfg02_FormMto = Nothing
        Me.PoblacionesTrazabilidadMtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoblacionesTrazabilidadMtoButton.Location = New System.Drawing.Point(300, 131)
        Me.PoblacionesTrazabilidadMtoButton.Name = "MtoPoblaciones2"
        Me.PoblacionesTrazabilidadMtoButton.Size = New System.Drawing.Size(35, 20)
        Me.PoblacionesTrazabilidadMtoButton.TabIndex = 404
        Me.PoblacionesTrazabilidadMtoButton.TabStop = False
        Me.PoblacionesTrazabilidadMtoButton.Text = ">>"
        Me.PoblacionesTrazabilidadMtoButton.UseVisualStyleBackColor = True
        '
        'CodigoPostalTrazabilidadSearchButton
        '
        Me.CodigoPostalTrazabilidadSearchButton.CausesValidation = False
        Me.CodigoPostalTrazabilidadSearchButton.Cfg01_ControlEnlace = Nothing
        Me.CodigoPostalTrazabilidadSearchButton.Cfg02_TablaSQL = Nothing
        Me.CodigoPostalTrazabilidadSearchButton.Cfg03_ColumnasSQL = "*"
        Me.CodigoPostalTrazabilidadSearchButton.Cfg04_WhereSQL = ""
        Me.CodigoPostalTrazabilidadSearchButton.Cfg05_OrderBySQL = ""
        Me.CodigoPostalTrazabilidadSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.CodigoPostalTrazabilidadSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoPostalTrazabilidadSearchButton.Location = New System.Drawing.Point(259, 131)
        Me.CodigoPostalTrazabilidadSearchButton.Name = "CPBuscar2"
        Me.CodigoPostalTrazabilidadSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.CodigoPostalTrazabilidadSearchButton.TabIndex = 403
        Me.CodigoPostalTrazabilidadSearchButton.TabStop = False
        Me.CodigoPostalTrazabilidadSearchButton.Text = "..."
        Me.CodigoPostalTrazabilidadSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoPostalTrazabilidadSearchButton.UseVisualStyleBackColor = True
        '
        'EMail_TrazabilidadLabel
        '
        Me.EMail_TrazabilidadLabel.AutoSize = True
        Me.EMail_TrazabilidadLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMail_TrazabilidadLabel.Location = New System.Drawing.Point(45, 269)
        Me.EMail_TrazabilidadLabel.Name = "EMail_TrazabilidadLabel"
        Me.EMail_TrazabilidadLabel.Size = New System.Drawing.Size(41, 15)
        Me.EMail_TrazabilidadLabel.TabIndex = 12
        Me.EMail_TrazabilidadLabel.Text = "E-Mail"
        '
        'EmailTrazabilidadEditor
        '
        Me.EmailTrazabilidadEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "EMail_Trazabilidad", True))
        Me.EmailTrazabilidadEditor.Location = New System.Drawing.Point(146, 269)
        Me.EmailTrazabilidadEditor.Name = "EMail_TrazabilidadTellaNoEditorTexto"
        Me.EmailTrazabilidadEditor.Size = New System.Drawing.Size(461, 22)
        Me.EmailTrazabilidadEditor.TabIndex = 13
        '
        'Telefono2_TrazabilidadLabel
        '
        Me.Telefono2_TrazabilidadLabel.AutoSize = True
        Me.Telefono2_TrazabilidadLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Telefono2_TrazabilidadLabel.Location = New System.Drawing.Point(352, 227)
        Me.Telefono2_TrazabilidadLabel.Name = "Telefono2_TrazabilidadLabel"
        Me.Telefono2_TrazabilidadLabel.Size = New System.Drawing.Size(65, 15)
        Me.Telefono2_TrazabilidadLabel.TabIndex = 10
        Me.Telefono2_TrazabilidadLabel.Text = "Teléfono 2"
        '
        'Telefono2TrazabilidadEditor
        '
        Me.Telefono2TrazabilidadEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "Telefono2_Trazabilidad", True))
        Me.Telefono2TrazabilidadEditor.Location = New System.Drawing.Point(444, 224)
        Me.Telefono2TrazabilidadEditor.Name = "Telefono2_TrazabilidadTellaNoEditorTexto"
        Me.Telefono2TrazabilidadEditor.Size = New System.Drawing.Size(163, 22)
        Me.Telefono2TrazabilidadEditor.TabIndex = 11
        '
        'Telefono1_TrazabilidadLabel
        '
        Me.Telefono1_TrazabilidadLabel.AutoSize = True
        Me.Telefono1_TrazabilidadLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Telefono1_TrazabilidadLabel.Location = New System.Drawing.Point(45, 227)
        Me.Telefono1_TrazabilidadLabel.Name = "Telefono1_TrazabilidadLabel"
        Me.Telefono1_TrazabilidadLabel.Size = New System.Drawing.Size(65, 15)
        Me.Telefono1_TrazabilidadLabel.TabIndex = 8
        Me.Telefono1_TrazabilidadLabel.Text = "Teléfono 1"
        '
        'Telefono1TrazabilidadEditor
        '
        Me.Telefono1TrazabilidadEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "Telefono1_Trazabilidad", True))
        Me.Telefono1TrazabilidadEditor.Location = New System.Drawing.Point(146, 224)
        Me.Telefono1TrazabilidadEditor.Name = "Telefono1_TrazabilidadTellaNoEditorTexto"
        Me.Telefono1TrazabilidadEditor.Size = New System.Drawing.Size(163, 22)
        Me.Telefono1TrazabilidadEditor.TabIndex = 9
        '
        'Poblacion_TrazabilidadLabel
        '
        Me.Poblacion_TrazabilidadLabel.AutoSize = True
        Me.Poblacion_TrazabilidadLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Poblacion_TrazabilidadLabel.Location = New System.Drawing.Point(45, 182)
        Me.Poblacion_TrazabilidadLabel.Name = "Poblacion_TrazabilidadLabel"
        Me.Poblacion_TrazabilidadLabel.Size = New System.Drawing.Size(63, 15)
        Me.Poblacion_TrazabilidadLabel.TabIndex = 6
        Me.Poblacion_TrazabilidadLabel.Text = "Población"
        '
        'PoblacionTrazabilidadEditor
        '
        Me.PoblacionTrazabilidadEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "Poblacion_Trazabilidad", True))
        Me.PoblacionTrazabilidadEditor.Location = New System.Drawing.Point(146, 179)
        Me.PoblacionTrazabilidadEditor.Name = "Poblacion_TrazabilidadTellaNoEditorTexto"
        Me.PoblacionTrazabilidadEditor.Size = New System.Drawing.Size(461, 22)
        Me.PoblacionTrazabilidadEditor.TabIndex = 7
        '
        'CodigoPostalTrazabilidadLabel
        '
        Me.CodigoPostalTrazabilidadLabel.AutoSize = True
        Me.CodigoPostalTrazabilidadLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoPostalTrazabilidadLabel.Location = New System.Drawing.Point(45, 136)
        Me.CodigoPostalTrazabilidadLabel.Name = "Codigo_Postal_TrazabilidadLabel"
        Me.CodigoPostalTrazabilidadLabel.Size = New System.Drawing.Size(85, 15)
        Me.CodigoPostalTrazabilidadLabel.TabIndex = 4
        Me.CodigoPostalTrazabilidadLabel.Text = "Código Postal"
        '
        'Direccion_TrazabilidadLabel
        '
        Me.Direccion_TrazabilidadLabel.AutoSize = True
        Me.Direccion_TrazabilidadLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Direccion_TrazabilidadLabel.Location = New System.Drawing.Point(45, 90)
        Me.Direccion_TrazabilidadLabel.Name = "Direccion_TrazabilidadLabel"
        Me.Direccion_TrazabilidadLabel.Size = New System.Drawing.Size(61, 15)
        Me.Direccion_TrazabilidadLabel.TabIndex = 2
        Me.Direccion_TrazabilidadLabel.Text = "Dirección"
        '
        'DireccionTrazabilidadEditor
        '
        Me.DireccionTrazabilidadEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "Direccion_Trazabilidad", True))
        Me.DireccionTrazabilidadEditor.Location = New System.Drawing.Point(146, 87)
        Me.DireccionTrazabilidadEditor.Name = "Direccion_TrazabilidadTellaNoEditorTexto"
        Me.DireccionTrazabilidadEditor.Size = New System.Drawing.Size(461, 22)
        Me.DireccionTrazabilidadEditor.TabIndex = 3
        '
        'Responsable_TrazabilidadLabel
        '
        Me.Responsable_TrazabilidadLabel.AutoSize = True
        Me.Responsable_TrazabilidadLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Responsable_TrazabilidadLabel.Location = New System.Drawing.Point(45, 47)
        Me.Responsable_TrazabilidadLabel.Name = "Responsable_TrazabilidadLabel"
        Me.Responsable_TrazabilidadLabel.Size = New System.Drawing.Size(81, 15)
        Me.Responsable_TrazabilidadLabel.TabIndex = 0
        Me.Responsable_TrazabilidadLabel.Text = "Responsable"
        '
        'ResponsableTrazabilidadEditor
        '
        Me.ResponsableTrazabilidadEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProveedoresBindingSource, "Responsable_Trazabilidad", True))
        Me.ResponsableTrazabilidadEditor.Location = New System.Drawing.Point(146, 44)
        Me.ResponsableTrazabilidadEditor.Name = "Responsable_TrazabilidadTellaNoEditorTexto"
        Me.ResponsableTrazabilidadEditor.Size = New System.Drawing.Size(461, 22)
        Me.ResponsableTrazabilidadEditor.TabIndex = 1
        '
        'MainTabControl
        '
        Appearance13.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance13
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance7.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance7
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance10
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabControl.Location = New System.Drawing.Point(12, 42)
        Me.MainTabControl.Name = "UltraTabControl1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(750, 618)
        Me.MainTabControl.TabIndex = 31
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        UltraTab2.Key = "Traz"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Trazabilidad"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(746, 592)
        '
        'GroupBox37
        '
        Me.GroupBox37.BackColor = System.Drawing.Color.White
        Me.GroupBox37.Controls.Add(Me.Inicio_Cta_IBAN)
        Me.GroupBox37.Controls.Add(Me.Label11)
        Me.GroupBox37.Controls.Add(Me.Cuenta_Corriente)
        Me.GroupBox37.Controls.Add(Me.SEPA_BIC)
        Me.GroupBox37.Controls.Add(Me.Cuenta_CorrienteLabel)
        Me.GroupBox37.Controls.Add(Me.Label8)
        Me.GroupBox37.Controls.Add(Me.Label7)
        Me.GroupBox37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox37.Location = New System.Drawing.Point(32, 441)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(634, 102)
        Me.GroupBox37.TabIndex = 433
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Pago Facturas"
        '
        'ProveedoresForm
        '
        Me.ClientSize = New System.Drawing.Size(774, 672)
        Me.Name = "FormProveedores"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SEPA_BIC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProveedoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProveedoresDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inicio_Cta_IBAN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cuenta_Corriente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cuenta_PGC_Gastos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cuenta_PGC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Provincia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nif, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Telefono, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dto_Factura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Forma_Pago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.CodigoPostalTrazabilidadEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmailTrazabilidadEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Telefono2TrazabilidadEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Telefono1TrazabilidadEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PoblacionTrazabilidadEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DireccionTrazabilidadEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResponsableTrazabilidadEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProveedoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProveedoresDataSet As CapaDatos_Stocks.DsProveedores
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Cuenta_PGC As CapaUtil.TellaNoEditorTexto
    Friend WithEvents FormaPagoMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents PoblacionesMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents FormaPagoSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FormaPagoLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CodigoPostalSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblNombre As System.Windows.Forms.Label
    Friend WithEvents Nombre As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblDireccion As System.Windows.Forms.Label
    Friend WithEvents Direccion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblCodigo_Postal As System.Windows.Forms.Label
    Friend WithEvents Codigo_Postal As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblPoblacion As System.Windows.Forms.Label
    Friend WithEvents Poblacion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblProvincia As System.Windows.Forms.Label
    Friend WithEvents Provincia As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblNif As System.Windows.Forms.Label
    Friend WithEvents Nif As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblTelefono As System.Windows.Forms.Label
    Friend WithEvents Telefono As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblFax As System.Windows.Forms.Label
    Friend WithEvents Fax As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblE_Mail As System.Windows.Forms.Label
    Friend WithEvents E_Mail As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblDto_Factura As System.Windows.Forms.Label
    Friend WithEvents Dto_Factura As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblForma_Pago As System.Windows.Forms.Label
    Friend WithEvents Forma_Pago As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblObservaciones As System.Windows.Forms.Label
    Friend WithEvents Observaciones As CapaUtil.TellaNoEditorTexto
    Friend WithEvents RecargoEquivalenciaLabel As System.Windows.Forms.Label
    Friend WithEvents Recargo_Equivalencia As CapaUtil.TellaNoEditorCheck
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents EmailTrazabilidadEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Telefono2TrazabilidadEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Telefono1TrazabilidadEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PoblacionTrazabilidadEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DireccionTrazabilidadEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ResponsableTrazabilidadEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PoblacionesTrazabilidadMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents CodigoPostalTrazabilidadSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoPostalTrazabilidadEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents EnviarEmailPublicidadCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EMail_TrazabilidadLabel As System.Windows.Forms.Label
    Friend WithEvents Telefono2_TrazabilidadLabel As System.Windows.Forms.Label
    Friend WithEvents Telefono1_TrazabilidadLabel As System.Windows.Forms.Label
    Friend WithEvents Poblacion_TrazabilidadLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoPostalTrazabilidadLabel As System.Windows.Forms.Label
    Friend WithEvents Direccion_TrazabilidadLabel As System.Windows.Forms.Label
    Friend WithEvents Responsable_TrazabilidadLabel As System.Windows.Forms.Label
    Friend WithEvents Enviar_Email_PublicidadLabel As System.Windows.Forms.Label
    Friend WithEvents lblAvisoNIF As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Cuenta_PGC_Gastos As CapaUtil.TellaNoEditorTexto
    Private WithEvents Label8 As System.Windows.Forms.Label
    Private WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Inicio_Cta_IBAN As CapaUtil.TellaNoEditorTexto
    Private WithEvents Cuenta_CorrienteLabel As System.Windows.Forms.Label
    Friend WithEvents Cuenta_Corriente As CapaUtil.TellaNoEditorTexto
    Private WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents SEPA_BIC As CapaUtil.TellaNoEditorTexto
    Friend WithEvents GroupBox37 As GroupBox
End Class
