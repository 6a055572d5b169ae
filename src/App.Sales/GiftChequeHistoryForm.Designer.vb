<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GiftChequeHistoryForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ChequesRegalo", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Gastado")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Gastado")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DocGastado_Serie")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DocGastado_Tipo")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DocGastado_Numero")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DocGastado_Terminal")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DocGastado_Fecha")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.SummaryPanel = New System.Windows.Forms.Panel()
        Me.BlockedPanel = New System.Windows.Forms.Panel()
        Me.BlockedAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.BlockedCountLabel = New System.Windows.Forms.Label()
        Me.BlockedHeaderLabel = New System.Windows.Forms.Label()
        Me.SpentPanel = New System.Windows.Forms.Panel()
        Me.SpentAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SpentCountLabel = New System.Windows.Forms.Label()
        Me.UnspentPanel = New System.Windows.Forms.Panel()
        Me.UnspentAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.UnspentCountLabel = New System.Windows.Forms.Label()
        Me.TotalChequesPanel = New System.Windows.Forms.Panel()
        Me.TotalChequesAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TotalChequesCountLabel = New System.Windows.Forms.Label()
        Me.UnspentHeaderLabel = New System.Windows.Forms.Label()
        Me.SpentHeaderLabel = New System.Windows.Forms.Label()
        Me.TotalHeaderLabel = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DetailNumberLabel = New System.Windows.Forms.Label()
        Me.DetailDocumentLabel = New System.Windows.Forms.Label()
        Me.UsageDateCaptionLabel = New System.Windows.Forms.Label()
        Me.DocumentCaptionLabel = New System.Windows.Forms.Label()
        Me.SaleDateCaptionLabel = New System.Windows.Forms.Label()
        Me.DetailStatusLabel = New System.Windows.Forms.Label()
        Me.AmountCaptionLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.ChequesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChequesDataSet = New CapaDatos.DsChequesRegalo()
        Me.DetailPanel = New System.Windows.Forms.Panel()
        Me.DetailCommentLabel = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DetailAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.PrintChequeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DetailReceivedDateLabel = New CapaUtil.TellaNoLabelFormat()
        Me.DetailIssueDateLabel = New CapaUtil.TellaNoLabelFormat()
        Me.EndButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HomeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FilterPanel = New System.Windows.Forms.Panel()
        Me.EndDateButton = New CapaUtil.TellaNoBotonClick()
        Me.EndDateLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.StartDateButton = New CapaUtil.TellaNoBotonClick()
        Me.StartDateLabel = New CapaUtil.TellaNoLabelFormat()
        Me.StartDateCaptionLabel = New System.Windows.Forms.Label()
        Me.LoadButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GridPrintDocument = New Infragistics.Win.UltraWinGrid.UltraGridPrintDocument(Me.components)
        Me.PrintSetupDialog = New System.Windows.Forms.PrintDialog()
        Me.BlockButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PrintGridButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SelectButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HideSpentButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ShowSpentButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.SummaryPanel.SuspendLayout()
        Me.BlockedPanel.SuspendLayout()
        Me.SpentPanel.SuspendLayout()
        Me.UnspentPanel.SuspendLayout()
        Me.TotalChequesPanel.SuspendLayout()
        Me.GridPanel.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChequesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChequesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DetailPanel.SuspendLayout()
        Me.FilterPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ShowSpentButton)
        Me.PanelPie.Controls.Add(Me.BlockButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.PrintGridButton)
        Me.PanelPie.Controls.Add(Me.HideSpentButton)
        Me.PanelPie.Controls.Add(Me.SelectButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 535)
        Me.PanelPie.Size = New System.Drawing.Size(988, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.FilterPanel)
        Me.PanelPpal.Controls.Add(Me.GridPanel)
        Me.PanelPpal.Controls.Add(Me.SummaryPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 604)
        Me.PanelPpal.Controls.SetChildIndex(Me.SummaryPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GridPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.FilterPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'SummaryPanel
        '
        Me.SummaryPanel.BackColor = System.Drawing.Color.White
        Me.SummaryPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SummaryPanel.Controls.Add(Me.BlockedPanel)
        Me.SummaryPanel.Controls.Add(Me.BlockedHeaderLabel)
        Me.SummaryPanel.Controls.Add(Me.SpentPanel)
        Me.SummaryPanel.Controls.Add(Me.UnspentPanel)
        Me.SummaryPanel.Controls.Add(Me.TotalChequesPanel)
        Me.SummaryPanel.Controls.Add(Me.UnspentHeaderLabel)
        Me.SummaryPanel.Controls.Add(Me.SpentHeaderLabel)
        Me.SummaryPanel.Controls.Add(Me.TotalHeaderLabel)
        Me.SummaryPanel.Location = New System.Drawing.Point(10, 461)
        Me.SummaryPanel.Name = "Panel1"
        Me.SummaryPanel.Size = New System.Drawing.Size(966, 66)
        Me.SummaryPanel.TabIndex = 65
        '
        'BlockedPanel
        '
        Me.BlockedPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BlockedPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockedPanel.Controls.Add(Me.BlockedAmountLabel)
        Me.BlockedPanel.Controls.Add(Me.BlockedCountLabel)
        Me.BlockedPanel.Location = New System.Drawing.Point(812, 21)
        Me.BlockedPanel.Name = "Panel3"
        Me.BlockedPanel.Size = New System.Drawing.Size(121, 23)
        Me.BlockedPanel.TabIndex = 74
        '
        'BlockedAmountLabel
        '
        Me.BlockedAmountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BlockedAmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlockedAmountLabel.Location = New System.Drawing.Point(49, 0)
        Me.BlockedAmountLabel.Name = "LblBloqueadosImp"
        Me.BlockedAmountLabel.Size = New System.Drawing.Size(65, 21)
        Me.BlockedAmountLabel.TabIndex = 71
        Me.BlockedAmountLabel.Text = "8888,88 €"
        Me.BlockedAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BlockedAmountLabel.Value = CType(8888.88R, Decimal)
        Me.BlockedAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.BlockedAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.BlockedAmountLabel.VerMoneda = True
        '
        'BlockedCountLabel
        '
        Me.BlockedCountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BlockedCountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlockedCountLabel.Location = New System.Drawing.Point(1, 0)
        Me.BlockedCountLabel.Name = "LblBloqueadosN"
        Me.BlockedCountLabel.Size = New System.Drawing.Size(40, 21)
        Me.BlockedCountLabel.TabIndex = 14
        Me.BlockedCountLabel.Text = "888"
        Me.BlockedCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BlockedHeaderLabel
        '
        Me.BlockedHeaderLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockedHeaderLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlockedHeaderLabel.Location = New System.Drawing.Point(714, 21)
        Me.BlockedHeaderLabel.Name = "Lbl7"
        Me.BlockedHeaderLabel.Size = New System.Drawing.Size(96, 23)
        Me.BlockedHeaderLabel.TabIndex = 73
        Me.BlockedHeaderLabel.Text = "BLOQUEADOS"
        Me.BlockedHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SpentPanel
        '
        Me.SpentPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SpentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpentPanel.Controls.Add(Me.SpentAmountLabel)
        Me.SpentPanel.Controls.Add(Me.SpentCountLabel)
        Me.SpentPanel.Location = New System.Drawing.Point(575, 21)
        Me.SpentPanel.Name = "Panel6"
        Me.SpentPanel.Size = New System.Drawing.Size(121, 23)
        Me.SpentPanel.TabIndex = 72
        '
        'SpentAmountLabel
        '
        Me.SpentAmountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SpentAmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpentAmountLabel.Location = New System.Drawing.Point(49, 0)
        Me.SpentAmountLabel.Name = "LblGastadosImp"
        Me.SpentAmountLabel.Size = New System.Drawing.Size(65, 21)
        Me.SpentAmountLabel.TabIndex = 71
        Me.SpentAmountLabel.Text = "8888,88 €"
        Me.SpentAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SpentAmountLabel.Value = CType(8888.88R, Decimal)
        Me.SpentAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.SpentAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.SpentAmountLabel.VerMoneda = True
        '
        'SpentCountLabel
        '
        Me.SpentCountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SpentCountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpentCountLabel.Location = New System.Drawing.Point(1, 0)
        Me.SpentCountLabel.Name = "LblGastadosN"
        Me.SpentCountLabel.Size = New System.Drawing.Size(40, 21)
        Me.SpentCountLabel.TabIndex = 14
        Me.SpentCountLabel.Text = "888"
        Me.SpentCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UnspentPanel
        '
        Me.UnspentPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.UnspentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnspentPanel.Controls.Add(Me.UnspentAmountLabel)
        Me.UnspentPanel.Controls.Add(Me.UnspentCountLabel)
        Me.UnspentPanel.Location = New System.Drawing.Point(353, 21)
        Me.UnspentPanel.Name = "Panel5"
        Me.UnspentPanel.Size = New System.Drawing.Size(118, 23)
        Me.UnspentPanel.TabIndex = 71
        '
        'UnspentAmountLabel
        '
        Me.UnspentAmountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.UnspentAmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnspentAmountLabel.Location = New System.Drawing.Point(49, 0)
        Me.UnspentAmountLabel.Name = "LblSinGastarImp"
        Me.UnspentAmountLabel.Size = New System.Drawing.Size(65, 21)
        Me.UnspentAmountLabel.TabIndex = 71
        Me.UnspentAmountLabel.Text = "8888,88 €"
        Me.UnspentAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.UnspentAmountLabel.Value = CType(8888.88R, Decimal)
        Me.UnspentAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.UnspentAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.UnspentAmountLabel.VerMoneda = True
        '
        'UnspentCountLabel
        '
        Me.UnspentCountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.UnspentCountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnspentCountLabel.Location = New System.Drawing.Point(1, 0)
        Me.UnspentCountLabel.Name = "LblSinGastarN"
        Me.UnspentCountLabel.Size = New System.Drawing.Size(40, 21)
        Me.UnspentCountLabel.TabIndex = 14
        Me.UnspentCountLabel.Text = "888"
        Me.UnspentCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalChequesPanel
        '
        Me.TotalChequesPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalChequesPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalChequesPanel.Controls.Add(Me.TotalChequesAmountLabel)
        Me.TotalChequesPanel.Controls.Add(Me.TotalChequesCountLabel)
        Me.TotalChequesPanel.Location = New System.Drawing.Point(86, 21)
        Me.TotalChequesPanel.Name = "Panel4"
        Me.TotalChequesPanel.Size = New System.Drawing.Size(158, 23)
        Me.TotalChequesPanel.TabIndex = 70
        '
        'TotalChequesAmountLabel
        '
        Me.TotalChequesAmountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalChequesAmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalChequesAmountLabel.Location = New System.Drawing.Point(89, 0)
        Me.TotalChequesAmountLabel.Name = "LblTotalChequesImp"
        Me.TotalChequesAmountLabel.Size = New System.Drawing.Size(65, 21)
        Me.TotalChequesAmountLabel.TabIndex = 71
        Me.TotalChequesAmountLabel.Text = "8888,88 €"
        Me.TotalChequesAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalChequesAmountLabel.Value = CType(8888.88R, Decimal)
        Me.TotalChequesAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalChequesAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalChequesAmountLabel.VerMoneda = True
        '
        'TotalChequesCountLabel
        '
        Me.TotalChequesCountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalChequesCountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalChequesCountLabel.Location = New System.Drawing.Point(1, 0)
        Me.TotalChequesCountLabel.Name = "LblTotalChequesN"
        Me.TotalChequesCountLabel.Size = New System.Drawing.Size(80, 21)
        Me.TotalChequesCountLabel.TabIndex = 14
        Me.TotalChequesCountLabel.Text = "888 cheques"
        Me.TotalChequesCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UnspentHeaderLabel
        '
        Me.UnspentHeaderLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnspentHeaderLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnspentHeaderLabel.Location = New System.Drawing.Point(264, 21)
        Me.UnspentHeaderLabel.Name = "Lbl2"
        Me.UnspentHeaderLabel.Size = New System.Drawing.Size(87, 23)
        Me.UnspentHeaderLabel.TabIndex = 13
        Me.UnspentHeaderLabel.Text = "SIN GASTAR"
        Me.UnspentHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SpentHeaderLabel
        '
        Me.SpentHeaderLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpentHeaderLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpentHeaderLabel.Location = New System.Drawing.Point(494, 21)
        Me.SpentHeaderLabel.Name = "Lbl3"
        Me.SpentHeaderLabel.Size = New System.Drawing.Size(79, 23)
        Me.SpentHeaderLabel.TabIndex = 9
        Me.SpentHeaderLabel.Text = "GASTADOS"
        Me.SpentHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalHeaderLabel
        '
        Me.TotalHeaderLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalHeaderLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalHeaderLabel.Location = New System.Drawing.Point(27, 21)
        Me.TotalHeaderLabel.Name = "Lbl1"
        Me.TotalHeaderLabel.Size = New System.Drawing.Size(57, 23)
        Me.TotalHeaderLabel.TabIndex = 8
        Me.TotalHeaderLabel.Text = "TOTAL"
        Me.TotalHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(8, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(189, 14)
        Me.Label8.TabIndex = 37
        Me.Label8.Text = "Detalle del Cheque Regalo"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DetailNumberLabel
        '
        Me.DetailNumberLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailNumberLabel.ForeColor = System.Drawing.Color.Black
        Me.DetailNumberLabel.Location = New System.Drawing.Point(105, 44)
        Me.DetailNumberLabel.Name = "LblDetNumero"
        Me.DetailNumberLabel.Size = New System.Drawing.Size(45, 14)
        Me.DetailNumberLabel.TabIndex = 33
        Me.DetailNumberLabel.Text = "88888"
        Me.DetailNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DetailDocumentLabel
        '
        Me.DetailDocumentLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailDocumentLabel.ForeColor = System.Drawing.Color.Black
        Me.DetailDocumentLabel.Location = New System.Drawing.Point(94, 231)
        Me.DetailDocumentLabel.Name = "LblDetDocRec"
        Me.DetailDocumentLabel.Size = New System.Drawing.Size(128, 14)
        Me.DetailDocumentLabel.TabIndex = 29
        Me.DetailDocumentLabel.Text = "999999888888FF88888q"
        Me.DetailDocumentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UsageDateCaptionLabel
        '
        Me.UsageDateCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UsageDateCaptionLabel.ForeColor = System.Drawing.Color.Black
        Me.UsageDateCaptionLabel.Location = New System.Drawing.Point(8, 208)
        Me.UsageDateCaptionLabel.Name = "Label11"
        Me.UsageDateCaptionLabel.Size = New System.Drawing.Size(95, 14)
        Me.UsageDateCaptionLabel.TabIndex = 26
        Me.UsageDateCaptionLabel.Text = "Fecha de uso"
        Me.UsageDateCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DocumentCaptionLabel
        '
        Me.DocumentCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DocumentCaptionLabel.ForeColor = System.Drawing.Color.Black
        Me.DocumentCaptionLabel.Location = New System.Drawing.Point(8, 231)
        Me.DocumentCaptionLabel.Name = "Label10"
        Me.DocumentCaptionLabel.Size = New System.Drawing.Size(76, 14)
        Me.DocumentCaptionLabel.TabIndex = 25
        Me.DocumentCaptionLabel.Text = "Documento"
        Me.DocumentCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SaleDateCaptionLabel
        '
        Me.SaleDateCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaleDateCaptionLabel.ForeColor = System.Drawing.Color.Black
        Me.SaleDateCaptionLabel.Location = New System.Drawing.Point(8, 92)
        Me.SaleDateCaptionLabel.Name = "Label9"
        Me.SaleDateCaptionLabel.Size = New System.Drawing.Size(95, 14)
        Me.SaleDateCaptionLabel.TabIndex = 24
        Me.SaleDateCaptionLabel.Text = "Fecha de venta"
        Me.SaleDateCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DetailStatusLabel
        '
        Me.DetailStatusLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailStatusLabel.ForeColor = System.Drawing.Color.Red
        Me.DetailStatusLabel.Location = New System.Drawing.Point(8, 185)
        Me.DetailStatusLabel.Name = "LblDetEstado"
        Me.DetailStatusLabel.Size = New System.Drawing.Size(95, 14)
        Me.DetailStatusLabel.TabIndex = 23
        Me.DetailStatusLabel.Text = "GASTADO"
        Me.DetailStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DetailStatusLabel.Visible = False
        '
        'AmountCaptionLabel
        '
        Me.AmountCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountCaptionLabel.ForeColor = System.Drawing.Color.Black
        Me.AmountCaptionLabel.Location = New System.Drawing.Point(8, 68)
        Me.AmountCaptionLabel.Name = "Label5"
        Me.AmountCaptionLabel.Size = New System.Drawing.Size(95, 14)
        Me.AmountCaptionLabel.TabIndex = 20
        Me.AmountCaptionLabel.Text = "Importe"
        Me.AmountCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(8, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 14)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Núm. cheque"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GridPanel
        '
        Me.GridPanel.BackColor = System.Drawing.Color.White
        Me.GridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridPanel.Controls.Add(Me.Grid)
        Me.GridPanel.Controls.Add(Me.DetailPanel)
        Me.GridPanel.Controls.Add(Me.EndButton)
        Me.GridPanel.Controls.Add(Me.HomeButton)
        Me.GridPanel.Controls.Add(Me.DownButton)
        Me.GridPanel.Controls.Add(Me.UpButton)
        Me.GridPanel.Location = New System.Drawing.Point(10, 67)
        Me.GridPanel.Name = "Panel2"
        Me.GridPanel.Size = New System.Drawing.Size(966, 388)
        Me.GridPanel.TabIndex = 66
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = False
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.ChequesBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.Grid.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.Caption = "Número"
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 75
        UltraGridColumn2.Header.Caption = "Term."
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 1
        UltraGridColumn3.Width = 150
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 100
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 200
        UltraGridColumn6.Header.VisiblePosition = 10
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.Header.Caption = "Fecha uso"
        UltraGridColumn7.Header.VisiblePosition = 11
        UltraGridColumn7.Width = 100
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 5
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.Header.VisiblePosition = 6
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 8
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.Header.VisiblePosition = 9
        UltraGridColumn12.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Grid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.Grid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance2.BorderColor = System.Drawing.SystemColors.Window
        Me.Grid.DisplayLayout.GroupByBox.Appearance = Appearance2
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Grid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance3
        Me.Grid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Grid.DisplayLayout.GroupByBox.Hidden = True
        Appearance4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance4.BackColor2 = System.Drawing.SystemColors.Control
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Grid.DisplayLayout.GroupByBox.PromptAppearance = Appearance4
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Grid.DisplayLayout.Override.ActiveCellAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.Khaki
        Me.Grid.DisplayLayout.Override.ActiveRowAppearance = Appearance6
        Me.Grid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.Grid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.Grid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.Grid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.Grid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Me.Grid.DisplayLayout.Override.CardAreaAppearance = Appearance7
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.Grid.DisplayLayout.Override.CellAppearance = Appearance8
        Me.Grid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.Grid.DisplayLayout.Override.CellPadding = 0
        Appearance9.BackColor = System.Drawing.SystemColors.Control
        Appearance9.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance9.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.BorderColor = System.Drawing.SystemColors.Window
        Me.Grid.DisplayLayout.Override.GroupByRowAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.Lavender
        Appearance10.BackColor2 = System.Drawing.Color.SlateGray
        Appearance10.ForeColor = System.Drawing.Color.Black
        Appearance10.TextHAlign = Infragistics.Win.HAlign.Left
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance10
        Me.Grid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance11.BackColor = System.Drawing.Color.Lavender
        Appearance11.BorderColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance11
        Me.Grid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.Grid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Grid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance12
        Me.Grid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Automatic
        Me.Grid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.Grid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.Grid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.Grid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.Location = New System.Drawing.Point(13, 16)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(626, 353)
        Me.Grid.TabIndex = 70
        '
        'ChequesBindingSource
        '
        Me.ChequesBindingSource.DataMember = "ChequesRegalo"
        Me.ChequesBindingSource.DataSource = Me.ChequesDataSet
        '
        'ChequesDataSet
        '
        Me.ChequesDataSet.DataSetName = "DsChequesRegalo"
        Me.ChequesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DetailPanel
        '
        Me.DetailPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DetailPanel.BackColor = System.Drawing.Color.White
        Me.DetailPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DetailPanel.Controls.Add(Me.DetailCommentLabel)
        Me.DetailPanel.Controls.Add(Me.Label6)
        Me.DetailPanel.Controls.Add(Me.Label8)
        Me.DetailPanel.Controls.Add(Me.DetailAmountLabel)
        Me.DetailPanel.Controls.Add(Me.PrintChequeButton)
        Me.DetailPanel.Controls.Add(Me.DetailReceivedDateLabel)
        Me.DetailPanel.Controls.Add(Me.AmountCaptionLabel)
        Me.DetailPanel.Controls.Add(Me.DetailDocumentLabel)
        Me.DetailPanel.Controls.Add(Me.Label2)
        Me.DetailPanel.Controls.Add(Me.DetailIssueDateLabel)
        Me.DetailPanel.Controls.Add(Me.DetailNumberLabel)
        Me.DetailPanel.Controls.Add(Me.UsageDateCaptionLabel)
        Me.DetailPanel.Controls.Add(Me.DetailStatusLabel)
        Me.DetailPanel.Controls.Add(Me.SaleDateCaptionLabel)
        Me.DetailPanel.Controls.Add(Me.DocumentCaptionLabel)
        Me.DetailPanel.Location = New System.Drawing.Point(715, 36)
        Me.DetailPanel.Name = "PanelDetalle"
        Me.DetailPanel.Size = New System.Drawing.Size(236, 314)
        Me.DetailPanel.TabIndex = 70
        '
        'DetailCommentLabel
        '
        Me.DetailCommentLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailCommentLabel.ForeColor = System.Drawing.Color.Black
        Me.DetailCommentLabel.Location = New System.Drawing.Point(8, 136)
        Me.DetailCommentLabel.Name = "LblDetComentario"
        Me.DetailCommentLabel.Size = New System.Drawing.Size(189, 36)
        Me.DetailCommentLabel.TabIndex = 69
        Me.DetailCommentLabel.Text = "Regalo de cumpleaños para Marta Ruiz"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(8, 116)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 14)
        Me.Label6.TabIndex = 68
        Me.Label6.Text = "Comentario"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DetailAmountLabel
        '
        Me.DetailAmountLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailAmountLabel.ForeColor = System.Drawing.Color.Black
        Me.DetailAmountLabel.Location = New System.Drawing.Point(105, 68)
        Me.DetailAmountLabel.Name = "LblDetImporte"
        Me.DetailAmountLabel.Size = New System.Drawing.Size(55, 14)
        Me.DetailAmountLabel.TabIndex = 27
        Me.DetailAmountLabel.Text = "8888,88 €"
        Me.DetailAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DetailAmountLabel.Value = CType(8888.88R, Decimal)
        Me.DetailAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.DetailAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.DetailAmountLabel.VerMoneda = True
        '
        'PrintChequeButton
        '
        Me.PrintChequeButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PrintChequeButton.Appearance = Appearance13
        Me.PrintChequeButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintChequeButton.ConHover = True
        Me.PrintChequeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintChequeButton.Enabled = False
        Me.PrintChequeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.PrintChequeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintChequeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.PrintChequeButton.Image = Nothing
        Me.PrintChequeButton.Location = New System.Drawing.Point(62, 265)
        Me.PrintChequeButton.Name = "BtnImprimir"
        Me.PrintChequeButton.PressedAppearance = Appearance13
        Me.PrintChequeButton.Size = New System.Drawing.Size(115, 38)
        Me.PrintChequeButton.TabIndex = 67
        Me.PrintChequeButton.Text = "Imprimir Cheque"
        Me.PrintChequeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintChequeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DetailReceivedDateLabel
        '
        Me.DetailReceivedDateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailReceivedDateLabel.ForeColor = System.Drawing.Color.Black
        Me.DetailReceivedDateLabel.Location = New System.Drawing.Point(105, 208)
        Me.DetailReceivedDateLabel.Name = "LblDetFechaRec"
        Me.DetailReceivedDateLabel.Size = New System.Drawing.Size(63, 14)
        Me.DetailReceivedDateLabel.TabIndex = 30
        Me.DetailReceivedDateLabel.Text = "31/03/2011"
        Me.DetailReceivedDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DetailReceivedDateLabel.Value = New Date(2011, 3, 31, 0, 0, 0, 0)
        Me.DetailReceivedDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'DetailIssueDateLabel
        '
        Me.DetailIssueDateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailIssueDateLabel.ForeColor = System.Drawing.Color.Black
        Me.DetailIssueDateLabel.Location = New System.Drawing.Point(105, 92)
        Me.DetailIssueDateLabel.Name = "LblDetFechaEm"
        Me.DetailIssueDateLabel.Size = New System.Drawing.Size(63, 14)
        Me.DetailIssueDateLabel.TabIndex = 28
        Me.DetailIssueDateLabel.Text = "31/03/2011"
        Me.DetailIssueDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DetailIssueDateLabel.Value = New Date(2011, 3, 31, 0, 0, 0, 0)
        Me.DetailIssueDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'EndButton
        '
        Me.EndButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndButton.Appearance = Appearance14
        Me.EndButton.BackColor = System.Drawing.Color.Transparent
        Me.EndButton.ConHover = True
        Me.EndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.EndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinHorizontal
        Me.EndButton.Image = Nothing
        Me.EndButton.Location = New System.Drawing.Point(649, 324)
        Me.EndButton.Name = "BtnFin"
        Me.EndButton.PressedAppearance = Appearance14
        Me.EndButton.Size = New System.Drawing.Size(46, 46)
        Me.EndButton.TabIndex = 62
        Me.EndButton.Text = Nothing
        Me.EndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinHorizontal
        '
        'HomeButton
        '
        Me.HomeButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HomeButton.Appearance = Appearance15
        Me.HomeButton.BackColor = System.Drawing.Color.Transparent
        Me.HomeButton.ConHover = True
        Me.HomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.HomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioHorizontal
        Me.HomeButton.Image = Nothing
        Me.HomeButton.Location = New System.Drawing.Point(649, 16)
        Me.HomeButton.Name = "BtnInicio"
        Me.HomeButton.PressedAppearance = Appearance15
        Me.HomeButton.Size = New System.Drawing.Size(46, 46)
        Me.HomeButton.TabIndex = 59
        Me.HomeButton.Text = Nothing
        Me.HomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioHorizontal
        '
        'DownButton
        '
        Me.DownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DownButton.Appearance = Appearance16
        Me.DownButton.BackColor = System.Drawing.Color.Transparent
        Me.DownButton.ConHover = True
        Me.DownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.DownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaAbajo
        Me.DownButton.Image = Nothing
        Me.DownButton.Location = New System.Drawing.Point(649, 272)
        Me.DownButton.Name = "BtnDown"
        Me.DownButton.PressedAppearance = Appearance16
        Me.DownButton.Size = New System.Drawing.Size(46, 46)
        Me.DownButton.TabIndex = 61
        Me.DownButton.Text = Nothing
        Me.DownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'UpButton
        '
        Me.UpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UpButton.Appearance = Appearance17
        Me.UpButton.BackColor = System.Drawing.Color.Transparent
        Me.UpButton.ConHover = True
        Me.UpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.UpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArriba
        Me.UpButton.Image = Nothing
        Me.UpButton.Location = New System.Drawing.Point(649, 68)
        Me.UpButton.Name = "BtnUp"
        Me.UpButton.PressedAppearance = Appearance17
        Me.UpButton.Size = New System.Drawing.Size(46, 46)
        Me.UpButton.TabIndex = 60
        Me.UpButton.Text = Nothing
        Me.UpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FLechaArriba
        '
        'FilterPanel
        '
        Me.FilterPanel.BackColor = System.Drawing.Color.White
        Me.FilterPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilterPanel.Controls.Add(Me.EndDateButton)
        Me.FilterPanel.Controls.Add(Me.EndDateLabel)
        Me.FilterPanel.Controls.Add(Me.Label3)
        Me.FilterPanel.Controls.Add(Me.StartDateButton)
        Me.FilterPanel.Controls.Add(Me.StartDateLabel)
        Me.FilterPanel.Controls.Add(Me.StartDateCaptionLabel)
        Me.FilterPanel.Controls.Add(Me.LoadButton)
        Me.FilterPanel.Location = New System.Drawing.Point(10, 7)
        Me.FilterPanel.Name = "Panel7"
        Me.FilterPanel.Size = New System.Drawing.Size(966, 54)
        Me.FilterPanel.TabIndex = 70
        '
        'EndDateButton
        '
        Me.EndDateButton.BackColor = System.Drawing.Color.Transparent
        Me.EndDateButton.CausesValidation = False
        Me.EndDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateButton.Location = New System.Drawing.Point(596, 15)
        Me.EndDateButton.Name = "BtnFechaFin"
        Me.EndDateButton.Size = New System.Drawing.Size(45, 23)
        Me.EndDateButton.TabIndex = 140
        Me.EndDateButton.TabStop = False
        Me.EndDateButton.Text = ". . ."
        Me.EndDateButton.UseVisualStyleBackColor = False
        '
        'EndDateLabel
        '
        Me.EndDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateLabel.Location = New System.Drawing.Point(491, 15)
        Me.EndDateLabel.Name = "LblFechaFin"
        Me.EndDateLabel.Size = New System.Drawing.Size(94, 23)
        Me.EndDateLabel.TabIndex = 139
        Me.EndDateLabel.Text = "22/03/2011"
        Me.EndDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndDateLabel.Value = New Date(2011, 3, 22, 0, 0, 0, 0)
        Me.EndDateLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.EndDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(381, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 23)
        Me.Label3.TabIndex = 138
        Me.Label3.Text = "Fecha Final"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StartDateButton
        '
        Me.StartDateButton.BackColor = System.Drawing.Color.Transparent
        Me.StartDateButton.CausesValidation = False
        Me.StartDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateButton.Location = New System.Drawing.Point(227, 15)
        Me.StartDateButton.Name = "BtnFechaIni"
        Me.StartDateButton.Size = New System.Drawing.Size(45, 23)
        Me.StartDateButton.TabIndex = 137
        Me.StartDateButton.TabStop = False
        Me.StartDateButton.Text = ". . ."
        Me.StartDateButton.UseVisualStyleBackColor = False
        '
        'StartDateLabel
        '
        Me.StartDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateLabel.Location = New System.Drawing.Point(122, 15)
        Me.StartDateLabel.Name = "LblFechaIni"
        Me.StartDateLabel.Size = New System.Drawing.Size(94, 23)
        Me.StartDateLabel.TabIndex = 136
        Me.StartDateLabel.Text = "15/03/2011"
        Me.StartDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StartDateLabel.Value = New Date(2011, 3, 15, 0, 0, 0, 0)
        Me.StartDateLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.StartDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'StartDateCaptionLabel
        '
        Me.StartDateCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateCaptionLabel.Location = New System.Drawing.Point(12, 15)
        Me.StartDateCaptionLabel.Name = "Label14"
        Me.StartDateCaptionLabel.Size = New System.Drawing.Size(84, 23)
        Me.StartDateCaptionLabel.TabIndex = 135
        Me.StartDateCaptionLabel.Text = "Fecha Inicial"
        Me.StartDateCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LoadButton
        '
        Me.LoadButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LoadButton.Appearance = Appearance18
        Me.LoadButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadButton.ConHover = True
        Me.LoadButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.LoadButton.Image = Nothing
        Me.LoadButton.Location = New System.Drawing.Point(788, 14)
        Me.LoadButton.Name = "BtnCargar"
        Me.LoadButton.PressedAppearance = Appearance18
        Me.LoadButton.Size = New System.Drawing.Size(115, 26)
        Me.LoadButton.TabIndex = 68
        Me.LoadButton.Text = "Cargar"
        Me.LoadButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PrintSetupDialog
        '
        Me.PrintSetupDialog.UseEXDialog = True
        '
        'BlockButton
        '
        Me.BlockButton.Appearance = Appearance19
        Me.BlockButton.BackColor = System.Drawing.Color.Transparent
        Me.BlockButton.ConHover = True
        Me.BlockButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BlockButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlockButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.BlockButton.Image = Nothing
        Me.BlockButton.Location = New System.Drawing.Point(273, 7)
        Me.BlockButton.Name = "BtnBloquear"
        Me.BlockButton.PressedAppearance = Appearance19
        Me.BlockButton.Size = New System.Drawing.Size(172, 45)
        Me.BlockButton.TabIndex = 73
        Me.BlockButton.Text = "Bloquear Cheque"
        Me.BlockButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BlockButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PrintGridButton
        '
        Me.PrintGridButton.Appearance = Appearance20
        Me.PrintGridButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintGridButton.ConHover = True
        Me.PrintGridButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintGridButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintGridButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.PrintGridButton.Image = Nothing
        Me.PrintGridButton.Location = New System.Drawing.Point(508, 7)
        Me.PrintGridButton.Name = "BtnImprimirGrid"
        Me.PrintGridButton.PressedAppearance = Appearance20
        Me.PrintGridButton.Size = New System.Drawing.Size(172, 45)
        Me.PrintGridButton.TabIndex = 72
        Me.PrintGridButton.Text = "Imprimir"
        Me.PrintGridButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintGridButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SelectButton
        '
        Me.SelectButton.Appearance = Appearance21
        Me.SelectButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectButton.ConHover = True
        Me.SelectButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SelectButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SelectButton.Image = Nothing
        Me.SelectButton.Location = New System.Drawing.Point(606, 1)
        Me.SelectButton.Name = "BtnSeleccionar"
        Me.SelectButton.PressedAppearance = Appearance21
        Me.SelectButton.Size = New System.Drawing.Size(172, 45)
        Me.SelectButton.TabIndex = 71
        Me.SelectButton.Text = "Seleccionar"
        Me.SelectButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SelectButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        Me.SelectButton.Visible = False
        '
        'HideSpentButton
        '
        Me.HideSpentButton.Appearance = Appearance22
        Me.HideSpentButton.BackColor = System.Drawing.Color.Transparent
        Me.HideSpentButton.ConHover = True
        Me.HideSpentButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HideSpentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HideSpentButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.HideSpentButton.Image = Nothing
        Me.HideSpentButton.Location = New System.Drawing.Point(58, 20)
        Me.HideSpentButton.Name = "BtnOcultarGastados"
        Me.HideSpentButton.PressedAppearance = Appearance22
        Me.HideSpentButton.Size = New System.Drawing.Size(172, 45)
        Me.HideSpentButton.TabIndex = 69
        Me.HideSpentButton.Text = "Ocultar Cheques Gastados"
        Me.HideSpentButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HideSpentButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ShowSpentButton
        '
        Me.ShowSpentButton.Appearance = Appearance23
        Me.ShowSpentButton.BackColor = System.Drawing.Color.Transparent
        Me.ShowSpentButton.ConHover = True
        Me.ShowSpentButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ShowSpentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowSpentButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ShowSpentButton.Image = Nothing
        Me.ShowSpentButton.Location = New System.Drawing.Point(42, 7)
        Me.ShowSpentButton.Name = "BtnVerGastados"
        Me.ShowSpentButton.PressedAppearance = Appearance23
        Me.ShowSpentButton.Size = New System.Drawing.Size(172, 45)
        Me.ShowSpentButton.TabIndex = 68
        Me.ShowSpentButton.Text = "Mostrar Cheques Gastados"
        Me.ShowSpentButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShowSpentButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        Me.ShowSpentButton.Visible = False
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance24
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(735, 7)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance24
        Me.ExitButton.Size = New System.Drawing.Size(172, 45)
        Me.ExitButton.TabIndex = 64
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'GiftChequeHistoryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(988, 604)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvChequeRegaloHistorial"
        Me.ShowInTaskbar = False
        Me.Text = "RELACIÓN DE CHEQUES REGALO VENDIDOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.SummaryPanel.ResumeLayout(False)
        Me.BlockedPanel.ResumeLayout(False)
        Me.SpentPanel.ResumeLayout(False)
        Me.UnspentPanel.ResumeLayout(False)
        Me.TotalChequesPanel.ResumeLayout(False)
        Me.GridPanel.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChequesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChequesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DetailPanel.ResumeLayout(False)
        Me.FilterPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SummaryPanel As System.Windows.Forms.Panel
    Friend WithEvents SpentHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents TotalHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents EndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PrintChequeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DetailNumberLabel As System.Windows.Forms.Label
    Friend WithEvents DetailReceivedDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DetailDocumentLabel As System.Windows.Forms.Label
    Friend WithEvents DetailIssueDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DetailAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents UsageDateCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents DocumentCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents SaleDateCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents DetailStatusLabel As System.Windows.Forms.Label
    Friend WithEvents AmountCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TotalChequesCountLabel As System.Windows.Forms.Label
    Friend WithEvents UnspentHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ShowSpentButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HideSpentButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DetailPanel As System.Windows.Forms.Panel
    Friend WithEvents TotalChequesPanel As System.Windows.Forms.Panel
    Friend WithEvents SpentPanel As System.Windows.Forms.Panel
    Friend WithEvents SpentAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SpentCountLabel As System.Windows.Forms.Label
    Friend WithEvents UnspentPanel As System.Windows.Forms.Panel
    Friend WithEvents UnspentAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents UnspentCountLabel As System.Windows.Forms.Label
    Friend WithEvents TotalChequesAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FilterPanel As System.Windows.Forms.Panel
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SelectButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EndDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents StartDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StartDateCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents ChequesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChequesDataSet As CapaDatos.DsChequesRegalo
    Friend WithEvents DetailCommentLabel As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PrintGridButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GridPrintDocument As Infragistics.Win.UltraWinGrid.UltraGridPrintDocument
    Friend WithEvents PrintSetupDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents BlockedPanel As System.Windows.Forms.Panel
    Friend WithEvents BlockedAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BlockedCountLabel As System.Windows.Forms.Label
    Friend WithEvents BlockedHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents BlockButton As CapaUtil.TellaNoBotonSinFoco

End Class
