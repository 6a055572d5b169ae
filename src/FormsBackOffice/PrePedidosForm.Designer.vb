<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrePedidosForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DTPrePedidos", -1)
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescripcionTyc")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Indice_Coeficiente")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsActuales")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsTeoricas")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coeficiente")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsPedir")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EsTyc")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZzFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.GeneralTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UG = New CapaUtil.TellaNoGrid()
        Me.GridBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StockDataSet = New CapaDatos_Stocks.DsStock()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.FechaEditor = New CapaUtil.TellaNoEditorFecha()
        Me.AlmacenEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.ProveedorEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.TipoOption = New CapaUtil.TellaNoEditorOption()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AlmaBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.ProvBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.CAAlmacen = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CAProveedor = New CapaUtil.TellaNoLabelAsociado()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ListarButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PedidoButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AyudaButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CargarButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SalirButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.BorrarPantallaButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        CType(Me.UG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.FechaEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlmacenEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProveedorEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        PanelPie.Controls.Add(Me.ListarButton)
        PanelPie.Controls.Add(Me.AyudaButton)
        PanelPie.Controls.Add(Me.PedidoButton)
        PanelPie.Controls.Add(Me.BorrarPantallaButton)
        PanelPie.Controls.Add(Me.SalirButton)
        PanelPie.Controls.Add(Me.CargarButton)
        PanelPie.Location = New System.Drawing.Point(0, 499)
        PanelPie.Size = New System.Drawing.Size(904, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(904, 568)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        Me.PanelPpal.Controls.SetChildIndex(PanelPie, 0)
        '
        'GeneralTabPage
        '
        Me.GeneralTabPage.Controls.Add(Me.UG)
        Me.GeneralTabPage.Controls.Add(Me.GroupBox1)
        Me.GeneralTabPage.Location = New System.Drawing.Point(1, 27)
        Me.GeneralTabPage.Name = "UltraTabPageControl1"
        Me.GeneralTabPage.Size = New System.Drawing.Size(879, 453)
        '
        'UG
        '
        Me.UG.ArribaAbajo = False
        Me.UG.AsignarLayoutEdicion = True
        Me.UG.AsignarLayoutLectura = False
        Me.UG.BloquearEdicion = False
        Me.UG.DataSource = Me.GridBindingSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Appearance = Appearance1
        UltraGridColumn8.Header.VisiblePosition = 0
        UltraGridColumn8.Width = 99
        UltraGridColumn1.Header.VisiblePosition = 9
        UltraGridColumn2.Header.VisiblePosition = 10
        UltraGridColumn3.Header.VisiblePosition = 11
        UltraGridColumn4.Header.VisiblePosition = 1
        UltraGridColumn4.Width = 222
        UltraGridColumn5.Header.VisiblePosition = 2
        UltraGridColumn5.Width = 133
        UltraGridColumn6.Header.VisiblePosition = 3
        UltraGridColumn6.Width = 34
        UltraGridColumn7.Header.VisiblePosition = 4
        UltraGridColumn7.Width = 88
        UltraGridColumn9.Header.VisiblePosition = 5
        UltraGridColumn9.Width = 93
        UltraGridColumn10.Header.VisiblePosition = 6
        UltraGridColumn11.Header.VisiblePosition = 7
        UltraGridColumn12.Header.VisiblePosition = 8
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn8, UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12})
        Me.UG.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UG.DisplayLayout.MaxColScrollRegions = 1
        Me.UG.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.UG.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UG.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UG.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance10
        Me.UG.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.UG.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.UG.Location = New System.Drawing.Point(12, 123)
        Me.UG.Name = "UG"
        Me.UG.Size = New System.Drawing.Size(854, 318)
        Me.UG.TabIndex = 5
        '
        'GridBindingSource
        '
        Me.GridBindingSource.DataMember = "DTPrePedidos"
        Me.GridBindingSource.DataSource = Me.StockDataSet
        '
        'StockDataSet
        '
        Me.StockDataSet.DataSetName = "DsStock"
        Me.StockDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.FechaEditor)
        Me.GroupBox1.Controls.Add(Me.AlmacenEditor)
        Me.GroupBox1.Controls.Add(Me.ProveedorEditor)
        Me.GroupBox1.Controls.Add(Me.TipoOption)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.AlmaBuscar)
        Me.GroupBox1.Controls.Add(Me.ProvBuscar)
        Me.GroupBox1.Controls.Add(Me.CAAlmacen)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.CAProveedor)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(851, 96)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'FechaEditor
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColorDisabled = System.Drawing.Color.White
        Me.FechaEditor.Appearance = Appearance11
        Me.FechaEditor.DataFilter = ZzFiltroGridFecha1
        Me.FechaEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FechaEditor.Location = New System.Drawing.Point(519, 48)
        Me.FechaEditor.Name = "dtpFecha"
        Me.FechaEditor.Size = New System.Drawing.Size(105, 22)
        Me.FechaEditor.TabIndex = 411
        '
        'AlmacenEditor
        '
        Me.AlmacenEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.AlmacenEditor.Location = New System.Drawing.Point(106, 47)
        Me.AlmacenEditor.Name = "txtAlmacen"
        Me.AlmacenEditor.Size = New System.Drawing.Size(61, 22)
        Me.AlmacenEditor.TabIndex = 410
        Me.AlmacenEditor.Value = Nothing
        '
        'ProveedorEditor
        '
        Me.ProveedorEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ProveedorEditor.Location = New System.Drawing.Point(84, 18)
        Me.ProveedorEditor.Name = "txtProveedor"
        Me.ProveedorEditor.Size = New System.Drawing.Size(83, 22)
        Me.ProveedorEditor.TabIndex = 409
        Me.ProveedorEditor.Value = Nothing
        '
        'TipoOption
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        Me.TipoOption.Appearance = Appearance12
        Me.TipoOption.BackColor = System.Drawing.Color.Transparent
        Me.TipoOption.BloquearEdicion = False
        Me.TipoOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TipoOption.ItemAppearance = Appearance13
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Mínimos"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Máximos"
        Me.TipoOption.Items.Add(ValueListItem1)
        Me.TipoOption.Items.Add(ValueListItem2)
        Me.TipoOption.ItemSpacingVertical = 5
        Me.TipoOption.Location = New System.Drawing.Point(647, 40)
        Me.TipoOption.Name = "optTipo"
        Me.TipoOption.Size = New System.Drawing.Size(121, 50)
        Me.TipoOption.TabIndex = 408
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(644, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 15)
        Me.Label1.TabIndex = 407
        Me.Label1.Text = "Pre-Pedido a:"
        '
        'AlmaBuscar
        '
        Me.AlmaBuscar.CausesValidation = False
        Me.AlmaBuscar.Cfg01_ControlEnlace = Nothing
        Me.AlmaBuscar.Cfg02_TablaSQL = Nothing
        Me.AlmaBuscar.Cfg03_ColumnasSQL = "*"
        Me.AlmaBuscar.Cfg04_WhereSQL = ""
        Me.AlmaBuscar.Cfg05_OrderBySQL = ""
        Me.AlmaBuscar.Cfg06_Enlazado_A_Clave = False
        Me.AlmaBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlmaBuscar.Location = New System.Drawing.Point(173, 47)
        Me.AlmaBuscar.Name = "AlmaBuscar"
        Me.AlmaBuscar.Size = New System.Drawing.Size(25, 22)
        Me.AlmaBuscar.TabIndex = 406
        Me.AlmaBuscar.TabStop = False
        Me.AlmaBuscar.Text = "..."
        Me.AlmaBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AlmaBuscar.UseVisualStyleBackColor = True
        '
        'ProvBuscar
        '
        Me.ProvBuscar.CausesValidation = False
        Me.ProvBuscar.Cfg01_ControlEnlace = Nothing
        Me.ProvBuscar.Cfg02_TablaSQL = Nothing
        Me.ProvBuscar.Cfg03_ColumnasSQL = "*"
        Me.ProvBuscar.Cfg04_WhereSQL = ""
        Me.ProvBuscar.Cfg05_OrderBySQL = ""
        Me.ProvBuscar.Cfg06_Enlazado_A_Clave = False
        Me.ProvBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProvBuscar.Location = New System.Drawing.Point(173, 18)
        Me.ProvBuscar.Name = "ProvBuscar"
        Me.ProvBuscar.Size = New System.Drawing.Size(25, 22)
        Me.ProvBuscar.TabIndex = 405
        Me.ProvBuscar.TabStop = False
        Me.ProvBuscar.Text = "..."
        Me.ProvBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ProvBuscar.UseVisualStyleBackColor = True
        '
        'CAAlmacen
        '
        Me.CAAlmacen.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CAAlmacen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CAAlmacen.Cfg01_ControlEnlace = Nothing
        Me.CAAlmacen.cfg02_TablaLectura = Nothing
        Me.CAAlmacen.cfg03_ColumnaLectura = Nothing
        Me.CAAlmacen.cfg04_ColumnaMostrar = Nothing
        Me.CAAlmacen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.CAAlmacen.Location = New System.Drawing.Point(204, 47)
        Me.CAAlmacen.Name = "CAAlmacen"
        Me.CAAlmacen.Size = New System.Drawing.Size(289, 22)
        Me.CAAlmacen.TabIndex = 402
        Me.CAAlmacen.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 15)
        Me.Label4.TabIndex = 399
        Me.Label4.Text = "Proveedor"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(516, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 15)
        Me.Label3.TabIndex = 397
        Me.Label3.Text = "Fecha"
        '
        'CAProveedor
        '
        Me.CAProveedor.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CAProveedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CAProveedor.Cfg01_ControlEnlace = Nothing
        Me.CAProveedor.cfg02_TablaLectura = Nothing
        Me.CAProveedor.cfg03_ColumnaLectura = Nothing
        Me.CAProveedor.cfg04_ColumnaMostrar = Nothing
        Me.CAProveedor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.CAProveedor.Location = New System.Drawing.Point(205, 18)
        Me.CAProveedor.Name = "CAProveedor"
        Me.CAProveedor.Size = New System.Drawing.Size(289, 22)
        Me.CAProveedor.TabIndex = 396
        Me.CAProveedor.UseMnemonic = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Almacén"
        '
        'ListarButton
        '
        Me.ListarButton.Appearance = Appearance14
        Me.ListarButton.BackColor = System.Drawing.Color.Transparent
        Me.ListarButton.ConHover = True
        Me.ListarButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ListarButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListarButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ListarButton.Image = Nothing
        Me.ListarButton.Location = New System.Drawing.Point(549, 16)
        Me.ListarButton.Name = "btnListar"
        Me.ListarButton.PressedAppearance = Appearance14
        Me.ListarButton.Size = New System.Drawing.Size(123, 35)
        Me.ListarButton.TabIndex = 7
        Me.ListarButton.Text = "Listar"
        Me.ListarButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ListarButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PedidoButton
        '
        Me.PedidoButton.Appearance = Appearance15
        Me.PedidoButton.BackColor = System.Drawing.Color.Transparent
        Me.PedidoButton.ConHover = True
        Me.PedidoButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PedidoButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PedidoButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.PedidoButton.Image = Nothing
        Me.PedidoButton.Location = New System.Drawing.Point(291, 16)
        Me.PedidoButton.Name = "btnPedido"
        Me.PedidoButton.PressedAppearance = Appearance15
        Me.PedidoButton.Size = New System.Drawing.Size(123, 35)
        Me.PedidoButton.TabIndex = 6
        Me.PedidoButton.Text = "Pasar a Pedido"
        Me.PedidoButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PedidoButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AyudaButton
        '
        Me.AyudaButton.Appearance = Appearance16
        Me.AyudaButton.BackColor = System.Drawing.Color.Transparent
        Me.AyudaButton.ConHover = True
        Me.AyudaButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AyudaButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AyudaButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.AyudaButton.Image = Nothing
        Me.AyudaButton.Location = New System.Drawing.Point(33, 16)
        Me.AyudaButton.Name = "btnAyuda"
        Me.AyudaButton.PressedAppearance = Appearance16
        Me.AyudaButton.Size = New System.Drawing.Size(123, 35)
        Me.AyudaButton.TabIndex = 5
        Me.AyudaButton.Text = "Ayuda"
        Me.AyudaButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AyudaButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'CargarButton
        '
        Me.CargarButton.Appearance = Appearance17
        Me.CargarButton.BackColor = System.Drawing.Color.Transparent
        Me.CargarButton.ConHover = True
        Me.CargarButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CargarButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CargarButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CargarButton.Image = Nothing
        Me.CargarButton.Location = New System.Drawing.Point(162, 16)
        Me.CargarButton.Name = "btnCargar"
        Me.CargarButton.PressedAppearance = Appearance17
        Me.CargarButton.Size = New System.Drawing.Size(123, 35)
        Me.CargarButton.TabIndex = 2
        Me.CargarButton.Text = "Cargar"
        Me.CargarButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CargarButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SalirButton
        '
        Me.SalirButton.Appearance = Appearance18
        Me.SalirButton.BackColor = System.Drawing.Color.Transparent
        Me.SalirButton.ConHover = True
        Me.SalirButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SalirButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalirButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.SalirButton.Image = Nothing
        Me.SalirButton.Location = New System.Drawing.Point(746, 16)
        Me.SalirButton.Name = "btnSalir"
        Me.SalirButton.PressedAppearance = Appearance18
        Me.SalirButton.Size = New System.Drawing.Size(123, 35)
        Me.SalirButton.TabIndex = 4
        Me.SalirButton.Text = "Salir"
        Me.SalirButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SalirButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BorrarPantallaButton
        '
        Me.BorrarPantallaButton.Appearance = Appearance19
        Me.BorrarPantallaButton.BackColor = System.Drawing.Color.Transparent
        Me.BorrarPantallaButton.ConHover = True
        Me.BorrarPantallaButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BorrarPantallaButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BorrarPantallaButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BorrarPantallaButton.Image = Nothing
        Me.BorrarPantallaButton.Location = New System.Drawing.Point(420, 16)
        Me.BorrarPantallaButton.Name = "btnBorrarPantalla"
        Me.BorrarPantallaButton.PressedAppearance = Appearance19
        Me.BorrarPantallaButton.Size = New System.Drawing.Size(123, 35)
        Me.BorrarPantallaButton.TabIndex = 3
        Me.BorrarPantallaButton.Text = "Borrar Pantalla"
        Me.BorrarPantallaButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BorrarPantallaButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'MainTabs
        '
        Appearance20.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance20
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance21.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance21.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance21.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance21.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance21.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabs.Appearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.White
        Appearance22.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance22.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance22.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance22.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance22.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabs.ClientAreaAppearance = Appearance22
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.GeneralTabPage)
        Me.MainTabs.Location = New System.Drawing.Point(12, 8)
        Me.MainTabs.Name = "TellaNoPestanya1"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(883, 483)
        Me.MainTabs.TabIndex = 68
        UltraTab1.TabPage = Me.GeneralTabPage
        UltraTab1.Text = "General"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(879, 453)
        '
        'FormPrePedidos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(904, 568)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormPrePedidos"
        Me.ShowInTaskbar = False
        Me.Text = "PRE-PEDIDOS A PROVEEDOR"
        PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GeneralTabPage.ResumeLayout(False)
        CType(Me.UG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.FechaEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlmacenEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProveedorEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents AlmaBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ProvBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CAAlmacen As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CAProveedor As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AyudaButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CargarButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SalirButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BorrarPantallaButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TipoOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PedidoButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ListarButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GridBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StockDataSet As CapaDatos_Stocks.DsStock
    Friend WithEvents AlmacenEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ProveedorEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FechaEditor As CapaUtil.TellaNoEditorFecha

    Friend WithEvents UG As CapaUtil.TellaNoGrid
End Class
