''' <summary>
''' Shows a modal dialog with the unit count and amount held for each fixed denomination of a
''' SafePay device, plus the overall total. Mostrar stores the device's dispensable-money list in
''' Lista, fills each label pair through AsignaLinea, sums the list for the total, then blocks on
''' ShowDialog until btnSalir closes the form.
''' </summary>
Public Class FormCashCount_SafePay

    Dim SP As HAL_CashSafePay
    Dim Lista As List(Of ClsDineroCajonAutomatico)

    Public Sub Mostrar(ByVal SP As HAL_CashSafePay)
        Me.SP = SP
        Lista = SP.ConjuntoDineroRealmenteDispensable

        ' Lista must be set before these calls because AsignaLinea reads it; a denomination
        ' missing from the list shows 0 units and 0€.
        AsignaLinea(1, Uds1, val1)
        AsignaLinea(2, Uds2, val2)
        AsignaLinea(5, Uds5, val5)
        AsignaLinea(10, Uds10, val10)
        AsignaLinea(20, Uds20, val20)
        AsignaLinea(50, Uds50, val50)
        AsignaLinea(100, Uds100, val100)
        AsignaLinea(200, Uds200, val200)
        AsignaLinea(500, Uds500, val500)
        AsignaLinea(1000, Uds1000, val1000)
        AsignaLinea(2000, Uds2000, val2000)
        AsignaLinea(5000, Uds5000, val5000)
        AsignaLinea(10000, Uds10000, val10000)
        AsignaLinea(20000, Uds20000, val20000)
        AsignaLinea(50000, Uds50000, val50000)

        Dim TotalCajon As Decimal = 0
        ' Sums every entry, including any whose value has no label row above.
        For Each Elem In Lista
            TotalCajon += Elem.TotalAlmacenDecimal
        Next
        lblTotal.Text = String.Format("{0}€", TotalCajon)

        Me.ShowDialog()
        SP = Nothing
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub AsignaLinea(ByVal denom As Integer, ByVal lblUds As Label, ByVal lblTotal As Label)
        Dim Elem As ClsDineroCajonAutomatico = Nothing
        Dim Unidades As Integer = 0
        Dim TotalEnMonedas As Decimal = 0
        ' Only the first entry with a matching value is used; later duplicates are ignored.
        For Each Elem In Lista
            If Elem.ValorInteger = denom Then
                Unidades = Elem.TotalAlmacenUds
                TotalEnMonedas = Elem.TotalAlmacenDecimal
                Exit For
            End If
        Next
        lblUds.Text = Unidades.ToString
        lblTotal.Text = String.Format("{0}€", TotalEnMonedas)
    End Sub

End Class
