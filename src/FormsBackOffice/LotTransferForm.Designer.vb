<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LotTransferForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim Fecha1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim Linea_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim Cod_Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim Uds1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
        Dim Almacen As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim Lote As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
        Dim Trasp_Comunicaciones As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Trasp_Comunicaciones")
        Dim Fecha_Trasp_Comunicaciones As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Trasp_Comunicaciones")
        Dim Uds_Lote_Trazabilidad As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Lote_Trazabilidad")
        Dim Descripcion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion", 0)
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.GeneralTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.AlmacenUltraTextEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.DateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LotsDataSet = New CapaDatos_Stocks.DsLotesTraspasos()
        Me.MtoAlmacenes = New CapaUtil.TellaNoBotonMto()
        Me.AlmaBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.CAAlmacen = New CapaUtil.TellaNoLabelAsociado()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.AlmacenLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Lotes_Traspasos_LineasTellaNoGrid = New CapaUtil.TellaNoGrid()
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AlmacenUltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LotsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lotes_Traspasos_LineasTellaNoGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(884, 514)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'GeneralTabPage
        '
        Me.GeneralTabPage.Controls.Add(Me.GroupBox1)
        Me.GeneralTabPage.Controls.Add(Me.Lotes_Traspasos_LineasTellaNoGrid)
        Me.GeneralTabPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralTabPage.Name = "UltraTabPageControl1"
        Me.GeneralTabPage.Size = New System.Drawing.Size(866, 433)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.AlmacenUltraTextEditor)
        Me.GroupBox1.Controls.Add(Me.DateEditor)
        Me.GroupBox1.Controls.Add(Me.MtoAlmacenes)
        Me.GroupBox1.Controls.Add(Me.AlmaBuscar)
        Me.GroupBox1.Controls.Add(Me.CAAlmacen)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.AlmacenLabel)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(838, 62)
        Me.GroupBox1.TabIndex = 34
        Me.GroupBox1.TabStop = False
        '
        'AlmacenUltraTextEditor
        '
        Me.AlmacenUltraTextEditor.Location = New System.Drawing.Point(400, 19)
        Me.AlmacenUltraTextEditor.Name = "AlmacenUltraTextEditor"
        Me.AlmacenUltraTextEditor.Size = New System.Drawing.Size(67, 22)
        Me.AlmacenUltraTextEditor.TabIndex = 406
        Me.AlmacenUltraTextEditor.Value = Nothing
        '
        'DateEditor
        '
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BackColorDisabled = System.Drawing.Color.White
        Me.DateEditor.Appearance = Appearance10
        Me.DateEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Fecha", True))
        Me.DateEditor.DataFilter = zFiltroGridFecha1
        Me.DateEditor.Location = New System.Drawing.Point(66, 19)
        Me.DateEditor.Name = "FechaTellaNoEditorFecha"
        Me.DateEditor.Size = New System.Drawing.Size(100, 22)
        Me.DateEditor.TabIndex = 31
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "Lotes_Traspasos_Cabecera"
        Me.HeaderBindingSource.DataSource = Me.LotsDataSet
        '
        'LotsDataSet
        '
        Me.LotsDataSet.DataSetName = "DsLotesTraspasos"
        Me.LotsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MtoAlmacenes
        '
        Me.MtoAlmacenes.CausesValidation = False
        Me.MtoAlmacenes.Cfg01_ControlEnlace = Nothing
        Me.MtoAlmacenes.Cfg02_FormMto = Nothing
        Me.MtoAlmacenes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoAlmacenes.Location = New System.Drawing.Point(504, 19)
        Me.MtoAlmacenes.Name = "MtoAlmacenes"
        Me.MtoAlmacenes.Size = New System.Drawing.Size(29, 22)
        Me.MtoAlmacenes.TabIndex = 402
        Me.MtoAlmacenes.TabStop = False
        Me.MtoAlmacenes.Text = ">>"
        Me.MtoAlmacenes.UseVisualStyleBackColor = True
        '
        'AlmaBuscar
        '
        Me.AlmaBuscar.CausesValidation = False
        Me.AlmaBuscar.Cfg01_ControlEnlace = Nothing
        Me.AlmaBuscar.Cfg02_TablaSQL = Nothing
        Me.AlmaBuscar.Cfg03_ColumnasSQL = "*"
        Me.AlmaBuscar.Cfg04_WhereSQL = ""
        Me.AlmaBuscar.Cfg05_OrderBySQL = ""
        Me.AlmaBuscar.Cfg06_Enlazado_A_Clave = False
        Me.AlmaBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlmaBuscar.Location = New System.Drawing.Point(473, 19)
        Me.AlmaBuscar.Name = "AlmaBuscar"
        Me.AlmaBuscar.Size = New System.Drawing.Size(25, 22)
        Me.AlmaBuscar.TabIndex = 401
        Me.AlmaBuscar.TabStop = False
        Me.AlmaBuscar.Text = "..."
        Me.AlmaBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AlmaBuscar.UseVisualStyleBackColor = True
        '
        'CAAlmacen
        '
        Me.CAAlmacen.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CAAlmacen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CAAlmacen.Cfg01_ControlEnlace = Nothing
        Me.CAAlmacen.cfg02_TablaLectura = Nothing
        Me.CAAlmacen.cfg03_ColumnaLectura = Nothing
        Me.CAAlmacen.cfg04_ColumnaMostrar = Nothing
        Me.CAAlmacen.Location = New System.Drawing.Point(539, 19)
        Me.CAAlmacen.Name = "CAAlmacen"
        Me.CAAlmacen.Size = New System.Drawing.Size(275, 22)
        Me.CAAlmacen.TabIndex = 400
        Me.CAAlmacen.UseMnemonic = False
        '
        'CodigoBuscar
        '
        Me.CodigoBuscar.CausesValidation = False
        Me.CodigoBuscar.Cfg01_ControlEnlace = Nothing
        Me.CodigoBuscar.Cfg02_TablaSQL = Nothing
        Me.CodigoBuscar.Cfg03_ColumnasSQL = "*"
        Me.CodigoBuscar.Cfg04_WhereSQL = ""
        Me.CodigoBuscar.Cfg05_OrderBySQL = ""
        Me.CodigoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.CodigoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBuscar.Location = New System.Drawing.Point(172, 19)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(25, 22)
        Me.CodigoBuscar.TabIndex = 399
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'AlmacenLabel
        '
        Me.AlmacenLabel.AutoSize = True
        Me.AlmacenLabel.BackColor = System.Drawing.Color.Transparent
        Me.AlmacenLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlmacenLabel.Location = New System.Drawing.Point(216, 23)
        Me.AlmacenLabel.Name = "AlmacenLabel"
        Me.AlmacenLabel.Size = New System.Drawing.Size(149, 15)
        Me.AlmacenLabel.TabIndex = 32
        Me.AlmacenLabel.Text = "N. Almacén (Por Defecto)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 15)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Fecha"
        '
        'Lotes_Traspasos_LineasTellaNoGrid
        '
        Me.Lotes_Traspasos_LineasTellaNoGrid.ArribaAbajo = False
        Me.Lotes_Traspasos_LineasTellaNoGrid.AsignarLayoutEdicion = True
        Me.Lotes_Traspasos_LineasTellaNoGrid.AsignarLayoutLectura = False
        Me.Lotes_Traspasos_LineasTellaNoGrid.BloquearEdicion = False
        Me.Lotes_Traspasos_LineasTellaNoGrid.DataSource = Me.LinesBindingSource
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lotes_Traspasos_LineasTellaNoGrid.DisplayLayout.Appearance = Appearance27
        Fecha1.Header.VisiblePosition = 0
        Linea_1.Header.VisiblePosition = 1
        Cod_Articulo.Header.VisiblePosition = 3
        Cod_Articulo.Width = 155
        Uds1.Header.VisiblePosition = 6
        Almacen.Header.VisiblePosition = 2
        Almacen.Width = 72
        Lote.Header.VisiblePosition = 7
        Lote.Width = 182
        Trasp_Comunicaciones.Header.VisiblePosition = 8
        Fecha_Trasp_Comunicaciones.Header.VisiblePosition = 9
        Uds_Lote_Trazabilidad.Header.VisiblePosition = 5
        Descripcion.Header.VisiblePosition = 4
        Descripcion.Width = 288
        UltraGridBand2.Columns.AddRange(New Object() {Fecha1, Linea_1, Cod_Articulo, Uds1, Almacen, Lote, Trasp_Comunicaciones, Fecha_Trasp_Comunicaciones, Uds_Lote_Trazabilidad, Descripcion})
        Me.Lotes_Traspasos_LineasTellaNoGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.Lotes_Traspasos_LineasTellaNoGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.Lotes_Traspasos_LineasTellaNoGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance5.ForeColor = System.Drawing.Color.Black
        Me.Lotes_Traspasos_LineasTellaNoGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance5
        Appearance24.BackColor = System.Drawing.Color.White
        Appearance24.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.Lotes_Traspasos_LineasTellaNoGrid.DisplayLayout.Override.FixedRowAppearance = Appearance24
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance18.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Appearance18.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.Lotes_Traspasos_LineasTellaNoGrid.DisplayLayout.Override.HeaderAppearance = Appearance18
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Lotes_Traspasos_LineasTellaNoGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance25
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lotes_Traspasos_LineasTellaNoGrid.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lotes_Traspasos_LineasTellaNoGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Appearance4.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        ScrollBarLook1.Appearance = Appearance4
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance2
        Me.Lotes_Traspasos_LineasTellaNoGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.Lotes_Traspasos_LineasTellaNoGrid.Location = New System.Drawing.Point(14, 95)
        Me.Lotes_Traspasos_LineasTellaNoGrid.Name = "Lotes_Traspasos_LineasTellaNoGrid"
        Me.Lotes_Traspasos_LineasTellaNoGrid.Size = New System.Drawing.Size(838, 314)
        Me.Lotes_Traspasos_LineasTellaNoGrid.TabIndex = 31
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "FK_Lotes_Traspasos_Lineas_Lotes_Traspasos_Cabecera"
        Me.LinesBindingSource.DataSource = Me.HeaderBindingSource
        '
        'MainTabControl
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance11
        Me.MainTabControl.AlphaBlendMode = CType(0, Infragistics.Win.AlphaBlendMode)
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance3
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance8.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance8.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance8.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance8
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.GeneralTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(9, 47)
        Me.MainTabControl.Name = "UltraTabControl1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(870, 459)
        Me.MainTabControl.TabIndex = 35
        UltraTab1.TabPage = Me.GeneralTabPage
        UltraTab1.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = CType(2, Infragistics.Win.TextRenderingMode)
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(866, 433)
        '
        'FormLotesTraspasos
        '
        Me.ClientSize = New System.Drawing.Size(884, 514)
        Me.Name = "FormLotesTraspasos"
        Me.Text = "TRASPASAR LOTES A VENTA"
        Me.PanelPpal.ResumeLayout(False)
        Me.GeneralTabPage.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.AlmacenUltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LotsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lotes_Traspasos_LineasTellaNoGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LotsDataSet As CapaDatos_Stocks.DsLotesTraspasos
    Friend WithEvents HeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents AlmacenUltraTextEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents MtoAlmacenes As CapaUtil.TellaNoBotonMto
    Friend WithEvents AlmaBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CAAlmacen As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents AlmacenLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Lotes_Traspasos_LineasTellaNoGrid As CapaUtil.TellaNoGrid
End Class
