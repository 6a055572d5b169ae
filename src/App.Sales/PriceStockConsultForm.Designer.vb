<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PriceStockConsultForm
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    'Descripción: Procedimiento definido por el Diseñador de Windows Forms
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ProductsFlowPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.DepartmentsPanel = New CapaUtil.zContenedorPLUs()
        Me.ProductsPanel = New CapaUtil.zContenedorPLUs()
        Me.CodeLabel = New System.Windows.Forms.Label()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.StockLabel = New System.Windows.Forms.Label()
        Me.CodeCaptionLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.EnteredValueLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PriceCaptionLabel = New System.Windows.Forms.Label()
        Me.PriceLabel = New System.Windows.Forms.Label()
        Me.PricePanel = New System.Windows.Forms.Panel()
        Me.PriceTypeFlowPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.PriceTypeLabel = New System.Windows.Forms.Label()
        Me.HappyHourLabel = New System.Windows.Forms.Label()
        Me.AgreedPriceLabel = New System.Windows.Forms.Label()
        Me.OfferLabel = New System.Windows.Forms.Label()
        Me.ClearanceLabel = New System.Windows.Forms.Label()
        Me.TermsLabel = New System.Windows.Forms.Label()
        Me.TotalAmountCaptionLabel = New System.Windows.Forms.Label()
        Me.TotalLabel = New System.Windows.Forms.Label()
        Me.DiscountCaptionLabel = New System.Windows.Forms.Label()
        Me.DiscountAmountLabel = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DiscountPercentLabel = New System.Windows.Forms.Label()
        Me.CustomerLabel = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.WarehousePanel = New System.Windows.Forms.Panel()
        Me.WarehouseCombo = New CapaUtil.TellaNoEditorCombo()
        Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WarehouseDataSet = New CapaDatos_Stocks.DsAlmacenes()
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.OtherSizesStockButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.OtherStoresStockButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SearchPluButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ModifyPriceButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPpal.SuspendLayout()
        Me.ProductsFlowPanel.SuspendLayout()
        Me.PricePanel.SuspendLayout()
        Me.PriceTypeFlowPanel.SuspendLayout()
        Me.WarehousePanel.SuspendLayout()
        CType(Me.WarehouseCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(1020, 730)
        '
        'ProductsFlowPanel
        '
        Me.ProductsFlowPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProductsFlowPanel.Controls.Add(Me.DepartmentsPanel)
        Me.ProductsFlowPanel.Controls.Add(Me.ProductsPanel)
        Me.ProductsFlowPanel.Location = New System.Drawing.Point(13, 317)
        Me.ProductsFlowPanel.Name = "FlowLayoutPanel1"
        Me.ProductsFlowPanel.Size = New System.Drawing.Size(828, 382)
        Me.ProductsFlowPanel.TabIndex = 7
        '
        'DepartmentsPanel
        '
        Me.DepartmentsPanel.BackColorInterior = System.Drawing.Color.Teal
        Me.DepartmentsPanel.BorderColor = System.Drawing.Color.Black
        Me.DepartmentsPanel.BorderRadius = 0
        Me.DepartmentsPanel.BorderSize = 1
        Me.DepartmentsPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DepartmentsPanel.ColorBordePLUs = System.Drawing.Color.Black
        Me.DepartmentsPanel.ColorDegradadoPLUs = False
        Me.DepartmentsPanel.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.DepartmentsPanel.ImagenPluHeight = 75
        Me.DepartmentsPanel.ImagenPluWidth = 75
        Me.DepartmentsPanel.Location = New System.Drawing.Point(2, 2)
        Me.DepartmentsPanel.MargenHor = 5
        Me.DepartmentsPanel.MargenVer = 5
        Me.DepartmentsPanel.Margin = New System.Windows.Forms.Padding(2)
        Me.DepartmentsPanel.Multipagina = False
        Me.DepartmentsPanel.Name = "Departamentos"
        Me.DepartmentsPanel.Pagina = 0
        Me.DepartmentsPanel.PlusConSubtitulo = False
        Me.DepartmentsPanel.RadioImgPorcentaje = 0
        Me.DepartmentsPanel.SeparacionMinimaHor = 3
        Me.DepartmentsPanel.SeparacionMinimaVer = 3
        Me.DepartmentsPanel.Size = New System.Drawing.Size(245, 376)
        Me.DepartmentsPanel.TabIndex = 0
        Me.DepartmentsPanel.TabStop = False
        Me.DepartmentsPanel.TamanyoBordePLUs = 1
        Me.DepartmentsPanel.Text = "ZContenedorPLUs1"
        Me.DepartmentsPanel.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.DepartmentsPanel.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
        '
        'ProductsPanel
        '
        Me.ProductsPanel.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ProductsPanel.BorderColor = System.Drawing.Color.Black
        Me.ProductsPanel.BorderRadius = 0
        Me.ProductsPanel.BorderSize = 1
        Me.ProductsPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProductsPanel.ColorBordePLUs = System.Drawing.Color.Black
        Me.ProductsPanel.ColorDegradadoPLUs = False
        Me.ProductsPanel.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.ProductsPanel.ImagenPluHeight = 75
        Me.ProductsPanel.ImagenPluWidth = 75
        Me.ProductsPanel.Location = New System.Drawing.Point(251, 2)
        Me.ProductsPanel.MargenHor = 5
        Me.ProductsPanel.MargenVer = 5
        Me.ProductsPanel.Margin = New System.Windows.Forms.Padding(2)
        Me.ProductsPanel.Multipagina = False
        Me.ProductsPanel.Name = "PLUs"
        Me.ProductsPanel.Pagina = 0
        Me.ProductsPanel.PlusConSubtitulo = False
        Me.ProductsPanel.RadioImgPorcentaje = 0
        Me.ProductsPanel.SeparacionMinimaHor = 3
        Me.ProductsPanel.SeparacionMinimaVer = 3
        Me.ProductsPanel.Size = New System.Drawing.Size(572, 376)
        Me.ProductsPanel.TabIndex = 0
        Me.ProductsPanel.TabStop = False
        Me.ProductsPanel.TamanyoBordePLUs = 1
        Me.ProductsPanel.Text = "ZContenedorPLUs1"
        Me.ProductsPanel.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.ProductsPanel.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
        '
        'CodeLabel
        '
        Me.CodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodeLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeLabel.ForeColor = System.Drawing.Color.Black
        Me.CodeLabel.Location = New System.Drawing.Point(156, 49)
        Me.CodeLabel.Name = "LabelCodigo"
        Me.CodeLabel.Size = New System.Drawing.Size(120, 27)
        Me.CodeLabel.TabIndex = 8
        Me.CodeLabel.Text = "8888888888888"
        Me.CodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.ForeColor = System.Drawing.Color.Black
        Me.DescriptionLabel.Location = New System.Drawing.Point(282, 49)
        Me.DescriptionLabel.Name = "LabelDescripcion"
        Me.DescriptionLabel.Size = New System.Drawing.Size(409, 27)
        Me.DescriptionLabel.TabIndex = 9
        Me.DescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StockLabel
        '
        Me.StockLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StockLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StockLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StockLabel.ForeColor = System.Drawing.Color.Black
        Me.StockLabel.Location = New System.Drawing.Point(3, 181)
        Me.StockLabel.Name = "LabelStock"
        Me.StockLabel.Size = New System.Drawing.Size(148, 27)
        Me.StockLabel.TabIndex = 10
        Me.StockLabel.Tag = ""
        Me.StockLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CodeCaptionLabel
        '
        Me.CodeCaptionLabel.BackColor = System.Drawing.Color.White
        Me.CodeCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodeCaptionLabel.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeCaptionLabel.ForeColor = System.Drawing.Color.Black
        Me.CodeCaptionLabel.Location = New System.Drawing.Point(156, 5)
        Me.CodeCaptionLabel.Name = "Label1"
        Me.CodeCaptionLabel.Size = New System.Drawing.Size(120, 40)
        Me.CodeCaptionLabel.TabIndex = 11
        Me.CodeCaptionLabel.Text = "Código"
        Me.CodeCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(282, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(409, 40)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Descripción"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(3, 137)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(148, 40)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Stock"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EnteredValueLabel
        '
        Me.EnteredValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EnteredValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EnteredValueLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnteredValueLabel.ForeColor = System.Drawing.Color.Black
        Me.EnteredValueLabel.Location = New System.Drawing.Point(3, 49)
        Me.EnteredValueLabel.Name = "LabelValorEntrado"
        Me.EnteredValueLabel.Size = New System.Drawing.Size(148, 27)
        Me.EnteredValueLabel.TabIndex = 18
        Me.EnteredValueLabel.Text = "8888888888888"
        Me.EnteredValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(3, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(148, 40)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Código Alt."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PriceCaptionLabel
        '
        Me.PriceCaptionLabel.BackColor = System.Drawing.Color.White
        Me.PriceCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PriceCaptionLabel.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceCaptionLabel.ForeColor = System.Drawing.Color.Black
        Me.PriceCaptionLabel.Location = New System.Drawing.Point(156, 137)
        Me.PriceCaptionLabel.Name = "Label5"
        Me.PriceCaptionLabel.Size = New System.Drawing.Size(120, 40)
        Me.PriceCaptionLabel.TabIndex = 22
        Me.PriceCaptionLabel.Text = "Precio"
        Me.PriceCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PriceLabel
        '
        Me.PriceLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PriceLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PriceLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceLabel.ForeColor = System.Drawing.Color.Black
        Me.PriceLabel.Location = New System.Drawing.Point(156, 181)
        Me.PriceLabel.Name = "LabelPrecio"
        Me.PriceLabel.Size = New System.Drawing.Size(120, 27)
        Me.PriceLabel.TabIndex = 21
        Me.PriceLabel.Tag = ""
        Me.PriceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PricePanel
        '
        Me.PricePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PricePanel.Controls.Add(Me.PriceTypeFlowPanel)
        Me.PricePanel.Controls.Add(Me.TermsLabel)
        Me.PricePanel.Controls.Add(Me.TotalAmountCaptionLabel)
        Me.PricePanel.Controls.Add(Me.TotalLabel)
        Me.PricePanel.Controls.Add(Me.DiscountCaptionLabel)
        Me.PricePanel.Controls.Add(Me.DiscountAmountLabel)
        Me.PricePanel.Controls.Add(Me.Label6)
        Me.PricePanel.Controls.Add(Me.DiscountPercentLabel)
        Me.PricePanel.Controls.Add(Me.Label2)
        Me.PricePanel.Controls.Add(Me.PriceCaptionLabel)
        Me.PricePanel.Controls.Add(Me.PriceLabel)
        Me.PricePanel.Controls.Add(Me.CodeLabel)
        Me.PricePanel.Controls.Add(Me.DescriptionLabel)
        Me.PricePanel.Controls.Add(Me.Label4)
        Me.PricePanel.Controls.Add(Me.StockLabel)
        Me.PricePanel.Controls.Add(Me.EnteredValueLabel)
        Me.PricePanel.Controls.Add(Me.CodeCaptionLabel)
        Me.PricePanel.Controls.Add(Me.Label3)
        Me.PricePanel.Location = New System.Drawing.Point(13, 53)
        Me.PricePanel.Name = "Panel1"
        Me.PricePanel.Size = New System.Drawing.Size(696, 258)
        Me.PricePanel.TabIndex = 23
        '
        'PriceTypeFlowPanel
        '
        Me.PriceTypeFlowPanel.BackColor = System.Drawing.Color.White
        Me.PriceTypeFlowPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PriceTypeFlowPanel.Controls.Add(Me.PriceTypeLabel)
        Me.PriceTypeFlowPanel.Controls.Add(Me.HappyHourLabel)
        Me.PriceTypeFlowPanel.Controls.Add(Me.AgreedPriceLabel)
        Me.PriceTypeFlowPanel.Controls.Add(Me.OfferLabel)
        Me.PriceTypeFlowPanel.Controls.Add(Me.ClearanceLabel)
        Me.PriceTypeFlowPanel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceTypeFlowPanel.ForeColor = System.Drawing.Color.Black
        Me.PriceTypeFlowPanel.Location = New System.Drawing.Point(2, 224)
        Me.PriceTypeFlowPanel.Name = "FlowLayoutPanelPropiedadesPrecio"
        Me.PriceTypeFlowPanel.Size = New System.Drawing.Size(689, 25)
        Me.PriceTypeFlowPanel.TabIndex = 6
        '
        'PriceTypeLabel
        '
        Me.PriceTypeLabel.AutoSize = True
        Me.PriceTypeLabel.ForeColor = System.Drawing.Color.Black
        Me.PriceTypeLabel.Location = New System.Drawing.Point(3, 3)
        Me.PriceTypeLabel.Margin = New System.Windows.Forms.Padding(3, 3, 7, 3)
        Me.PriceTypeLabel.Name = "LabelTipoPrecioTarifa"
        Me.PriceTypeLabel.Size = New System.Drawing.Size(119, 19)
        Me.PriceTypeLabel.TabIndex = 1
        Me.PriceTypeLabel.Text = "Tipo de Precio"
        '
        'HappyHourLabel
        '
        Me.HappyHourLabel.AutoSize = True
        Me.HappyHourLabel.BackColor = System.Drawing.Color.White
        Me.HappyHourLabel.ForeColor = System.Drawing.Color.Black
        Me.HappyHourLabel.Location = New System.Drawing.Point(132, 3)
        Me.HappyHourLabel.Margin = New System.Windows.Forms.Padding(3)
        Me.HappyHourLabel.Name = "LabelHoraFeliz"
        Me.HappyHourLabel.Size = New System.Drawing.Size(103, 19)
        Me.HappyHourLabel.TabIndex = 6
        Me.HappyHourLabel.Text = "HORA FELIZ"
        '
        'AgreedPriceLabel
        '
        Me.AgreedPriceLabel.AutoSize = True
        Me.AgreedPriceLabel.BackColor = System.Drawing.Color.White
        Me.AgreedPriceLabel.ForeColor = System.Drawing.Color.Black
        Me.AgreedPriceLabel.Location = New System.Drawing.Point(241, 3)
        Me.AgreedPriceLabel.Margin = New System.Windows.Forms.Padding(3)
        Me.AgreedPriceLabel.Name = "LabelPrecioPactado"
        Me.AgreedPriceLabel.Size = New System.Drawing.Size(152, 19)
        Me.AgreedPriceLabel.TabIndex = 7
        Me.AgreedPriceLabel.Text = "PRECIO PACTADO"
        '
        'OfferLabel
        '
        Me.OfferLabel.AutoSize = True
        Me.OfferLabel.BackColor = System.Drawing.Color.White
        Me.OfferLabel.ForeColor = System.Drawing.Color.Black
        Me.OfferLabel.Location = New System.Drawing.Point(399, 3)
        Me.OfferLabel.Margin = New System.Windows.Forms.Padding(3)
        Me.OfferLabel.Name = "LabelOferta"
        Me.OfferLabel.Size = New System.Drawing.Size(74, 19)
        Me.OfferLabel.TabIndex = 8
        Me.OfferLabel.Text = "OFERTA"
        '
        'ClearanceLabel
        '
        Me.ClearanceLabel.AutoSize = True
        Me.ClearanceLabel.BackColor = System.Drawing.Color.White
        Me.ClearanceLabel.ForeColor = System.Drawing.Color.Black
        Me.ClearanceLabel.Location = New System.Drawing.Point(479, 3)
        Me.ClearanceLabel.Margin = New System.Windows.Forms.Padding(3)
        Me.ClearanceLabel.Name = "LabelRebajas"
        Me.ClearanceLabel.Size = New System.Drawing.Size(86, 19)
        Me.ClearanceLabel.TabIndex = 9
        Me.ClearanceLabel.Text = "REBAJAS"
        '
        'TermsLabel
        '
        Me.TermsLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TermsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TermsLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TermsLabel.ForeColor = System.Drawing.Color.Black
        Me.TermsLabel.Location = New System.Drawing.Point(282, 79)
        Me.TermsLabel.Name = "LabelTyC"
        Me.TermsLabel.Size = New System.Drawing.Size(409, 51)
        Me.TermsLabel.TabIndex = 34
        '
        'TotalAmountCaptionLabel
        '
        Me.TotalAmountCaptionLabel.BackColor = System.Drawing.Color.White
        Me.TotalAmountCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalAmountCaptionLabel.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalAmountCaptionLabel.ForeColor = System.Drawing.Color.Black
        Me.TotalAmountCaptionLabel.Location = New System.Drawing.Point(498, 137)
        Me.TotalAmountCaptionLabel.Name = "Label11"
        Me.TotalAmountCaptionLabel.Size = New System.Drawing.Size(193, 40)
        Me.TotalAmountCaptionLabel.TabIndex = 33
        Me.TotalAmountCaptionLabel.Text = "Importe Total"
        Me.TotalAmountCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalLabel
        '
        Me.TotalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.ForeColor = System.Drawing.Color.Black
        Me.TotalLabel.Location = New System.Drawing.Point(498, 181)
        Me.TotalLabel.Name = "LabelTotal"
        Me.TotalLabel.Size = New System.Drawing.Size(193, 27)
        Me.TotalLabel.TabIndex = 32
        Me.TotalLabel.Tag = ""
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DiscountCaptionLabel
        '
        Me.DiscountCaptionLabel.BackColor = System.Drawing.Color.White
        Me.DiscountCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DiscountCaptionLabel.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountCaptionLabel.ForeColor = System.Drawing.Color.Black
        Me.DiscountCaptionLabel.Location = New System.Drawing.Point(367, 137)
        Me.DiscountCaptionLabel.Name = "Label9"
        Me.DiscountCaptionLabel.Size = New System.Drawing.Size(125, 40)
        Me.DiscountCaptionLabel.TabIndex = 31
        Me.DiscountCaptionLabel.Text = "Dto"
        Me.DiscountCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DiscountAmountLabel
        '
        Me.DiscountAmountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DiscountAmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DiscountAmountLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountAmountLabel.ForeColor = System.Drawing.Color.Black
        Me.DiscountAmountLabel.Location = New System.Drawing.Point(367, 181)
        Me.DiscountAmountLabel.Name = "LabelImporteDto"
        Me.DiscountAmountLabel.Size = New System.Drawing.Size(125, 27)
        Me.DiscountAmountLabel.TabIndex = 30
        Me.DiscountAmountLabel.Tag = ""
        Me.DiscountAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(282, 137)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 40)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "%Dto"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DiscountPercentLabel
        '
        Me.DiscountPercentLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DiscountPercentLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DiscountPercentLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountPercentLabel.ForeColor = System.Drawing.Color.Black
        Me.DiscountPercentLabel.Location = New System.Drawing.Point(282, 181)
        Me.DiscountPercentLabel.Name = "LabelPorcenDto"
        Me.DiscountPercentLabel.Size = New System.Drawing.Size(79, 27)
        Me.DiscountPercentLabel.TabIndex = 23
        Me.DiscountPercentLabel.Tag = ""
        Me.DiscountPercentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CustomerLabel
        '
        Me.CustomerLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CustomerLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerLabel.Location = New System.Drawing.Point(515, 4)
        Me.CustomerLabel.Name = "LabelCliente"
        Me.CustomerLabel.Size = New System.Drawing.Size(469, 43)
        Me.CustomerLabel.TabIndex = 29
        Me.CustomerLabel.Text = "Cliente Asignado"
        Me.CustomerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(30, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 18)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "Almacén"
        '
        'WarehousePanel
        '
        Me.WarehousePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WarehousePanel.Controls.Add(Me.Label8)
        Me.WarehousePanel.Controls.Add(Me.WarehouseCombo)
        Me.WarehousePanel.Location = New System.Drawing.Point(13, 4)
        Me.WarehousePanel.Name = "Panel2"
        Me.WarehousePanel.Size = New System.Drawing.Size(496, 43)
        Me.WarehousePanel.TabIndex = 30
        '
        'WarehouseCombo
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.WarehouseCombo.Appearance = Appearance1
        Me.WarehouseCombo.BackColor = System.Drawing.Color.White
        Me.WarehouseCombo.DataSource = Me.WarehouseBindingSource
        Me.WarehouseCombo.DisplayMember = "Descripcion"
        Me.WarehouseCombo.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.WarehouseCombo.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarehouseCombo.Location = New System.Drawing.Point(112, 5)
        Me.WarehouseCombo.Name = "AlmacenesTellaNoEditorCombo"
        Me.WarehouseCombo.Size = New System.Drawing.Size(353, 31)
        Me.WarehouseCombo.TabIndex = 27
        Me.WarehouseCombo.ValueMember = "Codigo"
        '
        'WarehouseBindingSource
        '
        Me.WarehouseBindingSource.DataMember = "Almacenes"
        Me.WarehouseBindingSource.DataSource = Me.WarehouseDataSet
        '
        'WarehouseDataSet
        '
        Me.WarehouseDataSet.DataSetName = "DsAlmacenes"
        Me.WarehouseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MainPanel
        '
        Me.MainPanel.BackColor = System.Drawing.Color.White
        Me.MainPanel.Controls.Add(Me.ModifyPriceButton)
        Me.MainPanel.Controls.Add(Me.OtherSizesStockButton)
        Me.MainPanel.Controls.Add(Me.OtherStoresStockButton)
        Me.MainPanel.Controls.Add(Me.WarehousePanel)
        Me.MainPanel.Controls.Add(Me.ProductsFlowPanel)
        Me.MainPanel.Controls.Add(Me.CustomerLabel)
        Me.MainPanel.Controls.Add(Me.Calculator)
        Me.MainPanel.Controls.Add(Me.PricePanel)
        Me.MainPanel.Controls.Add(Me.ExitButton)
        Me.MainPanel.Controls.Add(Me.SearchPluButton)
        Me.MainPanel.Location = New System.Drawing.Point(12, 12)
        Me.MainPanel.Name = "Panel3"
        Me.MainPanel.Size = New System.Drawing.Size(996, 709)
        Me.MainPanel.TabIndex = 32
        '
        'OtherSizesStockButton
        '
        Me.OtherSizesStockButton.Appearance = Appearance2
        Me.OtherSizesStockButton.BackColor = System.Drawing.Color.Transparent
        Me.OtherSizesStockButton.ConHover = True
        Me.OtherSizesStockButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.OtherSizesStockButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.OtherSizesStockButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherSizesStockButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.OtherSizesStockButton.Image = Nothing
        Me.OtherSizesStockButton.Location = New System.Drawing.Point(847, 475)
        Me.OtherSizesStockButton.Name = "TellaNoBotonOtrasTallas"
        Me.OtherSizesStockButton.PressedAppearance = Appearance2
        Me.OtherSizesStockButton.Size = New System.Drawing.Size(137, 75)
        Me.OtherSizesStockButton.TabIndex = 34
        Me.OtherSizesStockButton.Text = "Stock Otras Tallas y Colores"
        Me.OtherSizesStockButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OtherSizesStockButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'OtherStoresStockButton
        '
        Me.OtherStoresStockButton.Appearance = Appearance3
        Me.OtherStoresStockButton.BackColor = System.Drawing.Color.Transparent
        Me.OtherStoresStockButton.ConHover = True
        Me.OtherStoresStockButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.OtherStoresStockButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.OtherStoresStockButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherStoresStockButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.OtherStoresStockButton.Image = Nothing
        Me.OtherStoresStockButton.Location = New System.Drawing.Point(847, 556)
        Me.OtherStoresStockButton.Name = "TellaNoBotonStockLocalesRemotos"
        Me.OtherStoresStockButton.PressedAppearance = Appearance3
        Me.OtherStoresStockButton.Size = New System.Drawing.Size(137, 60)
        Me.OtherStoresStockButton.TabIndex = 32
        Me.OtherStoresStockButton.Text = "Stock en Otros Locales"
        Me.OtherStoresStockButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OtherStoresStockButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Calculator
        '
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.Black
        Me.Calculator.BackColorInterior = System.Drawing.Color.WhiteSmoke
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = 3
        Me.Calculator.BordeInternoTeclas = 2
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 1
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculator.ColorTexto = System.Drawing.Color.Empty
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(717, 53)
        Me.Calculator.MargenDer = 3
        Me.Calculator.MargenInf = 4
        Me.Calculator.MargenIzq = 3
        Me.Calculator.MargenSup = 3
        Me.Calculator.Margin = New System.Windows.Forms.Padding(48, 29, 48, 29)
        Me.Calculator.Name = "ZCalculadora1"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(267, 258)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance4
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(847, 629)
        Me.ExitButton.Name = "TellaNoBotonSalir"
        Me.ExitButton.PressedAppearance = Appearance4
        Me.ExitButton.Size = New System.Drawing.Size(137, 69)
        Me.ExitButton.TabIndex = 15
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SearchPluButton
        '
        Me.SearchPluButton.Appearance = Appearance5
        Me.SearchPluButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchPluButton.ConHover = True
        Me.SearchPluButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SearchPluButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.SearchPluButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchPluButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SearchPluButton.Image = Nothing
        Me.SearchPluButton.Location = New System.Drawing.Point(847, 317)
        Me.SearchPluButton.Name = "TellaNoBotonBuscarPLU"
        Me.SearchPluButton.PressedAppearance = Appearance5
        Me.SearchPluButton.Size = New System.Drawing.Size(137, 59)
        Me.SearchPluButton.TabIndex = 14
        Me.SearchPluButton.Text = "Buscar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Artículo"
        Me.SearchPluButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SearchPluButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ModifyPriceButton
        '
        Me.ModifyPriceButton.Appearance = Appearance6
        Me.ModifyPriceButton.BackColor = System.Drawing.Color.Transparent
        Me.ModifyPriceButton.ConHover = True
        Me.ModifyPriceButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ModifyPriceButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.ModifyPriceButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModifyPriceButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ModifyPriceButton.Image = Nothing
        Me.ModifyPriceButton.Location = New System.Drawing.Point(847, 382)
        Me.ModifyPriceButton.Name = "ModificarPrecio"
        Me.ModifyPriceButton.PressedAppearance = Appearance6
        Me.ModifyPriceButton.Size = New System.Drawing.Size(137, 62)
        Me.ModifyPriceButton.TabIndex = 36
        Me.ModifyPriceButton.Text = "Modifficar  P1/P5"
        Me.ModifyPriceButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ModifyPriceButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PriceStockConsultForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1020, 730)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "FormTPVConsultaPreciosYStock"
        Me.ShowInTaskbar = False
        Me.Text = "CONSULTA DE STOCK Y PRECIOS"
        Me.PanelPpal.ResumeLayout(False)
        Me.ProductsFlowPanel.ResumeLayout(False)
        Me.PricePanel.ResumeLayout(False)
        Me.PriceTypeFlowPanel.ResumeLayout(False)
        Me.PriceTypeFlowPanel.PerformLayout()
        Me.WarehousePanel.ResumeLayout(False)
        Me.WarehousePanel.PerformLayout()
        CType(Me.WarehouseCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DepartmentsPanel As CapaUtil.zContenedorPLUs
    Friend WithEvents ProductsPanel As CapaUtil.zContenedorPLUs
    Friend WithEvents ProductsFlowPanel As Global.System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents CodeLabel As Global.System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel As Global.System.Windows.Forms.Label
    Friend WithEvents StockLabel As Global.System.Windows.Forms.Label
    Friend WithEvents CodeCaptionLabel As Global.System.Windows.Forms.Label
    Friend WithEvents Label2 As Global.System.Windows.Forms.Label
    Friend WithEvents Label3 As Global.System.Windows.Forms.Label
    Friend WithEvents SearchPluButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents EnteredValueLabel As Global.System.Windows.Forms.Label
    Friend WithEvents Label4 As Global.System.Windows.Forms.Label
    Friend WithEvents PriceCaptionLabel As Global.System.Windows.Forms.Label
    Friend WithEvents PriceLabel As Global.System.Windows.Forms.Label
    Friend WithEvents PricePanel As Global.System.Windows.Forms.Panel
    Friend WithEvents PriceTypeLabel As Global.System.Windows.Forms.Label
    Friend WithEvents WarehouseDataSet As Global.CapaDatos_Stocks.DsAlmacenes
    Friend WithEvents WarehouseBindingSource As Global.System.Windows.Forms.BindingSource
    Friend WithEvents WarehouseCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Label8 As Global.System.Windows.Forms.Label
    Friend WithEvents WarehousePanel As Global.System.Windows.Forms.Panel
    Friend WithEvents CustomerLabel As Global.System.Windows.Forms.Label
    Friend WithEvents PriceTypeFlowPanel As Global.System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents HappyHourLabel As Global.System.Windows.Forms.Label
    Friend WithEvents AgreedPriceLabel As Global.System.Windows.Forms.Label
    Friend WithEvents OfferLabel As Global.System.Windows.Forms.Label
    Friend WithEvents Label6 As Global.System.Windows.Forms.Label
    Friend WithEvents DiscountPercentLabel As Global.System.Windows.Forms.Label
    Friend WithEvents TotalAmountCaptionLabel As Global.System.Windows.Forms.Label
    Friend WithEvents TotalLabel As Global.System.Windows.Forms.Label
    Friend WithEvents DiscountCaptionLabel As Global.System.Windows.Forms.Label
    Friend WithEvents DiscountAmountLabel As Global.System.Windows.Forms.Label
    Friend WithEvents MainPanel As Global.System.Windows.Forms.Panel
    Friend WithEvents TermsLabel As Global.System.Windows.Forms.Label
    Friend WithEvents ClearanceLabel As Global.System.Windows.Forms.Label
    Friend WithEvents OtherStoresStockButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents OtherSizesStockButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ModifyPriceButton As CapaUtil.TellaNoBotonSinFoco
End Class
