<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MaxiPantallaEditorForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GeneralTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.KeyChangeGroupBox = New System.Windows.Forms.GroupBox()
        Me.ClearKeyButton = New System.Windows.Forms.Button()
        Me.ReorderButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextColorPicker = New Infragistics.Win.UltraWinEditors.UltraColorPicker()
        Me.BackgroundColorPicker = New Infragistics.Win.UltraWinEditors.UltraColorPicker()
        Me.ChangeColumnButton = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ChangeRowButton = New System.Windows.Forms.Button()
        Me.ButtonCambiarTecla = New System.Windows.Forms.Button()
        Me.SizeOptionSet = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.MaxiPantallaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaxiPantallasDataSet = New CapaDatos.DsMaxiPantallas()
        Me.MaxiPantallaLinkGroupBox = New System.Windows.Forms.GroupBox()
        Me.LineTwoTextEditor = New CapaUtil.TellaNoEditorTexto()
        Me.LineOneTextEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PreviewGroupBox = New System.Windows.Forms.GroupBox()
        Me.PreviewKey = New CapaUtil.zLaTecla()
        Me.MaxiPantallaLabel = New System.Windows.Forms.Label()
        Me.InsertCodeMaskedEdit = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.InsertLinkedLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.InsertSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.ButtonMaxipantalla = New System.Windows.Forms.Button()
        Me.CodeMaskedEdit = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.PlusTypeOptionSet = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.DescripcionUltraTextEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.InsertTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.InsertPlusContainer = New CapaUtil.zContenedorPLUs()
        Me.DepartmentsPlusContainer = New CapaUtil.zContenedorPLUs()
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaxiPantallaEditionContainer = New CapaUtil.zContenedorPLUs()
        Me.MainTabControl = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.ControlColorPicker = New Infragistics.Win.UltraWinEditors.UltraColorPicker()
        Me.GreenColorPicker = New Infragistics.Win.UltraWinEditors.UltraColorPicker()
        Me.ReorderSourceContainer = New CapaUtil.zContenedorPLUs()
        Me.ReorderPanel = New System.Windows.Forms.Panel()
        Me.ClearReorderedKeyButton = New System.Windows.Forms.Button()
        Me.ReorderTargetContainer = New CapaUtil.zContenedorPLUs()
        Me.SelectColumnButton = New System.Windows.Forms.Button()
        Me.SelectRowButton = New System.Windows.Forms.Button()
        Me.ReorderAcceptButton = New System.Windows.Forms.Button()
        Me.ReorderCancelButton = New System.Windows.Forms.Button()
        Me.OptionsToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.CopyToolButton = New System.Windows.Forms.ToolStripButton()
        Me.SearchPlusToolButton = New System.Windows.Forms.ToolStripButton()
        Me.SearchGeneralToolButton = New System.Windows.Forms.ToolStripButton()
        Me.PanelPpal.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        Me.KeyChangeGroupBox.SuspendLayout()
        CType(Me.TextColorPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BackgroundColorPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SizeOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaxiPantallaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaxiPantallasDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MaxiPantallaLinkGroupBox.SuspendLayout()
        CType(Me.LineTwoTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineOneTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PreviewGroupBox.SuspendLayout()
        CType(Me.PlusTypeOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescripcionUltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InsertTabPage.SuspendLayout()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        CType(Me.ControlColorPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GreenColorPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ReorderPanel.SuspendLayout()
        Me.OptionsToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.OptionsToolStrip)
        Me.PanelPpal.Controls.Add(Me.ReorderPanel)
        Me.PanelPpal.Controls.Add(Me.MaxiPantallaEditionContainer)
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(999, 750)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MaxiPantallaEditionContainer, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ReorderPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.OptionsToolStrip, 0)
        '
        'GeneralTabPage
        '
        Me.GeneralTabPage.Controls.Add(Me.KeyChangeGroupBox)
        Me.GeneralTabPage.Controls.Add(Me.SizeOptionSet)
        Me.GeneralTabPage.Controls.Add(Me.MaxiPantallaLinkGroupBox)
        Me.GeneralTabPage.Controls.Add(Me.CodeMaskedEdit)
        Me.GeneralTabPage.Controls.Add(Me.CodigoBuscar)
        Me.GeneralTabPage.Controls.Add(Me.PlusTypeOptionSet)
        Me.GeneralTabPage.Controls.Add(Me.CodigoLabel)
        Me.GeneralTabPage.Controls.Add(Me.DescripcionUltraTextEditor)
        Me.GeneralTabPage.Controls.Add(Me.DescripcionLabel)
        Me.GeneralTabPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralTabPage.Name = "UltraTabPageGeneral"
        Me.GeneralTabPage.Size = New System.Drawing.Size(889, 281)
        '
        'KeyChangeGroupBox
        '
        Me.KeyChangeGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.KeyChangeGroupBox.Controls.Add(Me.ClearKeyButton)
        Me.KeyChangeGroupBox.Controls.Add(Me.ReorderButton)
        Me.KeyChangeGroupBox.Controls.Add(Me.Label1)
        Me.KeyChangeGroupBox.Controls.Add(Me.TextColorPicker)
        Me.KeyChangeGroupBox.Controls.Add(Me.BackgroundColorPicker)
        Me.KeyChangeGroupBox.Controls.Add(Me.ChangeColumnButton)
        Me.KeyChangeGroupBox.Controls.Add(Me.Label2)
        Me.KeyChangeGroupBox.Controls.Add(Me.ChangeRowButton)
        Me.KeyChangeGroupBox.Controls.Add(Me.ButtonCambiarTecla)
        Me.KeyChangeGroupBox.Location = New System.Drawing.Point(226, 46)
        Me.KeyChangeGroupBox.Name = "GroupBoxCambioTeclas"
        Me.KeyChangeGroupBox.Size = New System.Drawing.Size(272, 226)
        Me.KeyChangeGroupBox.TabIndex = 106
        Me.KeyChangeGroupBox.TabStop = False
        Me.KeyChangeGroupBox.Text = "CAMBIO DE TECLAS"
        '
        'ClearKeyButton
        '
        Me.ClearKeyButton.Location = New System.Drawing.Point(25, 132)
        Me.ClearKeyButton.Name = "ButtonBorrarTecla"
        Me.ClearKeyButton.Size = New System.Drawing.Size(107, 42)
        Me.ClearKeyButton.TabIndex = 107
        Me.ClearKeyButton.Text = "Borrar Tecla"
        Me.ClearKeyButton.UseVisualStyleBackColor = True
        '
        'ReorderButton
        '
        Me.ReorderButton.Location = New System.Drawing.Point(82, 180)
        Me.ReorderButton.Name = "ButtonReordenar"
        Me.ReorderButton.Size = New System.Drawing.Size(106, 40)
        Me.ReorderButton.TabIndex = 104
        Me.ReorderButton.Text = "Reordenar"
        Me.ReorderButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(6, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 15)
        Me.Label1.TabIndex = 95
        Me.Label1.Text = "Color De Fondo"
        '
        'TextColorPicker
        '
        Me.TextColorPicker.DefaultColor = System.Drawing.Color.White
        Me.TextColorPicker.Location = New System.Drawing.Point(124, 56)
        Me.TextColorPicker.Name = "LetraUltraColorPicker"
        Me.TextColorPicker.Size = New System.Drawing.Size(142, 22)
        Me.TextColorPicker.TabIndex = 94
        Me.TextColorPicker.Text = "White"
        '
        'BackgroundColorPicker
        '
        Me.BackgroundColorPicker.DefaultColor = System.Drawing.Color.Green
        Me.BackgroundColorPicker.Location = New System.Drawing.Point(124, 25)
        Me.BackgroundColorPicker.Name = "FondoUltraColorPicker"
        Me.BackgroundColorPicker.Size = New System.Drawing.Size(142, 22)
        Me.BackgroundColorPicker.TabIndex = 93
        Me.BackgroundColorPicker.Text = "Green"
        '
        'ChangeColumnButton
        '
        Me.ChangeColumnButton.Location = New System.Drawing.Point(142, 132)
        Me.ChangeColumnButton.Name = "ButtonCambiarColumna"
        Me.ChangeColumnButton.Size = New System.Drawing.Size(107, 42)
        Me.ChangeColumnButton.TabIndex = 103
        Me.ChangeColumnButton.Text = "Cambiar Columna"
        Me.ChangeColumnButton.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(6, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 15)
        Me.Label2.TabIndex = 96
        Me.Label2.Text = "Color De Letra"
        '
        'ChangeRowButton
        '
        Me.ChangeRowButton.Location = New System.Drawing.Point(142, 84)
        Me.ChangeRowButton.Name = "ButtonCambiarFila"
        Me.ChangeRowButton.Size = New System.Drawing.Size(107, 42)
        Me.ChangeRowButton.TabIndex = 102
        Me.ChangeRowButton.Text = "Cambiar Fila"
        Me.ChangeRowButton.UseVisualStyleBackColor = True
        '
        'ButtonCambiarTecla
        '
        Me.ButtonCambiarTecla.Location = New System.Drawing.Point(24, 84)
        Me.ButtonCambiarTecla.Name = "ButtonCambiarTecla"
        Me.ButtonCambiarTecla.Size = New System.Drawing.Size(107, 42)
        Me.ButtonCambiarTecla.TabIndex = 100
        Me.ButtonCambiarTecla.Text = "Cambiar Tecla"
        Me.ButtonCambiarTecla.UseVisualStyleBackColor = True
        '
        'SizeOptionSet
        '
        Me.SizeOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.SizeOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.SizeOptionSet.CheckedIndex = 0
        Me.SizeOptionSet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MaxiPantallaBindingSource, "Ancho", True))
        Me.SizeOptionSet.ItemAppearance = Appearance1
        Me.SizeOptionSet.ItemOrigin = New System.Drawing.Point(10, 0)
        ValueListItem1.DataValue = New Decimal(New Integer() {1022, 0, 0, 0})
        ValueListItem1.DisplayText = "Maxi-Pantalla Larga"
        ValueListItem2.DataValue = New Decimal(New Integer() {818, 0, 0, 0})
        ValueListItem2.DisplayText = "Maxi-Pantalla Corta"
        ValueListItem3.DataValue = New Decimal(New Integer() {817, 0, 0, 0})
        ValueListItem3.DisplayText = "Maxi-Pantalla Balanza PC"
        Me.SizeOptionSet.Items.Add(ValueListItem1)
        Me.SizeOptionSet.Items.Add(ValueListItem2)
        Me.SizeOptionSet.Items.Add(ValueListItem3)
        Me.SizeOptionSet.ItemSpacingVertical = 5
        Me.SizeOptionSet.Location = New System.Drawing.Point(29, 69)
        Me.SizeOptionSet.Name = "TamanyoMaxiPantallaUltraOptionSet"
        Me.SizeOptionSet.Size = New System.Drawing.Size(185, 66)
        Me.SizeOptionSet.TabIndex = 96
        Me.SizeOptionSet.Text = "Maxi-Pantalla Larga"
        '
        'MaxiPantallaBindingSource
        '
        Me.MaxiPantallaBindingSource.DataMember = "MaxiPantalla_Cabecera"
        Me.MaxiPantallaBindingSource.DataSource = Me.MaxiPantallasDataSet
        '
        'MaxiPantallasDataSet
        '
        Me.MaxiPantallasDataSet.DataSetName = "DsMaxiPantallas"
        Me.MaxiPantallasDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MaxiPantallaLinkGroupBox
        '
        Me.MaxiPantallaLinkGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.MaxiPantallaLinkGroupBox.Controls.Add(Me.LineTwoTextEditor)
        Me.MaxiPantallaLinkGroupBox.Controls.Add(Me.LineOneTextEditor)
        Me.MaxiPantallaLinkGroupBox.Controls.Add(Me.Label5)
        Me.MaxiPantallaLinkGroupBox.Controls.Add(Me.Label3)
        Me.MaxiPantallaLinkGroupBox.Controls.Add(Me.PreviewGroupBox)
        Me.MaxiPantallaLinkGroupBox.Controls.Add(Me.MaxiPantallaLabel)
        Me.MaxiPantallaLinkGroupBox.Controls.Add(Me.InsertCodeMaskedEdit)
        Me.MaxiPantallaLinkGroupBox.Controls.Add(Me.InsertLinkedLabel)
        Me.MaxiPantallaLinkGroupBox.Controls.Add(Me.InsertSearchButton)
        Me.MaxiPantallaLinkGroupBox.Controls.Add(Me.ButtonMaxipantalla)
        Me.MaxiPantallaLinkGroupBox.Location = New System.Drawing.Point(511, 46)
        Me.MaxiPantallaLinkGroupBox.Name = "GroupBoxMaxipantallaEnlace"
        Me.MaxiPantallaLinkGroupBox.Size = New System.Drawing.Size(349, 226)
        Me.MaxiPantallaLinkGroupBox.TabIndex = 105
        Me.MaxiPantallaLinkGroupBox.TabStop = False
        Me.MaxiPantallaLinkGroupBox.Text = "ENLACE MAXI-PANTALLA"
        '
        'LineTwoTextEditor
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Appearance2.FontData.BoldAsString = "False"
        Me.LineTwoTextEditor.Appearance = Appearance2
        Me.LineTwoTextEditor.Location = New System.Drawing.Point(65, 107)
        Me.LineTwoTextEditor.MaxLength = 15
        Me.LineTwoTextEditor.Name = "TellaNoEditorTextoMaxipantalla2"
        Me.LineTwoTextEditor.Size = New System.Drawing.Size(100, 22)
        Me.LineTwoTextEditor.TabIndex = 115
        '
        'LineOneTextEditor
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Appearance3.FontData.BoldAsString = "False"
        Me.LineOneTextEditor.Appearance = Appearance3
        Me.LineOneTextEditor.Location = New System.Drawing.Point(65, 76)
        Me.LineOneTextEditor.MaxLength = 15
        Me.LineOneTextEditor.Name = "TellaNoEditorTextoMaxipantalla1"
        Me.LineOneTextEditor.Size = New System.Drawing.Size(100, 22)
        Me.LineOneTextEditor.TabIndex = 114
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(6, 110)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 15)
        Me.Label5.TabIndex = 112
        Me.Label5.Text = "LÍNEA"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(6, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 15)
        Me.Label3.TabIndex = 110
        Me.Label3.Text = "LÍNEA"
        '
        'PreviewGroupBox
        '
        Me.PreviewGroupBox.Controls.Add(Me.PreviewKey)
        Me.PreviewGroupBox.Location = New System.Drawing.Point(177, 56)
        Me.PreviewGroupBox.Name = "GroupBoxPrevisualizacion"
        Me.PreviewGroupBox.Size = New System.Drawing.Size(138, 100)
        Me.PreviewGroupBox.TabIndex = 109
        Me.PreviewGroupBox.TabStop = False
        Me.PreviewGroupBox.Text = "PREVISUALIZACIÓN"
        '
        'PreviewKey
        '
        Me.PreviewKey.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PreviewKey.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.PreviewKey.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.PreviewKey.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.PreviewKey.ColorExtInicial = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PreviewKey.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.PreviewKey.ColorIntInicial = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PreviewKey.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.PreviewKey.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.PreviewKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PreviewKey.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviewKey.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.PreviewKey.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.PreviewKey.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.PreviewKey.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.PreviewKey.Location = New System.Drawing.Point(42, 26)
        Me.PreviewKey.Name = "ZLaTecla1"
        Me.PreviewKey.Size = New System.Drawing.Size(54, 54)
        Me.PreviewKey.TabIndex = 0
        Me.PreviewKey.TabStop = False
        '
        'MaxiPantallaLabel
        '
        Me.MaxiPantallaLabel.AutoSize = True
        Me.MaxiPantallaLabel.Location = New System.Drawing.Point(6, 23)
        Me.MaxiPantallaLabel.Name = "CodigoLabel1"
        Me.MaxiPantallaLabel.Size = New System.Drawing.Size(84, 15)
        Me.MaxiPantallaLabel.TabIndex = 106
        Me.MaxiPantallaLabel.Text = "Maxi-Pantalla"
        '
        'InsertCodeMaskedEdit
        '
        Appearance4.FontData.BoldAsString = "False"
        Me.InsertCodeMaskedEdit.Appearance = Appearance4
        Me.InsertCodeMaskedEdit.Location = New System.Drawing.Point(96, 19)
        Me.InsertCodeMaskedEdit.Name = "InsertarMaxiCodigoUltraMaskedEdit"
        Me.InsertCodeMaskedEdit.Size = New System.Drawing.Size(34, 21)
        Me.InsertCodeMaskedEdit.TabIndex = 107
        '
        'InsertLinkedLabel
        '
        Me.InsertLinkedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InsertLinkedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsertLinkedLabel.Cfg01_ControlEnlace = Nothing
        Me.InsertLinkedLabel.cfg02_TablaLectura = Nothing
        Me.InsertLinkedLabel.cfg03_ColumnaLectura = Nothing
        Me.InsertLinkedLabel.cfg04_ColumnaMostrar = Nothing
        Me.InsertLinkedLabel.Location = New System.Drawing.Point(177, 19)
        Me.InsertLinkedLabel.Name = "InsertarMaxiZLabelAsociado"
        Me.InsertLinkedLabel.Size = New System.Drawing.Size(162, 22)
        Me.InsertLinkedLabel.TabIndex = 106
        Me.InsertLinkedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.InsertLinkedLabel.UseMnemonic = False
        '
        'InsertSearchButton
        '
        Me.InsertSearchButton.CausesValidation = False
        Me.InsertSearchButton.Cfg01_ControlEnlace = Nothing
        Me.InsertSearchButton.Cfg02_TablaSQL = Nothing
        Me.InsertSearchButton.Cfg03_ColumnasSQL = "*"
        Me.InsertSearchButton.Cfg04_WhereSQL = ""
        Me.InsertSearchButton.Cfg05_OrderBySQL = ""
        Me.InsertSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.InsertSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsertSearchButton.Location = New System.Drawing.Point(136, 17)
        Me.InsertSearchButton.Name = "InsertarMaxiZBotonBuscador"
        Me.InsertSearchButton.Size = New System.Drawing.Size(35, 25)
        Me.InsertSearchButton.TabIndex = 104
        Me.InsertSearchButton.TabStop = False
        Me.InsertSearchButton.Text = "..."
        Me.InsertSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.InsertSearchButton.UseVisualStyleBackColor = True
        '
        'ButtonMaxipantalla
        '
        Me.ButtonMaxipantalla.Location = New System.Drawing.Point(121, 175)
        Me.ButtonMaxipantalla.Name = "ButtonMaxipantalla"
        Me.ButtonMaxipantalla.Size = New System.Drawing.Size(107, 42)
        Me.ButtonMaxipantalla.TabIndex = 101
        Me.ButtonMaxipantalla.Text = "Insertar"
        Me.ButtonMaxipantalla.UseVisualStyleBackColor = True
        '
        'CodeMaskedEdit
        '
        Appearance5.FontData.BoldAsString = "False"
        Me.CodeMaskedEdit.Appearance = Appearance5
        Me.CodeMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MaxiPantallaBindingSource, "Codigo", True))
        Me.CodeMaskedEdit.Location = New System.Drawing.Point(220, 6)
        Me.CodeMaskedEdit.Name = "CodigoUltraMaskedEdit"
        Me.CodeMaskedEdit.Size = New System.Drawing.Size(34, 21)
        Me.CodeMaskedEdit.TabIndex = 95
        '
        'CodigoBuscar
        '
        Me.CodigoBuscar.CausesValidation = False
        Me.CodigoBuscar.Cfg01_ControlEnlace = Nothing
        Me.CodigoBuscar.Cfg02_TablaSQL = Nothing
        Me.CodigoBuscar.Cfg03_ColumnasSQL = "*"
        Me.CodigoBuscar.Cfg04_WhereSQL = ""
        Me.CodigoBuscar.Cfg05_OrderBySQL = ""
        Me.CodigoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.CodigoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBuscar.Location = New System.Drawing.Point(260, 4)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 25)
        Me.CodigoBuscar.TabIndex = 93
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'PlusTypeOptionSet
        '
        Me.PlusTypeOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.PlusTypeOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.PlusTypeOptionSet.CheckedIndex = 0
        Me.PlusTypeOptionSet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MaxiPantallaBindingSource, "Tipo_Visualizacion", True))
        Me.PlusTypeOptionSet.ItemAppearance = Appearance6
        Me.PlusTypeOptionSet.ItemOrigin = New System.Drawing.Point(10, 0)
        ValueListItem4.DataValue = CType(0, Short)
        ValueListItem4.DisplayText = "Letra Y Gráfico"
        ValueListItem5.DataValue = CType(1, Short)
        ValueListItem5.DisplayText = "Letra Y Fondo"
        ValueListItem6.DataValue = CType(2, Short)
        ValueListItem6.DisplayText = "Gráfico"
        Me.PlusTypeOptionSet.Items.Add(ValueListItem4)
        Me.PlusTypeOptionSet.Items.Add(ValueListItem5)
        Me.PlusTypeOptionSet.Items.Add(ValueListItem6)
        Me.PlusTypeOptionSet.ItemSpacingVertical = 5
        Me.PlusTypeOptionSet.Location = New System.Drawing.Point(29, 141)
        Me.PlusTypeOptionSet.Name = "TipoPLUsUltraOptionSet"
        Me.PlusTypeOptionSet.Size = New System.Drawing.Size(185, 62)
        Me.PlusTypeOptionSet.TabIndex = 92
        Me.PlusTypeOptionSet.Text = "Letra Y Gráfico"
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.BackColor = System.Drawing.Color.Transparent
        Me.CodigoLabel.Location = New System.Drawing.Point(165, 9)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 30
        Me.CodigoLabel.Text = "Código"
        '
        'DescripcionUltraTextEditor
        '
        Appearance7.FontData.BoldAsString = "False"
        Me.DescripcionUltraTextEditor.Appearance = Appearance7
        Me.DescripcionUltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MaxiPantallaBindingSource, "Descripcion", True))
        Me.DescripcionUltraTextEditor.Location = New System.Drawing.Point(401, 6)
        Me.DescripcionUltraTextEditor.Name = "DescripcionUltraTextEditor"
        Me.DescripcionUltraTextEditor.Size = New System.Drawing.Size(323, 22)
        Me.DescripcionUltraTextEditor.TabIndex = 33
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescripcionLabel.Location = New System.Drawing.Point(317, 9)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionLabel.TabIndex = 32
        Me.DescripcionLabel.Text = "Descripción"
        '
        'InsertTabPage
        '
        Me.InsertTabPage.Controls.Add(Me.InsertPlusContainer)
        Me.InsertTabPage.Controls.Add(Me.DepartmentsPlusContainer)
        Me.InsertTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.InsertTabPage.Name = "UltraTabPageControlInsertar"
        Me.InsertTabPage.Size = New System.Drawing.Size(889, 281)
        '
        'InsertPlusContainer
        '
        Me.InsertPlusContainer.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.InsertPlusContainer.BorderColor = System.Drawing.Color.Black
        Me.InsertPlusContainer.BorderRadius = 0
        Me.InsertPlusContainer.BorderSize = 1
        Me.InsertPlusContainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsertPlusContainer.ColorBordePLUs = System.Drawing.Color.Black
        Me.InsertPlusContainer.ColorDegradadoPLUs = False
        Me.InsertPlusContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.InsertPlusContainer.ImagenPluHeight = 56
        Me.InsertPlusContainer.ImagenPluWidth = 56
        Me.InsertPlusContainer.Location = New System.Drawing.Point(264, 3)
        Me.InsertPlusContainer.MargenHor = 5
        Me.InsertPlusContainer.MargenVer = 5
        Me.InsertPlusContainer.Multipagina = True
        Me.InsertPlusContainer.Name = "zcont_PLUS"
        Me.InsertPlusContainer.Pagina = 0
        Me.InsertPlusContainer.PlusConSubtitulo = False
        Me.InsertPlusContainer.RadioImgPorcentaje = 0
        Me.InsertPlusContainer.SeparacionMinimaHor = 3
        Me.InsertPlusContainer.SeparacionMinimaVer = 3
        Me.InsertPlusContainer.Size = New System.Drawing.Size(611, 272)
        Me.InsertPlusContainer.TabIndex = 0
        Me.InsertPlusContainer.TabStop = False
        Me.InsertPlusContainer.TamanyoBordePLUs = 1
        Me.InsertPlusContainer.Text = "ZContenedorPLUs2"
        Me.InsertPlusContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.InsertPlusContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
        '
        'DepartmentsPlusContainer
        '
        Me.DepartmentsPlusContainer.BackColorInterior = System.Drawing.Color.Teal
        Me.DepartmentsPlusContainer.BorderColor = System.Drawing.Color.Black
        Me.DepartmentsPlusContainer.BorderRadius = 0
        Me.DepartmentsPlusContainer.BorderSize = 1
        Me.DepartmentsPlusContainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepartmentsPlusContainer.ColorBordePLUs = System.Drawing.Color.Black
        Me.DepartmentsPlusContainer.ColorDegradadoPLUs = False
        Me.DepartmentsPlusContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.DepartmentsPlusContainer.ImagenPluHeight = 56
        Me.DepartmentsPlusContainer.ImagenPluWidth = 56
        Me.DepartmentsPlusContainer.Location = New System.Drawing.Point(9, 3)
        Me.DepartmentsPlusContainer.MargenHor = 5
        Me.DepartmentsPlusContainer.MargenVer = 5
        Me.DepartmentsPlusContainer.Multipagina = True
        Me.DepartmentsPlusContainer.Name = "zcont_Departamentos"
        Me.DepartmentsPlusContainer.Pagina = 0
        Me.DepartmentsPlusContainer.PlusConSubtitulo = False
        Me.DepartmentsPlusContainer.RadioImgPorcentaje = 0
        Me.DepartmentsPlusContainer.SeparacionMinimaHor = 3
        Me.DepartmentsPlusContainer.SeparacionMinimaVer = 3
        Me.DepartmentsPlusContainer.Size = New System.Drawing.Size(248, 272)
        Me.DepartmentsPlusContainer.TabIndex = 0
        Me.DepartmentsPlusContainer.TabStop = False
        Me.DepartmentsPlusContainer.TamanyoBordePLUs = 1
        Me.DepartmentsPlusContainer.Text = "ZContenedorPLUs1"
        Me.DepartmentsPlusContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.DepartmentsPlusContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "MaxiPantalla_Cabecera"
        Me.HeaderBindingSource.DataSource = Me.MaxiPantallasDataSet
        '
        'PlusBindingSource
        '
        Me.PlusBindingSource.DataMember = "FK_MaxiPantalla_PLUS_MaxiPantalla_Cabecera"
        Me.PlusBindingSource.DataSource = Me.MaxiPantallaBindingSource
        '
        'MaxiPantallaEditionContainer
        '
        Me.MaxiPantallaEditionContainer.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaxiPantallaEditionContainer.BorderColor = System.Drawing.Color.Black
        Me.MaxiPantallaEditionContainer.BorderRadius = 0
        Me.MaxiPantallaEditionContainer.BorderSize = 1
        Me.MaxiPantallaEditionContainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaxiPantallaEditionContainer.ColorBordePLUs = System.Drawing.Color.Black
        Me.MaxiPantallaEditionContainer.ColorDegradadoPLUs = False
        Me.MaxiPantallaEditionContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.MaxiPantallaEditionContainer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxiPantallaEditionContainer.ImagenPluHeight = 54
        Me.MaxiPantallaEditionContainer.ImagenPluWidth = 54
        Me.MaxiPantallaEditionContainer.Location = New System.Drawing.Point(0, 350)
        Me.MaxiPantallaEditionContainer.MargenHor = 2
        Me.MaxiPantallaEditionContainer.MargenVer = 4
        Me.MaxiPantallaEditionContainer.Multipagina = False
        Me.MaxiPantallaEditionContainer.Name = "ZMaxiPantallaEdicion"
        Me.MaxiPantallaEditionContainer.Pagina = 0
        Me.MaxiPantallaEditionContainer.PlusConSubtitulo = False
        Me.MaxiPantallaEditionContainer.RadioImgPorcentaje = 0
        Me.MaxiPantallaEditionContainer.SeparacionMinimaHor = 0
        Me.MaxiPantallaEditionContainer.SeparacionMinimaVer = 0
        Me.MaxiPantallaEditionContainer.Size = New System.Drawing.Size(998, 348)
        Me.MaxiPantallaEditionContainer.TabIndex = 0
        Me.MaxiPantallaEditionContainer.TabStop = False
        Me.MaxiPantallaEditionContainer.TamanyoBordePLUs = 1
        Me.MaxiPantallaEditionContainer.Text = "ZContenedorPLUs1"
        Me.MaxiPantallaEditionContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.MaxiPantallaEditionContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
        '
        'MainTabControl
        '
        Appearance8.BackColor = System.Drawing.SystemColors.Control
        Me.MainTabControl.ActiveTabAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.SystemColors.Control
        Me.MainTabControl.Appearance = Appearance9
        Appearance10.BackColor = System.Drawing.SystemColors.Control
        Me.MainTabControl.ClientAreaAppearance = Appearance10
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.InsertTabPage)
        Me.MainTabControl.Controls.Add(Me.GeneralTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(50, 42)
        Me.MainTabControl.Name = "UltraTabControl1"
        Appearance11.BackColor = System.Drawing.SystemColors.Control
        Me.MainTabControl.SelectedTabAppearance = Appearance11
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(893, 307)
        Me.MainTabControl.TabIndex = 96
        UltraTab1.TabPage = Me.GeneralTabPage
        UltraTab1.Text = "General"
        Appearance12.BackColor = System.Drawing.SystemColors.Control
        UltraTab2.Appearance = Appearance12
        Appearance13.BackColor = System.Drawing.SystemColors.Control
        UltraTab2.SelectedAppearance = Appearance13
        UltraTab2.TabPage = Me.InsertTabPage
        UltraTab2.Text = "Inserción De Artículos"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(889, 281)
        '
        'ControlColorPicker
        '
        Me.ControlColorPicker.Color = System.Drawing.SystemColors.Control
        Me.ControlColorPicker.DefaultColor = System.Drawing.Color.White
        Me.ControlColorPicker.Location = New System.Drawing.Point(0, 0)
        Me.ControlColorPicker.Name = "UltraColorPicker3"
        Me.ControlColorPicker.Size = New System.Drawing.Size(105, 21)
        Me.ControlColorPicker.TabIndex = 93
        Me.ControlColorPicker.Text = "Control"
        '
        'GreenColorPicker
        '
        Me.GreenColorPicker.Color = System.Drawing.Color.Green
        Me.GreenColorPicker.Location = New System.Drawing.Point(148, 50)
        Me.GreenColorPicker.Name = "UltraColorPicker4"
        Me.GreenColorPicker.Size = New System.Drawing.Size(105, 21)
        Me.GreenColorPicker.TabIndex = 94
        Me.GreenColorPicker.Text = "Green"
        '
        'ReorderSourceContainer
        '
        Me.ReorderSourceContainer.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ReorderSourceContainer.BorderColor = System.Drawing.Color.Black
        Me.ReorderSourceContainer.BorderRadius = 0
        Me.ReorderSourceContainer.BorderSize = 1
        Me.ReorderSourceContainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReorderSourceContainer.ColorBordePLUs = System.Drawing.Color.Black
        Me.ReorderSourceContainer.ColorDegradadoPLUs = False
        Me.ReorderSourceContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.ReorderSourceContainer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReorderSourceContainer.ImagenPluHeight = 54
        Me.ReorderSourceContainer.ImagenPluWidth = 54
        Me.ReorderSourceContainer.Location = New System.Drawing.Point(1, 0)
        Me.ReorderSourceContainer.MargenHor = 2
        Me.ReorderSourceContainer.MargenVer = 4
        Me.ReorderSourceContainer.Multipagina = False
        Me.ReorderSourceContainer.Name = "ZMaxipantallaReordenarOrigen"
        Me.ReorderSourceContainer.Pagina = 0
        Me.ReorderSourceContainer.PlusConSubtitulo = False
        Me.ReorderSourceContainer.RadioImgPorcentaje = 0
        Me.ReorderSourceContainer.SeparacionMinimaHor = 0
        Me.ReorderSourceContainer.SeparacionMinimaVer = 0
        Me.ReorderSourceContainer.Size = New System.Drawing.Size(998, 348)
        Me.ReorderSourceContainer.TabIndex = 0
        Me.ReorderSourceContainer.TabStop = False
        Me.ReorderSourceContainer.TamanyoBordePLUs = 1
        Me.ReorderSourceContainer.Text = "ZContenedorPLUs1"
        Me.ReorderSourceContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.ReorderSourceContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
        '
        'ReorderPanel
        '
        Me.ReorderPanel.Controls.Add(Me.ClearReorderedKeyButton)
        Me.ReorderPanel.Controls.Add(Me.ReorderTargetContainer)
        Me.ReorderPanel.Controls.Add(Me.ReorderSourceContainer)
        Me.ReorderPanel.Controls.Add(Me.SelectColumnButton)
        Me.ReorderPanel.Controls.Add(Me.SelectRowButton)
        Me.ReorderPanel.Controls.Add(Me.ReorderAcceptButton)
        Me.ReorderPanel.Controls.Add(Me.ReorderCancelButton)
        Me.ReorderPanel.Location = New System.Drawing.Point(900, 12)
        Me.ReorderPanel.Name = "PanelReordenar"
        Me.ReorderPanel.Size = New System.Drawing.Size(999, 728)
        Me.ReorderPanel.TabIndex = 104
        Me.ReorderPanel.Visible = False
        '
        'ClearReorderedKeyButton
        '
        Me.ClearReorderedKeyButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ClearReorderedKeyButton.Location = New System.Drawing.Point(425, 350)
        Me.ClearReorderedKeyButton.Name = "ButtonBorrarTeclaReordenada"
        Me.ClearReorderedKeyButton.Size = New System.Drawing.Size(148, 29)
        Me.ClearReorderedKeyButton.TabIndex = 108
        Me.ClearReorderedKeyButton.Text = "Borrar Tecla Ordenada"
        Me.ClearReorderedKeyButton.UseVisualStyleBackColor = True
        '
        'ReorderTargetContainer
        '
        Me.ReorderTargetContainer.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ReorderTargetContainer.BorderColor = System.Drawing.Color.Black
        Me.ReorderTargetContainer.BorderRadius = 0
        Me.ReorderTargetContainer.BorderSize = 1
        Me.ReorderTargetContainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReorderTargetContainer.ColorBordePLUs = System.Drawing.Color.Black
        Me.ReorderTargetContainer.ColorDegradadoPLUs = False
        Me.ReorderTargetContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.ReorderTargetContainer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReorderTargetContainer.ImagenPluHeight = 54
        Me.ReorderTargetContainer.ImagenPluWidth = 54
        Me.ReorderTargetContainer.Location = New System.Drawing.Point(1, 380)
        Me.ReorderTargetContainer.MargenHor = 2
        Me.ReorderTargetContainer.MargenVer = 4
        Me.ReorderTargetContainer.Multipagina = False
        Me.ReorderTargetContainer.Name = "ZMaxipantallaReordenarDestino"
        Me.ReorderTargetContainer.Pagina = 0
        Me.ReorderTargetContainer.PlusConSubtitulo = False
        Me.ReorderTargetContainer.RadioImgPorcentaje = 0
        Me.ReorderTargetContainer.SeparacionMinimaHor = 0
        Me.ReorderTargetContainer.SeparacionMinimaVer = 0
        Me.ReorderTargetContainer.Size = New System.Drawing.Size(998, 348)
        Me.ReorderTargetContainer.TabIndex = 0
        Me.ReorderTargetContainer.TabStop = False
        Me.ReorderTargetContainer.TamanyoBordePLUs = 1
        Me.ReorderTargetContainer.Text = "ZContenedorPLUs1"
        Me.ReorderTargetContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.ReorderTargetContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
        '
        'SelectColumnButton
        '
        Me.SelectColumnButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SelectColumnButton.Location = New System.Drawing.Point(590, 350)
        Me.SelectColumnButton.Name = "ButtonSeleccionarColumna"
        Me.SelectColumnButton.Size = New System.Drawing.Size(148, 29)
        Me.SelectColumnButton.TabIndex = 107
        Me.SelectColumnButton.Text = "Seleccionar Columna"
        Me.SelectColumnButton.UseVisualStyleBackColor = True
        '
        'SelectRowButton
        '
        Me.SelectRowButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SelectRowButton.Location = New System.Drawing.Point(755, 350)
        Me.SelectRowButton.Name = "ButtonSeleccionarFila"
        Me.SelectRowButton.Size = New System.Drawing.Size(148, 29)
        Me.SelectRowButton.TabIndex = 106
        Me.SelectRowButton.Text = "Seleccionar Fila"
        Me.SelectRowButton.UseVisualStyleBackColor = True
        '
        'ReorderAcceptButton
        '
        Me.ReorderAcceptButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ReorderAcceptButton.Location = New System.Drawing.Point(260, 350)
        Me.ReorderAcceptButton.Name = "ReordenarAceptarButton"
        Me.ReorderAcceptButton.Size = New System.Drawing.Size(148, 29)
        Me.ReorderAcceptButton.TabIndex = 105
        Me.ReorderAcceptButton.Text = "Aceptar "
        Me.ReorderAcceptButton.UseVisualStyleBackColor = True
        '
        'ReorderCancelButton
        '
        Me.ReorderCancelButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ReorderCancelButton.Location = New System.Drawing.Point(95, 350)
        Me.ReorderCancelButton.Name = "ReordenarCancelarButton"
        Me.ReorderCancelButton.Size = New System.Drawing.Size(148, 29)
        Me.ReorderCancelButton.TabIndex = 104
        Me.ReorderCancelButton.Text = "Cancelar"
        Me.ReorderCancelButton.UseVisualStyleBackColor = True
        '
        'OptionsToolStrip
        '
        Me.OptionsToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.OptionsToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OptionsToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.OptionsToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.OptionsToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolButton, Me.SearchPlusToolButton, Me.SearchGeneralToolButton})
        Me.OptionsToolStrip.Location = New System.Drawing.Point(0, 725)
        Me.OptionsToolStrip.Name = "ToolStripOpciones"
        Me.OptionsToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.OptionsToolStrip.Size = New System.Drawing.Size(999, 25)
        Me.OptionsToolStrip.TabIndex = 106
        Me.OptionsToolStrip.Text = "ToolStrip1"
        '
        'CopyToolButton
        '
        Me.CopyToolButton.Image = My.Resources.ypy
        Me.CopyToolButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CopyToolButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolButton.Name = "ToolStripButtonCopiar"
        Me.CopyToolButton.Size = New System.Drawing.Size(138, 22)
        Me.CopyToolButton.Text = "Copiar Maxi-Pantalla"
        '
        'SearchPlusToolButton
        '
        Me.SearchPlusToolButton.Image = My.Resources.ypx
        Me.SearchPlusToolButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SearchPlusToolButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SearchPlusToolButton.Name = "BuscarPlus"
        Me.SearchPlusToolButton.Size = New System.Drawing.Size(112, 22)
        Me.SearchPlusToolButton.Text = "Buscar Artículos"
        '
        'SearchGeneralToolButton
        '
        Me.SearchGeneralToolButton.Image = My.Resources.ypx
        Me.SearchGeneralToolButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SearchGeneralToolButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SearchGeneralToolButton.Name = "BuscarArticulosGeneral"
        Me.SearchGeneralToolButton.Size = New System.Drawing.Size(155, 22)
        Me.SearchGeneralToolButton.Text = "Buscar Artículos General"
        '
        'MaxiPantallaEditorForm
        '
        Me.ClientSize = New System.Drawing.Size(999, 750)
        Me.ControlBox = False
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximumSize = New System.Drawing.Size(999, 750)
        Me.MinimumSize = New System.Drawing.Size(999, 750)
        Me.Name = "FormEditorMaxiPantallas"
        Me.PermitirSiguienteCodigo = False
        Me.Text = "MAXI-PANTALLAS"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.GeneralTabPage.ResumeLayout(False)
        Me.GeneralTabPage.PerformLayout()
        Me.KeyChangeGroupBox.ResumeLayout(False)
        Me.KeyChangeGroupBox.PerformLayout()
        CType(Me.TextColorPicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BackgroundColorPicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SizeOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaxiPantallaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaxiPantallasDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MaxiPantallaLinkGroupBox.ResumeLayout(False)
        Me.MaxiPantallaLinkGroupBox.PerformLayout()
        CType(Me.LineTwoTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineOneTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PreviewGroupBox.ResumeLayout(False)
        CType(Me.PlusTypeOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescripcionUltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InsertTabPage.ResumeLayout(False)
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        CType(Me.ControlColorPicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GreenColorPicker, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ReorderPanel.ResumeLayout(False)
        Me.OptionsToolStrip.ResumeLayout(False)
        Me.OptionsToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MaxiPantallasDataSet As CapaDatos.DsMaxiPantallas
    Friend WithEvents MaxiPantallaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DescripcionUltraTextEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents MaxiPantallaEditionContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents BackgroundColorPicker As Infragistics.Win.UltraWinEditors.UltraColorPicker
    Friend WithEvents TextColorPicker As Infragistics.Win.UltraWinEditors.UltraColorPicker
    Friend WithEvents MainTabControl As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents InsertTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents InsertPlusContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents DepartmentsPlusContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents GeneralTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ControlColorPicker As Infragistics.Win.UltraWinEditors.UltraColorPicker
    Friend WithEvents GreenColorPicker As Infragistics.Win.UltraWinEditors.UltraColorPicker
    Friend WithEvents PlusTypeOptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents PlusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CodeMaskedEdit As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents SizeOptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents ChangeColumnButton As System.Windows.Forms.Button
    Friend WithEvents ChangeRowButton As System.Windows.Forms.Button
    Friend WithEvents ButtonMaxipantalla As System.Windows.Forms.Button
    Friend WithEvents ButtonCambiarTecla As System.Windows.Forms.Button
    Friend WithEvents ReorderButton As System.Windows.Forms.Button
    Friend WithEvents MaxiPantallaLinkGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents InsertSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents InsertLinkedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents InsertCodeMaskedEdit As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents HeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PreviewGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PreviewKey As CapaUtil.zLaTecla
    Friend WithEvents KeyChangeGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ClearKeyButton As System.Windows.Forms.Button
    Friend WithEvents ReorderSourceContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents ReorderPanel As System.Windows.Forms.Panel
    Friend WithEvents SelectColumnButton As System.Windows.Forms.Button
    Friend WithEvents SelectRowButton As System.Windows.Forms.Button
    Friend WithEvents ReorderAcceptButton As System.Windows.Forms.Button
    Friend WithEvents ReorderCancelButton As System.Windows.Forms.Button
    Friend WithEvents ReorderTargetContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents LineTwoTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LineOneTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents OptionsToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents CopyToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ClearReorderedKeyButton As System.Windows.Forms.Button
    Friend WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents DescripcionLabel As System.Windows.Forms.Label
    Friend WithEvents MaxiPantallaLabel As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SearchPlusToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SearchGeneralToolButton As System.Windows.Forms.ToolStripButton
End Class
