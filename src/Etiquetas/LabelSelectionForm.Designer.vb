<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LabelSelectionForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand15 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Etiqueta", -1)
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreFichero")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoEtiqueta")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodModelo")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloDescripcion")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloEspaciadoV")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloEspaciadoH")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloAltura")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloAnchura")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenInferior")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenSuperior")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenDerecho")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenIzquierdo")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelAltura")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelAnchura")
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelOrientacionVertical")
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.LabelTypeCombo = New CapaUtil.TellaNoEditorCombo()
        Me.LabelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelDesignData = New Etiquetas.DsDisenyoEtiqueta()
        Me.LabelTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelConfigData = New Etiquetas.DsConfiguracionEtiquetas()
        Me.MainLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.OptionsToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.NewLabelItem = New System.Windows.Forms.ToolStripLabel()
        Me.EditLabelItem = New System.Windows.Forms.ToolStripLabel()
        Me.DeleteLabelItem = New System.Windows.Forms.ToolStripLabel()
        Me.Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ModelsButton = New System.Windows.Forms.ToolStripButton()
        Me.Separator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpLabelItem = New System.Windows.Forms.ToolStripLabel()
        Me.Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitLabelItem = New System.Windows.Forms.ToolStripLabel()
        Me.LabelGrid = New CapaUtil.TellaNoGrid()
        Me.PanelPpal.SuspendLayout()
        CType(Me.LabelTypeCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelDesignData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelConfigData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainLayoutPanel.SuspendLayout()
        Me.OptionsToolStrip.SuspendLayout()
        CType(Me.LabelGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainLayoutPanel)
        Me.PanelPpal.Controls.Add(Me.LabelTypeCombo)
        Me.PanelPpal.Size = New System.Drawing.Size(918, 594)
        '
        'LabelTypeCombo
        '
        Appearance22.BackColor = System.Drawing.Color.White
        Appearance22.BackColorDisabled = System.Drawing.Color.White
        Me.LabelTypeCombo.Appearance = Appearance22
        Me.LabelTypeCombo.BackColor = System.Drawing.Color.White
        Me.LabelTypeCombo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LabelBindingSource, "TipoEtiqueta", True))
        Me.LabelTypeCombo.DataSource = Me.LabelTypeBindingSource
        Me.LabelTypeCombo.DisplayMember = "Descripcion"
        Me.LabelTypeCombo.Location = New System.Drawing.Point(9, 422)
        Me.LabelTypeCombo.Name = "TipoEtiquetaTellaNoEditorCombo"
        Me.LabelTypeCombo.Size = New System.Drawing.Size(45, 26)
        Me.LabelTypeCombo.TabIndex = 21
        Me.LabelTypeCombo.ValueMember = "Codigo"
        Me.LabelTypeCombo.Visible = False
        '
        'LabelBindingSource
        '
        Me.LabelBindingSource.DataMember = "Etiqueta"
        Me.LabelBindingSource.DataSource = Me.LabelDesignData
        '
        'LabelDesignData
        '
        Me.LabelDesignData.DataSetName = "DsDisenyoEtiqueta"
        Me.LabelDesignData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelTypeBindingSource
        '
        Me.LabelTypeBindingSource.DataMember = "TipoEtiqueta"
        Me.LabelTypeBindingSource.DataSource = Me.LabelConfigData
        '
        'LabelConfigData
        '
        Me.LabelConfigData.DataSetName = "DsConfiguracionEtiquetas"
        Me.LabelConfigData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MainLayoutPanel
        '
        Me.MainLayoutPanel.ColumnCount = 1
        Me.MainLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MainLayoutPanel.Controls.Add(Me.OptionsToolStrip, 0, 0)
        Me.MainLayoutPanel.Controls.Add(Me.LabelGrid, 0, 1)
        Me.MainLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainLayoutPanel.Name = "TableLayoutPanel1"
        Me.MainLayoutPanel.RowCount = 2
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.249158!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 91.75084!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayoutPanel.Size = New System.Drawing.Size(918, 594)
        Me.MainLayoutPanel.TabIndex = 3
        '
        'OptionsToolStrip
        '
        Me.OptionsToolStrip.AutoSize = False
        Me.OptionsToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.OptionsToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OptionsToolStrip.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionsToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.OptionsToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewLabelItem, Me.EditLabelItem, Me.DeleteLabelItem, Me.Separator2, Me.ModelsButton, Me.Separator3, Me.HelpLabelItem, Me.Separator1, Me.ExitLabelItem})
        Me.OptionsToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.OptionsToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.OptionsToolStrip.Name = "ToolStripOpciones"
        Me.OptionsToolStrip.Padding = New System.Windows.Forms.Padding(0)
        Me.OptionsToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.Black
        Me.OptionsToolStrip.Size = New System.Drawing.Size(918, 48)
        Me.OptionsToolStrip.TabIndex = 2
        Me.OptionsToolStrip.Text = "Salir"
        '
        'NewLabelItem
        '
        Me.NewLabelItem.AutoToolTip = True
        Me.NewLabelItem.Image = My.Resources.Resources.LabelIcon5
        Me.NewLabelItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NewLabelItem.Name = "ToolStripNuevo"
        Me.NewLabelItem.Size = New System.Drawing.Size(56, 45)
        Me.NewLabelItem.Text = "Nuevo"
        Me.NewLabelItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'EditLabelItem
        '
        Me.EditLabelItem.AutoToolTip = True
        Me.EditLabelItem.Image = My.Resources.Resources.LabelIcon4
        Me.EditLabelItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EditLabelItem.Name = "ToolStripEditar"
        Me.EditLabelItem.Size = New System.Drawing.Size(50, 45)
        Me.EditLabelItem.Text = "Editar"
        Me.EditLabelItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'DeleteLabelItem
        '
        Me.DeleteLabelItem.AutoToolTip = True
        Me.DeleteLabelItem.Image = My.Resources.Resources.LabelIcon3
        Me.DeleteLabelItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DeleteLabelItem.Name = "ToolStripEliminar"
        Me.DeleteLabelItem.Size = New System.Drawing.Size(67, 45)
        Me.DeleteLabelItem.Text = "Eliminar"
        Me.DeleteLabelItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Separator2
        '
        Me.Separator2.Name = "ToolStripSeparator2"
        Me.Separator2.Size = New System.Drawing.Size(6, 48)
        '
        'ModelsButton
        '
        Me.ModelsButton.Image = My.Resources.Resources.LabelIcon9
        Me.ModelsButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ModelsButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ModelsButton.Name = "ToolStripButtonModelos"
        Me.ModelsButton.Size = New System.Drawing.Size(74, 45)
        Me.ModelsButton.Text = "Modelos"
        Me.ModelsButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ModelsButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ModelsButton.ToolTipText = "Gestión de Modelos"
        '
        'Separator3
        '
        Me.Separator3.Name = "ToolStripSeparator3"
        Me.Separator3.Size = New System.Drawing.Size(6, 48)
        '
        'HelpLabelItem
        '
        Me.HelpLabelItem.Image = My.Resources.Resources.LabelIcon2
        Me.HelpLabelItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HelpLabelItem.Name = "ToolStripAyuda"
        Me.HelpLabelItem.Size = New System.Drawing.Size(54, 45)
        Me.HelpLabelItem.Text = "Ayuda"
        Me.HelpLabelItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Separator1
        '
        Me.Separator1.Name = "ToolStripSeparator1"
        Me.Separator1.Size = New System.Drawing.Size(6, 48)
        '
        'ExitLabelItem
        '
        Me.ExitLabelItem.Image = My.Resources.Resources.LabelIcon1
        Me.ExitLabelItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExitLabelItem.Name = "Salir"
        Me.ExitLabelItem.Size = New System.Drawing.Size(41, 45)
        Me.ExitLabelItem.Text = "Salir"
        Me.ExitLabelItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'LabelGrid
        '
        Me.LabelGrid.ArribaAbajo = False
        Me.LabelGrid.AsignarLayoutEdicion = False
        Me.LabelGrid.AsignarLayoutLectura = True
        Me.LabelGrid.BloquearEdicion = False
        Me.LabelGrid.DataSource = Me.LabelBindingSource
        UltraGridColumn47.Header.Caption = "Fichero"
        UltraGridColumn47.Header.VisiblePosition = 0
        UltraGridColumn47.Width = 108
        UltraGridColumn48.Header.Caption = "Descripción"
        UltraGridColumn48.Header.VisiblePosition = 1
        UltraGridColumn48.Width = 324
        UltraGridColumn49.EditorControl = Me.LabelTypeCombo
        UltraGridColumn49.Header.Caption = "Tipo"
        UltraGridColumn49.Header.VisiblePosition = 2
        UltraGridColumn49.Width = 198
        UltraGridColumn50.Header.VisiblePosition = 3
        UltraGridColumn50.Hidden = True
        UltraGridColumn50.Width = 24
        UltraGridColumn51.Header.Caption = "Modelo"
        UltraGridColumn51.Header.VisiblePosition = 4
        UltraGridColumn51.Width = 239
        UltraGridColumn52.Header.VisiblePosition = 5
        UltraGridColumn52.Hidden = True
        UltraGridColumn52.Width = 48
        UltraGridColumn53.Header.VisiblePosition = 6
        UltraGridColumn53.Hidden = True
        UltraGridColumn53.Width = 48
        UltraGridColumn54.Header.VisiblePosition = 7
        UltraGridColumn54.Hidden = True
        UltraGridColumn54.Width = 38
        UltraGridColumn55.Header.VisiblePosition = 8
        UltraGridColumn55.Hidden = True
        UltraGridColumn55.Width = 49
        UltraGridColumn56.Header.VisiblePosition = 9
        UltraGridColumn56.Hidden = True
        UltraGridColumn56.Width = 58
        UltraGridColumn57.Header.VisiblePosition = 10
        UltraGridColumn57.Hidden = True
        UltraGridColumn57.Width = 73
        UltraGridColumn58.Header.VisiblePosition = 11
        UltraGridColumn58.Hidden = True
        UltraGridColumn58.Width = 84
        UltraGridColumn59.Header.VisiblePosition = 12
        UltraGridColumn59.Hidden = True
        UltraGridColumn59.Width = 98
        UltraGridColumn60.Header.VisiblePosition = 13
        UltraGridColumn60.Hidden = True
        UltraGridColumn60.Width = 66
        UltraGridColumn61.Header.VisiblePosition = 14
        UltraGridColumn61.Hidden = True
        UltraGridColumn61.Width = 86
        UltraGridColumn62.Header.VisiblePosition = 15
        UltraGridColumn62.Hidden = True
        UltraGridColumn62.Width = 178
        UltraGridBand15.Columns.AddRange(New Object() {UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61, UltraGridColumn62})
        Me.LabelGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand15)
        Me.LabelGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.LabelGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.LabelGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.LabelGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance30.BackColor = System.Drawing.Color.Lavender
        Appearance30.BackColor2 = System.Drawing.Color.SlateGray
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance30.FontData.BoldAsString = "True"
        Appearance30.FontData.Name = "Arial"
        Appearance30.FontData.SizeInPoints = 9.0!
        Appearance30.ForeColor = System.Drawing.Color.Black
        Appearance30.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.LabelGrid.DisplayLayout.Override.HeaderAppearance = Appearance30
        Me.LabelGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance23.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LabelGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.Lavender
        Appearance24.ForeColor = System.Drawing.Color.Black
        Me.LabelGrid.DisplayLayout.Override.RowAppearance = Appearance24
        Appearance25.BackColor = System.Drawing.Color.Lavender
        Me.LabelGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance25
        Me.LabelGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance26.BackColor = System.Drawing.Color.SlateGray
        Appearance26.FontData.BoldAsString = "True"
        Appearance26.FontData.Name = "Arial"
        Appearance26.FontData.SizeInPoints = 9.0!
        Appearance26.ForeColor = System.Drawing.Color.White
        Me.LabelGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance26
        Me.LabelGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelGrid.Location = New System.Drawing.Point(10, 58)
        Me.LabelGrid.Margin = New System.Windows.Forms.Padding(10)
        Me.LabelGrid.Name = "EtiquetaTellaNoGrid"
        Me.LabelGrid.Size = New System.Drawing.Size(898, 526)
        Me.LabelGrid.TabIndex = 0
        '
        'LabelSelectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(918, 594)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximumSize = New System.Drawing.Size(1000, 640)
        Me.MinimumSize = New System.Drawing.Size(930, 640)
        Me.Name = "FormEtiquetaSeleccion"
        Me.Text = "SELECCIÓN DE DISEÑOS DE ETIQUETA"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.LabelTypeCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelDesignData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelConfigData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainLayoutPanel.ResumeLayout(False)
        Me.OptionsToolStrip.ResumeLayout(False)
        Me.OptionsToolStrip.PerformLayout()
        CType(Me.LabelGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LabelDesignData As Etiquetas.DsDisenyoEtiqueta
    Friend WithEvents LabelBindingSource As BindingSource
    Friend WithEvents LabelConfigData As Etiquetas.DsConfiguracionEtiquetas
    Friend WithEvents MainLayoutPanel As TableLayoutPanel
    Friend WithEvents LabelGrid As CapaUtil.TellaNoGrid
    Friend WithEvents LabelTypeBindingSource As BindingSource
    Friend WithEvents OptionsToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents NewLabelItem As ToolStripLabel
    Friend WithEvents EditLabelItem As ToolStripLabel
    Friend WithEvents DeleteLabelItem As ToolStripLabel
    Friend WithEvents Separator2 As ToolStripSeparator
    Friend WithEvents HelpLabelItem As ToolStripLabel
    Friend WithEvents Separator1 As ToolStripSeparator
    Friend WithEvents ExitLabelItem As ToolStripLabel
    Friend WithEvents ModelsButton As ToolStripButton
    Friend WithEvents Separator3 As ToolStripSeparator
    Friend WithEvents LabelTypeCombo As CapaUtil.TellaNoEditorCombo
End Class
