Imports System.IO
Imports System.Text
Imports CapaDatos
Imports CapaDatos_Gestion
Imports CapaUtil
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Etiquetas
Imports Infragistics.Win.UltraWinEditors

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AccountingExportForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Declaración requerida por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Handlers with a Handles clause on these WithEvents fields stay attached to whatever control
    ''' the field holds, so assigning a new control to a field moves its handlers to that control.
    ''' </summary>
    Friend WithEvents _panelMain As System.Windows.Forms.Panel
    Friend WithEvents _textEditorFirst As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents _textEditorSecond As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents _buttonFirstClick As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelFormatFirst As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelSecond As System.Windows.Forms.Label
    Friend WithEvents _buttonSecondClick As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelFormatSecond As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelSixth As System.Windows.Forms.Label
    Friend WithEvents _textEditorThird As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents _startDateEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents _buttonThirdClick As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelFourth As System.Windows.Forms.Label
    Friend WithEvents _buttonFourthClick As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelThird As System.Windows.Forms.Label
    Friend WithEvents _calculator As CapaUtil.zCalculadora
    Friend WithEvents _checkBoxFirst As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBoxSecond As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBoxThird As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBoxFourth As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBoxFifth As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBoxSixth As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBoxSeventh As System.Windows.Forms.CheckBox
    Friend WithEvents _labelFormatThird As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelFifth As System.Windows.Forms.Label
    Friend WithEvents _buttonNoFocusFirst As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonNoFocusSecond As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonNoFocusThird As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonFifthClick As CapaUtil.TellaNoBotonClick
    Friend WithEvents _editorOptionFirst As CapaUtil.TellaNoEditorOption
    Friend WithEvents _buttonNoFocusFourth As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _editorOptionSecond As CapaUtil.TellaNoEditorOption
    Friend WithEvents _checkBoxEighth As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBoxNinth As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBoxTenth As System.Windows.Forms.CheckBox
    Friend WithEvents _focusTracker As CapaUtil.zClsFoco

    ''' <summary>
    ''' These arrays stay Nothing until code allocates them, so indexing one before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Private SalesAccountCodes() As String
    Private _lastLineIndex As Integer

    ''' <summary>
    ''' Decimal keeps money amounts exact in base ten, so adding many sale lines does not pick up
    ''' binary rounding errors.
    ''' </summary>
    Private SalesAccountBases() As Decimal
    Private SalesAccountTaxes() As Decimal
    Private VatRates() As Decimal
    Private VatBases() As Decimal
    Private VatAmounts() As Decimal
    Private _paymentTotals() As Decimal

    Private PendingMainRecord As String
    Private PendingSecondaryRecord As String
    Dim _apuntPath As String

    Dim _codeText As String
    Dim _firstNumber As String
    Dim _lastNumber As String
    Dim DocumentNumber As String

    Private IsFirstVatLine As Boolean

    Private LineFields() As String

    ''' <summary>
    ''' Closing a BinaryWriter also closes the stream it wraps, unless the writer was created with
    ''' leaveOpen.
    ''' </summary>
    Private _apuntStream As FileStream
    Private MainWriter As BinaryWriter

    Private OutputStream As FileStream
    Private SecondaryWriter As BinaryWriter

    ''' <summary>
    ''' Boolean fields start False, so these flags stay off until code sets them.
    ''' </summary>
    Private SuppressBoundaryNotes As Boolean
    Private WriteLinesEnabled As Boolean
    Private WriteRecordsEnabled As Boolean

    Private _textEncoding As Encoding

    Private _documentsTable As DataTable

    Private _isDirty As Boolean
    Private UseRangeDates As Boolean

End Class
