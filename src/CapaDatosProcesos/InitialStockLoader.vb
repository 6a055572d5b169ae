Imports CapaDatos_Stocks
Imports CapaUtil

''' <summary>
''' The initial stock of one warehouse (StockInicial, read by Almacen): Lin(1) its lines, Lin(3)
''' their size and colour sublines.
''' </summary>
Partial Public Class InitialStockLoader
    Inherits zMantenimiento

    Public Cabecera As DsStockInicial.StockInicial_CabeceraRow

    Public Sub New(ByVal pLineas As Boolean)
        MyBase.New(0)
        Dim Ds As New DsStockInicial
        EnlaceCabecera(Ds.StockInicial_Cabecera)
        If pLineas Then
            Ds.StockInicial_Lineas.PrimaryKey = {Ds.StockInicial_Lineas.AlmacenColumn, Ds.StockInicial_Lineas.LineaColumn}
            EnlaceLineas(1, Ds.StockInicial_Lineas)
            Ds.StockInicial_Sublineas_TyC.PrimaryKey = {Ds.StockInicial_Sublineas_TyC.AlmacenColumn, Ds.StockInicial_Sublineas_TyC.LineaColumn, Ds.StockInicial_Sublineas_TyC.Cod_ArticuloColumn,
                                                       Ds.StockInicial_Sublineas_TyC.D1Column, Ds.StockInicial_Sublineas_TyC.D2Column, Ds.StockInicial_Sublineas_TyC.D3Column}
            EnlaceLineas(3, Ds.StockInicial_Sublineas_TyC)
        End If
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = DirectCast(dr, DsStockInicial.StockInicial_CabeceraRow)
    End Sub

    ''' <summary>
    ''' Adds the lines held to the initial stock of the warehouse (and the lots of the traced ones):
    ''' only those whose article is in pArticulos, or all when it is Nothing. Returns "" or the
    ''' error text.
    ''' </summary>
    Public Function ActualizarStock(ByVal pArticulos As HashSet(Of Decimal)) As String
        Dim fMovimientos As New DsStock.DTStockDataTable
        Dim fLotes As New DSTrazabilidad.StockLotes_LineasDataTable
        For Each fLinea As DsStockInicial.StockInicial_LineasRow In Lin(1).Select()
            If fLinea.IsCod_ArticuloNull OrElse (pArticulos IsNot Nothing AndAlso Not pArticulos.Contains(fLinea.Cod_Articulo)) Then Continue For
            Dim fUds As Decimal = If(fLinea.IsUdsNull, 0D, fLinea.Uds)
            fMovimientos.AddDTStockRow(zSQL.FechaMinima, fLinea.Cod_Articulo, Cabecera.Almacen, 0, 2, 0, fUds,
                                       If(fLinea.IsPrecio_UnitarioNull, 0D, fLinea.Precio_Unitario), 0, If(fLinea.IsPrecio_TotalNull, 0D, fLinea.Precio_Total))
            If Not fLinea.IsArticulo_TrazabilidadNull AndAlso fLinea.Articulo_Trazabilidad AndAlso Not fLinea.IsLoteNull AndAlso fLinea.Lote <> "" Then
                fLotes.AddStockLotes_LineasRow(fLinea.Cod_Articulo, fLinea.Lote, Cabecera.Almacen, fUds)
            End If
        Next
        Return StockSummaryBuilder.PostStockMovements(fMovimientos, MovementKind.CIERRE_CAJA, zSQL.FechaMinima, fLotes)
    End Function

End Class
