' Declares the controls of a Windows Forms screen built on CapaUtil.FormBaseVisual, plus the
' private fields for its money amounts, dates, flags, selected index, and printer and reservation
' configuration rows. The controls are panels, CapaUtil buttons and formatted labels, plain
' labels, list boxes, Infragistics tab pages, a touch keyboard, a typed dataset and four
' BindingSource objects. Imports CapaDatos lets the typed row fields near the end name
' DsImpresoras and DsConfigReservas without their namespace.
Imports CapaDatos

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class OrderEntryForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is declared WithEvents, so Handles clauses can attach event handlers to
    ''' it, and assigning a new object to the field moves those handlers onto that object. Friend
    ''' access lets any code in the same assembly reach each field.
    ''' </summary>
    Friend WithEvents _panelSearch As System.Windows.Forms.Panel
    Friend WithEvents _panelActions As System.Windows.Forms.Panel
    ''' <summary>
    ''' Buttons use two CapaUtil types, TellaNoBotonSinFoco and TellaNoBotonClick. Moving a field
    ''' from one type to the other changes its declared type, so code that uses members of the old
    ''' type must be checked.
    ''' </summary>
    Friend WithEvents _buttonAccept As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonCancel As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonPrint As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelFormatTotal As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelStatus As System.Windows.Forms.Label
    Friend WithEvents _buttonBack As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonNext As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _panelDetails As System.Windows.Forms.Panel
    Friend WithEvents _buttonRemove As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonAdd As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonEdit As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonDelete As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonSearch As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonClear As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonRefresh As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonSelectAll As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonDeselectAll As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _labelCaption4 As System.Windows.Forms.Label
    Friend WithEvents _labelDescription As System.Windows.Forms.Label
    Friend WithEvents _panelSummary As System.Windows.Forms.Panel
    Friend WithEvents _labelTotal As System.Windows.Forms.Label
    Friend WithEvents _labelFormatSubtotal As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _touchKeyboard As CapaUtil.zTecladoTactil
    Friend WithEvents _textBoxSearch As System.Windows.Forms.TextBox
    Friend WithEvents _labelCount As System.Windows.Forms.Label
    Friend WithEvents _panelList As System.Windows.Forms.Panel
    Friend WithEvents _buttonConfirm As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelFormatPrice As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelFormatQuantity As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _buttonDiscount As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelFormatTax As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _buttonReset As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelCaption6 As System.Windows.Forms.Label
    Friend WithEvents _buttonOpenDrawer As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelFormatNote As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelCaption3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Written fully qualified although CapaDatos is imported; both spellings name the same typed
    ''' dataset class.
    ''' </summary>
    Friend WithEvents _quickOrdersDataSet As CapaDatos.DsEncargosRapidos
    Friend WithEvents _bindingSourceOrders As System.Windows.Forms.BindingSource
    Friend WithEvents _bindingSourceItems As System.Windows.Forms.BindingSource
    Friend WithEvents _listBoxPrinters As System.Windows.Forms.ListBox
    Friend WithEvents _listBoxQueue As System.Windows.Forms.ListBox
    Friend WithEvents _listBoxTerminals As System.Windows.Forms.ListBox
    Friend WithEvents _listBoxDevices As System.Windows.Forms.ListBox
    Friend WithEvents _tabNavigation As CapaUtil.TellaNoPestanya
    Friend WithEvents _tabSharedPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    ''' <summary>
    ''' The three UltraTabPageControl fields, First, Second and, further down, Third, share one
    ''' Infragistics type, while the shared controls page above has its own type.
    ''' </summary>
    Friend WithEvents _tabPageFirst As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _tabPageSecond As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _listBoxOptions As System.Windows.Forms.ListBox
    Friend WithEvents _listBoxReservations As System.Windows.Forms.ListBox
    Friend WithEvents _listBoxRooms As System.Windows.Forms.ListBox
    Friend WithEvents _panelTabs As System.Windows.Forms.Panel
    Friend WithEvents _buttonPayCash As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelFormatBalance As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelFormatChange As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _buttonPayCard As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonVoid As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelFormatCustomer As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _buttonHold As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelCaption2 As System.Windows.Forms.Label
    Friend WithEvents _buttonSplit As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelFormatReceipt As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelReceipt As System.Windows.Forms.Label
    Friend WithEvents _labelCaption8 As System.Windows.Forms.Label
    Friend WithEvents _buttonMerge As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelFormatDiscountRate As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelNotes As System.Windows.Forms.Label
    Friend WithEvents _listBoxCategories As System.Windows.Forms.ListBox
    Friend WithEvents _bindingSourceConfig As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The five keypad buttons and the six extra buttons are separate fields rather than an array.
    ''' A handler shared by several of them must list each field in its Handles clause or be
    ''' attached to each one.
    ''' </summary>
    Friend WithEvents _buttonKeypad1 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonKeypad2 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonKeypad3 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonKeypad4 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonKeypad5 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _panelKeypad As System.Windows.Forms.Panel
    Friend WithEvents _tabPageThird As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _panelBottom As System.Windows.Forms.Panel
    Friend WithEvents _buttonOk As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonClose As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _bindingSourceReservations As System.Windows.Forms.BindingSource
    Friend WithEvents _buttonExtraOne As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonExtraTwo As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonExtraThree As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonExtraFour As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonExtraFive As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonExtraSix As CapaUtil.TellaNoBotonSinFoco

    ''' <summary>
    ''' A Visual Basic Date carries both a calendar date and a time of day, so either field can hold
    ''' a full timestamp. Until assigned, both hold Date.MinValue.
    ''' </summary>
    Private _initialDate As Date
    Private _initialTime As Date
    ''' <summary>
    ''' Amounts are Decimal, which stores base-10 values exactly. For example, 0.10 plus 0.20 gives
    ''' exactly 0.30, where Double would give 0.30000000000000004. Each amount starts at 0 until
    ''' assigned.
    ''' </summary>
    Private _subtotalAmount As Decimal
    Private _taxAmount As Decimal
    Private _totalAmount As Decimal
    Private _discountAmount As Decimal
    Private _paidAmount As Decimal
    Private _changeAmount As Decimal
    Private _balanceAmount As Decimal
    Private _tipAmount As Decimal
    ''' <summary>
    ''' Like every Boolean field, _isCreated and _isLoaded start as False and stay False until set.
    ''' </summary>
    Private _isCreated As Boolean
    Private _roundingAmount As Decimal
    ''' <summary>
    ''' Typed DataRow reference that is Nothing until a row is assigned, so reading a column through
    ''' it before then throws NullReferenceException.
    ''' </summary>
    Private _printerRow As DsImpresoras.ImpresorasRow
    Private _isLoaded As Boolean
    Private _reservationDate As Date
    ''' <summary>
    ''' Starts at 0, which is also the position of the first item in a zero-based list.
    ''' </summary>
    Private _selectedIndex As Integer
    ''' <summary>
    ''' Row type nested in the DsConfigReservas typed dataset. Like the printer rows, it is Nothing
    ''' until assigned.
    ''' </summary>
    Private _reservationConfigRow As DsConfigReservas.Config_Reservas_CabeceraRow

    ''' <summary>
    ''' Kept apart from _printerRow, so the two fields can point to different DsImpresoras rows or
    ''' to the same one.
    ''' </summary>
    Private _defaultPrinterRow As DsImpresoras.ImpresorasRow

End Class
