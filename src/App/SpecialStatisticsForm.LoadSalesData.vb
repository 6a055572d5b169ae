' Builds a sales statistic in three levels, brand, subfamily and article, for the brand code range
' and date range chosen on the form. LoadSalesData reads the matching document lines once into a
' local table. From that table it adds the brand rows, then the subfamily rows numbered by a
' running Linea, then one row per article with its units, sales amount, PMC and UPC costs and
' benefits. Article totals are summed into arrays indexed by Linea, copied onto the subfamily rows
' and then rolled up into each brand. The work runs between IniProceso and FinProceso, and
' RellenaTablas must empty the dataset first because every level is only appended to.
Imports CapaDatos

Partial Public Class SpecialStatisticsForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region "Procesar"
    ''' <summary>
    ''' Fills DtMarca1, DtSubFamilia1 and DtArticulos1 in that order; the article pass needs the
    ''' Linea numbers from the subfamily pass, and the brand totals need the finished subfamily
    ''' rows.
    ''' </summary>
    Private Sub LoadSalesData()
        Dim DtV As New DsEstadisticaEspecial.DtVentasDataTable
        Dim FilaV As DsEstadisticaEspecial.DtVentasRow
        Dim TaV As New CapaUtil.zTableAdapter
        Dim CamposV As String
        Dim Tablas As String
        Dim Condiciones As String

        IniProceso()
        'Rellenando las Tablas
        If Not RellenaTablas() Then
            ' RellenaTablas has already reset the cursor when it fails, so leaving here does not
            ' leave the wait cursor on.
            CapaUtil.zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(4124), MessageBoxIcon.Warning, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
            Exit Sub
        End If

        ' Both bounds are inclusive in the condition below; a From value above the To value
        ' matches no lines and leaves all three tables empty.
        Dim MarcaDesde, MarcaHasta As Decimal
        MarcaDesde = NumericEditor1.ValueDecimal
        MarcaHasta = NumericEditor2.ValueDecimal

        'Sentencia SQL
        CamposV = "dbo.Documentos_Lineas.PLU, dbo.Documentos_Lineas.Descripcion, dbo.Articulos.Codigo_Marca, dbo.Marcas.Descripcion AS DescMarca, dbo.Articulos.CodSubfamilia, dbo.SubFamilias.Descripcion AS DescSubFam, " & _
                  "dbo.Documentos_Lineas.Unidades, dbo.Documentos_Lineas.Total_Real_Linea AS Total_Con_Rec_Dto, dbo.Articulos.PMC, dbo.Articulos.UPC, dbo.Documentos_Lineas.Fecha"
        ' Documentos_Lineas is the outermost right side of the joins; when a Marcas or SubFamilias
        ' row is missing, its description comes back null, and the loops below replace it with
        ' placeholder text.
        Tablas = "dbo.SubFamilias RIGHT OUTER JOIN dbo.Articulos ON dbo.SubFamilias.Codigo = dbo.Articulos.CodSubfamilia LEFT OUTER JOIN dbo.Marcas ON " & _
                        "dbo.Articulos.Codigo_Marca = dbo.Marcas.Codigo RIGHT OUTER JOIN dbo.Documentos_Lineas ON dbo.Articulos.Codigo = dbo.Documentos_Lineas.PLU"
        Condiciones = "(dbo.Articulos.Codigo_Marca >= " & MarcaDesde & " AND dbo.Articulos.Codigo_Marca <= " & MarcaHasta & ") AND " & CapaUtil.zSQL.FechaEntre("Fecha", CDate(FechaInicial.Value), CDate(DateEditor1.Value))
        ' DtV holds every selected line, and all later passes filter and sort this local table
        ' instead of querying again.
        TaV.Fill(DtV, CamposV, Tablas, Condiciones, "", False, True, "")

        'Recorrer las Marcas
        Dim DescMarcaQuery As String
        Dim FilaM As DsEstadisticaEspecial.DtVentasRow
        Dim SubFamAnte As Decimal
        Dim FilaSF As DsEstadisticaEspecial.DtSubFamilia1Row
        Dim NumLineaSF As Decimal
        Dim MarcaAnte As Decimal

        'Inicializar Variables
        NumLineaSF = 0
        ' A previous brand of -1 makes the first row start a new brand, unless a brand code is
        ' itself -1.
        MarcaAnte = -1

        ' Sorting by Codigo_Marca keeps equal codes together, so comparing with the previous code
        ' visits each brand once; codes 1, 1, 3 give two brand rows.
        For Each FilaM In DtV.Select("", "Codigo_Marca")
            If FilaM.Codigo_Marca = MarcaAnte Then Continue For
            ' The brand row is created with all totals at zero; they are summed in at the end from
            ' its subfamily rows.
            If FilaM.IsDescMarcaNull Then DescMarcaQuery = "Marca Inexistente" Else DescMarcaQuery = FilaM.DescMarca
            'Creamos la Fila Marca
            SpecialStatisticsDataSet.DtMarca1.AddDtMarca1Row(FilaM.Codigo_Marca, DescMarcaQuery, 0, 0, 0, 0, 0, 0, 0, 0)
            MarcaAnte = FilaM.Codigo_Marca

            'Recorremos las subfamilias de dicha Marca
            SubFamAnte = -1
            ' SubFamAnte is reset for each brand, so a subfamily sold under two brands gets one
            ' row under each, each with its own Linea.
            For Each FilaV In DtV.Select("Codigo_Marca=" & MarcaAnte, "CodSubfamilia")
                If FilaV.CodSubfamilia = SubFamAnte Then Continue For
                'Cargamos la Tabla con las Subfamilias de la marca
                NumLineaSF += 1
                FilaSF = SpecialStatisticsDataSet.DtSubFamilia1.NewDtSubFamilia1Row
                FilaSF.Marca = FilaV.Codigo_Marca
                ' Linea counts from 1 across all brands, so it is unique in DtSubFamilia1; brand 1
                ' with subfamilies 10 and 20 and brand 3 with subfamily 10 give Lineas 1, 2 and 3.
                FilaSF.Linea = NumLineaSF
                FilaSF.SubFamilia = FilaV.CodSubfamilia
                If FilaV.IsDescSubFamNull Then FilaSF.Descripcion = "SubFamilia Inexistente" Else FilaSF.Descripcion = FilaV.DescSubFam
                ' These zeros are overwritten later from the arrays indexed by Linea.
                FilaSF.UniVenta_SubFam = 0
                FilaSF.ImpVenta_SubFam = 0
                FilaSF.UPC_SubFam = 0
                FilaSF.PMC_SubFam = 0
                FilaSF.PorcenBenefPMC_SubFam = 0
                FilaSF.ImpBenefPMC_SubFam = 0
                FilaSF.PorcenBenefUPC_SubFam = 0
                FilaSF.ImpBenefUPC_SubFam = 0
                SpecialStatisticsDataSet.DtSubFamilia1.AddDtSubFamilia1Row(FilaSF)

                SubFamAnte = FilaV.CodSubfamilia
            Next
        Next

        'Cargando los datos de las Ventas
        Dim ArticuloPlu() As Decimal
        Dim DescriArti() As String
        Dim Producto As Decimal
        Dim FilaArti As DsEstadisticaEspecial.DtArticulos1Row
        Dim NumProducto As Integer
        Dim UniVentaArticulo As Decimal
        Dim ImpVentaArticulo As Decimal
        Dim UPCArticulo As Decimal
        Dim PMCArticulo As Decimal
        Dim PrecioConIva As Decimal
        Dim UniVentaSF() As Decimal
        Dim ImpVentaSF() As Decimal
        Dim UPCSF() As Decimal
        Dim PMCSF() As Decimal
        Dim Dinero As CapaUtil.zClsDinero
        Dim MarcaArti As Decimal
        Dim SubFamArti As Decimal

        'Inicializar las Variables
        NumProducto = -1
        ' Producto starting at -1 makes the first PLU start a new entry; NumProducto ends as the
        ' last index, or stays -1 when DtV is empty, which skips the article loop.
        Producto = -1

        ' In PLU order equal PLUs are adjacent, so each distinct PLU is stored once, with the
        ' description of its first line in that order.
        For Each FilaV In DtV.Select("", "PLU")
            If FilaV.PLU <> Producto Then
                Producto = FilaV.PLU
                NumProducto += 1
                ' The first entry allocates one-element arrays; each later entry grows them by one
                ' while keeping the earlier entries.
                If NumProducto = 0 Then
                    ReDim ArticuloPlu(0)
                    ReDim DescriArti(0)
                Else
                    ReDim Preserve ArticuloPlu(NumProducto)
                    ReDim Preserve DescriArti(NumProducto)
                End If
                ArticuloPlu(NumProducto) = Producto
                DescriArti(NumProducto) = FilaV.Descripcion
            End If
        Next

        Dim SubLineaArti As Decimal
        Dim DeleteFamilias As Boolean
        Dim BenEuroUPC_Art As Decimal
        Dim BenEuroPMC_Art As Decimal
        Dim PorcenBenefUPC_Art As Decimal
        Dim PorcenBenefPMC_Art As Decimal
        Dim NumLineaFApt As Decimal
        Dim FApt As DsEstadisticaEspecial.DtSubFamilia1Row
        ' SubLineaArti is never reset, so article rows are numbered 1, 2, 3 through the whole
        ' listing rather than within each subfamily.
        SubLineaArti = 0
        ' Subfamily totals are indexed by the Linea of the brand's subfamily row, so the same
        ' subfamily under two brands keeps two totals.
        ReDim UniVentaSF(NumLineaSF)
        ' The arrays are sized NumLineaSF + 1 so that index NumLineaSF is valid; index 0 stays
        ' unused because Linea starts at 1.
        ReDim ImpVentaSF(NumLineaSF)
        ReDim UPCSF(NumLineaSF)
        ReDim PMCSF(NumLineaSF)
        ' Dinero applies the VentasParaTotal rounding to the prices converted in the article loop.
        Dinero = New CapaUtil.zClsDinero(CapaUtil.zDecimales.TipoRedondeo.VentasParaTotal)

        'Rellenar las SubLineas de Articulos
        For I = 0 To NumProducto
            ' Sums every line of the PLU; the four accumulators start at zero and are reset at the
            ' bottom of each product.
            For Each FilaV In DtV.Select("PLU = " & ArticuloPlu(I))
                UniVentaArticulo += FilaV.Unidades
                ImpVentaArticulo += FilaV.Total_Con_Rec_Dto
                'CalcularUPC
                Dinero.Asignar(FilaV.UPC, 21, False, 0)
                ' The cost of each line is the ValorConIva price times the line's units; 3 units
                ' at a converted price of 2.50 add 7.50.
                PrecioConIva = Dinero.ValorConIva
                UPCArticulo += PrecioConIva * FilaV.Unidades
                'CalcularPMC
                Dinero.Asignar(FilaV.PMC, 21, False, 0)
                PrecioConIva = Dinero.ValorConIva
                PMCArticulo += PrecioConIva * FilaV.Unidades
                ' Brand and subfamily are taken from the last line selected for the PLU.
                MarcaArti = FilaV.Codigo_Marca
                SubFamArti = FilaV.CodSubfamilia
                ' Records that the PLU had at least one line, so an article row is written for it.
                DeleteFamilias = True
            Next
            If DeleteFamilias Then
                'Recorremos las Subfamilias de la Marca
                For Each FApt In SpecialStatisticsDataSet.DtSubFamilia1.Select("Marca = " & MarcaArti)
                    If FApt.SubFamilia = SubFamArti Then NumLineaFApt = FApt.Linea
                Next

                ' Benefit is sales minus cost: sales of 200 with a PMC cost of 150 give a benefit
                ' of 50, which is 25 percent.
                BenEuroPMC_Art = ImpVentaArticulo - PMCArticulo
                ' The percentage is zero when sales are zero, which avoids division by zero.
                If ImpVentaArticulo <> 0 Then PorcenBenefPMC_Art = (BenEuroPMC_Art / ImpVentaArticulo) * 100 Else PorcenBenefPMC_Art = 0
                BenEuroUPC_Art = ImpVentaArticulo - UPCArticulo
                If ImpVentaArticulo <> 0 Then PorcenBenefUPC_Art = (BenEuroUPC_Art / ImpVentaArticulo) * 100 Else PorcenBenefUPC_Art = 0

                SubLineaArti += 1

                FilaArti = SpecialStatisticsDataSet.DtArticulos1.NewDtArticulos1Row
                FilaArti.Marca = MarcaArti
                FilaArti.Linea = NumLineaFApt
                FilaArti.SubFamilia = SubFamArti
                FilaArti.SubLinea = SubLineaArti
                FilaArti.Articulo = ArticuloPlu(I)
                FilaArti.Descripcion = DescriArti(I)
                FilaArti.UniVenta_Articulo = UniVentaArticulo
                FilaArti.ImpVenta_Articulo = ImpVentaArticulo
                FilaArti.UPC_Articulo = UPCArticulo
                FilaArti.PMC_Articulo = PMCArticulo
                FilaArti.PorcenBenefUPC_Articulo = PorcenBenefUPC_Art
                FilaArti.ImpBenefUPC_Articulo = BenEuroUPC_Art
                FilaArti.PorcenBenefPMC_Articulo = PorcenBenefPMC_Art
                FilaArti.ImpBenefPMC_Articulo = BenEuroPMC_Art
                SpecialStatisticsDataSet.DtArticulos1.AddDtArticulos1Row(FilaArti)
                ' Cleared so that the next product writes a row only when its own lines set the
                ' flag again.
                DeleteFamilias = False

                'Acumulando los Datos de las SubFamilias
                UniVentaSF(NumLineaFApt) += UniVentaArticulo
                ' Adds the article to its subfamily total by Linea; two articles of 5 and 7 units
                ' on Linea 2 leave UniVentaSF(2) at 12.
                ImpVentaSF(NumLineaFApt) += ImpVentaArticulo
                UPCSF(NumLineaFApt) += UPCArticulo
                PMCSF(NumLineaFApt) += PMCArticulo
            End If

            'Inicializar Variables
            UniVentaArticulo = 0
            ImpVentaArticulo = 0
            UPCArticulo = 0
            PMCArticulo = 0
        Next

        'Totales de las SubFamilias, y de las Marcas con los de sus SubFamilias
        For Each FApt In SpecialStatisticsDataSet.DtSubFamilia1
            ' Each subfamily row reads its totals at its own Linea; when sales are zero, the
            ' percentages keep the zero set when the row was created.
            FApt.UniVenta_SubFam = UniVentaSF(FApt.Linea)
            FApt.ImpVenta_SubFam = ImpVentaSF(FApt.Linea)
            FApt.UPC_SubFam = UPCSF(FApt.Linea)
            FApt.PMC_SubFam = PMCSF(FApt.Linea)
            FApt.ImpBenefPMC_SubFam = FApt.ImpVenta_SubFam - FApt.PMC_SubFam
            If FApt.ImpVenta_SubFam <> 0 Then FApt.PorcenBenefPMC_SubFam = (FApt.ImpBenefPMC_SubFam / FApt.ImpVenta_SubFam) * 100
            FApt.ImpBenefUPC_SubFam = FApt.ImpVenta_SubFam - FApt.UPC_SubFam
            If FApt.ImpVenta_SubFam <> 0 Then FApt.PorcenBenefUPC_SubFam = (FApt.ImpBenefUPC_SubFam / FApt.ImpVenta_SubFam) * 100
        Next
        For Each FilaMarca As DsEstadisticaEspecial.DtMarca1Row In SpecialStatisticsDataSet.DtMarca1
            ' GetDtSubFamilia1Rows returns the subfamily rows linked to this brand through the
            ' typed dataset relation, and their totals are added onto the zeros the brand row
            ' started with.
            For Each FApt In FilaMarca.GetDtSubFamilia1Rows()
                FilaMarca.UniVenta_Marca += FApt.UniVenta_SubFam
                FilaMarca.ImpVenta_Marca += FApt.ImpVenta_SubFam
                FilaMarca.UPC_Marca += FApt.UPC_SubFam
                FilaMarca.PMC_Marca += FApt.PMC_SubFam
            Next
            FilaMarca.ImpBenefPMC_Marca = FilaMarca.ImpVenta_Marca - FilaMarca.PMC_Marca
            If FilaMarca.ImpVenta_Marca <> 0 Then FilaMarca.PorcenBenefPMC_Marca = (FilaMarca.ImpBenefPMC_Marca / FilaMarca.ImpVenta_Marca) * 100
            FilaMarca.ImpBenefUPC_Marca = FilaMarca.ImpVenta_Marca - FilaMarca.UPC_Marca
            If FilaMarca.ImpVenta_Marca <> 0 Then FilaMarca.PorcenBenefUPC_Marca = (FilaMarca.ImpBenefUPC_Marca / FilaMarca.ImpVenta_Marca) * 100
        Next

        'Volcando los datos
        SpecialStatisticsDataSet.DtMarca1.AcceptChanges()
        ' AcceptChanges marks the appended rows as unchanged once all totals are final.
        SpecialStatisticsDataSet.DtSubFamilia1.AcceptChanges()
        SpecialStatisticsDataSet.DtArticulos1.AcceptChanges()
        FinProceso()
    End Sub
#End Region

#Region "Pasos del listado"
    ''' <summary>
    ''' Start of a listing: wait cursor while its queries run.
    ''' </summary>
    Private Sub IniProceso()
        Me.Cursor = Cursors.WaitCursor
    End Sub

    ''' <summary>
    ''' Empties the listing tables before they are filled again; False when they cannot be emptied.
    ''' </summary>
    Private Function RellenaTablas() As Boolean
        Try
            ' Clear empties every table of the dataset, which matters because LoadSalesData only
            ' appends rows.
            SpecialStatisticsDataSet.Clear()
            Return True
        Catch ex As Exception
            ' The cursor is reset here because the caller exits without reaching FinProceso.
            Me.Cursor = Cursors.Default
            Return False
        End Try
    End Function

    ''' <summary>
    ''' End of a listing: the grids take their bands' layout back; normal cursor.
    ''' </summary>
    Private Sub FinProceso()
        ' Runs after the tables are filled, so the grid layouts are applied to the new rows.
        ConfigureGridLayouts()
        Me.Cursor = Cursors.Default
    End Sub
#End Region

End Class
