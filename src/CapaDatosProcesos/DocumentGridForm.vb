' Declares the controls of a form built on CapaUtil.FormBaseVisualConPie: a header panel with a
' code text box and confirm, cancel and clear buttons, a detail panel with three labels and a
' format component, a row of summary labels, and a grid with two binding sources. Because each
' control is declared WithEvents, any method in the class can attach to its events with a Handles
' clause. Two private fields hold a grid row and a terminal row for that code to share.
Imports CapaDatos
Imports CapaUtil
Imports CapaUtil.UtilFechas
Imports CapaUtil.Util
Imports Infragistics.Win.UltraWinGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class DocumentGridForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents _headerPanel As System.Windows.Forms.Panel
    Friend WithEvents _confirmButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _cancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _codeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _codeLabel As System.Windows.Forms.Label
    Friend WithEvents _clearButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _detailPanel As System.Windows.Forms.Panel
    Friend WithEvents _detailTitleLabel As System.Windows.Forms.Label
    Friend WithEvents _detailValueLabel As System.Windows.Forms.Label
    Friend WithEvents _detailNoteLabel As System.Windows.Forms.Label
    Friend WithEvents _detailFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _summaryFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _totalCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents _changeLabel As System.Windows.Forms.Label
    Friend WithEvents _amountLabel As System.Windows.Forms.Label
    Friend WithEvents _receivedLabel As System.Windows.Forms.Label
    Friend WithEvents _paidLabel As System.Windows.Forms.Label
    Friend WithEvents _pendingLabel As System.Windows.Forms.Label
    Friend WithEvents _timeLabel As System.Windows.Forms.Label
    Friend WithEvents _terminalLabel As System.Windows.Forms.Label
    Friend WithEvents _tableLabel As System.Windows.Forms.Label
    Friend WithEvents _userLabel As System.Windows.Forms.Label
    Friend WithEvents _receiptLabel As System.Windows.Forms.Label
    Friend WithEvents _notesLabel As System.Windows.Forms.Label
    Friend WithEvents _statusLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared as TellaNoGrid, while _selectedRow below is typed as the UltraGridRow imported from
    ''' Infragistics.
    ''' </summary>
    Friend WithEvents _documentGrid As CapaUtil.TellaNoGrid
    Friend WithEvents _documentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _terminalBindingSource As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' Starts as Nothing, so code reading it must check for Nothing before using the row.
    ''' </summary>
    Private _selectedRow As UltraGridRow
    ''' <summary>
    ''' Typed row of the DsTerminales dataset, also Nothing until assigned.
    ''' </summary>
    Private _terminalRow As DsTerminales.TerminalesRow
End Class
