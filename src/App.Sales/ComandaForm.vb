' Holds the fields of a Windows Forms dialog for editing a bill: its panels, labels, buttons and
' format labels, a typed dataset with a binding source, a set of state flags, and the bill copies
' the dialog works on. Because the controls are declared Friend WithEvents, any method of the
' class with a Handles clause naming one of them is hooked up when the field is assigned and
' unhooked when the field is reassigned.
Imports CapaDatos
Imports CapaDatos.DsComandas
Imports CapaUtil

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ComandaForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' By Windows Forms convention, non-visual components are added to this container so that
    ''' disposing it disposes them together.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer
    Friend WithEvents _topPanel As System.Windows.Forms.Panel
    Friend WithEvents _acceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _cancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _discountLabel As System.Windows.Forms.Label
    Friend WithEvents _priceLabel As System.Windows.Forms.Label
    Friend WithEvents _supplementsPanel As System.Windows.Forms.Panel
    Friend WithEvents _addSupplementButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _removeSupplementButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _keypadButton1 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _keypadButton2 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _keypadButton3 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _keypadButton4 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _keypadButton5 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _keypadButton6 As CapaUtil.TellaNoBotonSinFoco
    ''' <summary>
    ''' Typed dataset instance, declared WithEvents so its events can be handled through Handles
    ''' clauses in this class.
    ''' </summary>
    Friend WithEvents _orderData As CapaDatos.DsComandas
    ''' <summary>
    ''' A BindingSource relays current-item and list changes between its data source and the
    ''' controls bound to it, raising CurrentChanged and ListChanged along the way.
    ''' </summary>
    Friend WithEvents _supplementsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _searchPanel As System.Windows.Forms.Panel
    Friend WithEvents _searchLabel As System.Windows.Forms.Label
    Friend WithEvents _detailPanel As System.Windows.Forms.Panel
    Friend WithEvents _detailLabel As System.Windows.Forms.Label
    Friend WithEvents _summaryLabel As System.Windows.Forms.Label
    Friend WithEvents _productPanel As System.Windows.Forms.Panel
    Friend WithEvents _sizePanel As System.Windows.Forms.Panel
    Friend WithEvents _sizeLabel As System.Windows.Forms.Label
    Friend WithEvents _extrasPanel As System.Windows.Forms.Panel
    Friend WithEvents _extrasLabel As System.Windows.Forms.Label
    Friend WithEvents _tablePanel As System.Windows.Forms.Panel
    Friend WithEvents _tableLabel As System.Windows.Forms.Label
    Friend WithEvents _waiterPanel As System.Windows.Forms.Panel
    Friend WithEvents _previousButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _nextButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _nameFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _priceFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _totalFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _taxFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _quantityFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _discountFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _subtotalFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _balanceFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _buttonsPanel As System.Windows.Forms.Panel
    Friend WithEvents _headerLabel As System.Windows.Forms.Label
    Friend WithEvents _footerLabel As System.Windows.Forms.Label
    Friend WithEvents _itemsFlowPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents _itemNameFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _itemQuantityFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _itemTotalLabel As System.Windows.Forms.Label
    Friend WithEvents _itemDiscountFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _backButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _keypadPanel As System.Windows.Forms.Panel
    Friend WithEvents _keypadLabel As System.Windows.Forms.Label
    Friend WithEvents _optionsPanel As System.Windows.Forms.Panel
    Friend WithEvents _optionsLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Unlike every other button field here, this one is declared with the TellaNoBotonClick type
    ''' instead of TellaNoBotonSinFoco.
    ''' </summary>
    Friend WithEvents _closeButton As CapaUtil.TellaNoBotonClick

    ''' <summary>
    ''' One Private statement, split by line continuations, declares all seven flags; each starts as
    ''' False until code sets it.
    ''' </summary>
    Private _isLoading As Boolean,
            _isDirty As Boolean, _isSearching As Boolean, _isEditing As Boolean,
            _isConfirmed As Boolean, _isReadOnly As Boolean,
            _isValid As Boolean

    ''' <summary>
    ''' The copy of the bill the dialog edits, and the copy that weighs surcharge and discount over
    ''' the lines moved to the separate bill.
    ''' </summary>
    Private _comandaEditada As Order2, _preciosSeparados As Order2
    ''' <summary>
    ''' Reference fields start as Nothing, so any code that reads _notifier or _orderPart before
    ''' they are assigned must allow for Nothing.
    ''' </summary>
    Private _notifier As OrderEntry
    Private _orderPart As Order2

    ''' <summary>
    ''' Both colours default to Color.Empty until they are assigned.
    ''' </summary>
    Private _selectedBackColor As Drawing.Color
    Private _selectedForeColor As Drawing.Color

    ''' <summary>
    ''' The short type name resolves through the Imports of DsComandas, whose nested typed table
    ''' this is.
    ''' </summary>
    Private _supplementsTable As Comandas_SuplementosDataTable

End Class
