<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CtrlResumenPlatos
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VistaResumen", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NivelCadena", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, True)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodNivel")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VistaResumen_VistaResumenPlatosDetalle")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VistaResumen_VistaResumenPlatosDetalle", 0)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Comanda")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Comanda")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumeroReferencia")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SuTurno")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreSalon")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SumUnidades")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn(COLUMNA_DESCRIPCIONCOMANDA, 0)
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IrAComanda", 1)
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.DsMonitorCocina = New CapaDatosCocina.DsMonitorCocina()
        Me.VistaResumenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VistaResumenTellaNoGrid = New CapaUtil.TellaNoGrid()
        CType(Me.DsMonitorCocina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VistaResumenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VistaResumenTellaNoGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsMonitorCocina
        '
        Me.DsMonitorCocina.DataSetName = "DsMonitorCocina"
        Me.DsMonitorCocina.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VistaResumenBindingSource
        '
        Me.VistaResumenBindingSource.DataMember = "VistaResumen"
        Me.VistaResumenBindingSource.DataSource = Me.DsMonitorCocina
        '
        'VistaResumenTellaNoGrid
        '
        Me.VistaResumenTellaNoGrid.ArribaAbajo = False
        Me.VistaResumenTellaNoGrid.AsignarLayoutEdicion = False
        Me.VistaResumenTellaNoGrid.AsignarLayoutLectura = False
        Me.VistaResumenTellaNoGrid.BloquearEdicion = False
        Me.VistaResumenTellaNoGrid.DataSource = Me.VistaResumenBindingSource
        Me.VistaResumenTellaNoGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridBand1.ColHeadersVisible = False
        UltraGridColumn1.AutoEdit = False
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn1.CellAppearance = Appearance1
        UltraGridColumn1.Format = "0.###"
        UltraGridColumn1.Header.Caption = "Uds"
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.MaskInput = "0.###"
        UltraGridColumn1.Width = 61
        UltraGridColumn2.AutoEdit = False
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn2.Format = "0.###"
        UltraGridColumn2.Header.Caption = "Descripción"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
        UltraGridBand1.Indentation = 0
        UltraGridBand1.IndentationGroupByRow = 0
        UltraGridBand2.ColHeadersVisible = False
        UltraGridColumn6.Header.VisiblePosition = 0
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.Header.VisiblePosition = 1
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.Header.VisiblePosition = 2
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.Header.VisiblePosition = 3
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.Header.VisiblePosition = 4
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 5
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.Header.VisiblePosition = 6
        UltraGridColumn12.Hidden = True
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(160, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(15, Byte), Integer))
        Appearance2.TextHAlign = Infragistics.Win.HAlign.Right
        Appearance2.TextVAlign = Infragistics.Win.VAlign.Middle
        UltraGridColumn13.CellAppearance = Appearance2
        UltraGridColumn13.Format = "0"
        UltraGridColumn13.Header.VisiblePosition = 8
        UltraGridColumn14.Header.VisiblePosition = 9
        UltraGridColumn14.Hidden = True
        UltraGridColumn15.Header.VisiblePosition = 10
        UltraGridColumn15.Hidden = True
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(204, Byte), Integer))
        Appearance3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(15, Byte), Integer))
        Appearance3.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance3.TextVAlign = Infragistics.Win.VAlign.Middle
        UltraGridColumn16.CellAppearance = Appearance3
        UltraGridColumn16.Header.VisiblePosition = 11
        UltraGridColumn17.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance4.Image = My.Resources.Resources.IrAComanda
        Appearance4.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Appearance4.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance4.ImageVAlign = Infragistics.Win.VAlign.Middle
        UltraGridColumn17.CellButtonAppearance = Appearance4
        UltraGridColumn17.Header.VisiblePosition = 7
        UltraGridColumn17.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17})
        UltraGridBand2.Indentation = 20
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(204, Byte), Integer))
        Appearance5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(60, Byte), Integer))
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(20, Byte), Integer))
        UltraGridBand2.Override.RowAppearance = Appearance5
        UltraGridBand2.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.VistaResumenTellaNoGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.VistaResumenTellaNoGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.FontData.SizeInPoints = 12.0!
        Me.VistaResumenTellaNoGrid.DisplayLayout.CaptionAppearance = Appearance6
        Me.VistaResumenTellaNoGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.VistaResumenTellaNoGrid.DisplayLayout.GroupByBox.Hidden = True
        Me.VistaResumenTellaNoGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.VistaResumenTellaNoGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.VistaResumenTellaNoGrid.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.VistaResumenTellaNoGrid.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.DefaultRowHeight = 32
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance7.ForeColor = System.Drawing.Color.White
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance7
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.GroupByRowDescriptionMask = " [value] "
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.GroupByRowExpansionStyle = Infragistics.Win.UltraWinGrid.GroupByRowExpansionStyle.Disabled
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.GroupByRowInitialExpansionState = Infragistics.Win.UltraWinGrid.GroupByRowInitialExpansionState.Expanded
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.GroupByRowPadding = 0
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.GroupByRowSpacingAfter = 0
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.GroupByRowSpacingBefore = 0
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance8.FontData.SizeInPoints = 12.0!
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.HeaderAppearance = Appearance8
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Appearance9.FontData.SizeInPoints = 12.0!
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.RowAppearance = Appearance9
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance10.BackColor = System.Drawing.Color.Blue
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance10
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.SummaryDisplayArea = CType(0, Infragistics.Win.UltraWinGrid.SummaryDisplayAreas)
        Me.VistaResumenTellaNoGrid.DisplayLayout.Override.TipStyleRowConnector = Infragistics.Win.UltraWinGrid.TipStyle.Hide
        Me.VistaResumenTellaNoGrid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Appearance11.BackColor = System.Drawing.Color.LightGray
        Appearance11.BackColor2 = System.Drawing.Color.Silver
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        ScrollBarLook1.Appearance = Appearance11
        Me.VistaResumenTellaNoGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.VistaResumenTellaNoGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.VistaResumenTellaNoGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.VistaResumenTellaNoGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VistaResumenTellaNoGrid.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VistaResumenTellaNoGrid.Location = New System.Drawing.Point(0, 0)
        Me.VistaResumenTellaNoGrid.Margin = New System.Windows.Forms.Padding(4)
        Me.VistaResumenTellaNoGrid.Name = "VistaResumenTellaNoGrid"
        Me.VistaResumenTellaNoGrid.Size = New System.Drawing.Size(334, 355)
        Me.VistaResumenTellaNoGrid.SupportThemes = False
        Me.VistaResumenTellaNoGrid.TabIndex = 1
        Me.VistaResumenTellaNoGrid.Text = "Resumen de Platos"
        '
        'CtrlResumenPlatos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.VistaResumenTellaNoGrid)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "CtrlResumenPlatos"
        Me.Size = New System.Drawing.Size(334, 355)
        CType(Me.DsMonitorCocina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VistaResumenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VistaResumenTellaNoGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DsMonitorCocina As CapaDatosCocina.DsMonitorCocina
    Friend WithEvents VistaResumenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VistaResumenTellaNoGrid As CapaUtil.TellaNoGrid
End Class
