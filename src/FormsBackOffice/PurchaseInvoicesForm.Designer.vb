<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PurchaseInvoicesForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FacturasC_Lineas_All As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim Albaranes_Prov_SerieColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim Albaranes_Prov_N_FRAColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_FRA")
        Dim Albaranes_Prov_N_LineaColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Linea")
        Dim Albaranes_Prov_Cod_AlbaranColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Albaran")
        Dim Albaranes_Prov_Fecha_AlbaranColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Albaran")
        Dim Fecha_Alb_ProvColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Albaran_Prov")
        Dim Albaranes_Prov_Fecha_EntregaColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Entrega")
        Dim Albaranes_Prov_Total_BaseColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base")
        Dim Albaranes_Prov_Total_IVAColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA")
        Dim Albaranes_Prov_Total_REColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE")
        Dim Albaranes_Prov_Total_AlbaranColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Albaran")
        Dim Albaranes_Prov_Base_1Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base_1")
        Dim Albaranes_Prov_Base_2Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base_2")
        Dim Albaranes_Prov_Base_3Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base_3")
        Dim Albaranes_Prov_Base_4Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base_4")
        Dim Albaranes_Prov_Base_5Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base_5")
        Dim Albaranes_Prov_IVA_Por_1Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IVA_Por_1")
        Dim Albaranes_Prov_IVA_Por_2Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IVA_Por_2")
        Dim Albaranes_Prov_IVA_Por_3Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IVA_Por_3")
        Dim Albaranes_Prov_IVA_Por_4Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IVA_Por_4")
        Dim Albaranes_Prov_IVA_Por_5Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IVA_Por_5")
        Dim Albaranes_Prov_RE_Por_1Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RE_Por_1")
        Dim Albaranes_Prov_RE_Por_2Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RE_Por_2")
        Dim Albaranes_Prov_RE_Por_3Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RE_Por_3")
        Dim Albaranes_Prov_RE_Por_4Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RE_Por_4")
        Dim Albaranes_Prov_RE_Por_5Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RE_Por_5")
        Dim Albaranes_Prov_Serie_Original As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Original")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FacturasC_Vtos_Todos As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim Albaranes_Prov_SerieColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim Albaranes_Prov_N_FRAColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_FRA")
        Dim Albaranes_Prov_N_LineaColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Linea")
        Dim Albaranes_Prov_FechaColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim FacturasC_VtosImporteColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim Albaranes_Prov_TransferenciaColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Transferencia")
        Dim FacturasC_VtosN_MedPagoColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Medio_De_Pago")
        Dim FacturasC_VtosDescripcion_MPagoColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_MedioPago")
        Dim FacturasC_VtosCod_N_TransferenciaColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Transferencia")
        Dim Albaranes_Prov_PagadoColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pagado")
        Dim Albaranes_Prov_Cod_ProveedorColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Proveedor")
        Dim Albaranes_Prov_Fecha_PagoColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Pago")
        Dim Albaranes_Prov_Cuenta_BancariaColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_Bancaria")
        Dim Albaranes_Prov_DevolucionColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Devolucion")
        Dim Albaranes_Prov_Comentario_DevolucionColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario_Devolucion")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PurchaseInvoicesForm))
        Me.GeneralDataPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lblFMT = New System.Windows.Forms.Label()
        Me.TotalsModifiedDateDisplay = New CapaUtil.TellaNoLabelFormat()
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFacturasC = New CapaDatos_Stocks.DsFacturasC()
        Me.InvoiceTotalDisplay = New CapaUtil.TellaNoLabelFormat()
        Me.InvoiceTotalLabel = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Total_RELabel = New System.Windows.Forms.Label()
        Me.RE_5zLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.Total_REzLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.RE_4zLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.RE_3zLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.Surcharge2Display = New CapaUtil.TellaNoLabelFormat()
        Me.RE_1Label = New System.Windows.Forms.Label()
        Me.RE_1zLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.RE_Por_5zLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.RE_Por_4zLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.RE_Por_3zLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.RE_Por_2zLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.SurchargePercent1Display = New CapaUtil.TellaNoLabelFormat()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Base_1Label = New System.Windows.Forms.Label()
        Me.Base_1zLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.Base_5zLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.Base_4zLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.Base_3zLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.Total_BasezLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.Total_IVAzLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.Base2Display = New CapaUtil.TellaNoLabelFormat()
        Me.IVA_Por_1Label = New System.Windows.Forms.Label()
        Me.IVA_Por_1zLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.IVA_Por_5zLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.IVA_Por_4zLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.Installment1Display = New CapaUtil.TellaNoLabelFormat()
        Me.Cuota_1Label = New System.Windows.Forms.Label()
        Me.Cuota_2zLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.IVA_Por_3zLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.IVA_Por_2zLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.Cuota_3zLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.Cuota_5zLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.Installment4Display = New CapaUtil.TellaNoLabelFormat()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Importe_TotalLabel = New System.Windows.Forms.Label()
        Me.GrossTotalDisplay = New CapaUtil.TellaNoLabelFormat()
        Me.Dto_PorLabel = New System.Windows.Forms.Label()
        Me.DiscountPercentEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Importe_DtoLabel = New System.Windows.Forms.Label()
        Me.DiscountAmountEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Dto_Por_PPLabel = New System.Windows.Forms.Label()
        Me.PromptPaymentPercentEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Importe_Dto_PPLabel = New System.Windows.Forms.Label()
        Me.FinancingAmountEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Importe_FinanciacionLabel = New System.Windows.Forms.Label()
        Me.FinancingPercentEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Financiacion_PorLabel = New System.Windows.Forms.Label()
        Me.PromptPaymentAmountEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.FacturasC_LineasUltraGrid = New CapaUtil.TellaNoGrid()
        Me.InvoiceLinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BlinkingWarningLabel = New CapaUtil.TellaNoLabelParpadeo()
        Me.BuscarSerie = New CapaUtil.TellaNoBotonClick()
        Me.lblSerie = New CapaUtil.TellaNoLabelFormat()
        Me.Fecha_FRA_ProvDateTimePicker = New CapaUtil.TellaNoEditorFecha()
        Me.ReceptionDatePicker = New CapaUtil.TellaNoEditorFecha()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PaymentMethodMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.PaymentMethodSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.PaymentMethodNameLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Fecha_FRA_ProvLabel = New System.Windows.Forms.Label()
        Me.PaymentMethodEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Forma_De_PagoLabel = New System.Windows.Forms.Label()
        Me.SupplierInvoiceNumberEditor = New CapaUtil.TellaNoEditorTexto()
        Me.SupplierInvoiceNumberLabel = New System.Windows.Forms.Label()
        Me.MtoProveedores = New CapaUtil.TellaNoBotonMto()
        Me.ProvBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.ReceptionDateLabel = New System.Windows.Forms.Label()
        Me.CAProveedor = New CapaUtil.TellaNoLabelAsociado()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.Cod_ProveedorUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico()
        Me.Cod_ProveedorLabel = New System.Windows.Forms.Label()
        Me.N_FRALabel = New System.Windows.Forms.Label()
        Me.InvoiceNumberEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.FacturasC_VtosUltraGrid = New CapaUtil.TellaNoGrid()
        Me.DueDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.PendingAmountDisplay = New CapaUtil.TellaNoLabelFormat()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PaidCheckEditor = New CapaUtil.TellaNoEditorCheck()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.BottomToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.TransferButton = New System.Windows.Forms.ToolStripButton()
        Me.ModifyTotalsButton = New System.Windows.Forms.ToolStripButton()
        Me.RestoreTotalsButton = New System.Windows.Forms.ToolStripButton()
        Me.PaymentReturnButton = New System.Windows.Forms.ToolStripButton()
        Me.PanelPpal.SuspendLayout()
        Me.GeneralDataPage.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFacturasC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DiscountPercentEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiscountAmountEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PromptPaymentPercentEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinancingAmountEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinancingPercentEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PromptPaymentAmountEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FacturasC_LineasUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceLinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Fecha_FRA_ProvDateTimePicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceptionDatePicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentMethodEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierInvoiceNumberEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cod_ProveedorUltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceNumberEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.FacturasC_VtosUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DueDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.BottomToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.BottomToolStrip)
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(969, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BottomToolStrip, 0)
        '
        'GeneralDataPage
        '
        Me.GeneralDataPage.Controls.Add(Me.GroupBox5)
        Me.GeneralDataPage.Controls.Add(Me.GroupBox3)
        Me.GeneralDataPage.Controls.Add(Me.GroupBox2)
        Me.GeneralDataPage.Controls.Add(Me.FacturasC_LineasUltraGrid)
        Me.GeneralDataPage.Controls.Add(Me.GroupBox1)
        Me.GeneralDataPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.GeneralDataPage.Name = "UltraTabPageControl1"
        Me.GeneralDataPage.Size = New System.Drawing.Size(951, 608)
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.lblFMT)
        Me.GroupBox5.Controls.Add(Me.TotalsModifiedDateDisplay)
        Me.GroupBox5.Controls.Add(Me.InvoiceTotalDisplay)
        Me.GroupBox5.Controls.Add(Me.InvoiceTotalLabel)
        Me.GroupBox5.Location = New System.Drawing.Point(11, 546)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(925, 56)
        Me.GroupBox5.TabIndex = 513
        Me.GroupBox5.TabStop = False
        '
        'lblFMT
        '
        Me.lblFMT.AutoSize = True
        Me.lblFMT.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFMT.Location = New System.Drawing.Point(12, 23)
        Me.lblFMT.Name = "lblFMT"
        Me.lblFMT.Size = New System.Drawing.Size(253, 15)
        Me.lblFMT.TabIndex = 421
        Me.lblFMT.Text = "Última Fecha de Modificación de los Totales"
        '
        'TotalsModifiedDateDisplay
        '
        Me.TotalsModifiedDateDisplay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalsModifiedDateDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalsModifiedDateDisplay.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "FechaModifTotales", True))
        Me.TotalsModifiedDateDisplay.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalsModifiedDateDisplay.Location = New System.Drawing.Point(288, 20)
        Me.TotalsModifiedDateDisplay.Name = "lblFechaModifTotales"
        Me.TotalsModifiedDateDisplay.Size = New System.Drawing.Size(100, 23)
        Me.TotalsModifiedDateDisplay.TabIndex = 422
        Me.TotalsModifiedDateDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TotalsModifiedDateDisplay.Value = Nothing
        Me.TotalsModifiedDateDisplay.VerFechaLimite = New Date(CType(0, Long))
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "FacturasC_Cabecera"
        Me.HeaderBindingSource.DataSource = Me.DsFacturasC
        '
        'DsFacturasC
        '
        Me.DsFacturasC.DataSetName = "DsFacturasC"
        Me.DsFacturasC.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InvoiceTotalDisplay
        '
        Me.InvoiceTotalDisplay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InvoiceTotalDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InvoiceTotalDisplay.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_Factura", True))
        Me.InvoiceTotalDisplay.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceTotalDisplay.ForeColor = System.Drawing.Color.Black
        Me.InvoiceTotalDisplay.Location = New System.Drawing.Point(561, 20)
        Me.InvoiceTotalDisplay.Name = "Total_FacturazLabelFormat"
        Me.InvoiceTotalDisplay.Size = New System.Drawing.Size(120, 23)
        Me.InvoiceTotalDisplay.TabIndex = 421
        Me.InvoiceTotalDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.InvoiceTotalDisplay.Value = Nothing
        Me.InvoiceTotalDisplay.VerFechaLimite = New Date(CType(0, Long))
        '
        'InvoiceTotalLabel
        '
        Me.InvoiceTotalLabel.AutoSize = True
        Me.InvoiceTotalLabel.BackColor = System.Drawing.Color.Transparent
        Me.InvoiceTotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceTotalLabel.Location = New System.Drawing.Point(459, 25)
        Me.InvoiceTotalLabel.Name = "Total_FacturaLabel"
        Me.InvoiceTotalLabel.Size = New System.Drawing.Size(80, 15)
        Me.InvoiceTotalLabel.TabIndex = 420
        Me.InvoiceTotalLabel.Text = "Total Factura"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Total_RELabel)
        Me.GroupBox3.Controls.Add(Me.RE_5zLabelFormat)
        Me.GroupBox3.Controls.Add(Me.Total_REzLabelFormat)
        Me.GroupBox3.Controls.Add(Me.RE_4zLabelFormat)
        Me.GroupBox3.Controls.Add(Me.RE_3zLabelFormat)
        Me.GroupBox3.Controls.Add(Me.Surcharge2Display)
        Me.GroupBox3.Controls.Add(Me.RE_1Label)
        Me.GroupBox3.Controls.Add(Me.RE_1zLabelFormat)
        Me.GroupBox3.Controls.Add(Me.RE_Por_5zLabelFormat)
        Me.GroupBox3.Controls.Add(Me.RE_Por_4zLabelFormat)
        Me.GroupBox3.Controls.Add(Me.RE_Por_3zLabelFormat)
        Me.GroupBox3.Controls.Add(Me.RE_Por_2zLabelFormat)
        Me.GroupBox3.Controls.Add(Me.SurchargePercent1Display)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Base_1Label)
        Me.GroupBox3.Controls.Add(Me.Base_1zLabelFormat)
        Me.GroupBox3.Controls.Add(Me.Base_5zLabelFormat)
        Me.GroupBox3.Controls.Add(Me.Base_4zLabelFormat)
        Me.GroupBox3.Controls.Add(Me.Base_3zLabelFormat)
        Me.GroupBox3.Controls.Add(Me.Total_BasezLabelFormat)
        Me.GroupBox3.Controls.Add(Me.Total_IVAzLabelFormat)
        Me.GroupBox3.Controls.Add(Me.Base2Display)
        Me.GroupBox3.Controls.Add(Me.IVA_Por_1Label)
        Me.GroupBox3.Controls.Add(Me.IVA_Por_1zLabelFormat)
        Me.GroupBox3.Controls.Add(Me.IVA_Por_5zLabelFormat)
        Me.GroupBox3.Controls.Add(Me.IVA_Por_4zLabelFormat)
        Me.GroupBox3.Controls.Add(Me.Installment1Display)
        Me.GroupBox3.Controls.Add(Me.Cuota_1Label)
        Me.GroupBox3.Controls.Add(Me.Cuota_2zLabelFormat)
        Me.GroupBox3.Controls.Add(Me.IVA_Por_3zLabelFormat)
        Me.GroupBox3.Controls.Add(Me.IVA_Por_2zLabelFormat)
        Me.GroupBox3.Controls.Add(Me.Cuota_3zLabelFormat)
        Me.GroupBox3.Controls.Add(Me.Cuota_5zLabelFormat)
        Me.GroupBox3.Controls.Add(Me.Installment4Display)
        Me.GroupBox3.Location = New System.Drawing.Point(337, 326)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(599, 218)
        Me.GroupBox3.TabIndex = 511
        Me.GroupBox3.TabStop = False
        '
        'Total_RELabel
        '
        Me.Total_RELabel.AutoSize = True
        Me.Total_RELabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_RELabel.Location = New System.Drawing.Point(464, 174)
        Me.Total_RELabel.Name = "Total_RELabel"
        Me.Total_RELabel.Size = New System.Drawing.Size(85, 15)
        Me.Total_RELabel.TabIndex = 421
        Me.Total_RELabel.Text = "Total Recargo"
        '
        'RE_5zLabelFormat
        '
        Me.RE_5zLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RE_5zLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RE_5zLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "RE_5", True))
        Me.RE_5zLabelFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RE_5zLabelFormat.ForeColor = System.Drawing.Color.Black
        Me.RE_5zLabelFormat.Location = New System.Drawing.Point(464, 147)
        Me.RE_5zLabelFormat.Name = "RE_5zLabelFormat"
        Me.RE_5zLabelFormat.Size = New System.Drawing.Size(120, 23)
        Me.RE_5zLabelFormat.TabIndex = 489
        Me.RE_5zLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RE_5zLabelFormat.Value = Nothing
        Me.RE_5zLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_REzLabelFormat
        '
        Me.Total_REzLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_REzLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_REzLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_RE", True))
        Me.Total_REzLabelFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_REzLabelFormat.ForeColor = System.Drawing.Color.Black
        Me.Total_REzLabelFormat.Location = New System.Drawing.Point(464, 189)
        Me.Total_REzLabelFormat.Name = "Total_REzLabelFormat"
        Me.Total_REzLabelFormat.Size = New System.Drawing.Size(120, 23)
        Me.Total_REzLabelFormat.TabIndex = 422
        Me.Total_REzLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_REzLabelFormat.Value = Nothing
        Me.Total_REzLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'RE_4zLabelFormat
        '
        Me.RE_4zLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RE_4zLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RE_4zLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "RE_4", True))
        Me.RE_4zLabelFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RE_4zLabelFormat.ForeColor = System.Drawing.Color.Black
        Me.RE_4zLabelFormat.Location = New System.Drawing.Point(464, 119)
        Me.RE_4zLabelFormat.Name = "RE_4zLabelFormat"
        Me.RE_4zLabelFormat.Size = New System.Drawing.Size(120, 23)
        Me.RE_4zLabelFormat.TabIndex = 488
        Me.RE_4zLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RE_4zLabelFormat.Value = Nothing
        Me.RE_4zLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'RE_3zLabelFormat
        '
        Me.RE_3zLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RE_3zLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RE_3zLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "RE_3", True))
        Me.RE_3zLabelFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RE_3zLabelFormat.ForeColor = System.Drawing.Color.Black
        Me.RE_3zLabelFormat.Location = New System.Drawing.Point(464, 91)
        Me.RE_3zLabelFormat.Name = "RE_3zLabelFormat"
        Me.RE_3zLabelFormat.Size = New System.Drawing.Size(120, 23)
        Me.RE_3zLabelFormat.TabIndex = 487
        Me.RE_3zLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RE_3zLabelFormat.Value = Nothing
        Me.RE_3zLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'Surcharge2Display
        '
        Me.Surcharge2Display.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Surcharge2Display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Surcharge2Display.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "RE_2", True))
        Me.Surcharge2Display.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Surcharge2Display.ForeColor = System.Drawing.Color.Black
        Me.Surcharge2Display.Location = New System.Drawing.Point(464, 63)
        Me.Surcharge2Display.Name = "RE_2zLabelFormat"
        Me.Surcharge2Display.Size = New System.Drawing.Size(120, 23)
        Me.Surcharge2Display.TabIndex = 486
        Me.Surcharge2Display.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Surcharge2Display.Value = Nothing
        Me.Surcharge2Display.VerFechaLimite = New Date(CType(0, Long))
        '
        'RE_1Label
        '
        Me.RE_1Label.AutoSize = True
        Me.RE_1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RE_1Label.Location = New System.Drawing.Point(477, 19)
        Me.RE_1Label.Name = "RE_1Label"
        Me.RE_1Label.Size = New System.Drawing.Size(55, 15)
        Me.RE_1Label.TabIndex = 484
        Me.RE_1Label.Text = "Recargo"
        '
        'RE_1zLabelFormat
        '
        Me.RE_1zLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RE_1zLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RE_1zLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "RE_1", True))
        Me.RE_1zLabelFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RE_1zLabelFormat.ForeColor = System.Drawing.Color.Black
        Me.RE_1zLabelFormat.Location = New System.Drawing.Point(464, 35)
        Me.RE_1zLabelFormat.Name = "RE_1zLabelFormat"
        Me.RE_1zLabelFormat.Size = New System.Drawing.Size(120, 23)
        Me.RE_1zLabelFormat.TabIndex = 485
        Me.RE_1zLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RE_1zLabelFormat.Value = Nothing
        Me.RE_1zLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'RE_Por_5zLabelFormat
        '
        Me.RE_Por_5zLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RE_Por_5zLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RE_Por_5zLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "RE_Por_5", True))
        Me.RE_Por_5zLabelFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RE_Por_5zLabelFormat.ForeColor = System.Drawing.Color.Black
        Me.RE_Por_5zLabelFormat.Location = New System.Drawing.Point(381, 147)
        Me.RE_Por_5zLabelFormat.Name = "RE_Por_5zLabelFormat"
        Me.RE_Por_5zLabelFormat.Size = New System.Drawing.Size(62, 23)
        Me.RE_Por_5zLabelFormat.TabIndex = 484
        Me.RE_Por_5zLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RE_Por_5zLabelFormat.Value = Nothing
        Me.RE_Por_5zLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'RE_Por_4zLabelFormat
        '
        Me.RE_Por_4zLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RE_Por_4zLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RE_Por_4zLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "RE_Por_4", True))
        Me.RE_Por_4zLabelFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RE_Por_4zLabelFormat.ForeColor = System.Drawing.Color.Black
        Me.RE_Por_4zLabelFormat.Location = New System.Drawing.Point(381, 119)
        Me.RE_Por_4zLabelFormat.Name = "RE_Por_4zLabelFormat"
        Me.RE_Por_4zLabelFormat.Size = New System.Drawing.Size(62, 23)
        Me.RE_Por_4zLabelFormat.TabIndex = 483
        Me.RE_Por_4zLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RE_Por_4zLabelFormat.Value = Nothing
        Me.RE_Por_4zLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'RE_Por_3zLabelFormat
        '
        Me.RE_Por_3zLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RE_Por_3zLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RE_Por_3zLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "RE_Por_3", True))
        Me.RE_Por_3zLabelFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RE_Por_3zLabelFormat.ForeColor = System.Drawing.Color.Black
        Me.RE_Por_3zLabelFormat.Location = New System.Drawing.Point(381, 91)
        Me.RE_Por_3zLabelFormat.Name = "RE_Por_3zLabelFormat"
        Me.RE_Por_3zLabelFormat.Size = New System.Drawing.Size(62, 23)
        Me.RE_Por_3zLabelFormat.TabIndex = 482
        Me.RE_Por_3zLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RE_Por_3zLabelFormat.Value = Nothing
        Me.RE_Por_3zLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'RE_Por_2zLabelFormat
        '
        Me.RE_Por_2zLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RE_Por_2zLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RE_Por_2zLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "RE_Por_2", True))
        Me.RE_Por_2zLabelFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RE_Por_2zLabelFormat.ForeColor = System.Drawing.Color.Black
        Me.RE_Por_2zLabelFormat.Location = New System.Drawing.Point(381, 63)
        Me.RE_Por_2zLabelFormat.Name = "RE_Por_2zLabelFormat"
        Me.RE_Por_2zLabelFormat.Size = New System.Drawing.Size(62, 23)
        Me.RE_Por_2zLabelFormat.TabIndex = 481
        Me.RE_Por_2zLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RE_Por_2zLabelFormat.Value = Nothing
        Me.RE_Por_2zLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'SurchargePercent1Display
        '
        Me.SurchargePercent1Display.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SurchargePercent1Display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SurchargePercent1Display.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "RE_Por_1", True))
        Me.SurchargePercent1Display.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SurchargePercent1Display.ForeColor = System.Drawing.Color.Black
        Me.SurchargePercent1Display.Location = New System.Drawing.Point(381, 35)
        Me.SurchargePercent1Display.Name = "RE_Por_1zLabelFormat"
        Me.SurchargePercent1Display.Size = New System.Drawing.Size(62, 23)
        Me.SurchargePercent1Display.TabIndex = 480
        Me.SurchargePercent1Display.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SurchargePercent1Display.Value = Nothing
        Me.SurchargePercent1Display.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(389, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 15)
        Me.Label2.TabIndex = 479
        Me.Label2.Text = "% RE"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 174)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 15)
        Me.Label1.TabIndex = 478
        Me.Label1.Text = "Total Bases"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(235, 174)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 15)
        Me.Label12.TabIndex = 477
        Me.Label12.Text = "Total Cuotas"
        '
        'Base_1Label
        '
        Me.Base_1Label.AutoSize = True
        Me.Base_1Label.BackColor = System.Drawing.Color.Transparent
        Me.Base_1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Base_1Label.Location = New System.Drawing.Point(9, 16)
        Me.Base_1Label.Name = "Base_1Label"
        Me.Base_1Label.Size = New System.Drawing.Size(43, 15)
        Me.Base_1Label.TabIndex = 436
        Me.Base_1Label.Text = "Bases"
        '
        'Base_1zLabelFormat
        '
        Me.Base_1zLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Base_1zLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Base_1zLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Base_1", True))
        Me.Base_1zLabelFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Base_1zLabelFormat.ForeColor = System.Drawing.Color.Black
        Me.Base_1zLabelFormat.Location = New System.Drawing.Point(9, 35)
        Me.Base_1zLabelFormat.Name = "Base_1zLabelFormat"
        Me.Base_1zLabelFormat.Size = New System.Drawing.Size(120, 23)
        Me.Base_1zLabelFormat.TabIndex = 437
        Me.Base_1zLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Base_1zLabelFormat.Value = Nothing
        Me.Base_1zLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'Base_5zLabelFormat
        '
        Me.Base_5zLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Base_5zLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Base_5zLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Base_5", True))
        Me.Base_5zLabelFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Base_5zLabelFormat.ForeColor = System.Drawing.Color.Black
        Me.Base_5zLabelFormat.Location = New System.Drawing.Point(9, 147)
        Me.Base_5zLabelFormat.Name = "Base_5zLabelFormat"
        Me.Base_5zLabelFormat.Size = New System.Drawing.Size(120, 23)
        Me.Base_5zLabelFormat.TabIndex = 445
        Me.Base_5zLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Base_5zLabelFormat.Value = Nothing
        Me.Base_5zLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'Base_4zLabelFormat
        '
        Me.Base_4zLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Base_4zLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Base_4zLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Base_4", True))
        Me.Base_4zLabelFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Base_4zLabelFormat.ForeColor = System.Drawing.Color.Black
        Me.Base_4zLabelFormat.Location = New System.Drawing.Point(9, 119)
        Me.Base_4zLabelFormat.Name = "Base_4zLabelFormat"
        Me.Base_4zLabelFormat.Size = New System.Drawing.Size(120, 23)
        Me.Base_4zLabelFormat.TabIndex = 443
        Me.Base_4zLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Base_4zLabelFormat.Value = Nothing
        Me.Base_4zLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'Base_3zLabelFormat
        '
        Me.Base_3zLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Base_3zLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Base_3zLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Base_3", True))
        Me.Base_3zLabelFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Base_3zLabelFormat.ForeColor = System.Drawing.Color.Black
        Me.Base_3zLabelFormat.Location = New System.Drawing.Point(9, 91)
        Me.Base_3zLabelFormat.Name = "Base_3zLabelFormat"
        Me.Base_3zLabelFormat.Size = New System.Drawing.Size(120, 23)
        Me.Base_3zLabelFormat.TabIndex = 441
        Me.Base_3zLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Base_3zLabelFormat.Value = Nothing
        Me.Base_3zLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_BasezLabelFormat
        '
        Me.Total_BasezLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_BasezLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_BasezLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_Base", True))
        Me.Total_BasezLabelFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_BasezLabelFormat.ForeColor = System.Drawing.Color.Black
        Me.Total_BasezLabelFormat.Location = New System.Drawing.Point(9, 189)
        Me.Total_BasezLabelFormat.Name = "Total_BasezLabelFormat"
        Me.Total_BasezLabelFormat.Size = New System.Drawing.Size(120, 23)
        Me.Total_BasezLabelFormat.TabIndex = 417
        Me.Total_BasezLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_BasezLabelFormat.Value = Nothing
        Me.Total_BasezLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'Total_IVAzLabelFormat
        '
        Me.Total_IVAzLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_IVAzLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_IVAzLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_IVA", True))
        Me.Total_IVAzLabelFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_IVAzLabelFormat.ForeColor = System.Drawing.Color.Black
        Me.Total_IVAzLabelFormat.Location = New System.Drawing.Point(235, 189)
        Me.Total_IVAzLabelFormat.Name = "Total_IVAzLabelFormat"
        Me.Total_IVAzLabelFormat.Size = New System.Drawing.Size(120, 23)
        Me.Total_IVAzLabelFormat.TabIndex = 419
        Me.Total_IVAzLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_IVAzLabelFormat.Value = Nothing
        Me.Total_IVAzLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'Base2Display
        '
        Me.Base2Display.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Base2Display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Base2Display.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Base_2", True))
        Me.Base2Display.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Base2Display.ForeColor = System.Drawing.Color.Black
        Me.Base2Display.Location = New System.Drawing.Point(9, 63)
        Me.Base2Display.Name = "Base_2zLabelFormat"
        Me.Base2Display.Size = New System.Drawing.Size(120, 23)
        Me.Base2Display.TabIndex = 439
        Me.Base2Display.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Base2Display.Value = Nothing
        Me.Base2Display.VerFechaLimite = New Date(CType(0, Long))
        '
        'IVA_Por_1Label
        '
        Me.IVA_Por_1Label.AutoSize = True
        Me.IVA_Por_1Label.BackColor = System.Drawing.Color.Transparent
        Me.IVA_Por_1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IVA_Por_1Label.Location = New System.Drawing.Point(152, 16)
        Me.IVA_Por_1Label.Name = "IVA_Por_1Label"
        Me.IVA_Por_1Label.Size = New System.Drawing.Size(37, 15)
        Me.IVA_Por_1Label.TabIndex = 446
        Me.IVA_Por_1Label.Text = "% IVA"
        '
        'IVA_Por_1zLabelFormat
        '
        Me.IVA_Por_1zLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IVA_Por_1zLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IVA_Por_1zLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "IVA_Por_1", True))
        Me.IVA_Por_1zLabelFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IVA_Por_1zLabelFormat.ForeColor = System.Drawing.Color.Black
        Me.IVA_Por_1zLabelFormat.Location = New System.Drawing.Point(152, 35)
        Me.IVA_Por_1zLabelFormat.Name = "IVA_Por_1zLabelFormat"
        Me.IVA_Por_1zLabelFormat.Size = New System.Drawing.Size(62, 23)
        Me.IVA_Por_1zLabelFormat.TabIndex = 447
        Me.IVA_Por_1zLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IVA_Por_1zLabelFormat.Value = Nothing
        Me.IVA_Por_1zLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'IVA_Por_5zLabelFormat
        '
        Me.IVA_Por_5zLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IVA_Por_5zLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IVA_Por_5zLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "IVA_Por_5", True))
        Me.IVA_Por_5zLabelFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IVA_Por_5zLabelFormat.ForeColor = System.Drawing.Color.Black
        Me.IVA_Por_5zLabelFormat.Location = New System.Drawing.Point(152, 147)
        Me.IVA_Por_5zLabelFormat.Name = "IVA_Por_5zLabelFormat"
        Me.IVA_Por_5zLabelFormat.Size = New System.Drawing.Size(62, 23)
        Me.IVA_Por_5zLabelFormat.TabIndex = 455
        Me.IVA_Por_5zLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IVA_Por_5zLabelFormat.Value = Nothing
        Me.IVA_Por_5zLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'IVA_Por_4zLabelFormat
        '
        Me.IVA_Por_4zLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IVA_Por_4zLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IVA_Por_4zLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "IVA_Por_4", True))
        Me.IVA_Por_4zLabelFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IVA_Por_4zLabelFormat.ForeColor = System.Drawing.Color.Black
        Me.IVA_Por_4zLabelFormat.Location = New System.Drawing.Point(152, 119)
        Me.IVA_Por_4zLabelFormat.Name = "IVA_Por_4zLabelFormat"
        Me.IVA_Por_4zLabelFormat.Size = New System.Drawing.Size(62, 23)
        Me.IVA_Por_4zLabelFormat.TabIndex = 453
        Me.IVA_Por_4zLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IVA_Por_4zLabelFormat.Value = Nothing
        Me.IVA_Por_4zLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'Installment1Display
        '
        Me.Installment1Display.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Installment1Display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Installment1Display.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Cuota_1", True))
        Me.Installment1Display.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Installment1Display.ForeColor = System.Drawing.Color.Black
        Me.Installment1Display.Location = New System.Drawing.Point(235, 35)
        Me.Installment1Display.Name = "Cuota_1zLabelFormat"
        Me.Installment1Display.Size = New System.Drawing.Size(120, 23)
        Me.Installment1Display.TabIndex = 457
        Me.Installment1Display.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Installment1Display.Value = Nothing
        Me.Installment1Display.VerFechaLimite = New Date(CType(0, Long))
        '
        'Cuota_1Label
        '
        Me.Cuota_1Label.AutoSize = True
        Me.Cuota_1Label.BackColor = System.Drawing.Color.Transparent
        Me.Cuota_1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cuota_1Label.Location = New System.Drawing.Point(235, 16)
        Me.Cuota_1Label.Name = "Cuota_1Label"
        Me.Cuota_1Label.Size = New System.Drawing.Size(47, 15)
        Me.Cuota_1Label.TabIndex = 456
        Me.Cuota_1Label.Text = "Cuotas"
        '
        'Cuota_2zLabelFormat
        '
        Me.Cuota_2zLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Cuota_2zLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cuota_2zLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Cuota_2", True))
        Me.Cuota_2zLabelFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cuota_2zLabelFormat.ForeColor = System.Drawing.Color.Black
        Me.Cuota_2zLabelFormat.Location = New System.Drawing.Point(235, 63)
        Me.Cuota_2zLabelFormat.Name = "Cuota_2zLabelFormat"
        Me.Cuota_2zLabelFormat.Size = New System.Drawing.Size(120, 23)
        Me.Cuota_2zLabelFormat.TabIndex = 459
        Me.Cuota_2zLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cuota_2zLabelFormat.Value = Nothing
        Me.Cuota_2zLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'IVA_Por_3zLabelFormat
        '
        Me.IVA_Por_3zLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IVA_Por_3zLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IVA_Por_3zLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "IVA_Por_3", True))
        Me.IVA_Por_3zLabelFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IVA_Por_3zLabelFormat.ForeColor = System.Drawing.Color.Black
        Me.IVA_Por_3zLabelFormat.Location = New System.Drawing.Point(152, 91)
        Me.IVA_Por_3zLabelFormat.Name = "IVA_Por_3zLabelFormat"
        Me.IVA_Por_3zLabelFormat.Size = New System.Drawing.Size(62, 23)
        Me.IVA_Por_3zLabelFormat.TabIndex = 451
        Me.IVA_Por_3zLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IVA_Por_3zLabelFormat.Value = Nothing
        Me.IVA_Por_3zLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'IVA_Por_2zLabelFormat
        '
        Me.IVA_Por_2zLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IVA_Por_2zLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IVA_Por_2zLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "IVA_Por_2", True))
        Me.IVA_Por_2zLabelFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IVA_Por_2zLabelFormat.ForeColor = System.Drawing.Color.Black
        Me.IVA_Por_2zLabelFormat.Location = New System.Drawing.Point(152, 63)
        Me.IVA_Por_2zLabelFormat.Name = "IVA_Por_2zLabelFormat"
        Me.IVA_Por_2zLabelFormat.Size = New System.Drawing.Size(62, 23)
        Me.IVA_Por_2zLabelFormat.TabIndex = 449
        Me.IVA_Por_2zLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IVA_Por_2zLabelFormat.Value = Nothing
        Me.IVA_Por_2zLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'Cuota_3zLabelFormat
        '
        Me.Cuota_3zLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Cuota_3zLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cuota_3zLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Cuota_3", True))
        Me.Cuota_3zLabelFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cuota_3zLabelFormat.ForeColor = System.Drawing.Color.Black
        Me.Cuota_3zLabelFormat.Location = New System.Drawing.Point(235, 91)
        Me.Cuota_3zLabelFormat.Name = "Cuota_3zLabelFormat"
        Me.Cuota_3zLabelFormat.Size = New System.Drawing.Size(120, 23)
        Me.Cuota_3zLabelFormat.TabIndex = 461
        Me.Cuota_3zLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cuota_3zLabelFormat.Value = Nothing
        Me.Cuota_3zLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'Cuota_5zLabelFormat
        '
        Me.Cuota_5zLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Cuota_5zLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cuota_5zLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Cuota_5", True))
        Me.Cuota_5zLabelFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cuota_5zLabelFormat.ForeColor = System.Drawing.Color.Black
        Me.Cuota_5zLabelFormat.Location = New System.Drawing.Point(235, 147)
        Me.Cuota_5zLabelFormat.Name = "Cuota_5zLabelFormat"
        Me.Cuota_5zLabelFormat.Size = New System.Drawing.Size(120, 23)
        Me.Cuota_5zLabelFormat.TabIndex = 465
        Me.Cuota_5zLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cuota_5zLabelFormat.Value = Nothing
        Me.Cuota_5zLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'Installment4Display
        '
        Me.Installment4Display.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Installment4Display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Installment4Display.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Cuota_4", True))
        Me.Installment4Display.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Installment4Display.ForeColor = System.Drawing.Color.Black
        Me.Installment4Display.Location = New System.Drawing.Point(235, 119)
        Me.Installment4Display.Name = "Cuota_4zLabelFormat"
        Me.Installment4Display.Size = New System.Drawing.Size(120, 23)
        Me.Installment4Display.TabIndex = 463
        Me.Installment4Display.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Installment4Display.Value = Nothing
        Me.Installment4Display.VerFechaLimite = New Date(CType(0, Long))
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Importe_TotalLabel)
        Me.GroupBox2.Controls.Add(Me.GrossTotalDisplay)
        Me.GroupBox2.Controls.Add(Me.Dto_PorLabel)
        Me.GroupBox2.Controls.Add(Me.DiscountPercentEditor)
        Me.GroupBox2.Controls.Add(Me.Importe_DtoLabel)
        Me.GroupBox2.Controls.Add(Me.DiscountAmountEditor)
        Me.GroupBox2.Controls.Add(Me.Dto_Por_PPLabel)
        Me.GroupBox2.Controls.Add(Me.PromptPaymentPercentEditor)
        Me.GroupBox2.Controls.Add(Me.Importe_Dto_PPLabel)
        Me.GroupBox2.Controls.Add(Me.FinancingAmountEditor)
        Me.GroupBox2.Controls.Add(Me.Importe_FinanciacionLabel)
        Me.GroupBox2.Controls.Add(Me.FinancingPercentEditor)
        Me.GroupBox2.Controls.Add(Me.Financiacion_PorLabel)
        Me.GroupBox2.Controls.Add(Me.PromptPaymentAmountEditor)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 326)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(312, 218)
        Me.GroupBox2.TabIndex = 510
        Me.GroupBox2.TabStop = False
        '
        'Importe_TotalLabel
        '
        Me.Importe_TotalLabel.AutoSize = True
        Me.Importe_TotalLabel.BackColor = System.Drawing.Color.Transparent
        Me.Importe_TotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importe_TotalLabel.Location = New System.Drawing.Point(52, 39)
        Me.Importe_TotalLabel.Name = "Importe_TotalLabel"
        Me.Importe_TotalLabel.Size = New System.Drawing.Size(81, 15)
        Me.Importe_TotalLabel.TabIndex = 422
        Me.Importe_TotalLabel.Text = "Importe Total"
        '
        'GrossTotalDisplay
        '
        Me.GrossTotalDisplay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GrossTotalDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GrossTotalDisplay.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Importe_Total", True))
        Me.GrossTotalDisplay.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossTotalDisplay.ForeColor = System.Drawing.Color.Black
        Me.GrossTotalDisplay.Location = New System.Drawing.Point(142, 32)
        Me.GrossTotalDisplay.Name = "Importe_TotalzLabelFormat"
        Me.GrossTotalDisplay.Size = New System.Drawing.Size(120, 23)
        Me.GrossTotalDisplay.TabIndex = 423
        Me.GrossTotalDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GrossTotalDisplay.Value = Nothing
        Me.GrossTotalDisplay.VerFechaLimite = New Date(CType(0, Long))
        '
        'Dto_PorLabel
        '
        Me.Dto_PorLabel.AutoSize = True
        Me.Dto_PorLabel.BackColor = System.Drawing.Color.Transparent
        Me.Dto_PorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dto_PorLabel.Location = New System.Drawing.Point(5, 83)
        Me.Dto_PorLabel.Name = "Dto_PorLabel"
        Me.Dto_PorLabel.Size = New System.Drawing.Size(38, 15)
        Me.Dto_PorLabel.TabIndex = 424
        Me.Dto_PorLabel.Text = "% Dto"
        '
        'DiscountPercentEditor
        '
        Me.DiscountPercentEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Dto_Por", True))
        Me.DiscountPercentEditor.Location = New System.Drawing.Point(81, 78)
        Me.DiscountPercentEditor.Name = "Dto_PorUltraMaskedEdit"
        Me.DiscountPercentEditor.Size = New System.Drawing.Size(63, 22)
        Me.DiscountPercentEditor.TabIndex = 425
        Me.DiscountPercentEditor.Value = 0
        '
        'Importe_DtoLabel
        '
        Me.Importe_DtoLabel.AutoSize = True
        Me.Importe_DtoLabel.BackColor = System.Drawing.Color.Transparent
        Me.Importe_DtoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importe_DtoLabel.Location = New System.Drawing.Point(148, 83)
        Me.Importe_DtoLabel.Name = "Importe_DtoLabel"
        Me.Importe_DtoLabel.Size = New System.Drawing.Size(56, 15)
        Me.Importe_DtoLabel.TabIndex = 426
        Me.Importe_DtoLabel.Text = "Imp. Dto."
        '
        'DiscountAmountEditor
        '
        Me.DiscountAmountEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Importe_Dto", True))
        Me.DiscountAmountEditor.Location = New System.Drawing.Point(235, 78)
        Me.DiscountAmountEditor.Name = "Importe_DtoUltraMaskedEdit"
        Me.DiscountAmountEditor.Size = New System.Drawing.Size(71, 22)
        Me.DiscountAmountEditor.TabIndex = 427
        Me.DiscountAmountEditor.Value = 0
        '
        'Dto_Por_PPLabel
        '
        Me.Dto_Por_PPLabel.AutoSize = True
        Me.Dto_Por_PPLabel.BackColor = System.Drawing.Color.Transparent
        Me.Dto_Por_PPLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dto_Por_PPLabel.Location = New System.Drawing.Point(5, 125)
        Me.Dto_Por_PPLabel.Name = "Dto_Por_PPLabel"
        Me.Dto_Por_PPLabel.Size = New System.Drawing.Size(37, 15)
        Me.Dto_Por_PPLabel.TabIndex = 428
        Me.Dto_Por_PPLabel.Text = "% P.P."
        '
        'PromptPaymentPercentEditor
        '
        Me.PromptPaymentPercentEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Dto_Por_PP", True))
        Me.PromptPaymentPercentEditor.Location = New System.Drawing.Point(81, 120)
        Me.PromptPaymentPercentEditor.Name = "Dto_Por_PPUltraMaskedEdit"
        Me.PromptPaymentPercentEditor.Size = New System.Drawing.Size(63, 22)
        Me.PromptPaymentPercentEditor.TabIndex = 429
        Me.PromptPaymentPercentEditor.Value = 0
        '
        'Importe_Dto_PPLabel
        '
        Me.Importe_Dto_PPLabel.AutoSize = True
        Me.Importe_Dto_PPLabel.BackColor = System.Drawing.Color.Transparent
        Me.Importe_Dto_PPLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importe_Dto_PPLabel.Location = New System.Drawing.Point(148, 125)
        Me.Importe_Dto_PPLabel.Name = "Importe_Dto_PPLabel"
        Me.Importe_Dto_PPLabel.Size = New System.Drawing.Size(52, 15)
        Me.Importe_Dto_PPLabel.TabIndex = 430
        Me.Importe_Dto_PPLabel.Text = "Imp. P.P."
        '
        'FinancingAmountEditor
        '
        Me.FinancingAmountEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Importe_Financiacion", True))
        Me.FinancingAmountEditor.Location = New System.Drawing.Point(234, 162)
        Me.FinancingAmountEditor.Name = "Importe_FinanciacionUltraMaskedEdit"
        Me.FinancingAmountEditor.Size = New System.Drawing.Size(71, 22)
        Me.FinancingAmountEditor.TabIndex = 435
        Me.FinancingAmountEditor.Value = 0
        '
        'Importe_FinanciacionLabel
        '
        Me.Importe_FinanciacionLabel.AutoSize = True
        Me.Importe_FinanciacionLabel.BackColor = System.Drawing.Color.Transparent
        Me.Importe_FinanciacionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importe_FinanciacionLabel.Location = New System.Drawing.Point(145, 164)
        Me.Importe_FinanciacionLabel.Name = "Importe_FinanciacionLabel"
        Me.Importe_FinanciacionLabel.Size = New System.Drawing.Size(53, 15)
        Me.Importe_FinanciacionLabel.TabIndex = 434
        Me.Importe_FinanciacionLabel.Text = "Imp. Fin."
        '
        'FinancingPercentEditor
        '
        Me.FinancingPercentEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Financiacion_Por", True))
        Me.FinancingPercentEditor.Location = New System.Drawing.Point(80, 162)
        Me.FinancingPercentEditor.Name = "Financiacion_PorUltraMaskedEdit"
        Me.FinancingPercentEditor.Size = New System.Drawing.Size(63, 22)
        Me.FinancingPercentEditor.TabIndex = 433
        Me.FinancingPercentEditor.Value = 0
        '
        'Financiacion_PorLabel
        '
        Me.Financiacion_PorLabel.AutoSize = True
        Me.Financiacion_PorLabel.BackColor = System.Drawing.Color.Transparent
        Me.Financiacion_PorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Financiacion_PorLabel.Location = New System.Drawing.Point(8, 164)
        Me.Financiacion_PorLabel.Name = "Financiacion_PorLabel"
        Me.Financiacion_PorLabel.Size = New System.Drawing.Size(38, 15)
        Me.Financiacion_PorLabel.TabIndex = 432
        Me.Financiacion_PorLabel.Text = "% Fin."
        '
        'PromptPaymentAmountEditor
        '
        Me.PromptPaymentAmountEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Importe_Dto_PP", True))
        Me.PromptPaymentAmountEditor.Location = New System.Drawing.Point(235, 120)
        Me.PromptPaymentAmountEditor.Name = "Importe_Dto_PPUltraMaskedEdit"
        Me.PromptPaymentAmountEditor.Size = New System.Drawing.Size(71, 22)
        Me.PromptPaymentAmountEditor.TabIndex = 431
        Me.PromptPaymentAmountEditor.Value = 0
        '
        'FacturasC_LineasUltraGrid
        '
        Me.FacturasC_LineasUltraGrid.ArribaAbajo = False
        Me.FacturasC_LineasUltraGrid.AsignarLayoutEdicion = True
        Me.FacturasC_LineasUltraGrid.AsignarLayoutLectura = False
        Me.FacturasC_LineasUltraGrid.BloquearEdicion = False
        Me.FacturasC_LineasUltraGrid.DataSource = Me.InvoiceLinesBindingSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FacturasC_LineasUltraGrid.DisplayLayout.Appearance = Appearance1
        Albaranes_Prov_SerieColumn.Header.VisiblePosition = 0
        Albaranes_Prov_N_FRAColumn.Header.VisiblePosition = 1
        Albaranes_Prov_N_LineaColumn.Header.VisiblePosition = 2
        Albaranes_Prov_Cod_AlbaranColumn.Header.VisiblePosition = 3
        Albaranes_Prov_Fecha_AlbaranColumn.Header.VisiblePosition = 4
        Fecha_Alb_ProvColumn.Header.VisiblePosition = 5
        Albaranes_Prov_Fecha_EntregaColumn.Header.VisiblePosition = 6
        Albaranes_Prov_Total_BaseColumn.Header.VisiblePosition = 7
        Albaranes_Prov_Total_IVAColumn.Header.VisiblePosition = 8
        Albaranes_Prov_Total_REColumn.Header.VisiblePosition = 9
        Albaranes_Prov_Total_AlbaranColumn.Header.VisiblePosition = 10
        Albaranes_Prov_Base_1Column.Header.VisiblePosition = 11
        Albaranes_Prov_Base_2Column.Header.VisiblePosition = 12
        Albaranes_Prov_Base_3Column.Header.VisiblePosition = 13
        Albaranes_Prov_Base_4Column.Header.VisiblePosition = 14
        Albaranes_Prov_Base_5Column.Header.VisiblePosition = 15
        Albaranes_Prov_IVA_Por_1Column.Header.VisiblePosition = 16
        Albaranes_Prov_IVA_Por_2Column.Header.VisiblePosition = 17
        Albaranes_Prov_IVA_Por_3Column.Header.VisiblePosition = 18
        Albaranes_Prov_IVA_Por_4Column.Header.VisiblePosition = 19
        Albaranes_Prov_IVA_Por_5Column.Header.VisiblePosition = 20
        Albaranes_Prov_RE_Por_1Column.Header.VisiblePosition = 21
        Albaranes_Prov_RE_Por_2Column.Header.VisiblePosition = 22
        Albaranes_Prov_RE_Por_3Column.Header.VisiblePosition = 23
        Albaranes_Prov_RE_Por_4Column.Header.VisiblePosition = 24
        Albaranes_Prov_RE_Por_5Column.Header.VisiblePosition = 25
        Albaranes_Prov_Serie_Original.Header.VisiblePosition = 26
        FacturasC_Lineas_All.Columns.AddRange(New Object() {Albaranes_Prov_SerieColumn, Albaranes_Prov_N_FRAColumn, Albaranes_Prov_N_LineaColumn, Albaranes_Prov_Cod_AlbaranColumn, Albaranes_Prov_Fecha_AlbaranColumn, Fecha_Alb_ProvColumn, Albaranes_Prov_Fecha_EntregaColumn, Albaranes_Prov_Total_BaseColumn, Albaranes_Prov_Total_IVAColumn, Albaranes_Prov_Total_REColumn, Albaranes_Prov_Total_AlbaranColumn, Albaranes_Prov_Base_1Column, Albaranes_Prov_Base_2Column, Albaranes_Prov_Base_3Column, Albaranes_Prov_Base_4Column, Albaranes_Prov_Base_5Column, Albaranes_Prov_IVA_Por_1Column, Albaranes_Prov_IVA_Por_2Column, Albaranes_Prov_IVA_Por_3Column, Albaranes_Prov_IVA_Por_4Column, Albaranes_Prov_IVA_Por_5Column, Albaranes_Prov_RE_Por_1Column, Albaranes_Prov_RE_Por_2Column, Albaranes_Prov_RE_Por_3Column, Albaranes_Prov_RE_Por_4Column, Albaranes_Prov_RE_Por_5Column, Albaranes_Prov_Serie_Original})
        Me.FacturasC_LineasUltraGrid.DisplayLayout.BandsSerializer.Add(FacturasC_Lineas_All)
        Me.FacturasC_LineasUltraGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.FacturasC_LineasUltraGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance8.ForeColor = System.Drawing.Color.Black
        Me.FacturasC_LineasUltraGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.FacturasC_LineasUltraGrid.DisplayLayout.Override.FixedRowAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.FacturasC_LineasUltraGrid.DisplayLayout.Override.HeaderAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.FacturasC_LineasUltraGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FacturasC_LineasUltraGrid.DisplayLayout.Override.RowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FacturasC_LineasUltraGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance13
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        ScrollBarLook1.Appearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance16
        Me.FacturasC_LineasUltraGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.FacturasC_LineasUltraGrid.Location = New System.Drawing.Point(11, 119)
        Me.FacturasC_LineasUltraGrid.Name = "FacturasC_LineasUltraGrid"
        Me.FacturasC_LineasUltraGrid.Size = New System.Drawing.Size(925, 206)
        Me.FacturasC_LineasUltraGrid.TabIndex = 509
        '
        'InvoiceLinesBindingSource
        '
        Me.InvoiceLinesBindingSource.DataMember = "FK_FacturasC_Lineas_FacturasC_Cabecera"
        Me.InvoiceLinesBindingSource.DataSource = Me.HeaderBindingSource
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.BlinkingWarningLabel)
        Me.GroupBox1.Controls.Add(Me.BuscarSerie)
        Me.GroupBox1.Controls.Add(Me.lblSerie)
        Me.GroupBox1.Controls.Add(Me.Fecha_FRA_ProvDateTimePicker)
        Me.GroupBox1.Controls.Add(Me.ReceptionDatePicker)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.PaymentMethodMaintenanceButton)
        Me.GroupBox1.Controls.Add(Me.PaymentMethodSearchButton)
        Me.GroupBox1.Controls.Add(Me.PaymentMethodNameLabel)
        Me.GroupBox1.Controls.Add(Me.Fecha_FRA_ProvLabel)
        Me.GroupBox1.Controls.Add(Me.PaymentMethodEditor)
        Me.GroupBox1.Controls.Add(Me.Forma_De_PagoLabel)
        Me.GroupBox1.Controls.Add(Me.SupplierInvoiceNumberEditor)
        Me.GroupBox1.Controls.Add(Me.SupplierInvoiceNumberLabel)
        Me.GroupBox1.Controls.Add(Me.MtoProveedores)
        Me.GroupBox1.Controls.Add(Me.ProvBuscar)
        Me.GroupBox1.Controls.Add(Me.ReceptionDateLabel)
        Me.GroupBox1.Controls.Add(Me.CAProveedor)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.Cod_ProveedorUltraMaskedEdit)
        Me.GroupBox1.Controls.Add(Me.Cod_ProveedorLabel)
        Me.GroupBox1.Controls.Add(Me.N_FRALabel)
        Me.GroupBox1.Controls.Add(Me.InvoiceNumberEditor)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(930, 113)
        Me.GroupBox1.TabIndex = 402
        Me.GroupBox1.TabStop = False
        '
        'BlinkingWarningLabel
        '
        Me.BlinkingWarningLabel.Activo = False
        Me.BlinkingWarningLabel.BackColor = System.Drawing.Color.Red
        Me.BlinkingWarningLabel.BackColor1 = System.Drawing.Color.Blue
        Me.BlinkingWarningLabel.BackColor2 = System.Drawing.Color.Red
        Me.BlinkingWarningLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlinkingWarningLabel.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlinkingWarningLabel.ForeColor = System.Drawing.Color.White
        Me.BlinkingWarningLabel.ForeColor1 = System.Drawing.Color.Yellow
        Me.BlinkingWarningLabel.ForeColor2 = System.Drawing.Color.White
        Me.BlinkingWarningLabel.Intervalo = 500.0R
        Me.BlinkingWarningLabel.Location = New System.Drawing.Point(573, 57)
        Me.BlinkingWarningLabel.Name = "lblAvisoNumFraProv"
        Me.BlinkingWarningLabel.Size = New System.Drawing.Size(22, 21)
        Me.BlinkingWarningLabel.TabIndex = 522
        Me.BlinkingWarningLabel.Text = "!"
        Me.BlinkingWarningLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BlinkingWarningLabel.Visible = False
        '
        'BuscarSerie
        '
        Me.BuscarSerie.BackColor = System.Drawing.Color.Transparent
        Me.BuscarSerie.CausesValidation = False
        Me.BuscarSerie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarSerie.Location = New System.Drawing.Point(90, 30)
        Me.BuscarSerie.Name = "BuscarSerie"
        Me.BuscarSerie.Size = New System.Drawing.Size(32, 22)
        Me.BuscarSerie.TabIndex = 521
        Me.BuscarSerie.TabStop = False
        Me.BuscarSerie.Text = "..."
        Me.BuscarSerie.UseVisualStyleBackColor = True
        '
        'lblSerie
        '
        Me.lblSerie.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSerie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSerie.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Serie", True))
        Me.lblSerie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerie.Location = New System.Drawing.Point(15, 30)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Size = New System.Drawing.Size(69, 22)
        Me.lblSerie.TabIndex = 520
        Me.lblSerie.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSerie.Value = Nothing
        Me.lblSerie.VerFechaLimite = New Date(CType(0, Long))
        '
        'Fecha_FRA_ProvDateTimePicker
        '
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_FRA_ProvDateTimePicker.Appearance = Appearance17
        Me.Fecha_FRA_ProvDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Fecha_FRA_Prov", True))
        Me.Fecha_FRA_ProvDateTimePicker.DataFilter = ZFiltroGridFecha1
        Me.Fecha_FRA_ProvDateTimePicker.Location = New System.Drawing.Point(138, 84)
        Me.Fecha_FRA_ProvDateTimePicker.Name = "Fecha_FRA_ProvDateTimePicker"
        Me.Fecha_FRA_ProvDateTimePicker.Size = New System.Drawing.Size(105, 22)
        Me.Fecha_FRA_ProvDateTimePicker.TabIndex = 519
        '
        'ReceptionDatePicker
        '
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.BackColorDisabled = System.Drawing.Color.White
        Me.ReceptionDatePicker.Appearance = Appearance18
        Me.ReceptionDatePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Fecha_Recepcion", True))
        Me.ReceptionDatePicker.DataFilter = ZFiltroGridFecha2
        Me.ReceptionDatePicker.Location = New System.Drawing.Point(138, 56)
        Me.ReceptionDatePicker.Name = "Fecha_RecepcionDateTimePicker"
        Me.ReceptionDatePicker.Size = New System.Drawing.Size(105, 22)
        Me.ReceptionDatePicker.TabIndex = 518
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 15)
        Me.Label4.TabIndex = 517
        Me.Label4.Text = "Serie"
        '
        'PaymentMethodMaintenanceButton
        '
        Me.PaymentMethodMaintenanceButton.CausesValidation = False
        Me.PaymentMethodMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.PaymentMethodMaintenanceButton.Cfg02_FormMto = Nothing
        Me.PaymentMethodMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodMaintenanceButton.Location = New System.Drawing.Point(478, 84)
        Me.PaymentMethodMaintenanceButton.Name = "MtoFP"
        Me.PaymentMethodMaintenanceButton.Size = New System.Drawing.Size(30, 22)
        Me.PaymentMethodMaintenanceButton.TabIndex = 513
        Me.PaymentMethodMaintenanceButton.TabStop = False
        Me.PaymentMethodMaintenanceButton.Text = ">>"
        Me.PaymentMethodMaintenanceButton.UseVisualStyleBackColor = True
        '
        'PaymentMethodSearchButton
        '
        Me.PaymentMethodSearchButton.CausesValidation = False
        Me.PaymentMethodSearchButton.Cfg01_ControlEnlace = Nothing
        Me.PaymentMethodSearchButton.Cfg02_TablaSQL = Nothing
        Me.PaymentMethodSearchButton.Cfg03_ColumnasSQL = "*"
        Me.PaymentMethodSearchButton.Cfg04_WhereSQL = ""
        Me.PaymentMethodSearchButton.Cfg05_OrderBySQL = ""
        Me.PaymentMethodSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.PaymentMethodSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodSearchButton.Location = New System.Drawing.Point(440, 84)
        Me.PaymentMethodSearchButton.Name = "FPBuscar"
        Me.PaymentMethodSearchButton.Size = New System.Drawing.Size(30, 22)
        Me.PaymentMethodSearchButton.TabIndex = 512
        Me.PaymentMethodSearchButton.TabStop = False
        Me.PaymentMethodSearchButton.Text = "..."
        Me.PaymentMethodSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PaymentMethodSearchButton.UseVisualStyleBackColor = True
        '
        'PaymentMethodNameLabel
        '
        Me.PaymentMethodNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaymentMethodNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentMethodNameLabel.Cfg01_ControlEnlace = Nothing
        Me.PaymentMethodNameLabel.cfg02_TablaLectura = Nothing
        Me.PaymentMethodNameLabel.cfg03_ColumnaLectura = Nothing
        Me.PaymentMethodNameLabel.cfg04_ColumnaMostrar = Nothing
        Me.PaymentMethodNameLabel.Location = New System.Drawing.Point(514, 84)
        Me.PaymentMethodNameLabel.Name = "CAFP"
        Me.PaymentMethodNameLabel.Size = New System.Drawing.Size(396, 22)
        Me.PaymentMethodNameLabel.TabIndex = 511
        Me.PaymentMethodNameLabel.UseMnemonic = False
        '
        'Fecha_FRA_ProvLabel
        '
        Me.Fecha_FRA_ProvLabel.AutoSize = True
        Me.Fecha_FRA_ProvLabel.BackColor = System.Drawing.Color.Transparent
        Me.Fecha_FRA_ProvLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_FRA_ProvLabel.Location = New System.Drawing.Point(15, 89)
        Me.Fecha_FRA_ProvLabel.Name = "Fecha_FRA_ProvLabel"
        Me.Fecha_FRA_ProvLabel.Size = New System.Drawing.Size(97, 15)
        Me.Fecha_FRA_ProvLabel.TabIndex = 509
        Me.Fecha_FRA_ProvLabel.Text = "Fecha FRA Prov."
        '
        'PaymentMethodEditor
        '
        Me.PaymentMethodEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Forma_De_Pago", True))
        Me.PaymentMethodEditor.Location = New System.Drawing.Point(394, 84)
        Me.PaymentMethodEditor.Name = "Forma_De_PagoUltraMaskedEdit"
        Me.PaymentMethodEditor.Size = New System.Drawing.Size(40, 22)
        Me.PaymentMethodEditor.TabIndex = 415
        Me.PaymentMethodEditor.Value = 0
        '
        'Forma_De_PagoLabel
        '
        Me.Forma_De_PagoLabel.AutoSize = True
        Me.Forma_De_PagoLabel.BackColor = System.Drawing.Color.Transparent
        Me.Forma_De_PagoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Forma_De_PagoLabel.Location = New System.Drawing.Point(280, 88)
        Me.Forma_De_PagoLabel.Name = "Forma_De_PagoLabel"
        Me.Forma_De_PagoLabel.Size = New System.Drawing.Size(92, 15)
        Me.Forma_De_PagoLabel.TabIndex = 414
        Me.Forma_De_PagoLabel.Text = "Forma de Pago"
        '
        'SupplierInvoiceNumberEditor
        '
        Me.SupplierInvoiceNumberEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "N_FRA_Proveedor", True))
        Me.SupplierInvoiceNumberEditor.Location = New System.Drawing.Point(394, 56)
        Me.SupplierInvoiceNumberEditor.Name = "N_FRA_ProveedorUltraTextEditor"
        Me.SupplierInvoiceNumberEditor.Size = New System.Drawing.Size(173, 22)
        Me.SupplierInvoiceNumberEditor.TabIndex = 413
        '
        'SupplierInvoiceNumberLabel
        '
        Me.SupplierInvoiceNumberLabel.AutoSize = True
        Me.SupplierInvoiceNumberLabel.BackColor = System.Drawing.Color.Transparent
        Me.SupplierInvoiceNumberLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierInvoiceNumberLabel.Location = New System.Drawing.Point(280, 58)
        Me.SupplierInvoiceNumberLabel.Name = "N_FRA_ProveedorLabel"
        Me.SupplierInvoiceNumberLabel.Size = New System.Drawing.Size(108, 15)
        Me.SupplierInvoiceNumberLabel.TabIndex = 412
        Me.SupplierInvoiceNumberLabel.Text = "N. FRA. Proveedor"
        '
        'MtoProveedores
        '
        Me.MtoProveedores.CausesValidation = False
        Me.MtoProveedores.Cfg01_ControlEnlace = Nothing
        Me.MtoProveedores.Cfg02_FormMto = Nothing
        Me.MtoProveedores.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoProveedores.Location = New System.Drawing.Point(537, 30)
        Me.MtoProveedores.Name = "MtoProveedores"
        Me.MtoProveedores.Size = New System.Drawing.Size(30, 22)
        Me.MtoProveedores.TabIndex = 412
        Me.MtoProveedores.TabStop = False
        Me.MtoProveedores.Text = ">>"
        Me.MtoProveedores.UseVisualStyleBackColor = True
        '
        'ProvBuscar
        '
        Me.ProvBuscar.CausesValidation = False
        Me.ProvBuscar.Cfg01_ControlEnlace = Nothing
        Me.ProvBuscar.Cfg02_TablaSQL = Nothing
        Me.ProvBuscar.Cfg03_ColumnasSQL = "*"
        Me.ProvBuscar.Cfg04_WhereSQL = ""
        Me.ProvBuscar.Cfg05_OrderBySQL = ""
        Me.ProvBuscar.Cfg06_Enlazado_A_Clave = False
        Me.ProvBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProvBuscar.Location = New System.Drawing.Point(501, 30)
        Me.ProvBuscar.Name = "ProvBuscar"
        Me.ProvBuscar.Size = New System.Drawing.Size(30, 22)
        Me.ProvBuscar.TabIndex = 411
        Me.ProvBuscar.TabStop = False
        Me.ProvBuscar.Text = "..."
        Me.ProvBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ProvBuscar.UseVisualStyleBackColor = True
        '
        'ReceptionDateLabel
        '
        Me.ReceptionDateLabel.AutoSize = True
        Me.ReceptionDateLabel.BackColor = System.Drawing.Color.Transparent
        Me.ReceptionDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceptionDateLabel.Location = New System.Drawing.Point(15, 61)
        Me.ReceptionDateLabel.Name = "Fecha_RecepcionLabel"
        Me.ReceptionDateLabel.Size = New System.Drawing.Size(104, 15)
        Me.ReceptionDateLabel.TabIndex = 410
        Me.ReceptionDateLabel.Text = "Fecha Recepción"
        '
        'CAProveedor
        '
        Me.CAProveedor.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CAProveedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CAProveedor.Cfg01_ControlEnlace = Nothing
        Me.CAProveedor.cfg02_TablaLectura = Nothing
        Me.CAProveedor.cfg03_ColumnaLectura = Nothing
        Me.CAProveedor.cfg04_ColumnaMostrar = Nothing
        Me.CAProveedor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HeaderBindingSource, "Nombre_Proveedor", True))
        Me.CAProveedor.Location = New System.Drawing.Point(575, 30)
        Me.CAProveedor.Name = "CAProveedor"
        Me.CAProveedor.Size = New System.Drawing.Size(335, 22)
        Me.CAProveedor.TabIndex = 410
        Me.CAProveedor.UseMnemonic = False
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(213, 30)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(30, 22)
        Me.CodigoBuscar.TabIndex = 408
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'Cod_ProveedorUltraMaskedEdit
        '
        Me.Cod_ProveedorUltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Cod_Proveedor", True))
        Me.Cod_ProveedorUltraMaskedEdit.Location = New System.Drawing.Point(394, 30)
        Me.Cod_ProveedorUltraMaskedEdit.Name = "Cod_ProveedorUltraMaskedEdit"
        Me.Cod_ProveedorUltraMaskedEdit.Size = New System.Drawing.Size(101, 22)
        Me.Cod_ProveedorUltraMaskedEdit.TabIndex = 409
        Me.Cod_ProveedorUltraMaskedEdit.Value = 0
        '
        'Cod_ProveedorLabel
        '
        Me.Cod_ProveedorLabel.AutoSize = True
        Me.Cod_ProveedorLabel.BackColor = System.Drawing.Color.Transparent
        Me.Cod_ProveedorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cod_ProveedorLabel.Location = New System.Drawing.Point(280, 34)
        Me.Cod_ProveedorLabel.Name = "Cod_ProveedorLabel"
        Me.Cod_ProveedorLabel.Size = New System.Drawing.Size(94, 15)
        Me.Cod_ProveedorLabel.TabIndex = 408
        Me.Cod_ProveedorLabel.Text = "Cód. Proveedor"
        '
        'N_FRALabel
        '
        Me.N_FRALabel.AutoSize = True
        Me.N_FRALabel.BackColor = System.Drawing.Color.Transparent
        Me.N_FRALabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N_FRALabel.Location = New System.Drawing.Point(135, 12)
        Me.N_FRALabel.Name = "N_FRALabel"
        Me.N_FRALabel.Size = New System.Drawing.Size(46, 15)
        Me.N_FRALabel.TabIndex = 406
        Me.N_FRALabel.Text = "N. FRA."
        '
        'InvoiceNumberEditor
        '
        Me.InvoiceNumberEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "N_FRA", True))
        Me.InvoiceNumberEditor.Location = New System.Drawing.Point(138, 30)
        Me.InvoiceNumberEditor.Name = "N_FRAUltraMaskedEdit"
        Me.InvoiceNumberEditor.Size = New System.Drawing.Size(69, 22)
        Me.InvoiceNumberEditor.TabIndex = 407
        Me.InvoiceNumberEditor.Value = 0
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox6)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox8)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(951, 608)
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.FacturasC_VtosUltraGrid)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(15, 43)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(924, 388)
        Me.GroupBox6.TabIndex = 552
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Vencimientos"
        '
        'FacturasC_VtosUltraGrid
        '
        Me.FacturasC_VtosUltraGrid.ArribaAbajo = False
        Me.FacturasC_VtosUltraGrid.AsignarLayoutEdicion = True
        Me.FacturasC_VtosUltraGrid.AsignarLayoutLectura = False
        Me.FacturasC_VtosUltraGrid.BloquearEdicion = False
        Me.FacturasC_VtosUltraGrid.DataSource = Me.DueDatesBindingSource
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FacturasC_VtosUltraGrid.DisplayLayout.Appearance = Appearance25
        Albaranes_Prov_SerieColumn2.Header.VisiblePosition = 0
        Albaranes_Prov_N_FRAColumn2.Header.VisiblePosition = 1
        Albaranes_Prov_N_LineaColumn2.Header.VisiblePosition = 2
        Albaranes_Prov_FechaColumn.Header.VisiblePosition = 3
        FacturasC_VtosImporteColumn.Header.VisiblePosition = 4
        Albaranes_Prov_TransferenciaColumn.Header.VisiblePosition = 5
        FacturasC_VtosN_MedPagoColumn.Header.VisiblePosition = 6
        FacturasC_VtosDescripcion_MPagoColumn.Header.VisiblePosition = 7
        FacturasC_VtosCod_N_TransferenciaColumn.Header.VisiblePosition = 8
        Albaranes_Prov_PagadoColumn.Header.VisiblePosition = 9
        Albaranes_Prov_Cod_ProveedorColumn.Header.VisiblePosition = 10
        Albaranes_Prov_Fecha_PagoColumn.Header.VisiblePosition = 11
        Albaranes_Prov_Cuenta_BancariaColumn.Header.VisiblePosition = 12
        Albaranes_Prov_DevolucionColumn.Header.VisiblePosition = 13
        Albaranes_Prov_Comentario_DevolucionColumn.Header.VisiblePosition = 14
        FacturasC_Vtos_Todos.Columns.AddRange(New Object() {Albaranes_Prov_SerieColumn2, Albaranes_Prov_N_FRAColumn2, Albaranes_Prov_N_LineaColumn2, Albaranes_Prov_FechaColumn, FacturasC_VtosImporteColumn, Albaranes_Prov_TransferenciaColumn, FacturasC_VtosN_MedPagoColumn, FacturasC_VtosDescripcion_MPagoColumn, FacturasC_VtosCod_N_TransferenciaColumn, Albaranes_Prov_PagadoColumn, Albaranes_Prov_Cod_ProveedorColumn, Albaranes_Prov_Fecha_PagoColumn, Albaranes_Prov_Cuenta_BancariaColumn, Albaranes_Prov_DevolucionColumn, Albaranes_Prov_Comentario_DevolucionColumn})
        Me.FacturasC_VtosUltraGrid.DisplayLayout.BandsSerializer.Add(FacturasC_Vtos_Todos)
        Me.FacturasC_VtosUltraGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.FacturasC_VtosUltraGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance26.ForeColor = System.Drawing.Color.Black
        Me.FacturasC_VtosUltraGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance26
        Appearance27.BackColor = System.Drawing.Color.White
        Appearance27.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.FacturasC_VtosUltraGrid.DisplayLayout.Override.FixedRowAppearance = Appearance27
        Appearance28.BackColor = System.Drawing.Color.White
        Appearance28.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance28.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.FacturasC_VtosUltraGrid.DisplayLayout.Override.HeaderAppearance = Appearance28
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.FacturasC_VtosUltraGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance29
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FacturasC_VtosUltraGrid.DisplayLayout.Override.RowAppearance = Appearance30
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FacturasC_VtosUltraGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance31
        Appearance32.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        ScrollBarLook2.Appearance = Appearance32
        Appearance33.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance33
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance34
        Me.FacturasC_VtosUltraGrid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.FacturasC_VtosUltraGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FacturasC_VtosUltraGrid.Location = New System.Drawing.Point(10, 21)
        Me.FacturasC_VtosUltraGrid.Name = "FacturasC_VtosUltraGrid"
        Me.FacturasC_VtosUltraGrid.Size = New System.Drawing.Size(908, 345)
        Me.FacturasC_VtosUltraGrid.TabIndex = 548
        '
        'DueDatesBindingSource
        '
        Me.DueDatesBindingSource.DataMember = "FK_FacturasC_Vtos_FacturasC_Cabecera"
        Me.DueDatesBindingSource.DataSource = Me.HeaderBindingSource
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.PendingAmountDisplay)
        Me.GroupBox8.Controls.Add(Me.Label19)
        Me.GroupBox8.Controls.Add(Me.PaidCheckEditor)
        Me.GroupBox8.Location = New System.Drawing.Point(15, 462)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(924, 68)
        Me.GroupBox8.TabIndex = 551
        Me.GroupBox8.TabStop = False
        '
        'PendingAmountDisplay
        '
        Me.PendingAmountDisplay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PendingAmountDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PendingAmountDisplay.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Importe_Pendiente", True))
        Me.PendingAmountDisplay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingAmountDisplay.ForeColor = System.Drawing.Color.Black
        Me.PendingAmountDisplay.Location = New System.Drawing.Point(778, 25)
        Me.PendingAmountDisplay.Name = "ZLabelFormat1"
        Me.PendingAmountDisplay.Size = New System.Drawing.Size(121, 23)
        Me.PendingAmountDisplay.TabIndex = 536
        Me.PendingAmountDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PendingAmountDisplay.Value = Nothing
        Me.PendingAmountDisplay.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(620, 30)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(111, 15)
        Me.Label19.TabIndex = 512
        Me.Label19.Text = "Importe Pendiente"
        '
        'PaidCheckEditor
        '
        Appearance35.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance35.FontData.BoldAsString = "True"
        Appearance35.FontData.Name = "Arial"
        Appearance35.FontData.SizeInPoints = 9.0!
        Me.PaidCheckEditor.Appearance = Appearance35
        Me.PaidCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.PaidCheckEditor.BitAsociado = 0
        Me.PaidCheckEditor.BloquearEdicion = False
        Me.PaidCheckEditor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PaidCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.HeaderBindingSource, "Factura_Pagada", True))
        Me.PaidCheckEditor.Location = New System.Drawing.Point(80, 27)
        Me.PaidCheckEditor.Name = "Factura_PagadaUltraCheckEditor"
        Me.PaidCheckEditor.Size = New System.Drawing.Size(160, 20)
        Me.PaidCheckEditor.TabIndex = 511
        Me.PaidCheckEditor.Text = "Factura Pagada"
        '
        'MainTabControl
        '
        Appearance36.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance36
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance37.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance37.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance37.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance37.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance37.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance37
        Appearance38.BackColor = System.Drawing.Color.White
        Appearance38.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance38.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance38.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance38.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance38.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance38
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.GeneralDataPage)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabControl.Location = New System.Drawing.Point(6, 44)
        Me.MainTabControl.Name = "UltraTabControl1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(955, 634)
        Me.MainTabControl.TabIndex = 31
        UltraTab1.TabPage = Me.GeneralDataPage
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Pagos y Vencimientos"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(951, 608)
        '
        'BottomToolStrip
        '
        Me.BottomToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.BottomToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BottomToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BottomToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TransferButton, Me.ModifyTotalsButton, Me.RestoreTotalsButton, Me.PaymentReturnButton})
        Me.BottomToolStrip.Location = New System.Drawing.Point(0, 679)
        Me.BottomToolStrip.Name = "tsInferior"
        Me.BottomToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.BottomToolStrip.Size = New System.Drawing.Size(969, 25)
        Me.BottomToolStrip.TabIndex = 388
        Me.BottomToolStrip.Text = "ToolStrip1"
        '
        'TransferButton
        '
        Me.TransferButton.Image = CType(resources.GetObject("btnTraspaso.Image"), System.Drawing.Image)
        Me.TransferButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TransferButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TransferButton.Name = "btnTraspaso"
        Me.TransferButton.Size = New System.Drawing.Size(143, 22)
        Me.TransferButton.Text = "Traspaso de Albaranes"
        '
        'ModifyTotalsButton
        '
        Me.ModifyTotalsButton.Image = CType(resources.GetObject("btnModif.Image"), System.Drawing.Image)
        Me.ModifyTotalsButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ModifyTotalsButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ModifyTotalsButton.Name = "btnModif"
        Me.ModifyTotalsButton.Size = New System.Drawing.Size(139, 22)
        Me.ModifyTotalsButton.Text = "Modificar Totales Fra."
        '
        'RestoreTotalsButton
        '
        Me.RestoreTotalsButton.Image = CType(resources.GetObject("btnRestaur.Image"), System.Drawing.Image)
        Me.RestoreTotalsButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RestoreTotalsButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RestoreTotalsButton.Name = "btnRestaur"
        Me.RestoreTotalsButton.Size = New System.Drawing.Size(137, 22)
        Me.RestoreTotalsButton.Text = "Restaurar Totales Fra."
        '
        'PaymentReturnButton
        '
        Me.PaymentReturnButton.Image = Global.FormsBackOffice.My.Resources.Resources.ImageResource14
        Me.PaymentReturnButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PaymentReturnButton.Name = "BtnDevolucion"
        Me.PaymentReturnButton.Size = New System.Drawing.Size(117, 22)
        Me.PaymentReturnButton.Text = "Devolución Pago"
        '
        'PurchaseInvoicesForm
        '
        Me.ClientSize = New System.Drawing.Size(969, 704)
        Me.Name = "FormFacturasCompra"
        Me.Text = "FACTURAS DE COMPRA"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.GeneralDataPage.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFacturasC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DiscountPercentEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiscountAmountEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PromptPaymentPercentEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinancingAmountEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinancingPercentEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PromptPaymentAmountEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FacturasC_LineasUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceLinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Fecha_FRA_ProvDateTimePicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceptionDatePicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentMethodEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierInvoiceNumberEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cod_ProveedorUltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceNumberEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.FacturasC_VtosUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DueDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.BottomToolStrip.ResumeLayout(False)
        Me.BottomToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralDataPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents HeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsFacturasC As CapaDatos_Stocks.DsFacturasC
    Friend WithEvents InvoiceNumberEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Cod_ProveedorUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SupplierInvoiceNumberEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PaymentMethodEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Total_BasezLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_IVAzLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InvoiceTotalDisplay As CapaUtil.TellaNoLabelFormat
    Friend WithEvents GrossTotalDisplay As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DiscountPercentEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DiscountAmountEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PromptPaymentPercentEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PromptPaymentAmountEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FinancingAmountEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FinancingPercentEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Base_1zLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Base2Display As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Base_3zLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Base_4zLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Base_5zLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents IVA_Por_1zLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents IVA_Por_2zLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents IVA_Por_3zLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents IVA_Por_4zLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents IVA_Por_5zLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Installment1Display As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Cuota_2zLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Cuota_3zLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Installment4Display As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Cuota_5zLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DueDatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FacturasC_LineasUltraGrid As CapaUtil.TellaNoGrid
    Friend WithEvents InvoiceLinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MtoProveedores As CapaUtil.TellaNoBotonMto
    Friend WithEvents ProvBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CAProveedor As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents PaymentMethodMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents PaymentMethodSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents PaymentMethodNameLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents FacturasC_VtosUltraGrid As CapaUtil.TellaNoGrid
    Friend WithEvents PaidCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents PendingAmountDisplay As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RE_Por_5zLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RE_Por_4zLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RE_Por_3zLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RE_Por_2zLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SurchargePercent1Display As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RE_5zLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RE_4zLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RE_3zLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Surcharge2Display As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RE_1zLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_REzLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BottomToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents Fecha_FRA_ProvDateTimePicker As CapaUtil.TellaNoEditorFecha
    Friend WithEvents ReceptionDatePicker As CapaUtil.TellaNoEditorFecha
    Friend WithEvents TransferButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSerie As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BuscarSerie As CapaUtil.TellaNoBotonClick
    Friend WithEvents SupplierInvoiceNumberLabel As System.Windows.Forms.Label
    Friend WithEvents Forma_De_PagoLabel As System.Windows.Forms.Label
    Friend WithEvents InvoiceTotalLabel As System.Windows.Forms.Label
    Friend WithEvents Importe_TotalLabel As System.Windows.Forms.Label
    Friend WithEvents Dto_PorLabel As System.Windows.Forms.Label
    Friend WithEvents Importe_DtoLabel As System.Windows.Forms.Label
    Friend WithEvents Dto_Por_PPLabel As System.Windows.Forms.Label
    Friend WithEvents Importe_Dto_PPLabel As System.Windows.Forms.Label
    Friend WithEvents Financiacion_PorLabel As System.Windows.Forms.Label
    Friend WithEvents Importe_FinanciacionLabel As System.Windows.Forms.Label
    Friend WithEvents Base_1Label As System.Windows.Forms.Label
    Friend WithEvents IVA_Por_1Label As System.Windows.Forms.Label
    Friend WithEvents Cuota_1Label As System.Windows.Forms.Label
    Friend WithEvents ReceptionDateLabel As System.Windows.Forms.Label
    Friend WithEvents Cod_ProveedorLabel As System.Windows.Forms.Label
    Friend WithEvents N_FRALabel As System.Windows.Forms.Label
    Friend WithEvents Fecha_FRA_ProvLabel As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Total_RELabel As System.Windows.Forms.Label
    Friend WithEvents RE_1Label As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ModifyTotalsButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents RestoreTotalsButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TotalsModifiedDateDisplay As CapaUtil.TellaNoLabelFormat
    Friend WithEvents lblFMT As System.Windows.Forms.Label
    Friend WithEvents BlinkingWarningLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents PaymentReturnButton As System.Windows.Forms.ToolStripButton
End Class
