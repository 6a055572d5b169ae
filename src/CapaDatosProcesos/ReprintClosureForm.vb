' Declares a class that only holds closure state fields, and compiles its imports only when the
' build does not define PocketPC.
#If Not PocketPC Then

Imports System.Data.OleDb
Imports CapaUtil
Imports CapaDatos
Imports CapaRecursos
Imports Infragistics.Win
Imports System.Math
Imports System.Data.SqlClient
#End If

Public Class ReprintClosureForm
    Private formLoaded As Boolean
    Private terminalNumber As Integer
    Private shiftNumber As Integer
    Private closureDate As Object
    Private firstShift As Integer
    Private lastShift As Integer
    Private totals As ReportCatalog.ReportTotals

    ''' <summary>
    ''' Decimal keeps these amounts exact, avoiding binary floating-point rounding.
    ''' </summary>
    Private totalAmount As Decimal
    Private cashAmount As Decimal
    Private cardAmount As Decimal

End Class
