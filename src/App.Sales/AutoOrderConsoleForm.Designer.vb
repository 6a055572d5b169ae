<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AutoOrderConsoleForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Lineas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplemento")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descuento")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Normal")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Menu")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fastfood")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pack")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lineas_Comentarios")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lineas_Suplementos")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lineas_Fastfood")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lineas_Menus")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lineas_Packs")
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Lineas_Comentarios", 0)
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comandas")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Lineas_Suplementos", 0)
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comandas")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplementos_Comentarios")
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Suplementos_Comentarios", 2)
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comandas")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Suplementos")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Lineas_Fastfood", 0)
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comandas")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Lineas_Menus", 0)
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comandas")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplemento")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Menus_Comentarios")
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Menus_Comentarios", 5)
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comandas")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Menus")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Lineas_Packs", 0)
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comandas")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Packs_Suplementos_Packs")
        Dim UltraGridBand9 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Packs_Suplementos_Packs", 7)
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comandas")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Packs")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.IntermediasPanel = New System.Windows.Forms.Panel()
        Me.IntermediasEndButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.IntermediasDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.IntermediasUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.IntermediasHomeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.IntermediasGrid = New CapaUtil.TellaNoGrid()
        Me.OpenInPosButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.IntermediasTabLabel = New System.Windows.Forms.Label()
        Me.TransferredPanel = New System.Windows.Forms.Panel()
        Me.TransferredEndButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TransferredDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TransferredUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TransferredHomeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TransferredGrid = New CapaUtil.TellaNoGrid()
        Me.AcceptedTabLabel = New System.Windows.Forms.Label()
        Me.RefreshButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.MessagesPanel = New System.Windows.Forms.Panel()
        Me.ReadMessageButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.MessagesEndButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.MessagesDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.MessagesUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.MessagesHomeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.MessagesGrid = New CapaUtil.TellaNoGrid()
        Me.MessagesTabLabel = New System.Windows.Forms.Label()
        Me.InProcessGrid = New CapaUtil.TellaNoGrid()
        Me.InProcessHomeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.InProcessUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.InProcessDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.InProcessEndButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.InProcessTabLabel = New System.Windows.Forms.Label()
        Me.UnlockButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.InProcessPanel = New System.Windows.Forms.Panel()
        Me.OrdersTabPanel = New System.Windows.Forms.Panel()
        Me.OrderDetailPanel = New System.Windows.Forms.Panel()
        Me.DeliveryTimeLabel = New CapaUtil.TellaNoLabelFormat()
        Me.PrepTimeLabel = New CapaUtil.TellaNoLabelFormat()
        Me.PrepTimeCaptionLabel = New System.Windows.Forms.Label()
        Me.DeliveryTimeCaptionLabel = New System.Windows.Forms.Label()
        Me.OrderDetailGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.OrderBreakdownDataSet = New CapaDatos.DsDesgloseComanda()
        Me.WeblinkPanel = New System.Windows.Forms.Panel()
        Me.WeblinkDateLabel = New System.Windows.Forms.Label()
        Me.WeblinkIdLabel = New System.Windows.Forms.Label()
        Me.WeblinkMarketLabel = New System.Windows.Forms.Label()
        Me.DetailNotesLabel = New System.Windows.Forms.Label()
        Me.NotesCaptionLabel = New System.Windows.Forms.Label()
        Me.DetailCustomerLabel = New System.Windows.Forms.Label()
        Me.CustomerCaptionLabel = New System.Windows.Forms.Label()
        Me.TotalsTableLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.DetailTipLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DetailDiscountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DetailTotalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DetailPaidLabel = New CapaUtil.TellaNoLabelFormat()
        Me.DetailPaymentLabel = New System.Windows.Forms.Label()
        Me.TabsFlowPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.IntermediasPanel.SuspendLayout()
        CType(Me.IntermediasGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TransferredPanel.SuspendLayout()
        CType(Me.TransferredGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MessagesPanel.SuspendLayout()
        CType(Me.MessagesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InProcessGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InProcessPanel.SuspendLayout()
        Me.OrdersTabPanel.SuspendLayout()
        Me.OrderDetailPanel.SuspendLayout()
        CType(Me.OrderDetailGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderBreakdownDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WeblinkPanel.SuspendLayout()
        Me.TotalsTableLayout.SuspendLayout()
        Me.TabsFlowPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.RefreshButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 653)
        Me.PanelPie.Size = New System.Drawing.Size(972, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.OrdersTabPanel)
        Me.PanelPpal.Controls.Add(Me.TabsFlowPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(972, 722)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabsFlowPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.OrdersTabPanel, 0)
        '
        'PanelComandasIntermedias
        '
        Me.IntermediasPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IntermediasPanel.BackColor = System.Drawing.Color.FromArgb(247, 215, 152)
        Me.IntermediasPanel.Controls.Add(Me.IntermediasEndButton)
        Me.IntermediasPanel.Controls.Add(Me.IntermediasDownButton)
        Me.IntermediasPanel.Controls.Add(Me.IntermediasUpButton)
        Me.IntermediasPanel.Controls.Add(Me.IntermediasHomeButton)
        Me.IntermediasPanel.Controls.Add(Me.IntermediasGrid)
        Me.IntermediasPanel.Location = New System.Drawing.Point(13, 14)
        Me.IntermediasPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.IntermediasPanel.Name = "PanelComandasIntermedias"
        Me.IntermediasPanel.Size = New System.Drawing.Size(570, 553)
        Me.IntermediasPanel.TabIndex = 65
        '
        'BtnIntermediasFin
        '
        Me.IntermediasEndButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IntermediasEndButton.Appearance = Appearance1
        Me.IntermediasEndButton.BackColor = System.Drawing.Color.Transparent
        Me.IntermediasEndButton.ConHover = True
        Me.IntermediasEndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.IntermediasEndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.IntermediasEndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntermediasEndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Fin
        Me.IntermediasEndButton.Image = Nothing
        Me.IntermediasEndButton.Location = New System.Drawing.Point(526, 509)
        Me.IntermediasEndButton.Name = "BtnIntermediasFin"
        Me.IntermediasEndButton.PressedAppearance = Appearance1
        Me.IntermediasEndButton.Size = New System.Drawing.Size(44, 44)
        Me.IntermediasEndButton.TabIndex = 62
        Me.IntermediasEndButton.Text = Nothing
        Me.IntermediasEndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.IntermediasEndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Fin
        '
        'BtnIntermediasDown
        '
        Me.IntermediasDownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IntermediasDownButton.Appearance = Appearance2
        Me.IntermediasDownButton.BackColor = System.Drawing.Color.Transparent
        Me.IntermediasDownButton.ConHover = True
        Me.IntermediasDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.IntermediasDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.IntermediasDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntermediasDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Abajo
        Me.IntermediasDownButton.Image = Nothing
        Me.IntermediasDownButton.Location = New System.Drawing.Point(526, 447)
        Me.IntermediasDownButton.Name = "BtnIntermediasDown"
        Me.IntermediasDownButton.PressedAppearance = Appearance2
        Me.IntermediasDownButton.Size = New System.Drawing.Size(44, 44)
        Me.IntermediasDownButton.TabIndex = 61
        Me.IntermediasDownButton.Text = Nothing
        Me.IntermediasDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.IntermediasDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Abajo
        '
        'BtnIntermediasUp
        '
        Me.IntermediasUpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IntermediasUpButton.Appearance = Appearance3
        Me.IntermediasUpButton.BackColor = System.Drawing.Color.Transparent
        Me.IntermediasUpButton.ConHover = True
        Me.IntermediasUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.IntermediasUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.IntermediasUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntermediasUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Arriba
        Me.IntermediasUpButton.Image = Nothing
        Me.IntermediasUpButton.Location = New System.Drawing.Point(526, 62)
        Me.IntermediasUpButton.Name = "BtnIntermediasUp"
        Me.IntermediasUpButton.PressedAppearance = Appearance3
        Me.IntermediasUpButton.Size = New System.Drawing.Size(44, 44)
        Me.IntermediasUpButton.TabIndex = 60
        Me.IntermediasUpButton.Text = Nothing
        Me.IntermediasUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.IntermediasUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Arriba
        '
        'BtnIntermediasInicio
        '
        Me.IntermediasHomeButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IntermediasHomeButton.Appearance = Appearance4
        Me.IntermediasHomeButton.BackColor = System.Drawing.Color.Transparent
        Me.IntermediasHomeButton.ConHover = True
        Me.IntermediasHomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.IntermediasHomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.IntermediasHomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntermediasHomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Inicio
        Me.IntermediasHomeButton.Image = Nothing
        Me.IntermediasHomeButton.Location = New System.Drawing.Point(526, 0)
        Me.IntermediasHomeButton.Name = "BtnIntermediasInicio"
        Me.IntermediasHomeButton.PressedAppearance = Appearance4
        Me.IntermediasHomeButton.Size = New System.Drawing.Size(44, 44)
        Me.IntermediasHomeButton.TabIndex = 59
        Me.IntermediasHomeButton.Text = Nothing
        Me.IntermediasHomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.IntermediasHomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'GridIntermedias
        '
        Me.IntermediasGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IntermediasGrid.ArribaAbajo = False
        Me.IntermediasGrid.AsignarLayoutEdicion = False
        Me.IntermediasGrid.AsignarLayoutLectura = False
        Me.IntermediasGrid.BloquearEdicion = False
        Appearance5.BackColor = System.Drawing.Color.FromArgb(250, 204, 152)
        Me.IntermediasGrid.DisplayLayout.Appearance = Appearance5
        Me.IntermediasGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.IntermediasGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.IntermediasGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.IntermediasGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance6.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance6.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.BorderColor = System.Drawing.SystemColors.Window
        Me.IntermediasGrid.DisplayLayout.GroupByBox.Appearance = Appearance6
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.IntermediasGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance7
        Me.IntermediasGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.IntermediasGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance8.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance8.BackColor2 = System.Drawing.SystemColors.Control
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance8.ForeColor = System.Drawing.SystemColors.GrayText
        Me.IntermediasGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance8
        Me.IntermediasGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.IntermediasGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Appearance9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntermediasGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.Gainsboro
        Appearance10.ForeColor = System.Drawing.Color.SaddleBrown
        Me.IntermediasGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance10
        Me.IntermediasGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.IntermediasGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.IntermediasGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.IntermediasGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.IntermediasGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.IntermediasGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.IntermediasGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.IntermediasGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Me.IntermediasGrid.DisplayLayout.Override.CardAreaAppearance = Appearance11
        Appearance12.BorderColor = System.Drawing.Color.Silver
        Appearance12.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.IntermediasGrid.DisplayLayout.Override.CellAppearance = Appearance12
        Me.IntermediasGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.IntermediasGrid.DisplayLayout.Override.CellPadding = 0
        Appearance13.BackColor = System.Drawing.SystemColors.Control
        Appearance13.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance13.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance13.BorderColor = System.Drawing.SystemColors.Window
        Me.IntermediasGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(247, 215, 152)
        Appearance14.BackColor2 = System.Drawing.Color.FromArgb(247, 165, 62)
        Appearance14.ForeColor = System.Drawing.Color.Black
        Appearance14.TextHAlign = Infragistics.Win.HAlign.Left
        Me.IntermediasGrid.DisplayLayout.Override.HeaderAppearance = Appearance14
        Me.IntermediasGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance15.BackColor = System.Drawing.Color.FromArgb(250, 238, 222)
        Me.IntermediasGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(250, 227, 200)
        Appearance16.BorderColor = System.Drawing.Color.DimGray
        Me.IntermediasGrid.DisplayLayout.Override.RowAppearance = Appearance16
        Me.IntermediasGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.IntermediasGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.IntermediasGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.IntermediasGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.IntermediasGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Appearance17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.IntermediasGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance17
        Me.IntermediasGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.IntermediasGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.IntermediasGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.IntermediasGrid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntermediasGrid.Location = New System.Drawing.Point(0, 0)
        Me.IntermediasGrid.Name = "GridIntermedias"
        Me.IntermediasGrid.Size = New System.Drawing.Size(518, 553)
        Me.IntermediasGrid.TabIndex = 53
        Me.IntermediasGrid.Text = "UltraGrid1"
        '
        'BtnAbrirEnTpv
        '
        Me.OpenInPosButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OpenInPosButton.Appearance = Appearance18
        Me.OpenInPosButton.BackColor = System.Drawing.Color.Transparent
        Me.OpenInPosButton.ConHover = True
        Me.OpenInPosButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.OpenInPosButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.OpenInPosButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenInPosButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.OpenInPosButton.Image = Nothing
        Me.OpenInPosButton.Location = New System.Drawing.Point(228, 497)
        Me.OpenInPosButton.Name = "BtnAbrirEnTpv"
        Me.OpenInPosButton.PressedAppearance = Appearance18
        Me.OpenInPosButton.Size = New System.Drawing.Size(76, 44)
        Me.OpenInPosButton.TabIndex = 72
        Me.OpenInPosButton.Text = "Abrir Comanda"
        Me.OpenInPosButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpenInPosButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        Me.OpenInPosButton.Visible = False
        '
        'LblOpcionPestanyaIntermedias
        '
        Me.IntermediasTabLabel.BackColor = System.Drawing.Color.White
        Me.IntermediasTabLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IntermediasTabLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntermediasTabLabel.ForeColor = System.Drawing.Color.SteelBlue
        Me.IntermediasTabLabel.Location = New System.Drawing.Point(0, 0)
        Me.IntermediasTabLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.IntermediasTabLabel.Name = "LblOpcionPestanyaIntermedias"
        Me.IntermediasTabLabel.Size = New System.Drawing.Size(172, 35)
        Me.IntermediasTabLabel.TabIndex = 69
        Me.IntermediasTabLabel.Text = "Pendientes"
        Me.IntermediasTabLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelComandasTraspasadas
        '
        Me.TransferredPanel.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TransferredPanel.Controls.Add(Me.TransferredEndButton)
        Me.TransferredPanel.Controls.Add(Me.TransferredDownButton)
        Me.TransferredPanel.Controls.Add(Me.TransferredUpButton)
        Me.TransferredPanel.Controls.Add(Me.TransferredHomeButton)
        Me.TransferredPanel.Controls.Add(Me.TransferredGrid)
        Me.TransferredPanel.Location = New System.Drawing.Point(73, 0)
        Me.TransferredPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.TransferredPanel.Name = "PanelComandasTraspasadas"
        Me.TransferredPanel.Size = New System.Drawing.Size(446, 449)
        Me.TransferredPanel.TabIndex = 66
        '
        'BtnTraspasadasFin
        '
        Me.TransferredEndButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TransferredEndButton.Appearance = Appearance19
        Me.TransferredEndButton.BackColor = System.Drawing.Color.Transparent
        Me.TransferredEndButton.ConHover = True
        Me.TransferredEndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TransferredEndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.TransferredEndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferredEndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Fin
        Me.TransferredEndButton.Image = Nothing
        Me.TransferredEndButton.Location = New System.Drawing.Point(402, 405)
        Me.TransferredEndButton.Name = "BtnTraspasadasFin"
        Me.TransferredEndButton.PressedAppearance = Appearance19
        Me.TransferredEndButton.Size = New System.Drawing.Size(44, 44)
        Me.TransferredEndButton.TabIndex = 62
        Me.TransferredEndButton.Text = Nothing
        Me.TransferredEndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransferredEndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Fin
        '
        'BtnTraspasadasDown
        '
        Me.TransferredDownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TransferredDownButton.Appearance = Appearance20
        Me.TransferredDownButton.BackColor = System.Drawing.Color.Transparent
        Me.TransferredDownButton.ConHover = True
        Me.TransferredDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TransferredDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.TransferredDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferredDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Abajo
        Me.TransferredDownButton.Image = Nothing
        Me.TransferredDownButton.Location = New System.Drawing.Point(402, 343)
        Me.TransferredDownButton.Name = "BtnTraspasadasDown"
        Me.TransferredDownButton.PressedAppearance = Appearance20
        Me.TransferredDownButton.Size = New System.Drawing.Size(44, 44)
        Me.TransferredDownButton.TabIndex = 61
        Me.TransferredDownButton.Text = Nothing
        Me.TransferredDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransferredDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Abajo
        '
        'BtnTraspasadasUp
        '
        Me.TransferredUpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TransferredUpButton.Appearance = Appearance21
        Me.TransferredUpButton.BackColor = System.Drawing.Color.Transparent
        Me.TransferredUpButton.ConHover = True
        Me.TransferredUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TransferredUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.TransferredUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferredUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Arriba
        Me.TransferredUpButton.Image = Nothing
        Me.TransferredUpButton.Location = New System.Drawing.Point(402, 62)
        Me.TransferredUpButton.Name = "BtnTraspasadasUp"
        Me.TransferredUpButton.PressedAppearance = Appearance21
        Me.TransferredUpButton.Size = New System.Drawing.Size(44, 44)
        Me.TransferredUpButton.TabIndex = 60
        Me.TransferredUpButton.Text = Nothing
        Me.TransferredUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransferredUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Arriba
        '
        'BtnTraspasadasInicio
        '
        Me.TransferredHomeButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TransferredHomeButton.Appearance = Appearance22
        Me.TransferredHomeButton.BackColor = System.Drawing.Color.Transparent
        Me.TransferredHomeButton.ConHover = True
        Me.TransferredHomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TransferredHomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.TransferredHomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferredHomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Inicio
        Me.TransferredHomeButton.Image = Nothing
        Me.TransferredHomeButton.Location = New System.Drawing.Point(402, 0)
        Me.TransferredHomeButton.Name = "BtnTraspasadasInicio"
        Me.TransferredHomeButton.PressedAppearance = Appearance22
        Me.TransferredHomeButton.Size = New System.Drawing.Size(44, 44)
        Me.TransferredHomeButton.TabIndex = 59
        Me.TransferredHomeButton.Text = Nothing
        Me.TransferredHomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransferredHomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'GridTraspasadas
        '
        Me.TransferredGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TransferredGrid.ArribaAbajo = False
        Me.TransferredGrid.AsignarLayoutEdicion = False
        Me.TransferredGrid.AsignarLayoutLectura = False
        Me.TransferredGrid.BloquearEdicion = False
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.TransferredGrid.DisplayLayout.Appearance = Appearance23
        Me.TransferredGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.TransferredGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.TransferredGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.TransferredGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance24.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance24.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance24.BorderColor = System.Drawing.SystemColors.Window
        Me.TransferredGrid.DisplayLayout.GroupByBox.Appearance = Appearance24
        Appearance25.ForeColor = System.Drawing.SystemColors.GrayText
        Me.TransferredGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance25
        Me.TransferredGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.TransferredGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance26.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance26.BackColor2 = System.Drawing.SystemColors.Control
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance26.ForeColor = System.Drawing.SystemColors.GrayText
        Me.TransferredGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance26
        Me.TransferredGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.TransferredGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance27.BackColor = System.Drawing.SystemColors.Window
        Appearance27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TransferredGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance27
        Me.TransferredGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.TransferredGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.TransferredGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.TransferredGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.TransferredGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.TransferredGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.TransferredGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.TransferredGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance28.BackColor = System.Drawing.SystemColors.Window
        Me.TransferredGrid.DisplayLayout.Override.CardAreaAppearance = Appearance28
        Appearance29.BorderColor = System.Drawing.Color.Silver
        Appearance29.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.TransferredGrid.DisplayLayout.Override.CellAppearance = Appearance29
        Me.TransferredGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.TransferredGrid.DisplayLayout.Override.CellPadding = 0
        Appearance30.BackColor = System.Drawing.SystemColors.Control
        Appearance30.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance30.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance30.BorderColor = System.Drawing.SystemColors.Window
        Me.TransferredGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance30
        Appearance31.BackColor = System.Drawing.Color.Lavender
        Appearance31.BackColor2 = System.Drawing.Color.SlateGray
        Appearance31.ForeColor = System.Drawing.Color.Black
        Appearance31.TextHAlign = Infragistics.Win.HAlign.Left
        Me.TransferredGrid.DisplayLayout.Override.HeaderAppearance = Appearance31
        Me.TransferredGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance32.BackColor = System.Drawing.Color.Lavender
        Me.TransferredGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance32
        Appearance33.BackColor = System.Drawing.Color.Lavender
        Appearance33.BorderColor = System.Drawing.Color.Black
        Me.TransferredGrid.DisplayLayout.Override.RowAppearance = Appearance33
        Me.TransferredGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.TransferredGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.TransferredGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.TransferredGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.TransferredGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Appearance34.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TransferredGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance34
        Me.TransferredGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.TransferredGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.TransferredGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.TransferredGrid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferredGrid.Location = New System.Drawing.Point(0, 0)
        Me.TransferredGrid.Name = "GridTraspasadas"
        Me.TransferredGrid.Size = New System.Drawing.Size(394, 451)
        Me.TransferredGrid.TabIndex = 53
        Me.TransferredGrid.Text = "UltraGrid1"
        '
        'LblOpcionPestanyaAceptadas
        '
        Me.AcceptedTabLabel.BackColor = System.Drawing.Color.LightYellow
        Me.AcceptedTabLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AcceptedTabLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptedTabLabel.ForeColor = System.Drawing.Color.Gray
        Me.AcceptedTabLabel.Location = New System.Drawing.Point(172, 0)
        Me.AcceptedTabLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.AcceptedTabLabel.Name = "LblOpcionPestanyaAceptadas"
        Me.AcceptedTabLabel.Size = New System.Drawing.Size(172, 35)
        Me.AcceptedTabLabel.TabIndex = 69
        Me.AcceptedTabLabel.Text = "Aceptadas"
        Me.AcceptedTabLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnRefrescar
        '
        Me.RefreshButton.Appearance = Appearance35
        Me.RefreshButton.BackColor = System.Drawing.Color.Transparent
        Me.RefreshButton.ConHover = True
        Me.RefreshButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RefreshButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefreshButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.RefreshButton.Image = Nothing
        Me.RefreshButton.Location = New System.Drawing.Point(172, 18)
        Me.RefreshButton.Name = "BtnRefrescar"
        Me.RefreshButton.PressedAppearance = Appearance35
        Me.RefreshButton.Size = New System.Drawing.Size(128, 35)
        Me.RefreshButton.TabIndex = 65
        Me.RefreshButton.Text = "Refrescar"
        Me.RefreshButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RefreshButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        Me.RefreshButton.Visible = False
        '
        'BtnSalir
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.Appearance = Appearance36
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(670, 18)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance36
        Me.ExitButton.Size = New System.Drawing.Size(128, 35)
        Me.ExitButton.TabIndex = 64
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'PanelMensajes
        '
        Me.MessagesPanel.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.MessagesPanel.Controls.Add(Me.ReadMessageButton)
        Me.MessagesPanel.Controls.Add(Me.MessagesEndButton)
        Me.MessagesPanel.Controls.Add(Me.MessagesDownButton)
        Me.MessagesPanel.Controls.Add(Me.MessagesUpButton)
        Me.MessagesPanel.Controls.Add(Me.MessagesHomeButton)
        Me.MessagesPanel.Controls.Add(Me.MessagesGrid)
        Me.MessagesPanel.Location = New System.Drawing.Point(0, 295)
        Me.MessagesPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.MessagesPanel.Name = "PanelMensajes"
        Me.MessagesPanel.Size = New System.Drawing.Size(368, 272)
        Me.MessagesPanel.TabIndex = 68
        '
        'BtnLeerMensaje
        '
        Me.ReadMessageButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReadMessageButton.Appearance = Appearance37
        Me.ReadMessageButton.BackColor = System.Drawing.Color.Transparent
        Me.ReadMessageButton.ConHover = True
        Me.ReadMessageButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReadMessageButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ReadMessageButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadMessageButton.ForeColor = System.Drawing.Color.Black
        Me.ReadMessageButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ReadMessageButton.Image = Nothing
        Me.ReadMessageButton.Location = New System.Drawing.Point(324, 114)
        Me.ReadMessageButton.Name = "BtnLeerMensaje"
        Me.ReadMessageButton.PressedAppearance = Appearance37
        Me.ReadMessageButton.Size = New System.Drawing.Size(44, 44)
        Me.ReadMessageButton.TabIndex = 70
        Me.ReadMessageButton.Text = "Leer"
        Me.ReadMessageButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReadMessageButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'BtnMensajesFin
        '
        Me.MessagesEndButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MessagesEndButton.Appearance = Appearance38
        Me.MessagesEndButton.BackColor = System.Drawing.Color.Transparent
        Me.MessagesEndButton.ConHover = True
        Me.MessagesEndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MessagesEndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.MessagesEndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessagesEndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Fin
        Me.MessagesEndButton.Image = Nothing
        Me.MessagesEndButton.Location = New System.Drawing.Point(324, 228)
        Me.MessagesEndButton.Name = "BtnMensajesFin"
        Me.MessagesEndButton.PressedAppearance = Appearance38
        Me.MessagesEndButton.Size = New System.Drawing.Size(44, 44)
        Me.MessagesEndButton.TabIndex = 62
        Me.MessagesEndButton.Text = Nothing
        Me.MessagesEndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MessagesEndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Fin
        '
        'BtnMensajesDown
        '
        Me.MessagesDownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MessagesDownButton.Appearance = Appearance39
        Me.MessagesDownButton.BackColor = System.Drawing.Color.Transparent
        Me.MessagesDownButton.ConHover = True
        Me.MessagesDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MessagesDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.MessagesDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessagesDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Abajo
        Me.MessagesDownButton.Image = Nothing
        Me.MessagesDownButton.Location = New System.Drawing.Point(324, 166)
        Me.MessagesDownButton.Name = "BtnMensajesDown"
        Me.MessagesDownButton.PressedAppearance = Appearance39
        Me.MessagesDownButton.Size = New System.Drawing.Size(44, 44)
        Me.MessagesDownButton.TabIndex = 61
        Me.MessagesDownButton.Text = Nothing
        Me.MessagesDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MessagesDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Abajo
        '
        'BtnMensajesUp
        '
        Me.MessagesUpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MessagesUpButton.Appearance = Appearance40
        Me.MessagesUpButton.BackColor = System.Drawing.Color.Transparent
        Me.MessagesUpButton.ConHover = True
        Me.MessagesUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MessagesUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.MessagesUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessagesUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Arriba
        Me.MessagesUpButton.Image = Nothing
        Me.MessagesUpButton.Location = New System.Drawing.Point(324, 62)
        Me.MessagesUpButton.Name = "BtnMensajesUp"
        Me.MessagesUpButton.PressedAppearance = Appearance40
        Me.MessagesUpButton.Size = New System.Drawing.Size(44, 44)
        Me.MessagesUpButton.TabIndex = 60
        Me.MessagesUpButton.Text = Nothing
        Me.MessagesUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MessagesUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Arriba
        '
        'BtnMensajesInicio
        '
        Me.MessagesHomeButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MessagesHomeButton.Appearance = Appearance41
        Me.MessagesHomeButton.BackColor = System.Drawing.Color.Transparent
        Me.MessagesHomeButton.ConHover = True
        Me.MessagesHomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MessagesHomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.MessagesHomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessagesHomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Inicio
        Me.MessagesHomeButton.Image = Nothing
        Me.MessagesHomeButton.Location = New System.Drawing.Point(324, 0)
        Me.MessagesHomeButton.Name = "BtnMensajesInicio"
        Me.MessagesHomeButton.PressedAppearance = Appearance41
        Me.MessagesHomeButton.Size = New System.Drawing.Size(44, 44)
        Me.MessagesHomeButton.TabIndex = 59
        Me.MessagesHomeButton.Text = Nothing
        Me.MessagesHomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MessagesHomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'GridMensajes
        '
        Me.MessagesGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MessagesGrid.ArribaAbajo = False
        Me.MessagesGrid.AsignarLayoutEdicion = False
        Me.MessagesGrid.AsignarLayoutLectura = False
        Me.MessagesGrid.BloquearEdicion = False
        Appearance42.BackColor = System.Drawing.SystemColors.Window
        Appearance42.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.MessagesGrid.DisplayLayout.Appearance = Appearance42
        Me.MessagesGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.MessagesGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.MessagesGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.MessagesGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance43.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance43.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance43.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance43.BorderColor = System.Drawing.SystemColors.Window
        Me.MessagesGrid.DisplayLayout.GroupByBox.Appearance = Appearance43
        Appearance44.ForeColor = System.Drawing.SystemColors.GrayText
        Me.MessagesGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance44
        Me.MessagesGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.MessagesGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance45.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance45.BackColor2 = System.Drawing.SystemColors.Control
        Appearance45.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance45.ForeColor = System.Drawing.SystemColors.GrayText
        Me.MessagesGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance45
        Me.MessagesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.MessagesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance46.BackColor = System.Drawing.SystemColors.Window
        Appearance46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MessagesGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance46
        Me.MessagesGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.MessagesGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.MessagesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.MessagesGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.MessagesGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.MessagesGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.MessagesGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.MessagesGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance47.BackColor = System.Drawing.SystemColors.Window
        Me.MessagesGrid.DisplayLayout.Override.CardAreaAppearance = Appearance47
        Appearance48.BorderColor = System.Drawing.Color.Silver
        Appearance48.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.MessagesGrid.DisplayLayout.Override.CellAppearance = Appearance48
        Me.MessagesGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.MessagesGrid.DisplayLayout.Override.CellPadding = 0
        Appearance49.BackColor = System.Drawing.SystemColors.Control
        Appearance49.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance49.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance49.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance49.BorderColor = System.Drawing.SystemColors.Window
        Me.MessagesGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance49
        Appearance50.BackColor = System.Drawing.Color.Lavender
        Appearance50.BackColor2 = System.Drawing.Color.SlateGray
        Appearance50.ForeColor = System.Drawing.Color.Black
        Appearance50.TextHAlign = Infragistics.Win.HAlign.Left
        Me.MessagesGrid.DisplayLayout.Override.HeaderAppearance = Appearance50
        Me.MessagesGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance51.BackColor = System.Drawing.Color.Lavender
        Me.MessagesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance51
        Appearance52.BackColor = System.Drawing.Color.Lavender
        Appearance52.BorderColor = System.Drawing.Color.Black
        Me.MessagesGrid.DisplayLayout.Override.RowAppearance = Appearance52
        Me.MessagesGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.MessagesGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.MessagesGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.MessagesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.MessagesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Appearance53.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MessagesGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance53
        Me.MessagesGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.MessagesGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.MessagesGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.MessagesGrid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessagesGrid.Location = New System.Drawing.Point(0, 0)
        Me.MessagesGrid.Name = "GridMensajes"
        Me.MessagesGrid.Size = New System.Drawing.Size(316, 272)
        Me.MessagesGrid.TabIndex = 53
        Me.MessagesGrid.Text = "UltraGrid1"
        '
        'LblOpcionPestanyaMensajes
        '
        Me.MessagesTabLabel.BackColor = System.Drawing.Color.LightYellow
        Me.MessagesTabLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MessagesTabLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessagesTabLabel.ForeColor = System.Drawing.Color.Gray
        Me.MessagesTabLabel.Location = New System.Drawing.Point(344, 0)
        Me.MessagesTabLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.MessagesTabLabel.Name = "LblOpcionPestanyaMensajes"
        Me.MessagesTabLabel.Size = New System.Drawing.Size(172, 35)
        Me.MessagesTabLabel.TabIndex = 69
        Me.MessagesTabLabel.Text = "Mensajes"
        Me.MessagesTabLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridEnProceso
        '
        Me.InProcessGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InProcessGrid.ArribaAbajo = False
        Me.InProcessGrid.AsignarLayoutEdicion = False
        Me.InProcessGrid.AsignarLayoutLectura = False
        Me.InProcessGrid.BloquearEdicion = False
        Appearance54.BackColor = System.Drawing.SystemColors.Window
        Appearance54.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.InProcessGrid.DisplayLayout.Appearance = Appearance54
        Me.InProcessGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.InProcessGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.InProcessGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.InProcessGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance55.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance55.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance55.BorderColor = System.Drawing.SystemColors.Window
        Me.InProcessGrid.DisplayLayout.GroupByBox.Appearance = Appearance55
        Appearance56.ForeColor = System.Drawing.SystemColors.GrayText
        Me.InProcessGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance56
        Me.InProcessGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.InProcessGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance57.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance57.BackColor2 = System.Drawing.SystemColors.Control
        Appearance57.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance57.ForeColor = System.Drawing.SystemColors.GrayText
        Me.InProcessGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance57
        Me.InProcessGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.InProcessGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance58.BackColor = System.Drawing.SystemColors.Window
        Appearance58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InProcessGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance58
        Me.InProcessGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.InProcessGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.InProcessGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.InProcessGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.InProcessGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.InProcessGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.InProcessGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.InProcessGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance59.BackColor = System.Drawing.SystemColors.Window
        Me.InProcessGrid.DisplayLayout.Override.CardAreaAppearance = Appearance59
        Appearance60.BorderColor = System.Drawing.Color.Silver
        Appearance60.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.InProcessGrid.DisplayLayout.Override.CellAppearance = Appearance60
        Me.InProcessGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.InProcessGrid.DisplayLayout.Override.CellPadding = 0
        Appearance61.BackColor = System.Drawing.SystemColors.Control
        Appearance61.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance61.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance61.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance61.BorderColor = System.Drawing.SystemColors.Window
        Me.InProcessGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance61
        Appearance62.BackColor = System.Drawing.Color.Lavender
        Appearance62.BackColor2 = System.Drawing.Color.SlateGray
        Appearance62.ForeColor = System.Drawing.Color.Black
        Appearance62.TextHAlign = Infragistics.Win.HAlign.Left
        Me.InProcessGrid.DisplayLayout.Override.HeaderAppearance = Appearance62
        Me.InProcessGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance63.BackColor = System.Drawing.Color.Lavender
        Me.InProcessGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance63
        Appearance64.BackColor = System.Drawing.Color.Lavender
        Appearance64.BorderColor = System.Drawing.Color.Black
        Me.InProcessGrid.DisplayLayout.Override.RowAppearance = Appearance64
        Me.InProcessGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.InProcessGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.InProcessGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.InProcessGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.InProcessGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Appearance65.BackColor = System.Drawing.SystemColors.ControlLight
        Me.InProcessGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance65
        Me.InProcessGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.InProcessGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.InProcessGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.InProcessGrid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InProcessGrid.Location = New System.Drawing.Point(0, 0)
        Me.InProcessGrid.Name = "GridEnProceso"
        Me.InProcessGrid.Size = New System.Drawing.Size(316, 272)
        Me.InProcessGrid.TabIndex = 53
        Me.InProcessGrid.Text = "UltraGrid1"
        '
        'BtnEnProcesoInicio
        '
        Me.InProcessHomeButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InProcessHomeButton.Appearance = Appearance66
        Me.InProcessHomeButton.BackColor = System.Drawing.Color.Transparent
        Me.InProcessHomeButton.ConHover = True
        Me.InProcessHomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.InProcessHomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.InProcessHomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InProcessHomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Inicio
        Me.InProcessHomeButton.Image = Nothing
        Me.InProcessHomeButton.Location = New System.Drawing.Point(324, 0)
        Me.InProcessHomeButton.Name = "BtnEnProcesoInicio"
        Me.InProcessHomeButton.PressedAppearance = Appearance66
        Me.InProcessHomeButton.Size = New System.Drawing.Size(44, 44)
        Me.InProcessHomeButton.TabIndex = 59
        Me.InProcessHomeButton.Text = Nothing
        Me.InProcessHomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InProcessHomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'BtnEnProcesoUp
        '
        Me.InProcessUpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InProcessUpButton.Appearance = Appearance67
        Me.InProcessUpButton.BackColor = System.Drawing.Color.Transparent
        Me.InProcessUpButton.ConHover = True
        Me.InProcessUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.InProcessUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.InProcessUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InProcessUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Arriba
        Me.InProcessUpButton.Image = Nothing
        Me.InProcessUpButton.Location = New System.Drawing.Point(324, 62)
        Me.InProcessUpButton.Name = "BtnEnProcesoUp"
        Me.InProcessUpButton.PressedAppearance = Appearance67
        Me.InProcessUpButton.Size = New System.Drawing.Size(44, 44)
        Me.InProcessUpButton.TabIndex = 60
        Me.InProcessUpButton.Text = Nothing
        Me.InProcessUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InProcessUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Arriba
        '
        'BtnEnProcesoDown
        '
        Me.InProcessDownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InProcessDownButton.Appearance = Appearance68
        Me.InProcessDownButton.BackColor = System.Drawing.Color.Transparent
        Me.InProcessDownButton.ConHover = True
        Me.InProcessDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.InProcessDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.InProcessDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InProcessDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Abajo
        Me.InProcessDownButton.Image = Nothing
        Me.InProcessDownButton.Location = New System.Drawing.Point(324, 166)
        Me.InProcessDownButton.Name = "BtnEnProcesoDown"
        Me.InProcessDownButton.PressedAppearance = Appearance68
        Me.InProcessDownButton.Size = New System.Drawing.Size(44, 44)
        Me.InProcessDownButton.TabIndex = 61
        Me.InProcessDownButton.Text = Nothing
        Me.InProcessDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InProcessDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Abajo
        '
        'BtnEnProcesoFin
        '
        Me.InProcessEndButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InProcessEndButton.Appearance = Appearance69
        Me.InProcessEndButton.BackColor = System.Drawing.Color.Transparent
        Me.InProcessEndButton.ConHover = True
        Me.InProcessEndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.InProcessEndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.InProcessEndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InProcessEndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Fin
        Me.InProcessEndButton.Image = Nothing
        Me.InProcessEndButton.Location = New System.Drawing.Point(324, 228)
        Me.InProcessEndButton.Name = "BtnEnProcesoFin"
        Me.InProcessEndButton.PressedAppearance = Appearance69
        Me.InProcessEndButton.Size = New System.Drawing.Size(44, 44)
        Me.InProcessEndButton.TabIndex = 62
        Me.InProcessEndButton.Text = Nothing
        Me.InProcessEndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InProcessEndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Fin
        '
        'LblOpcionPestanyaEnProceso
        '
        Me.InProcessTabLabel.BackColor = System.Drawing.Color.LightYellow
        Me.InProcessTabLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InProcessTabLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InProcessTabLabel.ForeColor = System.Drawing.Color.Gray
        Me.InProcessTabLabel.Location = New System.Drawing.Point(516, 0)
        Me.InProcessTabLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.InProcessTabLabel.Name = "LblOpcionPestanyaEnProceso"
        Me.InProcessTabLabel.Size = New System.Drawing.Size(172, 35)
        Me.InProcessTabLabel.TabIndex = 69
        Me.InProcessTabLabel.Text = "En proceso"
        Me.InProcessTabLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnDesbloquear
        '
        Me.UnlockButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UnlockButton.Appearance = Appearance70
        Me.UnlockButton.BackColor = System.Drawing.Color.Transparent
        Me.UnlockButton.ConHover = True
        Me.UnlockButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UnlockButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.UnlockButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnlockButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.UnlockButton.Image = Nothing
        Me.UnlockButton.Location = New System.Drawing.Point(324, 114)
        Me.UnlockButton.Name = "BtnDesbloquear"
        Me.UnlockButton.PressedAppearance = Appearance70
        Me.UnlockButton.Size = New System.Drawing.Size(44, 44)
        Me.UnlockButton.TabIndex = 179
        Me.UnlockButton.Text = Nothing
        Me.UnlockButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnlockButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PanelComandasEnProceso
        '
        Me.InProcessPanel.BackColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.InProcessPanel.Controls.Add(Me.UnlockButton)
        Me.InProcessPanel.Controls.Add(Me.InProcessEndButton)
        Me.InProcessPanel.Controls.Add(Me.InProcessDownButton)
        Me.InProcessPanel.Controls.Add(Me.InProcessUpButton)
        Me.InProcessPanel.Controls.Add(Me.InProcessHomeButton)
        Me.InProcessPanel.Controls.Add(Me.InProcessGrid)
        Me.InProcessPanel.Location = New System.Drawing.Point(0, 14)
        Me.InProcessPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.InProcessPanel.Name = "PanelComandasEnProceso"
        Me.InProcessPanel.Size = New System.Drawing.Size(368, 272)
        Me.InProcessPanel.TabIndex = 35
        '
        'PanelPestanyaComandas
        '
        Me.OrdersTabPanel.BackColor = System.Drawing.Color.White
        Me.OrdersTabPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OrdersTabPanel.Controls.Add(Me.InProcessPanel)
        Me.OrdersTabPanel.Controls.Add(Me.MessagesPanel)
        Me.OrdersTabPanel.Controls.Add(Me.OrderDetailPanel)
        Me.OrdersTabPanel.Controls.Add(Me.TransferredPanel)
        Me.OrdersTabPanel.Controls.Add(Me.IntermediasPanel)
        Me.OrdersTabPanel.Location = New System.Drawing.Point(12, 49)
        Me.OrdersTabPanel.Name = "PanelPestanyaComandas"
        Me.OrdersTabPanel.Size = New System.Drawing.Size(943, 583)
        Me.OrdersTabPanel.TabIndex = 69
        '
        'PanelDetalleComanda
        '
        Me.OrderDetailPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OrderDetailPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OrderDetailPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OrderDetailPanel.Controls.Add(Me.DeliveryTimeLabel)
        Me.OrderDetailPanel.Controls.Add(Me.PrepTimeLabel)
        Me.OrderDetailPanel.Controls.Add(Me.PrepTimeCaptionLabel)
        Me.OrderDetailPanel.Controls.Add(Me.DeliveryTimeCaptionLabel)
        Me.OrderDetailPanel.Controls.Add(Me.OpenInPosButton)
        Me.OrderDetailPanel.Controls.Add(Me.OrderDetailGrid)
        Me.OrderDetailPanel.Controls.Add(Me.WeblinkPanel)
        Me.OrderDetailPanel.Controls.Add(Me.DetailNotesLabel)
        Me.OrderDetailPanel.Controls.Add(Me.NotesCaptionLabel)
        Me.OrderDetailPanel.Controls.Add(Me.DetailCustomerLabel)
        Me.OrderDetailPanel.Controls.Add(Me.CustomerCaptionLabel)
        Me.OrderDetailPanel.Controls.Add(Me.TotalsTableLayout)
        Me.OrderDetailPanel.Location = New System.Drawing.Point(605, 14)
        Me.OrderDetailPanel.Name = "PanelDetalleComanda"
        Me.OrderDetailPanel.Size = New System.Drawing.Size(324, 553)
        Me.OrderDetailPanel.TabIndex = 66
        '
        'LblDetalleHoraEjec
        '
        Me.DeliveryTimeLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DeliveryTimeLabel.BackColor = System.Drawing.Color.Transparent
        Me.DeliveryTimeLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DeliveryTimeLabel.ForeColor = System.Drawing.Color.Black
        Me.DeliveryTimeLabel.Location = New System.Drawing.Point(105, 348)
        Me.DeliveryTimeLabel.Name = "LblDetalleHoraEjec"
        Me.DeliveryTimeLabel.Size = New System.Drawing.Size(106, 15)
        Me.DeliveryTimeLabel.TabIndex = 93
        Me.DeliveryTimeLabel.Text = "21:30"
        Me.DeliveryTimeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeliveryTimeLabel.Value = New Date(2020, 5, 16, 21, 30, 0, 0)
        Me.DeliveryTimeLabel.VerCeros = False
        Me.DeliveryTimeLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.DeliveryTimeLabel.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.SoloHoraMin
        Me.DeliveryTimeLabel.VerFechaLimite = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.DeliveryTimeLabel.VerMoneda = True
        '
        'LblDetalleHoraPrep
        '
        Me.PrepTimeLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrepTimeLabel.BackColor = System.Drawing.Color.Transparent
        Me.PrepTimeLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PrepTimeLabel.ForeColor = System.Drawing.Color.Black
        Me.PrepTimeLabel.Location = New System.Drawing.Point(105, 326)
        Me.PrepTimeLabel.Name = "LblDetalleHoraPrep"
        Me.PrepTimeLabel.Size = New System.Drawing.Size(106, 15)
        Me.PrepTimeLabel.TabIndex = 92
        Me.PrepTimeLabel.Text = "21:00"
        Me.PrepTimeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PrepTimeLabel.Value = New Date(2020, 5, 16, 21, 0, 0, 0)
        Me.PrepTimeLabel.VerCeros = False
        Me.PrepTimeLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PrepTimeLabel.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.SoloHoraMin
        Me.PrepTimeLabel.VerFechaLimite = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.PrepTimeLabel.VerMoneda = True
        '
        'LabelDetalleHoraPrep
        '
        Me.PrepTimeCaptionLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PrepTimeCaptionLabel.AutoSize = True
        Me.PrepTimeCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.PrepTimeCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PrepTimeCaptionLabel.ForeColor = System.Drawing.Color.Black
        Me.PrepTimeCaptionLabel.Location = New System.Drawing.Point(12, 326)
        Me.PrepTimeCaptionLabel.Name = "LabelDetalleHoraPrep"
        Me.PrepTimeCaptionLabel.Size = New System.Drawing.Size(89, 15)
        Me.PrepTimeCaptionLabel.TabIndex = 91
        Me.PrepTimeCaptionLabel.Text = "PREPARACIÓN"
        Me.PrepTimeCaptionLabel.Visible = False
        '
        'LabelDetalleHoraEjec
        '
        Me.DeliveryTimeCaptionLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DeliveryTimeCaptionLabel.AutoSize = True
        Me.DeliveryTimeCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DeliveryTimeCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DeliveryTimeCaptionLabel.ForeColor = System.Drawing.Color.Black
        Me.DeliveryTimeCaptionLabel.Location = New System.Drawing.Point(11, 348)
        Me.DeliveryTimeCaptionLabel.Name = "LabelDetalleHoraEjec"
        Me.DeliveryTimeCaptionLabel.Size = New System.Drawing.Size(60, 15)
        Me.DeliveryTimeCaptionLabel.TabIndex = 90
        Me.DeliveryTimeCaptionLabel.Text = "ENTREGA"
        '
        'GridDetalleComanda
        '
        Me.OrderDetailGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OrderDetailGrid.DataMember = "Lineas"
        Me.OrderDetailGrid.DataSource = Me.OrderBreakdownDataSet
        Appearance71.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.OrderDetailGrid.DisplayLayout.Appearance = Appearance71
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 9
        UltraGridColumn10.Header.VisiblePosition = 12
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn12.Header.VisiblePosition = 8
        UltraGridColumn13.Header.VisiblePosition = 11
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16})
        UltraGridBand1.Indentation = 0
        UltraGridBand1.Override.HeaderPlacement = Infragistics.Win.UltraWinGrid.HeaderPlacement.FixedOnTop
        Appearance72.FontData.BoldAsString = "True"
        UltraGridBand1.Override.RowAppearance = Appearance72
        UltraGridBand2.ColHeadersVisible = False
        UltraGridColumn17.Header.VisiblePosition = 0
        UltraGridColumn18.Header.VisiblePosition = 1
        UltraGridColumn19.Header.VisiblePosition = 2
        UltraGridColumn20.Header.VisiblePosition = 3
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20})
        UltraGridBand3.ColHeadersVisible = False
        UltraGridColumn21.Header.VisiblePosition = 0
        UltraGridColumn22.Header.VisiblePosition = 1
        UltraGridColumn23.Header.VisiblePosition = 2
        UltraGridColumn24.Header.VisiblePosition = 3
        UltraGridColumn25.Header.VisiblePosition = 4
        UltraGridColumn26.Header.VisiblePosition = 5
        UltraGridColumn27.Header.VisiblePosition = 6
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27})
        UltraGridBand4.ColHeadersVisible = False
        UltraGridColumn28.Header.VisiblePosition = 0
        UltraGridColumn29.Header.VisiblePosition = 1
        UltraGridColumn30.Header.VisiblePosition = 2
        UltraGridColumn31.Header.VisiblePosition = 3
        UltraGridColumn32.Header.VisiblePosition = 4
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32})
        UltraGridBand5.ColHeadersVisible = False
        UltraGridColumn33.Header.VisiblePosition = 0
        UltraGridColumn34.Header.VisiblePosition = 1
        UltraGridColumn35.Header.VisiblePosition = 2
        UltraGridColumn36.Header.VisiblePosition = 3
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36})
        UltraGridBand6.ColHeadersVisible = False
        UltraGridColumn37.Header.VisiblePosition = 0
        UltraGridColumn38.Header.VisiblePosition = 1
        UltraGridColumn39.Header.VisiblePosition = 2
        UltraGridColumn40.Header.VisiblePosition = 3
        UltraGridColumn41.Header.VisiblePosition = 4
        UltraGridColumn42.Header.VisiblePosition = 5
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42})
        UltraGridBand7.ColHeadersVisible = False
        UltraGridColumn43.Header.VisiblePosition = 0
        UltraGridColumn44.Header.VisiblePosition = 1
        UltraGridColumn45.Header.VisiblePosition = 2
        UltraGridColumn46.Header.VisiblePosition = 3
        UltraGridColumn47.Header.VisiblePosition = 4
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47})
        UltraGridBand8.ColHeadersVisible = False
        UltraGridColumn48.Header.VisiblePosition = 0
        UltraGridColumn49.Header.VisiblePosition = 1
        UltraGridColumn50.Header.VisiblePosition = 2
        UltraGridColumn51.Header.VisiblePosition = 3
        UltraGridColumn52.Header.VisiblePosition = 4
        UltraGridColumn53.Header.VisiblePosition = 5
        UltraGridColumn54.Header.VisiblePosition = 6
        UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54})
        UltraGridBand9.ColHeadersVisible = False
        UltraGridColumn55.Header.VisiblePosition = 0
        UltraGridColumn56.Header.VisiblePosition = 1
        UltraGridColumn57.Header.VisiblePosition = 2
        UltraGridColumn58.Header.VisiblePosition = 3
        UltraGridColumn59.Header.VisiblePosition = 4
        UltraGridColumn60.Header.VisiblePosition = 5
        UltraGridColumn61.Header.VisiblePosition = 6
        UltraGridBand9.Columns.AddRange(New Object() {UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61})
        Me.OrderDetailGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.OrderDetailGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.OrderDetailGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.OrderDetailGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.OrderDetailGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.OrderDetailGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.OrderDetailGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.OrderDetailGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Me.OrderDetailGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand9)
        Me.OrderDetailGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.OrderDetailGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.OrderDetailGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Me.OrderDetailGrid.DisplayLayout.InterBandSpacing = 0
        Me.OrderDetailGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.OrderDetailGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance73.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance73.ForeColor = System.Drawing.Color.Black
        Me.OrderDetailGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance73
        Me.OrderDetailGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.OrderDetailGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.OrderDetailGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.OrderDetailGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.OrderDetailGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.OrderDetailGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.OrderDetailGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.OrderDetailGrid.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Appearance74.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance74.BackColor2 = System.Drawing.Color.FromArgb(192, 192, 0)
        Appearance74.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance74.ForeColor = System.Drawing.Color.FromArgb(92, 92, 0)
        Appearance74.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance74.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.OrderDetailGrid.DisplayLayout.Override.HeaderAppearance = Appearance74
        Me.OrderDetailGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance75.FontData.Name = "Arial"
        Appearance75.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.OrderDetailGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance75
        Appearance76.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance76.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance76.FontData.Name = "Arial"
        Appearance76.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.OrderDetailGrid.DisplayLayout.Override.RowAppearance = Appearance76
        Me.OrderDetailGrid.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        Me.OrderDetailGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.OrderDetailGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.OrderDetailGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.OrderDetailGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.OrderDetailGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.OrderDetailGrid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.OrderDetailGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.OrderDetailGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrderDetailGrid.Location = New System.Drawing.Point(-1, -1)
        Me.OrderDetailGrid.Name = "GridDetalleComanda"
        Me.OrderDetailGrid.Size = New System.Drawing.Size(324, 230)
        Me.OrderDetailGrid.TabIndex = 89
        '
        'DsDesgloseComanda
        '
        Me.OrderBreakdownDataSet.DataSetName = "DsDesgloseComanda"
        Me.OrderBreakdownDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelDetalleWeblink
        '
        Me.WeblinkPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WeblinkPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WeblinkPanel.Controls.Add(Me.WeblinkDateLabel)
        Me.WeblinkPanel.Controls.Add(Me.WeblinkIdLabel)
        Me.WeblinkPanel.Controls.Add(Me.WeblinkMarketLabel)
        Me.WeblinkPanel.Location = New System.Drawing.Point(11, 238)
        Me.WeblinkPanel.Name = "PanelDetalleWeblink"
        Me.WeblinkPanel.Size = New System.Drawing.Size(113, 68)
        Me.WeblinkPanel.TabIndex = 88
        '
        'LblDetalleWeblinkFecha
        '
        Me.WeblinkDateLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WeblinkDateLabel.BackColor = System.Drawing.Color.FromArgb(212, 224, 224)
        Me.WeblinkDateLabel.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.WeblinkDateLabel.ForeColor = System.Drawing.Color.FromArgb(32, 32, 32)
        Me.WeblinkDateLabel.Location = New System.Drawing.Point(-1, 38)
        Me.WeblinkDateLabel.Name = "LblDetalleWeblinkFecha"
        Me.WeblinkDateLabel.Size = New System.Drawing.Size(112, 28)
        Me.WeblinkDateLabel.TabIndex = 50
        Me.WeblinkDateLabel.Text = "11/05/20" & vbCrLf & "22:30"
        Me.WeblinkDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDetalleWeblinkId
        '
        Me.WeblinkIdLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WeblinkIdLabel.BackColor = System.Drawing.Color.FromArgb(200, 212, 212)
        Me.WeblinkIdLabel.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.WeblinkIdLabel.ForeColor = System.Drawing.Color.FromArgb(32, 32, 32)
        Me.WeblinkIdLabel.Location = New System.Drawing.Point(-1, 19)
        Me.WeblinkIdLabel.Name = "LblDetalleWeblinkId"
        Me.WeblinkIdLabel.Size = New System.Drawing.Size(112, 18)
        Me.WeblinkIdLabel.TabIndex = 49
        Me.WeblinkIdLabel.Text = "6WKJ4H3F6"
        Me.WeblinkIdLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDetalleWeblinkMarketName
        '
        Me.WeblinkMarketLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WeblinkMarketLabel.BackColor = System.Drawing.Color.FromArgb(188, 200, 200)
        Me.WeblinkMarketLabel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.WeblinkMarketLabel.ForeColor = System.Drawing.Color.White
        Me.WeblinkMarketLabel.Location = New System.Drawing.Point(-1, 0)
        Me.WeblinkMarketLabel.Name = "LblDetalleWeblinkMarketName"
        Me.WeblinkMarketLabel.Size = New System.Drawing.Size(112, 18)
        Me.WeblinkMarketLabel.TabIndex = 48
        Me.WeblinkMarketLabel.Text = "JustEat"
        Me.WeblinkMarketLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDetalleNotasComanda
        '
        Me.DetailNotesLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DetailNotesLabel.BackColor = System.Drawing.Color.Transparent
        Me.DetailNotesLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DetailNotesLabel.ForeColor = System.Drawing.Color.Black
        Me.DetailNotesLabel.Location = New System.Drawing.Point(10, 392)
        Me.DetailNotesLabel.Name = "LblDetalleNotasComanda"
        Me.DetailNotesLabel.Size = New System.Drawing.Size(301, 44)
        Me.DetailNotesLabel.TabIndex = 87
        Me.DetailNotesLabel.Text = "Soy alérgico a las pizzas con piña" & vbCrLf & "Obs 2" & vbCrLf & "Obs 3"
        '
        'Label5
        '
        Me.NotesCaptionLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NotesCaptionLabel.AutoSize = True
        Me.NotesCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.NotesCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NotesCaptionLabel.ForeColor = System.Drawing.Color.Black
        Me.NotesCaptionLabel.Location = New System.Drawing.Point(10, 373)
        Me.NotesCaptionLabel.Name = "Label5"
        Me.NotesCaptionLabel.Size = New System.Drawing.Size(105, 15)
        Me.NotesCaptionLabel.TabIndex = 86
        Me.NotesCaptionLabel.Text = "OBSERVACIONES"
        '
        'LblDetalleCliente
        '
        Me.DetailCustomerLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DetailCustomerLabel.BackColor = System.Drawing.Color.Transparent
        Me.DetailCustomerLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DetailCustomerLabel.ForeColor = System.Drawing.Color.Black
        Me.DetailCustomerLabel.Location = New System.Drawing.Point(10, 466)
        Me.DetailCustomerLabel.Name = "LblDetalleCliente"
        Me.DetailCustomerLabel.Size = New System.Drawing.Size(206, 78)
        Me.DetailCustomerLabel.TabIndex = 82
        Me.DetailCustomerLabel.Text = "Fulano de Tal" & vbCrLf & "Calle Ejemplo 123, 4ºA" & vbCrLf & "00000 Villaejemplo" & vbCrLf & "600000000" & vbCrLf & "900000000"
        '
        'Label1
        '
        Me.CustomerCaptionLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CustomerCaptionLabel.AutoSize = True
        Me.CustomerCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.CustomerCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CustomerCaptionLabel.ForeColor = System.Drawing.Color.Black
        Me.CustomerCaptionLabel.Location = New System.Drawing.Point(10, 447)
        Me.CustomerCaptionLabel.Name = "Label1"
        Me.CustomerCaptionLabel.Size = New System.Drawing.Size(54, 15)
        Me.CustomerCaptionLabel.TabIndex = 81
        Me.CustomerCaptionLabel.Text = "CLIENTE"
        '
        'TableLayoutPanel1
        '
        Me.TotalsTableLayout.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalsTableLayout.BackColor = System.Drawing.Color.Transparent
        Me.TotalsTableLayout.ColumnCount = 2
        Me.TotalsTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.0!))
        Me.TotalsTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 56.0!))
        Me.TotalsTableLayout.Controls.Add(Me.DetailTipLabel, 1, 1)
        Me.TotalsTableLayout.Controls.Add(Me.Label3, 0, 1)
        Me.TotalsTableLayout.Controls.Add(Me.Label4, 0, 0)
        Me.TotalsTableLayout.Controls.Add(Me.DetailDiscountLabel, 1, 0)
        Me.TotalsTableLayout.Controls.Add(Me.Label8, 0, 2)
        Me.TotalsTableLayout.Controls.Add(Me.DetailTotalLabel, 1, 2)
        Me.TotalsTableLayout.Controls.Add(Me.Label2, 0, 3)
        Me.TotalsTableLayout.Controls.Add(Me.DetailPaidLabel, 1, 3)
        Me.TotalsTableLayout.Controls.Add(Me.DetailPaymentLabel, 0, 4)
        Me.TotalsTableLayout.Location = New System.Drawing.Point(140, 238)
        Me.TotalsTableLayout.Name = "TableLayoutPanel1"
        Me.TotalsTableLayout.RowCount = 5
        Me.TotalsTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.TotalsTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.TotalsTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TotalsTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.TotalsTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.TotalsTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TotalsTableLayout.Size = New System.Drawing.Size(171, 95)
        Me.TotalsTableLayout.TabIndex = 94
        '
        'LblDetallePropina
        '
        Me.DetailTipLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DetailTipLabel.BackColor = System.Drawing.Color.Transparent
        Me.DetailTipLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DetailTipLabel.ForeColor = System.Drawing.Color.Black
        Me.DetailTipLabel.Location = New System.Drawing.Point(94, 17)
        Me.DetailTipLabel.Name = "LblDetallePropina"
        Me.DetailTipLabel.Size = New System.Drawing.Size(74, 15)
        Me.DetailTipLabel.TabIndex = 44
        Me.DetailTipLabel.Text = "888,88 €"
        Me.DetailTipLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DetailTipLabel.Value = New Decimal(New Integer() {88888, 0, 0, 131072})
        Me.DetailTipLabel.VerCeros = False
        Me.DetailTipLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.DetailTipLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.DetailTipLabel.VerMoneda = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(3, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 15)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "Propina"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 15)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "Descuento"
        '
        'LblDetalleDescuento
        '
        Me.DetailDiscountLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DetailDiscountLabel.BackColor = System.Drawing.Color.Transparent
        Me.DetailDiscountLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DetailDiscountLabel.ForeColor = System.Drawing.Color.Black
        Me.DetailDiscountLabel.Location = New System.Drawing.Point(82, 0)
        Me.DetailDiscountLabel.Name = "LblDetalleDescuento"
        Me.DetailDiscountLabel.Size = New System.Drawing.Size(86, 15)
        Me.DetailDiscountLabel.TabIndex = 42
        Me.DetailDiscountLabel.Text = "888,88 €"
        Me.DetailDiscountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DetailDiscountLabel.Value = New Decimal(New Integer() {88888, 0, 0, 131072})
        Me.DetailDiscountLabel.VerCeros = False
        Me.DetailDiscountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.DetailDiscountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.DetailDiscountLabel.VerMoneda = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(3, 34)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 21)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "TOTAL"
        '
        'LblDetalleTotal
        '
        Me.DetailTotalLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DetailTotalLabel.BackColor = System.Drawing.Color.Transparent
        Me.DetailTotalLabel.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.DetailTotalLabel.ForeColor = System.Drawing.Color.Black
        Me.DetailTotalLabel.Location = New System.Drawing.Point(78, 34)
        Me.DetailTotalLabel.Name = "LblDetalleTotal"
        Me.DetailTotalLabel.Size = New System.Drawing.Size(90, 21)
        Me.DetailTotalLabel.TabIndex = 42
        Me.DetailTotalLabel.Text = "8888,88 €"
        Me.DetailTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DetailTotalLabel.Value = New Decimal(New Integer() {888888, 0, 0, 131072})
        Me.DetailTotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.DetailTotalLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.DetailTotalLabel.VerMoneda = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(3, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 15)
        Me.Label2.TabIndex = 83
        Me.Label2.Text = "Pagado"
        '
        'LblDetallePagado
        '
        Me.DetailPaidLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DetailPaidLabel.BackColor = System.Drawing.Color.Transparent
        Me.DetailPaidLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DetailPaidLabel.ForeColor = System.Drawing.Color.Black
        Me.DetailPaidLabel.Location = New System.Drawing.Point(82, 57)
        Me.DetailPaidLabel.Name = "LblDetallePagado"
        Me.DetailPaidLabel.Size = New System.Drawing.Size(86, 15)
        Me.DetailPaidLabel.TabIndex = 84
        Me.DetailPaidLabel.Text = "888,88 €"
        Me.DetailPaidLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DetailPaidLabel.Value = New Decimal(New Integer() {88888, 0, 0, 131072})
        Me.DetailPaidLabel.VerCeros = False
        Me.DetailPaidLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.DetailPaidLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.DetailPaidLabel.VerMoneda = True
        '
        'LblDetalleFP
        '
        Me.DetailPaymentLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.DetailPaymentLabel.AutoSize = True
        Me.DetailPaymentLabel.BackColor = System.Drawing.Color.Transparent
        Me.TotalsTableLayout.SetColumnSpan(Me.DetailPaymentLabel, 2)
        Me.DetailPaymentLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DetailPaymentLabel.ForeColor = System.Drawing.Color.Black
        Me.DetailPaymentLabel.Location = New System.Drawing.Point(95, 77)
        Me.DetailPaymentLabel.Name = "LblDetalleFP"
        Me.DetailPaymentLabel.Size = New System.Drawing.Size(73, 15)
        Me.DetailPaymentLabel.TabIndex = 85
        Me.DetailPaymentLabel.Text = "Pago online"
        Me.DetailPaymentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlowLayoutPestanyas
        '
        Me.TabsFlowPanel.Controls.Add(Me.IntermediasTabLabel)
        Me.TabsFlowPanel.Controls.Add(Me.AcceptedTabLabel)
        Me.TabsFlowPanel.Controls.Add(Me.MessagesTabLabel)
        Me.TabsFlowPanel.Controls.Add(Me.InProcessTabLabel)
        Me.TabsFlowPanel.Location = New System.Drawing.Point(12, 15)
        Me.TabsFlowPanel.Name = "FlowLayoutPestanyas"
        Me.TabsFlowPanel.Size = New System.Drawing.Size(943, 35)
        Me.TabsFlowPanel.TabIndex = 70
        '
        'FormJalsavelndaConsola2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(972, 722)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormJalsavelndaConsola2"
        Me.ShowInTaskbar = False
        Me.Text = "JALSAVELNDA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.IntermediasPanel.ResumeLayout(False)
        CType(Me.IntermediasGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TransferredPanel.ResumeLayout(False)
        CType(Me.TransferredGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MessagesPanel.ResumeLayout(False)
        CType(Me.MessagesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InProcessGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InProcessPanel.ResumeLayout(False)
        Me.OrdersTabPanel.ResumeLayout(False)
        Me.OrderDetailPanel.ResumeLayout(False)
        Me.OrderDetailPanel.PerformLayout()
        CType(Me.OrderDetailGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderBreakdownDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WeblinkPanel.ResumeLayout(False)
        Me.TotalsTableLayout.ResumeLayout(False)
        Me.TotalsTableLayout.PerformLayout()
        Me.TabsFlowPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents IntermediasPanel As System.Windows.Forms.Panel
    Friend WithEvents IntermediasTabLabel As System.Windows.Forms.Label
    Friend WithEvents IntermediasEndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents IntermediasDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents IntermediasUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents IntermediasHomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TransferredPanel As System.Windows.Forms.Panel
    Friend WithEvents AcceptedTabLabel As System.Windows.Forms.Label
    Friend WithEvents TransferredEndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TransferredDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TransferredUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TransferredHomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RefreshButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MessagesPanel As System.Windows.Forms.Panel
    Friend WithEvents MessagesTabLabel As System.Windows.Forms.Label
    Friend WithEvents MessagesEndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MessagesDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MessagesUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MessagesHomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReadMessageButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents OpenInPosButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InProcessPanel As System.Windows.Forms.Panel
    Friend WithEvents UnlockButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InProcessTabLabel As System.Windows.Forms.Label
    Friend WithEvents InProcessEndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InProcessDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InProcessUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InProcessHomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents OrdersTabPanel As System.Windows.Forms.Panel
    Friend WithEvents OrderDetailPanel As System.Windows.Forms.Panel
    Friend WithEvents DetailTotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DetailDiscountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DetailNotesLabel As System.Windows.Forms.Label
    Friend WithEvents NotesCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents DetailPaymentLabel As System.Windows.Forms.Label
    Friend WithEvents DetailPaidLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DetailCustomerLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents WeblinkPanel As System.Windows.Forms.Panel
    Friend WithEvents WeblinkDateLabel As System.Windows.Forms.Label
    Friend WithEvents WeblinkIdLabel As System.Windows.Forms.Label
    Friend WithEvents WeblinkMarketLabel As System.Windows.Forms.Label
    Friend WithEvents TabsFlowPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents OrderBreakdownDataSet As CapaDatos.DsDesgloseComanda
    Friend WithEvents OrderDetailGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents PrepTimeCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents DeliveryTimeCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents DeliveryTimeLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PrepTimeLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalsTableLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DetailTipLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents InProcessGrid As CapaUtil.TellaNoGrid
    Friend WithEvents IntermediasGrid As CapaUtil.TellaNoGrid
    Friend WithEvents MessagesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents TransferredGrid As CapaUtil.TellaNoGrid
End Class
