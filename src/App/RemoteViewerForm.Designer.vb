<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RemoteViewerForm
    Inherits CapaUtil.FormBaseVisual

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ConfiguracionUltraGrid_Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Capturador_Configuracion", -1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IP")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puerto")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Password")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RemoteViewerForm))
        Me.DsCapturador = New CapaDatos_Comunicaciones.DsCapturador()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigGrid = New CapaUtil.TellaNoGrid()
        Me.NextButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.LastButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PreviousButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FirstButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.OptionsToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.VisualizeButton = New System.Windows.Forms.ToolStripButton()
        Me.VisualizeSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ConnectionsButton = New System.Windows.Forms.ToolStripButton()
        Me.NewLabel = New System.Windows.Forms.ToolStripLabel()
        Me.EditLabel = New System.Windows.Forms.ToolStripLabel()
        Me.DeleteLabel = New System.Windows.Forms.ToolStripLabel()
        Me.DeleteSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitLabel = New System.Windows.Forms.ToolStripLabel()
        Me.StatusBar = New System.Windows.Forms.StatusStrip()
        Me.ConnectionStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        CType(Me.DsCapturador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionsToolStrip.SuspendLayout()
        Me.StatusBar.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.OptionsToolStrip)
        Me.PanelPpal.Controls.Add(Me.StatusBar)
        Me.PanelPpal.Size = New System.Drawing.Size(913, 587)
        '
        'DsCapturador
        '
        Me.DsCapturador.DataSetName = "DsCapturador"
        Me.DsCapturador.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Capturador_Configuracion"
        Me.ConfigBindingSource.DataSource = Me.DsCapturador
        '
        'ConfigGrid
        '
        Me.ConfigGrid.ArribaAbajo = False
        Me.ConfigGrid.AsignarLayoutEdicion = False
        Me.ConfigGrid.AsignarLayoutLectura = True
        Me.ConfigGrid.BloquearEdicion = True
        Me.ConfigGrid.DataSource = Me.ConfigBindingSource
        UltraGridColumn3.Header.VisiblePosition = 0
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.Caption = "Conexiones"
        UltraGridColumn4.Header.VisiblePosition = 1
        UltraGridColumn4.Width = 632
        UltraGridColumn1.Header.VisiblePosition = 2
        UltraGridColumn1.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 3
        UltraGridColumn5.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 4
        UltraGridColumn2.Hidden = True
        UltraGridColumn2.Width = 143
        ConfiguracionUltraGrid_Band_0.Columns.AddRange(New Object() {UltraGridColumn3, UltraGridColumn4, UltraGridColumn1, UltraGridColumn5, UltraGridColumn2})
        ConfiguracionUltraGrid_Band_0.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        ConfiguracionUltraGrid_Band_0.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        ConfiguracionUltraGrid_Band_0.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        ConfiguracionUltraGrid_Band_0.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        ConfiguracionUltraGrid_Band_0.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        ConfiguracionUltraGrid_Band_0.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        ConfiguracionUltraGrid_Band_0.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        ConfiguracionUltraGrid_Band_0.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        ConfiguracionUltraGrid_Band_0.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        ConfiguracionUltraGrid_Band_0.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        ConfiguracionUltraGrid_Band_0.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        ConfiguracionUltraGrid_Band_0.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ConfigGrid.DisplayLayout.BandsSerializer.Add(ConfiguracionUltraGrid_Band_0)
        Me.ConfigGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ConfigGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.ConfigGrid.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.ConfigGrid.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Me.ConfigGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ConfigGrid.DisplayLayout.Override.BorderStyleRowSelector = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ConfigGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Appearance3.BackColor2 = System.Drawing.Color.SlateGray
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Appearance3.ForeColor = System.Drawing.Color.Black
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ConfigGrid.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.ConfigGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ConfigGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance4
        Appearance1.BackColor = System.Drawing.Color.Lavender
        Appearance1.ForeColor = System.Drawing.Color.Black
        Me.ConfigGrid.DisplayLayout.Override.RowAppearance = Appearance1
        Appearance5.BackColor = System.Drawing.Color.Lavender
        Me.ConfigGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance5
        Me.ConfigGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ConfigGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ConfigGrid.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ConfigGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ConfigGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.GroupByRowsFooter
        Appearance8.BackColor = System.Drawing.Color.SlateGray
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Appearance8.ForeColor = System.Drawing.Color.White
        Me.ConfigGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance8
        Me.ConfigGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ConfigGrid.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfigGrid.Location = New System.Drawing.Point(6, 17)
        Me.ConfigGrid.Name = "ConfiguracionUltraGrid"
        Me.ConfigGrid.Size = New System.Drawing.Size(671, 529)
        Me.ConfigGrid.TabIndex = 19
        '
        'NextButton
        '
        Me.NextButton.Appearance = Appearance2
        Me.NextButton.BackColor = System.Drawing.Color.Transparent
        Me.NextButton.ConHover = True
        Me.NextButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NextButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.NextButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaAbajo
        Me.NextButton.Image = Nothing
        Me.NextButton.Location = New System.Drawing.Point(684, 442)
        Me.NextButton.Name = "ZBotonSiguiente"
        Me.NextButton.PressedAppearance = Appearance2
        Me.NextButton.Size = New System.Drawing.Size(52, 49)
        Me.NextButton.TabIndex = 33
        Me.NextButton.Text = Nothing
        Me.NextButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NextButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'LastButton
        '
        Me.LastButton.Appearance = Appearance9
        Me.LastButton.BackColor = System.Drawing.Color.Transparent
        Me.LastButton.ConHover = True
        Me.LastButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LastButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.LastButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.LastButton.Image = Nothing
        Me.LastButton.Location = New System.Drawing.Point(684, 497)
        Me.LastButton.Name = "ZBotonUltimo"
        Me.LastButton.PressedAppearance = Appearance9
        Me.LastButton.Size = New System.Drawing.Size(52, 49)
        Me.LastButton.TabIndex = 32
        Me.LastButton.Text = Nothing
        Me.LastButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LastButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ultimo
        '
        'PreviousButton
        '
        Me.PreviousButton.Appearance = Appearance10
        Me.PreviousButton.BackColor = System.Drawing.Color.Transparent
        Me.PreviousButton.ConHover = True
        Me.PreviousButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PreviousButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.PreviousButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArriba
        Me.PreviousButton.Image = Nothing
        Me.PreviousButton.Location = New System.Drawing.Point(684, 79)
        Me.PreviousButton.Name = "ZBotonAnterior"
        Me.PreviousButton.PressedAppearance = Appearance10
        Me.PreviousButton.Size = New System.Drawing.Size(52, 49)
        Me.PreviousButton.TabIndex = 31
        Me.PreviousButton.Text = Nothing
        Me.PreviousButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PreviousButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'FirstButton
        '
        Me.FirstButton.Appearance = Appearance7
        Me.FirstButton.BackColor = System.Drawing.Color.Transparent
        Me.FirstButton.ConHover = True
        Me.FirstButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FirstButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.FirstButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me.FirstButton.Image = Nothing
        Me.FirstButton.Location = New System.Drawing.Point(684, 17)
        Me.FirstButton.Name = "ZBotonPrimero"
        Me.FirstButton.PressedAppearance = Appearance7
        Me.FirstButton.Size = New System.Drawing.Size(52, 49)
        Me.FirstButton.TabIndex = 30
        Me.FirstButton.Text = Nothing
        Me.FirstButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FirstButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'OptionsToolStrip
        '
        Me.OptionsToolStrip.AutoSize = False
        Me.OptionsToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.OptionsToolStrip.CanOverflow = False
        Me.OptionsToolStrip.Dock = System.Windows.Forms.DockStyle.Right
        Me.OptionsToolStrip.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionsToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.OptionsToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VisualizeButton, Me.VisualizeSeparator, Me.ConnectionsButton, Me.NewLabel, Me.EditLabel, Me.DeleteLabel, Me.DeleteSeparator, Me.HelpLabel, Me.ToolStripSeparator1, Me.ExitLabel})
        Me.OptionsToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.OptionsToolStrip.Location = New System.Drawing.Point(745, 0)
        Me.OptionsToolStrip.Name = "ToolStripOpciones"
        Me.OptionsToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.OptionsToolStrip.Size = New System.Drawing.Size(168, 565)
        Me.OptionsToolStrip.TabIndex = 22
        Me.OptionsToolStrip.Text = "Salir"
        '
        'VisualizeButton
        '
        Me.VisualizeButton.BackColor = System.Drawing.Color.Transparent
        Me.VisualizeButton.ForeColor = System.Drawing.Color.Black
        Me.VisualizeButton.Image = My.Resources.Resources.Image02
        Me.VisualizeButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.VisualizeButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.VisualizeButton.Margin = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.VisualizeButton.Name = "ToolStripButtonVisualizarImg"
        Me.VisualizeButton.Size = New System.Drawing.Size(166, 57)
        Me.VisualizeButton.Text = "Visualizar"
        Me.VisualizeButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.VisualizeButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'VisualizeSeparator
        '
        Me.VisualizeSeparator.Margin = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.VisualizeSeparator.Name = "ToolStripSeparator3"
        Me.VisualizeSeparator.Size = New System.Drawing.Size(166, 6)
        '
        'ConnectionsButton
        '
        Me.ConnectionsButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ConnectionsButton.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConnectionsButton.Image = CType(resources.GetObject("ToolStripButtonConexiones.Image"), System.Drawing.Image)
        Me.ConnectionsButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ConnectionsButton.Margin = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.ConnectionsButton.Name = "ToolStripButtonConexiones"
        Me.ConnectionsButton.Size = New System.Drawing.Size(166, 28)
        Me.ConnectionsButton.Text = "Conexiones"
        '
        'NewLabel
        '
        Me.NewLabel.AutoToolTip = True
        Me.NewLabel.Image = My.Resources.Resources.Image09
        Me.NewLabel.Margin = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.NewLabel.Name = "ToolStripNuevo"
        Me.NewLabel.Size = New System.Drawing.Size(166, 37)
        Me.NewLabel.Text = "Nuevo"
        Me.NewLabel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.NewLabel.Visible = False
        '
        'EditLabel
        '
        Me.EditLabel.AutoToolTip = True
        Me.EditLabel.Image = My.Resources.Resources.Image07
        Me.EditLabel.Margin = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.EditLabel.Name = "ToolStripEditar"
        Me.EditLabel.Size = New System.Drawing.Size(166, 37)
        Me.EditLabel.Text = "Editar"
        Me.EditLabel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.EditLabel.Visible = False
        '
        'DeleteLabel
        '
        Me.DeleteLabel.AutoToolTip = True
        Me.DeleteLabel.Image = My.Resources.Resources.Image06
        Me.DeleteLabel.Margin = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.DeleteLabel.Name = "ToolStripEliminar"
        Me.DeleteLabel.Size = New System.Drawing.Size(166, 37)
        Me.DeleteLabel.Text = "Eliminar"
        Me.DeleteLabel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.DeleteLabel.Visible = False
        '
        'DeleteSeparator
        '
        Me.DeleteSeparator.Margin = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.DeleteSeparator.Name = "ToolStripSeparator2"
        Me.DeleteSeparator.Size = New System.Drawing.Size(166, 6)
        '
        'HelpLabel
        '
        Me.HelpLabel.Image = My.Resources.Resources.Image04
        Me.HelpLabel.Margin = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.HelpLabel.Name = "ToolStripAyuda"
        Me.HelpLabel.Size = New System.Drawing.Size(166, 37)
        Me.HelpLabel.Text = "Ayuda"
        Me.HelpLabel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Margin = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(166, 6)
        '
        'ExitLabel
        '
        Me.ExitLabel.Image = My.Resources.Resources.Image03
        Me.ExitLabel.Margin = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.ExitLabel.Name = "Salir"
        Me.ExitLabel.Size = New System.Drawing.Size(166, 37)
        Me.ExitLabel.Text = "Salir"
        Me.ExitLabel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'StatusBar
        '
        Me.StatusBar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConnectionStatusLabel})
        Me.StatusBar.Location = New System.Drawing.Point(0, 565)
        Me.StatusBar.Name = "StatusStrip1"
        Me.StatusBar.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusBar.Size = New System.Drawing.Size(913, 22)
        Me.StatusBar.SizingGrip = False
        Me.StatusBar.TabIndex = 35
        Me.StatusBar.Text = "StatusStrip1"
        '
        'ConnectionStatusLabel
        '
        Me.ConnectionStatusLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ConnectionStatusLabel.Name = "ToolStripStatusLabelConectar"
        Me.ConnectionStatusLabel.Size = New System.Drawing.Size(0, 17)
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ConfigGrid)
        Me.Panel1.Controls.Add(Me.NextButton)
        Me.Panel1.Controls.Add(Me.FirstButton)
        Me.Panel1.Controls.Add(Me.PreviousButton)
        Me.Panel1.Controls.Add(Me.LastButton)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(745, 565)
        Me.Panel1.TabIndex = 36
        '
        'RemoteViewerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(913, 587)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(420, 340)
        Me.Name = "FormCapturador"
        Me.Text = "Visualizador Remoto"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.DsCapturador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsToolStrip.ResumeLayout(False)
        Me.OptionsToolStrip.PerformLayout()
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsCapturador As CapaDatos_Comunicaciones.DsCapturador
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigGrid As CapaUtil.TellaNoGrid
    Friend WithEvents NextButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LastButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PreviousButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FirstButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents OptionsToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents NewLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents EditLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DeleteLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DeleteSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents VisualizeButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents VisualizeSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ConnectionsButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents ConnectionStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
