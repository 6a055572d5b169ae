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
    ''' article is in pArticulos, or all when it is Nothing; only line pLinea when it is given.
    ''' Returns "" or the error text.
    ''' </summary>
    Public Function ActualizarStock(ByVal pArticulos As HashSet(Of Decimal), Optional ByVal pLinea As Decimal = 0) As String
        Dim fMovimientos As New DsStock.DTStockDataTable
        Dim fLotes As New DSTrazabilidad.StockLotes_LineasDataTable
        Dim fTyC As New DsTyC.DTStockTyCDataTable
        For Each fLinea As DsTraspasoAlmacenes.TraspasoAlmacenes_LineasRow In Lin(1).Select()
            If fLinea.IsCod_ArticuloNull OrElse (pArticulos IsNot Nothing AndAlso Not pArticulos.Contains(fLinea.Cod_Articulo)) Then Continue For
            If pLinea > 0 AndAlso fLinea.Linea <> pLinea Then Continue For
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
                If pLinea > 0 AndAlso fSublinea.Linea <> pLinea Then Continue For
                Dim fUds As Decimal = If(fSublinea.IsUdsNull, 0D, fSublinea.Uds)
                fTyC.AddDTStockTyCRow(fSublinea.Cod_Articulo, fSublinea.Alma_Salida, fSublinea.D1, fSublinea.D2, fSublinea.D3, -fUds)
                fTyC.AddDTStockTyCRow(fSublinea.Cod_Articulo, fSublinea.Alma_Entrada, fSublinea.D1, fSublinea.D2, fSublinea.D3, fUds)
            Next
        End If
        Return StockSummaryBuilder.PostStockMovements(fMovimientos, MovementKind.Traspaso, Cabecera.Fecha, fLotes, fTyC)
    End Function

    ''' <summary>
    ''' The technician and terminal of the last transfer saved from a remote request; the request
    ''' stores them before its checks, and SaveTransfer notes them in the log.
    ''' </summary>
    Public Shared pCodTecnicoConfeccion_UltimoSave As Decimal
    Public Shared pTerminal_UltimoSave As Decimal

    ''' <summary>
    ''' Saves a transfer asked for remotely: a line of Units of the article from StoreFrom to
    ''' StoreTo for the reason CodTransfer, on the day DateTransfer (added to that day's transfers,
    ''' or a new one), with its size/colour subline when the article has sizes (Def1..Def3, the
    ''' definitions' lines), and posts that line to stock. "" when saved, the error otherwise.
    ''' </summary>
    Public Shared Function SaveTransfer(ByVal Datos As BrabeRo.WebLink_Comandos_InOut.wsInputTransfers, ByVal Def1 As Decimal, ByVal Def2 As Decimal,
                                        ByVal Def3 As Decimal, ByVal ConTyC As Boolean) As String
        Dim Tr As New WarehouseTransfer(True)
        Tr.Leer_o_Nuevo(Datos.DateTransfer.Date)

        Dim Linea As DsTraspasoAlmacenes.TraspasoAlmacenes_LineasRow = DirectCast(Tr.Lin(1).NewRow(), DsTraspasoAlmacenes.TraspasoAlmacenes_LineasRow)
        Linea.Fecha = Datos.DateTransfer.Date
        Linea.Linea = Tr.Lineas_MaximoValorEntero(1) + 1
        Linea.Cod_Articulo = Datos.Article
        Linea.Uds = Datos.Units
        Linea.UdsCoef = Datos.Units
        Linea.Coeficiente = 1
        Linea.Indice_Coeficiente = 0
        Linea.Alma_Salida = Datos.StoreFrom
        Linea.Alma_Entrada = Datos.StoreTo
        Linea.Motivo = Datos.CodTransfer
        Linea.PMC = StockSummaryBuilder.WarehouseAverageCost(Datos.Article, Datos.StoreFrom)
        Linea.Trasp_Comunicaciones = False
        Linea.Articulo_Trazabilidad = False
        Linea.Lote = ""
        Linea.Uds_Lote_Trazabilidad = 0
        Linea.Articulo_NSerie = False
        Linea.Articulo_TyC = ConTyC
        Tr.Lin(1).Rows.Add(Linea)

        If ConTyC AndAlso Tr.Lin(3) IsNot Nothing Then
            Dim Sublinea As DsTraspasoAlmacenes.TraspasoAlmacenes_Sublineas_TyCRow = DirectCast(Tr.Lin(3).NewRow(), DsTraspasoAlmacenes.TraspasoAlmacenes_Sublineas_TyCRow)
            Sublinea.Fecha = Linea.Fecha
            Sublinea.Linea = Linea.Linea
            Sublinea.Cod_Articulo = Linea.Cod_Articulo
            Sublinea.D1 = Def1
            Sublinea.D2 = Def2
            Sublinea.D3 = Def3
            Sublinea.Uds = Datos.Units
            Sublinea.Alma_Salida = Datos.StoreFrom
            Sublinea.Alma_Entrada = Datos.StoreTo
            Sublinea.Trasp_Comunicaciones = False
            Tr.Lin(3).Rows.Add(Sublinea)
        End If

        If Not Tr.Grabar(False, True, True, True) Then Return Tr.RapportErroresMantenimiento()

        EventLogger.WriteLog(zClsAplicacion.Rutas.Logs, String.Format("Traspaso {0:d} artículo {1} uds {2} almacén {3} -> {4} (técnico {5}, terminal {6})",
                             Datos.DateTransfer, Datos.Article, Datos.Units, Datos.StoreFrom, Datos.StoreTo, pCodTecnicoConfeccion_UltimoSave, pTerminal_UltimoSave), 0, 0, 0, "")

        ' Only the new line moves the stock: the day's other lines were posted when they were saved.
        Return Tr.ActualizarStock(Nothing, Linea.Linea)
    End Function

End Class
