<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class StockMinMaxExportForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.FamilySearchButton2 = New CapaUtil.TellaNoBotonBuscador()
        Me.FamilyLabel2 = New CapaUtil.TellaNoLabelAsociado()
        Me.FamilyUnitEditor2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FamilySearchButton1 = New CapaUtil.TellaNoBotonBuscador()
        Me.FamilyLabel1 = New CapaUtil.TellaNoLabelAsociado()
        Me.FamilyUnitEditor1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DepartmentSearchButton2 = New CapaUtil.TellaNoBotonBuscador()
        Me.DepartmentLabel2 = New CapaUtil.TellaNoLabelAsociado()
        Me.DepartmentUnitEditor2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DepartmentSearchButton1 = New CapaUtil.TellaNoBotonBuscador()
        Me.DepartmentLabel1 = New CapaUtil.TellaNoLabelAsociado()
        Me.DepartmentUnitEditor1 = New CapaUtil.TellaNoEditorNumerico()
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
        Me.HelpButtonSinFoco = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExportingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.WarehouseSearchButton2 = New CapaUtil.TellaNoBotonBuscador()
        Me.WarehouseLabel2 = New CapaUtil.TellaNoLabelAsociado()
        Me.WarehouseUnitEditor2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.WarehouseSearchButton1 = New CapaUtil.TellaNoBotonBuscador()
        Me.WarehouseLabel1 = New CapaUtil.TellaNoLabelAsociado()
        Me.WarehouseUnitEditor1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SeparatorEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.FamilyUnitEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyUnitEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepartmentUnitEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepartmentUnitEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleUnitEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleUnitEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubfamilyUnitEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubfamilyUnitEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.WarehouseUnitEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseUnitEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExportButton)
        Me.PanelPie.Controls.Add(Me.HelpButtonSinFoco)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 320)
        Me.PanelPie.Size = New System.Drawing.Size(970, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.ExportingLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(970, 389)
        Me.PanelPpal.Controls.SetChildIndex(Me.ExportingLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'FamBuscar2
        '
        Me.FamilySearchButton2.CausesValidation = False
        Me.FamilySearchButton2.Cfg01_ControlEnlace = Nothing
        Me.FamilySearchButton2.Cfg02_TablaSQL = Nothing
        Me.FamilySearchButton2.Cfg03_ColumnasSQL = "*"
        Me.FamilySearchButton2.Cfg04_WhereSQL = ""
        Me.FamilySearchButton2.Cfg05_OrderBySQL = ""
        Me.FamilySearchButton2.Cfg06_Enlazado_A_Clave = False
        Me.FamilySearchButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilySearchButton2.Location = New System.Drawing.Point(203, 41)
        Me.FamilySearchButton2.Name = "FamBuscar2"
        Me.FamilySearchButton2.Size = New System.Drawing.Size(25, 22)
        Me.FamilySearchButton2.TabIndex = 447
        Me.FamilySearchButton2.TabStop = False
        Me.FamilySearchButton2.Text = "..."
        Me.FamilySearchButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FamilySearchButton2.UseVisualStyleBackColor = True
        '
        'CAFam2
        '
        Me.FamilyLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FamilyLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FamilyLabel2.Cfg01_ControlEnlace = Nothing
        Me.FamilyLabel2.cfg02_TablaLectura = Nothing
        Me.FamilyLabel2.cfg03_ColumnaLectura = Nothing
        Me.FamilyLabel2.cfg04_ColumnaMostrar = Nothing
        Me.FamilyLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FamilyLabel2.Location = New System.Drawing.Point(234, 41)
        Me.FamilyLabel2.Name = "CAFam2"
        Me.FamilyLabel2.Size = New System.Drawing.Size(210, 22)
        Me.FamilyLabel2.TabIndex = 446
        Me.FamilyLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FamilyLabel2.UseMnemonic = False
        '
        'UMFam2
        '
        Me.FamilyUnitEditor2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FamilyUnitEditor2.Location = New System.Drawing.Point(125, 41)
        Me.FamilyUnitEditor2.Name = "UMFam2"
        Me.FamilyUnitEditor2.Size = New System.Drawing.Size(72, 22)
        Me.FamilyUnitEditor2.TabIndex = 445
        Me.FamilyUnitEditor2.Value = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 15)
        Me.Label3.TabIndex = 444
        Me.Label3.Text = "A la Familia"
        '
        'FamBuscar1
        '
        Me.FamilySearchButton1.CausesValidation = False
        Me.FamilySearchButton1.Cfg01_ControlEnlace = Nothing
        Me.FamilySearchButton1.Cfg02_TablaSQL = Nothing
        Me.FamilySearchButton1.Cfg03_ColumnasSQL = "*"
        Me.FamilySearchButton1.Cfg04_WhereSQL = ""
        Me.FamilySearchButton1.Cfg05_OrderBySQL = ""
        Me.FamilySearchButton1.Cfg06_Enlazado_A_Clave = False
        Me.FamilySearchButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilySearchButton1.Location = New System.Drawing.Point(203, 8)
        Me.FamilySearchButton1.Name = "FamBuscar1"
        Me.FamilySearchButton1.Size = New System.Drawing.Size(25, 22)
        Me.FamilySearchButton1.TabIndex = 443
        Me.FamilySearchButton1.TabStop = False
        Me.FamilySearchButton1.Text = "..."
        Me.FamilySearchButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FamilySearchButton1.UseVisualStyleBackColor = True
        '
        'CAFam1
        '
        Me.FamilyLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FamilyLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FamilyLabel1.Cfg01_ControlEnlace = Nothing
        Me.FamilyLabel1.cfg02_TablaLectura = Nothing
        Me.FamilyLabel1.cfg03_ColumnaLectura = Nothing
        Me.FamilyLabel1.cfg04_ColumnaMostrar = Nothing
        Me.FamilyLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FamilyLabel1.Location = New System.Drawing.Point(234, 8)
        Me.FamilyLabel1.Name = "CAFam1"
        Me.FamilyLabel1.Size = New System.Drawing.Size(210, 22)
        Me.FamilyLabel1.TabIndex = 442
        Me.FamilyLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FamilyLabel1.UseMnemonic = False
        '
        'UMFam1
        '
        Me.FamilyUnitEditor1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FamilyUnitEditor1.Location = New System.Drawing.Point(125, 8)
        Me.FamilyUnitEditor1.Name = "UMFam1"
        Me.FamilyUnitEditor1.Size = New System.Drawing.Size(72, 22)
        Me.FamilyUnitEditor1.TabIndex = 441
        Me.FamilyUnitEditor1.Value = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(19, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 15)
        Me.Label4.TabIndex = 440
        Me.Label4.Text = "De la Familia"
        '
        'DeptoBuscar2
        '
        Me.DepartmentSearchButton2.CausesValidation = False
        Me.DepartmentSearchButton2.Cfg01_ControlEnlace = Nothing
        Me.DepartmentSearchButton2.Cfg02_TablaSQL = Nothing
        Me.DepartmentSearchButton2.Cfg03_ColumnasSQL = "*"
        Me.DepartmentSearchButton2.Cfg04_WhereSQL = ""
        Me.DepartmentSearchButton2.Cfg05_OrderBySQL = ""
        Me.DepartmentSearchButton2.Cfg06_Enlazado_A_Clave = False
        Me.DepartmentSearchButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepartmentSearchButton2.Location = New System.Drawing.Point(647, 41)
        Me.DepartmentSearchButton2.Name = "DeptoBuscar2"
        Me.DepartmentSearchButton2.Size = New System.Drawing.Size(25, 22)
        Me.DepartmentSearchButton2.TabIndex = 439
        Me.DepartmentSearchButton2.TabStop = False
        Me.DepartmentSearchButton2.Text = "..."
        Me.DepartmentSearchButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DepartmentSearchButton2.UseVisualStyleBackColor = True
        '
        'CADepto2
        '
        Me.DepartmentLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DepartmentLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepartmentLabel2.Cfg01_ControlEnlace = Nothing
        Me.DepartmentLabel2.cfg02_TablaLectura = Nothing
        Me.DepartmentLabel2.cfg03_ColumnaLectura = Nothing
        Me.DepartmentLabel2.cfg04_ColumnaMostrar = Nothing
        Me.DepartmentLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DepartmentLabel2.Location = New System.Drawing.Point(678, 41)
        Me.DepartmentLabel2.Name = "CADepto2"
        Me.DepartmentLabel2.Size = New System.Drawing.Size(258, 22)
        Me.DepartmentLabel2.TabIndex = 438
        Me.DepartmentLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DepartmentLabel2.UseMnemonic = False
        '
        'UMDepto2
        '
        Me.DepartmentUnitEditor2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DepartmentUnitEditor2.Location = New System.Drawing.Point(569, 41)
        Me.DepartmentUnitEditor2.Name = "UMDepto2"
        Me.DepartmentUnitEditor2.Size = New System.Drawing.Size(72, 22)
        Me.DepartmentUnitEditor2.TabIndex = 437
        Me.DepartmentUnitEditor2.Value = Nothing
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(463, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 15)
        Me.Label2.TabIndex = 436
        Me.Label2.Text = "Al Depto."
        '
        'DeptoBuscar1
        '
        Me.DepartmentSearchButton1.CausesValidation = False
        Me.DepartmentSearchButton1.Cfg01_ControlEnlace = Nothing
        Me.DepartmentSearchButton1.Cfg02_TablaSQL = Nothing
        Me.DepartmentSearchButton1.Cfg03_ColumnasSQL = "*"
        Me.DepartmentSearchButton1.Cfg04_WhereSQL = ""
        Me.DepartmentSearchButton1.Cfg05_OrderBySQL = ""
        Me.DepartmentSearchButton1.Cfg06_Enlazado_A_Clave = False
        Me.DepartmentSearchButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepartmentSearchButton1.Location = New System.Drawing.Point(647, 8)
        Me.DepartmentSearchButton1.Name = "DeptoBuscar1"
        Me.DepartmentSearchButton1.Size = New System.Drawing.Size(25, 22)
        Me.DepartmentSearchButton1.TabIndex = 435
        Me.DepartmentSearchButton1.TabStop = False
        Me.DepartmentSearchButton1.Text = "..."
        Me.DepartmentSearchButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DepartmentSearchButton1.UseVisualStyleBackColor = True
        '
        'CADepto1
        '
        Me.DepartmentLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DepartmentLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepartmentLabel1.Cfg01_ControlEnlace = Nothing
        Me.DepartmentLabel1.cfg02_TablaLectura = Nothing
        Me.DepartmentLabel1.cfg03_ColumnaLectura = Nothing
        Me.DepartmentLabel1.cfg04_ColumnaMostrar = Nothing
        Me.DepartmentLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DepartmentLabel1.Location = New System.Drawing.Point(678, 8)
        Me.DepartmentLabel1.Name = "CADepto1"
        Me.DepartmentLabel1.Size = New System.Drawing.Size(258, 22)
        Me.DepartmentLabel1.TabIndex = 434
        Me.DepartmentLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DepartmentLabel1.UseMnemonic = False
        '
        'UMDepto1
        '
        Me.DepartmentUnitEditor1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DepartmentUnitEditor1.Location = New System.Drawing.Point(569, 8)
        Me.DepartmentUnitEditor1.Name = "UMDepto1"
        Me.DepartmentUnitEditor1.Size = New System.Drawing.Size(72, 22)
        Me.DepartmentUnitEditor1.TabIndex = 432
        Me.DepartmentUnitEditor1.Value = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(464, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 15)
        Me.Label1.TabIndex = 433
        Me.Label1.Text = "Del Depto."
        '
        'lblRuta
        '
        Me.PathLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PathLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PathLabel.Cfg01_ControlEnlace = Nothing
        Me.PathLabel.cfg02_TablaLectura = Nothing
        Me.PathLabel.cfg03_ColumnaLectura = Nothing
        Me.PathLabel.cfg04_ColumnaMostrar = Nothing
        Me.PathLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathLabel.Location = New System.Drawing.Point(142, 223)
        Me.PathLabel.Name = "lblRuta"
        Me.PathLabel.Size = New System.Drawing.Size(483, 23)
        Me.PathLabel.TabIndex = 475
        Me.PathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PathLabel.UseMnemonic = False
        '
        'btnRuta
        '
        Me.PathButton.CausesValidation = False
        Me.PathButton.Location = New System.Drawing.Point(640, 222)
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
        Me.Label9.Location = New System.Drawing.Point(22, 227)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 15)
        Me.Label9.TabIndex = 472
        Me.Label9.Text = "Ruta Exportación"
        '
        'ArtBuscar2
        '
        Me.ArticleSearchButton2.CausesValidation = False
        Me.ArticleSearchButton2.Cfg01_ControlEnlace = Nothing
        Me.ArticleSearchButton2.Cfg02_TablaSQL = Nothing
        Me.ArticleSearchButton2.Cfg03_ColumnasSQL = "*"
        Me.ArticleSearchButton2.Cfg04_WhereSQL = ""
        Me.ArticleSearchButton2.Cfg05_OrderBySQL = ""
        Me.ArticleSearchButton2.Cfg06_Enlazado_A_Clave = False
        Me.ArticleSearchButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleSearchButton2.Location = New System.Drawing.Point(688, 115)
        Me.ArticleSearchButton2.Name = "ArtBuscar2"
        Me.ArticleSearchButton2.Size = New System.Drawing.Size(25, 22)
        Me.ArticleSearchButton2.TabIndex = 471
        Me.ArticleSearchButton2.TabStop = False
        Me.ArticleSearchButton2.Text = "..."
        Me.ArticleSearchButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ArticleSearchButton2.UseVisualStyleBackColor = True
        '
        'CAArt2
        '
        Me.ArticleLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleLabel2.Cfg01_ControlEnlace = Nothing
        Me.ArticleLabel2.cfg02_TablaLectura = Nothing
        Me.ArticleLabel2.cfg03_ColumnaLectura = Nothing
        Me.ArticleLabel2.cfg04_ColumnaMostrar = Nothing
        Me.ArticleLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ArticleLabel2.Location = New System.Drawing.Point(719, 115)
        Me.ArticleLabel2.Name = "CAArt2"
        Me.ArticleLabel2.Size = New System.Drawing.Size(217, 22)
        Me.ArticleLabel2.TabIndex = 470
        Me.ArticleLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ArticleLabel2.UseMnemonic = False
        '
        'UMArt2
        '
        Me.ArticleUnitEditor2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ArticleUnitEditor2.Location = New System.Drawing.Point(568, 115)
        Me.ArticleUnitEditor2.Name = "UMArt2"
        Me.ArticleUnitEditor2.Size = New System.Drawing.Size(114, 22)
        Me.ArticleUnitEditor2.TabIndex = 469
        Me.ArticleUnitEditor2.Value = Nothing
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(464, 119)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 15)
        Me.Label7.TabIndex = 468
        Me.Label7.Text = "Al Artículo"
        '
        'ArtBuscar1
        '
        Me.ArticleSearchButton1.CausesValidation = False
        Me.ArticleSearchButton1.Cfg01_ControlEnlace = Nothing
        Me.ArticleSearchButton1.Cfg02_TablaSQL = Nothing
        Me.ArticleSearchButton1.Cfg03_ColumnasSQL = "*"
        Me.ArticleSearchButton1.Cfg04_WhereSQL = ""
        Me.ArticleSearchButton1.Cfg05_OrderBySQL = ""
        Me.ArticleSearchButton1.Cfg06_Enlazado_A_Clave = False
        Me.ArticleSearchButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleSearchButton1.Location = New System.Drawing.Point(688, 82)
        Me.ArticleSearchButton1.Name = "ArtBuscar1"
        Me.ArticleSearchButton1.Size = New System.Drawing.Size(25, 22)
        Me.ArticleSearchButton1.TabIndex = 467
        Me.ArticleSearchButton1.TabStop = False
        Me.ArticleSearchButton1.Text = "..."
        Me.ArticleSearchButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ArticleSearchButton1.UseVisualStyleBackColor = True
        '
        'CAArt1
        '
        Me.ArticleLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleLabel1.Cfg01_ControlEnlace = Nothing
        Me.ArticleLabel1.cfg02_TablaLectura = Nothing
        Me.ArticleLabel1.cfg03_ColumnaLectura = Nothing
        Me.ArticleLabel1.cfg04_ColumnaMostrar = Nothing
        Me.ArticleLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ArticleLabel1.Location = New System.Drawing.Point(719, 82)
        Me.ArticleLabel1.Name = "CAArt1"
        Me.ArticleLabel1.Size = New System.Drawing.Size(217, 22)
        Me.ArticleLabel1.TabIndex = 466
        Me.ArticleLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ArticleLabel1.UseMnemonic = False
        '
        'UMArt1
        '
        Me.ArticleUnitEditor1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ArticleUnitEditor1.Location = New System.Drawing.Point(568, 82)
        Me.ArticleUnitEditor1.Name = "UMArt1"
        Me.ArticleUnitEditor1.Size = New System.Drawing.Size(114, 22)
        Me.ArticleUnitEditor1.TabIndex = 465
        Me.ArticleUnitEditor1.Value = Nothing
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(464, 86)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 15)
        Me.Label8.TabIndex = 464
        Me.Label8.Text = "Del Artículo"
        '
        'SubBuscar2
        '
        Me.SubfamilySearchButton2.CausesValidation = False
        Me.SubfamilySearchButton2.Cfg01_ControlEnlace = Nothing
        Me.SubfamilySearchButton2.Cfg02_TablaSQL = Nothing
        Me.SubfamilySearchButton2.Cfg03_ColumnasSQL = "*"
        Me.SubfamilySearchButton2.Cfg04_WhereSQL = ""
        Me.SubfamilySearchButton2.Cfg05_OrderBySQL = ""
        Me.SubfamilySearchButton2.Cfg06_Enlazado_A_Clave = False
        Me.SubfamilySearchButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamilySearchButton2.Location = New System.Drawing.Point(203, 115)
        Me.SubfamilySearchButton2.Name = "SubBuscar2"
        Me.SubfamilySearchButton2.Size = New System.Drawing.Size(25, 22)
        Me.SubfamilySearchButton2.TabIndex = 463
        Me.SubfamilySearchButton2.TabStop = False
        Me.SubfamilySearchButton2.Text = "..."
        Me.SubfamilySearchButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SubfamilySearchButton2.UseVisualStyleBackColor = True
        '
        'CASub2
        '
        Me.SubfamilyLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SubfamilyLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubfamilyLabel2.Cfg01_ControlEnlace = Nothing
        Me.SubfamilyLabel2.cfg02_TablaLectura = Nothing
        Me.SubfamilyLabel2.cfg03_ColumnaLectura = Nothing
        Me.SubfamilyLabel2.cfg04_ColumnaMostrar = Nothing
        Me.SubfamilyLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SubfamilyLabel2.Location = New System.Drawing.Point(234, 115)
        Me.SubfamilyLabel2.Name = "CASub2"
        Me.SubfamilyLabel2.Size = New System.Drawing.Size(210, 22)
        Me.SubfamilyLabel2.TabIndex = 462
        Me.SubfamilyLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SubfamilyLabel2.UseMnemonic = False
        '
        'UMSub2
        '
        Me.SubfamilyUnitEditor2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SubfamilyUnitEditor2.Location = New System.Drawing.Point(125, 115)
        Me.SubfamilyUnitEditor2.Name = "UMSub2"
        Me.SubfamilyUnitEditor2.Size = New System.Drawing.Size(72, 22)
        Me.SubfamilyUnitEditor2.TabIndex = 461
        Me.SubfamilyUnitEditor2.Value = Nothing
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(19, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 15)
        Me.Label5.TabIndex = 460
        Me.Label5.Text = "A la Subfam."
        '
        'SubBuscar1
        '
        Me.SubfamilySearchButton1.CausesValidation = False
        Me.SubfamilySearchButton1.Cfg01_ControlEnlace = Nothing
        Me.SubfamilySearchButton1.Cfg02_TablaSQL = Nothing
        Me.SubfamilySearchButton1.Cfg03_ColumnasSQL = "*"
        Me.SubfamilySearchButton1.Cfg04_WhereSQL = ""
        Me.SubfamilySearchButton1.Cfg05_OrderBySQL = ""
        Me.SubfamilySearchButton1.Cfg06_Enlazado_A_Clave = False
        Me.SubfamilySearchButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamilySearchButton1.Location = New System.Drawing.Point(203, 82)
        Me.SubfamilySearchButton1.Name = "SubBuscar1"
        Me.SubfamilySearchButton1.Size = New System.Drawing.Size(25, 22)
        Me.SubfamilySearchButton1.TabIndex = 459
        Me.SubfamilySearchButton1.TabStop = False
        Me.SubfamilySearchButton1.Text = "..."
        Me.SubfamilySearchButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SubfamilySearchButton1.UseVisualStyleBackColor = True
        '
        'CASub1
        '
        Me.SubfamilyLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SubfamilyLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubfamilyLabel1.Cfg01_ControlEnlace = Nothing
        Me.SubfamilyLabel1.cfg02_TablaLectura = Nothing
        Me.SubfamilyLabel1.cfg03_ColumnaLectura = Nothing
        Me.SubfamilyLabel1.cfg04_ColumnaMostrar = Nothing
        Me.SubfamilyLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SubfamilyLabel1.Location = New System.Drawing.Point(234, 82)
        Me.SubfamilyLabel1.Name = "CASub1"
        Me.SubfamilyLabel1.Size = New System.Drawing.Size(210, 22)
        Me.SubfamilyLabel1.TabIndex = 458
        Me.SubfamilyLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SubfamilyLabel1.UseMnemonic = False
        '
        'UMSub1
        '
        Me.SubfamilyUnitEditor1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SubfamilyUnitEditor1.Location = New System.Drawing.Point(125, 82)
        Me.SubfamilyUnitEditor1.Name = "UMSub1"
        Me.SubfamilyUnitEditor1.Size = New System.Drawing.Size(72, 22)
        Me.SubfamilyUnitEditor1.TabIndex = 457
        Me.SubfamilyUnitEditor1.Value = Nothing
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(19, 86)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 15)
        Me.Label6.TabIndex = 456
        Me.Label6.Text = "De la Subfam."
        '
        'btnExportar
        '
        Me.ExportButton.Appearance = Appearance1
        Me.ExportButton.BackColor = System.Drawing.Color.Transparent
        Me.ExportButton.ConHover = True
        Me.ExportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.GUARDAR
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
        'btnSalir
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
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'btnAyuda
        '
        Me.HelpButtonSinFoco.Appearance = Appearance3
        Me.HelpButtonSinFoco.BackColor = System.Drawing.Color.Transparent
        Me.HelpButtonSinFoco.ConHover = True
        Me.HelpButtonSinFoco.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButtonSinFoco.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButtonSinFoco.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButtonSinFoco.Image = Nothing
        Me.HelpButtonSinFoco.Location = New System.Drawing.Point(393, 13)
        Me.HelpButtonSinFoco.Name = "btnAyuda"
        Me.HelpButtonSinFoco.PressedAppearance = Appearance3
        Me.HelpButtonSinFoco.Size = New System.Drawing.Size(178, 40)
        Me.HelpButtonSinFoco.TabIndex = 68
        Me.HelpButtonSinFoco.Text = "AYUDA"
        Me.HelpButtonSinFoco.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButtonSinFoco.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'lblEnvio
        '
        Appearance4.BackColor = System.Drawing.Color.Black
        Appearance4.BackColor2 = System.Drawing.Color.Black
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.BorderColor = System.Drawing.Color.Transparent
        Appearance4.BorderColor3DBase = System.Drawing.Color.Red
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 12.0!
        Appearance4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ExportingLabel.Appearance = Appearance4
        Me.ExportingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ExportingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ExportingLabel.Location = New System.Drawing.Point(8, 283)
        Me.ExportingLabel.Name = "lblEnvio"
        Me.ExportingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExportingLabel.Size = New System.Drawing.Size(955, 30)
        Me.ExportingLabel.TabIndex = 70
        Me.ExportingLabel.Text = "EXPORTANDO . . ."
        Me.ExportingLabel.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.SeparatorEditor)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.WarehouseSearchButton2)
        Me.Panel1.Controls.Add(Me.WarehouseLabel2)
        Me.Panel1.Controls.Add(Me.WarehouseUnitEditor2)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.WarehouseSearchButton1)
        Me.Panel1.Controls.Add(Me.WarehouseLabel1)
        Me.Panel1.Controls.Add(Me.WarehouseUnitEditor1)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PathLabel)
        Me.Panel1.Controls.Add(Me.FamilySearchButton2)
        Me.Panel1.Controls.Add(Me.PathButton)
        Me.Panel1.Controls.Add(Me.DepartmentUnitEditor1)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.DepartmentLabel1)
        Me.Panel1.Controls.Add(Me.ArticleSearchButton2)
        Me.Panel1.Controls.Add(Me.FamilyLabel2)
        Me.Panel1.Controls.Add(Me.DepartmentSearchButton1)
        Me.Panel1.Controls.Add(Me.ArticleLabel2)
        Me.Panel1.Controls.Add(Me.FamilyUnitEditor2)
        Me.Panel1.Controls.Add(Me.ArticleUnitEditor2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.ArticleSearchButton1)
        Me.Panel1.Controls.Add(Me.DepartmentUnitEditor2)
        Me.Panel1.Controls.Add(Me.ArticleLabel1)
        Me.Panel1.Controls.Add(Me.FamilySearchButton1)
        Me.Panel1.Controls.Add(Me.ArticleUnitEditor1)
        Me.Panel1.Controls.Add(Me.DepartmentLabel2)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.FamilyUnitEditor1)
        Me.Panel1.Controls.Add(Me.SubfamilySearchButton2)
        Me.Panel1.Controls.Add(Me.DepartmentSearchButton2)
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
        Me.Panel1.Size = New System.Drawing.Size(955, 270)
        Me.Panel1.TabIndex = 466
        '
        'AlmBuscar2
        '
        Me.WarehouseSearchButton2.CausesValidation = False
        Me.WarehouseSearchButton2.Cfg01_ControlEnlace = Nothing
        Me.WarehouseSearchButton2.Cfg02_TablaSQL = Nothing
        Me.WarehouseSearchButton2.Cfg03_ColumnasSQL = "*"
        Me.WarehouseSearchButton2.Cfg04_WhereSQL = ""
        Me.WarehouseSearchButton2.Cfg05_OrderBySQL = ""
        Me.WarehouseSearchButton2.Cfg06_Enlazado_A_Clave = False
        Me.WarehouseSearchButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarehouseSearchButton2.Location = New System.Drawing.Point(203, 179)
        Me.WarehouseSearchButton2.Name = "AlmBuscar2"
        Me.WarehouseSearchButton2.Size = New System.Drawing.Size(25, 22)
        Me.WarehouseSearchButton2.TabIndex = 483
        Me.WarehouseSearchButton2.TabStop = False
        Me.WarehouseSearchButton2.Text = "..."
        Me.WarehouseSearchButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.WarehouseSearchButton2.UseVisualStyleBackColor = True
        '
        'CAAlm2
        '
        Me.WarehouseLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WarehouseLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WarehouseLabel2.Cfg01_ControlEnlace = Nothing
        Me.WarehouseLabel2.cfg02_TablaLectura = Nothing
        Me.WarehouseLabel2.cfg03_ColumnaLectura = Nothing
        Me.WarehouseLabel2.cfg04_ColumnaMostrar = Nothing
        Me.WarehouseLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.WarehouseLabel2.Location = New System.Drawing.Point(234, 179)
        Me.WarehouseLabel2.Name = "CAAlm2"
        Me.WarehouseLabel2.Size = New System.Drawing.Size(210, 22)
        Me.WarehouseLabel2.TabIndex = 482
        Me.WarehouseLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.WarehouseLabel2.UseMnemonic = False
        '
        'UMAlm2
        '
        Me.WarehouseUnitEditor2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.WarehouseUnitEditor2.Location = New System.Drawing.Point(125, 178)
        Me.WarehouseUnitEditor2.Name = "UMAlm2"
        Me.WarehouseUnitEditor2.Size = New System.Drawing.Size(72, 22)
        Me.WarehouseUnitEditor2.TabIndex = 481
        Me.WarehouseUnitEditor2.Value = Nothing
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(21, 186)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 15)
        Me.Label10.TabIndex = 480
        Me.Label10.Text = "Al Almacén"
        '
        'AlmBuscar1
        '
        Me.WarehouseSearchButton1.CausesValidation = False
        Me.WarehouseSearchButton1.Cfg01_ControlEnlace = Nothing
        Me.WarehouseSearchButton1.Cfg02_TablaSQL = Nothing
        Me.WarehouseSearchButton1.Cfg03_ColumnasSQL = "*"
        Me.WarehouseSearchButton1.Cfg04_WhereSQL = ""
        Me.WarehouseSearchButton1.Cfg05_OrderBySQL = ""
        Me.WarehouseSearchButton1.Cfg06_Enlazado_A_Clave = False
        Me.WarehouseSearchButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarehouseSearchButton1.Location = New System.Drawing.Point(203, 146)
        Me.WarehouseSearchButton1.Name = "AlmBuscar1"
        Me.WarehouseSearchButton1.Size = New System.Drawing.Size(25, 22)
        Me.WarehouseSearchButton1.TabIndex = 479
        Me.WarehouseSearchButton1.TabStop = False
        Me.WarehouseSearchButton1.Text = "..."
        Me.WarehouseSearchButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.WarehouseSearchButton1.UseVisualStyleBackColor = True
        '
        'CAAlm1
        '
        Me.WarehouseLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WarehouseLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WarehouseLabel1.Cfg01_ControlEnlace = Nothing
        Me.WarehouseLabel1.cfg02_TablaLectura = Nothing
        Me.WarehouseLabel1.cfg03_ColumnaLectura = Nothing
        Me.WarehouseLabel1.cfg04_ColumnaMostrar = Nothing
        Me.WarehouseLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.WarehouseLabel1.Location = New System.Drawing.Point(234, 146)
        Me.WarehouseLabel1.Name = "CAAlm1"
        Me.WarehouseLabel1.Size = New System.Drawing.Size(210, 22)
        Me.WarehouseLabel1.TabIndex = 478
        Me.WarehouseLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.WarehouseLabel1.UseMnemonic = False
        '
        'UMAlm1
        '
        Me.WarehouseUnitEditor1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.WarehouseUnitEditor1.Location = New System.Drawing.Point(125, 145)
        Me.WarehouseUnitEditor1.Name = "UMAlm1"
        Me.WarehouseUnitEditor1.Size = New System.Drawing.Size(72, 22)
        Me.WarehouseUnitEditor1.TabIndex = 477
        Me.WarehouseUnitEditor1.Value = Nothing
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(21, 153)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 15)
        Me.Label11.TabIndex = 476
        Me.Label11.Text = "Del Almacén"
        '
        'CampoSepa
        '
        Me.SeparatorEditor.Location = New System.Drawing.Point(842, 222)
        Me.SeparatorEditor.Name = "CampoSepa"
        Me.SeparatorEditor.Size = New System.Drawing.Size(40, 27)
        Me.SeparatorEditor.TabIndex = 506
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(716, 227)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 15)
        Me.Label12.TabIndex = 505
        Me.Label12.Text = "Carácter Separador"
        '
        'FormExportStockMinMax
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(970, 389)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormExportStockMinMax"
        Me.Text = "EXPORTACIÓN DE STOCK MÍN./MÁX."
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.FamilyUnitEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyUnitEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepartmentUnitEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepartmentUnitEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleUnitEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleUnitEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubfamilyUnitEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubfamilyUnitEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.WarehouseUnitEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseUnitEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FamilySearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FamilyLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FamilyUnitEditor2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label3 As Label
    Friend WithEvents FamilySearchButton1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FamilyLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FamilyUnitEditor1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As Label
    Friend WithEvents DepartmentSearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DepartmentLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents DepartmentUnitEditor2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label2 As Label
    Friend WithEvents DepartmentSearchButton1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DepartmentLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents DepartmentUnitEditor1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label1 As Label
    Friend WithEvents SubfamilySearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SubfamilyLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SubfamilyUnitEditor2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As Label
    Friend WithEvents SubfamilySearchButton1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SubfamilyLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SubfamilyUnitEditor1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label6 As Label
    Friend WithEvents ArticleSearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ArticleLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ArticleUnitEditor2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label7 As Label
    Friend WithEvents ArticleSearchButton1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ArticleLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ArticleUnitEditor1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label8 As Label
    Friend WithEvents HelpButtonSinFoco As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExportingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label9 As Label
    Friend WithEvents ExportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PathButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FolderDialog As FolderBrowserDialog
    Friend WithEvents PathLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Panel1 As Panel
    Friend WithEvents WarehouseSearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents WarehouseLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents WarehouseUnitEditor2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label10 As Label
    Friend WithEvents WarehouseSearchButton1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents WarehouseLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents WarehouseUnitEditor1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label11 As Label
    Friend WithEvents SeparatorEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label12 As Label
End Class
