' Builds the replenishment list of articles whose stock is at or below their minimum or maximum,
' across a warehouse range and a family or department range. Two queries run in turn and append to
' the caller's table. The first reads articles that are not TyC per warehouse from
' Articulos_Stock. The second reads TyC articles per variant from VistaReposicionTyC. Each row
' gets a quantity to acquire (threshold minus stock) and a key made of the article code padded to
' 13 digits followed by three variant parts padded to 3 digits, which are zeros for plain
' articles.
Partial Public Class StockSummaryBuilder

    'Lista de Reposicion TyC (50) 'Diferencias
    Public Shared Sub BuildReplenishmentTable(ByVal TipoMinMaxGrid As Integer, ByVal CodAlmacenDesde As Decimal, _
                                 ByVal CodAlmacenHasta As Decimal, ByVal TipoFamiliaDpto As Integer, _
                                 ByVal FamiliaDptoDesde As Decimal, ByVal FamiliaDptoHasta As Decimal, _
                                 ByRef Datos As CapaDatos_Stocks.DsStock.DtReposicionTyCDataTable, Optional ByVal OmitirDiferencia As String = "N")

        Dim fila As CapaDatos_Stocks.DsStock.DTReposRow
        Dim TaStockLibre As New CapaUtil.zTableAdapter
        Dim Columnas, Tablas, Condicion, strCodigo As String
        Dim DtMinMax As New CapaDatos_Stocks.DsStock.DTReposDataTable
        ' These are the two thresholds: the minimum applies when TipoMinMaxGrid is 1 and the
        ' maximum for any other value, and only stock at or below the chosen one is listed.
        Dim SentenciaCondicion As String = "Articulos_Stock.Stock_Actual <= Articulos_Stock.Stock_Minimo"
        Dim SentenciaCondicionMaxi As String = "Articulos_Stock.Stock_Actual <= Articulos_Stock.Stock_Maximo"

        ' DISTINCT collapses duplicate rows from the two-table join, and the article name and
        ' default supplier come from correlated subqueries.
        Columnas = "DISTINCT" & vbNewLine
        Columnas = Columnas & "Articulos_Stock.Codigo_Almacen AS CodAlmacen,Articulos_Stock.Codigo AS CodArticulo,"
        Columnas = Columnas & "(SELECT Articulos.Descripcion FROM Articulos WHERE Articulos.Codigo=Articulos_Stock.Codigo) AS NomArticulo,"
        Columnas = Columnas & "(SELECT Articulos.Proveedor_Por_Defecto FROM Articulos WHERE Articulos.Codigo=Articulos_Stock.Codigo) AS CodProveedor,"

        If TipoMinMaxGrid = 1 Then
            Columnas = Columnas & "Articulos_Stock.Stock_Minimo AS StockMinMax,"
        Else
            Columnas = Columnas & "Articulos_Stock.Stock_Maximo AS StockMinMax,"
        End If

        Columnas = Columnas & "Articulos_Stock.Stock_Actual AS StockActual,"
        ' A TipoFamiliaDpto of 1 uses the family and any other value uses the sales department,
        ' and both are exposed as CodFamDepto and NomFamDepto.
        If TipoFamiliaDpto = 1 Then
            Columnas = Columnas & "Articulos.CodFamilia AS CodFamDepto,"
            Columnas = Columnas & "(SELECT Familias.Descripcion FROM Familias WHERE Familias.Codigo=Articulos.CodFamilia) AS NomFamDepto"
        Else
            Columnas = Columnas & "Articulos.Cod_Depto_Venta AS CodFamDepto,"
            Columnas = Columnas & "(SELECT Departamentos.Descripcion FROM Departamentos WHERE Departamentos.Codigo=Articulos.Cod_Depto_Venta) AS NomFamDepto"
        End If


        Tablas = "Articulos_Stock,Articulos"

        ' Range bounds are inclusive at both ends and are concatenated as numbers into the SQL
        ' text. Each piece ends in AND so that the next clause can follow.
        Condicion = "Articulos_Stock.Codigo_Almacen >= " & CodAlmacenDesde & " AND Articulos_Stock.Codigo_Almacen <= " & _
            CodAlmacenHasta & " AND "
        If TipoFamiliaDpto = 1 Then
            Condicion = Condicion & "Articulos.CodFamilia >= " & FamiliaDptoDesde & " AND Articulos.CodFamilia <= " & _
                FamiliaDptoHasta & " AND "
        Else
            Condicion = Condicion & "Articulos.Cod_Depto_Venta >= " & FamiliaDptoDesde & " AND Articulos.Cod_Depto_Venta <= " & _
                FamiliaDptoHasta & " AND "
        End If
        ' This is the join between the two tables in Tablas; without it, each stock row would pair
        ' with every article.
        Condicion = Condicion & "Articulos_Stock.Codigo = Articulos.Codigo  AND "

        ' Rows with a negative threshold are left out, so a minimum of -1 never appears.
        If TipoMinMaxGrid = 1 Then
            Condicion = Condicion & " Articulos_Stock.Stock_Minimo >= 0 AND "
        Else
            Condicion = Condicion & " Articulos_Stock.Stock_Maximo >= 0 AND "
        End If

        If TipoMinMaxGrid = 1 Then
            Condicion = Condicion & SentenciaCondicion
        Else
            Condicion = Condicion & SentenciaCondicionMaxi
        End If

        ' With OmitirDiferencia "S", rows whose stock equals the threshold (a difference of 0) are
        ' dropped. Any other value, including the default "N", keeps them.
        If OmitirDiferencia = "S" Then
            If TipoMinMaxGrid = 1 Then
                Condicion = Condicion & " AND (Stock_Minimo - Stock_Actual) <> 0 "
            Else
                Condicion = Condicion & " AND (Stock_Maximo - Stock_Actual) <> 0 "
            End If
        End If
        ' Only active articles that are not TyC are read here; TyC articles come from the second
        ' query instead.
        Condicion = Condicion & " AND Articulos.Articulo_Inactivo='False' AND Articulos.Articulo_TyC='False'"
        TaStockLibre.Fill(DtMinMax, Columnas, Tablas, Condicion, "CodAlmacen,CodFamDepto,CodArticulo", False, True, "")

        ' StockMinMax already holds the chosen threshold, so both branches compute the same
        ' difference; for example, a minimum of 10 and stock of 4 give 6.
        For Each fila In DtMinMax.Select
            If TipoMinMaxGrid = 1 Then
                fila.StockDiferencia = fila.StockMinMax - fila.StockActual
            Else
                fila.StockDiferencia = fila.StockMinMax - fila.StockActual
            End If
            fila.NomAlmacen = WarehouseLookup.GetDescription(fila.CodAlmacen)
        Next


        ' Non-TyC rows go in with zero variant parts and empty description, barcode and Expr2
        ' slots. The article name takes the slot that TyC rows fill with Expr3.
        For Each fila In DtMinMax.Select
            ' For example, article 42 gives 0000000000042 followed by nine zeros, the same
            ' 22-character shape as a TyC key.
            strCodigo = fila("CodArticulo").ToString.PadLeft(13, "0") & "000000000"
            Datos.AddDtReposicionTyCRow(fila.CodAlmacen, fila.NomAlmacen, fila.CodArticulo, fila.NomArticulo, _
                                        0, 0, 0, "", "", "", fila.StockMinMax, fila.StockActual, fila.StockDiferencia, fila.CodProveedor, _
                                        strCodigo, fila.CodFamDepto, fila.NomFamDepto)
        Next

        ' In the second pass, SA plays the role of current stock for each TyC variant.
        Dim FilaMinMax As CapaDatos_Stocks.DsStock.VistaReposicionTyCRow
        Dim DtMinMaxTyC As New CapaDatos_Stocks.DsStock.VistaReposicionTyCDataTable
        Dim TaLibreTyc As New CapaUtil.zTableAdapter

        Condicion = "(Almacen >= " & CodAlmacenDesde & ") AND (Almacen <= " _
             & CodAlmacenHasta & ")"
        ' The same non-negative threshold and optional zero-difference rules are reapplied, this
        ' time against SA.
        Condicion = Condicion & " AND (Articulo_TyC = 'True') AND (Articulo_Inactivo = 'False')"
        If TipoMinMaxGrid = 1 Then
            Condicion = Condicion & " AND (Stock_Minimo >= 0)"
            Condicion = Condicion & " AND (SA <= Stock_Minimo)"
        Else
            Condicion = Condicion & " AND (Stock_Maximo >= 0)"
            Condicion = Condicion & " AND (SA <= Stock_Maximo)"
        End If
        If OmitirDiferencia = "S" Then
            If TipoMinMaxGrid = 1 Then
                Condicion = Condicion & " AND (Stock_Minimo - SA) <> 0 "
            Else
                Condicion = Condicion & " AND (Stock_Maximo - SA) <> 0 "
            End If
        End If

        If TipoFamiliaDpto = 1 Then
            Condicion = Condicion & " AND (CodFamilia >= " & FamiliaDptoDesde & ") AND (CodFamilia <= " & FamiliaDptoHasta & ")"
        Else
            Condicion = Condicion & " AND (Cod_Depto_Venta >= " & FamiliaDptoDesde & ") AND (Cod_Depto_Venta <= " & FamiliaDptoHasta & ")"
        End If
        TaLibreTyc.Fill(DtMinMaxTyC, "*", "VistaReposicionTyC", Condicion, "", False, True, "")
        Dim CodArticulo, CodProveedor, G1, G2, G3, StockMinimo, SA, Adquisicion As Decimal
        Dim CodAlmacen As Decimal
        Dim StrDescripcion, strReferencia, strCodBarras, strExpr2 As String
        Dim NomAlmacen As String
        Dim CodFam As Decimal
        Dim strFamDepto As String


        'Cargamos las lineas que tenemos en stock Libre con TyC
        For Each FilaMinMax In DtMinMaxTyC.Select
            CodArticulo = FilaMinMax.Articulo
            CodAlmacen = FilaMinMax.Almacen
            G1 = FilaMinMax.D1
            G2 = FilaMinMax.D2
            G3 = FilaMinMax.D3
            ' Adquisicion is the threshold minus SA; for example, a maximum of 20 and SA of 7 give
            ' 13. It cannot be negative, because the query keeps only rows with SA at or below the
            ' threshold.
            If TipoMinMaxGrid = 1 Then
                StockMinimo = FilaMinMax.Stock_Minimo
                Adquisicion = FilaMinMax.Stock_Minimo - FilaMinMax.SA
            Else
                StockMinimo = FilaMinMax.Stock_Maximo
                Adquisicion = FilaMinMax.Stock_Maximo - FilaMinMax.SA
            End If
            SA = FilaMinMax.SA
            CodProveedor = FilaMinMax.Proveedor_Por_Defecto
            strReferencia = FilaMinMax.Expr3
            NomAlmacen = WarehouseLookup.GetDescription(CodAlmacen)

            If FilaMinMax.IsDescripcionNull Then
                StrDescripcion = ""
            Else
                StrDescripcion = FilaMinMax.Descripcion
            End If

            If FilaMinMax.IsExpr1Null Then
                strCodBarras = ""
            Else
                strCodBarras = FilaMinMax.Expr1
            End If

            If FilaMinMax.IsExpr2Null Then
                strExpr2 = ""
            Else
                strExpr2 = FilaMinMax.Expr2
            End If

            ' Family and department names come from different lookups, and DepartmentLookup takes
            ' an extra flag, passed as True.
            If TipoFamiliaDpto = 1 Then
                CodFam = FilaMinMax.CodFamilia
                strFamDepto = FamilyLookup.GetDescription(CodFam)
            Else
                CodFam = FilaMinMax.Cod_Depto_Venta
                strFamDepto = DepartmentLookup.ObtenerDescripcion(CodFam, True)
            End If

            ' For example, article 42 with variant parts 1, 12 and 3 gives 0000000000042001012003.
            strCodigo = CodArticulo.ToString.PadLeft(13, "0") + _
                            G1.ToString.PadLeft(3, "0") + _
                            G2.ToString.PadLeft(3, "0") + _
                            G3.ToString.PadLeft(3, "0")

            ' Datos is never cleared, so existing rows stay first, followed by the non-TyC rows
            ' and then these TyC rows.
            Datos.AddDtReposicionTyCRow(CodAlmacen, NomAlmacen, CodArticulo, strReferencia, G1, G2, G3, _
                                        StrDescripcion, strCodBarras, strExpr2, StockMinimo, SA, Adquisicion, _
                                        CodProveedor, strCodigo, CodFam, strFamDepto)
        Next
    End Sub

    Public Delegate Sub ReplenishmentHandler(ByVal mensaje As String)

End Class
