<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WarehouseTransferForm2
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim Fecha1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim Linea1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim Cod_Articulo12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim Uds3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
        Dim Alma_Entrada12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Alma_Entrada")
        Dim Alma_Salida As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Alma_Salida")
        Dim Motivo1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Motivo")
        Dim Trasp_Comunicaciones As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Trasp_Comunicaciones")
        Dim Fecha_Trasp_Comunicaciones As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Trasp_Comunicaciones")
        Dim PMC As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC")
        Dim UPC As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC")
        Dim PVP1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1")
        Dim PVP2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2")
        Dim PVP3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3")
        Dim PVP4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4")
        Dim PVP5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5")
        Dim UdsCoef1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsCoef")
        Dim Coeficiente As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coeficiente")
        Dim Indice_Coeficiente As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Indice_Coeficiente")
        Dim Lote As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
        Dim Articulo_Trazabilidad As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Trazabilidad")
        Dim Uds_Lote_Trazabilidad As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Lote_Trazabilidad")
        Dim Articulo_NSerie As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_NSerie")
        Dim Articulo_TyC As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
        Dim FK_TraspasoAlmacenes_Sublineas_TraspasoAlmacenes_Lineas As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_TraspasoAlmacenes_Sublineas_TraspasoAlmacenes_Lineas")
        Dim FK_TraspasoAlmacenes_Sublineas_TyC_TraspasoAlmacenes_Lineas As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_TraspasoAlmacenes_Sublineas_TyC_TraspasoAlmacenes_Lineas")
        Dim Descripcion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion", 0)
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_TraspasoAlmacenes_Sublineas_TraspasoAlmacenes_Lineas", 0)
        Dim Fecha2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim Linea2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim Sublinea1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
        Dim Cod_Articulo1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim N_Serie1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim Alma_Entrada1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Alma_Entrada")
        Dim Alma_Salida1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Alma_Salida")
        Dim Trasp_Comunicaciones1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Trasp_Comunicaciones")
        Dim Fecha_Trasp_Comunicaciones1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Trasp_Comunicaciones")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_TraspasoAlmacenes_Sublineas_TyC_TraspasoAlmacenes_Lineas", 0)
        Dim Fecha3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim Linea3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim Cod_Articulo2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim D1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
        Dim D2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
        Dim D3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
        Dim Uds2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
        Dim Alma_Entrada2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Alma_Entrada")
        Dim Alma_Salida2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Alma_Salida")
        Dim Trasp_Comunicaciones2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Trasp_Comunicaciones")
        Dim Fecha_Trasp_Comunicaciones2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Trasp_Comunicaciones")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim zFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.GeneralTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.TraspasoAlmacenes_LineasUltraGrid = New CapaUtil.TellaNoGrid
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransferDataSet = New CapaDatos_Stocks.DsTraspasoAlmacenes
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.MotivoEditor = New CapaUtil.TellaNoEditorNumerico
        Me.AlmacenSalidaEditor = New CapaUtil.TellaNoEditorNumerico
        Me.AlmacenEntradaEditor = New CapaUtil.TellaNoEditorNumerico
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.AlmacenSalidaMtoButton = New CapaUtil.TellaNoBotonMto
        Me.AlmacenSalidaSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.AlmacenSalidaLinkedLabel = New CapaUtil.TellaNoLabelAsociado
        Me.Label1 = New System.Windows.Forms.Label
        Me.FechaLabel = New System.Windows.Forms.Label
        Me.MtoMotivos = New CapaUtil.TellaNoBotonMto
        Me.FechaEditor = New CapaUtil.TellaNoEditorFecha
        Me.MotivoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.MotivoLinkedLabel = New CapaUtil.TellaNoLabelAsociado
        Me.AlmacenEntradaMtoButton = New CapaUtil.TellaNoBotonMto
        Me.AlmacenEntradaSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.AlmacenEntradaLinkedLabel = New CapaUtil.TellaNoLabelAsociado
        Me.MotivoLabel = New System.Windows.Forms.Label
        Me.AlmacenLabel = New System.Windows.Forms.Label
        Me.TabControl = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.ActionToolStrip = New CapaUtil.TellaNoToolStrip
        Me.ImportButton = New System.Windows.Forms.ToolStripButton
        Me.VerStockButton = New System.Windows.Forms.ToolStripButton
        Me.PanelPpal.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        CType(Me.TraspasoAlmacenes_LineasUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransferDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.MotivoEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlmacenSalidaEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlmacenEntradaEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.ActionToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ActionToolStrip)
        Me.PanelPpal.Controls.Add(Me.TabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(984, 566)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ActionToolStrip, 0)
        '
        'GeneralTabPage
        '
        Me.GeneralTabPage.Controls.Add(Me.TraspasoAlmacenes_LineasUltraGrid)
        Me.GeneralTabPage.Controls.Add(Me.GroupBox1)
        Me.GeneralTabPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralTabPage.Name = "UltraTabPageControl1"
        Me.GeneralTabPage.Size = New System.Drawing.Size(978, 466)
        '
        'TraspasoAlmacenes_LineasUltraGrid
        '
        Me.TraspasoAlmacenes_LineasUltraGrid.ArribaAbajo = False
        Me.TraspasoAlmacenes_LineasUltraGrid.AsignarLayoutEdicion = True
        Me.TraspasoAlmacenes_LineasUltraGrid.AsignarLayoutLectura = False
        Me.TraspasoAlmacenes_LineasUltraGrid.BloquearEdicion = False
        Me.TraspasoAlmacenes_LineasUltraGrid.DataSource = Me.LinesBindingSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TraspasoAlmacenes_LineasUltraGrid.DisplayLayout.Appearance = Appearance1
        Fecha1.Header.VisiblePosition = 0
        Linea1.Header.VisiblePosition = 1
        Cod_Articulo12.Header.VisiblePosition = 3
        Uds3.Header.VisiblePosition = 8
        Alma_Entrada12.Header.VisiblePosition = 9
        Alma_Salida.Header.VisiblePosition = 2
        Motivo1.Header.VisiblePosition = 10
        Trasp_Comunicaciones.Header.VisiblePosition = 11
        Fecha_Trasp_Comunicaciones.Header.VisiblePosition = 12
        PMC.Header.VisiblePosition = 13
        UPC.Header.VisiblePosition = 14
        PVP1.Header.VisiblePosition = 15
        PVP2.Header.VisiblePosition = 16
        PVP3.Header.VisiblePosition = 17
        PVP4.Header.VisiblePosition = 18
        PVP5.Header.VisiblePosition = 19
        UdsCoef1.Header.VisiblePosition = 7
        Coeficiente.Header.VisiblePosition = 5
        Indice_Coeficiente.Header.VisiblePosition = 20
        Lote.Header.VisiblePosition = 21
        Articulo_Trazabilidad.Header.VisiblePosition = 22
        Uds_Lote_Trazabilidad.Header.VisiblePosition = 6
        Articulo_NSerie.Header.VisiblePosition = 23
        Articulo_TyC.Header.VisiblePosition = 24
        FK_TraspasoAlmacenes_Sublineas_TraspasoAlmacenes_Lineas.Header.VisiblePosition = 25
        FK_TraspasoAlmacenes_Sublineas_TyC_TraspasoAlmacenes_Lineas.Header.VisiblePosition = 26
        Descripcion.Header.VisiblePosition = 4
        Descripcion.Width = 350
        UltraGridBand1.Columns.AddRange(New Object() {Fecha1, Linea1, Cod_Articulo12, Uds3, Alma_Entrada12, Alma_Salida, Motivo1, Trasp_Comunicaciones, Fecha_Trasp_Comunicaciones, PMC, UPC, PVP1, PVP2, PVP3, PVP4, PVP5, UdsCoef1, Coeficiente, Indice_Coeficiente, Lote, Articulo_Trazabilidad, Uds_Lote_Trazabilidad, Articulo_NSerie, Articulo_TyC, FK_TraspasoAlmacenes_Sublineas_TraspasoAlmacenes_Lineas, FK_TraspasoAlmacenes_Sublineas_TyC_TraspasoAlmacenes_Lineas, Descripcion})
        Fecha2.Header.VisiblePosition = 0
        Linea2.Header.VisiblePosition = 1
        Sublinea1.Header.VisiblePosition = 2
        Cod_Articulo1.Header.VisiblePosition = 3
        N_Serie1.Header.VisiblePosition = 4
        Alma_Entrada1.Header.VisiblePosition = 5
        Alma_Salida1.Header.VisiblePosition = 6
        Trasp_Comunicaciones1.Header.VisiblePosition = 7
        Fecha_Trasp_Comunicaciones1.Header.VisiblePosition = 8
        UltraGridBand2.Columns.AddRange(New Object() {Fecha2, Linea2, Sublinea1, Cod_Articulo1, N_Serie1, Alma_Entrada1, Alma_Salida1, Trasp_Comunicaciones1, Fecha_Trasp_Comunicaciones1})
        UltraGridBand2.UseRowLayout = True
        Fecha3.Header.VisiblePosition = 0
        Linea3.Header.VisiblePosition = 1
        Cod_Articulo2.Header.VisiblePosition = 2
        D1.Header.VisiblePosition = 3
        D2.Header.VisiblePosition = 4
        D3.Header.VisiblePosition = 5
        Uds2.Header.VisiblePosition = 6
        Alma_Entrada2.Header.VisiblePosition = 7
        Alma_Salida2.Header.VisiblePosition = 8
        Trasp_Comunicaciones2.Header.VisiblePosition = 9
        Fecha_Trasp_Comunicaciones2.Header.VisiblePosition = 10
        UltraGridBand3.Columns.AddRange(New Object() {Fecha3, Linea3, Cod_Articulo2, D1, D2, D3, Uds2, Alma_Entrada2, Alma_Salida2, Trasp_Comunicaciones2, Fecha_Trasp_Comunicaciones2})
        Me.TraspasoAlmacenes_LineasUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.TraspasoAlmacenes_LineasUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.TraspasoAlmacenes_LineasUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.TraspasoAlmacenes_LineasUltraGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.TraspasoAlmacenes_LineasUltraGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.TraspasoAlmacenes_LineasUltraGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Me.TraspasoAlmacenes_LineasUltraGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Synchronized
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TraspasoAlmacenes_LineasUltraGrid.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TraspasoAlmacenes_LineasUltraGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TraspasoAlmacenes_LineasUltraGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TraspasoAlmacenes_LineasUltraGrid.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TraspasoAlmacenes_LineasUltraGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance11
        Me.TraspasoAlmacenes_LineasUltraGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.TraspasoAlmacenes_LineasUltraGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TraspasoAlmacenes_LineasUltraGrid.Location = New System.Drawing.Point(12, 131)
        Me.TraspasoAlmacenes_LineasUltraGrid.Name = "TraspasoAlmacenes_LineasUltraGrid"
        Me.TraspasoAlmacenes_LineasUltraGrid.Size = New System.Drawing.Size(951, 323)
        Me.TraspasoAlmacenes_LineasUltraGrid.TabIndex = 33
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "FK_TraspasoAlmacenes_Lineas_TraspasoAlmacenes_Cabecera"
        Me.LinesBindingSource.DataSource = Me.HeaderBindingSource
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "TraspasoAlmacenes_Cabecera"
        Me.HeaderBindingSource.DataSource = Me.TransferDataSet
        '
        'TransferDataSet
        '
        Me.TransferDataSet.DataSetName = "DsTraspasoAlmacenes"
        Me.TransferDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.MotivoEditor)
        Me.GroupBox1.Controls.Add(Me.AlmacenSalidaEditor)
        Me.GroupBox1.Controls.Add(Me.AlmacenEntradaEditor)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.AlmacenSalidaMtoButton)
        Me.GroupBox1.Controls.Add(Me.AlmacenSalidaSearchButton)
        Me.GroupBox1.Controls.Add(Me.AlmacenSalidaLinkedLabel)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.FechaLabel)
        Me.GroupBox1.Controls.Add(Me.MtoMotivos)
        Me.GroupBox1.Controls.Add(Me.FechaEditor)
        Me.GroupBox1.Controls.Add(Me.MotivoBuscar)
        Me.GroupBox1.Controls.Add(Me.MotivoLinkedLabel)
        Me.GroupBox1.Controls.Add(Me.AlmacenEntradaMtoButton)
        Me.GroupBox1.Controls.Add(Me.AlmacenEntradaSearchButton)
        Me.GroupBox1.Controls.Add(Me.AlmacenEntradaLinkedLabel)
        Me.GroupBox1.Controls.Add(Me.MotivoLabel)
        Me.GroupBox1.Controls.Add(Me.AlmacenLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(951, 103)
        Me.GroupBox1.TabIndex = 33
        Me.GroupBox1.TabStop = False
        '
        'MotivoEditor
        '
        Me.MotivoEditor.Location = New System.Drawing.Point(438, 67)
        Me.MotivoEditor.Name = "MotivoUltraTextEditor"
        Me.MotivoEditor.Size = New System.Drawing.Size(36, 22)
        Me.MotivoEditor.TabIndex = 414
        Me.MotivoEditor.Value = Nothing
        '
        'AlmacenSalidaEditor
        '
        Me.AlmacenSalidaEditor.Location = New System.Drawing.Point(438, 18)
        Me.AlmacenSalidaEditor.Name = "AlmacenSalidaUltraTextEditor"
        Me.AlmacenSalidaEditor.Size = New System.Drawing.Size(67, 22)
        Me.AlmacenSalidaEditor.TabIndex = 413
        Me.AlmacenSalidaEditor.Value = Nothing
        '
        'AlmacenEntradaEditor
        '
        Me.AlmacenEntradaEditor.Location = New System.Drawing.Point(438, 42)
        Me.AlmacenEntradaEditor.Name = "AlmacenEntradaUltraTextEditor"
        Me.AlmacenEntradaEditor.Size = New System.Drawing.Size(67, 22)
        Me.AlmacenEntradaEditor.TabIndex = 412
        Me.AlmacenEntradaEditor.Value = Nothing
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(146, 21)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(30, 20)
        Me.CodigoBuscar.TabIndex = 411
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'AlmacenSalidaMtoButton
        '
        Me.AlmacenSalidaMtoButton.CausesValidation = False
        Me.AlmacenSalidaMtoButton.Cfg01_ControlEnlace = Nothing
        Me.AlmacenSalidaMtoButton.Cfg02_FormMto = Nothing
        Me.AlmacenSalidaMtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlmacenSalidaMtoButton.Location = New System.Drawing.Point(546, 18)
        Me.AlmacenSalidaMtoButton.Name = "MtoAlmaSalida"
        Me.AlmacenSalidaMtoButton.Size = New System.Drawing.Size(30, 20)
        Me.AlmacenSalidaMtoButton.TabIndex = 410
        Me.AlmacenSalidaMtoButton.TabStop = False
        Me.AlmacenSalidaMtoButton.Text = ">>"
        Me.AlmacenSalidaMtoButton.UseVisualStyleBackColor = True
        '
        'AlmacenSalidaSearchButton
        '
        Me.AlmacenSalidaSearchButton.CausesValidation = False
        Me.AlmacenSalidaSearchButton.Cfg01_ControlEnlace = Nothing
        Me.AlmacenSalidaSearchButton.Cfg02_TablaSQL = Nothing
        Me.AlmacenSalidaSearchButton.Cfg03_ColumnasSQL = "*"
        Me.AlmacenSalidaSearchButton.Cfg04_WhereSQL = ""
        Me.AlmacenSalidaSearchButton.Cfg05_OrderBySQL = ""
        Me.AlmacenSalidaSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.AlmacenSalidaSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlmacenSalidaSearchButton.Location = New System.Drawing.Point(511, 18)
        Me.AlmacenSalidaSearchButton.Name = "AlmaSalidaBuscar"
        Me.AlmacenSalidaSearchButton.Size = New System.Drawing.Size(30, 20)
        Me.AlmacenSalidaSearchButton.TabIndex = 409
        Me.AlmacenSalidaSearchButton.TabStop = False
        Me.AlmacenSalidaSearchButton.Text = "..."
        Me.AlmacenSalidaSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AlmacenSalidaSearchButton.UseVisualStyleBackColor = True
        '
        'AlmacenSalidaLinkedLabel
        '
        Me.AlmacenSalidaLinkedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AlmacenSalidaLinkedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AlmacenSalidaLinkedLabel.Cfg01_ControlEnlace = Nothing
        Me.AlmacenSalidaLinkedLabel.cfg02_TablaLectura = Nothing
        Me.AlmacenSalidaLinkedLabel.cfg03_ColumnaLectura = Nothing
        Me.AlmacenSalidaLinkedLabel.cfg04_ColumnaMostrar = Nothing
        Me.AlmacenSalidaLinkedLabel.Location = New System.Drawing.Point(581, 17)
        Me.AlmacenSalidaLinkedLabel.Name = "CAAlmaSalida"
        Me.AlmacenSalidaLinkedLabel.Size = New System.Drawing.Size(333, 20)
        Me.AlmacenSalidaLinkedLabel.TabIndex = 408
        Me.AlmacenSalidaLinkedLabel.UseMnemonic = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(215, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(187, 15)
        Me.Label1.TabIndex = 406
        Me.Label1.Text = "N. Almacén Salida (Por Defecto)"
        '
        'FechaLabel
        '
        Me.FechaLabel.AutoSize = True
        Me.FechaLabel.BackColor = System.Drawing.Color.Transparent
        Me.FechaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaLabel.Location = New System.Drawing.Point(5, 24)
        Me.FechaLabel.Name = "FechaLabel"
        Me.FechaLabel.Size = New System.Drawing.Size(41, 15)
        Me.FechaLabel.TabIndex = 33
        Me.FechaLabel.Text = "Fecha"
        '
        'MtoMotivos
        '
        Me.MtoMotivos.CausesValidation = False
        Me.MtoMotivos.Cfg01_ControlEnlace = Nothing
        Me.MtoMotivos.Cfg02_FormMto = Nothing
        Me.MtoMotivos.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoMotivos.Location = New System.Drawing.Point(546, 70)
        Me.MtoMotivos.Name = "MtoMotivos"
        Me.MtoMotivos.Size = New System.Drawing.Size(30, 20)
        Me.MtoMotivos.TabIndex = 405
        Me.MtoMotivos.TabStop = False
        Me.MtoMotivos.Text = ">>"
        Me.MtoMotivos.UseVisualStyleBackColor = True
        '
        'FechaEditor
        '
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.BackColorDisabled = System.Drawing.Color.White
        Me.FechaEditor.Appearance = Appearance12
        Me.FechaEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Fecha", True))
        Me.FechaEditor.DataFilter = zFiltroGridFecha1
        Me.FechaEditor.Location = New System.Drawing.Point(48, 21)
        Me.FechaEditor.Name = "FechaDateTimePicker"
        Me.FechaEditor.Size = New System.Drawing.Size(92, 22)
        Me.FechaEditor.TabIndex = 34
        '
        'MotivoBuscar
        '
        Me.MotivoBuscar.CausesValidation = False
        Me.MotivoBuscar.Cfg01_ControlEnlace = Nothing
        Me.MotivoBuscar.Cfg02_TablaSQL = Nothing
        Me.MotivoBuscar.Cfg03_ColumnasSQL = "*"
        Me.MotivoBuscar.Cfg04_WhereSQL = ""
        Me.MotivoBuscar.Cfg05_OrderBySQL = ""
        Me.MotivoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.MotivoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotivoBuscar.Location = New System.Drawing.Point(510, 70)
        Me.MotivoBuscar.Name = "MotivoBuscar"
        Me.MotivoBuscar.Size = New System.Drawing.Size(30, 20)
        Me.MotivoBuscar.TabIndex = 404
        Me.MotivoBuscar.TabStop = False
        Me.MotivoBuscar.Text = "..."
        Me.MotivoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MotivoBuscar.UseVisualStyleBackColor = True
        '
        'MotivoLinkedLabel
        '
        Me.MotivoLinkedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MotivoLinkedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MotivoLinkedLabel.Cfg01_ControlEnlace = Nothing
        Me.MotivoLinkedLabel.cfg02_TablaLectura = Nothing
        Me.MotivoLinkedLabel.cfg03_ColumnaLectura = Nothing
        Me.MotivoLinkedLabel.cfg04_ColumnaMostrar = Nothing
        Me.MotivoLinkedLabel.Location = New System.Drawing.Point(581, 68)
        Me.MotivoLinkedLabel.Name = "CAMotivo"
        Me.MotivoLinkedLabel.Size = New System.Drawing.Size(333, 20)
        Me.MotivoLinkedLabel.TabIndex = 403
        Me.MotivoLinkedLabel.UseMnemonic = False
        '
        'AlmacenEntradaMtoButton
        '
        Me.AlmacenEntradaMtoButton.CausesValidation = False
        Me.AlmacenEntradaMtoButton.Cfg01_ControlEnlace = Nothing
        Me.AlmacenEntradaMtoButton.Cfg02_FormMto = Nothing
        Me.AlmacenEntradaMtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlmacenEntradaMtoButton.Location = New System.Drawing.Point(546, 43)
        Me.AlmacenEntradaMtoButton.Name = "MtoAlmaEntrada"
        Me.AlmacenEntradaMtoButton.Size = New System.Drawing.Size(30, 20)
        Me.AlmacenEntradaMtoButton.TabIndex = 402
        Me.AlmacenEntradaMtoButton.TabStop = False
        Me.AlmacenEntradaMtoButton.Text = ">>"
        Me.AlmacenEntradaMtoButton.UseVisualStyleBackColor = True
        '
        'AlmacenEntradaSearchButton
        '
        Me.AlmacenEntradaSearchButton.CausesValidation = False
        Me.AlmacenEntradaSearchButton.Cfg01_ControlEnlace = Nothing
        Me.AlmacenEntradaSearchButton.Cfg02_TablaSQL = Nothing
        Me.AlmacenEntradaSearchButton.Cfg03_ColumnasSQL = "*"
        Me.AlmacenEntradaSearchButton.Cfg04_WhereSQL = ""
        Me.AlmacenEntradaSearchButton.Cfg05_OrderBySQL = ""
        Me.AlmacenEntradaSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.AlmacenEntradaSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlmacenEntradaSearchButton.Location = New System.Drawing.Point(510, 42)
        Me.AlmacenEntradaSearchButton.Name = "AlmaEntradaBuscar"
        Me.AlmacenEntradaSearchButton.Size = New System.Drawing.Size(30, 20)
        Me.AlmacenEntradaSearchButton.TabIndex = 401
        Me.AlmacenEntradaSearchButton.TabStop = False
        Me.AlmacenEntradaSearchButton.Text = "..."
        Me.AlmacenEntradaSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AlmacenEntradaSearchButton.UseVisualStyleBackColor = True
        '
        'AlmacenEntradaLinkedLabel
        '
        Me.AlmacenEntradaLinkedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AlmacenEntradaLinkedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AlmacenEntradaLinkedLabel.Cfg01_ControlEnlace = Nothing
        Me.AlmacenEntradaLinkedLabel.cfg02_TablaLectura = Nothing
        Me.AlmacenEntradaLinkedLabel.cfg03_ColumnaLectura = Nothing
        Me.AlmacenEntradaLinkedLabel.cfg04_ColumnaMostrar = Nothing
        Me.AlmacenEntradaLinkedLabel.Location = New System.Drawing.Point(581, 43)
        Me.AlmacenEntradaLinkedLabel.Name = "CAAlmaEntrada"
        Me.AlmacenEntradaLinkedLabel.Size = New System.Drawing.Size(333, 20)
        Me.AlmacenEntradaLinkedLabel.TabIndex = 400
        Me.AlmacenEntradaLinkedLabel.UseMnemonic = False
        '
        'MotivoLabel
        '
        Me.MotivoLabel.AutoSize = True
        Me.MotivoLabel.BackColor = System.Drawing.Color.Transparent
        Me.MotivoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotivoLabel.Location = New System.Drawing.Point(215, 73)
        Me.MotivoLabel.Name = "MotivoLabel"
        Me.MotivoLabel.Size = New System.Drawing.Size(136, 15)
        Me.MotivoLabel.TabIndex = 34
        Me.MotivoLabel.Text = "N. Motivo (Por Defecto)"
        '
        'AlmacenLabel
        '
        Me.AlmacenLabel.AutoSize = True
        Me.AlmacenLabel.BackColor = System.Drawing.Color.Transparent
        Me.AlmacenLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlmacenLabel.Location = New System.Drawing.Point(215, 48)
        Me.AlmacenLabel.Name = "AlmacenLabel"
        Me.AlmacenLabel.Size = New System.Drawing.Size(196, 15)
        Me.AlmacenLabel.TabIndex = 32
        Me.AlmacenLabel.Text = "N. Almacén Entrada (Por Defecto)"
        '
        'TabControl
        '
        Appearance13.BackColor = System.Drawing.Color.White
        Me.TabControl.ActiveTabAppearance = Appearance13
        Me.TabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance14.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance14.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance14.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance14.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.TabControl.Appearance = Appearance14
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance8.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance8.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance8.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.TabControl.ClientAreaAppearance = Appearance8
        Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabControl.Controls.Add(Me.GeneralTabPage)
        Me.TabControl.Location = New System.Drawing.Point(1, 43)
        Me.TabControl.Name = "UltraTabControl1"
        Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabControl.Size = New System.Drawing.Size(982, 492)
        Me.TabControl.TabIndex = 33
        UltraTab1.TabPage = Me.GeneralTabPage
        UltraTab1.Text = "Datos Generales"
        Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.TabControl.TabStop = False
        Me.TabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GdiPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(978, 466)
        '
        'ActionToolStrip
        '
        Me.ActionToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.ActionToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ActionToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ActionToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ActionToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportButton, Me.VerStockButton})
        Me.ActionToolStrip.Location = New System.Drawing.Point(0, 541)
        Me.ActionToolStrip.Name = "ToolStrip1"
        Me.ActionToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.ActionToolStrip.Size = New System.Drawing.Size(984, 25)
        Me.ActionToolStrip.TabIndex = 34
        Me.ActionToolStrip.Text = "ToolStrip1"
        '
        'ImportButton
        '
        Me.ImportButton.Image = My.Resources.Resources.ImageResource20
        Me.ImportButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImportButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImportButton.Name = "btnImportar"
        Me.ImportButton.Size = New System.Drawing.Size(131, 22)
        Me.ImportButton.Text = "Importar de Fichero"
        '
        'VerStockButton
        '
        Me.VerStockButton.Enabled = False
        Me.VerStockButton.Image = My.Resources.Resources.ImageResource03
        Me.VerStockButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.VerStockButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.VerStockButton.Name = "btnVerStockLinea"
        Me.VerStockButton.Size = New System.Drawing.Size(75, 22)
        Me.VerStockButton.Text = "Ver Stock"
        '
        'WarehouseTransferForm2
        '
        Me.ClientSize = New System.Drawing.Size(984, 566)
        Me.Name = "FormTraspasoAlmacenes"
        Me.Text = "TRASPASO ENTRE ALMACENES"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.GeneralTabPage.ResumeLayout(False)
        CType(Me.TraspasoAlmacenes_LineasUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransferDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.MotivoEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlmacenSalidaEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlmacenEntradaEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.ActionToolStrip.ResumeLayout(False)
        Me.ActionToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents HeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TransferDataSet As CapaDatos_Stocks.DsTraspasoAlmacenes
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MtoMotivos As CapaUtil.TellaNoBotonMto
    Friend WithEvents FechaEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents MotivoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MotivoLinkedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AlmacenEntradaMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents AlmacenEntradaSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AlmacenEntradaLinkedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AlmacenSalidaMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents AlmacenSalidaSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AlmacenSalidaLinkedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AlmacenSalidaEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents AlmacenEntradaEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents MotivoEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ActionToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents ImportButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FechaLabel As System.Windows.Forms.Label
    Friend WithEvents MotivoLabel As System.Windows.Forms.Label
    Friend WithEvents AlmacenLabel As System.Windows.Forms.Label
    Friend WithEvents VerStockButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TraspasoAlmacenes_LineasUltraGrid As CapaUtil.TellaNoGrid
End Class
