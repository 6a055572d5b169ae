<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FabricacionLabelsForm
    Inherits CapaUtil.FormBaseVisual

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Etiqueta", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreFichero")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoEtiqueta")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodModelo")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloDescripcion")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloEspaciadoV")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloEspaciadoH")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloAltura")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloAnchura")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenInferior")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenSuperior")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenDerecho")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenIzquierdo")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelAltura")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelAnchura")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelOrientacionVertical")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Etiqueta", -1)
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreFichero")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoEtiqueta")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodModelo")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloDescripcion")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloEspaciadoV")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloEspaciadoH")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloAltura")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloAnchura")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenInferior")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenSuperior")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenDerecho")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenIzquierdo")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelAltura")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelAnchura")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelOrientacionVertical")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SalesItemsOption = New CapaUtil.TellaNoEditorOption()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.FabricacionIniEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.EmitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.LabelDesignDataSet = New Etiquetas.DsDisenyoEtiqueta()
        Me.LabelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelGroupBox = New System.Windows.Forms.GroupBox()
        Me.TracedCheckBox = New System.Windows.Forms.CheckBox()
        Me.UntracedCheckBox = New System.Windows.Forms.CheckBox()
        Me.DesignLabel = New System.Windows.Forms.Label()
        Me.TracedDesignCombo = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.TracedDesignBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UntracedDesignLabel = New System.Windows.Forms.Label()
        Me.UntracedDesignCombo = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UnitsGroupBox = New System.Windows.Forms.GroupBox()
        Me.UnitsOption = New CapaUtil.TellaNoEditorOption()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SalesItemsOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.FabricacionIniEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelDesignDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LabelGroupBox.SuspendLayout()
        CType(Me.TracedDesignCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TracedDesignBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UntracedDesignCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UnitsGroupBox.SuspendLayout()
        CType(Me.UnitsOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(756, 292)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SalesItemsOption)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(10, 194)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(206, 76)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "OPCIONES"
        '
        'SalesItemsOption
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SalesItemsOption.Appearance = Appearance1
        Me.SalesItemsOption.BackColor = System.Drawing.Color.Transparent
        Me.SalesItemsOption.BloquearEdicion = False
        Me.SalesItemsOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.SalesItemsOption.CheckedIndex = 0
        Me.SalesItemsOption.ItemAppearance = Appearance6
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Artículos de Venta"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Todos"
        Me.SalesItemsOption.Items.Add(ValueListItem1)
        Me.SalesItemsOption.Items.Add(ValueListItem2)
        Me.SalesItemsOption.ItemSpacingVertical = 10
        Me.SalesItemsOption.Location = New System.Drawing.Point(6, 20)
        Me.SalesItemsOption.Name = "TellaNoEditorOption1"
        Me.SalesItemsOption.Size = New System.Drawing.Size(194, 50)
        Me.SalesItemsOption.TabIndex = 0
        Me.SalesItemsOption.Text = "Artículos de Venta"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.FabricacionIniEditor)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(718, 66)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'FabricacionIniEditor
        '
        Appearance2.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance2.BackColorDisabled = System.Drawing.Color.WhiteSmoke
        Appearance2.BorderColor = System.Drawing.Color.Black
        Me.FabricacionIniEditor.Appearance = Appearance2
        Me.FabricacionIniEditor.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.FabricacionIniEditor.Location = New System.Drawing.Point(75, 24)
        Me.FabricacionIniEditor.Name = "FabricacionIni"
        Me.FabricacionIniEditor.ReadOnly = True
        Me.FabricacionIniEditor.Size = New System.Drawing.Size(98, 20)
        Me.FabricacionIniEditor.TabIndex = 4
        Me.FabricacionIniEditor.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Código"
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance3
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Interrogacion
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(15, 80)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance3
        Me.HelpButton.Size = New System.Drawing.Size(153, 37)
        Me.HelpButton.TabIndex = 5
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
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
        Me.ExitButton.Location = New System.Drawing.Point(15, 133)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance4
        Me.ExitButton.Size = New System.Drawing.Size(153, 37)
        Me.ExitButton.TabIndex = 4
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'EmitButton
        '
        Me.EmitButton.Appearance = Appearance5
        Me.EmitButton.BackColor = System.Drawing.Color.Transparent
        Me.EmitButton.ConHover = True
        Me.EmitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EmitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
        Me.EmitButton.Image = Nothing
        Me.EmitButton.Location = New System.Drawing.Point(15, 20)
        Me.EmitButton.Name = "btnEmitirEtiqueta"
        Me.EmitButton.PressedAppearance = Appearance5
        Me.EmitButton.Size = New System.Drawing.Size(153, 46)
        Me.EmitButton.TabIndex = 3
        Me.EmitButton.Text = "EMITIR ETIQUETAS"
        Me.EmitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EmitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Imprimir
        '
        'LabelDesignDataSet
        '
        Me.LabelDesignDataSet.DataSetName = "DsDisenyoEtiqueta"
        Me.LabelDesignDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelBindingSource
        '
        Me.LabelBindingSource.DataMember = "Etiqueta"
        Me.LabelBindingSource.DataSource = Me.LabelDesignDataSet
        '
        'LabelGroupBox
        '
        Me.LabelGroupBox.Controls.Add(Me.TracedCheckBox)
        Me.LabelGroupBox.Controls.Add(Me.UntracedCheckBox)
        Me.LabelGroupBox.Controls.Add(Me.DesignLabel)
        Me.LabelGroupBox.Controls.Add(Me.TracedDesignCombo)
        Me.LabelGroupBox.Controls.Add(Me.UntracedDesignLabel)
        Me.LabelGroupBox.Controls.Add(Me.UntracedDesignCombo)
        Me.LabelGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGroupBox.Location = New System.Drawing.Point(10, 78)
        Me.LabelGroupBox.Name = "GroupBoxEtiqueta"
        Me.LabelGroupBox.Size = New System.Drawing.Size(544, 110)
        Me.LabelGroupBox.TabIndex = 103
        Me.LabelGroupBox.TabStop = False
        Me.LabelGroupBox.Text = "ETIQUETA"
        '
        'TracedCheckBox
        '
        Me.TracedCheckBox.AutoSize = True
        Me.TracedCheckBox.Location = New System.Drawing.Point(22, 69)
        Me.TracedCheckBox.Name = "CheckBoxConTrazabilidad"
        Me.TracedCheckBox.Size = New System.Drawing.Size(173, 19)
        Me.TracedCheckBox.TabIndex = 108
        Me.TracedCheckBox.Text = "Artículos Con Trazabilidad"
        Me.TracedCheckBox.UseVisualStyleBackColor = True
        '
        'UntracedCheckBox
        '
        Me.UntracedCheckBox.AutoSize = True
        Me.UntracedCheckBox.Location = New System.Drawing.Point(22, 38)
        Me.UntracedCheckBox.Name = "CheckBoxSinTrazabilidad"
        Me.UntracedCheckBox.Size = New System.Drawing.Size(169, 19)
        Me.UntracedCheckBox.TabIndex = 107
        Me.UntracedCheckBox.Text = "Artículos Sin Trazabilidad"
        Me.UntracedCheckBox.UseVisualStyleBackColor = True
        '
        'DesignLabel
        '
        Me.DesignLabel.AutoSize = True
        Me.DesignLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignLabel.Location = New System.Drawing.Point(209, 71)
        Me.DesignLabel.Name = "Label6"
        Me.DesignLabel.Size = New System.Drawing.Size(46, 15)
        Me.DesignLabel.TabIndex = 106
        Me.DesignLabel.Text = "Diseño"
        '
        'TracedDesignCombo
        '
        Me.TracedDesignCombo.AutoEdit = False
        Me.TracedDesignCombo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.TracedDesignCombo.DataSource = Me.TracedDesignBindingSource
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Appearance18.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.TracedDesignCombo.DisplayLayout.Appearance = Appearance18
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.Caption = "Descripción"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.Header.Caption = "Altura Etiqueta"
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.Caption = "Anchura Etiqueta"
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Hidden = True
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.Header.Caption = "Papel Altura"
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn15.Header.Caption = "Papel Anchura"
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn16.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16})
        Me.TracedDesignCombo.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.TracedDesignCombo.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.TracedDesignCombo.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance7.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance7.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.BorderColor = System.Drawing.SystemColors.Window
        Me.TracedDesignCombo.DisplayLayout.GroupByBox.Appearance = Appearance7
        Appearance8.ForeColor = System.Drawing.SystemColors.GrayText
        Me.TracedDesignCombo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance8
        Me.TracedDesignCombo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance9.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance9.BackColor2 = System.Drawing.SystemColors.Control
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance9.ForeColor = System.Drawing.SystemColors.GrayText
        Me.TracedDesignCombo.DisplayLayout.GroupByBox.PromptAppearance = Appearance9
        Me.TracedDesignCombo.DisplayLayout.MaxColScrollRegions = 1
        Me.TracedDesignCombo.DisplayLayout.MaxRowScrollRegions = 1
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Appearance10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TracedDesignCombo.DisplayLayout.Override.ActiveCellAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.SystemColors.Highlight
        Appearance11.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.TracedDesignCombo.DisplayLayout.Override.ActiveRowAppearance = Appearance11
        Me.TracedDesignCombo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.TracedDesignCombo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.TracedDesignCombo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.TracedDesignCombo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.TracedDesignCombo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Me.TracedDesignCombo.DisplayLayout.Override.CardAreaAppearance = Appearance12
        Appearance13.BorderColor = System.Drawing.Color.Silver
        Appearance13.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.TracedDesignCombo.DisplayLayout.Override.CellAppearance = Appearance13
        Me.TracedDesignCombo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.TracedDesignCombo.DisplayLayout.Override.CellPadding = 0
        Me.TracedDesignCombo.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance14.BackColor = System.Drawing.SystemColors.Control
        Appearance14.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance14.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance14.BorderColor = System.Drawing.SystemColors.Window
        Me.TracedDesignCombo.DisplayLayout.Override.GroupByRowAppearance = Appearance14
        Appearance15.TextHAlign = Infragistics.Win.HAlign.Left
        Me.TracedDesignCombo.DisplayLayout.Override.HeaderAppearance = Appearance15
        Me.TracedDesignCombo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.TracedDesignCombo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Appearance16.BorderColor = System.Drawing.Color.Silver
        Me.TracedDesignCombo.DisplayLayout.Override.RowAppearance = Appearance16
        Me.TracedDesignCombo.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.TracedDesignCombo.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.TracedDesignCombo.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.TracedDesignCombo.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TracedDesignCombo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance17
        Me.TracedDesignCombo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.TracedDesignCombo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.TracedDesignCombo.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.TracedDesignCombo.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.TracedDesignCombo.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.TracedDesignCombo.DisplayMember = "Descripcion"
        Me.TracedDesignCombo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.TracedDesignCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TracedDesignCombo.Location = New System.Drawing.Point(272, 67)
        Me.TracedDesignCombo.Name = "UltraComboDisenyoConTrazabilidad"
        Me.TracedDesignCombo.Size = New System.Drawing.Size(245, 22)
        Me.TracedDesignCombo.TabIndex = 105
        Me.TracedDesignCombo.ValueMember = "NombreFichero"
        '
        'TracedDesignBindingSource
        '
        Me.TracedDesignBindingSource.DataMember = "Etiqueta"
        Me.TracedDesignBindingSource.DataSource = Me.LabelDesignDataSet
        '
        'UntracedDesignLabel
        '
        Me.UntracedDesignLabel.AutoSize = True
        Me.UntracedDesignLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UntracedDesignLabel.Location = New System.Drawing.Point(209, 40)
        Me.UntracedDesignLabel.Name = "LabelDisenyoSinTrazabilidad"
        Me.UntracedDesignLabel.Size = New System.Drawing.Size(46, 15)
        Me.UntracedDesignLabel.TabIndex = 104
        Me.UntracedDesignLabel.Text = "Diseño"
        '
        'UntracedDesignCombo
        '
        Me.UntracedDesignCombo.AutoEdit = False
        Me.UntracedDesignCombo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.UntracedDesignCombo.DataSource = Me.LabelBindingSource
        Appearance26.BackColor = System.Drawing.SystemColors.Window
        Appearance26.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UntracedDesignCombo.DisplayLayout.Appearance = Appearance26
        UltraGridColumn17.Header.VisiblePosition = 0
        UltraGridColumn18.Header.Caption = "Descripción"
        UltraGridColumn18.Header.VisiblePosition = 1
        UltraGridColumn19.Header.VisiblePosition = 2
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.Header.VisiblePosition = 3
        UltraGridColumn20.Hidden = True
        UltraGridColumn21.Header.VisiblePosition = 4
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.Header.VisiblePosition = 5
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.Header.VisiblePosition = 6
        UltraGridColumn23.Hidden = True
        UltraGridColumn24.Header.Caption = "Altura Etiqueta"
        UltraGridColumn24.Header.VisiblePosition = 7
        UltraGridColumn25.Header.Caption = "Anchura Etiqueta"
        UltraGridColumn25.Header.VisiblePosition = 8
        UltraGridColumn26.Header.VisiblePosition = 9
        UltraGridColumn26.Hidden = True
        UltraGridColumn27.Header.VisiblePosition = 10
        UltraGridColumn27.Hidden = True
        UltraGridColumn28.Header.VisiblePosition = 11
        UltraGridColumn28.Hidden = True
        UltraGridColumn29.Header.VisiblePosition = 12
        UltraGridColumn29.Hidden = True
        UltraGridColumn30.Header.Caption = "Papel Altura"
        UltraGridColumn30.Header.VisiblePosition = 13
        UltraGridColumn31.Header.Caption = "Papel Anchura"
        UltraGridColumn31.Header.VisiblePosition = 14
        UltraGridColumn32.Header.VisiblePosition = 15
        UltraGridColumn32.Hidden = True
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32})
        Me.UntracedDesignCombo.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.UntracedDesignCombo.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UntracedDesignCombo.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance19.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance19.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance19.BorderColor = System.Drawing.SystemColors.Window
        Me.UntracedDesignCombo.DisplayLayout.GroupByBox.Appearance = Appearance19
        Appearance20.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UntracedDesignCombo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance20
        Me.UntracedDesignCombo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance21.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance21.BackColor2 = System.Drawing.SystemColors.Control
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance21.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UntracedDesignCombo.DisplayLayout.GroupByBox.PromptAppearance = Appearance21
        Me.UntracedDesignCombo.DisplayLayout.MaxColScrollRegions = 1
        Me.UntracedDesignCombo.DisplayLayout.MaxRowScrollRegions = 1
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        Appearance22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UntracedDesignCombo.DisplayLayout.Override.ActiveCellAppearance = Appearance22
        Appearance23.BackColor = System.Drawing.SystemColors.Highlight
        Appearance23.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UntracedDesignCombo.DisplayLayout.Override.ActiveRowAppearance = Appearance23
        Me.UntracedDesignCombo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UntracedDesignCombo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UntracedDesignCombo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UntracedDesignCombo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UntracedDesignCombo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance24.BackColor = System.Drawing.SystemColors.Window
        Me.UntracedDesignCombo.DisplayLayout.Override.CardAreaAppearance = Appearance24
        Appearance25.BorderColor = System.Drawing.Color.Silver
        Appearance25.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UntracedDesignCombo.DisplayLayout.Override.CellAppearance = Appearance25
        Me.UntracedDesignCombo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UntracedDesignCombo.DisplayLayout.Override.CellPadding = 0
        Me.UntracedDesignCombo.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance28.BackColor = System.Drawing.SystemColors.Control
        Appearance28.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance28.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance28.BorderColor = System.Drawing.SystemColors.Window
        Me.UntracedDesignCombo.DisplayLayout.Override.GroupByRowAppearance = Appearance28
        Appearance29.TextHAlign = Infragistics.Win.HAlign.Left
        Me.UntracedDesignCombo.DisplayLayout.Override.HeaderAppearance = Appearance29
        Me.UntracedDesignCombo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UntracedDesignCombo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance30.BackColor = System.Drawing.SystemColors.Window
        Appearance30.BorderColor = System.Drawing.Color.Silver
        Me.UntracedDesignCombo.DisplayLayout.Override.RowAppearance = Appearance30
        Me.UntracedDesignCombo.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.UntracedDesignCombo.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UntracedDesignCombo.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UntracedDesignCombo.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance31.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UntracedDesignCombo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance31
        Me.UntracedDesignCombo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UntracedDesignCombo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UntracedDesignCombo.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UntracedDesignCombo.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UntracedDesignCombo.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UntracedDesignCombo.DisplayMember = "Descripcion"
        Me.UntracedDesignCombo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.UntracedDesignCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UntracedDesignCombo.Location = New System.Drawing.Point(272, 36)
        Me.UntracedDesignCombo.Name = "UltraComboDisenyoSinTrazabilidad"
        Me.UntracedDesignCombo.Size = New System.Drawing.Size(245, 22)
        Me.UntracedDesignCombo.TabIndex = 103
        Me.UntracedDesignCombo.ValueMember = "NombreFichero"
        '
        'UnitsGroupBox
        '
        Me.UnitsGroupBox.Controls.Add(Me.UnitsOption)
        Me.UnitsGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsGroupBox.Location = New System.Drawing.Point(222, 194)
        Me.UnitsGroupBox.Name = "GroupBoxUnidades"
        Me.UnitsGroupBox.Size = New System.Drawing.Size(332, 76)
        Me.UnitsGroupBox.TabIndex = 104
        Me.UnitsGroupBox.TabStop = False
        '
        'UnitsOption
        '
        Appearance27.BackColorDisabled = System.Drawing.Color.Transparent
        Me.UnitsOption.Appearance = Appearance27
        Me.UnitsOption.BackColor = System.Drawing.Color.Transparent
        Me.UnitsOption.BloquearEdicion = False
        Me.UnitsOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UnitsOption.CheckedIndex = 0
        Me.UnitsOption.ItemAppearance = Appearance32
        ValueListItem4.DataValue = 1
        ValueListItem4.DisplayText = "Una Unidad"
        ValueListItem5.DataValue = 2
        ValueListItem5.DisplayText = "Unidades Existentes en Fabricación"
        Me.UnitsOption.Items.Add(ValueListItem4)
        Me.UnitsOption.Items.Add(ValueListItem5)
        Me.UnitsOption.ItemSpacingVertical = 10
        Me.UnitsOption.Location = New System.Drawing.Point(21, 16)
        Me.UnitsOption.Name = "TellaNoEditorOptionUnidades"
        Me.UnitsOption.Size = New System.Drawing.Size(249, 56)
        Me.UnitsOption.TabIndex = 0
        Me.UnitsOption.Text = "Una Unidad"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.Controls.Add(Me.HelpButton)
        Me.Panel1.Controls.Add(Me.EmitButton)
        Me.Panel1.Controls.Add(Me.ExitButton)
        Me.Panel1.Location = New System.Drawing.Point(559, 85)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(182, 191)
        Me.Panel1.TabIndex = 5
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.UnitsGroupBox)
        Me.Panel2.Controls.Add(Me.LabelGroupBox)
        Me.Panel2.Location = New System.Drawing.Point(6, 7)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(742, 277)
        Me.Panel2.TabIndex = 105
        '
        'FabricacionLabelsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(756, 292)
        Me.Name = "FormEtiFabricacion"
        Me.ShowInTaskbar = False
        Me.Text = "EMISIÓN DE ETIQUETAS DE FABRICACIÓN"
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.SalesItemsOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.FabricacionIniEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelDesignDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LabelGroupBox.ResumeLayout(False)
        Me.LabelGroupBox.PerformLayout()
        CType(Me.TracedDesignCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TracedDesignBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UntracedDesignCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UnitsGroupBox.ResumeLayout(False)
        CType(Me.UnitsOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EmitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FabricacionIniEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SalesItemsOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents LabelDesignDataSet As Etiquetas.DsDisenyoEtiqueta
    Friend WithEvents LabelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LabelGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents UntracedDesignLabel As System.Windows.Forms.Label
    Friend WithEvents UntracedDesignCombo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents TracedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UntracedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DesignLabel As System.Windows.Forms.Label
    Friend WithEvents TracedDesignCombo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents TracedDesignBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UnitsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents UnitsOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel1 As Panel
End Class
