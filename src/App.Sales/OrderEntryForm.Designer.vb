Partial Public Class OrderEntryForm
    Inherits CapaUtil.FormBaseVisual

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Proporcion")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Turno")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("EncargosRapidos_Cabecera", -1)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Encargo")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Creacion")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Minutos")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora_Encargo")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_EncargosRapidos_Lineas_EncargosRapidos_Cabecera")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_EncargosRapidos_Lineas_EncargosRapidos_Cabecera", 0)
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Proporcion")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Turno")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DtResumenEntregas", -1)
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uni")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DtControlUnidades", -1)
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UniEncargos")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UniVenta")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UniInicial")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quedan")
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.FirstTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.ThirdListBox = New System.Windows.Forms.ListBox
        Me.SecondListBox = New System.Windows.Forms.ListBox
        Me.FirstListBox = New System.Windows.Forms.ListBox
        Me.FourthListBox = New System.Windows.Forms.ListBox
        Me.ContentPanel = New System.Windows.Forms.Panel
        Me.FocuslessButtonFourth = New CapaUtil.TellaNoBotonSinFoco
        Me.FocuslessButtonFifth = New CapaUtil.TellaNoBotonSinFoco
        Me.FocuslessButtonFirst = New CapaUtil.TellaNoBotonSinFoco
        Me.FocuslessButtonSecond = New CapaUtil.TellaNoBotonSinFoco
        Me.HeaderPanel = New System.Windows.Forms.Panel
        Me.FocuslessButtonTwentySixth = New CapaUtil.TellaNoBotonSinFoco
        Me.ClickButtonSecond = New CapaUtil.TellaNoBotonClick
        Me.FormattedLabelThird = New CapaUtil.TellaNoLabelFormat
        Me.FormattedLabelFourth = New CapaUtil.TellaNoLabelFormat
        Me.FocuslessButtonThird = New CapaUtil.TellaNoBotonSinFoco
        Me.ClickButtonThird = New CapaUtil.TellaNoBotonClick
        Me.FormattedLabelFifth = New CapaUtil.TellaNoLabelFormat
        Me.ClickButtonFourth = New CapaUtil.TellaNoBotonClick
        Me.Label6 = New System.Windows.Forms.Label
        Me.ClickButtonFifth = New CapaUtil.TellaNoBotonClick
        Me.FormattedLabelSixth = New CapaUtil.TellaNoLabelFormat
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.ClickButtonFirst = New CapaUtil.TellaNoBotonClick
        Me.FormattedLabelFirst = New CapaUtil.TellaNoLabelFormat
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.FooterPanel = New System.Windows.Forms.Panel
        Me.SummaryPanel = New System.Windows.Forms.Panel
        Me.InfoLabelTwo = New System.Windows.Forms.Label
        Me.FormattedLabelSecond = New CapaUtil.TellaNoLabelFormat
        Me.InfoLabelOne = New System.Windows.Forms.Label
        Me.FocuslessButtonSixth = New CapaUtil.TellaNoBotonSinFoco
        Me.FocuslessButtonSeventh = New CapaUtil.TellaNoBotonSinFoco
        Me.FocuslessButtonEighth = New CapaUtil.TellaNoBotonSinFoco
        Me.FocuslessButtonNinth = New CapaUtil.TellaNoBotonSinFoco
        Me.GridLineas = New CapaUtil.TellaNoGrid
        Me.ItemsBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.ChargesBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.ChargesDataSet = New CapaDatos.DsEncargosRapidos
        Me.GridCabeceras = New CapaUtil.TellaNoGrid
        Me.FocuslessButtonTenth = New CapaUtil.TellaNoBotonSinFoco
        Me.FocuslessButtonEleventh = New CapaUtil.TellaNoBotonSinFoco
        Me.FocuslessButtonTwelfth = New CapaUtil.TellaNoBotonSinFoco
        Me.FocuslessButtonThirteenth = New CapaUtil.TellaNoBotonSinFoco
        Me.DetailPanel = New System.Windows.Forms.Panel
        Me.InfoLabelThree = New System.Windows.Forms.Label
        Me.TactileKeyboardHost = New CapaUtil.zTecladoTactil
        Me.InputTextBox = New System.Windows.Forms.TextBox
        Me.SecondTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.EighthListBox = New System.Windows.Forms.ListBox
        Me.FifthListBox = New System.Windows.Forms.ListBox
        Me.SixthListBox = New System.Windows.Forms.ListBox
        Me.SeventhListBox = New System.Windows.Forms.ListBox
        Me.ToolbarPanel = New System.Windows.Forms.Panel
        Me.FocuslessButtonTwentySeventh = New CapaUtil.TellaNoBotonSinFoco
        Me.FocuslessButtonFifteenth = New CapaUtil.TellaNoBotonSinFoco
        Me.GridCantidad = New CapaUtil.TellaNoGrid
        Me.ResultsBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.FocuslessButtonSixteenth = New CapaUtil.TellaNoBotonSinFoco
        Me.FocuslessButtonNineteenth = New CapaUtil.TellaNoBotonSinFoco
        Me.FocuslessButtonEighteenth = New CapaUtil.TellaNoBotonSinFoco
        Me.FocuslessButtonSeventeenth = New CapaUtil.TellaNoBotonSinFoco
        Me.FilterPanel = New System.Windows.Forms.Panel
        Me.ClickButtonSixth = New CapaUtil.TellaNoBotonClick
        Me.FormattedLabelSeventh = New CapaUtil.TellaNoLabelFormat
        Me.FormattedLabelEighth = New CapaUtil.TellaNoLabelFormat
        Me.FocuslessButtonFourteenth = New CapaUtil.TellaNoBotonSinFoco
        Me.ClickButtonSeventh = New CapaUtil.TellaNoBotonClick
        Me.FormattedLabelNinth = New CapaUtil.TellaNoLabelFormat
        Me.ClickButtonEighth = New CapaUtil.TellaNoBotonClick
        Me.Label2 = New System.Windows.Forms.Label
        Me.ClickButtonNinth = New CapaUtil.TellaNoBotonClick
        Me.FormattedLabelTenth = New CapaUtil.TellaNoLabelFormat
        Me.InfoLabelFour = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ClickButtonTenth = New CapaUtil.TellaNoBotonClick
        Me.FormattedLabelEleventh = New CapaUtil.TellaNoLabelFormat
        Me.InfoLabelFive = New System.Windows.Forms.Label
        Me.ThirdTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.ButtonPanel = New System.Windows.Forms.Panel
        Me.FocuslessButtonTwentieth = New CapaUtil.TellaNoBotonSinFoco
        Me.FocuslessButtonTwentyFirst = New CapaUtil.TellaNoBotonSinFoco
        Me.GridControl = New CapaUtil.TellaNoGrid
        Me.DetailBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.FocuslessButtonTwentySecond = New CapaUtil.TellaNoBotonSinFoco
        Me.FocuslessButtonTwentyThird = New CapaUtil.TellaNoBotonSinFoco
        Me.FocuslessButtonTwentyFourth = New CapaUtil.TellaNoBotonSinFoco
        Me.FocuslessButtonTwentyFifth = New CapaUtil.TellaNoBotonSinFoco
        Me.TabStrip = New CapaUtil.TellaNoPestanya
        Me.SharedTabControlsPage = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.PanelPpal.SuspendLayout()
        Me.FirstTabPage.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.HeaderPanel.SuspendLayout()
        Me.FooterPanel.SuspendLayout()
        Me.SummaryPanel.SuspendLayout()
        CType(Me.GridLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChargesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChargesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridCabeceras, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DetailPanel.SuspendLayout()
        Me.SecondTabPage.SuspendLayout()
        Me.ToolbarPanel.SuspendLayout()
        CType(Me.GridCantidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FilterPanel.SuspendLayout()
        Me.ThirdTabPage.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        CType(Me.GridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabStrip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TabStrip)
        Me.PanelPpal.Size = New System.Drawing.Size(1015, 730)
        '
        'FirstTabPage
        '
        Me.FirstTabPage.Controls.Add(Me.ThirdListBox)
        Me.FirstTabPage.Controls.Add(Me.SecondListBox)
        Me.FirstTabPage.Controls.Add(Me.FirstListBox)
        Me.FirstTabPage.Controls.Add(Me.FourthListBox)
        Me.FirstTabPage.Controls.Add(Me.ContentPanel)
        Me.FirstTabPage.Controls.Add(Me.HeaderPanel)
        Me.FirstTabPage.Controls.Add(Me.FooterPanel)
        Me.FirstTabPage.Controls.Add(Me.DetailPanel)
        Me.FirstTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.FirstTabPage.Name = "UltraTabPageControl1"
        Me.FirstTabPage.Size = New System.Drawing.Size(1003, 706)
        '
        'ThirdListBox
        '
        Me.ThirdListBox.BackColor = System.Drawing.Color.White
        Me.ThirdListBox.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdListBox.ForeColor = System.Drawing.Color.Maroon
        Me.ThirdListBox.FormattingEnabled = True
        Me.ThirdListBox.HorizontalExtent = 50
        Me.ThirdListBox.ItemHeight = 37
        Me.ThirdListBox.Location = New System.Drawing.Point(526, 96)
        Me.ThirdListBox.Margin = New System.Windows.Forms.Padding(10)
        Me.ThirdListBox.Name = "ListaHorasFin"
        Me.ThirdListBox.Size = New System.Drawing.Size(79, 263)
        Me.ThirdListBox.TabIndex = 179
        Me.ThirdListBox.Visible = False
        '
        'SecondListBox
        '
        Me.SecondListBox.BackColor = System.Drawing.Color.White
        Me.SecondListBox.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondListBox.ForeColor = System.Drawing.Color.Maroon
        Me.SecondListBox.FormattingEnabled = True
        Me.SecondListBox.HorizontalExtent = 50
        Me.SecondListBox.ItemHeight = 37
        Me.SecondListBox.Location = New System.Drawing.Point(118, 96)
        Me.SecondListBox.Margin = New System.Windows.Forms.Padding(10)
        Me.SecondListBox.Name = "ListaHorasIni"
        Me.SecondListBox.Size = New System.Drawing.Size(79, 263)
        Me.SecondListBox.TabIndex = 178
        Me.SecondListBox.Visible = False
        '
        'FirstListBox
        '
        Me.FirstListBox.BackColor = System.Drawing.Color.White
        Me.FirstListBox.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstListBox.ForeColor = System.Drawing.Color.Maroon
        Me.FirstListBox.FormattingEnabled = True
        Me.FirstListBox.HorizontalExtent = 50
        Me.FirstListBox.ItemHeight = 37
        Me.FirstListBox.Location = New System.Drawing.Point(231, 95)
        Me.FirstListBox.Margin = New System.Windows.Forms.Padding(10)
        Me.FirstListBox.Name = "ListaMinutIni"
        Me.FirstListBox.Size = New System.Drawing.Size(79, 226)
        Me.FirstListBox.TabIndex = 177
        Me.FirstListBox.Visible = False
        '
        'FourthListBox
        '
        Me.FourthListBox.BackColor = System.Drawing.Color.White
        Me.FourthListBox.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthListBox.ForeColor = System.Drawing.Color.Maroon
        Me.FourthListBox.FormattingEnabled = True
        Me.FourthListBox.HorizontalExtent = 50
        Me.FourthListBox.ItemHeight = 37
        Me.FourthListBox.Location = New System.Drawing.Point(634, 96)
        Me.FourthListBox.Margin = New System.Windows.Forms.Padding(10)
        Me.FourthListBox.Name = "ListaMinutFin"
        Me.FourthListBox.Size = New System.Drawing.Size(79, 263)
        Me.FourthListBox.TabIndex = 180
        Me.FourthListBox.Visible = False
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Controls.Add(Me.FocuslessButtonFourth)
        Me.ContentPanel.Controls.Add(Me.FocuslessButtonFifth)
        Me.ContentPanel.Controls.Add(Me.FocuslessButtonFirst)
        Me.ContentPanel.Controls.Add(Me.FocuslessButtonSecond)
        Me.ContentPanel.Location = New System.Drawing.Point(805, 437)
        Me.ContentPanel.Name = "Panel5"
        Me.ContentPanel.Size = New System.Drawing.Size(190, 263)
        Me.ContentPanel.TabIndex = 71
        '
        'FocuslessButtonFourth
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonFourth.Appearance = Appearance1
        Me.FocuslessButtonFourth.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonFourth.ConHover = True
        Me.FocuslessButtonFourth.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonFourth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonFourth.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.FocuslessButtonFourth.Image = Nothing
        Me.FocuslessButtonFourth.Location = New System.Drawing.Point(16, 82)
        Me.FocuslessButtonFourth.Name = "BtnBorrarEncargo"
        Me.FocuslessButtonFourth.PressedAppearance = Appearance1
        Me.FocuslessButtonFourth.Size = New System.Drawing.Size(159, 44)
        Me.FocuslessButtonFourth.TabIndex = 70
        Me.FocuslessButtonFourth.Text = "Borrar Encargo"
        Me.FocuslessButtonFourth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonFourth.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FocuslessButtonFifth
        '
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonFifth.Appearance = Appearance2
        Me.FocuslessButtonFifth.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonFifth.ConHover = True
        Me.FocuslessButtonFifth.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonFifth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonFifth.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.FocuslessButtonFifth.Image = Nothing
        Me.FocuslessButtonFifth.Location = New System.Drawing.Point(16, 142)
        Me.FocuslessButtonFifth.Name = "BtnBorrarEncargos"
        Me.FocuslessButtonFifth.PressedAppearance = Appearance2
        Me.FocuslessButtonFifth.Size = New System.Drawing.Size(159, 44)
        Me.FocuslessButtonFifth.TabIndex = 178
        Me.FocuslessButtonFifth.Text = "Borrar Encargos"
        Me.FocuslessButtonFifth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonFifth.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FocuslessButtonFirst
        '
        Appearance3.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonFirst.Appearance = Appearance3
        Me.FocuslessButtonFirst.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonFirst.ConHover = True
        Me.FocuslessButtonFirst.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonFirst.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.FocuslessButtonFirst.Image = Nothing
        Me.FocuslessButtonFirst.Location = New System.Drawing.Point(16, 21)
        Me.FocuslessButtonFirst.Name = "BtnSeleccionar"
        Me.FocuslessButtonFirst.PressedAppearance = Appearance3
        Me.FocuslessButtonFirst.Size = New System.Drawing.Size(159, 44)
        Me.FocuslessButtonFirst.TabIndex = 70
        Me.FocuslessButtonFirst.Text = "PASAR A COMANDA"
        Me.FocuslessButtonFirst.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonFirst.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FocuslessButtonSecond
        '
        Appearance4.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonSecond.Appearance = Appearance4
        Me.FocuslessButtonSecond.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonSecond.ConHover = True
        Me.FocuslessButtonSecond.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonSecond.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonSecond.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.FocuslessButtonSecond.Image = Nothing
        Me.FocuslessButtonSecond.Location = New System.Drawing.Point(16, 202)
        Me.FocuslessButtonSecond.Name = "BtnSalir"
        Me.FocuslessButtonSecond.PressedAppearance = Appearance4
        Me.FocuslessButtonSecond.Size = New System.Drawing.Size(159, 44)
        Me.FocuslessButtonSecond.TabIndex = 68
        Me.FocuslessButtonSecond.Text = "SALIR"
        Me.FocuslessButtonSecond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonSecond.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'HeaderPanel
        '
        Me.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.HeaderPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HeaderPanel.Controls.Add(Me.FocuslessButtonTwentySixth)
        Me.HeaderPanel.Controls.Add(Me.ClickButtonSecond)
        Me.HeaderPanel.Controls.Add(Me.FormattedLabelThird)
        Me.HeaderPanel.Controls.Add(Me.FormattedLabelFourth)
        Me.HeaderPanel.Controls.Add(Me.FocuslessButtonThird)
        Me.HeaderPanel.Controls.Add(Me.ClickButtonThird)
        Me.HeaderPanel.Controls.Add(Me.FormattedLabelFifth)
        Me.HeaderPanel.Controls.Add(Me.ClickButtonFourth)
        Me.HeaderPanel.Controls.Add(Me.Label6)
        Me.HeaderPanel.Controls.Add(Me.ClickButtonFifth)
        Me.HeaderPanel.Controls.Add(Me.FormattedLabelSixth)
        Me.HeaderPanel.Controls.Add(Me.Label3)
        Me.HeaderPanel.Controls.Add(Me.Label4)
        Me.HeaderPanel.Controls.Add(Me.ClickButtonFirst)
        Me.HeaderPanel.Controls.Add(Me.FormattedLabelFirst)
        Me.HeaderPanel.Controls.Add(Me.StatusLabel)
        Me.HeaderPanel.Location = New System.Drawing.Point(7, 8)
        Me.HeaderPanel.Name = "Panel1"
        Me.HeaderPanel.Size = New System.Drawing.Size(987, 91)
        Me.HeaderPanel.TabIndex = 25
        '
        'FocuslessButtonTwentySixth
        '
        Appearance5.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonTwentySixth.Appearance = Appearance5
        Me.FocuslessButtonTwentySixth.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonTwentySixth.ConHover = True
        Me.FocuslessButtonTwentySixth.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonTwentySixth.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FocuslessButtonTwentySixth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonTwentySixth.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.FocuslessButtonTwentySixth.Image = Nothing
        Me.FocuslessButtonTwentySixth.Location = New System.Drawing.Point(597, 12)
        Me.FocuslessButtonTwentySixth.Name = "BtnImprimir"
        Me.FocuslessButtonTwentySixth.PressedAppearance = Appearance5
        Me.FocuslessButtonTwentySixth.Size = New System.Drawing.Size(131, 26)
        Me.FocuslessButtonTwentySixth.TabIndex = 189
        Me.FocuslessButtonTwentySixth.Text = "Imprimir"
        Me.FocuslessButtonTwentySixth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonTwentySixth.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ClickButtonSecond
        '
        Me.ClickButtonSecond.BackColor = System.Drawing.Color.Transparent
        Me.ClickButtonSecond.CausesValidation = False
        Me.ClickButtonSecond.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButtonSecond.Location = New System.Drawing.Point(683, 61)
        Me.ClickButtonSecond.Name = "BtnMinutFin"
        Me.ClickButtonSecond.Size = New System.Drawing.Size(45, 22)
        Me.ClickButtonSecond.TabIndex = 188
        Me.ClickButtonSecond.TabStop = False
        Me.ClickButtonSecond.Text = ". . ."
        Me.ClickButtonSecond.UseVisualStyleBackColor = False
        '
        'FormattedLabelThird
        '
        Me.FormattedLabelThird.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FormattedLabelThird.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FormattedLabelThird.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormattedLabelThird.Location = New System.Drawing.Point(626, 61)
        Me.FormattedLabelThird.Name = "MinutosFinal"
        Me.FormattedLabelThird.Size = New System.Drawing.Size(51, 22)
        Me.FormattedLabelThird.TabIndex = 187
        Me.FormattedLabelThird.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FormattedLabelThird.Value = Nothing
        Me.FormattedLabelThird.VerFechaLimite = New Date(CType(0, Long))
        '
        'FormattedLabelFourth
        '
        Me.FormattedLabelFourth.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FormattedLabelFourth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FormattedLabelFourth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormattedLabelFourth.Location = New System.Drawing.Point(518, 61)
        Me.FormattedLabelFourth.Name = "HoraFinal"
        Me.FormattedLabelFourth.Size = New System.Drawing.Size(51, 22)
        Me.FormattedLabelFourth.TabIndex = 186
        Me.FormattedLabelFourth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FormattedLabelFourth.Value = Nothing
        Me.FormattedLabelFourth.VerFechaLimite = New Date(CType(0, Long))
        '
        'FocuslessButtonThird
        '
        Appearance6.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonThird.Appearance = Appearance6
        Me.FocuslessButtonThird.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonThird.ConHover = True
        Me.FocuslessButtonThird.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonThird.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FocuslessButtonThird.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonThird.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.FocuslessButtonThird.Image = Nothing
        Me.FocuslessButtonThird.Location = New System.Drawing.Point(814, 27)
        Me.FocuslessButtonThird.Name = "BtnCargar"
        Me.FocuslessButtonThird.PressedAppearance = Appearance6
        Me.FocuslessButtonThird.Size = New System.Drawing.Size(159, 41)
        Me.FocuslessButtonThird.TabIndex = 174
        Me.FocuslessButtonThird.Text = "CARGAR"
        Me.FocuslessButtonThird.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonThird.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ClickButtonThird
        '
        Me.ClickButtonThird.BackColor = System.Drawing.Color.Transparent
        Me.ClickButtonThird.CausesValidation = False
        Me.ClickButtonThird.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButtonThird.Location = New System.Drawing.Point(282, 61)
        Me.ClickButtonThird.Name = "BtnMinutIni"
        Me.ClickButtonThird.Size = New System.Drawing.Size(45, 22)
        Me.ClickButtonThird.TabIndex = 185
        Me.ClickButtonThird.TabStop = False
        Me.ClickButtonThird.Text = ". . ."
        Me.ClickButtonThird.UseVisualStyleBackColor = False
        '
        'FormattedLabelFifth
        '
        Me.FormattedLabelFifth.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FormattedLabelFifth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FormattedLabelFifth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormattedLabelFifth.Location = New System.Drawing.Point(223, 61)
        Me.FormattedLabelFifth.Name = "MinutosInicial"
        Me.FormattedLabelFifth.Size = New System.Drawing.Size(51, 22)
        Me.FormattedLabelFifth.TabIndex = 184
        Me.FormattedLabelFifth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FormattedLabelFifth.Value = Nothing
        Me.FormattedLabelFifth.VerFechaLimite = New Date(CType(0, Long))
        '
        'ClickButtonFourth
        '
        Me.ClickButtonFourth.BackColor = System.Drawing.Color.Transparent
        Me.ClickButtonFourth.CausesValidation = False
        Me.ClickButtonFourth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButtonFourth.Location = New System.Drawing.Point(575, 61)
        Me.ClickButtonFourth.Name = "BtnHoraFin"
        Me.ClickButtonFourth.Size = New System.Drawing.Size(45, 23)
        Me.ClickButtonFourth.TabIndex = 183
        Me.ClickButtonFourth.TabStop = False
        Me.ClickButtonFourth.Text = ". . ."
        Me.ClickButtonFourth.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(434, 61)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 23)
        Me.Label6.TabIndex = 181
        Me.Label6.Text = "Hora Final"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClickButtonFifth
        '
        Me.ClickButtonFifth.BackColor = System.Drawing.Color.Transparent
        Me.ClickButtonFifth.CausesValidation = False
        Me.ClickButtonFifth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButtonFifth.Location = New System.Drawing.Point(170, 61)
        Me.ClickButtonFifth.Name = "BtnHoraIni"
        Me.ClickButtonFifth.Size = New System.Drawing.Size(45, 22)
        Me.ClickButtonFifth.TabIndex = 180
        Me.ClickButtonFifth.TabStop = False
        Me.ClickButtonFifth.Text = ". . ."
        Me.ClickButtonFifth.UseVisualStyleBackColor = False
        '
        'FormattedLabelSixth
        '
        Me.FormattedLabelSixth.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FormattedLabelSixth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FormattedLabelSixth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormattedLabelSixth.Location = New System.Drawing.Point(111, 61)
        Me.FormattedLabelSixth.Name = "HoraInicial"
        Me.FormattedLabelSixth.Size = New System.Drawing.Size(51, 22)
        Me.FormattedLabelSixth.TabIndex = 179
        Me.FormattedLabelSixth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FormattedLabelSixth.Value = Nothing
        Me.FormattedLabelSixth.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(21, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 23)
        Me.Label3.TabIndex = 178
        Me.Label3.Text = "Hora Inicial"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(3, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(145, 14)
        Me.Label4.TabIndex = 177
        Me.Label4.Text = "Parámetros de selección"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClickButtonFirst
        '
        Me.ClickButtonFirst.BackColor = System.Drawing.Color.Transparent
        Me.ClickButtonFirst.CausesValidation = False
        Me.ClickButtonFirst.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButtonFirst.Location = New System.Drawing.Point(196, 27)
        Me.ClickButtonFirst.Name = "BtnFechaIni"
        Me.ClickButtonFirst.Size = New System.Drawing.Size(45, 23)
        Me.ClickButtonFirst.TabIndex = 131
        Me.ClickButtonFirst.TabStop = False
        Me.ClickButtonFirst.Text = ". . ."
        Me.ClickButtonFirst.UseVisualStyleBackColor = False
        '
        'FormattedLabelFirst
        '
        Me.FormattedLabelFirst.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FormattedLabelFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FormattedLabelFirst.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormattedLabelFirst.Location = New System.Drawing.Point(111, 27)
        Me.FormattedLabelFirst.Name = "LblFechaIni"
        Me.FormattedLabelFirst.Size = New System.Drawing.Size(79, 23)
        Me.FormattedLabelFirst.TabIndex = 130
        Me.FormattedLabelFirst.Text = "27/10/2009"
        Me.FormattedLabelFirst.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FormattedLabelFirst.Value = New Date(2009, 10, 27, 0, 0, 0, 0)
        Me.FormattedLabelFirst.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.FormattedLabelFirst.VerFechaLimite = New Date(CType(0, Long))
        '
        'StatusLabel
        '
        Me.StatusLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(21, 27)
        Me.StatusLabel.Name = "Label14"
        Me.StatusLabel.Size = New System.Drawing.Size(84, 23)
        Me.StatusLabel.TabIndex = 129
        Me.StatusLabel.Text = "Fecha "
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FooterPanel
        '
        Me.FooterPanel.BackColor = System.Drawing.Color.White
        Me.FooterPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FooterPanel.Controls.Add(Me.SummaryPanel)
        Me.FooterPanel.Controls.Add(Me.InfoLabelOne)
        Me.FooterPanel.Controls.Add(Me.FocuslessButtonSixth)
        Me.FooterPanel.Controls.Add(Me.FocuslessButtonSeventh)
        Me.FooterPanel.Controls.Add(Me.FocuslessButtonEighth)
        Me.FooterPanel.Controls.Add(Me.FocuslessButtonNinth)
        Me.FooterPanel.Controls.Add(Me.GridLineas)
        Me.FooterPanel.Controls.Add(Me.GridCabeceras)
        Me.FooterPanel.Controls.Add(Me.FocuslessButtonTenth)
        Me.FooterPanel.Controls.Add(Me.FocuslessButtonEleventh)
        Me.FooterPanel.Controls.Add(Me.FocuslessButtonTwelfth)
        Me.FooterPanel.Controls.Add(Me.FocuslessButtonThirteenth)
        Me.FooterPanel.Location = New System.Drawing.Point(7, 105)
        Me.FooterPanel.Name = "Panel2"
        Me.FooterPanel.Size = New System.Drawing.Size(987, 326)
        Me.FooterPanel.TabIndex = 26
        '
        'SummaryPanel
        '
        Me.SummaryPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SummaryPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SummaryPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SummaryPanel.Controls.Add(Me.InfoLabelTwo)
        Me.SummaryPanel.Controls.Add(Me.FormattedLabelSecond)
        Me.SummaryPanel.Location = New System.Drawing.Point(560, 299)
        Me.SummaryPanel.Name = "Panel7"
        Me.SummaryPanel.Size = New System.Drawing.Size(195, 18)
        Me.SummaryPanel.TabIndex = 180
        '
        'InfoLabelTwo
        '
        Me.InfoLabelTwo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabelTwo.Location = New System.Drawing.Point(13, 0)
        Me.InfoLabelTwo.Name = "LblImporteT"
        Me.InfoLabelTwo.Size = New System.Drawing.Size(67, 15)
        Me.InfoLabelTwo.TabIndex = 180
        Me.InfoLabelTwo.Text = "Importe"
        '
        'FormattedLabelSecond
        '
        Me.FormattedLabelSecond.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormattedLabelSecond.Location = New System.Drawing.Point(72, 0)
        Me.FormattedLabelSecond.Name = "LblImporteC"
        Me.FormattedLabelSecond.Size = New System.Drawing.Size(78, 15)
        Me.FormattedLabelSecond.TabIndex = 180
        Me.FormattedLabelSecond.Text = "88888,88 €"
        Me.FormattedLabelSecond.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FormattedLabelSecond.Value = 88888.88D
        Me.FormattedLabelSecond.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.FormattedLabelSecond.VerFechaLimite = New Date(CType(0, Long))
        Me.FormattedLabelSecond.VerMoneda = True
        '
        'InfoLabelOne
        '
        Me.InfoLabelOne.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.InfoLabelOne.BackColor = System.Drawing.Color.Azure
        Me.InfoLabelOne.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLabelOne.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabelOne.Location = New System.Drawing.Point(12, 299)
        Me.InfoLabelOne.Name = "LblTotalEncargos"
        Me.InfoLabelOne.Size = New System.Drawing.Size(493, 18)
        Me.InfoLabelOne.TabIndex = 178
        Me.InfoLabelOne.Text = "Total: 5 encargos"
        '
        'FocuslessButtonSixth
        '
        Me.FocuslessButtonSixth.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance7.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonSixth.Appearance = Appearance7
        Me.FocuslessButtonSixth.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonSixth.ConHover = True
        Me.FocuslessButtonSixth.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonSixth.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FocuslessButtonSixth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonSixth.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinHorizontal
        Me.FocuslessButtonSixth.Image = Nothing
        Me.FocuslessButtonSixth.Location = New System.Drawing.Point(933, 258)
        Me.FocuslessButtonSixth.Name = "BtnFinL"
        Me.FocuslessButtonSixth.PressedAppearance = Appearance7
        Me.FocuslessButtonSixth.Size = New System.Drawing.Size(40, 40)
        Me.FocuslessButtonSixth.TabIndex = 101
        Me.FocuslessButtonSixth.Text = Nothing
        Me.FocuslessButtonSixth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonSixth.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinHorizontal
        '
        'FocuslessButtonSeventh
        '
        Me.FocuslessButtonSeventh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance8.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonSeventh.Appearance = Appearance8
        Me.FocuslessButtonSeventh.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonSeventh.ConHover = True
        Me.FocuslessButtonSeventh.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonSeventh.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FocuslessButtonSeventh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonSeventh.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioHorizontal
        Me.FocuslessButtonSeventh.Image = Nothing
        Me.FocuslessButtonSeventh.Location = New System.Drawing.Point(933, 8)
        Me.FocuslessButtonSeventh.Name = "BtnInicioL"
        Me.FocuslessButtonSeventh.PressedAppearance = Appearance8
        Me.FocuslessButtonSeventh.Size = New System.Drawing.Size(40, 40)
        Me.FocuslessButtonSeventh.TabIndex = 98
        Me.FocuslessButtonSeventh.Text = Nothing
        Me.FocuslessButtonSeventh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonSeventh.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioHorizontal
        '
        'FocuslessButtonEighth
        '
        Me.FocuslessButtonEighth.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance9.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonEighth.Appearance = Appearance9
        Me.FocuslessButtonEighth.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonEighth.ConHover = True
        Me.FocuslessButtonEighth.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonEighth.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FocuslessButtonEighth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonEighth.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.FocuslessButtonEighth.Image = Nothing
        Me.FocuslessButtonEighth.Location = New System.Drawing.Point(933, 212)
        Me.FocuslessButtonEighth.Name = "BtnDownL"
        Me.FocuslessButtonEighth.PressedAppearance = Appearance9
        Me.FocuslessButtonEighth.Size = New System.Drawing.Size(40, 40)
        Me.FocuslessButtonEighth.TabIndex = 100
        Me.FocuslessButtonEighth.Text = Nothing
        Me.FocuslessButtonEighth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonEighth.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'FocuslessButtonNinth
        '
        Me.FocuslessButtonNinth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance10.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonNinth.Appearance = Appearance10
        Me.FocuslessButtonNinth.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonNinth.ConHover = True
        Me.FocuslessButtonNinth.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonNinth.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FocuslessButtonNinth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonNinth.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.FocuslessButtonNinth.Image = Nothing
        Me.FocuslessButtonNinth.Location = New System.Drawing.Point(933, 54)
        Me.FocuslessButtonNinth.Name = "BtnUpL"
        Me.FocuslessButtonNinth.PressedAppearance = Appearance10
        Me.FocuslessButtonNinth.Size = New System.Drawing.Size(40, 40)
        Me.FocuslessButtonNinth.TabIndex = 99
        Me.FocuslessButtonNinth.Text = Nothing
        Me.FocuslessButtonNinth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonNinth.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'GridLineas
        '
        Me.GridLineas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridLineas.ArribaAbajo = False
        Me.GridLineas.AsignarLayoutEdicion = False
        Me.GridLineas.AsignarLayoutLectura = False
        Me.GridLineas.BloquearEdicion = False
        Me.GridLineas.DataSource = Me.ItemsBindingSource
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridLineas.DisplayLayout.Appearance = Appearance11
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        Me.GridLineas.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridLineas.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridLineas.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.GridLineas.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Me.GridLineas.DisplayLayout.InterBandSpacing = 0
        Me.GridLineas.DisplayLayout.MaxColScrollRegions = 1
        Me.GridLineas.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridLineas.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridLineas.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.GridLineas.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.GridLineas.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.GridLineas.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.GridLineas.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.GridLineas.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.GridLineas.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance12.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.FontData.BoldAsString = "False"
        Appearance12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance12.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridLineas.DisplayLayout.Override.HeaderAppearance = Appearance12
        Me.GridLineas.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance13.FontData.Name = "Arial"
        Appearance13.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.GridLineas.DisplayLayout.Override.RowAlternateAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance14.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance14.FontData.Name = "Arial"
        Appearance14.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.GridLineas.DisplayLayout.Override.RowAppearance = Appearance14
        Me.GridLineas.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        Me.GridLineas.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Me.GridLineas.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridLineas.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridLineas.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridLineas.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.GridLineas.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.GridLineas.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridLineas.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridLineas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLineas.Location = New System.Drawing.Point(560, 8)
        Me.GridLineas.Name = "GridLineas"
        Me.GridLineas.Size = New System.Drawing.Size(367, 289)
        Me.GridLineas.TabIndex = 93
        '
        'ItemsBindingSource
        '
        Me.ItemsBindingSource.DataMember = "FK_EncargosRapidos_Lineas_EncargosRapidos_Cabecera"
        Me.ItemsBindingSource.DataSource = Me.ChargesBindingSource
        '
        'ChargesBindingSource
        '
        Me.ChargesBindingSource.DataMember = "EncargosRapidos_Cabecera"
        Me.ChargesBindingSource.DataSource = Me.ChargesDataSet
        '
        'ChargesDataSet
        '
        Me.ChargesDataSet.DataSetName = "DsEncargosRapidos"
        Me.ChargesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridCabeceras
        '
        Me.GridCabeceras.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GridCabeceras.ArribaAbajo = False
        Me.GridCabeceras.AsignarLayoutEdicion = False
        Me.GridCabeceras.AsignarLayoutLectura = False
        Me.GridCabeceras.BloquearEdicion = False
        Me.GridCabeceras.DataSource = Me.ChargesBindingSource
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.BorderColor = System.Drawing.Color.Black
        Me.GridCabeceras.DisplayLayout.Appearance = Appearance15
        UltraGridColumn10.Header.VisiblePosition = 0
        UltraGridColumn11.Header.VisiblePosition = 1
        UltraGridColumn12.Header.VisiblePosition = 2
        UltraGridColumn13.Header.VisiblePosition = 3
        UltraGridColumn14.Header.VisiblePosition = 4
        UltraGridColumn15.Header.VisiblePosition = 5
        UltraGridColumn16.Header.VisiblePosition = 6
        UltraGridColumn17.Header.VisiblePosition = 7
        UltraGridColumn18.Header.VisiblePosition = 8
        UltraGridColumn19.Header.VisiblePosition = 9
        UltraGridColumn20.Header.VisiblePosition = 10
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20})
        UltraGridColumn21.Header.VisiblePosition = 0
        UltraGridColumn22.Header.VisiblePosition = 1
        UltraGridColumn23.Header.VisiblePosition = 2
        UltraGridColumn24.Header.VisiblePosition = 3
        UltraGridColumn25.Header.VisiblePosition = 4
        UltraGridColumn26.Header.VisiblePosition = 5
        UltraGridColumn27.Header.VisiblePosition = 6
        UltraGridColumn28.Header.VisiblePosition = 7
        UltraGridColumn29.Header.VisiblePosition = 8
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29})
        Me.GridCabeceras.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.GridCabeceras.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.GridCabeceras.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridCabeceras.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False
        Me.GridCabeceras.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.GridCabeceras.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance16.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance16.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance16.BorderColor = System.Drawing.SystemColors.Window
        Me.GridCabeceras.DisplayLayout.GroupByBox.Appearance = Appearance16
        Appearance17.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GridCabeceras.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance17
        Me.GridCabeceras.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridCabeceras.DisplayLayout.GroupByBox.Hidden = True
        Appearance18.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance18.BackColor2 = System.Drawing.SystemColors.Control
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance18.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GridCabeceras.DisplayLayout.GroupByBox.PromptAppearance = Appearance18
        Me.GridCabeceras.DisplayLayout.MaxColScrollRegions = 1
        Me.GridCabeceras.DisplayLayout.MaxRowScrollRegions = 1
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Appearance19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GridCabeceras.DisplayLayout.Override.ActiveCellAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridCabeceras.DisplayLayout.Override.ActiveRowAppearance = Appearance20
        Me.GridCabeceras.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridCabeceras.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.GridCabeceras.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.GridCabeceras.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.GridCabeceras.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.GridCabeceras.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.GridCabeceras.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.GridCabeceras.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance21.BackColor = System.Drawing.SystemColors.Window
        Me.GridCabeceras.DisplayLayout.Override.CardAreaAppearance = Appearance21
        Appearance22.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.GridCabeceras.DisplayLayout.Override.CellAppearance = Appearance22
        Me.GridCabeceras.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.GridCabeceras.DisplayLayout.Override.CellPadding = 0
        Appearance23.BackColor = System.Drawing.SystemColors.Control
        Appearance23.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance23.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance23.BorderColor = System.Drawing.SystemColors.Window
        Me.GridCabeceras.DisplayLayout.Override.GroupByRowAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.Lavender
        Appearance24.BackColor2 = System.Drawing.Color.SlateGray
        Appearance24.ForeColor = System.Drawing.Color.Black
        Appearance24.TextHAlign = Infragistics.Win.HAlign.Left
        Me.GridCabeceras.DisplayLayout.Override.HeaderAppearance = Appearance24
        Me.GridCabeceras.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance25.BackColor = System.Drawing.Color.Azure
        Me.GridCabeceras.DisplayLayout.Override.RowAlternateAppearance = Appearance25
        Appearance26.BackColor = System.Drawing.Color.Lavender
        Appearance26.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridCabeceras.DisplayLayout.Override.RowAppearance = Appearance26
        Me.GridCabeceras.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Me.GridCabeceras.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridCabeceras.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridCabeceras.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridCabeceras.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance27.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GridCabeceras.DisplayLayout.Override.TemplateAddRowAppearance = Appearance27
        Me.GridCabeceras.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.GridCabeceras.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridCabeceras.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridCabeceras.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.GridCabeceras.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridCabeceras.Location = New System.Drawing.Point(12, 8)
        Me.GridCabeceras.Name = "GridCabeceras"
        Me.GridCabeceras.Size = New System.Drawing.Size(482, 289)
        Me.GridCabeceras.TabIndex = 0
        '
        'FocuslessButtonTenth
        '
        Me.FocuslessButtonTenth.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance28.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonTenth.Appearance = Appearance28
        Me.FocuslessButtonTenth.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonTenth.ConHover = True
        Me.FocuslessButtonTenth.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonTenth.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FocuslessButtonTenth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonTenth.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinHorizontal
        Me.FocuslessButtonTenth.Image = Nothing
        Me.FocuslessButtonTenth.Location = New System.Drawing.Point(502, 259)
        Me.FocuslessButtonTenth.Name = "BtnFinC"
        Me.FocuslessButtonTenth.PressedAppearance = Appearance28
        Me.FocuslessButtonTenth.Size = New System.Drawing.Size(42, 40)
        Me.FocuslessButtonTenth.TabIndex = 97
        Me.FocuslessButtonTenth.Text = Nothing
        Me.FocuslessButtonTenth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonTenth.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinHorizontal
        '
        'FocuslessButtonEleventh
        '
        Me.FocuslessButtonEleventh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance29.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonEleventh.Appearance = Appearance29
        Me.FocuslessButtonEleventh.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonEleventh.ConHover = True
        Me.FocuslessButtonEleventh.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonEleventh.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FocuslessButtonEleventh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonEleventh.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioHorizontal
        Me.FocuslessButtonEleventh.Image = Nothing
        Me.FocuslessButtonEleventh.Location = New System.Drawing.Point(502, 8)
        Me.FocuslessButtonEleventh.Name = "BtnInicioC"
        Me.FocuslessButtonEleventh.PressedAppearance = Appearance29
        Me.FocuslessButtonEleventh.Size = New System.Drawing.Size(42, 40)
        Me.FocuslessButtonEleventh.TabIndex = 94
        Me.FocuslessButtonEleventh.Text = Nothing
        Me.FocuslessButtonEleventh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonEleventh.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioHorizontal
        '
        'FocuslessButtonTwelfth
        '
        Me.FocuslessButtonTwelfth.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance30.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonTwelfth.Appearance = Appearance30
        Me.FocuslessButtonTwelfth.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonTwelfth.ConHover = True
        Me.FocuslessButtonTwelfth.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonTwelfth.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FocuslessButtonTwelfth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonTwelfth.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.FocuslessButtonTwelfth.Image = Nothing
        Me.FocuslessButtonTwelfth.Location = New System.Drawing.Point(502, 213)
        Me.FocuslessButtonTwelfth.Name = "BtnDownC"
        Me.FocuslessButtonTwelfth.PressedAppearance = Appearance30
        Me.FocuslessButtonTwelfth.Size = New System.Drawing.Size(42, 40)
        Me.FocuslessButtonTwelfth.TabIndex = 96
        Me.FocuslessButtonTwelfth.Text = Nothing
        Me.FocuslessButtonTwelfth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonTwelfth.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'FocuslessButtonThirteenth
        '
        Me.FocuslessButtonThirteenth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance31.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonThirteenth.Appearance = Appearance31
        Me.FocuslessButtonThirteenth.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonThirteenth.ConHover = True
        Me.FocuslessButtonThirteenth.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonThirteenth.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FocuslessButtonThirteenth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonThirteenth.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.FocuslessButtonThirteenth.Image = Nothing
        Me.FocuslessButtonThirteenth.Location = New System.Drawing.Point(502, 54)
        Me.FocuslessButtonThirteenth.Name = "BtnUpC"
        Me.FocuslessButtonThirteenth.PressedAppearance = Appearance31
        Me.FocuslessButtonThirteenth.Size = New System.Drawing.Size(42, 40)
        Me.FocuslessButtonThirteenth.TabIndex = 95
        Me.FocuslessButtonThirteenth.Text = Nothing
        Me.FocuslessButtonThirteenth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonThirteenth.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'DetailPanel
        '
        Me.DetailPanel.BackColor = System.Drawing.Color.White
        Me.DetailPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DetailPanel.Controls.Add(Me.InfoLabelThree)
        Me.DetailPanel.Controls.Add(Me.TactileKeyboardHost)
        Me.DetailPanel.Controls.Add(Me.InputTextBox)
        Me.DetailPanel.Location = New System.Drawing.Point(7, 437)
        Me.DetailPanel.Name = "Panel8"
        Me.DetailPanel.Size = New System.Drawing.Size(792, 263)
        Me.DetailPanel.TabIndex = 75
        '
        'InfoLabelThree
        '
        Me.InfoLabelThree.BackColor = System.Drawing.Color.Azure
        Me.InfoLabelThree.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLabelThree.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabelThree.Location = New System.Drawing.Point(10, 6)
        Me.InfoLabelThree.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.InfoLabelThree.Name = "Label5"
        Me.InfoLabelThree.Size = New System.Drawing.Size(205, 24)
        Me.InfoLabelThree.TabIndex = 72
        Me.InfoLabelThree.Text = "NOMBRE"
        Me.InfoLabelThree.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TactileKeyboardHost
        '
        Me.TactileKeyboardHost.BackColor = System.Drawing.SystemColors.Control
        Me.TactileKeyboardHost.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TactileKeyboardHost.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TactileKeyboardHost.Location = New System.Drawing.Point(10, 35)
        Me.TactileKeyboardHost.Margin = New System.Windows.Forms.Padding(4)
        Me.TactileKeyboardHost.Name = "ZTecladoTactil1"
        Me.TactileKeyboardHost.Size = New System.Drawing.Size(774, 225)
        Me.TactileKeyboardHost.TabIndex = 74
        Me.TactileKeyboardHost.zColorFondoTitulo = System.Drawing.Color.White
        Me.TactileKeyboardHost.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.TactileKeyboardHost.zControlTexto = Me.InputTextBox
        Me.TactileKeyboardHost.zCursores = True
        Me.TactileKeyboardHost.zEntradaTexto = False
        Me.TactileKeyboardHost.zEnviarPulsacionToParentOwner = False
        Me.TactileKeyboardHost.zPosicionFija = False
        Me.TactileKeyboardHost.zTitulo = "Descripción Teclado"
        Me.TactileKeyboardHost.zVisualizarTitulo = False
        '
        'InputTextBox
        '
        Me.InputTextBox.BackColor = System.Drawing.Color.Black
        Me.InputTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InputTextBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputTextBox.ForeColor = System.Drawing.Color.White
        Me.InputTextBox.Location = New System.Drawing.Point(223, 6)
        Me.InputTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.InputTextBox.Name = "TextoFiltrarNombre"
        Me.InputTextBox.Size = New System.Drawing.Size(561, 25)
        Me.InputTextBox.TabIndex = 73
        '
        'SecondTabPage
        '
        Me.SecondTabPage.Controls.Add(Me.EighthListBox)
        Me.SecondTabPage.Controls.Add(Me.FifthListBox)
        Me.SecondTabPage.Controls.Add(Me.SixthListBox)
        Me.SecondTabPage.Controls.Add(Me.SeventhListBox)
        Me.SecondTabPage.Controls.Add(Me.ToolbarPanel)
        Me.SecondTabPage.Controls.Add(Me.FilterPanel)
        Me.SecondTabPage.Location = New System.Drawing.Point(1, 23)
        Me.SecondTabPage.Name = "UltraTabPageControl2"
        Me.SecondTabPage.Size = New System.Drawing.Size(1003, 706)
        '
        'EighthListBox
        '
        Me.EighthListBox.BackColor = System.Drawing.Color.White
        Me.EighthListBox.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EighthListBox.ForeColor = System.Drawing.Color.Maroon
        Me.EighthListBox.FormattingEnabled = True
        Me.EighthListBox.HorizontalExtent = 50
        Me.EighthListBox.ItemHeight = 37
        Me.EighthListBox.Location = New System.Drawing.Point(185, 137)
        Me.EighthListBox.Margin = New System.Windows.Forms.Padding(10)
        Me.EighthListBox.Name = "ListaHoraIniCantidad"
        Me.EighthListBox.Size = New System.Drawing.Size(79, 263)
        Me.EighthListBox.TabIndex = 183
        Me.EighthListBox.Visible = False
        '
        'FifthListBox
        '
        Me.FifthListBox.BackColor = System.Drawing.Color.White
        Me.FifthListBox.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FifthListBox.ForeColor = System.Drawing.Color.Maroon
        Me.FifthListBox.FormattingEnabled = True
        Me.FifthListBox.HorizontalExtent = 50
        Me.FifthListBox.ItemHeight = 37
        Me.FifthListBox.Location = New System.Drawing.Point(298, 136)
        Me.FifthListBox.Margin = New System.Windows.Forms.Padding(10)
        Me.FifthListBox.Name = "ListaMinutIniCantidad"
        Me.FifthListBox.Size = New System.Drawing.Size(79, 226)
        Me.FifthListBox.TabIndex = 182
        Me.FifthListBox.Visible = False
        '
        'SixthListBox
        '
        Me.SixthListBox.BackColor = System.Drawing.Color.White
        Me.SixthListBox.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SixthListBox.ForeColor = System.Drawing.Color.Maroon
        Me.SixthListBox.FormattingEnabled = True
        Me.SixthListBox.HorizontalExtent = 50
        Me.SixthListBox.ItemHeight = 37
        Me.SixthListBox.Location = New System.Drawing.Point(613, 137)
        Me.SixthListBox.Margin = New System.Windows.Forms.Padding(10)
        Me.SixthListBox.Name = "ListaMinutFinCantidad"
        Me.SixthListBox.Size = New System.Drawing.Size(79, 263)
        Me.SixthListBox.TabIndex = 185
        Me.SixthListBox.Visible = False
        '
        'SeventhListBox
        '
        Me.SeventhListBox.BackColor = System.Drawing.Color.White
        Me.SeventhListBox.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeventhListBox.ForeColor = System.Drawing.Color.Maroon
        Me.SeventhListBox.FormattingEnabled = True
        Me.SeventhListBox.HorizontalExtent = 50
        Me.SeventhListBox.ItemHeight = 37
        Me.SeventhListBox.Location = New System.Drawing.Point(505, 137)
        Me.SeventhListBox.Margin = New System.Windows.Forms.Padding(10)
        Me.SeventhListBox.Name = "ListaHoraFinCantidad"
        Me.SeventhListBox.Size = New System.Drawing.Size(79, 263)
        Me.SeventhListBox.TabIndex = 184
        Me.SeventhListBox.Visible = False
        '
        'ToolbarPanel
        '
        Me.ToolbarPanel.BackColor = System.Drawing.Color.White
        Me.ToolbarPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolbarPanel.Controls.Add(Me.FocuslessButtonTwentySeventh)
        Me.ToolbarPanel.Controls.Add(Me.FocuslessButtonFifteenth)
        Me.ToolbarPanel.Controls.Add(Me.GridCantidad)
        Me.ToolbarPanel.Controls.Add(Me.FocuslessButtonSixteenth)
        Me.ToolbarPanel.Controls.Add(Me.FocuslessButtonNineteenth)
        Me.ToolbarPanel.Controls.Add(Me.FocuslessButtonEighteenth)
        Me.ToolbarPanel.Controls.Add(Me.FocuslessButtonSeventeenth)
        Me.ToolbarPanel.Location = New System.Drawing.Point(75, 156)
        Me.ToolbarPanel.Name = "Panel4"
        Me.ToolbarPanel.Size = New System.Drawing.Size(853, 501)
        Me.ToolbarPanel.TabIndex = 192
        '
        'FocuslessButtonTwentySeventh
        '
        Appearance32.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonTwentySeventh.Appearance = Appearance32
        Me.FocuslessButtonTwentySeventh.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonTwentySeventh.ConHover = True
        Me.FocuslessButtonTwentySeventh.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonTwentySeventh.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FocuslessButtonTwentySeventh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonTwentySeventh.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.FocuslessButtonTwentySeventh.Image = Nothing
        Me.FocuslessButtonTwentySeventh.Location = New System.Drawing.Point(680, 182)
        Me.FocuslessButtonTwentySeventh.Name = "BtnImprimirCantidad"
        Me.FocuslessButtonTwentySeventh.PressedAppearance = Appearance32
        Me.FocuslessButtonTwentySeventh.Size = New System.Drawing.Size(148, 38)
        Me.FocuslessButtonTwentySeventh.TabIndex = 192
        Me.FocuslessButtonTwentySeventh.Text = "IMPRIMIR"
        Me.FocuslessButtonTwentySeventh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonTwentySeventh.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FocuslessButtonFifteenth
        '
        Appearance33.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonFifteenth.Appearance = Appearance33
        Me.FocuslessButtonFifteenth.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonFifteenth.ConHover = True
        Me.FocuslessButtonFifteenth.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonFifteenth.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FocuslessButtonFifteenth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonFifteenth.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.FocuslessButtonFifteenth.Image = Nothing
        Me.FocuslessButtonFifteenth.Location = New System.Drawing.Point(680, 268)
        Me.FocuslessButtonFifteenth.Name = "BtnSalirCantidad"
        Me.FocuslessButtonFifteenth.PressedAppearance = Appearance33
        Me.FocuslessButtonFifteenth.Size = New System.Drawing.Size(148, 38)
        Me.FocuslessButtonFifteenth.TabIndex = 187
        Me.FocuslessButtonFifteenth.Text = "SALIR"
        Me.FocuslessButtonFifteenth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonFifteenth.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GridCantidad
        '
        Me.GridCantidad.ArribaAbajo = False
        Me.GridCantidad.AsignarLayoutEdicion = False
        Me.GridCantidad.AsignarLayoutLectura = False
        Me.GridCantidad.BloquearEdicion = False
        Me.GridCantidad.DataSource = Me.ResultsBindingSource
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridCantidad.DisplayLayout.Appearance = Appearance34
        UltraGridColumn30.Header.VisiblePosition = 0
        UltraGridColumn31.Header.VisiblePosition = 1
        UltraGridColumn32.Header.VisiblePosition = 2
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn30, UltraGridColumn31, UltraGridColumn32})
        Me.GridCantidad.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.GridCantidad.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridCantidad.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.GridCantidad.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Me.GridCantidad.DisplayLayout.InterBandSpacing = 0
        Me.GridCantidad.DisplayLayout.MaxColScrollRegions = 1
        Me.GridCantidad.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridCantidad.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridCantidad.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.GridCantidad.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.GridCantidad.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.GridCantidad.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.GridCantidad.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.GridCantidad.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.GridCantidad.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance35.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance35.FontData.BoldAsString = "False"
        Appearance35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance35.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance35.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridCantidad.DisplayLayout.Override.HeaderAppearance = Appearance35
        Me.GridCantidad.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance36.FontData.Name = "Arial"
        Appearance36.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.GridCantidad.DisplayLayout.Override.RowAlternateAppearance = Appearance36
        Appearance37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance37.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance37.FontData.Name = "Arial"
        Appearance37.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.GridCantidad.DisplayLayout.Override.RowAppearance = Appearance37
        Me.GridCantidad.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        Me.GridCantidad.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Me.GridCantidad.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridCantidad.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridCantidad.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridCantidad.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.GridCantidad.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.GridCantidad.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridCantidad.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridCantidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridCantidad.Location = New System.Drawing.Point(37, 22)
        Me.GridCantidad.Name = "GridCantidad"
        Me.GridCantidad.Size = New System.Drawing.Size(621, 446)
        Me.GridCantidad.TabIndex = 186
        '
        'ResultsBindingSource
        '
        Me.ResultsBindingSource.DataMember = "DtResumenEntregas"
        Me.ResultsBindingSource.DataSource = Me.ChargesDataSet
        '
        'FocuslessButtonSixteenth
        '
        Appearance38.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonSixteenth.Appearance = Appearance38
        Me.FocuslessButtonSixteenth.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonSixteenth.ConHover = True
        Me.FocuslessButtonSixteenth.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonSixteenth.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FocuslessButtonSixteenth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonSixteenth.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinHorizontal
        Me.FocuslessButtonSixteenth.Image = Nothing
        Me.FocuslessButtonSixteenth.Location = New System.Drawing.Point(667, 428)
        Me.FocuslessButtonSixteenth.Name = "BtnFinCantidad"
        Me.FocuslessButtonSixteenth.PressedAppearance = Appearance38
        Me.FocuslessButtonSixteenth.Size = New System.Drawing.Size(42, 40)
        Me.FocuslessButtonSixteenth.TabIndex = 191
        Me.FocuslessButtonSixteenth.Text = Nothing
        Me.FocuslessButtonSixteenth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonSixteenth.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinHorizontal
        '
        'FocuslessButtonNineteenth
        '
        Appearance39.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonNineteenth.Appearance = Appearance39
        Me.FocuslessButtonNineteenth.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonNineteenth.ConHover = True
        Me.FocuslessButtonNineteenth.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonNineteenth.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FocuslessButtonNineteenth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonNineteenth.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.FocuslessButtonNineteenth.Image = Nothing
        Me.FocuslessButtonNineteenth.Location = New System.Drawing.Point(667, 68)
        Me.FocuslessButtonNineteenth.Name = "BtnUpCantidad"
        Me.FocuslessButtonNineteenth.PressedAppearance = Appearance39
        Me.FocuslessButtonNineteenth.Size = New System.Drawing.Size(42, 40)
        Me.FocuslessButtonNineteenth.TabIndex = 189
        Me.FocuslessButtonNineteenth.Text = Nothing
        Me.FocuslessButtonNineteenth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonNineteenth.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'FocuslessButtonEighteenth
        '
        Appearance40.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonEighteenth.Appearance = Appearance40
        Me.FocuslessButtonEighteenth.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonEighteenth.ConHover = True
        Me.FocuslessButtonEighteenth.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonEighteenth.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FocuslessButtonEighteenth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonEighteenth.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.FocuslessButtonEighteenth.Image = Nothing
        Me.FocuslessButtonEighteenth.Location = New System.Drawing.Point(667, 382)
        Me.FocuslessButtonEighteenth.Name = "BtnDownCantidad"
        Me.FocuslessButtonEighteenth.PressedAppearance = Appearance40
        Me.FocuslessButtonEighteenth.Size = New System.Drawing.Size(42, 40)
        Me.FocuslessButtonEighteenth.TabIndex = 190
        Me.FocuslessButtonEighteenth.Text = Nothing
        Me.FocuslessButtonEighteenth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonEighteenth.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'FocuslessButtonSeventeenth
        '
        Appearance41.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonSeventeenth.Appearance = Appearance41
        Me.FocuslessButtonSeventeenth.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonSeventeenth.ConHover = True
        Me.FocuslessButtonSeventeenth.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonSeventeenth.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FocuslessButtonSeventeenth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonSeventeenth.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioHorizontal
        Me.FocuslessButtonSeventeenth.Image = Nothing
        Me.FocuslessButtonSeventeenth.Location = New System.Drawing.Point(667, 22)
        Me.FocuslessButtonSeventeenth.Name = "BtnInicioCantidad"
        Me.FocuslessButtonSeventeenth.PressedAppearance = Appearance41
        Me.FocuslessButtonSeventeenth.Size = New System.Drawing.Size(42, 40)
        Me.FocuslessButtonSeventeenth.TabIndex = 188
        Me.FocuslessButtonSeventeenth.Text = Nothing
        Me.FocuslessButtonSeventeenth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonSeventeenth.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioHorizontal
        '
        'FilterPanel
        '
        Me.FilterPanel.BackColor = System.Drawing.Color.White
        Me.FilterPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilterPanel.Controls.Add(Me.ClickButtonSixth)
        Me.FilterPanel.Controls.Add(Me.FormattedLabelSeventh)
        Me.FilterPanel.Controls.Add(Me.FormattedLabelEighth)
        Me.FilterPanel.Controls.Add(Me.FocuslessButtonFourteenth)
        Me.FilterPanel.Controls.Add(Me.ClickButtonSeventh)
        Me.FilterPanel.Controls.Add(Me.FormattedLabelNinth)
        Me.FilterPanel.Controls.Add(Me.ClickButtonEighth)
        Me.FilterPanel.Controls.Add(Me.Label2)
        Me.FilterPanel.Controls.Add(Me.ClickButtonNinth)
        Me.FilterPanel.Controls.Add(Me.FormattedLabelTenth)
        Me.FilterPanel.Controls.Add(Me.InfoLabelFour)
        Me.FilterPanel.Controls.Add(Me.Label8)
        Me.FilterPanel.Controls.Add(Me.ClickButtonTenth)
        Me.FilterPanel.Controls.Add(Me.FormattedLabelEleventh)
        Me.FilterPanel.Controls.Add(Me.InfoLabelFive)
        Me.FilterPanel.Location = New System.Drawing.Point(75, 50)
        Me.FilterPanel.Name = "Panel3"
        Me.FilterPanel.Size = New System.Drawing.Size(853, 91)
        Me.FilterPanel.TabIndex = 181
        '
        'ClickButtonSixth
        '
        Me.ClickButtonSixth.BackColor = System.Drawing.Color.Transparent
        Me.ClickButtonSixth.CausesValidation = False
        Me.ClickButtonSixth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButtonSixth.Location = New System.Drawing.Point(594, 61)
        Me.ClickButtonSixth.Name = "BtnMinutFinCantidad"
        Me.ClickButtonSixth.Size = New System.Drawing.Size(45, 22)
        Me.ClickButtonSixth.TabIndex = 188
        Me.ClickButtonSixth.TabStop = False
        Me.ClickButtonSixth.Text = ". . ."
        Me.ClickButtonSixth.UseVisualStyleBackColor = False
        '
        'FormattedLabelSeventh
        '
        Me.FormattedLabelSeventh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FormattedLabelSeventh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FormattedLabelSeventh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormattedLabelSeventh.Location = New System.Drawing.Point(537, 61)
        Me.FormattedLabelSeventh.Name = "MinutFinCantidad"
        Me.FormattedLabelSeventh.Size = New System.Drawing.Size(51, 22)
        Me.FormattedLabelSeventh.TabIndex = 187
        Me.FormattedLabelSeventh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FormattedLabelSeventh.Value = Nothing
        Me.FormattedLabelSeventh.VerFechaLimite = New Date(CType(0, Long))
        '
        'FormattedLabelEighth
        '
        Me.FormattedLabelEighth.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FormattedLabelEighth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FormattedLabelEighth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormattedLabelEighth.Location = New System.Drawing.Point(429, 61)
        Me.FormattedLabelEighth.Name = "HoraFinCantidad"
        Me.FormattedLabelEighth.Size = New System.Drawing.Size(51, 22)
        Me.FormattedLabelEighth.TabIndex = 186
        Me.FormattedLabelEighth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FormattedLabelEighth.Value = Nothing
        Me.FormattedLabelEighth.VerFechaLimite = New Date(CType(0, Long))
        '
        'FocuslessButtonFourteenth
        '
        Appearance42.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonFourteenth.Appearance = Appearance42
        Me.FocuslessButtonFourteenth.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonFourteenth.ConHover = True
        Me.FocuslessButtonFourteenth.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonFourteenth.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FocuslessButtonFourteenth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonFourteenth.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.FocuslessButtonFourteenth.Image = Nothing
        Me.FocuslessButtonFourteenth.Location = New System.Drawing.Point(680, 37)
        Me.FocuslessButtonFourteenth.Name = "BtnCargarCantidad"
        Me.FocuslessButtonFourteenth.PressedAppearance = Appearance42
        Me.FocuslessButtonFourteenth.Size = New System.Drawing.Size(148, 38)
        Me.FocuslessButtonFourteenth.TabIndex = 174
        Me.FocuslessButtonFourteenth.Text = "CARGAR"
        Me.FocuslessButtonFourteenth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonFourteenth.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ClickButtonSeventh
        '
        Me.ClickButtonSeventh.BackColor = System.Drawing.Color.Transparent
        Me.ClickButtonSeventh.CausesValidation = False
        Me.ClickButtonSeventh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButtonSeventh.Location = New System.Drawing.Point(282, 61)
        Me.ClickButtonSeventh.Name = "BtnMinutIniCantidad"
        Me.ClickButtonSeventh.Size = New System.Drawing.Size(45, 22)
        Me.ClickButtonSeventh.TabIndex = 185
        Me.ClickButtonSeventh.TabStop = False
        Me.ClickButtonSeventh.Text = ". . ."
        Me.ClickButtonSeventh.UseVisualStyleBackColor = False
        '
        'FormattedLabelNinth
        '
        Me.FormattedLabelNinth.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FormattedLabelNinth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FormattedLabelNinth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormattedLabelNinth.Location = New System.Drawing.Point(223, 61)
        Me.FormattedLabelNinth.Name = "MinutIniCantidad"
        Me.FormattedLabelNinth.Size = New System.Drawing.Size(51, 22)
        Me.FormattedLabelNinth.TabIndex = 184
        Me.FormattedLabelNinth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FormattedLabelNinth.Value = Nothing
        Me.FormattedLabelNinth.VerFechaLimite = New Date(CType(0, Long))
        '
        'ClickButtonEighth
        '
        Me.ClickButtonEighth.BackColor = System.Drawing.Color.Transparent
        Me.ClickButtonEighth.CausesValidation = False
        Me.ClickButtonEighth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButtonEighth.Location = New System.Drawing.Point(486, 61)
        Me.ClickButtonEighth.Name = "BtnHoraFinCantidad"
        Me.ClickButtonEighth.Size = New System.Drawing.Size(45, 23)
        Me.ClickButtonEighth.TabIndex = 183
        Me.ClickButtonEighth.TabStop = False
        Me.ClickButtonEighth.Text = ". . ."
        Me.ClickButtonEighth.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(345, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 23)
        Me.Label2.TabIndex = 181
        Me.Label2.Text = "Hora Final"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClickButtonNinth
        '
        Me.ClickButtonNinth.BackColor = System.Drawing.Color.Transparent
        Me.ClickButtonNinth.CausesValidation = False
        Me.ClickButtonNinth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButtonNinth.Location = New System.Drawing.Point(170, 61)
        Me.ClickButtonNinth.Name = "BtnhoraIniCantidad"
        Me.ClickButtonNinth.Size = New System.Drawing.Size(45, 22)
        Me.ClickButtonNinth.TabIndex = 180
        Me.ClickButtonNinth.TabStop = False
        Me.ClickButtonNinth.Text = ". . ."
        Me.ClickButtonNinth.UseVisualStyleBackColor = False
        '
        'FormattedLabelTenth
        '
        Me.FormattedLabelTenth.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FormattedLabelTenth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FormattedLabelTenth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormattedLabelTenth.Location = New System.Drawing.Point(111, 61)
        Me.FormattedLabelTenth.Name = "HoraIniCantidad"
        Me.FormattedLabelTenth.Size = New System.Drawing.Size(51, 22)
        Me.FormattedLabelTenth.TabIndex = 179
        Me.FormattedLabelTenth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FormattedLabelTenth.Value = Nothing
        Me.FormattedLabelTenth.VerFechaLimite = New Date(CType(0, Long))
        '
        'InfoLabelFour
        '
        Me.InfoLabelFour.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabelFour.Location = New System.Drawing.Point(21, 61)
        Me.InfoLabelFour.Name = "Label7"
        Me.InfoLabelFour.Size = New System.Drawing.Size(84, 23)
        Me.InfoLabelFour.TabIndex = 178
        Me.InfoLabelFour.Text = "Hora Inicial"
        Me.InfoLabelFour.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(3, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(145, 14)
        Me.Label8.TabIndex = 177
        Me.Label8.Text = "Parámetros de selección"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClickButtonTenth
        '
        Me.ClickButtonTenth.BackColor = System.Drawing.Color.Transparent
        Me.ClickButtonTenth.CausesValidation = False
        Me.ClickButtonTenth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButtonTenth.Location = New System.Drawing.Point(196, 27)
        Me.ClickButtonTenth.Name = "BtnFechaCantidad"
        Me.ClickButtonTenth.Size = New System.Drawing.Size(45, 23)
        Me.ClickButtonTenth.TabIndex = 131
        Me.ClickButtonTenth.TabStop = False
        Me.ClickButtonTenth.Text = ". . ."
        Me.ClickButtonTenth.UseVisualStyleBackColor = False
        '
        'FormattedLabelEleventh
        '
        Me.FormattedLabelEleventh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FormattedLabelEleventh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FormattedLabelEleventh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormattedLabelEleventh.Location = New System.Drawing.Point(111, 27)
        Me.FormattedLabelEleventh.Name = "FechaCantidad"
        Me.FormattedLabelEleventh.Size = New System.Drawing.Size(79, 23)
        Me.FormattedLabelEleventh.TabIndex = 130
        Me.FormattedLabelEleventh.Text = "27/10/2009"
        Me.FormattedLabelEleventh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FormattedLabelEleventh.Value = New Date(2009, 10, 27, 0, 0, 0, 0)
        Me.FormattedLabelEleventh.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.FormattedLabelEleventh.VerFechaLimite = New Date(CType(0, Long))
        '
        'InfoLabelFive
        '
        Me.InfoLabelFive.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabelFive.Location = New System.Drawing.Point(21, 27)
        Me.InfoLabelFive.Name = "Label9"
        Me.InfoLabelFive.Size = New System.Drawing.Size(84, 23)
        Me.InfoLabelFive.TabIndex = 129
        Me.InfoLabelFive.Text = "Fecha"
        Me.InfoLabelFive.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ThirdTabPage
        '
        Me.ThirdTabPage.Controls.Add(Me.ButtonPanel)
        Me.ThirdTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.ThirdTabPage.Name = "UltraTabPageControl3"
        Me.ThirdTabPage.Size = New System.Drawing.Size(1003, 706)
        '
        'ButtonPanel
        '
        Me.ButtonPanel.BackColor = System.Drawing.Color.White
        Me.ButtonPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ButtonPanel.Controls.Add(Me.FocuslessButtonTwentieth)
        Me.ButtonPanel.Controls.Add(Me.FocuslessButtonTwentyFirst)
        Me.ButtonPanel.Controls.Add(Me.GridControl)
        Me.ButtonPanel.Controls.Add(Me.FocuslessButtonTwentySecond)
        Me.ButtonPanel.Controls.Add(Me.FocuslessButtonTwentyThird)
        Me.ButtonPanel.Controls.Add(Me.FocuslessButtonTwentyFourth)
        Me.ButtonPanel.Controls.Add(Me.FocuslessButtonTwentyFifth)
        Me.ButtonPanel.Location = New System.Drawing.Point(24, 17)
        Me.ButtonPanel.Name = "Panel6"
        Me.ButtonPanel.Size = New System.Drawing.Size(953, 658)
        Me.ButtonPanel.TabIndex = 194
        '
        'FocuslessButtonTwentieth
        '
        Appearance43.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonTwentieth.Appearance = Appearance43
        Me.FocuslessButtonTwentieth.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonTwentieth.ConHover = True
        Me.FocuslessButtonTwentieth.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonTwentieth.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FocuslessButtonTwentieth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonTwentieth.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.FocuslessButtonTwentieth.Image = Nothing
        Me.FocuslessButtonTwentieth.Location = New System.Drawing.Point(735, 597)
        Me.FocuslessButtonTwentieth.Name = "BtnSalirControl"
        Me.FocuslessButtonTwentieth.PressedAppearance = Appearance43
        Me.FocuslessButtonTwentieth.Size = New System.Drawing.Size(148, 38)
        Me.FocuslessButtonTwentieth.TabIndex = 187
        Me.FocuslessButtonTwentieth.Text = "SALIR"
        Me.FocuslessButtonTwentieth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonTwentieth.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FocuslessButtonTwentyFirst
        '
        Appearance44.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonTwentyFirst.Appearance = Appearance44
        Me.FocuslessButtonTwentyFirst.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonTwentyFirst.ConHover = True
        Me.FocuslessButtonTwentyFirst.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonTwentyFirst.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FocuslessButtonTwentyFirst.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonTwentyFirst.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.FocuslessButtonTwentyFirst.Image = Nothing
        Me.FocuslessButtonTwentyFirst.Location = New System.Drawing.Point(18, 597)
        Me.FocuslessButtonTwentyFirst.Name = "BtnCargarControl"
        Me.FocuslessButtonTwentyFirst.PressedAppearance = Appearance44
        Me.FocuslessButtonTwentyFirst.Size = New System.Drawing.Size(148, 38)
        Me.FocuslessButtonTwentyFirst.TabIndex = 174
        Me.FocuslessButtonTwentyFirst.Text = "CARGAR"
        Me.FocuslessButtonTwentyFirst.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonTwentyFirst.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GridControl
        '
        Me.GridControl.ArribaAbajo = False
        Me.GridControl.AsignarLayoutEdicion = False
        Me.GridControl.AsignarLayoutLectura = False
        Me.GridControl.BloquearEdicion = False
        Me.GridControl.DataSource = Me.DetailBindingSource
        Appearance45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridControl.DisplayLayout.Appearance = Appearance45
        UltraGridColumn33.Header.VisiblePosition = 0
        UltraGridColumn34.Header.VisiblePosition = 1
        UltraGridColumn35.Header.VisiblePosition = 2
        UltraGridColumn36.Header.VisiblePosition = 3
        UltraGridColumn37.Header.VisiblePosition = 4
        UltraGridColumn38.Header.VisiblePosition = 5
        UltraGridColumn39.Header.VisiblePosition = 6
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39})
        Me.GridControl.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.GridControl.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridControl.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.GridControl.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Me.GridControl.DisplayLayout.InterBandSpacing = 0
        Me.GridControl.DisplayLayout.MaxColScrollRegions = 1
        Me.GridControl.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridControl.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridControl.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.GridControl.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.GridControl.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.GridControl.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.GridControl.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.GridControl.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.GridControl.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Appearance46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance46.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance46.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance46.FontData.BoldAsString = "False"
        Appearance46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance46.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance46.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridControl.DisplayLayout.Override.HeaderAppearance = Appearance46
        Me.GridControl.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance47.FontData.Name = "Arial"
        Appearance47.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.GridControl.DisplayLayout.Override.RowAlternateAppearance = Appearance47
        Appearance48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance48.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance48.FontData.Name = "Arial"
        Appearance48.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.GridControl.DisplayLayout.Override.RowAppearance = Appearance48
        Me.GridControl.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        Me.GridControl.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Me.GridControl.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridControl.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridControl.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridControl.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.GridControl.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.GridControl.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridControl.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl.Location = New System.Drawing.Point(18, 22)
        Me.GridControl.Name = "GridControl"
        Me.GridControl.Size = New System.Drawing.Size(865, 557)
        Me.GridControl.TabIndex = 186
        '
        'DetailBindingSource
        '
        Me.DetailBindingSource.DataMember = "DtControlUnidades"
        Me.DetailBindingSource.DataSource = Me.ChargesDataSet
        '
        'FocuslessButtonTwentySecond
        '
        Appearance49.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonTwentySecond.Appearance = Appearance49
        Me.FocuslessButtonTwentySecond.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonTwentySecond.ConHover = True
        Me.FocuslessButtonTwentySecond.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonTwentySecond.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FocuslessButtonTwentySecond.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonTwentySecond.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinHorizontal
        Me.FocuslessButtonTwentySecond.Image = Nothing
        Me.FocuslessButtonTwentySecond.Location = New System.Drawing.Point(889, 538)
        Me.FocuslessButtonTwentySecond.Name = "BtnFinControl"
        Me.FocuslessButtonTwentySecond.PressedAppearance = Appearance49
        Me.FocuslessButtonTwentySecond.Size = New System.Drawing.Size(42, 40)
        Me.FocuslessButtonTwentySecond.TabIndex = 191
        Me.FocuslessButtonTwentySecond.Text = Nothing
        Me.FocuslessButtonTwentySecond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonTwentySecond.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinHorizontal
        '
        'FocuslessButtonTwentyThird
        '
        Appearance50.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonTwentyThird.Appearance = Appearance50
        Me.FocuslessButtonTwentyThird.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonTwentyThird.ConHover = True
        Me.FocuslessButtonTwentyThird.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonTwentyThird.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FocuslessButtonTwentyThird.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonTwentyThird.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.FocuslessButtonTwentyThird.Image = Nothing
        Me.FocuslessButtonTwentyThird.Location = New System.Drawing.Point(889, 68)
        Me.FocuslessButtonTwentyThird.Name = "BtnUpControl"
        Me.FocuslessButtonTwentyThird.PressedAppearance = Appearance50
        Me.FocuslessButtonTwentyThird.Size = New System.Drawing.Size(42, 40)
        Me.FocuslessButtonTwentyThird.TabIndex = 189
        Me.FocuslessButtonTwentyThird.Text = Nothing
        Me.FocuslessButtonTwentyThird.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonTwentyThird.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'FocuslessButtonTwentyFourth
        '
        Appearance51.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonTwentyFourth.Appearance = Appearance51
        Me.FocuslessButtonTwentyFourth.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonTwentyFourth.ConHover = True
        Me.FocuslessButtonTwentyFourth.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonTwentyFourth.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FocuslessButtonTwentyFourth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonTwentyFourth.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.FocuslessButtonTwentyFourth.Image = Nothing
        Me.FocuslessButtonTwentyFourth.Location = New System.Drawing.Point(889, 492)
        Me.FocuslessButtonTwentyFourth.Name = "BtnDownControl"
        Me.FocuslessButtonTwentyFourth.PressedAppearance = Appearance51
        Me.FocuslessButtonTwentyFourth.Size = New System.Drawing.Size(42, 40)
        Me.FocuslessButtonTwentyFourth.TabIndex = 190
        Me.FocuslessButtonTwentyFourth.Text = Nothing
        Me.FocuslessButtonTwentyFourth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonTwentyFourth.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'FocuslessButtonTwentyFifth
        '
        Appearance52.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonTwentyFifth.Appearance = Appearance52
        Me.FocuslessButtonTwentyFifth.BackColor = System.Drawing.Color.Transparent
        Me.FocuslessButtonTwentyFifth.ConHover = True
        Me.FocuslessButtonTwentyFifth.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FocuslessButtonTwentyFifth.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.FocuslessButtonTwentyFifth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocuslessButtonTwentyFifth.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioHorizontal
        Me.FocuslessButtonTwentyFifth.Image = Nothing
        Me.FocuslessButtonTwentyFifth.Location = New System.Drawing.Point(889, 22)
        Me.FocuslessButtonTwentyFifth.Name = "BtnInicioControl"
        Me.FocuslessButtonTwentyFifth.PressedAppearance = Appearance52
        Me.FocuslessButtonTwentyFifth.Size = New System.Drawing.Size(42, 40)
        Me.FocuslessButtonTwentyFifth.TabIndex = 188
        Me.FocuslessButtonTwentyFifth.Text = Nothing
        Me.FocuslessButtonTwentyFifth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FocuslessButtonTwentyFifth.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioHorizontal
        '
        'TabStrip
        '
        Appearance53.BackColor = System.Drawing.Color.White
        Me.TabStrip.ActiveTabAppearance = Appearance53
        Me.TabStrip.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance54.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance54.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance54.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance54.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance54.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TabStrip.Appearance = Appearance54
        Appearance55.BackColor = System.Drawing.Color.White
        Appearance55.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance55.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance55.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance55.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance55.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TabStrip.ClientAreaAppearance = Appearance55
        Me.TabStrip.Controls.Add(Me.SharedTabControlsPage)
        Me.TabStrip.Controls.Add(Me.FirstTabPage)
        Me.TabStrip.Controls.Add(Me.SecondTabPage)
        Me.TabStrip.Controls.Add(Me.ThirdTabPage)
        Me.TabStrip.Location = New System.Drawing.Point(4, 4)
        Me.TabStrip.Name = "Marco"
        Me.TabStrip.SharedControlsPage = Me.SharedTabControlsPage
        Me.TabStrip.Size = New System.Drawing.Size(1007, 732)
        Me.TabStrip.TabIndex = 182
        Me.TabStrip.TabLayoutStyle = Infragistics.Win.UltraWinTabs.TabLayoutStyle.SingleRowFixed
        Appearance56.FontData.Name = "Arial"
        Appearance56.FontData.SizeInPoints = 9.0!
        UltraTab1.ActiveAppearance = Appearance56
        Appearance57.FontData.BoldAsString = "True"
        Appearance57.FontData.Name = "Arial"
        Appearance57.FontData.SizeInPoints = 9.0!
        Appearance57.ForeColor = System.Drawing.Color.Maroon
        UltraTab1.Appearance = Appearance57
        Appearance58.FontData.BoldAsString = "True"
        Appearance58.FontData.Name = "Arial"
        Appearance58.FontData.SizeInPoints = 9.0!
        UltraTab1.ClientAreaAppearance = Appearance58
        UltraTab1.TabPage = Me.FirstTabPage
        UltraTab1.Text = "CONSULTAS"
        Appearance59.FontData.Name = "Arial"
        Appearance59.FontData.SizeInPoints = 9.0!
        UltraTab2.ActiveAppearance = Appearance59
        Appearance60.FontData.BoldAsString = "True"
        Appearance60.FontData.Name = "Arial"
        Appearance60.FontData.SizeInPoints = 9.0!
        Appearance60.ForeColor = System.Drawing.Color.Maroon
        UltraTab2.Appearance = Appearance60
        UltraTab2.TabPage = Me.SecondTabPage
        UltraTab2.Text = "RESUMEN ENTREGAS"
        Appearance61.FontData.BoldAsString = "True"
        Appearance61.FontData.Name = "Arial"
        Appearance61.FontData.SizeInPoints = 9.0!
        Appearance61.ForeColor = System.Drawing.Color.Maroon
        UltraTab3.Appearance = Appearance61
        UltraTab3.TabPage = Me.ThirdTabPage
        UltraTab3.Text = "CONTROL UNIDADES"
        Me.TabStrip.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        Me.TabStrip.TabSize = New System.Drawing.Size(200, 0)
        Me.TabStrip.TabStop = False
        Me.TabStrip.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'SharedTabControlsPage
        '
        Me.SharedTabControlsPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.SharedTabControlsPage.Name = "UltraTabSharedControlsPage1"
        Me.SharedTabControlsPage.Size = New System.Drawing.Size(1003, 706)
        '
        'FormTpvEncargosRapidosConsultar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionBarHeight = 20
        Me.ClientSize = New System.Drawing.Size(1015, 730)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvEncargosRapidosConsultar"
        Me.ShowInTaskbar = False
        Me.Text = "CONSULTA Y SELECCIÓN DE ENCARGOS"
        Me.PanelPpal.ResumeLayout(False)
        Me.FirstTabPage.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        Me.HeaderPanel.ResumeLayout(False)
        Me.HeaderPanel.PerformLayout()
        Me.FooterPanel.ResumeLayout(False)
        Me.SummaryPanel.ResumeLayout(False)
        CType(Me.GridLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChargesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChargesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridCabeceras, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DetailPanel.ResumeLayout(False)
        Me.DetailPanel.PerformLayout()
        Me.SecondTabPage.ResumeLayout(False)
        Me.ToolbarPanel.ResumeLayout(False)
        CType(Me.GridCantidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FilterPanel.ResumeLayout(False)
        Me.FilterPanel.PerformLayout()
        Me.ThirdTabPage.ResumeLayout(False)
        Me.ButtonPanel.ResumeLayout(False)
        CType(Me.GridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabStrip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabStrip.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridCabeceras As CapaUtil.TellaNoGrid
    Friend WithEvents GridCantidad As CapaUtil.TellaNoGrid
    Friend WithEvents GridControl As CapaUtil.TellaNoGrid
    Friend WithEvents GridLineas As CapaUtil.TellaNoGrid
End Class
