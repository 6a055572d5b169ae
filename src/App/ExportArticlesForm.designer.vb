<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportArticlesForm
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
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.SecondFamilySearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.SecondFamilyLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.SecondFamilyUnitEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FirstFamilySearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.FirstFamilyLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.FirstFamilyUnitEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SecondDeptoSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.SecondDeptoLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.SecondDeptoUnitEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FirstDeptoSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.FirstDeptoLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.FirstDeptoUnitEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OnlyInventoriableCheckBox = New System.Windows.Forms.CheckBox()
        Me.FormatOptionSet = New CapaUtil.TellaNoEditorOption()
        Me.OverwriteArticlesCheckBox = New System.Windows.Forms.CheckBox()
        Me.PathLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.PathButton = New CapaUtil.TellaNoBotonClick()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SecondArticleSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.SecondArticleLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.SecondArticleUnitEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.FirstArticleSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.FirstArticleLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.FirstArticleUnitEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SecondSubfamilySearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.SecondSubfamilyLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.SecondSubfamilyUnitEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FirstSubfamilySearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.FirstSubfamilyLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.FirstSubfamilyUnitEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ExportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SendingNoticeLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SeparatorTextBox = New CapaUtil.TellaNoEditorTexto()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.SecondFamilyUnitEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirstFamilyUnitEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecondDeptoUnitEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirstDeptoUnitEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormatOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecondArticleUnitEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirstArticleUnitEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecondSubfamilyUnitEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirstSubfamilyUnitEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.SeparatorTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExportButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 320)
        Me.PanelPie.Size = New System.Drawing.Size(970, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.SendingNoticeLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(970, 389)
        Me.PanelPpal.Controls.SetChildIndex(Me.SendingNoticeLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'SecondFamilySearchButton
        '
        Me.SecondFamilySearchButton.CausesValidation = False
        Me.SecondFamilySearchButton.Cfg01_ControlEnlace = Nothing
        Me.SecondFamilySearchButton.Cfg02_TablaSQL = Nothing
        Me.SecondFamilySearchButton.Cfg03_ColumnasSQL = "*"
        Me.SecondFamilySearchButton.Cfg04_WhereSQL = ""
        Me.SecondFamilySearchButton.Cfg05_OrderBySQL = ""
        Me.SecondFamilySearchButton.Cfg06_Enlazado_A_Clave = False
        Me.SecondFamilySearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondFamilySearchButton.Location = New System.Drawing.Point(203, 41)
        Me.SecondFamilySearchButton.Name = "FamBuscar2"
        Me.SecondFamilySearchButton.Size = New System.Drawing.Size(25, 22)
        Me.SecondFamilySearchButton.TabIndex = 447
        Me.SecondFamilySearchButton.TabStop = False
        Me.SecondFamilySearchButton.Text = "..."
        Me.SecondFamilySearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SecondFamilySearchButton.UseVisualStyleBackColor = True
        '
        'SecondFamilyLabel
        '
        Me.SecondFamilyLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SecondFamilyLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecondFamilyLabel.Cfg01_ControlEnlace = Nothing
        Me.SecondFamilyLabel.cfg02_TablaLectura = Nothing
        Me.SecondFamilyLabel.cfg03_ColumnaLectura = Nothing
        Me.SecondFamilyLabel.cfg04_ColumnaMostrar = Nothing
        Me.SecondFamilyLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SecondFamilyLabel.Location = New System.Drawing.Point(234, 41)
        Me.SecondFamilyLabel.Name = "CAFam2"
        Me.SecondFamilyLabel.Size = New System.Drawing.Size(210, 22)
        Me.SecondFamilyLabel.TabIndex = 446
        Me.SecondFamilyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SecondFamilyLabel.UseMnemonic = False
        '
        'SecondFamilyUnitEditor
        '
        Me.SecondFamilyUnitEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SecondFamilyUnitEditor.Location = New System.Drawing.Point(125, 41)
        Me.SecondFamilyUnitEditor.Name = "UMFam2"
        Me.SecondFamilyUnitEditor.Size = New System.Drawing.Size(72, 22)
        Me.SecondFamilyUnitEditor.TabIndex = 445
        Me.SecondFamilyUnitEditor.Value = Nothing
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
        'FirstFamilySearchButton
        '
        Me.FirstFamilySearchButton.CausesValidation = False
        Me.FirstFamilySearchButton.Cfg01_ControlEnlace = Nothing
        Me.FirstFamilySearchButton.Cfg02_TablaSQL = Nothing
        Me.FirstFamilySearchButton.Cfg03_ColumnasSQL = "*"
        Me.FirstFamilySearchButton.Cfg04_WhereSQL = ""
        Me.FirstFamilySearchButton.Cfg05_OrderBySQL = ""
        Me.FirstFamilySearchButton.Cfg06_Enlazado_A_Clave = False
        Me.FirstFamilySearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstFamilySearchButton.Location = New System.Drawing.Point(203, 8)
        Me.FirstFamilySearchButton.Name = "FamBuscar1"
        Me.FirstFamilySearchButton.Size = New System.Drawing.Size(25, 22)
        Me.FirstFamilySearchButton.TabIndex = 443
        Me.FirstFamilySearchButton.TabStop = False
        Me.FirstFamilySearchButton.Text = "..."
        Me.FirstFamilySearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FirstFamilySearchButton.UseVisualStyleBackColor = True
        '
        'FirstFamilyLabel
        '
        Me.FirstFamilyLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FirstFamilyLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirstFamilyLabel.Cfg01_ControlEnlace = Nothing
        Me.FirstFamilyLabel.cfg02_TablaLectura = Nothing
        Me.FirstFamilyLabel.cfg03_ColumnaLectura = Nothing
        Me.FirstFamilyLabel.cfg04_ColumnaMostrar = Nothing
        Me.FirstFamilyLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FirstFamilyLabel.Location = New System.Drawing.Point(234, 8)
        Me.FirstFamilyLabel.Name = "CAFam1"
        Me.FirstFamilyLabel.Size = New System.Drawing.Size(210, 22)
        Me.FirstFamilyLabel.TabIndex = 442
        Me.FirstFamilyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FirstFamilyLabel.UseMnemonic = False
        '
        'FirstFamilyUnitEditor
        '
        Me.FirstFamilyUnitEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FirstFamilyUnitEditor.Location = New System.Drawing.Point(125, 8)
        Me.FirstFamilyUnitEditor.Name = "UMFam1"
        Me.FirstFamilyUnitEditor.Size = New System.Drawing.Size(72, 22)
        Me.FirstFamilyUnitEditor.TabIndex = 441
        Me.FirstFamilyUnitEditor.Value = Nothing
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
        'SecondDeptoSearchButton
        '
        Me.SecondDeptoSearchButton.CausesValidation = False
        Me.SecondDeptoSearchButton.Cfg01_ControlEnlace = Nothing
        Me.SecondDeptoSearchButton.Cfg02_TablaSQL = Nothing
        Me.SecondDeptoSearchButton.Cfg03_ColumnasSQL = "*"
        Me.SecondDeptoSearchButton.Cfg04_WhereSQL = ""
        Me.SecondDeptoSearchButton.Cfg05_OrderBySQL = ""
        Me.SecondDeptoSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.SecondDeptoSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondDeptoSearchButton.Location = New System.Drawing.Point(647, 41)
        Me.SecondDeptoSearchButton.Name = "DeptoBuscar2"
        Me.SecondDeptoSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.SecondDeptoSearchButton.TabIndex = 439
        Me.SecondDeptoSearchButton.TabStop = False
        Me.SecondDeptoSearchButton.Text = "..."
        Me.SecondDeptoSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SecondDeptoSearchButton.UseVisualStyleBackColor = True
        '
        'SecondDeptoLabel
        '
        Me.SecondDeptoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SecondDeptoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecondDeptoLabel.Cfg01_ControlEnlace = Nothing
        Me.SecondDeptoLabel.cfg02_TablaLectura = Nothing
        Me.SecondDeptoLabel.cfg03_ColumnaLectura = Nothing
        Me.SecondDeptoLabel.cfg04_ColumnaMostrar = Nothing
        Me.SecondDeptoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SecondDeptoLabel.Location = New System.Drawing.Point(678, 41)
        Me.SecondDeptoLabel.Name = "CADepto2"
        Me.SecondDeptoLabel.Size = New System.Drawing.Size(258, 22)
        Me.SecondDeptoLabel.TabIndex = 438
        Me.SecondDeptoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SecondDeptoLabel.UseMnemonic = False
        '
        'SecondDeptoUnitEditor
        '
        Me.SecondDeptoUnitEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SecondDeptoUnitEditor.Location = New System.Drawing.Point(569, 41)
        Me.SecondDeptoUnitEditor.Name = "UMDepto2"
        Me.SecondDeptoUnitEditor.Size = New System.Drawing.Size(72, 22)
        Me.SecondDeptoUnitEditor.TabIndex = 437
        Me.SecondDeptoUnitEditor.Value = Nothing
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
        'FirstDeptoSearchButton
        '
        Me.FirstDeptoSearchButton.CausesValidation = False
        Me.FirstDeptoSearchButton.Cfg01_ControlEnlace = Nothing
        Me.FirstDeptoSearchButton.Cfg02_TablaSQL = Nothing
        Me.FirstDeptoSearchButton.Cfg03_ColumnasSQL = "*"
        Me.FirstDeptoSearchButton.Cfg04_WhereSQL = ""
        Me.FirstDeptoSearchButton.Cfg05_OrderBySQL = ""
        Me.FirstDeptoSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.FirstDeptoSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstDeptoSearchButton.Location = New System.Drawing.Point(647, 8)
        Me.FirstDeptoSearchButton.Name = "DeptoBuscar1"
        Me.FirstDeptoSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.FirstDeptoSearchButton.TabIndex = 435
        Me.FirstDeptoSearchButton.TabStop = False
        Me.FirstDeptoSearchButton.Text = "..."
        Me.FirstDeptoSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FirstDeptoSearchButton.UseVisualStyleBackColor = True
        '
        'FirstDeptoLabel
        '
        Me.FirstDeptoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FirstDeptoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirstDeptoLabel.Cfg01_ControlEnlace = Nothing
        Me.FirstDeptoLabel.cfg02_TablaLectura = Nothing
        Me.FirstDeptoLabel.cfg03_ColumnaLectura = Nothing
        Me.FirstDeptoLabel.cfg04_ColumnaMostrar = Nothing
        Me.FirstDeptoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FirstDeptoLabel.Location = New System.Drawing.Point(678, 8)
        Me.FirstDeptoLabel.Name = "CADepto1"
        Me.FirstDeptoLabel.Size = New System.Drawing.Size(258, 22)
        Me.FirstDeptoLabel.TabIndex = 434
        Me.FirstDeptoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FirstDeptoLabel.UseMnemonic = False
        '
        'FirstDeptoUnitEditor
        '
        Me.FirstDeptoUnitEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FirstDeptoUnitEditor.Location = New System.Drawing.Point(569, 8)
        Me.FirstDeptoUnitEditor.Name = "UMDepto1"
        Me.FirstDeptoUnitEditor.Size = New System.Drawing.Size(72, 22)
        Me.FirstDeptoUnitEditor.TabIndex = 432
        Me.FirstDeptoUnitEditor.Value = Nothing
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
        'OnlyInventoriableCheckBox
        '
        Me.OnlyInventoriableCheckBox.AutoSize = True
        Me.OnlyInventoriableCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnlyInventoriableCheckBox.Location = New System.Drawing.Point(22, 158)
        Me.OnlyInventoriableCheckBox.Name = "chkSoloInvent"
        Me.OnlyInventoriableCheckBox.Size = New System.Drawing.Size(188, 19)
        Me.OnlyInventoriableCheckBox.TabIndex = 464
        Me.OnlyInventoriableCheckBox.Text = "Sólo Artículos Inventariables"
        Me.OnlyInventoriableCheckBox.UseVisualStyleBackColor = True
        '
        'FormatOptionSet
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.FormatOptionSet.Appearance = Appearance1
        Me.FormatOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.FormatOptionSet.BloquearEdicion = False
        Me.FormatOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.FormatOptionSet.ItemAppearance = Appearance2
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Simple"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Completa"
        Me.FormatOptionSet.Items.Add(ValueListItem1)
        Me.FormatOptionSet.Items.Add(ValueListItem2)
        Me.FormatOptionSet.ItemSpacingVertical = 10
        Me.FormatOptionSet.Location = New System.Drawing.Point(22, 211)
        Me.FormatOptionSet.Name = "optTipo"
        Me.FormatOptionSet.Size = New System.Drawing.Size(206, 52)
        Me.FormatOptionSet.TabIndex = 477
        '
        'OverwriteArticlesCheckBox
        '
        Me.OverwriteArticlesCheckBox.AutoSize = True
        Me.OverwriteArticlesCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverwriteArticlesCheckBox.Location = New System.Drawing.Point(22, 186)
        Me.OverwriteArticlesCheckBox.Name = "chkSobreArt"
        Me.OverwriteArticlesCheckBox.Size = New System.Drawing.Size(158, 19)
        Me.OverwriteArticlesCheckBox.TabIndex = 476
        Me.OverwriteArticlesCheckBox.Text = "Sóbreescribir Artículos"
        Me.OverwriteArticlesCheckBox.UseVisualStyleBackColor = True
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
        Me.PathLabel.Location = New System.Drawing.Point(407, 156)
        Me.PathLabel.Name = "lblRuta"
        Me.PathLabel.Size = New System.Drawing.Size(483, 23)
        Me.PathLabel.TabIndex = 475
        Me.PathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PathLabel.UseMnemonic = False
        '
        'PathButton
        '
        Me.PathButton.CausesValidation = False
        Me.PathButton.Location = New System.Drawing.Point(905, 155)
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
        Me.Label9.Location = New System.Drawing.Point(287, 160)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 15)
        Me.Label9.TabIndex = 472
        Me.Label9.Text = "Ruta Exportación"
        '
        'SecondArticleSearchButton
        '
        Me.SecondArticleSearchButton.CausesValidation = False
        Me.SecondArticleSearchButton.Cfg01_ControlEnlace = Nothing
        Me.SecondArticleSearchButton.Cfg02_TablaSQL = Nothing
        Me.SecondArticleSearchButton.Cfg03_ColumnasSQL = "*"
        Me.SecondArticleSearchButton.Cfg04_WhereSQL = ""
        Me.SecondArticleSearchButton.Cfg05_OrderBySQL = ""
        Me.SecondArticleSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.SecondArticleSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondArticleSearchButton.Location = New System.Drawing.Point(688, 115)
        Me.SecondArticleSearchButton.Name = "ArtBuscar2"
        Me.SecondArticleSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.SecondArticleSearchButton.TabIndex = 471
        Me.SecondArticleSearchButton.TabStop = False
        Me.SecondArticleSearchButton.Text = "..."
        Me.SecondArticleSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SecondArticleSearchButton.UseVisualStyleBackColor = True
        '
        'SecondArticleLabel
        '
        Me.SecondArticleLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SecondArticleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecondArticleLabel.Cfg01_ControlEnlace = Nothing
        Me.SecondArticleLabel.cfg02_TablaLectura = Nothing
        Me.SecondArticleLabel.cfg03_ColumnaLectura = Nothing
        Me.SecondArticleLabel.cfg04_ColumnaMostrar = Nothing
        Me.SecondArticleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SecondArticleLabel.Location = New System.Drawing.Point(719, 115)
        Me.SecondArticleLabel.Name = "CAArt2"
        Me.SecondArticleLabel.Size = New System.Drawing.Size(217, 22)
        Me.SecondArticleLabel.TabIndex = 470
        Me.SecondArticleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SecondArticleLabel.UseMnemonic = False
        '
        'SecondArticleUnitEditor
        '
        Me.SecondArticleUnitEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SecondArticleUnitEditor.Location = New System.Drawing.Point(568, 115)
        Me.SecondArticleUnitEditor.Name = "UMArt2"
        Me.SecondArticleUnitEditor.Size = New System.Drawing.Size(114, 22)
        Me.SecondArticleUnitEditor.TabIndex = 469
        Me.SecondArticleUnitEditor.Value = Nothing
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
        'FirstArticleSearchButton
        '
        Me.FirstArticleSearchButton.CausesValidation = False
        Me.FirstArticleSearchButton.Cfg01_ControlEnlace = Nothing
        Me.FirstArticleSearchButton.Cfg02_TablaSQL = Nothing
        Me.FirstArticleSearchButton.Cfg03_ColumnasSQL = "*"
        Me.FirstArticleSearchButton.Cfg04_WhereSQL = ""
        Me.FirstArticleSearchButton.Cfg05_OrderBySQL = ""
        Me.FirstArticleSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.FirstArticleSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstArticleSearchButton.Location = New System.Drawing.Point(688, 82)
        Me.FirstArticleSearchButton.Name = "ArtBuscar1"
        Me.FirstArticleSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.FirstArticleSearchButton.TabIndex = 467
        Me.FirstArticleSearchButton.TabStop = False
        Me.FirstArticleSearchButton.Text = "..."
        Me.FirstArticleSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FirstArticleSearchButton.UseVisualStyleBackColor = True
        '
        'FirstArticleLabel
        '
        Me.FirstArticleLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FirstArticleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirstArticleLabel.Cfg01_ControlEnlace = Nothing
        Me.FirstArticleLabel.cfg02_TablaLectura = Nothing
        Me.FirstArticleLabel.cfg03_ColumnaLectura = Nothing
        Me.FirstArticleLabel.cfg04_ColumnaMostrar = Nothing
        Me.FirstArticleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FirstArticleLabel.Location = New System.Drawing.Point(719, 82)
        Me.FirstArticleLabel.Name = "CAArt1"
        Me.FirstArticleLabel.Size = New System.Drawing.Size(217, 22)
        Me.FirstArticleLabel.TabIndex = 466
        Me.FirstArticleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FirstArticleLabel.UseMnemonic = False
        '
        'FirstArticleUnitEditor
        '
        Me.FirstArticleUnitEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FirstArticleUnitEditor.Location = New System.Drawing.Point(568, 82)
        Me.FirstArticleUnitEditor.Name = "UMArt1"
        Me.FirstArticleUnitEditor.Size = New System.Drawing.Size(114, 22)
        Me.FirstArticleUnitEditor.TabIndex = 465
        Me.FirstArticleUnitEditor.Value = Nothing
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
        'SecondSubfamilySearchButton
        '
        Me.SecondSubfamilySearchButton.CausesValidation = False
        Me.SecondSubfamilySearchButton.Cfg01_ControlEnlace = Nothing
        Me.SecondSubfamilySearchButton.Cfg02_TablaSQL = Nothing
        Me.SecondSubfamilySearchButton.Cfg03_ColumnasSQL = "*"
        Me.SecondSubfamilySearchButton.Cfg04_WhereSQL = ""
        Me.SecondSubfamilySearchButton.Cfg05_OrderBySQL = ""
        Me.SecondSubfamilySearchButton.Cfg06_Enlazado_A_Clave = False
        Me.SecondSubfamilySearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondSubfamilySearchButton.Location = New System.Drawing.Point(203, 115)
        Me.SecondSubfamilySearchButton.Name = "SubBuscar2"
        Me.SecondSubfamilySearchButton.Size = New System.Drawing.Size(25, 22)
        Me.SecondSubfamilySearchButton.TabIndex = 463
        Me.SecondSubfamilySearchButton.TabStop = False
        Me.SecondSubfamilySearchButton.Text = "..."
        Me.SecondSubfamilySearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SecondSubfamilySearchButton.UseVisualStyleBackColor = True
        '
        'SecondSubfamilyLabel
        '
        Me.SecondSubfamilyLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SecondSubfamilyLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecondSubfamilyLabel.Cfg01_ControlEnlace = Nothing
        Me.SecondSubfamilyLabel.cfg02_TablaLectura = Nothing
        Me.SecondSubfamilyLabel.cfg03_ColumnaLectura = Nothing
        Me.SecondSubfamilyLabel.cfg04_ColumnaMostrar = Nothing
        Me.SecondSubfamilyLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SecondSubfamilyLabel.Location = New System.Drawing.Point(234, 115)
        Me.SecondSubfamilyLabel.Name = "CASub2"
        Me.SecondSubfamilyLabel.Size = New System.Drawing.Size(210, 22)
        Me.SecondSubfamilyLabel.TabIndex = 462
        Me.SecondSubfamilyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SecondSubfamilyLabel.UseMnemonic = False
        '
        'SecondSubfamilyUnitEditor
        '
        Me.SecondSubfamilyUnitEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SecondSubfamilyUnitEditor.Location = New System.Drawing.Point(125, 115)
        Me.SecondSubfamilyUnitEditor.Name = "UMSub2"
        Me.SecondSubfamilyUnitEditor.Size = New System.Drawing.Size(72, 22)
        Me.SecondSubfamilyUnitEditor.TabIndex = 461
        Me.SecondSubfamilyUnitEditor.Value = Nothing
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
        'FirstSubfamilySearchButton
        '
        Me.FirstSubfamilySearchButton.CausesValidation = False
        Me.FirstSubfamilySearchButton.Cfg01_ControlEnlace = Nothing
        Me.FirstSubfamilySearchButton.Cfg02_TablaSQL = Nothing
        Me.FirstSubfamilySearchButton.Cfg03_ColumnasSQL = "*"
        Me.FirstSubfamilySearchButton.Cfg04_WhereSQL = ""
        Me.FirstSubfamilySearchButton.Cfg05_OrderBySQL = ""
        Me.FirstSubfamilySearchButton.Cfg06_Enlazado_A_Clave = False
        Me.FirstSubfamilySearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstSubfamilySearchButton.Location = New System.Drawing.Point(203, 82)
        Me.FirstSubfamilySearchButton.Name = "SubBuscar1"
        Me.FirstSubfamilySearchButton.Size = New System.Drawing.Size(25, 22)
        Me.FirstSubfamilySearchButton.TabIndex = 459
        Me.FirstSubfamilySearchButton.TabStop = False
        Me.FirstSubfamilySearchButton.Text = "..."
        Me.FirstSubfamilySearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FirstSubfamilySearchButton.UseVisualStyleBackColor = True
        '
        'FirstSubfamilyLabel
        '
        Me.FirstSubfamilyLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FirstSubfamilyLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirstSubfamilyLabel.Cfg01_ControlEnlace = Nothing
        Me.FirstSubfamilyLabel.cfg02_TablaLectura = Nothing
        Me.FirstSubfamilyLabel.cfg03_ColumnaLectura = Nothing
        Me.FirstSubfamilyLabel.cfg04_ColumnaMostrar = Nothing
        Me.FirstSubfamilyLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FirstSubfamilyLabel.Location = New System.Drawing.Point(234, 82)
        Me.FirstSubfamilyLabel.Name = "CASub1"
        Me.FirstSubfamilyLabel.Size = New System.Drawing.Size(210, 22)
        Me.FirstSubfamilyLabel.TabIndex = 458
        Me.FirstSubfamilyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FirstSubfamilyLabel.UseMnemonic = False
        '
        'FirstSubfamilyUnitEditor
        '
        Me.FirstSubfamilyUnitEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FirstSubfamilyUnitEditor.Location = New System.Drawing.Point(125, 82)
        Me.FirstSubfamilyUnitEditor.Name = "UMSub1"
        Me.FirstSubfamilyUnitEditor.Size = New System.Drawing.Size(72, 22)
        Me.FirstSubfamilyUnitEditor.TabIndex = 457
        Me.FirstSubfamilyUnitEditor.Value = Nothing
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
        'ExportButton
        '
        Me.ExportButton.Appearance = Appearance3
        Me.ExportButton.BackColor = System.Drawing.Color.Transparent
        Me.ExportButton.ConHover = True
        Me.ExportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ExportButton.Image = Nothing
        Me.ExportButton.Location = New System.Drawing.Point(762, 13)
        Me.ExportButton.Name = "btnExportar"
        Me.ExportButton.PressedAppearance = Appearance3
        Me.ExportButton.Size = New System.Drawing.Size(178, 40)
        Me.ExportButton.TabIndex = 70
        Me.ExportButton.Text = "EXPORTAR"
        Me.ExportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance4
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(30, 13)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance4
        Me.ExitButton.Size = New System.Drawing.Size(178, 40)
        Me.ExitButton.TabIndex = 69
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance5
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(393, 13)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance5
        Me.HelpButton.Size = New System.Drawing.Size(178, 40)
        Me.HelpButton.TabIndex = 68
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'SendingNoticeLabel
        '
        Appearance6.BackColor = System.Drawing.Color.Black
        Appearance6.BackColor2 = System.Drawing.Color.Black
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance6.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance6.BorderColor = System.Drawing.Color.Transparent
        Appearance6.BorderColor3DBase = System.Drawing.Color.Red
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 12.0!
        Appearance6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance6.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance6.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.SendingNoticeLabel.Appearance = Appearance6
        Me.SendingNoticeLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.SendingNoticeLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.SendingNoticeLabel.Location = New System.Drawing.Point(8, 283)
        Me.SendingNoticeLabel.Name = "lblEnvio"
        Me.SendingNoticeLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SendingNoticeLabel.Size = New System.Drawing.Size(955, 30)
        Me.SendingNoticeLabel.TabIndex = 70
        Me.SendingNoticeLabel.Text = "EXPORTANDO . . ."
        Me.SendingNoticeLabel.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.SeparatorTextBox)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.FormatOptionSet)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.OverwriteArticlesCheckBox)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PathLabel)
        Me.Panel1.Controls.Add(Me.SecondFamilySearchButton)
        Me.Panel1.Controls.Add(Me.PathButton)
        Me.Panel1.Controls.Add(Me.FirstDeptoUnitEditor)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.FirstDeptoLabel)
        Me.Panel1.Controls.Add(Me.SecondArticleSearchButton)
        Me.Panel1.Controls.Add(Me.SecondFamilyLabel)
        Me.Panel1.Controls.Add(Me.OnlyInventoriableCheckBox)
        Me.Panel1.Controls.Add(Me.FirstDeptoSearchButton)
        Me.Panel1.Controls.Add(Me.SecondArticleLabel)
        Me.Panel1.Controls.Add(Me.SecondFamilyUnitEditor)
        Me.Panel1.Controls.Add(Me.SecondArticleUnitEditor)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.FirstArticleSearchButton)
        Me.Panel1.Controls.Add(Me.SecondDeptoUnitEditor)
        Me.Panel1.Controls.Add(Me.FirstArticleLabel)
        Me.Panel1.Controls.Add(Me.FirstFamilySearchButton)
        Me.Panel1.Controls.Add(Me.FirstArticleUnitEditor)
        Me.Panel1.Controls.Add(Me.SecondDeptoLabel)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.FirstFamilyUnitEditor)
        Me.Panel1.Controls.Add(Me.SecondSubfamilySearchButton)
        Me.Panel1.Controls.Add(Me.SecondDeptoSearchButton)
        Me.Panel1.Controls.Add(Me.SecondSubfamilyLabel)
        Me.Panel1.Controls.Add(Me.FirstFamilyLabel)
        Me.Panel1.Controls.Add(Me.SecondSubfamilyUnitEditor)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.FirstSubfamilyUnitEditor)
        Me.Panel1.Controls.Add(Me.FirstSubfamilySearchButton)
        Me.Panel1.Controls.Add(Me.FirstSubfamilyLabel)
        Me.Panel1.Location = New System.Drawing.Point(8, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(955, 270)
        Me.Panel1.TabIndex = 466
        '
        'SeparatorTextBox
        '
        Me.SeparatorTextBox.Location = New System.Drawing.Point(290, 220)
        Me.SeparatorTextBox.Name = "CampoSepa"
        Me.SeparatorTextBox.Size = New System.Drawing.Size(40, 27)
        Me.SeparatorTextBox.TabIndex = 484
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(287, 202)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 15)
        Me.Label11.TabIndex = 483
        Me.Label11.Text = "Carácter Separador"
        '
        'ExportArticlesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(970, 389)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormExportArticulos"
        Me.Text = "EXPORTACIÓN DE ARTÍCULOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.SecondFamilyUnitEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirstFamilyUnitEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecondDeptoUnitEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirstDeptoUnitEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormatOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecondArticleUnitEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirstArticleUnitEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecondSubfamilyUnitEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirstSubfamilyUnitEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.SeparatorTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SecondFamilySearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SecondFamilyLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SecondFamilyUnitEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FirstFamilySearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FirstFamilyLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FirstFamilyUnitEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SecondDeptoSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SecondDeptoLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SecondDeptoUnitEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FirstDeptoSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FirstDeptoLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FirstDeptoUnitEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OnlyInventoriableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SecondSubfamilySearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SecondSubfamilyLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SecondSubfamilyUnitEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FirstSubfamilySearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FirstSubfamilyLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FirstSubfamilyUnitEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SecondArticleSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SecondArticleLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SecondArticleUnitEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents FirstArticleSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FirstArticleLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FirstArticleUnitEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SendingNoticeLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ExportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PathButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FolderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents PathLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents OverwriteArticlesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FormatOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SeparatorTextBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
