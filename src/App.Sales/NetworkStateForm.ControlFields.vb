' Holds the field declarations of the NetworkStateForm partial class: panels, labels, three
' zContenedorPLUs grids, many zLaTecla keys, binding sources, a DsComandas data set, a timer and a
' print dialog. It contains no logic. Every field is Friend WithEvents, so any method of the class
' with a Handles clause naming one of them is attached to whatever object the field currently
' holds. Assigning a new object to a field moves such handlers to it automatically. Every field
' starts as Nothing, and handlers fire only after an instance is assigned.
Imports System.Data.SqlClient
Imports CapaDatos
Imports CapaUtil
Imports CapaDatos.PagosClientes
Imports CapaUtil.Validacion
Imports CapaDatos_Comunicaciones
Imports Perifericos
Imports CapaDatos_Gestion
Imports CapaDatos_Stocks
Imports ServidorJalsavelnda
Imports FormsBackOffice.frmUtilPagosPendientesCobrar
Imports System.Windows.Forms
Imports FormsBasicos

Partial Public Class NetworkStateForm
    Inherits System.Windows.Forms.Form
    Implements CapaUtil.zClsPowerResume.IEstadoRedListener

    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' PluGridMain, PluGridSide and PluGridExtra are three separate fields of the same type, so a
    ''' handler meant for all of them must name each one in its Handles clause.
    ''' </summary>
    Friend WithEvents PluGridMain As CapaUtil.zContenedorPLUs
    Friend WithEvents CalculatorView As CapaUtil.zCalculadora
    Friend WithEvents TpvButtonsView As CapaUtil.zBotoneraTPV
    Friend WithEvents PluGridSide As CapaUtil.zContenedorPLUs
    Friend WithEvents LblNombreCliente As System.Windows.Forms.Label
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' OrdersBindingSource, ProductsBindingSource and CustomersBindingSource are distinct objects.
    ''' Each keeps its own current position, so moving one does not move the others.
    ''' </summary>
    Friend WithEvents OrdersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrdersData As CapaDatos.DsComandas
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the thread that owns the form, so its handlers
    ''' can update these controls directly without Invoke. Ticks queue behind other UI work, so a
    ''' slow handler delays the next one.
    ''' </summary>
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents TableLabel As System.Windows.Forms.Label
    Friend WithEvents FooterPanel As System.Windows.Forms.Panel
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
    Friend WithEvents TotalsPanel As System.Windows.Forms.Panel
    Friend WithEvents TotalsLabel As System.Windows.Forms.Label
    Friend WithEvents SubtotalLabel As System.Windows.Forms.Label
    Friend WithEvents ItemsPanel As System.Windows.Forms.Panel
    Friend WithEvents ItemsLabel As System.Windows.Forms.Label
    Friend WithEvents DiscountPanel As System.Windows.Forms.Panel
    Friend WithEvents DiscountLabel As System.Windows.Forms.Label
    Friend WithEvents TpvInfoLabels As CapaUtil.zLabelsInfoTPV
    ''' <summary>
    ''' StatusBlinkLabel, AlertBlinkLabel, ClockBlinkLabel, WarningBlinkLabel and ErrorBlinkLabel
    ''' share the type TellaNoLabelParpadeo. Changing that type affects all five.
    ''' </summary>
    Friend WithEvents StatusBlinkLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents AlertBlinkLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KeypadPanel As System.Windows.Forms.Panel
    Friend WithEvents KeypadLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The zLaTecla keys are declared as individual fields, not as an array. Code that loops over
    ''' them must list each field itself.
    ''' </summary>
    Friend WithEvents KeyCash As CapaUtil.zLaTecla
    Friend WithEvents KeyCard As CapaUtil.zLaTecla
    Friend WithEvents KeyVoucher As CapaUtil.zLaTecla
    Friend WithEvents KeyDiscount As CapaUtil.zLaTecla
    Friend WithEvents ToolbarPanel As System.Windows.Forms.Panel
    Friend WithEvents KeyReturn As CapaUtil.zLaTecla
    Friend WithEvents KeyClear As CapaUtil.zLaTecla
    Friend WithEvents KeyEnter As CapaUtil.zLaTecla
    Friend WithEvents KeyMenu As CapaUtil.zLaTecla
    Friend WithEvents KeyTable As CapaUtil.zLaTecla
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ListPanel As System.Windows.Forms.Panel
    Friend WithEvents ListLabel As System.Windows.Forms.Label
    Friend WithEvents PluGridExtra As CapaUtil.zContenedorPLUs
    Friend WithEvents CompanyLogo As System.Windows.Forms.PictureBox
    Friend WithEvents ClockBlinkLabel As CapaUtil.TellaNoLabelParpadeo
    ''' <summary>
    ''' PriceFormatLabel and the other TellaNoLabelFormat fields are independent instances, so
    ''' settings on one do not carry over to another.
    ''' </summary>
    Friend WithEvents PriceFormatLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents QuantityFormatLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TaxFormatLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DiscountFormatLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ScreenPanel As System.Windows.Forms.Panel
    Friend WithEvents TotalFormatLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PrintPanel As System.Windows.Forms.Panel
    Friend WithEvents ChangeFormatLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PrintLabel As System.Windows.Forms.Label
    Friend WithEvents PaidFormatLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents NoticeView As CapaUtil.zAvisoTpv
    Friend WithEvents DocumentTotalView As CapaUtil.zTotalDocumentoTpv
    Friend WithEvents MessageView As CapaUtil.zMsgTpv
    Friend WithEvents KeyPrint As CapaUtil.zLaTecla
    Friend WithEvents SummaryPanel As System.Windows.Forms.Panel
    Friend WithEvents WarningBlinkLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents SummaryLabel As System.Windows.Forms.Label
    Friend WithEvents KeyCustomer As CapaUtil.zLaTecla
    ''' <summary>
    ''' A PrintDialog shown with ShowDialog blocks the form until it closes. Its printer choice
    ''' takes effect only through the PrinterSettings or Document it is given.
    ''' </summary>
    Friend WithEvents PrintSetupDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents ReceiptImage As System.Windows.Forms.PictureBox
    Friend WithEvents ErrorBlinkLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents ClockLabel As System.Windows.Forms.Label
    Friend WithEvents ClientPanel As System.Windows.Forms.Panel
    Friend WithEvents ClientLabel As System.Windows.Forms.Label
    Friend WithEvents ClientFormatLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ClientDetailsPanel As System.Windows.Forms.Panel
    Friend WithEvents LinesPanel As System.Windows.Forms.Panel
    Friend WithEvents PaymentPanel As System.Windows.Forms.Panel
    Friend WithEvents KeyHelp As CapaUtil.zLaTecla
    ''' <summary>
    ''' A FlowLayoutPanel places its children in the order of its Controls collection. Adding or
    ''' reordering buttons there changes where they appear on screen.
    ''' </summary>
    Friend WithEvents ButtonsFlowPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents PaymentLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentStatusLabel As System.Windows.Forms.Label

End Class
