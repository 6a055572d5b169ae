<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ModelConfigurationForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.GeneralTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.PaperGroupBox = New System.Windows.Forms.GroupBox
        Me.PaperWidthUnitLabel = New System.Windows.Forms.Label
        Me.PaperHeightUnitLabel = New System.Windows.Forms.Label
        Me.MarginsGroupBox = New System.Windows.Forms.GroupBox
        Me.LeftMarginUnitLabel = New System.Windows.Forms.Label
        Me.RightMarginUnitLabel = New System.Windows.Forms.Label
        Me.TopMarginUnitLabel = New System.Windows.Forms.Label
        Me.BottomMarginUnitLabel = New System.Windows.Forms.Label
        Me.PapelMargenSuperiorLabel = New System.Windows.Forms.Label
        Me.PaperTopMarginEditor = New CapaUtil.TellaNoEditorNumerico
        Me.ModelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelSettingsDataSet = New Etiquetas.DsConfiguracionEtiquetas
        Me.PapelMargenInferiorLabel = New System.Windows.Forms.Label
        Me.PapelMargenInferiorTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico
        Me.PapelMargenIzquierdoTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico
        Me.PaperRightMarginEditor = New CapaUtil.TellaNoEditorNumerico
        Me.PapelMargenDerechoLabel = New System.Windows.Forms.Label
        Me.PapelMargenIzquierdoLabel = New System.Windows.Forms.Label
        Me.OrientationOptionSet = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.OrientationLabel = New System.Windows.Forms.Label
        Me.PapelAlturaLabel = New System.Windows.Forms.Label
        Me.PapelAlturaTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico
        Me.PaperWidthEditor = New CapaUtil.TellaNoEditorNumerico
        Me.PapelAnchuraLabel = New System.Windows.Forms.Label
        Me.LabelGroupBox = New System.Windows.Forms.GroupBox
        Me.AnchuraLabel = New System.Windows.Forms.Label
        Me.LabelVerticalSpacingEditor = New CapaUtil.TellaNoEditorNumerico
        Me.EspaciadoVLabel = New System.Windows.Forms.Label
        Me.LabelHorizontalSpacingEditor = New CapaUtil.TellaNoEditorNumerico
        Me.EspaciadoHLabel = New System.Windows.Forms.Label
        Me.LabelHeightEditor = New CapaUtil.TellaNoEditorNumerico
        Me.AlturaLabel = New System.Windows.Forms.Label
        Me.LabelWidthEditor = New CapaUtil.TellaNoEditorNumerico
        Me.HorizontalSpacingUnitLabel = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.VerticalSpacingUnitLabel = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.CodeEditor = New CapaUtil.TellaNoEditorNumerico
        Me.DescripcionLabel1 = New System.Windows.Forms.Label
        Me.DescriptionEditor = New CapaUtil.TellaNoEditorTexto
        Me.MainTabs = New CapaUtil.TellaNoPestanya
        Me.SharedControlsPage = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.PanelPpal.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        Me.PaperGroupBox.SuspendLayout()
        Me.MarginsGroupBox.SuspendLayout()
        CType(Me.PaperTopMarginEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelSettingsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PapelMargenInferiorTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PapelMargenIzquierdoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaperRightMarginEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrientationOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PapelAlturaTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaperWidthEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LabelGroupBox.SuspendLayout()
        CType(Me.LabelVerticalSpacingEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelHorizontalSpacingEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelHeightEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelWidthEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescriptionEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(812, 408)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        '
        'UltraTabPageControl1
        '
        Me.GeneralTabPage.Controls.Add(Me.PaperGroupBox)
        Me.GeneralTabPage.Controls.Add(Me.LabelGroupBox)
        Me.GeneralTabPage.Controls.Add(Me.CodeEditor)
        Me.GeneralTabPage.Controls.Add(Me.DescripcionLabel1)
        Me.GeneralTabPage.Controls.Add(Me.DescriptionEditor)
        Me.GeneralTabPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralTabPage.Margin = New System.Windows.Forms.Padding(4)
        Me.GeneralTabPage.Name = "UltraTabPageControl1"
        Me.GeneralTabPage.Size = New System.Drawing.Size(793, 325)
        '
        'GroupBox2
        '
        Me.PaperGroupBox.BackColor = System.Drawing.Color.White
        Me.PaperGroupBox.Controls.Add(Me.PaperWidthUnitLabel)
        Me.PaperGroupBox.Controls.Add(Me.PaperHeightUnitLabel)
        Me.PaperGroupBox.Controls.Add(Me.MarginsGroupBox)
        Me.PaperGroupBox.Controls.Add(Me.OrientationOptionSet)
        Me.PaperGroupBox.Controls.Add(Me.OrientationLabel)
        Me.PaperGroupBox.Controls.Add(Me.PapelAlturaLabel)
        Me.PaperGroupBox.Controls.Add(Me.PapelAlturaTellaNoEditorNumerico)
        Me.PaperGroupBox.Controls.Add(Me.PaperWidthEditor)
        Me.PaperGroupBox.Controls.Add(Me.PapelAnchuraLabel)
        Me.PaperGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PaperGroupBox.Location = New System.Drawing.Point(328, 75)
        Me.PaperGroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.PaperGroupBox.Name = "GroupBox2"
        Me.PaperGroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.PaperGroupBox.Size = New System.Drawing.Size(453, 241)
        Me.PaperGroupBox.TabIndex = 44
        Me.PaperGroupBox.TabStop = False
        Me.PaperGroupBox.Text = "Papel"
        '
        'Label6
        '
        Me.PaperWidthUnitLabel.AutoSize = True
        Me.PaperWidthUnitLabel.BackColor = System.Drawing.Color.White
        Me.PaperWidthUnitLabel.Location = New System.Drawing.Point(396, 81)
        Me.PaperWidthUnitLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PaperWidthUnitLabel.Name = "Label6"
        Me.PaperWidthUnitLabel.Size = New System.Drawing.Size(29, 15)
        Me.PaperWidthUnitLabel.TabIndex = 47
        Me.PaperWidthUnitLabel.Text = "mm"
        '
        'Label5
        '
        Me.PaperHeightUnitLabel.AutoSize = True
        Me.PaperHeightUnitLabel.BackColor = System.Drawing.Color.White
        Me.PaperHeightUnitLabel.Location = New System.Drawing.Point(182, 81)
        Me.PaperHeightUnitLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PaperHeightUnitLabel.Name = "Label5"
        Me.PaperHeightUnitLabel.Size = New System.Drawing.Size(29, 15)
        Me.PaperHeightUnitLabel.TabIndex = 46
        Me.PaperHeightUnitLabel.Text = "mm"
        '
        'GroupBox3
        '
        Me.MarginsGroupBox.Controls.Add(Me.LeftMarginUnitLabel)
        Me.MarginsGroupBox.Controls.Add(Me.RightMarginUnitLabel)
        Me.MarginsGroupBox.Controls.Add(Me.TopMarginUnitLabel)
        Me.MarginsGroupBox.Controls.Add(Me.BottomMarginUnitLabel)
        Me.MarginsGroupBox.Controls.Add(Me.PapelMargenSuperiorLabel)
        Me.MarginsGroupBox.Controls.Add(Me.PaperTopMarginEditor)
        Me.MarginsGroupBox.Controls.Add(Me.PapelMargenInferiorLabel)
        Me.MarginsGroupBox.Controls.Add(Me.PapelMargenInferiorTellaNoEditorNumerico)
        Me.MarginsGroupBox.Controls.Add(Me.PapelMargenIzquierdoTellaNoEditorNumerico)
        Me.MarginsGroupBox.Controls.Add(Me.PaperRightMarginEditor)
        Me.MarginsGroupBox.Controls.Add(Me.PapelMargenDerechoLabel)
        Me.MarginsGroupBox.Controls.Add(Me.PapelMargenIzquierdoLabel)
        Me.MarginsGroupBox.Location = New System.Drawing.Point(15, 123)
        Me.MarginsGroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.MarginsGroupBox.Name = "GroupBox3"
        Me.MarginsGroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.MarginsGroupBox.Size = New System.Drawing.Size(423, 98)
        Me.MarginsGroupBox.TabIndex = 45
        Me.MarginsGroupBox.TabStop = False
        Me.MarginsGroupBox.Text = "Márgenes"
        '
        'Label10
        '
        Me.LeftMarginUnitLabel.AutoSize = True
        Me.LeftMarginUnitLabel.BackColor = System.Drawing.Color.White
        Me.LeftMarginUnitLabel.Location = New System.Drawing.Point(381, 29)
        Me.LeftMarginUnitLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LeftMarginUnitLabel.Name = "Label10"
        Me.LeftMarginUnitLabel.Size = New System.Drawing.Size(29, 15)
        Me.LeftMarginUnitLabel.TabIndex = 46
        Me.LeftMarginUnitLabel.Text = "mm"
        '
        'Label9
        '
        Me.RightMarginUnitLabel.AutoSize = True
        Me.RightMarginUnitLabel.BackColor = System.Drawing.Color.White
        Me.RightMarginUnitLabel.Location = New System.Drawing.Point(381, 65)
        Me.RightMarginUnitLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RightMarginUnitLabel.Name = "Label9"
        Me.RightMarginUnitLabel.Size = New System.Drawing.Size(29, 15)
        Me.RightMarginUnitLabel.TabIndex = 45
        Me.RightMarginUnitLabel.Text = "mm"
        '
        'Label8
        '
        Me.TopMarginUnitLabel.AutoSize = True
        Me.TopMarginUnitLabel.BackColor = System.Drawing.Color.White
        Me.TopMarginUnitLabel.Location = New System.Drawing.Point(167, 29)
        Me.TopMarginUnitLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TopMarginUnitLabel.Name = "Label8"
        Me.TopMarginUnitLabel.Size = New System.Drawing.Size(29, 15)
        Me.TopMarginUnitLabel.TabIndex = 44
        Me.TopMarginUnitLabel.Text = "mm"
        '
        'Label7
        '
        Me.BottomMarginUnitLabel.AutoSize = True
        Me.BottomMarginUnitLabel.BackColor = System.Drawing.Color.White
        Me.BottomMarginUnitLabel.Location = New System.Drawing.Point(167, 65)
        Me.BottomMarginUnitLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BottomMarginUnitLabel.Name = "Label7"
        Me.BottomMarginUnitLabel.Size = New System.Drawing.Size(29, 15)
        Me.BottomMarginUnitLabel.TabIndex = 43
        Me.BottomMarginUnitLabel.Text = "mm"
        '
        'PapelMargenSuperiorLabel
        '
        Me.PapelMargenSuperiorLabel.AutoSize = True
        Me.PapelMargenSuperiorLabel.BackColor = System.Drawing.Color.White
        Me.PapelMargenSuperiorLabel.Location = New System.Drawing.Point(12, 29)
        Me.PapelMargenSuperiorLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PapelMargenSuperiorLabel.Name = "PapelMargenSuperiorLabel"
        Me.PapelMargenSuperiorLabel.Size = New System.Drawing.Size(56, 15)
        Me.PapelMargenSuperiorLabel.TabIndex = 37
        Me.PapelMargenSuperiorLabel.Text = "Superior"
        '
        'PapelMargenSuperiorTellaNoEditorNumerico
        '
        Me.PaperTopMarginEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModelBindingSource, "PapelMargenSuperior", True))
        Me.PaperTopMarginEditor.Location = New System.Drawing.Point(93, 25)
        Me.PaperTopMarginEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.PaperTopMarginEditor.MaskInput = "nnn.nn"
        Me.PaperTopMarginEditor.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.PaperTopMarginEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PaperTopMarginEditor.Name = "PapelMargenSuperiorTellaNoEditorNumerico"
        Me.PaperTopMarginEditor.Size = New System.Drawing.Size(66, 22)
        Me.PaperTopMarginEditor.TabIndex = 38
        Me.PaperTopMarginEditor.Value = Nothing
        '
        'DsConfiguracionEtiquetasBindingSource
        '
        Me.ModelBindingSource.DataMember = "Modelo"
        Me.ModelBindingSource.DataSource = Me.LabelSettingsDataSet
        '
        'DsConfiguracionEtiquetas
        '
        Me.LabelSettingsDataSet.DataSetName = "DsConfiguracionEtiquetas"
        Me.LabelSettingsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PapelMargenInferiorLabel
        '
        Me.PapelMargenInferiorLabel.AutoSize = True
        Me.PapelMargenInferiorLabel.BackColor = System.Drawing.Color.White
        Me.PapelMargenInferiorLabel.Location = New System.Drawing.Point(12, 65)
        Me.PapelMargenInferiorLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PapelMargenInferiorLabel.Name = "PapelMargenInferiorLabel"
        Me.PapelMargenInferiorLabel.Size = New System.Drawing.Size(48, 15)
        Me.PapelMargenInferiorLabel.TabIndex = 35
        Me.PapelMargenInferiorLabel.Text = "Inferior"
        '
        'PapelMargenInferiorTellaNoEditorNumerico
        '
        Me.PapelMargenInferiorTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModelBindingSource, "PapelMargenInferior", True))
        Me.PapelMargenInferiorTellaNoEditorNumerico.Location = New System.Drawing.Point(93, 61)
        Me.PapelMargenInferiorTellaNoEditorNumerico.Margin = New System.Windows.Forms.Padding(4)
        Me.PapelMargenInferiorTellaNoEditorNumerico.MaskInput = "nnn.nn"
        Me.PapelMargenInferiorTellaNoEditorNumerico.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.PapelMargenInferiorTellaNoEditorNumerico.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PapelMargenInferiorTellaNoEditorNumerico.Name = "PapelMargenInferiorTellaNoEditorNumerico"
        Me.PapelMargenInferiorTellaNoEditorNumerico.Size = New System.Drawing.Size(66, 22)
        Me.PapelMargenInferiorTellaNoEditorNumerico.TabIndex = 36
        Me.PapelMargenInferiorTellaNoEditorNumerico.Value = Nothing
        '
        'PapelMargenIzquierdoTellaNoEditorNumerico
        '
        Me.PapelMargenIzquierdoTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModelBindingSource, "PapelMargenIzquierdo", True))
        Me.PapelMargenIzquierdoTellaNoEditorNumerico.Location = New System.Drawing.Point(307, 25)
        Me.PapelMargenIzquierdoTellaNoEditorNumerico.Margin = New System.Windows.Forms.Padding(4)
        Me.PapelMargenIzquierdoTellaNoEditorNumerico.MaskInput = "nnn.nn"
        Me.PapelMargenIzquierdoTellaNoEditorNumerico.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.PapelMargenIzquierdoTellaNoEditorNumerico.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PapelMargenIzquierdoTellaNoEditorNumerico.Name = "PapelMargenIzquierdoTellaNoEditorNumerico"
        Me.PapelMargenIzquierdoTellaNoEditorNumerico.Size = New System.Drawing.Size(66, 22)
        Me.PapelMargenIzquierdoTellaNoEditorNumerico.TabIndex = 42
        Me.PapelMargenIzquierdoTellaNoEditorNumerico.Value = Nothing
        '
        'PapelMargenDerechoTellaNoEditorNumerico
        '
        Me.PaperRightMarginEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModelBindingSource, "PapelMargenDerecho", True))
        Me.PaperRightMarginEditor.Location = New System.Drawing.Point(307, 61)
        Me.PaperRightMarginEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.PaperRightMarginEditor.MaskInput = "nnn.nn"
        Me.PaperRightMarginEditor.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.PaperRightMarginEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PaperRightMarginEditor.Name = "PapelMargenDerechoTellaNoEditorNumerico"
        Me.PaperRightMarginEditor.Size = New System.Drawing.Size(66, 22)
        Me.PaperRightMarginEditor.TabIndex = 40
        Me.PaperRightMarginEditor.Value = Nothing
        '
        'PapelMargenDerechoLabel
        '
        Me.PapelMargenDerechoLabel.AutoSize = True
        Me.PapelMargenDerechoLabel.BackColor = System.Drawing.Color.White
        Me.PapelMargenDerechoLabel.Location = New System.Drawing.Point(218, 65)
        Me.PapelMargenDerechoLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PapelMargenDerechoLabel.Name = "PapelMargenDerechoLabel"
        Me.PapelMargenDerechoLabel.Size = New System.Drawing.Size(55, 15)
        Me.PapelMargenDerechoLabel.TabIndex = 39
        Me.PapelMargenDerechoLabel.Text = "Derecho"
        '
        'PapelMargenIzquierdoLabel
        '
        Me.PapelMargenIzquierdoLabel.AutoSize = True
        Me.PapelMargenIzquierdoLabel.BackColor = System.Drawing.Color.White
        Me.PapelMargenIzquierdoLabel.Location = New System.Drawing.Point(218, 29)
        Me.PapelMargenIzquierdoLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PapelMargenIzquierdoLabel.Name = "PapelMargenIzquierdoLabel"
        Me.PapelMargenIzquierdoLabel.Size = New System.Drawing.Size(59, 15)
        Me.PapelMargenIzquierdoLabel.TabIndex = 41
        Me.PapelMargenIzquierdoLabel.Text = "Izquierdo"
        '
        'UltraOptionSetOrientacion
        '
        Me.OrientationOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.OrientationOptionSet.CheckedIndex = 0
        Me.OrientationOptionSet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModelBindingSource, "PapelOrientacionVertical", True))
        Me.OrientationOptionSet.ItemAppearance = Appearance22
        ValueListItem1.DataValue = CType(True, Object)
        ValueListItem1.DisplayText = "Vertical"
        ValueListItem2.DataValue = CType(False, Object)
        ValueListItem2.DisplayText = "Horizontal"
        Me.OrientationOptionSet.Items.Add(ValueListItem1)
        Me.OrientationOptionSet.Items.Add(ValueListItem2)
        Me.OrientationOptionSet.Location = New System.Drawing.Point(156, 42)
        Me.OrientationOptionSet.Margin = New System.Windows.Forms.Padding(4)
        Me.OrientationOptionSet.Name = "UltraOptionSetOrientacion"
        Me.OrientationOptionSet.Size = New System.Drawing.Size(207, 18)
        Me.OrientationOptionSet.TabIndex = 43
        Me.OrientationOptionSet.Text = "Vertical"
        '
        'PapelOrientacionVerticalLabel
        '
        Me.OrientationLabel.AutoSize = True
        Me.OrientationLabel.BackColor = System.Drawing.Color.White
        Me.OrientationLabel.Location = New System.Drawing.Point(27, 44)
        Me.OrientationLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OrientationLabel.Name = "PapelOrientacionVerticalLabel"
        Me.OrientationLabel.Size = New System.Drawing.Size(73, 15)
        Me.OrientationLabel.TabIndex = 29
        Me.OrientationLabel.Text = "Orientación"
        '
        'PapelAlturaLabel
        '
        Me.PapelAlturaLabel.AutoSize = True
        Me.PapelAlturaLabel.BackColor = System.Drawing.Color.White
        Me.PapelAlturaLabel.Location = New System.Drawing.Point(27, 81)
        Me.PapelAlturaLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PapelAlturaLabel.Name = "PapelAlturaLabel"
        Me.PapelAlturaLabel.Size = New System.Drawing.Size(41, 15)
        Me.PapelAlturaLabel.TabIndex = 31
        Me.PapelAlturaLabel.Text = "Altura"
        '
        'PapelAlturaTellaNoEditorNumerico
        '
        Me.PapelAlturaTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModelBindingSource, "PapelAltura", True))
        Me.PapelAlturaTellaNoEditorNumerico.Location = New System.Drawing.Point(108, 77)
        Me.PapelAlturaTellaNoEditorNumerico.Margin = New System.Windows.Forms.Padding(4)
        Me.PapelAlturaTellaNoEditorNumerico.MaskInput = "nnn.nn"
        Me.PapelAlturaTellaNoEditorNumerico.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.PapelAlturaTellaNoEditorNumerico.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PapelAlturaTellaNoEditorNumerico.Name = "PapelAlturaTellaNoEditorNumerico"
        Me.PapelAlturaTellaNoEditorNumerico.Size = New System.Drawing.Size(66, 22)
        Me.PapelAlturaTellaNoEditorNumerico.TabIndex = 32
        Me.PapelAlturaTellaNoEditorNumerico.Value = Nothing
        '
        'PapelAnchuraTellaNoEditorNumerico
        '
        Me.PaperWidthEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModelBindingSource, "PapelAnchura", True))
        Me.PaperWidthEditor.Location = New System.Drawing.Point(322, 77)
        Me.PaperWidthEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.PaperWidthEditor.MaskInput = "nnn.nn"
        Me.PaperWidthEditor.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.PaperWidthEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PaperWidthEditor.Name = "PapelAnchuraTellaNoEditorNumerico"
        Me.PaperWidthEditor.Size = New System.Drawing.Size(66, 22)
        Me.PaperWidthEditor.TabIndex = 34
        Me.PaperWidthEditor.Value = Nothing
        '
        'PapelAnchuraLabel
        '
        Me.PapelAnchuraLabel.AutoSize = True
        Me.PapelAnchuraLabel.BackColor = System.Drawing.Color.White
        Me.PapelAnchuraLabel.Location = New System.Drawing.Point(233, 81)
        Me.PapelAnchuraLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PapelAnchuraLabel.Name = "PapelAnchuraLabel"
        Me.PapelAnchuraLabel.Size = New System.Drawing.Size(55, 15)
        Me.PapelAnchuraLabel.TabIndex = 33
        Me.PapelAnchuraLabel.Text = "Anchura"
        '
        'GroupBox1
        '
        Me.LabelGroupBox.BackColor = System.Drawing.Color.White
        Me.LabelGroupBox.Controls.Add(Me.AnchuraLabel)
        Me.LabelGroupBox.Controls.Add(Me.LabelVerticalSpacingEditor)
        Me.LabelGroupBox.Controls.Add(Me.EspaciadoVLabel)
        Me.LabelGroupBox.Controls.Add(Me.LabelHorizontalSpacingEditor)
        Me.LabelGroupBox.Controls.Add(Me.EspaciadoHLabel)
        Me.LabelGroupBox.Controls.Add(Me.LabelHeightEditor)
        Me.LabelGroupBox.Controls.Add(Me.AlturaLabel)
        Me.LabelGroupBox.Controls.Add(Me.LabelWidthEditor)
        Me.LabelGroupBox.Controls.Add(Me.HorizontalSpacingUnitLabel)
        Me.LabelGroupBox.Controls.Add(Me.Label2)
        Me.LabelGroupBox.Controls.Add(Me.VerticalSpacingUnitLabel)
        Me.LabelGroupBox.Controls.Add(Me.Label4)
        Me.LabelGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelGroupBox.Location = New System.Drawing.Point(9, 75)
        Me.LabelGroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelGroupBox.Name = "GroupBox1"
        Me.LabelGroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.LabelGroupBox.Size = New System.Drawing.Size(303, 241)
        Me.LabelGroupBox.TabIndex = 43
        Me.LabelGroupBox.TabStop = False
        Me.LabelGroupBox.Text = "Etiqueta"
        '
        'AnchuraLabel
        '
        Me.AnchuraLabel.AutoSize = True
        Me.AnchuraLabel.BackColor = System.Drawing.Color.White
        Me.AnchuraLabel.Location = New System.Drawing.Point(9, 44)
        Me.AnchuraLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AnchuraLabel.Name = "AnchuraLabel"
        Me.AnchuraLabel.Size = New System.Drawing.Size(55, 15)
        Me.AnchuraLabel.TabIndex = 4
        Me.AnchuraLabel.Text = "Anchura"
        '
        'EspaciadoVCMtoEditorNumerico
        '
        Me.LabelVerticalSpacingEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModelBindingSource, "EtiquetaEspaciadoV", True))
        Me.LabelVerticalSpacingEditor.Location = New System.Drawing.Point(183, 185)
        Me.LabelVerticalSpacingEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelVerticalSpacingEditor.MaskInput = "nnn.n"
        Me.LabelVerticalSpacingEditor.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.LabelVerticalSpacingEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.LabelVerticalSpacingEditor.Name = "EspaciadoVCMtoEditorNumerico"
        Me.LabelVerticalSpacingEditor.Size = New System.Drawing.Size(66, 22)
        Me.LabelVerticalSpacingEditor.TabIndex = 11
        Me.LabelVerticalSpacingEditor.Value = Nothing
        '
        'EspaciadoVLabel
        '
        Me.EspaciadoVLabel.AutoSize = True
        Me.EspaciadoVLabel.BackColor = System.Drawing.Color.White
        Me.EspaciadoVLabel.Location = New System.Drawing.Point(9, 189)
        Me.EspaciadoVLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EspaciadoVLabel.Name = "EspaciadoVLabel"
        Me.EspaciadoVLabel.Size = New System.Drawing.Size(112, 15)
        Me.EspaciadoVLabel.TabIndex = 10
        Me.EspaciadoVLabel.Text = "Espaciado Vertical"
        '
        'EspaciadoHCMtoEditorNumerico
        '
        Me.LabelHorizontalSpacingEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModelBindingSource, "EtiquetaEspaciadoH", True))
        Me.LabelHorizontalSpacingEditor.Location = New System.Drawing.Point(183, 148)
        Me.LabelHorizontalSpacingEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelHorizontalSpacingEditor.MaskInput = "nnn.nn"
        Me.LabelHorizontalSpacingEditor.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.LabelHorizontalSpacingEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.LabelHorizontalSpacingEditor.Name = "EspaciadoHCMtoEditorNumerico"
        Me.LabelHorizontalSpacingEditor.Size = New System.Drawing.Size(66, 22)
        Me.LabelHorizontalSpacingEditor.TabIndex = 9
        Me.LabelHorizontalSpacingEditor.Value = Nothing
        '
        'EspaciadoHLabel
        '
        Me.EspaciadoHLabel.AutoSize = True
        Me.EspaciadoHLabel.BackColor = System.Drawing.Color.White
        Me.EspaciadoHLabel.Location = New System.Drawing.Point(9, 152)
        Me.EspaciadoHLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EspaciadoHLabel.Name = "EspaciadoHLabel"
        Me.EspaciadoHLabel.Size = New System.Drawing.Size(126, 15)
        Me.EspaciadoHLabel.TabIndex = 8
        Me.EspaciadoHLabel.Text = "Espaciado Horizontal"
        '
        'AlturaTellaNoEditorNumerico
        '
        Me.LabelHeightEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModelBindingSource, "EtiquetaAltura", True))
        Me.LabelHeightEditor.Location = New System.Drawing.Point(183, 77)
        Me.LabelHeightEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelHeightEditor.MaskInput = "nnn.n"
        Me.LabelHeightEditor.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.LabelHeightEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.LabelHeightEditor.Name = "AlturaTellaNoEditorNumerico"
        Me.LabelHeightEditor.Size = New System.Drawing.Size(66, 22)
        Me.LabelHeightEditor.TabIndex = 7
        Me.LabelHeightEditor.Value = Nothing
        '
        'AlturaLabel
        '
        Me.AlturaLabel.AutoSize = True
        Me.AlturaLabel.BackColor = System.Drawing.Color.White
        Me.AlturaLabel.Location = New System.Drawing.Point(9, 81)
        Me.AlturaLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AlturaLabel.Name = "AlturaLabel"
        Me.AlturaLabel.Size = New System.Drawing.Size(41, 15)
        Me.AlturaLabel.TabIndex = 6
        Me.AlturaLabel.Text = "Altura"
        '
        'AnchuraTellaNoEditorNumerico
        '
        Me.LabelWidthEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModelBindingSource, "EtiquetaAnchura", True))
        Me.LabelWidthEditor.Location = New System.Drawing.Point(183, 40)
        Me.LabelWidthEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelWidthEditor.MaskInput = "nnn.nn"
        Me.LabelWidthEditor.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.LabelWidthEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.LabelWidthEditor.Name = "AnchuraTellaNoEditorNumerico"
        Me.LabelWidthEditor.Size = New System.Drawing.Size(66, 22)
        Me.LabelWidthEditor.TabIndex = 5
        Me.LabelWidthEditor.Value = Nothing
        '
        'Label1
        '
        Me.HorizontalSpacingUnitLabel.AutoSize = True
        Me.HorizontalSpacingUnitLabel.BackColor = System.Drawing.Color.White
        Me.HorizontalSpacingUnitLabel.Location = New System.Drawing.Point(257, 152)
        Me.HorizontalSpacingUnitLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.HorizontalSpacingUnitLabel.Name = "Label1"
        Me.HorizontalSpacingUnitLabel.Size = New System.Drawing.Size(29, 15)
        Me.HorizontalSpacingUnitLabel.TabIndex = 13
        Me.HorizontalSpacingUnitLabel.Text = "mm"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(257, 44)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 15)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "mm"
        '
        'Label3
        '
        Me.VerticalSpacingUnitLabel.AutoSize = True
        Me.VerticalSpacingUnitLabel.BackColor = System.Drawing.Color.White
        Me.VerticalSpacingUnitLabel.Location = New System.Drawing.Point(257, 189)
        Me.VerticalSpacingUnitLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.VerticalSpacingUnitLabel.Name = "Label3"
        Me.VerticalSpacingUnitLabel.Size = New System.Drawing.Size(29, 15)
        Me.VerticalSpacingUnitLabel.TabIndex = 15
        Me.VerticalSpacingUnitLabel.Text = "mm"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(257, 81)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 15)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "mm"
        '
        'CodigoTellaNoEditorNumerico
        '
        Me.CodeEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModelBindingSource, "Codigo", True))
        Me.CodeEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CodeEditor.Location = New System.Drawing.Point(746, 25)
        Me.CodeEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.CodeEditor.Name = "CodigoTellaNoEditorNumerico"
        Me.CodeEditor.Size = New System.Drawing.Size(20, 22)
        Me.CodeEditor.TabIndex = 18
        Me.CodeEditor.Value = Nothing
        Me.CodeEditor.Visible = False
        '
        'DescripcionLabel1
        '
        Me.DescripcionLabel1.AutoSize = True
        Me.DescripcionLabel1.BackColor = System.Drawing.Color.White
        Me.DescripcionLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DescripcionLabel1.Location = New System.Drawing.Point(61, 32)
        Me.DescripcionLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DescripcionLabel1.Name = "DescripcionLabel1"
        Me.DescripcionLabel1.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionLabel1.TabIndex = 19
        Me.DescripcionLabel1.Text = "Descripción"
        '
        'DescripcionTellaNoEditorTexto
        '
        Me.DescriptionEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModelBindingSource, "Descripcion", True))
        Me.DescriptionEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DescriptionEditor.Location = New System.Drawing.Point(169, 28)
        Me.DescriptionEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.DescriptionEditor.MaxLength = 80
        Me.DescriptionEditor.Name = "DescripcionTellaNoEditorTexto"
        Me.DescriptionEditor.Size = New System.Drawing.Size(563, 22)
        Me.DescriptionEditor.TabIndex = 20
        '
        'TellaNoPestanya1
        '
        Appearance23.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance23
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance24.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance24.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance24.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance24.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance24.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabs.Appearance = Appearance24
        Me.MainTabs.BackColor = System.Drawing.Color.White
        Appearance25.BackColor = System.Drawing.Color.White
        Appearance25.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance25.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance25.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance25.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance25.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabs.ClientAreaAppearance = Appearance25
        Me.MainTabs.Controls.Add(Me.SharedControlsPage)
        Me.MainTabs.Controls.Add(Me.GeneralTabPage)
        Me.MainTabs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MainTabs.Location = New System.Drawing.Point(8, 48)
        Me.MainTabs.Margin = New System.Windows.Forms.Padding(4)
        Me.MainTabs.Name = "TellaNoPestanya1"
        Me.MainTabs.SharedControlsPage = Me.SharedControlsPage
        Me.MainTabs.Size = New System.Drawing.Size(797, 351)
        Me.MainTabs.TabIndex = 30
        UltraTab1.TabPage = Me.GeneralTabPage
        UltraTab1.Text = "General"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.SharedControlsPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.SharedControlsPage.Margin = New System.Windows.Forms.Padding(4)
        Me.SharedControlsPage.Name = "UltraTabSharedControlsPage1"
        Me.SharedControlsPage.Size = New System.Drawing.Size(793, 325)
        '
        'FormModeloConfiguracion
        '
        Me.ClientSize = New System.Drawing.Size(812, 408)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FormModeloConfiguracion"
        Me.PermitirBorrar = False
        Me.PermitirCambios = False
        Me.PermitirCrear = False
        Me.PermitirEditar = False
        Me.PermitirSiguienteCodigo = False
        Me.Text = "EDICIÓN DE MODELO"
        Me.PanelPpal.ResumeLayout(False)
        Me.GeneralTabPage.ResumeLayout(False)
        Me.GeneralTabPage.PerformLayout()
        Me.PaperGroupBox.ResumeLayout(False)
        Me.PaperGroupBox.PerformLayout()
        Me.MarginsGroupBox.ResumeLayout(False)
        Me.MarginsGroupBox.PerformLayout()
        CType(Me.PaperTopMarginEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelSettingsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PapelMargenInferiorTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PapelMargenIzquierdoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaperRightMarginEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrientationOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PapelAlturaTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaperWidthEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LabelGroupBox.ResumeLayout(False)
        Me.LabelGroupBox.PerformLayout()
        CType(Me.LabelVerticalSpacingEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelHorizontalSpacingEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelHeightEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelWidthEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescriptionEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents SharedControlsPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ModelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LabelSettingsDataSet As Etiquetas.DsConfiguracionEtiquetas
    Friend WithEvents LabelWidthEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LabelHeightEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LabelHorizontalSpacingEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LabelVerticalSpacingEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DescriptionEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PapelAlturaTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PaperWidthEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PapelMargenInferiorTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PaperTopMarginEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PaperRightMarginEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PapelMargenIzquierdoTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PaperGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents LabelGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents MarginsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents OrientationOptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents VerticalSpacingUnitLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents HorizontalSpacingUnitLabel As System.Windows.Forms.Label
    Friend WithEvents AnchuraLabel As System.Windows.Forms.Label
    Friend WithEvents AlturaLabel As System.Windows.Forms.Label
    Friend WithEvents EspaciadoHLabel As System.Windows.Forms.Label
    Friend WithEvents EspaciadoVLabel As System.Windows.Forms.Label
    Friend WithEvents PaperWidthUnitLabel As System.Windows.Forms.Label
    Friend WithEvents PaperHeightUnitLabel As System.Windows.Forms.Label
    Friend WithEvents LeftMarginUnitLabel As System.Windows.Forms.Label
    Friend WithEvents RightMarginUnitLabel As System.Windows.Forms.Label
    Friend WithEvents TopMarginUnitLabel As System.Windows.Forms.Label
    Friend WithEvents BottomMarginUnitLabel As System.Windows.Forms.Label
    Friend WithEvents PapelMargenInferiorLabel As System.Windows.Forms.Label
    Friend WithEvents PapelMargenSuperiorLabel As System.Windows.Forms.Label
    Friend WithEvents PapelMargenIzquierdoLabel As System.Windows.Forms.Label
    Friend WithEvents PapelMargenDerechoLabel As System.Windows.Forms.Label
    Friend WithEvents OrientationLabel As System.Windows.Forms.Label
    Friend WithEvents PapelAlturaLabel As System.Windows.Forms.Label
    Friend WithEvents PapelAnchuraLabel As System.Windows.Forms.Label
    Friend WithEvents DescripcionLabel1 As System.Windows.Forms.Label

End Class
