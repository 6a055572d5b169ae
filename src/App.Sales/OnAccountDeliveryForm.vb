' Keeps instance state for a partial form class, plus a shared lookup that turns an integer into a
' fixed negative value based on its offset from 76.
Imports CapaDatos
Imports CapaUtil
Imports Infragistics.Win.UltraWinGrid

Partial Public Class OnAccountDeliveryForm
    Private totalOnAccount As Decimal
    Private repartidorCode As String
    Private settlementDate As Date
    Private ticketAmount As Decimal
    Private differenceAmount As Decimal

    Private linesAdapter As CapaUtil.zTableAdapter

    Private selectedRow As UltraGridRow
    Private ticketHeaders As CapaDatos.DsDocumentos.Documentos_CabeceraDataTable

    Private isSettled As Boolean
    Private repartidorName As String
    Private terminalCode As String
    Private ticketCount As Decimal

    ''' <summary>
    ''' Subtracts 76 and picks a constant by the difference: p = 80 gives offset 4 and returns -10,
    ''' and p = 92 gives 16 and returns -22.
    ''' </summary>
    Friend Shared Function MapCodeValue(ByVal p As Integer) As Integer
        Dim r As Integer = p
        Select Case r - 76
            Case 4
                Return -10
            Case 7
                Return -11
            Case 3
                Return -7
            Case 9
                Return -1
            Case 15
                Return -25
            Case 13
                Return -3
            Case 0
                Return -4
            Case 10
                Return -9
            Case 16
                Return -22
            Case 8
                Return -5
            Case 5
                Return -26
            Case 6
                Return -13
            Case 12
                Return -2
            ' Any unlisted offset, negatives included, returns -1, the same value as offset 9 (p =
            ' 85), so callers can't tell them apart.
            Case Else
                Return -1
        End Select
    End Function
End Class
