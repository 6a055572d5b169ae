<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PurchaseNoteExportForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha3 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SeriesTextEditor2 = New CapaUtil.TellaNoEditorTexto()
        Me.SeriesTextEditor1 = New CapaUtil.TellaNoEditorTexto()
        Me.ToDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.FromDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.RouteDisplay = New CapaUtil.TellaNoLabelAsociado()
        Me.RouteBrowseButton = New CapaUtil.TellaNoBotonClick()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SecondTypeLookupButton = New CapaUtil.TellaNoBotonBuscador()
        Me.SecondTypeLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.SecondTypeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.FirstTypeLookupButton = New CapaUtil.TellaNoBotonBuscador()
        Me.FirstTypeLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.FirstTypeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SupplierLookupButton2 = New CapaUtil.TellaNoBotonBuscador()
        Me.SupplierLabel2 = New CapaUtil.TellaNoLabelAsociado()
        Me.SupplierEditor2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SupplierLookupButton1 = New CapaUtil.TellaNoBotonBuscador()
        Me.SupplierLabel1 = New CapaUtil.TellaNoLabelAsociado()
        Me.SupplierEditor1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SeriesLabel1 = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SeriesLookupButton1 = New CapaUtil.TellaNoBotonBuscador()
        Me.CodeEditor2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SeriesLabel2 = New CapaUtil.TellaNoLabelAsociado()
        Me.CodeEditor1 = New CapaUtil.TellaNoEditorNumerico()
        Me.SeriesLookupButton2 = New CapaUtil.TellaNoBotonBuscador()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ShippingStatusLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.ExportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExportFolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.SeparatorEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SeriesTextEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesTextEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecondTypeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirstTypeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExportButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 351)
        Me.PanelPie.Size = New System.Drawing.Size(964, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ShippingStatusLabel)
        Me.PanelPpal.Controls.Add(Me.GroupBox1)
        Me.PanelPpal.Size = New System.Drawing.Size(964, 420)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ShippingStatusLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.SeparatorEditor)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.SeriesTextEditor2)
        Me.GroupBox1.Controls.Add(Me.SeriesTextEditor1)
        Me.GroupBox1.Controls.Add(Me.ToDateEditor)
        Me.GroupBox1.Controls.Add(Me.FromDateEditor)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.RouteDisplay)
        Me.GroupBox1.Controls.Add(Me.RouteBrowseButton)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.SecondTypeLookupButton)
        Me.GroupBox1.Controls.Add(Me.SecondTypeLabel)
        Me.GroupBox1.Controls.Add(Me.SecondTypeEditor)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.FirstTypeLookupButton)
        Me.GroupBox1.Controls.Add(Me.FirstTypeLabel)
        Me.GroupBox1.Controls.Add(Me.FirstTypeEditor)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.SupplierLookupButton2)
        Me.GroupBox1.Controls.Add(Me.SupplierLabel2)
        Me.GroupBox1.Controls.Add(Me.SupplierEditor2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.SupplierLookupButton1)
        Me.GroupBox1.Controls.Add(Me.SupplierLabel1)
        Me.GroupBox1.Controls.Add(Me.SupplierEditor1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.SeriesLabel1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.SeriesLookupButton1)
        Me.GroupBox1.Controls.Add(Me.CodeEditor2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.SeriesLabel2)
        Me.GroupBox1.Controls.Add(Me.CodeEditor1)
        Me.GroupBox1.Controls.Add(Me.SeriesLookupButton2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(5, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(955, 290)
        Me.GroupBox1.TabIndex = 466
        Me.GroupBox1.TabStop = False
        '
        'SeriesTextEditor2
        '
        Me.SeriesTextEditor2.Location = New System.Drawing.Point(122, 45)
        Me.SeriesTextEditor2.Name = "UMSerie2"
        Me.SeriesTextEditor2.Size = New System.Drawing.Size(72, 22)
        Me.SeriesTextEditor2.TabIndex = 481
        '
        'SeriesTextEditor1
        '
        Me.SeriesTextEditor1.Location = New System.Drawing.Point(122, 14)
        Me.SeriesTextEditor1.Name = "UMSerie1"
        Me.SeriesTextEditor1.Size = New System.Drawing.Size(72, 22)
        Me.SeriesTextEditor1.TabIndex = 480
        '
        'ToDateEditor
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.ToDateEditor.Appearance = Appearance5
        Me.ToDateEditor.DataFilter = zFiltroGridFecha2
        Me.ToDateEditor.Location = New System.Drawing.Point(122, 117)
        Me.ToDateEditor.Name = "EFecha2"
        Me.ToDateEditor.Size = New System.Drawing.Size(106, 22)
        Me.ToDateEditor.TabIndex = 479
        '
        'FromDateEditor
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorDisabled = System.Drawing.Color.White
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.FromDateEditor.Appearance = Appearance6
        Me.FromDateEditor.DataFilter = zFiltroGridFecha3
        Me.FromDateEditor.Location = New System.Drawing.Point(122, 87)
        Me.FromDateEditor.Name = "EFecha1"
        Me.FromDateEditor.Size = New System.Drawing.Size(106, 22)
        Me.FromDateEditor.TabIndex = 478
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 124)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 15)
        Me.Label10.TabIndex = 477
        Me.Label10.Text = "A Fecha Alba."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(16, 94)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 15)
        Me.Label11.TabIndex = 476
        Me.Label11.Text = "De Fecha Alba."
        '
        'RouteDisplay
        '
        Me.RouteDisplay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RouteDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RouteDisplay.Cfg01_ControlEnlace = Nothing
        Me.RouteDisplay.cfg02_TablaLectura = Nothing
        Me.RouteDisplay.cfg03_ColumnaLectura = Nothing
        Me.RouteDisplay.cfg04_ColumnaMostrar = Nothing
        Me.RouteDisplay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RouteDisplay.Location = New System.Drawing.Point(135, 247)
        Me.RouteDisplay.Name = "lblRuta"
        Me.RouteDisplay.Size = New System.Drawing.Size(483, 21)
        Me.RouteDisplay.TabIndex = 475
        Me.RouteDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RouteDisplay.UseMnemonic = False
        '
        'RouteBrowseButton
        '
        Me.RouteBrowseButton.CausesValidation = False
        Me.RouteBrowseButton.Location = New System.Drawing.Point(633, 247)
        Me.RouteBrowseButton.Name = "btnRuta"
        Me.RouteBrowseButton.Size = New System.Drawing.Size(30, 23)
        Me.RouteBrowseButton.TabIndex = 474
        Me.RouteBrowseButton.TabStop = False
        Me.RouteBrowseButton.Text = "..."
        Me.RouteBrowseButton.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 251)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 15)
        Me.Label9.TabIndex = 472
        Me.Label9.Text = "Ruta Exportación"
        '
        'SecondTypeLookupButton
        '
        Me.SecondTypeLookupButton.CausesValidation = False
        Me.SecondTypeLookupButton.Cfg01_ControlEnlace = Nothing
        Me.SecondTypeLookupButton.Cfg02_TablaSQL = Nothing
        Me.SecondTypeLookupButton.Cfg03_ColumnasSQL = "*"
        Me.SecondTypeLookupButton.Cfg04_WhereSQL = ""
        Me.SecondTypeLookupButton.Cfg05_OrderBySQL = ""
        Me.SecondTypeLookupButton.Cfg06_Enlazado_A_Clave = False
        Me.SecondTypeLookupButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondTypeLookupButton.Location = New System.Drawing.Point(203, 200)
        Me.SecondTypeLookupButton.Name = "TipoBuscar2"
        Me.SecondTypeLookupButton.Size = New System.Drawing.Size(25, 22)
        Me.SecondTypeLookupButton.TabIndex = 471
        Me.SecondTypeLookupButton.TabStop = False
        Me.SecondTypeLookupButton.Text = "..."
        Me.SecondTypeLookupButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SecondTypeLookupButton.UseVisualStyleBackColor = True
        '
        'SecondTypeLabel
        '
        Me.SecondTypeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SecondTypeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecondTypeLabel.Cfg01_ControlEnlace = Nothing
        Me.SecondTypeLabel.cfg02_TablaLectura = Nothing
        Me.SecondTypeLabel.cfg03_ColumnaLectura = Nothing
        Me.SecondTypeLabel.cfg04_ColumnaMostrar = Nothing
        Me.SecondTypeLabel.Location = New System.Drawing.Point(234, 200)
        Me.SecondTypeLabel.Name = "CATipo2"
        Me.SecondTypeLabel.Size = New System.Drawing.Size(210, 21)
        Me.SecondTypeLabel.TabIndex = 470
        Me.SecondTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SecondTypeLabel.UseMnemonic = False
        '
        'SecondTypeEditor
        '
        Me.SecondTypeEditor.Location = New System.Drawing.Point(122, 200)
        Me.SecondTypeEditor.Name = "UMTipo2"
        Me.SecondTypeEditor.Size = New System.Drawing.Size(75, 22)
        Me.SecondTypeEditor.TabIndex = 469
        Me.SecondTypeEditor.Value = Nothing
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 204)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 15)
        Me.Label7.TabIndex = 468
        Me.Label7.Text = "Al Tipo Alba."
        '
        'FirstTypeLookupButton
        '
        Me.FirstTypeLookupButton.CausesValidation = False
        Me.FirstTypeLookupButton.Cfg01_ControlEnlace = Nothing
        Me.FirstTypeLookupButton.Cfg02_TablaSQL = Nothing
        Me.FirstTypeLookupButton.Cfg03_ColumnasSQL = "*"
        Me.FirstTypeLookupButton.Cfg04_WhereSQL = ""
        Me.FirstTypeLookupButton.Cfg05_OrderBySQL = ""
        Me.FirstTypeLookupButton.Cfg06_Enlazado_A_Clave = False
        Me.FirstTypeLookupButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstTypeLookupButton.Location = New System.Drawing.Point(203, 172)
        Me.FirstTypeLookupButton.Name = "TipoBuscar1"
        Me.FirstTypeLookupButton.Size = New System.Drawing.Size(25, 20)
        Me.FirstTypeLookupButton.TabIndex = 467
        Me.FirstTypeLookupButton.TabStop = False
        Me.FirstTypeLookupButton.Text = "..."
        Me.FirstTypeLookupButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FirstTypeLookupButton.UseVisualStyleBackColor = True
        '
        'FirstTypeLabel
        '
        Me.FirstTypeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FirstTypeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirstTypeLabel.Cfg01_ControlEnlace = Nothing
        Me.FirstTypeLabel.cfg02_TablaLectura = Nothing
        Me.FirstTypeLabel.cfg03_ColumnaLectura = Nothing
        Me.FirstTypeLabel.cfg04_ColumnaMostrar = Nothing
        Me.FirstTypeLabel.Location = New System.Drawing.Point(234, 172)
        Me.FirstTypeLabel.Name = "CATipo1"
        Me.FirstTypeLabel.Size = New System.Drawing.Size(210, 21)
        Me.FirstTypeLabel.TabIndex = 466
        Me.FirstTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FirstTypeLabel.UseMnemonic = False
        '
        'FirstTypeEditor
        '
        Me.FirstTypeEditor.Location = New System.Drawing.Point(122, 171)
        Me.FirstTypeEditor.Name = "UMTipo1"
        Me.FirstTypeEditor.Size = New System.Drawing.Size(75, 22)
        Me.FirstTypeEditor.TabIndex = 465
        Me.FirstTypeEditor.Value = Nothing
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 175)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 15)
        Me.Label8.TabIndex = 464
        Me.Label8.Text = "Del Tipo Alba."
        '
        'SupplierLookupButton2
        '
        Me.SupplierLookupButton2.CausesValidation = False
        Me.SupplierLookupButton2.Cfg01_ControlEnlace = Nothing
        Me.SupplierLookupButton2.Cfg02_TablaSQL = Nothing
        Me.SupplierLookupButton2.Cfg03_ColumnasSQL = "*"
        Me.SupplierLookupButton2.Cfg04_WhereSQL = ""
        Me.SupplierLookupButton2.Cfg05_OrderBySQL = ""
        Me.SupplierLookupButton2.Cfg06_Enlazado_A_Clave = False
        Me.SupplierLookupButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierLookupButton2.Location = New System.Drawing.Point(644, 124)
        Me.SupplierLookupButton2.Name = "ProvBuscar2"
        Me.SupplierLookupButton2.Size = New System.Drawing.Size(25, 22)
        Me.SupplierLookupButton2.TabIndex = 463
        Me.SupplierLookupButton2.TabStop = False
        Me.SupplierLookupButton2.Text = "..."
        Me.SupplierLookupButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SupplierLookupButton2.UseVisualStyleBackColor = True
        '
        'SupplierLabel2
        '
        Me.SupplierLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SupplierLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SupplierLabel2.Cfg01_ControlEnlace = Nothing
        Me.SupplierLabel2.cfg02_TablaLectura = Nothing
        Me.SupplierLabel2.cfg03_ColumnaLectura = Nothing
        Me.SupplierLabel2.cfg04_ColumnaMostrar = Nothing
        Me.SupplierLabel2.Location = New System.Drawing.Point(675, 124)
        Me.SupplierLabel2.Name = "CAProv2"
        Me.SupplierLabel2.Size = New System.Drawing.Size(258, 21)
        Me.SupplierLabel2.TabIndex = 462
        Me.SupplierLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SupplierLabel2.UseMnemonic = False
        '
        'SupplierEditor2
        '
        Me.SupplierEditor2.Location = New System.Drawing.Point(566, 124)
        Me.SupplierEditor2.Name = "UMProv2"
        Me.SupplierEditor2.Size = New System.Drawing.Size(72, 22)
        Me.SupplierEditor2.TabIndex = 461
        Me.SupplierEditor2.Value = Nothing
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(460, 128)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 15)
        Me.Label5.TabIndex = 460
        Me.Label5.Text = "Al Proveedor"
        '
        'SupplierLookupButton1
        '
        Me.SupplierLookupButton1.CausesValidation = False
        Me.SupplierLookupButton1.Cfg01_ControlEnlace = Nothing
        Me.SupplierLookupButton1.Cfg02_TablaSQL = Nothing
        Me.SupplierLookupButton1.Cfg03_ColumnasSQL = "*"
        Me.SupplierLookupButton1.Cfg04_WhereSQL = ""
        Me.SupplierLookupButton1.Cfg05_OrderBySQL = ""
        Me.SupplierLookupButton1.Cfg06_Enlazado_A_Clave = False
        Me.SupplierLookupButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierLookupButton1.Location = New System.Drawing.Point(644, 94)
        Me.SupplierLookupButton1.Name = "ProvBuscar1"
        Me.SupplierLookupButton1.Size = New System.Drawing.Size(25, 20)
        Me.SupplierLookupButton1.TabIndex = 459
        Me.SupplierLookupButton1.TabStop = False
        Me.SupplierLookupButton1.Text = "..."
        Me.SupplierLookupButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SupplierLookupButton1.UseVisualStyleBackColor = True
        '
        'SupplierLabel1
        '
        Me.SupplierLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SupplierLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SupplierLabel1.Cfg01_ControlEnlace = Nothing
        Me.SupplierLabel1.cfg02_TablaLectura = Nothing
        Me.SupplierLabel1.cfg03_ColumnaLectura = Nothing
        Me.SupplierLabel1.cfg04_ColumnaMostrar = Nothing
        Me.SupplierLabel1.Location = New System.Drawing.Point(675, 94)
        Me.SupplierLabel1.Name = "CAProv1"
        Me.SupplierLabel1.Size = New System.Drawing.Size(258, 21)
        Me.SupplierLabel1.TabIndex = 458
        Me.SupplierLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SupplierLabel1.UseMnemonic = False
        '
        'SupplierEditor1
        '
        Me.SupplierEditor1.Location = New System.Drawing.Point(566, 93)
        Me.SupplierEditor1.Name = "UMProv1"
        Me.SupplierEditor1.Size = New System.Drawing.Size(72, 22)
        Me.SupplierEditor1.TabIndex = 457
        Me.SupplierEditor1.Value = Nothing
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(460, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 15)
        Me.Label6.TabIndex = 456
        Me.Label6.Text = "Del Proveedor"
        '
        'SeriesLabel1
        '
        Me.SeriesLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeriesLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesLabel1.Cfg01_ControlEnlace = Nothing
        Me.SeriesLabel1.cfg02_TablaLectura = Nothing
        Me.SeriesLabel1.cfg03_ColumnaLectura = Nothing
        Me.SeriesLabel1.cfg04_ColumnaMostrar = Nothing
        Me.SeriesLabel1.Location = New System.Drawing.Point(231, 14)
        Me.SeriesLabel1.Name = "CASerie1"
        Me.SeriesLabel1.Size = New System.Drawing.Size(210, 21)
        Me.SeriesLabel1.TabIndex = 442
        Me.SeriesLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SeriesLabel1.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 15)
        Me.Label4.TabIndex = 440
        Me.Label4.Text = "De la Serie"
        '
        'SeriesLookupButton1
        '
        Me.SeriesLookupButton1.CausesValidation = False
        Me.SeriesLookupButton1.Cfg01_ControlEnlace = Nothing
        Me.SeriesLookupButton1.Cfg02_TablaSQL = Nothing
        Me.SeriesLookupButton1.Cfg03_ColumnasSQL = "*"
        Me.SeriesLookupButton1.Cfg04_WhereSQL = ""
        Me.SeriesLookupButton1.Cfg05_OrderBySQL = ""
        Me.SeriesLookupButton1.Cfg06_Enlazado_A_Clave = False
        Me.SeriesLookupButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesLookupButton1.Location = New System.Drawing.Point(200, 14)
        Me.SeriesLookupButton1.Name = "SerieBuscar1"
        Me.SeriesLookupButton1.Size = New System.Drawing.Size(25, 22)
        Me.SeriesLookupButton1.TabIndex = 443
        Me.SeriesLookupButton1.TabStop = False
        Me.SeriesLookupButton1.Text = "..."
        Me.SeriesLookupButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SeriesLookupButton1.UseVisualStyleBackColor = True
        '
        'CodeEditor2
        '
        Me.CodeEditor2.Location = New System.Drawing.Point(566, 45)
        Me.CodeEditor2.Name = "UMCod2"
        Me.CodeEditor2.Size = New System.Drawing.Size(72, 22)
        Me.CodeEditor2.TabIndex = 437
        Me.CodeEditor2.Value = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 15)
        Me.Label3.TabIndex = 444
        Me.Label3.Text = "A la Serie"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(460, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 15)
        Me.Label2.TabIndex = 436
        Me.Label2.Text = "Al Código Alba."
        '
        'SeriesLabel2
        '
        Me.SeriesLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeriesLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesLabel2.Cfg01_ControlEnlace = Nothing
        Me.SeriesLabel2.cfg02_TablaLectura = Nothing
        Me.SeriesLabel2.cfg03_ColumnaLectura = Nothing
        Me.SeriesLabel2.cfg04_ColumnaMostrar = Nothing
        Me.SeriesLabel2.Location = New System.Drawing.Point(231, 45)
        Me.SeriesLabel2.Name = "CASerie2"
        Me.SeriesLabel2.Size = New System.Drawing.Size(210, 21)
        Me.SeriesLabel2.TabIndex = 446
        Me.SeriesLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SeriesLabel2.UseMnemonic = False
        '
        'CodeEditor1
        '
        Me.CodeEditor1.Location = New System.Drawing.Point(566, 14)
        Me.CodeEditor1.Name = "UMCod1"
        Me.CodeEditor1.Size = New System.Drawing.Size(72, 22)
        Me.CodeEditor1.TabIndex = 432
        Me.CodeEditor1.Value = Nothing
        '
        'SeriesLookupButton2
        '
        Me.SeriesLookupButton2.CausesValidation = False
        Me.SeriesLookupButton2.Cfg01_ControlEnlace = Nothing
        Me.SeriesLookupButton2.Cfg02_TablaSQL = Nothing
        Me.SeriesLookupButton2.Cfg03_ColumnasSQL = "*"
        Me.SeriesLookupButton2.Cfg04_WhereSQL = ""
        Me.SeriesLookupButton2.Cfg05_OrderBySQL = ""
        Me.SeriesLookupButton2.Cfg06_Enlazado_A_Clave = False
        Me.SeriesLookupButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesLookupButton2.Location = New System.Drawing.Point(200, 45)
        Me.SeriesLookupButton2.Name = "SerieBuscar2"
        Me.SeriesLookupButton2.Size = New System.Drawing.Size(25, 22)
        Me.SeriesLookupButton2.TabIndex = 447
        Me.SeriesLookupButton2.TabStop = False
        Me.SeriesLookupButton2.Text = "..."
        Me.SeriesLookupButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SeriesLookupButton2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(461, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 15)
        Me.Label1.TabIndex = 433
        Me.Label1.Text = "Del Código Alba."
        '
        'ShippingStatusLabel
        '
        Appearance1.BackColor = System.Drawing.Color.Black
        Appearance1.BackColor2 = System.Drawing.Color.Black
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance1.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance1.BorderColor = System.Drawing.Color.Transparent
        Appearance1.BorderColor3DBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 12.0!
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ShippingStatusLabel.Appearance = Appearance1
        Me.ShippingStatusLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ShippingStatusLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ShippingStatusLabel.Location = New System.Drawing.Point(5, 303)
        Me.ShippingStatusLabel.Name = "lblEnvio"
        Me.ShippingStatusLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShippingStatusLabel.Size = New System.Drawing.Size(955, 44)
        Me.ShippingStatusLabel.TabIndex = 467
        Me.ShippingStatusLabel.Text = "EXPORTANDO . . ."
        Me.ShippingStatusLabel.Visible = False
        '
        'ExportButton
        '
        Me.ExportButton.Appearance = Appearance2
        Me.ExportButton.BackColor = System.Drawing.Color.Transparent
        Me.ExportButton.ConHover = True
        Me.ExportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ExportButton.Image = Nothing
        Me.ExportButton.Location = New System.Drawing.Point(759, 13)
        Me.ExportButton.Name = "btnExportar"
        Me.ExportButton.PressedAppearance = Appearance2
        Me.ExportButton.Size = New System.Drawing.Size(178, 41)
        Me.ExportButton.TabIndex = 70
        Me.ExportButton.Text = "EXPORTAR"
        Me.ExportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance3
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(25, 13)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance3
        Me.ExitButton.Size = New System.Drawing.Size(178, 41)
        Me.ExitButton.TabIndex = 69
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance4
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(392, 13)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance4
        Me.HelpButton.Size = New System.Drawing.Size(178, 41)
        Me.HelpButton.TabIndex = 68
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'SeparatorEditor
        '
        Me.SeparatorEditor.Location = New System.Drawing.Point(836, 246)
        Me.SeparatorEditor.Name = "CampoSepa"
        Me.SeparatorEditor.Size = New System.Drawing.Size(40, 22)
        Me.SeparatorEditor.TabIndex = 504
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(710, 251)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 15)
        Me.Label12.TabIndex = 503
        Me.Label12.Text = "Carácter Separador"
        '
        'FormExportarAlbaranes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(964, 420)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormExportarAlbaranes"
        Me.Text = "EXPORTACIÓN DE ALBARANES DE COMPRA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SeriesTextEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesTextEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecondTypeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirstTypeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RouteDisplay As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents RouteBrowseButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents SecondTypeLookupButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SecondTypeLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SecondTypeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents FirstTypeLookupButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FirstTypeLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FirstTypeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents SupplierLookupButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SupplierLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SupplierEditor2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SupplierLookupButton1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SupplierLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SupplierEditor1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SeriesLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SeriesLookupButton1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodeEditor2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SeriesLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CodeEditor1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SeriesLookupButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ShippingStatusLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ExportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExportFolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ToDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents FromDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents SeriesTextEditor2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SeriesTextEditor1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SeparatorEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label12 As System.Windows.Forms.Label

End Class
