<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ClientLabelsForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita este procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand11 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Etiqueta", -1)
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreFichero")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoEtiqueta")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodModelo")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloDescripcion")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloEspaciadoV")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloEspaciadoH")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloAltura")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloAnchura")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenInferior")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenSuperior")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenDerecho")
        Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenIzquierdo")
        Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelAltura")
        Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelAnchura")
        Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelOrientacionVertical")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.EmitLabelsButton = New CapaUtil.TellaNoBotonSinFoco
        Me.SelectionGroupBox = New System.Windows.Forms.GroupBox
        Me.EmitLabelCheck = New CapaUtil.TellaNoEditorCheck
        Me.EndClientSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.EndClientLabel = New CapaUtil.TellaNoLabelAsociado
        Me.StartClientSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.StartClientLabel = New CapaUtil.TellaNoLabelAsociado
        Me.EndClientNumeric = New CapaUtil.TellaNoEditorNumerico
        Me.StartClientNumeric = New CapaUtil.TellaNoEditorNumerico
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LabelDataSet = New Etiquetas.DsDisenyoEtiqueta
        Me.LabelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TemplateCombo = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.EmployeesLabel = New System.Windows.Forms.Label
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.SelectionGroupBox.SuspendLayout()
        CType(Me.EndClientNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartClientNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.TemplateCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.EmitLabelsButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 242)
        Me.PanelPie.Size = New System.Drawing.Size(660, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(660, 311)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance21
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(228, 17)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance21
        Me.HelpButton.Size = New System.Drawing.Size(202, 37)
        Me.HelpButton.TabIndex = 5
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance23
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(13, 17)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance23
        Me.ExitButton.Size = New System.Drawing.Size(202, 37)
        Me.ExitButton.TabIndex = 4
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'EmitLabelsButton
        '
        Me.EmitLabelsButton.Appearance = Appearance10
        Me.EmitLabelsButton.BackColor = System.Drawing.Color.Transparent
        Me.EmitLabelsButton.ConHover = True
        Me.EmitLabelsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EmitLabelsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmitLabelsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.EmitLabelsButton.Image = Nothing
        Me.EmitLabelsButton.Location = New System.Drawing.Point(443, 17)
        Me.EmitLabelsButton.Name = "btnAceptar"
        Me.EmitLabelsButton.PressedAppearance = Appearance10
        Me.EmitLabelsButton.Size = New System.Drawing.Size(202, 37)
        Me.EmitLabelsButton.TabIndex = 3
        Me.EmitLabelsButton.Text = "EMITIR ETIQUETAS"
        Me.EmitLabelsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EmitLabelsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'SelectionGroupBox
        '
        Me.SelectionGroupBox.Controls.Add(Me.EmployeesLabel)
        Me.SelectionGroupBox.Controls.Add(Me.EmitLabelCheck)
        Me.SelectionGroupBox.Controls.Add(Me.EndClientSearchButton)
        Me.SelectionGroupBox.Controls.Add(Me.EndClientLabel)
        Me.SelectionGroupBox.Controls.Add(Me.StartClientSearchButton)
        Me.SelectionGroupBox.Controls.Add(Me.StartClientLabel)
        Me.SelectionGroupBox.Controls.Add(Me.EndClientNumeric)
        Me.SelectionGroupBox.Controls.Add(Me.StartClientNumeric)
        Me.SelectionGroupBox.Controls.Add(Me.Label3)
        Me.SelectionGroupBox.Controls.Add(Me.Label2)
        Me.SelectionGroupBox.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SelectionGroupBox.Location = New System.Drawing.Point(7, 14)
        Me.SelectionGroupBox.Name = "GroupBoxSeleccion"
        Me.SelectionGroupBox.Size = New System.Drawing.Size(634, 134)
        Me.SelectionGroupBox.TabIndex = 89
        Me.SelectionGroupBox.TabStop = False
        Me.SelectionGroupBox.Text = "Parámetros de selección"
        '
        'EmitLabelCheck
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Me.EmitLabelCheck.Appearance = Appearance4
        Me.EmitLabelCheck.BackColor = System.Drawing.Color.Transparent
        Me.EmitLabelCheck.BitAsociado = 0
        Me.EmitLabelCheck.BloquearEdicion = False
        Me.EmitLabelCheck.Location = New System.Drawing.Point(173, 102)
        Me.EmitLabelCheck.Name = "TellaNoEditorCheckSubClientes"
        Me.EmitLabelCheck.Size = New System.Drawing.Size(121, 20)
        Me.EmitLabelCheck.TabIndex = 401
        Me.EmitLabelCheck.Text = "Emitir etiqueta"
        '
        'EndClientSearchButton
        '
        Me.EndClientSearchButton.CausesValidation = False
        Me.EndClientSearchButton.Cfg01_ControlEnlace = Nothing
        Me.EndClientSearchButton.Cfg02_TablaSQL = CType(Nothing, String)
        Me.EndClientSearchButton.Cfg03_ColumnasSQL = "*"
        Me.EndClientSearchButton.Cfg04_WhereSQL = ""
        Me.EndClientSearchButton.Cfg05_OrderBySQL = ""
        Me.EndClientSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.EndClientSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndClientSearchButton.Location = New System.Drawing.Point(281, 59)
        Me.EndClientSearchButton.Name = "CliFinBuscar"
        Me.EndClientSearchButton.Size = New System.Drawing.Size(30, 22)
        Me.EndClientSearchButton.TabIndex = 400
        Me.EndClientSearchButton.TabStop = False
        Me.EndClientSearchButton.Text = "..."
        Me.EndClientSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EndClientSearchButton.UseVisualStyleBackColor = True
        '
        'EndClientLabel
        '
        Me.EndClientLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndClientLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndClientLabel.Cfg01_ControlEnlace = Nothing
        Me.EndClientLabel.cfg02_TablaLectura = CType(Nothing, String)
        Me.EndClientLabel.cfg03_ColumnaLectura = CType(Nothing, String)
        Me.EndClientLabel.cfg04_ColumnaMostrar = CType(Nothing, String)
        Me.EndClientLabel.Location = New System.Drawing.Point(329, 59)
        Me.EndClientLabel.Name = "CAClienteFin"
        Me.EndClientLabel.Size = New System.Drawing.Size(282, 22)
        Me.EndClientLabel.TabIndex = 399
        Me.EndClientLabel.UseMnemonic = False
        '
        'StartClientSearchButton
        '
        Me.StartClientSearchButton.CausesValidation = False
        Me.StartClientSearchButton.Cfg01_ControlEnlace = Nothing
        Me.StartClientSearchButton.Cfg02_TablaSQL = CType(Nothing, String)
        Me.StartClientSearchButton.Cfg03_ColumnasSQL = "*"
        Me.StartClientSearchButton.Cfg04_WhereSQL = ""
        Me.StartClientSearchButton.Cfg05_OrderBySQL = ""
        Me.StartClientSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.StartClientSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartClientSearchButton.Location = New System.Drawing.Point(281, 26)
        Me.StartClientSearchButton.Name = "CliIniBuscar"
        Me.StartClientSearchButton.Size = New System.Drawing.Size(30, 22)
        Me.StartClientSearchButton.TabIndex = 398
        Me.StartClientSearchButton.TabStop = False
        Me.StartClientSearchButton.Text = "..."
        Me.StartClientSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.StartClientSearchButton.UseVisualStyleBackColor = True
        '
        'StartClientLabel
        '
        Me.StartClientLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartClientLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartClientLabel.Cfg01_ControlEnlace = Nothing
        Me.StartClientLabel.cfg02_TablaLectura = CType(Nothing, String)
        Me.StartClientLabel.cfg03_ColumnaLectura = CType(Nothing, String)
        Me.StartClientLabel.cfg04_ColumnaMostrar = CType(Nothing, String)
        Me.StartClientLabel.Location = New System.Drawing.Point(329, 26)
        Me.StartClientLabel.Name = "CAClienteIni"
        Me.StartClientLabel.Size = New System.Drawing.Size(282, 22)
        Me.StartClientLabel.TabIndex = 397
        Me.StartClientLabel.UseMnemonic = False
        '
        'EndClientNumeric
        '
        Me.EndClientNumeric.Location = New System.Drawing.Point(173, 59)
        Me.EndClientNumeric.Name = "CliFin"
        Me.EndClientNumeric.Size = New System.Drawing.Size(98, 22)
        Me.EndClientNumeric.TabIndex = 5
        Me.EndClientNumeric.Value = Nothing
        '
        'StartClientNumeric
        '
        Me.StartClientNumeric.Location = New System.Drawing.Point(173, 26)
        Me.StartClientNumeric.Name = "CliIni"
        Me.StartClientNumeric.Size = New System.Drawing.Size(98, 22)
        Me.StartClientNumeric.TabIndex = 4
        Me.StartClientNumeric.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(24, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 15)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Cliente Final"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Cliente Inicial"
        '
        'LabelDataSet
        '
        Me.LabelDataSet.DataSetName = "DsDisenyoEtiqueta"
        Me.LabelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelBindingSource
        '
        Me.LabelBindingSource.DataMember = "Etiqueta"
        Me.LabelBindingSource.DataSource = Me.LabelDataSet
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.TemplateCombo)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(7, 157)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(634, 56)
        Me.GroupBox6.TabIndex = 104
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "ETIQUETA"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(24, 26)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 15)
        Me.Label11.TabIndex = 104
        Me.Label11.Text = "Diseño"
        '
        'TemplateCombo
        '
        Me.TemplateCombo.AutoEdit = False
        Me.TemplateCombo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.TemplateCombo.DataSource = Me.LabelBindingSource
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.TemplateCombo.DisplayLayout.Appearance = Appearance5
        UltraGridColumn45.Header.VisiblePosition = 0
        UltraGridColumn46.Header.Caption = "Descripción"
        UltraGridColumn46.Header.VisiblePosition = 1
        UltraGridColumn47.Header.VisiblePosition = 2
        UltraGridColumn47.Hidden = True
        UltraGridColumn48.Header.VisiblePosition = 3
        UltraGridColumn48.Hidden = True
        UltraGridColumn49.Header.VisiblePosition = 4
        UltraGridColumn49.Hidden = True
        UltraGridColumn50.Header.VisiblePosition = 5
        UltraGridColumn50.Hidden = True
        UltraGridColumn51.Header.VisiblePosition = 6
        UltraGridColumn51.Hidden = True
        UltraGridColumn52.Header.Caption = "Altura Etiqueta"
        UltraGridColumn52.Header.VisiblePosition = 7
        UltraGridColumn53.Header.Caption = "Anchura Etiqueta"
        UltraGridColumn53.Header.VisiblePosition = 8
        UltraGridColumn54.Header.VisiblePosition = 9
        UltraGridColumn54.Hidden = True
        UltraGridColumn55.Header.VisiblePosition = 10
        UltraGridColumn55.Hidden = True
        UltraGridColumn56.Header.VisiblePosition = 11
        UltraGridColumn56.Hidden = True
        UltraGridColumn91.Header.VisiblePosition = 12
        UltraGridColumn91.Hidden = True
        UltraGridColumn92.Header.Caption = "Papel Altura"
        UltraGridColumn92.Header.VisiblePosition = 13
        UltraGridColumn93.Header.Caption = "Papel Anchura"
        UltraGridColumn93.Header.VisiblePosition = 14
        UltraGridColumn94.Header.VisiblePosition = 15
        UltraGridColumn94.Hidden = True
        UltraGridBand11.Columns.AddRange(New Object() {UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn91, UltraGridColumn92, UltraGridColumn93, UltraGridColumn94})
        Me.TemplateCombo.DisplayLayout.BandsSerializer.Add(UltraGridBand11)
        Me.TemplateCombo.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.TemplateCombo.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance12.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance12.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.BorderColor = System.Drawing.SystemColors.Window
        Me.TemplateCombo.DisplayLayout.GroupByBox.Appearance = Appearance12
        Appearance13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.TemplateCombo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance13
        Me.TemplateCombo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance14.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance14.BackColor2 = System.Drawing.SystemColors.Control
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance14.ForeColor = System.Drawing.SystemColors.GrayText
        Me.TemplateCombo.DisplayLayout.GroupByBox.PromptAppearance = Appearance14
        Me.TemplateCombo.DisplayLayout.MaxColScrollRegions = 1
        Me.TemplateCombo.DisplayLayout.MaxRowScrollRegions = 1
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TemplateCombo.DisplayLayout.Override.ActiveCellAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.SystemColors.Highlight
        Appearance16.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.TemplateCombo.DisplayLayout.Override.ActiveRowAppearance = Appearance16
        Me.TemplateCombo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.TemplateCombo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.TemplateCombo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.TemplateCombo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.TemplateCombo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        Me.TemplateCombo.DisplayLayout.Override.CardAreaAppearance = Appearance17
        Appearance18.BorderColor = System.Drawing.Color.Silver
        Appearance18.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.TemplateCombo.DisplayLayout.Override.CellAppearance = Appearance18
        Me.TemplateCombo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.TemplateCombo.DisplayLayout.Override.CellPadding = 0
        Me.TemplateCombo.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance19.BackColor = System.Drawing.SystemColors.Control
        Appearance19.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance19.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance19.BorderColor = System.Drawing.SystemColors.Window
        Me.TemplateCombo.DisplayLayout.Override.GroupByRowAppearance = Appearance19
        Appearance20.TextHAlign = Infragistics.Win.HAlign.Left
        Me.TemplateCombo.DisplayLayout.Override.HeaderAppearance = Appearance20
        Me.TemplateCombo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.TemplateCombo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.BorderColor = System.Drawing.Color.Silver
        Me.TemplateCombo.DisplayLayout.Override.RowAppearance = Appearance11
        Me.TemplateCombo.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.TemplateCombo.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.TemplateCombo.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.TemplateCombo.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance22.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TemplateCombo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance22
        Me.TemplateCombo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.TemplateCombo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.TemplateCombo.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.TemplateCombo.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.TemplateCombo.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.TemplateCombo.DisplayMember = "Descripcion"
        Me.TemplateCombo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.TemplateCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TemplateCombo.Location = New System.Drawing.Point(173, 22)
        Me.TemplateCombo.Name = "UltraCombo1"
        Me.TemplateCombo.Size = New System.Drawing.Size(282, 22)
        Me.TemplateCombo.TabIndex = 103
        Me.TemplateCombo.ValueMember = "NombreFichero"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.SelectionGroupBox)
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Location = New System.Drawing.Point(7, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(650, 227)
        Me.Panel1.TabIndex = 105
        '
        'EmployeesLabel
        '
        Me.EmployeesLabel.AutoSize = True
        Me.EmployeesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeesLabel.Location = New System.Drawing.Point(24, 104)
        Me.EmployeesLabel.Name = "LabelEmpleadosDelCliente"
        Me.EmployeesLabel.Size = New System.Drawing.Size(131, 15)
        Me.EmployeesLabel.TabIndex = 402
        Me.EmployeesLabel.Text = "Empleados del cliente"
        '
        'ClientLabelsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(660, 311)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormEtiClientes"
        Me.ShowInTaskbar = False
        Me.Text = "EMISIÓN DE ETIQUETAS POR CLIENTES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.SelectionGroupBox.ResumeLayout(False)
        Me.SelectionGroupBox.PerformLayout()
        CType(Me.EndClientNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartClientNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.TemplateCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EmitLabelsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SelectionGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents EndClientSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents EndClientLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents StartClientSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents StartClientLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents EndClientNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents StartClientNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelDataSet As Etiquetas.DsDisenyoEtiqueta
    Friend WithEvents LabelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TemplateCombo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents EmitLabelCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EmployeesLabel As System.Windows.Forms.Label
End Class
