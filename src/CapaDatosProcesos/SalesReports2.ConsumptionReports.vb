' Builds two per-article consumption listings from three sources: invoiced management consumption,
' TPV customer consumption and purchase delivery notes. The detail report reads all three sources,
' and the summary report reads only the first two. Each GenerarDatos builds filter strings from
' the report's range parameters and fills typed DataTables through FillMasivo. It then collects
' the distinct article codes into two parallel arrays, one for codes and one for descriptions.
' Finally it totals each source per code into one General1 row and binds the table after setting
' the DescFec parameter.
Imports CapaDatos
Imports CapaDatos_Gestion
Imports CapaUtil
Imports CapaDatos_Stocks

Public Class SalesReports2
    ''' <summary>
    ''' Detail variant: each output row keeps the purchase, management and TPV figures in separate
    ''' columns, along with cost columns for management and TPV.
    ''' </summary>
    Public Class ConsumptionDetailReport : Inherits ParameterListing
        Protected Overrides Sub GenerarDatos()
            'Los tratados en cada albarán
            Dim TgiA As New DsAlbaranesGestion.VistaConsumosGestionDataTable
            Dim RgiA As DsAlbaranesGestion.VistaConsumosGestionRow
            Dim TgiT As New DsDocumentos.VistaConsumosClientesTPVDataTable
            Dim RgiT As DsDocumentos.VistaConsumosClientesTPVRow
            Dim TgiCo As New DsAlbaranesC.VistaAlbaranesCompraDataTable
            Dim RgiCo As DsAlbaranesC.VistaAlbaranesCompraRow
            Dim Tg As New DsInformes.General1DataTable

            Dim Filtro, FiltroFecha, Desc As String

            'Fecha
            If ParametroInt("TipoFecha") = 1 Then
                ' TipoFecha 1 filters management rows by invoice date, and any other value filters
                ' by operation date. Desc records the choice and is shown through DescFec.
                FiltroFecha = "Fecha_Factura"
                Desc = "Documentos por fecha factura"
            Else
                FiltroFecha = "FechaOperacion_Factura"
                Desc = "Documentos por fecha operación"
            End If

            '''--ventas
            Filtro = _
                "Serie >= " & Me.ParametroSQL("SerieInicial") & _
                " AND Serie <= " & Me.ParametroSQL("SerieFinal") & _
                " AND " & FiltroFecha & " >= " & Me.ParametroSQL("FechaInicial") & _
                " AND " & FiltroFecha & " <= " & Me.ParametroSQL("FechaFinal") & _
                " AND Articulo >= " & Me.ParametroSQL("PluInicial") & _
                " AND Articulo <= " & Me.ParametroSQL("PluFinal") & _
                " AND CodFamilia >= " & Me.ParametroSQL("FamInicial") & _
                " AND CodFamilia <= " & Me.ParametroSQL("FamFinal") & _
                " AND CodSubfamilia >= " & Me.ParametroSQL("SubFamInicial") & _
                " AND CodSubfamilia <= " & Me.ParametroSQL("SubFamFinal") & _
                " AND Codigo_Marca >= " & Me.ParametroSQL("MarcaInicial") & _
                " AND Codigo_Marca <= " & Me.ParametroSQL("MarcaFinal") & _
                " AND Codigo_TipoArticulo >= " & Me.ParametroSQL("TipoInicial") & _
                " AND Codigo_TipoArticulo <= " & Me.ParametroSQL("TipoFinal") & _
                " AND Facturado = 'True'"

            ' Only management rows flagged Facturado are loaded. Only this source uses the
            ' TipoFecha date column.
            CType(Me, zClsListado).Ta.FillMasivo(TgiA, "*", "VistaConsumosGestion", Filtro, "Articulo", False, True, "")

            ' TPV rows are limited by terminal range instead of series, and always by their own
            ' Fecha column regardless of TipoFecha.
            Filtro = _
                "Terminal >= " & Me.ParametroSQL("TerminalInicial") & _
                " AND Terminal <= " & Me.ParametroSQL("TerminalFinal") & _
                " AND Fecha >= " & Me.ParametroSQL("FechaInicial") & _
                " AND Fecha <= " & Me.ParametroSQL("FechaFinal") & _
                " AND PLU >= " & Me.ParametroSQL("PluInicial") & _
                " AND PLU <= " & Me.ParametroSQL("PluFinal") & _
                " AND CodFamilia >= " & Me.ParametroSQL("FamInicial") & _
                " AND CodFamilia <= " & Me.ParametroSQL("FamFinal") & _
                " AND CodSubfamilia >= " & Me.ParametroSQL("SubFamInicial") & _
                " AND CodSubfamilia <= " & Me.ParametroSQL("SubFamFinal") & _
                " AND Codigo_Marca >= " & Me.ParametroSQL("MarcaInicial") & _
                " AND Codigo_Marca <= " & Me.ParametroSQL("MarcaFinal") & _
                " AND Codigo_TipoArticulo >= " & Me.ParametroSQL("TipoInicial") & _
                " AND Codigo_TipoArticulo <= " & Me.ParametroSQL("TipoFinal")

            ' Article, family, subfamily, brand and type ranges use the same parameters as the
            ' management filter, so all sources share one article selection.
            CType(Me, zClsListado).Ta.FillMasivo(TgiT, "*", "VistaConsumosClientesTPV", Filtro, "PLU", False, True, "")

            ' Purchase notes are filtered by Serie_Albaran and Fecha, with no invoiced condition.
            Filtro = _
                "Serie_Albaran >= " & Me.ParametroSQL("SerieInicial") & _
                " AND Serie_Albaran <= " & Me.ParametroSQL("SerieFinal") & _
                " AND Fecha >= " & Me.ParametroSQL("FechaInicial") & _
                " AND Fecha <= " & Me.ParametroSQL("FechaFinal") & _
                " AND Cod_Articulo >= " & Me.ParametroSQL("PluInicial") & _
                " AND Cod_Articulo <= " & Me.ParametroSQL("PluFinal") & _
                " AND CodFamilia >= " & Me.ParametroSQL("FamInicial") & _
                " AND CodFamilia <= " & Me.ParametroSQL("FamFinal") & _
                " AND CodSubfamilia >= " & Me.ParametroSQL("SubFamInicial") & _
                " AND CodSubfamilia <= " & Me.ParametroSQL("SubFamFinal") & _
                " AND Codigo_Marca >= " & Me.ParametroSQL("MarcaInicial") & _
                " AND Codigo_Marca <= " & Me.ParametroSQL("MarcaFinal") & _
                " AND Codigo_TipoArticulo >= " & Me.ParametroSQL("TipoInicial") & _
                " AND Codigo_TipoArticulo <= " & Me.ParametroSQL("TipoFinal")

            CType(Me, zClsListado).Ta.FillMasivo(TgiCo, "*", "VistaAlbaranesCompra", Filtro, "Cod_Articulo", False, True, "")

            'Sacamos las tres tablas en una para presentar los datos
            Dim PLAct As Decimal
            ' Iva is scratch space: it first holds tax plus surcharge, then the net amount derived
            ' from them.
            Dim Iva As Decimal
            PLAct = 0
            Dim I, Rep As Integer
            Dim TgiAl() As Decimal
            Dim TgiAn() As String
            I = -1
            Dim Repetido As Boolean

            Dim CosteT, VolumenT, VolumenV As Decimal
            Dim ImporteC, ImporteT, ImporteV As Decimal
            Dim Importe As Decimal

            Dim deci As zClsDinero
            Dim pre As Integer
            ' Rows come sorted by Articulo, so equal codes are adjacent, and comparing with the
            ' previous code (PLAct) is enough to skip duplicates. For example, codes 5,5,7 give
            ' TgiAl = {5,7} and I = 1. The I = -1 test makes sure the first row is always taken,
            ' even when its code equals the initial PLAct of 0.
            For Each RgiA In TgiA.Select("", "Articulo")
                If I = -1 OrElse RgiA.Articulo <> PLAct Then
                    PLAct = RgiA.Articulo
                    I = I + 1
                    If I = 0 Then
                        ' The first slot needs a plain ReDim because the arrays are still Nothing.
                        ReDim TgiAl(0)
                        ReDim TgiAn(0)
                    Else
                        ReDim Preserve TgiAl(I)
                        ReDim Preserve TgiAn(I)
                    End If
                    TgiAl(I) = PLAct
                    ' A null management description becomes an empty string.
                    If Not RgiA.IsDescripcionNull Then
                        TgiAn(I) = RgiA.Descripcion
                    Else
                        TgiAn(I) = ""
                    End If
                End If
            Next
            Repetido = False
            For Each RgiT In TgiT.Select("", "PLU")
                For Rep = 0 To I
                    ' Repetido is reset on each comparison, so after the loop it is True only if
                    ' the Exit For was taken.
                    Repetido = False
                    If TgiAl(Rep) = RgiT.PLU Then
                        Repetido = True
                        Exit For
                    End If
                Next
                If Repetido = False Then
                    PLAct = RgiT.PLU
                    I = I + 1
                    If I = 0 Then
                        ReDim TgiAl(0)
                        ReDim TgiAn(0)
                    Else
                        ReDim Preserve TgiAl(I)
                        ReDim Preserve TgiAn(I)
                    End If
                    TgiAl(I) = PLAct
                    TgiAn(I) = RgiT.Descripcion
                End If
            Next

            Repetido = False
            ' Same linear merge for purchase codes. A code already present from management or TPV
            ' only reuses the existing slot and the description stored there.
            For Each RgiCo In TgiCo.Select("", "Cod_Articulo")
                For Rep = 0 To I
                    Repetido = False
                    If TgiAl(Rep) = RgiCo.Cod_Articulo Then
                        Repetido = True
                        Exit For
                    End If
                Next
                If Repetido = False Then
                    PLAct = RgiCo.Cod_Articulo
                    I = I + 1
                    If I = 0 Then
                        ReDim TgiAl(0)
                        ReDim TgiAn(0)
                    Else
                        ReDim Preserve TgiAl(I)
                        ReDim Preserve TgiAn(I)
                    End If
                    TgiAl(I) = PLAct
                    TgiAn(I) = RgiCo.Descripcion
                End If
            Next

            VolumenT = 0
            CosteT = 0
            VolumenV = 0
            ' TotUds and TotComp hold purchase units and TPV cost for the code being processed.
            Dim TotUds, TotComp As Decimal
            TotUds = 0
            TotComp = 0

            ImporteC = 0
            ImporteT = 0
            ImporteV = 0
            Importe = 0

            ' One zClsDinero with the VentasParaTotal rounding type is reused for every management
            ' row that includes VAT.
            deci = New zClsDinero(zDecimales.TipoRedondeo.VentasParaTotal)
            ' pre numbers the output rows from 0 in the order of TgiAl.
            pre = -1

            For Rep = 0 To I
                For Each RgiA In TgiA.Select("Articulo = " & TgiAl(Rep))
                    VolumenT = VolumenT + RgiA.Unidades
                    ' When the sale price includes VAT, deci splits the total, and the total minus
                    ' tax and surcharge is added. For example, if Total is 121 and deci gives
                    ' ValorIva 21 and ValorRE 0, then 100 is added. Otherwise Total is added
                    ' unchanged.
                    If RgiA.Iva_Incluidor_Venta Then
                        deci.Asignar(RgiA.Total, RgiA.Porcen_Iva, True, RgiA.Porcen_Recargo)
                        Iva = deci.ValorIva + deci.ValorRE
                        Iva = RgiA.Total - Iva
                        ImporteT = ImporteT + Iva
                    Else
                        ImporteT = ImporteT + RgiA.Total
                    End If
                    ' Management cost is units times the unit average cost, added per row, so rows
                    ' with different costs for the same code are each valued separately.
                    Importe = RgiA.Unidades * RgiA.Coste_PMC_Unitario
                    CosteT = CosteT + Importe
                Next

                ' TPV rows add their units, their Base amount, and a cost of PMC times units.
                For Each RgiT In TgiT.Select("PLU = " & TgiAl(Rep))
                    VolumenV = VolumenV + RgiT.Unidades
                    ImporteV = ImporteV + RgiT.Base 'Iva excluido
                    Importe = RgiT.PMC * RgiT.Unidades
                    TotComp = TotComp + Importe
                Next

                ' Purchase units count both bought and free units. For example, 10 bought plus 2
                ' free adds 12, while ImporteC adds only Total.
                For Each RgiCo In TgiCo.Select("Cod_Articulo = " & TgiAl(Rep))
                    Importe = RgiCo.Uds + RgiCo.Uds_Regaladas
                    TotUds = TotUds + Importe
                    ImporteC = ImporteC + RgiCo.Total 'Iva excluido
                Next

                pre = pre + 1
                ' Column order after the row number and date: code, purchase units, purchase
                ' amount, management units, management net amount, TPV units, TPV base, management
                ' cost, TPV cost. All remaining numeric and text columns are zero or empty, apart
                ' from the description.
                Tg.Rows.Add( _
                    pre, zSQL.FechaMinima, TgiAl(Rep), _
                    TotUds, ImporteC, VolumenT, ImporteT, VolumenV, ImporteV, CosteT, TotComp, _
                    0, _
                    0, 0, 0, 0, 0, 0, _
                    0, 0, 0, 0, 0, _
                    TgiAn(Rep), "", "", "", "", "", "", "", "", _
                    0, 0, 0, 0, 0)

                ' All accumulators are cleared after each row, so every row holds only its own
                ' code's totals.
                TotUds = 0
                ImporteC = 0
                VolumenV = 0
                ImporteV = 0
                VolumenT = 0
                ImporteT = 0
                CosteT = 0
                TotComp = 0

            Next

            ' DescFec is set before EnlazarListado binds the table.
            AsignarParametro("DescFec", Desc, True)

            EnlazarListado(Tg)

        End Sub
    End Class
    ''' <summary>
    ''' Summary variant: management and TPV figures for each code are added into a single units
    ''' column and a single amount column, and purchase notes are not read.
    ''' </summary>
    Public Class ConsumptionSummaryReport : Inherits ParameterListing
        ''' <summary>
        ''' Follows the same load, merge and aggregate order as the detail report, but with two
        ''' sources instead of three.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            'Los tratados en cada albarán
            Dim TgiA As New DsAlbaranesGestion.VistaConsumosGestionDataTable
            Dim RgiA As DsAlbaranesGestion.VistaConsumosGestionRow
            Dim TgiT As New DsDocumentos.VistaConsumosClientesTPVDataTable
            Dim RgiT As DsDocumentos.VistaConsumosClientesTPVRow
            Dim Tg As New DsInformes.General1DataTable
            Dim Filtro, FiltroFecha, Desc As String

            'Fecha
            If ParametroInt("TipoFecha") = 1 Then
                ' Same date choice as the detail report. TipoFecha affects only the management
                ' filter and the DescFec text.
                FiltroFecha = "Fecha_Factura"
                Desc = "Documentos por fecha factura"
            Else
                FiltroFecha = "FechaOperacion_Factura"
                Desc = "Documentos por fecha operación"
            End If

            '''--ventas
            Filtro = _
                "Serie >= " & Me.ParametroSQL("SerieInicial") & _
                " AND Serie <= " & Me.ParametroSQL("SerieFinal") & _
                " AND " & FiltroFecha & " >= " & Me.ParametroSQL("FechaInicial") & _
                " AND " & FiltroFecha & " <= " & Me.ParametroSQL("FechaFinal") & _
                " AND Articulo >= " & Me.ParametroSQL("PluInicial") & _
                " AND Articulo <= " & Me.ParametroSQL("PluFinal") & _
                " AND CodFamilia >= " & Me.ParametroSQL("FamInicial") & _
                " AND CodFamilia <= " & Me.ParametroSQL("FamFinal") & _
                " AND CodSubfamilia >= " & Me.ParametroSQL("SubFamInicial") & _
                " AND CodSubfamilia <= " & Me.ParametroSQL("SubFamFinal") & _
                " AND Codigo_Marca >= " & Me.ParametroSQL("MarcaInicial") & _
                " AND Codigo_Marca <= " & Me.ParametroSQL("MarcaFinal") & _
                " AND Codigo_TipoArticulo >= " & Me.ParametroSQL("TipoInicial") & _
                " AND Codigo_TipoArticulo <= " & Me.ParametroSQL("TipoFinal") & _
                " AND Facturado = 'True'"

            ' Loads only invoiced management rows, as in the detail report.
            CType(Me, zClsListado).Ta.FillMasivo(TgiA, "*", "VistaConsumosGestion", Filtro, "Articulo", False, True, "")

            Filtro = _
                "Terminal >= " & Me.ParametroSQL("TerminalInicial") & _
                " AND Terminal <= " & Me.ParametroSQL("TerminalFinal") & _
                " AND Fecha >= " & Me.ParametroSQL("FechaInicial") & _
                " AND Fecha <= " & Me.ParametroSQL("FechaFinal") & _
                " AND PLU >= " & Me.ParametroSQL("PluInicial") & _
                " AND PLU <= " & Me.ParametroSQL("PluFinal") & _
                " AND CodFamilia >= " & Me.ParametroSQL("FamInicial") & _
                " AND CodFamilia <= " & Me.ParametroSQL("FamFinal") & _
                " AND CodSubfamilia >= " & Me.ParametroSQL("SubFamInicial") & _
                " AND CodSubfamilia <= " & Me.ParametroSQL("SubFamFinal") & _
                " AND Codigo_Marca >= " & Me.ParametroSQL("MarcaInicial") & _
                " AND Codigo_Marca <= " & Me.ParametroSQL("MarcaFinal") & _
                " AND Codigo_TipoArticulo >= " & Me.ParametroSQL("TipoInicial") & _
                " AND Codigo_TipoArticulo <= " & Me.ParametroSQL("TipoFinal")

            ' The TPV filter ignores TipoFecha and uses the terminal range.
            CType(Me, zClsListado).Ta.FillMasivo(TgiT, "*", "VistaConsumosClientesTPV", Filtro, "PLU", False, True, "")

            'Sacamos las dos tablas en una para presentar los datos
            Dim PLAct As Decimal
            Dim Iva As Decimal
            PLAct = 0
            Dim I, Rep As Integer
            Dim TgiAl() As Decimal
            Dim TgiAn() As String
            I = -1
            Dim Repetido As Boolean

            Dim VolumenT As Decimal
            Dim ImporteT As Decimal

            Dim deci As zClsDinero
            Dim pre As Integer
            ' The adjacent-duplicate collapse relies on the rows being sorted by Articulo.
            For Each RgiA In TgiA.Select("", "Articulo")
                If I = -1 OrElse RgiA.Articulo <> PLAct Then
                    PLAct = RgiA.Articulo
                    I = I + 1
                    If I = 0 Then
                        ReDim TgiAl(0)
                        ReDim TgiAn(0)
                    Else
                        ReDim Preserve TgiAl(I)
                        ReDim Preserve TgiAn(I)
                    End If
                    TgiAl(I) = PLAct
                    If Not RgiA.IsDescripcionNull Then
                        TgiAn(I) = RgiA.Descripcion
                    Else
                        TgiAn(I) = ""
                    End If
                End If
            Next
            Repetido = False
            ' TPV codes not yet collected are appended. If management returned nothing, this loop
            ' alone builds the list.
            For Each RgiT In TgiT.Select("", "PLU")
                For Rep = 0 To I
                    Repetido = False
                    If TgiAl(Rep) = RgiT.PLU Then
                        Repetido = True
                        Exit For
                    End If
                Next
                If Repetido = False Then
                    PLAct = RgiT.PLU
                    I = I + 1
                    If I = 0 Then
                        ReDim TgiAl(0)
                        ReDim TgiAn(0)
                    Else
                        ReDim Preserve TgiAl(I)
                        ReDim Preserve TgiAn(I)
                    End If
                    TgiAl(I) = PLAct
                    TgiAn(I) = RgiT.Descripcion
                End If
            Next

            ' These reset values matter only before the first code, because the per-code block
            ' clears its accumulators after each row.
            VolumenT = 0
            ImporteT = 0
            Iva = 0

            deci = New zClsDinero(zDecimales.TipoRedondeo.VentasParaTotal)
            pre = -1

            ' Both sources add into the same VolumenT and ImporteT. For example, 3 management
            ' units and 2 TPV units give 5 units in the row.
            For Rep = 0 To I
                For Each RgiA In TgiA.Select("Articulo = " & TgiAl(Rep))
                    VolumenT = VolumenT + RgiA.Unidades
                    ' VAT-inclusive management totals are reduced to net with deci, as in the
                    ' detail report, so they can be added to the TPV Base figures.
                    If RgiA.Iva_Incluidor_Venta Then
                        deci.Asignar(RgiA.Total, RgiA.Porcen_Iva, True, RgiA.Porcen_Recargo)
                        Iva = deci.ValorIva + deci.ValorRE
                        Iva = RgiA.Total - Iva
                        ImporteT = ImporteT + Iva
                    Else
                        ImporteT = ImporteT + RgiA.Total
                    End If
                Next

                For Each RgiT In TgiT.Select("PLU = " & TgiAl(Rep))
                    VolumenT = VolumenT + RgiT.Unidades
                    ImporteT = ImporteT + RgiT.Base 'Iva excluido
                Next

                pre = pre + 1
                ' Only the units and amount columns carry data. The detail report's other numeric
                ' columns are zero here.
                Tg.Rows.Add( _
                    pre, zSQL.FechaMinima, TgiAl(Rep), _
                    VolumenT, ImporteT, 0, 0, 0, 0, 0, 0, _
                    0, _
                    0, 0, 0, 0, 0, 0, _
                    0, 0, 0, 0, 0, _
                    TgiAn(Rep), "", "", "", "", "", "", "", "", _
                    0, 0, 0, 0, 0)

                ' Clearing both totals keeps the next code's row independent.
                VolumenT = 0
                ImporteT = 0

            Next

            AsignarParametro("DescFec", Desc, True)

            ' Tg is bound even when it has no rows.
            EnlazarListado(Tg)

        End Sub
    End Class

End Class
