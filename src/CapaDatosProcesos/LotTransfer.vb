Imports CapaDatos_Stocks
Imports CapaUtil

''' <summary>
''' The transfers of stock into lots of one date (Lotes_Traspasos, read by Fecha): Lin(1) its
''' lines, each the units of an article in a warehouse that go to a lot.
''' </summary>
Partial Public Class LotTransfer
    Inherits zMantenimiento

    Public Cabecera As DsLotesTraspasos.Lotes_Traspasos_CabeceraRow

    Public Sub New(ByVal pLineas As Boolean)
        MyBase.New(0)
        Dim Ds As New DsLotesTraspasos
        EnlaceCabecera(Ds.Lotes_Traspasos_Cabecera)
        If pLineas Then
            Ds.Lotes_Traspasos_Lineas.PrimaryKey = {Ds.Lotes_Traspasos_Lineas.FechaColumn, Ds.Lotes_Traspasos_Lineas.LineaColumn}
            EnlaceLineas(1, Ds.Lotes_Traspasos_Lineas)
        End If
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = DirectCast(dr, DsLotesTraspasos.Lotes_Traspasos_CabeceraRow)
    End Sub

    ''' <summary>
    ''' Adds the units of the lines held to the stock of their lots: only those whose article is in
    ''' pArticulos, or all when it is Nothing. Returns "" or the error text.
    ''' </summary>
    Public Function ActualizarStock(ByVal pArticulos As HashSet(Of Decimal)) As String
        Dim fLotes As New DSTrazabilidad.StockLotes_LineasDataTable
        For Each fLinea As DsLotesTraspasos.Lotes_Traspasos_LineasRow In Lin(1).Select()
            If fLinea.IsCod_ArticuloNull OrElse fLinea.IsLoteNull OrElse (pArticulos IsNot Nothing AndAlso Not pArticulos.Contains(fLinea.Cod_Articulo)) Then Continue For
            fLotes.AddStockLotes_LineasRow(fLinea.Cod_Articulo, fLinea.Lote, fLinea.Almacen, If(fLinea.IsUdsNull, 0D, fLinea.Uds))
        Next
        Return StockSummaryBuilder.SaveLotStock(fLotes)
    End Function

End Class
