<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ActivationDiscountForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Temporada")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraDataColumn1 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Codigo")
        Dim UltraDataColumn2 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Descripcion")
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Fecha_Limite_RebajasLabel = New System.Windows.Forms.Label
        Me.Fecha_Limite_Rebajas = New CapaUtil.TellaNoEditorFecha
        Me.ActivationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ActivationDataSet = New CapaDatos.DsActivacion_RebajasTyC
        Me.Label1 = New System.Windows.Forms.Label
        Me.Grid = New CapaUtil.TellaNoGrid
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico
        Me.Todas_Las_Temporadas = New CapaUtil.TellaNoEditorCheck
        Me.Activar_Rebajas = New CapaUtil.TellaNoEditorOption
        Me.SeasonsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SeasonsDataSet = New CapaDatos.DsTemporadas
        Me.MainTabs = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.ColumnDataSource = New Infragistics.Win.UltraWinDataSource.UltraDataSource(Me.components)
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.Fecha_Limite_Rebajas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActivationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActivationDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Activar_Rebajas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeasonsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeasonsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        CType(Me.ColumnDataSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(694, 615)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.Fecha_Limite_RebajasLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.Fecha_Limite_Rebajas)
        Me.UltraTabPageControl1.Controls.Add(Me.Label1)
        Me.UltraTabPageControl1.Controls.Add(Me.Grid)
        Me.UltraTabPageControl1.Controls.Add(Me.Codigo)
        Me.UltraTabPageControl1.Controls.Add(Me.Todas_Las_Temporadas)
        Me.UltraTabPageControl1.Controls.Add(Me.Activar_Rebajas)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(587, 534)
        '
        'Fecha_Limite_RebajasLabel
        '
        Me.Fecha_Limite_RebajasLabel.AutoSize = True
        Me.Fecha_Limite_RebajasLabel.BackColor = System.Drawing.Color.Transparent
        Me.Fecha_Limite_RebajasLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_Limite_RebajasLabel.Location = New System.Drawing.Point(284, 81)
        Me.Fecha_Limite_RebajasLabel.Name = "Fecha_Limite_RebajasLabel"
        Me.Fecha_Limite_RebajasLabel.Size = New System.Drawing.Size(128, 15)
        Me.Fecha_Limite_RebajasLabel.TabIndex = 8
        Me.Fecha_Limite_RebajasLabel.Text = "Fecha Límite Rebajas"
        '
        'Fecha_Limite_Rebajas
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_Limite_Rebajas.Appearance = Appearance1
        Me.Fecha_Limite_Rebajas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ActivationBindingSource, "Fecha_Limite_Rebajas", True))
        Me.Fecha_Limite_Rebajas.DataFilter = ZFiltroGridFecha1
        Me.Fecha_Limite_Rebajas.Location = New System.Drawing.Point(423, 77)
        Me.Fecha_Limite_Rebajas.Name = "Fecha_Limite_Rebajas"
        Me.Fecha_Limite_Rebajas.Size = New System.Drawing.Size(94, 22)
        Me.Fecha_Limite_Rebajas.TabIndex = 9
        '
        'ActivationBindingSource
        '
        Me.ActivationBindingSource.DataMember = "Activacion_RebajasTyC"
        Me.ActivationBindingSource.DataSource = Me.ActivationDataSet
        '
        'ActivationDataSet
        '
        Me.ActivationDataSet.DataSetName = "DsActivacion_RebajasTyC"
        Me.ActivationDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(70, 119)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(151, 15)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Temporadas con Rebajas"
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = True
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.LinesBindingSource
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Appearance = Appearance2
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.Caption = "Código"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.Caption = "Descripción"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 300
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance3.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.ActiveRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.FixedRowAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance8
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance11
        Me.Grid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.Grid.Location = New System.Drawing.Point(73, 141)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(444, 323)
        Me.Grid.TabIndex = 5
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "FK_Activacion_RebajasLineasTyC_Activacion_RebajasTyC"
        Me.LinesBindingSource.DataSource = Me.ActivationBindingSource
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ActivationBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(2000, 52)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(100, 22)
        Me.Codigo.TabIndex = 6
        Me.Codigo.Value = Nothing
        '
        'Todas_Las_Temporadas
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        Me.Todas_Las_Temporadas.Appearance = Appearance12
        Me.Todas_Las_Temporadas.BackColor = System.Drawing.Color.Transparent
        Me.Todas_Las_Temporadas.BitAsociado = 0
        Me.Todas_Las_Temporadas.BloquearEdicion = False
        Me.Todas_Las_Temporadas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Todas_Las_Temporadas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ActivationBindingSource, "Todas_Las_Temporadas", True))
        Me.Todas_Las_Temporadas.Location = New System.Drawing.Point(73, 484)
        Me.Todas_Las_Temporadas.Name = "Todas_Las_Temporadas"
        Me.Todas_Las_Temporadas.Size = New System.Drawing.Size(206, 20)
        Me.Todas_Las_Temporadas.TabIndex = 5
        Me.Todas_Las_Temporadas.Text = "Activar Todas las Temporadas"
        '
        'Activar_Rebajas
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Arial"
        Appearance13.FontData.SizeInPoints = 9.0!
        Me.Activar_Rebajas.Appearance = Appearance13
        Me.Activar_Rebajas.BackColor = System.Drawing.Color.Transparent
        Me.Activar_Rebajas.BloquearEdicion = False
        Me.Activar_Rebajas.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Activar_Rebajas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ActivationBindingSource, "Activar_Rebajas", True))
        Me.Activar_Rebajas.ItemAppearance = Appearance14
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "No Activar Rebajas"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Activar Rebajas 1"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Activar Rebajas 2"
        ValueListItem4.DataValue = 4
        ValueListItem4.DisplayText = "Activar Rebajas 3"
        Me.Activar_Rebajas.Items.Add(ValueListItem1)
        Me.Activar_Rebajas.Items.Add(ValueListItem2)
        Me.Activar_Rebajas.Items.Add(ValueListItem3)
        Me.Activar_Rebajas.Items.Add(ValueListItem4)
        Me.Activar_Rebajas.ItemSpacingHorizontal = 2
        Me.Activar_Rebajas.ItemSpacingVertical = 2
        Me.Activar_Rebajas.Location = New System.Drawing.Point(73, 36)
        Me.Activar_Rebajas.Name = "Activar_Rebajas"
        Me.Activar_Rebajas.Size = New System.Drawing.Size(162, 74)
        Me.Activar_Rebajas.TabIndex = 3
        '
        'SeasonsBindingSource
        '
        Me.SeasonsBindingSource.DataMember = "Temporadas"
        Me.SeasonsBindingSource.DataSource = Me.SeasonsDataSet
        '
        'SeasonsDataSet
        '
        Me.SeasonsDataSet.DataSetName = "DsTemporadas"
        Me.SeasonsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MainTabs
        '
        Appearance15.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance15
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance16.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance16.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance16.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance16.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance16.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.Appearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.ClientAreaAppearance = Appearance17
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Location = New System.Drawing.Point(52, 48)
        Me.MainTabs.Name = "TellaNoPestanya1"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(591, 560)
        Me.MainTabs.TabIndex = 30
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(587, 534)
        '
        'ColumnDataSource
        '
        Me.ColumnDataSource.Band.Columns.AddRange(New Object() {UltraDataColumn1, UltraDataColumn2})
        '
        'ActivationDiscountForm
        '
        Me.ClientSize = New System.Drawing.Size(694, 615)
        Me.Name = "FormActivacion_RebajasTyC"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.Fecha_Limite_Rebajas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActivationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActivationDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Activar_Rebajas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeasonsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeasonsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        CType(Me.ColumnDataSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Todas_Las_Temporadas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ActivationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ActivationDataSet As CapaDatos.DsActivacion_RebajasTyC
    Friend WithEvents Activar_Rebajas As CapaUtil.TellaNoEditorOption
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SeasonsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SeasonsDataSet As CapaDatos.DsTemporadas
    Friend WithEvents ColumnDataSource As Infragistics.Win.UltraWinDataSource.UltraDataSource
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Fecha_Limite_Rebajas As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Fecha_Limite_RebajasLabel As System.Windows.Forms.Label
End Class
