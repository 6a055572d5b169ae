' Declares the controls and data fields of a form derived from CapaUtil.FormBaseVisual, as the
' designer-generated half of a partial class. Control fields are Friend WithEvents, so methods in
' any part of the class can bind to their events with Handles clauses, and code in the same
' assembly can reach them. A typed dataset and a BindingSource sit beside the controls, and four
' private fields after them hold a data table, a load flag, a decimal total and a typed header
' table. Nothing in this file creates these objects, so each reference holds Nothing until it is
' assigned.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DocumentCalculatorForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Reassigning any WithEvents field detaches Handles-clause handlers from the old object and
    ''' attaches them to the new one, so swapping a control at runtime keeps its event wiring.
    ''' </summary>
    Friend WithEvents _mainPanel As System.Windows.Forms.Panel
    Friend WithEvents _acceptButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _cancelButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _clearButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelFormat1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _searchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelFormat2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _enabledCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _newButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelFormat3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _descriptionLabel As System.Windows.Forms.Label
    Friend WithEvents _deleteButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _statusLabel As System.Windows.Forms.Label
    Friend WithEvents _saveButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelFormat4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _unfocusedButton1 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _unfocusedButton2 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _calculator As CapaUtil.zCalculadora
    Friend WithEvents _amountEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents _textEditor2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents _textEditor3 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents _textEditor4 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents _textEditor5 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents _textEditor6 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents _textEditor7 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents _buttonPanel As System.Windows.Forms.Panel
    Friend WithEvents _printButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _codeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _codeLabel As System.Windows.Forms.Label
    Friend WithEvents _exportButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _unfocusedButton3 As CapaUtil.TellaNoBotonSinFoco
    ''' <summary>
    ''' The typed dataset is WithEvents too, so its events can be bound with Handles clauses just
    ''' like the controls' events.
    ''' </summary>
    Friend WithEvents _documentsDataSet As CapaDatos.DsDocumentos
    Friend WithEvents _previousButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _nextButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _firstButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _lastButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _documentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _titleLabel As System.Windows.Forms.Label
    Friend WithEvents _subtitleLabel As System.Windows.Forms.Label
    Friend WithEvents _refreshButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _filterPanel As System.Windows.Forms.Panel
    Friend WithEvents _detailPanel As System.Windows.Forms.Panel
    Friend WithEvents _dateLabel As System.Windows.Forms.Label
    Friend WithEvents _amountLabel As System.Windows.Forms.Label
    Friend WithEvents _labelFormat5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelFormat6 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _footerPanel As System.Windows.Forms.Panel
    Friend WithEvents _activeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _totalEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents _closeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents _noteLabel As System.Windows.Forms.Label

    ''' <summary>
    ''' These fields are plain Private, not WithEvents, so no Handles clause can bind to this
    ''' table's events; handlers for it would need AddHandler.
    ''' </summary>
    Private _documentsTable As System.Data.DataTable
    ''' <summary>
    ''' Starts as False, as every Boolean field does, until code sets it.
    ''' </summary>
    Private _isLoaded As Boolean

    ''' <summary>
    ''' Decimal stores base-10 values exactly, so sums of amounts avoid binary floating-point
    ''' rounding; it starts at zero.
    ''' </summary>
    Private _total As Decimal
    ''' <summary>
    ''' This field is Nothing until it is assigned, so reading its members before then raises
    ''' NullReferenceException.
    ''' </summary>
    Private _headerTable As CapaDatos.DsDocumentos.Documentos_CabeceraDataTable

End Class
