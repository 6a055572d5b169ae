<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SerialNumberHistoryForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("NSerie_Cabecera", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_NSerie_Lineas_NSerie_Cabecera")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_NSerie_Lineas_NSerie_Cabecera", 0)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Id")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Movimiento")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie_Alba")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Linea")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Alma_Ent")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Alma_Sal")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Signo")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Articulo = New CapaUtil.TellaNoEditorNumerico()
        Me.ArticleCodeLabel = New System.Windows.Forms.Label()
        Me.SearchArticleButton = New CapaUtil.TellaNoBotonClick()
        Me.ArticleDescriptionLabel = New System.Windows.Forms.Label()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ViewMovementsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.SearchNumbersOption = New CapaUtil.TellaNoEditorOption()
        Me.SearchTypeOption = New CapaUtil.TellaNoEditorOption()
        Me.SerialNumberEditor = New CapaUtil.TellaNoEditorTexto()
        Me.SerialNumberLabel = New System.Windows.Forms.Label()
        Me.SearchSerialButton = New CapaUtil.TellaNoBotonClick()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.GridNSerie = New CapaUtil.TellaNoGrid()
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SerialDataSet = New CapaDatos_Stocks.DsNSerie()
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.Articulo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.SearchNumbersOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialNumberEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContentPanel.SuspendLayout()
        CType(Me.GridNSerie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ViewMovementsButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 657)
        Me.PanelPie.Size = New System.Drawing.Size(1010, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ContentPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(1010, 726)
        Me.PanelPpal.Controls.SetChildIndex(Me.ContentPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Articulo
        '
        Me.Articulo.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Articulo.Location = New System.Drawing.Point(138, 18)
        Me.Articulo.Name = "Articulo"
        Me.Articulo.Size = New System.Drawing.Size(163, 22)
        Me.Articulo.TabIndex = 0
        Me.Articulo.Value = Nothing
        '
        'ArticleCodeLabel
        '
        Me.ArticleCodeLabel.AutoSize = True
        Me.ArticleCodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleCodeLabel.Location = New System.Drawing.Point(30, 22)
        Me.ArticleCodeLabel.Name = "Fecha_CaducidadLabel"
        Me.ArticleCodeLabel.Size = New System.Drawing.Size(93, 15)
        Me.ArticleCodeLabel.TabIndex = 23
        Me.ArticleCodeLabel.Text = "Código Artículo"
        '
        'SearchArticleButton
        '
        Me.SearchArticleButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchArticleButton.CausesValidation = False
        Me.SearchArticleButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchArticleButton.Location = New System.Drawing.Point(307, 18)
        Me.SearchArticleButton.Name = "BuscarArticulo"
        Me.SearchArticleButton.Size = New System.Drawing.Size(43, 22)
        Me.SearchArticleButton.TabIndex = 53
        Me.SearchArticleButton.TabStop = False
        Me.SearchArticleButton.Text = ". . ."
        Me.SearchArticleButton.UseVisualStyleBackColor = False
        '
        'ArticleDescriptionLabel
        '
        Me.ArticleDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleDescriptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ArticleDescriptionLabel.Location = New System.Drawing.Point(356, 18)
        Me.ArticleDescriptionLabel.Name = "DescArticulo"
        Me.ArticleDescriptionLabel.Size = New System.Drawing.Size(412, 22)
        Me.ArticleDescriptionLabel.TabIndex = 54
        Me.ArticleDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance4
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(417, 16)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance4
        Me.HelpButton.Size = New System.Drawing.Size(173, 34)
        Me.HelpButton.TabIndex = 70
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ViewMovementsButton
        '
        Me.ViewMovementsButton.Appearance = Appearance5
        Me.ViewMovementsButton.BackColor = System.Drawing.Color.Transparent
        Me.ViewMovementsButton.ConHover = True
        Me.ViewMovementsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ViewMovementsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewMovementsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ViewMovementsButton.Image = Nothing
        Me.ViewMovementsButton.Location = New System.Drawing.Point(764, 16)
        Me.ViewMovementsButton.Name = "ConsultarMov"
        Me.ViewMovementsButton.PressedAppearance = Appearance5
        Me.ViewMovementsButton.Size = New System.Drawing.Size(173, 34)
        Me.ViewMovementsButton.TabIndex = 69
        Me.ViewMovementsButton.Text = "Consultar Movimiento"
        Me.ViewMovementsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ViewMovementsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(71, 16)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.PressedAppearance = Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(173, 34)
        Me.ExitButton.TabIndex = 67
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.SearchNumbersOption)
        Me.Panel2.Controls.Add(Me.SearchTypeOption)
        Me.Panel2.Controls.Add(Me.SerialNumberEditor)
        Me.Panel2.Controls.Add(Me.SerialNumberLabel)
        Me.Panel2.Controls.Add(Me.SearchSerialButton)
        Me.Panel2.Controls.Add(Me.Articulo)
        Me.Panel2.Controls.Add(Me.ArticleCodeLabel)
        Me.Panel2.Controls.Add(Me.SearchArticleButton)
        Me.Panel2.Controls.Add(Me.ArticleDescriptionLabel)
        Me.Panel2.Location = New System.Drawing.Point(10, 13)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(973, 128)
        Me.Panel2.TabIndex = 66
        '
        'SearchNumbersOption
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.SearchNumbersOption.Appearance = Appearance6
        Me.SearchNumbersOption.BackColor = System.Drawing.Color.Transparent
        Me.SearchNumbersOption.BloquearEdicion = False
        Me.SearchNumbersOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.SearchNumbersOption.CheckedIndex = 0
        Me.SearchNumbersOption.ItemAppearance = Appearance7
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Todos"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Números Activos"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Números NO Activos"
        Me.SearchNumbersOption.Items.Add(ValueListItem1)
        Me.SearchNumbersOption.Items.Add(ValueListItem2)
        Me.SearchNumbersOption.Items.Add(ValueListItem3)
        Me.SearchNumbersOption.ItemSpacingVertical = 5
        Me.SearchNumbersOption.Location = New System.Drawing.Point(800, 53)
        Me.SearchNumbersOption.Name = "BuscarNumeros"
        Me.SearchNumbersOption.Size = New System.Drawing.Size(140, 59)
        Me.SearchNumbersOption.TabIndex = 399
        Me.SearchNumbersOption.Text = "Todos"
        Me.SearchNumbersOption.ValueMember = "1"
        '
        'SearchTypeOption
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Me.SearchTypeOption.Appearance = Appearance8
        Me.SearchTypeOption.BackColor = System.Drawing.Color.Transparent
        Me.SearchTypeOption.BloquearEdicion = False
        Me.SearchTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.SearchTypeOption.CheckedIndex = 0
        Me.SearchTypeOption.ItemAppearance = Appearance9
        ValueListItem4.DataValue = 1
        ValueListItem4.DisplayText = "Que empiece por"
        ValueListItem5.DataValue = 2
        ValueListItem5.DisplayText = "Que contenga"
        ValueListItem6.DataValue = 3
        ValueListItem6.DisplayText = "Que acabe por"
        Me.SearchTypeOption.Items.Add(ValueListItem4)
        Me.SearchTypeOption.Items.Add(ValueListItem5)
        Me.SearchTypeOption.Items.Add(ValueListItem6)
        Me.SearchTypeOption.ItemSpacingVertical = 5
        Me.SearchTypeOption.Location = New System.Drawing.Point(400, 53)
        Me.SearchTypeOption.Name = "TipoBusqueda"
        Me.SearchTypeOption.Size = New System.Drawing.Size(139, 59)
        Me.SearchTypeOption.TabIndex = 398
        Me.SearchTypeOption.Text = "Que empiece por"
        Me.SearchTypeOption.ValueMember = "1"
        '
        'SerialNumberEditor
        '
        Me.SerialNumberEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SerialNumberEditor.Location = New System.Drawing.Point(138, 75)
        Me.SerialNumberEditor.Name = "NSerie"
        Me.SerialNumberEditor.Size = New System.Drawing.Size(212, 22)
        Me.SerialNumberEditor.TabIndex = 70
        '
        'SerialNumberLabel
        '
        Me.SerialNumberLabel.AutoSize = True
        Me.SerialNumberLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerialNumberLabel.Location = New System.Drawing.Point(30, 79)
        Me.SerialNumberLabel.Name = "Label6"
        Me.SerialNumberLabel.Size = New System.Drawing.Size(102, 15)
        Me.SerialNumberLabel.TabIndex = 72
        Me.SerialNumberLabel.Text = "Número de Serie"
        '
        'SearchSerialButton
        '
        Me.SearchSerialButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchSerialButton.CausesValidation = False
        Me.SearchSerialButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchSerialButton.Location = New System.Drawing.Point(800, 18)
        Me.SearchSerialButton.Name = "Buscar"
        Me.SearchSerialButton.Size = New System.Drawing.Size(140, 22)
        Me.SearchSerialButton.TabIndex = 69
        Me.SearchSerialButton.TabStop = False
        Me.SearchSerialButton.Text = "Buscar N. Serie"
        Me.SearchSerialButton.UseVisualStyleBackColor = True
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Controls.Add(Me.GridNSerie)
        Me.ContentPanel.Controls.Add(Me.Panel2)
        Me.ContentPanel.Location = New System.Drawing.Point(5, 7)
        Me.ContentPanel.Name = "Panel3"
        Me.ContentPanel.Size = New System.Drawing.Size(1005, 678)
        Me.ContentPanel.TabIndex = 23
        '
        'GridNSerie
        '
        Me.GridNSerie.ArribaAbajo = False
        Me.GridNSerie.AsignarLayoutEdicion = False
        Me.GridNSerie.AsignarLayoutLectura = True
        Me.GridNSerie.BloquearEdicion = False
        Me.GridNSerie.DataSource = Me.HeaderBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 73
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
        UltraGridColumn6.Header.VisiblePosition = 0
        UltraGridColumn6.Width = 78
        UltraGridColumn7.Header.VisiblePosition = 1
        UltraGridColumn8.Header.VisiblePosition = 2
        UltraGridColumn9.Header.VisiblePosition = 3
        UltraGridColumn10.Header.VisiblePosition = 4
        UltraGridColumn11.Header.VisiblePosition = 5
        UltraGridColumn12.Header.VisiblePosition = 6
        UltraGridColumn13.Header.VisiblePosition = 7
        UltraGridColumn14.Header.VisiblePosition = 8
        UltraGridColumn15.Header.VisiblePosition = 9
        UltraGridColumn16.Header.VisiblePosition = 10
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16})
        Me.GridNSerie.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridNSerie.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.GridNSerie.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance10.BackColor = System.Drawing.Color.Lavender
        Appearance10.BackColor2 = System.Drawing.Color.SlateGray
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 9.0!
        Appearance10.ForeColor = System.Drawing.Color.Black
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridNSerie.DisplayLayout.Override.HeaderAppearance = Appearance10
        Me.GridNSerie.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridNSerie.DisplayLayout.Override.RowAlternateAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.Lavender
        Appearance12.ForeColor = System.Drawing.Color.Black
        Me.GridNSerie.DisplayLayout.Override.RowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.Lavender
        Me.GridNSerie.DisplayLayout.Override.RowSelectorAppearance = Appearance13
        Me.GridNSerie.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance14.BackColor = System.Drawing.Color.SlateGray
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 9.0!
        Appearance14.ForeColor = System.Drawing.Color.White
        Me.GridNSerie.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance14
        Me.GridNSerie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridNSerie.Location = New System.Drawing.Point(10, 147)
        Me.GridNSerie.Name = "GridNSerie"
        Me.GridNSerie.Size = New System.Drawing.Size(973, 488)
        Me.GridNSerie.TabIndex = 66
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "NSerie_Cabecera"
        Me.HeaderBindingSource.DataSource = Me.SerialDataSet
        '
        'SerialDataSet
        '
        Me.SerialDataSet.DataSetName = "DsNSerie"
        Me.SerialDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "NSerie_Lineas"
        Me.LinesBindingSource.DataSource = Me.SerialDataSet
        '
        'SerialNumberHistoryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1010, 726)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormSeguimientoNSerie"
        Me.Text = "HISTÓRICO NÚMERO DE SERIE"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.Articulo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.SearchNumbersOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialNumberEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContentPanel.ResumeLayout(False)
        CType(Me.GridNSerie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Articulo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ArticleCodeLabel As System.Windows.Forms.Label
    Friend WithEvents SearchArticleButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ArticleDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents ViewMovementsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SearchSerialButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SerialNumberLabel As System.Windows.Forms.Label
    Friend WithEvents SerialNumberEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SerialDataSet As CapaDatos_Stocks.DsNSerie
    Friend WithEvents SearchTypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents GridNSerie As CapaUtil.TellaNoGrid
    Friend WithEvents HeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SearchNumbersOption As CapaUtil.TellaNoEditorOption

End Class
