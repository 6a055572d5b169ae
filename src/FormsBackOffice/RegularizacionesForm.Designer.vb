<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegularizacionesForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RegularizacionesDataSet As CapaDatos_Stocks.DsRegularizaciones
    Friend WithEvents HeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DatePicker As CapaUtil.TellaNoEditorFecha
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LinesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MtoMotivos As CapaUtil.TellaNoBotonMto
    Friend WithEvents MotivoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MotivoLookupLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents MtoAlmacenes As CapaUtil.TellaNoBotonMto
    Friend WithEvents AlmaBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CAAlmacen As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents MotivoEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents AlmacenUltraTextEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ActionsToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents ImportButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents MotivoDefaultLabel As System.Windows.Forms.Label
    Friend WithEvents AlmacenLabel As System.Windows.Forms.Label
    Friend WithEvents ViewStockButton As System.Windows.Forms.ToolStripButton


    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha3 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Motivo")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Trasp_Comunicaciones")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Trasp_Comunicaciones")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsCoef")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coeficiente")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Indice_Coeficiente")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Trazabilidad")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Lote_Trazabilidad")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desglose")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_NSerie")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Regularizaciones_Sublineas_Regularizaciones_Lineas")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Regularizaciones_Sublineas_TyC_Regularizaciones_Lineas")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion", 0)
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Regularizaciones_Sublineas_Regularizaciones_Lineas", 0)
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Motivo")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Trasp_Comunicaciones")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Trasp_Comunicaciones")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsCoef")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coeficiente")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Indice_Coeficiente")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Trazabilidad")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Lote_Trazabilidad")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Regularizaciones_Sublineas_TyC_Regularizaciones_Lineas", 0)
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Trasp_Comunicaciones")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Trasp_Comunicaciones")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.GeneralTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MotivoEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.AlmacenUltraTextEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.MtoMotivos = New CapaUtil.TellaNoBotonMto()
        Me.MotivoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.MotivoLookupLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.MtoAlmacenes = New CapaUtil.TellaNoBotonMto()
        Me.AlmaBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.CAAlmacen = New CapaUtil.TellaNoLabelAsociado()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.MotivoDefaultLabel = New System.Windows.Forms.Label()
        Me.AlmacenLabel = New System.Windows.Forms.Label()
        Me.DatePicker = New CapaUtil.TellaNoEditorFecha()
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RegularizacionesDataSet = New CapaDatos_Stocks.DsRegularizaciones()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.LinesGrid = New CapaUtil.TellaNoGrid()
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.ActionsToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.ImportButton = New System.Windows.Forms.ToolStripButton()
        Me.ViewStockButton = New System.Windows.Forms.ToolStripButton()
        Me.PanelPpal.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.MotivoEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlmacenUltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatePicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegularizacionesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.ActionsToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ActionsToolStrip)
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(984, 556)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ActionsToolStrip, 0)
        '
        'UltraTabPageControl1
        '
        Me.GeneralTabPage.Controls.Add(Me.GroupBox1)
        Me.GeneralTabPage.Controls.Add(Me.LinesGrid)
        Me.GeneralTabPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralTabPage.Name = "UltraTabPageControl1"
        Me.GeneralTabPage.Size = New System.Drawing.Size(966, 456)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.MotivoEditor)
        Me.GroupBox1.Controls.Add(Me.AlmacenUltraTextEditor)
        Me.GroupBox1.Controls.Add(Me.MtoMotivos)
        Me.GroupBox1.Controls.Add(Me.MotivoBuscar)
        Me.GroupBox1.Controls.Add(Me.MotivoLookupLabel)
        Me.GroupBox1.Controls.Add(Me.MtoAlmacenes)
        Me.GroupBox1.Controls.Add(Me.AlmaBuscar)
        Me.GroupBox1.Controls.Add(Me.CAAlmacen)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.MotivoDefaultLabel)
        Me.GroupBox1.Controls.Add(Me.AlmacenLabel)
        Me.GroupBox1.Controls.Add(Me.DatePicker)
        Me.GroupBox1.Controls.Add(Me.DateLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(940, 87)
        Me.GroupBox1.TabIndex = 33
        Me.GroupBox1.TabStop = False
        '
        'MotivoUltraTextEditor
        '
        Me.MotivoEditor.Location = New System.Drawing.Point(401, 46)
        Me.MotivoEditor.Name = "MotivoUltraTextEditor"
        Me.MotivoEditor.Size = New System.Drawing.Size(36, 22)
        Me.MotivoEditor.TabIndex = 407
        Me.MotivoEditor.Value = Nothing
        '
        'AlmacenUltraTextEditor
        '
        Me.AlmacenUltraTextEditor.Location = New System.Drawing.Point(401, 19)
        Me.AlmacenUltraTextEditor.Name = "AlmacenUltraTextEditor"
        Me.AlmacenUltraTextEditor.Size = New System.Drawing.Size(67, 22)
        Me.AlmacenUltraTextEditor.TabIndex = 406
        Me.AlmacenUltraTextEditor.Value = Nothing
        '
        'MtoMotivos
        '
        Me.MtoMotivos.CausesValidation = False
        Me.MtoMotivos.Cfg01_ControlEnlace = Nothing
        Me.MtoMotivos.Cfg02_FormMto = Nothing
        Me.MtoMotivos.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoMotivos.Location = New System.Drawing.Point(505, 45)
        Me.MtoMotivos.Name = "MtoMotivos"
        Me.MtoMotivos.Size = New System.Drawing.Size(29, 19)
        Me.MtoMotivos.TabIndex = 405
        Me.MtoMotivos.TabStop = False
        Me.MtoMotivos.Text = ">>"
        Me.MtoMotivos.UseVisualStyleBackColor = True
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
        Me.MotivoBuscar.Location = New System.Drawing.Point(474, 45)
        Me.MotivoBuscar.Name = "MotivoBuscar"
        Me.MotivoBuscar.Size = New System.Drawing.Size(25, 20)
        Me.MotivoBuscar.TabIndex = 404
        Me.MotivoBuscar.TabStop = False
        Me.MotivoBuscar.Text = "..."
        Me.MotivoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MotivoBuscar.UseVisualStyleBackColor = True
        '
        'CAMotivo
        '
        Me.MotivoLookupLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MotivoLookupLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MotivoLookupLabel.Cfg01_ControlEnlace = Nothing
        Me.MotivoLookupLabel.cfg02_TablaLectura = Nothing
        Me.MotivoLookupLabel.cfg03_ColumnaLectura = Nothing
        Me.MotivoLookupLabel.cfg04_ColumnaMostrar = Nothing
        Me.MotivoLookupLabel.Location = New System.Drawing.Point(541, 45)
        Me.MotivoLookupLabel.Name = "CAMotivo"
        Me.MotivoLookupLabel.Size = New System.Drawing.Size(381, 20)
        Me.MotivoLookupLabel.TabIndex = 403
        Me.MotivoLookupLabel.UseMnemonic = False
        '
        'MtoAlmacenes
        '
        Me.MtoAlmacenes.CausesValidation = False
        Me.MtoAlmacenes.Cfg01_ControlEnlace = Nothing
        Me.MtoAlmacenes.Cfg02_FormMto = Nothing
        Me.MtoAlmacenes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoAlmacenes.Location = New System.Drawing.Point(505, 19)
        Me.MtoAlmacenes.Name = "MtoAlmacenes"
        Me.MtoAlmacenes.Size = New System.Drawing.Size(29, 19)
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
        Me.AlmaBuscar.Location = New System.Drawing.Point(474, 19)
        Me.AlmaBuscar.Name = "AlmaBuscar"
        Me.AlmaBuscar.Size = New System.Drawing.Size(25, 20)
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
        Me.CAAlmacen.Location = New System.Drawing.Point(541, 19)
        Me.CAAlmacen.Name = "CAAlmacen"
        Me.CAAlmacen.Size = New System.Drawing.Size(381, 20)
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
        Me.CodigoBuscar.Size = New System.Drawing.Size(25, 20)
        Me.CodigoBuscar.TabIndex = 399
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'MotivoLabel
        '
        Me.MotivoDefaultLabel.AutoSize = True
        Me.MotivoDefaultLabel.BackColor = System.Drawing.Color.Transparent
        Me.MotivoDefaultLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotivoDefaultLabel.Location = New System.Drawing.Point(216, 49)
        Me.MotivoDefaultLabel.Name = "MotivoLabel"
        Me.MotivoDefaultLabel.Size = New System.Drawing.Size(136, 15)
        Me.MotivoDefaultLabel.TabIndex = 34
        Me.MotivoDefaultLabel.Text = "N. Motivo (Por Defecto)"
        '
        'AlmacenLabel
        '
        Me.AlmacenLabel.AutoSize = True
        Me.AlmacenLabel.BackColor = System.Drawing.Color.Transparent
        Me.AlmacenLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlmacenLabel.Location = New System.Drawing.Point(216, 22)
        Me.AlmacenLabel.Name = "AlmacenLabel"
        Me.AlmacenLabel.Size = New System.Drawing.Size(149, 15)
        Me.AlmacenLabel.TabIndex = 32
        Me.AlmacenLabel.Text = "N. Almacén (Por Defecto)"
        '
        'FechaDateTimePicker
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.DatePicker.Appearance = Appearance1
        Me.DatePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Fecha", True))
        Me.DatePicker.DataFilter = FiltroGridFecha3
        Me.DatePicker.Location = New System.Drawing.Point(67, 19)
        Me.DatePicker.Name = "FechaDateTimePicker"
        Me.DatePicker.Size = New System.Drawing.Size(99, 22)
        Me.DatePicker.TabIndex = 31
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "Regularizaciones_Cabecera"
        Me.HeaderBindingSource.DataSource = Me.RegularizacionesDataSet
        '
        'RegularizacionesDataSet
        '
        Me.RegularizacionesDataSet.DataSetName = "DsRegularizaciones"
        Me.RegularizacionesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FechaLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(9, 22)
        Me.DateLabel.Name = "FechaLabel"
        Me.DateLabel.Size = New System.Drawing.Size(41, 15)
        Me.DateLabel.TabIndex = 30
        Me.DateLabel.Text = "Fecha"
        '
        'Regularizaciones_LineasUltraGrid
        '
        Me.LinesGrid.ArribaAbajo = False
        Me.LinesGrid.AsignarLayoutEdicion = True
        Me.LinesGrid.AsignarLayoutLectura = False
        Me.LinesGrid.BloquearEdicion = False
        Me.LinesGrid.DataSource = Me.LinesBindingSource
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Appearance = Appearance2
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn4.Header.VisiblePosition = 8
        UltraGridColumn5.Header.VisiblePosition = 2
        UltraGridColumn6.Header.VisiblePosition = 9
        UltraGridColumn7.Header.VisiblePosition = 10
        UltraGridColumn8.Header.VisiblePosition = 11
        UltraGridColumn9.Header.VisiblePosition = 12
        UltraGridColumn10.Header.VisiblePosition = 13
        UltraGridColumn11.Header.VisiblePosition = 7
        UltraGridColumn12.Header.VisiblePosition = 5
        UltraGridColumn13.Header.VisiblePosition = 14
        UltraGridColumn14.Header.VisiblePosition = 15
        UltraGridColumn15.Header.VisiblePosition = 16
        UltraGridColumn16.Header.VisiblePosition = 6
        UltraGridColumn17.Header.VisiblePosition = 17
        UltraGridColumn18.Header.VisiblePosition = 18
        UltraGridColumn19.Header.VisiblePosition = 19
        UltraGridColumn20.Header.VisiblePosition = 21
        UltraGridColumn21.Header.VisiblePosition = 20
        UltraGridColumn22.Header.VisiblePosition = 22
        UltraGridColumn23.Header.Caption = "Descripción"
        UltraGridColumn23.Header.VisiblePosition = 4
        UltraGridColumn23.Width = 377
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23})
        UltraGridColumn24.Header.VisiblePosition = 0
        UltraGridColumn25.Header.VisiblePosition = 1
        UltraGridColumn26.Header.VisiblePosition = 2
        UltraGridColumn27.Header.VisiblePosition = 3
        UltraGridColumn28.Header.VisiblePosition = 4
        UltraGridColumn29.Header.VisiblePosition = 5
        UltraGridColumn30.Header.VisiblePosition = 6
        UltraGridColumn31.Header.VisiblePosition = 7
        UltraGridColumn32.Header.VisiblePosition = 8
        UltraGridColumn33.Header.VisiblePosition = 9
        UltraGridColumn34.Header.VisiblePosition = 10
        UltraGridColumn35.Header.VisiblePosition = 11
        UltraGridColumn36.Header.VisiblePosition = 12
        UltraGridColumn37.Header.VisiblePosition = 13
        UltraGridColumn38.Header.VisiblePosition = 14
        UltraGridColumn39.Header.VisiblePosition = 15
        UltraGridColumn40.Header.VisiblePosition = 16
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40})
        UltraGridBand2.UseRowLayout = True
        UltraGridColumn41.Header.VisiblePosition = 0
        UltraGridColumn42.Header.VisiblePosition = 1
        UltraGridColumn43.Header.VisiblePosition = 2
        UltraGridColumn44.Header.VisiblePosition = 3
        UltraGridColumn45.Header.VisiblePosition = 4
        UltraGridColumn46.Header.VisiblePosition = 5
        UltraGridColumn47.Header.VisiblePosition = 6
        UltraGridColumn48.Header.VisiblePosition = 7
        UltraGridColumn49.Header.VisiblePosition = 8
        UltraGridColumn50.Header.VisiblePosition = 9
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50})
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.LinesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.LinesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance3.ForeColor = System.Drawing.Color.Black
        Me.LinesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance3
        Me.LinesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.HeaderAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance8
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance11
        Me.LinesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.LinesGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinesGrid.Location = New System.Drawing.Point(12, 116)
        Me.LinesGrid.Name = "Regularizaciones_LineasUltraGrid"
        Me.LinesGrid.Size = New System.Drawing.Size(940, 329)
        Me.LinesGrid.TabIndex = 31
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "FK_Regularizaciones_Lineas_Regularizaciones_Cabecera"
        Me.LinesBindingSource.DataSource = Me.HeaderBindingSource
        '
        'UltraTabControl1
        '
        Appearance12.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance12
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance13.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance13.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance13.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance13.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabControl.Appearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance14.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance14.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance14.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabControl.ClientAreaAppearance = Appearance14
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.GeneralTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(7, 44)
        Me.MainTabControl.Name = "UltraTabControl1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(970, 482)
        Me.MainTabControl.TabIndex = 32
        UltraTab1.TabPage = Me.GeneralTabPage
        UltraTab1.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(966, 456)
        '
        'ToolStrip1
        '
        Me.ActionsToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.ActionsToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ActionsToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ActionsToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ActionsToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportButton, Me.ViewStockButton})
        Me.ActionsToolStrip.Location = New System.Drawing.Point(0, 531)
        Me.ActionsToolStrip.Name = "ToolStrip1"
        Me.ActionsToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.Azul
        Me.ActionsToolStrip.Size = New System.Drawing.Size(984, 25)
        Me.ActionsToolStrip.TabIndex = 35
        Me.ActionsToolStrip.Text = "ToolStrip1"
        '
        'btnImportar
        '
        Me.ImportButton.Image = My.Resources.Resources.ImageResource20
        Me.ImportButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImportButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImportButton.Name = "btnImportar"
        Me.ImportButton.Size = New System.Drawing.Size(131, 22)
        Me.ImportButton.Text = "Importar de Fichero"
        '
        'btnVerStockLinea
        '
        Me.ViewStockButton.Image = My.Resources.Resources.ImageResource03
        Me.ViewStockButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ViewStockButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ViewStockButton.Name = "btnVerStockLinea"
        Me.ViewStockButton.Size = New System.Drawing.Size(75, 22)
        Me.ViewStockButton.Text = "Ver Stock"
        '
        'FormRegularizaciones
        '
        Me.ClientSize = New System.Drawing.Size(984, 556)
        Me.Name = "FormRegularizaciones"
        Me.Text = "REGULARIZACIONES"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.GeneralTabPage.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.MotivoEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlmacenUltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatePicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegularizacionesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ActionsToolStrip.ResumeLayout(False)
        Me.ActionsToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
