<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BillingManagementForm
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ZFiltroGridFecha3 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ZFiltroGridFecha4 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.InvoiceDateEditor = New CapaUtil.TellaNoEditorFecha
        Me.InvoiceDateBrowseButton = New CapaUtil.TellaNoBotonClick
        Me.Label1 = New System.Windows.Forms.Label
        Me.PendingPdfCheckBox = New System.Windows.Forms.CheckBox
        Me.ButtonPanel = New System.Windows.Forms.Panel
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.InvoiceButton = New CapaUtil.TellaNoBotonSinFoco
        Me.IssueDateEditor = New CapaUtil.TellaNoEditorFecha
        Me.EndDateEditor = New CapaUtil.TellaNoEditorFecha
        Me.InvoiceStartDateEditor = New CapaUtil.TellaNoEditorFecha
        Me.InvoiceNumberTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label8 = New System.Windows.Forms.Label
        Me.InvoiceSeriesLabel = New System.Windows.Forms.Label
        Me.SeriesDescriptionLabel1 = New CapaUtil.TellaNoLabelFormat
        Me.SeriesBrowseButton1 = New CapaUtil.TellaNoBotonClick
        Me.InvoiceSeriesTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.PrintInvoicesCheckBox = New System.Windows.Forms.CheckBox
        Me.DateBrowseButton3 = New CapaUtil.TellaNoBotonClick
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.SeriesDescriptionLabel2 = New CapaUtil.TellaNoLabelFormat
        Me.SeriesBrowseButton2 = New CapaUtil.TellaNoBotonClick
        Me.DestinationSeriesTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.DestinationOptionSet = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.FinalClientTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.InitialClientTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.ClientBrowseButton2 = New CapaUtil.TellaNoBotonClick
        Me.ClientDescriptionLabel2 = New CapaUtil.TellaNoLabelFormat
        Me.Label5 = New System.Windows.Forms.Label
        Me.ClientBrowseButton1 = New CapaUtil.TellaNoBotonClick
        Me.ClientDescriptionLabel1 = New CapaUtil.TellaNoLabelFormat
        Me.ClientStartLabel = New System.Windows.Forms.Label
        Me.MinimumRespectCheckBox = New System.Windows.Forms.CheckBox
        Me.DateBrowseButton2 = New CapaUtil.TellaNoBotonClick
        Me.Label4 = New System.Windows.Forms.Label
        Me.DateBrowseButton1 = New CapaUtil.TellaNoBotonClick
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ErrorButtonPanel = New System.Windows.Forms.Panel
        Me.ErrorPrintButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ErrorExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ErrorTitleLabel = New System.Windows.Forms.Label
        Me.ErrorTextBox = New System.Windows.Forms.TextBox
        Me.PrintDialog = New System.Windows.Forms.PrintDialog
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.InvoiceDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ButtonPanel.SuspendLayout()
        CType(Me.IssueDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceStartDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceNumberTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceSeriesTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DestinationSeriesTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DestinationOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalClientTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialClientTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.ErrorButtonPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(648, 507)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.InvoiceDateEditor)
        Me.Panel1.Controls.Add(Me.InvoiceDateBrowseButton)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PendingPdfCheckBox)
        Me.Panel1.Controls.Add(Me.ButtonPanel)
        Me.Panel1.Controls.Add(Me.IssueDateEditor)
        Me.Panel1.Controls.Add(Me.EndDateEditor)
        Me.Panel1.Controls.Add(Me.InvoiceStartDateEditor)
        Me.Panel1.Controls.Add(Me.InvoiceNumberTextBox)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.InvoiceSeriesLabel)
        Me.Panel1.Controls.Add(Me.SeriesDescriptionLabel1)
        Me.Panel1.Controls.Add(Me.SeriesBrowseButton1)
        Me.Panel1.Controls.Add(Me.InvoiceSeriesTextBox)
        Me.Panel1.Controls.Add(Me.PrintInvoicesCheckBox)
        Me.Panel1.Controls.Add(Me.DateBrowseButton3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.FinalClientTextBox)
        Me.Panel1.Controls.Add(Me.InitialClientTextBox)
        Me.Panel1.Controls.Add(Me.ClientBrowseButton2)
        Me.Panel1.Controls.Add(Me.ClientDescriptionLabel2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.ClientBrowseButton1)
        Me.Panel1.Controls.Add(Me.ClientDescriptionLabel1)
        Me.Panel1.Controls.Add(Me.ClientStartLabel)
        Me.Panel1.Controls.Add(Me.MinimumRespectCheckBox)
        Me.Panel1.Controls.Add(Me.DateBrowseButton2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.DateBrowseButton1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(7, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(632, 495)
        Me.Panel1.TabIndex = 22
        '
        'InvoiceDateEditor
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.InvoiceDateEditor.Appearance = Appearance1
        Me.InvoiceDateEditor.DataFilter = ZFiltroGridFecha1
        Me.InvoiceDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InvoiceDateEditor.Location = New System.Drawing.Point(450, 356)
        Me.InvoiceDateEditor.Name = "FechaOperacion"
        Me.InvoiceDateEditor.Size = New System.Drawing.Size(101, 22)
        Me.InvoiceDateEditor.TabIndex = 120
        '
        'InvoiceDateBrowseButton
        '
        Me.InvoiceDateBrowseButton.BackColor = System.Drawing.Color.Transparent
        Me.InvoiceDateBrowseButton.CausesValidation = False
        Me.InvoiceDateBrowseButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceDateBrowseButton.Location = New System.Drawing.Point(557, 356)
        Me.InvoiceDateBrowseButton.Name = "BuscarFecha4"
        Me.InvoiceDateBrowseButton.Size = New System.Drawing.Size(45, 23)
        Me.InvoiceDateBrowseButton.TabIndex = 119
        Me.InvoiceDateBrowseButton.TabStop = False
        Me.InvoiceDateBrowseButton.Text = ". . ."
        Me.InvoiceDateBrowseButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(325, 356)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 23)
        Me.Label1.TabIndex = 118
        Me.Label1.Text = "Fecha Operación"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PendingPdfCheckBox
        '
        Me.PendingPdfCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PendingPdfCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingPdfCheckBox.Location = New System.Drawing.Point(12, 394)
        Me.PendingPdfCheckBox.Name = "OpcionEnvioPendiente"
        Me.PendingPdfCheckBox.Size = New System.Drawing.Size(223, 19)
        Me.PendingPdfCheckBox.TabIndex = 117
        Me.PendingPdfCheckBox.Text = "Generar Envío Pdf Pendiente"
        Me.PendingPdfCheckBox.UseVisualStyleBackColor = True
        '
        'ButtonPanel
        '
        Me.ButtonPanel.BackColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.ButtonPanel.Controls.Add(Me.HelpButton)
        Me.ButtonPanel.Controls.Add(Me.ExitButton)
        Me.ButtonPanel.Controls.Add(Me.InvoiceButton)
        Me.ButtonPanel.Location = New System.Drawing.Point(-1, 420)
        Me.ButtonPanel.Name = "Panel4"
        Me.ButtonPanel.Size = New System.Drawing.Size(632, 74)
        Me.ButtonPanel.TabIndex = 116
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance2
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(256, 21)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance2
        Me.HelpButton.Size = New System.Drawing.Size(116, 33)
        Me.HelpButton.TabIndex = 97
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance3
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(33, 21)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.PressedAppearance = Appearance3
        Me.ExitButton.Size = New System.Drawing.Size(116, 33)
        Me.ExitButton.TabIndex = 95
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'InvoiceButton
        '
        Me.InvoiceButton.Appearance = Appearance4
        Me.InvoiceButton.BackColor = System.Drawing.Color.Transparent
        Me.InvoiceButton.ConHover = True
        Me.InvoiceButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.InvoiceButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.InvoiceButton.Image = Nothing
        Me.InvoiceButton.Location = New System.Drawing.Point(474, 21)
        Me.InvoiceButton.Name = "Facturar"
        Me.InvoiceButton.PressedAppearance = Appearance4
        Me.InvoiceButton.Size = New System.Drawing.Size(126, 33)
        Me.InvoiceButton.TabIndex = 96
        Me.InvoiceButton.Text = "Facturar"
        Me.InvoiceButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InvoiceButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'IssueDateEditor
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Me.IssueDateEditor.Appearance = Appearance5
        Me.IssueDateEditor.DataFilter = ZFiltroGridFecha2
        Me.IssueDateEditor.Enabled = False
        Me.IssueDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.IssueDateEditor.Location = New System.Drawing.Point(450, 320)
        Me.IssueDateEditor.Name = "FechaExpedicion"
        Me.IssueDateEditor.Size = New System.Drawing.Size(101, 22)
        Me.IssueDateEditor.TabIndex = 115
        '
        'EndDateEditor
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateEditor.Appearance = Appearance6
        Me.EndDateEditor.DataFilter = ZFiltroGridFecha3
        Me.EndDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.EndDateEditor.Location = New System.Drawing.Point(461, 19)
        Me.EndDateEditor.Name = "FechaFinal"
        Me.EndDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.EndDateEditor.TabIndex = 114
        '
        'InvoiceStartDateEditor
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Me.InvoiceStartDateEditor.Appearance = Appearance7
        Me.InvoiceStartDateEditor.DataFilter = ZFiltroGridFecha4
        Me.InvoiceStartDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InvoiceStartDateEditor.Location = New System.Drawing.Point(122, 20)
        Me.InvoiceStartDateEditor.Name = "FechaInicial"
        Me.InvoiceStartDateEditor.Size = New System.Drawing.Size(104, 22)
        Me.InvoiceStartDateEditor.TabIndex = 113
        '
        'InvoiceNumberTextBox
        '
        Me.InvoiceNumberTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceNumberTextBox.Location = New System.Drawing.Point(450, 389)
        Me.InvoiceNumberTextBox.MaxLength = 6
        Me.InvoiceNumberTextBox.Name = "NumeroFactura"
        Me.InvoiceNumberTextBox.Size = New System.Drawing.Size(101, 22)
        Me.InvoiceNumberTextBox.TabIndex = 111
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(325, 388)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 23)
        Me.Label8.TabIndex = 112
        Me.Label8.Text = "Número Factura"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InvoiceSeriesLabel
        '
        Me.InvoiceSeriesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceSeriesLabel.Location = New System.Drawing.Point(9, 144)
        Me.InvoiceSeriesLabel.Name = "Label6"
        Me.InvoiceSeriesLabel.Size = New System.Drawing.Size(107, 23)
        Me.InvoiceSeriesLabel.TabIndex = 110
        Me.InvoiceSeriesLabel.Text = "Serie a Facturar"
        Me.InvoiceSeriesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SeriesDescriptionLabel1
        '
        Me.SeriesDescriptionLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeriesDescriptionLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesDescriptionLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesDescriptionLabel1.Location = New System.Drawing.Point(242, 144)
        Me.SeriesDescriptionLabel1.Name = "DescSerie1"
        Me.SeriesDescriptionLabel1.Size = New System.Drawing.Size(372, 23)
        Me.SeriesDescriptionLabel1.TabIndex = 109
        Me.SeriesDescriptionLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SeriesDescriptionLabel1.Value = Nothing
        Me.SeriesDescriptionLabel1.VerFechaLimite = New Date(CType(0, Long))
        '
        'SeriesBrowseButton1
        '
        Me.SeriesBrowseButton1.BackColor = System.Drawing.Color.Transparent
        Me.SeriesBrowseButton1.CausesValidation = False
        Me.SeriesBrowseButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesBrowseButton1.Location = New System.Drawing.Point(190, 144)
        Me.SeriesBrowseButton1.Name = "BuscarSerie1"
        Me.SeriesBrowseButton1.Size = New System.Drawing.Size(45, 23)
        Me.SeriesBrowseButton1.TabIndex = 108
        Me.SeriesBrowseButton1.TabStop = False
        Me.SeriesBrowseButton1.Text = ". . ."
        Me.SeriesBrowseButton1.UseVisualStyleBackColor = True
        '
        'InvoiceSeriesTextBox
        '
        Me.InvoiceSeriesTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceSeriesTextBox.Location = New System.Drawing.Point(122, 144)
        Me.InvoiceSeriesTextBox.MaxLength = 6
        Me.InvoiceSeriesTextBox.Name = "SerieFacturar"
        Me.InvoiceSeriesTextBox.Size = New System.Drawing.Size(62, 22)
        Me.InvoiceSeriesTextBox.TabIndex = 107
        '
        'PrintInvoicesCheckBox
        '
        Me.PrintInvoicesCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrintInvoicesCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintInvoicesCheckBox.Location = New System.Drawing.Point(12, 359)
        Me.PrintInvoicesCheckBox.Name = "OpcionImprimir"
        Me.PrintInvoicesCheckBox.Size = New System.Drawing.Size(223, 19)
        Me.PrintInvoicesCheckBox.TabIndex = 78
        Me.PrintInvoicesCheckBox.Text = "Imprimir Facturas"
        Me.PrintInvoicesCheckBox.UseVisualStyleBackColor = True
        '
        'DateBrowseButton3
        '
        Me.DateBrowseButton3.BackColor = System.Drawing.Color.Transparent
        Me.DateBrowseButton3.CausesValidation = False
        Me.DateBrowseButton3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateBrowseButton3.Location = New System.Drawing.Point(557, 320)
        Me.DateBrowseButton3.Name = "BuscarFecha3"
        Me.DateBrowseButton3.Size = New System.Drawing.Size(45, 23)
        Me.DateBrowseButton3.TabIndex = 106
        Me.DateBrowseButton3.TabStop = False
        Me.DateBrowseButton3.Text = ". . ."
        Me.DateBrowseButton3.UseVisualStyleBackColor = True
        Me.DateBrowseButton3.Visible = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(325, 320)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 23)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "Fecha Factura"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.SeriesDescriptionLabel2)
        Me.GroupBox3.Controls.Add(Me.SeriesBrowseButton2)
        Me.GroupBox3.Controls.Add(Me.DestinationSeriesTextBox)
        Me.GroupBox3.Controls.Add(Me.DestinationOptionSet)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 198)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(599, 92)
        Me.GroupBox3.TabIndex = 102
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Serie de Destino"
        '
        'SeriesDescriptionLabel2
        '
        Me.SeriesDescriptionLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeriesDescriptionLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesDescriptionLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesDescriptionLabel2.Location = New System.Drawing.Point(339, 49)
        Me.SeriesDescriptionLabel2.Name = "DescSerie2"
        Me.SeriesDescriptionLabel2.Size = New System.Drawing.Size(248, 23)
        Me.SeriesDescriptionLabel2.TabIndex = 88
        Me.SeriesDescriptionLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SeriesDescriptionLabel2.Value = Nothing
        Me.SeriesDescriptionLabel2.VerFechaLimite = New Date(CType(0, Long))
        '
        'SeriesBrowseButton2
        '
        Me.SeriesBrowseButton2.BackColor = System.Drawing.Color.Transparent
        Me.SeriesBrowseButton2.CausesValidation = False
        Me.SeriesBrowseButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesBrowseButton2.Location = New System.Drawing.Point(288, 49)
        Me.SeriesBrowseButton2.Name = "BuscarSerie2"
        Me.SeriesBrowseButton2.Size = New System.Drawing.Size(45, 23)
        Me.SeriesBrowseButton2.TabIndex = 87
        Me.SeriesBrowseButton2.TabStop = False
        Me.SeriesBrowseButton2.Text = ". . ."
        Me.SeriesBrowseButton2.UseVisualStyleBackColor = True
        '
        'DestinationSeriesTextBox
        '
        Me.DestinationSeriesTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DestinationSeriesTextBox.Location = New System.Drawing.Point(220, 49)
        Me.DestinationSeriesTextBox.MaxLength = 6
        Me.DestinationSeriesTextBox.Name = "SerieDestino"
        Me.DestinationSeriesTextBox.Size = New System.Drawing.Size(62, 22)
        Me.DestinationSeriesTextBox.TabIndex = 27
        '
        'DestinationOptionSet
        '
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 8.0!
        Me.DestinationOptionSet.Appearance = Appearance8
        Me.DestinationOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.DestinationOptionSet.ItemAppearance = Appearance9
        Appearance10.FontData.SizeInPoints = 9.0!
        ValueListItem1.Appearance = Appearance10
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Respetar Número de Serie"
        Appearance11.FontData.SizeInPoints = 9.0!
        ValueListItem2.Appearance = Appearance11
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Facturar a Número de Serie ......"
        Me.DestinationOptionSet.Items.Add(ValueListItem1)
        Me.DestinationOptionSet.Items.Add(ValueListItem2)
        Me.DestinationOptionSet.ItemSpacingHorizontal = 150
        Me.DestinationOptionSet.ItemSpacingVertical = 7
        Me.DestinationOptionSet.Location = New System.Drawing.Point(6, 28)
        Me.DestinationOptionSet.Name = "OpcionDestino"
        Me.DestinationOptionSet.Size = New System.Drawing.Size(208, 54)
        Me.DestinationOptionSet.TabIndex = 4
        Me.DestinationOptionSet.TextIndentation = 2
        '
        'FinalClientTextBox
        '
        Me.FinalClientTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientTextBox.Location = New System.Drawing.Point(122, 101)
        Me.FinalClientTextBox.MaxLength = 6
        Me.FinalClientTextBox.Name = "ClienteFinal"
        Me.FinalClientTextBox.Size = New System.Drawing.Size(62, 22)
        Me.FinalClientTextBox.TabIndex = 26
        '
        'InitialClientTextBox
        '
        Me.InitialClientTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientTextBox.Location = New System.Drawing.Point(122, 60)
        Me.InitialClientTextBox.MaxLength = 6
        Me.InitialClientTextBox.Name = "ClienteInicial"
        Me.InitialClientTextBox.Size = New System.Drawing.Size(62, 22)
        Me.InitialClientTextBox.TabIndex = 100
        '
        'ClientBrowseButton2
        '
        Me.ClientBrowseButton2.BackColor = System.Drawing.Color.Transparent
        Me.ClientBrowseButton2.CausesValidation = False
        Me.ClientBrowseButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientBrowseButton2.Location = New System.Drawing.Point(190, 101)
        Me.ClientBrowseButton2.Name = "BuscarCliente2"
        Me.ClientBrowseButton2.Size = New System.Drawing.Size(45, 23)
        Me.ClientBrowseButton2.TabIndex = 85
        Me.ClientBrowseButton2.TabStop = False
        Me.ClientBrowseButton2.Text = ". . ."
        Me.ClientBrowseButton2.UseVisualStyleBackColor = True
        '
        'ClientDescriptionLabel2
        '
        Me.ClientDescriptionLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientDescriptionLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientDescriptionLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientDescriptionLabel2.Location = New System.Drawing.Point(241, 101)
        Me.ClientDescriptionLabel2.Name = "DescCliente2"
        Me.ClientDescriptionLabel2.Size = New System.Drawing.Size(373, 23)
        Me.ClientDescriptionLabel2.TabIndex = 84
        Me.ClientDescriptionLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClientDescriptionLabel2.Value = Nothing
        Me.ClientDescriptionLabel2.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(9, 101)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(107, 23)
        Me.Label5.TabIndex = 83
        Me.Label5.Text = "Cliente Final"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClientBrowseButton1
        '
        Me.ClientBrowseButton1.BackColor = System.Drawing.Color.Transparent
        Me.ClientBrowseButton1.CausesValidation = False
        Me.ClientBrowseButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientBrowseButton1.Location = New System.Drawing.Point(190, 60)
        Me.ClientBrowseButton1.Name = "BuscarCliente1"
        Me.ClientBrowseButton1.Size = New System.Drawing.Size(45, 22)
        Me.ClientBrowseButton1.TabIndex = 82
        Me.ClientBrowseButton1.TabStop = False
        Me.ClientBrowseButton1.Text = ". . ."
        Me.ClientBrowseButton1.UseVisualStyleBackColor = True
        '
        'ClientDescriptionLabel1
        '
        Me.ClientDescriptionLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientDescriptionLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientDescriptionLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientDescriptionLabel1.Location = New System.Drawing.Point(241, 60)
        Me.ClientDescriptionLabel1.Name = "DescCliente1"
        Me.ClientDescriptionLabel1.Size = New System.Drawing.Size(373, 22)
        Me.ClientDescriptionLabel1.TabIndex = 81
        Me.ClientDescriptionLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClientDescriptionLabel1.Value = Nothing
        Me.ClientDescriptionLabel1.VerFechaLimite = New Date(CType(0, Long))
        '
        'ClientStartLabel
        '
        Me.ClientStartLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientStartLabel.Location = New System.Drawing.Point(9, 60)
        Me.ClientStartLabel.Name = "Label7"
        Me.ClientStartLabel.Size = New System.Drawing.Size(107, 22)
        Me.ClientStartLabel.TabIndex = 80
        Me.ClientStartLabel.Text = "Cliente Inicial"
        Me.ClientStartLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MinimumRespectCheckBox
        '
        Me.MinimumRespectCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MinimumRespectCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumRespectCheckBox.Location = New System.Drawing.Point(12, 324)
        Me.MinimumRespectCheckBox.Name = "RespetarMinimo"
        Me.MinimumRespectCheckBox.Size = New System.Drawing.Size(223, 19)
        Me.MinimumRespectCheckBox.TabIndex = 77
        Me.MinimumRespectCheckBox.Text = "Respetar el Mínimo a Facturar"
        Me.MinimumRespectCheckBox.UseVisualStyleBackColor = True
        '
        'DateBrowseButton2
        '
        Me.DateBrowseButton2.BackColor = System.Drawing.Color.Transparent
        Me.DateBrowseButton2.CausesValidation = False
        Me.DateBrowseButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateBrowseButton2.Location = New System.Drawing.Point(568, 18)
        Me.DateBrowseButton2.Name = "BuscarFecha2"
        Me.DateBrowseButton2.Size = New System.Drawing.Size(46, 23)
        Me.DateBrowseButton2.TabIndex = 64
        Me.DateBrowseButton2.TabStop = False
        Me.DateBrowseButton2.Text = ". . ."
        Me.DateBrowseButton2.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(365, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 23)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = "Fecha Final"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateBrowseButton1
        '
        Me.DateBrowseButton1.BackColor = System.Drawing.Color.Transparent
        Me.DateBrowseButton1.CausesValidation = False
        Me.DateBrowseButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateBrowseButton1.Location = New System.Drawing.Point(232, 19)
        Me.DateBrowseButton1.Name = "BuscarFecha1"
        Me.DateBrowseButton1.Size = New System.Drawing.Size(45, 23)
        Me.DateBrowseButton1.TabIndex = 61
        Me.DateBrowseButton1.TabStop = False
        Me.DateBrowseButton1.Text = ". . ."
        Me.DateBrowseButton1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 23)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "Fecha Inicial"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.ErrorButtonPanel)
        Me.Panel2.Controls.Add(Me.ErrorTitleLabel)
        Me.Panel2.Controls.Add(Me.ErrorTextBox)
        Me.Panel2.Location = New System.Drawing.Point(7, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(632, 495)
        Me.Panel2.TabIndex = 23
        Me.Panel2.Visible = False
        '
        'ErrorButtonPanel
        '
        Me.ErrorButtonPanel.BackColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.ErrorButtonPanel.Controls.Add(Me.ErrorPrintButton)
        Me.ErrorButtonPanel.Controls.Add(Me.ErrorExitButton)
        Me.ErrorButtonPanel.Location = New System.Drawing.Point(0, 443)
        Me.ErrorButtonPanel.Name = "Panel3"
        Me.ErrorButtonPanel.Size = New System.Drawing.Size(632, 52)
        Me.ErrorButtonPanel.TabIndex = 99
        '
        'ErrorPrintButton
        '
        Me.ErrorPrintButton.Appearance = Appearance12
        Me.ErrorPrintButton.BackColor = System.Drawing.Color.Transparent
        Me.ErrorPrintButton.ConHover = True
        Me.ErrorPrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ErrorPrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorPrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ErrorPrintButton.Image = Nothing
        Me.ErrorPrintButton.Location = New System.Drawing.Point(437, 10)
        Me.ErrorPrintButton.Name = "Funcion4"
        Me.ErrorPrintButton.PressedAppearance = Appearance12
        Me.ErrorPrintButton.Size = New System.Drawing.Size(171, 33)
        Me.ErrorPrintButton.TabIndex = 98
        Me.ErrorPrintButton.Text = "Imprimir -F2-"
        Me.ErrorPrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrorPrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ErrorExitButton
        '
        Me.ErrorExitButton.Appearance = Appearance13
        Me.ErrorExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ErrorExitButton.ConHover = True
        Me.ErrorExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ErrorExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ErrorExitButton.Image = Nothing
        Me.ErrorExitButton.Location = New System.Drawing.Point(24, 10)
        Me.ErrorExitButton.Name = "Funcion3"
        Me.ErrorExitButton.PressedAppearance = Appearance13
        Me.ErrorExitButton.Size = New System.Drawing.Size(145, 33)
        Me.ErrorExitButton.TabIndex = 96
        Me.ErrorExitButton.Text = "Salir -Esc-"
        Me.ErrorExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrorExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'ErrorTitleLabel
        '
        Me.ErrorTitleLabel.BackColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.ErrorTitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorTitleLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorTitleLabel.ForeColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Me.ErrorTitleLabel.Location = New System.Drawing.Point(10, 9)
        Me.ErrorTitleLabel.Name = "Label10"
        Me.ErrorTitleLabel.Size = New System.Drawing.Size(613, 41)
        Me.ErrorTitleLabel.TabIndex = 97
        Me.ErrorTitleLabel.Text = "LISTA DE ERRORES EN EL PROCESO DE FACTURACIÓN"
        Me.ErrorTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrorTextBox
        '
        Me.ErrorTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorTextBox.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.ErrorTextBox.ForeColor = System.Drawing.Color.Black
        Me.ErrorTextBox.Location = New System.Drawing.Point(10, 57)
        Me.ErrorTextBox.Multiline = True
        Me.ErrorTextBox.Name = "Ventana"
        Me.ErrorTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ErrorTextBox.Size = New System.Drawing.Size(613, 380)
        Me.ErrorTextBox.TabIndex = 0
        '
        'PrintDialog
        '
        Me.PrintDialog.UseEXDialog = True
        '
        'BillingManagementForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(648, 507)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormFacturacionGestion"
        Me.ShowInTaskbar = False
        Me.Text = "PROCESO DE FACTURACIÓN"
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.InvoiceDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ButtonPanel.ResumeLayout(False)
        CType(Me.IssueDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceStartDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceNumberTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceSeriesTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DestinationSeriesTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DestinationOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalClientTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialClientTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ErrorButtonPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DateBrowseButton2 As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateBrowseButton1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MinimumRespectCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ClientBrowseButton2 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClientDescriptionLabel2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ClientBrowseButton1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClientDescriptionLabel1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ClientStartLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InvoiceButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FinalClientTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents InitialClientTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ErrorExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ErrorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ErrorTitleLabel As System.Windows.Forms.Label
    Friend WithEvents ErrorPrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DestinationSeriesTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents DestinationOptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents SeriesBrowseButton2 As CapaUtil.TellaNoBotonClick
    Friend WithEvents DateBrowseButton3 As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PrintInvoicesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SeriesDescriptionLabel2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InvoiceSeriesLabel As System.Windows.Forms.Label
    Friend WithEvents SeriesDescriptionLabel1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SeriesBrowseButton1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents InvoiceSeriesTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents InvoiceNumberTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents InvoiceStartDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents IssueDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents EndDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents ErrorButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents PendingPdfCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents InvoiceDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents InvoiceDateBrowseButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
