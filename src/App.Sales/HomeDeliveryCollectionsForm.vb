' Declares a form class whose only code is private state: a current grid row with its amount,
' number, code and text, a start and end date, a zTableAdapter with a DsDocumentos header table,
' paid and pending totals, and four Boolean flags.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTabControl
Imports CapaUtil
Imports CapaRecursos
Imports CapaDatos

Public Class HomeDeliveryCollectionsForm
    Private currentRow As UltraGridRow
    Private currentAmount As Decimal
    Private currentNumber As Integer
    Private currentCode As String
    Private startDate As Date
    Private documentsAdapter As zTableAdapter
    Private documentsTable As DsDocumentos.Documentos_CabeceraDataTable
    Private endDate As Date
    Private currentText As String
    Private paidAmount As Decimal
    Private pendingAmount As Decimal
    Private showCollected As Boolean
    Private activeShiftOnly As Boolean
    Private isLoading As Boolean
    Private isClosing As Boolean


End Class
