<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReceptionScheduleForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DG_ivaLabel As System.Windows.Forms.Label
        Dim DG_formas_pagoLabel As System.Windows.Forms.Label
        Dim DG_poblacionesLabel As System.Windows.Forms.Label
        Dim DG_salonesLabel As System.Windows.Forms.Label
        Dim DG_clientesLabel As System.Windows.Forms.Label
        Dim DP_empleadosLabel As System.Windows.Forms.Label
        Dim DP_turnoslabel As System.Windows.Forms.Label
        Dim DA_art_generalesLabel As System.Windows.Forms.Label
        Dim DA_departamentosLabel As System.Windows.Forms.Label
        Dim DA_perfiles_termLabel As System.Windows.Forms.Label
        Dim DA_comentariosLabel As System.Windows.Forms.Label
        Dim DA_perfiles_comLabel As System.Windows.Forms.Label
        Dim DA_menusLabel As System.Windows.Forms.Label
        Dim DA_fastfoodsLabel As System.Windows.Forms.Label
        Dim DS_familiasLabel As System.Windows.Forms.Label
        Dim DS_ProveedoresLabel As System.Windows.Forms.Label
        Dim CT_tecladoLabel As System.Windows.Forms.Label
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha3 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ReceptionTypeGroup = New System.Windows.Forms.GroupBox()
        Me.ReceptionTypeOption = New CapaUtil.TellaNoEditorOption()
        Me.ReceptionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReceptionDataSet = New CapaDatos_Comunicaciones.DsRecepcionProg()
        Me.MonthDaysGroup = New System.Windows.Forms.GroupBox()
        Me.D31 = New CapaUtil.TellaNoEditorCheck()
        Me.D30 = New CapaUtil.TellaNoEditorCheck()
        Me.D29 = New CapaUtil.TellaNoEditorCheck()
        Me.D28 = New CapaUtil.TellaNoEditorCheck()
        Me.D27 = New CapaUtil.TellaNoEditorCheck()
        Me.D26 = New CapaUtil.TellaNoEditorCheck()
        Me.D25 = New CapaUtil.TellaNoEditorCheck()
        Me.D24 = New CapaUtil.TellaNoEditorCheck()
        Me.D23 = New CapaUtil.TellaNoEditorCheck()
        Me.D22 = New CapaUtil.TellaNoEditorCheck()
        Me.D21 = New CapaUtil.TellaNoEditorCheck()
        Me.D20 = New CapaUtil.TellaNoEditorCheck()
        Me.D19 = New CapaUtil.TellaNoEditorCheck()
        Me.D18 = New CapaUtil.TellaNoEditorCheck()
        Me.D17 = New CapaUtil.TellaNoEditorCheck()
        Me.D16 = New CapaUtil.TellaNoEditorCheck()
        Me.D15 = New CapaUtil.TellaNoEditorCheck()
        Me.D14 = New CapaUtil.TellaNoEditorCheck()
        Me.D13 = New CapaUtil.TellaNoEditorCheck()
        Me.D12 = New CapaUtil.TellaNoEditorCheck()
        Me.D11 = New CapaUtil.TellaNoEditorCheck()
        Me.D10 = New CapaUtil.TellaNoEditorCheck()
        Me.D9 = New CapaUtil.TellaNoEditorCheck()
        Me.D8 = New CapaUtil.TellaNoEditorCheck()
        Me.D7m = New CapaUtil.TellaNoEditorCheck()
        Me.D6m = New CapaUtil.TellaNoEditorCheck()
        Me.D5m = New CapaUtil.TellaNoEditorCheck()
        Me.D4m = New CapaUtil.TellaNoEditorCheck()
        Me.D3m = New CapaUtil.TellaNoEditorCheck()
        Me.D2m = New CapaUtil.TellaNoEditorCheck()
        Me.Day1MonthCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ClearMonthButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectAllMonthButton = New CapaUtil.TellaNoBotonClick()
        Me.gp_seguimiento = New System.Windows.Forms.GroupBox()
        Me.StartTimeEditor = New CapaUtil.TellaNoEditorFecha()
        Me.IntervaloLabel = New System.Windows.Forms.Label()
        Me.hora_final = New CapaUtil.TellaNoEditorFecha()
        Me.Intervalo = New CapaUtil.TellaNoEditorNumerico()
        Me.EndTimeLabel = New System.Windows.Forms.Label()
        Me.StartTimeLabel = New System.Windows.Forms.Label()
        Me.gp_unica = New System.Windows.Forms.GroupBox()
        Me.ShowProcessCheck = New CapaUtil.TellaNoEditorCheck()
        Me.RecepcionAlIniciarTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ReceptionTimeEditor = New CapaUtil.TellaNoEditorFecha()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.opt_Ventas = New CapaUtil.TellaNoEditorOption()
        Me.opt_diasenvio = New CapaUtil.TellaNoEditorOption()
        Me.WeekDaysGroup = New System.Windows.Forms.GroupBox()
        Me.ClearWeekButton = New CapaUtil.TellaNoBotonClick()
        Me.D4 = New CapaUtil.TellaNoEditorCheck()
        Me.SelectAllWeekButton = New CapaUtil.TellaNoBotonClick()
        Me.D1 = New CapaUtil.TellaNoEditorCheck()
        Me.D3 = New CapaUtil.TellaNoEditorCheck()
        Me.D2 = New CapaUtil.TellaNoEditorCheck()
        Me.D7 = New CapaUtil.TellaNoEditorCheck()
        Me.D6 = New CapaUtil.TellaNoEditorCheck()
        Me.D5 = New CapaUtil.TellaNoEditorCheck()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.MainTabControl = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.utxt_descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.CodeNumericEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.CodeSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.SelectAllDgButton = New CapaUtil.TellaNoBotonClick()
        Me.ClearDgButton = New CapaUtil.TellaNoBotonClick()
        Me.DG_iva = New CapaUtil.TellaNoEditorCheck()
        Me.DG_formas_pago = New CapaUtil.TellaNoEditorCheck()
        Me.DG_poblaciones = New CapaUtil.TellaNoEditorCheck()
        Me.DG_salones = New CapaUtil.TellaNoEditorCheck()
        Me.DG_clientes = New CapaUtil.TellaNoEditorCheck()
        Me.SelectAllStaffButton = New CapaUtil.TellaNoBotonClick()
        Me.ClearStaffButton = New CapaUtil.TellaNoBotonClick()
        Me.DP_empleados = New CapaUtil.TellaNoEditorCheck()
        Me.DP_turnos = New CapaUtil.TellaNoEditorCheck()
        Me.SelectAllItemsButton = New CapaUtil.TellaNoBotonClick()
        Me.ClearItemsButton = New CapaUtil.TellaNoBotonClick()
        Me.DA_art_generales = New CapaUtil.TellaNoEditorCheck()
        Me.DA_departamentos = New CapaUtil.TellaNoEditorCheck()
        Me.DaProfilesTermCheck = New CapaUtil.TellaNoEditorCheck()
        Me.DA_comentarios = New CapaUtil.TellaNoEditorCheck()
        Me.DA_perfiles_com = New CapaUtil.TellaNoEditorCheck()
        Me.DA_menus = New CapaUtil.TellaNoEditorCheck()
        Me.DA_fastfoods = New CapaUtil.TellaNoEditorCheck()
        Me.SelectAllStockButton = New CapaUtil.TellaNoBotonClick()
        Me.ClearStockButton = New CapaUtil.TellaNoBotonClick()
        Me.DS_familias = New CapaUtil.TellaNoEditorCheck()
        Me.DS_Proveedores = New CapaUtil.TellaNoEditorCheck()
        Me.SelectAllTotalsButton = New CapaUtil.TellaNoBotonClick()
        Me.ClearTotalsButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectAllKeyboardButton = New CapaUtil.TellaNoBotonClick()
        Me.ClearKeyboardButton = New CapaUtil.TellaNoBotonClick()
        Me.CT_teclado = New CapaUtil.TellaNoEditorCheck()
        DG_ivaLabel = New System.Windows.Forms.Label()
        DG_formas_pagoLabel = New System.Windows.Forms.Label()
        DG_poblacionesLabel = New System.Windows.Forms.Label()
        DG_salonesLabel = New System.Windows.Forms.Label()
        DG_clientesLabel = New System.Windows.Forms.Label()
        DP_empleadosLabel = New System.Windows.Forms.Label()
        DP_turnoslabel = New System.Windows.Forms.Label()
        DA_art_generalesLabel = New System.Windows.Forms.Label()
        DA_departamentosLabel = New System.Windows.Forms.Label()
        DA_perfiles_termLabel = New System.Windows.Forms.Label()
        DA_comentariosLabel = New System.Windows.Forms.Label()
        DA_perfiles_comLabel = New System.Windows.Forms.Label()
        DA_menusLabel = New System.Windows.Forms.Label()
        DA_fastfoodsLabel = New System.Windows.Forms.Label()
        DS_familiasLabel = New System.Windows.Forms.Label()
        DS_ProveedoresLabel = New System.Windows.Forms.Label()
        CT_tecladoLabel = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.ReceptionTypeGroup.SuspendLayout()
        CType(Me.ReceptionTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceptionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceptionDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MonthDaysGroup.SuspendLayout()
        Me.gp_seguimiento.SuspendLayout()
        CType(Me.StartTimeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hora_final, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Intervalo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gp_unica.SuspendLayout()
        CType(Me.ReceptionTimeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.opt_Ventas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opt_diasenvio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WeekDaysGroup.SuspendLayout()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.utxt_descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeNumericEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(755, 530)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'DG_ivaLabel
        '
        DG_ivaLabel.AutoSize = True
        DG_ivaLabel.Location = New System.Drawing.Point(30, 25)
        DG_ivaLabel.Name = "DG_ivaLabel"
        DG_ivaLabel.Size = New System.Drawing.Size(84, 15)
        DG_ivaLabel.TabIndex = 61
        '
        'DG_formas_pagoLabel
        '
        DG_formas_pagoLabel.AutoSize = True
        DG_formas_pagoLabel.Location = New System.Drawing.Point(30, 48)
        DG_formas_pagoLabel.Name = "DG_formas_pagoLabel"
        DG_formas_pagoLabel.Size = New System.Drawing.Size(99, 15)
        DG_formas_pagoLabel.TabIndex = 62
        '
        'DG_poblacionesLabel
        '
        DG_poblacionesLabel.AutoSize = True
        DG_poblacionesLabel.Location = New System.Drawing.Point(30, 71)
        DG_poblacionesLabel.Name = "DG_poblacionesLabel"
        DG_poblacionesLabel.Size = New System.Drawing.Size(77, 15)
        DG_poblacionesLabel.TabIndex = 63
        '
        'DG_salonesLabel
        '
        DG_salonesLabel.AutoSize = True
        DG_salonesLabel.Location = New System.Drawing.Point(30, 94)
        DG_salonesLabel.Name = "DG_salonesLabel"
        DG_salonesLabel.Size = New System.Drawing.Size(53, 15)
        DG_salonesLabel.TabIndex = 64
        '
        'DG_clientesLabel
        '
        DG_clientesLabel.AutoSize = True
        DG_clientesLabel.Location = New System.Drawing.Point(30, 117)
        DG_clientesLabel.Name = "DG_clientesLabel"
        DG_clientesLabel.Size = New System.Drawing.Size(53, 15)
        DG_clientesLabel.TabIndex = 65
        '
        'DP_empleadosLabel
        '
        DP_empleadosLabel.AutoSize = True
        DP_empleadosLabel.Location = New System.Drawing.Point(29, 23)
        DP_empleadosLabel.Name = "DP_empleadosLabel"
        DP_empleadosLabel.Size = New System.Drawing.Size(70, 15)
        DP_empleadosLabel.TabIndex = 63
        '
        'DP_turnoslabel
        '
        DP_turnoslabel.AutoSize = True
        DP_turnoslabel.Location = New System.Drawing.Point(29, 49)
        DP_turnoslabel.Name = "DP_turnoslabel"
        DP_turnoslabel.Size = New System.Drawing.Size(47, 15)
        DP_turnoslabel.TabIndex = 64
        '
        'DA_art_generalesLabel
        '
        DA_art_generalesLabel.AutoSize = True
        DA_art_generalesLabel.Location = New System.Drawing.Point(32, 24)
        DA_art_generalesLabel.Name = "DA_art_generalesLabel"
        DA_art_generalesLabel.Size = New System.Drawing.Size(119, 15)
        DA_art_generalesLabel.TabIndex = 63
        '
        'DA_departamentosLabel
        '
        DA_departamentosLabel.AutoSize = True
        DA_departamentosLabel.Location = New System.Drawing.Point(32, 47)
        DA_departamentosLabel.Name = "DA_departamentosLabel"
        DA_departamentosLabel.Size = New System.Drawing.Size(95, 15)
        DA_departamentosLabel.TabIndex = 64
        '
        'DA_perfiles_termLabel
        '
        DA_perfiles_termLabel.AutoSize = True
        DA_perfiles_termLabel.Location = New System.Drawing.Point(32, 70)
        DA_perfiles_termLabel.Name = "DA_perfiles_termLabel"
        DA_perfiles_termLabel.Size = New System.Drawing.Size(121, 15)
        DA_perfiles_termLabel.TabIndex = 65
        '
        'DA_comentariosLabel
        '
        DA_comentariosLabel.AutoSize = True
        DA_comentariosLabel.Location = New System.Drawing.Point(32, 93)
        DA_comentariosLabel.Name = "DA_comentariosLabel"
        DA_comentariosLabel.Size = New System.Drawing.Size(80, 15)
        DA_comentariosLabel.TabIndex = 66
        '
        'DA_perfiles_comLabel
        '
        DA_perfiles_comLabel.AutoSize = True
        DA_perfiles_comLabel.Location = New System.Drawing.Point(32, 116)
        DA_perfiles_comLabel.Name = "DA_perfiles_comLabel"
        DA_perfiles_comLabel.Size = New System.Drawing.Size(144, 15)
        DA_perfiles_comLabel.TabIndex = 67
        '
        'DA_menusLabel
        '
        DA_menusLabel.AutoSize = True
        DA_menusLabel.Location = New System.Drawing.Point(32, 139)
        DA_menusLabel.Name = "DA_menusLabel"
        DA_menusLabel.Size = New System.Drawing.Size(45, 15)
        DA_menusLabel.TabIndex = 68
        '
        'DA_fastfoodsLabel
        '
        DA_fastfoodsLabel.AutoSize = True
        DA_fastfoodsLabel.Location = New System.Drawing.Point(32, 162)
        DA_fastfoodsLabel.Name = "DA_fastfoodsLabel"
        DA_fastfoodsLabel.Size = New System.Drawing.Size(63, 15)
        DA_fastfoodsLabel.TabIndex = 69
        '
        'DS_familiasLabel
        '
        DS_familiasLabel.AutoSize = True
        DS_familiasLabel.Location = New System.Drawing.Point(26, 25)
        DS_familiasLabel.Name = "DS_familiasLabel"
        DS_familiasLabel.Size = New System.Drawing.Size(133, 15)
        DS_familiasLabel.TabIndex = 63
        '
        'DS_ProveedoresLabel
        '
        DS_ProveedoresLabel.AutoSize = True
        DS_ProveedoresLabel.Location = New System.Drawing.Point(26, 48)
        DS_ProveedoresLabel.Name = "DS_ProveedoresLabel"
        DS_ProveedoresLabel.Size = New System.Drawing.Size(80, 15)
        DS_ProveedoresLabel.TabIndex = 64
        '
        'CT_tecladoLabel
        '
        CT_tecladoLabel.AutoSize = True
        CT_tecladoLabel.Location = New System.Drawing.Point(31, 25)
        CT_tecladoLabel.Name = "CT_tecladoLabel"
        CT_tecladoLabel.Size = New System.Drawing.Size(52, 15)
        CT_tecladoLabel.TabIndex = 65
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.ReceptionTypeGroup)
        Me.UltraTabPageControl1.Controls.Add(Me.MonthDaysGroup)
        Me.UltraTabPageControl1.Controls.Add(Me.gp_seguimiento)
        Me.UltraTabPageControl1.Controls.Add(Me.gp_unica)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox5)
        Me.UltraTabPageControl1.Controls.Add(Me.WeekDaysGroup)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(732, 396)
        '
        'ReceptionTypeGroup
        '
        Me.ReceptionTypeGroup.BackColor = System.Drawing.Color.White
        Me.ReceptionTypeGroup.Controls.Add(Me.ReceptionTypeOption)
        Me.ReceptionTypeGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceptionTypeGroup.Location = New System.Drawing.Point(429, 21)
        Me.ReceptionTypeGroup.Name = "GroupBoxTipoRecepcion"
        Me.ReceptionTypeGroup.Size = New System.Drawing.Size(295, 73)
        Me.ReceptionTypeGroup.TabIndex = 79
        Me.ReceptionTypeGroup.TabStop = False
        Me.ReceptionTypeGroup.Text = "Tipo de Recepción"
        '
        'ReceptionTypeOption
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ReceptionTypeOption.Appearance = Appearance1
        Me.ReceptionTypeOption.BackColor = System.Drawing.Color.Transparent
        Me.ReceptionTypeOption.BloquearEdicion = False
        Me.ReceptionTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ReceptionTypeOption.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReceptionBindingSource, "ER_unico", True))
        Me.ReceptionTypeOption.ItemAppearance = Appearance2
        ValueListItem1.DataValue = False
        ValueListItem1.DisplayText = "Seguimiento Continuo"
        ValueListItem2.DataValue = True
        ValueListItem2.DisplayText = "Recepción Única"
        Me.ReceptionTypeOption.Items.Add(ValueListItem1)
        Me.ReceptionTypeOption.Items.Add(ValueListItem2)
        Me.ReceptionTypeOption.ItemSpacingVertical = 5
        Me.ReceptionTypeOption.Location = New System.Drawing.Point(14, 21)
        Me.ReceptionTypeOption.Name = "opt_RecepcionUnica"
        Me.ReceptionTypeOption.Size = New System.Drawing.Size(275, 46)
        Me.ReceptionTypeOption.TabIndex = 69
        '
        'ReceptionBindingSource
        '
        Me.ReceptionBindingSource.DataMember = "PlantillaRecepcionProg"
        Me.ReceptionBindingSource.DataSource = Me.ReceptionDataSet
        '
        'ReceptionDataSet
        '
        Me.ReceptionDataSet.DataSetName = "DsRecepcionProg"
        Me.ReceptionDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MonthDaysGroup
        '
        Me.MonthDaysGroup.BackColor = System.Drawing.Color.White
        Me.MonthDaysGroup.Controls.Add(Me.D31)
        Me.MonthDaysGroup.Controls.Add(Me.D30)
        Me.MonthDaysGroup.Controls.Add(Me.D29)
        Me.MonthDaysGroup.Controls.Add(Me.D28)
        Me.MonthDaysGroup.Controls.Add(Me.D27)
        Me.MonthDaysGroup.Controls.Add(Me.D26)
        Me.MonthDaysGroup.Controls.Add(Me.D25)
        Me.MonthDaysGroup.Controls.Add(Me.D24)
        Me.MonthDaysGroup.Controls.Add(Me.D23)
        Me.MonthDaysGroup.Controls.Add(Me.D22)
        Me.MonthDaysGroup.Controls.Add(Me.D21)
        Me.MonthDaysGroup.Controls.Add(Me.D20)
        Me.MonthDaysGroup.Controls.Add(Me.D19)
        Me.MonthDaysGroup.Controls.Add(Me.D18)
        Me.MonthDaysGroup.Controls.Add(Me.D17)
        Me.MonthDaysGroup.Controls.Add(Me.D16)
        Me.MonthDaysGroup.Controls.Add(Me.D15)
        Me.MonthDaysGroup.Controls.Add(Me.D14)
        Me.MonthDaysGroup.Controls.Add(Me.D13)
        Me.MonthDaysGroup.Controls.Add(Me.D12)
        Me.MonthDaysGroup.Controls.Add(Me.D11)
        Me.MonthDaysGroup.Controls.Add(Me.D10)
        Me.MonthDaysGroup.Controls.Add(Me.D9)
        Me.MonthDaysGroup.Controls.Add(Me.D8)
        Me.MonthDaysGroup.Controls.Add(Me.D7m)
        Me.MonthDaysGroup.Controls.Add(Me.D6m)
        Me.MonthDaysGroup.Controls.Add(Me.D5m)
        Me.MonthDaysGroup.Controls.Add(Me.D4m)
        Me.MonthDaysGroup.Controls.Add(Me.D3m)
        Me.MonthDaysGroup.Controls.Add(Me.D2m)
        Me.MonthDaysGroup.Controls.Add(Me.Day1MonthCheck)
        Me.MonthDaysGroup.Controls.Add(Me.ClearMonthButton)
        Me.MonthDaysGroup.Controls.Add(Me.SelectAllMonthButton)
        Me.MonthDaysGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthDaysGroup.Location = New System.Drawing.Point(22, 100)
        Me.MonthDaysGroup.Name = "gp_mes"
        Me.MonthDaysGroup.Size = New System.Drawing.Size(401, 290)
        Me.MonthDaysGroup.TabIndex = 75
        Me.MonthDaysGroup.TabStop = False
        Me.MonthDaysGroup.Text = "Días del Mes"
        '
        'D31
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D31.Appearance = Appearance3
        Me.D31.BackColor = System.Drawing.Color.Transparent
        Me.D31.BitAsociado = 0
        Me.D31.BloquearEdicion = False
        Me.D31.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D31", True))
        Me.D31.Location = New System.Drawing.Point(272, 106)
        Me.D31.Name = "D31"
        Me.D31.Size = New System.Drawing.Size(56, 20)
        Me.D31.TabIndex = 110
        Me.D31.Text = "D31"
        '
        'D30
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D30.Appearance = Appearance4
        Me.D30.BackColor = System.Drawing.Color.Transparent
        Me.D30.BitAsociado = 0
        Me.D30.BloquearEdicion = False
        Me.D30.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D30", True))
        Me.D30.Location = New System.Drawing.Point(272, 79)
        Me.D30.Name = "D30"
        Me.D30.Size = New System.Drawing.Size(56, 20)
        Me.D30.TabIndex = 109
        Me.D30.Text = "D30"
        '
        'D29
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D29.Appearance = Appearance5
        Me.D29.BackColor = System.Drawing.Color.Transparent
        Me.D29.BitAsociado = 0
        Me.D29.BloquearEdicion = False
        Me.D29.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D29", True))
        Me.D29.Location = New System.Drawing.Point(272, 52)
        Me.D29.Name = "D29"
        Me.D29.Size = New System.Drawing.Size(56, 20)
        Me.D29.TabIndex = 108
        Me.D29.Text = "D29"
        '
        'D28
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D28.Appearance = Appearance6
        Me.D28.BackColor = System.Drawing.Color.Transparent
        Me.D28.BitAsociado = 0
        Me.D28.BloquearEdicion = False
        Me.D28.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D28", True))
        Me.D28.Location = New System.Drawing.Point(272, 25)
        Me.D28.Name = "D28"
        Me.D28.Size = New System.Drawing.Size(56, 20)
        Me.D28.TabIndex = 107
        Me.D28.Text = "D28"
        '
        'D27
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D27.Appearance = Appearance7
        Me.D27.BackColor = System.Drawing.Color.Transparent
        Me.D27.BitAsociado = 0
        Me.D27.BloquearEdicion = False
        Me.D27.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D27", True))
        Me.D27.Location = New System.Drawing.Point(182, 225)
        Me.D27.Name = "D27"
        Me.D27.Size = New System.Drawing.Size(50, 20)
        Me.D27.TabIndex = 106
        Me.D27.Text = "D27"
        '
        'D26
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D26.Appearance = Appearance8
        Me.D26.BackColor = System.Drawing.Color.Transparent
        Me.D26.BitAsociado = 0
        Me.D26.BloquearEdicion = False
        Me.D26.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D26", True))
        Me.D26.Location = New System.Drawing.Point(182, 200)
        Me.D26.Name = "D26"
        Me.D26.Size = New System.Drawing.Size(50, 20)
        Me.D26.TabIndex = 105
        Me.D26.Text = "D26"
        '
        'D25
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D25.Appearance = Appearance9
        Me.D25.BackColor = System.Drawing.Color.Transparent
        Me.D25.BitAsociado = 0
        Me.D25.BloquearEdicion = False
        Me.D25.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D25", True))
        Me.D25.Location = New System.Drawing.Point(182, 175)
        Me.D25.Name = "D25"
        Me.D25.Size = New System.Drawing.Size(50, 20)
        Me.D25.TabIndex = 104
        Me.D25.Text = "D25"
        '
        'D24
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D24.Appearance = Appearance10
        Me.D24.BackColor = System.Drawing.Color.Transparent
        Me.D24.BitAsociado = 0
        Me.D24.BloquearEdicion = False
        Me.D24.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D24", True))
        Me.D24.Location = New System.Drawing.Point(182, 150)
        Me.D24.Name = "D24"
        Me.D24.Size = New System.Drawing.Size(50, 20)
        Me.D24.TabIndex = 103
        Me.D24.Text = "D24"
        '
        'D23
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D23.Appearance = Appearance11
        Me.D23.BackColor = System.Drawing.Color.Transparent
        Me.D23.BitAsociado = 0
        Me.D23.BloquearEdicion = False
        Me.D23.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D23", True))
        Me.D23.Location = New System.Drawing.Point(182, 125)
        Me.D23.Name = "D23"
        Me.D23.Size = New System.Drawing.Size(50, 20)
        Me.D23.TabIndex = 102
        Me.D23.Text = "D23"
        '
        'D22
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D22.Appearance = Appearance12
        Me.D22.BackColor = System.Drawing.Color.Transparent
        Me.D22.BitAsociado = 0
        Me.D22.BloquearEdicion = False
        Me.D22.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D22", True))
        Me.D22.Location = New System.Drawing.Point(182, 100)
        Me.D22.Name = "D22"
        Me.D22.Size = New System.Drawing.Size(50, 20)
        Me.D22.TabIndex = 101
        Me.D22.Text = "D22"
        '
        'D21
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D21.Appearance = Appearance13
        Me.D21.BackColor = System.Drawing.Color.Transparent
        Me.D21.BitAsociado = 0
        Me.D21.BloquearEdicion = False
        Me.D21.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D21", True))
        Me.D21.Location = New System.Drawing.Point(182, 75)
        Me.D21.Name = "D21"
        Me.D21.Size = New System.Drawing.Size(50, 20)
        Me.D21.TabIndex = 100
        Me.D21.Text = "D21"
        '
        'D20
        '
        Appearance14.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D20.Appearance = Appearance14
        Me.D20.BackColor = System.Drawing.Color.Transparent
        Me.D20.BitAsociado = 0
        Me.D20.BloquearEdicion = False
        Me.D20.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D20", True))
        Me.D20.Location = New System.Drawing.Point(182, 50)
        Me.D20.Name = "D20"
        Me.D20.Size = New System.Drawing.Size(50, 20)
        Me.D20.TabIndex = 99
        Me.D20.Text = "D20"
        '
        'D19
        '
        Appearance15.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D19.Appearance = Appearance15
        Me.D19.BackColor = System.Drawing.Color.Transparent
        Me.D19.BitAsociado = 0
        Me.D19.BloquearEdicion = False
        Me.D19.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D19", True))
        Me.D19.Location = New System.Drawing.Point(182, 25)
        Me.D19.Name = "D19"
        Me.D19.Size = New System.Drawing.Size(50, 20)
        Me.D19.TabIndex = 98
        Me.D19.Text = "D19"
        '
        'D18
        '
        Appearance16.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D18.Appearance = Appearance16
        Me.D18.BackColor = System.Drawing.Color.Transparent
        Me.D18.BitAsociado = 0
        Me.D18.BloquearEdicion = False
        Me.D18.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D18", True))
        Me.D18.Location = New System.Drawing.Point(89, 224)
        Me.D18.Name = "D18"
        Me.D18.Size = New System.Drawing.Size(45, 20)
        Me.D18.TabIndex = 97
        Me.D18.Text = "D18"
        '
        'D17
        '
        Appearance17.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D17.Appearance = Appearance17
        Me.D17.BackColor = System.Drawing.Color.Transparent
        Me.D17.BitAsociado = 0
        Me.D17.BloquearEdicion = False
        Me.D17.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D17", True))
        Me.D17.Location = New System.Drawing.Point(89, 199)
        Me.D17.Name = "D17"
        Me.D17.Size = New System.Drawing.Size(45, 20)
        Me.D17.TabIndex = 96
        Me.D17.Text = "D17"
        '
        'D16
        '
        Appearance18.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D16.Appearance = Appearance18
        Me.D16.BackColor = System.Drawing.Color.Transparent
        Me.D16.BitAsociado = 0
        Me.D16.BloquearEdicion = False
        Me.D16.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D16", True))
        Me.D16.Location = New System.Drawing.Point(89, 174)
        Me.D16.Name = "D16"
        Me.D16.Size = New System.Drawing.Size(45, 20)
        Me.D16.TabIndex = 95
        Me.D16.Text = "D16"
        '
        'D15
        '
        Appearance19.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D15.Appearance = Appearance19
        Me.D15.BackColor = System.Drawing.Color.Transparent
        Me.D15.BitAsociado = 0
        Me.D15.BloquearEdicion = False
        Me.D15.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D15", True))
        Me.D15.Location = New System.Drawing.Point(89, 149)
        Me.D15.Name = "D15"
        Me.D15.Size = New System.Drawing.Size(45, 20)
        Me.D15.TabIndex = 94
        Me.D15.Text = "D15"
        '
        'D14
        '
        Appearance20.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D14.Appearance = Appearance20
        Me.D14.BackColor = System.Drawing.Color.Transparent
        Me.D14.BitAsociado = 0
        Me.D14.BloquearEdicion = False
        Me.D14.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D14", True))
        Me.D14.Location = New System.Drawing.Point(89, 124)
        Me.D14.Name = "D14"
        Me.D14.Size = New System.Drawing.Size(45, 20)
        Me.D14.TabIndex = 93
        Me.D14.Text = "D14"
        '
        'D13
        '
        Appearance21.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D13.Appearance = Appearance21
        Me.D13.BackColor = System.Drawing.Color.Transparent
        Me.D13.BitAsociado = 0
        Me.D13.BloquearEdicion = False
        Me.D13.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D13", True))
        Me.D13.Location = New System.Drawing.Point(89, 99)
        Me.D13.Name = "D13"
        Me.D13.Size = New System.Drawing.Size(45, 20)
        Me.D13.TabIndex = 92
        Me.D13.Text = "D13"
        '
        'D12
        '
        Appearance22.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D12.Appearance = Appearance22
        Me.D12.BackColor = System.Drawing.Color.Transparent
        Me.D12.BitAsociado = 0
        Me.D12.BloquearEdicion = False
        Me.D12.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D12", True))
        Me.D12.Location = New System.Drawing.Point(89, 74)
        Me.D12.Name = "D12"
        Me.D12.Size = New System.Drawing.Size(45, 20)
        Me.D12.TabIndex = 91
        Me.D12.Text = "D12"
        '
        'D11
        '
        Appearance23.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D11.Appearance = Appearance23
        Me.D11.BackColor = System.Drawing.Color.Transparent
        Me.D11.BitAsociado = 0
        Me.D11.BloquearEdicion = False
        Me.D11.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D11", True))
        Me.D11.Location = New System.Drawing.Point(89, 49)
        Me.D11.Name = "D11"
        Me.D11.Size = New System.Drawing.Size(45, 20)
        Me.D11.TabIndex = 90
        Me.D11.Text = "D11"
        '
        'D10
        '
        Appearance24.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D10.Appearance = Appearance24
        Me.D10.BackColor = System.Drawing.Color.Transparent
        Me.D10.BitAsociado = 0
        Me.D10.BloquearEdicion = False
        Me.D10.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D10", True))
        Me.D10.Location = New System.Drawing.Point(89, 24)
        Me.D10.Name = "D10"
        Me.D10.Size = New System.Drawing.Size(59, 20)
        Me.D10.TabIndex = 89
        Me.D10.Text = "D10"
        '
        'D9
        '
        Appearance25.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D9.Appearance = Appearance25
        Me.D9.BackColor = System.Drawing.Color.Transparent
        Me.D9.BitAsociado = 0
        Me.D9.BloquearEdicion = False
        Me.D9.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D9", True))
        Me.D9.Location = New System.Drawing.Point(13, 223)
        Me.D9.Name = "D9"
        Me.D9.Size = New System.Drawing.Size(47, 20)
        Me.D9.TabIndex = 88
        Me.D9.Text = "D9"
        '
        'D8
        '
        Appearance26.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D8.Appearance = Appearance26
        Me.D8.BackColor = System.Drawing.Color.Transparent
        Me.D8.BitAsociado = 0
        Me.D8.BloquearEdicion = False
        Me.D8.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D8", True))
        Me.D8.Location = New System.Drawing.Point(13, 198)
        Me.D8.Name = "D8"
        Me.D8.Size = New System.Drawing.Size(47, 20)
        Me.D8.TabIndex = 87
        Me.D8.Text = "D8"
        '
        'D7m
        '
        Appearance27.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D7m.Appearance = Appearance27
        Me.D7m.BackColor = System.Drawing.Color.Transparent
        Me.D7m.BitAsociado = 0
        Me.D7m.BloquearEdicion = False
        Me.D7m.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D7", True))
        Me.D7m.Location = New System.Drawing.Point(13, 173)
        Me.D7m.Name = "D7m"
        Me.D7m.Size = New System.Drawing.Size(47, 20)
        Me.D7m.TabIndex = 86
        Me.D7m.Text = "D7"
        '
        'D6m
        '
        Appearance28.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D6m.Appearance = Appearance28
        Me.D6m.BackColor = System.Drawing.Color.Transparent
        Me.D6m.BitAsociado = 0
        Me.D6m.BloquearEdicion = False
        Me.D6m.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D6", True))
        Me.D6m.Location = New System.Drawing.Point(13, 148)
        Me.D6m.Name = "D6m"
        Me.D6m.Size = New System.Drawing.Size(47, 20)
        Me.D6m.TabIndex = 85
        Me.D6m.Text = "D6"
        '
        'D5m
        '
        Appearance29.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D5m.Appearance = Appearance29
        Me.D5m.BackColor = System.Drawing.Color.Transparent
        Me.D5m.BitAsociado = 0
        Me.D5m.BloquearEdicion = False
        Me.D5m.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D5", True))
        Me.D5m.Location = New System.Drawing.Point(13, 123)
        Me.D5m.Name = "D5m"
        Me.D5m.Size = New System.Drawing.Size(47, 20)
        Me.D5m.TabIndex = 83
        Me.D5m.Text = "D5"
        '
        'D4m
        '
        Appearance30.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D4m.Appearance = Appearance30
        Me.D4m.BackColor = System.Drawing.Color.Transparent
        Me.D4m.BitAsociado = 0
        Me.D4m.BloquearEdicion = False
        Me.D4m.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D4", True))
        Me.D4m.Location = New System.Drawing.Point(13, 98)
        Me.D4m.Name = "D4m"
        Me.D4m.Size = New System.Drawing.Size(47, 20)
        Me.D4m.TabIndex = 81
        Me.D4m.Text = "D4"
        '
        'D3m
        '
        Appearance31.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D3m.Appearance = Appearance31
        Me.D3m.BackColor = System.Drawing.Color.Transparent
        Me.D3m.BitAsociado = 0
        Me.D3m.BloquearEdicion = False
        Me.D3m.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D3", True))
        Me.D3m.Location = New System.Drawing.Point(13, 73)
        Me.D3m.Name = "D3m"
        Me.D3m.Size = New System.Drawing.Size(47, 20)
        Me.D3m.TabIndex = 78
        Me.D3m.Text = "D3"
        '
        'D2m
        '
        Appearance32.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D2m.Appearance = Appearance32
        Me.D2m.BackColor = System.Drawing.Color.Transparent
        Me.D2m.BitAsociado = 0
        Me.D2m.BloquearEdicion = False
        Me.D2m.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D2", True))
        Me.D2m.Location = New System.Drawing.Point(13, 48)
        Me.D2m.Name = "D2m"
        Me.D2m.Size = New System.Drawing.Size(47, 20)
        Me.D2m.TabIndex = 77
        Me.D2m.Text = "D2"
        '
        'Day1MonthCheck
        '
        Appearance33.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Day1MonthCheck.Appearance = Appearance33
        Me.Day1MonthCheck.BackColor = System.Drawing.Color.Transparent
        Me.Day1MonthCheck.BitAsociado = 0
        Me.Day1MonthCheck.BloquearEdicion = False
        Me.Day1MonthCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D1", True))
        Me.Day1MonthCheck.Location = New System.Drawing.Point(13, 23)
        Me.Day1MonthCheck.Name = "D1m"
        Me.Day1MonthCheck.Size = New System.Drawing.Size(47, 20)
        Me.Day1MonthCheck.TabIndex = 75
        Me.Day1MonthCheck.Text = "D1"
        '
        'ClearMonthButton
        '
        Me.ClearMonthButton.CausesValidation = False
        Me.ClearMonthButton.Location = New System.Drawing.Point(360, 252)
        Me.ClearMonthButton.Name = "btn_ningun_mes"
        Me.ClearMonthButton.Size = New System.Drawing.Size(35, 32)
        Me.ClearMonthButton.TabIndex = 65
        Me.ClearMonthButton.TabStop = False
        Me.ClearMonthButton.Tag = "2"
        Me.ClearMonthButton.Text = "N"
        Me.ClearMonthButton.UseVisualStyleBackColor = True
        '
        'SelectAllMonthButton
        '
        Me.SelectAllMonthButton.CausesValidation = False
        Me.SelectAllMonthButton.Location = New System.Drawing.Point(319, 252)
        Me.SelectAllMonthButton.Name = "btn_todo_mes"
        Me.SelectAllMonthButton.Size = New System.Drawing.Size(35, 32)
        Me.SelectAllMonthButton.TabIndex = 64
        Me.SelectAllMonthButton.TabStop = False
        Me.SelectAllMonthButton.Tag = "2"
        Me.SelectAllMonthButton.Text = "T"
        Me.SelectAllMonthButton.UseVisualStyleBackColor = True
        '
        'gp_seguimiento
        '
        Me.gp_seguimiento.BackColor = System.Drawing.Color.White
        Me.gp_seguimiento.Controls.Add(Me.StartTimeEditor)
        Me.gp_seguimiento.Controls.Add(Me.IntervaloLabel)
        Me.gp_seguimiento.Controls.Add(Me.hora_final)
        Me.gp_seguimiento.Controls.Add(Me.Intervalo)
        Me.gp_seguimiento.Controls.Add(Me.EndTimeLabel)
        Me.gp_seguimiento.Controls.Add(Me.StartTimeLabel)
        Me.gp_seguimiento.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gp_seguimiento.Location = New System.Drawing.Point(429, 248)
        Me.gp_seguimiento.Name = "gp_seguimiento"
        Me.gp_seguimiento.Size = New System.Drawing.Size(295, 140)
        Me.gp_seguimiento.TabIndex = 78
        Me.gp_seguimiento.TabStop = False
        Me.gp_seguimiento.Text = "Opciones de Seguimiento Continuo"
        '
        'StartTimeEditor
        '
        Appearance34.BackColor = System.Drawing.Color.White
        Appearance34.BackColorDisabled = System.Drawing.Color.White
        Me.StartTimeEditor.Appearance = Appearance34
        Me.StartTimeEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReceptionBindingSource, "Hora_ini", True))
        Me.StartTimeEditor.DataFilter = zFiltroGridFecha1
        Me.StartTimeEditor.DateTime = New Date(2007, 10, 17, 0, 0, 0, 0)
        Me.StartTimeEditor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartTimeEditor.Location = New System.Drawing.Point(166, 22)
        Me.StartTimeEditor.Name = "hora_inicial"
        Me.StartTimeEditor.Size = New System.Drawing.Size(73, 21)
        Me.StartTimeEditor.TabIndex = 75
        Me.StartTimeEditor.Value = New Date(2007, 10, 17, 0, 0, 0, 0)
        '
        'IntervaloLabel
        '
        Me.IntervaloLabel.AutoSize = True
        Me.IntervaloLabel.Location = New System.Drawing.Point(54, 100)
        Me.IntervaloLabel.Name = "IntervaloLabel"
        Me.IntervaloLabel.Size = New System.Drawing.Size(91, 15)
        Me.IntervaloLabel.TabIndex = 4
        Me.IntervaloLabel.Text = "Intervalo (min.)"
        '
        'hora_final
        '
        Appearance35.BackColor = System.Drawing.Color.White
        Appearance35.BackColorDisabled = System.Drawing.Color.White
        Me.hora_final.Appearance = Appearance35
        Me.hora_final.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReceptionBindingSource, "Hora_fin", True))
        Me.hora_final.DataFilter = zFiltroGridFecha2
        Me.hora_final.DateTime = New Date(2007, 10, 17, 0, 0, 0, 0)
        Me.hora_final.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hora_final.Location = New System.Drawing.Point(166, 61)
        Me.hora_final.Name = "hora_final"
        Me.hora_final.Size = New System.Drawing.Size(73, 21)
        Me.hora_final.TabIndex = 74
        Me.hora_final.Value = New Date(2007, 10, 17, 0, 0, 0, 0)
        '
        'Intervalo
        '
        Appearance36.BackColor = System.Drawing.Color.White
        Appearance36.BackColorDisabled = System.Drawing.Color.White
        Appearance36.FontData.BoldAsString = "False"
        Me.Intervalo.Appearance = Appearance36
        Me.Intervalo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReceptionBindingSource, "Intervalo", True))
        Me.Intervalo.Location = New System.Drawing.Point(166, 97)
        Me.Intervalo.Name = "Intervalo"
        Me.Intervalo.Size = New System.Drawing.Size(73, 22)
        Me.Intervalo.TabIndex = 5
        Me.Intervalo.Value = Nothing
        '
        'EndTimeLabel
        '
        Me.EndTimeLabel.AutoSize = True
        Me.EndTimeLabel.Location = New System.Drawing.Point(54, 61)
        Me.EndTimeLabel.Name = "Hora_finLabel"
        Me.EndTimeLabel.Size = New System.Drawing.Size(61, 15)
        Me.EndTimeLabel.TabIndex = 2
        Me.EndTimeLabel.Text = "Hora final"
        '
        'StartTimeLabel
        '
        Me.StartTimeLabel.AutoSize = True
        Me.StartTimeLabel.Location = New System.Drawing.Point(54, 22)
        Me.StartTimeLabel.Name = "Hora_iniLabel"
        Me.StartTimeLabel.Size = New System.Drawing.Size(70, 15)
        Me.StartTimeLabel.TabIndex = 0
        Me.StartTimeLabel.Text = "Hora inicial"
        '
        'gp_unica
        '
        Me.gp_unica.BackColor = System.Drawing.Color.White
        Me.gp_unica.Controls.Add(Me.ShowProcessCheck)
        Me.gp_unica.Controls.Add(Me.RecepcionAlIniciarTellaNoEditorCheck)
        Me.gp_unica.Controls.Add(Me.ReceptionTimeEditor)
        Me.gp_unica.Controls.Add(Me.Label15)
        Me.gp_unica.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gp_unica.Location = New System.Drawing.Point(429, 100)
        Me.gp_unica.Name = "gp_unica"
        Me.gp_unica.Size = New System.Drawing.Size(295, 142)
        Me.gp_unica.TabIndex = 77
        Me.gp_unica.TabStop = False
        Me.gp_unica.Text = "Recepción Única"
        '
        'ShowProcessCheck
        '
        Appearance37.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ShowProcessCheck.Appearance = Appearance37
        Me.ShowProcessCheck.BackColor = System.Drawing.Color.Transparent
        Me.ShowProcessCheck.BitAsociado = 0
        Me.ShowProcessCheck.BloquearEdicion = False
        Me.ShowProcessCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ShowProcessCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "MostrarProceso", True))
        Me.ShowProcessCheck.Location = New System.Drawing.Point(9, 34)
        Me.ShowProcessCheck.Name = "MostrarProcesoTellaNoEditorCheck"
        Me.ShowProcessCheck.Size = New System.Drawing.Size(272, 20)
        Me.ShowProcessCheck.TabIndex = 78
        Me.ShowProcessCheck.Text = "Mostrar Ventana de Proceso"
        '
        'RecepcionAlIniciarTellaNoEditorCheck
        '
        Appearance38.BackColorDisabled = System.Drawing.Color.Transparent
        Me.RecepcionAlIniciarTellaNoEditorCheck.Appearance = Appearance38
        Me.RecepcionAlIniciarTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.RecepcionAlIniciarTellaNoEditorCheck.BitAsociado = 0
        Me.RecepcionAlIniciarTellaNoEditorCheck.BloquearEdicion = False
        Me.RecepcionAlIniciarTellaNoEditorCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RecepcionAlIniciarTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "RecepcionAlIniciar", True))
        Me.RecepcionAlIniciarTellaNoEditorCheck.Location = New System.Drawing.Point(9, 61)
        Me.RecepcionAlIniciarTellaNoEditorCheck.Name = "RecepcionAlIniciarTellaNoEditorCheck"
        Me.RecepcionAlIniciarTellaNoEditorCheck.Size = New System.Drawing.Size(272, 20)
        Me.RecepcionAlIniciarTellaNoEditorCheck.TabIndex = 77
        Me.RecepcionAlIniciarTellaNoEditorCheck.Text = "Recepción al iniciar la aplicación"
        '
        'ReceptionTimeEditor
        '
        Appearance39.BackColor = System.Drawing.Color.White
        Appearance39.BackColorDisabled = System.Drawing.Color.White
        Me.ReceptionTimeEditor.Appearance = Appearance39
        Me.ReceptionTimeEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReceptionBindingSource, "Hora_ini", True))
        Me.ReceptionTimeEditor.DataFilter = zFiltroGridFecha3
        Me.ReceptionTimeEditor.DateTime = New Date(2007, 10, 17, 0, 0, 0, 0)
        Me.ReceptionTimeEditor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceptionTimeEditor.Location = New System.Drawing.Point(213, 105)
        Me.ReceptionTimeEditor.Name = "utxt_hora"
        Me.ReceptionTimeEditor.Size = New System.Drawing.Size(73, 21)
        Me.ReceptionTimeEditor.TabIndex = 76
        Me.ReceptionTimeEditor.Value = New Date(2007, 10, 17, 0, 0, 0, 0)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(11, 108)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(179, 15)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Hora Orientativa de Recepción"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.opt_Ventas)
        Me.GroupBox5.Controls.Add(Me.opt_diasenvio)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(22, 21)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(401, 73)
        Me.GroupBox5.TabIndex = 76
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Opciones de Recepción"
        '
        'opt_Ventas
        '
        Appearance40.BackColorDisabled = System.Drawing.Color.Transparent
        Me.opt_Ventas.Appearance = Appearance40
        Me.opt_Ventas.BackColor = System.Drawing.Color.Transparent
        Me.opt_Ventas.BloquearEdicion = False
        Me.opt_Ventas.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.opt_Ventas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReceptionBindingSource, "Ventas", True))
        Me.opt_Ventas.ItemAppearance = Appearance41
        ValueListItem3.DataValue = False
        ValueListItem3.DisplayText = "Recepción de Datos"
        ValueListItem4.DataValue = True
        ValueListItem4.DisplayText = "Recepción de Ventas"
        Me.opt_Ventas.Items.Add(ValueListItem3)
        Me.opt_Ventas.Items.Add(ValueListItem4)
        Me.opt_Ventas.ItemSpacingVertical = 5
        Me.opt_Ventas.Location = New System.Drawing.Point(202, 21)
        Me.opt_Ventas.Name = "opt_Ventas"
        Me.opt_Ventas.Size = New System.Drawing.Size(152, 43)
        Me.opt_Ventas.TabIndex = 69
        '
        'opt_diasenvio
        '
        Appearance42.BackColorDisabled = System.Drawing.Color.Transparent
        Me.opt_diasenvio.Appearance = Appearance42
        Me.opt_diasenvio.BackColor = System.Drawing.Color.Transparent
        Me.opt_diasenvio.BloquearEdicion = False
        Me.opt_diasenvio.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.opt_diasenvio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReceptionBindingSource, "ER_semanal", True))
        Me.opt_diasenvio.ItemAppearance = Appearance43
        ValueListItem5.DataValue = True
        ValueListItem5.DisplayText = "Días de la Semana"
        ValueListItem6.DataValue = False
        ValueListItem6.DisplayText = "Días del Mes"
        Me.opt_diasenvio.Items.Add(ValueListItem5)
        Me.opt_diasenvio.Items.Add(ValueListItem6)
        Me.opt_diasenvio.ItemSpacingVertical = 5
        Me.opt_diasenvio.Location = New System.Drawing.Point(13, 21)
        Me.opt_diasenvio.Name = "opt_diasenvio"
        Me.opt_diasenvio.Size = New System.Drawing.Size(179, 43)
        Me.opt_diasenvio.TabIndex = 68
        '
        'WeekDaysGroup
        '
        Me.WeekDaysGroup.BackColor = System.Drawing.Color.White
        Me.WeekDaysGroup.Controls.Add(Me.ClearWeekButton)
        Me.WeekDaysGroup.Controls.Add(Me.D4)
        Me.WeekDaysGroup.Controls.Add(Me.SelectAllWeekButton)
        Me.WeekDaysGroup.Controls.Add(Me.D1)
        Me.WeekDaysGroup.Controls.Add(Me.D3)
        Me.WeekDaysGroup.Controls.Add(Me.D2)
        Me.WeekDaysGroup.Controls.Add(Me.D7)
        Me.WeekDaysGroup.Controls.Add(Me.D6)
        Me.WeekDaysGroup.Controls.Add(Me.D5)
        Me.WeekDaysGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeekDaysGroup.Location = New System.Drawing.Point(22, 98)
        Me.WeekDaysGroup.Name = "gp_semana"
        Me.WeekDaysGroup.Size = New System.Drawing.Size(401, 290)
        Me.WeekDaysGroup.TabIndex = 74
        Me.WeekDaysGroup.TabStop = False
        Me.WeekDaysGroup.Text = "Días de la Semana"
        '
        'ClearWeekButton
        '
        Me.ClearWeekButton.CausesValidation = False
        Me.ClearWeekButton.Location = New System.Drawing.Point(360, 252)
        Me.ClearWeekButton.Name = "btn_ninguno_semana"
        Me.ClearWeekButton.Size = New System.Drawing.Size(35, 32)
        Me.ClearWeekButton.TabIndex = 65
        Me.ClearWeekButton.TabStop = False
        Me.ClearWeekButton.Tag = "2"
        Me.ClearWeekButton.Text = "N"
        Me.ClearWeekButton.UseVisualStyleBackColor = True
        '
        'D4
        '
        Appearance44.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D4.Appearance = Appearance44
        Me.D4.BackColor = System.Drawing.Color.Transparent
        Me.D4.BitAsociado = 0
        Me.D4.BloquearEdicion = False
        Me.D4.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D4", True))
        Me.D4.Location = New System.Drawing.Point(19, 111)
        Me.D4.Name = "D4"
        Me.D4.Size = New System.Drawing.Size(100, 20)
        Me.D4.TabIndex = 69
        Me.D4.Text = "Jueves"
        '
        'SelectAllWeekButton
        '
        Me.SelectAllWeekButton.CausesValidation = False
        Me.SelectAllWeekButton.Location = New System.Drawing.Point(319, 252)
        Me.SelectAllWeekButton.Name = "btn_todo_semana"
        Me.SelectAllWeekButton.Size = New System.Drawing.Size(35, 32)
        Me.SelectAllWeekButton.TabIndex = 64
        Me.SelectAllWeekButton.TabStop = False
        Me.SelectAllWeekButton.Tag = "2"
        Me.SelectAllWeekButton.Text = "T"
        Me.SelectAllWeekButton.UseVisualStyleBackColor = True
        '
        'D1
        '
        Appearance45.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D1.Appearance = Appearance45
        Me.D1.BackColor = System.Drawing.Color.Transparent
        Me.D1.BitAsociado = 0
        Me.D1.BloquearEdicion = False
        Me.D1.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D1", True))
        Me.D1.Location = New System.Drawing.Point(19, 27)
        Me.D1.Name = "D1"
        Me.D1.Size = New System.Drawing.Size(100, 20)
        Me.D1.TabIndex = 66
        Me.D1.Text = "Lunes"
        '
        'D3
        '
        Appearance46.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D3.Appearance = Appearance46
        Me.D3.BackColor = System.Drawing.Color.Transparent
        Me.D3.BitAsociado = 0
        Me.D3.BloquearEdicion = False
        Me.D3.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D3", True))
        Me.D3.Location = New System.Drawing.Point(19, 83)
        Me.D3.Name = "D3"
        Me.D3.Size = New System.Drawing.Size(100, 20)
        Me.D3.TabIndex = 68
        Me.D3.Text = "Miércoles"
        '
        'D2
        '
        Appearance47.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D2.Appearance = Appearance47
        Me.D2.BackColor = System.Drawing.Color.Transparent
        Me.D2.BitAsociado = 0
        Me.D2.BloquearEdicion = False
        Me.D2.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D2", True))
        Me.D2.Location = New System.Drawing.Point(19, 55)
        Me.D2.Name = "D2"
        Me.D2.Size = New System.Drawing.Size(100, 20)
        Me.D2.TabIndex = 67
        Me.D2.Text = "Martes"
        '
        'D7
        '
        Appearance48.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D7.Appearance = Appearance48
        Me.D7.BackColor = System.Drawing.Color.Transparent
        Me.D7.BitAsociado = 0
        Me.D7.BloquearEdicion = False
        Me.D7.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D7", True))
        Me.D7.Location = New System.Drawing.Point(19, 195)
        Me.D7.Name = "D7"
        Me.D7.Size = New System.Drawing.Size(100, 20)
        Me.D7.TabIndex = 72
        Me.D7.Text = "Domingo"
        '
        'D6
        '
        Appearance49.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D6.Appearance = Appearance49
        Me.D6.BackColor = System.Drawing.Color.Transparent
        Me.D6.BitAsociado = 0
        Me.D6.BloquearEdicion = False
        Me.D6.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D6", True))
        Me.D6.Location = New System.Drawing.Point(19, 167)
        Me.D6.Name = "D6"
        Me.D6.Size = New System.Drawing.Size(100, 20)
        Me.D6.TabIndex = 71
        Me.D6.Text = "Sábado"
        '
        'D5
        '
        Appearance50.BackColorDisabled = System.Drawing.Color.Transparent
        Me.D5.Appearance = Appearance50
        Me.D5.BackColor = System.Drawing.Color.Transparent
        Me.D5.BitAsociado = 0
        Me.D5.BloquearEdicion = False
        Me.D5.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ReceptionBindingSource, "D5", True))
        Me.D5.Location = New System.Drawing.Point(19, 139)
        Me.D5.Name = "D5"
        Me.D5.Size = New System.Drawing.Size(100, 20)
        Me.D5.TabIndex = 70
        Me.D5.Text = "Viernes"
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(22, 13)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 53
        Me.CodigoLabel.Text = "Código"
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(248, 13)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionLabel.TabIndex = 55
        Me.DescripcionLabel.Text = "Descripción"
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(9, 96)
        Me.MainTabControl.Name = "ut_com"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(736, 422)
        Me.MainTabControl.TabIndex = 30
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Parámetros Recepción"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(732, 396)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.utxt_descripcion)
        Me.Panel1.Controls.Add(Me.CodeNumericEditor)
        Me.Panel1.Controls.Add(Me.CodigoLabel)
        Me.Panel1.Controls.Add(Me.CodeSearchButton)
        Me.Panel1.Controls.Add(Me.DescripcionLabel)
        Me.Panel1.Location = New System.Drawing.Point(9, 47)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(736, 42)
        Me.Panel1.TabIndex = 60
        '
        'utxt_descripcion
        '
        Me.utxt_descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReceptionBindingSource, "Descripcion", True))
        Me.utxt_descripcion.Location = New System.Drawing.Point(339, 9)
        Me.utxt_descripcion.Name = "utxt_descripcion"
        Me.utxt_descripcion.Size = New System.Drawing.Size(374, 22)
        Me.utxt_descripcion.TabIndex = 59
        '
        'CodeNumericEditor
        '
        Me.CodeNumericEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReceptionBindingSource, "Codigo", True))
        Me.CodeNumericEditor.Location = New System.Drawing.Point(83, 9)
        Me.CodeNumericEditor.Name = "umsk_codigo"
        Me.CodeNumericEditor.Size = New System.Drawing.Size(100, 22)
        Me.CodeNumericEditor.TabIndex = 58
        Me.CodeNumericEditor.Value = Nothing
        '
        'CodeSearchButton
        '
        Me.CodeSearchButton.CausesValidation = False
        Me.CodeSearchButton.Cfg01_ControlEnlace = Nothing
        Me.CodeSearchButton.Cfg02_TablaSQL = Nothing
        Me.CodeSearchButton.Cfg03_ColumnasSQL = "*"
        Me.CodeSearchButton.Cfg04_WhereSQL = ""
        Me.CodeSearchButton.Cfg05_OrderBySQL = ""
        Me.CodeSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.CodeSearchButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeSearchButton.Location = New System.Drawing.Point(189, 9)
        Me.CodeSearchButton.Name = "zbusca_codigo"
        Me.CodeSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.CodeSearchButton.TabIndex = 57
        Me.CodeSearchButton.TabStop = False
        Me.CodeSearchButton.Text = "..."
        Me.CodeSearchButton.UseVisualStyleBackColor = True
        '
        'SelectAllDgButton
        '
        Me.SelectAllDgButton.CausesValidation = False
        Me.SelectAllDgButton.Location = New System.Drawing.Point(130, 216)
        Me.SelectAllDgButton.Name = "btn_todo_DG"
        Me.SelectAllDgButton.Size = New System.Drawing.Size(35, 32)
        Me.SelectAllDgButton.TabIndex = 60
        Me.SelectAllDgButton.TabStop = False
        Me.SelectAllDgButton.Tag = "2"
        Me.SelectAllDgButton.UseVisualStyleBackColor = True
        '
        'ClearDgButton
        '
        Me.ClearDgButton.CausesValidation = False
        Me.ClearDgButton.Location = New System.Drawing.Point(171, 216)
        Me.ClearDgButton.Name = "btn_ninguno_DG"
        Me.ClearDgButton.Size = New System.Drawing.Size(35, 32)
        Me.ClearDgButton.TabIndex = 61
        Me.ClearDgButton.TabStop = False
        Me.ClearDgButton.Tag = "2"
        Me.ClearDgButton.UseVisualStyleBackColor = True
        '
        'DG_iva
        '
        Appearance51.BackColorDisabled = System.Drawing.Color.Transparent
        Me.DG_iva.Appearance = Appearance51
        Me.DG_iva.BackColor = System.Drawing.Color.Transparent
        Me.DG_iva.BitAsociado = 0
        Me.DG_iva.BloquearEdicion = False
        Me.DG_iva.Location = New System.Drawing.Point(9, 25)
        Me.DG_iva.Name = "DG_iva"
        Me.DG_iva.Size = New System.Drawing.Size(18, 20)
        Me.DG_iva.TabIndex = 62
        '
        'DG_formas_pago
        '
        Appearance52.BackColorDisabled = System.Drawing.Color.Transparent
        Me.DG_formas_pago.Appearance = Appearance52
        Me.DG_formas_pago.BackColor = System.Drawing.Color.Transparent
        Me.DG_formas_pago.BitAsociado = 0
        Me.DG_formas_pago.BloquearEdicion = False
        Me.DG_formas_pago.Location = New System.Drawing.Point(9, 48)
        Me.DG_formas_pago.Name = "DG_formas_pago"
        Me.DG_formas_pago.Size = New System.Drawing.Size(18, 20)
        Me.DG_formas_pago.TabIndex = 63
        '
        'DG_poblaciones
        '
        Appearance53.BackColorDisabled = System.Drawing.Color.Transparent
        Me.DG_poblaciones.Appearance = Appearance53
        Me.DG_poblaciones.BackColor = System.Drawing.Color.Transparent
        Me.DG_poblaciones.BitAsociado = 0
        Me.DG_poblaciones.BloquearEdicion = False
        Me.DG_poblaciones.Location = New System.Drawing.Point(9, 71)
        Me.DG_poblaciones.Name = "DG_poblaciones"
        Me.DG_poblaciones.Size = New System.Drawing.Size(18, 20)
        Me.DG_poblaciones.TabIndex = 64
        '
        'DG_salones
        '
        Appearance54.BackColorDisabled = System.Drawing.Color.Transparent
        Me.DG_salones.Appearance = Appearance54
        Me.DG_salones.BackColor = System.Drawing.Color.Transparent
        Me.DG_salones.BitAsociado = 0
        Me.DG_salones.BloquearEdicion = False
        Me.DG_salones.Location = New System.Drawing.Point(9, 94)
        Me.DG_salones.Name = "DG_salones"
        Me.DG_salones.Size = New System.Drawing.Size(18, 20)
        Me.DG_salones.TabIndex = 65
        '
        'DG_clientes
        '
        Appearance55.BackColorDisabled = System.Drawing.Color.Transparent
        Me.DG_clientes.Appearance = Appearance55
        Me.DG_clientes.BackColor = System.Drawing.Color.Transparent
        Me.DG_clientes.BitAsociado = 0
        Me.DG_clientes.BloquearEdicion = False
        Me.DG_clientes.Location = New System.Drawing.Point(9, 117)
        Me.DG_clientes.Name = "DG_clientes"
        Me.DG_clientes.Size = New System.Drawing.Size(18, 20)
        Me.DG_clientes.TabIndex = 66
        '
        'SelectAllStaffButton
        '
        Me.SelectAllStaffButton.CausesValidation = False
        Me.SelectAllStaffButton.Location = New System.Drawing.Point(129, 137)
        Me.SelectAllStaffButton.Name = "btn_todos_personal"
        Me.SelectAllStaffButton.Size = New System.Drawing.Size(35, 32)
        Me.SelectAllStaffButton.TabIndex = 62
        Me.SelectAllStaffButton.TabStop = False
        Me.SelectAllStaffButton.Tag = "2"
        Me.SelectAllStaffButton.UseVisualStyleBackColor = True
        '
        'ClearStaffButton
        '
        Me.ClearStaffButton.CausesValidation = False
        Me.ClearStaffButton.Location = New System.Drawing.Point(170, 137)
        Me.ClearStaffButton.Name = "btn_ninguno_personal"
        Me.ClearStaffButton.Size = New System.Drawing.Size(35, 32)
        Me.ClearStaffButton.TabIndex = 63
        Me.ClearStaffButton.TabStop = False
        Me.ClearStaffButton.Tag = "2"
        Me.ClearStaffButton.UseVisualStyleBackColor = True
        '
        'DP_empleados
        '
        Appearance56.BackColorDisabled = System.Drawing.Color.Transparent
        Me.DP_empleados.Appearance = Appearance56
        Me.DP_empleados.BackColor = System.Drawing.Color.Transparent
        Me.DP_empleados.BitAsociado = 0
        Me.DP_empleados.BloquearEdicion = False
        Me.DP_empleados.Location = New System.Drawing.Point(10, 23)
        Me.DP_empleados.Name = "DP_empleados"
        Me.DP_empleados.Size = New System.Drawing.Size(18, 20)
        Me.DP_empleados.TabIndex = 64
        '
        'DP_turnos
        '
        Appearance57.BackColorDisabled = System.Drawing.Color.Transparent
        Me.DP_turnos.Appearance = Appearance57
        Me.DP_turnos.BackColor = System.Drawing.Color.Transparent
        Me.DP_turnos.BitAsociado = 0
        Me.DP_turnos.BloquearEdicion = False
        Me.DP_turnos.Location = New System.Drawing.Point(10, 49)
        Me.DP_turnos.Name = "DP_turnos"
        Me.DP_turnos.Size = New System.Drawing.Size(18, 20)
        Me.DP_turnos.TabIndex = 65
        '
        'SelectAllItemsButton
        '
        Me.SelectAllItemsButton.CausesValidation = False
        Me.SelectAllItemsButton.Location = New System.Drawing.Point(174, 403)
        Me.SelectAllItemsButton.Name = "btn_todos_articulos"
        Me.SelectAllItemsButton.Size = New System.Drawing.Size(35, 32)
        Me.SelectAllItemsButton.TabIndex = 62
        Me.SelectAllItemsButton.TabStop = False
        Me.SelectAllItemsButton.Tag = "2"
        Me.SelectAllItemsButton.UseVisualStyleBackColor = True
        '
        'ClearItemsButton
        '
        Me.ClearItemsButton.CausesValidation = False
        Me.ClearItemsButton.Location = New System.Drawing.Point(215, 403)
        Me.ClearItemsButton.Name = "btn_ninguno_articulos"
        Me.ClearItemsButton.Size = New System.Drawing.Size(35, 32)
        Me.ClearItemsButton.TabIndex = 63
        Me.ClearItemsButton.TabStop = False
        Me.ClearItemsButton.Tag = "2"
        Me.ClearItemsButton.UseVisualStyleBackColor = True
        '
        'DA_art_generales
        '
        Appearance58.BackColorDisabled = System.Drawing.Color.Transparent
        Me.DA_art_generales.Appearance = Appearance58
        Me.DA_art_generales.BackColor = System.Drawing.Color.Transparent
        Me.DA_art_generales.BitAsociado = 0
        Me.DA_art_generales.BloquearEdicion = False
        Me.DA_art_generales.Location = New System.Drawing.Point(10, 24)
        Me.DA_art_generales.Name = "DA_art_generales"
        Me.DA_art_generales.Size = New System.Drawing.Size(18, 20)
        Me.DA_art_generales.TabIndex = 64
        '
        'DA_departamentos
        '
        Appearance59.BackColorDisabled = System.Drawing.Color.Transparent
        Me.DA_departamentos.Appearance = Appearance59
        Me.DA_departamentos.BackColor = System.Drawing.Color.Transparent
        Me.DA_departamentos.BitAsociado = 0
        Me.DA_departamentos.BloquearEdicion = False
        Me.DA_departamentos.Location = New System.Drawing.Point(10, 47)
        Me.DA_departamentos.Name = "DA_departamentos"
        Me.DA_departamentos.Size = New System.Drawing.Size(18, 20)
        Me.DA_departamentos.TabIndex = 65
        '
        'DaProfilesTermCheck
        '
        Appearance60.BackColorDisabled = System.Drawing.Color.Transparent
        Me.DaProfilesTermCheck.Appearance = Appearance60
        Me.DaProfilesTermCheck.BackColor = System.Drawing.Color.Transparent
        Me.DaProfilesTermCheck.BitAsociado = 0
        Me.DaProfilesTermCheck.BloquearEdicion = False
        Me.DaProfilesTermCheck.Location = New System.Drawing.Point(10, 70)
        Me.DaProfilesTermCheck.Name = "DA_perfiles_term"
        Me.DaProfilesTermCheck.Size = New System.Drawing.Size(18, 20)
        Me.DaProfilesTermCheck.TabIndex = 66
        '
        'DA_comentarios
        '
        Appearance61.BackColorDisabled = System.Drawing.Color.Transparent
        Me.DA_comentarios.Appearance = Appearance61
        Me.DA_comentarios.BackColor = System.Drawing.Color.Transparent
        Me.DA_comentarios.BitAsociado = 0
        Me.DA_comentarios.BloquearEdicion = False
        Me.DA_comentarios.Location = New System.Drawing.Point(10, 93)
        Me.DA_comentarios.Name = "DA_comentarios"
        Me.DA_comentarios.Size = New System.Drawing.Size(18, 20)
        Me.DA_comentarios.TabIndex = 67
        '
        'DA_perfiles_com
        '
        Appearance62.BackColorDisabled = System.Drawing.Color.Transparent
        Me.DA_perfiles_com.Appearance = Appearance62
        Me.DA_perfiles_com.BackColor = System.Drawing.Color.Transparent
        Me.DA_perfiles_com.BitAsociado = 0
        Me.DA_perfiles_com.BloquearEdicion = False
        Me.DA_perfiles_com.Location = New System.Drawing.Point(10, 116)
        Me.DA_perfiles_com.Name = "DA_perfiles_com"
        Me.DA_perfiles_com.Size = New System.Drawing.Size(18, 20)
        Me.DA_perfiles_com.TabIndex = 68
        '
        'DA_menus
        '
        Appearance63.BackColorDisabled = System.Drawing.Color.Transparent
        Me.DA_menus.Appearance = Appearance63
        Me.DA_menus.BackColor = System.Drawing.Color.Transparent
        Me.DA_menus.BitAsociado = 0
        Me.DA_menus.BloquearEdicion = False
        Me.DA_menus.Location = New System.Drawing.Point(10, 139)
        Me.DA_menus.Name = "DA_menus"
        Me.DA_menus.Size = New System.Drawing.Size(18, 20)
        Me.DA_menus.TabIndex = 69
        '
        'DA_fastfoods
        '
        Appearance64.BackColorDisabled = System.Drawing.Color.Transparent
        Me.DA_fastfoods.Appearance = Appearance64
        Me.DA_fastfoods.BackColor = System.Drawing.Color.Transparent
        Me.DA_fastfoods.BitAsociado = 0
        Me.DA_fastfoods.BloquearEdicion = False
        Me.DA_fastfoods.Location = New System.Drawing.Point(10, 162)
        Me.DA_fastfoods.Name = "DA_fastfoods"
        Me.DA_fastfoods.Size = New System.Drawing.Size(18, 20)
        Me.DA_fastfoods.TabIndex = 70
        '
        'SelectAllStockButton
        '
        Me.SelectAllStockButton.CausesValidation = False
        Me.SelectAllStockButton.Location = New System.Drawing.Point(171, 180)
        Me.SelectAllStockButton.Name = "btn_todos_stock"
        Me.SelectAllStockButton.Size = New System.Drawing.Size(35, 32)
        Me.SelectAllStockButton.TabIndex = 62
        Me.SelectAllStockButton.TabStop = False
        Me.SelectAllStockButton.Tag = "2"
        Me.SelectAllStockButton.UseVisualStyleBackColor = True
        '
        'ClearStockButton
        '
        Me.ClearStockButton.CausesValidation = False
        Me.ClearStockButton.Location = New System.Drawing.Point(212, 180)
        Me.ClearStockButton.Name = "btn_ninguno_stock"
        Me.ClearStockButton.Size = New System.Drawing.Size(35, 32)
        Me.ClearStockButton.TabIndex = 63
        Me.ClearStockButton.TabStop = False
        Me.ClearStockButton.Tag = "2"
        Me.ClearStockButton.UseVisualStyleBackColor = True
        '
        'DS_familias
        '
        Appearance65.BackColorDisabled = System.Drawing.Color.Transparent
        Me.DS_familias.Appearance = Appearance65
        Me.DS_familias.BackColor = System.Drawing.Color.Transparent
        Me.DS_familias.BitAsociado = 0
        Me.DS_familias.BloquearEdicion = False
        Me.DS_familias.Location = New System.Drawing.Point(6, 25)
        Me.DS_familias.Name = "DS_familias"
        Me.DS_familias.Size = New System.Drawing.Size(18, 20)
        Me.DS_familias.TabIndex = 64
        '
        'DS_Proveedores
        '
        Appearance66.BackColorDisabled = System.Drawing.Color.Transparent
        Me.DS_Proveedores.Appearance = Appearance66
        Me.DS_Proveedores.BackColor = System.Drawing.Color.Transparent
        Me.DS_Proveedores.BitAsociado = 0
        Me.DS_Proveedores.BloquearEdicion = False
        Me.DS_Proveedores.Location = New System.Drawing.Point(6, 48)
        Me.DS_Proveedores.Name = "DS_Proveedores"
        Me.DS_Proveedores.Size = New System.Drawing.Size(18, 20)
        Me.DS_Proveedores.TabIndex = 65
        '
        'SelectAllTotalsButton
        '
        Me.SelectAllTotalsButton.CausesValidation = False
        Me.SelectAllTotalsButton.Location = New System.Drawing.Point(16, 19)
        Me.SelectAllTotalsButton.Name = "btn_totstots"
        Me.SelectAllTotalsButton.Size = New System.Drawing.Size(95, 32)
        Me.SelectAllTotalsButton.TabIndex = 62
        Me.SelectAllTotalsButton.TabStop = False
        Me.SelectAllTotalsButton.Tag = "2"
        Me.SelectAllTotalsButton.UseVisualStyleBackColor = True
        '
        'ClearTotalsButton
        '
        Me.ClearTotalsButton.CausesValidation = False
        Me.ClearTotalsButton.Location = New System.Drawing.Point(143, 19)
        Me.ClearTotalsButton.Name = "btn_ninguno"
        Me.ClearTotalsButton.Size = New System.Drawing.Size(95, 32)
        Me.ClearTotalsButton.TabIndex = 63
        Me.ClearTotalsButton.TabStop = False
        Me.ClearTotalsButton.Tag = "2"
        Me.ClearTotalsButton.UseVisualStyleBackColor = True
        '
        'SelectAllKeyboardButton
        '
        Me.SelectAllKeyboardButton.CausesValidation = False
        Me.SelectAllKeyboardButton.Location = New System.Drawing.Point(174, 86)
        Me.SelectAllKeyboardButton.Name = "btn_todo_CT"
        Me.SelectAllKeyboardButton.Size = New System.Drawing.Size(35, 32)
        Me.SelectAllKeyboardButton.TabIndex = 64
        Me.SelectAllKeyboardButton.TabStop = False
        Me.SelectAllKeyboardButton.Tag = "2"
        Me.SelectAllKeyboardButton.UseVisualStyleBackColor = True
        '
        'ClearKeyboardButton
        '
        Me.ClearKeyboardButton.CausesValidation = False
        Me.ClearKeyboardButton.Location = New System.Drawing.Point(215, 86)
        Me.ClearKeyboardButton.Name = "btn_ninguno_CT"
        Me.ClearKeyboardButton.Size = New System.Drawing.Size(35, 32)
        Me.ClearKeyboardButton.TabIndex = 65
        Me.ClearKeyboardButton.TabStop = False
        Me.ClearKeyboardButton.Tag = "2"
        Me.ClearKeyboardButton.UseVisualStyleBackColor = True
        '
        'CT_teclado
        '
        Appearance67.BackColorDisabled = System.Drawing.Color.Transparent
        Me.CT_teclado.Appearance = Appearance67
        Me.CT_teclado.BackColor = System.Drawing.Color.Transparent
        Me.CT_teclado.BitAsociado = 0
        Me.CT_teclado.BloquearEdicion = False
        Me.CT_teclado.Location = New System.Drawing.Point(6, 25)
        Me.CT_teclado.Name = "CT_teclado"
        Me.CT_teclado.Size = New System.Drawing.Size(18, 20)
        Me.CT_teclado.TabIndex = 66
        '
        'ReceptionScheduleForm
        '
        Me.ClientSize = New System.Drawing.Size(755, 530)
        Me.Name = "FormRecepcionProg"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.ReceptionTypeGroup.ResumeLayout(False)
        CType(Me.ReceptionTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceptionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceptionDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MonthDaysGroup.ResumeLayout(False)
        Me.gp_seguimiento.ResumeLayout(False)
        Me.gp_seguimiento.PerformLayout()
        CType(Me.StartTimeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hora_final, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Intervalo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gp_unica.ResumeLayout(False)
        Me.gp_unica.PerformLayout()
        CType(Me.ReceptionTimeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.opt_Ventas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opt_diasenvio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WeekDaysGroup.ResumeLayout(False)
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.utxt_descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeNumericEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabControl As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CodeSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents utxt_descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodeNumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SelectAllDgButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClearDgButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DG_iva As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DG_formas_pago As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DG_poblaciones As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DG_salones As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DG_clientes As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SelectAllStaffButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClearStaffButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DP_empleados As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DP_turnos As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SelectAllItemsButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClearItemsButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DA_art_generales As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DA_departamentos As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DaProfilesTermCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DA_comentarios As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DA_perfiles_com As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DA_menus As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DA_fastfoods As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SelectAllStockButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClearStockButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DS_familias As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DS_Proveedores As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SelectAllTotalsButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClearTotalsButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SelectAllKeyboardButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClearKeyboardButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CT_teclado As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ReceptionTimeEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents gp_seguimiento As System.Windows.Forms.GroupBox
    Friend WithEvents StartTimeEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents hora_final As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Intervalo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents gp_unica As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents opt_diasenvio As CapaUtil.TellaNoEditorOption
    Friend WithEvents MonthDaysGroup As System.Windows.Forms.GroupBox
    Friend WithEvents D31 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D30 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D29 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D28 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D27 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D26 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D25 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D24 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D23 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D22 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D21 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D20 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D19 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D18 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D17 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D16 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D15 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D14 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D13 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D12 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D11 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D10 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D9 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D8 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D7m As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D6m As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D5m As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D4m As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D3m As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D2m As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Day1MonthCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ClearMonthButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SelectAllMonthButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents WeekDaysGroup As System.Windows.Forms.GroupBox
    Friend WithEvents D7 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D6 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D5 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ClearWeekButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents D4 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SelectAllWeekButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents D1 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D3 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents D2 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ReceptionDataSet As CapaDatos_Comunicaciones.DsRecepcionProg
    Friend WithEvents ReceptionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents opt_Ventas As CapaUtil.TellaNoEditorOption
    Friend WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents DescripcionLabel As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents IntervaloLabel As System.Windows.Forms.Label
    Friend WithEvents EndTimeLabel As System.Windows.Forms.Label
    Friend WithEvents StartTimeLabel As System.Windows.Forms.Label
    Friend WithEvents ShowProcessCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents RecepcionAlIniciarTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ReceptionTypeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ReceptionTypeOption As CapaUtil.TellaNoEditorOption
End Class
