''' <summary>
''' Holds the state of a document search form: the selected grid row, a document total, search text,
''' date, shift and terminal, a document header table, a results table and grid filter conditions,
''' with the terminal, shift and date conditions also kept in their own fields.
''' </summary>
Public Class DocumentSearchForm2
    Inherits CapaUtil.FormBaseVisual
    '--------------------------------- VARIABLES PRIVADAS ----------------------------------
    Private _selectedRow As Infragistics.Win.UltraWinGrid.UltraGridRow
    Private _documentTotal As Decimal
    Private _searchText As String
    Private _selectedDate As DateTime
    ''' <summary>
    ''' ReadOnly, so this table reference can only be assigned during construction.
    ''' </summary>
    Private ReadOnly _documentsTable As CapaDatos.DsDocumentos.Documentos_CabeceraDataTable
    Private _terminalRow As CapaDatos.DsTerminales.TerminalesRow
    Private ReadOnly _filterConditions As List(Of FilterCondition)
    Private _terminalFilter As FilterCondition
    Private _shiftFilter As FilterCondition
    Private _dateFilter As FilterCondition
    Private _selectedShift As Integer
    Private ReadOnly _resultsTable As DataTable

    ''' <summary>
    ''' One grid filter: a column, a comparison operator, one or two values, display text and a
    ''' position.
    ''' </summary>
    Private Class FilterCondition
        Public _column As String
        Public _firstValue As String
        Public _comparison As Infragistics.Win.UltraWinGrid.FilterComparisionOperator
        Public _secondValue As String
        Public _displayText As String
        Public _position As Integer
    End Class
End Class
