Imports CapaDatos_Stocks
Imports CapaUtil

''' <summary>
''' The manufacturing of one date (Fabricaciones, read by Fecha): Lin(1) its lines, positive units
''' for what is made and negative for what is used.
''' </summary>
Partial Public Class Manufacturing
    Inherits zMantenimiento

    Public Cabecera As DsFabricaciones.Fabricaciones_CabeceraRow

    Public Sub New(ByVal pLineas As Boolean)
        MyBase.New(0)
        Dim Ds As New DsFabricaciones
        EnlaceCabecera(Ds.Fabricaciones_Cabecera)
        If pLineas Then
            Ds.Fabricaciones_Lineas.PrimaryKey = {Ds.Fabricaciones_Lineas.FechaColumn, Ds.Fabricaciones_Lineas.LineaColumn}
            EnlaceLineas(1, Ds.Fabricaciones_Lineas)
        End If
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = DirectCast(dr, DsFabricaciones.Fabricaciones_CabeceraRow)
    End Sub

    ''' <summary>
    ''' Posts the lines held into stock as manufacturing entries (units made) and exits (units
    ''' used), with the lots of the traced ones: only those whose article is in pArticulos, or all
    ''' when it is Nothing. Returns "" or the error text.
    ''' </summary>
    Public Function ActualizarStock(ByVal pArticulos As HashSet(Of Decimal)) As String
        Dim fMovimientos As New DsStock.DTStockDataTable
        Dim fLotes As New DSTrazabilidad.StockLotes_LineasDataTable
        For Each fLinea As DsFabricaciones.Fabricaciones_LineasRow In Lin(1).Select()
            If fLinea.IsCod_ArticuloNull OrElse (pArticulos IsNot Nothing AndAlso Not pArticulos.Contains(fLinea.Cod_Articulo)) Then Continue For
            Dim fUds As Decimal = If(fLinea.IsUdsNull, 0D, fLinea.Uds)
            Dim fPMC As Decimal = If(fLinea.IsPMCNull, 0D, fLinea.PMC)
            fMovimientos.AddDTStockRow(Cabecera.Fecha, fLinea.Cod_Articulo, fLinea.Almacen, 0, If(fUds >= 0, 1, 2), If(fLinea.IsIndice_CoeficienteNull, 0D, fLinea.Indice_Coeficiente),
                                       fUds, fPMC, 0, fPMC * fUds)
            If Not fLinea.IsTrazabilidadNull AndAlso fLinea.Trazabilidad AndAlso Not fLinea.IsLoteNull AndAlso fLinea.Lote <> "" Then
                fLotes.AddStockLotes_LineasRow(fLinea.Cod_Articulo, fLinea.Lote, fLinea.Almacen, fUds)
            End If
        Next
        Return StockSummaryBuilder.PostStockMovements(fMovimientos, MovementKind.FABRICACION, Cabecera.Fecha, fLotes)
    End Function

End Class
