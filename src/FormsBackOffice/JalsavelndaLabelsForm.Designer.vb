<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JalsavelndaLabelsForm
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand11 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Etiqueta", -1)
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
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("JalsaVelnda", -1)
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mesa")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumEti")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SalonDescripcion")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("URLComanda")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VistaJalsavelndaInfoURL", -1)
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ip")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puerto")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Local")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Identificacion_Local_Jalsavelnda")
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.EmitLabelsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.LabelDesignCombo = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.LabelDesignBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelDesignDataSet = New Etiquetas.DsDisenyoEtiqueta()
        Me.LabelDataSet = New Etiquetas.DsEti()
        Me.JalsavelndaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UG = New CapaUtil.TellaNoGrid()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.AddReadingButton = New CapaUtil.TellaNoBotonClick()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StartTableLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelCountEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.AddRangeButton = New CapaUtil.TellaNoBotonClick()
        Me.EndTableEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.StartTableEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.RoomsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RoomsDataSet = New CapaDatos.DsSalones()
        Me.JalsavelndaConfigDataSet = New CapaDatos.DsConfig_Jalsavelnda()
        Me.ConfigInfoUrlCombo = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.ConfigInfoUrlBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ConfigPanel = New System.Windows.Forms.Panel()
        Me.CustomUrlPanel = New System.Windows.Forms.Panel()
        Me.CustomUrlTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CustomUrlCheck = New CapaUtil.TellaNoEditorCheck()
        Me.DesignLabel = New System.Windows.Forms.Label()
        Me.ProfileLabel = New System.Windows.Forms.Label()
        Me.IconImages = New System.Windows.Forms.ImageList(Me.components)
        Me.CodeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.RoomLinkedLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.RoomSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.PanelPpal.SuspendLayout()
        CType(Me.LabelDesignCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelDesignBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelDesignDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalsavelndaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LabelCountEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndTableEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartTableEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoomsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoomsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalsavelndaConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigInfoUrlCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigInfoUrlBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ConfigPanel.SuspendLayout()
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
        Me.HelpButton.Appearance = Appearance10
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(398, 22)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance10
        Me.HelpButton.Size = New System.Drawing.Size(217, 42)
        Me.HelpButton.TabIndex = 1
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance11
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(70, 22)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance11
        Me.ExitButton.Size = New System.Drawing.Size(217, 42)
        Me.ExitButton.TabIndex = 0
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'EmitLabelsButton
        '
        Me.EmitLabelsButton.Appearance = Appearance12
        Me.EmitLabelsButton.BackColor = System.Drawing.Color.Transparent
        Me.EmitLabelsButton.ConHover = True
        Me.EmitLabelsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EmitLabelsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmitLabelsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
        Me.EmitLabelsButton.Image = Nothing
        Me.EmitLabelsButton.Location = New System.Drawing.Point(726, 22)
        Me.EmitLabelsButton.Name = "btnEmitirEtiquetas"
        Me.EmitLabelsButton.PressedAppearance = Appearance12
        Me.EmitLabelsButton.Size = New System.Drawing.Size(217, 42)
        Me.EmitLabelsButton.TabIndex = 2
        Me.EmitLabelsButton.Text = "EMITIR ETIQUETAS"
        Me.EmitLabelsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EmitLabelsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Imprimir
        '
        'LabelDesignCombo
        '
        Me.LabelDesignCombo.AutoEdit = False
        Me.LabelDesignCombo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.LabelDesignCombo.DataSource = Me.LabelDesignBindingSource
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Appearance13.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.LabelDesignCombo.DisplayLayout.Appearance = Appearance13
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
        UltraGridBand11.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16})
        Me.LabelDesignCombo.DisplayLayout.BandsSerializer.Add(UltraGridBand11)
        Me.LabelDesignCombo.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.[Solid]
        Me.LabelDesignCombo.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance14.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance14.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance14.BorderColor = System.Drawing.SystemColors.Window
        Me.LabelDesignCombo.DisplayLayout.GroupByBox.Appearance = Appearance14
        Appearance15.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LabelDesignCombo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance15
        Me.LabelDesignCombo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.[Solid]
        Appearance16.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance16.BackColor2 = System.Drawing.SystemColors.Control
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance16.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LabelDesignCombo.DisplayLayout.GroupByBox.PromptAppearance = Appearance16
        Me.LabelDesignCombo.DisplayLayout.MaxColScrollRegions = 1
        Me.LabelDesignCombo.DisplayLayout.MaxRowScrollRegions = 1
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        Appearance17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelDesignCombo.DisplayLayout.Override.ActiveCellAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.SystemColors.Highlight
        Appearance18.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.LabelDesignCombo.DisplayLayout.Override.ActiveRowAppearance = Appearance18
        Me.LabelDesignCombo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.LabelDesignCombo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.LabelDesignCombo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.LabelDesignCombo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.LabelDesignCombo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Me.LabelDesignCombo.DisplayLayout.Override.CardAreaAppearance = Appearance19
        Appearance20.BorderColor = System.Drawing.Color.Silver
        Appearance20.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.LabelDesignCombo.DisplayLayout.Override.CellAppearance = Appearance20
        Me.LabelDesignCombo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.LabelDesignCombo.DisplayLayout.Override.CellPadding = 0
        Me.LabelDesignCombo.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance21.BackColor = System.Drawing.SystemColors.Control
        Appearance21.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance21.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance21.BorderColor = System.Drawing.SystemColors.Window
        Me.LabelDesignCombo.DisplayLayout.Override.GroupByRowAppearance = Appearance21
        Appearance22.TextHAlign = Infragistics.Win.HAlign.Left
        Me.LabelDesignCombo.DisplayLayout.Override.HeaderAppearance = Appearance22
        Me.LabelDesignCombo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.LabelDesignCombo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.BorderColor = System.Drawing.Color.Silver
        Me.LabelDesignCombo.DisplayLayout.Override.RowAppearance = Appearance23
        Me.LabelDesignCombo.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.LabelDesignCombo.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LabelDesignCombo.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LabelDesignCombo.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LabelDesignCombo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance24
        Me.LabelDesignCombo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.LabelDesignCombo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.LabelDesignCombo.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.LabelDesignCombo.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.LabelDesignCombo.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.LabelDesignCombo.DisplayMember = "Descripcion"
        Me.LabelDesignCombo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.LabelDesignCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDesignCombo.Location = New System.Drawing.Point(199, 52)
        Me.LabelDesignCombo.Name = "UltraComboDisenyo"
        Me.LabelDesignCombo.Size = New System.Drawing.Size(289, 27)
        Me.LabelDesignCombo.TabIndex = 1
        Me.LabelDesignCombo.ValueMember = "NombreFichero"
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
        'JalsavelndaBindingSource
        '
        Me.JalsavelndaBindingSource.DataMember = "JalsaVelnda"
        Me.JalsavelndaBindingSource.DataSource = Me.LabelDataSet
        '
        'UG
        '
        Me.UG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UG.ArribaAbajo = False
        Me.UG.AsignarLayoutEdicion = True
        Me.UG.AsignarLayoutLectura = False
        Me.UG.BloquearEdicion = False
        Me.UG.DataSource = Me.JalsavelndaBindingSource
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Appearance = Appearance25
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
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22})
        Me.UG.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UG.DisplayLayout.MaxColScrollRegions = 1
        Me.UG.DisplayLayout.MaxRowScrollRegions = 1
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance26.ForeColor = System.Drawing.Color.Black
        Me.UG.DisplayLayout.Override.ActiveRowAppearance = Appearance26
        Appearance27.BackColor = System.Drawing.Color.White
        Appearance27.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UG.DisplayLayout.Override.FixedRowAppearance = Appearance27
        Appearance28.BackColor = System.Drawing.Color.White
        Appearance28.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance28.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UG.DisplayLayout.Override.HeaderAppearance = Appearance28
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowAlternateAppearance = Appearance29
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowAppearance = Appearance30
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowSelectorAppearance = Appearance31
        Appearance33.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance33
        Appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance32
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance34
        Me.UG.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.UG.Location = New System.Drawing.Point(528, 8)
        Me.UG.Name = "UG"
        Me.UG.Size = New System.Drawing.Size(447, 357)
        Me.UG.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CodeEditor)
        Me.GroupBox1.Controls.Add(Me.RoomLinkedLabel)
        Me.GroupBox1.Controls.Add(Me.RoomSearchButton)
        Me.GroupBox1.Controls.Add(Me.AddReadingButton)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.StartTableLabel)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.LabelCountEditor)
        Me.GroupBox1.Controls.Add(Me.AddRangeButton)
        Me.GroupBox1.Controls.Add(Me.EndTableEditor)
        Me.GroupBox1.Controls.Add(Me.StartTableEditor)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 201)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(514, 164)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Rangos de Mesas"
        '
        'AddReadingButton
        '
        Me.AddReadingButton.BackColor = System.Drawing.Color.Transparent
        Me.AddReadingButton.CausesValidation = False
        Me.AddReadingButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddReadingButton.Location = New System.Drawing.Point(353, 21)
        Me.AddReadingButton.Name = "TellaNoBotonAnyadirLectura"
        Me.AddReadingButton.Size = New System.Drawing.Size(137, 42)
        Me.AddReadingButton.TabIndex = 6
        Me.AddReadingButton.TabStop = False
        Me.AddReadingButton.Text = "AÑADIR ETIQUETA LECTURA >>"
        Me.AddReadingButton.UseVisualStyleBackColor = True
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
        'StartTableLabel
        '
        Me.StartTableLabel.AutoSize = True
        Me.StartTableLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartTableLabel.Location = New System.Drawing.Point(10, 81)
        Me.StartTableLabel.Name = "Label6"
        Me.StartTableLabel.Size = New System.Drawing.Size(74, 15)
        Me.StartTableLabel.TabIndex = 9
        Me.StartTableLabel.Text = "Mesa Inicial"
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
        Me.AddRangeButton.Location = New System.Drawing.Point(353, 90)
        Me.AddRangeButton.Name = "TellaNoBotonAnyadirRango"
        Me.AddRangeButton.Size = New System.Drawing.Size(137, 42)
        Me.AddRangeButton.TabIndex = 7
        Me.AddRangeButton.TabStop = False
        Me.AddRangeButton.Text = "AÑADIR RANGO >>"
        Me.AddRangeButton.UseVisualStyleBackColor = True
        '
        'EndTableEditor
        '
        Me.EndTableEditor.Location = New System.Drawing.Point(278, 77)
        Me.EndTableEditor.MaskInput = "nnn"
        Me.EndTableEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.EndTableEditor.Name = "MesaFinalTellaNoEditorNumerico"
        Me.EndTableEditor.Size = New System.Drawing.Size(54, 22)
        Me.EndTableEditor.TabIndex = 4
        Me.EndTableEditor.Value = Nothing
        '
        'StartTableEditor
        '
        Me.StartTableEditor.Location = New System.Drawing.Point(94, 77)
        Me.StartTableEditor.MaskInput = "nnn"
        Me.StartTableEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.StartTableEditor.Name = "MesaInicialTellaNoEditorNumerico"
        Me.StartTableEditor.Size = New System.Drawing.Size(54, 22)
        Me.StartTableEditor.TabIndex = 3
        Me.StartTableEditor.Value = Nothing
        '
        'RoomsBindingSource
        '
        Me.RoomsBindingSource.DataMember = "Salones"
        Me.RoomsBindingSource.DataSource = Me.RoomsDataSet
        '
        'RoomsDataSet
        '
        Me.RoomsDataSet.DataSetName = "DsSalones"
        Me.RoomsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'JalsavelndaConfigDataSet
        '
        Me.JalsavelndaConfigDataSet.DataSetName = "DsConfig_Jalsavelnda"
        Me.JalsavelndaConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ConfigInfoUrlCombo
        '
        Me.ConfigInfoUrlCombo.AutoEdit = False
        Me.ConfigInfoUrlCombo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.ConfigInfoUrlCombo.DataSource = Me.ConfigInfoUrlBindingSource
        Appearance35.BackColor = System.Drawing.SystemColors.Window
        Appearance35.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ConfigInfoUrlCombo.DisplayLayout.Appearance = Appearance35
        UltraGridColumn23.Header.VisiblePosition = 0
        UltraGridColumn24.Header.Caption = "Descripción"
        UltraGridColumn24.Header.VisiblePosition = 1
        UltraGridColumn25.Header.VisiblePosition = 2
        UltraGridColumn26.Header.VisiblePosition = 3
        UltraGridColumn27.Header.VisiblePosition = 4
        UltraGridColumn27.Hidden = True
        UltraGridColumn28.Header.VisiblePosition = 5
        UltraGridColumn28.Hidden = True
        UltraGridColumn29.Header.VisiblePosition = 6
        UltraGridColumn29.Hidden = True
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29})
        Me.ConfigInfoUrlCombo.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ConfigInfoUrlCombo.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.[Solid]
        Me.ConfigInfoUrlCombo.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance36.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance36.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance36.BorderColor = System.Drawing.SystemColors.Window
        Me.ConfigInfoUrlCombo.DisplayLayout.GroupByBox.Appearance = Appearance36
        Appearance37.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ConfigInfoUrlCombo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance37
        Me.ConfigInfoUrlCombo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.[Solid]
        Appearance38.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance38.BackColor2 = System.Drawing.SystemColors.Control
        Appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance38.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ConfigInfoUrlCombo.DisplayLayout.GroupByBox.PromptAppearance = Appearance38
        Me.ConfigInfoUrlCombo.DisplayLayout.MaxBandDepth = 1
        Me.ConfigInfoUrlCombo.DisplayLayout.MaxColScrollRegions = 1
        Me.ConfigInfoUrlCombo.DisplayLayout.MaxRowScrollRegions = 1
        Me.ConfigInfoUrlCombo.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.ConfigInfoUrlCombo.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Appearance39.BackColor = System.Drawing.SystemColors.Window
        Appearance39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ConfigInfoUrlCombo.DisplayLayout.Override.ActiveCellAppearance = Appearance39
        Appearance40.BackColor = System.Drawing.SystemColors.Highlight
        Appearance40.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ConfigInfoUrlCombo.DisplayLayout.Override.ActiveRowAppearance = Appearance40
        Me.ConfigInfoUrlCombo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ConfigInfoUrlCombo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ConfigInfoUrlCombo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ConfigInfoUrlCombo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ConfigInfoUrlCombo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance41.BackColor = System.Drawing.SystemColors.Window
        Me.ConfigInfoUrlCombo.DisplayLayout.Override.CardAreaAppearance = Appearance41
        Appearance42.BorderColor = System.Drawing.Color.Silver
        Appearance42.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ConfigInfoUrlCombo.DisplayLayout.Override.CellAppearance = Appearance42
        Me.ConfigInfoUrlCombo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ConfigInfoUrlCombo.DisplayLayout.Override.CellPadding = 0
        Me.ConfigInfoUrlCombo.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance43.BackColor = System.Drawing.SystemColors.Control
        Appearance43.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance43.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance43.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance43.BorderColor = System.Drawing.SystemColors.Window
        Me.ConfigInfoUrlCombo.DisplayLayout.Override.GroupByRowAppearance = Appearance43
        Appearance44.TextHAlign = Infragistics.Win.HAlign.Left
        Me.ConfigInfoUrlCombo.DisplayLayout.Override.HeaderAppearance = Appearance44
        Appearance45.BackColor = System.Drawing.SystemColors.Window
        Appearance45.BorderColor = System.Drawing.Color.Silver
        Me.ConfigInfoUrlCombo.DisplayLayout.Override.RowAppearance = Appearance45
        Me.ConfigInfoUrlCombo.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.ConfigInfoUrlCombo.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ConfigInfoUrlCombo.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ConfigInfoUrlCombo.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance46.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ConfigInfoUrlCombo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance46
        Me.ConfigInfoUrlCombo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ConfigInfoUrlCombo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ConfigInfoUrlCombo.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ConfigInfoUrlCombo.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ConfigInfoUrlCombo.DisplayMember = "Descripcion"
        Me.ConfigInfoUrlCombo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.ConfigInfoUrlCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfigInfoUrlCombo.Location = New System.Drawing.Point(199, 12)
        Me.ConfigInfoUrlCombo.Name = "UltraComboConfigInfoURL"
        Me.ConfigInfoUrlCombo.Size = New System.Drawing.Size(289, 27)
        Me.ConfigInfoUrlCombo.TabIndex = 0
        Me.ConfigInfoUrlCombo.ValueMember = "Perfil"
        '
        'ConfigInfoUrlBindingSource
        '
        Me.ConfigInfoUrlBindingSource.DataMember = "VistaJalsavelndaInfoURL"
        Me.ConfigInfoUrlBindingSource.DataSource = Me.JalsavelndaConfigDataSet
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.Controls.Add(Me.HelpButton)
        Me.Panel1.Controls.Add(Me.EmitLabelsButton)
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
        Me.Panel2.Controls.Add(Me.ConfigPanel)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.UG)
        Me.Panel2.Location = New System.Drawing.Point(5, 9)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(979, 378)
        Me.Panel2.TabIndex = 0
        '
        'ConfigPanel
        '
        Me.ConfigPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ConfigPanel.Controls.Add(Me.CustomUrlPanel)
        Me.ConfigPanel.Controls.Add(Me.CustomUrlCheck)
        Me.ConfigPanel.Controls.Add(Me.DesignLabel)
        Me.ConfigPanel.Controls.Add(Me.LabelDesignCombo)
        Me.ConfigPanel.Controls.Add(Me.ProfileLabel)
        Me.ConfigPanel.Controls.Add(Me.ConfigInfoUrlCombo)
        Me.ConfigPanel.Location = New System.Drawing.Point(7, 8)
        Me.ConfigPanel.Name = "Panel3"
        Me.ConfigPanel.Size = New System.Drawing.Size(514, 179)
        Me.ConfigPanel.TabIndex = 2
        '
        'CustomUrlPanel
        '
        Me.CustomUrlPanel.Controls.Add(Me.CustomUrlTextBox)
        Me.CustomUrlPanel.Controls.Add(Me.Label1)
        Me.CustomUrlPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CustomUrlPanel.Location = New System.Drawing.Point(0, 127)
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
        'CustomUrlCheck
        '
        Appearance47.BackColorDisabled = System.Drawing.Color.Transparent
        Me.CustomUrlCheck.Appearance = Appearance47
        Me.CustomUrlCheck.BackColor = System.Drawing.Color.Transparent
        Me.CustomUrlCheck.BitAsociado = 0
        Me.CustomUrlCheck.BloquearEdicion = False
        Me.CustomUrlCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CustomUrlCheck.Location = New System.Drawing.Point(14, 97)
        Me.CustomUrlCheck.Name = "URLPersonalizadoTellaNoEditorCheck"
        Me.CustomUrlCheck.Size = New System.Drawing.Size(259, 20)
        Me.CustomUrlCheck.TabIndex = 2
        Me.CustomUrlCheck.Text = "Usar dirección personalizada para QR"
        '
        'DesignLabel
        '
        Me.DesignLabel.AutoSize = True
        Me.DesignLabel.Location = New System.Drawing.Point(11, 55)
        Me.DesignLabel.Name = "DisenyoLabel"
        Me.DesignLabel.Size = New System.Drawing.Size(46, 15)
        Me.DesignLabel.TabIndex = 4
        Me.DesignLabel.Text = "Diseño"
        '
        'ProfileLabel
        '
        Me.ProfileLabel.AutoSize = True
        Me.ProfileLabel.Location = New System.Drawing.Point(11, 12)
        Me.ProfileLabel.Name = "PerfilJalsavelndaLabel"
        Me.ProfileLabel.Size = New System.Drawing.Size(136, 15)
        Me.ProfileLabel.TabIndex = 3
        Me.ProfileLabel.Text = "Perfil de Jalsavelnda"
        '
        'IconImages
        '
        Me.IconImages.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.IconImages.ImageSize = New System.Drawing.Size(16, 16)
        Me.IconImages.TransparentColor = System.Drawing.Color.Transparent
        '
        'CodeEditor
        '
        Me.CodeEditor.Location = New System.Drawing.Point(53, 30)
        Me.CodeEditor.Name = "CodigoTellanoEditorCodigo"
        Me.CodeEditor.Size = New System.Drawing.Size(50, 22)
        Me.CodeEditor.TabIndex = 502
        Me.CodeEditor.Value = Nothing
        '
        'RoomLinkedLabel
        '
        Me.RoomLinkedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RoomLinkedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RoomLinkedLabel.Cfg01_ControlEnlace = Nothing
        Me.RoomLinkedLabel.cfg02_TablaLectura = Nothing
        Me.RoomLinkedLabel.cfg03_ColumnaLectura = Nothing
        Me.RoomLinkedLabel.cfg04_ColumnaMostrar = Nothing
        Me.RoomLinkedLabel.Location = New System.Drawing.Point(149, 30)
        Me.RoomLinkedLabel.Name = "ZlblSalon"
        Me.RoomLinkedLabel.Size = New System.Drawing.Size(198, 22)
        Me.RoomLinkedLabel.TabIndex = 501
        Me.RoomLinkedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RoomLinkedLabel.UseMnemonic = False
        '
        'RoomSearchButton
        '
        Me.RoomSearchButton.CausesValidation = False
        Me.RoomSearchButton.Cfg01_ControlEnlace = Nothing
        Me.RoomSearchButton.Cfg02_TablaSQL = Nothing
        Me.RoomSearchButton.Cfg03_ColumnasSQL = "*"
        Me.RoomSearchButton.Cfg04_WhereSQL = ""
        Me.RoomSearchButton.Cfg05_OrderBySQL = ""
        Me.RoomSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.RoomSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomSearchButton.Location = New System.Drawing.Point(108, 30)
        Me.RoomSearchButton.Name = "BuscarSalon"
        Me.RoomSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.RoomSearchButton.TabIndex = 499
        Me.RoomSearchButton.TabStop = False
        Me.RoomSearchButton.Text = "..."
        Me.RoomSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RoomSearchButton.UseVisualStyleBackColor = True
        '
        'JalsavelndaLabelsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(988, 484)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FormEtiJalsaVelndaMesas"
        Me.ShowInTaskbar = False
        Me.Text = "EMISIÓN DE ETIQUETAS DE MESAS JALSAVELNDA"
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.LabelDesignCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelDesignBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelDesignDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalsavelndaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.LabelCountEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndTableEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartTableEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoomsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoomsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalsavelndaConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigInfoUrlCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigInfoUrlBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ConfigPanel.ResumeLayout(False)
        Me.ConfigPanel.PerformLayout()
        Me.CustomUrlPanel.ResumeLayout(False)
        Me.CustomUrlPanel.PerformLayout()
        CType(Me.CodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EmitLabelsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LabelDesignDataSet As Etiquetas.DsDisenyoEtiqueta
    Friend WithEvents LabelDesignBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LabelDesignCombo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents LabelDataSet As Etiquetas.DsEti
    Friend WithEvents JalsavelndaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RoomsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RoomsDataSet As CapaDatos.DsSalones
    Friend WithEvents StartTableEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents AddRangeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndTableEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LabelCountEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents StartTableLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents JalsavelndaConfigDataSet As CapaDatos.DsConfig_Jalsavelnda
    Friend WithEvents ConfigInfoUrlCombo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents ConfigInfoUrlBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents AddReadingButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ConfigPanel As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CustomUrlCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DesignLabel As System.Windows.Forms.Label
    Friend WithEvents ProfileLabel As System.Windows.Forms.Label
    Friend WithEvents IconImages As System.Windows.Forms.ImageList
    Friend WithEvents CustomUrlPanel As System.Windows.Forms.Panel
    Friend WithEvents CustomUrlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RoomLinkedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents RoomSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents UG As CapaUtil.TellaNoGrid
End Class
