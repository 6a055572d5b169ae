<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConfigPGCCompras
    Inherits CapaUtil.zFormBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand14 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Serie_Compras")
        Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva")
        Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_PGC_Compras")
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook13 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand15 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Serie_Compras")
        Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_PGC")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion", 0)
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook14 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Num_Serie_Compras = New CapaUtil.TellaNoEditorTexto()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfigPGCCompras()
        Me.BuscarTerminal = New CapaUtil.TellaNoBotonBuscador()
        Me.NumSerieComprasLabel = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AplicarCtaPorArticulo = New CapaUtil.TellaNoEditorCheck()
        Me.ProyectoLabel = New System.Windows.Forms.Label()
        Me.Proyecto = New CapaUtil.TellaNoEditorTexto()
        Me.Cod_DepartametnoLabel = New System.Windows.Forms.Label()
        Me.Cod_Departametno = New CapaUtil.TellaNoEditorTexto()
        Me.SerieLabel = New System.Windows.Forms.Label()
        Me.Tipo_Traspaso = New CapaUtil.TellaNoEditorCheck()
        Me.Serie_Compras = New CapaUtil.TellaNoEditorTexto()
        Me.Cta_ComprasLabel = New System.Windows.Forms.Label()
        Me.Cta_Compras = New CapaUtil.TellaNoEditorTexto()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.IvaGrid = New CapaUtil.TellaNoGrid()
        Me.IvaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GridFP = New CapaUtil.TellaNoGrid()
        Me.PaymentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SageTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CodigoEmpresa = New CapaUtil.TellaNoEditorNumerico()
        Me.CodigoSeccion = New CapaUtil.TellaNoEditorTexto()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CodigoDepartamento = New CapaUtil.TellaNoEditorTexto()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CodigoProyecto = New CapaUtil.TellaNoEditorTexto()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.IdDelegacion = New CapaUtil.TellaNoEditorTexto()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CodigoCanal = New CapaUtil.TellaNoEditorTexto()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.BottomToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Num_Serie_Compras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Proyecto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cod_Departametno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Serie_Compras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cta_Compras, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.IvaGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IvaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.GridFP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SageTabPage.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.CodigoEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoSeccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoDepartamento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoProyecto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdDelegacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoCanal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.BottomToolStrip)
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(882, 540)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BottomToolStrip, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.Panel1)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(815, 422)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Num_Serie_Compras)
        Me.Panel1.Controls.Add(Me.BuscarTerminal)
        Me.Panel1.Controls.Add(Me.NumSerieComprasLabel)
        Me.Panel1.Location = New System.Drawing.Point(39, 31)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(742, 63)
        Me.Panel1.TabIndex = 2
        '
        'Num_Serie_Compras
        '
        Me.Num_Serie_Compras.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Num_Serie_Compras", True))
        Me.Num_Serie_Compras.Location = New System.Drawing.Point(379, 19)
        Me.Num_Serie_Compras.Name = "Num_Serie_Compras"
        Me.Num_Serie_Compras.Size = New System.Drawing.Size(79, 22)
        Me.Num_Serie_Compras.TabIndex = 90
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_PGC_Compras"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsConfigPGCCompras"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BuscarTerminal
        '
        Me.BuscarTerminal.CausesValidation = False
        Me.BuscarTerminal.Cfg01_ControlEnlace = Nothing
        Me.BuscarTerminal.Cfg02_TablaSQL = Nothing
        Me.BuscarTerminal.Cfg03_ColumnasSQL = "*"
        Me.BuscarTerminal.Cfg04_WhereSQL = ""
        Me.BuscarTerminal.Cfg05_OrderBySQL = ""
        Me.BuscarTerminal.Cfg06_Enlazado_A_Clave = False
        Me.BuscarTerminal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarTerminal.Location = New System.Drawing.Point(464, 19)
        Me.BuscarTerminal.Name = "BuscarTerminal"
        Me.BuscarTerminal.Size = New System.Drawing.Size(35, 22)
        Me.BuscarTerminal.TabIndex = 89
        Me.BuscarTerminal.TabStop = False
        Me.BuscarTerminal.Text = "..."
        Me.BuscarTerminal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarTerminal.UseVisualStyleBackColor = True
        '
        'NumSerieComprasLabel
        '
        Me.NumSerieComprasLabel.AutoSize = True
        Me.NumSerieComprasLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumSerieComprasLabel.Location = New System.Drawing.Point(241, 23)
        Me.NumSerieComprasLabel.Name = "Num_Serie_ComprasLabel"
        Me.NumSerieComprasLabel.Size = New System.Drawing.Size(106, 15)
        Me.NumSerieComprasLabel.TabIndex = 0
        Me.NumSerieComprasLabel.Text = "N. Serie Compras"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.AplicarCtaPorArticulo)
        Me.GroupBox1.Controls.Add(Me.ProyectoLabel)
        Me.GroupBox1.Controls.Add(Me.Proyecto)
        Me.GroupBox1.Controls.Add(Me.Cod_DepartametnoLabel)
        Me.GroupBox1.Controls.Add(Me.Cod_Departametno)
        Me.GroupBox1.Controls.Add(Me.SerieLabel)
        Me.GroupBox1.Controls.Add(Me.Tipo_Traspaso)
        Me.GroupBox1.Controls.Add(Me.Serie_Compras)
        Me.GroupBox1.Controls.Add(Me.Cta_ComprasLabel)
        Me.GroupBox1.Controls.Add(Me.Cta_Compras)
        Me.GroupBox1.Location = New System.Drawing.Point(39, 132)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(742, 249)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(437, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 14)
        Me.Label4.TabIndex = 467
        Me.Label4.Text = "(Contaplus / Sage50)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(437, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(109, 14)
        Me.Label3.TabIndex = 466
        Me.Label3.Text = "(Contaplus / Sage50)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(65, 218)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 14)
        Me.Label2.TabIndex = 465
        Me.Label2.Text = "(Contaplus / Sage50)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(62, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 14)
        Me.Label1.TabIndex = 464
        Me.Label1.Text = "(Contaplus / Sage50)"
        '
        'AplicarCtaPorArticulo
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.AplicarCtaPorArticulo.Appearance = Appearance1
        Me.AplicarCtaPorArticulo.BackColor = System.Drawing.Color.Transparent
        Me.AplicarCtaPorArticulo.BitAsociado = 0
        Me.AplicarCtaPorArticulo.BloquearEdicion = False
        Me.AplicarCtaPorArticulo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AplicarCtaPorArticulo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "AplicarCtaPorArticulo", True))
        Me.AplicarCtaPorArticulo.Location = New System.Drawing.Point(65, 148)
        Me.AplicarCtaPorArticulo.Name = "AplicarCtaPorArticulo"
        Me.AplicarCtaPorArticulo.Size = New System.Drawing.Size(276, 20)
        Me.AplicarCtaPorArticulo.TabIndex = 10
        Me.AplicarCtaPorArticulo.Text = "Aplicar Cuenta de Compras por Artículo"
        '
        'ProyectoLabel
        '
        Me.ProyectoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ProyectoLabel.Location = New System.Drawing.Point(437, 94)
        Me.ProyectoLabel.Name = "ProyectoLabel"
        Me.ProyectoLabel.Size = New System.Drawing.Size(137, 18)
        Me.ProyectoLabel.TabIndex = 8
        Me.ProyectoLabel.Text = "Proyecto"
        '
        'Proyecto
        '
        Me.Proyecto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Proyecto", True))
        Me.Proyecto.Location = New System.Drawing.Point(580, 91)
        Me.Proyecto.Name = "Proyecto"
        Me.Proyecto.Size = New System.Drawing.Size(100, 22)
        Me.Proyecto.TabIndex = 9
        '
        'Cod_DepartametnoLabel
        '
        Me.Cod_DepartametnoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Cod_DepartametnoLabel.Location = New System.Drawing.Point(437, 45)
        Me.Cod_DepartametnoLabel.Name = "Cod_DepartametnoLabel"
        Me.Cod_DepartametnoLabel.Size = New System.Drawing.Size(134, 18)
        Me.Cod_DepartametnoLabel.TabIndex = 7
        Me.Cod_DepartametnoLabel.Text = "Departamento"
        '
        'Cod_Departametno
        '
        Me.Cod_Departametno.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Cod_Departametno", True))
        Me.Cod_Departametno.Location = New System.Drawing.Point(625, 42)
        Me.Cod_Departametno.Name = "Cod_Departametno"
        Me.Cod_Departametno.Size = New System.Drawing.Size(55, 22)
        Me.Cod_Departametno.TabIndex = 8
        '
        'SerieLabel
        '
        Me.SerieLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerieLabel.Location = New System.Drawing.Point(62, 94)
        Me.SerieLabel.Name = "TB_SerieLabel"
        Me.SerieLabel.Size = New System.Drawing.Size(162, 18)
        Me.SerieLabel.TabIndex = 7
        Me.SerieLabel.Text = "Número de Serie"
        '
        'Tipo_Traspaso
        '
        Appearance62.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance62.FontData.BoldAsString = "True"
        Appearance62.FontData.Name = "Arial"
        Appearance62.FontData.SizeInPoints = 9.0!
        Me.Tipo_Traspaso.Appearance = Appearance62
        Me.Tipo_Traspaso.BackColor = System.Drawing.Color.Transparent
        Me.Tipo_Traspaso.BitAsociado = 0
        Me.Tipo_Traspaso.BloquearEdicion = False
        Me.Tipo_Traspaso.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tipo_Traspaso.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "Tipo_Traspaso", True))
        Me.Tipo_Traspaso.Location = New System.Drawing.Point(65, 189)
        Me.Tipo_Traspaso.Name = "Tipo_Traspaso"
        Me.Tipo_Traspaso.Size = New System.Drawing.Size(615, 36)
        Me.Tipo_Traspaso.TabIndex = 5
        Me.Tipo_Traspaso.Text = "Efectuar apuntes de factura sin libro de Iva, contabilizando toda la factura como " &
    "más gastos"
        '
        'Serie_Compras
        '
        Me.Serie_Compras.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Serie_Compras", True))
        Me.Serie_Compras.Location = New System.Drawing.Point(237, 91)
        Me.Serie_Compras.Name = "Serie_Compras"
        Me.Serie_Compras.Size = New System.Drawing.Size(42, 22)
        Me.Serie_Compras.TabIndex = 3
        '
        'Cta_ComprasLabel
        '
        Me.Cta_ComprasLabel.AutoSize = True
        Me.Cta_ComprasLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cta_ComprasLabel.Location = New System.Drawing.Point(62, 44)
        Me.Cta_ComprasLabel.Name = "Cta_ComprasLabel"
        Me.Cta_ComprasLabel.Size = New System.Drawing.Size(119, 15)
        Me.Cta_ComprasLabel.TabIndex = 0
        Me.Cta_ComprasLabel.Text = "Cuenta de Compras"
        '
        'Cta_Compras
        '
        Me.Cta_Compras.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Cta_Compras", True))
        Me.Cta_Compras.Location = New System.Drawing.Point(205, 42)
        Me.Cta_Compras.Name = "Cta_Compras"
        Me.Cta_Compras.Size = New System.Drawing.Size(136, 22)
        Me.Cta_Compras.TabIndex = 1
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(815, 422)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.IvaGrid)
        Me.GroupBox2.Location = New System.Drawing.Point(109, 51)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(600, 318)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'IvaGrid
        '
        Me.IvaGrid.ArribaAbajo = False
        Me.IvaGrid.AsignarLayoutEdicion = True
        Me.IvaGrid.AsignarLayoutLectura = False
        Me.IvaGrid.BloquearEdicion = False
        Me.IvaGrid.DataSource = Me.IvaBindingSource
        Appearance63.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.IvaGrid.DisplayLayout.Appearance = Appearance63
        UltraGridColumn87.Header.VisiblePosition = 0
        UltraGridColumn88.Header.VisiblePosition = 1
        UltraGridColumn89.Header.VisiblePosition = 2
        UltraGridColumn90.Header.VisiblePosition = 3
        UltraGridBand14.Columns.AddRange(New Object() {UltraGridColumn87, UltraGridColumn88, UltraGridColumn89, UltraGridColumn90})
        Me.IvaGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand14)
        Me.IvaGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.IvaGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance64.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance64.ForeColor = System.Drawing.Color.Black
        Me.IvaGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance64
        Appearance65.BackColor = System.Drawing.Color.White
        Appearance65.ThemedElementAlpha = CType(3, Short)
        Me.IvaGrid.DisplayLayout.Override.FixedRowAppearance = Appearance65
        Appearance66.BackColor = System.Drawing.Color.White
        Appearance66.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance66.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance66.ThemedElementAlpha = CType(3, Short)
        Me.IvaGrid.DisplayLayout.Override.HeaderAppearance = Appearance66
        Appearance67.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.IvaGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance67
        Appearance68.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.IvaGrid.DisplayLayout.Override.RowAppearance = Appearance68
        Appearance69.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.IvaGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance69
        Appearance70.ThemedElementAlpha = CType(3, Short)
        ScrollBarLook13.Appearance = Appearance70
        Appearance71.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook13.ThumbAppearance = Appearance71
        Appearance72.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook13.TrackAppearance = Appearance72
        Me.IvaGrid.DisplayLayout.ScrollBarLook = ScrollBarLook13
        Me.IvaGrid.Location = New System.Drawing.Point(77, 34)
        Me.IvaGrid.Name = "GridIva"
        Me.IvaGrid.Size = New System.Drawing.Size(447, 256)
        Me.IvaGrid.TabIndex = 0
        '
        'IvaBindingSource
        '
        Me.IvaBindingSource.DataMember = "FK_Config_PGC_Ivas_Compra_Config_PGC_Compras"
        Me.IvaBindingSource.DataSource = Me.ConfigBindingSource
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox3)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(815, 422)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.GridFP)
        Me.GroupBox3.Location = New System.Drawing.Point(74, 64)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(666, 320)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        '
        'GridFP
        '
        Me.GridFP.ArribaAbajo = False
        Me.GridFP.AsignarLayoutEdicion = True
        Me.GridFP.AsignarLayoutLectura = False
        Me.GridFP.BloquearEdicion = False
        Me.GridFP.DataSource = Me.PaymentBindingSource
        Appearance73.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridFP.DisplayLayout.Appearance = Appearance73
        UltraGridColumn91.Header.VisiblePosition = 0
        UltraGridColumn92.Header.VisiblePosition = 1
        UltraGridColumn93.Header.VisiblePosition = 2
        UltraGridColumn1.Header.VisiblePosition = 4
        UltraGridColumn2.Header.VisiblePosition = 3
        UltraGridBand15.Columns.AddRange(New Object() {UltraGridColumn91, UltraGridColumn92, UltraGridColumn93, UltraGridColumn1, UltraGridColumn2})
        Me.GridFP.DisplayLayout.BandsSerializer.Add(UltraGridBand15)
        Me.GridFP.DisplayLayout.MaxColScrollRegions = 1
        Me.GridFP.DisplayLayout.MaxRowScrollRegions = 1
        Appearance74.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance74.ForeColor = System.Drawing.Color.Black
        Me.GridFP.DisplayLayout.Override.ActiveRowAppearance = Appearance74
        Appearance75.BackColor = System.Drawing.Color.White
        Appearance75.ThemedElementAlpha = CType(3, Short)
        Me.GridFP.DisplayLayout.Override.FixedRowAppearance = Appearance75
        Appearance76.BackColor = System.Drawing.Color.White
        Appearance76.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance76.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance76.ThemedElementAlpha = CType(3, Short)
        Me.GridFP.DisplayLayout.Override.HeaderAppearance = Appearance76
        Appearance77.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GridFP.DisplayLayout.Override.RowAlternateAppearance = Appearance77
        Appearance78.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridFP.DisplayLayout.Override.RowAppearance = Appearance78
        Appearance79.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridFP.DisplayLayout.Override.RowSelectorAppearance = Appearance79
        Appearance80.ThemedElementAlpha = CType(3, Short)
        ScrollBarLook14.Appearance = Appearance80
        Appearance81.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook14.ThumbAppearance = Appearance81
        Appearance82.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook14.TrackAppearance = Appearance82
        Me.GridFP.DisplayLayout.ScrollBarLook = ScrollBarLook14
        Me.GridFP.Location = New System.Drawing.Point(21, 45)
        Me.GridFP.Name = "GridFP"
        Me.GridFP.Size = New System.Drawing.Size(625, 239)
        Me.GridFP.TabIndex = 0
        '
        'PaymentBindingSource
        '
        Me.PaymentBindingSource.DataMember = "FK_Config_PGC_FormaPagos_Compras_Config_PGC_Compras"
        Me.PaymentBindingSource.DataSource = Me.ConfigBindingSource
        '
        'SageTabPage
        '
        Me.SageTabPage.Controls.Add(Me.GroupBox4)
        Me.SageTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.SageTabPage.Name = "UltraTabPageControl4"
        Me.SageTabPage.Size = New System.Drawing.Size(815, 422)
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.CodigoEmpresa)
        Me.GroupBox4.Controls.Add(Me.CodigoSeccion)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.CodigoDepartamento)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.CodigoProyecto)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.IdDelegacion)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.CodigoCanal)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(61, 30)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(690, 366)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Datos Adicionales para Sage200"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(138, 99)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 20)
        Me.Label6.TabIndex = 103
        Me.Label6.Text = "Empresa"
        '
        'CodigoEmpresa
        '
        Me.CodigoEmpresa.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CodigoEmpresa", True))
        Me.CodigoEmpresa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoEmpresa.Location = New System.Drawing.Point(292, 95)
        Me.CodigoEmpresa.Name = "CodigoEmpresa"
        Me.CodigoEmpresa.Size = New System.Drawing.Size(66, 21)
        Me.CodigoEmpresa.TabIndex = 102
        Me.CodigoEmpresa.Value = 0
        '
        'CodigoSeccion
        '
        Me.CodigoSeccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CodigoSeccion", True))
        Me.CodigoSeccion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoSeccion.Location = New System.Drawing.Point(292, 235)
        Me.CodigoSeccion.Name = "CodigoSeccion"
        Me.CodigoSeccion.Size = New System.Drawing.Size(248, 21)
        Me.CodigoSeccion.TabIndex = 101
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(138, 238)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 20)
        Me.Label5.TabIndex = 100
        Me.Label5.Text = "Código Sección"
        '
        'CodigoDepartamento
        '
        Me.CodigoDepartamento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CodigoDepartamento", True))
        Me.CodigoDepartamento.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoDepartamento.Location = New System.Drawing.Point(292, 207)
        Me.CodigoDepartamento.Name = "CodigoDepartamento"
        Me.CodigoDepartamento.Size = New System.Drawing.Size(248, 21)
        Me.CodigoDepartamento.TabIndex = 99
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(138, 210)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 20)
        Me.Label7.TabIndex = 98
        Me.Label7.Text = "Código Departamento"
        '
        'CodigoProyecto
        '
        Me.CodigoProyecto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CodigoProyecto", True))
        Me.CodigoProyecto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoProyecto.Location = New System.Drawing.Point(292, 179)
        Me.CodigoProyecto.Name = "CodigoProyecto"
        Me.CodigoProyecto.Size = New System.Drawing.Size(248, 21)
        Me.CodigoProyecto.TabIndex = 97
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(138, 182)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(102, 20)
        Me.Label8.TabIndex = 96
        Me.Label8.Text = "Código Proyecto"
        '
        'IdDelegacion
        '
        Me.IdDelegacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "IdDelegacion", True))
        Me.IdDelegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdDelegacion.Location = New System.Drawing.Point(292, 151)
        Me.IdDelegacion.Name = "IdDelegacion"
        Me.IdDelegacion.Size = New System.Drawing.Size(248, 21)
        Me.IdDelegacion.TabIndex = 95
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(138, 154)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(102, 20)
        Me.Label9.TabIndex = 94
        Me.Label9.Text = "Id Delegación"
        '
        'CodigoCanal
        '
        Me.CodigoCanal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CodigoCanal", True))
        Me.CodigoCanal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoCanal.Location = New System.Drawing.Point(292, 123)
        Me.CodigoCanal.Name = "CodigoCanal"
        Me.CodigoCanal.Size = New System.Drawing.Size(248, 21)
        Me.CodigoCanal.TabIndex = 93
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(138, 126)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(102, 20)
        Me.Label10.TabIndex = 92
        Me.Label10.Text = "Código Canal"
        '
        'MainTabControl
        '
        Appearance83.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance83
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance84.BackColorAlpha = CType(2, Short)
        Appearance84.BorderAlpha = CType(2, Short)
        Appearance84.ForegroundAlpha = CType(2, Short)
        Appearance84.ImageBackgroundAlpha = CType(2, Short)
        Appearance84.ThemedElementAlpha = CType(2, Short)
        Me.MainTabControl.Appearance = Appearance84
        Appearance85.BackColor = System.Drawing.Color.White
        Appearance85.BackColorAlpha = CType(2, Short)
        Appearance85.BorderAlpha = CType(2, Short)
        Appearance85.ForegroundAlpha = CType(2, Short)
        Appearance85.ImageBackgroundAlpha = CType(2, Short)
        Appearance85.ThemedElementAlpha = CType(2, Short)
        Me.MainTabControl.ClientAreaAppearance = Appearance85
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl3)
        Me.MainTabControl.Controls.Add(Me.SageTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(33, 53)
        Me.MainTabControl.Name = "TellaNoPestanya1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(819, 448)
        Me.MainTabControl.TabIndex = 30
        UltraTab4.TabPage = Me.UltraTabPageControl1
        UltraTab4.Text = "Datos Generales"
        UltraTab5.TabPage = Me.UltraTabPageControl2
        UltraTab5.Text = "Tablas de Iva"
        UltraTab6.TabPage = Me.UltraTabPageControl3
        UltraTab6.Text = "Formas de Pago"
        UltraTab7.TabPage = Me.SageTabPage
        UltraTab7.Text = "Config. Adicional Sage200"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab4, UltraTab5, UltraTab6, UltraTab7})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(815, 422)
        '
        'BottomToolStrip
        '
        Me.BottomToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.BottomToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BottomToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BottomToolStrip.Location = New System.Drawing.Point(0, 515)
        Me.BottomToolStrip.Name = "ToolStrip1"
        Me.BottomToolStrip.PaletaColor = Nothing
        Me.BottomToolStrip.Size = New System.Drawing.Size(882, 25)
        Me.BottomToolStrip.TabIndex = 92
        Me.BottomToolStrip.Text = "ToolStrip1"
        '
        'FormConfigPGCCompras
        '
        Me.ClientSize = New System.Drawing.Size(882, 540)
        Me.Name = "FormConfigPGCCompras"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Num_Serie_Compras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Proyecto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cod_Departametno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Serie_Compras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cta_Compras, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.IvaGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IvaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.GridFP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SageTabPage.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.CodigoEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoSeccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoDepartamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoProyecto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdDelegacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoCanal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Cta_Compras As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfigPGCCompras
    Friend WithEvents Serie_Compras As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BuscarTerminal As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Tipo_Traspaso As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Num_Serie_Compras As CapaUtil.TellaNoEditorTexto
    Friend WithEvents IvaGrid As CapaUtil.TellaNoGrid
    Friend WithEvents IvaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridFP As CapaUtil.TellaNoGrid
    Friend WithEvents PaymentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Proyecto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cod_Departametno As CapaUtil.TellaNoEditorTexto
    Friend WithEvents NumSerieComprasLabel As System.Windows.Forms.Label
    Friend WithEvents Cta_ComprasLabel As System.Windows.Forms.Label
    Friend WithEvents SerieLabel As System.Windows.Forms.Label
    Friend WithEvents ProyectoLabel As System.Windows.Forms.Label
    Friend WithEvents Cod_DepartametnoLabel As System.Windows.Forms.Label
    Friend WithEvents AplicarCtaPorArticulo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents BottomToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SageTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CodigoEmpresa As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoSeccion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CodigoDepartamento As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CodigoProyecto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents IdDelegacion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CodigoCanal As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
