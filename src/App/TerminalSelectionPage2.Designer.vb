<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TerminalSelectionPage2
    Inherits System.Windows.Forms.UserControl

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CodDesc", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CodDesc", -1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CodDesc", -1)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.MachineNameLabel = New System.Windows.Forms.Label()
        Me.TerminalCodeTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TerminalDescTextBox = New System.Windows.Forms.TextBox()
        Me.TerminalPanel = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TerminalsGrid = New CapaUtil.TellaNoGrid()
        Me.TerminalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintDesignsGrid = New CapaUtil.TellaNoGrid()
        Me.PrintDesignsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PrintersGrid = New CapaUtil.TellaNoGrid()
        Me.PrintersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TerminalPanel.SuspendLayout()
        CType(Me.TerminalsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintDesignsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintDesignsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintersGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelTitulo
        '
        Me.TitleLabel.Location = New System.Drawing.Point(24, 18)
        Me.TitleLabel.Name = "LabelTitulo"
        Me.TitleLabel.Size = New System.Drawing.Size(131, 20)
        Me.TitleLabel.TabIndex = 7
        Me.TitleLabel.Text = "Titulo"
        '
        'LabelNombreMaquina
        '
        Me.MachineNameLabel.AutoSize = True
        Me.MachineNameLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MachineNameLabel.Location = New System.Drawing.Point(3, 13)
        Me.MachineNameLabel.Name = "LabelNombreMaquina"
        Me.MachineNameLabel.Size = New System.Drawing.Size(149, 19)
        Me.MachineNameLabel.TabIndex = 6
        Me.MachineNameLabel.Text = "Terminal a Asignar"
        '
        'TextBoxCodTerminalAAsignar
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
        'TextBoxDescTerminalAAsignar
        '
        Me.TerminalDescTextBox.Location = New System.Drawing.Point(350, 64)
        Me.TerminalDescTextBox.Name = "TextBoxDescTerminalAAsignar"
        Me.TerminalDescTextBox.Size = New System.Drawing.Size(236, 26)
        Me.TerminalDescTextBox.TabIndex = 9
        '
        'PanelTerminalAAsignar
        '
        Me.TerminalPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalPanel.Controls.Add(Me.Label2)
        Me.TerminalPanel.Controls.Add(Me.MachineNameLabel)
        Me.TerminalPanel.Controls.Add(Me.Label1)
        Me.TerminalPanel.Controls.Add(Me.TerminalCodeTextBox)
        Me.TerminalPanel.Controls.Add(Me.TerminalDescTextBox)
        Me.TerminalPanel.Location = New System.Drawing.Point(27, 41)
        Me.TerminalPanel.Name = "PanelTerminalAAsignar"
        Me.TerminalPanel.Size = New System.Drawing.Size(771, 108)
        Me.TerminalPanel.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(229, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 18)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Descripción"
        '
        'TerminalesTellanoGrid
        '
        Me.TerminalsGrid.ArribaAbajo = False
        Me.TerminalsGrid.AsignarLayoutEdicion = False
        Me.TerminalsGrid.AsignarLayoutLectura = True
        Me.TerminalsGrid.BloquearEdicion = False
        Me.TerminalsGrid.DataSource = Me.TerminalsBindingSource
        Me.TerminalsGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Header.Caption = "Terminal"
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 98
        UltraGridColumn2.Header.Caption = "Descripción"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn2.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn2.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(163, 0)
        UltraGridColumn2.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn2.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn2.Width = 175
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2})
        Me.TerminalsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.TerminalsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance10.BackColor = System.Drawing.Color.Lavender
        Appearance10.BackColor2 = System.Drawing.Color.SlateGray
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 9.0!
        Appearance10.ForeColor = System.Drawing.Color.Black
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TerminalsGrid.DisplayLayout.Override.HeaderAppearance = Appearance10
        Me.TerminalsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance13.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TerminalsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.Lavender
        Appearance14.ForeColor = System.Drawing.Color.Black
        Me.TerminalsGrid.DisplayLayout.Override.RowAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.Lavender
        Me.TerminalsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance15
        Me.TerminalsGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance16.BackColor = System.Drawing.Color.SlateGray
        Appearance16.FontData.BoldAsString = "True"
        Appearance16.FontData.Name = "Arial"
        Appearance16.FontData.SizeInPoints = 9.0!
        Appearance16.ForeColor = System.Drawing.Color.White
        Me.TerminalsGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance16
        Me.TerminalsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalsGrid.Location = New System.Drawing.Point(27, 185)
        Me.TerminalsGrid.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TerminalsGrid.Name = "TerminalesTellanoGrid"
        Me.TerminalsGrid.Size = New System.Drawing.Size(294, 288)
        Me.TerminalsGrid.TabIndex = 86
        '
        'TerminalesBindingSource
        '
        Me.TerminalsBindingSource.DataSource = GetType(CapaUtil.DsDisenyoCondiciones.CodDescDataTable)
        '
        'DisenyosTellaNoGrid
        '
        Me.PrintDesignsGrid.ArribaAbajo = False
        Me.PrintDesignsGrid.AsignarLayoutEdicion = False
        Me.PrintDesignsGrid.AsignarLayoutLectura = True
        Me.PrintDesignsGrid.BloquearEdicion = False
        Me.PrintDesignsGrid.DataSource = Me.PrintDesignsBindingSource
        Me.PrintDesignsGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn3.Header.VisiblePosition = 0
        UltraGridColumn3.Hidden = True
        UltraGridColumn3.Width = 69
        UltraGridColumn4.Header.Caption = "Descripción"
        UltraGridColumn4.Header.VisiblePosition = 1
        UltraGridColumn4.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn4.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn4.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(163, 0)
        UltraGridColumn4.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn4.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn4.Width = 150
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn3, UltraGridColumn4})
        Me.PrintDesignsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.PrintDesignsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance5.BackColor = System.Drawing.Color.Lavender
        Appearance5.BackColor2 = System.Drawing.Color.SlateGray
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Appearance5.ForeColor = System.Drawing.Color.Black
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.PrintDesignsGrid.DisplayLayout.Override.HeaderAppearance = Appearance5
        Me.PrintDesignsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PrintDesignsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.Lavender
        Appearance7.ForeColor = System.Drawing.Color.Black
        Me.PrintDesignsGrid.DisplayLayout.Override.RowAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.Lavender
        Me.PrintDesignsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance8
        Me.PrintDesignsGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance9.BackColor = System.Drawing.Color.SlateGray
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Appearance9.ForeColor = System.Drawing.Color.White
        Me.PrintDesignsGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance9
        Me.PrintDesignsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintDesignsGrid.Location = New System.Drawing.Point(627, 185)
        Me.PrintDesignsGrid.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PrintDesignsGrid.Name = "DisenyosTellaNoGrid"
        Me.PrintDesignsGrid.Size = New System.Drawing.Size(171, 288)
        Me.PrintDesignsGrid.TabIndex = 87
        '
        'DisenyosBindingSource
        '
        Me.PrintDesignsBindingSource.DataSource = GetType(CapaUtil.DsDisenyoCondiciones.CodDescDataTable)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(23, 164)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(177, 19)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Terminal de referencia"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(623, 164)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(175, 19)
        Me.Label4.TabIndex = 89
        Me.Label4.Text = "Diseños de Impresión"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(352, 164)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 19)
        Me.Label5.TabIndex = 91
        Me.Label5.Text = "Impresoras"
        '
        'ImpresorasTellaNoGrid
        '
        Me.PrintersGrid.ArribaAbajo = False
        Me.PrintersGrid.AsignarLayoutEdicion = False
        Me.PrintersGrid.AsignarLayoutLectura = True
        Me.PrintersGrid.BloquearEdicion = False
        Me.PrintersGrid.DataSource = Me.PrintersBindingSource
        Me.PrintersGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn5.Header.Caption = "Impresora"
        UltraGridColumn5.Header.VisiblePosition = 0
        UltraGridColumn5.Width = 50
        UltraGridColumn6.Header.Caption = "Descripción"
        UltraGridColumn6.Header.VisiblePosition = 1
        UltraGridColumn6.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn6.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn6.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(163, 0)
        UltraGridColumn6.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn6.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn6.Width = 170
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn5, UltraGridColumn6})
        Me.PrintersGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.PrintersGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance1.BackColor = System.Drawing.Color.Lavender
        Appearance1.BackColor2 = System.Drawing.Color.SlateGray
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.PrintersGrid.DisplayLayout.Override.HeaderAppearance = Appearance1
        Me.PrintersGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PrintersGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Appearance3.ForeColor = System.Drawing.Color.Black
        Me.PrintersGrid.DisplayLayout.Override.RowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.Lavender
        Me.PrintersGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance4
        Me.PrintersGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance17.BackColor = System.Drawing.Color.SlateGray
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.Name = "Arial"
        Appearance17.FontData.SizeInPoints = 9.0!
        Appearance17.ForeColor = System.Drawing.Color.White
        Me.PrintersGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance17
        Me.PrintersGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintersGrid.Location = New System.Drawing.Point(356, 185)
        Me.PrintersGrid.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PrintersGrid.Name = "ImpresorasTellaNoGrid"
        Me.PrintersGrid.Size = New System.Drawing.Size(241, 288)
        Me.PrintersGrid.TabIndex = 90
        '
        'ImpresorasBindingSource
        '
        Me.PrintersBindingSource.DataSource = GetType(CapaUtil.DsDisenyoCondiciones.CodDescDataTable)
        '
        'PaginaWizardConexionSeleccion
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PrintersGrid)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PrintDesignsGrid)
        Me.Controls.Add(Me.TerminalsGrid)
        Me.Controls.Add(Me.TerminalPanel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "PaginaWizardConexionSeleccion"
        Me.Size = New System.Drawing.Size(822, 523)
        Me.TerminalPanel.ResumeLayout(False)
        Me.TerminalPanel.PerformLayout()
        CType(Me.TerminalsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintDesignsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintDesignsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintersGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents MachineNameLabel As System.Windows.Forms.Label
    Friend WithEvents TerminalCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TerminalDescTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TerminalPanel As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TerminalsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents TerminalsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrintDesignsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents PrintDesignsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PrintersGrid As CapaUtil.TellaNoGrid
    Friend WithEvents PrintersBindingSource As System.Windows.Forms.BindingSource
End Class
