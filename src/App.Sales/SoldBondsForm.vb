' Declares the form's private working state: a work date, a zClsImpresion instance, one selected
' decimal, lists of selected and excluded decimals, two Boolean flags and two integer counters.
Imports CapaDatos
Imports CapaUtil
Imports CapaRecursos
Imports FormsBasicos
Imports Infragistics.Win.UltraWinGrid
Imports ReportUtilCRXI

Public Class SoldBondsForm

#Region "Declaraciones"

    Private workDate As Date
    Private printer As zClsImpresion
    Private selectedNumber As Decimal
    Private selectedNumbers As List(Of Decimal)
    Private excludedNumbers As List(Of Decimal)
    Private showSpent As Boolean
    Private bondCount As Integer
    Private elementCount As Integer
    Private isLoading As Boolean

#End Region

End Class
