' Builds two reports nested in SalesReports; each derives from ParameterListing and overrides
' GenerarDatos. The first report loads delivery-note lines with their item type and header
' customer, sorts them by customer and adds line totals into buckets by year and item type. It
' writes one row for each customer whose grand total is positive. The second report lists
' terminals from the day's cash-register records, totals the day's documents into two groups of
' Salon values and splits their payments by payment method. Both reports then set their parameters
' and bind the finished table with EnlazarListado.
Imports System.Data.SqlClient
Imports CapaUtil
Imports CapaUtil.zClsString
Imports CapaUtil.zSQL
Imports CapaUtil.zClsDataTable
Imports CapaUtil.zClsListado
Imports CapaUtil.ModuloTiempo
Imports System.Data.OleDb
Imports CapaDatos.DsDocumentos

Partial Public Class SalesReports
    ''' <summary>
    ''' Reports sales for each customer over six fixed years, with each year split into item types 1
    ''' to 4.
    ''' </summary>
    Public Class CustomerYearlySalesReport
        Inherits ParameterListing
        Protected Overrides Sub GenerarDatos()
            Dim dt As New CapaDatosProcesos.DsEspecialDos.DtAlba1DataTable
            Dim dt2 As CapaDatosProcesos.DsEspecialDos.DtAlba1Row

            ' The range is fixed in code rather than read from parameters, and its years must
            ' match the six Case branches below.
            Dim xFechaIni As Date = "01/01/2018"
            Dim xFechaFin As Date = "31/12/2023"
            Dim xsql As String
            ' The series bounds come from the report's SerieInicial and SerieFinal parameters, and
            ' the dates come from the fixed range above.
            xsql = "AlbaranesVenta_Lineas.Serie >= " & ParametroSQL("SerieInicial") & " AND AlbaranesVenta_Lineas.Serie <= " & ParametroSQL("SerieFinal") & " AND " & zSQL.FechaEntre("AlbaranesVenta_Lineas.Fecha", xFechaIni, xFechaFin)
            ' Lines whose item type is 0 or negative are excluded, so bucket index 0 is never
            ' filled and only indices 1 to 4 are written to the output.
            xsql &= " AND dbo.Articulos.Codigo_TipoArticulo >0"
            Dim xFrom As String = "dbo.AlbaranesVenta_Lineas INNER JOIN dbo.Articulos ON dbo.AlbaranesVenta_Lineas.Articulo = dbo.Articulos.Codigo INNER JOIN dbo.AlbaranesVenta_Cabecera ON dbo.AlbaranesVenta_Lineas.Serie = dbo.AlbaranesVenta_Cabecera.Serie AND dbo.AlbaranesVenta_Lineas.Num_Albaran = dbo.AlbaranesVenta_Cabecera.Num_Albaran"
            ' CP_Cliente is aliased as Nombre_Cliente so that it fills the typed row's
            ' Nombre_Cliente column.
            Dim xSelect As String = "dbo.AlbaranesVenta_Lineas.Serie, dbo.AlbaranesVenta_Lineas.Articulo, dbo.AlbaranesVenta_Lineas.Descripcion, dbo.AlbaranesVenta_Lineas.Unidades, dbo.AlbaranesVenta_Lineas.Total, dbo.AlbaranesVenta_Lineas.Porcen_Iva, dbo.Articulos.Codigo_TipoArticulo, dbo.AlbaranesVenta_Lineas.Fecha, dbo.AlbaranesVenta_Cabecera.Facturado, dbo.AlbaranesVenta_Cabecera.Codigo_Cliente, dbo.AlbaranesVenta_Cabecera.CP_Cliente as Nombre_Cliente"

            Ta.FillMasivo(dt, xSelect, xFrom, xsql, "", False, True, "")

            Dim xTotales(4) As Decimal
            ' xFactu1 to xFactu6 hold the years 2018 to 2023 in that order, and each is indexed by
            ' item type.
            Dim xFactu1(4) As Decimal
            Dim xFactu2(4) As Decimal
            Dim xFactu3(4) As Decimal
            Dim xFactu4(4) As Decimal
            Dim xFactu5(4) As Decimal
            Dim xFactu6(4) As Decimal
            ' A value of 0 means no customer has been read yet, which stops a flush from running
            ' on the first row.
            Dim xCliente As Decimal = 0
            Dim xNombre_cliente As String = ""
            Dim xTotalesCliente As Decimal

            Dim dtFinal As New CapaDatosProcesos.DsEspecialDos.DtFinalAlba1DataTable

            Dim xFiltro As String = ""
            ' Sorting by customer puts each customer's lines next to each other, which the
            ' control-break logic below needs.
            For Each dr As CapaDatosProcesos.DsEspecialDos.DtAlba1Row In dt.Select(xFiltro, "Codigo_Cliente")

                ' A change of customer means the previous customer's lines are complete, so their
                ' buckets are totalled and written out before the new row is added.
                If xCliente > 0 And dr.Codigo_Cliente <> xCliente Then

                    ' Adds all 24 buckets, six years by four item types, into one grand total for
                    ' the customer.
                    xTotalesCliente += xFactu1(1) : xTotalesCliente += xFactu2(1) : xTotalesCliente += xFactu3(1) : xTotalesCliente += xFactu4(1) : xTotalesCliente += xFactu5(1) : xTotalesCliente += xFactu6(1)
                    xTotalesCliente += xFactu1(2) : xTotalesCliente += xFactu2(2) : xTotalesCliente += xFactu3(2) : xTotalesCliente += xFactu4(2) : xTotalesCliente += xFactu5(2) : xTotalesCliente += xFactu6(2)
                    xTotalesCliente += xFactu1(3) : xTotalesCliente += xFactu2(3) : xTotalesCliente += xFactu3(3) : xTotalesCliente += xFactu4(3) : xTotalesCliente += xFactu5(3) : xTotalesCliente += xFactu6(3)
                    xTotalesCliente += xFactu1(4) : xTotalesCliente += xFactu2(4) : xTotalesCliente += xFactu3(4) : xTotalesCliente += xFactu4(4) : xTotalesCliente += xFactu5(4) : xTotalesCliente += xFactu6(4)

                    ' Only a positive total produces a row. For example, a sale of 100 and a
                    ' return of -100 give 0, so that customer is left out.
                    If xTotalesCliente > 0 Then
                        ' FechaMinima fills the date column. The argument order is year 1 types 1
                        ' to 4, then customer code and name, then years 2 to 6.
                        dtFinal.AddDtFinalAlba1Row(zSQL.FechaMinima, xFactu1(1), xFactu1(2), xFactu1(3), xFactu1(4), xCliente, xNombre_cliente, xFactu2(1), xFactu2(2), xFactu2(3), xFactu2(4), xFactu3(1), xFactu3(2), xFactu3(3), xFactu3(4), xFactu4(1), xFactu4(2), xFactu4(3), xFactu4(4), xFactu5(1), xFactu5(2), xFactu5(3), xFactu5(4), xFactu6(1), xFactu6(2), xFactu6(3), xFactu6(4))
                    End If
                    ' All buckets are reset here. Without the reset, one customer's amounts would
                    ' carry over into the next customer's row.
                    xTotalesCliente = 0
                    xFactu1(1) = 0 : xFactu2(1) = 0 : xFactu3(1) = 0 : xFactu4(1) = 0 : xFactu5(1) = 0 : xFactu6(1) = 0
                    xFactu1(2) = 0 : xFactu2(2) = 0 : xFactu3(2) = 0 : xFactu4(2) = 0 : xFactu5(2) = 0 : xFactu6(2) = 0
                    xFactu1(3) = 0 : xFactu2(3) = 0 : xFactu3(3) = 0 : xFactu4(3) = 0 : xFactu5(3) = 0 : xFactu6(3) = 0
                    xFactu1(4) = 0 : xFactu2(4) = 0 : xFactu3(4) = 0 : xFactu4(4) = 0 : xFactu5(4) = 0 : xFactu6(4) = 0
                End If
                xCliente = dr.Codigo_Cliente
                ' The name is taken from the latest line read, so the flushed row shows the name
                ' from the customer's last line.
                xNombre_cliente = dr.Nombre_Cliente
                ' Years outside 2018 to 2023 match no branch and are dropped.
                Select Case dr.Fecha.Year
                    Case 2018
                        xFactu1(CInt(dr.Codigo_TipoArticulo)) += dr.Total
                    Case 2019
                        xFactu2(CInt(dr.Codigo_TipoArticulo)) += dr.Total
                    Case 2020
                        xFactu3(CInt(dr.Codigo_TipoArticulo)) += dr.Total
                    Case 2021
                        xFactu4(CInt(dr.Codigo_TipoArticulo)) += dr.Total
                    Case 2022
                        xFactu5(CInt(dr.Codigo_TipoArticulo)) += dr.Total
                    Case 2023
                        xFactu6(CInt(dr.Codigo_TipoArticulo)) += dr.Total
                End Select
            Next
            ' The loop only flushes when the customer changes, so the last customer is written
            ' here.
            If xCliente > 0 Then

                xTotalesCliente += xFactu1(1) : xTotalesCliente += xFactu2(1) : xTotalesCliente += xFactu3(1) : xTotalesCliente += xFactu4(1) : xTotalesCliente += xFactu5(1) : xTotalesCliente += xFactu6(1)
                xTotalesCliente += xFactu1(2) : xTotalesCliente += xFactu2(2) : xTotalesCliente += xFactu3(2) : xTotalesCliente += xFactu4(2) : xTotalesCliente += xFactu5(2) : xTotalesCliente += xFactu6(2)
                xTotalesCliente += xFactu1(3) : xTotalesCliente += xFactu2(3) : xTotalesCliente += xFactu3(3) : xTotalesCliente += xFactu4(3) : xTotalesCliente += xFactu5(3) : xTotalesCliente += xFactu6(3)
                xTotalesCliente += xFactu1(4) : xTotalesCliente += xFactu2(4) : xTotalesCliente += xFactu3(4) : xTotalesCliente += xFactu4(4) : xTotalesCliente += xFactu5(4) : xTotalesCliente += xFactu6(4)

                If xTotalesCliente > 0 Then
                    dtFinal.AddDtFinalAlba1Row(zSQL.FechaMinima, xFactu1(1), xFactu1(2), xFactu1(3), xFactu1(4), xCliente, xNombre_cliente, xFactu2(1), xFactu2(2), xFactu2(3), xFactu2(4), xFactu3(1), xFactu3(2), xFactu3(3), xFactu3(4), xFactu4(1), xFactu4(2), xFactu4(3), xFactu4(4), xFactu5(1), xFactu5(2), xFactu5(3), xFactu5(4), xFactu6(1), xFactu6(2), xFactu6(3), xFactu6(4))
                End If

            End If


            ' These pass the fixed date range and the title to the report layout.
            AsignarParametro("FechaInicial", xFechaIni, True)
            AsignarParametro("FechaFinal", xFechaFin, True)
            AsignarParametro("xTitulo", TituloListado, True)
            EnlazarListado(dtFinal)
        End Sub
    End Class

    ''' <summary>
    ''' Summarises one day's cash: terminal rows, two zone totals, then collected amounts for each
    ''' payment method in each zone.
    ''' </summary>
    Public Class CashRegisterSummaryReport
        Inherits ParameterListing
        Protected Overrides Sub GenerarDatos()

            ' All output rows go into this table. Terminal rows have id 0, the zone rows have ids
            ' 1 and 2, and payment rows are type 3 with ids from 3 upward.
            Dim dtZonas As New CapaDatosProcesos.DsEspecialDos.DtEspecial135DataTable

            Dim dt As CapaDatos.DsDocumentos.Documentos_CabeceraDataTable
            dt = New CapaDatos.DsDocumentos.Documentos_CabeceraDataTable
            Dim dr As CapaDatos.DsDocumentos.Documentos_CabeceraRow
            Dim dtPagos As CapaDatosProcesos.DsInformesPuente.DtFormasPagoNuevoDataTable
            dtPagos = New CapaDatosProcesos.DsInformesPuente.DtFormasPagoNuevoDataTable
            Dim drPagos As CapaDatosProcesos.DsInformesPuente.DtFormasPagoNuevoRow
            Dim xSQL As String

            Dim xTotalComensales As Decimal
            Dim xTotal As Decimal
            Dim xCaballetes As Decimal
            Dim xMediasCaballetes As Decimal

            Dim xTotalComensales_Tarde As Decimal
            Dim xTotal_Tarde As Decimal
            Dim xCaballetes_Tarde As Decimal
            Dim xMediasCaballetes_Tarde As Decimal
            Dim xMesasxImporteServidas As Decimal
            Dim xMesasServidas_Tarde As Decimal

            Dim xFormasPago(99) As String
            Dim xFormasPagoID(99) As Integer
            Dim xImportesPagoZona1(99) As Decimal
            Dim xImportesPagoZona2(99) As Decimal
            Dim xImporteTotal As Decimal

            Dim dtArq As CapaDatos.DsCaja.Caja_ArqueoDataTable
            Dim drArq As CapaDatos.DsCaja.Caja_ArqueoRow


            dtArq = New CapaDatos.DsCaja.Caja_ArqueoDataTable
            xSQL = "Fecha = " & ParametroSQL("FechaInicial")
            Ta.FillMasivo(dtArq, "*", "Caja_Arqueo", xSQL, "", False, True, "")

            ' Records with Estado_Caja 0 are skipped. Every other record adds a row with the
            ' terminal's description and its Fecha_Cierre_Caja, ordered by terminal.
            For Each drArq In dtArq.Select("", "Terminal")
                Dim xNombre As String
                If drArq.Estado_Caja = 0 Then
                Else
                    xNombre = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(drArq.Terminal)
                    dtZonas.AddDtEspecial135Row(0, 0, xNombre, 0, 0, 0, 0, 0, drArq.Fecha_Cierre_Caja)
                End If
            Next
            dtArq = Nothing


            'Todas las formas de pago
            xSQL = "Tipo <> 4 AND Documentos_Cabecera.Fecha = " & ParametroSQL("FechaInicial")
            ' Documents of Tipo 4 are excluded, and the same filter string is reused below to
            ' fetch the matching payment rows.
            Ta.Fill(dt, "*", "Documentos_Cabecera", xSQL, "", False, True, "")

            dtPagos = DocumentoVenta.Obtener_Filas_FormasPago_Nuevo(xSQL)

            Dim xAgrupado As Decimal


            For Each dr In dt.Select
                ' Salon 0, 4 and 5 make up the first zone, reported as ZONA CAFETERIA. Salon 1, 2,
                ' 3 and 6 make up the second zone. Any other Salon value adds to neither zone.
                If dr.Salon = 0 OrElse dr.Salon = 4 OrElse dr.Salon = 5 Then
                    xTotal += dr.Total_Documento
                    xTotalComensales += dr.Comensales
                    If dr.Mesa > 0 Then
                        xMediasCaballetes += 1   'SI ES CON VALOR UNO (1) ESE ALBARAN/DOCUMENTO SE CONSIDERA UNA MEDIA MESA
                    End If
                End If

                If dr.Salon = 1 OrElse dr.Salon = 2 OrElse dr.Salon = 3 OrElse dr.Salon = 6 Then
                    xTotal_Tarde += dr.Total_Documento
                    xTotalComensales_Tarde += dr.Comensales
                    If dr.Mesa > 0 Then
                        xMesasServidas_Tarde += 1   'SI ES CON VALOR UNO (1) ESE ALBARAN/DOCUMENTO SE CONSIDERA UNA MEDIA MESA
                    End If
                End If

                'Pagos por documento

                xAgrupado = 0
                ' Payments are matched to the document by Serie and Numero. Forma_Pago is used
                ' directly as an array index, so its valid range is 0 to 99.
                For Each drPagos In dtPagos.Select("Serie = " & zSQL.Cadena(dr.Serie) & " AND Numero = " & dr.Numero)
                    xFormasPagoID(CInt(drPagos.Forma_Pago)) = CInt(drPagos.Forma_Pago)
                    ' The method name is looked up only the first time each method appears.
                    If xFormasPago(CInt(drPagos.Forma_Pago)) = "" Then
                        xFormasPago(CInt(drPagos.Forma_Pago)) = PrimeraEnMayusculas(PaymentFormNames.FindPaymentMethod(drPagos.Forma_Pago))
                    End If
                    If dr.Salon = 0 OrElse dr.Salon = 4 OrElse dr.Salon = 5 Then
                        xImportesPagoZona1(CInt(drPagos.Forma_Pago)) += drPagos.Importe_Pago    'Form Principal TOTAL COBRADO
                    End If
                    If dr.Salon = 1 OrElse dr.Salon = 2 OrElse dr.Salon = 3 OrElse dr.Salon = 6 Then
                        xImportesPagoZona2(CInt(drPagos.Forma_Pago)) += drPagos.Importe_Pago    'Form Principal TOTAL COBRADO
                    End If
                    ' xAgrupado collects the total paid on this document across all its payment
                    ' methods.
                    xAgrupado += drPagos.Importe_Pago

                Next

                ' Any amount not covered by payments goes to slot 0, which is shown later as
                ' Albaranes. For example, a document total of 50 with 30 paid adds 20 there, and
                ' an overpayment adds a negative amount.
                If xAgrupado <> dr.Total_Documento Then
                    xAgrupado = dr.Total_Documento - xAgrupado
                    If dr.Salon = 0 OrElse dr.Salon = 4 OrElse dr.Salon = 5 Then
                        xImportesPagoZona1(0) += xAgrupado   'Form Principal TOTAL COBRADO
                    End If
                    If dr.Salon = 1 OrElse dr.Salon = 2 OrElse dr.Salon = 3 OrElse dr.Salon = 6 Then
                        xImportesPagoZona2(0) += xAgrupado   'Form Principal TOTAL COBRADO
                    End If
                End If

            Next

            Dim xMedia As Decimal
            ' The check avoids dividing by zero. For example, 300 across 12 diners gives an
            ' average of 25.
            If xTotalComensales > 0 Then xMedia = (xTotal / xTotalComensales)

            Dim xMedia_Tarde As Decimal
            If xTotalComensales_Tarde > 0 Then xMedia_Tarde = (xTotal_Tarde / xTotalComensales_Tarde)

            dtZonas.AddDtEspecial135Row(1, 1, "ZONA CAFETERIA", xTotal, xTotalComensales, xMedia, xMediasCaballetes, 0, zSQL.FechaMinima)
            dtZonas.AddDtEspecial135Row(2, 2, "ZONA RESTAURANTE", xTotal_Tarde, xTotalComensales_Tarde, xMedia_Tarde, xMesasServidas_Tarde, 0, zSQL.FechaMinima)
            Dim xNumRow As Integer = 2
            ' Payment rows appear in ascending method-code order. Index 0 is left out here, so
            ' payments with method 0 only show up in the Albaranes row.
            For i As Integer = 1 To 99
                If xFormasPago(i) <> "" Then
                    xNumRow += 1
                    dtZonas.AddDtEspecial135Row(xNumRow, 3, xFormasPago(i), 0, 0, 0, xImportesPagoZona1(i), xImportesPagoZona2(i), zSQL.FechaMinima)
                End If
            Next

            ' The Albaranes row is added only when either zone has an uncovered or method-0
            ' amount.
            If xImportesPagoZona1(0) <> 0 OrElse xImportesPagoZona2(0) <> 0 Then
                xNumRow += 1
                dtZonas.AddDtEspecial135Row(xNumRow, 3, "Albaranes", 0, 0, 0, xImportesPagoZona1(0), xImportesPagoZona2(0), zSQL.FechaMinima)
            End If

            ' AcceptChanges marks every added row as unchanged before the table is bound.
            dtZonas.AcceptChanges()

            AsignarParametro("xTitulo", TituloListado, True)
            EnlazarListado(dtZonas)

        End Sub
    End Class

End Class
