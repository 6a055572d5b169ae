' Keeps an item and a warehouse, each as a Decimal and a String, plus four Boolean flags and a
' zClsFoco object.
Partial Public Class LotBreakdownForm


    Dim _pnArticulo As Decimal
    Dim _psArticulo As String

    Dim _pnAlmacen As Decimal
    Dim _psAlmacen As String

    Dim _pbNoVenta As Boolean
    Dim _pbNoCompra As Boolean
    Dim _pbNoEntrada As Boolean
    Dim _pbNoSalida As Boolean

    Dim _ClsFoco As CapaUtil.zClsFoco


End Class
