Imports System.Drawing.Drawing2D


Imports CapaDatos
Imports CapaUtil

Partial Public Class CashDrawerBreakdownForm2
    Inherits CapaUtil.FormBaseVisual

    ''' <summary>
    ''' Until assigned, the flags start False and the Decimal totals start at zero.
    ''' </summary>
    Private vEsCambiosManuales As Boolean
    Private vTotalPago As Decimal
    ''' <summary>
    ''' Both strings start as Nothing, not an empty string.
    ''' </summary>
    Private vCobrado As String       'Contendra el dato del total cobrado (consign )
    Private vContestacion As String   'contendra el dato de lo que se ha devuelto (devol)
    Private vVieneDeCambiosManuales As Boolean
    Private vTotalCambio As Decimal
    Private vTotalConsign As Decimal  'Total que se está metiendo el cliente

End Class
