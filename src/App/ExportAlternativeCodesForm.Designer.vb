<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportAlternativeCodesForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'Configurado mediante el Diseñador de Windows Forms.
    'Se puede modificar usando el Diseñador de Windows Forms.
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim objAppearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim objAppearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim objAppearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim objAppearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.RoutePathLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.RouteButton = New CapaUtil.TellaNoBotonClick()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ArticleSearchButton2 = New CapaUtil.TellaNoBotonBuscador()
        Me.InventoryOnlyCheckBox = New System.Windows.Forms.CheckBox()
        Me.ArticleLabel2 = New CapaUtil.TellaNoLabelAsociado()
        Me.ArticleUnit2Editor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ArticleSearchButton1 = New CapaUtil.TellaNoBotonBuscador()
        Me.ArticleLabel1 = New CapaUtil.TellaNoLabelAsociado()
        Me.ArticleUnit1Editor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SubfamilySearchButton2 = New CapaUtil.TellaNoBotonBuscador()
        Me.SubfamilyLabel2 = New CapaUtil.TellaNoLabelAsociado()
        Me.SubfamilyUnit2Editor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SubfamilySearchButton1 = New CapaUtil.TellaNoBotonBuscador()
        Me.SubfamilyLabel1 = New CapaUtil.TellaNoLabelAsociado()
        Me.SubfamilyUnit1Editor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.FamilyLabel1 = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DepartmentSearchButton2 = New CapaUtil.TellaNoBotonBuscador()
        Me.FamilyUnit1Editor = New CapaUtil.TellaNoEditorNumerico()
        Me.DepartmentLabel2 = New CapaUtil.TellaNoLabelAsociado()
        Me.FamilySearchButton1 = New CapaUtil.TellaNoBotonBuscador()
        Me.DepartmentUnit2Editor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FamilyUnit2Editor = New CapaUtil.TellaNoEditorNumerico()
        Me.DepartmentSearchButton1 = New CapaUtil.TellaNoBotonBuscador()
        Me.FamilyLabel2 = New CapaUtil.TellaNoLabelAsociado()
        Me.DepartmentLabel1 = New CapaUtil.TellaNoLabelAsociado()
        Me.DepartmentUnit1Editor = New CapaUtil.TellaNoEditorNumerico()
        Me.FamilySearchButton2 = New CapaUtil.TellaNoBotonBuscador()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SendingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.ExportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SeparatorTextBox = New CapaUtil.TellaNoEditorTexto()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.ArticleUnit2Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleUnit1Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubfamilyUnit2Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubfamilyUnit1Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyUnit1Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepartmentUnit2Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyUnit2Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepartmentUnit1Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.SeparatorTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExportButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 297)
        Me.PanelPie.Size = New System.Drawing.Size(968, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.SendingLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(968, 366)
        Me.PanelPpal.Controls.SetChildIndex(Me.SendingLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'RoutePathLabel
        '
        Me.RoutePathLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RoutePathLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RoutePathLabel.Cfg01_ControlEnlace = Nothing
        Me.RoutePathLabel.cfg02_TablaLectura = Nothing
        Me.RoutePathLabel.cfg03_ColumnaLectura = Nothing
        Me.RoutePathLabel.cfg04_ColumnaMostrar = Nothing
        Me.RoutePathLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoutePathLabel.Location = New System.Drawing.Point(416, 172)
        Me.RoutePathLabel.Name = "lblRuta"
        Me.RoutePathLabel.Size = New System.Drawing.Size(483, 23)
        Me.RoutePathLabel.TabIndex = 475
        Me.RoutePathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RoutePathLabel.UseMnemonic = False
        '
        'RouteButton
        '
        Me.RouteButton.CausesValidation = False
        Me.RouteButton.Location = New System.Drawing.Point(905, 171)
        Me.RouteButton.Name = "btnRuta"
        Me.RouteButton.Size = New System.Drawing.Size(30, 24)
        Me.RouteButton.TabIndex = 474
        Me.RouteButton.TabStop = False
        Me.RouteButton.Text = "..."
        Me.RouteButton.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(287, 177)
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
        Me.ArticleSearchButton2.Location = New System.Drawing.Point(688, 133)
        Me.ArticleSearchButton2.Name = "ArtBuscar2"
        Me.ArticleSearchButton2.Size = New System.Drawing.Size(25, 22)
        Me.ArticleSearchButton2.TabIndex = 471
        Me.ArticleSearchButton2.TabStop = False
        Me.ArticleSearchButton2.Text = "..."
        Me.ArticleSearchButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ArticleSearchButton2.UseVisualStyleBackColor = True
        '
        'InventoryOnlyCheckBox
        '
        Me.InventoryOnlyCheckBox.AutoSize = True
        Me.InventoryOnlyCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InventoryOnlyCheckBox.Location = New System.Drawing.Point(22, 175)
        Me.InventoryOnlyCheckBox.Name = "chkSoloInvent"
        Me.InventoryOnlyCheckBox.Size = New System.Drawing.Size(188, 19)
        Me.InventoryOnlyCheckBox.TabIndex = 464
        Me.InventoryOnlyCheckBox.Text = "Sólo Artículos Inventariables"
        Me.InventoryOnlyCheckBox.UseVisualStyleBackColor = True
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
        Me.ArticleLabel2.Location = New System.Drawing.Point(719, 133)
        Me.ArticleLabel2.Name = "CAArt2"
        Me.ArticleLabel2.Size = New System.Drawing.Size(217, 22)
        Me.ArticleLabel2.TabIndex = 470
        Me.ArticleLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ArticleLabel2.UseMnemonic = False
        '
        'ArticleUnit2Editor
        '
        Me.ArticleUnit2Editor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ArticleUnit2Editor.Location = New System.Drawing.Point(568, 133)
        Me.ArticleUnit2Editor.Name = "UMArt2"
        Me.ArticleUnit2Editor.Size = New System.Drawing.Size(114, 22)
        Me.ArticleUnit2Editor.TabIndex = 469
        Me.ArticleUnit2Editor.Value = Nothing
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(464, 139)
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
        Me.ArticleSearchButton1.Location = New System.Drawing.Point(688, 97)
        Me.ArticleSearchButton1.Name = "ArtBuscar1"
        Me.ArticleSearchButton1.Size = New System.Drawing.Size(25, 21)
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
        Me.ArticleLabel1.Location = New System.Drawing.Point(719, 97)
        Me.ArticleLabel1.Name = "CAArt1"
        Me.ArticleLabel1.Size = New System.Drawing.Size(217, 22)
        Me.ArticleLabel1.TabIndex = 466
        Me.ArticleLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ArticleLabel1.UseMnemonic = False
        '
        'ArticleUnit1Editor
        '
        Me.ArticleUnit1Editor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ArticleUnit1Editor.Location = New System.Drawing.Point(568, 97)
        Me.ArticleUnit1Editor.Name = "UMArt1"
        Me.ArticleUnit1Editor.Size = New System.Drawing.Size(114, 22)
        Me.ArticleUnit1Editor.TabIndex = 465
        Me.ArticleUnit1Editor.Value = Nothing
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(464, 103)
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
        Me.SubfamilySearchButton2.Location = New System.Drawing.Point(203, 133)
        Me.SubfamilySearchButton2.Name = "SubBuscar2"
        Me.SubfamilySearchButton2.Size = New System.Drawing.Size(25, 21)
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
        Me.SubfamilyLabel2.Location = New System.Drawing.Point(234, 133)
        Me.SubfamilyLabel2.Name = "CASub2"
        Me.SubfamilyLabel2.Size = New System.Drawing.Size(210, 21)
        Me.SubfamilyLabel2.TabIndex = 462
        Me.SubfamilyLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SubfamilyLabel2.UseMnemonic = False
        '
        'SubfamilyUnit2Editor
        '
        Me.SubfamilyUnit2Editor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SubfamilyUnit2Editor.Location = New System.Drawing.Point(125, 133)
        Me.SubfamilyUnit2Editor.Name = "UMSub2"
        Me.SubfamilyUnit2Editor.Size = New System.Drawing.Size(72, 22)
        Me.SubfamilyUnit2Editor.TabIndex = 461
        Me.SubfamilyUnit2Editor.Value = Nothing
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(19, 139)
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
        Me.SubfamilySearchButton1.Location = New System.Drawing.Point(203, 97)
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
        Me.SubfamilyLabel1.Location = New System.Drawing.Point(234, 97)
        Me.SubfamilyLabel1.Name = "CASub1"
        Me.SubfamilyLabel1.Size = New System.Drawing.Size(210, 22)
        Me.SubfamilyLabel1.TabIndex = 458
        Me.SubfamilyLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SubfamilyLabel1.UseMnemonic = False
        '
        'SubfamilyUnit1Editor
        '
        Me.SubfamilyUnit1Editor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SubfamilyUnit1Editor.Location = New System.Drawing.Point(125, 97)
        Me.SubfamilyUnit1Editor.Name = "UMSub1"
        Me.SubfamilyUnit1Editor.Size = New System.Drawing.Size(72, 22)
        Me.SubfamilyUnit1Editor.TabIndex = 457
        Me.SubfamilyUnit1Editor.Value = Nothing
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(19, 103)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 15)
        Me.Label6.TabIndex = 456
        Me.Label6.Text = "De la Subfam."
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
        Me.FamilyLabel1.Location = New System.Drawing.Point(234, 16)
        Me.FamilyLabel1.Name = "CAFam1"
        Me.FamilyLabel1.Size = New System.Drawing.Size(210, 22)
        Me.FamilyLabel1.TabIndex = 442
        Me.FamilyLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FamilyLabel1.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(19, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 15)
        Me.Label4.TabIndex = 440
        Me.Label4.Text = "De la Familia"
        '
        'DepartmentSearchButton2
        '
        Me.DepartmentSearchButton2.CausesValidation = False
        Me.DepartmentSearchButton2.Cfg01_ControlEnlace = Nothing
        Me.DepartmentSearchButton2.Cfg02_TablaSQL = Nothing
        Me.DepartmentSearchButton2.Cfg03_ColumnasSQL = "*"
        Me.DepartmentSearchButton2.Cfg04_WhereSQL = ""
        Me.DepartmentSearchButton2.Cfg05_OrderBySQL = ""
        Me.DepartmentSearchButton2.Cfg06_Enlazado_A_Clave = False
        Me.DepartmentSearchButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepartmentSearchButton2.Location = New System.Drawing.Point(647, 49)
        Me.DepartmentSearchButton2.Name = "DeptoBuscar2"
        Me.DepartmentSearchButton2.Size = New System.Drawing.Size(25, 22)
        Me.DepartmentSearchButton2.TabIndex = 439
        Me.DepartmentSearchButton2.TabStop = False
        Me.DepartmentSearchButton2.Text = "..."
        Me.DepartmentSearchButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DepartmentSearchButton2.UseVisualStyleBackColor = True
        '
        'FamilyUnit1Editor
        '
        Me.FamilyUnit1Editor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FamilyUnit1Editor.Location = New System.Drawing.Point(125, 16)
        Me.FamilyUnit1Editor.Name = "UMFam1"
        Me.FamilyUnit1Editor.Size = New System.Drawing.Size(72, 22)
        Me.FamilyUnit1Editor.TabIndex = 441
        Me.FamilyUnit1Editor.Value = Nothing
        '
        'DepartmentLabel2
        '
        Me.DepartmentLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DepartmentLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepartmentLabel2.Cfg01_ControlEnlace = Nothing
        Me.DepartmentLabel2.cfg02_TablaLectura = Nothing
        Me.DepartmentLabel2.cfg03_ColumnaLectura = Nothing
        Me.DepartmentLabel2.cfg04_ColumnaMostrar = Nothing
        Me.DepartmentLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DepartmentLabel2.Location = New System.Drawing.Point(678, 49)
        Me.DepartmentLabel2.Name = "CADepto2"
        Me.DepartmentLabel2.Size = New System.Drawing.Size(258, 22)
        Me.DepartmentLabel2.TabIndex = 438
        Me.DepartmentLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DepartmentLabel2.UseMnemonic = False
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
        Me.FamilySearchButton1.Location = New System.Drawing.Point(203, 16)
        Me.FamilySearchButton1.Name = "FamBuscar1"
        Me.FamilySearchButton1.Size = New System.Drawing.Size(25, 22)
        Me.FamilySearchButton1.TabIndex = 443
        Me.FamilySearchButton1.TabStop = False
        Me.FamilySearchButton1.Text = "..."
        Me.FamilySearchButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FamilySearchButton1.UseVisualStyleBackColor = True
        '
        'DepartmentUnit2Editor
        '
        Me.DepartmentUnit2Editor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DepartmentUnit2Editor.Location = New System.Drawing.Point(569, 49)
        Me.DepartmentUnit2Editor.Name = "UMDepto2"
        Me.DepartmentUnit2Editor.Size = New System.Drawing.Size(72, 22)
        Me.DepartmentUnit2Editor.TabIndex = 437
        Me.DepartmentUnit2Editor.Value = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 15)
        Me.Label3.TabIndex = 444
        Me.Label3.Text = "A la Familia"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(463, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 15)
        Me.Label2.TabIndex = 436
        Me.Label2.Text = "Al Depto."
        '
        'FamilyUnit2Editor
        '
        Me.FamilyUnit2Editor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FamilyUnit2Editor.Location = New System.Drawing.Point(125, 49)
        Me.FamilyUnit2Editor.Name = "UMFam2"
        Me.FamilyUnit2Editor.Size = New System.Drawing.Size(72, 22)
        Me.FamilyUnit2Editor.TabIndex = 445
        Me.FamilyUnit2Editor.Value = Nothing
        '
        'DepartmentSearchButton1
        '
        Me.DepartmentSearchButton1.CausesValidation = False
        Me.DepartmentSearchButton1.Cfg01_ControlEnlace = Nothing
        Me.DepartmentSearchButton1.Cfg02_TablaSQL = Nothing
        Me.DepartmentSearchButton1.Cfg03_ColumnasSQL = "*"
        Me.DepartmentSearchButton1.Cfg04_WhereSQL = ""
        Me.DepartmentSearchButton1.Cfg05_OrderBySQL = ""
        Me.DepartmentSearchButton1.Cfg06_Enlazado_A_Clave = False
        Me.DepartmentSearchButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepartmentSearchButton1.Location = New System.Drawing.Point(647, 16)
        Me.DepartmentSearchButton1.Name = "DeptoBuscar1"
        Me.DepartmentSearchButton1.Size = New System.Drawing.Size(25, 22)
        Me.DepartmentSearchButton1.TabIndex = 435
        Me.DepartmentSearchButton1.TabStop = False
        Me.DepartmentSearchButton1.Text = "..."
        Me.DepartmentSearchButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DepartmentSearchButton1.UseVisualStyleBackColor = True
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
        Me.FamilyLabel2.Location = New System.Drawing.Point(234, 49)
        Me.FamilyLabel2.Name = "CAFam2"
        Me.FamilyLabel2.Size = New System.Drawing.Size(210, 22)
        Me.FamilyLabel2.TabIndex = 446
        Me.FamilyLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FamilyLabel2.UseMnemonic = False
        '
        'DepartmentLabel1
        '
        Me.DepartmentLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DepartmentLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepartmentLabel1.Cfg01_ControlEnlace = Nothing
        Me.DepartmentLabel1.cfg02_TablaLectura = Nothing
        Me.DepartmentLabel1.cfg03_ColumnaLectura = Nothing
        Me.DepartmentLabel1.cfg04_ColumnaMostrar = Nothing
        Me.DepartmentLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DepartmentLabel1.Location = New System.Drawing.Point(678, 16)
        Me.DepartmentLabel1.Name = "CADepto1"
        Me.DepartmentLabel1.Size = New System.Drawing.Size(258, 22)
        Me.DepartmentLabel1.TabIndex = 434
        Me.DepartmentLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DepartmentLabel1.UseMnemonic = False
        '
        'DepartmentUnit1Editor
        '
        Me.DepartmentUnit1Editor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DepartmentUnit1Editor.Location = New System.Drawing.Point(569, 16)
        Me.DepartmentUnit1Editor.Name = "UMDepto1"
        Me.DepartmentUnit1Editor.Size = New System.Drawing.Size(72, 22)
        Me.DepartmentUnit1Editor.TabIndex = 432
        Me.DepartmentUnit1Editor.Value = Nothing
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
        Me.FamilySearchButton2.Location = New System.Drawing.Point(203, 49)
        Me.FamilySearchButton2.Name = "FamBuscar2"
        Me.FamilySearchButton2.Size = New System.Drawing.Size(25, 22)
        Me.FamilySearchButton2.TabIndex = 447
        Me.FamilySearchButton2.TabStop = False
        Me.FamilySearchButton2.Text = "..."
        Me.FamilySearchButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FamilySearchButton2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(464, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 15)
        Me.Label1.TabIndex = 433
        Me.Label1.Text = "Del Depto."
        '
        'SendingLabel
        '
        objAppearance1.BackColor = System.Drawing.Color.Black
        objAppearance1.BackColor2 = System.Drawing.Color.Black
        objAppearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        objAppearance1.BorderAlpha = Infragistics.Win.Alpha.Opaque
        objAppearance1.BorderColor = System.Drawing.Color.Transparent
        objAppearance1.BorderColor3DBase = System.Drawing.Color.Red
        objAppearance1.FontData.BoldAsString = "True"
        objAppearance1.FontData.Name = "Arial"
        objAppearance1.FontData.SizeInPoints = 12.0!
        objAppearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        objAppearance1.TextHAlign = Infragistics.Win.HAlign.Left
        objAppearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.SendingLabel.Appearance = objAppearance1
        Me.SendingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Raised
        Me.SendingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.SendingLabel.Location = New System.Drawing.Point(7, 257)
        Me.SendingLabel.Name = "lblEnvio"
        Me.SendingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SendingLabel.Size = New System.Drawing.Size(955, 37)
        Me.SendingLabel.TabIndex = 467
        Me.SendingLabel.Text = "EXPORTANDO . . ."
        Me.SendingLabel.Visible = False
        '
        'ExportButton
        '
        Me.ExportButton.Appearance = objAppearance10
        Me.ExportButton.BackColor = System.Drawing.Color.Transparent
        Me.ExportButton.ConHover = True
        Me.ExportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ExportButton.Image = Nothing
        Me.ExportButton.Location = New System.Drawing.Point(763, 12)
        Me.ExportButton.Name = "btnExportar"
        Me.ExportButton.PressedAppearance = objAppearance10
        Me.ExportButton.Size = New System.Drawing.Size(178, 43)
        Me.ExportButton.TabIndex = 70
        Me.ExportButton.Text = "EXPORTAR"
        Me.ExportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = objAppearance8
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(26, 12)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = objAppearance8
        Me.ExitButton.Size = New System.Drawing.Size(178, 43)
        Me.ExitButton.TabIndex = 69
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = objAppearance12
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Mas
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(394, 13)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = objAppearance12
        Me.HelpButton.Size = New System.Drawing.Size(178, 43)
        Me.HelpButton.TabIndex = 68
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.SeparatorTextBox)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.RoutePathLabel)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.RouteButton)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.FamilySearchButton2)
        Me.Panel1.Controls.Add(Me.ArticleSearchButton2)
        Me.Panel1.Controls.Add(Me.DepartmentUnit1Editor)
        Me.Panel1.Controls.Add(Me.InventoryOnlyCheckBox)
        Me.Panel1.Controls.Add(Me.DepartmentLabel1)
        Me.Panel1.Controls.Add(Me.ArticleLabel2)
        Me.Panel1.Controls.Add(Me.FamilyLabel2)
        Me.Panel1.Controls.Add(Me.ArticleUnit2Editor)
        Me.Panel1.Controls.Add(Me.DepartmentSearchButton1)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.FamilyUnit2Editor)
        Me.Panel1.Controls.Add(Me.ArticleSearchButton1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.ArticleLabel1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.ArticleUnit1Editor)
        Me.Panel1.Controls.Add(Me.DepartmentUnit2Editor)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.FamilySearchButton1)
        Me.Panel1.Controls.Add(Me.SubfamilySearchButton2)
        Me.Panel1.Controls.Add(Me.DepartmentLabel2)
        Me.Panel1.Controls.Add(Me.SubfamilyLabel2)
        Me.Panel1.Controls.Add(Me.FamilyUnit1Editor)
        Me.Panel1.Controls.Add(Me.SubfamilyUnit2Editor)
        Me.Panel1.Controls.Add(Me.DepartmentSearchButton2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.FamilyLabel1)
        Me.Panel1.Controls.Add(Me.SubfamilySearchButton1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.SubfamilyLabel1)
        Me.Panel1.Controls.Add(Me.SubfamilyUnit1Editor)
        Me.Panel1.Location = New System.Drawing.Point(7, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(955, 244)
        Me.Panel1.TabIndex = 468
        '
        'SeparatorTextBox
        '
        Me.SeparatorTextBox.Location = New System.Drawing.Point(416, 201)
        Me.SeparatorTextBox.Name = "CampoSepa"
        Me.SeparatorTextBox.Size = New System.Drawing.Size(40, 27)
        Me.SeparatorTextBox.TabIndex = 486
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(287, 207)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 15)
        Me.Label11.TabIndex = 485
        Me.Label11.Text = "Carácter Separador"
        '
        'FormExportarCodigosAlternativos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(968, 366)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormExportarCodigosAlternativos"
        Me.Text = "EXPORTACIÓN DE CÓDIGOS ALTERNATIVOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.ArticleUnit2Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleUnit1Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubfamilyUnit2Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubfamilyUnit1Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyUnit1Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepartmentUnit2Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyUnit2Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepartmentUnit1Editor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.SeparatorTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RoutePathLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents RouteButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ArticleSearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents InventoryOnlyCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ArticleLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ArticleUnit2Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ArticleSearchButton1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ArticleLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ArticleUnit1Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents SubfamilySearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SubfamilyLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SubfamilyUnit2Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SubfamilySearchButton1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SubfamilyLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SubfamilyUnit1Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents FamilyLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DepartmentSearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FamilyUnit1Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DepartmentLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FamilySearchButton1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DepartmentUnit2Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FamilyUnit2Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DepartmentSearchButton1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FamilyLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents DepartmentLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents DepartmentUnit1Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FamilySearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SendingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ExportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SeparatorTextBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
