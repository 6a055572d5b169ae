<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArtBalExportForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.SalesVatCheck = New CapaUtil.TellaNoEditorCheck
        Me.TemplateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TemplateDataSet = New CapaDatos.DsPlantilla_ArtBal
        Me.Pvp5Check = New CapaUtil.TellaNoEditorCheck
        Me.Pvp4Check = New CapaUtil.TellaNoEditorCheck
        Me.Pvp3Check = New CapaUtil.TellaNoEditorCheck
        Me.Pvp2Check = New CapaUtil.TellaNoEditorCheck
        Me.Pvp1Check = New CapaUtil.TellaNoEditorCheck
        Me.Graph2DescCheck = New CapaUtil.TellaNoEditorCheck
        Me.Graph1DescCheck = New CapaUtil.TellaNoEditorCheck
        Me.DisplayDescCheck = New CapaUtil.TellaNoEditorCheck
        Me.TicketDescCheck = New CapaUtil.TellaNoEditorCheck
        Me.ShortDescCheck = New CapaUtil.TellaNoEditorCheck
        Me.SalesDeptCheck = New CapaUtil.TellaNoEditorCheck
        Me.InventoriableCheck = New CapaUtil.TellaNoEditorCheck
        Me.PurchaseVatCheck = New CapaUtil.TellaNoEditorCheck
        Me.LastPurchasePriceCheck = New CapaUtil.TellaNoEditorCheck
        Me.AveragePurchaseCheck = New CapaUtil.TellaNoEditorCheck
        Me.ArticleDescCheck = New CapaUtil.TellaNoEditorCheck
        Me.ArticleCodeCheck = New CapaUtil.TellaNoEditorCheck
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ArticleEndButton = New CapaUtil.TellaNoBotonBuscador
        Me.ArticleStartButton = New CapaUtil.TellaNoBotonBuscador
        Me.DeptEndButton = New CapaUtil.TellaNoBotonBuscador
        Me.btn_depini = New CapaUtil.TellaNoBotonBuscador
        Me.txt_artfin = New CapaUtil.TellaNoEditorNumerico
        Me.ArticleStartInput = New CapaUtil.TellaNoEditorNumerico
        Me.chk_solopeso = New CapaUtil.TellaNoEditorCheck
        Me.DeptFinalInput = New CapaUtil.TellaNoEditorNumerico
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.DeptInitialInput = New CapaUtil.TellaNoEditorNumerico
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.FileNameButton = New CapaUtil.TellaNoBotonBuscador
        Me.PathButton = New CapaUtil.TellaNoBotonBuscador
        Me.Compa_ClassicLabel = New System.Windows.Forms.Label
        Me.chk_Compa_Classic = New System.Windows.Forms.CheckBox
        Me.SeparatorInput = New CapaUtil.TellaNoEditorTexto
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.FileNameInput = New CapaUtil.TellaNoEditorTexto
        Me.Label1 = New System.Windows.Forms.Label
        Me.PathInput = New CapaUtil.TellaNoEditorTexto
        Me.CodigoLabel = New System.Windows.Forms.Label
        Me.DescripcionLabel = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txt_desc = New CapaUtil.TellaNoEditorTexto
        Me.CodeInput = New CapaUtil.TellaNoEditorNumerico
        Me.zbusca_codigo = New CapaUtil.TellaNoBotonBuscador
        Me.ExportFolderDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.ConfigTabs = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TemplateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TemplateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.txt_artfin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleStartInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeptFinalInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeptInitialInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SeparatorInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileNameInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PathInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.txt_desc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConfigTabs.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        'PanelPpal
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(634, 627)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        'UltraTabPageControl1
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox4)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(605, 489)
        'GroupBox4
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.SalesVatCheck)
        Me.GroupBox4.Controls.Add(Me.Pvp5Check)
        Me.GroupBox4.Controls.Add(Me.Pvp4Check)
        Me.GroupBox4.Controls.Add(Me.Pvp3Check)
        Me.GroupBox4.Controls.Add(Me.Pvp2Check)
        Me.GroupBox4.Controls.Add(Me.Pvp1Check)
        Me.GroupBox4.Controls.Add(Me.Graph2DescCheck)
        Me.GroupBox4.Controls.Add(Me.Graph1DescCheck)
        Me.GroupBox4.Controls.Add(Me.DisplayDescCheck)
        Me.GroupBox4.Controls.Add(Me.TicketDescCheck)
        Me.GroupBox4.Controls.Add(Me.ShortDescCheck)
        Me.GroupBox4.Controls.Add(Me.SalesDeptCheck)
        Me.GroupBox4.Controls.Add(Me.InventoriableCheck)
        Me.GroupBox4.Controls.Add(Me.PurchaseVatCheck)
        Me.GroupBox4.Controls.Add(Me.LastPurchasePriceCheck)
        Me.GroupBox4.Controls.Add(Me.AveragePurchaseCheck)
        Me.GroupBox4.Controls.Add(Me.ArticleDescCheck)
        Me.GroupBox4.Controls.Add(Me.ArticleCodeCheck)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(220, 481)
        Me.GroupBox4.TabIndex = 67
        Me.GroupBox4.TabStop = False
        'SalesVatCheck
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Me.SalesVatCheck.Appearance = Appearance8
        Me.SalesVatCheck.BackColor = System.Drawing.Color.Transparent
        Me.SalesVatCheck.BitAsociado = 0
        Me.SalesVatCheck.BloquearEdicion = False
        Me.SalesVatCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "Iva_Venta", True))
        Me.SalesVatCheck.Location = New System.Drawing.Point(11, 444)
        Me.SalesVatCheck.Name = "chk_IvaV"
        Me.SalesVatCheck.Size = New System.Drawing.Size(193, 20)
        Me.SalesVatCheck.TabIndex = 31
        Me.SalesVatCheck.Text = "% IVA de Venta"
        'TemplateBindingSource
        Me.TemplateBindingSource.DataMember = "Plantilla_ArtBal"
        Me.TemplateBindingSource.DataSource = Me.TemplateDataSet
        'TemplateDataSet
        Me.TemplateDataSet.DataSetName = "DsPlantilla_ArtBal"
        Me.TemplateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'Pvp5Check
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Pvp5Check.Appearance = Appearance1
        Me.Pvp5Check.BackColor = System.Drawing.Color.Transparent
        Me.Pvp5Check.BitAsociado = 0
        Me.Pvp5Check.BloquearEdicion = False
        Me.Pvp5Check.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "PVP5", True))
        Me.Pvp5Check.Location = New System.Drawing.Point(11, 419)
        Me.Pvp5Check.Name = "chk_pvp5"
        Me.Pvp5Check.Size = New System.Drawing.Size(193, 20)
        Me.Pvp5Check.TabIndex = 30
        Me.Pvp5Check.Text = "PVP 5"
        'Pvp4Check
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Me.Pvp4Check.Appearance = Appearance4
        Me.Pvp4Check.BackColor = System.Drawing.Color.Transparent
        Me.Pvp4Check.BitAsociado = 0
        Me.Pvp4Check.BloquearEdicion = False
        Me.Pvp4Check.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "PVP4", True))
        Me.Pvp4Check.Location = New System.Drawing.Point(11, 394)
        Me.Pvp4Check.Name = "chk_pvp4"
        Me.Pvp4Check.Size = New System.Drawing.Size(193, 20)
        Me.Pvp4Check.TabIndex = 29
        Me.Pvp4Check.Text = "PVP 4"
        'Pvp3Check
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.Pvp3Check.Appearance = Appearance5
        Me.Pvp3Check.BackColor = System.Drawing.Color.Transparent
        Me.Pvp3Check.BitAsociado = 0
        Me.Pvp3Check.BloquearEdicion = False
        Me.Pvp3Check.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "PVP3", True))
        Me.Pvp3Check.Location = New System.Drawing.Point(11, 369)
        Me.Pvp3Check.Name = "chk_pvp3"
        Me.Pvp3Check.Size = New System.Drawing.Size(193, 20)
        Me.Pvp3Check.TabIndex = 28
        Me.Pvp3Check.Text = "PVP 3"
        'Pvp2Check
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.Pvp2Check.Appearance = Appearance6
        Me.Pvp2Check.BackColor = System.Drawing.Color.Transparent
        Me.Pvp2Check.BitAsociado = 0
        Me.Pvp2Check.BloquearEdicion = False
        Me.Pvp2Check.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "PVP2", True))
        Me.Pvp2Check.Location = New System.Drawing.Point(11, 344)
        Me.Pvp2Check.Name = "chk_pvp2"
        Me.Pvp2Check.Size = New System.Drawing.Size(193, 20)
        Me.Pvp2Check.TabIndex = 27
        Me.Pvp2Check.Text = "PVP 2"
        'Pvp1Check
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.Pvp1Check.Appearance = Appearance7
        Me.Pvp1Check.BackColor = System.Drawing.Color.Transparent
        Me.Pvp1Check.BitAsociado = 0
        Me.Pvp1Check.BloquearEdicion = False
        Me.Pvp1Check.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "PVP1", True))
        Me.Pvp1Check.Location = New System.Drawing.Point(11, 319)
        Me.Pvp1Check.Name = "chk_pvp1"
        Me.Pvp1Check.Size = New System.Drawing.Size(193, 20)
        Me.Pvp1Check.TabIndex = 25
        Me.Pvp1Check.Text = "PVP 1"
        'Graph2DescCheck
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Me.Graph2DescCheck.Appearance = Appearance9
        Me.Graph2DescCheck.BackColor = System.Drawing.Color.Transparent
        Me.Graph2DescCheck.BitAsociado = 0
        Me.Graph2DescCheck.BloquearEdicion = False
        Me.Graph2DescCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "Desc_Graf2", True))
        Me.Graph2DescCheck.Location = New System.Drawing.Point(11, 294)
        Me.Graph2DescCheck.Name = "chk_descgraf2"
        Me.Graph2DescCheck.Size = New System.Drawing.Size(193, 20)
        Me.Graph2DescCheck.TabIndex = 23
        Me.Graph2DescCheck.Text = "Descripción Gráfica Línea 2"
        'Graph1DescCheck
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.Graph1DescCheck.Appearance = Appearance2
        Me.Graph1DescCheck.BackColor = System.Drawing.Color.Transparent
        Me.Graph1DescCheck.BitAsociado = 0
        Me.Graph1DescCheck.BloquearEdicion = False
        Me.Graph1DescCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "Desc_Graf1", True))
        Me.Graph1DescCheck.Location = New System.Drawing.Point(11, 269)
        Me.Graph1DescCheck.Name = "chk_descgraf1"
        Me.Graph1DescCheck.Size = New System.Drawing.Size(193, 20)
        Me.Graph1DescCheck.TabIndex = 21
        Me.Graph1DescCheck.Text = "Descripción Gráfica Línea 1"
        'DisplayDescCheck
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.DisplayDescCheck.Appearance = Appearance3
        Me.DisplayDescCheck.BackColor = System.Drawing.Color.Transparent
        Me.DisplayDescCheck.BitAsociado = 0
        Me.DisplayDescCheck.BloquearEdicion = False
        Me.DisplayDescCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "Desc_Display", True))
        Me.DisplayDescCheck.Location = New System.Drawing.Point(11, 244)
        Me.DisplayDescCheck.Name = "chk_desc_display"
        Me.DisplayDescCheck.Size = New System.Drawing.Size(193, 20)
        Me.DisplayDescCheck.TabIndex = 19
        Me.DisplayDescCheck.Text = "Descripción Display"
        'TicketDescCheck
        Appearance25.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance25.FontData.BoldAsString = "True"
        Appearance25.FontData.Name = "Arial"
        Appearance25.FontData.SizeInPoints = 9.0!
        Me.TicketDescCheck.Appearance = Appearance25
        Me.TicketDescCheck.BackColor = System.Drawing.Color.Transparent
        Me.TicketDescCheck.BitAsociado = 0
        Me.TicketDescCheck.BloquearEdicion = False
        Me.TicketDescCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "Desc_Ticket", True))
        Me.TicketDescCheck.Location = New System.Drawing.Point(11, 219)
        Me.TicketDescCheck.Name = "chk_desc_ticket"
        Me.TicketDescCheck.Size = New System.Drawing.Size(193, 20)
        Me.TicketDescCheck.TabIndex = 17
        Me.TicketDescCheck.Text = "Descripción Ticket"
        'ShortDescCheck
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 9.0!
        Me.ShortDescCheck.Appearance = Appearance10
        Me.ShortDescCheck.BackColor = System.Drawing.Color.Transparent
        Me.ShortDescCheck.BitAsociado = 0
        Me.ShortDescCheck.BloquearEdicion = False
        Me.ShortDescCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "Desc_Abreviada", True))
        Me.ShortDescCheck.Location = New System.Drawing.Point(11, 194)
        Me.ShortDescCheck.Name = "chk_desc_abreviada"
        Me.ShortDescCheck.Size = New System.Drawing.Size(193, 20)
        Me.ShortDescCheck.TabIndex = 15
        Me.ShortDescCheck.Text = "Descripción Abreviada"
        'SalesDeptCheck
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        Me.SalesDeptCheck.Appearance = Appearance11
        Me.SalesDeptCheck.BackColor = System.Drawing.Color.Transparent
        Me.SalesDeptCheck.BitAsociado = 0
        Me.SalesDeptCheck.BloquearEdicion = False
        Me.SalesDeptCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "Dep_Venta", True))
        Me.SalesDeptCheck.Location = New System.Drawing.Point(11, 169)
        Me.SalesDeptCheck.Name = "chk_dep"
        Me.SalesDeptCheck.Size = New System.Drawing.Size(193, 20)
        Me.SalesDeptCheck.TabIndex = 13
        Me.SalesDeptCheck.Text = "Departamento de Venta"
        'InventoriableCheck
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        Me.InventoriableCheck.Appearance = Appearance12
        Me.InventoriableCheck.BackColor = System.Drawing.Color.Transparent
        Me.InventoriableCheck.BitAsociado = 0
        Me.InventoriableCheck.BloquearEdicion = False
        Me.InventoriableCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "Inventariable", True))
        Me.InventoriableCheck.Location = New System.Drawing.Point(11, 144)
        Me.InventoriableCheck.Name = "chk_inventariable"
        Me.InventoriableCheck.Size = New System.Drawing.Size(193, 20)
        Me.InventoriableCheck.TabIndex = 11
        Me.InventoriableCheck.Text = "Inventariable S/N"
        'PurchaseVatCheck
        Appearance13.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Arial"
        Appearance13.FontData.SizeInPoints = 9.0!
        Me.PurchaseVatCheck.Appearance = Appearance13
        Me.PurchaseVatCheck.BackColor = System.Drawing.Color.Transparent
        Me.PurchaseVatCheck.BitAsociado = 0
        Me.PurchaseVatCheck.BloquearEdicion = False
        Me.PurchaseVatCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "Iva_Compra", True))
        Me.PurchaseVatCheck.Location = New System.Drawing.Point(11, 119)
        Me.PurchaseVatCheck.Name = "chk_ivaC"
        Me.PurchaseVatCheck.Size = New System.Drawing.Size(193, 20)
        Me.PurchaseVatCheck.TabIndex = 9
        Me.PurchaseVatCheck.Text = "% IVA de Compra"
        'LastPurchasePriceCheck
        Appearance14.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 9.0!
        Me.LastPurchasePriceCheck.Appearance = Appearance14
        Me.LastPurchasePriceCheck.BackColor = System.Drawing.Color.Transparent
        Me.LastPurchasePriceCheck.BitAsociado = 0
        Me.LastPurchasePriceCheck.BloquearEdicion = False
        Me.LastPurchasePriceCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "UPC", True))
        Me.LastPurchasePriceCheck.Location = New System.Drawing.Point(11, 94)
        Me.LastPurchasePriceCheck.Name = "chk_UPC"
        Me.LastPurchasePriceCheck.Size = New System.Drawing.Size(193, 20)
        Me.LastPurchasePriceCheck.TabIndex = 7
        Me.LastPurchasePriceCheck.Text = "Último Precio de Compra"
        'AveragePurchaseCheck
        Appearance15.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.FontData.Name = "Arial"
        Appearance15.FontData.SizeInPoints = 9.0!
        Me.AveragePurchaseCheck.Appearance = Appearance15
        Me.AveragePurchaseCheck.BackColor = System.Drawing.Color.Transparent
        Me.AveragePurchaseCheck.BitAsociado = 0
        Me.AveragePurchaseCheck.BloquearEdicion = False
        Me.AveragePurchaseCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "PMC", True))
        Me.AveragePurchaseCheck.Location = New System.Drawing.Point(11, 69)
        Me.AveragePurchaseCheck.Name = "chk_PMC"
        Me.AveragePurchaseCheck.Size = New System.Drawing.Size(193, 20)
        Me.AveragePurchaseCheck.TabIndex = 5
        Me.AveragePurchaseCheck.Text = "Precio Medio de Compra"
        'ArticleDescCheck
        Appearance16.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance16.FontData.BoldAsString = "True"
        Appearance16.FontData.Name = "Arial"
        Appearance16.FontData.SizeInPoints = 9.0!
        Me.ArticleDescCheck.Appearance = Appearance16
        Me.ArticleDescCheck.BackColor = System.Drawing.Color.Transparent
        Me.ArticleDescCheck.BitAsociado = 0
        Me.ArticleDescCheck.BloquearEdicion = False
        Me.ArticleDescCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "Descripcion_Art", True))
        Me.ArticleDescCheck.Location = New System.Drawing.Point(11, 44)
        Me.ArticleDescCheck.Name = "chk_desc"
        Me.ArticleDescCheck.Size = New System.Drawing.Size(193, 20)
        Me.ArticleDescCheck.TabIndex = 3
        Me.ArticleDescCheck.Text = "Descripción Artículo"
        'ArticleCodeCheck
        Appearance17.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.Name = "Arial"
        Appearance17.FontData.SizeInPoints = 9.0!
        Me.ArticleCodeCheck.Appearance = Appearance17
        Me.ArticleCodeCheck.BackColor = System.Drawing.Color.Transparent
        Me.ArticleCodeCheck.BitAsociado = 0
        Me.ArticleCodeCheck.BloquearEdicion = False
        Me.ArticleCodeCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "Codigo_Art", True))
        Me.ArticleCodeCheck.Location = New System.Drawing.Point(11, 19)
        Me.ArticleCodeCheck.Name = "chk_codigo"
        Me.ArticleCodeCheck.Size = New System.Drawing.Size(193, 20)
        Me.ArticleCodeCheck.TabIndex = 1
        Me.ArticleCodeCheck.Text = "Código Artículo"
        'GroupBox2
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.ArticleEndButton)
        Me.GroupBox2.Controls.Add(Me.ArticleStartButton)
        Me.GroupBox2.Controls.Add(Me.DeptEndButton)
        Me.GroupBox2.Controls.Add(Me.btn_depini)
        Me.GroupBox2.Controls.Add(Me.txt_artfin)
        Me.GroupBox2.Controls.Add(Me.ArticleStartInput)
        Me.GroupBox2.Controls.Add(Me.chk_solopeso)
        Me.GroupBox2.Controls.Add(Me.DeptFinalInput)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.DeptInitialInput)
        Me.GroupBox2.Location = New System.Drawing.Point(232, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(367, 259)
        Me.GroupBox2.TabIndex = 61
        Me.GroupBox2.TabStop = False
        'ArticleEndButton
        Me.ArticleEndButton.CausesValidation = False
        Me.ArticleEndButton.Cfg01_ControlEnlace = Nothing
        Me.ArticleEndButton.Cfg02_TablaSQL = Nothing
        Me.ArticleEndButton.Cfg03_ColumnasSQL = "*"
        Me.ArticleEndButton.Cfg04_WhereSQL = ""
        Me.ArticleEndButton.Cfg05_OrderBySQL = ""
        Me.ArticleEndButton.Cfg06_Enlazado_A_Clave = False
        Me.ArticleEndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleEndButton.Location = New System.Drawing.Point(280, 160)
        Me.ArticleEndButton.Name = "btn_artfin"
        Me.ArticleEndButton.Size = New System.Drawing.Size(42, 22)
        Me.ArticleEndButton.TabIndex = 83
        Me.ArticleEndButton.TabStop = False
        Me.ArticleEndButton.Text = ". . ."
        Me.ArticleEndButton.UseVisualStyleBackColor = True
        'ArticleStartButton
        Me.ArticleStartButton.CausesValidation = False
        Me.ArticleStartButton.Cfg01_ControlEnlace = Nothing
        Me.ArticleStartButton.Cfg02_TablaSQL = Nothing
        Me.ArticleStartButton.Cfg03_ColumnasSQL = "*"
        Me.ArticleStartButton.Cfg04_WhereSQL = ""
        Me.ArticleStartButton.Cfg05_OrderBySQL = ""
        Me.ArticleStartButton.Cfg06_Enlazado_A_Clave = False
        Me.ArticleStartButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleStartButton.Location = New System.Drawing.Point(280, 123)
        Me.ArticleStartButton.Name = "btn_artini"
        Me.ArticleStartButton.Size = New System.Drawing.Size(42, 22)
        Me.ArticleStartButton.TabIndex = 82
        Me.ArticleStartButton.TabStop = False
        Me.ArticleStartButton.Text = ". . ."
        Me.ArticleStartButton.UseVisualStyleBackColor = True
        'DeptEndButton
        Me.DeptEndButton.CausesValidation = False
        Me.DeptEndButton.Cfg01_ControlEnlace = Nothing
        Me.DeptEndButton.Cfg02_TablaSQL = Nothing
        Me.DeptEndButton.Cfg03_ColumnasSQL = "*"
        Me.DeptEndButton.Cfg04_WhereSQL = ""
        Me.DeptEndButton.Cfg05_OrderBySQL = ""
        Me.DeptEndButton.Cfg06_Enlazado_A_Clave = False
        Me.DeptEndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeptEndButton.Location = New System.Drawing.Point(280, 73)
        Me.DeptEndButton.Name = "btn_depfin"
        Me.DeptEndButton.Size = New System.Drawing.Size(42, 22)
        Me.DeptEndButton.TabIndex = 81
        Me.DeptEndButton.TabStop = False
        Me.DeptEndButton.Text = ". . ."
        Me.DeptEndButton.UseVisualStyleBackColor = True
        'btn_depini
        Me.btn_depini.CausesValidation = False
        Me.btn_depini.Cfg01_ControlEnlace = Nothing
        Me.btn_depini.Cfg02_TablaSQL = Nothing
        Me.btn_depini.Cfg03_ColumnasSQL = "*"
        Me.btn_depini.Cfg04_WhereSQL = ""
        Me.btn_depini.Cfg05_OrderBySQL = ""
        Me.btn_depini.Cfg06_Enlazado_A_Clave = False
        Me.btn_depini.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_depini.Location = New System.Drawing.Point(280, 28)
        Me.btn_depini.Name = "btn_depini"
        Me.btn_depini.Size = New System.Drawing.Size(42, 22)
        Me.btn_depini.TabIndex = 80
        Me.btn_depini.TabStop = False
        Me.btn_depini.Text = ". . ."
        Me.btn_depini.UseVisualStyleBackColor = True
        'txt_artfin
        Me.txt_artfin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TemplateBindingSource, "Art_Fin", True))
        Me.txt_artfin.Location = New System.Drawing.Point(137, 160)
        Me.txt_artfin.MaskInput = "nnnnnnnnnnnnn"
        Me.txt_artfin.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt_artfin.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_artfin.Name = "txt_artfin"
        Me.txt_artfin.Size = New System.Drawing.Size(137, 22)
        Me.txt_artfin.TabIndex = 67
        Me.txt_artfin.Value = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        'ArticleStartInput
        Me.ArticleStartInput.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TemplateBindingSource, "Art_Ini", True))
        Me.ArticleStartInput.Location = New System.Drawing.Point(137, 123)
        Me.ArticleStartInput.MaskInput = "nnnnnnnnnnnnn"
        Me.ArticleStartInput.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.ArticleStartInput.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ArticleStartInput.Name = "txt_artini"
        Me.ArticleStartInput.Size = New System.Drawing.Size(137, 22)
        Me.ArticleStartInput.TabIndex = 66
        Me.ArticleStartInput.Value = New Decimal(New Integer() {0, 0, 0, 0})
        'chk_solopeso
        Appearance18.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance18.FontData.BoldAsString = "True"
        Appearance18.FontData.Name = "Arial"
        Appearance18.FontData.SizeInPoints = 9.0!
        Me.chk_solopeso.Appearance = Appearance18
        Me.chk_solopeso.BackColor = System.Drawing.Color.Transparent
        Me.chk_solopeso.BitAsociado = 0
        Me.chk_solopeso.BloquearEdicion = False
        Me.chk_solopeso.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_solopeso.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TemplateBindingSource, "Solo_Articulos_Peso", True))
        Me.chk_solopeso.Location = New System.Drawing.Point(44, 211)
        Me.chk_solopeso.Name = "chk_solopeso"
        Me.chk_solopeso.Size = New System.Drawing.Size(166, 20)
        Me.chk_solopeso.TabIndex = 65
        Me.chk_solopeso.Text = "Sólo Artículos de Peso"
        'DeptFinalInput
        Me.DeptFinalInput.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TemplateBindingSource, "Dep_Final", True))
        Me.DeptFinalInput.Location = New System.Drawing.Point(174, 73)
        Me.DeptFinalInput.Name = "txt_depfin"
        Me.DeptFinalInput.Size = New System.Drawing.Size(100, 22)
        Me.DeptFinalInput.TabIndex = 62
        Me.DeptFinalInput.Value = Nothing
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(44, 164)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 15)
        Me.Label7.TabIndex = 61
        Me.Label7.Text = "Artículo Final"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(44, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 15)
        Me.Label6.TabIndex = 60
        Me.Label6.Text = "Artículo Inicial"
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(44, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(117, 15)
        Me.Label5.TabIndex = 59
        Me.Label5.Text = "Departamento Final"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(44, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(124, 15)
        Me.Label4.TabIndex = 58
        Me.Label4.Text = "Departamento Inicial"
        'DeptInitialInput
        Me.DeptInitialInput.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TemplateBindingSource, "Dep_Inicial", True))
        Me.DeptInitialInput.Location = New System.Drawing.Point(174, 28)
        Me.DeptInitialInput.Name = "txt_depini"
        Me.DeptInitialInput.Size = New System.Drawing.Size(100, 22)
        Me.DeptInitialInput.TabIndex = 15
        Me.DeptInitialInput.Value = Nothing
        'GroupBox1
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.FileNameButton)
        Me.GroupBox1.Controls.Add(Me.PathButton)
        Me.GroupBox1.Controls.Add(Me.Compa_ClassicLabel)
        Me.GroupBox1.Controls.Add(Me.chk_Compa_Classic)
        Me.GroupBox1.Controls.Add(Me.SeparatorInput)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.FileNameInput)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.PathInput)
        Me.GroupBox1.Location = New System.Drawing.Point(232, 267)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(367, 217)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        'FileNameButton
        Me.FileNameButton.CausesValidation = False
        Me.FileNameButton.Cfg01_ControlEnlace = Nothing
        Me.FileNameButton.Cfg02_TablaSQL = Nothing
        Me.FileNameButton.Cfg03_ColumnasSQL = "*"
        Me.FileNameButton.Cfg04_WhereSQL = ""
        Me.FileNameButton.Cfg05_OrderBySQL = ""
        Me.FileNameButton.Cfg06_Enlazado_A_Clave = False
        Me.FileNameButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileNameButton.Location = New System.Drawing.Point(307, 173)
        Me.FileNameButton.Name = "TellaNoBotonSinFoco1"
        Me.FileNameButton.Size = New System.Drawing.Size(42, 22)
        Me.FileNameButton.TabIndex = 85
        Me.FileNameButton.TabStop = False
        Me.FileNameButton.Text = ". . ."
        Me.FileNameButton.UseVisualStyleBackColor = True
        'PathButton
        Me.PathButton.CausesValidation = False
        Me.PathButton.Cfg01_ControlEnlace = Nothing
        Me.PathButton.Cfg02_TablaSQL = Nothing
        Me.PathButton.Cfg03_ColumnasSQL = "*"
        Me.PathButton.Cfg04_WhereSQL = ""
        Me.PathButton.Cfg05_OrderBySQL = ""
        Me.PathButton.Cfg06_Enlazado_A_Clave = False
        Me.PathButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathButton.Location = New System.Drawing.Point(307, 121)
        Me.PathButton.Name = "btn_ruta"
        Me.PathButton.Size = New System.Drawing.Size(42, 22)
        Me.PathButton.TabIndex = 84
        Me.PathButton.TabStop = False
        Me.PathButton.Text = ". . ."
        Me.PathButton.UseVisualStyleBackColor = True
        'Compa_ClassicLabel
        Me.Compa_ClassicLabel.AutoSize = True
        Me.Compa_ClassicLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Compa_ClassicLabel.Location = New System.Drawing.Point(38, 25)
        Me.Compa_ClassicLabel.Name = "Compa_ClassicLabel"
        Me.Compa_ClassicLabel.Size = New System.Drawing.Size(216, 15)
        Me.Compa_ClassicLabel.TabIndex = 64
        Me.Compa_ClassicLabel.Text = "Mantener compatibilidad con Classic"
        'chk_Compa_Classic
        Me.chk_Compa_Classic.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TemplateBindingSource, "Compa_Classic", True))
        Me.chk_Compa_Classic.Location = New System.Drawing.Point(19, 21)
        Me.chk_Compa_Classic.Name = "chk_Compa_Classic"
        Me.chk_Compa_Classic.Size = New System.Drawing.Size(19, 24)
        Me.chk_Compa_Classic.TabIndex = 65
        'SeparatorInput
        Me.SeparatorInput.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TemplateBindingSource, "Separador", True))
        Me.SeparatorInput.Location = New System.Drawing.Point(194, 63)
        Me.SeparatorInput.Name = "txt_separador"
        Me.SeparatorInput.Size = New System.Drawing.Size(47, 22)
        Me.SeparatorInput.TabIndex = 64
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(18, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(149, 15)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "Separador entre campos"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(18, 154)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(179, 15)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "Nombre del Fichero a Exportar"
        'FileNameInput
        Me.FileNameInput.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TemplateBindingSource, "Nombre_Fichero", True))
        Me.FileNameInput.Location = New System.Drawing.Point(18, 172)
        Me.FileNameInput.Name = "txt_nombre_fichero"
        Me.FileNameInput.Size = New System.Drawing.Size(281, 22)
        Me.FileNameInput.TabIndex = 3
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 15)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "Ruta del Fichero a Exportar"
        'PathInput
        Me.PathInput.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TemplateBindingSource, "Ruta", True))
        Me.PathInput.Location = New System.Drawing.Point(18, 122)
        Me.PathInput.Name = "txt_ruta_fichero"
        Me.PathInput.Size = New System.Drawing.Size(281, 22)
        Me.PathInput.TabIndex = 1
        'CodigoLabel
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(11, 11)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 53
        Me.CodigoLabel.Text = "Código"
        'DescripcionLabel
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(237, 11)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionLabel.TabIndex = 55
        Me.DescripcionLabel.Text = "Descripción"
        'Panel1
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txt_desc)
        Me.Panel1.Controls.Add(Me.CodeInput)
        Me.Panel1.Controls.Add(Me.CodigoLabel)
        Me.Panel1.Controls.Add(Me.zbusca_codigo)
        Me.Panel1.Controls.Add(Me.DescripcionLabel)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(609, 38)
        Me.Panel1.TabIndex = 60
        'txt_desc
        Me.txt_desc.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TemplateBindingSource, "Descripcion", True))
        Me.txt_desc.Location = New System.Drawing.Point(318, 7)
        Me.txt_desc.Name = "txt_desc"
        Me.txt_desc.Size = New System.Drawing.Size(278, 22)
        Me.txt_desc.TabIndex = 1
        'CodeInput
        Me.CodeInput.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TemplateBindingSource, "Codigo", True))
        Me.CodeInput.Location = New System.Drawing.Point(77, 7)
        Me.CodeInput.Name = "txt_codigo"
        Me.CodeInput.Size = New System.Drawing.Size(100, 22)
        Me.CodeInput.TabIndex = 1
        Me.CodeInput.Value = Nothing
        'zbusca_codigo
        Me.zbusca_codigo.CausesValidation = False
        Me.zbusca_codigo.Cfg01_ControlEnlace = Nothing
        Me.zbusca_codigo.Cfg02_TablaSQL = Nothing
        Me.zbusca_codigo.Cfg03_ColumnasSQL = "*"
        Me.zbusca_codigo.Cfg04_WhereSQL = ""
        Me.zbusca_codigo.Cfg05_OrderBySQL = ""
        Me.zbusca_codigo.Cfg06_Enlazado_A_Clave = False
        Me.zbusca_codigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zbusca_codigo.Location = New System.Drawing.Point(183, 7)
        Me.zbusca_codigo.Name = "zbusca_codigo"
        Me.zbusca_codigo.Size = New System.Drawing.Size(35, 22)
        Me.zbusca_codigo.TabIndex = 57
        Me.zbusca_codigo.TabStop = False
        Me.zbusca_codigo.Text = "..."
        Me.zbusca_codigo.UseVisualStyleBackColor = True
        'ConfigTabs
        Appearance19.BackColor = System.Drawing.Color.White
        Me.ConfigTabs.ActiveTabAppearance = Appearance19
        Me.ConfigTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance26.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance26.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance26.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance26.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance26.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ConfigTabs.Appearance = Appearance26
        Appearance27.BackColor = System.Drawing.Color.White
        Appearance27.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance27.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance27.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance27.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance27.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ConfigTabs.ClientAreaAppearance = Appearance27
        Me.ConfigTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.ConfigTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.ConfigTabs.Location = New System.Drawing.Point(6, 50)
        Me.ConfigTabs.Name = "ut_plantilla"
        Me.ConfigTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.ConfigTabs.Size = New System.Drawing.Size(609, 515)
        Me.ConfigTabs.TabIndex = 61
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Opciones Generales"
        Me.ConfigTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.ConfigTabs.TabStop = False
        Me.ConfigTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        'UltraTabSharedControlsPage1
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(605, 489)
        'Panel2
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.ConfigTabs)
        Me.Panel2.Location = New System.Drawing.Point(6, 45)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(622, 575)
        Me.Panel2.TabIndex = 62
        'FormConfigExportARTBAL
        Me.ClientSize = New System.Drawing.Size(634, 627)
        Me.Name = "FormConfigExportARTBAL"
        Me.Text = "EXPORTACIÓN CONFIGURABLE DE DATOS"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.TemplateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TemplateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.txt_artfin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleStartInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeptFinalInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeptInitialInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SeparatorInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileNameInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PathInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.txt_desc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConfigTabs.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents zbusca_codigo As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ExportFolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents DescripcionLabel As System.Windows.Forms.Label
    Friend WithEvents ConfigTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents CodeInput As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TemplateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TemplateDataSet As CapaDatos.DsPlantilla_ArtBal
    Friend WithEvents txt_desc As CapaUtil.TellaNoEditorTexto
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PathInput As CapaUtil.TellaNoEditorTexto
    Friend WithEvents FileNameInput As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DeptFinalInput As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DeptInitialInput As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents chk_solopeso As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Graph1DescCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DisplayDescCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents TicketDescCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ShortDescCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SalesDeptCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents InventoriableCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PurchaseVatCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents LastPurchasePriceCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AveragePurchaseCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ArticleDescCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ArticleCodeCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SalesVatCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Pvp5Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Pvp4Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Pvp3Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Pvp2Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Pvp1Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Graph2DescCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SeparatorInput As CapaUtil.TellaNoEditorTexto
    Friend WithEvents txt_artfin As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ArticleStartInput As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents chk_Compa_Classic As System.Windows.Forms.CheckBox
    Friend WithEvents Compa_ClassicLabel As System.Windows.Forms.Label
    Friend WithEvents ArticleEndButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ArticleStartButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DeptEndButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents btn_depini As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FileNameButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents PathButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
