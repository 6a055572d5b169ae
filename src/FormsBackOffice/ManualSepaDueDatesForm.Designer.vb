<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManualSepaDueDatesForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim zAppearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zAppearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zAppearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zAppearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zAppearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha3 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim zAppearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zAppearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha4 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim zAppearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zAppearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zAppearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zAppearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim zAppearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zAppearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GeneralDataTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.SearchCityButton = New CapaUtil.TellaNoBotonClick()
        Me.SearchCustomerButton = New CapaUtil.TellaNoBotonClick()
        Me.HolderCityEditor = New CapaUtil.TellaNoEditorTexto()
        Me.HolderCityLabel = New System.Windows.Forms.Label()
        Me.HolderPostalCodeEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.HolderAddressEditor = New CapaUtil.TellaNoEditorTexto()
        Me.HolderAddressLabel = New System.Windows.Forms.Label()
        Me.ReceiptConceptEditor = New CapaUtil.TellaNoEditorTexto()
        Me.ReceiptConceptLabel = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DueDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.AmountLabel = New System.Windows.Forms.Label()
        Me.AmountEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.CustomerNameEditor = New CapaUtil.TellaNoEditorTexto()
        Me.CustomerNameLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Cliente = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.InvoiceDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ReceiptNumberEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Serie = New CapaUtil.TellaNoEditorTexto()
        Me.InvoiceNumberEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GeneralDataTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GeneralDataTabPage.SuspendLayout()
        CType(Me.HolderCityEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HolderPostalCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HolderAddressEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceiptConceptEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DueDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmountEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerNameEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceiptNumberEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Serie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceNumberEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralDataTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GeneralDataTabs.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 405)
        Me.PanelPie.Size = New System.Drawing.Size(813, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(813, 474)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GeneralDataTabPage
        '
        Me.GeneralDataTabPage.Controls.Add(Me.SearchCityButton)
        Me.GeneralDataTabPage.Controls.Add(Me.SearchCustomerButton)
        Me.GeneralDataTabPage.Controls.Add(Me.HolderCityEditor)
        Me.GeneralDataTabPage.Controls.Add(Me.HolderCityLabel)
        Me.GeneralDataTabPage.Controls.Add(Me.HolderPostalCodeEditor)
        Me.GeneralDataTabPage.Controls.Add(Me.Label16)
        Me.GeneralDataTabPage.Controls.Add(Me.HolderAddressEditor)
        Me.GeneralDataTabPage.Controls.Add(Me.HolderAddressLabel)
        Me.GeneralDataTabPage.Controls.Add(Me.ReceiptConceptEditor)
        Me.GeneralDataTabPage.Controls.Add(Me.ReceiptConceptLabel)
        Me.GeneralDataTabPage.Controls.Add(Me.Label8)
        Me.GeneralDataTabPage.Controls.Add(Me.DueDateEditor)
        Me.GeneralDataTabPage.Controls.Add(Me.AmountLabel)
        Me.GeneralDataTabPage.Controls.Add(Me.AmountEditor)
        Me.GeneralDataTabPage.Controls.Add(Me.CustomerNameEditor)
        Me.GeneralDataTabPage.Controls.Add(Me.CustomerNameLabel)
        Me.GeneralDataTabPage.Controls.Add(Me.Label5)
        Me.GeneralDataTabPage.Controls.Add(Me.Cliente)
        Me.GeneralDataTabPage.Controls.Add(Me.Label4)
        Me.GeneralDataTabPage.Controls.Add(Me.InvoiceDateEditor)
        Me.GeneralDataTabPage.Controls.Add(Me.Label2)
        Me.GeneralDataTabPage.Controls.Add(Me.ReceiptNumberEditor)
        Me.GeneralDataTabPage.Controls.Add(Me.Label1)
        Me.GeneralDataTabPage.Controls.Add(Me.Serie)
        Me.GeneralDataTabPage.Controls.Add(Me.InvoiceNumberEditor)
        Me.GeneralDataTabPage.Controls.Add(Me.Label3)
        Me.GeneralDataTabPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralDataTabPage.Name = "UltraTabPageControl1"
        Me.GeneralDataTabPage.Size = New System.Drawing.Size(776, 308)
        '
        'SearchCityButton
        '
        Me.SearchCityButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchCityButton.CausesValidation = False
        Me.SearchCityButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchCityButton.Location = New System.Drawing.Point(228, 261)
        Me.SearchCityButton.Name = "BuscarPoblacion"
        Me.SearchCityButton.Size = New System.Drawing.Size(38, 21)
        Me.SearchCityButton.TabIndex = 458
        Me.SearchCityButton.TabStop = False
        Me.SearchCityButton.Text = "..."
        Me.SearchCityButton.UseVisualStyleBackColor = False
        '
        'SearchCustomerButton
        '
        Me.SearchCustomerButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchCustomerButton.CausesValidation = False
        Me.SearchCustomerButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchCustomerButton.Location = New System.Drawing.Point(218, 112)
        Me.SearchCustomerButton.Name = "BuscarCliente"
        Me.SearchCustomerButton.Size = New System.Drawing.Size(38, 21)
        Me.SearchCustomerButton.TabIndex = 457
        Me.SearchCustomerButton.TabStop = False
        Me.SearchCustomerButton.Text = "..."
        Me.SearchCustomerButton.UseVisualStyleBackColor = False
        '
        'HolderCityEditor
        '
        zAppearance79.BackColor = System.Drawing.Color.White
        zAppearance79.BackColorDisabled = System.Drawing.Color.White
        zAppearance79.FontData.SizeInPoints = 9.0!
        Me.HolderCityEditor.Appearance = zAppearance79
        Me.HolderCityEditor.Location = New System.Drawing.Point(348, 260)
        Me.HolderCityEditor.MaxLength = 35
        Me.HolderCityEditor.Name = "PoblacionTitular"
        Me.HolderCityEditor.Size = New System.Drawing.Size(404, 22)
        Me.HolderCityEditor.TabIndex = 454
        '
        'HolderCityLabel
        '
        Me.HolderCityLabel.AutoSize = True
        Me.HolderCityLabel.BackColor = System.Drawing.Color.White
        Me.HolderCityLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HolderCityLabel.Location = New System.Drawing.Point(276, 264)
        Me.HolderCityLabel.Name = "Label17"
        Me.HolderCityLabel.Size = New System.Drawing.Size(63, 15)
        Me.HolderCityLabel.TabIndex = 453
        Me.HolderCityLabel.Text = "Población"
        '
        'HolderPostalCodeEditor
        '
        zAppearance80.BackColor = System.Drawing.Color.White
        zAppearance80.BackColorDisabled = System.Drawing.Color.White
        zAppearance80.FontData.SizeInPoints = 9.0!
        Me.HolderPostalCodeEditor.Appearance = zAppearance80
        Me.HolderPostalCodeEditor.Location = New System.Drawing.Point(129, 260)
        Me.HolderPostalCodeEditor.MaxLength = 10
        Me.HolderPostalCodeEditor.Name = "CPTitular"
        Me.HolderPostalCodeEditor.Size = New System.Drawing.Size(93, 22)
        Me.HolderPostalCodeEditor.TabIndex = 452
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(17, 264)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 15)
        Me.Label16.TabIndex = 451
        Me.Label16.Text = "Código Postal"
        '
        'HolderAddressEditor
        '
        zAppearance81.BackColor = System.Drawing.Color.White
        zAppearance81.BackColorDisabled = System.Drawing.Color.White
        zAppearance81.FontData.SizeInPoints = 9.0!
        Me.HolderAddressEditor.Appearance = zAppearance81
        Me.HolderAddressEditor.Location = New System.Drawing.Point(129, 224)
        Me.HolderAddressEditor.MaxLength = 40
        Me.HolderAddressEditor.Name = "DirecTitular"
        Me.HolderAddressEditor.Size = New System.Drawing.Size(623, 22)
        Me.HolderAddressEditor.TabIndex = 450
        '
        'HolderAddressLabel
        '
        Me.HolderAddressLabel.AutoSize = True
        Me.HolderAddressLabel.BackColor = System.Drawing.Color.White
        Me.HolderAddressLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HolderAddressLabel.Location = New System.Drawing.Point(17, 228)
        Me.HolderAddressLabel.Name = "Label15"
        Me.HolderAddressLabel.Size = New System.Drawing.Size(61, 15)
        Me.HolderAddressLabel.TabIndex = 449
        Me.HolderAddressLabel.Text = "Dirección"
        '
        'ReceiptConceptEditor
        '
        zAppearance82.BackColor = System.Drawing.Color.White
        zAppearance82.BackColorDisabled = System.Drawing.Color.White
        zAppearance82.FontData.SizeInPoints = 9.0!
        Me.ReceiptConceptEditor.Appearance = zAppearance82
        Me.ReceiptConceptEditor.Location = New System.Drawing.Point(129, 186)
        Me.ReceiptConceptEditor.MaxLength = 140
        Me.ReceiptConceptEditor.Name = "Concepto1"
        Me.ReceiptConceptEditor.Size = New System.Drawing.Size(623, 22)
        Me.ReceiptConceptEditor.TabIndex = 440
        '
        'ReceiptConceptLabel
        '
        Me.ReceiptConceptLabel.AutoSize = True
        Me.ReceiptConceptLabel.BackColor = System.Drawing.Color.White
        Me.ReceiptConceptLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceiptConceptLabel.Location = New System.Drawing.Point(17, 190)
        Me.ReceiptConceptLabel.Name = "Label10"
        Me.ReceiptConceptLabel.Size = New System.Drawing.Size(103, 15)
        Me.ReceiptConceptLabel.TabIndex = 439
        Me.ReceiptConceptLabel.Text = "Concepto Recibo"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(276, 152)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 15)
        Me.Label8.TabIndex = 436
        Me.Label8.Text = "Fecha Vto."
        '
        'DueDateEditor
        '
        zAppearance83.BackColor = System.Drawing.Color.White
        zAppearance83.BackColorDisabled = System.Drawing.Color.White
        Me.DueDateEditor.Appearance = zAppearance83
        Me.DueDateEditor.DataFilter = zFiltroGridFecha3
        Me.DueDateEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DueDateEditor.Location = New System.Drawing.Point(348, 149)
        Me.DueDateEditor.Name = "FechaVto"
        Me.DueDateEditor.Size = New System.Drawing.Size(91, 21)
        Me.DueDateEditor.TabIndex = 435
        '
        'AmountLabel
        '
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.BackColor = System.Drawing.Color.White
        Me.AmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountLabel.Location = New System.Drawing.Point(17, 152)
        Me.AmountLabel.Name = "Label7"
        Me.AmountLabel.Size = New System.Drawing.Size(51, 15)
        Me.AmountLabel.TabIndex = 434
        Me.AmountLabel.Text = "Importe"
        '
        'AmountEditor
        '
        Me.AmountEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AmountEditor.Location = New System.Drawing.Point(129, 149)
        Me.AmountEditor.Name = "Importe"
        Me.AmountEditor.Size = New System.Drawing.Size(93, 21)
        Me.AmountEditor.TabIndex = 433
        Me.AmountEditor.Value = Nothing
        '
        'CustomerNameEditor
        '
        zAppearance84.BackColor = System.Drawing.Color.White
        zAppearance84.BackColorDisabled = System.Drawing.Color.White
        zAppearance84.FontData.SizeInPoints = 9.0!
        Me.CustomerNameEditor.Appearance = zAppearance84
        Me.CustomerNameEditor.Location = New System.Drawing.Point(348, 111)
        Me.CustomerNameEditor.MaxLength = 40
        Me.CustomerNameEditor.Name = "NomCliente"
        Me.CustomerNameEditor.Size = New System.Drawing.Size(404, 22)
        Me.CustomerNameEditor.TabIndex = 432
        '
        'CustomerNameLabel
        '
        Me.CustomerNameLabel.AutoSize = True
        Me.CustomerNameLabel.BackColor = System.Drawing.Color.White
        Me.CustomerNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerNameLabel.Location = New System.Drawing.Point(276, 115)
        Me.CustomerNameLabel.Name = "Label6"
        Me.CustomerNameLabel.Size = New System.Drawing.Size(52, 15)
        Me.CustomerNameLabel.TabIndex = 431
        Me.CustomerNameLabel.Text = "Nombre"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(17, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 15)
        Me.Label5.TabIndex = 430
        Me.Label5.Text = "Código Cliente"
        '
        'Cliente
        '
        Me.Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Cliente.Location = New System.Drawing.Point(129, 112)
        Me.Cliente.Name = "Cliente"
        Me.Cliente.Size = New System.Drawing.Size(83, 21)
        Me.Cliente.TabIndex = 429
        Me.Cliente.Value = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(17, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 15)
        Me.Label4.TabIndex = 428
        Me.Label4.Text = "Fecha Factura"
        '
        'InvoiceDateEditor
        '
        zAppearance85.BackColor = System.Drawing.Color.White
        zAppearance85.BackColorDisabled = System.Drawing.Color.White
        Me.InvoiceDateEditor.Appearance = zAppearance85
        Me.InvoiceDateEditor.DataFilter = zFiltroGridFecha4
        Me.InvoiceDateEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.InvoiceDateEditor.Location = New System.Drawing.Point(129, 74)
        Me.InvoiceDateEditor.Name = "FechaFactura"
        Me.InvoiceDateEditor.Size = New System.Drawing.Size(93, 21)
        Me.InvoiceDateEditor.TabIndex = 427
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(306, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 15)
        Me.Label2.TabIndex = 426
        Me.Label2.Text = "Núm. Recibo"
        '
        'ReceiptNumberEditor
        '
        Me.ReceiptNumberEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ReceiptNumberEditor.Location = New System.Drawing.Point(405, 36)
        Me.ReceiptNumberEditor.Name = "NumRecibo"
        Me.ReceiptNumberEditor.Size = New System.Drawing.Size(91, 21)
        Me.ReceiptNumberEditor.TabIndex = 425
        Me.ReceiptNumberEditor.Value = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(569, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 15)
        Me.Label1.TabIndex = 424
        Me.Label1.Text = "Núm. Factura"
        '
        'Serie
        '
        zAppearance86.BackColor = System.Drawing.Color.White
        zAppearance86.BackColorDisabled = System.Drawing.Color.White
        zAppearance86.FontData.SizeInPoints = 9.0!
        Me.Serie.Appearance = zAppearance86
        Me.Serie.Location = New System.Drawing.Point(129, 35)
        Me.Serie.MaxLength = 6
        Me.Serie.Name = "Serie"
        Me.Serie.Size = New System.Drawing.Size(93, 22)
        Me.Serie.TabIndex = 423
        '
        'InvoiceNumberEditor
        '
        Me.InvoiceNumberEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.InvoiceNumberEditor.Location = New System.Drawing.Point(666, 36)
        Me.InvoiceNumberEditor.Name = "NumFactura"
        Me.InvoiceNumberEditor.Size = New System.Drawing.Size(86, 21)
        Me.InvoiceNumberEditor.TabIndex = 422
        Me.InvoiceNumberEditor.Value = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 15)
        Me.Label3.TabIndex = 421
        Me.Label3.Text = "Serie"
        '
        'GeneralDataTabs
        '
        zAppearance87.BackColor = System.Drawing.Color.White
        Me.GeneralDataTabs.ActiveTabAppearance = zAppearance87
        Me.GeneralDataTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        zAppearance88.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        zAppearance88.BorderAlpha = Infragistics.Win.Alpha.Opaque
        zAppearance88.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        zAppearance88.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        zAppearance88.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.GeneralDataTabs.Appearance = zAppearance88
        zAppearance89.BackColor = System.Drawing.Color.White
        zAppearance89.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        zAppearance89.BorderAlpha = Infragistics.Win.Alpha.Opaque
        zAppearance89.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        zAppearance89.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        zAppearance89.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.GeneralDataTabs.ClientAreaAppearance = zAppearance89
        Me.GeneralDataTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.GeneralDataTabs.Controls.Add(Me.GeneralDataTabPage)
        Me.GeneralDataTabs.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GeneralDataTabs.Location = New System.Drawing.Point(12, 49)
        Me.GeneralDataTabs.Name = "TellaNoPestanya1"
        Me.GeneralDataTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.GeneralDataTabs.Size = New System.Drawing.Size(780, 334)
        Me.GeneralDataTabs.TabIndex = 23
        UltraTab5.TabPage = Me.GeneralDataTabPage
        UltraTab5.Text = "Datos Generales"
        Me.GeneralDataTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab5})
        Me.GeneralDataTabs.TabStop = False
        Me.GeneralDataTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(776, 308)
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = zAppearance92
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(592, 15)
        Me.AcceptButton.Name = "btnAceptar"
        Me.AcceptButton.PressedAppearance = zAppearance92
        Me.AcceptButton.Size = New System.Drawing.Size(196, 36)
        Me.AcceptButton.TabIndex = 4
        Me.AcceptButton.Text = "ACEPTAR Y SALIR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = zAppearance93
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.NO
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(23, 15)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = zAppearance93
        Me.CancelButton.Size = New System.Drawing.Size(196, 36)
        Me.CancelButton.TabIndex = 3
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(12, 6)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(780, 40)
        Me.Label19.TabIndex = 422
        Me.Label19.Text = "INTRODUZCA LOS DATOS NECESARIOS PARA LA LÍNEA DE AGRUPACIÓN"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.GeneralDataTabs)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(801, 393)
        Me.Panel1.TabIndex = 423
        '
        'FormRemesasManualSEPA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(813, 474)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormRemesasManualSEPA"
        Me.Text = "VENCIMIENTOS MANUALES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GeneralDataTabPage.ResumeLayout(False)
        Me.GeneralDataTabPage.PerformLayout()
        CType(Me.HolderCityEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HolderPostalCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HolderAddressEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceiptConceptEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DueDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmountEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerNameEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceiptNumberEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Serie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceNumberEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralDataTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GeneralDataTabs.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GeneralDataTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralDataTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents InvoiceNumberEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ReceiptNumberEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Serie As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents InvoiceDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Cliente As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CustomerNameEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CustomerNameLabel As System.Windows.Forms.Label
    Friend WithEvents AmountLabel As System.Windows.Forms.Label
    Friend WithEvents AmountEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DueDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents ReceiptConceptEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ReceiptConceptLabel As System.Windows.Forms.Label
    Friend WithEvents HolderAddressEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents HolderAddressLabel As System.Windows.Forms.Label
    Friend WithEvents HolderPostalCodeEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents HolderCityEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents HolderCityLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SearchCustomerButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchCityButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents zClsFoco As CapaUtil.zClsFoco
End Class
