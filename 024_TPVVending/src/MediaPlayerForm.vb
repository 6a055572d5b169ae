Partial Public Class MediaPlayerForm

    Private Slideshow As BackgroundSlideshow

#Region "CreditosDescuento"
    Private CreditosDescuento_IdTipoDeVenta As Integer
#End Region

End Class
