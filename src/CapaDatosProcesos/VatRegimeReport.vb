' Produces a VAT summary of sales invoices for a series range and a date range.
' getReembolsosPorIVA reads up to five base and rate slots per invoice header into TaxGroupTotals
' keyed by VAT rate, splitting each slot between the general and the surcharge regime.
' GenerarDatos sorts the groups by rate, pulls the 0% group out as the exempt base, and writes
' header and detail rows for four sections into a ComisionesDataTable bound to the report. Rows of
' each section are told apart by id ranges starting at 1, 101, 201 and 301 and by the last column.
Partial Public Class SalesReports

    Partial Public Class VatRegimeReport
        Inherits ParameterListing

        ''' <summary>
        ''' Totals of one VAT rate: the general regime, the equivalence surcharge regime (RE) and
        ''' both together; Base_Exenta holds the base of the 0% rate.
        ''' </summary>
        Public Class TaxGroupTotals
            Public Porcentaje_IVA As Decimal
            ''' <summary>
            ''' Keeps the last non-zero surcharge rate seen for this VAT rate, so groups whose slots
            ''' use different surcharge rates show only one of them.
            ''' </summary>
            Public Porcentaje_Recargo As Decimal
            Public Base_General As Decimal
            Public Cuota_IVA_General As Decimal
            ''' <summary>
            ''' Never added to, because slots without a surcharge rate carry no surcharge quota
            ''' here; it stays 0.
            ''' </summary>
            Public Cuota_Recargo_General As Decimal
            Public Total_General As Decimal
            Public Base_RE As Decimal
            Public Cuota_IVA_RE As Decimal
            Public Cuota_Recargo_RE As Decimal
            Public Total_RE As Decimal
            ''' <summary>
            ''' The Total fields add both regimes, so Base_Total equals Base_General plus Base_RE.
            ''' </summary>
            Public Base_Total As Decimal
            Public Cuota_IVA_Total As Decimal
            Public Cuota_Recargo_Total As Decimal
            Public Importe_Total As Decimal
            ''' <summary>
            ''' Filled only in the group whose VAT rate is 0, with the base of both regimes.
            ''' </summary>
            Public Base_Exenta As Decimal
        End Class

        ''' <summary>
        ''' Adds up the sales invoices of the series and date range per VAT rate. A slot with a
        ''' surcharge rate counts in the RE regime, any other in the general one.
        ''' </summary>
        Private Sub getReembolsosPorIVA(ByVal Grupos As Dictionary(Of Decimal, TaxGroupTotals), ByVal SerieInicial As String, ByVal SerieFinal As String, ByVal FechaInicial As Date, ByVal FechaFinal As Date)
            Dim Facturas As New DataTable
            Ta.FillConParametros(Facturas, "*", "FacturasVenta_Cabecera", "Serie >= @SerieInicial AND Serie <= @SerieFinal AND Fecha_Factura >= @FechaInicial AND Fecha_Factura <= @FechaFinal",
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@SerieInicial", SerieInicial), New SqlClient.SqlParameter("@SerieFinal", SerieFinal),
                                                                           New SqlClient.SqlParameter("@FechaInicial", FechaInicial), New SqlClient.SqlParameter("@FechaFinal", FechaFinal)})
            For Each Factura As DataRow In Facturas.Rows
                ' Each header holds up to five tax slots, suffixed 1 to 5 in the column names.
                For n As Integer = 1 To 5
                    Dim Base As Decimal = Valor(Factura, "Base" & n)
                    ' Slots with a zero base are skipped, so they create no group even when they
                    ' have a rate.
                    If Base = 0 Then Continue For
                    Dim Iva As Decimal = Valor(Factura, "Porcen_Iva" & n)
                    Dim Cuota As Decimal = Valor(Factura, "Impor_Iva" & n)
                    Dim Recargo As Decimal = Valor(Factura, "Porcen_Rec" & n)
                    Dim CuotaRecargo As Decimal = Valor(Factura, "Impor_Rec" & n)
                    Dim Grupo As TaxGroupTotals = Nothing
                    ' Groups are keyed by VAT rate alone, so a 21% slot with a surcharge and a 21%
                    ' slot without one land in the same group, the first in the RE fields and the
                    ' second in the general fields.
                    If Not Grupos.TryGetValue(Iva, Grupo) Then
                        Grupo = New TaxGroupTotals
                        Grupo.Porcentaje_IVA = Iva
                        Grupos.Add(Iva, Grupo)
                    End If
                    ' A non-zero surcharge rate decides the regime; for example base 100, VAT 21,
                    ' surcharge 5.2 adds 126.2 to Total_RE, while base 100 and VAT 21 alone adds
                    ' 121 to Total_General.
                    If Recargo <> 0 Then
                        Grupo.Porcentaje_Recargo = Recargo
                        Grupo.Base_RE += Base
                        Grupo.Cuota_IVA_RE += Cuota
                        Grupo.Cuota_Recargo_RE += CuotaRecargo
                        Grupo.Total_RE += Base + Cuota + CuotaRecargo
                    Else
                        Grupo.Base_General += Base
                        Grupo.Cuota_IVA_General += Cuota
                        Grupo.Total_General += Base + Cuota
                    End If
                    Grupo.Base_Total += Base
                    Grupo.Cuota_IVA_Total += Cuota
                    Grupo.Cuota_Recargo_Total += CuotaRecargo
                    Grupo.Importe_Total += Base + Cuota + CuotaRecargo
                    If Iva = 0 Then Grupo.Base_Exenta += Base
                Next
            Next
        End Sub

        Private Shared Function Valor(ByVal Fila As DataRow, ByVal Columna As String) As Decimal
            ' A missing column or a DBNull value reads as 0, so a slot column absent from the
            ' table behaves like an empty slot.
            If Not Fila.Table.Columns.Contains(Columna) OrElse IsDBNull(Fila(Columna)) Then Return 0
            Return CDec(Fila(Columna))
        End Function

        Protected Overrides Sub GenerarDatos()

            Dim fechaInicial As Date
            Dim fechaFinal As Date
            Dim serieInicial As String
            Dim serieFinal As String

            Dim Importe_BaseImponible_0_Recargo_EQ_0 As Decimal
            Dim tabla_amortizacion_IVA_Recargo As New CapaDatosProcesos.DsInformes.ComisionesDataTable

            fechaInicial = ParametroDate("FechaInicial")
            fechaFinal = ParametroDate("FechaFinal")
            serieInicial = ParametroStr("SerieInicial")
            serieFinal = ParametroStr("SerieFinal")

            Dim lst_Reembolsos_Por_IVA As New Dictionary(Of Decimal, TaxGroupTotals)
            getReembolsosPorIVA(lst_Reembolsos_Por_IVA, serieInicial, serieFinal, fechaInicial, fechaFinal)

            ' Groups are ordered by ascending VAT rate so that a 0% group, when present and no
            ' rate is negative, comes first.
            Dim ReembolsosAgrupados As List(Of TaxGroupTotals) = (From kvp In lst_Reembolsos_Por_IVA Order By kvp.Key Select kvp.Value).ToList
            If ReembolsosAgrupados.Count > 0 Then
                ' The 0% group is taken out of the rate list and its base is kept only as the
                ' exempt amount, so it gets no rows of its own in the general, RE or total
                ' sections.
                If ReembolsosAgrupados(0).Porcentaje_IVA = 0 Then
                    Importe_BaseImponible_0_Recargo_EQ_0 = ReembolsosAgrupados(0).Base_Exenta
                    ReembolsosAgrupados.RemoveAt(0)
                End If
            End If
            Dim iEntrada As Integer
            Dim aux(7) As Decimal
            Dim contador As Integer = 0
            ' Each section numbers its rows from its own base, so ids from different sections
            ' don't collide as long as a section has fewer than 99 rate rows.
            Dim id_CaracteresMix As Integer = 100
            Dim id_CaracteresCom1 As Integer = 200
            Dim id_CaracteresCom2 As Integer = 300

            contador += 1
            ' Header rows pass 1 in the second-to-last column and detail rows pass 0; the last
            ' column names the section, from 1 to 4.
            tabla_amortizacion_IVA_Recargo.AddComisionesRow(contador, 0, "Operaciones en Régimen General", "", 0, 0, "", 0, 0, 0, 1, 1)

            id_CaracteresMix += 1
            tabla_amortizacion_IVA_Recargo.AddComisionesRow(id_CaracteresMix, 0, "Operaciones en Recargo de Equivalencia o Régimen Simplificado", "", 0, 0, "", 0, 0, 0, 1, 2)

            id_CaracteresCom1 += 1
            tabla_amortizacion_IVA_Recargo.AddComisionesRow(id_CaracteresCom1, 0, "Operaciones Exentas", "", 0, 0, "", 0, 0, 0, 1, 3)

            id_CaracteresCom2 += 1
            tabla_amortizacion_IVA_Recargo.AddComisionesRow(id_CaracteresCom2, 0, "Total Agrupado", "", 0, 0, "", 0, 0, 0, 1, 4)

            ' Each VAT rate adds one row to the general section, one to the RE section and one to
            ' the total section, but none to the exempt section.
            For iEntrada = 0 To ReembolsosAgrupados.Count - 1
                aux(1) = ReembolsosAgrupados(iEntrada).Porcentaje_IVA
                aux(2) = ReembolsosAgrupados(iEntrada).Base_General
                aux(3) = ReembolsosAgrupados(iEntrada).Cuota_IVA_General
                aux(4) = ReembolsosAgrupados(iEntrada).Total_General
                aux(5) = ReembolsosAgrupados(iEntrada).Porcentaje_Recargo
                aux(6) = ReembolsosAgrupados(iEntrada).Cuota_Recargo_General

                contador += 1
                ' For a 21% group with general base 100 and quota 21, this row shows rate 21, base
                ' 100, quota 21 and total 121.
                tabla_amortizacion_IVA_Recargo.AddComisionesRow(contador, aux(1), "", "", aux(2), aux(3), "", aux(4), aux(5), aux(6), 0, 1)

                aux(1) = ReembolsosAgrupados(iEntrada).Porcentaje_IVA
                aux(2) = ReembolsosAgrupados(iEntrada).Base_RE
                aux(3) = ReembolsosAgrupados(iEntrada).Cuota_IVA_RE
                aux(4) = ReembolsosAgrupados(iEntrada).Total_RE
                aux(5) = ReembolsosAgrupados(iEntrada).Porcentaje_Recargo
                aux(6) = ReembolsosAgrupados(iEntrada).Cuota_Recargo_RE
                id_CaracteresMix += 1
                tabla_amortizacion_IVA_Recargo.AddComisionesRow(id_CaracteresMix, aux(1), "", "", aux(2), aux(3), "", aux(4), aux(5), aux(6), 0, 2)

                aux(1) = ReembolsosAgrupados(iEntrada).Porcentaje_IVA
                aux(2) = ReembolsosAgrupados(iEntrada).Base_Total
                aux(3) = ReembolsosAgrupados(iEntrada).Cuota_IVA_Total
                aux(4) = ReembolsosAgrupados(iEntrada).Importe_Total
                aux(5) = ReembolsosAgrupados(iEntrada).Porcentaje_Recargo
                aux(6) = ReembolsosAgrupados(iEntrada).Cuota_Recargo_Total
                id_CaracteresCom2 += 1
                tabla_amortizacion_IVA_Recargo.AddComisionesRow(id_CaracteresCom2, aux(1), "", "", aux(2), aux(3), "", aux(4), aux(5), aux(6), 0, 4)
            Next

            ' The exempt row has no VAT or surcharge, so its total equals its base.
            aux(1) = 0
            aux(2) = Importe_BaseImponible_0_Recargo_EQ_0
            aux(3) = 0
            aux(4) = Importe_BaseImponible_0_Recargo_EQ_0

            id_CaracteresCom1 += 1
            tabla_amortizacion_IVA_Recargo.AddComisionesRow(id_CaracteresCom1, aux(1), "", "", aux(2), aux(3), "", aux(4), 0, 0, 0, 3)
            aux(1) = 0
            aux(2) = Importe_BaseImponible_0_Recargo_EQ_0
            aux(3) = 0
            aux(4) = Importe_BaseImponible_0_Recargo_EQ_0

            ' The exempt row of the total section gets id 299, below the section header's 301 and
            ' apart from the rate rows numbered from 302.
            id_CaracteresCom2 = 299
            tabla_amortizacion_IVA_Recargo.AddComisionesRow(id_CaracteresCom2, aux(1), "", "", aux(2), aux(3), "", aux(4), 0, 0, 0, 4)

            ' All added rows are marked as unchanged before the table is bound.
            tabla_amortizacion_IVA_Recargo.AcceptChanges()

            EnlazarListado(tabla_amortizacion_IVA_Recargo)
        End Sub

    End Class

End Class
