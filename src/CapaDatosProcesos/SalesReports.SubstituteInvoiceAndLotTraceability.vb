' Builds the data for two sales listings from report parameters. SubstituteInvoiceReport loads
' substitute invoices for a date, series and customer range. It totals their base and VAT per rate
' into a summary table and expands the five base/VAT slots of each substituted document into
' detail rows. It binds all three tables as the listing and two sublistings. LotTraceabilityReport
' gathers the delivery-note and document lines of one article, and optionally one lot, in a date
' range. It collects the distinct customers behind them with their contact and traceability data,
' then emits one tracking row per line with the lot's expiry date.
Imports CapaUtil

Partial Public Class SalesReports

#Region "Listados"

    Public Class SubstituteInvoiceReport
        Inherits ParameterListing


        ''' <summary>
        ''' Fills and binds three tables: the substitute invoices as the main listing, the per-rate
        ''' VAT totals as DtIva and the per-slot breakdown as DtDetalle. The VAT totals are worked
        ''' out in memory from the rows already loaded into t. The breakdown needs its own query
        ''' against the substituted documents.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            'Declaramos los Datatable que nos hacen falta
            Dim t As New DsListados.DtFraSustitutivasDataTable
            Dim ef As New DsListados.DtFraSustitutivasDetalleDataTable
            'end

            'Recuperamos los parámetros del listado
            Dim desfec As Date = ParametroDate("FechaInicial")
            Dim hasfec As Date = ParametroDate("FechaFinal")
            Dim desser As String = ParametroStr("SerieInicial")
            Dim hasser As String = ParametroStr("SerieFinal")
            Dim desc As Decimal = ParametroDec("ClienteInicial")
            Dim hasc As Decimal = ParametroDec("ClienteFinal")
            'end

            t = DocumentLookup.ListadosFrasSustitutivas(desfec, hasfec, desser, hasser, desc, hasc)

            'Vamos a sacar el ivas
            Dim ivas As New DsInformes.IvaDataTable

            Dim albcab As DsListados.DtFraSustitutivasRow

            ' Parallel accumulators indexed by slot: por holds a VAT rate, and bas and iva hold
            ' the summed base and VAT for that rate. VB sizes each array to maxivas + 1, giving
            ' room for 100 distinct rates. A slot whose base is zero counts as free.
            Const maxivas As Integer = 99
            Dim por(maxivas) As Decimal
            Dim bas(maxivas) As Decimal
            Dim iva(maxivas) As Decimal

            Dim numivas As Integer

            Dim i As Integer
            Dim playas As Integer

            For Each albcab In t.Select("", "")

                ' Rows with a zero base add nothing to the totals and are skipped, so they never
                ' claim a slot.
                If albcab.Base <> 0 Then


                    playas = 0
                    ' The slot is the first one whose rate equals the row's rate; failing that, it
                    ' ends up one past the last slot with a nonzero base. Example: slot 0 holds
                    ' rate 21 with base 500. A row at 10 finds no match, bas(0) sets playas to 1,
                    ' and slot 1 is used. Unused slots have rate 0, so a 0% row matches the first
                    ' unused slot directly.
                    For i = 0 To maxivas

                        If por(i) = albcab.PorcenIVA Then
                            playas = i
                            Exit For
                        End If
                        If bas(i) <> 0 Then
                            playas = i + 1
                        End If
                    Next

                    ' Writing the rate again changes nothing for a matched slot and claims a new
                    ' one otherwise. Base and VAT accumulate, so several invoices at 21 end up as
                    ' one summary line.
                    por(playas) = albcab.PorcenIVA
                    bas(playas) += albcab.Base
                    iva(playas) += albcab.IVA


                End If

            Next

            ' Only slots with a nonzero base become summary rows, numbered 1, 2, 3 in slot order,
            ' which is the order in which each rate first appeared in t. The date is
            ' zSQL.FechaMinima, and the remaining columns get zeros and single spaces.
            For i = 0 To maxivas

                If Not bas(i) = 0 Then
                    numivas += 1
                    ivas.AddIvaRow(numivas, zSQL.FechaMinima, por(i), bas(i), iva(i), 0, 0, 0, " ", " ", " ", 0)
                End If

            Next

            'end


            'Saco las bases de iva


            Dim adaptador As New zTableAdapter
            Dim dt As New DataTable
            Dim cls As String
            Dim frm As String
            Dim whr As String
            Dim fila As DataRow
            Dim nume As Decimal

            ' One row per substitute-invoice line, joined through its substituted series and
            ' number to the document header that carries up to five base, rate and VAT-amount
            ' slots.
            cls = "dbo.FacturasSustitutivas_Lineas.Serie, dbo.FacturasSustitutivas_Lineas.Numero, dbo.FacturasSustitutivas_Lineas.Serie_FacturaSustituida, dbo.FacturasSustitutivas_Lineas.Numero_FacturaSustituida, dbo.FacturasSustitutivas_Lineas.Fecha, dbo.Documentos_Cabecera.Base1, dbo.Documentos_Cabecera.Base2, dbo.Documentos_Cabecera.Base3, dbo.Documentos_Cabecera.Base4, dbo.Documentos_Cabecera.Base5, dbo.Documentos_Cabecera.IVA1, dbo.Documentos_Cabecera.IVA2, dbo.Documentos_Cabecera.IVA3, dbo.Documentos_Cabecera.IVA4, dbo.Documentos_Cabecera.IVA5, dbo.Documentos_Cabecera.Importe_IVA1, dbo.Documentos_Cabecera.Importe_IVA2, dbo.Documentos_Cabecera.Importe_IVA3, dbo.Documentos_Cabecera.Importe_IVA4, dbo.Documentos_Cabecera.Importe_IVA5, dbo.Documentos_Cabecera.Numero_Documento"
            frm = "dbo.FacturasSustitutivas_Cabecera INNER JOIN dbo.FacturasSustitutivas_Lineas ON dbo.FacturasSustitutivas_Cabecera.Serie = dbo.FacturasSustitutivas_Lineas.Serie AND dbo.FacturasSustitutivas_Cabecera.Numero = dbo.FacturasSustitutivas_Lineas.Numero INNER JOIN dbo.Documentos_Cabecera ON dbo.FacturasSustitutivas_Lineas.Serie_FacturaSustituida = dbo.Documentos_Cabecera.Serie AND dbo.FacturasSustitutivas_Lineas.Numero_FacturaSustituida = dbo.Documentos_Cabecera.Numero"
            ' Applies the same ranges as the parameters read above, inclusive at both ends,
            ' written into the SQL text. Single quotes in the series bounds are doubled so they
            ' stay inside the literal. Dates and customer codes come already formatted by
            ' ParametroSQL.
            whr = "(dbo.FacturasSustitutivas_Cabecera.Fecha >= " & ParametroSQL("FechaInicial") & " AND dbo.FacturasSustitutivas_Cabecera.Fecha <= " & ParametroSQL("FechaFinal") & ") AND (dbo.FacturasSustitutivas_Cabecera.Codigo_Cliente >= " & ParametroSQL("ClienteInicial") & " AND dbo.FacturasSustitutivas_Cabecera.Codigo_Cliente <= " & ParametroSQL("ClienteFinal") & ") AND (dbo.FacturasSustitutivas_Cabecera.Serie >= '" & Replace(ParametroStr("SerieInicial"), "'", "''") & "' AND dbo.FacturasSustitutivas_Cabecera.Serie <= '" & Replace(ParametroStr("SerieFinal"), "'", "''") & "')"
            ' Sorted by Numero_Documento, so detail rows come out grouped by substituted document.
            adaptador.Fill(dt, cls, frm, whr, "dbo.Documentos_Cabecera.Numero_Documento", True, True, "")

            For Each fila In dt.Select

                ' A slot gives a detail row when its rate or its base is nonzero. For example,
                ' slot 1 with base 100 and rate 21 gives a row, while an all-zero slot 2 gives
                ' none. CDec throws on a NULL column, so all five slots must hold values.
                If CDec(fila.Item("IVA1")) <> 0 OrElse CDec(fila.Item("Base1")) <> 0 Then
                    ' nume is a running sequence over the whole result, never reset per document.
                    ' If a first document uses slots 1 and 2, it gets 1 and 2, and the next
                    ' document's first slot gets 3.
                    nume = nume + 1
                    ef.AddDtFraSustitutivasDetalleRow(CStr(fila.Item("Numero_Documento")), CDate(fila.Item("Fecha")), CDec(fila.Item("Base1")), CDec(fila.Item("IVA1")), CDec(fila.Item("Importe_IVA1")), 0, nume, CStr(fila.Item("Serie")), CDec(fila.Item("Numero")))
                End If
                If CDec(fila.Item("IVA2")) <> 0 OrElse CDec(fila.Item("Base2")) <> 0 Then
                    nume = nume + 1
                    ef.AddDtFraSustitutivasDetalleRow(CStr(fila.Item("Numero_Documento")), CDate(fila.Item("Fecha")), CDec(fila.Item("Base2")), CDec(fila.Item("IVA2")), CDec(fila.Item("Importe_IVA2")), 0, nume, CStr(fila.Item("Serie")), CDec(fila.Item("Numero")))
                End If
                If CDec(fila.Item("IVA3")) <> 0 OrElse CDec(fila.Item("Base3")) <> 0 Then
                    nume = nume + 1
                    ef.AddDtFraSustitutivasDetalleRow(CStr(fila.Item("Numero_Documento")), CDate(fila.Item("Fecha")), CDec(fila.Item("Base3")), CDec(fila.Item("IVA3")), CDec(fila.Item("Importe_IVA3")), 0, nume, CStr(fila.Item("Serie")), CDec(fila.Item("Numero")))
                End If
                If CDec(fila.Item("IVA4")) <> 0 OrElse CDec(fila.Item("Base4")) <> 0 Then
                    nume = nume + 1
                    ef.AddDtFraSustitutivasDetalleRow(CStr(fila.Item("Numero_Documento")), CDate(fila.Item("Fecha")), CDec(fila.Item("Base4")), CDec(fila.Item("IVA4")), CDec(fila.Item("Importe_IVA4")), 0, nume, CStr(fila.Item("Serie")), CDec(fila.Item("Numero")))
                End If
                If CDec(fila.Item("IVA5")) <> 0 OrElse CDec(fila.Item("Base5")) <> 0 Then
                    nume = nume + 1
                    ef.AddDtFraSustitutivasDetalleRow(CStr(fila.Item("Numero_Documento")), CDate(fila.Item("Fecha")), CDec(fila.Item("Base5")), CDec(fila.Item("IVA5")), CDec(fila.Item("Importe_IVA5")), 0, nume, CStr(fila.Item("Serie")), CDec(fila.Item("Numero")))
                End If

            Next fila

            ' Marks the added detail rows as unchanged before the table is handed to the listing.
            ef.AcceptChanges()

            EnlazarListado(t)
            EnlazarSublistado("DtIva", ivas)
            EnlazarSublistado("DtDetalle", ef)

        End Sub

    End Class

    Public Class LotTraceabilityReport
        Inherits ParameterListing


        ''' <summary>
        ''' Builds one tracking row per delivery-note line and per document line of the chosen
        ''' article within the date range. Each row carries the customer's fiscal and traceability
        ''' contact data and the lot's expiry date. It works in three passes: load lots and lines,
        ''' collect distinct customers into parallel arrays, then emit rows customer by customer.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            'Declaramos los Datatable que nos hacen falta
            Dim t As New CapaDatosProcesos.DsInformesTres.DtAlbaLotesDataTable
            Dim tpv As New CapaDatosProcesos.DsInformesTres.DtTpvLotesDataTable
            'end

            'Recuperamos los parámetros del listado
            Dim articulo As Decimal
            Dim fechaini As Date
            Dim fechafin As Date
            Dim Lote As String


            Dim wh As String
            Dim cls As String
            Dim frm As String

            'Recuperamos los parámetros del listado


            articulo = CDec(Parametro("Articulo"))
            fechaini = CDate(Parametro("FechaIni"))
            fechafin = CDate(Parametro("FechaFin"))
            Lote = CStr(Parametro("Lote"))
            ' The lot is upper-cased once here, so the test against "T" and all three lot filters
            ' below use the upper-case value.
            Lote = Lote.ToUpper()
            'end

            Dim _DsLotes As New CapaDatos_Stocks.DsLotes.Lotes_LineasDataTable

            ' A blank lot or the letter T selects every lot of the article. Any other value
            ' restricts the query to that exact lot, with single quotes doubled for the SQL
            ' literal. The same test is repeated for each of the three queries.
            If Lote.Trim() <> "" And Lote.Trim() <> "T" Then
                wh = "Articulo = " & articulo & " AND " & "Lote = '" & Lote.Replace("'", "''") & "'"
            Else
                wh = "Articulo = " & articulo
            End If


            ' These lot lines are used later only to look up an expiry date by lot name.
            Ta.Fill(_DsLotes, "*", "Lotes_Lineas", wh, "", False, True, "")

            ' Delivery-note stock sublines carrying a lot, joined to their header for the customer
            ' code, and filtered by the subline date through zSQL.FechaEntre.
            cls = "dbo.AlbaranesVenta_Cabecera.Serie, dbo.AlbaranesVenta_Cabecera.Num_Albaran, dbo.AlbaranesVenta_Cabecera.Codigo_Cliente, dbo.AlbaranesVenta_SubLineas_Stock.Articulo, dbo.AlbaranesVenta_SubLineas_Stock.Unidades, dbo.AlbaranesVenta_SubLineas_Stock.Lote, dbo.AlbaranesVenta_SubLineas_Stock.Fecha"
            frm = "dbo.AlbaranesVenta_SubLineas_Stock INNER JOIN dbo.AlbaranesVenta_Cabecera ON dbo.AlbaranesVenta_SubLineas_Stock.Serie = dbo.AlbaranesVenta_Cabecera.Serie AND dbo.AlbaranesVenta_SubLineas_Stock.Num_Albaran = dbo.AlbaranesVenta_Cabecera.Num_Albaran"


            If Lote.Trim() <> "" And Lote.Trim() <> "T" Then
                wh = zSQL.FechaEntre("AlbaranesVenta_SubLineas_Stock.Fecha", fechaini, fechafin) & " AND AlbaranesVenta_SubLineas_Stock.Articulo = " & articulo & " AND AlbaranesVenta_SubLineas_Stock.Lote = '" & Lote.Replace("'", "''") & "'"
            Else
                wh = zSQL.FechaEntre("AlbaranesVenta_SubLineas_Stock.Fecha", fechaini, fechafin) & " AND AlbaranesVenta_SubLineas_Stock.Articulo = " & articulo
            End If


            Ta.Fill(t, cls, frm, wh, "", False, True, "")

            ' Second source: lot/serial lines of other documents, joined to their header for
            ' series, number and customer. Here the article is matched against the PLU column.
            cls = "dbo.Documentos_Cabecera.Serie, dbo.Documentos_Cabecera.Numero, dbo.Documentos_Cabecera.Codigo_Cliente, dbo.Documentos_LotesNSerie.Fecha, dbo.Documentos_LotesNSerie.PLU, dbo.Documentos_LotesNSerie.Unidades, dbo.Documentos_LotesNSerie.Lote"
            frm = "dbo.Documentos_Cabecera INNER JOIN dbo.Documentos_LotesNSerie ON dbo.Documentos_Cabecera.Serie = dbo.Documentos_LotesNSerie.Serie AND dbo.Documentos_Cabecera.Numero = dbo.Documentos_LotesNSerie.Numero"


            If Lote.Trim() <> "" And Lote.Trim() <> "T" Then
                wh = zSQL.FechaEntre("Documentos_LotesNSerie.Fecha", fechaini, fechafin) & " AND Documentos_LotesNSerie.PLU = " & articulo & " AND Documentos_LotesNSerie.Lote = '" & Lote.Replace("'", "''") & "'"
            Else
                wh = zSQL.FechaEntre("Documentos_LotesNSerie.Fecha", fechaini, fechafin) & " AND Documentos_LotesNSerie.PLU = " & articulo
            End If

            Ta.Fill(tpv, cls, frm, wh, "", False, True, "")

            'Declaro las variables es
            Dim cifcliente As Decimal = -1
            ' cifcliente and nuemax remember the last customer code added and start at -1, so the
            ' first row always counts as new. nuecli is the index of the last filled array slot,
            ' so -1 means no customers yet.
            Dim nuecli As Integer = -1

            'Vamos a buscar los clientes afectados por el listado
            Dim artcli As Decimal()
            ' Fifteen parallel arrays, one entry per distinct customer at the same index: the code
            ' in artcli, then fiscal contact fields, then traceability contact fields. They stay
            ' Nothing until the first customer is added.
            Dim razcli As String()
            Dim dircli As String()
            Dim cpscli As String()
            Dim pobcli As String()
            Dim tel1cli As String()
            Dim tel2cli As String()
            Dim ematcli As String()

            Dim reschat As String()
            Dim dirtrazcli As String()
            Dim cpstrazcli As String()
            Dim pobstrazcli As String()

            Dim resl1trazcli As String()
            Dim resl2trazcli As String()
            Dim ematrazcli As String()

            Dim af As DataRow

            Dim Fi As CapaDatos.DsClientes.ClientesRow

            Dim nuemax As Decimal = -1
            Dim arc As Decimal

            Dim ib As DataRow
            Dim encontrado As Boolean
            Dim i As Integer

            'Metemos los clientes que se encuentran en lso albaranes.....
            For Each af In t.Select("", "Codigo_Cliente")

                arc = CType(af, DsInformesTres.DtAlbaLotesRow).Codigo_Cliente

                ' Rows come sorted by customer code, so repeats of a customer are adjacent, and
                ' comparing against the last added code is enough to skip them. Example: codes 5,
                ' 5, 8 add 5 at index 0 and 8 at index 1.
                If arc <> cifcliente AndAlso arc <> nuemax Then

                    cifcliente = CType(af, DsInformesTres.DtAlbaLotesRow).Codigo_Cliente
                    nuecli = nuecli + 1

                    ' The first customer creates the arrays; each later one grows all fifteen by
                    ' one slot with ReDim Preserve, which keeps earlier entries. All of them must
                    ' be resized together, or the shared index runs past one of them.
                    If nuecli = 0 Then
                        ReDim artcli(0)
                        ReDim razcli(0)
                        ReDim dircli(0)
                        ReDim cpscli(0)
                        ReDim pobcli(0)
                        ReDim tel1cli(0)
                        ReDim tel2cli(0)
                        ReDim ematcli(0)
                        ReDim reschat(0)
                        ReDim dirtrazcli(0)
                        ReDim cpstrazcli(0)
                        ReDim pobstrazcli(0)
                        ReDim resl1trazcli(0)
                        ReDim resl2trazcli(0)
                        ReDim ematrazcli(0)
                    Else
                        ReDim Preserve artcli(nuecli)
                        ReDim Preserve razcli(nuecli)
                        ReDim Preserve dircli(nuecli)
                        ReDim Preserve cpscli(nuecli)
                        ReDim Preserve pobcli(nuecli)
                        ReDim Preserve tel1cli(nuecli)
                        ReDim Preserve tel2cli(nuecli)
                        ReDim Preserve ematcli(nuecli)
                        ReDim Preserve reschat(nuecli)
                        ReDim Preserve dirtrazcli(nuecli)
                        ReDim Preserve cpstrazcli(nuecli)
                        ReDim Preserve pobstrazcli(nuecli)
                        ReDim Preserve resl1trazcli(nuecli)
                        ReDim Preserve resl2trazcli(nuecli)
                        ReDim Preserve ematrazcli(nuecli)
                    End If

                    nuemax = cifcliente

                    artcli(nuecli) = cifcliente

                    'Recuperamos el cliente para este documento......
                    Fi = CustomerMaintenance.FichaCliente("Codigo = " & cifcliente.ToString)

                    ' A code with no customer record still gets an entry, with a placeholder name
                    ' and empty contact fields, so its lines are still listed.
                    If Fi Is Nothing Then
                        razcli(nuecli) = "Documento sin cliente asignado"
                        dircli(nuecli) = ""
                        cpscli(nuecli) = ""
                        pobcli(nuecli) = ""
                        tel1cli(nuecli) = ""
                        tel2cli(nuecli) = ""
                        ematcli(nuecli) = ""

                        reschat(nuecli) = ""
                        dirtrazcli(nuecli) = ""
                        cpstrazcli(nuecli) = ""
                        pobstrazcli(nuecli) = ""

                        resl1trazcli(nuecli) = ""
                        resl2trazcli(nuecli) = ""
                        ematrazcli(nuecli) = ""
                    Else
                        razcli(nuecli) = Fi.Nombre_Fiscal
                        dircli(nuecli) = Fi.Direccion
                        cpscli(nuecli) = Fi.Codigo_Postal
                        pobcli(nuecli) = Fi.Poblacion
                        tel1cli(nuecli) = Fi.Tel_Fijo
                        tel2cli(nuecli) = Fi.Tel_Movil
                        ematcli(nuecli) = Fi.E_Mail

                        reschat(nuecli) = Fi.Responsable_Trazabilidad
                        dirtrazcli(nuecli) = Fi.Direccion_Trazabilidad
                        cpstrazcli(nuecli) = Fi.Codigo_Postal_Trazabilidad
                        pobstrazcli(nuecli) = Fi.Poblacion_Trazabilidad

                        resl1trazcli(nuecli) = Fi.Telefono1_Trazabilidad
                        resl2trazcli(nuecli) = Fi.Telefono2_Trazabilidad
                        ematrazcli(nuecli) = Fi.EMail_Trazabilidad
                    End If

                End If

            Next


            'Añadimos los de TPV...............

            Dim passi As Integer = nuecli
            ' passi fixes the index of the last delivery-note customer. The TPV pass searches only
            ' entries 0 to passi, because customers it adds itself come from sorted rows and are
            ' caught by the last-code check. The trackers restart at -1 for the new sorted
            ' sequence.
            nuemax = -1
            cifcliente = -1

            For Each ib In tpv.Select("", "Codigo_Cliente")

                arc = CType(ib, CapaDatosProcesos.DsInformesTres.DtTpvLotesRow).Codigo_Cliente

                ' Adjacency is checked first, then a linear search over the delivery-note
                ' customers decides whether the code is already known. When it is known,
                ' cifcliente is not updated, so each further row of that customer repeats the
                ' search but adds nothing.
                If Not arc = cifcliente AndAlso Not arc = nuemax Then

                    encontrado = False

                    ' With no delivery-note customers, passi is -1, this loop does not run, and
                    ' every TPV customer counts as new.
                    For i = 0 To passi
                        If arc = artcli(i) Then
                            encontrado = True
                        End If
                    Next

                    If Not encontrado Then

                        cifcliente = CType(ib, CapaDatosProcesos.DsInformesTres.DtTpvLotesRow).Codigo_Cliente

                        nuecli = nuecli + 1

                        If nuecli = 0 Then
                            ReDim artcli(0)
                            ReDim razcli(0)
                            ReDim dircli(0)
                            ReDim cpscli(0)
                            ReDim pobcli(0)
                            ReDim tel1cli(0)
                            ReDim tel2cli(0)
                            ReDim ematcli(0)

                            ReDim reschat(0)
                            ReDim dirtrazcli(0)
                            ReDim cpstrazcli(0)
                            ReDim pobstrazcli(0)

                            ReDim resl1trazcli(0)
                            ReDim resl2trazcli(0)
                            ReDim ematrazcli(0)
                        Else
                            ReDim Preserve artcli(nuecli)
                            ReDim Preserve razcli(nuecli)
                            ReDim Preserve dircli(nuecli)
                            ReDim Preserve cpscli(nuecli)
                            ReDim Preserve pobcli(nuecli)
                            ReDim Preserve tel1cli(nuecli)
                            ReDim Preserve tel2cli(nuecli)
                            ReDim Preserve ematcli(nuecli)

                            ReDim Preserve reschat(nuecli)
                            ReDim Preserve dirtrazcli(nuecli)
                            ReDim Preserve cpstrazcli(nuecli)
                            ReDim Preserve pobstrazcli(nuecli)

                            ReDim Preserve resl1trazcli(nuecli)
                            ReDim Preserve resl2trazcli(nuecli)
                            ReDim Preserve ematrazcli(nuecli)
                        End If

                        ' nuemax and artcli take the same code that cifcliente just received, so
                        ' the next rows of this customer are skipped by the adjacency check.
                        nuemax = CType(ib, CapaDatosProcesos.DsInformesTres.DtTpvLotesRow).Codigo_Cliente

                        artcli(nuecli) = cifcliente

                        'Recuperamos el cliente para este documento......
                        Fi = CustomerMaintenance.FichaCliente("Codigo = " & cifcliente.ToString)

                        If Fi Is Nothing Then
                            razcli(nuecli) = "Documento sin cliente asignado"
                            dircli(nuecli) = ""
                            cpscli(nuecli) = ""
                            pobcli(nuecli) = ""
                            tel1cli(nuecli) = ""
                            tel2cli(nuecli) = ""
                            ematcli(nuecli) = ""

                            reschat(nuecli) = ""
                            dirtrazcli(nuecli) = ""
                            cpstrazcli(nuecli) = ""
                            pobstrazcli(nuecli) = ""

                            resl1trazcli(nuecli) = ""
                            resl2trazcli(nuecli) = ""
                            ematrazcli(nuecli) = ""
                        Else
                            razcli(nuecli) = Fi.Nombre_Fiscal
                            dircli(nuecli) = Fi.Direccion
                            cpscli(nuecli) = Fi.Codigo_Postal
                            pobcli(nuecli) = Fi.Poblacion
                            tel1cli(nuecli) = Fi.Tel_Fijo
                            tel2cli(nuecli) = Fi.Tel_Movil
                            ematcli(nuecli) = Fi.E_Mail

                            reschat(nuecli) = Fi.Responsable_Trazabilidad
                            dirtrazcli(nuecli) = Fi.Direccion_Trazabilidad
                            cpstrazcli(nuecli) = Fi.Codigo_Postal_Trazabilidad
                            pobstrazcli(nuecli) = Fi.Poblacion_Trazabilidad

                            resl1trazcli(nuecli) = Fi.Telefono1_Trazabilidad
                            resl2trazcli(nuecli) = Fi.Telefono2_Trazabilidad
                            ematrazcli(nuecli) = Fi.EMail_Trazabilidad
                        End If
                    End If

                End If

            Next
            'end

            Dim ab As DataRow
            Dim itr As DataRow

            Dim repe As DataRow()

            Dim ban As DataRow()

            Dim desfecha As Date

            Dim ncli As Integer

            Dim stockdocs As DsInformesTres.DtSeguimientoDataTable = New DsInformesTres.DtSeguimientoDataTable

            ' Rows are emitted customer by customer in array order: all delivery-note lines of a
            ' customer, then its TPV lines. With no customers, nuecli is -1 and nothing is
            ' emitted.
            For ncli = 0 To nuecli

                For Each ab In t.Select("Codigo_Cliente = " & artcli(ncli))
                    'ALBARANES
                    desfecha = zSQL.FechaMinima

                    ' The expiry date comes from the first lot line with the same lot name,
                    ' matched by lot only. If nothing matches, it stays zSQL.FechaMinima. Quotes
                    ' in the lot are doubled for the DataTable filter expression.
                    repe = _DsLotes.Select("Lote = '" & CType(ab, DsInformesTres.DtAlbaLotesRow).Lote.Replace("'", "''") & "'")

                    For i = 0 To repe.Length - 1

                        desfecha = CType(repe(i), CapaDatos_Stocks.DsLotes.Lotes_LineasRow).Fecha_Caducidad
                        Exit For

                    Next

                    ' The delivery-note number is stored as text, and every customer field comes
                    ' from array slot ncli.
                    stockdocs.AddDtSeguimientoRow(CType(ab, DsInformesTres.DtAlbaLotesRow).Articulo, CType(ab, DsInformesTres.DtAlbaLotesRow).Lote, CType(ab, DsInformesTres.DtAlbaLotesRow).Fecha, CType(ab, DsInformesTres.DtAlbaLotesRow).Unidades, CType(ab, DsInformesTres.DtAlbaLotesRow).Serie, CStr(CType(ab, DsInformesTres.DtAlbaLotesRow).Num_Albaran), artcli(ncli), razcli(ncli), dircli(ncli), cpscli(ncli), pobcli(ncli), tel1cli(ncli), tel2cli(ncli), ematcli(ncli), reschat(ncli), dirtrazcli(ncli), cpstrazcli(ncli), pobstrazcli(ncli), resl1trazcli(ncli), resl2trazcli(ncli), ematrazcli(ncli), desfecha)

                Next

                For Each itr In tpv.Select("Codigo_Cliente = " & artcli(ncli))
                    'TPV
                    desfecha = zSQL.FechaMinima

                    ' Same expiry lookup as for delivery notes, keyed on the TPV line's lot.
                    ban = _DsLotes.Select("Lote = '" & CType(itr, DsInformesTres.DtTpvLotesRow).Lote.Replace("'", "''") & "'")

                    For i = 0 To ban.Length - 1

                        desfecha = CType(ban(i), CapaDatos_Stocks.DsLotes.Lotes_LineasRow).Fecha_Caducidad
                        Exit For

                    Next

                    ' TPV lines use PLU as the article and Numero as the document number; the
                    ' other columns match the delivery-note rows.
                    stockdocs.AddDtSeguimientoRow(CType(itr, DsInformesTres.DtTpvLotesRow).PLU, CType(itr, DsInformesTres.DtTpvLotesRow).Lote, CType(itr, DsInformesTres.DtTpvLotesRow).Fecha, CType(itr, DsInformesTres.DtTpvLotesRow).Unidades, CType(itr, DsInformesTres.DtTpvLotesRow).Serie, CStr(CType(itr, DsInformesTres.DtTpvLotesRow).Numero), artcli(ncli), razcli(ncli), dircli(ncli), cpscli(ncli), pobcli(ncli), tel1cli(ncli), tel2cli(ncli), ematcli(ncli), reschat(ncli), dirtrazcli(ncli), cpstrazcli(ncli), pobstrazcli(ncli), resl1trazcli(ncli), resl2trazcli(ncli), ematrazcli(ncli), desfecha)

                Next

            Next

            stockdocs.AcceptChanges()

            ' Only the merged tracking table is bound. t, tpv and the lot lines serve as
            ' intermediate sources.
            EnlazarListado(stockdocs)

        End Sub

    End Class

#End Region


End Class
