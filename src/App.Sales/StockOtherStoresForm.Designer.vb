<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StockOtherStoresForm
#Region " Windows Form Designer generated code "
    ' Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer
    ' NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    ' Puede modificarse utilizando el Diseñador de Windows Forms. 
    ' No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim BandStockOnline As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("StockOnline", -1)
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Local")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stock")
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.Dimension1Combo = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.StockOnlineBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConsultaStockOnline = New CapaDatos_Comunicaciones.DsConsultaStockOnline
        Me.Dimension1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsParametrosTpv = New CapaDatos.DsParametrosTpv
        Me.D2UltraComboEditor = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.Dimension2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dimension3Combo = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.Dimension3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ArticleLabel = New System.Windows.Forms.Label
        Me.GridPanel = New System.Windows.Forms.Panel
        Me.ScrollPanel = New System.Windows.Forms.Panel
        Me.HomeButton = New CapaUtil.TellaNoBotonSinFoco
        Me.UpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.DownButton = New CapaUtil.TellaNoBotonSinFoco
        Me.EndButton = New CapaUtil.TellaNoBotonSinFoco
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.StockOnlineTellaNoGrid = New CapaUtil.TellaNoGrid
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PluControl = New CapaUtil.zPLU
        Me.OtherModelsButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PanelPpal.SuspendLayout()
        CType(Me.Dimension1Combo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockOnlineBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConsultaStockOnline, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dimension1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsParametrosTpv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.D2UltraComboEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dimension2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dimension3Combo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dimension3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridPanel.SuspendLayout()
        Me.ScrollPanel.SuspendLayout()
        CType(Me.StockOnlineTellaNoGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.OtherModelsButton)
        Me.PanelPpal.Controls.Add(Me.GridPanel)
        Me.PanelPpal.Controls.Add(Me.ArticleLabel)
        Me.PanelPpal.Controls.Add(Me.PluControl)
        Me.PanelPpal.Size = New System.Drawing.Size(998, 690)
        '
        'Dimension1Combo
        '
        Me.Dimension1Combo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.StockOnlineBindingSource, "D1", True))
        Me.Dimension1Combo.DataSource = Me.Dimension1BindingSource
        Me.Dimension1Combo.DisplayMember = "Descripcion"
        Me.Dimension1Combo.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.OnMouseEnter
        Me.Dimension1Combo.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.Dimension1Combo.Location = New System.Drawing.Point(422, 332)
        Me.Dimension1Combo.Name = "D1UltraComboEditor"
        Me.Dimension1Combo.Size = New System.Drawing.Size(59, 26)
        Me.Dimension1Combo.TabIndex = 118
        Me.Dimension1Combo.ValueMember = "IdLinea"
        Me.Dimension1Combo.Visible = False
        '
        'StockOnlineBindingSource
        '
        Me.StockOnlineBindingSource.DataMember = "StockOnline"
        Me.StockOnlineBindingSource.DataSource = Me.DsConsultaStockOnline
        '
        'DsConsultaStockOnline
        '
        Me.DsConsultaStockOnline.DataSetName = "DsConsultaStockOnline"
        Me.DsConsultaStockOnline.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Dimension1BindingSource
        '
        Me.Dimension1BindingSource.DataMember = "Tpv_ArticulosTyC"
        Me.Dimension1BindingSource.DataSource = Me.DsParametrosTpv
        Me.Dimension1BindingSource.Filter = "NumD=1"
        '
        'DsParametrosTpv
        '
        Me.DsParametrosTpv.DataSetName = "DsParametrosTpv"
        Me.DsParametrosTpv.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'D2UltraComboEditor
        '
        Me.D2UltraComboEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.StockOnlineBindingSource, "D2", True))
        Me.D2UltraComboEditor.DataSource = Me.Dimension2BindingSource
        Me.D2UltraComboEditor.DisplayMember = "Descripcion"
        Me.D2UltraComboEditor.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.OnMouseEnter
        Me.D2UltraComboEditor.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.D2UltraComboEditor.Location = New System.Drawing.Point(422, 364)
        Me.D2UltraComboEditor.Name = "D2UltraComboEditor"
        Me.D2UltraComboEditor.Size = New System.Drawing.Size(59, 26)
        Me.D2UltraComboEditor.TabIndex = 119
        Me.D2UltraComboEditor.ValueMember = "IdLinea"
        Me.D2UltraComboEditor.Visible = False
        '
        'Dimension2BindingSource
        '
        Me.Dimension2BindingSource.DataMember = "Tpv_ArticulosTyC"
        Me.Dimension2BindingSource.DataSource = Me.DsParametrosTpv
        Me.Dimension2BindingSource.Filter = "NumD=2"
        '
        'Dimension3Combo
        '
        Me.Dimension3Combo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.StockOnlineBindingSource, "D3", True))
        Me.Dimension3Combo.DataSource = Me.Dimension3BindingSource
        Me.Dimension3Combo.DisplayMember = "Descripcion"
        Me.Dimension3Combo.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.OnMouseEnter
        Me.Dimension3Combo.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.Dimension3Combo.Location = New System.Drawing.Point(422, 422)
        Me.Dimension3Combo.Name = "D3UltraComboEditor"
        Me.Dimension3Combo.Size = New System.Drawing.Size(59, 26)
        Me.Dimension3Combo.TabIndex = 120
        Me.Dimension3Combo.ValueMember = "IdLinea"
        Me.Dimension3Combo.Visible = False
        '
        'Dimension3BindingSource
        '
        Me.Dimension3BindingSource.DataMember = "Tpv_ArticulosTyC"
        Me.Dimension3BindingSource.DataSource = Me.DsParametrosTpv
        Me.Dimension3BindingSource.Filter = "NumD=3"
        '
        'ArticleLabel
        '
        Me.ArticleLabel.AutoEllipsis = True
        Me.ArticleLabel.BackColor = System.Drawing.Color.White
        Me.ArticleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleLabel.Font = New System.Drawing.Font("Arial", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ArticleLabel.Location = New System.Drawing.Point(89, 10)
        Me.ArticleLabel.Name = "LblArticulo"
        Me.ArticleLabel.Size = New System.Drawing.Size(897, 70)
        Me.ArticleLabel.TabIndex = 1
        Me.ArticleLabel.Text = "ARTÍCULO"
        Me.ArticleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GridPanel
        '
        Me.GridPanel.BackColor = System.Drawing.SystemColors.Control
        Me.GridPanel.Controls.Add(Me.Dimension3Combo)
        Me.GridPanel.Controls.Add(Me.D2UltraComboEditor)
        Me.GridPanel.Controls.Add(Me.Dimension1Combo)
        Me.GridPanel.Controls.Add(Me.ScrollPanel)
        Me.GridPanel.Controls.Add(Me.HelpButton)
        Me.GridPanel.Controls.Add(Me.StockOnlineTellaNoGrid)
        Me.GridPanel.Controls.Add(Me.ExitButton)
        Me.GridPanel.Location = New System.Drawing.Point(13, 86)
        Me.GridPanel.Name = "Panel1"
        Me.GridPanel.Size = New System.Drawing.Size(973, 594)
        Me.GridPanel.TabIndex = 52
        '
        'ScrollPanel
        '
        Me.ScrollPanel.BackColor = System.Drawing.Color.White
        Me.ScrollPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ScrollPanel.Controls.Add(Me.HomeButton)
        Me.ScrollPanel.Controls.Add(Me.UpButton)
        Me.ScrollPanel.Controls.Add(Me.DownButton)
        Me.ScrollPanel.Controls.Add(Me.EndButton)
        Me.ScrollPanel.Location = New System.Drawing.Point(879, 123)
        Me.ScrollPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.ScrollPanel.Name = "PanelScroll1"
        Me.ScrollPanel.Size = New System.Drawing.Size(68, 468)
        Me.ScrollPanel.TabIndex = 117
        '
        'HomeButton
        '
        Me.HomeButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance18.ImageHAlign = Infragistics.Win.HAlign.Right
        Me.HomeButton.Appearance = Appearance18
        Me.HomeButton.BackColor = System.Drawing.Color.Transparent
        Me.HomeButton.ConHover = True
        Me.HomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.HomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.HomeButton.Image = Nothing
        Me.HomeButton.Location = New System.Drawing.Point(6, 6)
        Me.HomeButton.Name = "BtnInicio1"
        Me.HomeButton.PressedAppearance = Appearance18
        Me.HomeButton.Size = New System.Drawing.Size(54, 53)
        Me.HomeButton.TabIndex = 84
        Me.HomeButton.Text = Nothing
        Me.HomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'UpButton
        '
        Me.UpButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance19.ImageHAlign = Infragistics.Win.HAlign.Right
        Me.UpButton.Appearance = Appearance19
        Me.UpButton.BackColor = System.Drawing.Color.Transparent
        Me.UpButton.ConHover = True
        Me.UpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.UpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArriba
        Me.UpButton.Image = Nothing
        Me.UpButton.Location = New System.Drawing.Point(6, 65)
        Me.UpButton.Name = "BtnUp1"
        Me.UpButton.PressedAppearance = Appearance19
        Me.UpButton.Size = New System.Drawing.Size(54, 53)
        Me.UpButton.TabIndex = 85
        Me.UpButton.Text = Nothing
        Me.UpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'DownButton
        '
        Me.DownButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance20.ImageHAlign = Infragistics.Win.HAlign.Right
        Me.DownButton.Appearance = Appearance20
        Me.DownButton.BackColor = System.Drawing.Color.Transparent
        Me.DownButton.ConHover = True
        Me.DownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.DownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaAbajo
        Me.DownButton.Image = Nothing
        Me.DownButton.Location = New System.Drawing.Point(6, 351)
        Me.DownButton.Name = "BtnDown1"
        Me.DownButton.PressedAppearance = Appearance20
        Me.DownButton.Size = New System.Drawing.Size(54, 53)
        Me.DownButton.TabIndex = 87
        Me.DownButton.Text = Nothing
        Me.DownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'EndButton
        '
        Me.EndButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance22.ImageHAlign = Infragistics.Win.HAlign.Right
        Me.EndButton.Appearance = Appearance22
        Me.EndButton.BackColor = System.Drawing.Color.Transparent
        Me.EndButton.ConHover = True
        Me.EndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.EndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.EndButton.Image = Nothing
        Me.EndButton.Location = New System.Drawing.Point(6, 410)
        Me.EndButton.Name = "BtnFin1"
        Me.EndButton.PressedAppearance = Appearance22
        Me.EndButton.Size = New System.Drawing.Size(54, 53)
        Me.EndButton.TabIndex = 86
        Me.EndButton.Text = Nothing
        Me.EndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'HelpButton
        '
        Me.HelpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HelpButton.Appearance = Appearance23
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(836, 59)
        Me.HelpButton.Name = "TellaNoBotonAyuda"
        Me.HelpButton.PressedAppearance = Appearance23
        Me.HelpButton.Size = New System.Drawing.Size(132, 50)
        Me.HelpButton.TabIndex = 52
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'StockOnlineTellaNoGrid
        '
        Me.StockOnlineTellaNoGrid.ArribaAbajo = False
        Me.StockOnlineTellaNoGrid.AsignarLayoutEdicion = False
        Me.StockOnlineTellaNoGrid.AsignarLayoutLectura = False
        Me.StockOnlineTellaNoGrid.BloquearEdicion = False
        Me.StockOnlineTellaNoGrid.DataSource = Me.StockOnlineBindingSource
        Me.StockOnlineTellaNoGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn8.Header.VisiblePosition = 0
        UltraGridColumn8.Width = 266
        UltraGridColumn9.Header.Caption = "Almacén"
        UltraGridColumn9.Header.VisiblePosition = 1
        UltraGridColumn9.Width = 80
        UltraGridColumn17.Header.VisiblePosition = 5
        UltraGridColumn17.Width = 156
        UltraGridColumn1.EditorControl = Me.Dimension1Combo
        UltraGridColumn1.Header.VisiblePosition = 2
        UltraGridColumn1.Width = 102
        UltraGridColumn2.EditorControl = Me.D2UltraComboEditor
        UltraGridColumn2.Header.VisiblePosition = 3
        UltraGridColumn2.Width = 98
        UltraGridColumn3.EditorControl = Me.Dimension3Combo
        UltraGridColumn3.Header.VisiblePosition = 4
        UltraGridColumn3.Width = 104
        BandStockOnline.Columns.AddRange(New Object() {UltraGridColumn8, UltraGridColumn9, UltraGridColumn17, UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        Me.StockOnlineTellaNoGrid.DisplayLayout.BandsSerializer.Add(BandStockOnline)
        Me.StockOnlineTellaNoGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.StockOnlineTellaNoGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.StockOnlineTellaNoGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.StockOnlineTellaNoGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.StockOnlineTellaNoGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.StockOnlineTellaNoGrid.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.False
        Me.StockOnlineTellaNoGrid.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.False
        Me.StockOnlineTellaNoGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.StockOnlineTellaNoGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.StockOnlineTellaNoGrid.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.StockOnlineTellaNoGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StockOnlineTellaNoGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance1
        Me.StockOnlineTellaNoGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.StockOnlineTellaNoGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.StockOnlineTellaNoGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.StockOnlineTellaNoGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.StockOnlineTellaNoGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.StockOnlineTellaNoGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.StockOnlineTellaNoGrid.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.StockOnlineTellaNoGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.StockOnlineTellaNoGrid.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StockOnlineTellaNoGrid.Location = New System.Drawing.Point(3, 3)
        Me.StockOnlineTellaNoGrid.Name = "StockOnlineTellaNoGrid"
        Me.StockOnlineTellaNoGrid.Size = New System.Drawing.Size(827, 588)
        Me.StockOnlineTellaNoGrid.TabIndex = 51
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(836, 3)
        Me.ExitButton.Name = "TellaNoBotonSalir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(132, 50)
        Me.ExitButton.TabIndex = 51
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'PluControl
        '
        Me.PluControl.AltoImagen = 70
        Me.PluControl.AnchoImagen = 70
        Me.PluControl.Codigo = ""
        Me.PluControl.ColorBorde = System.Drawing.Color.Black
        Me.PluControl.ColorDegradado = False
        Me.PluControl.ColorFondo = System.Drawing.Color.Green
        Me.PluControl.ColorFondoOle = CType(16777215, Long)
        Me.PluControl.ColorLetra = System.Drawing.Color.White
        Me.PluControl.ColorLetraOle = CType(0, Long)
        Me.PluControl.ColorSubtitulo = System.Drawing.Color.Black
        Me.PluControl.Deshabilitado = False
        Me.PluControl.Enabled = False
        Me.PluControl.IndiceEnContenedor = -1
        Me.PluControl.Location = New System.Drawing.Point(15, 10)
        Me.PluControl.Name = "Plu"
        Me.PluControl.Size = New System.Drawing.Size(70, 70)
        Me.PluControl.Subtitulo = False
        Me.PluControl.TabIndex = 0
        Me.PluControl.TabStop = False
        Me.PluControl.TamanyoBorde = 1
        Me.PluControl.Text = "Plu"
        Me.PluControl.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        '
        'OtherModelsButton
        '
        Me.OtherModelsButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance3.TextVAlignAsString = "Middle"
        Me.OtherModelsButton.Appearance = Appearance3
        Me.OtherModelsButton.BackColor = System.Drawing.Color.Transparent
        Me.OtherModelsButton.ConHover = True
        Me.OtherModelsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.OtherModelsButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.OtherModelsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherModelsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.OtherModelsButton.Image = Nothing
        Me.OtherModelsButton.Location = New System.Drawing.Point(849, 19)
        Me.OtherModelsButton.Name = "BtnOtrosModelos"
        Me.OtherModelsButton.PressedAppearance = Appearance3
        Me.OtherModelsButton.Size = New System.Drawing.Size(132, 50)
        Me.OtherModelsButton.TabIndex = 121
        Me.OtherModelsButton.Text = "Otros Modelos"
        Me.OtherModelsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OtherModelsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        Me.OtherModelsButton.Visible = False
        '
        'StockOtherStoresForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 690)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FormTPVConsultaStockRemoto"
        Me.Text = "CONSULTA DE STOCK EN OTROS LOCALES"
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.Dimension1Combo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockOnlineBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConsultaStockOnline, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dimension1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsParametrosTpv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D2UltraComboEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dimension2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dimension3Combo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dimension3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridPanel.ResumeLayout(False)
        Me.GridPanel.PerformLayout()
        Me.ScrollPanel.ResumeLayout(False)
        CType(Me.StockOnlineTellaNoGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
    Friend WithEvents ArticleLabel As System.Windows.Forms.Label
    Friend WithEvents PluControl As CapaUtil.zPLU
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents StockOnlineTellaNoGrid As CapaUtil.TellaNoGrid
    Friend WithEvents StockOnlineBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsConsultaStockOnline As CapaDatos_Comunicaciones.DsConsultaStockOnline
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollPanel As System.Windows.Forms.Panel
    Friend WithEvents HomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Dimension3Combo As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents D2UltraComboEditor As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Dimension1Combo As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents DsParametrosTpv As CapaDatos.DsParametrosTpv
    Friend WithEvents Dimension1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Dimension2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Dimension3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OtherModelsButton As CapaUtil.TellaNoBotonSinFoco
End Class
