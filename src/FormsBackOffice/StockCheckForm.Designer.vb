<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StockCheckForm
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DTComprobacion", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsStock")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsReales")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsDiferencia")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Trazabilidad")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PUC")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VUdsStock")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VUdsReales")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VUdsDiferencia")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ZeroOutButton = New CapaUtil.TellaNoBotonSinFoco
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ImportItemsButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ImportTycButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ReportsGroupBox = New System.Windows.Forms.GroupBox
        Me.SendStockCheckButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PrintStockCheckValuationButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PrintStockCheckButton = New CapaUtil.TellaNoBotonSinFoco
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CAProveedor = New CapaUtil.TellaNoLabelAsociado
        Me.SupplierSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.Label1 = New System.Windows.Forms.Label
        Me.SupplierEditor = New CapaUtil.TellaNoEditorNumerico
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StockDataSet = New CapaDatos_Stocks.DsStock
        Me.SearchDateButton = New CapaUtil.TellaNoBotonClick
        Me.BuscarAlmacen = New CapaUtil.TellaNoBotonClick
        Me.Almacen = New CapaUtil.TellaNoLabelFormat
        Me.Fecha = New CapaUtil.TellaNoLabelFormat
        Me.MotivoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.MotivoEditor = New CapaUtil.TellaNoEditorNumerico
        Me.MotivoLookup = New CapaUtil.TellaNoLabelAsociado
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.CAAlmacen = New CapaUtil.TellaNoLabelAsociado
        Me.Label2 = New System.Windows.Forms.Label
        Me.MinimizeButton = New CapaUtil.TellaNoBotonSinFoco
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.RegularizeButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ClearScreenButton = New CapaUtil.TellaNoBotonSinFoco
        Me.UG = New CapaUtil.TellaNoGrid
        Me.StockCheckBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LoadIntervalButton = New CapaUtil.TellaNoBotonSinFoco
        Me.LoadMovementsButton = New CapaUtil.TellaNoBotonSinFoco
        Me.LoadAllItemsButton = New CapaUtil.TellaNoBotonSinFoco
        Me.OtherDateGroupBox = New System.Windows.Forms.GroupBox
        Me.LoadIntervalOtherDateButton = New CapaUtil.TellaNoBotonSinFoco
        Me.LoadAllOtherDateButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ValidationErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ShowSalesWindowButton = New CapaUtil.TellaNoBotonBuscador
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.SalesWindowGroupBox = New System.Windows.Forms.GroupBox
        Me.CloseSalesWindowButton = New CapaUtil.TellaNoBotonBuscador
        Me.SalesTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.ReportsGroupBox.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SupplierEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotivoEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockCheckBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.OtherDateGroupBox.SuspendLayout()
        CType(Me.ValidationErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SalesWindowGroupBox.SuspendLayout()
        CType(Me.SalesTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(895, 567)
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.ZeroOutButton)
        Me.GroupBox5.Location = New System.Drawing.Point(468, 487)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(205, 56)
        Me.GroupBox5.TabIndex = 9
        Me.GroupBox5.TabStop = False
        '
        'ZeroOutButton
        '
        Me.ZeroOutButton.Appearance = Appearance1
        Me.ZeroOutButton.BackColor = System.Drawing.Color.Transparent
        Me.ZeroOutButton.ConHover = True
        Me.ZeroOutButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZeroOutButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ZeroOutButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZeroOutButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ZeroOutButton.Image = Nothing
        Me.ZeroOutButton.Location = New System.Drawing.Point(8, 14)
        Me.ZeroOutButton.Name = "btnPonerACero"
        Me.ZeroOutButton.PressedAppearance = Appearance1
        Me.ZeroOutButton.Size = New System.Drawing.Size(189, 35)
        Me.ZeroOutButton.TabIndex = 2
        Me.ZeroOutButton.Text = "Poner a Cero las Uds. Reales"
        Me.ZeroOutButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZeroOutButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.ImportItemsButton)
        Me.GroupBox3.Controls.Add(Me.ImportTycButton)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 487)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(453, 56)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        '
        'ImportItemsButton
        '
        Me.ImportItemsButton.Appearance = Appearance2
        Me.ImportItemsButton.BackColor = System.Drawing.Color.Transparent
        Me.ImportItemsButton.ConHover = True
        Me.ImportItemsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ImportItemsButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ImportItemsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportItemsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ImportItemsButton.Image = Nothing
        Me.ImportItemsButton.Location = New System.Drawing.Point(19, 14)
        Me.ImportItemsButton.Name = "TellaNoBotonSinFoco1"
        Me.ImportItemsButton.PressedAppearance = Appearance2
        Me.ImportItemsButton.Size = New System.Drawing.Size(176, 35)
        Me.ImportItemsButton.TabIndex = 2
        Me.ImportItemsButton.Text = "Importar Artículos de Fichero"
        Me.ImportItemsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImportItemsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ImportTycButton
        '
        Me.ImportTycButton.Appearance = Appearance3
        Me.ImportTycButton.BackColor = System.Drawing.Color.Transparent
        Me.ImportTycButton.ConHover = True
        Me.ImportTycButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ImportTycButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ImportTycButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportTycButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ImportTycButton.Image = Nothing
        Me.ImportTycButton.Location = New System.Drawing.Point(201, 14)
        Me.ImportTycButton.Name = "TellaNoBotonSinFoco3"
        Me.ImportTycButton.PressedAppearance = Appearance3
        Me.ImportTycButton.Size = New System.Drawing.Size(246, 35)
        Me.ImportTycButton.TabIndex = 3
        Me.ImportTycButton.Text = "Importar Artículos de TyC de Fichero"
        Me.ImportTycButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImportTycButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ReportsGroupBox
        '
        Me.ReportsGroupBox.BackColor = System.Drawing.Color.White
        Me.ReportsGroupBox.Controls.Add(Me.SendStockCheckButton)
        Me.ReportsGroupBox.Controls.Add(Me.PrintStockCheckValuationButton)
        Me.ReportsGroupBox.Controls.Add(Me.PrintStockCheckButton)
        Me.ReportsGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportsGroupBox.Location = New System.Drawing.Point(429, 312)
        Me.ReportsGroupBox.Name = "vebntana"
        Me.ReportsGroupBox.Size = New System.Drawing.Size(244, 173)
        Me.ReportsGroupBox.TabIndex = 7
        Me.ReportsGroupBox.TabStop = False
        '
        'SendStockCheckButton
        '
        Me.SendStockCheckButton.Appearance = Appearance4
        Me.SendStockCheckButton.BackColor = System.Drawing.Color.Transparent
        Me.SendStockCheckButton.ConHover = True
        Me.SendStockCheckButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SendStockCheckButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.SendStockCheckButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendStockCheckButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SendStockCheckButton.Image = Nothing
        Me.SendStockCheckButton.Location = New System.Drawing.Point(8, 112)
        Me.SendStockCheckButton.Name = "EnviarComprobacionStock"
        Me.SendStockCheckButton.PressedAppearance = Appearance4
        Me.SendStockCheckButton.Size = New System.Drawing.Size(228, 45)
        Me.SendStockCheckButton.TabIndex = 7
        Me.SendStockCheckButton.Text = "Enviar valoración Comprobación Stock"
        Me.SendStockCheckButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SendStockCheckButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'PrintStockCheckValuationButton
        '
        Me.PrintStockCheckValuationButton.Appearance = Appearance5
        Me.PrintStockCheckValuationButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintStockCheckValuationButton.ConHover = True
        Me.PrintStockCheckValuationButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintStockCheckValuationButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.PrintStockCheckValuationButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintStockCheckValuationButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.PrintStockCheckValuationButton.Image = Nothing
        Me.PrintStockCheckValuationButton.Location = New System.Drawing.Point(8, 68)
        Me.PrintStockCheckValuationButton.Name = "ImprimirComprobacionStock"
        Me.PrintStockCheckValuationButton.PressedAppearance = Appearance5
        Me.PrintStockCheckValuationButton.Size = New System.Drawing.Size(228, 35)
        Me.PrintStockCheckValuationButton.TabIndex = 6
        Me.PrintStockCheckValuationButton.Text = "Imp. Valoración Comprobación Stock"
        Me.PrintStockCheckValuationButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintStockCheckValuationButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'PrintStockCheckButton
        '
        Me.PrintStockCheckButton.Appearance = Appearance6
        Me.PrintStockCheckButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintStockCheckButton.ConHover = True
        Me.PrintStockCheckButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintStockCheckButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.PrintStockCheckButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintStockCheckButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.PrintStockCheckButton.Image = Nothing
        Me.PrintStockCheckButton.Location = New System.Drawing.Point(8, 24)
        Me.PrintStockCheckButton.Name = "Imprimir"
        Me.PrintStockCheckButton.PressedAppearance = Appearance6
        Me.PrintStockCheckButton.Size = New System.Drawing.Size(228, 35)
        Me.PrintStockCheckButton.TabIndex = 5
        Me.PrintStockCheckButton.Text = "Imp. Comprobación Stock"
        Me.PrintStockCheckButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintStockCheckButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.CAProveedor)
        Me.GroupBox1.Controls.Add(Me.SupplierSearchButton)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.SupplierEditor)
        Me.GroupBox1.Controls.Add(Me.SearchDateButton)
        Me.GroupBox1.Controls.Add(Me.BuscarAlmacen)
        Me.GroupBox1.Controls.Add(Me.Almacen)
        Me.GroupBox1.Controls.Add(Me.Fecha)
        Me.GroupBox1.Controls.Add(Me.MotivoBuscar)
        Me.GroupBox1.Controls.Add(Me.MotivoEditor)
        Me.GroupBox1.Controls.Add(Me.MotivoLookup)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.CAAlmacen)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(862, 78)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'CAProveedor
        '
        Me.CAProveedor.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CAProveedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CAProveedor.Cfg01_ControlEnlace = Nothing
        Me.CAProveedor.cfg02_TablaLectura = Nothing
        Me.CAProveedor.cfg03_ColumnaLectura = Nothing
        Me.CAProveedor.cfg04_ColumnaMostrar = Nothing
        Me.CAProveedor.Location = New System.Drawing.Point(670, 50)
        Me.CAProveedor.Name = "CAProveedor"
        Me.CAProveedor.Size = New System.Drawing.Size(186, 21)
        Me.CAProveedor.TabIndex = 414
        Me.CAProveedor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CAProveedor.UseMnemonic = False
        '
        'SupplierSearchButton
        '
        Me.SupplierSearchButton.CausesValidation = False
        Me.SupplierSearchButton.Cfg01_ControlEnlace = Nothing
        Me.SupplierSearchButton.Cfg02_TablaSQL = Nothing
        Me.SupplierSearchButton.Cfg03_ColumnasSQL = "*"
        Me.SupplierSearchButton.Cfg04_WhereSQL = ""
        Me.SupplierSearchButton.Cfg05_OrderBySQL = ""
        Me.SupplierSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.SupplierSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierSearchButton.Location = New System.Drawing.Point(639, 50)
        Me.SupplierSearchButton.Name = "ProveedorBuscar"
        Me.SupplierSearchButton.Size = New System.Drawing.Size(25, 20)
        Me.SupplierSearchButton.TabIndex = 413
        Me.SupplierSearchButton.TabStop = False
        Me.SupplierSearchButton.Text = "..."
        Me.SupplierSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SupplierSearchButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(487, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 15)
        Me.Label1.TabIndex = 412
        Me.Label1.Text = "Proveedor"
        '
        'SupplierEditor
        '
        Me.SupplierEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Proveedor", True))
        Me.SupplierEditor.Location = New System.Drawing.Point(567, 50)
        Me.SupplierEditor.Name = "txtProveedor"
        Me.SupplierEditor.Size = New System.Drawing.Size(66, 22)
        Me.SupplierEditor.TabIndex = 411
        Me.SupplierEditor.Value = Nothing
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "DTComprobacionCabe"
        Me.HeaderBindingSource.DataSource = Me.StockDataSet
        '
        'StockDataSet
        '
        Me.StockDataSet.DataSetName = "DsStock"
        Me.StockDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SearchDateButton
        '
        Me.SearchDateButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchDateButton.CausesValidation = False
        Me.SearchDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchDateButton.Location = New System.Drawing.Point(687, 19)
        Me.SearchDateButton.Name = "BuscarFecha"
        Me.SearchDateButton.Size = New System.Drawing.Size(26, 21)
        Me.SearchDateButton.TabIndex = 407
        Me.SearchDateButton.TabStop = False
        Me.SearchDateButton.Text = "..."
        Me.SearchDateButton.UseVisualStyleBackColor = True
        '
        'BuscarAlmacen
        '
        Me.BuscarAlmacen.BackColor = System.Drawing.Color.Transparent
        Me.BuscarAlmacen.CausesValidation = False
        Me.BuscarAlmacen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarAlmacen.Location = New System.Drawing.Point(152, 17)
        Me.BuscarAlmacen.Name = "BuscarAlmacen"
        Me.BuscarAlmacen.Size = New System.Drawing.Size(26, 21)
        Me.BuscarAlmacen.TabIndex = 408
        Me.BuscarAlmacen.TabStop = False
        Me.BuscarAlmacen.Text = "..."
        Me.BuscarAlmacen.UseVisualStyleBackColor = True
        '
        'Almacen
        '
        Me.Almacen.BackColor = System.Drawing.Color.LightGray
        Me.Almacen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Almacen.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Almacen", True))
        Me.Almacen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Almacen.Location = New System.Drawing.Point(80, 17)
        Me.Almacen.Name = "Almacen"
        Me.Almacen.Size = New System.Drawing.Size(66, 21)
        Me.Almacen.TabIndex = 410
        Me.Almacen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Almacen.Value = Nothing
        Me.Almacen.VerFechaLimite = New Date(CType(0, Long))
        '
        'Fecha
        '
        Me.Fecha.BackColor = System.Drawing.Color.LightGray
        Me.Fecha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fecha.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Fecha", True))
        Me.Fecha.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha.Location = New System.Drawing.Point(567, 19)
        Me.Fecha.Name = "Fecha"
        Me.Fecha.Size = New System.Drawing.Size(114, 21)
        Me.Fecha.TabIndex = 409
        Me.Fecha.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Fecha.Value = Nothing
        Me.Fecha.VerFechaLimite = New Date(CType(0, Long))
        '
        'MotivoBuscar
        '
        Me.MotivoBuscar.CausesValidation = False
        Me.MotivoBuscar.Cfg01_ControlEnlace = Nothing
        Me.MotivoBuscar.Cfg02_TablaSQL = Nothing
        Me.MotivoBuscar.Cfg03_ColumnasSQL = "*"
        Me.MotivoBuscar.Cfg04_WhereSQL = ""
        Me.MotivoBuscar.Cfg05_OrderBySQL = ""
        Me.MotivoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.MotivoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotivoBuscar.Location = New System.Drawing.Point(152, 48)
        Me.MotivoBuscar.Name = "MotivoBuscar"
        Me.MotivoBuscar.Size = New System.Drawing.Size(25, 20)
        Me.MotivoBuscar.TabIndex = 406
        Me.MotivoBuscar.TabStop = False
        Me.MotivoBuscar.Text = "..."
        Me.MotivoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MotivoBuscar.UseVisualStyleBackColor = True
        '
        'MotivoEditor
        '
        Me.MotivoEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Motivo", True))
        Me.MotivoEditor.Location = New System.Drawing.Point(80, 47)
        Me.MotivoEditor.Name = "txtMotivo"
        Me.MotivoEditor.Size = New System.Drawing.Size(51, 22)
        Me.MotivoEditor.TabIndex = 5
        Me.MotivoEditor.Value = Nothing
        '
        'MotivoLookup
        '
        Me.MotivoLookup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MotivoLookup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MotivoLookup.Cfg01_ControlEnlace = Nothing
        Me.MotivoLookup.cfg02_TablaLectura = Nothing
        Me.MotivoLookup.cfg03_ColumnaLectura = Nothing
        Me.MotivoLookup.cfg04_ColumnaMostrar = Nothing
        Me.MotivoLookup.Location = New System.Drawing.Point(184, 47)
        Me.MotivoLookup.Name = "CAMotivo"
        Me.MotivoLookup.Size = New System.Drawing.Size(289, 21)
        Me.MotivoLookup.TabIndex = 402
        Me.MotivoLookup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MotivoLookup.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(11, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 15)
        Me.Label4.TabIndex = 399
        Me.Label4.Text = "Motivo"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(487, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 15)
        Me.Label3.TabIndex = 397
        Me.Label3.Text = "Fecha"
        '
        'CAAlmacen
        '
        Me.CAAlmacen.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CAAlmacen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CAAlmacen.Cfg01_ControlEnlace = Nothing
        Me.CAAlmacen.cfg02_TablaLectura = Nothing
        Me.CAAlmacen.cfg03_ColumnaLectura = Nothing
        Me.CAAlmacen.cfg04_ColumnaMostrar = Nothing
        Me.CAAlmacen.Location = New System.Drawing.Point(184, 16)
        Me.CAAlmacen.Name = "CAAlmacen"
        Me.CAAlmacen.Size = New System.Drawing.Size(289, 21)
        Me.CAAlmacen.TabIndex = 396
        Me.CAAlmacen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CAAlmacen.UseMnemonic = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Almacén"
        '
        'MinimizeButton
        '
        Me.MinimizeButton.Appearance = Appearance7
        Me.MinimizeButton.BackColor = System.Drawing.Color.Transparent
        Me.MinimizeButton.ConHover = True
        Me.MinimizeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MinimizeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimizeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.MinimizeButton.Image = Nothing
        Me.MinimizeButton.Location = New System.Drawing.Point(28, 135)
        Me.MinimizeButton.Name = "btnMinimizar"
        Me.MinimizeButton.PressedAppearance = Appearance7
        Me.MinimizeButton.Size = New System.Drawing.Size(146, 35)
        Me.MinimizeButton.TabIndex = 6
        Me.MinimizeButton.Text = "Minimizar"
        Me.MinimizeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MinimizeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        Me.MinimizeButton.Visible = False
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance8
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(29, 55)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance8
        Me.HelpButton.Size = New System.Drawing.Size(146, 35)
        Me.HelpButton.TabIndex = 5
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'RegularizeButton
        '
        Me.RegularizeButton.Appearance = Appearance9
        Me.RegularizeButton.BackColor = System.Drawing.Color.Transparent
        Me.RegularizeButton.ConHover = True
        Me.RegularizeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RegularizeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegularizeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.RegularizeButton.Image = Nothing
        Me.RegularizeButton.Location = New System.Drawing.Point(29, 15)
        Me.RegularizeButton.Name = "btnRegularizar"
        Me.RegularizeButton.PressedAppearance = Appearance9
        Me.RegularizeButton.Size = New System.Drawing.Size(146, 35)
        Me.RegularizeButton.TabIndex = 2
        Me.RegularizeButton.Text = "Regularizar"
        Me.RegularizeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RegularizeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance10
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorIzquierda
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(29, 187)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance10
        Me.ExitButton.Size = New System.Drawing.Size(146, 39)
        Me.ExitButton.TabIndex = 4
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'ClearScreenButton
        '
        Me.ClearScreenButton.Appearance = Appearance11
        Me.ClearScreenButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearScreenButton.ConHover = True
        Me.ClearScreenButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearScreenButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearScreenButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ClearScreenButton.Image = Nothing
        Me.ClearScreenButton.Location = New System.Drawing.Point(28, 95)
        Me.ClearScreenButton.Name = "btnBorrarPantalla"
        Me.ClearScreenButton.PressedAppearance = Appearance11
        Me.ClearScreenButton.Size = New System.Drawing.Size(146, 35)
        Me.ClearScreenButton.TabIndex = 3
        Me.ClearScreenButton.Text = "Borrar Pantalla"
        Me.ClearScreenButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearScreenButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'UG
        '
        Me.UG.ArribaAbajo = False
        Me.UG.AsignarLayoutEdicion = True
        Me.UG.AsignarLayoutLectura = False
        Me.UG.BloquearEdicion = False
        Me.UG.DataSource = Me.StockCheckBindingSource
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Appearance = Appearance12
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn5.Header.VisiblePosition = 5
        UltraGridColumn6.Header.VisiblePosition = 6
        UltraGridColumn7.Header.VisiblePosition = 2
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12})
        Me.UG.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UG.DisplayLayout.MaxColScrollRegions = 1
        Me.UG.DisplayLayout.MaxRowScrollRegions = 1
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance13.ForeColor = System.Drawing.Color.Black
        Me.UG.DisplayLayout.Override.ActiveRowAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.UG.DisplayLayout.Override.FixedRowAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.White
        Appearance15.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance15.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Appearance15.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.UG.DisplayLayout.Override.HeaderAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowAlternateAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowSelectorAppearance = Appearance18
        Appearance19.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        ScrollBarLook1.Appearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance21
        Me.UG.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.UG.Location = New System.Drawing.Point(9, 86)
        Me.UG.Name = "UG"
        Me.UG.Size = New System.Drawing.Size(862, 220)
        Me.UG.TabIndex = 6
        '
        'StockCheckBindingSource
        '
        Me.StockCheckBindingSource.DataMember = "DTComprobacion"
        Me.StockCheckBindingSource.DataSource = Me.StockDataSet
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.LoadIntervalButton)
        Me.GroupBox2.Controls.Add(Me.LoadMovementsButton)
        Me.GroupBox2.Controls.Add(Me.LoadAllItemsButton)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(9, 312)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(215, 173)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Carga de Artículos a Fecha de Hoy"
        '
        'LoadIntervalButton
        '
        Me.LoadIntervalButton.Appearance = Appearance22
        Me.LoadIntervalButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadIntervalButton.ConHover = True
        Me.LoadIntervalButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadIntervalButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.LoadIntervalButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadIntervalButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.LoadIntervalButton.Image = Nothing
        Me.LoadIntervalButton.Location = New System.Drawing.Point(19, 112)
        Me.LoadIntervalButton.Name = "btnCarga5"
        Me.LoadIntervalButton.PressedAppearance = Appearance22
        Me.LoadIntervalButton.Size = New System.Drawing.Size(176, 35)
        Me.LoadIntervalButton.TabIndex = 3
        Me.LoadIntervalButton.Text = "Cargar Intervalo"
        Me.LoadIntervalButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadIntervalButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'LoadMovementsButton
        '
        Me.LoadMovementsButton.Appearance = Appearance23
        Me.LoadMovementsButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadMovementsButton.ConHover = True
        Me.LoadMovementsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadMovementsButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.LoadMovementsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadMovementsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.LoadMovementsButton.Image = Nothing
        Me.LoadMovementsButton.Location = New System.Drawing.Point(19, 68)
        Me.LoadMovementsButton.Name = "btnCarga2"
        Me.LoadMovementsButton.PressedAppearance = Appearance23
        Me.LoadMovementsButton.Size = New System.Drawing.Size(176, 35)
        Me.LoadMovementsButton.TabIndex = 1
        Me.LoadMovementsButton.Text = "Cargar Artículos con Movim."
        Me.LoadMovementsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadMovementsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'LoadAllItemsButton
        '
        Me.LoadAllItemsButton.Appearance = Appearance24
        Me.LoadAllItemsButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadAllItemsButton.ConHover = True
        Me.LoadAllItemsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadAllItemsButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.LoadAllItemsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadAllItemsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.LoadAllItemsButton.Image = Nothing
        Me.LoadAllItemsButton.Location = New System.Drawing.Point(19, 24)
        Me.LoadAllItemsButton.Name = "btnCarga1"
        Me.LoadAllItemsButton.PressedAppearance = Appearance24
        Me.LoadAllItemsButton.Size = New System.Drawing.Size(176, 35)
        Me.LoadAllItemsButton.TabIndex = 0
        Me.LoadAllItemsButton.Text = "Cargar Todos los Artículos"
        Me.LoadAllItemsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadAllItemsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'OtherDateGroupBox
        '
        Me.OtherDateGroupBox.BackColor = System.Drawing.Color.White
        Me.OtherDateGroupBox.Controls.Add(Me.LoadIntervalOtherDateButton)
        Me.OtherDateGroupBox.Controls.Add(Me.LoadAllOtherDateButton)
        Me.OtherDateGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherDateGroupBox.Location = New System.Drawing.Point(230, 312)
        Me.OtherDateGroupBox.Name = "GroupBoxOtraFecha"
        Me.OtherDateGroupBox.Size = New System.Drawing.Size(193, 173)
        Me.OtherDateGroupBox.TabIndex = 4
        Me.OtherDateGroupBox.TabStop = False
        Me.OtherDateGroupBox.Text = "Carga de Artículos con Stock de otra Fecha"
        '
        'LoadIntervalOtherDateButton
        '
        Me.LoadIntervalOtherDateButton.Appearance = Appearance25
        Me.LoadIntervalOtherDateButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadIntervalOtherDateButton.ConHover = True
        Me.LoadIntervalOtherDateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadIntervalOtherDateButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.LoadIntervalOtherDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadIntervalOtherDateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.LoadIntervalOtherDateButton.Image = Nothing
        Me.LoadIntervalOtherDateButton.Location = New System.Drawing.Point(16, 95)
        Me.LoadIntervalOtherDateButton.Name = "btnCarga4"
        Me.LoadIntervalOtherDateButton.PressedAppearance = Appearance25
        Me.LoadIntervalOtherDateButton.Size = New System.Drawing.Size(165, 35)
        Me.LoadIntervalOtherDateButton.TabIndex = 2
        Me.LoadIntervalOtherDateButton.Text = "Cargar Intervalo"
        Me.LoadIntervalOtherDateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadIntervalOtherDateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'LoadAllOtherDateButton
        '
        Me.LoadAllOtherDateButton.Appearance = Appearance26
        Me.LoadAllOtherDateButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadAllOtherDateButton.ConHover = True
        Me.LoadAllOtherDateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadAllOtherDateButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.LoadAllOtherDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadAllOtherDateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.LoadAllOtherDateButton.Image = Nothing
        Me.LoadAllOtherDateButton.Location = New System.Drawing.Point(16, 54)
        Me.LoadAllOtherDateButton.Name = "btnCarga3"
        Me.LoadAllOtherDateButton.PressedAppearance = Appearance26
        Me.LoadAllOtherDateButton.Size = New System.Drawing.Size(165, 35)
        Me.LoadAllOtherDateButton.TabIndex = 1
        Me.LoadAllOtherDateButton.Text = "Cargar Todos los Artículos"
        Me.LoadAllOtherDateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadAllOtherDateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ValidationErrorProvider
        '
        Me.ValidationErrorProvider.ContainerControl = Me
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.Controls.Add(Me.ShowSalesWindowButton)
        Me.Panel1.Controls.Add(Me.MinimizeButton)
        Me.Panel1.Controls.Add(Me.RegularizeButton)
        Me.Panel1.Controls.Add(Me.HelpButton)
        Me.Panel1.Controls.Add(Me.ClearScreenButton)
        Me.Panel1.Controls.Add(Me.ExitButton)
        Me.Panel1.Location = New System.Drawing.Point(679, 312)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(202, 240)
        Me.Panel1.TabIndex = 10
        '
        'ShowSalesWindowButton
        '
        Me.ShowSalesWindowButton.CausesValidation = False
        Me.ShowSalesWindowButton.Cfg01_ControlEnlace = Nothing
        Me.ShowSalesWindowButton.Cfg02_TablaSQL = Nothing
        Me.ShowSalesWindowButton.Cfg03_ColumnasSQL = "*"
        Me.ShowSalesWindowButton.Cfg04_WhereSQL = ""
        Me.ShowSalesWindowButton.Cfg05_OrderBySQL = ""
        Me.ShowSalesWindowButton.Cfg06_Enlazado_A_Clave = False
        Me.ShowSalesWindowButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowSalesWindowButton.Location = New System.Drawing.Point(164, 159)
        Me.ShowSalesWindowButton.Name = "MostrarVentana"
        Me.ShowSalesWindowButton.Size = New System.Drawing.Size(35, 22)
        Me.ShowSalesWindowButton.TabIndex = 92
        Me.ShowSalesWindowButton.TabStop = False
        Me.ShowSalesWindowButton.Text = ". . ."
        Me.ShowSalesWindowButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ShowSalesWindowButton.UseVisualStyleBackColor = True
        Me.ShowSalesWindowButton.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.SalesWindowGroupBox)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.GroupBox5)
        Me.Panel2.Controls.Add(Me.OtherDateGroupBox)
        Me.Panel2.Controls.Add(Me.GroupBox3)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.ReportsGroupBox)
        Me.Panel2.Controls.Add(Me.UG)
        Me.Panel2.Location = New System.Drawing.Point(8, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(881, 553)
        Me.Panel2.TabIndex = 11
        '
        'SalesWindowGroupBox
        '
        Me.SalesWindowGroupBox.BackColor = System.Drawing.Color.White
        Me.SalesWindowGroupBox.Controls.Add(Me.CloseSalesWindowButton)
        Me.SalesWindowGroupBox.Controls.Add(Me.SalesTextEditor)
        Me.SalesWindowGroupBox.Location = New System.Drawing.Point(4, 279)
        Me.SalesWindowGroupBox.Name = "VentanaVentas"
        Me.SalesWindowGroupBox.Size = New System.Drawing.Size(669, 267)
        Me.SalesWindowGroupBox.TabIndex = 11
        Me.SalesWindowGroupBox.TabStop = False
        Me.SalesWindowGroupBox.Visible = False
        '
        'CloseSalesWindowButton
        '
        Me.CloseSalesWindowButton.CausesValidation = False
        Me.CloseSalesWindowButton.Cfg01_ControlEnlace = Nothing
        Me.CloseSalesWindowButton.Cfg02_TablaSQL = Nothing
        Me.CloseSalesWindowButton.Cfg03_ColumnasSQL = "*"
        Me.CloseSalesWindowButton.Cfg04_WhereSQL = ""
        Me.CloseSalesWindowButton.Cfg05_OrderBySQL = ""
        Me.CloseSalesWindowButton.Cfg06_Enlazado_A_Clave = False
        Me.CloseSalesWindowButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseSalesWindowButton.Location = New System.Drawing.Point(626, 29)
        Me.CloseSalesWindowButton.Name = "CerrarVentana"
        Me.CloseSalesWindowButton.Size = New System.Drawing.Size(35, 22)
        Me.CloseSalesWindowButton.TabIndex = 91
        Me.CloseSalesWindowButton.TabStop = False
        Me.CloseSalesWindowButton.Text = "X"
        Me.CloseSalesWindowButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CloseSalesWindowButton.UseVisualStyleBackColor = True
        '
        'SalesTextEditor
        '
        Me.SalesTextEditor.Location = New System.Drawing.Point(6, 20)
        Me.SalesTextEditor.Multiline = True
        Me.SalesTextEditor.Name = "TextoVentas"
        Me.SalesTextEditor.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.SalesTextEditor.Size = New System.Drawing.Size(618, 231)
        Me.SalesTextEditor.TabIndex = 90
        '
        'StockCheckForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(895, 567)
        Me.Name = "FormComprobacionStock"
        Me.ShowInTaskbar = False
        Me.Text = "COMPROBACIÓN DE STOCK (INVENTARIOS)"
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ReportsGroupBox.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SupplierEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotivoEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockCheckBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.OtherDateGroupBox.ResumeLayout(False)
        CType(Me.ValidationErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.SalesWindowGroupBox.ResumeLayout(False)
        Me.SalesWindowGroupBox.PerformLayout()
        CType(Me.SalesTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CAAlmacen As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MotivoLookup As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents OtherDateGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents LoadMovementsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LoadAllItemsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LoadIntervalOtherDateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LoadAllOtherDateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClearScreenButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RegularizeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents StockDataSet As CapaDatos_Stocks.DsStock
    Friend WithEvents UG As CapaUtil.TellaNoGrid
    Friend WithEvents StockCheckBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MotivoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ImportItemsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MotivoEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ValidationErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents ReportsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PrintStockCheckButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PrintStockCheckValuationButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SendStockCheckButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SearchDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents BuscarAlmacen As CapaUtil.TellaNoBotonClick
    Friend WithEvents Almacen As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Fecha As CapaUtil.TellaNoLabelFormat
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ImportTycButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LoadIntervalButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ZeroOutButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MinimizeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CAProveedor As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SupplierSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SupplierEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SalesWindowGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SalesTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CloseSalesWindowButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ShowSalesWindowButton As CapaUtil.TellaNoBotonBuscador

End Class
