<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TerminalSelectionPage
    Inherits System.Windows.Forms.UserControl

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents TerminalCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TerminalDescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TerminalPanel As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ReferenceTerminalsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ReferenceTerminalsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CreationTypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents ExistingTerminalsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ExistingTerminalsLabel As System.Windows.Forms.Label
    Friend WithEvents ExistingTerminalsBindingSource As System.Windows.Forms.BindingSource

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CodDesc", -1)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CodDesc", -1)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.TerminalLabel = New System.Windows.Forms.Label()
        Me.TerminalCodeTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TerminalDescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.TerminalPanel = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ReferenceTerminalsGrid = New CapaUtil.TellaNoGrid()
        Me.ReferenceTerminalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CreationTypeOption = New CapaUtil.TellaNoEditorOption()
        Me.ExistingTerminalsGrid = New CapaUtil.TellaNoGrid()
        Me.ExistingTerminalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExistingTerminalsLabel = New System.Windows.Forms.Label()
        Me.TerminalPanel.SuspendLayout()
        CType(Me.ReferenceTerminalsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReferenceTerminalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreationTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExistingTerminalsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExistingTerminalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Location = New System.Drawing.Point(24, 15)
        Me.TitleLabel.Name = "LabelTitulo"
        Me.TitleLabel.Size = New System.Drawing.Size(44, 18)
        Me.TitleLabel.TabIndex = 7
        Me.TitleLabel.Text = "Titulo"
        '
        'TerminalLabel
        '
        Me.TerminalLabel.AutoSize = True
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(3, 13)
        Me.TerminalLabel.Name = "LabelNombreMaquina"
        Me.TerminalLabel.Size = New System.Drawing.Size(149, 19)
        Me.TerminalLabel.TabIndex = 6
        Me.TerminalLabel.Text = "Terminal a Asignar"
        '
        'TerminalCodeTextBox
        '
        Me.TerminalCodeTextBox.Location = New System.Drawing.Point(113, 64)
        Me.TerminalCodeTextBox.Name = "TextBoxCodTerminalAAsignar"
        Me.TerminalCodeTextBox.Size = New System.Drawing.Size(83, 26)
        Me.TerminalCodeTextBox.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 67)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 18)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Código"
        '
        'TerminalDescriptionTextBox
        '
        Me.TerminalDescriptionTextBox.Location = New System.Drawing.Point(113, 106)
        Me.TerminalDescriptionTextBox.Name = "TextBoxDescTerminalAAsignar"
        Me.TerminalDescriptionTextBox.Size = New System.Drawing.Size(260, 26)
        Me.TerminalDescriptionTextBox.TabIndex = 9
        '
        'TerminalPanel
        '
        Me.TerminalPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TerminalPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalPanel.Controls.Add(Me.Label2)
        Me.TerminalPanel.Controls.Add(Me.TerminalLabel)
        Me.TerminalPanel.Controls.Add(Me.Label1)
        Me.TerminalPanel.Controls.Add(Me.TerminalCodeTextBox)
        Me.TerminalPanel.Controls.Add(Me.TerminalDescriptionTextBox)
        Me.TerminalPanel.Location = New System.Drawing.Point(406, 18)
        Me.TerminalPanel.Name = "PanelTerminalAAsignar"
        Me.TerminalPanel.Size = New System.Drawing.Size(390, 149)
        Me.TerminalPanel.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 109)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 18)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Descripción"
        '
        'ReferenceTerminalsGrid
        '
        Me.ReferenceTerminalsGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReferenceTerminalsGrid.ArribaAbajo = False
        Me.ReferenceTerminalsGrid.AsignarLayoutEdicion = False
        Me.ReferenceTerminalsGrid.AsignarLayoutLectura = True
        Me.ReferenceTerminalsGrid.BloquearEdicion = False
        Me.ReferenceTerminalsGrid.DataSource = Me.ReferenceTerminalsBindingSource
        Me.ReferenceTerminalsGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn5.Header.Caption = "Terminal"
        UltraGridColumn5.Header.VisiblePosition = 0
        UltraGridColumn5.Width = 60
        UltraGridColumn6.Header.Caption = "Descripción"
        UltraGridColumn6.Header.VisiblePosition = 1
        UltraGridColumn6.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn6.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn6.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(163, 0)
        UltraGridColumn6.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn6.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn6.Width = 394
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn5, UltraGridColumn6})
        Me.ReferenceTerminalsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.ReferenceTerminalsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ReferenceTerminalsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.ReferenceTerminalsGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ReferenceTerminalsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ReferenceTerminalsGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ReferenceTerminalsGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ReferenceTerminalsGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance9.BackColor = System.Drawing.Color.Lavender
        Appearance9.BackColor2 = System.Drawing.Color.SlateGray
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Appearance9.ForeColor = System.Drawing.Color.Black
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ReferenceTerminalsGrid.DisplayLayout.Override.HeaderAppearance = Appearance9
        Me.ReferenceTerminalsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ReferenceTerminalsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance12
        Appearance11.BackColor = System.Drawing.Color.Lavender
        Appearance11.ForeColor = System.Drawing.Color.Black
        Me.ReferenceTerminalsGrid.DisplayLayout.Override.RowAppearance = Appearance11
        Appearance10.BackColor = System.Drawing.Color.Lavender
        Me.ReferenceTerminalsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance10
        Me.ReferenceTerminalsGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ReferenceTerminalsGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ReferenceTerminalsGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ReferenceTerminalsGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance4.BackColor = System.Drawing.Color.SlateGray
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Appearance4.ForeColor = System.Drawing.Color.White
        Me.ReferenceTerminalsGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance4
        Me.ReferenceTerminalsGrid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferenceTerminalsGrid.Location = New System.Drawing.Point(406, 200)
        Me.ReferenceTerminalsGrid.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ReferenceTerminalsGrid.Name = "TerminalesReferenciaTellanoGrid"
        Me.ReferenceTerminalsGrid.Size = New System.Drawing.Size(390, 294)
        Me.ReferenceTerminalsGrid.TabIndex = 86
        '
        'ReferenceTerminalsBindingSource
        '
        Me.ReferenceTerminalsBindingSource.DataSource = GetType(CapaUtil.DsDisenyoCondiciones.CodDescDataTable)
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(410, 179)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(195, 19)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Terminales de referencia"
        '
        'CreationTypeOption
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Me.CreationTypeOption.Appearance = Appearance8
        Me.CreationTypeOption.BackColor = System.Drawing.Color.Transparent
        Me.CreationTypeOption.BloquearEdicion = False
        Me.CreationTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.CreationTypeOption.CheckedIndex = 0
        Me.CreationTypeOption.ItemAppearance = Appearance1
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Copiar un terminal de referencia"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Usar terminal de referencia"
        ValueListItem5.DataValue = 2
        ValueListItem5.DisplayText = "Terminal totalmente nuevo"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Usar terminal existente"
        ValueListItem4.DataValue = 4
        ValueListItem4.DisplayText = "Copiar Terminal Existente"
        Me.CreationTypeOption.Items.Add(ValueListItem1)
        Me.CreationTypeOption.Items.Add(ValueListItem2)
        Me.CreationTypeOption.Items.Add(ValueListItem5)
        Me.CreationTypeOption.Items.Add(ValueListItem3)
        Me.CreationTypeOption.Items.Add(ValueListItem4)
        Me.CreationTypeOption.ItemSpacingVertical = 5
        Me.CreationTypeOption.Location = New System.Drawing.Point(6, 39)
        Me.CreationTypeOption.Name = "TellaNoEditorOptiontipoCreacion"
        Me.CreationTypeOption.Size = New System.Drawing.Size(369, 129)
        Me.CreationTypeOption.TabIndex = 89
        Me.CreationTypeOption.Text = "Copiar un terminal de referencia"
        '
        'ExistingTerminalsGrid
        '
        Me.ExistingTerminalsGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ExistingTerminalsGrid.ArribaAbajo = False
        Me.ExistingTerminalsGrid.AsignarLayoutEdicion = False
        Me.ExistingTerminalsGrid.AsignarLayoutLectura = True
        Me.ExistingTerminalsGrid.BloquearEdicion = False
        Me.ExistingTerminalsGrid.DataSource = Me.ExistingTerminalsBindingSource
        Me.ExistingTerminalsGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn7.Header.Caption = "Terminal"
        UltraGridColumn7.Header.VisiblePosition = 0
        UltraGridColumn7.Width = 60
        UltraGridColumn8.Header.Caption = "Descripción"
        UltraGridColumn8.Header.VisiblePosition = 1
        UltraGridColumn8.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn8.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn8.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(163, 0)
        UltraGridColumn8.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn8.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn8.Width = 394
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn7, UltraGridColumn8})
        Me.ExistingTerminalsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.ExistingTerminalsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ExistingTerminalsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.ExistingTerminalsGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ExistingTerminalsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ExistingTerminalsGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ExistingTerminalsGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ExistingTerminalsGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance5.BackColor = System.Drawing.Color.Lavender
        Appearance5.BackColor2 = System.Drawing.Color.SlateGray
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Appearance5.ForeColor = System.Drawing.Color.Black
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ExistingTerminalsGrid.DisplayLayout.Override.HeaderAppearance = Appearance5
        Me.ExistingTerminalsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ExistingTerminalsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance6
        Appearance2.BackColor = System.Drawing.Color.Lavender
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.ExistingTerminalsGrid.DisplayLayout.Override.RowAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Me.ExistingTerminalsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance3
        Me.ExistingTerminalsGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ExistingTerminalsGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ExistingTerminalsGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ExistingTerminalsGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance7.BackColor = System.Drawing.Color.SlateGray
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Appearance7.ForeColor = System.Drawing.Color.White
        Me.ExistingTerminalsGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance7
        Me.ExistingTerminalsGrid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExistingTerminalsGrid.Location = New System.Drawing.Point(6, 200)
        Me.ExistingTerminalsGrid.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ExistingTerminalsGrid.Name = "TerminalesExistentesTellaNoGrid"
        Me.ExistingTerminalsGrid.Size = New System.Drawing.Size(390, 294)
        Me.ExistingTerminalsGrid.TabIndex = 90
        '
        'ExistingTerminalsBindingSource
        '
        Me.ExistingTerminalsBindingSource.DataSource = GetType(CapaUtil.DsDisenyoCondiciones.CodDescDataTable)
        '
        'ExistingTerminalsLabel
        '
        Me.ExistingTerminalsLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExistingTerminalsLabel.AutoSize = True
        Me.ExistingTerminalsLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExistingTerminalsLabel.Location = New System.Drawing.Point(14, 179)
        Me.ExistingTerminalsLabel.Name = "LabelTerminalesExistentes"
        Me.ExistingTerminalsLabel.Size = New System.Drawing.Size(174, 19)
        Me.ExistingTerminalsLabel.TabIndex = 91
        Me.ExistingTerminalsLabel.Text = "Terminales existentes"
        '
        'TerminalSelectionPage
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.ExistingTerminalsLabel)
        Me.Controls.Add(Me.ExistingTerminalsGrid)
        Me.Controls.Add(Me.CreationTypeOption)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ReferenceTerminalsGrid)
        Me.Controls.Add(Me.TerminalPanel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "PaginaWizardConexionSeleccionTerminal"
        Me.Size = New System.Drawing.Size(803, 511)
        Me.TerminalPanel.ResumeLayout(False)
        Me.TerminalPanel.PerformLayout()
        CType(Me.ReferenceTerminalsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReferenceTerminalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreationTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExistingTerminalsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExistingTerminalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
