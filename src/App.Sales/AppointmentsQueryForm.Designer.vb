<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AppointmentsQueryForm

    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("PlanningCitas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodPlanning")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ServicioEmpleadoLinea")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraInicialLinea")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PlanningDescripcion")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraFinalLinea")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodEmpleado")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClienteCodigo")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClienteNombre")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraFinalDescripcion")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraInicialDescripcion")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ServicioEmpleadoDescripcion")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CitaDescripcion")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tel_Fijo")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tel_Movil")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ServicioEmpleadoCodigo")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PlanningCitas_Planning_Cita_Articulo")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("PlanningCitas_Planning_Cita_Articulo", 0)
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodPlanning")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LinHorario")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LinServicioEmpleado")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodArticulo")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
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
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.PlanningDataSet = New CapaDatos.DsPlanning()
        Me.PlanningCitasBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridPrintDocument = New Infragistics.Win.UltraWinGrid.UltraGridPrintDocument(Me.components)
        Me.PlanningCitasTellaNoGrid = New CapaUtil.TellaNoGrid()
        Me.StartDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ScrollTopButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ScrollBottomButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ScrollDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ScrollUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FilterDescriptionButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FilterServiceButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FilterEndButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FilterStartButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FilterClientButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FilterDateButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FilterPlanningButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FilterFlowPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.FilterPhone1Button = New CapaUtil.TellaNoBotonSinFoco()
        Me.FilterMobileButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.VisibleServiceButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.VisibleEndButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.VisibleStartButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.VisibleDateButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.VisiblePlanningButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.VisibleFlowPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.VisibleClientButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.VisibleDescriptionButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.VisiblePhone1Button = New CapaUtil.TellaNoBotonSinFoco()
        Me.VisibleMobileButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.VisibilityLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupDescriptionButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupServiceButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupEndButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupStartButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupClientButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupDateButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupPlanningButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupFlowPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.GroupPhone1Button = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupMobileButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EndDateLabel = New System.Windows.Forms.Label()
        Me.EndDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.SearchStartDateButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SearchEndDateButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.AdvancedOptionsPanel = New System.Windows.Forms.Panel()
        Me.ResetFiltersButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SaveDefaultViewButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AdvancedOptionsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SmsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.PlanningDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlanningCitasBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlanningCitasTellaNoGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FilterFlowPanel.SuspendLayout()
        Me.VisibleFlowPanel.SuspendLayout()
        Me.GroupFlowPanel.SuspendLayout()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        Me.GridPanel.SuspendLayout()
        Me.AdvancedOptionsPanel.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.SmsButton)
        Me.PanelPie.Controls.Add(Me.PrintButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 659)
        Me.PanelPie.Size = New System.Drawing.Size(1012, 63)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ContentPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(1012, 722)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ContentPanel, 0)
        '
        'PlanningDataSet
        '
        Me.PlanningDataSet.DataSetName = "DsPlanning"
        Me.PlanningDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PlanningCitasBinding
        '
        Me.PlanningCitasBinding.DataMember = "PlanningCitas"
        Me.PlanningCitasBinding.DataSource = Me.PlanningDataSet
        '
        'PlanningCitasTellaNoGrid
        '
        Me.PlanningCitasTellaNoGrid.ArribaAbajo = False
        Me.PlanningCitasTellaNoGrid.AsignarLayoutEdicion = False
        Me.PlanningCitasTellaNoGrid.AsignarLayoutLectura = False
        Me.PlanningCitasTellaNoGrid.BloquearEdicion = False
        Me.PlanningCitasTellaNoGrid.DataSource = Me.PlanningCitasBinding
        Appearance1.BackColor = System.Drawing.Color.White
        Me.PlanningCitasTellaNoGrid.DisplayLayout.Appearance = Appearance1
        Me.PlanningCitasTellaNoGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 4
        UltraGridColumn2.Width = 60
        UltraGridColumn3.Header.VisiblePosition = 1
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.VisiblePosition = 2
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.Caption = "Planning"
        UltraGridColumn5.Header.VisiblePosition = 3
        UltraGridColumn5.Width = 64
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.Header.Caption = "Cliente"
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.Width = 105
        UltraGridColumn10.Header.Caption = "Final"
        UltraGridColumn10.Header.VisiblePosition = 10
        UltraGridColumn10.NullText = "FINAL"
        UltraGridColumn10.Width = 46
        UltraGridColumn11.Header.Caption = "Inicio"
        UltraGridColumn11.Header.VisiblePosition = 9
        UltraGridColumn11.Width = 41
        UltraGridColumn12.Header.Caption = "Servicio/Empleado"
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Width = 130
        UltraGridColumn13.Header.Caption = "Descripción"
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn13.Width = 127
        UltraGridColumn14.Header.Caption = "Teléfono 1"
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn14.Width = 91
        UltraGridColumn15.Header.Caption = "Tel. Móvil"
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn15.Width = 91
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn16.Width = 167
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17})
        UltraGridColumn18.Header.VisiblePosition = 0
        UltraGridColumn18.Hidden = True
        UltraGridColumn18.Width = 117
        UltraGridColumn19.Header.VisiblePosition = 1
        UltraGridColumn19.Hidden = True
        UltraGridColumn19.Width = 101
        UltraGridColumn20.Header.VisiblePosition = 2
        UltraGridColumn20.Hidden = True
        UltraGridColumn20.Width = 212
        UltraGridColumn21.Header.VisiblePosition = 3
        UltraGridColumn21.Hidden = True
        UltraGridColumn21.Width = 193
        UltraGridColumn22.Header.VisiblePosition = 4
        UltraGridColumn22.Hidden = True
        UltraGridColumn22.Width = 225
        UltraGridColumn23.Header.VisiblePosition = 5
        UltraGridColumn23.Width = 424
        UltraGridColumn24.Header.VisiblePosition = 6
        UltraGridColumn24.Hidden = True
        UltraGridColumn24.Width = 292
        UltraGridColumn25.Header.Caption = "Descripción"
        UltraGridColumn25.Header.VisiblePosition = 7
        UltraGridColumn25.Width = 525
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25})
        Me.PlanningCitasTellaNoGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.PlanningCitasTellaNoGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.PlanningCitasTellaNoGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.PlanningCitasTellaNoGrid.DisplayLayout.GroupByBox.Appearance = Appearance5
        Me.PlanningCitasTellaNoGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Me.PlanningCitasTellaNoGrid.DisplayLayout.GroupByBox.Prompt = " "
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.ForeColor = System.Drawing.Color.Black
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.PlanningCitasTellaNoGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance6
        Me.PlanningCitasTellaNoGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.PlanningCitasTellaNoGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.PlanningCitasTellaNoGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.PlanningCitasTellaNoGrid.DisplayLayout.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.True
        Me.PlanningCitasTellaNoGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.PlanningCitasTellaNoGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.PlanningCitasTellaNoGrid.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.PlanningCitasTellaNoGrid.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.PlanningCitasTellaNoGrid.DisplayLayout.Override.GroupByRowExpansionStyle = Infragistics.Win.UltraWinGrid.GroupByRowExpansionStyle.ExpansionIndicatorAndDoubleClick
        Me.PlanningCitasTellaNoGrid.DisplayLayout.Override.GroupByRowInitialExpansionState = Infragistics.Win.UltraWinGrid.GroupByRowInitialExpansionState.Expanded
        Me.PlanningCitasTellaNoGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.PlanningCitasTellaNoGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.PlanningCitasTellaNoGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.PlanningCitasTellaNoGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.PlanningCitasTellaNoGrid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.PlanningCitasTellaNoGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.PlanningCitasTellaNoGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.PlanningCitasTellaNoGrid.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.PlanningCitasTellaNoGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.PlanningCitasTellaNoGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.PlanningCitasTellaNoGrid.Dock = System.Windows.Forms.DockStyle.Left
        Me.PlanningCitasTellaNoGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlanningCitasTellaNoGrid.Location = New System.Drawing.Point(0, 0)
        Me.PlanningCitasTellaNoGrid.Margin = New System.Windows.Forms.Padding(2)
        Me.PlanningCitasTellaNoGrid.Name = "PlanningCitasTellaNoGrid"
        Me.PlanningCitasTellaNoGrid.Size = New System.Drawing.Size(943, 433)
        Me.PlanningCitasTellaNoGrid.TabIndex = 8
        '
        'StartDateEditor
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Me.StartDateEditor.Appearance = Appearance7
        Me.StartDateEditor.DataFilter = zFiltroGridFecha1
        Me.StartDateEditor.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.StartDateEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateEditor.Location = New System.Drawing.Point(161, 5)
        Me.StartDateEditor.Margin = New System.Windows.Forms.Padding(5)
        Me.StartDateEditor.Name = "TellaNoEditorFechaInicial"
        Me.StartDateEditor.ReadOnly = True
        Me.StartDateEditor.Size = New System.Drawing.Size(116, 31)
        Me.StartDateEditor.TabIndex = 8
        '
        'PrintButton
        '
        Me.PrintButton.Appearance = Appearance8
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(799, 10)
        Me.PrintButton.Name = "ButtonImprimir"
        Me.PrintButton.PressedAppearance = Appearance8
        Me.PrintButton.Size = New System.Drawing.Size(141, 40)
        Me.PrintButton.TabIndex = 13
        Me.PrintButton.Text = "Imprimir"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ScrollTopButton
        '
        Me.ScrollTopButton.Appearance = Appearance9
        Me.ScrollTopButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollTopButton.ConHover = True
        Me.ScrollTopButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollTopButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.ScrollTopButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollTopButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArriba
        Me.ScrollTopButton.Image = Nothing
        Me.ScrollTopButton.Location = New System.Drawing.Point(953, 62)
        Me.ScrollTopButton.Name = "TellaNoBotonScrollInicio"
        Me.ScrollTopButton.PressedAppearance = Appearance9
        Me.ScrollTopButton.Size = New System.Drawing.Size(44, 63)
        Me.ScrollTopButton.TabIndex = 15
        Me.ScrollTopButton.Text = Nothing
        Me.ScrollTopButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollTopButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'ScrollBottomButton
        '
        Me.ScrollBottomButton.Appearance = Appearance10
        Me.ScrollBottomButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollBottomButton.ConHover = True
        Me.ScrollBottomButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollBottomButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.ScrollBottomButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollBottomButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaAbajo
        Me.ScrollBottomButton.Image = Nothing
        Me.ScrollBottomButton.Location = New System.Drawing.Point(953, 302)
        Me.ScrollBottomButton.Name = "TellaNoBotonScrollFin"
        Me.ScrollBottomButton.PressedAppearance = Appearance10
        Me.ScrollBottomButton.Size = New System.Drawing.Size(44, 61)
        Me.ScrollBottomButton.TabIndex = 16
        Me.ScrollBottomButton.Text = Nothing
        Me.ScrollBottomButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollBottomButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'ScrollDownButton
        '
        Me.ScrollDownButton.Appearance = Appearance11
        Me.ScrollDownButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollDownButton.ConHover = True
        Me.ScrollDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.ScrollDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.ScrollDownButton.Image = Nothing
        Me.ScrollDownButton.Location = New System.Drawing.Point(953, 233)
        Me.ScrollDownButton.Name = "TellaNoBotonScrollBajar"
        Me.ScrollDownButton.PressedAppearance = Appearance11
        Me.ScrollDownButton.Size = New System.Drawing.Size(44, 63)
        Me.ScrollDownButton.TabIndex = 17
        Me.ScrollDownButton.Text = Nothing
        Me.ScrollDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'ScrollUpButton
        '
        Me.ScrollUpButton.Appearance = Appearance12
        Me.ScrollUpButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollUpButton.ConHover = True
        Me.ScrollUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.ScrollUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.flecha
        Me.ScrollUpButton.Image = Nothing
        Me.ScrollUpButton.Location = New System.Drawing.Point(953, 131)
        Me.ScrollUpButton.Name = "TellaNoBotonScrollSubir"
        Me.ScrollUpButton.PressedAppearance = Appearance12
        Me.ScrollUpButton.Size = New System.Drawing.Size(44, 63)
        Me.ScrollUpButton.TabIndex = 18
        Me.ScrollUpButton.Text = Nothing
        Me.ScrollUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance13
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(70, 10)
        Me.ExitButton.Name = "ButtonSalir"
        Me.ExitButton.PressedAppearance = Appearance13
        Me.ExitButton.Size = New System.Drawing.Size(141, 40)
        Me.ExitButton.TabIndex = 19
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'FilterDescriptionButton
        '
        Me.FilterDescriptionButton.Appearance = Appearance14
        Me.FilterDescriptionButton.BackColor = System.Drawing.Color.Transparent
        Me.FilterDescriptionButton.ConHover = True
        Me.FilterDescriptionButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FilterDescriptionButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.FilterDescriptionButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FilterDescriptionButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.FilterDescriptionButton.Image = Nothing
        Me.FilterDescriptionButton.Location = New System.Drawing.Point(498, 3)
        Me.FilterDescriptionButton.Name = "ButtonFiltroDescripcion"
        Me.FilterDescriptionButton.PressedAppearance = Appearance14
        Me.FilterDescriptionButton.Size = New System.Drawing.Size(99, 44)
        Me.FilterDescriptionButton.TabIndex = 6
        Me.FilterDescriptionButton.Text = "Descripción"
        Me.FilterDescriptionButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FilterDescriptionButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FilterServiceButton
        '
        Me.FilterServiceButton.Appearance = Appearance15
        Me.FilterServiceButton.BackColor = System.Drawing.Color.Transparent
        Me.FilterServiceButton.ConHover = True
        Me.FilterServiceButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FilterServiceButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.FilterServiceButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FilterServiceButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.FilterServiceButton.Image = Nothing
        Me.FilterServiceButton.Location = New System.Drawing.Point(393, 3)
        Me.FilterServiceButton.Name = "ButtonFiltroServicio"
        Me.FilterServiceButton.PressedAppearance = Appearance15
        Me.FilterServiceButton.Size = New System.Drawing.Size(99, 44)
        Me.FilterServiceButton.TabIndex = 5
        Me.FilterServiceButton.Text = "Servicio" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Empleado"
        Me.FilterServiceButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FilterServiceButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FilterEndButton
        '
        Me.FilterEndButton.Appearance = Appearance16
        Me.FilterEndButton.BackColor = System.Drawing.Color.Transparent
        Me.FilterEndButton.ConHover = True
        Me.FilterEndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FilterEndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.FilterEndButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FilterEndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.FilterEndButton.Image = Nothing
        Me.FilterEndButton.Location = New System.Drawing.Point(315, 3)
        Me.FilterEndButton.Name = "ButtonFiltroFinal"
        Me.FilterEndButton.PressedAppearance = Appearance16
        Me.FilterEndButton.Size = New System.Drawing.Size(72, 44)
        Me.FilterEndButton.TabIndex = 4
        Me.FilterEndButton.Text = "Final"
        Me.FilterEndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FilterEndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FilterStartButton
        '
        Me.FilterStartButton.Appearance = Appearance17
        Me.FilterStartButton.BackColor = System.Drawing.Color.Transparent
        Me.FilterStartButton.ConHover = True
        Me.FilterStartButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FilterStartButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.FilterStartButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FilterStartButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.FilterStartButton.Image = Nothing
        Me.FilterStartButton.Location = New System.Drawing.Point(237, 3)
        Me.FilterStartButton.Name = "ButtonFiltroInicio"
        Me.FilterStartButton.PressedAppearance = Appearance17
        Me.FilterStartButton.Size = New System.Drawing.Size(72, 44)
        Me.FilterStartButton.TabIndex = 3
        Me.FilterStartButton.Text = "Inicio"
        Me.FilterStartButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FilterStartButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FilterClientButton
        '
        Me.FilterClientButton.Appearance = Appearance18
        Me.FilterClientButton.BackColor = System.Drawing.Color.Transparent
        Me.FilterClientButton.ConHover = True
        Me.FilterClientButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FilterClientButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.FilterClientButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FilterClientButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.FilterClientButton.Image = Nothing
        Me.FilterClientButton.Location = New System.Drawing.Point(159, 3)
        Me.FilterClientButton.Name = "ButtonFiltroCliente"
        Me.FilterClientButton.PressedAppearance = Appearance18
        Me.FilterClientButton.Size = New System.Drawing.Size(72, 44)
        Me.FilterClientButton.TabIndex = 2
        Me.FilterClientButton.Text = "Cliente"
        Me.FilterClientButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FilterClientButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FilterDateButton
        '
        Me.FilterDateButton.Appearance = Appearance19
        Me.FilterDateButton.BackColor = System.Drawing.Color.Transparent
        Me.FilterDateButton.ConHover = True
        Me.FilterDateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FilterDateButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.FilterDateButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FilterDateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.FilterDateButton.Image = Nothing
        Me.FilterDateButton.Location = New System.Drawing.Point(81, 3)
        Me.FilterDateButton.Name = "ButtonFiltroFecha"
        Me.FilterDateButton.PressedAppearance = Appearance19
        Me.FilterDateButton.Size = New System.Drawing.Size(72, 44)
        Me.FilterDateButton.TabIndex = 1
        Me.FilterDateButton.Text = "Fecha"
        Me.FilterDateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FilterDateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FilterPlanningButton
        '
        Me.FilterPlanningButton.Appearance = Appearance20
        Me.FilterPlanningButton.BackColor = System.Drawing.Color.Transparent
        Me.FilterPlanningButton.ConHover = True
        Me.FilterPlanningButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FilterPlanningButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.FilterPlanningButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FilterPlanningButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.FilterPlanningButton.Image = Nothing
        Me.FilterPlanningButton.Location = New System.Drawing.Point(3, 3)
        Me.FilterPlanningButton.Name = "ButtonFiltroPlanning"
        Me.FilterPlanningButton.PressedAppearance = Appearance20
        Me.FilterPlanningButton.Size = New System.Drawing.Size(72, 44)
        Me.FilterPlanningButton.TabIndex = 0
        Me.FilterPlanningButton.Text = "Planning"
        Me.FilterPlanningButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FilterPlanningButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FilterFlowPanel
        '
        Me.FilterFlowPanel.AutoSize = True
        Me.FilterFlowPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FilterFlowPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilterFlowPanel.Controls.Add(Me.FilterPlanningButton)
        Me.FilterFlowPanel.Controls.Add(Me.FilterDateButton)
        Me.FilterFlowPanel.Controls.Add(Me.FilterClientButton)
        Me.FilterFlowPanel.Controls.Add(Me.FilterStartButton)
        Me.FilterFlowPanel.Controls.Add(Me.FilterEndButton)
        Me.FilterFlowPanel.Controls.Add(Me.FilterServiceButton)
        Me.FilterFlowPanel.Controls.Add(Me.FilterDescriptionButton)
        Me.FilterFlowPanel.Controls.Add(Me.FilterPhone1Button)
        Me.FilterFlowPanel.Controls.Add(Me.FilterMobileButton)
        Me.FilterFlowPanel.Location = New System.Drawing.Point(107, 114)
        Me.FilterFlowPanel.Name = "FlowLayoutPanel1"
        Me.FilterFlowPanel.Size = New System.Drawing.Size(758, 52)
        Me.FilterFlowPanel.TabIndex = 12
        '
        'FilterPhone1Button
        '
        Me.FilterPhone1Button.Appearance = Appearance21
        Me.FilterPhone1Button.BackColor = System.Drawing.Color.Transparent
        Me.FilterPhone1Button.ConHover = True
        Me.FilterPhone1Button.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FilterPhone1Button.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.FilterPhone1Button.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FilterPhone1Button.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.FilterPhone1Button.Image = Nothing
        Me.FilterPhone1Button.Location = New System.Drawing.Point(603, 3)
        Me.FilterPhone1Button.Name = "ButtonFiltroTelefono1"
        Me.FilterPhone1Button.PressedAppearance = Appearance21
        Me.FilterPhone1Button.Size = New System.Drawing.Size(72, 44)
        Me.FilterPhone1Button.TabIndex = 11
        Me.FilterPhone1Button.Text = "Tel. 1"
        Me.FilterPhone1Button.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FilterPhone1Button.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FilterMobileButton
        '
        Me.FilterMobileButton.Appearance = Appearance22
        Me.FilterMobileButton.BackColor = System.Drawing.Color.Transparent
        Me.FilterMobileButton.ConHover = True
        Me.FilterMobileButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FilterMobileButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.FilterMobileButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FilterMobileButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.FilterMobileButton.Image = Nothing
        Me.FilterMobileButton.Location = New System.Drawing.Point(681, 3)
        Me.FilterMobileButton.Name = "ButtonFiltroTelefonoMovil"
        Me.FilterMobileButton.PressedAppearance = Appearance22
        Me.FilterMobileButton.Size = New System.Drawing.Size(72, 44)
        Me.FilterMobileButton.TabIndex = 12
        Me.FilterMobileButton.Text = "Tel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Móvil"
        Me.FilterMobileButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FilterMobileButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'VisibleServiceButton
        '
        Me.VisibleServiceButton.Appearance = Appearance23
        Me.VisibleServiceButton.BackColor = System.Drawing.Color.Transparent
        Me.VisibleServiceButton.ConHover = True
        Me.VisibleServiceButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.VisibleServiceButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.VisibleServiceButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.VisibleServiceButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.VisibleServiceButton.Image = Nothing
        Me.VisibleServiceButton.Location = New System.Drawing.Point(393, 3)
        Me.VisibleServiceButton.Name = "ButtonvisibleServicio"
        Me.VisibleServiceButton.PressedAppearance = Appearance23
        Me.VisibleServiceButton.Size = New System.Drawing.Size(99, 44)
        Me.VisibleServiceButton.TabIndex = 5
        Me.VisibleServiceButton.Text = "Servicio" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Empleado"
        Me.VisibleServiceButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VisibleServiceButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'VisibleEndButton
        '
        Me.VisibleEndButton.Appearance = Appearance24
        Me.VisibleEndButton.BackColor = System.Drawing.Color.Transparent
        Me.VisibleEndButton.ConHover = True
        Me.VisibleEndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.VisibleEndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.VisibleEndButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.VisibleEndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.VisibleEndButton.Image = Nothing
        Me.VisibleEndButton.Location = New System.Drawing.Point(315, 3)
        Me.VisibleEndButton.Name = "ButtonVisibleFinal"
        Me.VisibleEndButton.PressedAppearance = Appearance24
        Me.VisibleEndButton.Size = New System.Drawing.Size(72, 44)
        Me.VisibleEndButton.TabIndex = 4
        Me.VisibleEndButton.Text = "Final"
        Me.VisibleEndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VisibleEndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'VisibleStartButton
        '
        Me.VisibleStartButton.Appearance = Appearance25
        Me.VisibleStartButton.BackColor = System.Drawing.Color.Transparent
        Me.VisibleStartButton.ConHover = True
        Me.VisibleStartButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.VisibleStartButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.VisibleStartButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.VisibleStartButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.VisibleStartButton.Image = Nothing
        Me.VisibleStartButton.Location = New System.Drawing.Point(237, 3)
        Me.VisibleStartButton.Name = "ButtonVisibleInicio"
        Me.VisibleStartButton.PressedAppearance = Appearance25
        Me.VisibleStartButton.Size = New System.Drawing.Size(72, 44)
        Me.VisibleStartButton.TabIndex = 3
        Me.VisibleStartButton.Text = "Inicio"
        Me.VisibleStartButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VisibleStartButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'VisibleDateButton
        '
        Me.VisibleDateButton.Appearance = Appearance26
        Me.VisibleDateButton.BackColor = System.Drawing.Color.Transparent
        Me.VisibleDateButton.ConHover = True
        Me.VisibleDateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.VisibleDateButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.VisibleDateButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.VisibleDateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.VisibleDateButton.Image = Nothing
        Me.VisibleDateButton.Location = New System.Drawing.Point(81, 3)
        Me.VisibleDateButton.Name = "ButtonVisibleFecha"
        Me.VisibleDateButton.PressedAppearance = Appearance26
        Me.VisibleDateButton.Size = New System.Drawing.Size(72, 44)
        Me.VisibleDateButton.TabIndex = 1
        Me.VisibleDateButton.Text = "Fecha"
        Me.VisibleDateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VisibleDateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'VisiblePlanningButton
        '
        Me.VisiblePlanningButton.Appearance = Appearance27
        Me.VisiblePlanningButton.BackColor = System.Drawing.Color.Transparent
        Me.VisiblePlanningButton.ConHover = True
        Me.VisiblePlanningButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.VisiblePlanningButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.VisiblePlanningButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.VisiblePlanningButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.VisiblePlanningButton.Image = Nothing
        Me.VisiblePlanningButton.Location = New System.Drawing.Point(3, 3)
        Me.VisiblePlanningButton.Name = "ButtonVisiblePlanning"
        Me.VisiblePlanningButton.PressedAppearance = Appearance27
        Me.VisiblePlanningButton.Size = New System.Drawing.Size(72, 44)
        Me.VisiblePlanningButton.TabIndex = 0
        Me.VisiblePlanningButton.Text = "Planning"
        Me.VisiblePlanningButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VisiblePlanningButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'VisibleFlowPanel
        '
        Me.VisibleFlowPanel.AutoSize = True
        Me.VisibleFlowPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.VisibleFlowPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VisibleFlowPanel.Controls.Add(Me.VisiblePlanningButton)
        Me.VisibleFlowPanel.Controls.Add(Me.VisibleDateButton)
        Me.VisibleFlowPanel.Controls.Add(Me.VisibleClientButton)
        Me.VisibleFlowPanel.Controls.Add(Me.VisibleStartButton)
        Me.VisibleFlowPanel.Controls.Add(Me.VisibleEndButton)
        Me.VisibleFlowPanel.Controls.Add(Me.VisibleServiceButton)
        Me.VisibleFlowPanel.Controls.Add(Me.VisibleDescriptionButton)
        Me.VisibleFlowPanel.Controls.Add(Me.VisiblePhone1Button)
        Me.VisibleFlowPanel.Controls.Add(Me.VisibleMobileButton)
        Me.VisibleFlowPanel.Location = New System.Drawing.Point(107, 3)
        Me.VisibleFlowPanel.Name = "FlowLayoutPanel2"
        Me.VisibleFlowPanel.Size = New System.Drawing.Size(758, 52)
        Me.VisibleFlowPanel.TabIndex = 11
        '
        'VisibleClientButton
        '
        Me.VisibleClientButton.Appearance = Appearance28
        Me.VisibleClientButton.BackColor = System.Drawing.Color.Transparent
        Me.VisibleClientButton.ConHover = True
        Me.VisibleClientButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.VisibleClientButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.VisibleClientButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.VisibleClientButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.VisibleClientButton.Image = Nothing
        Me.VisibleClientButton.Location = New System.Drawing.Point(159, 3)
        Me.VisibleClientButton.Name = "ButtonVisibleCliente"
        Me.VisibleClientButton.PressedAppearance = Appearance28
        Me.VisibleClientButton.Size = New System.Drawing.Size(72, 44)
        Me.VisibleClientButton.TabIndex = 7
        Me.VisibleClientButton.Text = "Cliente"
        Me.VisibleClientButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VisibleClientButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'VisibleDescriptionButton
        '
        Me.VisibleDescriptionButton.Appearance = Appearance29
        Me.VisibleDescriptionButton.BackColor = System.Drawing.Color.Transparent
        Me.VisibleDescriptionButton.ConHover = True
        Me.VisibleDescriptionButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.VisibleDescriptionButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.VisibleDescriptionButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.VisibleDescriptionButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.VisibleDescriptionButton.Image = Nothing
        Me.VisibleDescriptionButton.Location = New System.Drawing.Point(498, 3)
        Me.VisibleDescriptionButton.Name = "ButtonVisibleDescripcion"
        Me.VisibleDescriptionButton.PressedAppearance = Appearance29
        Me.VisibleDescriptionButton.Size = New System.Drawing.Size(99, 44)
        Me.VisibleDescriptionButton.TabIndex = 8
        Me.VisibleDescriptionButton.Text = "Descripción"
        Me.VisibleDescriptionButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VisibleDescriptionButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'VisiblePhone1Button
        '
        Me.VisiblePhone1Button.Appearance = Appearance30
        Me.VisiblePhone1Button.BackColor = System.Drawing.Color.Transparent
        Me.VisiblePhone1Button.ConHover = True
        Me.VisiblePhone1Button.DialogResult = System.Windows.Forms.DialogResult.None
        Me.VisiblePhone1Button.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.VisiblePhone1Button.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.VisiblePhone1Button.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.VisiblePhone1Button.Image = Nothing
        Me.VisiblePhone1Button.Location = New System.Drawing.Point(603, 3)
        Me.VisiblePhone1Button.Name = "ButtonVisibleTelefono1"
        Me.VisiblePhone1Button.PressedAppearance = Appearance30
        Me.VisiblePhone1Button.Size = New System.Drawing.Size(72, 44)
        Me.VisiblePhone1Button.TabIndex = 9
        Me.VisiblePhone1Button.Text = "Tel. 1"
        Me.VisiblePhone1Button.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VisiblePhone1Button.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'VisibleMobileButton
        '
        Me.VisibleMobileButton.Appearance = Appearance31
        Me.VisibleMobileButton.BackColor = System.Drawing.Color.Transparent
        Me.VisibleMobileButton.ConHover = True
        Me.VisibleMobileButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.VisibleMobileButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.VisibleMobileButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.VisibleMobileButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.VisibleMobileButton.Image = Nothing
        Me.VisibleMobileButton.Location = New System.Drawing.Point(681, 3)
        Me.VisibleMobileButton.Name = "ButtonVisibleTelefonoMovil"
        Me.VisibleMobileButton.PressedAppearance = Appearance31
        Me.VisibleMobileButton.Size = New System.Drawing.Size(72, 44)
        Me.VisibleMobileButton.TabIndex = 10
        Me.VisibleMobileButton.Text = "Tel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Móvil"
        Me.VisibleMobileButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VisibleMobileButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'VisibilityLabel
        '
        Me.VisibilityLabel.AutoSize = True
        Me.VisibilityLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VisibilityLabel.ForeColor = System.Drawing.Color.Black
        Me.VisibilityLabel.Location = New System.Drawing.Point(5, 16)
        Me.VisibilityLabel.Name = "Label1"
        Me.VisibilityLabel.Size = New System.Drawing.Size(88, 19)
        Me.VisibilityLabel.TabIndex = 12
        Me.VisibilityLabel.Text = "Visibilidad"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(5, 131)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 19)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Filtrado"
        '
        'GroupDescriptionButton
        '
        Me.GroupDescriptionButton.Appearance = Appearance32
        Me.GroupDescriptionButton.BackColor = System.Drawing.Color.Transparent
        Me.GroupDescriptionButton.ConHover = True
        Me.GroupDescriptionButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.GroupDescriptionButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.GroupDescriptionButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupDescriptionButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.GroupDescriptionButton.Image = Nothing
        Me.GroupDescriptionButton.Location = New System.Drawing.Point(498, 3)
        Me.GroupDescriptionButton.Name = "ButtonAgrupacionDescripcion"
        Me.GroupDescriptionButton.PressedAppearance = Appearance32
        Me.GroupDescriptionButton.Size = New System.Drawing.Size(99, 44)
        Me.GroupDescriptionButton.TabIndex = 6
        Me.GroupDescriptionButton.Text = "Descripción"
        Me.GroupDescriptionButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupDescriptionButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GroupServiceButton
        '
        Me.GroupServiceButton.Appearance = Appearance33
        Me.GroupServiceButton.BackColor = System.Drawing.Color.Transparent
        Me.GroupServiceButton.ConHover = True
        Me.GroupServiceButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.GroupServiceButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.GroupServiceButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupServiceButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.GroupServiceButton.Image = Nothing
        Me.GroupServiceButton.Location = New System.Drawing.Point(393, 3)
        Me.GroupServiceButton.Name = "ButtonAgrupacionServicio"
        Me.GroupServiceButton.PressedAppearance = Appearance33
        Me.GroupServiceButton.Size = New System.Drawing.Size(99, 44)
        Me.GroupServiceButton.TabIndex = 5
        Me.GroupServiceButton.Text = "Servicio" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Empleado"
        Me.GroupServiceButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupServiceButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GroupEndButton
        '
        Me.GroupEndButton.Appearance = Appearance34
        Me.GroupEndButton.BackColor = System.Drawing.Color.Transparent
        Me.GroupEndButton.ConHover = True
        Me.GroupEndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.GroupEndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.GroupEndButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupEndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.GroupEndButton.Image = Nothing
        Me.GroupEndButton.Location = New System.Drawing.Point(315, 3)
        Me.GroupEndButton.Name = "ButtonAgrupacionFinal"
        Me.GroupEndButton.PressedAppearance = Appearance34
        Me.GroupEndButton.Size = New System.Drawing.Size(72, 44)
        Me.GroupEndButton.TabIndex = 4
        Me.GroupEndButton.Text = "Final"
        Me.GroupEndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupEndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GroupStartButton
        '
        Me.GroupStartButton.Appearance = Appearance35
        Me.GroupStartButton.BackColor = System.Drawing.Color.Transparent
        Me.GroupStartButton.ConHover = True
        Me.GroupStartButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.GroupStartButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.GroupStartButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupStartButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.GroupStartButton.Image = Nothing
        Me.GroupStartButton.Location = New System.Drawing.Point(237, 3)
        Me.GroupStartButton.Name = "ButtonAgrupacionInicio"
        Me.GroupStartButton.PressedAppearance = Appearance35
        Me.GroupStartButton.Size = New System.Drawing.Size(72, 44)
        Me.GroupStartButton.TabIndex = 3
        Me.GroupStartButton.Text = "Inicio"
        Me.GroupStartButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupStartButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GroupClientButton
        '
        Me.GroupClientButton.Appearance = Appearance36
        Me.GroupClientButton.BackColor = System.Drawing.Color.Transparent
        Me.GroupClientButton.ConHover = True
        Me.GroupClientButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.GroupClientButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.GroupClientButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupClientButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.GroupClientButton.Image = Nothing
        Me.GroupClientButton.Location = New System.Drawing.Point(159, 3)
        Me.GroupClientButton.Name = "ButtonAgrupacionCliente"
        Me.GroupClientButton.PressedAppearance = Appearance36
        Me.GroupClientButton.Size = New System.Drawing.Size(72, 44)
        Me.GroupClientButton.TabIndex = 2
        Me.GroupClientButton.Text = "Cliente"
        Me.GroupClientButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupClientButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GroupDateButton
        '
        Me.GroupDateButton.Appearance = Appearance37
        Me.GroupDateButton.BackColor = System.Drawing.Color.Transparent
        Me.GroupDateButton.ConHover = True
        Me.GroupDateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.GroupDateButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.GroupDateButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupDateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.GroupDateButton.Image = Nothing
        Me.GroupDateButton.Location = New System.Drawing.Point(81, 3)
        Me.GroupDateButton.Name = "ButtonAgrupacionFecha"
        Me.GroupDateButton.PressedAppearance = Appearance37
        Me.GroupDateButton.Size = New System.Drawing.Size(72, 44)
        Me.GroupDateButton.TabIndex = 1
        Me.GroupDateButton.Text = "Fecha"
        Me.GroupDateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupDateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GroupPlanningButton
        '
        Me.GroupPlanningButton.Appearance = Appearance38
        Me.GroupPlanningButton.BackColor = System.Drawing.Color.Transparent
        Me.GroupPlanningButton.ConHover = True
        Me.GroupPlanningButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.GroupPlanningButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.GroupPlanningButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupPlanningButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.GroupPlanningButton.Image = Nothing
        Me.GroupPlanningButton.Location = New System.Drawing.Point(3, 3)
        Me.GroupPlanningButton.Name = "ButtonAgrupacionPlanning"
        Me.GroupPlanningButton.PressedAppearance = Appearance38
        Me.GroupPlanningButton.Size = New System.Drawing.Size(72, 44)
        Me.GroupPlanningButton.TabIndex = 0
        Me.GroupPlanningButton.Text = "Planning"
        Me.GroupPlanningButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupPlanningButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GroupFlowPanel
        '
        Me.GroupFlowPanel.AutoSize = True
        Me.GroupFlowPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupFlowPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GroupFlowPanel.Controls.Add(Me.GroupPlanningButton)
        Me.GroupFlowPanel.Controls.Add(Me.GroupDateButton)
        Me.GroupFlowPanel.Controls.Add(Me.GroupClientButton)
        Me.GroupFlowPanel.Controls.Add(Me.GroupStartButton)
        Me.GroupFlowPanel.Controls.Add(Me.GroupEndButton)
        Me.GroupFlowPanel.Controls.Add(Me.GroupServiceButton)
        Me.GroupFlowPanel.Controls.Add(Me.GroupDescriptionButton)
        Me.GroupFlowPanel.Controls.Add(Me.GroupPhone1Button)
        Me.GroupFlowPanel.Controls.Add(Me.GroupMobileButton)
        Me.GroupFlowPanel.Location = New System.Drawing.Point(107, 59)
        Me.GroupFlowPanel.Name = "FlowLayoutPanel3"
        Me.GroupFlowPanel.Size = New System.Drawing.Size(758, 52)
        Me.GroupFlowPanel.TabIndex = 20
        '
        'GroupPhone1Button
        '
        Me.GroupPhone1Button.Appearance = Appearance39
        Me.GroupPhone1Button.BackColor = System.Drawing.Color.Transparent
        Me.GroupPhone1Button.ConHover = True
        Me.GroupPhone1Button.DialogResult = System.Windows.Forms.DialogResult.None
        Me.GroupPhone1Button.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.GroupPhone1Button.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupPhone1Button.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.GroupPhone1Button.Image = Nothing
        Me.GroupPhone1Button.Location = New System.Drawing.Point(603, 3)
        Me.GroupPhone1Button.Name = "ButtonAgrupacionTelefono1"
        Me.GroupPhone1Button.PressedAppearance = Appearance39
        Me.GroupPhone1Button.Size = New System.Drawing.Size(72, 44)
        Me.GroupPhone1Button.TabIndex = 11
        Me.GroupPhone1Button.Text = "Tel. 1"
        Me.GroupPhone1Button.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupPhone1Button.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GroupMobileButton
        '
        Me.GroupMobileButton.Appearance = Appearance40
        Me.GroupMobileButton.BackColor = System.Drawing.Color.Transparent
        Me.GroupMobileButton.ConHover = True
        Me.GroupMobileButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.GroupMobileButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.GroupMobileButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupMobileButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.GroupMobileButton.Image = Nothing
        Me.GroupMobileButton.Location = New System.Drawing.Point(681, 3)
        Me.GroupMobileButton.Name = "ButtonAgrupacionTelefonoMovil"
        Me.GroupMobileButton.PressedAppearance = Appearance40
        Me.GroupMobileButton.Size = New System.Drawing.Size(72, 44)
        Me.GroupMobileButton.TabIndex = 12
        Me.GroupMobileButton.Text = "Tel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Móvil"
        Me.GroupMobileButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupMobileButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(5, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 19)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Agrupación"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(55, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 19)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Fecha Inicial"
        '
        'EndDateLabel
        '
        Me.EndDateLabel.AutoSize = True
        Me.EndDateLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateLabel.Location = New System.Drawing.Point(402, 10)
        Me.EndDateLabel.Name = "Label5"
        Me.EndDateLabel.Size = New System.Drawing.Size(97, 19)
        Me.EndDateLabel.TabIndex = 25
        Me.EndDateLabel.Text = "Fecha Final"
        '
        'EndDateEditor
        '
        Appearance41.BackColor = System.Drawing.Color.White
        Appearance41.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateEditor.Appearance = Appearance41
        Me.EndDateEditor.DataFilter = zFiltroGridFecha2
        Me.EndDateEditor.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.EndDateEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateEditor.Location = New System.Drawing.Point(503, 5)
        Me.EndDateEditor.Margin = New System.Windows.Forms.Padding(5)
        Me.EndDateEditor.Name = "TellaNoEditorFechaFinal"
        Me.EndDateEditor.ReadOnly = True
        Me.EndDateEditor.Size = New System.Drawing.Size(116, 31)
        Me.EndDateEditor.TabIndex = 24
        '
        'SearchStartDateButton
        '
        Me.SearchStartDateButton.Appearance = Appearance42
        Me.SearchStartDateButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchStartDateButton.ConHover = True
        Me.SearchStartDateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SearchStartDateButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.SearchStartDateButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchStartDateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SearchStartDateButton.Image = Nothing
        Me.SearchStartDateButton.Location = New System.Drawing.Point(285, 5)
        Me.SearchStartDateButton.Name = "ButtonBuscarFechaInicial"
        Me.SearchStartDateButton.PressedAppearance = Appearance42
        Me.SearchStartDateButton.Size = New System.Drawing.Size(51, 31)
        Me.SearchStartDateButton.TabIndex = 8
        Me.SearchStartDateButton.Text = "..."
        Me.SearchStartDateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SearchStartDateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SearchEndDateButton
        '
        Me.SearchEndDateButton.Appearance = Appearance43
        Me.SearchEndDateButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchEndDateButton.ConHover = True
        Me.SearchEndDateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SearchEndDateButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.SearchEndDateButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchEndDateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SearchEndDateButton.Image = Nothing
        Me.SearchEndDateButton.Location = New System.Drawing.Point(628, 5)
        Me.SearchEndDateButton.Name = "ButtonBuscarFechaFinal"
        Me.SearchEndDateButton.PressedAppearance = Appearance43
        Me.SearchEndDateButton.Size = New System.Drawing.Size(51, 31)
        Me.SearchEndDateButton.TabIndex = 26
        Me.SearchEndDateButton.Text = "..."
        Me.SearchEndDateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SearchEndDateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'MainPanel
        '
        Me.MainPanel.Controls.Add(Me.GridPanel)
        Me.MainPanel.Controls.Add(Me.AdvancedOptionsPanel)
        Me.MainPanel.Location = New System.Drawing.Point(-2, 40)
        Me.MainPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.MainPanel.Name = "Panel1"
        Me.MainPanel.Size = New System.Drawing.Size(1003, 607)
        Me.MainPanel.TabIndex = 27
        '
        'GridPanel
        '
        Me.GridPanel.Controls.Add(Me.PlanningCitasTellaNoGrid)
        Me.GridPanel.Controls.Add(Me.ScrollBottomButton)
        Me.GridPanel.Controls.Add(Me.ScrollDownButton)
        Me.GridPanel.Controls.Add(Me.ScrollUpButton)
        Me.GridPanel.Controls.Add(Me.ScrollTopButton)
        Me.GridPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridPanel.Location = New System.Drawing.Point(0, 174)
        Me.GridPanel.Name = "PanelGrid"
        Me.GridPanel.Size = New System.Drawing.Size(1003, 433)
        Me.GridPanel.TabIndex = 23
        '
        'AdvancedOptionsPanel
        '
        Me.AdvancedOptionsPanel.Controls.Add(Me.ResetFiltersButton)
        Me.AdvancedOptionsPanel.Controls.Add(Me.SaveDefaultViewButton)
        Me.AdvancedOptionsPanel.Controls.Add(Me.VisibilityLabel)
        Me.AdvancedOptionsPanel.Controls.Add(Me.Label3)
        Me.AdvancedOptionsPanel.Controls.Add(Me.FilterFlowPanel)
        Me.AdvancedOptionsPanel.Controls.Add(Me.GroupFlowPanel)
        Me.AdvancedOptionsPanel.Controls.Add(Me.VisibleFlowPanel)
        Me.AdvancedOptionsPanel.Controls.Add(Me.Label2)
        Me.AdvancedOptionsPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.AdvancedOptionsPanel.Location = New System.Drawing.Point(0, 0)
        Me.AdvancedOptionsPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.AdvancedOptionsPanel.Name = "PanelOpcionesAvanzadas"
        Me.AdvancedOptionsPanel.Size = New System.Drawing.Size(1003, 174)
        Me.AdvancedOptionsPanel.TabIndex = 22
        Me.AdvancedOptionsPanel.Visible = False
        '
        'ResetFiltersButton
        '
        Me.ResetFiltersButton.Appearance = Appearance44
        Me.ResetFiltersButton.BackColor = System.Drawing.Color.Transparent
        Me.ResetFiltersButton.ConHover = True
        Me.ResetFiltersButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ResetFiltersButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.ResetFiltersButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetFiltersButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ResetFiltersButton.Image = Nothing
        Me.ResetFiltersButton.Location = New System.Drawing.Point(872, 118)
        Me.ResetFiltersButton.Name = "ButtonInicializarFiltros"
        Me.ResetFiltersButton.PressedAppearance = Appearance44
        Me.ResetFiltersButton.Size = New System.Drawing.Size(122, 44)
        Me.ResetFiltersButton.TabIndex = 30
        Me.ResetFiltersButton.Text = "Inicializar"
        Me.ResetFiltersButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ResetFiltersButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SaveDefaultViewButton
        '
        Me.SaveDefaultViewButton.Appearance = Appearance45
        Me.SaveDefaultViewButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveDefaultViewButton.ConHover = True
        Me.SaveDefaultViewButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SaveDefaultViewButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.SaveDefaultViewButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveDefaultViewButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SaveDefaultViewButton.Image = Nothing
        Me.SaveDefaultViewButton.Location = New System.Drawing.Point(872, 7)
        Me.SaveDefaultViewButton.Name = "ButtonGuardarParametros"
        Me.SaveDefaultViewButton.PressedAppearance = Appearance45
        Me.SaveDefaultViewButton.Size = New System.Drawing.Size(122, 100)
        Me.SaveDefaultViewButton.TabIndex = 29
        Me.SaveDefaultViewButton.Text = "Guardar Visualización por Defecto "
        Me.SaveDefaultViewButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SaveDefaultViewButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AdvancedOptionsButton
        '
        Me.AdvancedOptionsButton.Appearance = Appearance46
        Me.AdvancedOptionsButton.BackColor = System.Drawing.Color.Transparent
        Me.AdvancedOptionsButton.ConHover = True
        Me.AdvancedOptionsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AdvancedOptionsButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.AdvancedOptionsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdvancedOptionsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AdvancedOptionsButton.Image = Nothing
        Me.AdvancedOptionsButton.Location = New System.Drawing.Point(784, 5)
        Me.AdvancedOptionsButton.Name = "ButtonOpcionesAvanzadas"
        Me.AdvancedOptionsButton.PressedAppearance = Appearance46
        Me.AdvancedOptionsButton.Size = New System.Drawing.Size(162, 31)
        Me.AdvancedOptionsButton.TabIndex = 28
        Me.AdvancedOptionsButton.Text = "Opciones Avanzadas"
        Me.AdvancedOptionsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AdvancedOptionsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance47
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(556, 10)
        Me.HelpButton.Name = "ButtonAyuda"
        Me.HelpButton.PressedAppearance = Appearance47
        Me.HelpButton.Size = New System.Drawing.Size(141, 40)
        Me.HelpButton.TabIndex = 31
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'SmsButton
        '
        Me.SmsButton.Appearance = Appearance48
        Me.SmsButton.BackColor = System.Drawing.Color.Transparent
        Me.SmsButton.ConHover = True
        Me.SmsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SmsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SmsButton.Image = Nothing
        Me.SmsButton.Location = New System.Drawing.Point(313, 10)
        Me.SmsButton.Name = "BtnSMS"
        Me.SmsButton.PressedAppearance = Appearance48
        Me.SmsButton.Size = New System.Drawing.Size(141, 40)
        Me.SmsButton.TabIndex = 32
        Me.SmsButton.Text = "SMS"
        Me.SmsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SmsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.Controls.Add(Me.Label4)
        Me.ContentPanel.Controls.Add(Me.StartDateEditor)
        Me.ContentPanel.Controls.Add(Me.AdvancedOptionsButton)
        Me.ContentPanel.Controls.Add(Me.SearchStartDateButton)
        Me.ContentPanel.Controls.Add(Me.MainPanel)
        Me.ContentPanel.Controls.Add(Me.EndDateEditor)
        Me.ContentPanel.Controls.Add(Me.SearchEndDateButton)
        Me.ContentPanel.Controls.Add(Me.EndDateLabel)
        Me.ContentPanel.Location = New System.Drawing.Point(6, 6)
        Me.ContentPanel.Name = "Panel2"
        Me.ContentPanel.Size = New System.Drawing.Size(1001, 648)
        Me.ContentPanel.TabIndex = 29
        '
        'AppointmentsQueryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1012, 722)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximumSize = New System.Drawing.Size(1024, 768)
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "FormPlanningConsultarCitas"
        Me.Text = "CONSULTA DE CITAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.PlanningDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlanningCitasBinding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlanningCitasTellaNoGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FilterFlowPanel.ResumeLayout(False)
        Me.VisibleFlowPanel.ResumeLayout(False)
        Me.GroupFlowPanel.ResumeLayout(False)
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        Me.GridPanel.ResumeLayout(False)
        Me.AdvancedOptionsPanel.ResumeLayout(False)
        Me.AdvancedOptionsPanel.PerformLayout()
        Me.ContentPanel.ResumeLayout(False)
        Me.ContentPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PlanningDataSet As CapaDatos.DsPlanning
    Friend WithEvents StartDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents PlanningCitasBinding As System.Windows.Forms.BindingSource
    Friend WithEvents GridPrintDocument As Infragistics.Win.UltraWinGrid.UltraGridPrintDocument
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollTopButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollBottomButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FilterDescriptionButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FilterServiceButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FilterEndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FilterStartButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FilterClientButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FilterDateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FilterPlanningButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FilterFlowPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents VisibleServiceButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VisibleEndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VisibleStartButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VisibleDateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VisiblePlanningButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VisibleFlowPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents VisibilityLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupDescriptionButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupServiceButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupEndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupStartButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupClientButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupDateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupPlanningButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupFlowPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents GroupPhone1Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupMobileButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VisibleClientButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VisibleMobileButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VisibleDescriptionButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VisiblePhone1Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FilterPhone1Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FilterMobileButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents EndDateLabel As System.Windows.Forms.Label
    Friend WithEvents EndDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents SearchStartDateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SearchEndDateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents AdvancedOptionsPanel As System.Windows.Forms.Panel
    Friend WithEvents AdvancedOptionsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ResetFiltersButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SaveDefaultViewButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SmsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents PlanningCitasTellaNoGrid As CapaUtil.TellaNoGrid
End Class
