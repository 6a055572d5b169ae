<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportStockForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Me.FamilySearchButton2 = New CapaUtil.TellaNoBotonBuscador()
        Me.FamilyLabel2 = New CapaUtil.TellaNoLabelAsociado()
        Me.FamilyUnitEditor2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FamilySearchButton1 = New CapaUtil.TellaNoBotonBuscador()
        Me.FamilyLabel1 = New CapaUtil.TellaNoLabelAsociado()
        Me.FamilyUnitEditor1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.WarehouseSearchButton2 = New CapaUtil.TellaNoBotonBuscador()
        Me.WarehouseLabel2 = New CapaUtil.TellaNoLabelAsociado()
        Me.WarehouseUnitEditor2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.WarehouseSearchButton1 = New CapaUtil.TellaNoBotonBuscador()
        Me.WarehouseLabel1 = New CapaUtil.TellaNoLabelAsociado()
        Me.WarehouseUnitEditor1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PathLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.PathButton = New CapaUtil.TellaNoBotonClick()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ArticleSearchButton2 = New CapaUtil.TellaNoBotonBuscador()
        Me.ArticleLabel2 = New CapaUtil.TellaNoLabelAsociado()
        Me.ArticleUnitEditor2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ArticleSearchButton1 = New CapaUtil.TellaNoBotonBuscador()
        Me.ArticleLabel1 = New CapaUtil.TellaNoLabelAsociado()
        Me.ArticleUnitEditor1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SubfamilySearchButton2 = New CapaUtil.TellaNoBotonBuscador()
        Me.SubfamilyLabel2 = New CapaUtil.TellaNoLabelAsociado()
        Me.SubfamilyUnitEditor2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SubfamilySearchButton1 = New CapaUtil.TellaNoBotonBuscador()
        Me.SubfamilyLabel1 = New CapaUtil.TellaNoLabelAsociado()
        Me.SubfamilyUnitEditor1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ExportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.StatusLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PriceOption = New CapaUtil.TellaNoEditorOption()
        Me.TypeOption = New CapaUtil.TellaNoEditorOption()
        Me.DateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SeparatorField = New CapaUtil.TellaNoEditorTexto()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.FamilyUnitEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyUnitEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseUnitEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseUnitEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleUnitEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleUnitEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubfamilyUnitEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubfamilyUnitEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PriceOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorField, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExportButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 357)
        Me.PanelPie.Size = New System.Drawing.Size(970, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.StatusLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(970, 426)
        Me.PanelPpal.Controls.SetChildIndex(Me.StatusLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'FamilySearchButton2
        '
        Me.FamilySearchButton2.CausesValidation = False
        Me.FamilySearchButton2.Cfg01_ControlEnlace = Nothing
        Me.FamilySearchButton2.Cfg02_TablaSQL = Nothing
        Me.FamilySearchButton2.Cfg03_ColumnasSQL = "*"
        Me.FamilySearchButton2.Cfg04_WhereSQL = ""
        Me.FamilySearchButton2.Cfg05_OrderBySQL = ""
        Me.FamilySearchButton2.Cfg06_Enlazado_A_Clave = False
        Me.FamilySearchButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilySearchButton2.Location = New System.Drawing.Point(203, 66)
        Me.FamilySearchButton2.Name = "FamBuscar2"
        Me.FamilySearchButton2.Size = New System.Drawing.Size(25, 22)
        Me.FamilySearchButton2.TabIndex = 447
        Me.FamilySearchButton2.TabStop = False
        Me.FamilySearchButton2.Text = "..."
        Me.FamilySearchButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FamilySearchButton2.UseVisualStyleBackColor = True
        '
        'FamilyLabel2
        '
        Me.FamilyLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FamilyLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FamilyLabel2.Cfg01_ControlEnlace = Nothing
        Me.FamilyLabel2.cfg02_TablaLectura = Nothing
        Me.FamilyLabel2.cfg03_ColumnaLectura = Nothing
        Me.FamilyLabel2.cfg04_ColumnaMostrar = Nothing
        Me.FamilyLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FamilyLabel2.Location = New System.Drawing.Point(234, 66)
        Me.FamilyLabel2.Name = "CAFam2"
        Me.FamilyLabel2.Size = New System.Drawing.Size(210, 22)
        Me.FamilyLabel2.TabIndex = 446
        Me.FamilyLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FamilyLabel2.UseMnemonic = False
        '
        'FamilyUnitEditor2
        '
        Me.FamilyUnitEditor2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FamilyUnitEditor2.Location = New System.Drawing.Point(125, 66)
        Me.FamilyUnitEditor2.Name = "UMFam2"
        Me.FamilyUnitEditor2.Size = New System.Drawing.Size(72, 22)
        Me.FamilyUnitEditor2.TabIndex = 445
        Me.FamilyUnitEditor2.Value = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 15)
        Me.Label3.TabIndex = 444
        Me.Label3.Text = "A la Familia"
        '
        'FamilySearchButton1
        '
        Me.FamilySearchButton1.CausesValidation = False
        Me.FamilySearchButton1.Cfg01_ControlEnlace = Nothing
        Me.FamilySearchButton1.Cfg02_TablaSQL = Nothing
        Me.FamilySearchButton1.Cfg03_ColumnasSQL = "*"
        Me.FamilySearchButton1.Cfg04_WhereSQL = ""
        Me.FamilySearchButton1.Cfg05_OrderBySQL = ""
        Me.FamilySearchButton1.Cfg06_Enlazado_A_Clave = False
        Me.FamilySearchButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilySearchButton1.Location = New System.Drawing.Point(203, 23)
        Me.FamilySearchButton1.Name = "FamBuscar1"
        Me.FamilySearchButton1.Size = New System.Drawing.Size(25, 22)
        Me.FamilySearchButton1.TabIndex = 443
        Me.FamilySearchButton1.TabStop = False
        Me.FamilySearchButton1.Text = "..."
        Me.FamilySearchButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FamilySearchButton1.UseVisualStyleBackColor = True
        '
        'FamilyLabel1
        '
        Me.FamilyLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FamilyLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FamilyLabel1.Cfg01_ControlEnlace = Nothing
        Me.FamilyLabel1.cfg02_TablaLectura = Nothing
        Me.FamilyLabel1.cfg03_ColumnaLectura = Nothing
        Me.FamilyLabel1.cfg04_ColumnaMostrar = Nothing
        Me.FamilyLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FamilyLabel1.Location = New System.Drawing.Point(234, 23)
        Me.FamilyLabel1.Name = "CAFam1"
        Me.FamilyLabel1.Size = New System.Drawing.Size(210, 22)
        Me.FamilyLabel1.TabIndex = 442
        Me.FamilyLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FamilyLabel1.UseMnemonic = False
        '
        'FamilyUnitEditor1
        '
        Me.FamilyUnitEditor1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FamilyUnitEditor1.Location = New System.Drawing.Point(125, 23)
        Me.FamilyUnitEditor1.Name = "UMFam1"
        Me.FamilyUnitEditor1.Size = New System.Drawing.Size(72, 22)
        Me.FamilyUnitEditor1.TabIndex = 441
        Me.FamilyUnitEditor1.Value = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(19, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 15)
        Me.Label4.TabIndex = 440
        Me.Label4.Text = "De la Familia"
        '
        'WarehouseSearchButton2
        '
        Me.WarehouseSearchButton2.CausesValidation = False
        Me.WarehouseSearchButton2.Cfg01_ControlEnlace = Nothing
        Me.WarehouseSearchButton2.Cfg02_TablaSQL = Nothing
        Me.WarehouseSearchButton2.Cfg03_ColumnasSQL = "*"
        Me.WarehouseSearchButton2.Cfg04_WhereSQL = ""
        Me.WarehouseSearchButton2.Cfg05_OrderBySQL = ""
        Me.WarehouseSearchButton2.Cfg06_Enlazado_A_Clave = False
        Me.WarehouseSearchButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarehouseSearchButton2.Location = New System.Drawing.Point(647, 66)
        Me.WarehouseSearchButton2.Name = "AlmaBuscar2"
        Me.WarehouseSearchButton2.Size = New System.Drawing.Size(25, 22)
        Me.WarehouseSearchButton2.TabIndex = 439
        Me.WarehouseSearchButton2.TabStop = False
        Me.WarehouseSearchButton2.Text = "..."
        Me.WarehouseSearchButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.WarehouseSearchButton2.UseVisualStyleBackColor = True
        '
        'WarehouseLabel2
        '
        Me.WarehouseLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WarehouseLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WarehouseLabel2.Cfg01_ControlEnlace = Nothing
        Me.WarehouseLabel2.cfg02_TablaLectura = Nothing
        Me.WarehouseLabel2.cfg03_ColumnaLectura = Nothing
        Me.WarehouseLabel2.cfg04_ColumnaMostrar = Nothing
        Me.WarehouseLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.WarehouseLabel2.Location = New System.Drawing.Point(678, 66)
        Me.WarehouseLabel2.Name = "CAAlma2"
        Me.WarehouseLabel2.Size = New System.Drawing.Size(258, 22)
        Me.WarehouseLabel2.TabIndex = 438
        Me.WarehouseLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.WarehouseLabel2.UseMnemonic = False
        '
        'WarehouseUnitEditor2
        '
        Me.WarehouseUnitEditor2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.WarehouseUnitEditor2.Location = New System.Drawing.Point(569, 66)
        Me.WarehouseUnitEditor2.Name = "UMAlma2"
        Me.WarehouseUnitEditor2.Size = New System.Drawing.Size(72, 22)
        Me.WarehouseUnitEditor2.TabIndex = 437
        Me.WarehouseUnitEditor2.Value = Nothing
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(463, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 15)
        Me.Label2.TabIndex = 436
        Me.Label2.Text = "Al Almacén"
        '
        'WarehouseSearchButton1
        '
        Me.WarehouseSearchButton1.CausesValidation = False
        Me.WarehouseSearchButton1.Cfg01_ControlEnlace = Nothing
        Me.WarehouseSearchButton1.Cfg02_TablaSQL = Nothing
        Me.WarehouseSearchButton1.Cfg03_ColumnasSQL = "*"
        Me.WarehouseSearchButton1.Cfg04_WhereSQL = ""
        Me.WarehouseSearchButton1.Cfg05_OrderBySQL = ""
        Me.WarehouseSearchButton1.Cfg06_Enlazado_A_Clave = False
        Me.WarehouseSearchButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarehouseSearchButton1.Location = New System.Drawing.Point(647, 23)
        Me.WarehouseSearchButton1.Name = "AlmaBuscar1"
        Me.WarehouseSearchButton1.Size = New System.Drawing.Size(25, 22)
        Me.WarehouseSearchButton1.TabIndex = 435
        Me.WarehouseSearchButton1.TabStop = False
        Me.WarehouseSearchButton1.Text = "..."
        Me.WarehouseSearchButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.WarehouseSearchButton1.UseVisualStyleBackColor = True
        '
        'WarehouseLabel1
        '
        Me.WarehouseLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WarehouseLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WarehouseLabel1.Cfg01_ControlEnlace = Nothing
        Me.WarehouseLabel1.cfg02_TablaLectura = Nothing
        Me.WarehouseLabel1.cfg03_ColumnaLectura = Nothing
        Me.WarehouseLabel1.cfg04_ColumnaMostrar = Nothing
        Me.WarehouseLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.WarehouseLabel1.Location = New System.Drawing.Point(678, 23)
        Me.WarehouseLabel1.Name = "CAAlma1"
        Me.WarehouseLabel1.Size = New System.Drawing.Size(258, 22)
        Me.WarehouseLabel1.TabIndex = 434
        Me.WarehouseLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.WarehouseLabel1.UseMnemonic = False
        '
        'WarehouseUnitEditor1
        '
        Me.WarehouseUnitEditor1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.WarehouseUnitEditor1.Location = New System.Drawing.Point(569, 23)
        Me.WarehouseUnitEditor1.Name = "UMAlma1"
        Me.WarehouseUnitEditor1.Size = New System.Drawing.Size(72, 22)
        Me.WarehouseUnitEditor1.TabIndex = 432
        Me.WarehouseUnitEditor1.Value = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(464, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 15)
        Me.Label1.TabIndex = 433
        Me.Label1.Text = "Del Almacén"
        '
        'PathLabel
        '
        Me.PathLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PathLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PathLabel.Cfg01_ControlEnlace = Nothing
        Me.PathLabel.cfg02_TablaLectura = Nothing
        Me.PathLabel.cfg03_ColumnaLectura = Nothing
        Me.PathLabel.cfg04_ColumnaMostrar = Nothing
        Me.PathLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathLabel.Location = New System.Drawing.Point(125, 207)
        Me.PathLabel.Name = "lblRuta"
        Me.PathLabel.Size = New System.Drawing.Size(319, 23)
        Me.PathLabel.TabIndex = 475
        Me.PathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PathLabel.UseMnemonic = False
        '
        'PathButton
        '
        Me.PathButton.CausesValidation = False
        Me.PathButton.Location = New System.Drawing.Point(466, 205)
        Me.PathButton.Name = "btnRuta"
        Me.PathButton.Size = New System.Drawing.Size(30, 24)
        Me.PathButton.TabIndex = 474
        Me.PathButton.TabStop = False
        Me.PathButton.Text = "..."
        Me.PathButton.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(19, 212)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 15)
        Me.Label9.TabIndex = 472
        Me.Label9.Text = "Ruta Exportación"
        '
        'ArticleSearchButton2
        '
        Me.ArticleSearchButton2.CausesValidation = False
        Me.ArticleSearchButton2.Cfg01_ControlEnlace = Nothing
        Me.ArticleSearchButton2.Cfg02_TablaSQL = Nothing
        Me.ArticleSearchButton2.Cfg03_ColumnasSQL = "*"
        Me.ArticleSearchButton2.Cfg04_WhereSQL = ""
        Me.ArticleSearchButton2.Cfg05_OrderBySQL = ""
        Me.ArticleSearchButton2.Cfg06_Enlazado_A_Clave = False
        Me.ArticleSearchButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleSearchButton2.Location = New System.Drawing.Point(688, 159)
        Me.ArticleSearchButton2.Name = "ArtBuscar2"
        Me.ArticleSearchButton2.Size = New System.Drawing.Size(25, 22)
        Me.ArticleSearchButton2.TabIndex = 471
        Me.ArticleSearchButton2.TabStop = False
        Me.ArticleSearchButton2.Text = "..."
        Me.ArticleSearchButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ArticleSearchButton2.UseVisualStyleBackColor = True
        '
        'ArticleLabel2
        '
        Me.ArticleLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleLabel2.Cfg01_ControlEnlace = Nothing
        Me.ArticleLabel2.cfg02_TablaLectura = Nothing
        Me.ArticleLabel2.cfg03_ColumnaLectura = Nothing
        Me.ArticleLabel2.cfg04_ColumnaMostrar = Nothing
        Me.ArticleLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ArticleLabel2.Location = New System.Drawing.Point(719, 159)
        Me.ArticleLabel2.Name = "CAArt2"
        Me.ArticleLabel2.Size = New System.Drawing.Size(217, 22)
        Me.ArticleLabel2.TabIndex = 470
        Me.ArticleLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ArticleLabel2.UseMnemonic = False
        '
        'ArticleUnitEditor2
        '
        Me.ArticleUnitEditor2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ArticleUnitEditor2.Location = New System.Drawing.Point(568, 159)
        Me.ArticleUnitEditor2.Name = "UMArt2"
        Me.ArticleUnitEditor2.Size = New System.Drawing.Size(114, 22)
        Me.ArticleUnitEditor2.TabIndex = 469
        Me.ArticleUnitEditor2.Value = Nothing
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(464, 163)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 15)
        Me.Label7.TabIndex = 468
        Me.Label7.Text = "Al Artículo"
        '
        'ArticleSearchButton1
        '
        Me.ArticleSearchButton1.CausesValidation = False
        Me.ArticleSearchButton1.Cfg01_ControlEnlace = Nothing
        Me.ArticleSearchButton1.Cfg02_TablaSQL = Nothing
        Me.ArticleSearchButton1.Cfg03_ColumnasSQL = "*"
        Me.ArticleSearchButton1.Cfg04_WhereSQL = ""
        Me.ArticleSearchButton1.Cfg05_OrderBySQL = ""
        Me.ArticleSearchButton1.Cfg06_Enlazado_A_Clave = False
        Me.ArticleSearchButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleSearchButton1.Location = New System.Drawing.Point(688, 115)
        Me.ArticleSearchButton1.Name = "ArtBuscar1"
        Me.ArticleSearchButton1.Size = New System.Drawing.Size(25, 22)
        Me.ArticleSearchButton1.TabIndex = 467
        Me.ArticleSearchButton1.TabStop = False
        Me.ArticleSearchButton1.Text = "..."
        Me.ArticleSearchButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ArticleSearchButton1.UseVisualStyleBackColor = True
        '
        'ArticleLabel1
        '
        Me.ArticleLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleLabel1.Cfg01_ControlEnlace = Nothing
        Me.ArticleLabel1.cfg02_TablaLectura = Nothing
        Me.ArticleLabel1.cfg03_ColumnaLectura = Nothing
        Me.ArticleLabel1.cfg04_ColumnaMostrar = Nothing
        Me.ArticleLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ArticleLabel1.Location = New System.Drawing.Point(719, 115)
        Me.ArticleLabel1.Name = "CAArt1"
        Me.ArticleLabel1.Size = New System.Drawing.Size(217, 22)
        Me.ArticleLabel1.TabIndex = 466
        Me.ArticleLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ArticleLabel1.UseMnemonic = False
        '
        'ArticleUnitEditor1
        '
        Me.ArticleUnitEditor1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ArticleUnitEditor1.Location = New System.Drawing.Point(568, 115)
        Me.ArticleUnitEditor1.Name = "UMArt1"
        Me.ArticleUnitEditor1.Size = New System.Drawing.Size(114, 22)
        Me.ArticleUnitEditor1.TabIndex = 465
        Me.ArticleUnitEditor1.Value = Nothing
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(464, 119)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 15)
        Me.Label8.TabIndex = 464
        Me.Label8.Text = "Del Artículo"
        '
        'SubfamilySearchButton2
        '
        Me.SubfamilySearchButton2.CausesValidation = False
        Me.SubfamilySearchButton2.Cfg01_ControlEnlace = Nothing
        Me.SubfamilySearchButton2.Cfg02_TablaSQL = Nothing
        Me.SubfamilySearchButton2.Cfg03_ColumnasSQL = "*"
        Me.SubfamilySearchButton2.Cfg04_WhereSQL = ""
        Me.SubfamilySearchButton2.Cfg05_OrderBySQL = ""
        Me.SubfamilySearchButton2.Cfg06_Enlazado_A_Clave = False
        Me.SubfamilySearchButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamilySearchButton2.Location = New System.Drawing.Point(203, 159)
        Me.SubfamilySearchButton2.Name = "SubBuscar2"
        Me.SubfamilySearchButton2.Size = New System.Drawing.Size(25, 22)
        Me.SubfamilySearchButton2.TabIndex = 463
        Me.SubfamilySearchButton2.TabStop = False
        Me.SubfamilySearchButton2.Text = "..."
        Me.SubfamilySearchButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SubfamilySearchButton2.UseVisualStyleBackColor = True
        '
        'SubfamilyLabel2
        '
        Me.SubfamilyLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SubfamilyLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubfamilyLabel2.Cfg01_ControlEnlace = Nothing
        Me.SubfamilyLabel2.cfg02_TablaLectura = Nothing
        Me.SubfamilyLabel2.cfg03_ColumnaLectura = Nothing
        Me.SubfamilyLabel2.cfg04_ColumnaMostrar = Nothing
        Me.SubfamilyLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SubfamilyLabel2.Location = New System.Drawing.Point(234, 159)
        Me.SubfamilyLabel2.Name = "CASub2"
        Me.SubfamilyLabel2.Size = New System.Drawing.Size(210, 22)
        Me.SubfamilyLabel2.TabIndex = 462
        Me.SubfamilyLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SubfamilyLabel2.UseMnemonic = False
        '
        'SubfamilyUnitEditor2
        '
        Me.SubfamilyUnitEditor2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SubfamilyUnitEditor2.Location = New System.Drawing.Point(125, 159)
        Me.SubfamilyUnitEditor2.Name = "UMSub2"
        Me.SubfamilyUnitEditor2.Size = New System.Drawing.Size(72, 22)
        Me.SubfamilyUnitEditor2.TabIndex = 461
        Me.SubfamilyUnitEditor2.Value = Nothing
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(19, 163)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 15)
        Me.Label5.TabIndex = 460
        Me.Label5.Text = "A la Subfam."
        '
        'SubfamilySearchButton1
        '
        Me.SubfamilySearchButton1.CausesValidation = False
        Me.SubfamilySearchButton1.Cfg01_ControlEnlace = Nothing
        Me.SubfamilySearchButton1.Cfg02_TablaSQL = Nothing
        Me.SubfamilySearchButton1.Cfg03_ColumnasSQL = "*"
        Me.SubfamilySearchButton1.Cfg04_WhereSQL = ""
        Me.SubfamilySearchButton1.Cfg05_OrderBySQL = ""
        Me.SubfamilySearchButton1.Cfg06_Enlazado_A_Clave = False
        Me.SubfamilySearchButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamilySearchButton1.Location = New System.Drawing.Point(203, 115)
        Me.SubfamilySearchButton1.Name = "SubBuscar1"
        Me.SubfamilySearchButton1.Size = New System.Drawing.Size(25, 22)
        Me.SubfamilySearchButton1.TabIndex = 459
        Me.SubfamilySearchButton1.TabStop = False
        Me.SubfamilySearchButton1.Text = "..."
        Me.SubfamilySearchButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SubfamilySearchButton1.UseVisualStyleBackColor = True
        '
        'SubfamilyLabel1
        '
        Me.SubfamilyLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SubfamilyLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubfamilyLabel1.Cfg01_ControlEnlace = Nothing
        Me.SubfamilyLabel1.cfg02_TablaLectura = Nothing
        Me.SubfamilyLabel1.cfg03_ColumnaLectura = Nothing
        Me.SubfamilyLabel1.cfg04_ColumnaMostrar = Nothing
        Me.SubfamilyLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SubfamilyLabel1.Location = New System.Drawing.Point(234, 115)
        Me.SubfamilyLabel1.Name = "CASub1"
        Me.SubfamilyLabel1.Size = New System.Drawing.Size(210, 22)
        Me.SubfamilyLabel1.TabIndex = 458
        Me.SubfamilyLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SubfamilyLabel1.UseMnemonic = False
        '
        'SubfamilyUnitEditor1
        '
        Me.SubfamilyUnitEditor1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SubfamilyUnitEditor1.Location = New System.Drawing.Point(125, 115)
        Me.SubfamilyUnitEditor1.Name = "UMSub1"
        Me.SubfamilyUnitEditor1.Size = New System.Drawing.Size(72, 22)
        Me.SubfamilyUnitEditor1.TabIndex = 457
        Me.SubfamilyUnitEditor1.Value = Nothing
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(19, 119)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 15)
        Me.Label6.TabIndex = 456
        Me.Label6.Text = "De la Subfam."
        '
        'ExportButton
        '
        Me.ExportButton.Appearance = Appearance1
        Me.ExportButton.BackColor = System.Drawing.Color.Transparent
        Me.ExportButton.ConHover = True
        Me.ExportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Guardar
        Me.ExportButton.Image = Nothing
        Me.ExportButton.Location = New System.Drawing.Point(762, 13)
        Me.ExportButton.Name = "btnExportar"
        Me.ExportButton.PressedAppearance = Appearance1
        Me.ExportButton.Size = New System.Drawing.Size(178, 40)
        Me.ExportButton.TabIndex = 70
        Me.ExportButton.Text = "EXPORTAR"
        Me.ExportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(30, 13)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(178, 40)
        Me.ExitButton.TabIndex = 69
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance3
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(393, 13)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance3
        Me.HelpButton.Size = New System.Drawing.Size(178, 40)
        Me.HelpButton.TabIndex = 68
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'StatusLabel
        '
        Appearance4.BackColor = System.Drawing.Color.Black
        Appearance4.BackColor2 = System.Drawing.Color.Black
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance4.BorderColor = System.Drawing.Color.Transparent
        Appearance4.BorderColor3DBase = System.Drawing.Color.Red
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 12.0!
        Appearance4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.StatusLabel.Appearance = Appearance4
        Me.StatusLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StatusLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.StatusLabel.Location = New System.Drawing.Point(8, 318)
        Me.StatusLabel.Name = "lblEnvio"
        Me.StatusLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel.Size = New System.Drawing.Size(955, 30)
        Me.StatusLabel.TabIndex = 70
        Me.StatusLabel.Text = "EXPORTANDO . . ."
        Me.StatusLabel.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.SeparatorField)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.PriceOption)
        Me.Panel1.Controls.Add(Me.TypeOption)
        Me.Panel1.Controls.Add(Me.DateEditor)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PathLabel)
        Me.Panel1.Controls.Add(Me.FamilySearchButton2)
        Me.Panel1.Controls.Add(Me.PathButton)
        Me.Panel1.Controls.Add(Me.WarehouseUnitEditor1)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.WarehouseLabel1)
        Me.Panel1.Controls.Add(Me.ArticleSearchButton2)
        Me.Panel1.Controls.Add(Me.FamilyLabel2)
        Me.Panel1.Controls.Add(Me.WarehouseSearchButton1)
        Me.Panel1.Controls.Add(Me.ArticleLabel2)
        Me.Panel1.Controls.Add(Me.FamilyUnitEditor2)
        Me.Panel1.Controls.Add(Me.ArticleUnitEditor2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.ArticleSearchButton1)
        Me.Panel1.Controls.Add(Me.WarehouseUnitEditor2)
        Me.Panel1.Controls.Add(Me.ArticleLabel1)
        Me.Panel1.Controls.Add(Me.FamilySearchButton1)
        Me.Panel1.Controls.Add(Me.ArticleUnitEditor1)
        Me.Panel1.Controls.Add(Me.WarehouseLabel2)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.FamilyUnitEditor1)
        Me.Panel1.Controls.Add(Me.SubfamilySearchButton2)
        Me.Panel1.Controls.Add(Me.WarehouseSearchButton2)
        Me.Panel1.Controls.Add(Me.SubfamilyLabel2)
        Me.Panel1.Controls.Add(Me.FamilyLabel1)
        Me.Panel1.Controls.Add(Me.SubfamilyUnitEditor2)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.SubfamilyUnitEditor1)
        Me.Panel1.Controls.Add(Me.SubfamilySearchButton1)
        Me.Panel1.Controls.Add(Me.SubfamilyLabel1)
        Me.Panel1.Location = New System.Drawing.Point(8, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(955, 305)
        Me.Panel1.TabIndex = 466
        '
        'PriceOption
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.PriceOption.Appearance = Appearance5
        Me.PriceOption.BackColor = System.Drawing.Color.Transparent
        Me.PriceOption.BloquearEdicion = False
        Me.PriceOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.PriceOption.ItemAppearance = Appearance6
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Precio Unitario como P.M.C. del Artículo"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Precio Unitario como U.P.C. del Artículo"
        Me.PriceOption.Items.Add(ValueListItem1)
        Me.PriceOption.Items.Add(ValueListItem2)
        Me.PriceOption.ItemSpacingVertical = 10
        Me.PriceOption.Location = New System.Drawing.Point(466, 242)
        Me.PriceOption.Name = "optPrecio"
        Me.PriceOption.Size = New System.Drawing.Size(281, 52)
        Me.PriceOption.TabIndex = 480
        '
        'TypeOption
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.TypeOption.Appearance = Appearance7
        Me.TypeOption.BackColor = System.Drawing.Color.Transparent
        Me.TypeOption.BloquearEdicion = False
        Me.TypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TypeOption.ItemAppearance = Appearance8
        ValueListItem3.DataValue = 1
        ValueListItem3.DisplayText = "Exportación estándar"
        ValueListItem4.DataValue = 2
        ValueListItem4.DisplayText = "Exportación como Stock Inicial"
        Me.TypeOption.Items.Add(ValueListItem3)
        Me.TypeOption.Items.Add(ValueListItem4)
        Me.TypeOption.ItemSpacingVertical = 10
        Me.TypeOption.Location = New System.Drawing.Point(23, 242)
        Me.TypeOption.Name = "optTipo"
        Me.TypeOption.Size = New System.Drawing.Size(205, 52)
        Me.TypeOption.TabIndex = 479
        '
        'DateEditor
        '
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColorDisabled = System.Drawing.Color.White
        Me.DateEditor.Appearance = Appearance9
        Me.DateEditor.DataFilter = ZFiltroGridFecha1
        Me.DateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEditor.Location = New System.Drawing.Point(625, 204)
        Me.DateEditor.Name = "UMFecha"
        Me.DateEditor.Size = New System.Drawing.Size(122, 22)
        Me.DateEditor.TabIndex = 478
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(566, 211)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 15)
        Me.Label10.TabIndex = 476
        Me.Label10.Text = "Fecha"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(819, 242)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 15)
        Me.Label11.TabIndex = 481
        Me.Label11.Text = "Carácter Separador"
        '
        'SeparatorField
        '
        Me.SeparatorField.Location = New System.Drawing.Point(822, 260)
        Me.SeparatorField.Name = "CampoSepa"
        Me.SeparatorField.Size = New System.Drawing.Size(40, 27)
        Me.SeparatorField.TabIndex = 482
        '
        'ExportStockForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(970, 426)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormExportStock"
        Me.Text = "EXPORTACIÓN DE STOCK"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.FamilyUnitEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyUnitEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseUnitEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseUnitEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleUnitEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleUnitEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubfamilyUnitEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubfamilyUnitEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PriceOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorField, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FamilySearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FamilyLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FamilyUnitEditor2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FamilySearchButton1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FamilyLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FamilyUnitEditor1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents WarehouseSearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents WarehouseLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents WarehouseUnitEditor2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents WarehouseSearchButton1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents WarehouseLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents WarehouseUnitEditor1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SubfamilySearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SubfamilyLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SubfamilyUnitEditor2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SubfamilySearchButton1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SubfamilyLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SubfamilyUnitEditor1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ArticleSearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ArticleLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ArticleUnitEditor2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ArticleSearchButton1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ArticleLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ArticleUnitEditor1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents StatusLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ExportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PathButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents PathLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents DateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents TypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents PriceOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents SeparatorField As CapaUtil.TellaNoEditorTexto
End Class
