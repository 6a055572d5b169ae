Partial Class DocumentBrowserForm
    Inherits CapaUtil.FormBaseVisual

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FacturasVenta_Cabecera", -1)
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AlbaranesVenta_Cabecera", -1)
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Documentos_Cabecera", -1)
        Me.InvoicesDataSet = New CapaDatos_Gestion.DsFacturasGestion()
        Me.DsAlbaranesGestion = New CapaDatos_Gestion.DsAlbaranesGestion()
        Me.DocumentsDataSet = New CapaDatos.DsDocumentos()
        Me.BindingSourceInvoices = New System.Windows.Forms.BindingSource(Me._components)
        Me.BindingSourceDetail = New System.Windows.Forms.BindingSource(Me._components)
        Me.BindingSourceMain = New System.Windows.Forms.BindingSource(Me._components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TabSelector = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.TabPageMain = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ltsCab = New CapaUtil.TellaNoGrid()
        Me.ltsAlb = New CapaUtil.TellaNoGrid()
        Me.ltsDoc = New CapaUtil.TellaNoGrid()
        Me.ButtonOpen = New CapaUtil.TellaNoBotonClick()
        Me.ButtonClose = New CapaUtil.TellaNoBotonClick()
        Me.ButtonPrint = New CapaUtil.TellaNoBotonClick()
        Me.ButtonFilter = New CapaUtil.TellaNoBotonClick()
        Me.LabelFormatTitle = New CapaUtil.TellaNoLabelFormat()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelFormatTotal = New CapaUtil.TellaNoLabelFormat()
        Me.PanelPpal.SuspendLayout()
        CType(Me.TabSelector, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabSelector.SuspendLayout()
        Me.TabPageMain.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.ltsCab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ltsAlb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ltsDoc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAlbaranesGestion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InvoicesDataSet
        '
        Me.InvoicesDataSet.DataSetName = "DsFacturasGestion"
        Me.InvoicesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsAlbaranesGestion
        '
        Me.DsAlbaranesGestion.DataSetName = "DsAlbaranesGestion"
        Me.DsAlbaranesGestion.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DocumentsDataSet
        '
        Me.DocumentsDataSet.DataSetName = "DsDocumentos"
        Me.DocumentsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSourceInvoices
        '
        Me.BindingSourceInvoices.DataMember = "FacturasVenta_Cabecera"
        Me.BindingSourceInvoices.DataSource = Me.InvoicesDataSet
        '
        'BindingSourceDetail
        '
        Me.BindingSourceDetail.DataMember = "AlbaranesVenta_Cabecera"
        Me.BindingSourceDetail.DataSource = Me.DsAlbaranesGestion
        '
        'BindingSourceMain
        '
        Me.BindingSourceMain.DataMember = "Documentos_Cabecera"
        Me.BindingSourceMain.DataSource = Me.DocumentsDataSet
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtonOpen)
        Me.Panel1.Controls.Add(Me.ButtonClose)
        Me.Panel1.Controls.Add(Me.ButtonPrint)
        Me.Panel1.Controls.Add(Me.ButtonFilter)
        Me.Panel1.Controls.Add(Me.LabelFormatTitle)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.LabelFormatTotal)
        '
        'TabPageMain
        '
        Me.TabPageMain.Controls.Add(Me.ltsCab)
        Me.TabPageMain.Location = New System.Drawing.Point(1, 23)
        Me.TabPageMain.Name = "TabPageMain"
        Me.TabPageMain.Size = New System.Drawing.Size(756, 394)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.ltsAlb)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(756, 394)
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.ltsDoc)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(756, 394)
        '
        'TabSelector
        '
        Me.TabSelector.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabSelector.Controls.Add(Me.TabPageMain)
        Me.TabSelector.Controls.Add(Me.UltraTabPageControl2)
        Me.TabSelector.Controls.Add(Me.UltraTabPageControl3)
        Me.TabSelector.Location = New System.Drawing.Point(12, 60)
        Me.TabSelector.Name = "TabSelector"
        Me.TabSelector.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabSelector.Size = New System.Drawing.Size(760, 420)
        Me.TabSelector.TabIndex = 0
        UltraTab1.TabPage = Me.TabPageMain
        UltraTab1.Text = "Facturas"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Albaranes"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Documentos"
        Me.TabSelector.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(756, 394)
        '
        'ButtonOpen
        '
        Me.ButtonOpen.Location = New System.Drawing.Point(12, 12)
        Me.ButtonOpen.Name = "ButtonOpen"
        Me.ButtonOpen.Size = New System.Drawing.Size(100, 28)
        Me.ButtonOpen.TabIndex = 0
        Me.ButtonOpen.Text = "Abrir"
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(142, 12)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(100, 28)
        Me.ButtonClose.TabIndex = 1
        Me.ButtonClose.Text = "Cerrar"
        '
        'ButtonPrint
        '
        Me.ButtonPrint.Location = New System.Drawing.Point(272, 12)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(100, 28)
        Me.ButtonPrint.TabIndex = 2
        Me.ButtonPrint.Text = "Imprimir"
        '
        'ButtonFilter
        '
        Me.ButtonFilter.Location = New System.Drawing.Point(402, 12)
        Me.ButtonFilter.Name = "ButtonFilter"
        Me.ButtonFilter.Size = New System.Drawing.Size(100, 28)
        Me.ButtonFilter.TabIndex = 3
        Me.ButtonFilter.Text = "Filtrar"
        '
        'LabelFormatTitle
        '
        Me.LabelFormatTitle.Location = New System.Drawing.Point(682, 12)
        Me.LabelFormatTitle.Name = "LabelFormatTitle"
        Me.LabelFormatTitle.Size = New System.Drawing.Size(120, 20)
        Me.LabelFormatTitle.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(662, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 18)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Total"
        '
        'LabelFormatTotal
        '
        Me.LabelFormatTotal.Location = New System.Drawing.Point(942, 12)
        Me.LabelFormatTotal.Name = "LabelFormatTotal"
        Me.LabelFormatTotal.Size = New System.Drawing.Size(120, 20)
        Me.LabelFormatTotal.TabIndex = 6
        '
        'ltsCab
        '
        Me.ltsCab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ltsCab.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ltsCab.DataSource = Me.BindingSourceInvoices
        Me.ltsCab.Name = "ltsCab"
        Me.ltsCab.TabIndex = 7
        '
        'ltsAlb
        '
        Me.ltsAlb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ltsAlb.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ltsAlb.DataSource = Me.BindingSourceDetail
        Me.ltsAlb.Name = "ltsAlb"
        Me.ltsAlb.TabIndex = 8
        '
        'ltsDoc
        '
        Me.ltsDoc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ltsDoc.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.ltsDoc.DataSource = Me.BindingSourceMain
        Me.ltsDoc.Name = "ltsDoc"
        Me.ltsDoc.TabIndex = 9
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(12, 8)
        Me.Panel1.Size = New System.Drawing.Size(760, 48)
        Me.Panel1.Name = "Panel1"
        '
        'DocumentBrowserForm
        '
        Me.ClientSize = New System.Drawing.Size(790, 530)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.TabSelector)
        Me.Name = "DocumentBrowserForm"
        Me.TabPageMain.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl3.ResumeLayout(False)
        CType(Me.InvoicesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAlbaranesGestion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ltsCab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ltsAlb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ltsDoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabSelector, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabSelector.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonOpen As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonClose As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonPrint As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonFilter As CapaUtil.TellaNoBotonClick
    Friend WithEvents LabelFormatTitle As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelFormatTotal As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LabelStatus As System.Windows.Forms.Label
    Friend WithEvents BindingSourceMain As System.Windows.Forms.BindingSource
    Friend WithEvents DocumentsDataSet As CapaDatos.DsDocumentos
    Friend WithEvents BindingSourceDetail As System.Windows.Forms.BindingSource
    Friend WithEvents DsAlbaranesGestion As CapaDatos_Gestion.DsAlbaranesGestion
    Friend WithEvents BindingSourceInvoices As System.Windows.Forms.BindingSource
    Friend WithEvents InvoicesDataSet As CapaDatos_Gestion.DsFacturasGestion
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelAmount As System.Windows.Forms.Label
    Friend WithEvents LabelDescription As System.Windows.Forms.Label
    Friend WithEvents ButtonWithoutFocus As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabSelector As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents TabPageMain As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ltsCab As CapaUtil.TellaNoGrid
    Friend WithEvents ltsAlb As CapaUtil.TellaNoGrid
    Friend WithEvents ltsDoc As CapaUtil.TellaNoGrid
End Class
