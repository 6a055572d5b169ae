Partial Public Class FormParametrosCompraVenta

End Class
