' Declares the controls and the working state of a Windows Forms form derived from
' FormBaseVisualConPie. The controls are a header panel with caption, date and total labels,
' summary, detail, footer, right-hand and button panels, three TellaNoGrid grids fed through
' BindingSource fields, and orange, click, no-focus and search buttons. The remaining private
' fields hold running money amounts, display texts, grid row positions, the edit state, mode flags
' and a terminal row. Every field starts at its type's default until something assigns it.
Imports System.ComponentModel

Imports CapaDatos
Imports CapaUtil
Imports CapaRecursos
Imports Infragistics.Win.UltraWinGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ConsumptionPieForm
    Inherits FormBaseVisualConPie

    ''' <summary>
    ''' Typed as IContainer from System.ComponentModel, which is why that namespace is imported; it
    ''' is Nothing until assigned.
    ''' </summary>
    Private components As IContainer

    ''' <summary>
    ''' WithEvents means assigning a new instance to one of these fields moves any Handles-bound
    ''' handlers from the old control to the new one, so replace a control through its field or it
    ''' will lose its event wiring.
    ''' </summary>
    Friend WithEvents _panelHeader As Panel
    Friend WithEvents _labelCaption As Label
    Friend WithEvents _formatCaption As TellaNoLabelFormat
    Friend WithEvents _labelAmount As Label
    Friend WithEvents _labelUnit As Label
    Friend WithEvents _labelTitle As Label
    Friend WithEvents _formatTitle As TellaNoLabelFormat
    Friend WithEvents _labelTotal As Label
    Friend WithEvents _labelSubtotal As Label
    Friend WithEvents _formatSubtotal As TellaNoLabelFormat
    Friend WithEvents _labelNote As Label
    Friend WithEvents _formatNote As TellaNoLabelFormat
    Friend WithEvents _labelDate As Label
    Friend WithEvents _labelTime As Label
    Friend WithEvents _formatDate As TellaNoLabelFormat
    Friend WithEvents _labelSummary As Label
    Friend WithEvents _panelSummary As Panel
    Friend WithEvents _panelDetail As Panel
    Friend WithEvents _gridDetail As TellaNoGrid
    Friend WithEvents _documentsDataSet As DsDocumentos
    Friend WithEvents _gridFooter As TellaNoGrid
    Friend WithEvents _panelFooter As Panel
    Friend WithEvents _buttonPrimary As BotonNaranja
    Friend WithEvents _panelToolbar As Panel
    Friend WithEvents _labelHeading As Label
    Friend WithEvents _formatHeading As TellaNoLabelFormat
    Friend WithEvents _formatValue As TellaNoLabelFormat
    Friend WithEvents _formatLabel As TellaNoLabelFormat
    Friend WithEvents _labelCode As Label
    Friend WithEvents _labelDescription As Label
    Friend WithEvents _formatCode As TellaNoLabelFormat
    Friend WithEvents _formatDescription As TellaNoLabelFormat
    Friend WithEvents _formatQuantity As TellaNoLabelFormat
    Friend WithEvents _formatPrice As TellaNoLabelFormat
    Friend WithEvents _formatTax As TellaNoLabelFormat
    Friend WithEvents _formatDiscount As TellaNoLabelFormat
    Friend WithEvents _formatNet As TellaNoLabelFormat
    Friend WithEvents _formatGross As TellaNoLabelFormat
    Friend WithEvents _formatBalance As TellaNoLabelFormat
    Friend WithEvents _formatPayment As TellaNoLabelFormat
    Friend WithEvents _formatChange As TellaNoLabelFormat
    Friend WithEvents _formatRemaining As TellaNoLabelFormat
    Friend WithEvents _formatExtra As TellaNoLabelFormat
    Friend WithEvents _labelPayment As Label
    Friend WithEvents _formatPaymentTotal As TellaNoLabelFormat
    Friend WithEvents _labelReceived As Label
    Friend WithEvents _formatReceived As TellaNoLabelFormat
    Friend WithEvents _labelPending As Label
    Friend WithEvents _labelDue As Label
    Friend WithEvents _labelRef As Label
    Friend WithEvents _formatRef As TellaNoLabelFormat
    Friend WithEvents _labelOwner As Label
    Friend WithEvents _labelCustomer As Label
    Friend WithEvents _labelPlace As Label
    Friend WithEvents _formatPlace As TellaNoLabelFormat
    Friend WithEvents _labelNumber As Label
    Friend WithEvents _formatNumber As TellaNoLabelFormat
    Friend WithEvents _labelRight As Label
    Friend WithEvents _panelRight As Panel
    Friend WithEvents _buttonAccept As BotonNaranja
    Friend WithEvents _buttonCancel As BotonNaranja
    Friend WithEvents _panelButtons As Panel
    Friend WithEvents _buttonPrint As BotonNaranja
    Friend WithEvents _buttonPreview As BotonNaranja
    Friend WithEvents _labelGroup As Label
    Friend WithEvents _labelGroupValue As Label
    Friend WithEvents _labelGroupPrevious As Label
    Friend WithEvents _buttonNext As BotonNaranja
    Friend WithEvents _buttonPrevious As BotonNaranja
    Friend WithEvents _formatHeader As TellaNoLabelFormat
    Friend WithEvents _labelHeader As Label
    ''' <summary>
    ''' Each BindingSource keeps its own Position and current item, so moving through one list does
    ''' not move the others.
    ''' </summary>
    Friend WithEvents _bindingSourceHeader As BindingSource
    Friend WithEvents _bindingSourceDetail As BindingSource
    Friend WithEvents _labelBlinker As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents _formatBlink As TellaNoLabelFormat
    Friend WithEvents _labelWarning As Label
    Friend WithEvents _labelCashier As Label
    Friend WithEvents _formatInfo As TellaNoLabelFormat
    Friend WithEvents _formatSearch As TellaNoLabelFormat
    Friend WithEvents _labelSearch As Label
    Friend WithEvents _formatFilter As TellaNoLabelFormat
    Friend WithEvents _labelFilter As Label
    Friend WithEvents _buttonOrangeSecondary As BotonNaranja
    ''' <summary>
    ''' The click buttons are told apart only by ordinal names, from first to twentieth. They are
    ''' declared out of sequence, with twelfth to fifteenth and sixteenth to twentieth placed among
    ''' other controls.
    ''' </summary>
    Friend WithEvents _clickFirst As TellaNoBotonClick
    Friend WithEvents _clickSecond As TellaNoBotonClick
    Friend WithEvents _clickThird As TellaNoBotonClick
    Friend WithEvents _clickFourth As TellaNoBotonClick
    Friend WithEvents _clickFifth As TellaNoBotonClick
    Friend WithEvents _clickSixth As TellaNoBotonClick
    Friend WithEvents _clickSeventh As TellaNoBotonClick
    Friend WithEvents _clickEighth As TellaNoBotonClick
    Friend WithEvents _clickNinth As TellaNoBotonClick
    Friend WithEvents _clickTenth As TellaNoBotonClick
    Friend WithEvents _clickEleventh As TellaNoBotonClick
    Friend WithEvents _buttonOrangeTertiary As BotonNaranja
    Friend WithEvents _labelRate As Label
    Friend WithEvents _buttonNoFocusFirst As TellaNoBotonSinFoco
    Friend WithEvents _buttonNoFocusSecond As TellaNoBotonSinFoco
    Friend WithEvents _searchButtonSecond As TellaNoBotonBuscador
    Friend WithEvents _clickTwelfth As TellaNoBotonClick
    Friend WithEvents _clickThirteenth As TellaNoBotonClick
    Friend WithEvents _clickFourteenth As TellaNoBotonClick
    Friend WithEvents _clickFifteenth As TellaNoBotonClick
    Friend WithEvents _gridResults As TellaNoGrid
    Friend WithEvents _bindingSourceResults As BindingSource
    Friend WithEvents _clickSixteenth As TellaNoBotonClick
    Friend WithEvents _clickSeventeenth As TellaNoBotonClick
    Friend WithEvents _buttonOrangeQuaternary As BotonNaranja
    Friend WithEvents _clickEighteenth As TellaNoBotonClick
    Friend WithEvents _clickNineteenth As TellaNoBotonClick
    Friend WithEvents _clickTwentieth As TellaNoBotonClick

    ''' <summary>
    ''' Both row references are Nothing until a row is stored, so any read must allow for Nothing.
    ''' </summary>
    Private _currentRow As Infragistics.Win.UltraWinGrid.UltraGridRow
    Private _previousRow As Infragistics.Win.UltraWinGrid.UltraGridRow

    Private _state As EditState

    ''' <summary>
    ''' Decimal fields start at 0D and keep exact base-10 values, so 0.1D + 0.2D equals 0.3D
    ''' exactly, which Double would not give.
    ''' </summary>
    Private _totalAmount As Decimal
    Private _paidAmount As Decimal
    ''' <summary>
    ''' String fields start as Nothing rather than an empty string, so string members called on them
    ''' before assignment would throw NullReferenceException.
    ''' </summary>
    Private _paymentText As String
    Private _previousAmount As Decimal
    Private _balanceText As String
    Private _discountAmount As Decimal
    Private _pendingAmount As Decimal
    Private _pendingText As String
    Private _hasCustomer As Boolean
    Private _codeText As String
    Private _descriptionText As String
    ''' <summary>
    ''' An unassigned Date holds Date.MinValue, not the current date.
    ''' </summary>
    Private _documentDate As Date
    ''' <summary>
    ''' All Boolean mode flags start False, so every mode is off until code turns it on.
    ''' </summary>
    Private _isEditing As Boolean
    Private _isLoading As Boolean
    Private _isReadOnly As Boolean
    Private _isCalculating As Boolean
    Private _isInitialized As Boolean
    Private _isValid As Boolean
    Private _lastKey As String
    Private _isConfirmed As Boolean
    Private _isBlocked As Boolean
    Private _isSearching As Boolean
    Private _isPrinting As Boolean
    Private _isSelecting As Boolean
    ''' <summary>
    ''' ReadOnly means only a declaration initializer or a constructor of this class can set it;
    ''' otherwise it stays False for the life of the form.
    ''' </summary>
    Private ReadOnly _isPersisted As Boolean
    Private _isChanged As Boolean

    ''' <summary>
    ''' A typed DsTerminales row, Nothing until a row is assigned.
    ''' </summary>
    Private _terminalRow As DsTerminales.TerminalesRow

    ''' <summary>
    ''' Nothing until a dictionary is created. Decimal keys compare by numeric value, so 1.0D and
    ''' 1.00D hit the same entry, and calling Add with an existing key throws ArgumentException.
    ''' </summary>
    Private _amountLabels As Dictionary(Of Decimal, String)

    ''' <summary>
    ''' Starts False like the other flags.
    ''' </summary>
    Private _isClosing As Boolean
End Class
