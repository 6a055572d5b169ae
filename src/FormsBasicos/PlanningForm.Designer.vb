<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlanningForm
    Inherits CapaUtil.zFormBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Servicio_Empleado")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueo_1")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueo_2")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueo_3")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueo_4")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueo_5")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueo_6")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueo_7")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueo_8")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueo_9")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueo_10")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueo_11")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueo_12")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueo_13")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueo_14")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueo_15")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueo_16")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueo_17")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueo_18")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueo_19")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueo_20")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Planning_Servicios_Empleados_CalendarioBloqueos_Planning_Servicios_Empleados")
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Planning_Servicios_Empleados_CalendarioBloqueos_Planning_Servicios_Empleados", 0)
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubLinea")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Inicial")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Final")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Motivo")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ServicesGrid = New CapaUtil.TellaNoGrid()
        Me.ScheduleGrid = New CapaUtil.TellaNoGrid()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ServiciosVisiblesLabel = New System.Windows.Forms.Label()
        Me.ServicesVisibleEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.HorariosVisiblesLabel = New System.Windows.Forms.Label()
        Me.HorariosVisiblesTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.UltraTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PlanningDataSet = New CapaDatos.DsPlanning()
        Me.PlanningSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ScheduleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ServicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.ServicesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScheduleGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ServicesVisibleEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HorariosVisiblesTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl.SuspendLayout()
        Me.UltraTabSharedControlsPage1.SuspendLayout()
        CType(Me.PlanningDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlanningSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScheduleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.UltraTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(915, 600)
        Me.PanelPpal.Controls.SetChildIndex(Me.UltraTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.Label2)
        Me.UltraTabPageControl1.Controls.Add(Me.Label1)
        Me.UltraTabPageControl1.Controls.Add(Me.ServicesGrid)
        Me.UltraTabPageControl1.Controls.Add(Me.ScheduleGrid)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(898, 510)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(224, 116)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(132, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Servicios / Empleados"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(27, 116)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Horario"
        '
        'ServicesGrid
        '
        Me.ServicesGrid.ArribaAbajo = False
        Me.ServicesGrid.AsignarLayoutEdicion = True
        Me.ServicesGrid.AsignarLayoutLectura = False
        Me.ServicesGrid.BloquearEdicion = False
        Me.ServicesGrid.DataSource = Me.ServicesBindingSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ServicesGrid.DisplayLayout.Appearance = Appearance1
        UltraGridColumn9.Header.VisiblePosition = 0
        UltraGridColumn10.Header.VisiblePosition = 1
        UltraGridColumn11.Header.VisiblePosition = 2
        UltraGridColumn12.Header.VisiblePosition = 3
        UltraGridColumn13.Header.VisiblePosition = 4
        UltraGridColumn14.Header.VisiblePosition = 5
        UltraGridColumn15.Header.VisiblePosition = 6
        UltraGridColumn16.Header.VisiblePosition = 7
        UltraGridColumn17.Header.VisiblePosition = 8
        UltraGridColumn18.Header.VisiblePosition = 9
        UltraGridColumn19.Header.VisiblePosition = 10
        UltraGridColumn20.Header.VisiblePosition = 11
        UltraGridColumn21.Header.VisiblePosition = 12
        UltraGridColumn22.Header.VisiblePosition = 13
        UltraGridColumn23.Header.VisiblePosition = 14
        UltraGridColumn24.Header.VisiblePosition = 15
        UltraGridColumn25.Header.VisiblePosition = 16
        UltraGridColumn26.Header.VisiblePosition = 17
        UltraGridColumn27.Header.VisiblePosition = 18
        UltraGridColumn28.Header.VisiblePosition = 19
        UltraGridColumn29.Header.VisiblePosition = 20
        UltraGridColumn30.Header.VisiblePosition = 21
        UltraGridColumn31.Header.VisiblePosition = 22
        UltraGridColumn32.Header.VisiblePosition = 23
        UltraGridColumn33.Header.VisiblePosition = 24
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33})
        UltraGridColumn34.Header.VisiblePosition = 0
        UltraGridColumn35.Header.VisiblePosition = 1
        UltraGridColumn36.Header.VisiblePosition = 2
        UltraGridColumn37.Header.VisiblePosition = 3
        UltraGridColumn38.Header.VisiblePosition = 4
        UltraGridColumn39.Header.VisiblePosition = 5
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39})
        Me.ServicesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.ServicesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.ServicesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ServicesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.ServicesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Me.ServicesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ServicesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ServicesGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.ServicesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ServicesGrid.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ServicesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance10
        Me.ServicesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.ServicesGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServicesGrid.Location = New System.Drawing.Point(217, 134)
        Me.ServicesGrid.Name = "GridPlanning_Servicios_Empleados"
        Me.ServicesGrid.Size = New System.Drawing.Size(652, 359)
        Me.ServicesGrid.TabIndex = 2
        '
        'ScheduleGrid
        '
        Me.ScheduleGrid.ArribaAbajo = False
        Me.ScheduleGrid.AsignarLayoutEdicion = True
        Me.ScheduleGrid.AsignarLayoutLectura = False
        Me.ScheduleGrid.BloquearEdicion = False
        Me.ScheduleGrid.DataSource = Me.ScheduleBindingSource
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ScheduleGrid.DisplayLayout.Appearance = Appearance11
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        Me.ScheduleGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.ScheduleGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ScheduleGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance12.ForeColor = System.Drawing.Color.Black
        Me.ScheduleGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ScheduleGrid.DisplayLayout.Override.FixedRowAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ScheduleGrid.DisplayLayout.Override.HeaderAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.ScheduleGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ScheduleGrid.DisplayLayout.Override.RowAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ScheduleGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance17
        Appearance18.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance20
        Me.ScheduleGrid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.ScheduleGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScheduleGrid.Location = New System.Drawing.Point(18, 134)
        Me.ScheduleGrid.Name = "GridPlanning_Horario"
        Me.ScheduleGrid.Size = New System.Drawing.Size(186, 359)
        Me.ScheduleGrid.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.ServiciosVisiblesLabel)
        Me.GroupBox1.Controls.Add(Me.ServicesVisibleEditor)
        Me.GroupBox1.Controls.Add(Me.HorariosVisiblesLabel)
        Me.GroupBox1.Controls.Add(Me.HorariosVisiblesTellaNoEditorNumerico)
        Me.GroupBox1.Controls.Add(Me.Descripcion)
        Me.GroupBox1.Controls.Add(Me.Codigo)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.DescripcionLabel)
        Me.GroupBox1.Controls.Add(Me.CodigoLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(18, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(851, 90)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'ServiciosVisiblesLabel
        '
        Me.ServiciosVisiblesLabel.AutoSize = True
        Me.ServiciosVisiblesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiciosVisiblesLabel.Location = New System.Drawing.Point(565, 57)
        Me.ServiciosVisiblesLabel.Name = "ServiciosVisiblesLabel"
        Me.ServiciosVisiblesLabel.Size = New System.Drawing.Size(180, 15)
        Me.ServiciosVisiblesLabel.TabIndex = 405
        Me.ServiciosVisiblesLabel.Text = "Servicios / Empleados Visibles"
        '
        'ServicesVisibleEditor
        '
        Me.ServicesVisibleEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PlanningSource, "ServiciosVisibles", True))
        Me.ServicesVisibleEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServicesVisibleEditor.Location = New System.Drawing.Point(751, 53)
        Me.ServicesVisibleEditor.Name = "ServiciosVisiblesTellaNoEditorNumerico"
        Me.ServicesVisibleEditor.Size = New System.Drawing.Size(34, 22)
        Me.ServicesVisibleEditor.TabIndex = 406
        Me.ServicesVisibleEditor.Value = Nothing
        '
        'HorariosVisiblesLabel
        '
        Me.HorariosVisiblesLabel.AutoSize = True
        Me.HorariosVisiblesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HorariosVisiblesLabel.Location = New System.Drawing.Point(386, 57)
        Me.HorariosVisiblesLabel.Name = "HorariosVisiblesLabel"
        Me.HorariosVisiblesLabel.Size = New System.Drawing.Size(104, 15)
        Me.HorariosVisiblesLabel.TabIndex = 404
        Me.HorariosVisiblesLabel.Text = "Horarios Visibles"
        '
        'HorariosVisiblesTellaNoEditorNumerico
        '
        Me.HorariosVisiblesTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PlanningSource, "HorariosVisibles", True))
        Me.HorariosVisiblesTellaNoEditorNumerico.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HorariosVisiblesTellaNoEditorNumerico.Location = New System.Drawing.Point(514, 53)
        Me.HorariosVisiblesTellaNoEditorNumerico.Name = "HorariosVisiblesTellaNoEditorNumerico"
        Me.HorariosVisiblesTellaNoEditorNumerico.Size = New System.Drawing.Size(37, 22)
        Me.HorariosVisiblesTellaNoEditorNumerico.TabIndex = 405
        Me.HorariosVisiblesTellaNoEditorNumerico.Value = Nothing
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PlanningSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(389, 26)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(396, 22)
        Me.Descripcion.TabIndex = 404
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PlanningSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(118, 26)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(55, 22)
        Me.Codigo.TabIndex = 403
        Me.Codigo.Value = Nothing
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(183, 26)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 402
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(308, 29)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionLabel.TabIndex = 2
        Me.DescripcionLabel.Text = "Descripción"
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(66, 29)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 0
        Me.CodigoLabel.Text = "Código"
        '
        'UltraTabControl
        '
        Appearance21.BackColor = System.Drawing.Color.White
        Me.UltraTabControl.ActiveTabAppearance = Appearance21
        Me.UltraTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance22.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance22.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance22.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance22.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance22.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraTabControl.Appearance = Appearance22
        Appearance23.BackColor = System.Drawing.Color.White
        Appearance23.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraTabControl.ClientAreaAppearance = Appearance23
        Me.UltraTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl.Location = New System.Drawing.Point(7, 47)
        Me.UltraTabControl.Name = "UltraTabControl1"
        Me.UltraTabControl.SharedControls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1})
        Me.UltraTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl.Size = New System.Drawing.Size(902, 536)
        Me.UltraTabControl.TabIndex = 32
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.UltraTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.UltraTabControl.TabStop = False
        Me.UltraTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Controls.Add(Me.GroupBox1)
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(898, 510)
        '
        'PlanningDataSet
        '
        Me.PlanningDataSet.DataSetName = "DsPlanning"
        Me.PlanningDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PlanningSource
        '
        Me.PlanningSource.DataMember = "Planning"
        Me.PlanningSource.DataSource = Me.PlanningDataSet
        '
        'ScheduleBindingSource
        '
        Me.ScheduleBindingSource.DataMember = "FK_Planning_Horario_Planning"
        Me.ScheduleBindingSource.DataSource = Me.PlanningSource
        '
        'ServicesBindingSource
        '
        Me.ServicesBindingSource.DataMember = "FK_Planning_Servicios_Empleados_Planning"
        Me.ServicesBindingSource.DataSource = Me.PlanningSource
        '
        'PlanningForm
        '
        Me.ClientSize = New System.Drawing.Size(915, 600)
        Me.Name = "FormPlanning"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.ServicesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScheduleGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ServicesVisibleEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HorariosVisiblesTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl.ResumeLayout(False)
        Me.UltraTabSharedControlsPage1.ResumeLayout(False)
        CType(Me.PlanningDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlanningSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScheduleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UltraTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ServicesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ScheduleGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ServicesVisibleEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents HorariosVisiblesTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents DescripcionLabel As Label
    Friend WithEvents CodigoLabel As Label
    Friend WithEvents ServiciosVisiblesLabel As Label
    Friend WithEvents HorariosVisiblesLabel As Label
    Friend WithEvents PlanningSource As BindingSource
    Friend WithEvents PlanningDataSet As CapaDatos.DsPlanning
    Friend WithEvents ScheduleBindingSource As BindingSource
    Friend WithEvents ServicesBindingSource As BindingSource
End Class
