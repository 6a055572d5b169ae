<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class OrderToDeliveryTransferForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private Components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Band1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DsPedido", -1)
        Dim Linea As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim Descripcion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Unidades As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim Unidades_Servidas As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_Servidas")
        Dim Unidades_Pendientes As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_Pendientes")
        Dim Unidades_A_Traspasar As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_A_Traspasar")
        Dim Precio As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim Dto1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim Dto2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim Punto_Verde As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Punto_Verde")
        Dim Total As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim Serie As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim Num_Pedido As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Pedido")
        Dim Linea_Pedido As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Pedido")
        Dim Representante As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Representante")
        Dim Nombre_Representante As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Representante")
        Dim Importe_Punto_Verde As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Punto_Verde")
        Dim Porcen_Punto_Verde As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Punto_Verde")
        Dim Punto_Verde_Incluido_En_Precio As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Punto_Verde_Incluido_En_Precio")
        Dim Iva As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva")
        Dim Porcen_Iva As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva")
        Dim Porcen_Recargo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Recargo")
        Dim Articulo_TyC As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.TransferSelectedButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TransferAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TotalValueField = New CapaUtil.TellaNoLabelFormat()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PaymentValueLabel = New System.Windows.Forms.Label()
        Me.RepresentativeValueLabel = New System.Windows.Forms.Label()
        Me.ReferenceValueLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.OrderDateField = New CapaUtil.TellaNoLabelFormat()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TransferDataSet = New CapaDatos_Gestion.DsTraspasosGestion()
        Me.TransferUnitsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Cod_ProveedorLabel = New System.Windows.Forms.Label()
        Me.Cod_PedidoLabel = New System.Windows.Forms.Label()
        Me.Fecha_PedidoLabel = New System.Windows.Forms.Label()
        Me.Cod_Pedido_ProveedorLabel = New System.Windows.Forms.Label()
        Me.Plazo_EntregaLabel = New System.Windows.Forms.Label()
        Me.Lugar_EntregaLabel = New System.Windows.Forms.Label()
        Me.Solicitado_PorLabel = New System.Windows.Forms.Label()
        Me.A_la_atencion_deLabel = New System.Windows.Forms.Label()
        Me.OrderBindingSource = New System.Windows.Forms.BindingSource(Me.Components)
        Me.OrdersGrid = New CapaUtil.TellaNoGrid()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.TransferDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.OrderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.TransferUnitsButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.TransferSelectedButton)
        Me.PanelPie.Controls.Add(Me.TransferAllButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 511)
        Me.PanelPie.Size = New System.Drawing.Size(1000, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.OrdersGrid)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(1000, 580)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.OrdersGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'TransferSelectedButton
        '
        Me.TransferSelectedButton.Appearance = Appearance1
        Me.TransferSelectedButton.BackColor = System.Drawing.Color.Transparent
        Me.TransferSelectedButton.ConHover = True
        Me.TransferSelectedButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TransferSelectedButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferSelectedButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorDerecha
        Me.TransferSelectedButton.Image = Nothing
        Me.TransferSelectedButton.Location = New System.Drawing.Point(524, 10)
        Me.TransferSelectedButton.Name = "btnTraspaParcial"
        Me.TransferSelectedButton.PressedAppearance = Appearance1
        Me.TransferSelectedButton.Size = New System.Drawing.Size(185, 47)
        Me.TransferSelectedButton.TabIndex = 5
        Me.TransferSelectedButton.Text = "TRASPASAR SÓLO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LÍNEAS MARCADAS"
        Me.TransferSelectedButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransferSelectedButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TransferAllButton
        '
        Me.TransferAllButton.Appearance = Appearance2
        Me.TransferAllButton.BackColor = System.Drawing.Color.Transparent
        Me.TransferAllButton.ConHover = True
        Me.TransferAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TransferAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorDerecha
        Me.TransferAllButton.Image = Nothing
        Me.TransferAllButton.Location = New System.Drawing.Point(275, 10)
        Me.TransferAllButton.Name = "btnTraspaTodo"
        Me.TransferAllButton.PressedAppearance = Appearance2
        Me.TransferAllButton.Size = New System.Drawing.Size(185, 47)
        Me.TransferAllButton.TabIndex = 4
        Me.TransferAllButton.Text = "TRASPASAR TODO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "EL PEDIDO"
        Me.TransferAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransferAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance3
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(26, 10)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance3
        Me.CancelButton.Size = New System.Drawing.Size(185, 47)
        Me.CancelButton.TabIndex = 3
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TotalValueField
        '
        Me.TotalValueField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalValueField.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalValueField.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalValueField.Location = New System.Drawing.Point(507, 111)
        Me.TotalValueField.Name = "TellaNoLabelFormat1"
        Me.TotalValueField.Size = New System.Drawing.Size(137, 20)
        Me.TotalValueField.TabIndex = 112
        Me.TotalValueField.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalValueField.Value = Nothing
        Me.TotalValueField.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalValueField.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalValueField.VerMoneda = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(590, 53)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(378, 20)
        Me.Label11.TabIndex = 111
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(114, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 20)
        Me.Label8.TabIndex = 110
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(507, 82)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 20)
        Me.Label5.TabIndex = 104
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PaymentValueLabel
        '
        Me.PaymentValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaymentValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentValueLabel.Location = New System.Drawing.Point(590, 82)
        Me.PaymentValueLabel.Name = "Label6"
        Me.PaymentValueLabel.Size = New System.Drawing.Size(378, 20)
        Me.PaymentValueLabel.TabIndex = 105
        Me.PaymentValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RepresentativeValueLabel
        '
        Me.RepresentativeValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RepresentativeValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RepresentativeValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepresentativeValueLabel.Location = New System.Drawing.Point(507, 53)
        Me.RepresentativeValueLabel.Name = "Label9"
        Me.RepresentativeValueLabel.Size = New System.Drawing.Size(75, 20)
        Me.RepresentativeValueLabel.TabIndex = 108
        Me.RepresentativeValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ReferenceValueLabel
        '
        Me.ReferenceValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReferenceValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferenceValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferenceValueLabel.Location = New System.Drawing.Point(114, 111)
        Me.ReferenceValueLabel.Name = "Label10"
        Me.ReferenceValueLabel.Size = New System.Drawing.Size(213, 20)
        Me.ReferenceValueLabel.TabIndex = 109
        Me.ReferenceValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(114, 82)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(213, 20)
        Me.Label4.TabIndex = 103
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OrderDateField
        '
        Me.OrderDateField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OrderDateField.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OrderDateField.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrderDateField.Location = New System.Drawing.Point(114, 53)
        Me.OrderDateField.Name = "ZLabelFormat1"
        Me.OrderDateField.Size = New System.Drawing.Size(126, 20)
        Me.OrderDateField.TabIndex = 99
        Me.OrderDateField.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OrderDateField.Value = Nothing
        Me.OrderDateField.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(590, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(378, 20)
        Me.Label3.TabIndex = 101
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(507, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 20)
        Me.Label2.TabIndex = 100
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(180, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 20)
        Me.Label1.TabIndex = 99
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TransferDataSet
        '
        Me.TransferDataSet.DataSetName = "DsTraspasosGestion"
        Me.TransferDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TransferUnitsButton
        '
        Me.TransferUnitsButton.Appearance = Appearance4
        Me.TransferUnitsButton.BackColor = System.Drawing.Color.Transparent
        Me.TransferUnitsButton.ConHover = True
        Me.TransferUnitsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TransferUnitsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferUnitsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorDerecha
        Me.TransferUnitsButton.Image = Nothing
        Me.TransferUnitsButton.Location = New System.Drawing.Point(773, 10)
        Me.TransferUnitsButton.Name = "TraspasaUnidades"
        Me.TransferUnitsButton.PressedAppearance = Appearance4
        Me.TransferUnitsButton.Size = New System.Drawing.Size(185, 47)
        Me.TransferUnitsButton.TabIndex = 6
        Me.TransferUnitsButton.Text = "TRASPASAR SÓLO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "UNIDADES SELECCIONADAS"
        Me.TransferUnitsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransferUnitsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.TotalValueField)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Cod_ProveedorLabel)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Cod_PedidoLabel)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Fecha_PedidoLabel)
        Me.Panel2.Controls.Add(Me.PaymentValueLabel)
        Me.Panel2.Controls.Add(Me.Cod_Pedido_ProveedorLabel)
        Me.Panel2.Controls.Add(Me.RepresentativeValueLabel)
        Me.Panel2.Controls.Add(Me.Plazo_EntregaLabel)
        Me.Panel2.Controls.Add(Me.ReferenceValueLabel)
        Me.Panel2.Controls.Add(Me.Lugar_EntregaLabel)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Solicitado_PorLabel)
        Me.Panel2.Controls.Add(Me.OrderDateField)
        Me.Panel2.Controls.Add(Me.A_la_atencion_deLabel)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(4, 7)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(989, 159)
        Me.Panel2.TabIndex = 102
        '
        'Cod_ProveedorLabel
        '
        Me.Cod_ProveedorLabel.AutoSize = True
        Me.Cod_ProveedorLabel.BackColor = System.Drawing.Color.Transparent
        Me.Cod_ProveedorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cod_ProveedorLabel.Location = New System.Drawing.Point(383, 28)
        Me.Cod_ProveedorLabel.Name = "Cod_ProveedorLabel"
        Me.Cod_ProveedorLabel.Size = New System.Drawing.Size(74, 15)
        Me.Cod_ProveedorLabel.TabIndex = 2
        Me.Cod_ProveedorLabel.Text = "Cód. Cliente"
        '
        'Cod_PedidoLabel
        '
        Me.Cod_PedidoLabel.AutoSize = True
        Me.Cod_PedidoLabel.BackColor = System.Drawing.Color.Transparent
        Me.Cod_PedidoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cod_PedidoLabel.Location = New System.Drawing.Point(17, 28)
        Me.Cod_PedidoLabel.Name = "Cod_PedidoLabel"
        Me.Cod_PedidoLabel.Size = New System.Drawing.Size(74, 15)
        Me.Cod_PedidoLabel.TabIndex = 0
        Me.Cod_PedidoLabel.Text = "Cód. Pedido"
        '
        'Fecha_PedidoLabel
        '
        Me.Fecha_PedidoLabel.AutoSize = True
        Me.Fecha_PedidoLabel.BackColor = System.Drawing.Color.Transparent
        Me.Fecha_PedidoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_PedidoLabel.Location = New System.Drawing.Point(18, 56)
        Me.Fecha_PedidoLabel.Name = "Fecha_PedidoLabel"
        Me.Fecha_PedidoLabel.Size = New System.Drawing.Size(83, 15)
        Me.Fecha_PedidoLabel.TabIndex = 4
        Me.Fecha_PedidoLabel.Text = "Fecha Pedido"
        '
        'Cod_Pedido_ProveedorLabel
        '
        Me.Cod_Pedido_ProveedorLabel.AutoSize = True
        Me.Cod_Pedido_ProveedorLabel.BackColor = System.Drawing.Color.Transparent
        Me.Cod_Pedido_ProveedorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cod_Pedido_ProveedorLabel.Location = New System.Drawing.Point(19, 114)
        Me.Cod_Pedido_ProveedorLabel.Name = "Cod_Pedido_ProveedorLabel"
        Me.Cod_Pedido_ProveedorLabel.Size = New System.Drawing.Size(69, 15)
        Me.Cod_Pedido_ProveedorLabel.TabIndex = 8
        Me.Cod_Pedido_ProveedorLabel.Text = "Referencia"
        '
        'Plazo_EntregaLabel
        '
        Me.Plazo_EntregaLabel.AutoSize = True
        Me.Plazo_EntregaLabel.BackColor = System.Drawing.Color.Transparent
        Me.Plazo_EntregaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Plazo_EntregaLabel.Location = New System.Drawing.Point(383, 56)
        Me.Plazo_EntregaLabel.Name = "Plazo_EntregaLabel"
        Me.Plazo_EntregaLabel.Size = New System.Drawing.Size(91, 15)
        Me.Plazo_EntregaLabel.TabIndex = 12
        Me.Plazo_EntregaLabel.Text = "Representante"
        '
        'Lugar_EntregaLabel
        '
        Me.Lugar_EntregaLabel.AutoSize = True
        Me.Lugar_EntregaLabel.BackColor = System.Drawing.Color.Transparent
        Me.Lugar_EntregaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lugar_EntregaLabel.Location = New System.Drawing.Point(383, 114)
        Me.Lugar_EntregaLabel.Name = "Lugar_EntregaLabel"
        Me.Lugar_EntregaLabel.Size = New System.Drawing.Size(76, 15)
        Me.Lugar_EntregaLabel.TabIndex = 14
        Me.Lugar_EntregaLabel.Text = "Total Pedido"
        '
        'Solicitado_PorLabel
        '
        Me.Solicitado_PorLabel.AutoSize = True
        Me.Solicitado_PorLabel.BackColor = System.Drawing.Color.Transparent
        Me.Solicitado_PorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Solicitado_PorLabel.Location = New System.Drawing.Point(19, 85)
        Me.Solicitado_PorLabel.Name = "Solicitado_PorLabel"
        Me.Solicitado_PorLabel.Size = New System.Drawing.Size(46, 15)
        Me.Solicitado_PorLabel.TabIndex = 16
        Me.Solicitado_PorLabel.Text = "Estado"
        '
        'A_la_atencion_deLabel
        '
        Me.A_la_atencion_deLabel.AutoSize = True
        Me.A_la_atencion_deLabel.BackColor = System.Drawing.Color.Transparent
        Me.A_la_atencion_deLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_la_atencion_deLabel.Location = New System.Drawing.Point(383, 85)
        Me.A_la_atencion_deLabel.Name = "A_la_atencion_deLabel"
        Me.A_la_atencion_deLabel.Size = New System.Drawing.Size(92, 15)
        Me.A_la_atencion_deLabel.TabIndex = 18
        Me.A_la_atencion_deLabel.Text = "Forma de Pago"
        '
        'OrderBindingSource
        '
        Me.OrderBindingSource.DataMember = "DsPedido"
        Me.OrderBindingSource.DataSource = Me.TransferDataSet
        '
        'OrdersGrid
        '
        Me.OrdersGrid.ArribaAbajo = False
        Me.OrdersGrid.AsignarLayoutEdicion = False
        Me.OrdersGrid.AsignarLayoutLectura = True
        Me.OrdersGrid.BloquearEdicion = False
        Me.OrdersGrid.DataSource = Me.OrderBindingSource
        Linea.Header.VisiblePosition = 0
        Articulo.Header.VisiblePosition = 1
        Descripcion.Header.VisiblePosition = 2
        Unidades.Header.VisiblePosition = 3
        Unidades_Servidas.Header.VisiblePosition = 4
        Unidades_Pendientes.Header.VisiblePosition = 5
        Unidades_A_Traspasar.Header.VisiblePosition = 6
        Precio.Header.VisiblePosition = 7
        Dto1.Header.VisiblePosition = 8
        Dto2.Header.VisiblePosition = 9
        Punto_Verde.Header.VisiblePosition = 10
        Total.Header.VisiblePosition = 11
        Serie.Header.VisiblePosition = 12
        Num_Pedido.Header.VisiblePosition = 13
        Linea_Pedido.Header.VisiblePosition = 14
        Representante.Header.VisiblePosition = 15
        Nombre_Representante.Header.VisiblePosition = 16
        Importe_Punto_Verde.Header.VisiblePosition = 17
        Porcen_Punto_Verde.Header.VisiblePosition = 18
        Punto_Verde_Incluido_En_Precio.Header.VisiblePosition = 19
        Iva.Header.VisiblePosition = 20
        Porcen_Iva.Header.VisiblePosition = 21
        Porcen_Recargo.Header.VisiblePosition = 22
        Articulo_TyC.Header.VisiblePosition = 23
        Band1.Columns.AddRange(New Object() {Linea, Articulo, Descripcion, Unidades, Unidades_Servidas, Unidades_Pendientes, Unidades_A_Traspasar, Precio, Dto1, Dto2, Punto_Verde, Total, Serie, Num_Pedido, Linea_Pedido, Representante, Nombre_Representante, Importe_Punto_Verde, Porcen_Punto_Verde, Punto_Verde_Incluido_En_Precio, Iva, Porcen_Iva, Porcen_Recargo, Articulo_TyC})
        Me.OrdersGrid.DisplayLayout.BandsSerializer.Add(Band1)
        Me.OrdersGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance5.BackColor = System.Drawing.Color.Lavender
        Appearance5.BackColor2 = System.Drawing.Color.SlateGray
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Appearance5.ForeColor = System.Drawing.Color.Black
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.OrdersGrid.DisplayLayout.Override.HeaderAppearance = Appearance5
        Me.OrdersGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OrdersGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.Lavender
        Appearance7.ForeColor = System.Drawing.Color.Black
        Me.OrdersGrid.DisplayLayout.Override.RowAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.Lavender
        Me.OrdersGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance8
        Me.OrdersGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance9.BackColor = System.Drawing.Color.SlateGray
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Appearance9.ForeColor = System.Drawing.Color.White
        Me.OrdersGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance9
        Me.OrdersGrid.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.OrdersGrid.Location = New System.Drawing.Point(4, 172)
        Me.OrdersGrid.Name = "GridPedidos"
        Me.OrdersGrid.Size = New System.Drawing.Size(989, 334)
        Me.OrdersGrid.TabIndex = 103
        '
        'OrderToDeliveryTransferForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 580)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormTraspasoPedidosAAlbaranesGestion"
        Me.ShowInTaskbar = False
        Me.Text = "TRASPASO DE PEDIDOS A ALBARANES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.TransferDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.OrderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReferenceValueLabel As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents OrderDateField As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PaymentValueLabel As System.Windows.Forms.Label
    Friend WithEvents RepresentativeValueLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TransferAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TransferSelectedButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label8 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents TotalValueField As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TransferDataSet As CapaDatos_Gestion.DsTraspasosGestion
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents OrderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrdersGrid As CapaUtil.TellaNoGrid
    Friend WithEvents TransferUnitsButton As CapaUtil.TellaNoBotonSinFoco
    Private WithEvents Cod_ProveedorLabel As System.Windows.Forms.Label
    Private WithEvents Cod_PedidoLabel As System.Windows.Forms.Label
    Private WithEvents Fecha_PedidoLabel As System.Windows.Forms.Label
    Private WithEvents Cod_Pedido_ProveedorLabel As System.Windows.Forms.Label
    Private WithEvents Plazo_EntregaLabel As System.Windows.Forms.Label
    Private WithEvents Lugar_EntregaLabel As System.Windows.Forms.Label
    Private WithEvents Solicitado_PorLabel As System.Windows.Forms.Label
    Private WithEvents A_la_atencion_deLabel As System.Windows.Forms.Label
End Class
