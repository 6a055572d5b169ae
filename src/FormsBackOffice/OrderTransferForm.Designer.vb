<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OrderTransferForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DTLinAlba", -1)
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coeficiente")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsRegalo")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsPendientes")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsPendientesRegalo")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsTraspaso")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsRegaloTraspaso")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Pedido")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pedido")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaCodPedido")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Indice_Coeficiente")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.A_la_atencion_deLabel = New System.Windows.Forms.Label()
        Me.Solicitado_PorLabel = New System.Windows.Forms.Label()
        Me.Lugar_EntregaLabel = New System.Windows.Forms.Label()
        Me.Plazo_EntregaLabel = New System.Windows.Forms.Label()
        Me.Cod_Pedido_ProveedorLabel = New System.Windows.Forms.Label()
        Me.Fecha_EntregaLabel = New System.Windows.Forms.Label()
        Me.OrderDateLabel = New System.Windows.Forms.Label()
        Me.OrderCodeLabel = New System.Windows.Forms.Label()
        Me.Cod_ProveedorLabel = New System.Windows.Forms.Label()
        Me.TransferPartialButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TransferAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RequestedByBox = New System.Windows.Forms.Label()
        Me.DeliveryPlaceBox = New System.Windows.Forms.Label()
        Me.DeliveryTermBox = New System.Windows.Forms.Label()
        Me.SupplierOrderCodeBox = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DeliveryDateFormat = New CapaUtil.TellaNoLabelFormat()
        Me.OrderDateFormat = New CapaUtil.TellaNoLabelFormat()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StockDataSet = New CapaDatos_Stocks.DsStock()
        Me.LinesGrid = New CapaUtil.TellaNoGrid()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.TransferPartialButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.TransferAllButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 464)
        Me.PanelPie.Size = New System.Drawing.Size(1000, 81)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(1000, 545)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'A_la_atencion_deLabel
        '
        Me.A_la_atencion_deLabel.AutoSize = True
        Me.A_la_atencion_deLabel.BackColor = System.Drawing.Color.Transparent
        Me.A_la_atencion_deLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_la_atencion_deLabel.Location = New System.Drawing.Point(566, 96)
        Me.A_la_atencion_deLabel.Name = "A_la_atencion_deLabel"
        Me.A_la_atencion_deLabel.Size = New System.Drawing.Size(98, 15)
        Me.A_la_atencion_deLabel.TabIndex = 18
        Me.A_la_atencion_deLabel.Text = "A la Atención de"
        '
        'Solicitado_PorLabel
        '
        Me.Solicitado_PorLabel.AutoSize = True
        Me.Solicitado_PorLabel.BackColor = System.Drawing.Color.Transparent
        Me.Solicitado_PorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Solicitado_PorLabel.Location = New System.Drawing.Point(232, 96)
        Me.Solicitado_PorLabel.Name = "Solicitado_PorLabel"
        Me.Solicitado_PorLabel.Size = New System.Drawing.Size(85, 15)
        Me.Solicitado_PorLabel.TabIndex = 16
        Me.Solicitado_PorLabel.Text = "Solicitado por"
        '
        'Lugar_EntregaLabel
        '
        Me.Lugar_EntregaLabel.AutoSize = True
        Me.Lugar_EntregaLabel.BackColor = System.Drawing.Color.Transparent
        Me.Lugar_EntregaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lugar_EntregaLabel.Location = New System.Drawing.Point(7, 96)
        Me.Lugar_EntregaLabel.Name = "Lugar_EntregaLabel"
        Me.Lugar_EntregaLabel.Size = New System.Drawing.Size(104, 15)
        Me.Lugar_EntregaLabel.TabIndex = 14
        Me.Lugar_EntregaLabel.Text = "Lugar de Entrega"
        '
        'Plazo_EntregaLabel
        '
        Me.Plazo_EntregaLabel.AutoSize = True
        Me.Plazo_EntregaLabel.BackColor = System.Drawing.Color.Transparent
        Me.Plazo_EntregaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Plazo_EntregaLabel.Location = New System.Drawing.Point(566, 44)
        Me.Plazo_EntregaLabel.Name = "Plazo_EntregaLabel"
        Me.Plazo_EntregaLabel.Size = New System.Drawing.Size(102, 15)
        Me.Plazo_EntregaLabel.TabIndex = 12
        Me.Plazo_EntregaLabel.Text = "Plazo de Entrega"
        '
        'Cod_Pedido_ProveedorLabel
        '
        Me.Cod_Pedido_ProveedorLabel.AutoSize = True
        Me.Cod_Pedido_ProveedorLabel.BackColor = System.Drawing.Color.Transparent
        Me.Cod_Pedido_ProveedorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cod_Pedido_ProveedorLabel.Location = New System.Drawing.Point(234, 71)
        Me.Cod_Pedido_ProveedorLabel.Name = "Cod_Pedido_ProveedorLabel"
        Me.Cod_Pedido_ProveedorLabel.Size = New System.Drawing.Size(105, 15)
        Me.Cod_Pedido_ProveedorLabel.TabIndex = 8
        Me.Cod_Pedido_ProveedorLabel.Text = "Cód. Pedido Prov."
        '
        'Fecha_EntregaLabel
        '
        Me.Fecha_EntregaLabel.AutoSize = True
        Me.Fecha_EntregaLabel.BackColor = System.Drawing.Color.Transparent
        Me.Fecha_EntregaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_EntregaLabel.Location = New System.Drawing.Point(7, 71)
        Me.Fecha_EntregaLabel.Name = "Fecha_EntregaLabel"
        Me.Fecha_EntregaLabel.Size = New System.Drawing.Size(88, 15)
        Me.Fecha_EntregaLabel.TabIndex = 6
        Me.Fecha_EntregaLabel.Text = "Fecha Entrega"
        '
        'OrderDateLabel
        '
        Me.OrderDateLabel.AutoSize = True
        Me.OrderDateLabel.BackColor = System.Drawing.Color.Transparent
        Me.OrderDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrderDateLabel.Location = New System.Drawing.Point(7, 44)
        Me.OrderDateLabel.Name = "Fecha_PedidoLabel"
        Me.OrderDateLabel.Size = New System.Drawing.Size(83, 15)
        Me.OrderDateLabel.TabIndex = 4
        Me.OrderDateLabel.Text = "Fecha Pedido"
        '
        'OrderCodeLabel
        '
        Me.OrderCodeLabel.AutoSize = True
        Me.OrderCodeLabel.BackColor = System.Drawing.Color.Transparent
        Me.OrderCodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrderCodeLabel.Location = New System.Drawing.Point(6, 17)
        Me.OrderCodeLabel.Name = "Cod_PedidoLabel"
        Me.OrderCodeLabel.Size = New System.Drawing.Size(74, 15)
        Me.OrderCodeLabel.TabIndex = 0
        Me.OrderCodeLabel.Text = "Cód. Pedido"
        '
        'Cod_ProveedorLabel
        '
        Me.Cod_ProveedorLabel.AutoSize = True
        Me.Cod_ProveedorLabel.BackColor = System.Drawing.Color.Transparent
        Me.Cod_ProveedorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cod_ProveedorLabel.Location = New System.Drawing.Point(235, 17)
        Me.Cod_ProveedorLabel.Name = "Cod_ProveedorLabel"
        Me.Cod_ProveedorLabel.Size = New System.Drawing.Size(94, 15)
        Me.Cod_ProveedorLabel.TabIndex = 2
        Me.Cod_ProveedorLabel.Text = "Cód. Proveedor"
        '
        'TransferPartialButton
        '
        Me.TransferPartialButton.Appearance = Appearance7
        Me.TransferPartialButton.BackColor = System.Drawing.Color.Transparent
        Me.TransferPartialButton.ConHover = True
        Me.TransferPartialButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TransferPartialButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferPartialButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.TransferPartialButton.Image = Nothing
        Me.TransferPartialButton.Location = New System.Drawing.Point(772, 15)
        Me.TransferPartialButton.Name = "btnTraspaParcial"
        Me.TransferPartialButton.PressedAppearance = Appearance7
        Me.TransferPartialButton.Size = New System.Drawing.Size(190, 48)
        Me.TransferPartialButton.TabIndex = 5
        Me.TransferPartialButton.Text = "TRASPASAR SÓLO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LÍNEAS MARCADAS"
        Me.TransferPartialButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransferPartialButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TransferAllButton
        '
        Me.TransferAllButton.Appearance = Appearance11
        Me.TransferAllButton.BackColor = System.Drawing.Color.Transparent
        Me.TransferAllButton.ConHover = True
        Me.TransferAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TransferAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.TransferAllButton.Image = Nothing
        Me.TransferAllButton.Location = New System.Drawing.Point(394, 15)
        Me.TransferAllButton.Name = "btnTraspaTodo"
        Me.TransferAllButton.PressedAppearance = Appearance11
        Me.TransferAllButton.Size = New System.Drawing.Size(190, 48)
        Me.TransferAllButton.TabIndex = 4
        Me.TransferAllButton.Text = "TRASPASAR TODO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "EL PEDIDO"
        Me.TransferAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransferAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance12
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cerrar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(29, 15)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance12
        Me.CancelButton.Size = New System.Drawing.Size(190, 48)
        Me.CancelButton.TabIndex = 3
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.RequestedByBox)
        Me.GroupBox2.Controls.Add(Me.DeliveryPlaceBox)
        Me.GroupBox2.Controls.Add(Me.DeliveryTermBox)
        Me.GroupBox2.Controls.Add(Me.SupplierOrderCodeBox)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.DeliveryDateFormat)
        Me.GroupBox2.Controls.Add(Me.OrderDateFormat)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.A_la_atencion_deLabel)
        Me.GroupBox2.Controls.Add(Me.Solicitado_PorLabel)
        Me.GroupBox2.Controls.Add(Me.Lugar_EntregaLabel)
        Me.GroupBox2.Controls.Add(Me.Plazo_EntregaLabel)
        Me.GroupBox2.Controls.Add(Me.Cod_Pedido_ProveedorLabel)
        Me.GroupBox2.Controls.Add(Me.Fecha_EntregaLabel)
        Me.GroupBox2.Controls.Add(Me.OrderDateLabel)
        Me.GroupBox2.Controls.Add(Me.OrderCodeLabel)
        Me.GroupBox2.Controls.Add(Me.Cod_ProveedorLabel)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(9, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(971, 146)
        Me.GroupBox2.TabIndex = 98
        Me.GroupBox2.TabStop = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label8.Location = New System.Drawing.Point(103, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 20)
        Me.Label8.TabIndex = 110
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(569, 114)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(245, 20)
        Me.Label5.TabIndex = 104
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RequestedByBox
        '
        Me.RequestedByBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RequestedByBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RequestedByBox.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.RequestedByBox.Location = New System.Drawing.Point(235, 114)
        Me.RequestedByBox.Name = "Label6"
        Me.RequestedByBox.Size = New System.Drawing.Size(274, 20)
        Me.RequestedByBox.TabIndex = 105
        Me.RequestedByBox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DeliveryPlaceBox
        '
        Me.DeliveryPlaceBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DeliveryPlaceBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeliveryPlaceBox.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DeliveryPlaceBox.Location = New System.Drawing.Point(9, 114)
        Me.DeliveryPlaceBox.Name = "Label7"
        Me.DeliveryPlaceBox.Size = New System.Drawing.Size(198, 20)
        Me.DeliveryPlaceBox.TabIndex = 106
        Me.DeliveryPlaceBox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DeliveryTermBox
        '
        Me.DeliveryTermBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DeliveryTermBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeliveryTermBox.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DeliveryTermBox.Location = New System.Drawing.Point(569, 68)
        Me.DeliveryTermBox.Name = "Label9"
        Me.DeliveryTermBox.Size = New System.Drawing.Size(188, 20)
        Me.DeliveryTermBox.TabIndex = 108
        Me.DeliveryTermBox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SupplierOrderCodeBox
        '
        Me.SupplierOrderCodeBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SupplierOrderCodeBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SupplierOrderCodeBox.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SupplierOrderCodeBox.Location = New System.Drawing.Point(377, 68)
        Me.SupplierOrderCodeBox.Name = "Label10"
        Me.SupplierOrderCodeBox.Size = New System.Drawing.Size(163, 20)
        Me.SupplierOrderCodeBox.TabIndex = 109
        Me.SupplierOrderCodeBox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(346, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(198, 20)
        Me.Label4.TabIndex = 103
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DeliveryDateFormat
        '
        Me.DeliveryDateFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DeliveryDateFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeliveryDateFormat.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DeliveryDateFormat.Location = New System.Drawing.Point(103, 68)
        Me.DeliveryDateFormat.Name = "ZLabelFormat2"
        Me.DeliveryDateFormat.Size = New System.Drawing.Size(95, 20)
        Me.DeliveryDateFormat.TabIndex = 102
        Me.DeliveryDateFormat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeliveryDateFormat.Value = Nothing
        Me.DeliveryDateFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'OrderDateFormat
        '
        Me.OrderDateFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OrderDateFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OrderDateFormat.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.OrderDateFormat.Location = New System.Drawing.Point(103, 41)
        Me.OrderDateFormat.Name = "ZLabelFormat1"
        Me.OrderDateFormat.Size = New System.Drawing.Size(95, 20)
        Me.OrderDateFormat.TabIndex = 99
        Me.OrderDateFormat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OrderDateFormat.Value = Nothing
        Me.OrderDateFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(456, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(451, 20)
        Me.Label3.TabIndex = 101
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(346, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 20)
        Me.Label2.TabIndex = 100
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(169, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 20)
        Me.Label1.TabIndex = 99
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "DTLinAlba"
        Me.LinesBindingSource.DataSource = Me.StockDataSet
        '
        'StockDataSet
        '
        Me.StockDataSet.DataSetName = "DsStock"
        Me.StockDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LinesGrid
        '
        Me.LinesGrid.ArribaAbajo = False
        Me.LinesGrid.AsignarLayoutEdicion = True
        Me.LinesGrid.AsignarLayoutLectura = False
        Me.LinesGrid.BloquearEdicion = False
        Me.LinesGrid.DataSource = Me.LinesBindingSource
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Appearance = Appearance13
        UltraGridColumn41.Header.VisiblePosition = 0
        UltraGridColumn41.Hidden = True
        UltraGridColumn42.Header.VisiblePosition = 1
        UltraGridColumn42.Width = 91
        UltraGridColumn43.Header.VisiblePosition = 2
        UltraGridColumn43.Width = 225
        UltraGridColumn44.Header.VisiblePosition = 5
        UltraGridColumn45.Header.VisiblePosition = 7
        UltraGridColumn46.Header.VisiblePosition = 8
        UltraGridColumn47.Header.VisiblePosition = 9
        UltraGridColumn48.Header.VisiblePosition = 10
        UltraGridColumn49.Header.VisiblePosition = 11
        UltraGridColumn50.Header.VisiblePosition = 6
        UltraGridColumn51.Header.VisiblePosition = 12
        UltraGridColumn52.Header.VisiblePosition = 3
        UltraGridColumn53.Header.VisiblePosition = 4
        UltraGridColumn53.Width = 99
        UltraGridColumn54.Header.VisiblePosition = 13
        UltraGridColumn55.Header.VisiblePosition = 14
        UltraGridColumn56.Header.VisiblePosition = 15
        UltraGridColumn57.Header.VisiblePosition = 16
        UltraGridColumn58.Header.VisiblePosition = 17
        UltraGridColumn59.Header.VisiblePosition = 18
        UltraGridColumn60.Header.VisiblePosition = 19
        UltraGridColumn61.Header.VisiblePosition = 20
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61})
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.LinesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.LinesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.LinesGrid.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.LinesGrid.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Appearance14.ForeColor = System.Drawing.Color.Black
        Me.LinesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.White
        Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.White
        Appearance16.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance16.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.HeaderAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance20
        Me.LinesGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LinesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LinesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.SingleAutoDrag
        Appearance21.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance22
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance23
        Me.LinesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.LinesGrid.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LinesGrid.Location = New System.Drawing.Point(9, 157)
        Me.LinesGrid.Name = "UG"
        Me.LinesGrid.Size = New System.Drawing.Size(971, 287)
        Me.LinesGrid.TabIndex = 98
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.LinesGrid)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(988, 453)
        Me.Panel1.TabIndex = 111
        '
        'OrderTransferForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 545)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormTraspasoPedidos"
        Me.ShowInTaskbar = False
        Me.Text = "FormTraspasoPedidos"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DeliveryTermBox As System.Windows.Forms.Label
    Friend WithEvents SupplierOrderCodeBox As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DeliveryDateFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents OrderDateFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RequestedByBox As System.Windows.Forms.Label
    Friend WithEvents DeliveryPlaceBox As System.Windows.Forms.Label
    Friend WithEvents StockDataSet As CapaDatos_Stocks.DsStock
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LinesGrid As CapaUtil.TellaNoGrid
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TransferAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TransferPartialButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents A_la_atencion_deLabel As System.Windows.Forms.Label
    Friend WithEvents Solicitado_PorLabel As System.Windows.Forms.Label
    Friend WithEvents Lugar_EntregaLabel As System.Windows.Forms.Label
    Friend WithEvents Plazo_EntregaLabel As System.Windows.Forms.Label
    Friend WithEvents Cod_Pedido_ProveedorLabel As System.Windows.Forms.Label
    Friend WithEvents Fecha_EntregaLabel As System.Windows.Forms.Label
    Friend WithEvents OrderDateLabel As System.Windows.Forms.Label
    Friend WithEvents OrderCodeLabel As System.Windows.Forms.Label
    Friend WithEvents Cod_ProveedorLabel As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
