' Keeps a focus helper, file names, a warehouse code and a date range, and disposes the focus
' helper when the form closes.
Option Explicit On
Imports CapaUtil
Imports Infragistics.Win.UltraWinGrid
Partial Public Class StockCheckHistoryForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region "VARIABLES"
    Private formFocus As zClsFoco
    'VARIABLES PARA FOCO EN LOS FORMULARIOS
    Private fileNames As List(Of String)
    Private warehouseCode As Decimal
    Private startDate As Date
    Private endDate As Date

#End Region


    Private Sub FormComprobacionStock_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        formFocus.Dispose()
        ' Clearing the field drops the reference to the disposed helper.
        formFocus = Nothing
    End Sub


End Class
