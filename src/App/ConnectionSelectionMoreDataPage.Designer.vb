<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConnectionSelectionMoreDataPage
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CodDesc", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CodDesc", -1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.DesignGrid = New CapaUtil.TellaNoGrid()
        Me.DesignDataSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PrinterGrid = New CapaUtil.TellaNoGrid()
        Me.PrinterDataSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DesignGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DesignDataSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrinterGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrinterDataSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Location = New System.Drawing.Point(24, 18)
        Me.TitleLabel.Name = "LabelTitulo"
        Me.TitleLabel.Size = New System.Drawing.Size(44, 18)
        Me.TitleLabel.TabIndex = 7
        Me.TitleLabel.Text = "Titulo"
        '
        'DesignGrid
        '
        Me.DesignGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DesignGrid.ArribaAbajo = False
        Me.DesignGrid.AsignarLayoutEdicion = False
        Me.DesignGrid.AsignarLayoutLectura = True
        Me.DesignGrid.BloquearEdicion = False
        Me.DesignGrid.DataSource = Me.DesignDataSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.Width = 69
        UltraGridColumn2.Header.Caption = "Descripción"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn2.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn2.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(163, 0)
        UltraGridColumn2.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn2.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn2.Width = 286
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2})
        Me.DesignGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.DesignGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance2.BackColor = System.Drawing.Color.Lavender
        Appearance2.BackColor2 = System.Drawing.Color.SlateGray
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Appearance2.ForeColor = System.Drawing.Color.Black
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.DesignGrid.DisplayLayout.Override.HeaderAppearance = Appearance2
        Me.DesignGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.DesignGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.Lavender
        Appearance4.ForeColor = System.Drawing.Color.Black
        Me.DesignGrid.DisplayLayout.Override.RowAppearance = Appearance4
        Appearance1.BackColor = System.Drawing.Color.Lavender
        Me.DesignGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance1
        Me.DesignGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.DesignGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.DesignGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.ExtendedAutoDrag
        Me.DesignGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance5.BackColor = System.Drawing.Color.SlateGray
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Appearance5.ForeColor = System.Drawing.Color.White
        Me.DesignGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance5
        Me.DesignGrid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignGrid.Location = New System.Drawing.Point(449, 79)
        Me.DesignGrid.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DesignGrid.Name = "DisenyosTellaNoGrid"
        Me.DesignGrid.Size = New System.Drawing.Size(319, 388)
        Me.DesignGrid.TabIndex = 87
        '
        'DesignDataSource
        '
        Me.DesignDataSource.DataSource = GetType(CapaUtil.DsDisenyoCondiciones.CodDescDataTable)
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(445, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(175, 19)
        Me.Label4.TabIndex = 89
        Me.Label4.Text = "Diseños de Impresión"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(54, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 19)
        Me.Label5.TabIndex = 91
        Me.Label5.Text = "Impresoras"
        '
        'PrinterGrid
        '
        Me.PrinterGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PrinterGrid.ArribaAbajo = False
        Me.PrinterGrid.AsignarLayoutEdicion = False
        Me.PrinterGrid.AsignarLayoutLectura = True
        Me.PrinterGrid.BloquearEdicion = False
        Me.PrinterGrid.DataSource = Me.PrinterDataSource
        UltraGridColumn3.Header.Caption = "Impresora"
        UltraGridColumn3.Header.VisiblePosition = 0
        UltraGridColumn3.Width = 68
        UltraGridColumn4.Header.Caption = "Descripción"
        UltraGridColumn4.Header.VisiblePosition = 1
        UltraGridColumn4.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn4.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn4.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(163, 0)
        UltraGridColumn4.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn4.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn4.Width = 230
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn3, UltraGridColumn4})
        Me.PrinterGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.PrinterGrid.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.PrinterGrid.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Me.PrinterGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.PrinterGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance6.BackColor = System.Drawing.Color.Lavender
        Appearance6.BackColor2 = System.Drawing.Color.SlateGray
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Appearance6.ForeColor = System.Drawing.Color.Black
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.PrinterGrid.DisplayLayout.Override.HeaderAppearance = Appearance6
        Me.PrinterGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PrinterGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.Lavender
        Appearance8.ForeColor = System.Drawing.Color.Black
        Me.PrinterGrid.DisplayLayout.Override.RowAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.Lavender
        Me.PrinterGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance9
        Me.PrinterGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.PrinterGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.PrinterGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.ExtendedAutoDrag
        Me.PrinterGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance10.BackColor = System.Drawing.Color.SlateGray
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 9.0!
        Appearance10.ForeColor = System.Drawing.Color.White
        Me.PrinterGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance10
        Me.PrinterGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.PrinterGrid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrinterGrid.Location = New System.Drawing.Point(58, 79)
        Me.PrinterGrid.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PrinterGrid.Name = "ImpresorasTellaNoGrid"
        Me.PrinterGrid.Size = New System.Drawing.Size(319, 388)
        Me.PrinterGrid.TabIndex = 90
        '
        'PrinterDataSource
        '
        Me.PrinterDataSource.DataSource = GetType(CapaUtil.DsDisenyoCondiciones.CodDescDataTable)
        '
        'ConnectionSelectionMoreDataPage
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PrinterGrid)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DesignGrid)
        Me.Controls.Add(Me.TitleLabel)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "PaginaWizardConexionSeleccionMasDatos"
        Me.Size = New System.Drawing.Size(822, 523)
        CType(Me.DesignGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DesignDataSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrinterGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrinterDataSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TitleLabel As Label
    Friend WithEvents DesignGrid As CapaUtil.TellaNoGrid
    Friend WithEvents DesignDataSource As BindingSource
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents PrinterGrid As CapaUtil.TellaNoGrid
    Friend WithEvents PrinterDataSource As BindingSource
End Class
