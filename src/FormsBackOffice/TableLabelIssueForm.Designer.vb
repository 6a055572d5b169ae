<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TableLabelIssueForm
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("JalsaVelnda", -1)
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mesa")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumEti")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SalonDescripcion")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("URLComanda")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.IssueLabelsButton = New CapaUtil.TellaNoBotonSinFoco
        Me.DesignCombo = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.LabelDesignBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelDesignDataSet = New Etiquetas.DsDisenyoEtiqueta
        Me.LabelDataSet = New Etiquetas.DsEti
        Me.JalsaVelndaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TablesGrid = New CapaUtil.TellaNoGrid
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ApplicationTypeLabel = New System.Windows.Forms.Label
        Me.ApplicationTypeCombo = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.InitialTableLabel = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LabelCountEditor = New CapaUtil.TellaNoEditorNumerico
        Me.AddRangeButton = New CapaUtil.TellaNoBotonClick
        Me.FinalTableEditor = New CapaUtil.TellaNoEditorNumerico
        Me.InitialTableEditor = New CapaUtil.TellaNoEditorNumerico
        Me.HallsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HallsDataSet = New CapaDatos.DsSalones
        Me.JalsaVelndaConfigDataSet = New CapaDatos.DsConfig_Jalsavelnda
        Me.JalsaVelndaUrlBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.DesignPanel = New System.Windows.Forms.Panel
        Me.CustomUrlPanel = New System.Windows.Forms.Panel
        Me.CustomUrlTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.CustomUrlCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.DesignLabel = New System.Windows.Forms.Label
        Me.ButtonImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.CodeEditor = New CapaUtil.TellaNoEditorNumerico
        Me.HallLabel = New CapaUtil.TellaNoLabelAsociado
        Me.HallSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.PanelPpal.SuspendLayout()
        CType(Me.DesignCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelDesignBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelDesignDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalsaVelndaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TablesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LabelCountEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalTableEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialTableEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HallsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HallsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalsaVelndaConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalsaVelndaUrlBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.DesignPanel.SuspendLayout()
        Me.CustomUrlPanel.SuspendLayout()
        CType(Me.CodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 484)
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance1
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(398, 22)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance1
        Me.HelpButton.Size = New System.Drawing.Size(217, 42)
        Me.HelpButton.TabIndex = 1
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(70, 22)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(217, 42)
        Me.ExitButton.TabIndex = 0
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'IssueLabelsButton
        '
        Me.IssueLabelsButton.Appearance = Appearance3
        Me.IssueLabelsButton.BackColor = System.Drawing.Color.Transparent
        Me.IssueLabelsButton.ConHover = True
        Me.IssueLabelsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.IssueLabelsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IssueLabelsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
        Me.IssueLabelsButton.Image = Nothing
        Me.IssueLabelsButton.Location = New System.Drawing.Point(726, 22)
        Me.IssueLabelsButton.Name = "btnEmitirEtiquetas"
        Me.IssueLabelsButton.PressedAppearance = Appearance3
        Me.IssueLabelsButton.Size = New System.Drawing.Size(217, 42)
        Me.IssueLabelsButton.TabIndex = 2
        Me.IssueLabelsButton.Text = "EMITIR ETIQUETAS"
        Me.IssueLabelsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.IssueLabelsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Imprimir
        '
        'DesignCombo
        '
        Me.DesignCombo.AutoEdit = False
        Me.DesignCombo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.DesignCombo.DataSource = Me.LabelDesignBindingSource
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Appearance4.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.DesignCombo.DisplayLayout.Appearance = Appearance4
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
        Me.DesignCombo.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.DesignCombo.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.DesignCombo.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance5.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance5.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance5.BorderColor = System.Drawing.SystemColors.Window
        Me.DesignCombo.DisplayLayout.GroupByBox.Appearance = Appearance5
        Appearance6.ForeColor = System.Drawing.SystemColors.GrayText
        Me.DesignCombo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance6
        Me.DesignCombo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance7.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance7.BackColor2 = System.Drawing.SystemColors.Control
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.DesignCombo.DisplayLayout.GroupByBox.PromptAppearance = Appearance7
        Me.DesignCombo.DisplayLayout.MaxColScrollRegions = 1
        Me.DesignCombo.DisplayLayout.MaxRowScrollRegions = 1
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Appearance8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DesignCombo.DisplayLayout.Override.ActiveCellAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.SystemColors.Highlight
        Appearance9.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.DesignCombo.DisplayLayout.Override.ActiveRowAppearance = Appearance9
        Me.DesignCombo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.DesignCombo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.DesignCombo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.DesignCombo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.DesignCombo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Me.DesignCombo.DisplayLayout.Override.CardAreaAppearance = Appearance10
        Appearance11.BorderColor = System.Drawing.Color.Silver
        Appearance11.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.DesignCombo.DisplayLayout.Override.CellAppearance = Appearance11
        Me.DesignCombo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.DesignCombo.DisplayLayout.Override.CellPadding = 0
        Me.DesignCombo.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance12.BackColor = System.Drawing.SystemColors.Control
        Appearance12.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance12.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.BorderColor = System.Drawing.SystemColors.Window
        Me.DesignCombo.DisplayLayout.Override.GroupByRowAppearance = Appearance12
        Appearance13.TextHAlign = Infragistics.Win.HAlign.Left
        Me.DesignCombo.DisplayLayout.Override.HeaderAppearance = Appearance13
        Me.DesignCombo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.DesignCombo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.BorderColor = System.Drawing.Color.Silver
        Me.DesignCombo.DisplayLayout.Override.RowAppearance = Appearance14
        Me.DesignCombo.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.DesignCombo.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.DesignCombo.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.DesignCombo.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Appearance15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DesignCombo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance15
        Me.DesignCombo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.DesignCombo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.DesignCombo.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.DesignCombo.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.DesignCombo.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.DesignCombo.DisplayMember = "Descripcion"
        Me.DesignCombo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.DesignCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignCombo.Location = New System.Drawing.Point(200, 12)
        Me.DesignCombo.Name = "UltraComboDisenyo"
        Me.DesignCombo.Size = New System.Drawing.Size(289, 27)
        Me.DesignCombo.TabIndex = 1
        Me.DesignCombo.ValueMember = "NombreFichero"
        '
        'LabelDesignBindingSource
        '
        Me.LabelDesignBindingSource.DataMember = "Etiqueta"
        Me.LabelDesignBindingSource.DataSource = Me.LabelDesignDataSet
        '
        'LabelDesignDataSet
        '
        Me.LabelDesignDataSet.DataSetName = "DsDisenyoEtiqueta"
        Me.LabelDesignDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelDataSet
        '
        Me.LabelDataSet.DataSetName = "DsEti"
        Me.LabelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'JalsaVelndaBindingSource
        '
        Me.JalsaVelndaBindingSource.DataMember = "JalsaVelnda"
        Me.JalsaVelndaBindingSource.DataSource = Me.LabelDataSet
        '
        'TablesGrid
        '
        Me.TablesGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TablesGrid.ArribaAbajo = False
        Me.TablesGrid.AsignarLayoutEdicion = True
        Me.TablesGrid.AsignarLayoutLectura = False
        Me.TablesGrid.BloquearEdicion = False
        Me.TablesGrid.DataSource = Me.JalsaVelndaBindingSource
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TablesGrid.DisplayLayout.Appearance = Appearance16
        UltraGridColumn17.Header.VisiblePosition = 0
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.Header.Caption = "Salón"
        UltraGridColumn18.Header.VisiblePosition = 1
        UltraGridColumn19.Header.VisiblePosition = 3
        UltraGridColumn20.Header.Caption = "Etiquetas"
        UltraGridColumn20.Header.VisiblePosition = 4
        UltraGridColumn20.Width = 68
        UltraGridColumn21.Header.Caption = "Descripción"
        UltraGridColumn21.Header.VisiblePosition = 2
        UltraGridColumn21.Width = 239
        UltraGridColumn22.Header.VisiblePosition = 5
        UltraGridColumn22.Hidden = True
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22})
        Me.TablesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.TablesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.TablesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance17.ForeColor = System.Drawing.Color.Black
        Me.TablesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TablesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.White
        Appearance19.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance19.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TablesGrid.DisplayLayout.Override.HeaderAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TablesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TablesGrid.DisplayLayout.Override.RowAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TablesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance22
        Appearance23.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance24
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance25
        Me.TablesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.TablesGrid.Location = New System.Drawing.Point(528, 8)
        Me.TablesGrid.Name = "UG"
        Me.TablesGrid.Size = New System.Drawing.Size(447, 357)
        Me.TablesGrid.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CodeEditor)
        Me.GroupBox1.Controls.Add(Me.HallLabel)
        Me.GroupBox1.Controls.Add(Me.HallSearchButton)
        Me.GroupBox1.Controls.Add(Me.ApplicationTypeLabel)
        Me.GroupBox1.Controls.Add(Me.ApplicationTypeCombo)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.InitialTableLabel)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.LabelCountEditor)
        Me.GroupBox1.Controls.Add(Me.AddRangeButton)
        Me.GroupBox1.Controls.Add(Me.FinalTableEditor)
        Me.GroupBox1.Controls.Add(Me.InitialTableEditor)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 142)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(514, 223)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Rangos de Mesas"
        '
        'ApplicationTypeLabel
        '
        Me.ApplicationTypeLabel.AutoSize = True
        Me.ApplicationTypeLabel.Location = New System.Drawing.Point(171, 122)
        Me.ApplicationTypeLabel.Name = "LabelTipoAplicacion"
        Me.ApplicationTypeLabel.Size = New System.Drawing.Size(93, 15)
        Me.ApplicationTypeLabel.TabIndex = 12
        Me.ApplicationTypeLabel.Text = "Tipo Aplicación"
        '
        'ApplicationTypeCombo
        '
        Me.ApplicationTypeCombo.DisplayMember = "0"
        Me.ApplicationTypeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ApplicationTypeCombo.FormattingEnabled = True
        Me.ApplicationTypeCombo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ApplicationTypeCombo.Items.AddRange(New Object() {"Aplicación completa", "Sólo Carta", "Sólo Pagos"})
        Me.ApplicationTypeCombo.Location = New System.Drawing.Point(278, 118)
        Me.ApplicationTypeCombo.Name = "ComboBoxTipoQR"
        Me.ApplicationTypeCombo.Size = New System.Drawing.Size(211, 23)
        Me.ApplicationTypeCombo.TabIndex = 11
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 122)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 15)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Etiquetas"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(197, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Mesa Final"
        '
        'InitialTableLabel
        '
        Me.InitialTableLabel.AutoSize = True
        Me.InitialTableLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialTableLabel.Location = New System.Drawing.Point(10, 81)
        Me.InitialTableLabel.Name = "Label6"
        Me.InitialTableLabel.Size = New System.Drawing.Size(74, 15)
        Me.InitialTableLabel.TabIndex = 9
        Me.InitialTableLabel.Text = "Mesa Inicial"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 15)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Salón"
        '
        'LabelCountEditor
        '
        Me.LabelCountEditor.Location = New System.Drawing.Point(94, 118)
        Me.LabelCountEditor.MaskInput = "nnn"
        Me.LabelCountEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.LabelCountEditor.Name = "EtiquetasTellaNoEditor"
        Me.LabelCountEditor.Size = New System.Drawing.Size(54, 22)
        Me.LabelCountEditor.TabIndex = 5
        Me.LabelCountEditor.Value = Nothing
        '
        'AddRangeButton
        '
        Me.AddRangeButton.BackColor = System.Drawing.Color.Transparent
        Me.AddRangeButton.CausesValidation = False
        Me.AddRangeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddRangeButton.Location = New System.Drawing.Point(13, 160)
        Me.AddRangeButton.Name = "TellaNoBotonAnyadirRango"
        Me.AddRangeButton.Size = New System.Drawing.Size(476, 42)
        Me.AddRangeButton.TabIndex = 7
        Me.AddRangeButton.TabStop = False
        Me.AddRangeButton.Text = "AÑADIR RANGO >>"
        Me.AddRangeButton.UseVisualStyleBackColor = True
        '
        'FinalTableEditor
        '
        Me.FinalTableEditor.Location = New System.Drawing.Point(278, 77)
        Me.FinalTableEditor.MaskInput = "nnn"
        Me.FinalTableEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FinalTableEditor.Name = "MesaFinalTellaNoEditorNumerico"
        Me.FinalTableEditor.Size = New System.Drawing.Size(54, 22)
        Me.FinalTableEditor.TabIndex = 4
        Me.FinalTableEditor.Value = Nothing
        '
        'InitialTableEditor
        '
        Me.InitialTableEditor.Location = New System.Drawing.Point(94, 77)
        Me.InitialTableEditor.MaskInput = "nnn"
        Me.InitialTableEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.InitialTableEditor.Name = "MesaInicialTellaNoEditorNumerico"
        Me.InitialTableEditor.Size = New System.Drawing.Size(54, 22)
        Me.InitialTableEditor.TabIndex = 3
        Me.InitialTableEditor.Value = Nothing
        '
        'HallsBindingSource
        '
        Me.HallsBindingSource.DataMember = "Salones"
        Me.HallsBindingSource.DataSource = Me.HallsDataSet
        '
        'HallsDataSet
        '
        Me.HallsDataSet.DataSetName = "DsSalones"
        Me.HallsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'JalsaVelndaConfigDataSet
        '
        Me.JalsaVelndaConfigDataSet.DataSetName = "DsConfig_Jalsavelnda"
        Me.JalsaVelndaConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'JalsaVelndaUrlBindingSource
        '
        Me.JalsaVelndaUrlBindingSource.DataMember = "VistaJalsavelndaInfoURL"
        Me.JalsaVelndaUrlBindingSource.DataSource = Me.JalsaVelndaConfigDataSet
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.Controls.Add(Me.HelpButton)
        Me.Panel1.Controls.Add(Me.IssueLabelsButton)
        Me.Panel1.Controls.Add(Me.ExitButton)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 393)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(988, 91)
        Me.Panel1.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.DesignPanel)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.TablesGrid)
        Me.Panel2.Location = New System.Drawing.Point(5, 9)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(979, 378)
        Me.Panel2.TabIndex = 0
        '
        'DesignPanel
        '
        Me.DesignPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DesignPanel.Controls.Add(Me.CustomUrlPanel)
        Me.DesignPanel.Controls.Add(Me.CustomUrlCheckEditor)
        Me.DesignPanel.Controls.Add(Me.DesignLabel)
        Me.DesignPanel.Controls.Add(Me.DesignCombo)
        Me.DesignPanel.Location = New System.Drawing.Point(7, 8)
        Me.DesignPanel.Name = "Panel3"
        Me.DesignPanel.Size = New System.Drawing.Size(514, 128)
        Me.DesignPanel.TabIndex = 2
        '
        'CustomUrlPanel
        '
        Me.CustomUrlPanel.Controls.Add(Me.CustomUrlTextBox)
        Me.CustomUrlPanel.Controls.Add(Me.Label1)
        Me.CustomUrlPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CustomUrlPanel.Location = New System.Drawing.Point(0, 76)
        Me.CustomUrlPanel.Name = "URLPersonalizadaPanel"
        Me.CustomUrlPanel.Size = New System.Drawing.Size(512, 50)
        Me.CustomUrlPanel.TabIndex = 3
        Me.CustomUrlPanel.Visible = False
        '
        'CustomUrlTextBox
        '
        Me.CustomUrlTextBox.Location = New System.Drawing.Point(199, 3)
        Me.CustomUrlTextBox.Name = "URLPersonalizadoTextBox"
        Me.CustomUrlTextBox.Size = New System.Drawing.Size(289, 21)
        Me.CustomUrlTextBox.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label1.Location = New System.Drawing.Point(196, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(192, 14)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "http://subdominio.servidor.com:123456"
        '
        'CustomUrlCheckEditor
        '
        Appearance26.BackColorDisabled = System.Drawing.Color.Transparent
        Me.CustomUrlCheckEditor.Appearance = Appearance26
        Me.CustomUrlCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.CustomUrlCheckEditor.BitAsociado = 0
        Me.CustomUrlCheckEditor.BloquearEdicion = False
        Me.CustomUrlCheckEditor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CustomUrlCheckEditor.Location = New System.Drawing.Point(15, 52)
        Me.CustomUrlCheckEditor.Name = "URLPersonalizadoTellaNoEditorCheck"
        Me.CustomUrlCheckEditor.Size = New System.Drawing.Size(259, 20)
        Me.CustomUrlCheckEditor.TabIndex = 2
        Me.CustomUrlCheckEditor.Text = "Usar dirección personalizada para QR"
        Me.CustomUrlCheckEditor.Visible = False
        '
        'DesignLabel
        '
        Me.DesignLabel.AutoSize = True
        Me.DesignLabel.Location = New System.Drawing.Point(12, 15)
        Me.DesignLabel.Name = "DisenyoLabel"
        Me.DesignLabel.Size = New System.Drawing.Size(46, 15)
        Me.DesignLabel.TabIndex = 4
        Me.DesignLabel.Text = "Diseño"
        '
        'ButtonImageList
        '
        Me.ButtonImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ButtonImageList.ImageSize = New System.Drawing.Size(16, 16)
        Me.ButtonImageList.TransparentColor = System.Drawing.Color.Transparent
        '
        'CodeEditor
        '
        Me.CodeEditor.Location = New System.Drawing.Point(94, 29)
        Me.CodeEditor.Name = "CodigoTellanoEditorCodigo"
        Me.CodeEditor.Size = New System.Drawing.Size(54, 22)
        Me.CodeEditor.TabIndex = 506
        Me.CodeEditor.Value = Nothing
        '
        'HallLabel
        '
        Me.HallLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HallLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HallLabel.Cfg01_ControlEnlace = Nothing
        Me.HallLabel.cfg02_TablaLectura = Nothing
        Me.HallLabel.cfg03_ColumnaLectura = Nothing
        Me.HallLabel.cfg04_ColumnaMostrar = Nothing
        Me.HallLabel.Location = New System.Drawing.Point(194, 29)
        Me.HallLabel.Name = "ZlblSalon"
        Me.HallLabel.Size = New System.Drawing.Size(198, 22)
        Me.HallLabel.TabIndex = 505
        Me.HallLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HallLabel.UseMnemonic = False
        '
        'HallSearchButton
        '
        Me.HallSearchButton.CausesValidation = False
        Me.HallSearchButton.Cfg01_ControlEnlace = Nothing
        Me.HallSearchButton.Cfg02_TablaSQL = Nothing
        Me.HallSearchButton.Cfg03_ColumnasSQL = "*"
        Me.HallSearchButton.Cfg04_WhereSQL = ""
        Me.HallSearchButton.Cfg05_OrderBySQL = ""
        Me.HallSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.HallSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HallSearchButton.Location = New System.Drawing.Point(153, 29)
        Me.HallSearchButton.Name = "BuscarSalon"
        Me.HallSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.HallSearchButton.TabIndex = 504
        Me.HallSearchButton.TabStop = False
        Me.HallSearchButton.Text = "..."
        Me.HallSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.HallSearchButton.UseVisualStyleBackColor = True
        '
        'TableLabelIssueForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(988, 484)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FormEtiCustomerAndFoodMesas"
        Me.ShowInTaskbar = False
        Me.Text = "EMISIÓN DE ETIQUETAS DE MESAS CUSTOMER & FOOD"
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.DesignCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelDesignBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelDesignDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalsaVelndaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TablesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.LabelCountEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalTableEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialTableEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HallsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HallsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalsaVelndaConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalsaVelndaUrlBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.DesignPanel.ResumeLayout(False)
        Me.DesignPanel.PerformLayout()
        Me.CustomUrlPanel.ResumeLayout(False)
        Me.CustomUrlPanel.PerformLayout()
        CType(Me.CodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents IssueLabelsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LabelDesignDataSet As Etiquetas.DsDisenyoEtiqueta
    Friend WithEvents LabelDesignBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DesignCombo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents LabelDataSet As Etiquetas.DsEti
    Friend WithEvents JalsaVelndaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TablesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents HallsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HallsDataSet As CapaDatos.DsSalones
    Friend WithEvents InitialTableEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents AddRangeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FinalTableEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LabelCountEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents InitialTableLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents JalsaVelndaConfigDataSet As CapaDatos.DsConfig_Jalsavelnda
    Friend WithEvents JalsaVelndaUrlBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents DesignPanel As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CustomUrlCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DesignLabel As System.Windows.Forms.Label
    Friend WithEvents ButtonImageList As System.Windows.Forms.ImageList
    Friend WithEvents CustomUrlPanel As System.Windows.Forms.Panel
    Friend WithEvents CustomUrlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ApplicationTypeLabel As System.Windows.Forms.Label
    Friend WithEvents ApplicationTypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents CodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents HallLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents HallSearchButton As CapaUtil.TellaNoBotonBuscador
End Class
