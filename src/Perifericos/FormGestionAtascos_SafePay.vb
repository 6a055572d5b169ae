''' <summary>
''' Modal window over a HAL_CashSafePay device: Mostrar holds the device only while ShowDialog
''' blocks, and the cover button calls SafePay_OpenCover on it.
''' </summary>
Public Class FormGestionAtascos_SafePay

    Private SP As HAL_CashSafePay

    Public Sub Mostrar(SP As HAL_CashSafePay)
        Me.SP = SP
        Me.ShowDialog()
        Me.SP = Nothing
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub btnOpenCover_Click(sender As Object, e As EventArgs) Handles btnOpenCover.Click
        SP.SafePay_OpenCover()
    End Sub
End Class
