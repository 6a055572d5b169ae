<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FormParametrosCompraVenta
    Inherits CapaUtil.zFormBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Label46 As System.Windows.Forms.Label
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TipoAlbaSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.TipoAlbaLabel = New CapaUtil.TellaNoLabelAsociado
        Me.ProvSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.ProvLabel = New CapaUtil.TellaNoLabelAsociado
        Me.SerieComprasSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.SerieComprasLabel = New CapaUtil.TellaNoLabelAsociado
        Me.Label1 = New System.Windows.Forms.Label
        Me.ContadorCompras = New CapaUtil.TellaNoEditorNumerico
        Me.ParamsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ParamsDataSet = New CapaDatos.DsParametrosCompraVenta
        Me.Label2 = New System.Windows.Forms.Label
        Me.SerieCompras = New CapaUtil.TellaNoEditorTexto
        Me.Label3 = New System.Windows.Forms.Label
        Me.CodProveedor = New CapaUtil.TellaNoEditorNumerico
        Me.Label4 = New System.Windows.Forms.Label
        Me.CodAlbaProv = New CapaUtil.TellaNoEditorTexto
        Me.Label5 = New System.Windows.Forms.Label
        Me.TipoAlba = New CapaUtil.TellaNoEditorNumerico
        Me.Label6 = New System.Windows.Forms.Label
        Me.IvaExentoCheck = New CapaUtil.TellaNoEditorCheck
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TarifaVentaSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.TarifaVentaLabel = New CapaUtil.TellaNoLabelAsociado
        Me.FormaPagoSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.FormaPagoLabel = New CapaUtil.TellaNoLabelAsociado
        Me.AlmacenSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.AlmacenLabel = New CapaUtil.TellaNoLabelAsociado
        Me.RepresentanteSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.RepresentanteLabel = New CapaUtil.TellaNoLabelAsociado
        Me.ClienteSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.ClienteLabel = New CapaUtil.TellaNoLabelAsociado
        Me.SerieVentasSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.SerieVentasLabel = New CapaUtil.TellaNoLabelAsociado
        Me.Label7 = New System.Windows.Forms.Label
        Me.ContadorVentas = New CapaUtil.TellaNoEditorNumerico
        Me.Label8 = New System.Windows.Forms.Label
        Me.SerieVentas = New CapaUtil.TellaNoEditorTexto
        Me.Label9 = New System.Windows.Forms.Label
        Me.CodCliente = New CapaUtil.TellaNoEditorNumerico
        Me.Label10 = New System.Windows.Forms.Label
        Me.CodRepresentante = New CapaUtil.TellaNoEditorNumerico
        Me.Label11 = New System.Windows.Forms.Label
        Me.AlmacenDefecto = New CapaUtil.TellaNoEditorNumerico
        Me.Label12 = New System.Windows.Forms.Label
        Me.AcceptOverCreditCheck = New CapaUtil.TellaNoEditorCheck
        Me.Label13 = New System.Windows.Forms.Label
        Me.FormaDePago = New CapaUtil.TellaNoEditorNumerico
        Me.Label14 = New System.Windows.Forms.Label
        Me.TarifaVenta = New CapaUtil.TellaNoEditorNumerico
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico
        Me.MainTabControl = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Label46 = New System.Windows.Forms.Label
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ContadorCompras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParamsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParamsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerieCompras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodAlbaProv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoAlba, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ContadorVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerieVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodRepresentante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlmacenDefecto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormaDePago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TarifaVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(842, 442)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(779, 285)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.TipoAlbaSearchButton)
        Me.GroupBox2.Controls.Add(Me.TipoAlbaLabel)
        Me.GroupBox2.Controls.Add(Me.ProvSearchButton)
        Me.GroupBox2.Controls.Add(Me.ProvLabel)
        Me.GroupBox2.Controls.Add(Me.SerieComprasSearchButton)
        Me.GroupBox2.Controls.Add(Me.SerieComprasLabel)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.ContadorCompras)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.SerieCompras)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.CodProveedor)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.CodAlbaProv)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TipoAlba)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.IvaExentoCheck)
        Me.GroupBox2.Location = New System.Drawing.Point(23, 13)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(732, 260)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'TipoAlbaSearchButton
        '
        Me.TipoAlbaSearchButton.CausesValidation = False
        Me.TipoAlbaSearchButton.Cfg01_ControlEnlace = Nothing
        Me.TipoAlbaSearchButton.Cfg02_TablaSQL = Nothing
        Me.TipoAlbaSearchButton.Cfg03_ColumnasSQL = "*"
        Me.TipoAlbaSearchButton.Cfg04_WhereSQL = ""
        Me.TipoAlbaSearchButton.Cfg05_OrderBySQL = ""
        Me.TipoAlbaSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.TipoAlbaSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TipoAlbaSearchButton.Location = New System.Drawing.Point(312, 154)
        Me.TipoAlbaSearchButton.Name = "TipoAlbaBuscar"
        Me.TipoAlbaSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.TipoAlbaSearchButton.TabIndex = 449
        Me.TipoAlbaSearchButton.TabStop = False
        Me.TipoAlbaSearchButton.Text = "..."
        Me.TipoAlbaSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TipoAlbaSearchButton.UseVisualStyleBackColor = True
        '
        'TipoAlbaLabel
        '
        Me.TipoAlbaLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TipoAlbaLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TipoAlbaLabel.Cfg01_ControlEnlace = Nothing
        Me.TipoAlbaLabel.cfg02_TablaLectura = Nothing
        Me.TipoAlbaLabel.cfg03_ColumnaLectura = Nothing
        Me.TipoAlbaLabel.cfg04_ColumnaMostrar = Nothing
        Me.TipoAlbaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TipoAlbaLabel.Location = New System.Drawing.Point(343, 154)
        Me.TipoAlbaLabel.Name = "CATipoAlba"
        Me.TipoAlbaLabel.Size = New System.Drawing.Size(269, 22)
        Me.TipoAlbaLabel.TabIndex = 448
        Me.TipoAlbaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TipoAlbaLabel.UseMnemonic = False
        '
        'ProvSearchButton
        '
        Me.ProvSearchButton.CausesValidation = False
        Me.ProvSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ProvSearchButton.Cfg02_TablaSQL = Nothing
        Me.ProvSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ProvSearchButton.Cfg04_WhereSQL = ""
        Me.ProvSearchButton.Cfg05_OrderBySQL = ""
        Me.ProvSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ProvSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProvSearchButton.Location = New System.Drawing.Point(354, 98)
        Me.ProvSearchButton.Name = "ProvBuscar"
        Me.ProvSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.ProvSearchButton.TabIndex = 447
        Me.ProvSearchButton.TabStop = False
        Me.ProvSearchButton.Text = "..."
        Me.ProvSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ProvSearchButton.UseVisualStyleBackColor = True
        '
        'ProvLabel
        '
        Me.ProvLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ProvLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProvLabel.Cfg01_ControlEnlace = Nothing
        Me.ProvLabel.cfg02_TablaLectura = Nothing
        Me.ProvLabel.cfg03_ColumnaLectura = Nothing
        Me.ProvLabel.cfg04_ColumnaMostrar = Nothing
        Me.ProvLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ProvLabel.Location = New System.Drawing.Point(385, 98)
        Me.ProvLabel.Name = "CAProv"
        Me.ProvLabel.Size = New System.Drawing.Size(269, 22)
        Me.ProvLabel.TabIndex = 446
        Me.ProvLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ProvLabel.UseMnemonic = False
        '
        'SerieComprasSearchButton
        '
        Me.SerieComprasSearchButton.CausesValidation = False
        Me.SerieComprasSearchButton.Cfg01_ControlEnlace = Nothing
        Me.SerieComprasSearchButton.Cfg02_TablaSQL = Nothing
        Me.SerieComprasSearchButton.Cfg03_ColumnasSQL = "*"
        Me.SerieComprasSearchButton.Cfg04_WhereSQL = ""
        Me.SerieComprasSearchButton.Cfg05_OrderBySQL = ""
        Me.SerieComprasSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.SerieComprasSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerieComprasSearchButton.Location = New System.Drawing.Point(323, 70)
        Me.SerieComprasSearchButton.Name = "SerieCBuscar"
        Me.SerieComprasSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.SerieComprasSearchButton.TabIndex = 445
        Me.SerieComprasSearchButton.TabStop = False
        Me.SerieComprasSearchButton.Text = "..."
        Me.SerieComprasSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SerieComprasSearchButton.UseVisualStyleBackColor = True
        '
        'SerieComprasLabel
        '
        Me.SerieComprasLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SerieComprasLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SerieComprasLabel.Cfg01_ControlEnlace = Nothing
        Me.SerieComprasLabel.cfg02_TablaLectura = Nothing
        Me.SerieComprasLabel.cfg03_ColumnaLectura = Nothing
        Me.SerieComprasLabel.cfg04_ColumnaMostrar = Nothing
        Me.SerieComprasLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SerieComprasLabel.Location = New System.Drawing.Point(354, 70)
        Me.SerieComprasLabel.Name = "CASerieC"
        Me.SerieComprasLabel.Size = New System.Drawing.Size(167, 22)
        Me.SerieComprasLabel.TabIndex = 444
        Me.SerieComprasLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SerieComprasLabel.UseMnemonic = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(66, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(131, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Contador de Compras"
        '
        'ContadorCompras
        '
        Me.ContadorCompras.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamsBindingSource, "ContadorCompras", True))
        Me.ContadorCompras.Location = New System.Drawing.Point(223, 42)
        Me.ContadorCompras.Name = "ContadorCompras"
        Me.ContadorCompras.Size = New System.Drawing.Size(77, 22)
        Me.ContadorCompras.TabIndex = 3
        Me.ContadorCompras.Value = Nothing
        '
        'ParamsBindingSource
        '
        Me.ParamsBindingSource.DataMember = "ParametrosCompraVenta"
        Me.ParamsBindingSource.DataSource = Me.ParamsDataSet
        '
        'ParamsDataSet
        '
        Me.ParamsDataSet.DataSetName = "DsParametrosCompraVenta"
        Me.ParamsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(66, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Serie de Compras"
        '
        'SerieCompras
        '
        Me.SerieCompras.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamsBindingSource, "SerieCompras", True))
        Me.SerieCompras.Location = New System.Drawing.Point(223, 70)
        Me.SerieCompras.Name = "SerieCompras"
        Me.SerieCompras.Size = New System.Drawing.Size(91, 22)
        Me.SerieCompras.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(66, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Código de Proveedor"
        '
        'CodProveedor
        '
        Me.CodProveedor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamsBindingSource, "CodProveedor", True))
        Me.CodProveedor.Location = New System.Drawing.Point(223, 98)
        Me.CodProveedor.Name = "CodProveedor"
        Me.CodProveedor.Size = New System.Drawing.Size(120, 22)
        Me.CodProveedor.TabIndex = 7
        Me.CodProveedor.Value = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(66, 126)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(108, 15)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Código Alba. Prov."
        '
        'CodAlbaProv
        '
        Me.CodAlbaProv.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamsBindingSource, "CodAlbaProv", True))
        Me.CodAlbaProv.Location = New System.Drawing.Point(223, 126)
        Me.CodAlbaProv.Name = "CodAlbaProv"
        Me.CodAlbaProv.Size = New System.Drawing.Size(166, 22)
        Me.CodAlbaProv.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(66, 154)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 15)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Tipo Albarán"
        '
        'TipoAlba
        '
        Me.TipoAlba.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamsBindingSource, "TipoAlba", True))
        Me.TipoAlba.Location = New System.Drawing.Point(223, 154)
        Me.TipoAlba.Name = "TipoAlba"
        Me.TipoAlba.Size = New System.Drawing.Size(77, 22)
        Me.TipoAlba.TabIndex = 11
        Me.TipoAlba.Value = Nothing
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(66, 182)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 15)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "IVA Exento"
        '
        'IvaExentoCheck
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Me.IvaExentoCheck.Appearance = Appearance1
        Me.IvaExentoCheck.BackColor = System.Drawing.Color.Transparent
        Me.IvaExentoCheck.BitAsociado = 0
        Me.IvaExentoCheck.BloquearEdicion = False
        Me.IvaExentoCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamsBindingSource, "IVA_Exento", True))
        Me.IvaExentoCheck.Location = New System.Drawing.Point(223, 182)
        Me.IvaExentoCheck.Name = "chkIVAExento"
        Me.IvaExentoCheck.Size = New System.Drawing.Size(30, 20)
        Me.IvaExentoCheck.TabIndex = 13
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(779, 285)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.TarifaVentaSearchButton)
        Me.GroupBox1.Controls.Add(Me.TarifaVentaLabel)
        Me.GroupBox1.Controls.Add(Me.FormaPagoSearchButton)
        Me.GroupBox1.Controls.Add(Me.FormaPagoLabel)
        Me.GroupBox1.Controls.Add(Me.AlmacenSearchButton)
        Me.GroupBox1.Controls.Add(Me.AlmacenLabel)
        Me.GroupBox1.Controls.Add(Me.RepresentanteSearchButton)
        Me.GroupBox1.Controls.Add(Me.RepresentanteLabel)
        Me.GroupBox1.Controls.Add(Me.ClienteSearchButton)
        Me.GroupBox1.Controls.Add(Me.ClienteLabel)
        Me.GroupBox1.Controls.Add(Me.SerieVentasSearchButton)
        Me.GroupBox1.Controls.Add(Me.SerieVentasLabel)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.ContadorVentas)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.SerieVentas)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.CodCliente)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.CodRepresentante)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.AlmacenDefecto)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.AcceptOverCreditCheck)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.FormaDePago)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.TarifaVenta)
        Me.GroupBox1.Location = New System.Drawing.Point(23, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(732, 260)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'TarifaVentaSearchButton
        '
        Me.TarifaVentaSearchButton.CausesValidation = False
        Me.TarifaVentaSearchButton.Cfg01_ControlEnlace = Nothing
        Me.TarifaVentaSearchButton.Cfg02_TablaSQL = Nothing
        Me.TarifaVentaSearchButton.Cfg03_ColumnasSQL = "*"
        Me.TarifaVentaSearchButton.Cfg04_WhereSQL = ""
        Me.TarifaVentaSearchButton.Cfg05_OrderBySQL = ""
        Me.TarifaVentaSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.TarifaVentaSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TarifaVentaSearchButton.Location = New System.Drawing.Point(301, 221)
        Me.TarifaVentaSearchButton.Name = "TarVBuscar"
        Me.TarifaVentaSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.TarifaVentaSearchButton.TabIndex = 457
        Me.TarifaVentaSearchButton.TabStop = False
        Me.TarifaVentaSearchButton.Text = "..."
        Me.TarifaVentaSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TarifaVentaSearchButton.UseVisualStyleBackColor = True
        '
        'TarifaVentaLabel
        '
        Me.TarifaVentaLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TarifaVentaLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TarifaVentaLabel.Cfg01_ControlEnlace = Nothing
        Me.TarifaVentaLabel.cfg02_TablaLectura = Nothing
        Me.TarifaVentaLabel.cfg03_ColumnaLectura = Nothing
        Me.TarifaVentaLabel.cfg04_ColumnaMostrar = Nothing
        Me.TarifaVentaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TarifaVentaLabel.Location = New System.Drawing.Point(332, 221)
        Me.TarifaVentaLabel.Name = "CATarV"
        Me.TarifaVentaLabel.Size = New System.Drawing.Size(338, 22)
        Me.TarifaVentaLabel.TabIndex = 456
        Me.TarifaVentaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TarifaVentaLabel.UseMnemonic = False
        '
        'FormaPagoSearchButton
        '
        Me.FormaPagoSearchButton.CausesValidation = False
        Me.FormaPagoSearchButton.Cfg01_ControlEnlace = Nothing
        Me.FormaPagoSearchButton.Cfg02_TablaSQL = Nothing
        Me.FormaPagoSearchButton.Cfg03_ColumnasSQL = "*"
        Me.FormaPagoSearchButton.Cfg04_WhereSQL = ""
        Me.FormaPagoSearchButton.Cfg05_OrderBySQL = ""
        Me.FormaPagoSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.FormaPagoSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormaPagoSearchButton.Location = New System.Drawing.Point(301, 193)
        Me.FormaPagoSearchButton.Name = "FPBuscar"
        Me.FormaPagoSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.FormaPagoSearchButton.TabIndex = 455
        Me.FormaPagoSearchButton.TabStop = False
        Me.FormaPagoSearchButton.Text = "..."
        Me.FormaPagoSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FormaPagoSearchButton.UseVisualStyleBackColor = True
        '
        'FormaPagoLabel
        '
        Me.FormaPagoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FormaPagoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FormaPagoLabel.Cfg01_ControlEnlace = Nothing
        Me.FormaPagoLabel.cfg02_TablaLectura = Nothing
        Me.FormaPagoLabel.cfg03_ColumnaLectura = Nothing
        Me.FormaPagoLabel.cfg04_ColumnaMostrar = Nothing
        Me.FormaPagoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FormaPagoLabel.Location = New System.Drawing.Point(332, 193)
        Me.FormaPagoLabel.Name = "CAFP"
        Me.FormaPagoLabel.Size = New System.Drawing.Size(338, 22)
        Me.FormaPagoLabel.TabIndex = 454
        Me.FormaPagoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FormaPagoLabel.UseMnemonic = False
        '
        'AlmacenSearchButton
        '
        Me.AlmacenSearchButton.CausesValidation = False
        Me.AlmacenSearchButton.Cfg01_ControlEnlace = Nothing
        Me.AlmacenSearchButton.Cfg02_TablaSQL = Nothing
        Me.AlmacenSearchButton.Cfg03_ColumnasSQL = "*"
        Me.AlmacenSearchButton.Cfg04_WhereSQL = ""
        Me.AlmacenSearchButton.Cfg05_OrderBySQL = ""
        Me.AlmacenSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.AlmacenSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlmacenSearchButton.Location = New System.Drawing.Point(317, 139)
        Me.AlmacenSearchButton.Name = "AlmaBuscar"
        Me.AlmacenSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.AlmacenSearchButton.TabIndex = 453
        Me.AlmacenSearchButton.TabStop = False
        Me.AlmacenSearchButton.Text = "..."
        Me.AlmacenSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AlmacenSearchButton.UseVisualStyleBackColor = True
        '
        'AlmacenLabel
        '
        Me.AlmacenLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AlmacenLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AlmacenLabel.Cfg01_ControlEnlace = Nothing
        Me.AlmacenLabel.cfg02_TablaLectura = Nothing
        Me.AlmacenLabel.cfg03_ColumnaLectura = Nothing
        Me.AlmacenLabel.cfg04_ColumnaMostrar = Nothing
        Me.AlmacenLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AlmacenLabel.Location = New System.Drawing.Point(348, 139)
        Me.AlmacenLabel.Name = "CAAlma"
        Me.AlmacenLabel.Size = New System.Drawing.Size(322, 22)
        Me.AlmacenLabel.TabIndex = 452
        Me.AlmacenLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AlmacenLabel.UseMnemonic = False
        '
        'RepresentanteSearchButton
        '
        Me.RepresentanteSearchButton.CausesValidation = False
        Me.RepresentanteSearchButton.Cfg01_ControlEnlace = Nothing
        Me.RepresentanteSearchButton.Cfg02_TablaSQL = Nothing
        Me.RepresentanteSearchButton.Cfg03_ColumnasSQL = "*"
        Me.RepresentanteSearchButton.Cfg04_WhereSQL = ""
        Me.RepresentanteSearchButton.Cfg05_OrderBySQL = ""
        Me.RepresentanteSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.RepresentanteSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepresentanteSearchButton.Location = New System.Drawing.Point(317, 111)
        Me.RepresentanteSearchButton.Name = "ReprBuscar"
        Me.RepresentanteSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.RepresentanteSearchButton.TabIndex = 451
        Me.RepresentanteSearchButton.TabStop = False
        Me.RepresentanteSearchButton.Text = "..."
        Me.RepresentanteSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RepresentanteSearchButton.UseVisualStyleBackColor = True
        '
        'RepresentanteLabel
        '
        Me.RepresentanteLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RepresentanteLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RepresentanteLabel.Cfg01_ControlEnlace = Nothing
        Me.RepresentanteLabel.cfg02_TablaLectura = Nothing
        Me.RepresentanteLabel.cfg03_ColumnaLectura = Nothing
        Me.RepresentanteLabel.cfg04_ColumnaMostrar = Nothing
        Me.RepresentanteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RepresentanteLabel.Location = New System.Drawing.Point(348, 111)
        Me.RepresentanteLabel.Name = "CARepr"
        Me.RepresentanteLabel.Size = New System.Drawing.Size(322, 22)
        Me.RepresentanteLabel.TabIndex = 450
        Me.RepresentanteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RepresentanteLabel.UseMnemonic = False
        '
        'ClienteSearchButton
        '
        Me.ClienteSearchButton.CausesValidation = False
        Me.ClienteSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ClienteSearchButton.Cfg02_TablaSQL = Nothing
        Me.ClienteSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ClienteSearchButton.Cfg04_WhereSQL = ""
        Me.ClienteSearchButton.Cfg05_OrderBySQL = ""
        Me.ClienteSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ClienteSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClienteSearchButton.Location = New System.Drawing.Point(317, 83)
        Me.ClienteSearchButton.Name = "CliBuscar"
        Me.ClienteSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.ClienteSearchButton.TabIndex = 449
        Me.ClienteSearchButton.TabStop = False
        Me.ClienteSearchButton.Text = "..."
        Me.ClienteSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ClienteSearchButton.UseVisualStyleBackColor = True
        '
        'ClienteLabel
        '
        Me.ClienteLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClienteLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClienteLabel.Cfg01_ControlEnlace = Nothing
        Me.ClienteLabel.cfg02_TablaLectura = Nothing
        Me.ClienteLabel.cfg03_ColumnaLectura = Nothing
        Me.ClienteLabel.cfg04_ColumnaMostrar = Nothing
        Me.ClienteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ClienteLabel.Location = New System.Drawing.Point(348, 83)
        Me.ClienteLabel.Name = "CACli"
        Me.ClienteLabel.Size = New System.Drawing.Size(322, 22)
        Me.ClienteLabel.TabIndex = 448
        Me.ClienteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ClienteLabel.UseMnemonic = False
        '
        'SerieVentasSearchButton
        '
        Me.SerieVentasSearchButton.CausesValidation = False
        Me.SerieVentasSearchButton.Cfg01_ControlEnlace = Nothing
        Me.SerieVentasSearchButton.Cfg02_TablaSQL = Nothing
        Me.SerieVentasSearchButton.Cfg03_ColumnasSQL = "*"
        Me.SerieVentasSearchButton.Cfg04_WhereSQL = ""
        Me.SerieVentasSearchButton.Cfg05_OrderBySQL = ""
        Me.SerieVentasSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.SerieVentasSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerieVentasSearchButton.Location = New System.Drawing.Point(332, 55)
        Me.SerieVentasSearchButton.Name = "SerieVBuscar"
        Me.SerieVentasSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.SerieVentasSearchButton.TabIndex = 447
        Me.SerieVentasSearchButton.TabStop = False
        Me.SerieVentasSearchButton.Text = "..."
        Me.SerieVentasSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SerieVentasSearchButton.UseVisualStyleBackColor = True
        '
        'SerieVentasLabel
        '
        Me.SerieVentasLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SerieVentasLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SerieVentasLabel.Cfg01_ControlEnlace = Nothing
        Me.SerieVentasLabel.cfg02_TablaLectura = Nothing
        Me.SerieVentasLabel.cfg03_ColumnaLectura = Nothing
        Me.SerieVentasLabel.cfg04_ColumnaMostrar = Nothing
        Me.SerieVentasLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SerieVentasLabel.Location = New System.Drawing.Point(363, 55)
        Me.SerieVentasLabel.Name = "CASerieV"
        Me.SerieVentasLabel.Size = New System.Drawing.Size(167, 22)
        Me.SerieVentasLabel.TabIndex = 446
        Me.SerieVentasLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SerieVentasLabel.UseMnemonic = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(72, 27)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 15)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "Contador de Ventas"
        '
        'ContadorVentas
        '
        Me.ContadorVentas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamsBindingSource, "ContadorVentas", True))
        Me.ContadorVentas.Location = New System.Drawing.Point(229, 27)
        Me.ContadorVentas.Name = "ContadorVentas"
        Me.ContadorVentas.Size = New System.Drawing.Size(77, 22)
        Me.ContadorVentas.TabIndex = 31
        Me.ContadorVentas.Value = Nothing
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(72, 55)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 15)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "Serie de Ventas"
        '
        'SerieVentas
        '
        Me.SerieVentas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamsBindingSource, "SerieVentas", True))
        Me.SerieVentas.Location = New System.Drawing.Point(229, 55)
        Me.SerieVentas.Name = "SerieVentas"
        Me.SerieVentas.Size = New System.Drawing.Size(91, 22)
        Me.SerieVentas.TabIndex = 33
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(72, 83)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(105, 15)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "Código de Cliente"
        '
        'CodCliente
        '
        Me.CodCliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamsBindingSource, "CodCliente", True))
        Me.CodCliente.Location = New System.Drawing.Point(229, 83)
        Me.CodCliente.Name = "CodCliente"
        Me.CodCliente.Size = New System.Drawing.Size(77, 22)
        Me.CodCliente.TabIndex = 35
        Me.CodCliente.Value = Nothing
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(72, 111)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(150, 15)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "Código de Representante"
        '
        'CodRepresentante
        '
        Me.CodRepresentante.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamsBindingSource, "CodRepresentante", True))
        Me.CodRepresentante.Location = New System.Drawing.Point(229, 111)
        Me.CodRepresentante.Name = "CodRepresentante"
        Me.CodRepresentante.Size = New System.Drawing.Size(77, 22)
        Me.CodRepresentante.TabIndex = 37
        Me.CodRepresentante.Value = Nothing
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(72, 139)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(126, 15)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "Almacén por Defecto"
        '
        'AlmacenDefecto
        '
        Me.AlmacenDefecto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamsBindingSource, "AlmacenDefecto", True))
        Me.AlmacenDefecto.Location = New System.Drawing.Point(229, 139)
        Me.AlmacenDefecto.Name = "AlmacenDefecto"
        Me.AlmacenDefecto.Size = New System.Drawing.Size(77, 22)
        Me.AlmacenDefecto.TabIndex = 39
        Me.AlmacenDefecto.Value = Nothing
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(72, 167)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(154, 15)
        Me.Label12.TabIndex = 40
        Me.Label12.Text = "Aceptar Crédito Superado"
        '
        'AcceptOverCreditCheck
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Me.AcceptOverCreditCheck.Appearance = Appearance2
        Me.AcceptOverCreditCheck.BackColor = System.Drawing.Color.Transparent
        Me.AcceptOverCreditCheck.BitAsociado = 0
        Me.AcceptOverCreditCheck.BloquearEdicion = False
        Me.AcceptOverCreditCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamsBindingSource, "AceptarCreditoSuperado", True))
        Me.AcceptOverCreditCheck.Location = New System.Drawing.Point(229, 167)
        Me.AcceptOverCreditCheck.Name = "chkAceptarCreditoSuperado"
        Me.AcceptOverCreditCheck.Size = New System.Drawing.Size(30, 20)
        Me.AcceptOverCreditCheck.TabIndex = 41
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(72, 193)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(92, 15)
        Me.Label13.TabIndex = 42
        Me.Label13.Text = "Forma de Pago"
        '
        'FormaDePago
        '
        Me.FormaDePago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamsBindingSource, "FormaDePago", True))
        Me.FormaDePago.Location = New System.Drawing.Point(229, 193)
        Me.FormaDePago.Name = "FormaDePago"
        Me.FormaDePago.Size = New System.Drawing.Size(56, 22)
        Me.FormaDePago.TabIndex = 43
        Me.FormaDePago.Value = Nothing
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(72, 221)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(91, 15)
        Me.Label14.TabIndex = 44
        Me.Label14.Text = "Tarifa de Venta"
        '
        'TarifaVenta
        '
        Me.TarifaVenta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamsBindingSource, "TarifaVenta", True))
        Me.TarifaVenta.Location = New System.Drawing.Point(229, 221)
        Me.TarifaVenta.Name = "TarifaVenta"
        Me.TarifaVenta.Size = New System.Drawing.Size(56, 22)
        Me.TarifaVenta.TabIndex = 45
        Me.TarifaVenta.Value = Nothing
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Location = New System.Drawing.Point(87, 16)
        Label46.Name = "CodigoLabel"
        Label46.Size = New System.Drawing.Size(43, 14)
        Label46.TabIndex = 0
        Label46.Text = "Codigo:"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Codigo)
        Me.Panel1.Controls.Add(Label46)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(32, 52)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(779, 58)
        Me.Panel1.TabIndex = 34
        Me.Panel1.Visible = False
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamsBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(201, 11)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(120, 21)
        Me.Codigo.TabIndex = 1
        Me.Codigo.Value = Nothing
        '
        'MainTabControl
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance3
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance5
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabControl.Location = New System.Drawing.Point(30, 116)
        Me.MainTabControl.Name = "Marco"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(783, 311)
        Me.MainTabControl.TabIndex = 35
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Parámetros de Compras"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Parámetros de Ventas"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(779, 285)
        '
        'FormParametrosCompraVenta
        '
        Me.ClientSize = New System.Drawing.Size(842, 442)
        Me.Name = "FormParametrosCompraVenta"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ContadorCompras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParamsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParamsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerieCompras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodAlbaProv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoAlba, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ContadorVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerieVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodRepresentante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlmacenDefecto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormaDePago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TarifaVenta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ContadorCompras As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ParamsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ParamsDataSet As CapaDatos.DsParametrosCompraVenta
    Friend WithEvents SerieCompras As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodProveedor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodAlbaProv As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TipoAlba As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents IvaExentoCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ContadorVentas As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SerieVentas As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodCliente As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodRepresentante As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents AlmacenDefecto As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents AcceptOverCreditCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents FormaDePago As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TarifaVenta As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TipoAlbaSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TipoAlbaLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ProvSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ProvLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SerieComprasSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SerieComprasLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents TarifaVentaSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TarifaVentaLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FormaPagoSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FormaPagoLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AlmacenSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AlmacenLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents RepresentanteSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents RepresentanteLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ClienteSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ClienteLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SerieVentasSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SerieVentasLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label

End Class
