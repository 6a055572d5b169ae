<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RemittanceConfigForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.SepaClearButton = New CapaUtil.TellaNoBotonClick
        Me.SepaBrowseButton = New CapaUtil.TellaNoBotonClick
        Me.Label4 = New System.Windows.Forms.Label
        Me.Disenyo_RecibosSEPA = New CapaUtil.TellaNoLabelAsociado
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RemittanceConfigData = New CapaDatos.DsConfigRemesasHos
        Me.Persona_Juridica_Fisica = New CapaUtil.TellaNoEditorOption
        Me.Label3 = New System.Windows.Forms.Label
        Me.Tipo_Mandato = New CapaUtil.TellaNoEditorOption
        Me.Label2 = New System.Windows.Forms.Label
        Me.Codigo_Pais = New CapaUtil.TellaNoEditorTexto
        Me.Cuenta_IBAN = New CapaUtil.TellaNoEditorTexto
        Me.BIC = New CapaUtil.TellaNoEditorTexto
        Me.TerminalDisplay = New CapaUtil.TellaNoLabelAsociado
        Me.TerminalSearch = New CapaUtil.TellaNoBotonBuscador
        Me.TerminalLabel = New System.Windows.Forms.Label
        Me.Terminal = New CapaUtil.TellaNoEditorNumerico
        Me.CodeSearch = New CapaUtil.TellaNoBotonBuscador
        Me.Label1 = New System.Windows.Forms.Label
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico
        Me.PaymentMethodDisplay = New CapaUtil.TellaNoLabelAsociado
        Me.PaymentMethodSearch = New CapaUtil.TellaNoBotonBuscador
        Me.PaymentMethodMaintenance = New CapaUtil.TellaNoBotonMto
        Me.Forma_De_PagoLabel = New System.Windows.Forms.Label
        Me.Forma_De_Pago = New CapaUtil.TellaNoEditorNumerico
        Me.Sufijo_Facturacion = New CapaUtil.TellaNoEditorNumerico
        Me.Cta_Bancaria_Ingreso = New CapaUtil.TellaNoEditorTexto
        Me.Nif_Ordenante = New CapaUtil.TellaNoEditorTexto
        Me.Nombre_Ordenante = New CapaUtil.TellaNoEditorTexto
        Me.Nif_Presentandor = New CapaUtil.TellaNoEditorTexto
        Me.Nombre_Presentador = New CapaUtil.TellaNoEditorTexto
        Me.BillingSuffixLabel = New System.Windows.Forms.Label
        Me.Cta_Bancaria_IngresoLabel = New System.Windows.Forms.Label
        Me.Nif_OrdenanteLabel = New System.Windows.Forms.Label
        Me.Nombre_OrdenanteLabel = New System.Windows.Forms.Label
        Me.ReceivingAgencyLabel = New System.Windows.Forms.Label
        Me.PresenterNifLabel = New System.Windows.Forms.Label
        Me.PresenterNameLabel = New System.Windows.Forms.Label
        Me.TabControl = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RemittanceConfigData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Persona_Juridica_Fisica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Mandato, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Pais, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cuenta_IBAN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BIC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Forma_De_Pago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sufijo_Facturacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cta_Bancaria_Ingreso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nif_Ordenante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Ordenante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nif_Presentandor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Presentador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(691, 560)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(674, 504)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.SepaClearButton)
        Me.GroupBox2.Controls.Add(Me.SepaBrowseButton)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Disenyo_RecibosSEPA)
        Me.GroupBox2.Controls.Add(Me.Persona_Juridica_Fisica)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Tipo_Mandato)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Codigo_Pais)
        Me.GroupBox2.Controls.Add(Me.Cuenta_IBAN)
        Me.GroupBox2.Controls.Add(Me.BIC)
        Me.GroupBox2.Controls.Add(Me.TerminalDisplay)
        Me.GroupBox2.Controls.Add(Me.TerminalSearch)
        Me.GroupBox2.Controls.Add(Me.TerminalLabel)
        Me.GroupBox2.Controls.Add(Me.Terminal)
        Me.GroupBox2.Controls.Add(Me.CodeSearch)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Codigo)
        Me.GroupBox2.Controls.Add(Me.PaymentMethodDisplay)
        Me.GroupBox2.Controls.Add(Me.PaymentMethodSearch)
        Me.GroupBox2.Controls.Add(Me.PaymentMethodMaintenance)
        Me.GroupBox2.Controls.Add(Me.Forma_De_PagoLabel)
        Me.GroupBox2.Controls.Add(Me.Forma_De_Pago)
        Me.GroupBox2.Controls.Add(Me.Sufijo_Facturacion)
        Me.GroupBox2.Controls.Add(Me.Cta_Bancaria_Ingreso)
        Me.GroupBox2.Controls.Add(Me.Nif_Ordenante)
        Me.GroupBox2.Controls.Add(Me.Nombre_Ordenante)
        Me.GroupBox2.Controls.Add(Me.Nif_Presentandor)
        Me.GroupBox2.Controls.Add(Me.Nombre_Presentador)
        Me.GroupBox2.Controls.Add(Me.BillingSuffixLabel)
        Me.GroupBox2.Controls.Add(Me.Cta_Bancaria_IngresoLabel)
        Me.GroupBox2.Controls.Add(Me.Nif_OrdenanteLabel)
        Me.GroupBox2.Controls.Add(Me.Nombre_OrdenanteLabel)
        Me.GroupBox2.Controls.Add(Me.ReceivingAgencyLabel)
        Me.GroupBox2.Controls.Add(Me.PresenterNifLabel)
        Me.GroupBox2.Controls.Add(Me.PresenterNameLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(659, 466)
        Me.GroupBox2.TabIndex = 24
        Me.GroupBox2.TabStop = False
        '
        'SepaClearButton
        '
        Me.SepaClearButton.CausesValidation = False
        Me.SepaClearButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SepaClearButton.Image = My.Resources.Resources.yvf
        Me.SepaClearButton.Location = New System.Drawing.Point(404, 369)
        Me.SepaClearButton.Name = "DisRecibosSEPABorrar"
        Me.SepaClearButton.Size = New System.Drawing.Size(35, 21)
        Me.SepaClearButton.TabIndex = 495
        Me.SepaClearButton.TabStop = False
        Me.SepaClearButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SepaClearButton.UseVisualStyleBackColor = True
        '
        'SepaBrowseButton
        '
        Me.SepaBrowseButton.CausesValidation = False
        Me.SepaBrowseButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SepaBrowseButton.Location = New System.Drawing.Point(369, 369)
        Me.SepaBrowseButton.Name = "DisRecibosSEPA"
        Me.SepaBrowseButton.Size = New System.Drawing.Size(33, 21)
        Me.SepaBrowseButton.TabIndex = 494
        Me.SepaBrowseButton.TabStop = False
        Me.SepaBrowseButton.Text = "..."
        Me.SepaBrowseButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SepaBrowseButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(40, 372)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 15)
        Me.Label4.TabIndex = 493
        Me.Label4.Text = "Diseño Recibos (SEPA)"
        '
        'Disenyo_RecibosSEPA
        '
        Me.Disenyo_RecibosSEPA.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Disenyo_RecibosSEPA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Disenyo_RecibosSEPA.Cfg01_ControlEnlace = Nothing
        Me.Disenyo_RecibosSEPA.cfg02_TablaLectura = Nothing
        Me.Disenyo_RecibosSEPA.cfg03_ColumnaLectura = Nothing
        Me.Disenyo_RecibosSEPA.cfg04_ColumnaMostrar = Nothing
        Me.Disenyo_RecibosSEPA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "Disenyo_RecibosSEPA", True))
        Me.Disenyo_RecibosSEPA.Location = New System.Drawing.Point(193, 369)
        Me.Disenyo_RecibosSEPA.Name = "Disenyo_RecibosSEPA"
        Me.Disenyo_RecibosSEPA.Size = New System.Drawing.Size(170, 21)
        Me.Disenyo_RecibosSEPA.TabIndex = 492
        Me.Disenyo_RecibosSEPA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Disenyo_RecibosSEPA.UseMnemonic = False
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_RemesasHos"
        Me.ConfigBindingSource.DataSource = Me.RemittanceConfigData
        '
        'RemittanceConfigData
        '
        Me.RemittanceConfigData.DataSetName = "DsConfigRemesasHos"
        Me.RemittanceConfigData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Persona_Juridica_Fisica
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Persona_Juridica_Fisica.Appearance = Appearance1
        Me.Persona_Juridica_Fisica.BackColor = System.Drawing.Color.Transparent
        Me.Persona_Juridica_Fisica.BloquearEdicion = False
        Me.Persona_Juridica_Fisica.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Persona_Juridica_Fisica.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Persona_Juridica_Fisica", True))
        Me.Persona_Juridica_Fisica.ItemAppearance = Appearance2
        Me.Persona_Juridica_Fisica.ItemOrigin = New System.Drawing.Point(2, 2)
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Persona Jurídica"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Persona Física"
        Me.Persona_Juridica_Fisica.Items.Add(ValueListItem1)
        Me.Persona_Juridica_Fisica.Items.Add(ValueListItem2)
        Me.Persona_Juridica_Fisica.ItemSpacingHorizontal = 2
        Me.Persona_Juridica_Fisica.ItemSpacingVertical = 2
        Me.Persona_Juridica_Fisica.Location = New System.Drawing.Point(368, 261)
        Me.Persona_Juridica_Fisica.Name = "Persona_Juridica_Fisica"
        Me.Persona_Juridica_Fisica.Size = New System.Drawing.Size(195, 41)
        Me.Persona_Juridica_Fisica.TabIndex = 491
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(40, 264)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 15)
        Me.Label3.TabIndex = 490
        Me.Label3.Text = "Tipo Mandato"
        '
        'Tipo_Mandato
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.Tipo_Mandato.Appearance = Appearance3
        Me.Tipo_Mandato.BackColor = System.Drawing.Color.Transparent
        Me.Tipo_Mandato.BloquearEdicion = False
        Me.Tipo_Mandato.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Tipo_Mandato.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Tipo_Mandato", True))
        Me.Tipo_Mandato.ItemAppearance = Appearance4
        Me.Tipo_Mandato.ItemOrigin = New System.Drawing.Point(2, 0)
        ValueListItem3.DataValue = 1
        ValueListItem3.DisplayText = "CORE"
        ValueListItem4.DataValue = 2
        ValueListItem4.DisplayText = "COR1"
        ValueListItem5.DataValue = 3
        ValueListItem5.DisplayText = "B2B"
        Me.Tipo_Mandato.Items.Add(ValueListItem3)
        Me.Tipo_Mandato.Items.Add(ValueListItem4)
        Me.Tipo_Mandato.Items.Add(ValueListItem5)
        Me.Tipo_Mandato.ItemSpacingHorizontal = 2
        Me.Tipo_Mandato.ItemSpacingVertical = 2
        Me.Tipo_Mandato.Location = New System.Drawing.Point(193, 263)
        Me.Tipo_Mandato.Name = "Tipo_Mandato"
        Me.Tipo_Mandato.Size = New System.Drawing.Size(80, 52)
        Me.Tipo_Mandato.TabIndex = 489
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(40, 238)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 15)
        Me.Label2.TabIndex = 488
        Me.Label2.Text = "Código País"
        '
        'Codigo_Pais
        '
        Me.Codigo_Pais.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo_Pais", True))
        Me.Codigo_Pais.Location = New System.Drawing.Point(193, 234)
        Me.Codigo_Pais.Name = "Codigo_Pais"
        Me.Codigo_Pais.Size = New System.Drawing.Size(60, 22)
        Me.Codigo_Pais.TabIndex = 487
        '
        'Cuenta_IBAN
        '
        Me.Cuenta_IBAN.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Cuenta_IBAN", True))
        Me.Cuenta_IBAN.Location = New System.Drawing.Point(193, 180)
        Me.Cuenta_IBAN.Name = "Cuenta_IBAN"
        Me.Cuenta_IBAN.Size = New System.Drawing.Size(60, 22)
        Me.Cuenta_IBAN.TabIndex = 486
        '
        'BIC
        '
        Me.BIC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "BIC", True))
        Me.BIC.Location = New System.Drawing.Point(193, 100)
        Me.BIC.Name = "BIC"
        Me.BIC.Size = New System.Drawing.Size(144, 22)
        Me.BIC.TabIndex = 485
        '
        'TerminalDisplay
        '
        Me.TerminalDisplay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalDisplay.Cfg01_ControlEnlace = Nothing
        Me.TerminalDisplay.cfg02_TablaLectura = Nothing
        Me.TerminalDisplay.cfg03_ColumnaLectura = Nothing
        Me.TerminalDisplay.cfg04_ColumnaMostrar = Nothing
        Me.TerminalDisplay.Location = New System.Drawing.Point(303, 416)
        Me.TerminalDisplay.Name = "LabelTerminal"
        Me.TerminalDisplay.Size = New System.Drawing.Size(274, 22)
        Me.TerminalDisplay.TabIndex = 484
        Me.TerminalDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TerminalDisplay.UseMnemonic = False
        '
        'TerminalSearch
        '
        Me.TerminalSearch.CausesValidation = False
        Me.TerminalSearch.Cfg01_ControlEnlace = Nothing
        Me.TerminalSearch.Cfg02_TablaSQL = Nothing
        Me.TerminalSearch.Cfg03_ColumnasSQL = "*"
        Me.TerminalSearch.Cfg04_WhereSQL = ""
        Me.TerminalSearch.Cfg05_OrderBySQL = ""
        Me.TerminalSearch.Cfg06_Enlazado_A_Clave = False
        Me.TerminalSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalSearch.Location = New System.Drawing.Point(261, 416)
        Me.TerminalSearch.Name = "BuscarTerminal"
        Me.TerminalSearch.Size = New System.Drawing.Size(35, 22)
        Me.TerminalSearch.TabIndex = 483
        Me.TerminalSearch.TabStop = False
        Me.TerminalSearch.Text = "..."
        Me.TerminalSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TerminalSearch.UseVisualStyleBackColor = True
        '
        'TerminalLabel
        '
        Me.TerminalLabel.AutoSize = True
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(40, 420)
        Me.TerminalLabel.Name = "TerminalLabel"
        Me.TerminalLabel.Size = New System.Drawing.Size(56, 15)
        Me.TerminalLabel.TabIndex = 480
        Me.TerminalLabel.Text = "Terminal"
        '
        'Terminal
        '
        Me.Terminal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Terminal", True))
        Me.Terminal.Location = New System.Drawing.Point(193, 416)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(60, 22)
        Me.Terminal.TabIndex = 481
        Me.Terminal.Value = Nothing
        '
        'CodeSearch
        '
        Me.CodeSearch.CausesValidation = False
        Me.CodeSearch.Cfg01_ControlEnlace = Nothing
        Me.CodeSearch.Cfg02_TablaSQL = Nothing
        Me.CodeSearch.Cfg03_ColumnasSQL = "*"
        Me.CodeSearch.Cfg04_WhereSQL = ""
        Me.CodeSearch.Cfg05_OrderBySQL = ""
        Me.CodeSearch.Cfg06_Enlazado_A_Clave = False
        Me.CodeSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeSearch.Location = New System.Drawing.Point(261, 19)
        Me.CodeSearch.Name = "BuscarCodigo"
        Me.CodeSearch.Size = New System.Drawing.Size(35, 22)
        Me.CodeSearch.TabIndex = 480
        Me.CodeSearch.TabStop = False
        Me.CodeSearch.Text = "..."
        Me.CodeSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodeSearch.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(40, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 15)
        Me.Label1.TabIndex = 479
        Me.Label1.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(193, 19)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(60, 22)
        Me.Codigo.TabIndex = 25
        Me.Codigo.Value = Nothing
        '
        'PaymentMethodDisplay
        '
        Me.PaymentMethodDisplay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaymentMethodDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentMethodDisplay.Cfg01_ControlEnlace = Nothing
        Me.PaymentMethodDisplay.cfg02_TablaLectura = Nothing
        Me.PaymentMethodDisplay.cfg03_ColumnaLectura = Nothing
        Me.PaymentMethodDisplay.cfg04_ColumnaMostrar = Nothing
        Me.PaymentMethodDisplay.Location = New System.Drawing.Point(343, 333)
        Me.PaymentMethodDisplay.Name = "LabelFP"
        Me.PaymentMethodDisplay.Size = New System.Drawing.Size(234, 22)
        Me.PaymentMethodDisplay.TabIndex = 409
        Me.PaymentMethodDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentMethodDisplay.UseMnemonic = False
        '
        'PaymentMethodSearch
        '
        Me.PaymentMethodSearch.CausesValidation = False
        Me.PaymentMethodSearch.Cfg01_ControlEnlace = Nothing
        Me.PaymentMethodSearch.Cfg02_TablaSQL = Nothing
        Me.PaymentMethodSearch.Cfg03_ColumnasSQL = "*"
        Me.PaymentMethodSearch.Cfg04_WhereSQL = ""
        Me.PaymentMethodSearch.Cfg05_OrderBySQL = ""
        Me.PaymentMethodSearch.Cfg06_Enlazado_A_Clave = False
        Me.PaymentMethodSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodSearch.Location = New System.Drawing.Point(261, 333)
        Me.PaymentMethodSearch.Name = "BuscarFP"
        Me.PaymentMethodSearch.Size = New System.Drawing.Size(35, 22)
        Me.PaymentMethodSearch.TabIndex = 408
        Me.PaymentMethodSearch.TabStop = False
        Me.PaymentMethodSearch.Text = "..."
        Me.PaymentMethodSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PaymentMethodSearch.UseVisualStyleBackColor = True
        '
        'PaymentMethodMaintenance
        '
        Me.PaymentMethodMaintenance.CausesValidation = False
        Me.PaymentMethodMaintenance.Cfg01_ControlEnlace = Nothing
        Me.PaymentMethodMaintenance.Cfg02_FormMto = Nothing
        Me.PaymentMethodMaintenance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodMaintenance.Location = New System.Drawing.Point(302, 333)
        Me.PaymentMethodMaintenance.Name = "MtoFP"
        Me.PaymentMethodMaintenance.Size = New System.Drawing.Size(35, 22)
        Me.PaymentMethodMaintenance.TabIndex = 407
        Me.PaymentMethodMaintenance.TabStop = False
        Me.PaymentMethodMaintenance.Text = ">>"
        Me.PaymentMethodMaintenance.UseVisualStyleBackColor = True
        '
        'Forma_De_PagoLabel
        '
        Me.Forma_De_PagoLabel.AutoSize = True
        Me.Forma_De_PagoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Forma_De_PagoLabel.Location = New System.Drawing.Point(40, 337)
        Me.Forma_De_PagoLabel.Name = "Forma_De_PagoLabel"
        Me.Forma_De_PagoLabel.Size = New System.Drawing.Size(93, 15)
        Me.Forma_De_PagoLabel.TabIndex = 21
        Me.Forma_De_PagoLabel.Text = "Forma De Pago"
        '
        'Forma_De_Pago
        '
        Me.Forma_De_Pago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Forma_De_Pago", True))
        Me.Forma_De_Pago.Location = New System.Drawing.Point(193, 333)
        Me.Forma_De_Pago.Name = "Forma_De_Pago"
        Me.Forma_De_Pago.Size = New System.Drawing.Size(60, 22)
        Me.Forma_De_Pago.TabIndex = 22
        Me.Forma_De_Pago.Value = Nothing
        '
        'Sufijo_Facturacion
        '
        Me.Sufijo_Facturacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Sufijo_Facturacion", True))
        Me.Sufijo_Facturacion.Location = New System.Drawing.Point(193, 207)
        Me.Sufijo_Facturacion.Name = "Sufijo_Facturacion"
        Me.Sufijo_Facturacion.Size = New System.Drawing.Size(60, 22)
        Me.Sufijo_Facturacion.TabIndex = 21
        Me.Sufijo_Facturacion.Value = Nothing
        '
        'Cta_Bancaria_Ingreso
        '
        Me.Cta_Bancaria_Ingreso.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Cta_Bancaria_Ingreso", True))
        Me.Cta_Bancaria_Ingreso.Location = New System.Drawing.Point(262, 180)
        Me.Cta_Bancaria_Ingreso.Name = "Cta_Bancaria_Ingreso"
        Me.Cta_Bancaria_Ingreso.Size = New System.Drawing.Size(187, 22)
        Me.Cta_Bancaria_Ingreso.TabIndex = 20
        '
        'Nif_Ordenante
        '
        Me.Nif_Ordenante.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Nif_Ordenante", True))
        Me.Nif_Ordenante.Location = New System.Drawing.Point(193, 153)
        Me.Nif_Ordenante.Name = "Nif_Ordenante"
        Me.Nif_Ordenante.Size = New System.Drawing.Size(144, 22)
        Me.Nif_Ordenante.TabIndex = 19
        '
        'Nombre_Ordenante
        '
        Me.Nombre_Ordenante.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Nombre_Ordenante", True))
        Me.Nombre_Ordenante.Location = New System.Drawing.Point(193, 126)
        Me.Nombre_Ordenante.Name = "Nombre_Ordenante"
        Me.Nombre_Ordenante.Size = New System.Drawing.Size(384, 22)
        Me.Nombre_Ordenante.TabIndex = 18
        '
        'Nif_Presentandor
        '
        Me.Nif_Presentandor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Nif_Presentandor", True))
        Me.Nif_Presentandor.Location = New System.Drawing.Point(193, 72)
        Me.Nif_Presentandor.Name = "Nif_Presentandor"
        Me.Nif_Presentandor.Size = New System.Drawing.Size(144, 22)
        Me.Nif_Presentandor.TabIndex = 16
        '
        'Nombre_Presentador
        '
        Me.Nombre_Presentador.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Nombre_Presentador", True))
        Me.Nombre_Presentador.Location = New System.Drawing.Point(193, 45)
        Me.Nombre_Presentador.Name = "Nombre_Presentador"
        Me.Nombre_Presentador.Size = New System.Drawing.Size(384, 22)
        Me.Nombre_Presentador.TabIndex = 15
        '
        'BillingSuffixLabel
        '
        Me.BillingSuffixLabel.AutoSize = True
        Me.BillingSuffixLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BillingSuffixLabel.Location = New System.Drawing.Point(40, 211)
        Me.BillingSuffixLabel.Name = "Sufijo_FacturacionLabel"
        Me.BillingSuffixLabel.Size = New System.Drawing.Size(109, 15)
        Me.BillingSuffixLabel.TabIndex = 12
        Me.BillingSuffixLabel.Text = "Sufijo Facturación"
        '
        'Cta_Bancaria_IngresoLabel
        '
        Me.Cta_Bancaria_IngresoLabel.AutoSize = True
        Me.Cta_Bancaria_IngresoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cta_Bancaria_IngresoLabel.Location = New System.Drawing.Point(40, 184)
        Me.Cta_Bancaria_IngresoLabel.Name = "Cta_Bancaria_IngresoLabel"
        Me.Cta_Bancaria_IngresoLabel.Size = New System.Drawing.Size(121, 15)
        Me.Cta_Bancaria_IngresoLabel.TabIndex = 10
        Me.Cta_Bancaria_IngresoLabel.Text = "Cta. Bancaria (IBAN)"
        '
        'Nif_OrdenanteLabel
        '
        Me.Nif_OrdenanteLabel.AutoSize = True
        Me.Nif_OrdenanteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nif_OrdenanteLabel.Location = New System.Drawing.Point(40, 157)
        Me.Nif_OrdenanteLabel.Name = "Nif_OrdenanteLabel"
        Me.Nif_OrdenanteLabel.Size = New System.Drawing.Size(85, 15)
        Me.Nif_OrdenanteLabel.TabIndex = 8
        Me.Nif_OrdenanteLabel.Text = "Nif Ordenante"
        '
        'Nombre_OrdenanteLabel
        '
        Me.Nombre_OrdenanteLabel.AutoSize = True
        Me.Nombre_OrdenanteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nombre_OrdenanteLabel.Location = New System.Drawing.Point(40, 130)
        Me.Nombre_OrdenanteLabel.Name = "Nombre_OrdenanteLabel"
        Me.Nombre_OrdenanteLabel.Size = New System.Drawing.Size(115, 15)
        Me.Nombre_OrdenanteLabel.TabIndex = 6
        Me.Nombre_OrdenanteLabel.Text = "Nombre Ordenante"
        '
        'ReceivingAgencyLabel
        '
        Me.ReceivingAgencyLabel.AutoSize = True
        Me.ReceivingAgencyLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceivingAgencyLabel.Location = New System.Drawing.Point(40, 104)
        Me.ReceivingAgencyLabel.Name = "Agencia_ReceptoraLabel"
        Me.ReceivingAgencyLabel.Size = New System.Drawing.Size(145, 15)
        Me.ReceivingAgencyLabel.TabIndex = 4
        Me.ReceivingAgencyLabel.Text = "Agencia Receptora (BIC)"
        '
        'PresenterNifLabel
        '
        Me.PresenterNifLabel.AutoSize = True
        Me.PresenterNifLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PresenterNifLabel.Location = New System.Drawing.Point(40, 76)
        Me.PresenterNifLabel.Name = "Nif_PresentandorLabel"
        Me.PresenterNifLabel.Size = New System.Drawing.Size(103, 15)
        Me.PresenterNifLabel.TabIndex = 2
        Me.PresenterNifLabel.Text = "Nif Presentandor"
        '
        'PresenterNameLabel
        '
        Me.PresenterNameLabel.AutoSize = True
        Me.PresenterNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PresenterNameLabel.Location = New System.Drawing.Point(40, 49)
        Me.PresenterNameLabel.Name = "Nombre_PresentadorLabel"
        Me.PresenterNameLabel.Size = New System.Drawing.Size(126, 15)
        Me.PresenterNameLabel.TabIndex = 0
        Me.PresenterNameLabel.Text = "Nombre Presentador"
        '
        'TabControl
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Me.TabControl.ActiveTabAppearance = Appearance5
        Me.TabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance6.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TabControl.Appearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TabControl.ClientAreaAppearance = Appearance7
        Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.TabControl.Location = New System.Drawing.Point(7, 47)
        Me.TabControl.Name = "TellaNoPestanya1"
        Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabControl.Size = New System.Drawing.Size(678, 530)
        Me.TabControl.TabIndex = 32
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.TabControl.TabStop = False
        Me.TabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GdiPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(674, 504)
        '
        'RemittanceConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(691, 560)
        Me.Name = "FormConfigRemesasHos"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RemittanceConfigData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Persona_Juridica_Fisica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Mandato, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Pais, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cuenta_IBAN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BIC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Forma_De_Pago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sufijo_Facturacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cta_Bancaria_Ingreso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nif_Ordenante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Ordenante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nif_Presentandor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Presentador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Nif_Ordenante As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RemittanceConfigData As CapaDatos.DsConfigRemesasHos
    Friend WithEvents Nombre_Ordenante As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nif_Presentandor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nombre_Presentador As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Sufijo_Facturacion As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Cta_Bancaria_Ingreso As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Forma_De_Pago As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PaymentMethodDisplay As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents PaymentMethodSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents PaymentMethodMaintenance As CapaUtil.TellaNoBotonMto
    Friend WithEvents CodeSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TerminalDisplay As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents TerminalSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Terminal As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Forma_De_PagoLabel As System.Windows.Forms.Label
    Friend WithEvents BillingSuffixLabel As System.Windows.Forms.Label
    Friend WithEvents Cta_Bancaria_IngresoLabel As System.Windows.Forms.Label
    Friend WithEvents Nif_OrdenanteLabel As System.Windows.Forms.Label
    Friend WithEvents Nombre_OrdenanteLabel As System.Windows.Forms.Label
    Friend WithEvents ReceivingAgencyLabel As System.Windows.Forms.Label
    Friend WithEvents PresenterNifLabel As System.Windows.Forms.Label
    Friend WithEvents PresenterNameLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents BIC As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cuenta_IBAN As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Codigo_Pais As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Tipo_Mandato As CapaUtil.TellaNoEditorOption
    Friend WithEvents Persona_Juridica_Fisica As CapaUtil.TellaNoEditorOption
    Friend WithEvents Disenyo_RecibosSEPA As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SepaClearButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SepaBrowseButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
