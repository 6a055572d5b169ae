<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeletedReportForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("RapportBD", -1)
		Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Hora")
		Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoMovimiento")
		Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
		Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim ScrollBarLook3 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
		Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
		Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
		Me.StatusStrip = New System.Windows.Forms.StatusStrip()
		Me.LoadingStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
		Me.MovementTypeGroupBox = New System.Windows.Forms.GroupBox()
		Me.MovementTypeCombo = New CapaUtil.TellaNoEditorCombo()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.GroupBox1 = New System.Windows.Forms.GroupBox()
		Me.FechaInicial = New CapaUtil.TellaNoLabelFormat()
		Me.StartDateCaption = New System.Windows.Forms.Label()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.EndDateValue = New CapaUtil.TellaNoLabelFormat()
		Me.EndDateButton = New CapaUtil.TellaNoBotonClick()
		Me.StartDateButton = New CapaUtil.TellaNoBotonClick()
		Me.ResultGrid = New CapaUtil.TellaNoGrid()
		Me.GridBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.ReportData = New CapaDatos.DsRapportBD()
		Me.LoadButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
		Me.ReportTabs = New CapaUtil.TellaNoPestanya()
		Me.BottomToolStripPanel = New System.Windows.Forms.ToolStripPanel()
		Me.TopToolStripPanel = New System.Windows.Forms.ToolStripPanel()
		Me.RightToolStripPanel = New System.Windows.Forms.ToolStripPanel()
		Me.LeftToolStripPanel = New System.Windows.Forms.ToolStripPanel()
		Me.ContentPanel = New System.Windows.Forms.ToolStripContentPanel()
		Me.TypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.PanelPie.SuspendLayout()
		Me.PanelPpal.SuspendLayout()
		Me.UltraTabPageControl1.SuspendLayout()
		Me.StatusStrip.SuspendLayout()
		Me.MovementTypeGroupBox.SuspendLayout()
		CType(Me.MovementTypeCombo, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox1.SuspendLayout()
		CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportData, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportTabs, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ReportTabs.SuspendLayout()
		CType(Me.TypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'PanelPie
		'
		Me.PanelPie.Controls.Add(Me.LoadButton)
		Me.PanelPie.Controls.Add(Me.ExitButton)
		Me.PanelPie.Location = New System.Drawing.Point(0, 635)
		Me.PanelPie.Size = New System.Drawing.Size(841, 69)
		'
		'PanelPpal
		'
		Me.PanelPpal.Controls.Add(Me.ReportTabs)
		Me.PanelPpal.Size = New System.Drawing.Size(841, 704)
		Me.PanelPpal.Controls.SetChildIndex(Me.ReportTabs, 0)
		Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
		'
		'UltraTabPageControl1
		'
		Me.UltraTabPageControl1.Controls.Add(Me.StatusStrip)
		Me.UltraTabPageControl1.Controls.Add(Me.MovementTypeGroupBox)
		Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
		Me.UltraTabPageControl1.Controls.Add(Me.ResultGrid)
		Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 27)
		Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
		Me.UltraTabPageControl1.Size = New System.Drawing.Size(819, 595)
		'
		'StatusStrip
		'
		Me.StatusStrip.BackColor = System.Drawing.SystemColors.Control
		Me.StatusStrip.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadingStatusLabel})
		Me.StatusStrip.Location = New System.Drawing.Point(0, 569)
		Me.StatusStrip.Name = "StatusStrip1"
		Me.StatusStrip.Size = New System.Drawing.Size(819, 26)
		Me.StatusStrip.TabIndex = 77
		Me.StatusStrip.Text = "StatusStrip1"
		'
		'LoadingStatusLabel
		'
		Me.LoadingStatusLabel.AutoToolTip = True
		Me.LoadingStatusLabel.BorderStyle = System.Windows.Forms.Border3DStyle.Bump
		Me.LoadingStatusLabel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.LoadingStatusLabel.Name = "ToolStripStatusLabelCargar"
		Me.LoadingStatusLabel.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
		Me.LoadingStatusLabel.Size = New System.Drawing.Size(91, 21)
		Me.LoadingStatusLabel.Text = "Cargando ..."
		'
		'MovementTypeGroupBox
		'
		Me.MovementTypeGroupBox.BackColor = System.Drawing.Color.White
		Me.MovementTypeGroupBox.Controls.Add(Me.MovementTypeCombo)
		Me.MovementTypeGroupBox.Controls.Add(Me.Label1)
		Me.MovementTypeGroupBox.Location = New System.Drawing.Point(418, 13)
		Me.MovementTypeGroupBox.Name = "GroupBoxLocalTipoFecha"
		Me.MovementTypeGroupBox.Size = New System.Drawing.Size(384, 103)
		Me.MovementTypeGroupBox.TabIndex = 76
		Me.MovementTypeGroupBox.TabStop = False
		'
		'MovementTypeCombo
		'
		Appearance1.BackColor = System.Drawing.Color.White
		Appearance1.BackColorDisabled = System.Drawing.Color.White
		Me.MovementTypeCombo.Appearance = Appearance1
		Me.MovementTypeCombo.BackColor = System.Drawing.Color.White
		Me.MovementTypeCombo.DisplayMember = ""
		Me.MovementTypeCombo.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
		Me.MovementTypeCombo.Location = New System.Drawing.Point(15, 59)
		Me.MovementTypeCombo.Name = "TipoMovTellaNoEditorCombo"
		Me.MovementTypeCombo.Size = New System.Drawing.Size(344, 27)
		Me.MovementTypeCombo.TabIndex = 71
		Me.MovementTypeCombo.ValueMember = ""
		'
		'Label1
		'
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(15, 22)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(106, 23)
		Me.Label1.TabIndex = 69
		Me.Label1.Text = "Tipo Movimiento"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'GroupBox1
		'
		Me.GroupBox1.BackColor = System.Drawing.Color.White
		Me.GroupBox1.Controls.Add(Me.FechaInicial)
		Me.GroupBox1.Controls.Add(Me.StartDateCaption)
		Me.GroupBox1.Controls.Add(Me.Label5)
		Me.GroupBox1.Controls.Add(Me.EndDateValue)
		Me.GroupBox1.Controls.Add(Me.EndDateButton)
		Me.GroupBox1.Controls.Add(Me.StartDateButton)
		Me.GroupBox1.Location = New System.Drawing.Point(17, 13)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(374, 103)
		Me.GroupBox1.TabIndex = 68
		Me.GroupBox1.TabStop = False
		'
		'FechaInicial
		'
		Me.FechaInicial.BackColor = System.Drawing.Color.WhiteSmoke
		Me.FechaInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.FechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FechaInicial.Location = New System.Drawing.Point(129, 25)
		Me.FechaInicial.Name = "FechaInicial"
		Me.FechaInicial.Size = New System.Drawing.Size(84, 23)
		Me.FechaInicial.TabIndex = 63
		Me.FechaInicial.Text = "99/99/9999"
		Me.FechaInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.FechaInicial.Value = CType("99/99/9999", String)
		Me.FechaInicial.VerFechaLimite = New Date(CType(0, Long))
		'
		'StartDateCaption
		'
		Me.StartDateCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.StartDateCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.StartDateCaption.Location = New System.Drawing.Point(44, 25)
		Me.StartDateCaption.Name = "LblFecha"
		Me.StartDateCaption.Size = New System.Drawing.Size(79, 23)
		Me.StartDateCaption.TabIndex = 62
		Me.StartDateCaption.Text = "Fecha Inicial"
		Me.StartDateCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label5
		'
		Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.Location = New System.Drawing.Point(43, 63)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(79, 23)
		Me.Label5.TabIndex = 66
		Me.Label5.Text = "Fecha Final"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'EndDateValue
		'
		Me.EndDateValue.BackColor = System.Drawing.Color.WhiteSmoke
		Me.EndDateValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.EndDateValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EndDateValue.Location = New System.Drawing.Point(128, 63)
		Me.EndDateValue.Name = "FechaFinal"
		Me.EndDateValue.Size = New System.Drawing.Size(84, 23)
		Me.EndDateValue.TabIndex = 67
		Me.EndDateValue.Text = "99/99/9999"
		Me.EndDateValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.EndDateValue.Value = CType("99/99/9999", String)
		Me.EndDateValue.VerFechaLimite = New Date(CType(0, Long))
		'
		'EndDateButton
		'
		Me.EndDateButton.BackColor = System.Drawing.Color.Transparent
		Me.EndDateButton.CausesValidation = False
		Me.EndDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EndDateButton.Location = New System.Drawing.Point(218, 63)
		Me.EndDateButton.Name = "BuscarFec2"
		Me.EndDateButton.Size = New System.Drawing.Size(46, 23)
		Me.EndDateButton.TabIndex = 65
		Me.EndDateButton.TabStop = False
		Me.EndDateButton.Tag = "2"
		Me.EndDateButton.Text = ". . ."
		Me.EndDateButton.UseVisualStyleBackColor = True
		'
		'StartDateButton
		'
		Me.StartDateButton.BackColor = System.Drawing.Color.Transparent
		Me.StartDateButton.CausesValidation = False
		Me.StartDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.StartDateButton.Location = New System.Drawing.Point(219, 25)
		Me.StartDateButton.Name = "BuscarFec1"
		Me.StartDateButton.Size = New System.Drawing.Size(46, 23)
		Me.StartDateButton.TabIndex = 64
		Me.StartDateButton.TabStop = False
		Me.StartDateButton.Tag = "1"
		Me.StartDateButton.Text = ". . ."
		Me.StartDateButton.UseVisualStyleBackColor = True
		'
		'ResultGrid
		'
		Me.ResultGrid.ArribaAbajo = False
		Me.ResultGrid.AsignarLayoutEdicion = True
		Me.ResultGrid.AsignarLayoutLectura = False
		Me.ResultGrid.BloquearEdicion = False
		Me.ResultGrid.DataSource = Me.GridBindingSource
		Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.ResultGrid.DisplayLayout.Appearance = Appearance12
		UltraGridColumn4.Header.VisiblePosition = 0
		UltraGridColumn5.Header.VisiblePosition = 1
		UltraGridColumn6.Header.VisiblePosition = 2
		UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
		Me.ResultGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
		Me.ResultGrid.DisplayLayout.MaxColScrollRegions = 1
		Me.ResultGrid.DisplayLayout.MaxRowScrollRegions = 1
		Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
		Appearance3.ForeColor = System.Drawing.Color.Black
		Me.ResultGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance3
		Appearance4.BackColor = System.Drawing.Color.White
		Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
		Me.ResultGrid.DisplayLayout.Override.FixedRowAppearance = Appearance4
		Appearance5.BackColor = System.Drawing.Color.White
		Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
		Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
		Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
		Me.ResultGrid.DisplayLayout.Override.HeaderAppearance = Appearance5
		Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
		Me.ResultGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance6
		Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.ResultGrid.DisplayLayout.Override.RowAppearance = Appearance7
		Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.ResultGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance8
		Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
		ScrollBarLook3.Appearance = Appearance2
		Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
		ScrollBarLook3.ThumbAppearance = Appearance9
		Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
		ScrollBarLook3.TrackAppearance = Appearance10
		Me.ResultGrid.DisplayLayout.ScrollBarLook = ScrollBarLook3
		Me.ResultGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ResultGrid.Location = New System.Drawing.Point(17, 122)
		Me.ResultGrid.Name = "Grid"
		Me.ResultGrid.Size = New System.Drawing.Size(785, 430)
		Me.ResultGrid.TabIndex = 75
		'
		'GridBindingSource
		'
		Me.GridBindingSource.DataMember = "RapportBD"
		Me.GridBindingSource.DataSource = Me.ReportData
		'
		'ReportData
		'
		Me.ReportData.DataSetName = "DsRapportBD"
		Me.ReportData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'LoadButton
		'
		Me.LoadButton.Appearance = Appearance14
		Me.LoadButton.BackColor = System.Drawing.Color.Transparent
		Me.LoadButton.ConHover = True
		Me.LoadButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LoadButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Refrescar
		Me.LoadButton.Image = Nothing
		Me.LoadButton.Location = New System.Drawing.Point(605, 15)
		Me.LoadButton.Name = "btn_cargar"
		Me.LoadButton.PressedAppearance = Appearance14
		Me.LoadButton.Size = New System.Drawing.Size(125, 37)
		Me.LoadButton.TabIndex = 14
		Me.LoadButton.Text = "CARGAR"
		Me.LoadButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LoadButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
		'
		'ExitButton
		'
		Me.ExitButton.Appearance = Appearance17
		Me.ExitButton.BackColor = System.Drawing.Color.Transparent
		Me.ExitButton.ConHover = True
		Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
		Me.ExitButton.Image = Nothing
		Me.ExitButton.Location = New System.Drawing.Point(82, 15)
		Me.ExitButton.Name = "btn_salir"
		Me.ExitButton.PressedAppearance = Appearance17
		Me.ExitButton.Size = New System.Drawing.Size(125, 37)
		Me.ExitButton.TabIndex = 11
		Me.ExitButton.Text = "SALIR"
		Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
		'
		'UltraTabSharedControlsPage1
		'
		Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
		Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
		Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(819, 595)
		'
		'ReportTabs
		'
		Appearance11.BackColor = System.Drawing.Color.White
		Me.ReportTabs.ActiveTabAppearance = Appearance11
		Me.ReportTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
		Appearance15.BackColorAlpha = Infragistics.Win.Alpha.Opaque
		Appearance15.BorderAlpha = Infragistics.Win.Alpha.Opaque
		Appearance15.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
		Appearance15.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
		Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
		Me.ReportTabs.Appearance = Appearance15
		Appearance16.BackColor = System.Drawing.Color.White
		Appearance16.BackColorAlpha = Infragistics.Win.Alpha.Opaque
		Appearance16.BorderAlpha = Infragistics.Win.Alpha.Opaque
		Appearance16.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
		Appearance16.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
		Appearance16.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
		Me.ReportTabs.ClientAreaAppearance = Appearance16
		Me.ReportTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
		Me.ReportTabs.Controls.Add(Me.UltraTabPageControl1)
		Me.ReportTabs.Location = New System.Drawing.Point(10, 10)
		Me.ReportTabs.Name = "TellaNoPestanya1"
		Me.ReportTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
		Me.ReportTabs.Size = New System.Drawing.Size(823, 625)
		Me.ReportTabs.TabIndex = 76
		Appearance13.FontData.Name = "Arial"
		Appearance13.FontData.SizeInPoints = 9.0!
		UltraTab1.Appearance = Appearance13
		UltraTab1.TabPage = Me.UltraTabPageControl1
		UltraTab1.Text = "General"
		Me.ReportTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
		Me.ReportTabs.TabStop = False
		Me.ReportTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
		'
		'BottomToolStripPanel
		'
		Me.BottomToolStripPanel.Location = New System.Drawing.Point(0, 0)
		Me.BottomToolStripPanel.Name = "BottomToolStripPanel"
		Me.BottomToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
		Me.BottomToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.BottomToolStripPanel.Size = New System.Drawing.Size(0, 0)
		'
		'TopToolStripPanel
		'
		Me.TopToolStripPanel.Location = New System.Drawing.Point(0, 0)
		Me.TopToolStripPanel.Name = "TopToolStripPanel"
		Me.TopToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
		Me.TopToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.TopToolStripPanel.Size = New System.Drawing.Size(0, 0)
		'
		'RightToolStripPanel
		'
		Me.RightToolStripPanel.Location = New System.Drawing.Point(0, 0)
		Me.RightToolStripPanel.Name = "RightToolStripPanel"
		Me.RightToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
		Me.RightToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RightToolStripPanel.Size = New System.Drawing.Size(0, 0)
		'
		'LeftToolStripPanel
		'
		Me.LeftToolStripPanel.Location = New System.Drawing.Point(0, 0)
		Me.LeftToolStripPanel.Name = "LeftToolStripPanel"
		Me.LeftToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
		Me.LeftToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.LeftToolStripPanel.Size = New System.Drawing.Size(0, 0)
		'
		'ContentPanel
		'
		Me.ContentPanel.Size = New System.Drawing.Size(150, 150)
		'
		'TypeBindingSource
		'
		Me.TypeBindingSource.DataSource = GetType(CapaUtil.DsDisenyoCondiciones.CodDescDataTable)
		'
		'DeletedReportForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(841, 704)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.KeyPreview = True
		Me.Name = "FormRapportBDBorrada"
		Me.ShowInTaskbar = False
		Me.Text = "RAPPORT "
		Me.PanelPie.ResumeLayout(False)
		Me.PanelPpal.ResumeLayout(False)
		Me.UltraTabPageControl1.ResumeLayout(False)
		Me.UltraTabPageControl1.PerformLayout()
		Me.StatusStrip.ResumeLayout(False)
		Me.StatusStrip.PerformLayout()
		Me.MovementTypeGroupBox.ResumeLayout(False)
		Me.MovementTypeGroupBox.PerformLayout()
		CType(Me.MovementTypeCombo, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox1.ResumeLayout(False)
		CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportData, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportTabs, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ReportTabs.ResumeLayout(False)
		CType(Me.TypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

    End Sub
	Friend WithEvents EndDateButton As CapaUtil.TellaNoBotonClick
	Friend WithEvents StartDateButton As CapaUtil.TellaNoBotonClick
	Friend WithEvents EndDateValue As CapaUtil.TellaNoLabelFormat
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents FechaInicial As CapaUtil.TellaNoLabelFormat
	Friend WithEvents StartDateCaption As System.Windows.Forms.Label
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents LoadButton As CapaUtil.TellaNoBotonSinFoco
	Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
	Friend WithEvents ResultGrid As CapaUtil.TellaNoGrid
	Friend WithEvents LookupBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents TecReportData As CapaDatos_Comunicaciones.DsRapportTEC
	Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents ReportTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents MovementTypeGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents LoadingStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents BottomToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents TopToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents RightToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents LeftToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents ContentPanel As System.Windows.Forms.ToolStripContentPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ReportData As CapaDatos.DsRapportBD
	Friend WithEvents GridBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents MovementTypeCombo As CapaUtil.TellaNoEditorCombo
	Friend WithEvents TypeBindingSource As System.Windows.Forms.BindingSource
End Class
