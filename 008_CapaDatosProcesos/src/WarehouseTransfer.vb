Imports CapaDatos_Stocks
Imports CapaUtil

''' <summary>
''' The transfers between warehouses of one date (TraspasoAlmacenes, read by Fecha): Lin(1) the
''' lines, Lin(2) their serial-number sublines, Lin(3) their size and colour sublines.
''' </summary>
Partial Public Class WarehouseTransfer
    Inherits zMantenimiento

    Public Cabecera As DsTraspasoAlmacenes.TraspasoAlmacenes_CabeceraRow

    Public Sub New(ByVal pLineas As Boolean)
        MyBase.New(0)
        Dim Ds As New DsTraspasoAlmacenes
        EnlaceCabecera(Ds.TraspasoAlmacenes_Cabecera)
        If pLineas Then
            Ds.TraspasoAlmacenes_Lineas.PrimaryKey = {Ds.TraspasoAlmacenes_Lineas.FechaColumn, Ds.TraspasoAlmacenes_Lineas.LineaColumn}
            EnlaceLineas(1, Ds.TraspasoAlmacenes_Lineas)
            Ds.TraspasoAlmacenes_Sublineas.PrimaryKey = {Ds.TraspasoAlmacenes_Sublineas.FechaColumn, Ds.TraspasoAlmacenes_Sublineas.LineaColumn, Ds.TraspasoAlmacenes_Sublineas.SublineaColumn}
            EnlaceLineas(2, Ds.TraspasoAlmacenes_Sublineas)
            Ds.TraspasoAlmacenes_Sublineas_TyC.PrimaryKey = {Ds.TraspasoAlmacenes_Sublineas_TyC.FechaColumn, Ds.TraspasoAlmacenes_Sublineas_TyC.LineaColumn, Ds.TraspasoAlmacenes_Sublineas_TyC.Cod_ArticuloColumn,
                                                             Ds.TraspasoAlmacenes_Sublineas_TyC.D1Column, Ds.TraspasoAlmacenes_Sublineas_TyC.D2Column, Ds.TraspasoAlmacenes_Sublineas_TyC.D3Column}
            EnlaceLineas(3, Ds.TraspasoAlmacenes_Sublineas_TyC)
        End If
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = DirectCast(dr, DsTraspasoAlmacenes.TraspasoAlmacenes_CabeceraRow)
    End Sub

    ''' <summary>
    ''' Posts the transfers held into stock, out of Alma_Salida and into Alma_Entrada at the
    ''' article's average cost, with the lots and sizes and colours they move: only those whose
    ''' article is in pArticulos, or all when it is Nothing. Returns "" or the error text.
    ''' </summary>
    Public Function ActualizarStock(ByVal pArticulos As HashSet(Of Decimal)) As String
        Dim fMovimientos As New DsStock.DTStockDataTable
        Dim fLotes As New DSTrazabilidad.StockLotes_LineasDataTable
        Dim fTyC As New DsTyC.DTStockTyCDataTable
        For Each fLinea As DsTraspasoAlmacenes.TraspasoAlmacenes_LineasRow In Lin(1).Select()
            If fLinea.IsCod_ArticuloNull OrElse (pArticulos IsNot Nothing AndAlso Not pArticulos.Contains(fLinea.Cod_Articulo)) Then Continue For
            Dim fUds As Decimal = If(fLinea.IsUdsNull, 0D, fLinea.Uds)
            Dim fPMC As Decimal = If(fLinea.IsPMCNull, 0D, fLinea.PMC)
            fMovimientos.AddDTStockRow(Cabecera.Fecha, fLinea.Cod_Articulo, fLinea.Alma_Salida, fLinea.Alma_Entrada, 0, If(fLinea.IsIndice_CoeficienteNull, 0D, fLinea.Indice_Coeficiente),
                                       fUds, fPMC, 0, fPMC * fUds)
            If Not fLinea.IsArticulo_TrazabilidadNull AndAlso fLinea.Articulo_Trazabilidad AndAlso Not fLinea.IsLoteNull AndAlso fLinea.Lote <> "" Then
                fLotes.AddStockLotes_LineasRow(fLinea.Cod_Articulo, fLinea.Lote, fLinea.Alma_Salida, -fUds)
                fLotes.AddStockLotes_LineasRow(fLinea.Cod_Articulo, fLinea.Lote, fLinea.Alma_Entrada, fUds)
            End If
        Next
        If Lin(3) IsNot Nothing Then
            For Each fSublinea As DsTraspasoAlmacenes.TraspasoAlmacenes_Sublineas_TyCRow In Lin(3).Select()
                If pArticulos IsNot Nothing AndAlso Not pArticulos.Contains(fSublinea.Cod_Articulo) Then Continue For
                Dim fUds As Decimal = If(fSublinea.IsUdsNull, 0D, fSublinea.Uds)
                fTyC.AddDTStockTyCRow(fSublinea.Cod_Articulo, fSublinea.Alma_Salida, fSublinea.D1, fSublinea.D2, fSublinea.D3, -fUds)
                fTyC.AddDTStockTyCRow(fSublinea.Cod_Articulo, fSublinea.Alma_Entrada, fSublinea.D1, fSublinea.D2, fSublinea.D3, fUds)
            Next
        End If
        Return StockSummaryBuilder.PostStockMovements(fMovimientos, MovementKind.Traspaso, Cabecera.Fecha, fLotes, fTyC)
    End Function

End Class
