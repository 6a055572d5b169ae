<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PedidosCentralForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PedidosCentralForm))
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Pedido")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coeficiente")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Indice_Coeficiente")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Pedidas")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Enviadas")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario_1")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario_2")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario_3")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.OrderCodeLabel = New System.Windows.Forms.Label()
        Me.OrderDateLabel = New System.Windows.Forms.Label()
        Me.Fecha_EntregaLabel = New System.Windows.Forms.Label()
        Me.ObservacionesLabel = New System.Windows.Forms.Label()
        Me.SentLabel = New System.Windows.Forms.Label()
        Me.ShipDateTitleLabel = New System.Windows.Forms.Label()
        Me.TerminalTitleLabel = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.TerminalValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.OrderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersDataSet = New CapaDatos_Stocks.DsPedidosCentral()
        Me.BuscarTerminal = New CapaUtil.TellaNoBotonClick()
        Me.ObservacionesTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.Fecha_EntregaTellaNoEditorFecha = New CapaUtil.TellaNoEditorFecha()
        Me.Fecha_PedidoTellaNoEditorFecha = New CapaUtil.TellaNoEditorFecha()
        Me.OrderCodeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TellaNoEditorCheck1 = New CapaUtil.TellaNoEditorCheck()
        Me.ShipDateLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SentCheck = New CapaUtil.TellaNoEditorCheck()
        Me.BottomToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.TransferToPurchaseButton = New System.Windows.Forms.ToolStripButton()
        Me.FirstSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyQuantitiesButton = New System.Windows.Forms.ToolStripButton()
        Me.AutoOrderButton = New System.Windows.Forms.ToolStripButton()
        Me.WarehouseTransferButton = New System.Windows.Forms.ToolStripButton()
        Me.SalesDeliveryNoteButton = New System.Windows.Forms.ToolStripButton()
        Me.ManufacturingButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MarkSentButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TemplateButton = New System.Windows.Forms.ToolStripButton()
        Me.PurchaseOrderButton = New System.Windows.Forms.ToolStripButton()
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LinesGrid = New CapaUtil.TellaNoGrid()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.OrderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObservacionesTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_EntregaTellaNoEditorFecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_PedidoTellaNoEditorFecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.BottomToolStrip.SuspendLayout()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.BottomToolStrip)
        Me.PanelPpal.Size = New System.Drawing.Size(923, 590)
        Me.PanelPpal.Controls.SetChildIndex(Me.BottomToolStrip, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'Cod_PedidoLabel
        '
        Me.OrderCodeLabel.AutoSize = True
        Me.OrderCodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrderCodeLabel.Location = New System.Drawing.Point(285, 29)
        Me.OrderCodeLabel.Name = "Cod_PedidoLabel"
        Me.OrderCodeLabel.Size = New System.Drawing.Size(74, 15)
        Me.OrderCodeLabel.TabIndex = 35
        Me.OrderCodeLabel.Text = "Cód. Pedido"
        '
        'Fecha_PedidoLabel
        '
        Me.OrderDateLabel.AutoSize = True
        Me.OrderDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrderDateLabel.Location = New System.Drawing.Point(23, 59)
        Me.OrderDateLabel.Name = "Fecha_PedidoLabel"
        Me.OrderDateLabel.Size = New System.Drawing.Size(100, 15)
        Me.OrderDateLabel.TabIndex = 37
        Me.OrderDateLabel.Text = "Fecha de Pedido"
        '
        'Fecha_EntregaLabel
        '
        Me.Fecha_EntregaLabel.AutoSize = True
        Me.Fecha_EntregaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_EntregaLabel.Location = New System.Drawing.Point(274, 59)
        Me.Fecha_EntregaLabel.Name = "Fecha_EntregaLabel"
        Me.Fecha_EntregaLabel.Size = New System.Drawing.Size(105, 15)
        Me.Fecha_EntregaLabel.TabIndex = 39
        Me.Fecha_EntregaLabel.Text = "Fecha de Entrega"
        '
        'ObservacionesLabel
        '
        Me.ObservacionesLabel.AutoSize = True
        Me.ObservacionesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObservacionesLabel.Location = New System.Drawing.Point(23, 86)
        Me.ObservacionesLabel.Name = "ObservacionesLabel"
        Me.ObservacionesLabel.Size = New System.Drawing.Size(93, 15)
        Me.ObservacionesLabel.TabIndex = 41
        Me.ObservacionesLabel.Text = "Observaciones"
        '
        'EnviadoLabel
        '
        Me.SentLabel.AutoSize = True
        Me.SentLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SentLabel.Location = New System.Drawing.Point(20, 21)
        Me.SentLabel.Name = "EnviadoLabel"
        Me.SentLabel.Size = New System.Drawing.Size(51, 15)
        Me.SentLabel.TabIndex = 43
        Me.SentLabel.Text = "Enviado"
        '
        'Fecha_EnvioLabel
        '
        Me.ShipDateTitleLabel.AutoSize = True
        Me.ShipDateTitleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShipDateTitleLabel.Location = New System.Drawing.Point(209, 21)
        Me.ShipDateTitleLabel.Name = "Fecha_EnvioLabel"
        Me.ShipDateTitleLabel.Size = New System.Drawing.Size(74, 15)
        Me.ShipDateTitleLabel.TabIndex = 45
        Me.ShipDateTitleLabel.Text = "Fecha Envío"
        '
        'TerminalLabel
        '
        Me.TerminalTitleLabel.AutoSize = True
        Me.TerminalTitleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalTitleLabel.Location = New System.Drawing.Point(23, 29)
        Me.TerminalTitleLabel.Name = "TerminalLabel"
        Me.TerminalTitleLabel.Size = New System.Drawing.Size(56, 15)
        Me.TerminalTitleLabel.TabIndex = 48
        Me.TerminalTitleLabel.Text = "Terminal"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.TerminalValueLabel)
        Me.GroupBox1.Controls.Add(Me.BuscarTerminal)
        Me.GroupBox1.Controls.Add(Me.ObservacionesTellaNoEditorTexto)
        Me.GroupBox1.Controls.Add(Me.ObservacionesLabel)
        Me.GroupBox1.Controls.Add(Me.Fecha_EntregaTellaNoEditorFecha)
        Me.GroupBox1.Controls.Add(Me.Fecha_EntregaLabel)
        Me.GroupBox1.Controls.Add(Me.Fecha_PedidoTellaNoEditorFecha)
        Me.GroupBox1.Controls.Add(Me.OrderDateLabel)
        Me.GroupBox1.Controls.Add(Me.OrderCodeEditor)
        Me.GroupBox1.Controls.Add(Me.OrderCodeLabel)
        Me.GroupBox1.Controls.Add(Me.TerminalTitleLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(895, 166)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.TabStop = False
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(487, 25)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(30, 23)
        Me.CodigoBuscar.TabIndex = 399
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'TerminalLabelFormal
        '
        Me.TerminalValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalValueLabel.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderBindingSource, "Terminal", True))
        Me.TerminalValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalValueLabel.Location = New System.Drawing.Point(129, 25)
        Me.TerminalValueLabel.Name = "TerminalLabelFormal"
        Me.TerminalValueLabel.Size = New System.Drawing.Size(77, 23)
        Me.TerminalValueLabel.TabIndex = 52
        Me.TerminalValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TerminalValueLabel.Value = Nothing
        Me.TerminalValueLabel.VerFechaLimite = New Date(0L)
        '
        'OrderBindingSource
        '
        Me.OrderBindingSource.DataMember = "PedidosCentral_Cabecera"
        Me.OrderBindingSource.DataSource = Me.OrdersDataSet
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "DsPedidosCentral"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BuscarTerminal
        '
        Me.BuscarTerminal.BackColor = System.Drawing.Color.Transparent
        Me.BuscarTerminal.CausesValidation = False
        Me.BuscarTerminal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarTerminal.Location = New System.Drawing.Point(210, 25)
        Me.BuscarTerminal.Name = "BuscarTerminal"
        Me.BuscarTerminal.Size = New System.Drawing.Size(32, 23)
        Me.BuscarTerminal.TabIndex = 50
        Me.BuscarTerminal.TabStop = False
        Me.BuscarTerminal.Text = "..."
        Me.BuscarTerminal.UseVisualStyleBackColor = True
        '
        'ObservacionesTellaNoEditorTexto
        '
        Me.ObservacionesTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderBindingSource, "Observaciones", True))
        Me.ObservacionesTellaNoEditorTexto.Location = New System.Drawing.Point(129, 85)
        Me.ObservacionesTellaNoEditorTexto.Multiline = True
        Me.ObservacionesTellaNoEditorTexto.Name = "ObservacionesTellaNoEditorTexto"
        Me.ObservacionesTellaNoEditorTexto.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.ObservacionesTellaNoEditorTexto.Size = New System.Drawing.Size(742, 68)
        Me.ObservacionesTellaNoEditorTexto.TabIndex = 42
        '
        'Fecha_EntregaTellaNoEditorFecha
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_EntregaTellaNoEditorFecha.Appearance = Appearance1
        Me.Fecha_EntregaTellaNoEditorFecha.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderBindingSource, "Fecha_Entrega", True))
        Me.Fecha_EntregaTellaNoEditorFecha.DataFilter = ZFiltroGridFecha1
        Me.Fecha_EntregaTellaNoEditorFecha.Location = New System.Drawing.Point(396, 55)
        Me.Fecha_EntregaTellaNoEditorFecha.Name = "Fecha_EntregaTellaNoEditorFecha"
        Me.Fecha_EntregaTellaNoEditorFecha.Size = New System.Drawing.Size(101, 22)
        Me.Fecha_EntregaTellaNoEditorFecha.TabIndex = 40
        '
        'Fecha_PedidoTellaNoEditorFecha
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_PedidoTellaNoEditorFecha.Appearance = Appearance2
        Me.Fecha_PedidoTellaNoEditorFecha.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderBindingSource, "Fecha_Pedido", True))
        Me.Fecha_PedidoTellaNoEditorFecha.DataFilter = ZFiltroGridFecha2
        Me.Fecha_PedidoTellaNoEditorFecha.Location = New System.Drawing.Point(129, 55)
        Me.Fecha_PedidoTellaNoEditorFecha.Name = "Fecha_PedidoTellaNoEditorFecha"
        Me.Fecha_PedidoTellaNoEditorFecha.Size = New System.Drawing.Size(101, 22)
        Me.Fecha_PedidoTellaNoEditorFecha.TabIndex = 38
        '
        'Cod_PedidoTellaNoEditorNumerico
        '
        Me.OrderCodeEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderBindingSource, "Cod_Pedido", True))
        Me.OrderCodeEditor.Location = New System.Drawing.Point(396, 25)
        Me.OrderCodeEditor.Name = "Cod_PedidoTellaNoEditorNumerico"
        Me.OrderCodeEditor.Size = New System.Drawing.Size(85, 22)
        Me.OrderCodeEditor.TabIndex = 36
        Me.OrderCodeEditor.Value = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.TellaNoEditorCheck1)
        Me.GroupBox2.Controls.Add(Me.ShipDateLabel)
        Me.GroupBox2.Controls.Add(Me.SentLabel)
        Me.GroupBox2.Controls.Add(Me.ShipDateTitleLabel)
        Me.GroupBox2.Controls.Add(Me.SentCheck)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(9, 433)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(895, 50)
        Me.GroupBox2.TabIndex = 31
        Me.GroupBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(666, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(153, 15)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "Traspasado a Fabricación"
        '
        'TellaNoEditorCheck1
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Me.TellaNoEditorCheck1.Appearance = Appearance3
        Me.TellaNoEditorCheck1.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoEditorCheck1.BitAsociado = 0
        Me.TellaNoEditorCheck1.BloquearEdicion = False
        Me.TellaNoEditorCheck1.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.OrderBindingSource, "Trasp_Fabricacion", True))
        Me.TellaNoEditorCheck1.Location = New System.Drawing.Point(850, 18)
        Me.TellaNoEditorCheck1.Name = "TellaNoEditorCheck1"
        Me.TellaNoEditorCheck1.Size = New System.Drawing.Size(24, 20)
        Me.TellaNoEditorCheck1.TabIndex = 49
        '
        'Fecha_EnvioTellaNoLabelFormat
        '
        Me.ShipDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ShipDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShipDateLabel.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderBindingSource, "Fecha_Envio", True))
        Me.ShipDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShipDateLabel.Location = New System.Drawing.Point(291, 17)
        Me.ShipDateLabel.Name = "Fecha_EnvioTellaNoLabelFormat"
        Me.ShipDateLabel.Size = New System.Drawing.Size(117, 23)
        Me.ShipDateLabel.TabIndex = 47
        Me.ShipDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShipDateLabel.Value = Nothing
        Me.ShipDateLabel.VerCeros = False
        Me.ShipDateLabel.VerFechaLimite = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'EnviadoTellaNoEditorCheck
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SentCheck.Appearance = Appearance4
        Me.SentCheck.BackColor = System.Drawing.Color.Transparent
        Me.SentCheck.BitAsociado = 0
        Me.SentCheck.BloquearEdicion = False
        Me.SentCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.OrderBindingSource, "Enviado", True))
        Me.SentCheck.Location = New System.Drawing.Point(77, 18)
        Me.SentCheck.Name = "EnviadoTellaNoEditorCheck"
        Me.SentCheck.Size = New System.Drawing.Size(24, 20)
        Me.SentCheck.TabIndex = 44
        '
        'tsInferior
        '
        Me.BottomToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.BottomToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BottomToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BottomToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TransferToPurchaseButton, Me.FirstSeparator, Me.CopyQuantitiesButton, Me.AutoOrderButton, Me.WarehouseTransferButton, Me.SalesDeliveryNoteButton, Me.ManufacturingButton, Me.ToolStripSeparator1, Me.MarkSentButton, Me.ToolStripSeparator2, Me.TemplateButton, Me.PurchaseOrderButton})
        Me.BottomToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.BottomToolStrip.Location = New System.Drawing.Point(0, 544)
        Me.BottomToolStrip.Name = "tsInferior"
        Me.BottomToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.Azul
        Me.BottomToolStrip.Size = New System.Drawing.Size(923, 46)
        Me.BottomToolStrip.TabIndex = 32
        Me.BottomToolStrip.Text = "ToolStrip1"
        '
        'btnTraspaso
        '
        Me.TransferToPurchaseButton.Image = Global.FormsBackOffice.My.Resources.Resources.ImageResource22
        Me.TransferToPurchaseButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TransferToPurchaseButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TransferToPurchaseButton.Name = "btnTraspaso"
        Me.TransferToPurchaseButton.Size = New System.Drawing.Size(187, 20)
        Me.TransferToPurchaseButton.Text = "Traspaso a Albarán de Compra"
        '
        'ToolStripSeparatorA
        '
        Me.FirstSeparator.Name = "ToolStripSeparatorA"
        Me.FirstSeparator.Size = New System.Drawing.Size(6, 23)
        '
        'btnCopiar
        '
        Me.CopyQuantitiesButton.Image = Global.FormsBackOffice.My.Resources.Resources.ImageResource19
        Me.CopyQuantitiesButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CopyQuantitiesButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyQuantitiesButton.Name = "btnCopiar"
        Me.CopyQuantitiesButton.Size = New System.Drawing.Size(209, 20)
        Me.CopyQuantitiesButton.Text = "Pasar Uds. Pedidas a Uds. Enviadas"
        '
        'ToolStripButton1
        '
        Me.AutoOrderButton.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.AutoOrderButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AutoOrderButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AutoOrderButton.Name = "ToolStripButton1"
        Me.AutoOrderButton.Size = New System.Drawing.Size(165, 19)
        Me.AutoOrderButton.Text = "Generar Pedido Automático"
        '
        'btnTraspAlma
        '
        Me.WarehouseTransferButton.Image = CType(resources.GetObject("btnTraspAlma.Image"), System.Drawing.Image)
        Me.WarehouseTransferButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.WarehouseTransferButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.WarehouseTransferButton.Name = "btnTraspAlma"
        Me.WarehouseTransferButton.Size = New System.Drawing.Size(135, 19)
        Me.WarehouseTransferButton.Text = "Generar Traspaso Alm."
        '
        'TraspAlbVenta
        '
        Me.SalesDeliveryNoteButton.Image = Global.FormsBackOffice.My.Resources.Resources.ImageResource22
        Me.SalesDeliveryNoteButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SalesDeliveryNoteButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SalesDeliveryNoteButton.Name = "TraspAlbVenta"
        Me.SalesDeliveryNoteButton.Size = New System.Drawing.Size(158, 20)
        Me.SalesDeliveryNoteButton.Text = "Trasp. a Albarán de Venta"
        '
        'btnFabricacion
        '
        Me.ManufacturingButton.Image = Global.FormsBackOffice.My.Resources.Resources.ImageResource22
        Me.ManufacturingButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ManufacturingButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ManufacturingButton.Name = "btnFabricacion"
        Me.ManufacturingButton.Size = New System.Drawing.Size(148, 20)
        Me.ManufacturingButton.Text = "Traspasar a Fabricación"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 23)
        '
        'btnMarcarEnviado
        '
        Me.MarkSentButton.Image = Global.FormsBackOffice.My.Resources.Resources.ImageResource15
        Me.MarkSentButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MarkSentButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MarkSentButton.Name = "btnMarcarEnviado"
        Me.MarkSentButton.Size = New System.Drawing.Size(140, 20)
        Me.MarkSentButton.Text = "Marcar como Enviado"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 23)
        '
        'btnPlantilla
        '
        Me.TemplateButton.Image = Global.FormsBackOffice.My.Resources.Resources.ImageResource04
        Me.TemplateButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TemplateButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TemplateButton.Name = "btnPlantilla"
        Me.TemplateButton.Size = New System.Drawing.Size(69, 20)
        Me.TemplateButton.Text = "Plantilla"
        '
        'btnTraspasoPedidoC
        '
        Me.PurchaseOrderButton.Image = Global.FormsBackOffice.My.Resources.Resources.ImageResource22
        Me.PurchaseOrderButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PurchaseOrderButton.Name = "btnTraspasoPedidoC"
        Me.PurchaseOrderButton.Size = New System.Drawing.Size(183, 20)
        Me.PurchaseOrderButton.Text = "Traspaso a Pedido de Compra"
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "FK_PedidosCentral_Lineas_PedidosCentral_Cabecera"
        Me.LinesBindingSource.DataSource = Me.OrderBindingSource
        '
        'UG
        '
        Me.LinesGrid.ArribaAbajo = False
        Me.LinesGrid.AsignarLayoutEdicion = True
        Me.LinesGrid.AsignarLayoutLectura = False
        Me.LinesGrid.BloquearEdicion = False
        Me.LinesGrid.DataSource = Me.LinesBindingSource
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Appearance = Appearance5
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn10.Width = 201
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.Width = 196
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Width = 189
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13})
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.LinesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.LinesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance6.ForeColor = System.Drawing.Color.Black
        Me.LinesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.HeaderAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance11
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance14
        Me.LinesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.LinesGrid.Location = New System.Drawing.Point(9, 186)
        Me.LinesGrid.Name = "UG"
        Me.LinesGrid.Size = New System.Drawing.Size(895, 247)
        Me.LinesGrid.TabIndex = 48
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.LinesGrid)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Location = New System.Drawing.Point(6, 47)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(911, 492)
        Me.Panel1.TabIndex = 49
        '
        'FormPedidosCentral
        '
        Me.ClientSize = New System.Drawing.Size(923, 590)
        Me.Name = "FormPedidosCentral"
        Me.Text = "PEDIDOS A CENTRAL"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.OrderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObservacionesTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_EntregaTellaNoEditorFecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_PedidoTellaNoEditorFecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.BottomToolStrip.ResumeLayout(False)
        Me.BottomToolStrip.PerformLayout()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents BottomToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents TransferToPurchaseButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FirstSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OrderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrdersDataSet As CapaDatos_Stocks.DsPedidosCentral
    Friend WithEvents Fecha_EntregaTellaNoEditorFecha As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Fecha_PedidoTellaNoEditorFecha As CapaUtil.TellaNoEditorFecha
    Friend WithEvents OrderCodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ObservacionesTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SentCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LinesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents BuscarTerminal As CapaUtil.TellaNoBotonClick
    Friend WithEvents TerminalValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ShipDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents CopyQuantitiesButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents AutoOrderButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents WarehouseTransferButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SalesDeliveryNoteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OrderCodeLabel As System.Windows.Forms.Label
    Friend WithEvents OrderDateLabel As System.Windows.Forms.Label
    Friend WithEvents Fecha_EntregaLabel As System.Windows.Forms.Label
    Friend WithEvents ObservacionesLabel As System.Windows.Forms.Label
    Friend WithEvents SentLabel As System.Windows.Forms.Label
    Friend WithEvents ShipDateTitleLabel As System.Windows.Forms.Label
    Friend WithEvents TerminalTitleLabel As System.Windows.Forms.Label
    Friend WithEvents ManufacturingButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MarkSentButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TellaNoEditorCheck1 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TemplateButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PurchaseOrderButton As System.Windows.Forms.ToolStripButton
End Class
