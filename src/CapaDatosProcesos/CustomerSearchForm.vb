' Declares the state of a customer search form on an UltraGrid: a list of filter criteria, a
' client table, current, fixed and previous criteria, the selected row and a timer.
Imports Infragistics.Win.UltraWinGrid

Public Class CustomerSearchForm

    Private SelectedClient As Object
    Private Initializing As Boolean

    ''' <summary>
    ''' WithEvents lets methods in this class handle the timer's Tick event through Handles clauses.
    ''' </summary>
    Private WithEvents SearchTimer As System.Windows.Forms.Timer
#Region "Declaraciones Clases Privadas"

    Private Class FilterCriterion

        Public ColumnKey As String
        Public Caption As String
        Public ComparisonOperator As FilterComparisionOperator
        Public Value As String
        Public DisplayText As String
        Public Position As Integer

    End Class


#End Region

    Private Criteria As List(Of FilterCriterion)
    Private Clients As DataTable
    Private CurrentCriterion As FilterCriterion
    Private FixedCriterion As FilterCriterion
    Private PreviousCriterion As FilterCriterion
    Private SelectedRow As UltraGridRow
    Private SearchText As String
    Private FixedText As String
    Private ColumnIndex As Integer

End Class
