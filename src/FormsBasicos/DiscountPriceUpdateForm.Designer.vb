<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiscountPriceUpdateForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Dto1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PluLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Precio As CapaUtil.TellaNoEditorOption
    Friend WithEvents Dto3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Dto2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DepartmentStartEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DepartmentStartDescLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SearchDepartmentStartButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ArticleTypeEndEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ArticleTypeEndDescLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SearchArticleTypeEndButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ArticleTypeStartEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ArticleTypeStartDescLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SearchArticleTypeStartButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents BrandEndEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents BrandEndDescLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SearchBrandEndButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents BrandStartEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents BrandStartDescLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SearchBrandStartButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ArticleEndEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents SearchArticleEndButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ArticleStartEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents SearchArticleStartButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DepartmentEndEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents DepartmentEndDescLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SearchDepartmentEndButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DiscountPrice3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DiscountPrice2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DiscountPrice1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UpdateDiscount3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UpdateDiscount2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UpdateDiscount1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AcceptButton As CapaRecursos.BotonNaranja
    Friend WithEvents CancelButton As CapaRecursos.BotonNaranja
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ArticleEndEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.SearchArticleEndButton = New CapaUtil.TellaNoBotonClick()
        Me.ArticleStartEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.SearchArticleStartButton = New CapaUtil.TellaNoBotonClick()
        Me.DepartmentEndEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DepartmentEndDescLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SearchDepartmentEndButton = New CapaUtil.TellaNoBotonClick()
        Me.DepartmentStartEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DepartmentStartDescLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SearchDepartmentStartButton = New CapaUtil.TellaNoBotonClick()
        Me.ArticleTypeEndEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ArticleTypeEndDescLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SearchArticleTypeEndButton = New CapaUtil.TellaNoBotonClick()
        Me.ArticleTypeStartEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ArticleTypeStartDescLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SearchArticleTypeStartButton = New CapaUtil.TellaNoBotonClick()
        Me.BrandEndEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BrandEndDescLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SearchBrandEndButton = New CapaUtil.TellaNoBotonClick()
        Me.BrandStartEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BrandStartDescLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SearchBrandStartButton = New CapaUtil.TellaNoBotonClick()
        Me.Dto3 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Dto2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Precio = New CapaUtil.TellaNoEditorOption()
        Me.Dto1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PluLabel = New CapaUtil.TellaNoLabelFormat()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.UpdateDiscount3CheckBox = New System.Windows.Forms.CheckBox()
        Me.UpdateDiscount2CheckBox = New System.Windows.Forms.CheckBox()
        Me.UpdateDiscount1CheckBox = New System.Windows.Forms.CheckBox()
        Me.DiscountPrice3CheckBox = New System.Windows.Forms.CheckBox()
        Me.DiscountPrice2CheckBox = New System.Windows.Forms.CheckBox()
        Me.DiscountPrice1CheckBox = New System.Windows.Forms.CheckBox()
        Me.CancelButton = New CapaRecursos.BotonNaranja()
        Me.AcceptButton = New CapaRecursos.BotonNaranja()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ArticleEndEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleStartEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepartmentEndEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepartmentStartEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleTypeEndEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleTypeStartEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrandEndEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrandStartEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dto3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dto2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Precio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dto1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.Label1)
        Me.PanelPie.Controls.Add(Me.PluLabel)
        Me.PanelPie.Location = New System.Drawing.Point(0, 366)
        Me.PanelPie.Size = New System.Drawing.Size(993, 72)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PanelPpal.Size = New System.Drawing.Size(993, 438)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ArticleEndEditor)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.SearchArticleEndButton)
        Me.GroupBox1.Controls.Add(Me.ArticleStartEditor)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.SearchArticleStartButton)
        Me.GroupBox1.Controls.Add(Me.DepartmentEndEditor)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.DepartmentEndDescLabel)
        Me.GroupBox1.Controls.Add(Me.SearchDepartmentEndButton)
        Me.GroupBox1.Controls.Add(Me.DepartmentStartEditor)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.DepartmentStartDescLabel)
        Me.GroupBox1.Controls.Add(Me.SearchDepartmentStartButton)
        Me.GroupBox1.Controls.Add(Me.ArticleTypeEndEditor)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.ArticleTypeEndDescLabel)
        Me.GroupBox1.Controls.Add(Me.SearchArticleTypeEndButton)
        Me.GroupBox1.Controls.Add(Me.ArticleTypeStartEditor)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.ArticleTypeStartDescLabel)
        Me.GroupBox1.Controls.Add(Me.SearchArticleTypeStartButton)
        Me.GroupBox1.Controls.Add(Me.BrandEndEditor)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.BrandEndDescLabel)
        Me.GroupBox1.Controls.Add(Me.SearchBrandEndButton)
        Me.GroupBox1.Controls.Add(Me.BrandStartEditor)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.BrandStartDescLabel)
        Me.GroupBox1.Controls.Add(Me.SearchBrandStartButton)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(963, 183)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'ArticleEndEditor
        '
        Me.ArticleEndEditor.Location = New System.Drawing.Point(125, 139)
        Me.ArticleEndEditor.Name = "ArticuloFin"
        Me.ArticleEndEditor.Size = New System.Drawing.Size(165, 22)
        Me.ArticleEndEditor.TabIndex = 498
        Me.ArticleEndEditor.Value = Nothing
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(13, 143)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 15)
        Me.Label15.TabIndex = 497
        Me.Label15.Text = "Artículo Final"
        '
        'SearchArticleEndButton
        '
        Me.SearchArticleEndButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchArticleEndButton.CausesValidation = False
        Me.SearchArticleEndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchArticleEndButton.Location = New System.Drawing.Point(296, 139)
        Me.SearchArticleEndButton.Name = "BuscarArticuloFin"
        Me.SearchArticleEndButton.Size = New System.Drawing.Size(38, 22)
        Me.SearchArticleEndButton.TabIndex = 496
        Me.SearchArticleEndButton.TabStop = False
        Me.SearchArticleEndButton.Text = "..."
        Me.SearchArticleEndButton.UseVisualStyleBackColor = False
        '
        'ArticleStartEditor
        '
        Me.ArticleStartEditor.Location = New System.Drawing.Point(125, 106)
        Me.ArticleStartEditor.Name = "ArticuloIni"
        Me.ArticleStartEditor.Size = New System.Drawing.Size(165, 22)
        Me.ArticleStartEditor.TabIndex = 495
        Me.ArticleStartEditor.Value = Nothing
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(13, 110)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(87, 15)
        Me.Label14.TabIndex = 494
        Me.Label14.Text = "Artículo Inicial"
        '
        'SearchArticleStartButton
        '
        Me.SearchArticleStartButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchArticleStartButton.CausesValidation = False
        Me.SearchArticleStartButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchArticleStartButton.Location = New System.Drawing.Point(296, 106)
        Me.SearchArticleStartButton.Name = "BuscarArticuloIni"
        Me.SearchArticleStartButton.Size = New System.Drawing.Size(38, 22)
        Me.SearchArticleStartButton.TabIndex = 492
        Me.SearchArticleStartButton.TabStop = False
        Me.SearchArticleStartButton.Text = "..."
        Me.SearchArticleStartButton.UseVisualStyleBackColor = False
        '
        'DepartmentEndEditor
        '
        Me.DepartmentEndEditor.Location = New System.Drawing.Point(646, 139)
        Me.DepartmentEndEditor.Name = "DeparFin"
        Me.DepartmentEndEditor.Size = New System.Drawing.Size(51, 22)
        Me.DepartmentEndEditor.TabIndex = 491
        Me.DepartmentEndEditor.Value = Nothing
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(451, 143)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(117, 15)
        Me.Label13.TabIndex = 490
        Me.Label13.Text = "Departamento Final"
        '
        'DepartmentEndDescLabel
        '
        Me.DepartmentEndDescLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DepartmentEndDescLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepartmentEndDescLabel.Location = New System.Drawing.Point(747, 139)
        Me.DepartmentEndDescLabel.Name = "DescDeparFin"
        Me.DepartmentEndDescLabel.Size = New System.Drawing.Size(202, 22)
        Me.DepartmentEndDescLabel.TabIndex = 489
        Me.DepartmentEndDescLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DepartmentEndDescLabel.Value = Nothing
        Me.DepartmentEndDescLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'SearchDepartmentEndButton
        '
        Me.SearchDepartmentEndButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchDepartmentEndButton.CausesValidation = False
        Me.SearchDepartmentEndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchDepartmentEndButton.Location = New System.Drawing.Point(703, 139)
        Me.SearchDepartmentEndButton.Name = "BuscarDeparFin"
        Me.SearchDepartmentEndButton.Size = New System.Drawing.Size(38, 22)
        Me.SearchDepartmentEndButton.TabIndex = 488
        Me.SearchDepartmentEndButton.TabStop = False
        Me.SearchDepartmentEndButton.Text = "..."
        Me.SearchDepartmentEndButton.UseVisualStyleBackColor = False
        '
        'DepartmentStartEditor
        '
        Me.DepartmentStartEditor.Location = New System.Drawing.Point(646, 106)
        Me.DepartmentStartEditor.Name = "DeparIni"
        Me.DepartmentStartEditor.Size = New System.Drawing.Size(51, 22)
        Me.DepartmentStartEditor.TabIndex = 487
        Me.DepartmentStartEditor.Value = Nothing
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(451, 110)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(124, 15)
        Me.Label12.TabIndex = 486
        Me.Label12.Text = "Departamento Inicial"
        '
        'DepartmentStartDescLabel
        '
        Me.DepartmentStartDescLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DepartmentStartDescLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepartmentStartDescLabel.Location = New System.Drawing.Point(747, 106)
        Me.DepartmentStartDescLabel.Name = "DescDeparIni"
        Me.DepartmentStartDescLabel.Size = New System.Drawing.Size(202, 22)
        Me.DepartmentStartDescLabel.TabIndex = 485
        Me.DepartmentStartDescLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DepartmentStartDescLabel.Value = Nothing
        Me.DepartmentStartDescLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'SearchDepartmentStartButton
        '
        Me.SearchDepartmentStartButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchDepartmentStartButton.CausesValidation = False
        Me.SearchDepartmentStartButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchDepartmentStartButton.Location = New System.Drawing.Point(703, 106)
        Me.SearchDepartmentStartButton.Name = "BuscarDeparIni"
        Me.SearchDepartmentStartButton.Size = New System.Drawing.Size(38, 22)
        Me.SearchDepartmentStartButton.TabIndex = 484
        Me.SearchDepartmentStartButton.TabStop = False
        Me.SearchDepartmentStartButton.Text = "..."
        Me.SearchDepartmentStartButton.UseVisualStyleBackColor = False
        '
        'ArticleTypeEndEditor
        '
        Me.ArticleTypeEndEditor.Location = New System.Drawing.Point(646, 60)
        Me.ArticleTypeEndEditor.Name = "TipoArtFin"
        Me.ArticleTypeEndEditor.Size = New System.Drawing.Size(51, 22)
        Me.ArticleTypeEndEditor.TabIndex = 483
        Me.ArticleTypeEndEditor.Value = Nothing
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(451, 64)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(107, 15)
        Me.Label11.TabIndex = 482
        Me.Label11.Text = "Tipo Artículo Final"
        '
        'ArticleTypeEndDescLabel
        '
        Me.ArticleTypeEndDescLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleTypeEndDescLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleTypeEndDescLabel.Location = New System.Drawing.Point(747, 60)
        Me.ArticleTypeEndDescLabel.Name = "DescTipoArtFin"
        Me.ArticleTypeEndDescLabel.Size = New System.Drawing.Size(202, 22)
        Me.ArticleTypeEndDescLabel.TabIndex = 481
        Me.ArticleTypeEndDescLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ArticleTypeEndDescLabel.Value = Nothing
        Me.ArticleTypeEndDescLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'SearchArticleTypeEndButton
        '
        Me.SearchArticleTypeEndButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchArticleTypeEndButton.CausesValidation = False
        Me.SearchArticleTypeEndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchArticleTypeEndButton.Location = New System.Drawing.Point(703, 60)
        Me.SearchArticleTypeEndButton.Name = "BuscarTipoArtFin"
        Me.SearchArticleTypeEndButton.Size = New System.Drawing.Size(38, 22)
        Me.SearchArticleTypeEndButton.TabIndex = 480
        Me.SearchArticleTypeEndButton.TabStop = False
        Me.SearchArticleTypeEndButton.Text = "..."
        Me.SearchArticleTypeEndButton.UseVisualStyleBackColor = False
        '
        'ArticleTypeStartEditor
        '
        Me.ArticleTypeStartEditor.Location = New System.Drawing.Point(646, 21)
        Me.ArticleTypeStartEditor.Name = "TipoArtIni"
        Me.ArticleTypeStartEditor.Size = New System.Drawing.Size(51, 22)
        Me.ArticleTypeStartEditor.TabIndex = 479
        Me.ArticleTypeStartEditor.Value = Nothing
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(451, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(114, 15)
        Me.Label10.TabIndex = 478
        Me.Label10.Text = "Tipo Artículo Inicial"
        '
        'ArticleTypeStartDescLabel
        '
        Me.ArticleTypeStartDescLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleTypeStartDescLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleTypeStartDescLabel.Location = New System.Drawing.Point(747, 21)
        Me.ArticleTypeStartDescLabel.Name = "DescTipoArtIni"
        Me.ArticleTypeStartDescLabel.Size = New System.Drawing.Size(202, 22)
        Me.ArticleTypeStartDescLabel.TabIndex = 477
        Me.ArticleTypeStartDescLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ArticleTypeStartDescLabel.Value = Nothing
        Me.ArticleTypeStartDescLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'SearchArticleTypeStartButton
        '
        Me.SearchArticleTypeStartButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchArticleTypeStartButton.CausesValidation = False
        Me.SearchArticleTypeStartButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchArticleTypeStartButton.Location = New System.Drawing.Point(703, 21)
        Me.SearchArticleTypeStartButton.Name = "BuscarTipoArtIni"
        Me.SearchArticleTypeStartButton.Size = New System.Drawing.Size(38, 22)
        Me.SearchArticleTypeStartButton.TabIndex = 476
        Me.SearchArticleTypeStartButton.TabStop = False
        Me.SearchArticleTypeStartButton.Text = "..."
        Me.SearchArticleTypeStartButton.UseVisualStyleBackColor = False
        '
        'BrandEndEditor
        '
        Me.BrandEndEditor.Location = New System.Drawing.Point(125, 60)
        Me.BrandEndEditor.Name = "MarcaFin"
        Me.BrandEndEditor.Size = New System.Drawing.Size(51, 22)
        Me.BrandEndEditor.TabIndex = 475
        Me.BrandEndEditor.Value = Nothing
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(13, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 15)
        Me.Label9.TabIndex = 474
        Me.Label9.Text = "Marca Final"
        '
        'BrandEndDescLabel
        '
        Me.BrandEndDescLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BrandEndDescLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BrandEndDescLabel.Location = New System.Drawing.Point(226, 60)
        Me.BrandEndDescLabel.Name = "DescMarcaFin"
        Me.BrandEndDescLabel.Size = New System.Drawing.Size(202, 22)
        Me.BrandEndDescLabel.TabIndex = 473
        Me.BrandEndDescLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BrandEndDescLabel.Value = Nothing
        Me.BrandEndDescLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'SearchBrandEndButton
        '
        Me.SearchBrandEndButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchBrandEndButton.CausesValidation = False
        Me.SearchBrandEndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchBrandEndButton.Location = New System.Drawing.Point(182, 60)
        Me.SearchBrandEndButton.Name = "BuscarMarcaFin"
        Me.SearchBrandEndButton.Size = New System.Drawing.Size(38, 22)
        Me.SearchBrandEndButton.TabIndex = 472
        Me.SearchBrandEndButton.TabStop = False
        Me.SearchBrandEndButton.Text = "..."
        Me.SearchBrandEndButton.UseVisualStyleBackColor = False
        '
        'BrandStartEditor
        '
        Me.BrandStartEditor.Location = New System.Drawing.Point(125, 21)
        Me.BrandStartEditor.Name = "MarcaIni"
        Me.BrandStartEditor.Size = New System.Drawing.Size(51, 22)
        Me.BrandStartEditor.TabIndex = 471
        Me.BrandStartEditor.Value = Nothing
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(13, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 15)
        Me.Label8.TabIndex = 470
        Me.Label8.Text = "Marca Inicial"
        '
        'BrandStartDescLabel
        '
        Me.BrandStartDescLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BrandStartDescLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BrandStartDescLabel.Location = New System.Drawing.Point(226, 21)
        Me.BrandStartDescLabel.Name = "DescMarcaIni"
        Me.BrandStartDescLabel.Size = New System.Drawing.Size(202, 22)
        Me.BrandStartDescLabel.TabIndex = 469
        Me.BrandStartDescLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BrandStartDescLabel.Value = Nothing
        Me.BrandStartDescLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'SearchBrandStartButton
        '
        Me.SearchBrandStartButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchBrandStartButton.CausesValidation = False
        Me.SearchBrandStartButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchBrandStartButton.Location = New System.Drawing.Point(182, 21)
        Me.SearchBrandStartButton.Name = "BuscarMarcaIni"
        Me.SearchBrandStartButton.Size = New System.Drawing.Size(38, 22)
        Me.SearchBrandStartButton.TabIndex = 468
        Me.SearchBrandStartButton.TabStop = False
        Me.SearchBrandStartButton.Text = "..."
        Me.SearchBrandStartButton.UseVisualStyleBackColor = False
        '
        'Dto3
        '
        Me.Dto3.Location = New System.Drawing.Point(802, 114)
        Me.Dto3.Name = "Dto3"
        Me.Dto3.Size = New System.Drawing.Size(51, 22)
        Me.Dto3.TabIndex = 467
        Me.Dto3.Value = Nothing
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(861, 118)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 15)
        Me.Label7.TabIndex = 466
        Me.Label7.Text = "% Dto."
        '
        'Dto2
        '
        Me.Dto2.Location = New System.Drawing.Point(802, 81)
        Me.Dto2.Name = "Dto2"
        Me.Dto2.Size = New System.Drawing.Size(51, 22)
        Me.Dto2.TabIndex = 465
        Me.Dto2.Value = Nothing
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(861, 85)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 15)
        Me.Label6.TabIndex = 464
        Me.Label6.Text = "% Dto."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(367, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(145, 16)
        Me.Label4.TabIndex = 462
        Me.Label4.Text = "A Precio Rebajas ...."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(36, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(184, 16)
        Me.Label2.TabIndex = 461
        Me.Label2.Text = "Copiar Precio Artículo ....."
        '
        'Precio
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "False"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.Precio.Appearance = Appearance2
        Me.Precio.BackColor = System.Drawing.Color.Transparent
        Me.Precio.BloquearEdicion = False
        Me.Precio.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.Precio.ItemAppearance = Appearance3
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Precio 1"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Precio 2"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Precio 3"
        ValueListItem4.DataValue = 4
        ValueListItem4.DisplayText = "Precio 4"
        ValueListItem5.DataValue = 5
        ValueListItem5.DisplayText = "Precio 5"
        Me.Precio.Items.Add(ValueListItem1)
        Me.Precio.Items.Add(ValueListItem2)
        Me.Precio.Items.Add(ValueListItem3)
        Me.Precio.Items.Add(ValueListItem4)
        Me.Precio.Items.Add(ValueListItem5)
        Me.Precio.ItemSpacingHorizontal = 150
        Me.Precio.ItemSpacingVertical = 5
        Me.Precio.Location = New System.Drawing.Point(66, 50)
        Me.Precio.Name = "Precio"
        Me.Precio.Size = New System.Drawing.Size(70, 101)
        Me.Precio.TabIndex = 460
        Me.Precio.TextIndentation = 2
        '
        'Dto1
        '
        Me.Dto1.Location = New System.Drawing.Point(802, 48)
        Me.Dto1.Name = "Dto1"
        Me.Dto1.Size = New System.Drawing.Size(51, 22)
        Me.Dto1.TabIndex = 437
        Me.Dto1.Value = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(861, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 15)
        Me.Label3.TabIndex = 436
        Me.Label3.Text = "% Dto."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(330, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 15)
        Me.Label1.TabIndex = 460
        Me.Label1.Text = "Procesando Artículo ....."
        Me.Label1.Visible = False
        '
        'PluLabel
        '
        Me.PluLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PluLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PluLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PluLabel.Location = New System.Drawing.Point(507, 25)
        Me.PluLabel.Name = "labelPlu"
        Me.PluLabel.Size = New System.Drawing.Size(148, 21)
        Me.PluLabel.TabIndex = 459
        Me.PluLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PluLabel.Value = Nothing
        Me.PluLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.PluLabel.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.UpdateDiscount3CheckBox)
        Me.GroupBox2.Controls.Add(Me.UpdateDiscount2CheckBox)
        Me.GroupBox2.Controls.Add(Me.UpdateDiscount1CheckBox)
        Me.GroupBox2.Controls.Add(Me.DiscountPrice3CheckBox)
        Me.GroupBox2.Controls.Add(Me.DiscountPrice2CheckBox)
        Me.GroupBox2.Controls.Add(Me.DiscountPrice1CheckBox)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Dto1)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Dto2)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Dto3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Precio)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 187)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(963, 157)
        Me.GroupBox2.TabIndex = 460
        Me.GroupBox2.TabStop = False
        '
        'UpdateDiscount3CheckBox
        '
        Me.UpdateDiscount3CheckBox.AutoSize = True
        Me.UpdateDiscount3CheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.UpdateDiscount3CheckBox.Location = New System.Drawing.Point(567, 116)
        Me.UpdateDiscount3CheckBox.Name = "ActualizarDto3"
        Me.UpdateDiscount3CheckBox.Size = New System.Drawing.Size(174, 19)
        Me.UpdateDiscount3CheckBox.TabIndex = 473
        Me.UpdateDiscount3CheckBox.Text = "Actualizar %Dto. Rebajas 3"
        Me.UpdateDiscount3CheckBox.UseVisualStyleBackColor = True
        '
        'UpdateDiscount2CheckBox
        '
        Me.UpdateDiscount2CheckBox.AutoSize = True
        Me.UpdateDiscount2CheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.UpdateDiscount2CheckBox.Location = New System.Drawing.Point(567, 83)
        Me.UpdateDiscount2CheckBox.Name = "ActualizarDto2"
        Me.UpdateDiscount2CheckBox.Size = New System.Drawing.Size(174, 19)
        Me.UpdateDiscount2CheckBox.TabIndex = 472
        Me.UpdateDiscount2CheckBox.Text = "Actualizar %Dto. Rebajas 2"
        Me.UpdateDiscount2CheckBox.UseVisualStyleBackColor = True
        '
        'UpdateDiscount1CheckBox
        '
        Me.UpdateDiscount1CheckBox.AutoSize = True
        Me.UpdateDiscount1CheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.UpdateDiscount1CheckBox.Location = New System.Drawing.Point(567, 50)
        Me.UpdateDiscount1CheckBox.Name = "ActualizarDto1"
        Me.UpdateDiscount1CheckBox.Size = New System.Drawing.Size(174, 19)
        Me.UpdateDiscount1CheckBox.TabIndex = 471
        Me.UpdateDiscount1CheckBox.Text = "Actualizar %Dto. Rebajas 1"
        Me.UpdateDiscount1CheckBox.UseVisualStyleBackColor = True
        '
        'DiscountPrice3CheckBox
        '
        Me.DiscountPrice3CheckBox.AutoSize = True
        Me.DiscountPrice3CheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DiscountPrice3CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountPrice3CheckBox.Location = New System.Drawing.Point(367, 102)
        Me.DiscountPrice3CheckBox.Name = "PrecioRebajas3"
        Me.DiscountPrice3CheckBox.Size = New System.Drawing.Size(120, 19)
        Me.DiscountPrice3CheckBox.TabIndex = 470
        Me.DiscountPrice3CheckBox.Text = "Precio Rebajas 3"
        Me.DiscountPrice3CheckBox.UseVisualStyleBackColor = True
        '
        'DiscountPrice2CheckBox
        '
        Me.DiscountPrice2CheckBox.AutoSize = True
        Me.DiscountPrice2CheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DiscountPrice2CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountPrice2CheckBox.Location = New System.Drawing.Point(367, 76)
        Me.DiscountPrice2CheckBox.Name = "PrecioRebajas2"
        Me.DiscountPrice2CheckBox.Size = New System.Drawing.Size(120, 19)
        Me.DiscountPrice2CheckBox.TabIndex = 469
        Me.DiscountPrice2CheckBox.Text = "Precio Rebajas 2"
        Me.DiscountPrice2CheckBox.UseVisualStyleBackColor = True
        '
        'DiscountPrice1CheckBox
        '
        Me.DiscountPrice1CheckBox.AutoSize = True
        Me.DiscountPrice1CheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DiscountPrice1CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountPrice1CheckBox.Location = New System.Drawing.Point(367, 50)
        Me.DiscountPrice1CheckBox.Name = "PrecioRebajas1"
        Me.DiscountPrice1CheckBox.Size = New System.Drawing.Size(120, 19)
        Me.DiscountPrice1CheckBox.TabIndex = 468
        Me.DiscountPrice1CheckBox.Text = "Precio Rebajas 1"
        Me.DiscountPrice1CheckBox.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(170, 13)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.Size = New System.Drawing.Size(122, 45)
        Me.CancelButton.TabIndex = 461
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AcceptButton
        '
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(693, 13)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.Size = New System.Drawing.Size(122, 45)
        Me.AcceptButton.TabIndex = 462
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(981, 354)
        Me.Panel1.TabIndex = 461
        '
        'DiscountPriceUpdateForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(993, 438)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormActualizarRebajasEnArticulos"
        Me.ShowInTaskbar = False
        Me.Text = "ACTUALIZACIÓN PRECIOS Y DTOS. DE REBAJAS (PROCESO PARA PRECIOS DE TALLA Y COLOR" &
    ")"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPie.PerformLayout()
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ArticleEndEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleStartEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepartmentEndEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepartmentStartEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleTypeEndEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleTypeStartEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrandEndEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrandStartEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dto3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dto2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Precio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dto1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
