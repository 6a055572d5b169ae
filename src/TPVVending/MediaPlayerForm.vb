Partial Public Class MediaPlayerForm

    Private Slideshow As BackgroundSlideshow

#Region "CreditosDescuento"
    Private CreditosDescuento_IdTipoDeVenta As Integer
#End Region

    ''' <summary>
    ''' A touch on the button opens a new order on the terminal the program loaded; the waiting
    ''' screen comes back when the order closes.
    ''' </summary>
    Private Sub TextImageButton_Click(sender As Object, e As EventArgs) Handles TextImageButton.Click
        Using Pedido As New VendingOrderForm
            Pedido.LoadOrder(RuntimeState.TerminalActual(), "")
        End Using
    End Sub

End Class
