' Declares the controls and form-level state of a Windows Forms screen derived from
' CapaUtil.FormBaseVisualConPie. The controls are panels that lay out the window, labels, buttons,
' a text editor, check and date editors, a list box, and three grids, each grid declared beside
' its own BindingSource. Every control is a Friend WithEvents field, so any code in the same
' assembly can reach it, and handlers bound with Handles clauses follow whatever instance the
' field holds. Alongside the controls, the class keeps a typed planning row and table, a Decimal
' amount, a Boolean flag and a visibility setting, each starting at its type's default until
' assigned.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ClientSearchForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms

    Friend WithEvents _firstButton As CapaUtil.TellaNoBotonSinFoco
    ''' <summary>
    ''' Assigning a different panel to a WithEvents field removes the Handles-bound handlers from
    ''' the old instance and attaches them to the new one, so replacing a control at run time keeps
    ''' its events wired. Setting the field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents _topPanel As System.Windows.Forms.Panel
    Friend WithEvents _textEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents _bottomPanel As System.Windows.Forms.Panel
    Friend WithEvents _secondLabel As System.Windows.Forms.Label
    Friend WithEvents _secondButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _leftPanel As System.Windows.Forms.Panel
    Friend WithEvents _firstLabel As System.Windows.Forms.Label
    Friend WithEvents _thirdButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _statusLabel As System.Windows.Forms.Label
    Friend WithEvents _fifthLabel As System.Windows.Forms.Label
    Friend WithEvents _thirdLabel As System.Windows.Forms.Label
    Friend WithEvents _amountLabel As System.Windows.Forms.Label
    Friend WithEvents _fourthLabel As System.Windows.Forms.Label
    Friend WithEvents _dateLabel As System.Windows.Forms.Label
    Friend WithEvents _senderLabel As System.Windows.Forms.Label
    Friend WithEvents _tenthLabel As System.Windows.Forms.Label
    Friend WithEvents _noteLabel As System.Windows.Forms.Label
    Friend WithEvents _eighthLabel As System.Windows.Forms.Label
    Friend WithEvents _seventhLabel As System.Windows.Forms.Label
    Friend WithEvents _activeCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _ninthLabel As System.Windows.Forms.Label
    Friend WithEvents _startDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents _eleventhLabel As System.Windows.Forms.Label
    Friend WithEvents _timeLabel As System.Windows.Forms.Label
    Friend WithEvents _thirteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _fourteenthLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' A ListBox shows each item's ToString text unless DisplayMember is set, so items added to it
    ''' display however their own type formats itself.
    ''' </summary>
    Friend WithEvents _itemsListBox As System.Windows.Forms.ListBox
    Friend WithEvents _cancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _descriptionLabel As System.Windows.Forms.Label
    Friend WithEvents _saveButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _middlePanel As System.Windows.Forms.Panel
    Friend WithEvents _centerPanel As System.Windows.Forms.Panel
    Friend WithEvents _rightPanel As System.Windows.Forms.Panel
    Friend WithEvents _printButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _totalLabel As System.Windows.Forms.Label
    Friend WithEvents _closeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _twelfthLabel As System.Windows.Forms.Label
    Friend WithEvents _clickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelFormatter As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _sixthLabel As System.Windows.Forms.Label
    Friend WithEvents _labelFormatter2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _noFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _fifteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _labelFormatter3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _dataGrid As CapaUtil.TellaNoGrid
    ''' <summary>
    ''' A BindingSource keeps a current position over its list. Controls bound through it refresh
    ''' when that position moves or when ResetBindings is called after the underlying list changes.
    ''' </summary>
    Friend WithEvents _clientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _sixteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _twentyFirstLabel As System.Windows.Forms.Label
    Friend WithEvents _twentySecondLabel As System.Windows.Forms.Label
    Friend WithEvents _nineteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _twentyThirdLabel As System.Windows.Forms.Label
    Friend WithEvents _seventeenthLabel As System.Windows.Forms.Label
    Friend WithEvents _twentyFourthLabel As System.Windows.Forms.Label
    Friend WithEvents _upperPanel As System.Windows.Forms.Panel
    Friend WithEvents _secondNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _eighteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _thirdNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _labelFormatter4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _twentiethLabel As System.Windows.Forms.Label
    Friend WithEvents _fourthNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _labelFormatter5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _twentySecondLabelB As System.Windows.Forms.Label
    Friend WithEvents _fifthNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _labelFormatter6 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _twentyThirdLabelB As System.Windows.Forms.Label
    Friend WithEvents _sixthNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _labelFormatter7 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _secondDataGrid As CapaUtil.TellaNoGrid
    ''' <summary>
    ''' Like the other two BindingSource fields, its list is not set in these declarations; it stays
    ''' empty until a DataSource is assigned.
    ''' </summary>
    Friend WithEvents _secondBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _seventhNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _twentyFifthLabel As System.Windows.Forms.Label
    Friend WithEvents _labelFormatter8 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _lowerPanel As System.Windows.Forms.Panel
    Friend WithEvents _eighthNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _twentySixthLabel As System.Windows.Forms.Label
    Friend WithEvents _twentySeventhLabel As System.Windows.Forms.Label
    Friend WithEvents _twentyEighthLabel As System.Windows.Forms.Label
    Friend WithEvents _thirtiethLabel As System.Windows.Forms.Label
    Friend WithEvents _twentyNinthLabel As System.Windows.Forms.Label
    Friend WithEvents _twentyEighthLabelB As System.Windows.Forms.Label
    Friend WithEvents _thirtyFirstLabel As System.Windows.Forms.Label
    Friend WithEvents _thirtySecondLabel As System.Windows.Forms.Label
    Friend WithEvents _thirtyThirdLabel As System.Windows.Forms.Label
    Friend WithEvents _twentyFifthLabelB As System.Windows.Forms.Label
    Friend WithEvents _twentySixthLabelB As System.Windows.Forms.Label
    Friend WithEvents _twentySeventhLabelB As System.Windows.Forms.Label
    Friend WithEvents _activeCheckEditorB As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _bottomRightPanel As System.Windows.Forms.Panel
    Friend WithEvents _thirdDataGrid As CapaUtil.TellaNoGrid
    Friend WithEvents _thirdBindingSource As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' Dim at class level declares a Private field. This one holds a single typed row of the
    ''' PlanningCitas table in DsPlanning and is Nothing until assigned, so reading its columns
    ''' before then throws NullReferenceException.
    ''' </summary>
    Dim _appointmentRow As CapaDatos.DsPlanning.PlanningCitasRow
    ''' <summary>
    ''' Declared with the same typed table class the row above belongs to, and likewise Nothing
    ''' until assigned.
    ''' </summary>
    Dim _appointmentTable As CapaDatos.DsPlanning.PlanningCitasDataTable
    ''' <summary>
    ''' Decimal keeps base-10 values exactly, so adding 0.10 and 0.20 gives exactly 0.30, where
    ''' Double would give 0.30000000000000004. It reads 0 until assigned.
    ''' </summary>
    Dim _pendingAmount As Decimal

    ''' <summary>
    ''' Starts False, as every Boolean field does, and stays False unless some code sets it to True.
    ''' </summary>
    Private _isLoaded As Boolean

    ''' <summary>
    ''' The screen the search serves; the budgets screen (Presupuestos) keeps its own grid layout.
    ''' </summary>
    Private _visibilityType As ComponentesVisuales.TipoVisibilidadControl

End Class
