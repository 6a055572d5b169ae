' Builds an article sales listing by merging invoiced sales lines from the management view with
' point-of-sale consumption lines, both filtered by the same parameter ranges. GenerarDatos loads
' both views and collects each distinct article code into ten parallel arrays: management codes
' first, then point-of-sale codes not yet seen. It then sums units and net amount per article
' across both sources into one General1 row each. Finally it picks the Crystal report file, export
' name and translated title from the grouping parameter, and binds the table.
Imports CapaDatos
Imports CapaUtil

Partial Public Class SalesReports2
Public Class ArticleSalesReport2
    Inherits ParameterListing

    Protected Overrides Sub GenerarDatos()

        Dim ConGes As New CapaDatos_Gestion.DsAlbaranesGestion.VistaConsumosGestionDataTable
        Dim rowGes As CapaDatos_Gestion.DsAlbaranesGestion.VistaConsumosGestionRow
        Dim ConTPV As New DsDocumentos.VistaConsumosClientesTPVDataTable
        Dim rowTPV As DsDocumentos.VistaConsumosClientesTPVRow

        Dim tI As New DsInformes.General1DataTable

        Dim W As String = ""
        Dim campo As String
        Dim desc_campo As String

        ' TipoFecha 1 filters management lines by invoice date; any other value uses the operation
        ' date. desc_campo is later passed to the report as DescFec.
        If ParametroInt("TipoFecha") = 1 Then
            campo = "Fecha_Factura"
            desc_campo = "Documentos por fecha factura"
        Else
            campo = "FechaOperacion_Factura"
            desc_campo = "Documentos por fecha operación"
        End If

        ' Only this filter restricts by series and requires Facturado. The date column depends on
        ' TipoFecha. The article, family, subfamily, brand and type ranges are shared with the
        ' point-of-sale filter.
        W = "Serie >= " & ParametroSQL("SerieInicial") & " AND Serie <= " & ParametroSQL("SerieFinal") & " AND " & campo & " >= " & ParametroSQL("FechaInicial") & " AND " & campo & " <= " & ParametroSQL("FechaFinal") & " AND Articulo >= " & ParametroSQL("PluInicial") & " AND Articulo <= " & ParametroSQL("PluFinal") & " AND CodFamilia >= " & ParametroSQL("FamInicial") & " AND CodFamilia <= " & ParametroSQL("FamFinal") & " AND CodSubfamilia >= " & ParametroSQL("SubFamInicial") & " AND CodSubfamilia <= " & ParametroSQL("SubFamFinal") & " AND Codigo_Marca >= " & ParametroSQL("MarcaInicial") & " AND Codigo_Marca <= " & ParametroSQL("MarcaFinal") & " AND Codigo_TipoArticulo >= " & ParametroSQL("TipoInicial") & " AND Codigo_TipoArticulo <= " & ParametroSQL("TipoFinal") & " AND Facturado = 'True'"
        Ta.FillMasivo(ConGes, "*", "VistaConsumosGestion", W, "Articulo", False, True, "")

        ' Point-of-sale lines use a terminal range instead of series, and always filter on Fecha
        ' whatever TipoFecha holds.
        W = "Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND PLU >= " & ParametroSQL("PluInicial") & " AND PLU <= " & ParametroSQL("PluFinal") & " AND CodFamilia >= " & ParametroSQL("FamInicial") & " AND CodFamilia <= " & ParametroSQL("FamFinal") & " AND CodSubfamilia >= " & ParametroSQL("SubFamInicial") & " AND CodSubfamilia <= " & ParametroSQL("SubFamFinal") & " AND Codigo_Marca >= " & ParametroSQL("MarcaInicial") & " AND Codigo_Marca <= " & ParametroSQL("MarcaFinal") & " AND Codigo_TipoArticulo >= " & ParametroSQL("TipoInicial") & " AND Codigo_TipoArticulo <= " & ParametroSQL("TipoFinal")
        Ta.FillMasivo(ConTPV, "*", "VistaConsumosClientesTPV", W, "PLU", False, True, "")

        Dim plu As Decimal
        ' Assigning Nothing to a Decimal gives 0, so plu starts at zero before the first
        ' comparison.
        plu = Nothing
        ' cont is the index of the last filled slot in the parallel arrays. -1 means no article
        ' yet, so the arrays stay unallocated until the first code arrives.
        Dim cont As Integer = -1
        Dim arrPlu() As Decimal
        Dim arrDesc() As String
        Dim arrFam() As Decimal
        Dim arrDescFam() As String
        Dim arrSubFam() As Decimal
        Dim arrDescSubFam() As String
        Dim arrTipo() As Decimal
        Dim arrDescTipo() As String
        Dim arrMarca() As Decimal
        Dim arrDescMarca() As String
        Dim bol As Boolean
        Dim unid_art As Decimal
        Dim tot_art As Decimal
        Dim base_imp As Decimal
        Dim lin_Obj As New CapaUtil.zClsDinero(CapaUtil.zDecimales.TipoRedondeo.CalculoPreciso)
        Dim conta As Integer

        'GESTION
        For Each rowGes In ConGes.Select("", "Articulo")
            ' Rows come sorted by Articulo, so repeated codes are adjacent. Comparing with the
            ' previous code keeps one entry per article, with descriptions taken from its first
            ' row.
            If rowGes.Articulo = plu Then
                Continue For
            Else
                plu = rowGes.Articulo
                cont = cont + 1
                ' The first entry allocates all ten arrays; each later entry grows every array by
                ' one with ReDim Preserve. Keeping the arrays equal in length lets one index refer
                ' to the same article in all of them.
                If cont = 0 Then
                    ReDim arrPlu(0)
                    ReDim arrDesc(0)
                    ReDim arrFam(0)
                    ReDim arrDescFam(0)
                    ReDim arrSubFam(0)
                    ReDim arrDescSubFam(0)
                    ReDim arrTipo(0)
                    ReDim arrDescTipo(0)
                    ReDim arrMarca(0)
                    ReDim arrDescMarca(0)
                Else
                    ReDim Preserve arrPlu(cont)
                    ReDim Preserve arrDesc(cont)
                    ReDim Preserve arrFam(cont)
                    ReDim Preserve arrDescFam(cont)
                    ReDim Preserve arrSubFam(cont)
                    ReDim Preserve arrDescSubFam(cont)
                    ReDim Preserve arrTipo(cont)
                    ReDim Preserve arrDescTipo(cont)
                    ReDim Preserve arrMarca(cont)
                    ReDim Preserve arrDescMarca(cont)
                End If

                arrPlu(cont) = plu
                If Not (rowGes.IsDescripcionNull()) Then
                    arrDesc(cont) = rowGes.Descripcion
                Else
                    arrDesc(cont) = ""
                End If
                arrFam(cont) = rowGes.CodFamilia
                ' Descriptions for family, subfamily, type and brand are looked up once per
                ' article, not once per line.
                arrDescFam(cont) = FamilyLookup.GetDescription(rowGes.CodFamilia)
                arrSubFam(cont) = rowGes.CodSubfamilia
                arrDescSubFam(cont) = SubfamilyLookup.GetDescription(rowGes.CodSubfamilia)
                arrTipo(cont) = rowGes.Codigo_TipoArticulo
                arrDescTipo(cont) = ArticleTypeLookup.GetDescription(rowGes.Codigo_TipoArticulo)
                arrMarca(cont) = rowGes.Codigo_Marca
                arrDescMarca(cont) = BrandNameLookup.GetDescription(rowGes.Codigo_Marca)
            End If
        Next

        'TPV
        bol = False
        For Each rowTPV In ConTPV.Select("", "PLU")
            ' A linear search over every code collected so far, from both sources, skips
            ' point-of-sale codes already listed. Example: management gives 10 and 20 (cont = 1);
            ' point-of-sale rows 20, 30, 30 skip 20, append 30 as index 2, then skip the second
            ' 30.
            For i = 0 To cont Step 1
                bol = False
                If arrPlu(i) = rowTPV.PLU Then
                    bol = True
                    Exit For
                End If
            Next

            If bol Then
                Continue For
            Else
                plu = rowTPV.PLU
                cont = cont + 1
                If cont = 0 Then
                    ReDim arrPlu(0)
                    ReDim arrDesc(0)
                    ReDim arrFam(0)
                    ReDim arrDescFam(0)
                    ReDim arrSubFam(0)
                    ReDim arrDescSubFam(0)
                    ReDim arrTipo(0)
                    ReDim arrDescTipo(0)
                    ReDim arrMarca(0)
                    ReDim arrDescMarca(0)
                Else
                    ReDim Preserve arrPlu(cont)
                    ReDim Preserve arrDesc(cont)
                    ReDim Preserve arrFam(cont)
                    ReDim Preserve arrDescFam(cont)
                    ReDim Preserve arrSubFam(cont)
                    ReDim Preserve arrDescSubFam(cont)
                    ReDim Preserve arrTipo(cont)
                    ReDim Preserve arrDescTipo(cont)
                    ReDim Preserve arrMarca(cont)
                    ReDim Preserve arrDescMarca(cont)
                End If

                arrPlu(cont) = plu
                arrDesc(cont) = rowTPV.Descripcion
                arrFam(cont) = rowTPV.CodFamilia
                arrDescFam(cont) = FamilyLookup.GetDescription(rowTPV.CodFamilia)
                arrSubFam(cont) = rowTPV.CodSubfamilia
                arrDescSubFam(cont) = SubfamilyLookup.GetDescription(rowTPV.CodSubfamilia)
                arrTipo(cont) = rowTPV.Codigo_TipoArticulo
                arrDescTipo(cont) = ArticleTypeLookup.GetDescription(rowTPV.Codigo_TipoArticulo)
                arrMarca(cont) = rowTPV.Codigo_Marca
                arrDescMarca(cont) = BrandNameLookup.GetDescription(rowTPV.Codigo_Marca)
            End If
        Next

        'FICHERO
        unid_art = Nothing
        tot_art = Nothing
        base_imp = Nothing
        conta = -1

        For pos = 0 To cont Step 1

            ' Each article re-scans both tables with a Select on its code. Matching lines from
            ' both sources add to the same units and amount.
            For Each rowGes In ConGes.Select("Articulo = " & arrPlu(pos))
                unid_art = unid_art + rowGes.Unidades
                ' When the sale price includes VAT, lin_Obj splits Total into VAT and surcharge,
                ' and only the remainder is added. For example, if it reports ValorIva 21 and
                ' ValorRE 0 for a Total of 121, 100 is added. Otherwise Total is added as it
                ' stands.
                If rowGes.Iva_Incluidor_Venta Then
                    lin_Obj.Asignar(rowGes.Total, rowGes.Porcen_Iva, True, rowGes.Porcen_Recargo)
                    base_imp = lin_Obj.ValorIva + lin_Obj.ValorRE
                    base_imp = rowGes.Total - base_imp
                    tot_art = tot_art + base_imp
                Else
                    tot_art = tot_art + rowGes.Total
                End If

            Next

            ' Point-of-sale lines contribute their units and their Base column directly, with no
            ' VAT split.
            For Each rowTPV In ConTPV.Select("PLU = " & arrPlu(pos))
                unid_art = unid_art + rowTPV.Unidades
                tot_art = tot_art + rowTPV.Base
            Next

            ' conta numbers the rows from 0. It advances once per article, so it always equals pos
            ' here.
            conta = conta + 1
            ' The row carries the article code, units, net amount and the four group codes with
            ' their descriptions. zSQL.FechaMinima fills the date column; the remaining columns
            ' are left as Nothing or empty strings.
            tI.AddGeneral1Row(conta, zSQL.FechaMinima, arrPlu(pos), unid_art, tot_art, arrFam(pos), arrSubFam(pos), arrTipo(pos), arrMarca(pos), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                    Nothing, Nothing, Nothing, arrDesc(pos), arrDescFam(pos), arrDescSubFam(pos), arrDescTipo(pos), arrDescMarca(pos), "", "", "", "",
                    Nothing, Nothing, Nothing, Nothing, Nothing)
            ' Resetting to Nothing sets both Decimals back to 0 before the next article.
            unid_art = Nothing
            tot_art = Nothing

        Next

        Dim miT As String = ""
        ' Grouping values 1 to 5 each choose a report file, an export name and a translated title.
        ' Any other value leaves miT empty and FicheroCrystal and NombreExportacion with whatever
        ' they already held.
        If ParametroSQL("TipoAgrupación") = "1" Then
            miT = Traducs.Traducs.Traduc(13461)
            FicheroCrystal = "CrVentasDeArticulos.rpt"
            NombreExportacion = "VentasDeArticulos"
        End If

        If ParametroSQL("TipoAgrupación") = "2" Then
            miT = Traducs.Traducs.Traduc(13463)
            FicheroCrystal = "CrVentasDeArticulosFam.rpt"
            NombreExportacion = "VentasDeArticulosFam"
        End If

        If ParametroSQL("TipoAgrupación") = "3" Then
            miT = Traducs.Traducs.Traduc(13464)
            FicheroCrystal = "CrVentasDeArticulosSubFam.rpt"
            NombreExportacion = "VentasDeArticulosSubFam"
        End If

        If ParametroSQL("TipoAgrupación") = "4" Then
            miT = Traducs.Traducs.Traduc(13465)
            FicheroCrystal = "CrVentasDeArticulosArt.rpt"
            NombreExportacion = "VentasDeArticulosArt"
        End If

        If ParametroSQL("TipoAgrupación") = "5" Then
            miT = Traducs.Traducs.Traduc(13466)
            FicheroCrystal = "CrVentasDeArticulosMarca.rpt"
            NombreExportacion = "VentasDeArticulosMarca"
        End If

        ' The title and date-basis description must be set as report parameters before
        ' EnlazarListado hands tI to the report.
        AsignarParametro("v1", miT, True)
        AsignarParametro("DescFec", desc_campo, True)
        EnlazarListado(tI)

    End Sub

End Class
End Class
