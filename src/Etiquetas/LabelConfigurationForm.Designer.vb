<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LabelConfigurationForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LabelConfigurationForm))
        Me.GeneralTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.FileButton = New CapaUtil.TellaNoBotonClick()
        Me.ModeloLabel = New System.Windows.Forms.Label()
        Me.ModelCombo = New CapaUtil.TellaNoEditorCombo()
        Me.LabelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelDataSet = New Etiquetas.DsDisenyoEtiqueta()
        Me.ModelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelConfigDataSet = New Etiquetas.DsConfiguracionEtiquetas()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TypeCombo = New CapaUtil.TellaNoEditorCombo()
        Me.TypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.ModelGroup = New System.Windows.Forms.GroupBox()
        Me.LabelGroup = New System.Windows.Forms.GroupBox()
        Me.ModelHeightCaption = New System.Windows.Forms.Label()
        Me.ModeloEspaciadoVLabel = New System.Windows.Forms.Label()
        Me.ModeloAnchuraLabel1 = New System.Windows.Forms.Label()
        Me.ModelSpacingVValue = New System.Windows.Forms.Label()
        Me.ModelWidthCaption = New System.Windows.Forms.Label()
        Me.ModeloEspaciadoHLabel = New System.Windows.Forms.Label()
        Me.ModeloAlturaLabel1 = New System.Windows.Forms.Label()
        Me.ModelSpacingHValue = New System.Windows.Forms.Label()
        Me.ModelDescriptionCaption = New System.Windows.Forms.Label()
        Me.PaperGroup = New System.Windows.Forms.GroupBox()
        Me.OrientationCaption = New System.Windows.Forms.Label()
        Me.OrientationOptions = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.MarginsGroup = New System.Windows.Forms.GroupBox()
        Me.PapelMargenInferiorLabel = New System.Windows.Forms.Label()
        Me.PaperBottomValue = New System.Windows.Forms.Label()
        Me.PapelMargenSuperiorLabel = New System.Windows.Forms.Label()
        Me.PaperTopValue = New System.Windows.Forms.Label()
        Me.PapelMargenDerechoLabel = New System.Windows.Forms.Label()
        Me.PapelMargenDerechoLabel1 = New System.Windows.Forms.Label()
        Me.PaperLeftValue = New System.Windows.Forms.Label()
        Me.PapelMargenIzquierdoLabel = New System.Windows.Forms.Label()
        Me.PaperWidthValue = New System.Windows.Forms.Label()
        Me.PapelAnchuraLabel = New System.Windows.Forms.Label()
        Me.PaperHeightValue = New System.Windows.Forms.Label()
        Me.PapelAlturaLabel = New System.Windows.Forms.Label()
        Me.ModelDescriptionValue = New System.Windows.Forms.Label()
        Me.NombreFicheroLabel = New System.Windows.Forms.Label()
        Me.FileNameEditor = New CapaUtil.TellaNoEditorTexto()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.DescriptionEditor = New CapaUtil.TellaNoEditorTexto()
        Me.DesignTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ContentContainer = New System.Windows.Forms.ToolStripContainer()
        Me.PositionToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.PositionXCaption = New System.Windows.Forms.ToolStripLabel()
        Me.PosXLabel = New System.Windows.Forms.ToolStripLabel()
        Me.PosYLabel = New System.Windows.Forms.ToolStripLabel()
        Me.BackgroundPanel = New System.Windows.Forms.Panel()
        Me.EditionPanel = New System.Windows.Forms.Panel()
        Me.InsertToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.InsertTitleLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.InsertTextButton = New System.Windows.Forms.ToolStripLabel()
        Me.InsertAssociatedFieldButton = New System.Windows.Forms.ToolStripLabel()
        Me.InsertVerticalLineButton = New System.Windows.Forms.ToolStripLabel()
        Me.InsertHorizontalLineButton = New System.Windows.Forms.ToolStripLabel()
        Me.InsertRectangleButton = New System.Windows.Forms.ToolStripLabel()
        Me.InsertImageButton = New System.Windows.Forms.ToolStripLabel()
        Me.InsertBarcodeButton = New System.Windows.Forms.ToolStripLabel()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.SharedControlsPage = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.BottomToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.ModelsButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.FileChooser = New System.Windows.Forms.OpenFileDialog()
        Me.HintProvider = New System.Windows.Forms.ToolTip(Me.components)
        Me.PanelPpal.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        CType(Me.ModelCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TypeCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ModelGroup.SuspendLayout()
        Me.LabelGroup.SuspendLayout()
        Me.PaperGroup.SuspendLayout()
        CType(Me.OrientationOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MarginsGroup.SuspendLayout()
        CType(Me.FileNameEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescriptionEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DesignTabPage.SuspendLayout()
        Me.ContentContainer.BottomToolStripPanel.SuspendLayout()
        Me.ContentContainer.ContentPanel.SuspendLayout()
        Me.ContentContainer.LeftToolStripPanel.SuspendLayout()
        Me.ContentContainer.SuspendLayout()
        Me.PositionToolStrip.SuspendLayout()
        Me.BackgroundPanel.SuspendLayout()
        Me.InsertToolStrip.SuspendLayout()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.BottomToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.BottomToolStrip)
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(984, 705)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BottomToolStrip, 0)
        '
        'GeneralTabPage
        '
        Me.GeneralTabPage.Controls.Add(Me.FileButton)
        Me.GeneralTabPage.Controls.Add(Me.ModeloLabel)
        Me.GeneralTabPage.Controls.Add(Me.ModelCombo)
        Me.GeneralTabPage.Controls.Add(Me.Label2)
        Me.GeneralTabPage.Controls.Add(Me.TypeCombo)
        Me.GeneralTabPage.Controls.Add(Me.TitleLabel)
        Me.GeneralTabPage.Controls.Add(Me.ModelGroup)
        Me.GeneralTabPage.Controls.Add(Me.NombreFicheroLabel)
        Me.GeneralTabPage.Controls.Add(Me.FileNameEditor)
        Me.GeneralTabPage.Controls.Add(Me.DescripcionLabel)
        Me.GeneralTabPage.Controls.Add(Me.DescriptionEditor)
        Me.GeneralTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.GeneralTabPage.Margin = New System.Windows.Forms.Padding(4)
        Me.GeneralTabPage.Name = "UltraTabPageControl1"
        Me.GeneralTabPage.Size = New System.Drawing.Size(964, 611)
        '
        'FileButton
        '
        Me.FileButton.BackColor = System.Drawing.Color.Transparent
        Me.FileButton.CausesValidation = False
        Me.FileButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileButton.Location = New System.Drawing.Point(612, 40)
        Me.FileButton.Name = "BtnFichero"
        Me.FileButton.Size = New System.Drawing.Size(69, 25)
        Me.FileButton.TabIndex = 37
        Me.FileButton.TabStop = False
        Me.FileButton.Text = ". . ."
        Me.FileButton.UseVisualStyleBackColor = True
        '
        'ModeloLabel
        '
        Me.ModeloLabel.AutoSize = True
        Me.ModeloLabel.BackColor = System.Drawing.Color.White
        Me.ModeloLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeloLabel.Location = New System.Drawing.Point(87, 135)
        Me.ModeloLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ModeloLabel.Name = "ModeloLabel"
        Me.ModeloLabel.Size = New System.Drawing.Size(48, 15)
        Me.ModeloLabel.TabIndex = 16
        Me.ModeloLabel.Text = "Modelo"
        '
        'ModelCombo
        '
        Appearance45.BackColor = System.Drawing.Color.White
        Appearance45.BackColorDisabled = System.Drawing.Color.White
        Me.ModelCombo.Appearance = Appearance45
        Me.ModelCombo.BackColor = System.Drawing.Color.White
        Me.ModelCombo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LabelBindingSource, "CodModelo", True))
        Me.ModelCombo.DataSource = Me.ModelBindingSource
        Me.ModelCombo.DisplayMember = "Descripcion"
        Me.ModelCombo.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ModelCombo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModelCombo.Location = New System.Drawing.Point(170, 131)
        Me.ModelCombo.Margin = New System.Windows.Forms.Padding(4)
        Me.ModelCombo.Name = "ModeloUltraComboEditor"
        Me.ModelCombo.Size = New System.Drawing.Size(352, 22)
        Me.ModelCombo.TabIndex = 15
        Me.ModelCombo.ValueMember = "Codigo"
        '
        'LabelBindingSource
        '
        Me.LabelBindingSource.DataMember = "Etiqueta"
        Me.LabelBindingSource.DataSource = Me.LabelDataSet
        '
        'LabelDataSet
        '
        Me.LabelDataSet.DataSetName = "DsDisenyoEtiqueta"
        Me.LabelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ModelBindingSource
        '
        Me.ModelBindingSource.DataMember = "Modelo"
        Me.ModelBindingSource.DataSource = Me.LabelConfigDataSet
        '
        'LabelConfigDataSet
        '
        Me.LabelConfigDataSet.DataSetName = "DsConfiguracionEtiquetas"
        Me.LabelConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(530, 135)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 15)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "Tipo"
        '
        'TypeCombo
        '
        Appearance60.BackColor = System.Drawing.Color.White
        Appearance60.BackColorDisabled = System.Drawing.Color.White
        Me.TypeCombo.Appearance = Appearance60
        Me.TypeCombo.BackColor = System.Drawing.Color.White
        Me.TypeCombo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LabelBindingSource, "TipoEtiqueta", True))
        Me.TypeCombo.DataSource = Me.TypeBindingSource
        Me.TypeCombo.DisplayMember = "Descripcion"
        Me.TypeCombo.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.TypeCombo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeCombo.Location = New System.Drawing.Point(588, 131)
        Me.TypeCombo.Margin = New System.Windows.Forms.Padding(4)
        Me.TypeCombo.Name = "TipoEtiquetaUltraComboEditor"
        Me.TypeCombo.Size = New System.Drawing.Size(279, 22)
        Me.TypeCombo.TabIndex = 35
        Me.TypeCombo.ValueMember = "Codigo"
        '
        'TypeBindingSource
        '
        Me.TypeBindingSource.DataMember = "TipoEtiqueta"
        Me.TypeBindingSource.DataSource = Me.LabelConfigDataSet
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.BackColor = System.Drawing.Color.White
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(567, 44)
        Me.TitleLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TitleLabel.Name = "Label1"
        Me.TitleLabel.Size = New System.Drawing.Size(27, 15)
        Me.TitleLabel.TabIndex = 16
        Me.TitleLabel.Text = ".ETI"
        '
        'ModelGroup
        '
        Me.ModelGroup.BackColor = System.Drawing.Color.White
        Me.ModelGroup.Controls.Add(Me.LabelGroup)
        Me.ModelGroup.Controls.Add(Me.ModelDescriptionCaption)
        Me.ModelGroup.Controls.Add(Me.PaperGroup)
        Me.ModelGroup.Controls.Add(Me.ModelDescriptionValue)
        Me.ModelGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModelGroup.Location = New System.Drawing.Point(87, 165)
        Me.ModelGroup.Margin = New System.Windows.Forms.Padding(4)
        Me.ModelGroup.Name = "GroupBox1"
        Me.ModelGroup.Padding = New System.Windows.Forms.Padding(4)
        Me.ModelGroup.Size = New System.Drawing.Size(788, 320)
        Me.ModelGroup.TabIndex = 34
        Me.ModelGroup.TabStop = False
        Me.ModelGroup.Text = "Modelo"
        '
        'LabelGroup
        '
        Me.LabelGroup.Controls.Add(Me.ModelHeightCaption)
        Me.LabelGroup.Controls.Add(Me.ModeloEspaciadoVLabel)
        Me.LabelGroup.Controls.Add(Me.ModeloAnchuraLabel1)
        Me.LabelGroup.Controls.Add(Me.ModelSpacingVValue)
        Me.LabelGroup.Controls.Add(Me.ModelWidthCaption)
        Me.LabelGroup.Controls.Add(Me.ModeloEspaciadoHLabel)
        Me.LabelGroup.Controls.Add(Me.ModeloAlturaLabel1)
        Me.LabelGroup.Controls.Add(Me.ModelSpacingHValue)
        Me.LabelGroup.Location = New System.Drawing.Point(9, 57)
        Me.LabelGroup.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelGroup.Name = "GroupBox4"
        Me.LabelGroup.Padding = New System.Windows.Forms.Padding(4)
        Me.LabelGroup.Size = New System.Drawing.Size(300, 241)
        Me.LabelGroup.TabIndex = 36
        Me.LabelGroup.TabStop = False
        Me.LabelGroup.Text = "Etiqueta"
        '
        'ModelHeightCaption
        '
        Me.ModelHeightCaption.AutoSize = True
        Me.ModelHeightCaption.BackColor = System.Drawing.Color.White
        Me.ModelHeightCaption.Location = New System.Drawing.Point(14, 38)
        Me.ModelHeightCaption.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ModelHeightCaption.Name = "ModeloAlturaLabel"
        Me.ModelHeightCaption.Size = New System.Drawing.Size(41, 15)
        Me.ModelHeightCaption.TabIndex = 12
        Me.ModelHeightCaption.Text = "Altura"
        '
        'ModeloEspaciadoVLabel
        '
        Me.ModeloEspaciadoVLabel.AutoSize = True
        Me.ModeloEspaciadoVLabel.BackColor = System.Drawing.Color.White
        Me.ModeloEspaciadoVLabel.Location = New System.Drawing.Point(14, 144)
        Me.ModeloEspaciadoVLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ModeloEspaciadoVLabel.Name = "ModeloEspaciadoVLabel"
        Me.ModeloEspaciadoVLabel.Size = New System.Drawing.Size(112, 15)
        Me.ModeloEspaciadoVLabel.TabIndex = 8
        Me.ModeloEspaciadoVLabel.Text = "Espaciado Vertical"
        '
        'ModeloAnchuraLabel1
        '
        Me.ModeloAnchuraLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ModeloAnchuraLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ModeloAnchuraLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabelBindingSource, "ModeloAnchura", True))
        Me.ModeloAnchuraLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ModeloAnchuraLabel1.Location = New System.Drawing.Point(183, 77)
        Me.ModeloAnchuraLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ModeloAnchuraLabel1.Name = "ModeloAnchuraLabel1"
        Me.ModeloAnchuraLabel1.Size = New System.Drawing.Size(80, 27)
        Me.ModeloAnchuraLabel1.TabIndex = 15
        Me.ModeloAnchuraLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ModelSpacingVValue
        '
        Me.ModelSpacingVValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ModelSpacingVValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ModelSpacingVValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabelBindingSource, "ModeloEspaciadoV", True))
        Me.ModelSpacingVValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ModelSpacingVValue.Location = New System.Drawing.Point(183, 138)
        Me.ModelSpacingVValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ModelSpacingVValue.Name = "ModeloEspaciadoVLabel1"
        Me.ModelSpacingVValue.Size = New System.Drawing.Size(80, 27)
        Me.ModelSpacingVValue.TabIndex = 9
        Me.ModelSpacingVValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ModelWidthCaption
        '
        Me.ModelWidthCaption.AutoSize = True
        Me.ModelWidthCaption.BackColor = System.Drawing.Color.White
        Me.ModelWidthCaption.Location = New System.Drawing.Point(14, 83)
        Me.ModelWidthCaption.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ModelWidthCaption.Name = "ModeloAnchuraLabel"
        Me.ModelWidthCaption.Size = New System.Drawing.Size(55, 15)
        Me.ModelWidthCaption.TabIndex = 14
        Me.ModelWidthCaption.Text = "Anchura"
        '
        'ModeloEspaciadoHLabel
        '
        Me.ModeloEspaciadoHLabel.AutoSize = True
        Me.ModeloEspaciadoHLabel.BackColor = System.Drawing.Color.White
        Me.ModeloEspaciadoHLabel.Location = New System.Drawing.Point(14, 184)
        Me.ModeloEspaciadoHLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ModeloEspaciadoHLabel.Name = "ModeloEspaciadoHLabel"
        Me.ModeloEspaciadoHLabel.Size = New System.Drawing.Size(126, 15)
        Me.ModeloEspaciadoHLabel.TabIndex = 10
        Me.ModeloEspaciadoHLabel.Text = "Espaciado Horizontal"
        '
        'ModeloAlturaLabel1
        '
        Me.ModeloAlturaLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ModeloAlturaLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ModeloAlturaLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabelBindingSource, "ModeloAltura", True))
        Me.ModeloAlturaLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ModeloAlturaLabel1.Location = New System.Drawing.Point(183, 32)
        Me.ModeloAlturaLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ModeloAlturaLabel1.Name = "ModeloAlturaLabel1"
        Me.ModeloAlturaLabel1.Size = New System.Drawing.Size(80, 27)
        Me.ModeloAlturaLabel1.TabIndex = 13
        Me.ModeloAlturaLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ModelSpacingHValue
        '
        Me.ModelSpacingHValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ModelSpacingHValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ModelSpacingHValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabelBindingSource, "ModeloEspaciadoH", True))
        Me.ModelSpacingHValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ModelSpacingHValue.Location = New System.Drawing.Point(183, 178)
        Me.ModelSpacingHValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ModelSpacingHValue.Name = "ModeloEspaciadoHLabel1"
        Me.ModelSpacingHValue.Size = New System.Drawing.Size(80, 27)
        Me.ModelSpacingHValue.TabIndex = 11
        Me.ModelSpacingHValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ModelDescriptionCaption
        '
        Me.ModelDescriptionCaption.AutoSize = True
        Me.ModelDescriptionCaption.BackColor = System.Drawing.Color.White
        Me.ModelDescriptionCaption.Location = New System.Drawing.Point(68, 26)
        Me.ModelDescriptionCaption.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ModelDescriptionCaption.Name = "ModeloDescripcionLabel"
        Me.ModelDescriptionCaption.Size = New System.Drawing.Size(75, 15)
        Me.ModelDescriptionCaption.TabIndex = 6
        Me.ModelDescriptionCaption.Text = "Descripción"
        '
        'PaperGroup
        '
        Me.PaperGroup.BackColor = System.Drawing.Color.White
        Me.PaperGroup.Controls.Add(Me.OrientationCaption)
        Me.PaperGroup.Controls.Add(Me.OrientationOptions)
        Me.PaperGroup.Controls.Add(Me.MarginsGroup)
        Me.PaperGroup.Controls.Add(Me.PaperWidthValue)
        Me.PaperGroup.Controls.Add(Me.PapelAnchuraLabel)
        Me.PaperGroup.Controls.Add(Me.PaperHeightValue)
        Me.PaperGroup.Controls.Add(Me.PapelAlturaLabel)
        Me.PaperGroup.Location = New System.Drawing.Point(322, 57)
        Me.PaperGroup.Margin = New System.Windows.Forms.Padding(4)
        Me.PaperGroup.Name = "GroupBox2"
        Me.PaperGroup.Padding = New System.Windows.Forms.Padding(4)
        Me.PaperGroup.Size = New System.Drawing.Size(458, 241)
        Me.PaperGroup.TabIndex = 35
        Me.PaperGroup.TabStop = False
        Me.PaperGroup.Text = "Papel"
        '
        'OrientationCaption
        '
        Me.OrientationCaption.AutoSize = True
        Me.OrientationCaption.Location = New System.Drawing.Point(44, 25)
        Me.OrientationCaption.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OrientationCaption.Name = "PapelOrientacionVerticalLabel1"
        Me.OrientationCaption.Size = New System.Drawing.Size(73, 15)
        Me.OrientationCaption.TabIndex = 35
        Me.OrientationCaption.Text = "Orientación"
        '
        'OrientationOptions
        '
        Appearance43.BackColorDisabled = System.Drawing.Color.White
        Appearance43.ForeColorDisabled = System.Drawing.Color.Black
        Appearance43.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.OrientationOptions.Appearance = Appearance43
        Me.OrientationOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.OrientationOptions.CheckedIndex = 0
        Me.OrientationOptions.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LabelBindingSource, "PapelOrientacionVertical", True))
        Me.OrientationOptions.Enabled = False
        Me.OrientationOptions.ItemAppearance = Appearance44
        ValueListItem1.DataValue = True
        ValueListItem1.DisplayText = "Vertical"
        ValueListItem2.DataValue = False
        ValueListItem2.DisplayText = "Horizontal"
        Me.OrientationOptions.Items.Add(ValueListItem1)
        Me.OrientationOptions.Items.Add(ValueListItem2)
        Me.OrientationOptions.Location = New System.Drawing.Point(162, 25)
        Me.OrientationOptions.Margin = New System.Windows.Forms.Padding(4)
        Me.OrientationOptions.Name = "PapelOrientacionVerticalUltraOptionSet"
        Me.OrientationOptions.Size = New System.Drawing.Size(202, 24)
        Me.OrientationOptions.TabIndex = 36
        Me.OrientationOptions.Text = "Vertical"
        '
        'MarginsGroup
        '
        Me.MarginsGroup.Controls.Add(Me.PapelMargenInferiorLabel)
        Me.MarginsGroup.Controls.Add(Me.PaperBottomValue)
        Me.MarginsGroup.Controls.Add(Me.PapelMargenSuperiorLabel)
        Me.MarginsGroup.Controls.Add(Me.PaperTopValue)
        Me.MarginsGroup.Controls.Add(Me.PapelMargenDerechoLabel)
        Me.MarginsGroup.Controls.Add(Me.PapelMargenDerechoLabel1)
        Me.MarginsGroup.Controls.Add(Me.PaperLeftValue)
        Me.MarginsGroup.Controls.Add(Me.PapelMargenIzquierdoLabel)
        Me.MarginsGroup.Location = New System.Drawing.Point(31, 95)
        Me.MarginsGroup.Margin = New System.Windows.Forms.Padding(4)
        Me.MarginsGroup.Name = "GroupBox3"
        Me.MarginsGroup.Padding = New System.Windows.Forms.Padding(4)
        Me.MarginsGroup.Size = New System.Drawing.Size(396, 120)
        Me.MarginsGroup.TabIndex = 36
        Me.MarginsGroup.TabStop = False
        Me.MarginsGroup.Text = "Márgenes"
        '
        'PapelMargenInferiorLabel
        '
        Me.PapelMargenInferiorLabel.AutoSize = True
        Me.PapelMargenInferiorLabel.BackColor = System.Drawing.Color.White
        Me.PapelMargenInferiorLabel.Location = New System.Drawing.Point(13, 76)
        Me.PapelMargenInferiorLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PapelMargenInferiorLabel.Name = "PapelMargenInferiorLabel"
        Me.PapelMargenInferiorLabel.Size = New System.Drawing.Size(48, 15)
        Me.PapelMargenInferiorLabel.TabIndex = 20
        Me.PapelMargenInferiorLabel.Text = "Inferior"
        '
        'PaperBottomValue
        '
        Me.PaperBottomValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaperBottomValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaperBottomValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabelBindingSource, "PapelMargenInferior", True))
        Me.PaperBottomValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PaperBottomValue.Location = New System.Drawing.Point(107, 70)
        Me.PaperBottomValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PaperBottomValue.Name = "PapelMargenInferiorLabel1"
        Me.PaperBottomValue.Size = New System.Drawing.Size(71, 27)
        Me.PaperBottomValue.TabIndex = 21
        Me.PaperBottomValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PapelMargenSuperiorLabel
        '
        Me.PapelMargenSuperiorLabel.AutoSize = True
        Me.PapelMargenSuperiorLabel.BackColor = System.Drawing.Color.White
        Me.PapelMargenSuperiorLabel.Location = New System.Drawing.Point(13, 36)
        Me.PapelMargenSuperiorLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PapelMargenSuperiorLabel.Name = "PapelMargenSuperiorLabel"
        Me.PapelMargenSuperiorLabel.Size = New System.Drawing.Size(56, 15)
        Me.PapelMargenSuperiorLabel.TabIndex = 22
        Me.PapelMargenSuperiorLabel.Text = "Superior"
        '
        'PaperTopValue
        '
        Me.PaperTopValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaperTopValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaperTopValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabelBindingSource, "PapelMargenSuperior", True))
        Me.PaperTopValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PaperTopValue.Location = New System.Drawing.Point(107, 30)
        Me.PaperTopValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PaperTopValue.Name = "PapelMargenSuperiorLabel1"
        Me.PaperTopValue.Size = New System.Drawing.Size(71, 27)
        Me.PaperTopValue.TabIndex = 23
        Me.PaperTopValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PapelMargenDerechoLabel
        '
        Me.PapelMargenDerechoLabel.AutoSize = True
        Me.PapelMargenDerechoLabel.BackColor = System.Drawing.Color.White
        Me.PapelMargenDerechoLabel.Location = New System.Drawing.Point(217, 76)
        Me.PapelMargenDerechoLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PapelMargenDerechoLabel.Name = "PapelMargenDerechoLabel"
        Me.PapelMargenDerechoLabel.Size = New System.Drawing.Size(55, 15)
        Me.PapelMargenDerechoLabel.TabIndex = 24
        Me.PapelMargenDerechoLabel.Text = "Derecho"
        '
        'PapelMargenDerechoLabel1
        '
        Me.PapelMargenDerechoLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PapelMargenDerechoLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PapelMargenDerechoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabelBindingSource, "PapelMargenDerecho", True))
        Me.PapelMargenDerechoLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PapelMargenDerechoLabel1.Location = New System.Drawing.Point(313, 70)
        Me.PapelMargenDerechoLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PapelMargenDerechoLabel1.Name = "PapelMargenDerechoLabel1"
        Me.PapelMargenDerechoLabel1.Size = New System.Drawing.Size(71, 27)
        Me.PapelMargenDerechoLabel1.TabIndex = 25
        Me.PapelMargenDerechoLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PaperLeftValue
        '
        Me.PaperLeftValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaperLeftValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaperLeftValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabelBindingSource, "PapelMargenIzquierdo", True))
        Me.PaperLeftValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PaperLeftValue.Location = New System.Drawing.Point(313, 30)
        Me.PaperLeftValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PaperLeftValue.Name = "PapelMargenIzquierdoLabel1"
        Me.PaperLeftValue.Size = New System.Drawing.Size(71, 27)
        Me.PaperLeftValue.TabIndex = 27
        Me.PaperLeftValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PapelMargenIzquierdoLabel
        '
        Me.PapelMargenIzquierdoLabel.AutoSize = True
        Me.PapelMargenIzquierdoLabel.BackColor = System.Drawing.Color.White
        Me.PapelMargenIzquierdoLabel.Location = New System.Drawing.Point(217, 36)
        Me.PapelMargenIzquierdoLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PapelMargenIzquierdoLabel.Name = "PapelMargenIzquierdoLabel"
        Me.PapelMargenIzquierdoLabel.Size = New System.Drawing.Size(59, 15)
        Me.PapelMargenIzquierdoLabel.TabIndex = 26
        Me.PapelMargenIzquierdoLabel.Text = "Izquierdo"
        '
        'PaperWidthValue
        '
        Me.PaperWidthValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaperWidthValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaperWidthValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabelBindingSource, "PapelAnchura", True))
        Me.PaperWidthValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PaperWidthValue.Location = New System.Drawing.Point(346, 57)
        Me.PaperWidthValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PaperWidthValue.Name = "PapelAnchuraLabel1"
        Me.PaperWidthValue.Size = New System.Drawing.Size(71, 27)
        Me.PaperWidthValue.TabIndex = 31
        Me.PaperWidthValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PapelAnchuraLabel
        '
        Me.PapelAnchuraLabel.AutoSize = True
        Me.PapelAnchuraLabel.BackColor = System.Drawing.Color.White
        Me.PapelAnchuraLabel.Location = New System.Drawing.Point(248, 63)
        Me.PapelAnchuraLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PapelAnchuraLabel.Name = "PapelAnchuraLabel"
        Me.PapelAnchuraLabel.Size = New System.Drawing.Size(55, 15)
        Me.PapelAnchuraLabel.TabIndex = 30
        Me.PapelAnchuraLabel.Text = "Anchura"
        '
        'PaperHeightValue
        '
        Me.PaperHeightValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaperHeightValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaperHeightValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabelBindingSource, "PapelAltura", True))
        Me.PaperHeightValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PaperHeightValue.Location = New System.Drawing.Point(140, 57)
        Me.PaperHeightValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PaperHeightValue.Name = "PapelAlturaLabel1"
        Me.PaperHeightValue.Size = New System.Drawing.Size(71, 27)
        Me.PaperHeightValue.TabIndex = 29
        Me.PaperHeightValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PapelAlturaLabel
        '
        Me.PapelAlturaLabel.AutoSize = True
        Me.PapelAlturaLabel.BackColor = System.Drawing.Color.White
        Me.PapelAlturaLabel.Location = New System.Drawing.Point(46, 63)
        Me.PapelAlturaLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PapelAlturaLabel.Name = "PapelAlturaLabel"
        Me.PapelAlturaLabel.Size = New System.Drawing.Size(41, 15)
        Me.PapelAlturaLabel.TabIndex = 28
        Me.PapelAlturaLabel.Text = "Altura"
        '
        'ModelDescriptionValue
        '
        Me.ModelDescriptionValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ModelDescriptionValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ModelDescriptionValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabelBindingSource, "ModeloDescripcion", True))
        Me.ModelDescriptionValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ModelDescriptionValue.Location = New System.Drawing.Point(176, 20)
        Me.ModelDescriptionValue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ModelDescriptionValue.Name = "ModeloDescripcionLabel1"
        Me.ModelDescriptionValue.Size = New System.Drawing.Size(533, 27)
        Me.ModelDescriptionValue.TabIndex = 7
        '
        'NombreFicheroLabel
        '
        Me.NombreFicheroLabel.AutoSize = True
        Me.NombreFicheroLabel.BackColor = System.Drawing.Color.White
        Me.NombreFicheroLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NombreFicheroLabel.Location = New System.Drawing.Point(281, 43)
        Me.NombreFicheroLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.NombreFicheroLabel.Name = "NombreFicheroLabel"
        Me.NombreFicheroLabel.Size = New System.Drawing.Size(49, 15)
        Me.NombreFicheroLabel.TabIndex = 0
        Me.NombreFicheroLabel.Text = "Fichero"
        '
        'FileNameEditor
        '
        Me.FileNameEditor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.FileNameEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LabelBindingSource, "NombreFichero", True))
        Me.FileNameEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileNameEditor.Location = New System.Drawing.Point(383, 40)
        Me.FileNameEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.FileNameEditor.MaxLength = 50
        Me.FileNameEditor.Name = "NombreFicheroTellaNoEditorTexto"
        Me.FileNameEditor.Size = New System.Drawing.Size(180, 22)
        Me.FileNameEditor.TabIndex = 1
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.BackColor = System.Drawing.Color.White
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(87, 102)
        Me.DescripcionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionLabel.TabIndex = 2
        Me.DescripcionLabel.Text = "Descripción"
        '
        'DescriptionEditor
        '
        Me.DescriptionEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LabelBindingSource, "Descripcion", True))
        Me.DescriptionEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionEditor.Location = New System.Drawing.Point(170, 98)
        Me.DescriptionEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.DescriptionEditor.MaxLength = 60
        Me.DescriptionEditor.Name = "DescripcionTellaNoEditorTexto"
        Me.DescriptionEditor.Size = New System.Drawing.Size(697, 22)
        Me.DescriptionEditor.TabIndex = 3
        '
        'DesignTabPage
        '
        Me.DesignTabPage.Controls.Add(Me.ContentContainer)
        Me.DesignTabPage.Location = New System.Drawing.Point(1, 26)
        Me.DesignTabPage.Name = "UltraTabPageDisenyador"
        Me.DesignTabPage.Size = New System.Drawing.Size(964, 611)
        '
        'ContentContainer
        '
        '
        'ContentContainer.BottomToolStripPanel
        '
        Me.ContentContainer.BottomToolStripPanel.BackColor = System.Drawing.Color.White
        Me.ContentContainer.BottomToolStripPanel.Controls.Add(Me.PositionToolStrip)
        '
        'ContentContainer.ContentPanel
        '
        Me.ContentContainer.ContentPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ContentContainer.ContentPanel.Controls.Add(Me.BackgroundPanel)
        Me.ContentContainer.ContentPanel.Size = New System.Drawing.Size(866, 586)
        Me.ContentContainer.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'ContentContainer.LeftToolStripPanel
        '
        Me.ContentContainer.LeftToolStripPanel.BackColor = System.Drawing.Color.White
        Me.ContentContainer.LeftToolStripPanel.Controls.Add(Me.InsertToolStrip)
        Me.ContentContainer.Location = New System.Drawing.Point(0, 0)
        Me.ContentContainer.Name = "ToolStripContainer1"
        Me.ContentContainer.Size = New System.Drawing.Size(964, 611)
        Me.ContentContainer.TabIndex = 1
        Me.ContentContainer.Text = "ToolStripContainer1"
        '
        'ContentContainer.TopToolStripPanel
        '
        Me.ContentContainer.TopToolStripPanelVisible = False
        '
        'PositionToolStrip
        '
        Me.PositionToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.PositionToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PositionToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.PositionToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.PositionToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PositionXCaption, Me.PosXLabel, Me.PosYLabel})
        Me.PositionToolStrip.Location = New System.Drawing.Point(3, 0)
        Me.PositionToolStrip.Name = "ToolStripPosicion"
        Me.PositionToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.Verde
        Me.PositionToolStrip.Size = New System.Drawing.Size(159, 25)
        Me.PositionToolStrip.TabIndex = 2
        Me.PositionToolStrip.Text = "ToolStrip4"
        '
        'PositionXCaption
        '
        Me.PositionXCaption.Enabled = False
        Me.PositionXCaption.Name = "ToolStripLabel4"
        Me.PositionXCaption.Size = New System.Drawing.Size(62, 22)
        Me.PositionXCaption.Text = "Posición X"
        '
        'PosXLabel
        '
        Me.PosXLabel.AutoSize = False
        Me.PosXLabel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.PosXLabel.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PosXLabel.Name = "PosX"
        Me.PosXLabel.Size = New System.Drawing.Size(70, 22)
        '
        'PosYLabel
        '
        Me.PosYLabel.AutoSize = False
        Me.PosYLabel.Name = "PosY"
        Me.PosYLabel.Size = New System.Drawing.Size(24, 22)
        '
        'BackgroundPanel
        '
        Me.BackgroundPanel.AutoScroll = True
        Me.BackgroundPanel.AutoScrollMargin = New System.Drawing.Size(10, 10)
        Me.BackgroundPanel.Controls.Add(Me.EditionPanel)
        Me.BackgroundPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BackgroundPanel.Location = New System.Drawing.Point(0, 0)
        Me.BackgroundPanel.Name = "PanelFondoEtiqueta"
        Me.BackgroundPanel.Size = New System.Drawing.Size(866, 586)
        Me.BackgroundPanel.TabIndex = 2
        '
        'EditionPanel
        '
        Me.EditionPanel.BackColor = System.Drawing.Color.White
        Me.EditionPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditionPanel.Location = New System.Drawing.Point(274, 227)
        Me.EditionPanel.Name = "PanelEdicion"
        Me.EditionPanel.Size = New System.Drawing.Size(312, 160)
        Me.EditionPanel.TabIndex = 1
        '
        'InsertToolStrip
        '
        Me.InsertToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.InsertToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InsertToolStrip.CanOverflow = False
        Me.InsertToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.InsertToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.InsertToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InsertTitleLabel, Me.ToolStripSeparator2, Me.InsertTextButton, Me.InsertAssociatedFieldButton, Me.InsertVerticalLineButton, Me.InsertHorizontalLineButton, Me.InsertRectangleButton, Me.InsertImageButton, Me.InsertBarcodeButton})
        Me.InsertToolStrip.Location = New System.Drawing.Point(0, 3)
        Me.InsertToolStrip.Name = "ToolStripInsertar"
        Me.InsertToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.Verde
        Me.InsertToolStrip.Size = New System.Drawing.Size(98, 287)
        Me.InsertToolStrip.TabIndex = 1
        Me.InsertToolStrip.Text = "Texto"
        '
        'InsertTitleLabel
        '
        Me.InsertTitleLabel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.InsertTitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsertTitleLabel.Name = "ToolStripLabel9"
        Me.InsertTitleLabel.Size = New System.Drawing.Size(96, 18)
        Me.InsertTitleLabel.Text = "INSERTAR"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(96, 6)
        '
        'InsertTextButton
        '
        Me.InsertTextButton.AutoToolTip = True
        Me.InsertTextButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsertTextButton.Name = "ToolStripInsertarTexto"
        Me.InsertTextButton.Size = New System.Drawing.Size(96, 29)
        Me.InsertTextButton.Text = "A"
        Me.InsertTextButton.ToolTipText = "Texto"
        '
        'InsertAssociatedFieldButton
        '
        Me.InsertAssociatedFieldButton.AutoToolTip = True
        Me.InsertAssociatedFieldButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.InsertAssociatedFieldButton.Image = My.Resources.Resources.LabelIcon8
        Me.InsertAssociatedFieldButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.InsertAssociatedFieldButton.Name = "ToolStripInsertarCampoAsociado"
        Me.InsertAssociatedFieldButton.Size = New System.Drawing.Size(96, 32)
        Me.InsertAssociatedFieldButton.Text = "Campo Asociado"
        Me.InsertAssociatedFieldButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.InsertAssociatedFieldButton.ToolTipText = "Campo Asociado"
        '
        'InsertVerticalLineButton
        '
        Me.InsertVerticalLineButton.AutoSize = False
        Me.InsertVerticalLineButton.AutoToolTip = True
        Me.InsertVerticalLineButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.InsertVerticalLineButton.Image = My.Resources.Resources.LabelIcon7
        Me.InsertVerticalLineButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.InsertVerticalLineButton.Name = "ToolStripInsertarLineaVertical"
        Me.InsertVerticalLineButton.Size = New System.Drawing.Size(97, 30)
        Me.InsertVerticalLineButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.InsertVerticalLineButton.ToolTipText = "Línea Vertical"
        '
        'InsertHorizontalLineButton
        '
        Me.InsertHorizontalLineButton.AutoSize = False
        Me.InsertHorizontalLineButton.AutoToolTip = True
        Me.InsertHorizontalLineButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.InsertHorizontalLineButton.Image = My.Resources.Resources.LabelIcon6
        Me.InsertHorizontalLineButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.InsertHorizontalLineButton.Name = "ToolStripInsertarLineaHorizontal"
        Me.InsertHorizontalLineButton.Size = New System.Drawing.Size(96, 30)
        Me.InsertHorizontalLineButton.ToolTipText = "Línea Horizontal"
        '
        'InsertRectangleButton
        '
        Me.InsertRectangleButton.AutoToolTip = True
        Me.InsertRectangleButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.InsertRectangleButton.Image = My.Resources.Resources.LabelIcon9
        Me.InsertRectangleButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.InsertRectangleButton.Name = "ToolStripInsertarRectangulo"
        Me.InsertRectangleButton.Size = New System.Drawing.Size(96, 32)
        Me.InsertRectangleButton.Text = "Rectángulo"
        Me.InsertRectangleButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.InsertRectangleButton.ToolTipText = "Rectángulo"
        '
        'InsertImageButton
        '
        Me.InsertImageButton.Image = My.Resources.Resources.LabelIcon10
        Me.InsertImageButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.InsertImageButton.Name = "ToolStripInsertarImagen"
        Me.InsertImageButton.Size = New System.Drawing.Size(96, 32)
        Me.InsertImageButton.ToolTipText = "Imagen"
        '
        'InsertBarcodeButton
        '
        Me.InsertBarcodeButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.InsertBarcodeButton.Image = CType(resources.GetObject("ToolStripInsertarCodBarras.Image"), System.Drawing.Image)
        Me.InsertBarcodeButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.InsertBarcodeButton.Name = "ToolStripInsertarCodBarras"
        Me.InsertBarcodeButton.Size = New System.Drawing.Size(96, 33)
        Me.InsertBarcodeButton.ToolTipText = "Código de Barras"
        '
        'MainTabs
        '
        Appearance14.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance14
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance171.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance171.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance171.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance171.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance171.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance171.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.Appearance = Appearance171
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.ClientAreaAppearance = Appearance17
        Me.MainTabs.Controls.Add(Me.SharedControlsPage)
        Me.MainTabs.Controls.Add(Me.GeneralTabPage)
        Me.MainTabs.Controls.Add(Me.DesignTabPage)
        Me.MainTabs.Location = New System.Drawing.Point(8, 40)
        Me.MainTabs.Margin = New System.Windows.Forms.Padding(4)
        Me.MainTabs.Name = "TellaNoPestanya1"
        Appearance61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MainTabs.SelectedTabAppearance = Appearance61
        Me.MainTabs.SharedControlsPage = Me.SharedControlsPage
        Me.MainTabs.Size = New System.Drawing.Size(968, 640)
        Me.MainTabs.TabIndex = 30
        UltraTab5.TabPage = Me.GeneralTabPage
        UltraTab5.Text = "General"
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        UltraTab6.ClientAreaAppearance = Appearance1
        UltraTab6.TabPage = Me.DesignTabPage
        UltraTab6.Text = "Diseño"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab5, UltraTab6})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'SharedControlsPage
        '
        Me.SharedControlsPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.SharedControlsPage.Margin = New System.Windows.Forms.Padding(4)
        Me.SharedControlsPage.Name = "UltraTabSharedControlsPage1"
        Me.SharedControlsPage.Size = New System.Drawing.Size(964, 611)
        '
        'BottomToolStrip
        '
        Me.BottomToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.BottomToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BottomToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BottomToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ModelsButton, Me.ToolStripSeparator1})
        Me.BottomToolStrip.Location = New System.Drawing.Point(0, 680)
        Me.BottomToolStrip.Name = "ToolStrip1"
        Me.BottomToolStrip.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.BottomToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.Verde
        Me.BottomToolStrip.Size = New System.Drawing.Size(984, 25)
        Me.BottomToolStrip.TabIndex = 31
        Me.BottomToolStrip.Text = "ToolStrip1"
        '
        'ModelsButton
        '
        Me.ModelsButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ModelsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModelsButton.Image = CType(resources.GetObject("ToolStripModelos.Image"), System.Drawing.Image)
        Me.ModelsButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ModelsButton.Name = "ToolStripModelos"
        Me.ModelsButton.Size = New System.Drawing.Size(139, 22)
        Me.ModelsButton.Text = "Gestión de Modelos"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'FileChooser
        '
        Me.FileChooser.FileName = "OpenFileDialog1"
        '
        'LabelConfigurationForm
        '
        Me.CaptionBarHeight = 30
        Me.ClientSize = New System.Drawing.Size(984, 705)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FormEtiquetaConfiguracion"
        Me.PermitirBorrar = False
        Me.PermitirCambios = False
        Me.PermitirCrear = False
        Me.PermitirEditar = False
        Me.PermitirSiguienteCodigo = False
        Me.Text = "CONFIGURACIÓN ETIQUETA"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.GeneralTabPage.ResumeLayout(False)
        Me.GeneralTabPage.PerformLayout()
        CType(Me.ModelCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypeCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ModelGroup.ResumeLayout(False)
        Me.ModelGroup.PerformLayout()
        Me.LabelGroup.ResumeLayout(False)
        Me.LabelGroup.PerformLayout()
        Me.PaperGroup.ResumeLayout(False)
        Me.PaperGroup.PerformLayout()
        CType(Me.OrientationOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MarginsGroup.ResumeLayout(False)
        Me.MarginsGroup.PerformLayout()
        CType(Me.FileNameEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescriptionEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DesignTabPage.ResumeLayout(False)
        Me.ContentContainer.BottomToolStripPanel.ResumeLayout(False)
        Me.ContentContainer.BottomToolStripPanel.PerformLayout()
        Me.ContentContainer.ContentPanel.ResumeLayout(False)
        Me.ContentContainer.LeftToolStripPanel.ResumeLayout(False)
        Me.ContentContainer.LeftToolStripPanel.PerformLayout()
        Me.ContentContainer.ResumeLayout(False)
        Me.ContentContainer.PerformLayout()
        Me.PositionToolStrip.ResumeLayout(False)
        Me.PositionToolStrip.PerformLayout()
        Me.BackgroundPanel.ResumeLayout(False)
        Me.InsertToolStrip.ResumeLayout(False)
        Me.InsertToolStrip.PerformLayout()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.BottomToolStrip.ResumeLayout(False)
        Me.BottomToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents SharedControlsPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents FileNameEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LabelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LabelDataSet As Etiquetas.DsDisenyoEtiqueta
    Friend WithEvents DescriptionEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ModelDescriptionValue As System.Windows.Forms.Label
    Friend WithEvents ModelSpacingVValue As System.Windows.Forms.Label
    Friend WithEvents ModelSpacingHValue As System.Windows.Forms.Label
    Friend WithEvents ModeloAlturaLabel1 As System.Windows.Forms.Label
    Friend WithEvents ModeloAnchuraLabel1 As System.Windows.Forms.Label
    Friend WithEvents PaperBottomValue As System.Windows.Forms.Label
    Friend WithEvents PaperTopValue As System.Windows.Forms.Label
    Friend WithEvents PapelMargenDerechoLabel1 As System.Windows.Forms.Label
    Friend WithEvents PaperLeftValue As System.Windows.Forms.Label
    Friend WithEvents PaperHeightValue As System.Windows.Forms.Label
    Friend WithEvents PaperWidthValue As System.Windows.Forms.Label
    Friend WithEvents PaperGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ModelGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LabelConfigDataSet As Etiquetas.DsConfiguracionEtiquetas
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ModelCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents ModelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MarginsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OrientationOptions As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents TypeCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents BottomToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents ModelsButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents LabelGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DesignTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ContentContainer As System.Windows.Forms.ToolStripContainer
    Friend WithEvents PositionToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents PositionXCaption As System.Windows.Forms.ToolStripLabel
    Friend WithEvents PosXLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents PosYLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BackgroundPanel As System.Windows.Forms.Panel
    Friend WithEvents EditionPanel As System.Windows.Forms.Panel
    Friend WithEvents InsertToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InsertTextButton As System.Windows.Forms.ToolStripLabel
    Friend WithEvents InsertAssociatedFieldButton As System.Windows.Forms.ToolStripLabel
    Friend WithEvents InsertVerticalLineButton As System.Windows.Forms.ToolStripLabel
    Friend WithEvents InsertHorizontalLineButton As System.Windows.Forms.ToolStripLabel
    Friend WithEvents InsertRectangleButton As System.Windows.Forms.ToolStripLabel
    Friend WithEvents InsertImageButton As System.Windows.Forms.ToolStripLabel
    Friend WithEvents InsertBarcodeButton As System.Windows.Forms.ToolStripLabel
    Friend WithEvents FileChooser As System.Windows.Forms.OpenFileDialog
    Friend WithEvents HintProvider As System.Windows.Forms.ToolTip
    Friend WithEvents InsertTitleLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents FileButton As CapaUtil.TellaNoBotonClick

    Friend WithEvents NombreFicheroLabel As System.Windows.Forms.Label
    Friend WithEvents DescripcionLabel As System.Windows.Forms.Label
    Friend WithEvents ModelDescriptionCaption As System.Windows.Forms.Label
    Friend WithEvents ModeloEspaciadoVLabel As System.Windows.Forms.Label
    Friend WithEvents ModeloEspaciadoHLabel As System.Windows.Forms.Label
    Friend WithEvents ModelHeightCaption As System.Windows.Forms.Label
    Friend WithEvents ModelWidthCaption As System.Windows.Forms.Label
    Friend WithEvents PapelMargenInferiorLabel As System.Windows.Forms.Label
    Friend WithEvents PapelMargenSuperiorLabel As System.Windows.Forms.Label
    Friend WithEvents PapelMargenDerechoLabel As System.Windows.Forms.Label
    Friend WithEvents PapelMargenIzquierdoLabel As System.Windows.Forms.Label
    Friend WithEvents PapelAlturaLabel As System.Windows.Forms.Label
    Friend WithEvents PapelAnchuraLabel As System.Windows.Forms.Label
    Friend WithEvents OrientationCaption As System.Windows.Forms.Label
    Friend WithEvents ModeloLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
