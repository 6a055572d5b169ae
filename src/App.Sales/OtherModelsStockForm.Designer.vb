<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OtherModelsStockForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Form
    Private components As System.ComponentModel.IContainer


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DtArticulosDos", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Marca")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubFamilia")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubLinea")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Definicion1")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Definicion2")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsCompraArt")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPCArt")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMCArt")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsVentaArt")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpVentaArt")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StockActualArt")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.FirstComboEditor = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.D2UltraComboEditor = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.ThirdComboEditor = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.MainPanel = New System.Windows.Forms.Panel
        Me.ScrollPanel = New System.Windows.Forms.Panel
        Me.HomeButton = New CapaUtil.TellaNoBotonSinFoco
        Me.UpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.DownButton = New CapaUtil.TellaNoBotonSinFoco
        Me.EndButton = New CapaUtil.TellaNoBotonSinFoco
        Me.GRID = New CapaUtil.TellaNoGrid
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.StatisticsDataSet = New CapaDatos.DsEstadisticaEspecial
        Me.ArticlesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelPpal.SuspendLayout()
        CType(Me.FirstComboEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.D2UltraComboEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThirdComboEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        Me.ScrollPanel.SuspendLayout()
        CType(Me.GRID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatisticsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticlesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(1001, 690)
        '
        'FirstComboEditor
        '
        Me.FirstComboEditor.DisplayMember = "Descripcion"
        Me.FirstComboEditor.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
        Me.FirstComboEditor.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.FirstComboEditor.Location = New System.Drawing.Point(422, 332)
        Me.FirstComboEditor.Name = "D1UltraComboEditor"
        Me.FirstComboEditor.Size = New System.Drawing.Size(59, 26)
        Me.FirstComboEditor.TabIndex = 118
        Me.FirstComboEditor.ValueMember = "IdLinea"
        Me.FirstComboEditor.Visible = False
        '
        'D2UltraComboEditor
        '
        Me.D2UltraComboEditor.DisplayMember = "Descripcion"
        Me.D2UltraComboEditor.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
        Me.D2UltraComboEditor.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.D2UltraComboEditor.Location = New System.Drawing.Point(422, 364)
        Me.D2UltraComboEditor.Name = "D2UltraComboEditor"
        Me.D2UltraComboEditor.Size = New System.Drawing.Size(59, 26)
        Me.D2UltraComboEditor.TabIndex = 119
        Me.D2UltraComboEditor.ValueMember = "IdLinea"
        Me.D2UltraComboEditor.Visible = False
        '
        'ThirdComboEditor
        '
        Me.ThirdComboEditor.DisplayMember = "Descripcion"
        Me.ThirdComboEditor.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
        Me.ThirdComboEditor.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ThirdComboEditor.Location = New System.Drawing.Point(422, 422)
        Me.ThirdComboEditor.Name = "D3UltraComboEditor"
        Me.ThirdComboEditor.Size = New System.Drawing.Size(59, 26)
        Me.ThirdComboEditor.TabIndex = 120
        Me.ThirdComboEditor.ValueMember = "IdLinea"
        Me.ThirdComboEditor.Visible = False
        '
        'MainPanel
        '
        Me.MainPanel.BackColor = System.Drawing.SystemColors.Control
        Me.MainPanel.Controls.Add(Me.ThirdComboEditor)
        Me.MainPanel.Controls.Add(Me.D2UltraComboEditor)
        Me.MainPanel.Controls.Add(Me.FirstComboEditor)
        Me.MainPanel.Controls.Add(Me.ScrollPanel)
        Me.MainPanel.Controls.Add(Me.GRID)
        Me.MainPanel.Controls.Add(Me.ExitButton)
        Me.MainPanel.Location = New System.Drawing.Point(13, 12)
        Me.MainPanel.Name = "Panel1"
        Me.MainPanel.Size = New System.Drawing.Size(988, 678)
        Me.MainPanel.TabIndex = 52
        '
        'ScrollPanel
        '
        Me.ScrollPanel.BackColor = System.Drawing.Color.White
        Me.ScrollPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ScrollPanel.Controls.Add(Me.HomeButton)
        Me.ScrollPanel.Controls.Add(Me.UpButton)
        Me.ScrollPanel.Controls.Add(Me.DownButton)
        Me.ScrollPanel.Controls.Add(Me.EndButton)
        Me.ScrollPanel.Location = New System.Drawing.Point(866, 68)
        Me.ScrollPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.ScrollPanel.Name = "PanelScroll1"
        Me.ScrollPanel.Size = New System.Drawing.Size(83, 590)
        Me.ScrollPanel.TabIndex = 117
        '
        'HomeButton
        '
        Me.HomeButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Appearance1.ForeColor = System.Drawing.Color.White
        Me.HomeButton.Appearance = Appearance1
        Me.HomeButton.BackColor = System.Drawing.Color.Transparent
        Me.HomeButton.ConHover = True
        Me.HomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
        Me.HomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioHorizontal
        Me.HomeButton.Image = Nothing
        Me.HomeButton.Location = New System.Drawing.Point(6, 6)
        Me.HomeButton.Name = "BtnInicio1"
        Me.HomeButton.PressedAppearance = Appearance1
        Me.HomeButton.Size = New System.Drawing.Size(69, 53)
        Me.HomeButton.TabIndex = 84
        Me.HomeButton.Text = Nothing
        Me.HomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'UpButton
        '
        Me.UpButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Appearance2.ForeColor = System.Drawing.Color.White
        Me.UpButton.Appearance = Appearance2
        Me.UpButton.BackColor = System.Drawing.Color.Transparent
        Me.UpButton.ConHover = True
        Me.UpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
        Me.UpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorIzquierda
        Me.UpButton.Image = Nothing
        Me.UpButton.Location = New System.Drawing.Point(6, 65)
        Me.UpButton.Name = "BtnUp1"
        Me.UpButton.PressedAppearance = Appearance2
        Me.UpButton.Size = New System.Drawing.Size(69, 53)
        Me.UpButton.TabIndex = 85
        Me.UpButton.Text = Nothing
        Me.UpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Arriba
        '
        'DownButton
        '
        Me.DownButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance3.BackColor = System.Drawing.Color.Transparent
        Appearance3.ForeColor = System.Drawing.Color.White
        Me.DownButton.Appearance = Appearance3
        Me.DownButton.BackColor = System.Drawing.Color.Transparent
        Me.DownButton.ConHover = True
        Me.DownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
        Me.DownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorDerecha
        Me.DownButton.Image = Nothing
        Me.DownButton.Location = New System.Drawing.Point(6, 473)
        Me.DownButton.Name = "BtnDown1"
        Me.DownButton.PressedAppearance = Appearance3
        Me.DownButton.Size = New System.Drawing.Size(69, 53)
        Me.DownButton.TabIndex = 87
        Me.DownButton.Text = Nothing
        Me.DownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Abajo
        '
        'EndButton
        '
        Me.EndButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance4.BackColor = System.Drawing.Color.Transparent
        Appearance4.ForeColor = System.Drawing.Color.White
        Me.EndButton.Appearance = Appearance4
        Me.EndButton.BackColor = System.Drawing.Color.Transparent
        Me.EndButton.ConHover = True
        Me.EndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
        Me.EndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinHorizontal
        Me.EndButton.Image = Nothing
        Me.EndButton.Location = New System.Drawing.Point(6, 532)
        Me.EndButton.Name = "BtnFin1"
        Me.EndButton.PressedAppearance = Appearance4
        Me.EndButton.Size = New System.Drawing.Size(69, 53)
        Me.EndButton.TabIndex = 86
        Me.EndButton.Text = Nothing
        Me.EndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Fin
        '
        'GRID
        '
        Me.GRID.ArribaAbajo = False
        Me.GRID.AsignarLayoutEdicion = False
        Me.GRID.AsignarLayoutLectura = False
        Me.GRID.BloquearEdicion = False
        Me.GRID.DataSource = Me.ArticlesBindingSource
        Me.GRID.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 37
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 44
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 44
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 44
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 44
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 59
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Width = 59
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.Width = 59
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.Width = 52
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn10.Width = 44
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.Width = 44
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Width = 46
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn13.Width = 45
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn14.Width = 53
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn15.Width = 44
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn16.Width = 44
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridColumn17.Width = 59
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17})
        Me.GRID.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GRID.DisplayLayout.MaxColScrollRegions = 1
        Me.GRID.DisplayLayout.MaxRowScrollRegions = 1
        Me.GRID.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.GRID.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.GRID.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.GRID.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.False
        Me.GRID.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.False
        Me.GRID.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.GRID.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.GRID.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.GRID.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GRID.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Me.GRID.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GRID.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GRID.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GRID.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GRID.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GRID.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GRID.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.GRID.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GRID.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GRID.Location = New System.Drawing.Point(3, 3)
        Me.GRID.Name = "GRID"
        Me.GRID.Size = New System.Drawing.Size(842, 655)
        Me.GRID.TabIndex = 51
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance6.BackColor = System.Drawing.Color.Transparent
        Appearance6.ForeColor = System.Drawing.Color.White
        Me.ExitButton.Appearance = Appearance6
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(851, 3)
        Me.ExitButton.Name = "TellaNoBotonSalir"
        Me.ExitButton.PressedAppearance = Appearance6
        Me.ExitButton.Size = New System.Drawing.Size(132, 50)
        Me.ExitButton.TabIndex = 51
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'StatisticsDataSet
        '
        Me.StatisticsDataSet.DataSetName = "DsEstadisticaEspecial"
        Me.StatisticsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ArticlesBindingSource
        '
        Me.ArticlesBindingSource.DataMember = "DtArticulosDos"
        Me.ArticlesBindingSource.DataSource = Me.StatisticsDataSet
        '
        'OtherModelsStockForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1001, 690)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FormTPVConsultaStockOtrosModelos"
        Me.Text = "CONSULTA DE STOCK OTROS MODELOS"
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.FirstComboEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D2UltraComboEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThirdComboEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        Me.ScrollPanel.ResumeLayout(False)
        CType(Me.GRID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatisticsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticlesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents GRID As CapaUtil.TellaNoGrid
    Friend WithEvents ScrollPanel As System.Windows.Forms.Panel
    Friend WithEvents HomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ThirdComboEditor As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents D2UltraComboEditor As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents FirstComboEditor As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents StatisticsDataSet As CapaDatos.DsEstadisticaEspecial
    Friend WithEvents ArticlesBindingSource As System.Windows.Forms.BindingSource
End Class
