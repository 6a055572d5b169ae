''' <summary>
''' The terminal's sales out of its warehouse: each document's lines become stock exits, posted
''' to stock (StockSummaryBuilder) when the terminal synchronises its stock.
''' </summary>
Public Class CashRegister

    Private ReadOnly Almacen As Decimal
    Private ReadOnly Movimientos As New CapaDatos_Stocks.DsStock.DTStockDataTable
    Private Fecha As Date = Date.Today

    Public Sub New(ByVal Almacen As Decimal)
        Me.Almacen = Almacen
    End Sub

    Public Sub AddDocument(ByVal Documento As CapaDatosProcesos.DocumentoVenta)
        Fecha = Documento.Cabecera.Fecha
        For Each Linea As CapaDatos.DsDocumentos.Documentos_LineasRow In Documento.Lin(1).Select()
            If Linea.IsNull("PLU") OrElse Linea.IsNull("Unidades") OrElse Linea.Unidades = 0 Then Continue For
            Movimientos.AddDTStockRow(Fecha, Linea.PLU, Almacen, 0, 2, 0D, Linea.Unidades, 0D, 0, 0D)
        Next
    End Sub

    ''' <summary>
    ''' Posts the exits held when Actualizar; they are dropped either way. Returns "" or the error.
    ''' </summary>
    Public Function UpdateStocks(ByVal Actualizar As Boolean, ByVal ConLotes As Boolean, ByVal Lotes As Object) As String
        Dim Resultado As String = ""
        If Actualizar AndAlso Movimientos.Rows.Count > 0 Then Resultado = CapaDatosProcesos.StockSummaryBuilder.PostStockMovements(Movimientos, CapaDatosProcesos.MovementKind.Venta, Fecha)
        Movimientos.Clear()
        Return Resultado
    End Function

End Class

''' <summary>
''' Whether a terminal keeps stock.
''' </summary>
Public Class StockSettings
    Public Enum StockKind
        NoStock = 0
        Stocks = 1
    End Enum
End Class
