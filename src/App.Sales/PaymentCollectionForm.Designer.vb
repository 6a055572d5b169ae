<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaymentCollectionForm
    Inherits CapaUtil.FormBaseVisualConPie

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
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim FacturasVenta_VtoBand As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FacturasVenta_Vto", -1)
        Dim Serie1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Num_Factura1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Factura")
        Dim Linea1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim Fecha1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim Importe1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim Recibo1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibo")
        Dim Medio_De_Cobro1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Medio_De_Cobro")
        Dim Desc_MedioCobro1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_MedioCobro")
        Dim Num_Remesa1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Remesa")
        Dim Pagado1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pagado")
        Dim Codigo_Cliente1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim Fecha_Pago1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Pago")
        Dim Devolucion1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Devolucion")
        Dim Comentario_Devolucion1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario_Devolucion")
        Dim Cobro_Desde_Tpv1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cobro_Desde_Tpv")
        Dim Forma_Pago1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim Desc_Forma_Pago1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_Forma_Pago")
        Dim Terminal1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim Recibo_Impreso1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibo_Impreso")
        Dim Cuenta_Bancaria1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_Bancaria")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.CustomerPanel = New System.Windows.Forms.Panel
        Me.NumericKeypadButton = New CapaUtil.TellaNoBotonClick
        Me.CustomerSearchButton = New CapaUtil.TellaNoBotonClick
        Me.CodCliente = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.CustomerNameLabel = New System.Windows.Forms.Label
        Me.TerminalLabel = New System.Windows.Forms.Label
        Me.TerminalTitleLabel = New System.Windows.Forms.Label
        Me.CustomerTitleLabel = New System.Windows.Forms.Label
        Me.InvoicePanel = New System.Windows.Forms.Panel
        Me.InvoiceDataTitleLabel = New System.Windows.Forms.Label
        Me.AmountValueLabel = New CapaUtil.TellaNoLabelFormat
        Me.PaymentMethodDescriptionLabel = New System.Windows.Forms.Label
        Me.PaymentMethodSearchButton = New CapaUtil.TellaNoBotonClick
        Me.PaymentMethodEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label8 = New System.Windows.Forms.Label
        Me.InvoiceAmountLabel = New System.Windows.Forms.Label
        Me.SeriesLabel = New System.Windows.Forms.Label
        Me.SeriesCaptionLabel = New System.Windows.Forms.Label
        Me.Fecha = New CapaUtil.TellaNoLabelFormat
        Me.InvoiceDateCaptionLabel = New System.Windows.Forms.Label
        Me.InvoiceNumberLabel = New System.Windows.Forms.Label
        Me.InvoiceNumberCaptionLabel = New System.Windows.Forms.Label
        Me.TotalAmountCaptionLabel = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.DateRangePanel = New System.Windows.Forms.Panel
        Me.EndDateSearchButton = New CapaUtil.TellaNoBotonClick
        Me.StartDateSearchButton = New CapaUtil.TellaNoBotonClick
        Me.Label4 = New System.Windows.Forms.Label
        Me.EndDateLabel = New CapaUtil.TellaNoLabelFormat
        Me.Label2 = New System.Windows.Forms.Label
        Me.StartDateLabel = New CapaUtil.TellaNoLabelFormat
        Me.Label6 = New System.Windows.Forms.Label
        Me.CashDrawerButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.SimpleCollectButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PartialPaymentButton = New CapaUtil.TellaNoBotonSinFoco
        Me.OptionsGroupBox = New System.Windows.Forms.GroupBox
        Me.PendingOptionButton = New CapaUtil.TellaNoBotonSinFoco
        Me.AllOptionButton = New CapaUtil.TellaNoBotonSinFoco
        Me.InvoiceDataSet = New CapaDatos_Gestion.DsFacturasGestion
        Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Grid = New CapaUtil.TellaNoGrid
        Me.TotalPendingLabel = New CapaUtil.TellaNoLabelFormat
        Me.TotalAmountLabel = New CapaUtil.TellaNoLabelFormat
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.CustomerPanel.SuspendLayout()
        CType(Me.CodCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InvoicePanel.SuspendLayout()
        CType(Me.PaymentMethodEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DateRangePanel.SuspendLayout()
        Me.OptionsGroupBox.SuspendLayout()
        CType(Me.InvoiceDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CashDrawerButton)
        Me.PanelPie.Controls.Add(Me.OptionsGroupBox)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.PartialPaymentButton)
        Me.PanelPie.Controls.Add(Me.SimpleCollectButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 441)
        Me.PanelPie.Size = New System.Drawing.Size(984, 79)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.InvoicePanel)
        Me.PanelPpal.Controls.Add(Me.Grid)
        Me.PanelPpal.Controls.Add(Me.DateRangePanel)
        Me.PanelPpal.Controls.Add(Me.TotalPendingLabel)
        Me.PanelPpal.Controls.Add(Me.Label3)
        Me.PanelPpal.Controls.Add(Me.TotalAmountLabel)
        Me.PanelPpal.Controls.Add(Me.TotalAmountCaptionLabel)
        Me.PanelPpal.Controls.Add(Me.CustomerPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(984, 520)
        Me.PanelPpal.Controls.SetChildIndex(Me.CustomerPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TotalAmountCaptionLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TotalAmountLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label3, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TotalPendingLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DateRangePanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Grid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.InvoicePanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'CustomerPanel
        '
        Me.CustomerPanel.BackColor = System.Drawing.Color.White
        Me.CustomerPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerPanel.Controls.Add(Me.NumericKeypadButton)
        Me.CustomerPanel.Controls.Add(Me.CustomerSearchButton)
        Me.CustomerPanel.Controls.Add(Me.CodCliente)
        Me.CustomerPanel.Controls.Add(Me.CustomerNameLabel)
        Me.CustomerPanel.Controls.Add(Me.TerminalLabel)
        Me.CustomerPanel.Controls.Add(Me.TerminalTitleLabel)
        Me.CustomerPanel.Controls.Add(Me.CustomerTitleLabel)
        Me.CustomerPanel.Location = New System.Drawing.Point(4, 12)
        Me.CustomerPanel.Name = "Panel3"
        Me.CustomerPanel.Size = New System.Drawing.Size(977, 43)
        Me.CustomerPanel.TabIndex = 32
        '
        'NumericKeypadButton
        '
        Me.NumericKeypadButton.BackColor = System.Drawing.Color.Transparent
        Me.NumericKeypadButton.CausesValidation = False
        Me.NumericKeypadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericKeypadButton.Location = New System.Drawing.Point(211, 8)
        Me.NumericKeypadButton.Name = "TecladoNum"
        Me.NumericKeypadButton.Size = New System.Drawing.Size(43, 22)
        Me.NumericKeypadButton.TabIndex = 53
        Me.NumericKeypadButton.TabStop = False
        Me.NumericKeypadButton.Text = "123"
        Me.NumericKeypadButton.UseVisualStyleBackColor = False
        '
        'CustomerSearchButton
        '
        Me.CustomerSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.CustomerSearchButton.CausesValidation = False
        Me.CustomerSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerSearchButton.Location = New System.Drawing.Point(162, 8)
        Me.CustomerSearchButton.Name = "ClienteBuscar"
        Me.CustomerSearchButton.Size = New System.Drawing.Size(43, 22)
        Me.CustomerSearchButton.TabIndex = 52
        Me.CustomerSearchButton.TabStop = False
        Me.CustomerSearchButton.Text = ". . ."
        Me.CustomerSearchButton.UseVisualStyleBackColor = False
        '
        'CodCliente
        '
        Me.CodCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodCliente.Location = New System.Drawing.Point(101, 8)
        Me.CodCliente.MaxLength = 6
        Me.CodCliente.Name = "CodCliente"
        Me.CodCliente.Size = New System.Drawing.Size(55, 22)
        Me.CodCliente.TabIndex = 7
        '
        'CustomerNameLabel
        '
        Me.CustomerNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CustomerNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerNameLabel.Location = New System.Drawing.Point(260, 8)
        Me.CustomerNameLabel.Name = "NomCliente"
        Me.CustomerNameLabel.Size = New System.Drawing.Size(342, 22)
        Me.CustomerNameLabel.TabIndex = 6
        Me.CustomerNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TerminalLabel
        '
        Me.TerminalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(879, 9)
        Me.TerminalLabel.Name = "Terminal"
        Me.TerminalLabel.Size = New System.Drawing.Size(73, 22)
        Me.TerminalLabel.TabIndex = 5
        Me.TerminalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TerminalTitleLabel
        '
        Me.TerminalTitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalTitleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalTitleLabel.Location = New System.Drawing.Point(655, 9)
        Me.TerminalTitleLabel.Name = "LblTerminal"
        Me.TerminalTitleLabel.Size = New System.Drawing.Size(218, 22)
        Me.TerminalTitleLabel.TabIndex = 4
        Me.TerminalTitleLabel.Text = "TERMINAL QUE EFECTÚA EL COBRO"
        Me.TerminalTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CustomerTitleLabel
        '
        Me.CustomerTitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerTitleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerTitleLabel.Location = New System.Drawing.Point(10, 9)
        Me.CustomerTitleLabel.Name = "LblCliente"
        Me.CustomerTitleLabel.Size = New System.Drawing.Size(85, 22)
        Me.CustomerTitleLabel.TabIndex = 0
        Me.CustomerTitleLabel.Text = "CLIENTE"
        Me.CustomerTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InvoicePanel
        '
        Me.InvoicePanel.BackColor = System.Drawing.Color.White
        Me.InvoicePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InvoicePanel.Controls.Add(Me.InvoiceDataTitleLabel)
        Me.InvoicePanel.Controls.Add(Me.AmountValueLabel)
        Me.InvoicePanel.Controls.Add(Me.PaymentMethodDescriptionLabel)
        Me.InvoicePanel.Controls.Add(Me.PaymentMethodSearchButton)
        Me.InvoicePanel.Controls.Add(Me.PaymentMethodEditor)
        Me.InvoicePanel.Controls.Add(Me.Label8)
        Me.InvoicePanel.Controls.Add(Me.InvoiceAmountLabel)
        Me.InvoicePanel.Controls.Add(Me.SeriesLabel)
        Me.InvoicePanel.Controls.Add(Me.SeriesCaptionLabel)
        Me.InvoicePanel.Controls.Add(Me.Fecha)
        Me.InvoicePanel.Controls.Add(Me.InvoiceDateCaptionLabel)
        Me.InvoicePanel.Controls.Add(Me.InvoiceNumberLabel)
        Me.InvoicePanel.Controls.Add(Me.InvoiceNumberCaptionLabel)
        Me.InvoicePanel.Location = New System.Drawing.Point(729, 61)
        Me.InvoicePanel.Name = "Panel1"
        Me.InvoicePanel.Size = New System.Drawing.Size(251, 292)
        Me.InvoicePanel.TabIndex = 34
        '
        'InvoiceDataTitleLabel
        '
        Me.InvoiceDataTitleLabel.BackColor = System.Drawing.Color.White
        Me.InvoiceDataTitleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceDataTitleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.InvoiceDataTitleLabel.Location = New System.Drawing.Point(14, 13)
        Me.InvoiceDataTitleLabel.Name = "Label5"
        Me.InvoiceDataTitleLabel.Size = New System.Drawing.Size(198, 20)
        Me.InvoiceDataTitleLabel.TabIndex = 60
        Me.InvoiceDataTitleLabel.Text = "Datos de la factura seleccionada"
        Me.InvoiceDataTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmountValueLabel
        '
        Me.AmountValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AmountValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountValueLabel.Location = New System.Drawing.Point(127, 154)
        Me.AmountValueLabel.Name = "Importe"
        Me.AmountValueLabel.Size = New System.Drawing.Size(107, 20)
        Me.AmountValueLabel.TabIndex = 59
        Me.AmountValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AmountValueLabel.Value = Nothing
        Me.AmountValueLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.AmountValueLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'PaymentMethodDescriptionLabel
        '
        Me.PaymentMethodDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaymentMethodDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentMethodDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodDescriptionLabel.Location = New System.Drawing.Point(14, 229)
        Me.PaymentMethodDescriptionLabel.Name = "DescFP"
        Me.PaymentMethodDescriptionLabel.Size = New System.Drawing.Size(220, 22)
        Me.PaymentMethodDescriptionLabel.TabIndex = 58
        Me.PaymentMethodDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PaymentMethodSearchButton
        '
        Me.PaymentMethodSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.PaymentMethodSearchButton.CausesValidation = False
        Me.PaymentMethodSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodSearchButton.Location = New System.Drawing.Point(191, 195)
        Me.PaymentMethodSearchButton.Name = "BuscarFP"
        Me.PaymentMethodSearchButton.Size = New System.Drawing.Size(43, 22)
        Me.PaymentMethodSearchButton.TabIndex = 56
        Me.PaymentMethodSearchButton.TabStop = False
        Me.PaymentMethodSearchButton.Text = ". . ."
        Me.PaymentMethodSearchButton.UseVisualStyleBackColor = False
        '
        'PaymentMethodEditor
        '
        Me.PaymentMethodEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodEditor.Location = New System.Drawing.Point(137, 195)
        Me.PaymentMethodEditor.MaxLength = 6
        Me.PaymentMethodEditor.Name = "FP"
        Me.PaymentMethodEditor.Size = New System.Drawing.Size(47, 22)
        Me.PaymentMethodEditor.TabIndex = 55
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(14, 195)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(118, 22)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "Forma de Pago"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InvoiceAmountLabel
        '
        Me.InvoiceAmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceAmountLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.InvoiceAmountLabel.Location = New System.Drawing.Point(14, 154)
        Me.InvoiceAmountLabel.Name = "Label7"
        Me.InvoiceAmountLabel.Size = New System.Drawing.Size(75, 20)
        Me.InvoiceAmountLabel.TabIndex = 8
        Me.InvoiceAmountLabel.Text = "Importe Factura"
        Me.InvoiceAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SeriesLabel
        '
        Me.SeriesLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeriesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesLabel.Location = New System.Drawing.Point(127, 57)
        Me.SeriesLabel.Name = "Serie"
        Me.SeriesLabel.Size = New System.Drawing.Size(107, 20)
        Me.SeriesLabel.TabIndex = 7
        Me.SeriesLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SeriesCaptionLabel
        '
        Me.SeriesCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesCaptionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SeriesCaptionLabel.Location = New System.Drawing.Point(14, 57)
        Me.SeriesCaptionLabel.Name = "LblTpv"
        Me.SeriesCaptionLabel.Size = New System.Drawing.Size(74, 20)
        Me.SeriesCaptionLabel.TabIndex = 6
        Me.SeriesCaptionLabel.Text = "Serie"
        Me.SeriesCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fecha
        '
        Me.Fecha.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Fecha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fecha.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha.Location = New System.Drawing.Point(127, 122)
        Me.Fecha.Name = "Fecha"
        Me.Fecha.Size = New System.Drawing.Size(107, 20)
        Me.Fecha.TabIndex = 5
        Me.Fecha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Fecha.Value = Nothing
        Me.Fecha.VerFechaLimite = New Date(CType(0, Long))
        '
        'InvoiceDateCaptionLabel
        '
        Me.InvoiceDateCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceDateCaptionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.InvoiceDateCaptionLabel.Location = New System.Drawing.Point(14, 122)
        Me.InvoiceDateCaptionLabel.Name = "LblFecha"
        Me.InvoiceDateCaptionLabel.Size = New System.Drawing.Size(96, 20)
        Me.InvoiceDateCaptionLabel.TabIndex = 4
        Me.InvoiceDateCaptionLabel.Text = "Fecha Factura"
        Me.InvoiceDateCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InvoiceNumberLabel
        '
        Me.InvoiceNumberLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InvoiceNumberLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InvoiceNumberLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceNumberLabel.Location = New System.Drawing.Point(127, 89)
        Me.InvoiceNumberLabel.Name = "Factura"
        Me.InvoiceNumberLabel.Size = New System.Drawing.Size(107, 20)
        Me.InvoiceNumberLabel.TabIndex = 3
        Me.InvoiceNumberLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'InvoiceNumberCaptionLabel
        '
        Me.InvoiceNumberCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceNumberCaptionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.InvoiceNumberCaptionLabel.Location = New System.Drawing.Point(14, 89)
        Me.InvoiceNumberCaptionLabel.Name = "LblFactura"
        Me.InvoiceNumberCaptionLabel.Size = New System.Drawing.Size(80, 20)
        Me.InvoiceNumberCaptionLabel.TabIndex = 2
        Me.InvoiceNumberCaptionLabel.Text = "Factura"
        Me.InvoiceNumberCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalAmountCaptionLabel
        '
        Me.TotalAmountCaptionLabel.BackColor = System.Drawing.Color.White
        Me.TotalAmountCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalAmountCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalAmountCaptionLabel.Location = New System.Drawing.Point(14, 358)
        Me.TotalAmountCaptionLabel.Name = "LblTImporte"
        Me.TotalAmountCaptionLabel.Size = New System.Drawing.Size(104, 23)
        Me.TotalAmountCaptionLabel.TabIndex = 43
        Me.TotalAmountCaptionLabel.Text = "Tot. Docum."
        Me.TotalAmountCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(288, 357)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(109, 23)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "Tot. Pendiente"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateRangePanel
        '
        Me.DateRangePanel.BackColor = System.Drawing.Color.White
        Me.DateRangePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateRangePanel.Controls.Add(Me.EndDateSearchButton)
        Me.DateRangePanel.Controls.Add(Me.StartDateSearchButton)
        Me.DateRangePanel.Controls.Add(Me.Label4)
        Me.DateRangePanel.Controls.Add(Me.EndDateLabel)
        Me.DateRangePanel.Controls.Add(Me.Label2)
        Me.DateRangePanel.Controls.Add(Me.StartDateLabel)
        Me.DateRangePanel.Controls.Add(Me.Label6)
        Me.DateRangePanel.Location = New System.Drawing.Point(3, 388)
        Me.DateRangePanel.Name = "Panel6"
        Me.DateRangePanel.Size = New System.Drawing.Size(978, 43)
        Me.DateRangePanel.TabIndex = 49
        '
        'EndDateSearchButton
        '
        Me.EndDateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.EndDateSearchButton.CausesValidation = False
        Me.EndDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateSearchButton.Location = New System.Drawing.Point(510, 9)
        Me.EndDateSearchButton.Name = "BuscarFecha2"
        Me.EndDateSearchButton.Size = New System.Drawing.Size(45, 23)
        Me.EndDateSearchButton.TabIndex = 51
        Me.EndDateSearchButton.TabStop = False
        Me.EndDateSearchButton.Text = ". . ."
        Me.EndDateSearchButton.UseVisualStyleBackColor = False
        '
        'StartDateSearchButton
        '
        Me.StartDateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.StartDateSearchButton.CausesValidation = False
        Me.StartDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateSearchButton.Location = New System.Drawing.Point(226, 9)
        Me.StartDateSearchButton.Name = "BuscarFecha1"
        Me.StartDateSearchButton.Size = New System.Drawing.Size(45, 23)
        Me.StartDateSearchButton.TabIndex = 52
        Me.StartDateSearchButton.TabStop = False
        Me.StartDateSearchButton.Text = ". . ."
        Me.StartDateSearchButton.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(582, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(369, 34)
        Me.Label4.TabIndex = 52
        Me.Label4.Text = "Fechas de selección para Opción.... Todos los Documentos"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EndDateLabel
        '
        Me.EndDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateLabel.Location = New System.Drawing.Point(404, 9)
        Me.EndDateLabel.Name = "FechaFin"
        Me.EndDateLabel.Size = New System.Drawing.Size(100, 23)
        Me.EndDateLabel.TabIndex = 50
        Me.EndDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndDateLabel.Value = Nothing
        Me.EndDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(285, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 23)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = "Fecha Final"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StartDateLabel
        '
        Me.StartDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateLabel.Location = New System.Drawing.Point(120, 9)
        Me.StartDateLabel.Name = "FechaIni"
        Me.StartDateLabel.Size = New System.Drawing.Size(100, 23)
        Me.StartDateLabel.TabIndex = 1
        Me.StartDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StartDateLabel.Value = Nothing
        Me.StartDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(11, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 23)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Fecha Inicial"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CashDrawerButton
        '
        Me.CashDrawerButton.Appearance = Appearance1
        Me.CashDrawerButton.BackColor = System.Drawing.Color.Transparent
        Me.CashDrawerButton.ConHover = True
        Me.CashDrawerButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CashDrawerButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashDrawerButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ok
        Me.CashDrawerButton.Image = Nothing
        Me.CashDrawerButton.Location = New System.Drawing.Point(673, 17)
        Me.CashDrawerButton.Name = "Cajon"
        Me.CashDrawerButton.PressedAppearance = Appearance1
        Me.CashDrawerButton.Size = New System.Drawing.Size(114, 42)
        Me.CashDrawerButton.TabIndex = 60
        Me.CashDrawerButton.Text = "Cajón"
        Me.CashDrawerButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CashDrawerButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(846, 17)
        Me.ExitButton.Name = "Funcion6"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(114, 42)
        Me.ExitButton.TabIndex = 59
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'SimpleCollectButton
        '
        Me.SimpleCollectButton.Appearance = Appearance3
        Me.SimpleCollectButton.BackColor = System.Drawing.Color.Transparent
        Me.SimpleCollectButton.ConHover = True
        Me.SimpleCollectButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SimpleCollectButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleCollectButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ok
        Me.SimpleCollectButton.Image = Nothing
        Me.SimpleCollectButton.Location = New System.Drawing.Point(506, 17)
        Me.SimpleCollectButton.Name = "BtnCobroSimple"
        Me.SimpleCollectButton.PressedAppearance = Appearance3
        Me.SimpleCollectButton.Size = New System.Drawing.Size(114, 42)
        Me.SimpleCollectButton.TabIndex = 58
        Me.SimpleCollectButton.Text = "Cobrar"
        Me.SimpleCollectButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SimpleCollectButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PartialPaymentButton
        '
        Me.PartialPaymentButton.Appearance = Appearance4
        Me.PartialPaymentButton.BackColor = System.Drawing.Color.Transparent
        Me.PartialPaymentButton.ConHover = True
        Me.PartialPaymentButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PartialPaymentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartialPaymentButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ok
        Me.PartialPaymentButton.Image = Nothing
        Me.PartialPaymentButton.Location = New System.Drawing.Point(336, 17)
        Me.PartialPaymentButton.Name = "BtnAbonar"
        Me.PartialPaymentButton.PressedAppearance = Appearance4
        Me.PartialPaymentButton.Size = New System.Drawing.Size(114, 42)
        Me.PartialPaymentButton.TabIndex = 55
        Me.PartialPaymentButton.Text = "Abonar"
        Me.PartialPaymentButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PartialPaymentButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'OptionsGroupBox
        '
        Me.OptionsGroupBox.Controls.Add(Me.PendingOptionButton)
        Me.OptionsGroupBox.Controls.Add(Me.AllOptionButton)
        Me.OptionsGroupBox.ForeColor = System.Drawing.Color.White
        Me.OptionsGroupBox.Location = New System.Drawing.Point(27, 6)
        Me.OptionsGroupBox.Name = "GroupBox2"
        Me.OptionsGroupBox.Size = New System.Drawing.Size(278, 65)
        Me.OptionsGroupBox.TabIndex = 53
        Me.OptionsGroupBox.TabStop = False
        Me.OptionsGroupBox.Text = "Opción..."
        '
        'PendingOptionButton
        '
        Me.PendingOptionButton.Appearance = Appearance5
        Me.PendingOptionButton.BackColor = System.Drawing.Color.Transparent
        Me.PendingOptionButton.ConHover = True
        Me.PendingOptionButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PendingOptionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingOptionButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ok
        Me.PendingOptionButton.Image = Nothing
        Me.PendingOptionButton.Location = New System.Drawing.Point(149, 21)
        Me.PendingOptionButton.Name = "OpcionP"
        Me.PendingOptionButton.PressedAppearance = Appearance5
        Me.PendingOptionButton.Size = New System.Drawing.Size(98, 30)
        Me.PendingOptionButton.TabIndex = 55
        Me.PendingOptionButton.Text = "Pendiente"
        Me.PendingOptionButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PendingOptionButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AllOptionButton
        '
        Me.AllOptionButton.Appearance = Appearance6
        Me.AllOptionButton.BackColor = System.Drawing.Color.Transparent
        Me.AllOptionButton.ConHover = True
        Me.AllOptionButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AllOptionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllOptionButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ok
        Me.AllOptionButton.Image = Nothing
        Me.AllOptionButton.Location = New System.Drawing.Point(31, 21)
        Me.AllOptionButton.Name = "OpcionT"
        Me.AllOptionButton.PressedAppearance = Appearance6
        Me.AllOptionButton.Size = New System.Drawing.Size(98, 30)
        Me.AllOptionButton.TabIndex = 54
        Me.AllOptionButton.Text = "Todos"
        Me.AllOptionButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AllOptionButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'InvoiceDataSet
        '
        Me.InvoiceDataSet.DataSetName = "DsFacturasGestion"
        Me.InvoiceDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InvoiceBindingSource
        '
        Me.InvoiceBindingSource.DataMember = "FacturasVenta_Vto"
        Me.InvoiceBindingSource.DataSource = Me.InvoiceDataSet
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = False
        Me.Grid.AsignarLayoutLectura = True
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.InvoiceBindingSource
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Serie1.Header.Appearance = Appearance7
        Serie1.Header.VisiblePosition = 0
        Num_Factura1.Header.VisiblePosition = 1
        Linea1.Header.VisiblePosition = 2
        Fecha1.Header.VisiblePosition = 3
        Importe1.Header.VisiblePosition = 4
        Recibo1.Header.VisiblePosition = 5
        Medio_De_Cobro1.Header.VisiblePosition = 6
        Desc_MedioCobro1.Header.VisiblePosition = 7
        Num_Remesa1.Header.VisiblePosition = 8
        Pagado1.Header.VisiblePosition = 9
        Codigo_Cliente1.Header.VisiblePosition = 10
        Fecha_Pago1.Header.VisiblePosition = 11
        Devolucion1.Header.VisiblePosition = 12
        Comentario_Devolucion1.Header.VisiblePosition = 13
        Cobro_Desde_Tpv1.Header.VisiblePosition = 14
        Forma_Pago1.Header.VisiblePosition = 15
        Desc_Forma_Pago1.Header.VisiblePosition = 16
        Terminal1.Header.VisiblePosition = 17
        Recibo_Impreso1.Header.VisiblePosition = 18
        Cuenta_Bancaria1.Header.VisiblePosition = 19
        FacturasVenta_VtoBand.Columns.AddRange(New Object() {Serie1, Num_Factura1, Linea1, Fecha1, Importe1, Recibo1, Medio_De_Cobro1, Desc_MedioCobro1, Num_Remesa1, Pagado1, Codigo_Cliente1, Fecha_Pago1, Devolucion1, Comentario_Devolucion1, Cobro_Desde_Tpv1, Forma_Pago1, Desc_Forma_Pago1, Terminal1, Recibo_Impreso1, Cuenta_Bancaria1})
        Me.Grid.DisplayLayout.BandsSerializer.Add(FacturasVenta_VtoBand)
        Me.Grid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Appearance8.BackColor = System.Drawing.Color.Lavender
        Appearance8.BackColor2 = System.Drawing.Color.SlateGray
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Appearance8.ForeColor = System.Drawing.Color.Black
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance8
        Me.Grid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.Lavender
        Appearance10.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.Lavender
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance11
        Me.Grid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance12.BackColor = System.Drawing.Color.SlateGray
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        Appearance12.ForeColor = System.Drawing.Color.White
        Me.Grid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance12
        Me.Grid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.Location = New System.Drawing.Point(3, 61)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(720, 292)
        Me.Grid.TabIndex = 51
        '
        'TotalPendingLabel
        '
        Me.TotalPendingLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalPendingLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalPendingLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPendingLabel.Location = New System.Drawing.Point(407, 357)
        Me.TotalPendingLabel.Name = "TotPendiente"
        Me.TotalPendingLabel.Size = New System.Drawing.Size(151, 23)
        Me.TotalPendingLabel.TabIndex = 48
        Me.TotalPendingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalPendingLabel.Value = Nothing
        Me.TotalPendingLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.TotalPendingLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'TotalAmountLabel
        '
        Me.TotalAmountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalAmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalAmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalAmountLabel.Location = New System.Drawing.Point(123, 358)
        Me.TotalAmountLabel.Name = "TImporte"
        Me.TotalAmountLabel.Size = New System.Drawing.Size(151, 23)
        Me.TotalAmountLabel.TabIndex = 44
        Me.TotalAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalAmountLabel.Value = Nothing
        Me.TotalAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.TotalAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'PaymentCollectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 520)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvCobrosGestion"
        Me.ShowInTaskbar = False
        Me.Text = "COBRO FACTURAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.CustomerPanel.ResumeLayout(False)
        Me.CustomerPanel.PerformLayout()
        CType(Me.CodCliente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InvoicePanel.ResumeLayout(False)
        Me.InvoicePanel.PerformLayout()
        CType(Me.PaymentMethodEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DateRangePanel.ResumeLayout(False)
        Me.OptionsGroupBox.ResumeLayout(False)
        CType(Me.InvoiceDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CustomerPanel As System.Windows.Forms.Panel
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents TerminalTitleLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerTitleLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerNameLabel As System.Windows.Forms.Label
    Friend WithEvents InvoicePanel As System.Windows.Forms.Panel
    Friend WithEvents SeriesLabel As System.Windows.Forms.Label
    Friend WithEvents SeriesCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Fecha As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InvoiceDateCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents InvoiceNumberLabel As System.Windows.Forms.Label
    Friend WithEvents InvoiceNumberCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents CodCliente As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents TotalAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalAmountCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TotalPendingLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateRangePanel As System.Windows.Forms.Panel
    Friend WithEvents StartDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents EndDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SimpleCollectButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PartialPaymentButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents OptionsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PendingOptionButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AllOptionButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents StartDateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndDateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CustomerSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents NumericKeypadButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CashDrawerButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PaymentMethodDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentMethodSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PaymentMethodEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents InvoiceAmountLabel As System.Windows.Forms.Label
    Friend WithEvents InvoiceDataSet As CapaDatos_Gestion.DsFacturasGestion
    Friend WithEvents InvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents AmountValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InvoiceDataTitleLabel As System.Windows.Forms.Label
End Class
