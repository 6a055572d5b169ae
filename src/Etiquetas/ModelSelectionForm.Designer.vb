<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ModelSelectionForm
  Inherits CapaUtil.FormBaseVisual

  'Requerido por el Diseñador de Windows Forms
  Private components As System.ComponentModel.IContainer

  'Desarrollado por el Diseñador de Windows Forms
  'Debe modificarse usando el Diseñador de Windows Forms.  
  'No lo modifique con el editor de código.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Modelo", -1)
    Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
    Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
    Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EtiquetaEspaciadoV")
    Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EtiquetaEspaciadoH")
    Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EtiquetaAltura")
    Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EtiquetaAnchura")
    Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelOrientacionVertical")
    Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelAltura")
    Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelAnchura")
    Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenInferior")
    Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenSuperior")
    Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenDerecho")
    Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenIzquierdo")
    Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Me.LayoutPanel = New System.Windows.Forms.TableLayoutPanel()
    Me.ModelGrid = New CapaUtil.TellaNoGrid()
    Me.ModelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.LabelConfigDataSet = New Etiquetas.DsConfiguracionEtiquetas()
    Me.OptionsToolStrip = New CapaUtil.TellaNoToolStrip()
    Me.FirstSeparator = New System.Windows.Forms.ToolStripSeparator()
    Me.SecondSeparator = New System.Windows.Forms.ToolStripSeparator()
    Me.NewLabel = New System.Windows.Forms.ToolStripLabel()
    Me.EditLabel = New System.Windows.Forms.ToolStripLabel()
    Me.DeleteLabel = New System.Windows.Forms.ToolStripLabel()
    Me.HelpLabel = New System.Windows.Forms.ToolStripLabel()
    Me.ExitLabel = New System.Windows.Forms.ToolStripLabel()
    Me.PanelPpal.SuspendLayout()
    Me.LayoutPanel.SuspendLayout()
    CType(Me.ModelGrid, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ModelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LabelConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.OptionsToolStrip.SuspendLayout()
    Me.SuspendLayout()
    '
    'PanelPpal
    '
    Me.PanelPpal.Controls.Add(Me.LayoutPanel)
    Me.PanelPpal.Size = New System.Drawing.Size(930, 594)
    '
    'LayoutPanel
    '
    Me.LayoutPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(225, Byte), Integer))
    Me.LayoutPanel.ColumnCount = 1
    Me.LayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.LayoutPanel.Controls.Add(Me.ModelGrid, 0, 1)
    Me.LayoutPanel.Controls.Add(Me.OptionsToolStrip, 0, 0)
    Me.LayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
    Me.LayoutPanel.Location = New System.Drawing.Point(0, 0)
    Me.LayoutPanel.Name = "TableLayoutPanel1"
    Me.LayoutPanel.RowCount = 2
    Me.LayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.20408!))
    Me.LayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 89.79592!))
    Me.LayoutPanel.Size = New System.Drawing.Size(930, 594)
    Me.LayoutPanel.TabIndex = 3
    '
    'ModelGrid
    '
    Me.ModelGrid.ArribaAbajo = False
    Me.ModelGrid.AsignarLayoutEdicion = False
    Me.ModelGrid.AsignarLayoutLectura = True
    Me.ModelGrid.BloquearEdicion = False
    Me.ModelGrid.DataSource = Me.ModelBindingSource
    UltraGridColumn7.Header.VisiblePosition = 0
    UltraGridColumn8.Header.VisiblePosition = 1
    UltraGridColumn9.Header.VisiblePosition = 2
    UltraGridColumn10.Header.VisiblePosition = 3
    UltraGridColumn11.Header.VisiblePosition = 4
    UltraGridColumn12.Header.VisiblePosition = 5
    UltraGridColumn13.Header.VisiblePosition = 6
    UltraGridColumn14.Header.VisiblePosition = 7
    UltraGridColumn15.Header.VisiblePosition = 8
    UltraGridColumn16.Header.VisiblePosition = 9
    UltraGridColumn17.Header.VisiblePosition = 10
    UltraGridColumn18.Header.VisiblePosition = 11
    UltraGridColumn19.Header.VisiblePosition = 12
    UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19})
    Me.ModelGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
    Me.ModelGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
    Me.ModelGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
    Me.ModelGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
    Me.ModelGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
    Appearance10.BackColor = System.Drawing.Color.Lavender
    Appearance10.BackColor2 = System.Drawing.Color.SlateGray
    Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance10.FontData.BoldAsString = "True"
    Appearance10.FontData.Name = "Arial"
    Appearance10.FontData.SizeInPoints = 9.0!
    Appearance10.ForeColor = System.Drawing.Color.Black
    Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
    Me.ModelGrid.DisplayLayout.Override.HeaderAppearance = Appearance10
    Me.ModelGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
    Appearance11.BackColor = System.Drawing.Color.LightSteelBlue
    Me.ModelGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance11
    Appearance12.BackColor = System.Drawing.Color.Lavender
    Appearance12.ForeColor = System.Drawing.Color.Black
    Me.ModelGrid.DisplayLayout.Override.RowAppearance = Appearance12
    Appearance13.BackColor = System.Drawing.Color.Lavender
    Me.ModelGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance13
    Me.ModelGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
    Appearance14.BackColor = System.Drawing.Color.SlateGray
    Appearance14.FontData.BoldAsString = "True"
    Appearance14.FontData.Name = "Arial"
    Appearance14.FontData.SizeInPoints = 9.0!
    Appearance14.ForeColor = System.Drawing.Color.White
    Me.ModelGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance14
    Me.ModelGrid.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ModelGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
    Me.ModelGrid.Location = New System.Drawing.Point(10, 70)
    Me.ModelGrid.Margin = New System.Windows.Forms.Padding(10)
    Me.ModelGrid.Name = "ModeloEtiquetaTellaNoGrid"
    Me.ModelGrid.Size = New System.Drawing.Size(910, 514)
    Me.ModelGrid.TabIndex = 21
    '
    'ModelBindingSource
    '
    Me.ModelBindingSource.DataMember = "Modelo"
    Me.ModelBindingSource.DataSource = Me.LabelConfigDataSet
    '
    'LabelConfigDataSet
    '
    Me.LabelConfigDataSet.DataSetName = "DsConfiguracionEtiquetas"
    Me.LabelConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'OptionsToolStrip
    '
    Me.OptionsToolStrip.AutoSize = False
    Me.OptionsToolStrip.BackColor = System.Drawing.Color.Transparent
    Me.OptionsToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.OptionsToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
    Me.OptionsToolStrip.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OptionsToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
    Me.OptionsToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewLabel, Me.EditLabel, Me.DeleteLabel, Me.FirstSeparator, Me.HelpLabel, Me.SecondSeparator, Me.ExitLabel})
    Me.OptionsToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
    Me.OptionsToolStrip.Location = New System.Drawing.Point(0, 5)
    Me.OptionsToolStrip.Margin = New System.Windows.Forms.Padding(0, 5, 0, 0)
    Me.OptionsToolStrip.Name = "ToolStripOpciones"
    Me.OptionsToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.Azul
    Me.OptionsToolStrip.Size = New System.Drawing.Size(930, 55)
    Me.OptionsToolStrip.TabIndex = 2
    Me.OptionsToolStrip.Text = "Salir"
    '
    'FirstSeparator
    '
    Me.FirstSeparator.Name = "ToolStripSeparator1"
    Me.FirstSeparator.Size = New System.Drawing.Size(6, 55)
    Me.FirstSeparator.Visible = False
    '
    'SecondSeparator
    '
    Me.SecondSeparator.Name = "ToolStripSeparator2"
    Me.SecondSeparator.Size = New System.Drawing.Size(6, 55)
    '
    'NewLabel
    '
    Me.NewLabel.AutoToolTip = True
    Me.NewLabel.Image = Global.Etiquetas.My.Resources.Resources.LabelIcon5
    Me.NewLabel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.NewLabel.Name = "ToolStripNuevo"
    Me.NewLabel.Size = New System.Drawing.Size(56, 52)
    Me.NewLabel.Text = "Nuevo"
    Me.NewLabel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    '
    'EditLabel
    '
    Me.EditLabel.AutoToolTip = True
    Me.EditLabel.Image = Global.Etiquetas.My.Resources.Resources.LabelIcon4
    Me.EditLabel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.EditLabel.Name = "ToolStripEditar"
    Me.EditLabel.Size = New System.Drawing.Size(50, 52)
    Me.EditLabel.Text = "Editar"
    Me.EditLabel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    '
    'DeleteLabel
    '
    Me.DeleteLabel.AutoToolTip = True
    Me.DeleteLabel.Image = Global.Etiquetas.My.Resources.Resources.LabelIcon3
    Me.DeleteLabel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.DeleteLabel.Name = "ToolStripEliminar"
    Me.DeleteLabel.Size = New System.Drawing.Size(67, 52)
    Me.DeleteLabel.Text = "Eliminar"
    Me.DeleteLabel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    '
    'HelpLabel
    '
    Me.HelpLabel.Image = Global.Etiquetas.My.Resources.Resources.LabelIcon2
    Me.HelpLabel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HelpLabel.Name = "ToolStripLabel1"
    Me.HelpLabel.Size = New System.Drawing.Size(54, 52)
    Me.HelpLabel.Text = "Ayuda"
    Me.HelpLabel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.HelpLabel.Visible = False
    '
    'ExitLabel
    '
    Me.ExitLabel.Image = Global.Etiquetas.My.Resources.Resources.LabelIcon1
    Me.ExitLabel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.ExitLabel.Name = "Salir"
    Me.ExitLabel.Size = New System.Drawing.Size(41, 52)
    Me.ExitLabel.Text = "Salir"
    Me.ExitLabel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    '
    'FormModeloSeleccion
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(930, 594)
    Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Margin = New System.Windows.Forms.Padding(4)
    Me.MaximumSize = New System.Drawing.Size(1000, 640)
    Me.MinimumSize = New System.Drawing.Size(900, 640)
    Me.Name = "FormModeloSeleccion"
    Me.Text = "MODELOS"
    Me.PanelPpal.ResumeLayout(False)
    Me.LayoutPanel.ResumeLayout(False)
    CType(Me.ModelGrid, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ModelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LabelConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    Me.OptionsToolStrip.ResumeLayout(False)
    Me.OptionsToolStrip.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents LayoutPanel As TableLayoutPanel
  Friend WithEvents OptionsToolStrip As CapaUtil.TellaNoToolStrip
  Friend WithEvents NewLabel As ToolStripLabel
  Friend WithEvents EditLabel As ToolStripLabel
  Friend WithEvents DeleteLabel As ToolStripLabel
  Friend WithEvents ExitLabel As ToolStripLabel
  Friend WithEvents ModelGrid As CapaUtil.TellaNoGrid
  Friend WithEvents LabelConfigDataSet As Etiquetas.DsConfiguracionEtiquetas
  Friend WithEvents HelpLabel As ToolStripLabel
  Friend WithEvents FirstSeparator As ToolStripSeparator
  Friend WithEvents SecondSeparator As ToolStripSeparator
  Friend WithEvents ModelBindingSource As BindingSource
End Class
