<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PerchasConsultarForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VistaConsultaPerchas", -1)
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Guardarropa_Codigo")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ocupada")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaYHora")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Prendas")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.LinesGrid = New CapaUtil.TellaNoGrid()
        Me.GridBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WardrobeDataSet = New CapaDatos.DsGuardarropaTPV()
        Me.EndButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HomeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.LockerNumberLabel = New System.Windows.Forms.Label()
        Me.LoadButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.LockerLabel = New System.Windows.Forms.Label()
        Me.LockerButton = New CapaUtil.TellaNoBotonClick()
        Me.LockerCaptionLabel = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GridPanel.SuspendLayout()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WardrobeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeaderPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.PrintButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 501)
        Me.PanelPie.Size = New System.Drawing.Size(915, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.HeaderPanel)
        Me.PanelPpal.Controls.Add(Me.GridPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(915, 570)
        Me.PanelPpal.Controls.SetChildIndex(Me.GridPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.HeaderPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'BtnImprimir
        '
        Me.PrintButton.Appearance = Appearance1
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(32, 13)
        Me.PrintButton.Name = "BtnImprimir"
        Me.PrintButton.PressedAppearance = Appearance1
        Me.PrintButton.Size = New System.Drawing.Size(144, 41)
        Me.PrintButton.TabIndex = 66
        Me.PrintButton.Text = "Imprimir"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'BtnSalir
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(736, 13)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(144, 41)
        Me.ExitButton.TabIndex = 65
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'Panel3
        '
        Me.GridPanel.BackColor = System.Drawing.Color.White
        Me.GridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridPanel.Controls.Add(Me.LinesGrid)
        Me.GridPanel.Controls.Add(Me.EndButton)
        Me.GridPanel.Controls.Add(Me.DownButton)
        Me.GridPanel.Controls.Add(Me.HomeButton)
        Me.GridPanel.Controls.Add(Me.UpButton)
        Me.GridPanel.Location = New System.Drawing.Point(7, 69)
        Me.GridPanel.Name = "Panel3"
        Me.GridPanel.Size = New System.Drawing.Size(900, 423)
        Me.GridPanel.TabIndex = 73
        '
        'GridLineas
        '
        Me.LinesGrid.ArribaAbajo = False
        Me.LinesGrid.AsignarLayoutEdicion = False
        Me.LinesGrid.AsignarLayoutLectura = False
        Me.LinesGrid.BloquearEdicion = False
        Me.LinesGrid.DataSource = Me.GridBindingSource
        Appearance27.BackColor = System.Drawing.SystemColors.Window
        Appearance27.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Appearance27.FontData.SizeInPoints = 12.0!
        Me.LinesGrid.DisplayLayout.Appearance = Appearance27
        UltraGridColumn25.Header.VisiblePosition = 0
        UltraGridColumn26.Header.VisiblePosition = 1
        UltraGridColumn27.Header.VisiblePosition = 2
        UltraGridColumn28.Header.VisiblePosition = 3
        UltraGridColumn29.Header.VisiblePosition = 4
        UltraGridColumn30.Header.VisiblePosition = 5
        UltraGridColumn31.Header.VisiblePosition = 6
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31})
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.LinesGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.LinesGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.LinesGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.LinesGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance4.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance4.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.BorderColor = System.Drawing.SystemColors.Window
        Me.LinesGrid.DisplayLayout.GroupByBox.Appearance = Appearance4
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LinesGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance5
        Me.LinesGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.LinesGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance3.BackColor2 = System.Drawing.SystemColors.Control
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LinesGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance3
        Me.LinesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.LinesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LinesGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance6
        Appearance9.BackColor = System.Drawing.Color.Khaki
        Appearance9.ForeColor = System.Drawing.Color.Black
        Me.LinesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance9
        Me.LinesGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.LinesGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.LinesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.LinesGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.LinesGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.LinesGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.LinesGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.LinesGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Me.LinesGrid.DisplayLayout.Override.CardAreaAppearance = Appearance8
        Appearance7.BorderColor = System.Drawing.Color.Silver
        Appearance7.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.LinesGrid.DisplayLayout.Override.CellAppearance = Appearance7
        Me.LinesGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.LinesGrid.DisplayLayout.Override.CellPadding = 0
        Appearance13.BackColor = System.Drawing.SystemColors.Control
        Appearance13.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance13.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance13.BorderColor = System.Drawing.SystemColors.Window
        Me.LinesGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance13
        Appearance10.BackColor = System.Drawing.Color.Lavender
        Appearance10.BackColor2 = System.Drawing.Color.SlateGray
        Appearance10.BorderColor = System.Drawing.Color.Black
        Me.LinesGrid.DisplayLayout.Override.HeaderAppearance = Appearance10
        Me.LinesGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance11.BackColor = System.Drawing.Color.AliceBlue
        Me.LinesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.Lavender
        Appearance12.BorderColor = System.Drawing.Color.Black
        Me.LinesGrid.DisplayLayout.Override.RowAppearance = Appearance12
        Me.LinesGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.LinesGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.LinesGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LinesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LinesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Appearance14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LinesGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance14
        Me.LinesGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.[Default]
        Me.LinesGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.LinesGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.LinesGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.LinesGrid.Location = New System.Drawing.Point(27, 14)
        Me.LinesGrid.Name = "GridLineas"
        Me.LinesGrid.Size = New System.Drawing.Size(783, 390)
        Me.LinesGrid.TabIndex = 64
        '
        'GridBindingSource
        '
        Me.GridBindingSource.DataMember = "VistaConsultaPerchas"
        Me.GridBindingSource.DataSource = Me.WardrobeDataSet
        '
        'WardrobeDataSet
        '
        Me.WardrobeDataSet.DataSetName = "DsGuardarropaTPV"
        Me.WardrobeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BtnFin
        '
        Me.EndButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndButton.Appearance = Appearance15
        Me.EndButton.BackColor = System.Drawing.Color.Transparent
        Me.EndButton.ConHover = True
        Me.EndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.EndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.EndButton.Image = Nothing
        Me.EndButton.Location = New System.Drawing.Point(829, 358)
        Me.EndButton.Name = "BtnFin"
        Me.EndButton.PressedAppearance = Appearance15
        Me.EndButton.Size = New System.Drawing.Size(46, 46)
        Me.EndButton.TabIndex = 64
        Me.EndButton.Text = Nothing
        Me.EndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinVertical
        '
        'BtnDown
        '
        Me.DownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DownButton.Appearance = Appearance16
        Me.DownButton.BackColor = System.Drawing.Color.Transparent
        Me.DownButton.ConHover = True
        Me.DownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.DownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Abajo
        Me.DownButton.Image = Nothing
        Me.DownButton.Location = New System.Drawing.Point(829, 306)
        Me.DownButton.Name = "BtnDown"
        Me.DownButton.PressedAppearance = Appearance16
        Me.DownButton.Size = New System.Drawing.Size(46, 46)
        Me.DownButton.TabIndex = 63
        Me.DownButton.Text = Nothing
        Me.DownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Abajo
        '
        'BtnInicio
        '
        Me.HomeButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HomeButton.Appearance = Appearance17
        Me.HomeButton.BackColor = System.Drawing.Color.Transparent
        Me.HomeButton.ConHover = True
        Me.HomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.HomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Inicio
        Me.HomeButton.Image = Nothing
        Me.HomeButton.Location = New System.Drawing.Point(829, 14)
        Me.HomeButton.Name = "BtnInicio"
        Me.HomeButton.PressedAppearance = Appearance17
        Me.HomeButton.Size = New System.Drawing.Size(46, 46)
        Me.HomeButton.TabIndex = 61
        Me.HomeButton.Text = Nothing
        Me.HomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'BtnUp
        '
        Me.UpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UpButton.Appearance = Appearance18
        Me.UpButton.BackColor = System.Drawing.Color.Transparent
        Me.UpButton.ConHover = True
        Me.UpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.UpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Arriba
        Me.UpButton.Image = Nothing
        Me.UpButton.Location = New System.Drawing.Point(829, 66)
        Me.UpButton.Name = "BtnUp"
        Me.UpButton.PressedAppearance = Appearance18
        Me.UpButton.Size = New System.Drawing.Size(46, 46)
        Me.UpButton.TabIndex = 62
        Me.UpButton.Text = Nothing
        Me.UpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Arriba
        '
        'Panel4
        '
        Me.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.HeaderPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HeaderPanel.Controls.Add(Me.LockerNumberLabel)
        Me.HeaderPanel.Controls.Add(Me.LoadButton)
        Me.HeaderPanel.Controls.Add(Me.LockerLabel)
        Me.HeaderPanel.Controls.Add(Me.LockerButton)
        Me.HeaderPanel.Controls.Add(Me.LockerCaptionLabel)
        Me.HeaderPanel.Location = New System.Drawing.Point(7, 5)
        Me.HeaderPanel.Name = "Panel4"
        Me.HeaderPanel.Size = New System.Drawing.Size(900, 58)
        Me.HeaderPanel.TabIndex = 74
        '
        'NumArmario
        '
        Me.LockerNumberLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LockerNumberLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LockerNumberLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LockerNumberLabel.Location = New System.Drawing.Point(139, 16)
        Me.LockerNumberLabel.Name = "NumArmario"
        Me.LockerNumberLabel.Size = New System.Drawing.Size(53, 23)
        Me.LockerNumberLabel.TabIndex = 176
        Me.LockerNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnCargar
        '
        Me.LoadButton.Appearance = Appearance19
        Me.LoadButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadButton.ConHover = True
        Me.LoadButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.LoadButton.Image = Nothing
        Me.LoadButton.Location = New System.Drawing.Point(770, 10)
        Me.LoadButton.Name = "BtnCargar"
        Me.LoadButton.PressedAppearance = Appearance19
        Me.LoadButton.Size = New System.Drawing.Size(105, 37)
        Me.LoadButton.TabIndex = 175
        Me.LoadButton.Text = "Cargar"
        Me.LoadButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'LblArmario
        '
        Me.LockerLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LockerLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LockerLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LockerLabel.Location = New System.Drawing.Point(249, 16)
        Me.LockerLabel.Name = "LblArmario"
        Me.LockerLabel.Size = New System.Drawing.Size(360, 23)
        Me.LockerLabel.TabIndex = 142
        Me.LockerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnArmario
        '
        Me.LockerButton.BackColor = System.Drawing.Color.Transparent
        Me.LockerButton.CausesValidation = False
        Me.LockerButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LockerButton.Location = New System.Drawing.Point(198, 16)
        Me.LockerButton.Name = "BtnArmario"
        Me.LockerButton.Size = New System.Drawing.Size(45, 23)
        Me.LockerButton.TabIndex = 137
        Me.LockerButton.TabStop = False
        Me.LockerButton.Text = ". . ."
        Me.LockerButton.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.LockerCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LockerCaptionLabel.Location = New System.Drawing.Point(35, 16)
        Me.LockerCaptionLabel.Name = "Label14"
        Me.LockerCaptionLabel.Size = New System.Drawing.Size(84, 23)
        Me.LockerCaptionLabel.TabIndex = 135
        Me.LockerCaptionLabel.Text = "Armario"
        Me.LockerCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FormTpvPerchasConsultar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(915, 570)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTpvPerchasConsultar"
        Me.ShowInTaskbar = False
        Me.Text = "CONSULTA PERCHAS OCUPADAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GridPanel.ResumeLayout(False)
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WardrobeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents LinesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents EndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GridBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WardrobeDataSet As CapaDatos.DsGuardarropaTPV
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LockerLabel As System.Windows.Forms.Label
    Friend WithEvents LockerButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents LockerCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents LockerNumberLabel As System.Windows.Forms.Label

End Class
