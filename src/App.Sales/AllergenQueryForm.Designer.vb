<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AllergenQueryForm
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Me.PluFlowPanel = New System.Windows.Forms.FlowLayoutPanel()
		Me.DepartmentsContainer = New CapaUtil.zContenedorPLUs()
		Me.PluContainer = New CapaUtil.zContenedorPLUs()
		Me.CodeValueLabel = New System.Windows.Forms.Label()
		Me.DescriptionLabel = New System.Windows.Forms.Label()
		Me.CodeHeaderLabel = New System.Windows.Forms.Label()
		Me.HeaderPanel = New System.Windows.Forms.Panel()
		Me.Grid = New CapaUtil.TellaNoGrid()
		Me.MainPanel = New System.Windows.Forms.Panel()
		Me.Calculator = New CapaUtil.zCalculadora()
		Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.SearchButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.PanelPpal.SuspendLayout()
		Me.PluFlowPanel.SuspendLayout()
		Me.HeaderPanel.SuspendLayout()
		CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.MainPanel.SuspendLayout()
		Me.SuspendLayout()
		'
		'PanelPpal
		'
		Me.PanelPpal.Controls.Add(Me.MainPanel)
		Me.PanelPpal.Size = New System.Drawing.Size(1020, 730)
		'
		'PluFlowPanel
		'
		Me.PluFlowPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PluFlowPanel.Controls.Add(Me.DepartmentsContainer)
		Me.PluFlowPanel.Controls.Add(Me.PluContainer)
		Me.PluFlowPanel.Location = New System.Drawing.Point(13, 317)
		Me.PluFlowPanel.Name = "FlowLayoutPanel1"
		Me.PluFlowPanel.Size = New System.Drawing.Size(971, 382)
		Me.PluFlowPanel.TabIndex = 7
		'
		'DepartmentsContainer
		'
		Me.DepartmentsContainer.BackColorInterior = System.Drawing.Color.Teal
		Me.DepartmentsContainer.BorderColor = System.Drawing.Color.Black
		Me.DepartmentsContainer.BorderRadius = 0
		Me.DepartmentsContainer.BorderSize = 1
		Me.DepartmentsContainer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.DepartmentsContainer.ColorBordePLUs = System.Drawing.Color.Black
		Me.DepartmentsContainer.ColorDegradadoPLUs = False
		Me.DepartmentsContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
		Me.DepartmentsContainer.ImagenPluHeight = 75
		Me.DepartmentsContainer.ImagenPluWidth = 75
		Me.DepartmentsContainer.Location = New System.Drawing.Point(2, 2)
		Me.DepartmentsContainer.MargenHor = 5
		Me.DepartmentsContainer.MargenVer = 5
		Me.DepartmentsContainer.Margin = New System.Windows.Forms.Padding(2)
		Me.DepartmentsContainer.Multipagina = False
		Me.DepartmentsContainer.Name = "Departamentos"
		Me.DepartmentsContainer.Pagina = 0
		Me.DepartmentsContainer.PlusConSubtitulo = False
		Me.DepartmentsContainer.RadioImgPorcentaje = 0
		Me.DepartmentsContainer.SeparacionMinimaHor = 3
		Me.DepartmentsContainer.SeparacionMinimaVer = 3
		Me.DepartmentsContainer.Size = New System.Drawing.Size(245, 376)
		Me.DepartmentsContainer.TabIndex = 0
		Me.DepartmentsContainer.TabStop = False
		Me.DepartmentsContainer.TamanyoBordePLUs = 1
		Me.DepartmentsContainer.Text = "ZContenedorPLUs1"
		Me.DepartmentsContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
		Me.DepartmentsContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
		'
		'PluContainer
		'
		Me.PluContainer.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.PluContainer.BorderColor = System.Drawing.Color.Black
		Me.PluContainer.BorderRadius = 0
		Me.PluContainer.BorderSize = 1
		Me.PluContainer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PluContainer.ColorBordePLUs = System.Drawing.Color.Black
		Me.PluContainer.ColorDegradadoPLUs = False
		Me.PluContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
		Me.PluContainer.ImagenPluHeight = 75
		Me.PluContainer.ImagenPluWidth = 75
		Me.PluContainer.Location = New System.Drawing.Point(251, 2)
		Me.PluContainer.MargenHor = 5
		Me.PluContainer.MargenVer = 5
		Me.PluContainer.Margin = New System.Windows.Forms.Padding(2)
		Me.PluContainer.Multipagina = False
		Me.PluContainer.Name = "PLUs"
		Me.PluContainer.Pagina = 0
		Me.PluContainer.PlusConSubtitulo = False
		Me.PluContainer.RadioImgPorcentaje = 0
		Me.PluContainer.SeparacionMinimaHor = 3
		Me.PluContainer.SeparacionMinimaVer = 3
		Me.PluContainer.Size = New System.Drawing.Size(707, 376)
		Me.PluContainer.TabIndex = 0
		Me.PluContainer.TabStop = False
		Me.PluContainer.TamanyoBordePLUs = 1
		Me.PluContainer.Text = "ZContenedorPLUs1"
		Me.PluContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
		Me.PluContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
		'
		'CodeValueLabel
		'
		Me.CodeValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
		Me.CodeValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.CodeValueLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CodeValueLabel.ForeColor = System.Drawing.Color.Black
		Me.CodeValueLabel.Location = New System.Drawing.Point(146, 6)
		Me.CodeValueLabel.Name = "LabelCodigo"
		Me.CodeValueLabel.Size = New System.Drawing.Size(120, 27)
		Me.CodeValueLabel.TabIndex = 8
		Me.CodeValueLabel.Text = "8888888888888"
		Me.CodeValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'DescriptionLabel
		'
		Me.DescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
		Me.DescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.DescriptionLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DescriptionLabel.ForeColor = System.Drawing.Color.Black
		Me.DescriptionLabel.Location = New System.Drawing.Point(272, 6)
		Me.DescriptionLabel.Name = "LabelDescripcion"
		Me.DescriptionLabel.Size = New System.Drawing.Size(409, 27)
		Me.DescriptionLabel.TabIndex = 9
		Me.DescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'CodeHeaderLabel
		'
		Me.CodeHeaderLabel.BackColor = System.Drawing.Color.White
		Me.CodeHeaderLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.CodeHeaderLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CodeHeaderLabel.ForeColor = System.Drawing.Color.Black
		Me.CodeHeaderLabel.Location = New System.Drawing.Point(11, 6)
		Me.CodeHeaderLabel.Name = "Label1"
		Me.CodeHeaderLabel.Size = New System.Drawing.Size(120, 27)
		Me.CodeHeaderLabel.TabIndex = 11
		Me.CodeHeaderLabel.Text = "Código"
		Me.CodeHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'HeaderPanel
		'
		Me.HeaderPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.HeaderPanel.Controls.Add(Me.Grid)
		Me.HeaderPanel.Controls.Add(Me.CodeValueLabel)
		Me.HeaderPanel.Controls.Add(Me.DescriptionLabel)
		Me.HeaderPanel.Controls.Add(Me.CodeHeaderLabel)
		Me.HeaderPanel.Location = New System.Drawing.Point(13, 7)
		Me.HeaderPanel.Name = "Panel1"
		Me.HeaderPanel.Size = New System.Drawing.Size(696, 304)
		Me.HeaderPanel.TabIndex = 23
		'
		'Grid
		'
		Me.Grid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.Grid.ArribaAbajo = False
		Me.Grid.AsignarLayoutEdicion = False
		Me.Grid.AsignarLayoutLectura = False
		Me.Grid.BloquearEdicion = False
		Appearance1.BackColor = System.Drawing.SystemColors.Window
		Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
		Me.Grid.DisplayLayout.Appearance = Appearance1
		Me.Grid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
		Me.Grid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
		Me.Grid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
		Me.Grid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
		Appearance3.BackColor = System.Drawing.SystemColors.ActiveBorder
		Appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark
		Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
		Appearance3.BorderColor = System.Drawing.SystemColors.Window
		Me.Grid.DisplayLayout.GroupByBox.Appearance = Appearance3
		Appearance28.ForeColor = System.Drawing.SystemColors.GrayText
		Me.Grid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance28
		Me.Grid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
		Me.Grid.DisplayLayout.GroupByBox.Hidden = True
		Appearance24.BackColor = System.Drawing.SystemColors.ControlLightLight
		Appearance24.BackColor2 = System.Drawing.SystemColors.Control
		Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
		Appearance24.ForeColor = System.Drawing.SystemColors.GrayText
		Me.Grid.DisplayLayout.GroupByBox.PromptAppearance = Appearance24
		Me.Grid.DisplayLayout.InterBandSpacing = 0
		Me.Grid.DisplayLayout.MaxColScrollRegions = 1
		Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
		Appearance7.BackColor = System.Drawing.SystemColors.Window
		Appearance7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Grid.DisplayLayout.Override.ActiveCellAppearance = Appearance7
		Appearance8.FontData.BoldAsString = "False"
		Appearance8.FontData.ItalicAsString = "False"
		Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
		Me.Grid.DisplayLayout.Override.ActiveRowAppearance = Appearance8
		Me.Grid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
		Me.Grid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
		Me.Grid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
		Me.Grid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
		Me.Grid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
		Me.Grid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
		Me.Grid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
		Me.Grid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
		Appearance5.BackColor = System.Drawing.SystemColors.Window
		Me.Grid.DisplayLayout.Override.CardAreaAppearance = Appearance5
		Appearance6.BorderColor = System.Drawing.Color.Silver
		Appearance6.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
		Me.Grid.DisplayLayout.Override.CellAppearance = Appearance6
		Me.Grid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
		Me.Grid.DisplayLayout.Override.CellPadding = 0
		Appearance10.BackColor = System.Drawing.SystemColors.Control
		Appearance10.BackColor2 = System.Drawing.SystemColors.ControlDark
		Appearance10.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
		Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
		Appearance10.BorderColor = System.Drawing.SystemColors.Window
		Me.Grid.DisplayLayout.Override.GroupByRowAppearance = Appearance10
		Appearance9.BackColor = System.Drawing.Color.Lavender
		Appearance9.BackColor2 = System.Drawing.Color.SlateGray
		Appearance9.ForeColor = System.Drawing.Color.Black
		Appearance9.TextHAlign = Infragistics.Win.HAlign.Left
		Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance9
		Me.Grid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
		Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance11
		Appearance12.BackColor = System.Drawing.Color.Lavender
		Appearance12.BorderColor = System.Drawing.Color.Black
		Me.Grid.DisplayLayout.Override.RowAppearance = Appearance12
		Me.Grid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
		Me.Grid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
		Me.Grid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
		Me.Grid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
		Appearance14.BackColor = System.Drawing.SystemColors.ControlLight
		Me.Grid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance14
		Me.Grid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
		Me.Grid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
		Me.Grid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
		Me.Grid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
		Me.Grid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Grid.Location = New System.Drawing.Point(11, 36)
		Me.Grid.Name = "Grid"
		Me.Grid.Size = New System.Drawing.Size(670, 263)
		Me.Grid.TabIndex = 84
		'
		'MainPanel
		'
		Me.MainPanel.BackColor = System.Drawing.Color.White
		Me.MainPanel.Controls.Add(Me.SearchButton)
		Me.MainPanel.Controls.Add(Me.PluFlowPanel)
		Me.MainPanel.Controls.Add(Me.Calculator)
		Me.MainPanel.Controls.Add(Me.HeaderPanel)
		Me.MainPanel.Controls.Add(Me.ExitButton)
		Me.MainPanel.Location = New System.Drawing.Point(12, 12)
		Me.MainPanel.Name = "Panel3"
		Me.MainPanel.Size = New System.Drawing.Size(996, 709)
		Me.MainPanel.TabIndex = 32
		'
		'Calculator
		'
		Me.Calculator.AnguloGradienteTeclas = 40.0!
		Me.Calculator.BackColor = System.Drawing.Color.Black
		Me.Calculator.BackColorInterior = System.Drawing.Color.WhiteSmoke
		Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
		Me.Calculator.BordeExternoTeclas = 3
		Me.Calculator.BordeInternoTeclas = 2
		Me.Calculator.BorderColor = System.Drawing.Color.Black
		Me.Calculator.BorderRadius = 0
		Me.Calculator.BorderSize = 1
		Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Calculator.CerosALaIzquierda = False
		Me.Calculator.ColorBaseRestyling = System.Drawing.Color.Empty
		Me.Calculator.ColorTexto = System.Drawing.Color.Empty
		Me.Calculator.EnabledTeclas = True
		Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
		Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
		Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
		Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Redonda
		Me.Calculator.LabCal = ""
		Me.Calculator.Location = New System.Drawing.Point(717, 7)
		Me.Calculator.MargenDer = 3
		Me.Calculator.MargenInf = 4
		Me.Calculator.MargenIzq = 3
		Me.Calculator.MargenSup = 3
		Me.Calculator.Margin = New System.Windows.Forms.Padding(48, 29, 48, 29)
		Me.Calculator.Name = "ZCalculadora1"
		Me.Calculator.PantallaHeight = 25
		Me.Calculator.PantallaVisible = True
		Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.Calculator.RadioTeclas = 4
		Me.Calculator.SeparacionVerBtn = 0
		Me.Calculator.SeparacionVerPant = 5
		Me.Calculator.SeperacionHorBtn = 0
		Me.Calculator.Size = New System.Drawing.Size(267, 258)
		Me.Calculator.TabIndex = 0
		Me.Calculator.TabStop = False
		Me.Calculator.TamanyoSombraTeclas = 2
		'
		'ExitButton
		'
		Me.ExitButton.Appearance = Appearance13
		Me.ExitButton.BackColor = System.Drawing.Color.Transparent
		Me.ExitButton.ConHover = True
		Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.ExitButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
		Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
		Me.ExitButton.Image = Nothing
		Me.ExitButton.Location = New System.Drawing.Point(858, 273)
		Me.ExitButton.Name = "TellaNoBotonSalir"
		Me.ExitButton.PressedAppearance = Appearance13
		Me.ExitButton.Size = New System.Drawing.Size(126, 38)
		Me.ExitButton.TabIndex = 15
		Me.ExitButton.Text = "Salir"
		Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
		'
		'SearchButton
		'
		Me.SearchButton.Appearance = Appearance15
		Me.SearchButton.BackColor = System.Drawing.Color.Transparent
		Me.SearchButton.ConHover = True
		Me.SearchButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.SearchButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
		Me.SearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SearchButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
		Me.SearchButton.Image = Nothing
		Me.SearchButton.Location = New System.Drawing.Point(717, 273)
		Me.SearchButton.Name = "TellaNoBotonBuscarPLU"
		Me.SearchButton.PressedAppearance = Appearance15
		Me.SearchButton.Size = New System.Drawing.Size(124, 38)
		Me.SearchButton.TabIndex = 24
		Me.SearchButton.Text = "Buscar Artículo"
		Me.SearchButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.SearchButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
		'
		'FormTpvMostrarAlergiasGeneral
		'
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
		Me.ClientSize = New System.Drawing.Size(1020, 730)
		Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.KeyPreview = True
		Me.Name = "FormTpvMostrarAlergiasGeneral"
		Me.ShowInTaskbar = False
		Me.Text = "CONSULTA DE ALERGIAS"
		Me.PanelPpal.ResumeLayout(False)
		Me.PluFlowPanel.ResumeLayout(False)
		Me.HeaderPanel.ResumeLayout(False)
		CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
		Me.MainPanel.ResumeLayout(False)
		Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DepartmentsContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents PluContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents PluFlowPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents CodeValueLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents CodeHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents SearchButton As CapaUtil.TellaNoBotonSinFoco
End Class
