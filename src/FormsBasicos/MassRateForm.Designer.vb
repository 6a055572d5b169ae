<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MassRateForm
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Articulos_TarifasFactur", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Tarifa")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Sin_IVA")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Con_IVA")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comision1")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comision2")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comision3")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comision4")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comision5")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_Articulo", 0)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.SelectNoneButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectAllButton = New CapaUtil.TellaNoBotonClick()
        Me.LoadButton = New CapaUtil.TellaNoBotonClick()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.DataGroupBox = New System.Windows.Forms.GroupBox()
        Me.RatesGrid = New CapaUtil.TellaNoGrid()
        Me.RatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsArticulos = New CapaDatos.DsArticulos()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LoadRatesButton = New CapaUtil.TellaNoBotonClick()
        Me.InitializeButton = New CapaUtil.TellaNoBotonClick()
        Me.RateEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.RateSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FinalArticleEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.InitialFamilyEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.FinalFamilyEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.InitialSubfamilyEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.FinalSubfamilyEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.InitialDepartmentEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.FinalDepartmentEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.InitialArticleEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.DepartmentFinalSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.DepartmentInitialSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SubfamilyFinalSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.SubfamilyInitialSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.FamilyFinalSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.FamilyInitialSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ArticleFinalSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.ArticleInitialSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.FinalArticleLabel = New System.Windows.Forms.Label()
        Me.OptionsPanel = New System.Windows.Forms.Panel()
        Me.CopyRateButton = New CapaUtil.TellaNoBotonClick()
        Me.FixCodeAndRateCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.TotalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.LoadedArticlesLabel = New System.Windows.Forms.Label()
        Me.EditDirectionOptions = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.ChangeColumnButton = New CapaUtil.TellaNoBotonClick()
        Me.UtilitiesButton = New CapaUtil.TellaNoBotonClick()
        Me.ButtonsPanel = New System.Windows.Forms.Panel()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RefreshButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.KeyboardButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPpal.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.DataGroupBox.SuspendLayout()
        CType(Me.RatesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsArticulos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.RateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalArticleEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialFamilyEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalFamilyEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialSubfamilyEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalSubfamilyEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialDepartmentEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalDepartmentEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialArticleEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionsPanel.SuspendLayout()
        CType(Me.EditDirectionOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ButtonsPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ContentPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(1002, 704)
        '
        'SelectNoneButton
        '
        Me.SelectNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectNoneButton.CausesValidation = False
        Me.SelectNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectNoneButton.Location = New System.Drawing.Point(894, 581)
        Me.SelectNoneButton.Name = "btn_ningun_gen"
        Me.SelectNoneButton.Size = New System.Drawing.Size(45, 34)
        Me.SelectNoneButton.TabIndex = 80
        Me.SelectNoneButton.TabStop = False
        Me.SelectNoneButton.UseVisualStyleBackColor = True
        '
        'SelectAllButton
        '
        Me.SelectAllButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllButton.CausesValidation = False
        Me.SelectAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllButton.Location = New System.Drawing.Point(843, 581)
        Me.SelectAllButton.Name = "btn_todo_gen"
        Me.SelectAllButton.Size = New System.Drawing.Size(45, 34)
        Me.SelectAllButton.TabIndex = 8
        Me.SelectAllButton.TabStop = False
        Me.SelectAllButton.UseVisualStyleBackColor = True
        '
        'LoadButton
        '
        Me.LoadButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadButton.CausesValidation = False
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Location = New System.Drawing.Point(724, 581)
        Me.LoadButton.Name = "btn_cargar_gen"
        Me.LoadButton.Size = New System.Drawing.Size(94, 34)
        Me.LoadButton.TabIndex = 81
        Me.LoadButton.TabStop = False
        Me.LoadButton.Tag = "2"
        Me.LoadButton.UseVisualStyleBackColor = True
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Controls.Add(Me.DataGroupBox)
        Me.ContentPanel.Controls.Add(Me.GroupBox3)
        Me.ContentPanel.Controls.Add(Me.OptionsPanel)
        Me.ContentPanel.Controls.Add(Me.ButtonsPanel)
        Me.ContentPanel.Location = New System.Drawing.Point(6, 6)
        Me.ContentPanel.Name = "Panel3"
        Me.ContentPanel.Size = New System.Drawing.Size(991, 693)
        Me.ContentPanel.TabIndex = 81
        '
        'DataGroupBox
        '
        Me.DataGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.DataGroupBox.Controls.Add(Me.RatesGrid)
        Me.DataGroupBox.Location = New System.Drawing.Point(7, 126)
        Me.DataGroupBox.Name = "gp_datos"
        Me.DataGroupBox.Size = New System.Drawing.Size(977, 489)
        Me.DataGroupBox.TabIndex = 76
        Me.DataGroupBox.TabStop = False
        '
        'RatesGrid
        '
        Me.RatesGrid.ArribaAbajo = False
        Me.RatesGrid.AsignarLayoutEdicion = True
        Me.RatesGrid.AsignarLayoutLectura = False
        Me.RatesGrid.BloquearEdicion = False
        Me.RatesGrid.DataSource = Me.RatesBindingSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RatesGrid.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13})
        Me.RatesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.RatesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.RatesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.RatesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.RatesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.RatesGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.RatesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RatesGrid.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RatesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        ScrollBarLook2.Appearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance10
        Me.RatesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.RatesGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RatesGrid.Location = New System.Drawing.Point(5, 13)
        Me.RatesGrid.Name = "ug_tarifas"
        Me.RatesGrid.Size = New System.Drawing.Size(966, 470)
        Me.RatesGrid.TabIndex = 85
        '
        'RatesBindingSource
        '
        Me.RatesBindingSource.DataMember = "Articulos_TarifasFactur"
        Me.RatesBindingSource.DataSource = Me.DsArticulos
        '
        'DsArticulos
        '
        Me.DsArticulos.DataSetName = "DsArticulos"
        Me.DsArticulos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.LoadRatesButton)
        Me.GroupBox3.Controls.Add(Me.InitializeButton)
        Me.GroupBox3.Controls.Add(Me.RateEditor)
        Me.GroupBox3.Controls.Add(Me.RateSearchButton)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.FinalArticleEditor)
        Me.GroupBox3.Controls.Add(Me.InitialFamilyEditor)
        Me.GroupBox3.Controls.Add(Me.FinalFamilyEditor)
        Me.GroupBox3.Controls.Add(Me.InitialSubfamilyEditor)
        Me.GroupBox3.Controls.Add(Me.FinalSubfamilyEditor)
        Me.GroupBox3.Controls.Add(Me.InitialDepartmentEditor)
        Me.GroupBox3.Controls.Add(Me.FinalDepartmentEditor)
        Me.GroupBox3.Controls.Add(Me.InitialArticleEditor)
        Me.GroupBox3.Controls.Add(Me.DepartmentFinalSearchButton)
        Me.GroupBox3.Controls.Add(Me.DepartmentInitialSearchButton)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.SubfamilyFinalSearchButton)
        Me.GroupBox3.Controls.Add(Me.SubfamilyInitialSearchButton)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.FamilyFinalSearchButton)
        Me.GroupBox3.Controls.Add(Me.FamilyInitialSearchButton)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.ArticleFinalSearchButton)
        Me.GroupBox3.Controls.Add(Me.ArticleInitialSearchButton)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.FinalArticleLabel)
        Me.GroupBox3.Location = New System.Drawing.Point(7, -1)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(978, 128)
        Me.GroupBox3.TabIndex = 79
        Me.GroupBox3.TabStop = False
        '
        'LoadRatesButton
        '
        Me.LoadRatesButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadRatesButton.CausesValidation = False
        Me.LoadRatesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadRatesButton.Location = New System.Drawing.Point(861, 88)
        Me.LoadRatesButton.Name = "btn_cargar"
        Me.LoadRatesButton.Size = New System.Drawing.Size(112, 32)
        Me.LoadRatesButton.TabIndex = 87
        Me.LoadRatesButton.TabStop = False
        Me.LoadRatesButton.Text = "CARGAR"
        Me.LoadRatesButton.UseVisualStyleBackColor = True
        '
        'InitializeButton
        '
        Me.InitializeButton.BackColor = System.Drawing.Color.Transparent
        Me.InitializeButton.CausesValidation = False
        Me.InitializeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitializeButton.Location = New System.Drawing.Point(730, 89)
        Me.InitializeButton.Name = "btn_inicializar"
        Me.InitializeButton.Size = New System.Drawing.Size(125, 31)
        Me.InitializeButton.TabIndex = 86
        Me.InitializeButton.TabStop = False
        Me.InitializeButton.Text = "INICIALIZAR"
        Me.InitializeButton.UseVisualStyleBackColor = True
        '
        'RateEditor
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColorDisabled = System.Drawing.Color.White
        Appearance11.FontData.SizeInPoints = 9.0!
        Me.RateEditor.Appearance = Appearance11
        Me.RateEditor.Location = New System.Drawing.Point(604, 93)
        Me.RateEditor.MaskInput = "nnn"
        Me.RateEditor.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.RateEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.RateEditor.Name = "tarifa"
        Me.RateEditor.Size = New System.Drawing.Size(63, 22)
        Me.RateEditor.TabIndex = 83
        Me.RateEditor.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'RateSearchButton
        '
        Me.RateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.RateSearchButton.CausesValidation = False
        Me.RateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RateSearchButton.Location = New System.Drawing.Point(673, 93)
        Me.RateSearchButton.Name = "buscartarifa"
        Me.RateSearchButton.Size = New System.Drawing.Size(42, 23)
        Me.RateSearchButton.TabIndex = 84
        Me.RateSearchButton.TabStop = False
        Me.RateSearchButton.Tag = "2"
        Me.RateSearchButton.Text = ". . ."
        Me.RateSearchButton.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(491, 94)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 21)
        Me.Label2.TabIndex = 85
        Me.Label2.Text = "Tarifa"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FinalArticleEditor
        '
        Me.FinalArticleEditor.Location = New System.Drawing.Point(103, 52)
        Me.FinalArticleEditor.MaskInput = "nnnnnnnnnnnnn"
        Me.FinalArticleEditor.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.FinalArticleEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FinalArticleEditor.Name = "artfinal"
        Me.FinalArticleEditor.Size = New System.Drawing.Size(106, 22)
        Me.FinalArticleEditor.TabIndex = 3
        Me.FinalArticleEditor.Value = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        '
        'InitialFamilyEditor
        '
        Me.InitialFamilyEditor.Location = New System.Drawing.Point(379, 18)
        Me.InitialFamilyEditor.MaskInput = "nnn"
        Me.InitialFamilyEditor.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.InitialFamilyEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.InitialFamilyEditor.Name = "faminicial"
        Me.InitialFamilyEditor.Size = New System.Drawing.Size(49, 22)
        Me.InitialFamilyEditor.TabIndex = 5
        Me.InitialFamilyEditor.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'FinalFamilyEditor
        '
        Me.FinalFamilyEditor.Location = New System.Drawing.Point(379, 52)
        Me.FinalFamilyEditor.MaskInput = "nnn"
        Me.FinalFamilyEditor.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.FinalFamilyEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FinalFamilyEditor.Name = "famfinal"
        Me.FinalFamilyEditor.Size = New System.Drawing.Size(49, 22)
        Me.FinalFamilyEditor.TabIndex = 7
        Me.FinalFamilyEditor.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'InitialSubfamilyEditor
        '
        Me.InitialSubfamilyEditor.Location = New System.Drawing.Point(622, 18)
        Me.InitialSubfamilyEditor.MaskInput = "nnn"
        Me.InitialSubfamilyEditor.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.InitialSubfamilyEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.InitialSubfamilyEditor.Name = "subfaminicial"
        Me.InitialSubfamilyEditor.Size = New System.Drawing.Size(45, 22)
        Me.InitialSubfamilyEditor.TabIndex = 9
        Me.InitialSubfamilyEditor.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'FinalSubfamilyEditor
        '
        Me.FinalSubfamilyEditor.Location = New System.Drawing.Point(622, 52)
        Me.FinalSubfamilyEditor.MaskInput = "nnn"
        Me.FinalSubfamilyEditor.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.FinalSubfamilyEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FinalSubfamilyEditor.Name = "subfamfinal"
        Me.FinalSubfamilyEditor.Size = New System.Drawing.Size(45, 22)
        Me.FinalSubfamilyEditor.TabIndex = 11
        Me.FinalSubfamilyEditor.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'InitialDepartmentEditor
        '
        Me.InitialDepartmentEditor.Location = New System.Drawing.Point(861, 18)
        Me.InitialDepartmentEditor.MaskInput = "nnn"
        Me.InitialDepartmentEditor.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.InitialDepartmentEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.InitialDepartmentEditor.Name = "depinicial"
        Me.InitialDepartmentEditor.Size = New System.Drawing.Size(63, 22)
        Me.InitialDepartmentEditor.TabIndex = 13
        Me.InitialDepartmentEditor.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'FinalDepartmentEditor
        '
        Me.FinalDepartmentEditor.Location = New System.Drawing.Point(861, 52)
        Me.FinalDepartmentEditor.MaskInput = "nnn"
        Me.FinalDepartmentEditor.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.FinalDepartmentEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FinalDepartmentEditor.Name = "depfinal"
        Me.FinalDepartmentEditor.Size = New System.Drawing.Size(63, 22)
        Me.FinalDepartmentEditor.TabIndex = 15
        Me.FinalDepartmentEditor.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'InitialArticleEditor
        '
        Me.InitialArticleEditor.Location = New System.Drawing.Point(103, 18)
        Me.InitialArticleEditor.MaskInput = "nnnnnnnnnnnnn"
        Me.InitialArticleEditor.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.InitialArticleEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.InitialArticleEditor.Name = "artinicial"
        Me.InitialArticleEditor.Size = New System.Drawing.Size(106, 22)
        Me.InitialArticleEditor.TabIndex = 1
        Me.InitialArticleEditor.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'DepartmentFinalSearchButton
        '
        Me.DepartmentFinalSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.DepartmentFinalSearchButton.CausesValidation = False
        Me.DepartmentFinalSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepartmentFinalSearchButton.Location = New System.Drawing.Point(931, 52)
        Me.DepartmentFinalSearchButton.Name = "buscardep2"
        Me.DepartmentFinalSearchButton.Size = New System.Drawing.Size(42, 22)
        Me.DepartmentFinalSearchButton.TabIndex = 16
        Me.DepartmentFinalSearchButton.TabStop = False
        Me.DepartmentFinalSearchButton.Tag = "2"
        Me.DepartmentFinalSearchButton.Text = ". . ."
        Me.DepartmentFinalSearchButton.UseVisualStyleBackColor = True
        '
        'DepartmentInitialSearchButton
        '
        Me.DepartmentInitialSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.DepartmentInitialSearchButton.CausesValidation = False
        Me.DepartmentInitialSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepartmentInitialSearchButton.Location = New System.Drawing.Point(931, 18)
        Me.DepartmentInitialSearchButton.Name = "buscardep1"
        Me.DepartmentInitialSearchButton.Size = New System.Drawing.Size(42, 22)
        Me.DepartmentInitialSearchButton.TabIndex = 14
        Me.DepartmentInitialSearchButton.TabStop = False
        Me.DepartmentInitialSearchButton.Tag = "1"
        Me.DepartmentInitialSearchButton.Text = ". . ."
        Me.DepartmentInitialSearchButton.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(730, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 22)
        Me.Label7.TabIndex = 82
        Me.Label7.Text = "Departamento Inicial"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(730, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 22)
        Me.Label8.TabIndex = 78
        Me.Label8.Text = "Departamento Final"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SubfamilyFinalSearchButton
        '
        Me.SubfamilyFinalSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.SubfamilyFinalSearchButton.CausesValidation = False
        Me.SubfamilyFinalSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamilyFinalSearchButton.Location = New System.Drawing.Point(673, 52)
        Me.SubfamilyFinalSearchButton.Name = "buscarsub2"
        Me.SubfamilyFinalSearchButton.Size = New System.Drawing.Size(42, 22)
        Me.SubfamilyFinalSearchButton.TabIndex = 12
        Me.SubfamilyFinalSearchButton.TabStop = False
        Me.SubfamilyFinalSearchButton.Tag = "2"
        Me.SubfamilyFinalSearchButton.Text = ". . ."
        Me.SubfamilyFinalSearchButton.UseVisualStyleBackColor = True
        '
        'SubfamilyInitialSearchButton
        '
        Me.SubfamilyInitialSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.SubfamilyInitialSearchButton.CausesValidation = False
        Me.SubfamilyInitialSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamilyInitialSearchButton.Location = New System.Drawing.Point(673, 18)
        Me.SubfamilyInitialSearchButton.Name = "buscarsub1"
        Me.SubfamilyInitialSearchButton.Size = New System.Drawing.Size(42, 22)
        Me.SubfamilyInitialSearchButton.TabIndex = 10
        Me.SubfamilyInitialSearchButton.TabStop = False
        Me.SubfamilyInitialSearchButton.Tag = "1"
        Me.SubfamilyInitialSearchButton.Text = ". . ."
        Me.SubfamilyInitialSearchButton.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(491, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 22)
        Me.Label5.TabIndex = 76
        Me.Label5.Text = "Subfamilia Inicial"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(491, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(125, 22)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "Subfamilia Final"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FamilyFinalSearchButton
        '
        Me.FamilyFinalSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.FamilyFinalSearchButton.CausesValidation = False
        Me.FamilyFinalSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilyFinalSearchButton.Location = New System.Drawing.Point(434, 52)
        Me.FamilyFinalSearchButton.Name = "buscarfam2"
        Me.FamilyFinalSearchButton.Size = New System.Drawing.Size(42, 22)
        Me.FamilyFinalSearchButton.TabIndex = 8
        Me.FamilyFinalSearchButton.TabStop = False
        Me.FamilyFinalSearchButton.Tag = "2"
        Me.FamilyFinalSearchButton.Text = ". . ."
        Me.FamilyFinalSearchButton.UseVisualStyleBackColor = True
        '
        'FamilyInitialSearchButton
        '
        Me.FamilyInitialSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.FamilyInitialSearchButton.CausesValidation = False
        Me.FamilyInitialSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilyInitialSearchButton.Location = New System.Drawing.Point(434, 18)
        Me.FamilyInitialSearchButton.Name = "buscarfam1"
        Me.FamilyInitialSearchButton.Size = New System.Drawing.Size(42, 22)
        Me.FamilyInitialSearchButton.TabIndex = 6
        Me.FamilyInitialSearchButton.TabStop = False
        Me.FamilyInitialSearchButton.Tag = "1"
        Me.FamilyInitialSearchButton.Text = ". . ."
        Me.FamilyInitialSearchButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(278, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 22)
        Me.Label4.TabIndex = 70
        Me.Label4.Text = "Familia Inicial"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(278, 52)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 22)
        Me.Label9.TabIndex = 66
        Me.Label9.Text = "Familia Final"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ArticleFinalSearchButton
        '
        Me.ArticleFinalSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.ArticleFinalSearchButton.CausesValidation = False
        Me.ArticleFinalSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleFinalSearchButton.Location = New System.Drawing.Point(215, 52)
        Me.ArticleFinalSearchButton.Name = "Buscarart2"
        Me.ArticleFinalSearchButton.Size = New System.Drawing.Size(42, 22)
        Me.ArticleFinalSearchButton.TabIndex = 4
        Me.ArticleFinalSearchButton.TabStop = False
        Me.ArticleFinalSearchButton.Tag = "2"
        Me.ArticleFinalSearchButton.Text = ". . ."
        Me.ArticleFinalSearchButton.UseVisualStyleBackColor = True
        '
        'ArticleInitialSearchButton
        '
        Me.ArticleInitialSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.ArticleInitialSearchButton.CausesValidation = False
        Me.ArticleInitialSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleInitialSearchButton.Location = New System.Drawing.Point(215, 18)
        Me.ArticleInitialSearchButton.Name = "buscarart1"
        Me.ArticleInitialSearchButton.Size = New System.Drawing.Size(42, 22)
        Me.ArticleInitialSearchButton.TabIndex = 2
        Me.ArticleInitialSearchButton.TabStop = False
        Me.ArticleInitialSearchButton.Tag = "1"
        Me.ArticleInitialSearchButton.Text = ". . ."
        Me.ArticleInitialSearchButton.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(94, 22)
        Me.Label10.TabIndex = 64
        Me.Label10.Text = "Artículo Inicial"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FinalArticleLabel
        '
        Me.FinalArticleLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalArticleLabel.Location = New System.Drawing.Point(6, 52)
        Me.FinalArticleLabel.Name = "LblTerminal"
        Me.FinalArticleLabel.Size = New System.Drawing.Size(94, 22)
        Me.FinalArticleLabel.TabIndex = 60
        Me.FinalArticleLabel.Text = "Artículo Final"
        Me.FinalArticleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OptionsPanel
        '
        Me.OptionsPanel.BackColor = System.Drawing.Color.White
        Me.OptionsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OptionsPanel.Controls.Add(Me.CopyRateButton)
        Me.OptionsPanel.Controls.Add(Me.FixCodeAndRateCheck)
        Me.OptionsPanel.Controls.Add(Me.TotalLabel)
        Me.OptionsPanel.Controls.Add(Me.LoadedArticlesLabel)
        Me.OptionsPanel.Controls.Add(Me.EditDirectionOptions)
        Me.OptionsPanel.Controls.Add(Me.ChangeColumnButton)
        Me.OptionsPanel.Controls.Add(Me.UtilitiesButton)
        Me.OptionsPanel.Location = New System.Drawing.Point(7, 621)
        Me.OptionsPanel.Name = "p_opciones"
        Me.OptionsPanel.Size = New System.Drawing.Size(586, 64)
        Me.OptionsPanel.TabIndex = 78
        '
        'CopyRateButton
        '
        Me.CopyRateButton.BackColor = System.Drawing.Color.Transparent
        Me.CopyRateButton.CausesValidation = False
        Me.CopyRateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyRateButton.Location = New System.Drawing.Point(374, 10)
        Me.CopyRateButton.Name = "btn_copiarTarifa"
        Me.CopyRateButton.Size = New System.Drawing.Size(87, 43)
        Me.CopyRateButton.TabIndex = 84
        Me.CopyRateButton.TabStop = False
        Me.CopyRateButton.Text = "COPIAR TARIFA"
        Me.CopyRateButton.UseVisualStyleBackColor = True
        '
        'FixCodeAndRateCheck
        '
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.SizeInPoints = 9.0!
        Me.FixCodeAndRateCheck.Appearance = Appearance12
        Me.FixCodeAndRateCheck.Location = New System.Drawing.Point(5, 3)
        Me.FixCodeAndRateCheck.Name = "uchk_fijarcodesc"
        Me.FixCodeAndRateCheck.Size = New System.Drawing.Size(155, 20)
        Me.FixCodeAndRateCheck.TabIndex = 83
        Me.FixCodeAndRateCheck.Text = "Fijar Código y Tarifa"
        '
        'TotalLabel
        '
        Me.TotalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.Location = New System.Drawing.Point(482, 28)
        Me.TotalLabel.Name = "lbl_total"
        Me.TotalLabel.Size = New System.Drawing.Size(84, 23)
        Me.TotalLabel.TabIndex = 65
        Me.TotalLabel.Text = "0"
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalLabel.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TotalLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'LoadedArticlesLabel
        '
        Me.LoadedArticlesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadedArticlesLabel.Location = New System.Drawing.Point(463, 4)
        Me.LoadedArticlesLabel.Name = "LblFecha"
        Me.LoadedArticlesLabel.Size = New System.Drawing.Size(121, 19)
        Me.LoadedArticlesLabel.TabIndex = 64
        Me.LoadedArticlesLabel.Text = "Artículos Cargados"
        Me.LoadedArticlesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EditDirectionOptions
        '
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.SizeInPoints = 9.0!
        Me.EditDirectionOptions.Appearance = Appearance13
        Me.EditDirectionOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.EditDirectionOptions.CheckedIndex = 0
        Me.EditDirectionOptions.ItemAppearance = Appearance14
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Izquierda-Derecha"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Arriba-Abajo"
        Me.EditDirectionOptions.Items.Add(ValueListItem1)
        Me.EditDirectionOptions.Items.Add(ValueListItem2)
        Me.EditDirectionOptions.Location = New System.Drawing.Point(5, 24)
        Me.EditDirectionOptions.Name = "uopt_edicion"
        Me.EditDirectionOptions.Size = New System.Drawing.Size(155, 35)
        Me.EditDirectionOptions.TabIndex = 22
        Me.EditDirectionOptions.Text = "Izquierda-Derecha"
        '
        'ChangeColumnButton
        '
        Me.ChangeColumnButton.BackColor = System.Drawing.Color.Transparent
        Me.ChangeColumnButton.CausesValidation = False
        Me.ChangeColumnButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeColumnButton.Location = New System.Drawing.Point(166, 10)
        Me.ChangeColumnButton.Name = "btn_cambiar_col"
        Me.ChangeColumnButton.Size = New System.Drawing.Size(111, 43)
        Me.ChangeColumnButton.TabIndex = 23
        Me.ChangeColumnButton.TabStop = False
        Me.ChangeColumnButton.Text = "CAMBIAR TODA LA COLUMNA"
        Me.ChangeColumnButton.UseVisualStyleBackColor = True
        '
        'UtilitiesButton
        '
        Me.UtilitiesButton.BackColor = System.Drawing.Color.Transparent
        Me.UtilitiesButton.CausesValidation = False
        Me.UtilitiesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilitiesButton.Location = New System.Drawing.Point(283, 10)
        Me.UtilitiesButton.Name = "btn_utilidades"
        Me.UtilitiesButton.Size = New System.Drawing.Size(85, 43)
        Me.UtilitiesButton.TabIndex = 24
        Me.UtilitiesButton.TabStop = False
        Me.UtilitiesButton.Text = "MODIFICAR PRECIOS"
        Me.UtilitiesButton.UseVisualStyleBackColor = True
        '
        'ButtonsPanel
        '
        Me.ButtonsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ButtonsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ButtonsPanel.Controls.Add(Me.KeyboardButton)
        Me.ButtonsPanel.Controls.Add(Me.ExitButton)
        Me.ButtonsPanel.Controls.Add(Me.RefreshButton)
        Me.ButtonsPanel.Controls.Add(Me.HelpButton)
        Me.ButtonsPanel.Location = New System.Drawing.Point(599, 621)
        Me.ButtonsPanel.Name = "p_botones"
        Me.ButtonsPanel.Size = New System.Drawing.Size(391, 70)
        Me.ButtonsPanel.TabIndex = 77
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance15
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(292, 13)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance15
        Me.ExitButton.Size = New System.Drawing.Size(91, 43)
        Me.ExitButton.TabIndex = 27
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'RefreshButton
        '
        Me.RefreshButton.Appearance = Appearance16
        Me.RefreshButton.BackColor = System.Drawing.Color.Transparent
        Me.RefreshButton.ConHover = True
        Me.RefreshButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RefreshButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefreshButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Refrescar
        Me.RefreshButton.Image = Nothing
        Me.RefreshButton.Location = New System.Drawing.Point(100, 13)
        Me.RefreshButton.Name = "btn_actualizar"
        Me.RefreshButton.PressedAppearance = Appearance16
        Me.RefreshButton.Size = New System.Drawing.Size(91, 43)
        Me.RefreshButton.TabIndex = 26
        Me.RefreshButton.Text = "ACTUALIZAR"
        Me.RefreshButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RefreshButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance17
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(3, 13)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance17
        Me.HelpButton.Size = New System.Drawing.Size(91, 43)
        Me.HelpButton.TabIndex = 25
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'KeyboardButton
        '
        Me.KeyboardButton.Appearance = Appearance18
        Me.KeyboardButton.BackColor = System.Drawing.Color.Transparent
        Me.KeyboardButton.ConHover = True
        Me.KeyboardButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.KeyboardButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Refrescar
        Me.KeyboardButton.Image = Nothing
        Me.KeyboardButton.Location = New System.Drawing.Point(196, 13)
        Me.KeyboardButton.Name = "btn_Teclado"
        Me.KeyboardButton.PressedAppearance = Appearance18
        Me.KeyboardButton.Size = New System.Drawing.Size(91, 43)
        Me.KeyboardButton.TabIndex = 118
        Me.KeyboardButton.Text = "Teclado"
        Me.KeyboardButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KeyboardButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'MassRateForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1002, 704)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormModMasivaTarifas"
        Me.ShowInTaskbar = False
        Me.Text = "MODIFICACIÓN MASIVA DE TARIFAS"
        Me.PanelPpal.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        Me.DataGroupBox.ResumeLayout(False)
        CType(Me.RatesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsArticulos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.RateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalArticleEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialFamilyEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalFamilyEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialSubfamilyEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalSubfamilyEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialDepartmentEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalDepartmentEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialArticleEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsPanel.ResumeLayout(False)
        CType(Me.EditDirectionOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ButtonsPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SelectNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SelectAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents DataGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents OptionsPanel As System.Windows.Forms.Panel
    Friend WithEvents FixCodeAndRateCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents TotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LoadedArticlesLabel As System.Windows.Forms.Label
    Friend WithEvents EditDirectionOptions As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents ChangeColumnButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents UtilitiesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonsPanel As System.Windows.Forms.Panel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RefreshButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RatesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents RatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsArticulos As CapaDatos.DsArticulos
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents FinalArticleEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents InitialFamilyEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FinalFamilyEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents InitialSubfamilyEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FinalSubfamilyEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents InitialDepartmentEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FinalDepartmentEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents InitialArticleEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DepartmentFinalSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DepartmentInitialSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents SubfamilyFinalSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SubfamilyInitialSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents FamilyFinalSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FamilyInitialSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ArticleFinalSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ArticleInitialSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents FinalArticleLabel As System.Windows.Forms.Label
    Friend WithEvents RateEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LoadRatesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitializeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CopyRateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents KeyboardButton As CapaUtil.TellaNoBotonSinFoco
End Class
