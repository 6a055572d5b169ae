' Declares the controls and state of a Windows Forms form built on CapaUtil.FormBaseVisualConPie:
' labels, buttons, three grids with their binding sources, a typed dataset, and private fields for
' grid rows, amounts, dates, a page index and a dirty flag. The DesignerGenerated attribute marks
' the class for the Visual Studio designer, which manages control declarations of this kind. Every
' field is instance state shared by all members of the class, and each starts at its type's
' default value until it is assigned.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class IvaDocumentForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private _components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods handle these controls' events through Handles clauses. Assigning a
    ''' new object to such a field detaches the handlers from the old object and attaches them to
    ''' the new one.
    ''' </summary>
    Friend WithEvents _titleLabel As System.Windows.Forms.Label
    Friend WithEvents _subtitleLabel As System.Windows.Forms.Label
    Friend WithEvents _cancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _firstCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents _secondCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents _thirdCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents _footerPanel As System.Windows.Forms.Panel
    Friend WithEvents _closeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _totalLabel As System.Windows.Forms.Label
    Friend WithEvents _subtotalLabel As System.Windows.Forms.Label
    Friend WithEvents _grandTotalLabel As System.Windows.Forms.Label
    Friend WithEvents _dateLabel As System.Windows.Forms.Label
    Friend WithEvents _numberLabel As System.Windows.Forms.Label
    Friend WithEvents _clientLabel As System.Windows.Forms.Label
    Friend WithEvents _addressLabel As System.Windows.Forms.Label
    Friend WithEvents _phoneLabel As System.Windows.Forms.Label
    Friend WithEvents _clearButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _notesLabel As System.Windows.Forms.Label
    Friend WithEvents _statusLabel As System.Windows.Forms.Label
    Friend WithEvents _vatRateLabel As System.Windows.Forms.Label
    Friend WithEvents _firstButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _previousButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _nextButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _lastButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _goToButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _documentGrid As CapaUtil.TellaNoGrid
    ''' <summary>
    ''' A BindingSource sits between the typed dataset and bound controls such as the grids, and
    ''' tracks a current position. The lines and tax sources declared below work the same way.
    ''' </summary>
    Friend WithEvents _documentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _documentDataSet As CapaDatos.DsDocumentos
    Friend WithEvents _editButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _totalFormatLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _totalValueLabel As System.Windows.Forms.Label
    Friend WithEvents _taxFormatLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _taxValueLabel As System.Windows.Forms.Label
    Friend WithEvents _addLineButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _removeLineButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _acceptButton As CapaRecursos.BotonNaranja
    Friend WithEvents _discardButton As CapaRecursos.BotonNaranja
    Friend WithEvents _lineCountLabel As System.Windows.Forms.Label
    Friend WithEvents _lineTotalLabel As System.Windows.Forms.Label
    Friend WithEvents _linesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents _taxGrid As CapaUtil.TellaNoGrid
    Friend WithEvents _confirmButton As CapaRecursos.BotonNaranja
    Friend WithEvents _exportButton As CapaRecursos.BotonNaranja
    Friend WithEvents _detailsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _summaryPanel As System.Windows.Forms.Panel
    Friend WithEvents _messageLabel As System.Windows.Forms.Label
    Friend WithEvents _linesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _taxBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Two separate grid row references let one row be remembered while another is current. Both
    ''' are Nothing until they are assigned.
    ''' </summary>
    Private _selectedRow As Infragistics.Win.UltraWinGrid.UltraGridRow
    Private _currentRow As Infragistics.Win.UltraWinGrid.UltraGridRow
    ''' <summary>
    ''' Decimal stores base-ten fractions exactly, so 0.10 plus 0.20 equals 0.30, with no rounding
    ''' drift in money totals. The tax amount below is declared the same way.
    ''' </summary>
    Private _totalAmount As Decimal
    Private _documentNumber As String
    Private _clientName As String
    Private _documentTotals As TicketCodeParser
    Private _documentType As String
    Private _taxAmount As Decimal
    Private _lineCount As Integer
    ''' <summary>
    ''' An unassigned DateTime field holds DateTime.MinValue, which compares earlier than any real
    ''' date. The due date and last refresh fields behave the same way.
    ''' </summary>
    Private _issueDate As DateTime
    Private _dueDate As DateTime
    ''' <summary>
    ''' Starts at 0 until it is set.
    ''' </summary>
    Private _pageIndex As Integer
    Private _lastRefresh As DateTime
    Private _currentLine As TerminalSeriesCatalog
    Private _ivaTable As CapaDatos.DsIva.IvaDataTable
    Private _clientDocument As ClientDbDocument
    Private _clientPassData As PassThroughClientDocument.DatosClienteDePaso
    ''' <summary>
    ''' Starts as False, so a new instance counts as unchanged until code sets this flag.
    ''' </summary>
    Private _isDirty As Boolean
    ''' <summary>
    ''' Declared WithEvents like the controls, so its events can be handled in this class.
    ''' </summary>
    Friend WithEvents _progressIndicator As DeviceSession2

End Class
