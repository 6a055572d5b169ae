''' <summary>
''' Builds the data for a payment summary report that merges point-of-sale documents with sales
''' invoices into one listing. It adds sub-listings of individual collections, count and amount
''' totals, and totals per collection method. GenerarDatos first loads POS document lines and their
''' payment rows, drops documents that fail the collection-method range, and writes each document's
''' collected sum back onto its lines. It then loads invoice lines and their due-date receipts,
''' filters them the same way, and appends the invoice lines to the POS table so both sources share
''' one listing. Finally it recomputes collected and pending base and IVA, groups collection rows by
''' method, and binds four tables and two overall parameters to the listing.
''' </summary>
Public Class SalesReports
    Public Class PaymentSummaryReport2
        Inherits ParameterListing
        ''' <summary>
        ''' Runs as one long pass in which several working variables (BaseActualFP, NumDoc, Comprob,
        ''' CodigoFP, CodComprobante, NumMediosCobro) are reused across phases; each phase resets or
        ''' overwrites them first, so moving a block can carry a stale value into the next phase.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            ' TaDocEsp is the main listing; it starts with POS document lines and later also
            ' receives one row per invoice line.
            Dim TaDocEsp As New DsEspecialDos.DtEspecial136DataTable
            ' TaDoc holds invoice lines only while they are filtered, counted and copied into
            ' TaDocEsp.
            Dim TaDoc As New DsEspecialDos.DtEspecial136GestionDataTable

            Dim FilaDocEsp As DsEspecialDos.DtEspecial136Row
            Dim FilaDoc As DsEspecialDos.DtEspecial136GestionRow

            Dim SqlDocs As String
            Dim Sql As String
            Dim Tablas As String
            Dim Campos As String
            Dim Comprob As String
            Dim FilaFP As DsInformesPuente.DtFormasPagoNuevoRow
            Dim TaFor As New CapaDatos.DsFormasDePago.FormasDePagoDataTable

            Dim TaFormasPago As New DsInformesPuente.DtFormasPagoNuevoDataTable
            Dim TaFormasPago2 As New DsInformesPuente.DtFormasPagoNuevoDataTable
            Dim Fila As CapaDatos.DsFormasDePago.FormasDePagoRow
            ' TaSubLin gets one row per POS payment row and per invoice receipt; it feeds the
            ' nCobros sub-listing and the per-method totals.
            Dim TaSubLin As New DsEspecialDos.DtSubEspecial136DataTable
            Dim TaTotal As New DsEspecialDos.DtEspecial136TotalesDataTable
            Dim TaFinal As New DsEspecialDos.DtEspecial136TotalFPDataTable


            Dim NumDocs As Decimal
            Dim NumDocsFactur As Decimal
            Dim NumDocsCobrados As Decimal
            Dim NumDocsFacturCobrados As Decimal

            ' Names with Doc refer to POS documents and Fact to invoices; the Cob variants hold
            ' collected amounts. These sums can be replaced wholesale by the split made after the
            ' collections are totalled.
            Dim TotalBaseDoc As Decimal
            Dim TotalBaseFact As Decimal

            Dim TotalBaseDocCob As Decimal
            Dim TotalBaseFactCob As Decimal
            Dim TotalIvaDoc As Decimal
            Dim TotalIvaFact As Decimal

            Dim TotalIvaDocCob As Decimal
            Dim TotalIvaFactCob As Decimal

            Dim TotalBase As Decimal
            Dim TotalIva As Decimal
            Dim TotalTotal As Decimal
            Dim TotalCobrado As Decimal
            Dim TotalTotalGes As Decimal
            Dim TotalCobradoGes As Decimal
            Dim BaseActualFP As Decimal
            Dim NumeroDeRecibosFP As Decimal

            ' Loads every payment method once; later lookups by Codigo read Descripcion from this
            ' table instead of querying again.
            Ta.Fill(TaFor, "*", "FormasDePago", "", "", False, True, "")

            ' POS document filter with inclusive ranges on terminal, date, client and series.
            SqlDocs = "Documentos_Cabecera.Terminal >= " & ParametroSQL("TerminalInicial") &
                " AND Documentos_Cabecera.Terminal <= " & ParametroSQL("TerminalFinal") &
                " AND Documentos_Cabecera.Fecha >= " & ParametroSQL("FechaInicial") &
                " AND Documentos_Cabecera.Fecha <= " & ParametroSQL("FechaFinal") &
                " AND Documentos_Cabecera.Codigo_Cliente >= " & ParametroSQL("ClienteInicial") &
                " AND Documentos_Cabecera.Codigo_Cliente <= " & ParametroSQL("ClienteFinal") &
                " AND Documentos_Cabecera.Serie >= " & ParametroSQL("SerieTpvInicial") &
                " AND Documentos_Cabecera.Serie <= " & ParametroSQL("SerieTpvFinal")

            ' Pendientes "1" keeps only pending documents, "2" only settled ones; any other value
            ' adds no pending condition.
            If ParametroStr("Pendientes") = "1" Then
                SqlDocs += " AND Documentos_Cabecera.Pendiente = 'True'"
            End If
            If ParametroStr("Pendientes") = "2" Then
                SqlDocs += " AND Documentos_Cabecera.Pendiente = 'False'"
            End If

            ' The client type and client payment method ranges apply only when the initial value
            ' is above zero. Because Clientes is LEFT JOINed, such a condition also drops
            ' documents that have no matching client row.
            If ParametroDec("TipoClienteInicial") > 0 Then
                SqlDocs += " AND Clientes.Tipo_Cliente >= " & ParametroSQL("TipoClienteInicial") &
                    " AND Clientes.Tipo_Cliente <= " & ParametroSQL("TipoClienteFinal")
            End If
            If ParametroDec("FormaPagoInicial") > 0 Then
                SqlDocs += " AND Clientes.Forma_Pago >= " & ParametroSQL("FormaPagoInicial") &
                    " AND Clientes.Forma_Pago <= " & ParametroSQL("FormaPagoFinal")
            End If

            Campos = "Documentos_Lineas.Terminal, Documentos_Lineas.Fecha, Documentos_Lineas.PLU, Documentos_Lineas.Descripcion," &
                " Documentos_Lineas.Unidades, Documentos_Lineas.Total_Real_Linea, Documentos_Cabecera.Numero_Documento," &
                " Documentos_Cabecera.Codigo_Cliente, Documentos_Cabecera.Nombre_Cliente, Documentos_Cabecera.CIF_Cliente," &
                " Clientes.Tipo_Cliente, Documentos_Cabecera.Pendiente, Documentos_Cabecera.Serie, Documentos_Cabecera.Numero," &
                " Documentos_Cabecera.Total_Con_Propina, Clientes.Forma_Pago, Documentos_Cabecera.Tipo as TipoDoc," &
                " Documentos_Cabecera.Base1, Documentos_Cabecera.Importe_IVA1"
            Tablas = "Documentos_Lineas INNER JOIN Documentos_Cabecera ON Documentos_Lineas.Serie = Documentos_Cabecera.Serie AND Documentos_Lineas.Numero = Documentos_Cabecera.Numero LEFT OUTER JOIN Clientes ON Documentos_Cabecera.Codigo_Cliente = Clientes.Codigo"

            ' Returns one row per document line, ordered by client code; header fields repeat on
            ' every line of the same document.
            Ta.Fill(TaDocEsp, Campos, Tablas, SqlDocs, "Documentos_Cabecera.Codigo_Cliente", True, True, "")

            ' Payment rows use only terminal and date, so they can belong to documents the client,
            ' series or pending filters excluded; later steps check each one against TaDocEsp
            ' before using it.
            SqlDocs = "Documentos_Cabecera.Terminal >= " & ParametroSQL("TerminalInicial") &
                " AND Documentos_Cabecera.Terminal <= " & ParametroSQL("TerminalFinal") &
                " AND Documentos_Cabecera.Fecha >= " & ParametroSQL("FechaInicial") &
                " AND Documentos_Cabecera.Fecha <= " & ParametroSQL("FechaFinal")

            TaFormasPago = DocumentoVenta.Obtener_Filas_FormasPago_Nuevo(SqlDocs)

            ' The POS collection-method filter is active only when the requested range is narrower
            ' than 0 to 99.
            If ParametroDec("MedioCobroInicialTpv") > 0 OrElse ParametroDec("MedioCobroFinalTpv") < 99 Then
                Dim Ids As New List(Of String)
                Dim IdsComprobats As New List(Of String)
                Dim CleId As String

                ' Each payment row is keyed as series plus the number left-padded to eight digits,
                ' e.g. series A and number 42 give A00000042. A key goes to IdsComprobats if a
                ' payment is inside the range and to Ids if one is outside; a document with mixed
                ' payments lands in both.
                For Each FilaFP In TaFormasPago.Select("", "Serie,Numero")
                    If (FilaFP.Forma_Pago >= ParametroDec("MedioCobroInicialTpv")) AndAlso (FilaFP.Forma_Pago <= ParametroDec("MedioCobroFinalTpv")) Then
                        CleId = FilaFP.Serie + FilaFP.Numero.ToString.PadLeft(8, "0")
                        If Not IdsComprobats.Contains(CleId) Then IdsComprobats.Add(CleId)
                    Else
                        CleId = FilaFP.Serie + FilaFP.Numero.ToString.PadLeft(8, "0")
                        If Not Ids.Contains(CleId) Then Ids.Add(CleId)
                    End If
                Next
                ' Blanking keys in Ids that also appear in IdsComprobats keeps any document with
                ' at least one payment in range. Documents with no payment rows at all are in
                ' neither list and are never removed.
                If IdsComprobats.Count > 0 Then
                    For IdTxt1 As Integer = 0 To IdsComprobats.Count - 1
                        For IdTxt2 As Integer = 0 To Ids.Count - 1
                            If Ids(IdTxt2) = IdsComprobats(IdTxt1) Then Ids(IdTxt2) = ""
                        Next
                    Next
                End If
                If Ids.Count > 0 Then
                    For IdTxt1 As Integer = 0 To Ids.Count - 1
                        If Ids(IdTxt1) <> "" Then
                            ' Removal matches the key against Numero_Documento, so it depends on
                            ' that column holding the same series plus eight-digit number form.
                            For Each FilaDocEsp In TaDocEsp.Select("Numero_Documento = '" & Ids(IdTxt1) & "'")
                                FilaDocEsp.Delete()
                            Next
                        End If
                    Next
                End If
                ' Commits the deletions so the removed lines no longer take part in the counting
                ' below.
                TaDocEsp.AcceptChanges()
            End If

            Dim NumDoc As String = ""
            ' Sorting by Numero_Documento keeps a document's lines together, and NumDoc holds the
            ' previous document, so each document is counted once on its first line. A document
            ' with three lines adds its Total_Con_Propina, Base1 and Importe_IVA1 only once.
            For Each FilaDocEsp In TaDocEsp.Select("", "Numero_Documento")
                If FilaDocEsp.Numero_Documento <> NumDoc Then
                    TotalTotal += FilaDocEsp.Total_Con_Propina
                    If FilaDocEsp.Pendiente Then
                        ' NumeroDeRecibosFP counts pending POS documents; it later serves as the
                        ' pending count in TaTotal and in the PENDENT row.
                        NumeroDeRecibosFP += 1
                        TotalBaseDoc += CDec(FilaDocEsp!Base1)
                        TotalIvaDoc += CDec(FilaDocEsp!Importe_IVA1)
                    Else
                        NumDocsCobrados += 1
                        TotalBaseDocCob += CDec(FilaDocEsp!Base1)
                        TotalIvaDocCob += CDec(FilaDocEsp!Importe_IVA1)
                    End If
                End If
                NumDoc = FilaDocEsp.Numero_Documento
            Next
            Dim CodigoFP As String = ""
            Dim CodComprobanteWHERE As String = ""
            Dim NumComprobanteWHERE As Decimal = 0

            ' Payment rows sorted by series and number form one contiguous group per document.
            ' When the key changes, the sum in BaseActualFP for the previous group is written to
            ' ImporteCobrado on all lines of that document and then reset. On the first row the
            ' previous key is an empty series with number 0, so effectively only the reset
            ' happens.
            For Each FilaFP In TaFormasPago.Select("", "Serie,Numero")
                If FilaFP.Serie <> CodComprobanteWHERE OrElse FilaFP.Numero <> NumComprobanteWHERE Then
                    For Each FilaDocEsp In TaDocEsp.Select("Serie = '" & CodComprobanteWHERE & "' AND Numero = " & NumComprobanteWHERE)
                        If FilaDocEsp.IsImporteCobradoNull Then
                            FilaDocEsp.ImporteCobrado = 0
                        End If
                        FilaDocEsp.ImporteCobrado = BaseActualFP
                    Next
                    BaseActualFP = 0
                End If

                ' Takes the first payment method with this code; when none matches, CodigoFP keeps
                ' the description from the previous row.
                For Each Fila In TaFor.Select("Codigo =" & FilaFP.Forma_Pago)
                    CodigoFP = Fila.Descripcion
                    Exit For
                Next

                ' MiProva is true only when the document is still in TaDocEsp; only then is a
                ' collection sub-line added and counted in TotalCobrado.
                Dim MiProva As Boolean = False
                For Each FilaDocEsp In TaDocEsp.Select("Serie = '" & FilaFP.Serie & "' AND Numero = " & FilaFP.Numero)
                    MiProva = True
                Next
                If MiProva Then
                    TaSubLin.AddDtSubEspecial136Row(FilaFP.Serie, FilaFP.Numero, CodigoFP, FilaFP.Importe_Pago, 0, FilaFP.Tipo, "", True)
                    TotalCobrado += FilaFP.Importe_Pago
                End If
                ' BaseActualFP grows for every payment row of the group, even for documents absent
                ' from TaDocEsp; for those the write-back simply finds no lines.
                BaseActualFP += FilaFP.Importe_Pago
                CodComprobanteWHERE = FilaFP.Serie
                NumComprobanteWHERE = FilaFP.Numero
            Next
            TaSubLin.AcceptChanges()

            ' A group is written only when the next key appears, so the last group is flushed
            ' here; CodComprobanteWHERE stays empty only when there were no payment rows.
            If CodComprobanteWHERE <> "" Then
                For Each FilaDocEsp In TaDocEsp.Select("Serie = '" & CodComprobanteWHERE & "' AND Numero = " & NumComprobanteWHERE)
                    If FilaDocEsp.IsImporteCobradoNull Then
                        FilaDocEsp.ImporteCobrado = 0
                    End If
                    FilaDocEsp.ImporteCobrado = BaseActualFP
                Next
            End If


            ' When the client has a default payment method, its description is stored. Otherwise the
            ' description is cleared.
            For Each FilaDocEsp In TaDocEsp.Select()
                If FilaDocEsp.IsForma_PagoNull Then
                    FilaDocEsp.DescFPCliente = ""
                Else
                    For Each Fila In TaFor.Select("Codigo =" & FilaDocEsp.Forma_Pago)
                        FilaDocEsp.DescFPCliente = Fila.Descripcion
                        Exit For
                    Next
                End If
            Next
            TaDocEsp.AcceptChanges()



            ' Invoice filter, parallel to the POS one, using invoice date and the management
            ' series range; it has no terminal range.
            SqlDocs = "FacturasVenta_Cabecera.Fecha_Factura >= " & ParametroSQL("FechaInicial") &
                " AND FacturasVenta_Cabecera.Fecha_Factura <= " & ParametroSQL("FechaFinal") &
                " AND FacturasVenta_Cabecera.Codigo_Cliente >= " & ParametroSQL("ClienteInicial") &
                " AND FacturasVenta_Cabecera.Codigo_Cliente <= " & ParametroSQL("ClienteFinal") &
                " AND FacturasVenta_Cabecera.Serie >= " & ParametroSQL("SerieGestionInicial") &
                " AND FacturasVenta_Cabecera.Serie <= " & ParametroSQL("SerieGestionFinal")

            ' For invoices, pending means Cobros_Total_Pendiente is not zero.
            If ParametroStr("Pendientes") = "1" Then
                SqlDocs += " AND FacturasVenta_Cabecera.Cobros_Total_Pendiente <> 0"
            End If
            If ParametroStr("Pendientes") = "2" Then
                SqlDocs += " AND FacturasVenta_Cabecera.Cobros_Total_Pendiente = 0"
            End If

            If ParametroDec("TipoClienteInicial") > 0 Then
                SqlDocs += " AND Clientes.Tipo_Cliente >= " & ParametroSQL("TipoClienteInicial") &
                    " AND Clientes.Tipo_Cliente <= " & ParametroSQL("TipoClienteFinal")
            End If
            If ParametroDec("FormaPagoInicial") > 0 Then
                SqlDocs += " AND Clientes.Forma_Pago >= " & ParametroSQL("FormaPagoInicial") &
                    " AND Clientes.Forma_Pago <= " & ParametroSQL("FormaPagoFinal")
            End If

            Campos = "FacturasVenta_Cabecera.Serie as Serie_Factura, FacturasVenta_Cabecera.Num_Factura, FacturasVenta_Cabecera.Fecha_Factura, FacturasVenta_Cabecera.Codigo_Cliente," &
                " AlbaranesVenta_Lineas.Articulo, AlbaranesVenta_Lineas.Descripcion, AlbaranesVenta_Lineas.Unidades, AlbaranesVenta_Lineas.Total, Clientes.Nombre_Fiscal," &
                " Clientes.Nif as Nif_Cliente, Clientes.Forma_Pago, Clientes.Tipo_Cliente, FacturasVenta_Cabecera.Total_Factura, FacturasVenta_Cabecera.Cobros_Total_Pagado," &
                " FacturasVenta_Cabecera.Cobros_Total_Pendiente, FacturasVenta_Cabecera.Base1, FacturasVenta_Cabecera.Impor_Iva1, FacturasVenta_Cabecera.Porcen_Dto"
            ' Invoice lines reach delivery note lines through Num_Albaran and Serie_Albaran, so
            ' article, description, units and line total come from those lines; the LEFT JOIN
            ' leaves them empty when none match.
            Tablas = "FacturasVenta_Cabecera INNER JOIN FacturasVenta_Lineas ON FacturasVenta_Cabecera.Serie = FacturasVenta_Lineas.Serie AND FacturasVenta_Cabecera.Num_Factura = FacturasVenta_Lineas.Num_Factura LEFT OUTER JOIN AlbaranesVenta_Lineas ON FacturasVenta_Lineas.Num_Albaran = AlbaranesVenta_Lineas.Num_Albaran AND FacturasVenta_Lineas.Serie_Albaran = AlbaranesVenta_Lineas.Serie LEFT OUTER JOIN Clientes ON FacturasVenta_Cabecera.Codigo_Cliente = Clientes.Codigo"

            Ta.Fill(TaDoc, Campos, Tablas, SqlDocs, "", True, True, "")

            '____________________________NUEVO para gestion ___________________________
            SqlDocs = "FacturasVenta_Cabecera.Fecha_Factura >= " & ParametroSQL("FechaInicial") &
                " AND FacturasVenta_Cabecera.Fecha_Factura <= " & ParametroSQL("FechaFinal") &
                " AND FacturasVenta_Vto.Serie >= " & ParametroSQL("SerieGestionInicial") &
                " AND FacturasVenta_Vto.Serie <= " & ParametroSQL("SerieGestionFinal")

            SqlDocs += " AND FacturasVenta_Vto.Codigo_Cliente >= " & ParametroSQL("ClienteInicial") &
                " AND FacturasVenta_Vto.Codigo_Cliente <= " & ParametroSQL("ClienteFinal")

            Tablas = "FacturasVenta_Vto INNER JOIN FacturasVenta_Cabecera ON FacturasVenta_Vto.Serie = FacturasVenta_Cabecera.Serie AND FacturasVenta_Vto.Num_Factura = FacturasVenta_Cabecera.Num_Factura"
            Campos = "FacturasVenta_Vto.Serie, FacturasVenta_Vto.Num_Factura as Numero, FacturasVenta_Vto.Desc_MedioCobro as DescMedioCobro, FacturasVenta_Vto.Importe as ImporteCobro, FacturasVenta_Cabecera.Total_Factura as TotalDocumento, FacturasVenta_Vto.Pagado as ReciboPagado, FacturasVenta_Vto.Desc_Forma_Pago, FacturasVenta_Vto.Medio_De_Cobro, FacturasVenta_Vto.Forma_Pago"

            Dim FormasPagoVto As New DataTable
            Ta.Fill(FormasPagoVto, Campos, Tablas, SqlDocs, "", False, True, "")

            ' Uses the management collection-method range on Medio_De_Cobro. Receipts with
            ' Medio_De_Cobro zero are ignored, so an invoice whose receipts all have zero is never
            ' removed here.
            If ParametroDec("MedioCobroInicialGes") > 0 OrElse ParametroDec("MedioCobroFinalGes") < 99 Then
                Dim Ids As New List(Of String)
                Dim IdsComprobats As New List(Of String)
                Dim CleId As String

                For Each FilaVto As DataRow In FormasPagoVto.Select("Medio_De_Cobro>0", "Serie,Numero")
                    If (CDec(FilaVto("Medio_De_Cobro")) >= ParametroDec("MedioCobroInicialGes")) AndAlso (CDec(FilaVto("Medio_De_Cobro")) <= ParametroDec("MedioCobroFinalGes")) Then
                        CleId = CStr(FilaVto("Serie")) + CStr(FilaVto("Numero")).PadLeft(8, "0")
                        If Not IdsComprobats.Contains(CleId) Then IdsComprobats.Add(CleId)
                    Else
                        CleId = CStr(FilaVto("Serie")) + CStr(FilaVto("Numero")).PadLeft(8, "0")
                        If Not Ids.Contains(CleId) Then Ids.Add(CleId)
                    End If
                Next
                If IdsComprobats.Count > 0 Then
                    For IdTxt1 As Integer = 0 To IdsComprobats.Count - 1
                        For IdTxt2 As Integer = 0 To Ids.Count - 1
                            If Ids(IdTxt2) = IdsComprobats(IdTxt1) Then Ids(IdTxt2) = ""
                        Next
                    Next
                End If
                If Ids.Count > 0 Then
                    For IdTxt1 As Integer = 0 To Ids.Count - 1
                        If Ids(IdTxt1) <> "" Then
                            ' For each key to remove, all remaining invoice lines are scanned;
                            ' Select returns only current rows, so lines deleted for an earlier
                            ' key are not seen again.
                            For Each FilaDoc In TaDoc.Select("", "Serie_Factura,Num_Factura")
                                Comprob = FilaDoc.Serie_Factura + FilaDoc.Num_Factura.ToString.PadLeft(8, "0")
                                If Ids(IdTxt1) = Comprob Then FilaDoc.Delete()
                            Next
                        End If
                    Next
                End If
                TaDoc.AcceptChanges()
            End If
            ' The POS collection-method range is also applied to invoices, through each receipt's
            ' Forma_Pago. An invoice must pass both this and the management filter to stay.
            If ParametroDec("MedioCobroInicialTpv") > 0 OrElse ParametroDec("MedioCobroFinalTpv") < 99 Then
                Dim Ids As New List(Of String)
                Dim IdsComprobats As New List(Of String)
                Dim CleId As String

                For Each FilaVto As DataRow In FormasPagoVto.Select("Forma_Pago>0", "Serie,Numero")
                    If (CDec(FilaVto("Forma_Pago")) >= ParametroDec("MedioCobroInicialTpv")) AndAlso (CDec(FilaVto("Forma_Pago")) <= ParametroDec("MedioCobroFinalTpv")) Then
                        CleId = CStr(FilaVto("Serie")) + CStr(FilaVto("Numero")).PadLeft(8, "0")
                        If Not IdsComprobats.Contains(CleId) Then IdsComprobats.Add(CleId)
                    Else
                        CleId = CStr(FilaVto("Serie")) + CStr(FilaVto("Numero")).PadLeft(8, "0")
                        If Not Ids.Contains(CleId) Then Ids.Add(CleId)
                    End If
                Next
                If IdsComprobats.Count > 0 Then
                    For IdTxt1 As Integer = 0 To IdsComprobats.Count - 1
                        For IdTxt2 As Integer = 0 To Ids.Count - 1
                            If Ids(IdTxt2) = IdsComprobats(IdTxt1) Then Ids(IdTxt2) = ""
                        Next
                    Next
                End If
                If Ids.Count > 0 Then
                    For IdTxt1 As Integer = 0 To Ids.Count - 1
                        If Ids(IdTxt1) <> "" Then
                            For Each FilaDoc In TaDoc.Select("", "Serie_Factura,Num_Factura")
                                Comprob = FilaDoc.Serie_Factura + FilaDoc.Num_Factura.ToString.PadLeft(8, "0")
                                If Ids(IdTxt1) = Comprob Then FilaDoc.Delete()
                            Next
                        End If
                    Next
                End If
                TaDoc.AcceptChanges()
            End If
            '_______________________________________________________________________________________________


            NumDoc = ""
            ' Counts each invoice once, on its first line, using the series plus padded number
            ' key; a nonzero Cobros_Total_Pendiente marks it as pending.
            For Each FilaDoc In TaDoc.Select("", "Serie_Factura,Num_Factura")
                Comprob = FilaDoc.Serie_Factura + FilaDoc.Num_Factura.ToString.PadLeft(8, "0")
                If Comprob <> NumDoc Then
                    If FilaDoc.Cobros_Total_Pendiente <> 0 Then
                        NumDocsFactur += 1
                        TotalBaseFact += CDec(FilaDoc!Base1)
                        TotalIvaFact += CDec(FilaDoc!Impor_Iva1)
                    Else
                        NumDocsFacturCobrados += 1
                        TotalBaseFactCob += CDec(FilaDoc!Base1)
                        TotalIvaFactCob += CDec(FilaDoc!Impor_Iva1)
                    End If
                End If
                NumDoc = FilaDoc.Serie_Factura + FilaDoc.Num_Factura.ToString.PadLeft(8, "0")
            Next


            '________________INICI_________________
            Dim CodComprobante As String = ""
            Dim NumMediosCobro As Integer = -1
            Dim mMediosCobro As String()
            Dim mModifCobrada As Boolean()

            ' This builds one entry per distinct invoice series with its SeriesChecker.EsSerieBloqueadaFacturas
            ' result. The rows are sorted by series, so each series appears once. NumMediosCobro
            ' stays at -1 when there are no invoices.
            If TaDoc.Rows.Count > 0 Then
                ' Series arrays are built from the sorted lines before any line is copied, so the
                ' Tipo lookups below can scan them by index.
                For Each FilaDoc In TaDoc.Select("", "Serie_Factura")
                    If FilaDoc.Serie_Factura <> CodComprobante Then
                        NumMediosCobro += 1
                        If NumMediosCobro = 0 Then
                            ReDim mMediosCobro(0)
                            ReDim mModifCobrada(0)
                        Else
                            ReDim Preserve mMediosCobro(NumMediosCobro)
                            ReDim Preserve mModifCobrada(NumMediosCobro)
                        End If
                        mMediosCobro(NumMediosCobro) = FilaDoc.Serie_Factura
                        mModifCobrada(NumMediosCobro) = SeriesChecker.EsSerieBloqueadaFacturas(FilaDoc.Serie_Factura)
                    End If
                    CodComprobante = FilaDoc.Serie_Factura
                Next
            End If

            CodigoFP = ""
            Dim Tipo As Integer

            CodComprobante = ""

            If TaDoc.Rows.Count > 0 Then
                ' Each invoice line becomes a TaDocEsp row carrying the padded key, the discounted
                ' line amount, the client's payment method description and Tipo; the pending flag
                ' passed is False.
                For Each FilaDoc In TaDoc.Select("", "Serie_Factura,Num_Factura")
                    Comprob = FilaDoc.Serie_Factura + FilaDoc.Num_Factura.ToString.PadLeft(8, "0")
                    CodigoFP = ""

                    For Each Fila In TaFor.Select("Codigo =" & FilaDoc.Forma_Pago)
                        CodigoFP = Fila.Descripcion
                        Exit For
                    Next
                    ' Tipo is 5 for a line whose series has EsSerieBloqueadaFacturas true, otherwise 1.
                    Tipo = 1
                    For k As Integer = 0 To NumMediosCobro
                        If mMediosCobro(k) = FilaDoc.Serie_Factura AndAlso mModifCobrada(k) = True Then
                            Tipo = 5
                        End If
                    Next
                    If Comprob <> CodComprobante Then
                        ' TotalTotalGes adds each invoice total once, on the invoice's first line.
                        TotalTotalGes += FilaDoc.Total_Factura
                    End If
                    CodComprobante = Comprob
                    ' Applies the invoice discount percentage to the line total: a total of 50
                    ' with Porcen_Dto 10 gives 5 off, so 45 is stored.
                    BaseActualFP = FilaDoc.Total
                    If CDec(FilaDoc!Porcen_Dto) <> 0 Then
                        BaseActualFP = (FilaDoc.Total * CDec(FilaDoc!Porcen_Dto)) / 100
                        BaseActualFP = FilaDoc.Total - BaseActualFP
                    End If

                    TaDocEsp.AddDtEspecial136Row(0, FilaDoc.Fecha_Factura, FilaDoc.Articulo, FilaDoc.Descripcion, FilaDoc.Unidades, BaseActualFP, Comprob,
                                                                            FilaDoc.Codigo_Cliente, FilaDoc.Nombre_Fiscal, FilaDoc.Nif_Cliente,
                                                                            FilaDoc.Tipo_Cliente, False, FilaDoc.Serie_Factura, FilaDoc.Num_Factura,
                                                                            FilaDoc.Total_Factura, 0, 0, "", 0, FilaDoc.Cobros_Total_Pagado, CodigoFP, Tipo)
                Next
                TaDocEsp.AcceptChanges()
            End If


            If FormasPagoVto.Rows.Count > 0 Then
                ' Receipts are sorted by series; each receipt whose invoice still has lines in
                ' TaDoc becomes a collection sub-line, whether paid or not.
                For Each FilaVto As DataRow In FormasPagoVto.Select("", "Serie")
                    Dim MiProva As Boolean = False
                    Dim CodComp2 As String = FilaVto("Serie")
                    Dim NumComp2 As Decimal = FilaVto("Numero")

                    For Each FilaDoc In TaDoc.Select("Serie_Factura ='" & CodComp2 & "' AND Num_Factura = " & NumComp2)
                        MiProva = True
                        Exit For
                    Next

                    If MiProva Then
                        Tipo = 1
                        ' Same rule as for invoice lines: Tipo 5 when the receipt's series is
                        ' marked in mModifCobrada, otherwise 1.
                        For k As Integer = 0 To NumMediosCobro
                            If mMediosCobro(k) = CStr(FilaVto("Serie")) AndAlso mModifCobrada(k) = True Then Tipo = 5 : Exit For
                        Next

                        Dim ReciboPagado As Boolean = FilaVto("ReciboPagado")

                        Dim CodComprobanteVto As String = FilaVto("Serie")
                        Dim DescMedioCobro As String = FilaVto("DescMedioCobro")
                        Dim ImporteDeCobroWHERE As Decimal = FilaVto("ImporteCobro")
                        Dim NumeroRecibo As Decimal = FilaVto("Numero")
                        ' A paid receipt without a collection-method description falls back to its
                        ' payment form description, so it is grouped under that name in the
                        ' per-method totals.
                        If ReciboPagado Then
                            If DescMedioCobro = "" Then DescMedioCobro = FilaVto("Desc_Forma_Pago")
                        End If
                        ' Only paid receipts add to TotalCobradoGes; unpaid ones still appear as
                        ' sub-lines with ReciboPagado False.
                        If ReciboPagado Then
                            TotalCobradoGes += ImporteDeCobroWHERE
                        End If
                        TaSubLin.AddDtSubEspecial136Row(CodComprobanteVto, NumeroRecibo, DescMedioCobro, ImporteDeCobroWHERE, 0, Tipo, "", ReciboPagado)
                        CodComprobante = FilaVto("Serie")
                    End If
                Next
                TaSubLin.AcceptChanges()
            End If


            ' zClsDinero with VentasParaTotal rounding splits an amount into ValorBase and
            ' ValorIva through Asignar, always called here with the same fixed arguments.
            Dim lTotal As New CapaUtil.zClsDinero(CapaUtil.zDecimales.TipoRedondeo.VentasParaTotal)

            ' When POS documents are not fully collected, the per-document sums are discarded.
            ' Collected base and IVA come from splitting TotalCobrado, and pending ones from
            ' splitting the difference; with a total of 121 and 100 collected, 100 is split as
            ' collected and 21 as pending. When both match, the per-document sums stand.
            If TotalTotal <> TotalCobrado Then
                lTotal.Asignar(TotalCobrado, 21, True, 0)
                TotalBaseDocCob = lTotal.ValorBase
                TotalIvaDocCob = lTotal.ValorIva

                BaseActualFP = TotalTotal - TotalCobrado
                lTotal = New CapaUtil.zClsDinero(CapaUtil.zDecimales.TipoRedondeo.VentasParaTotal)
                lTotal.Asignar(BaseActualFP, 21, True, 0)
                TotalBaseDoc = lTotal.ValorBase
                TotalIvaDoc = lTotal.ValorIva
            End If

            ' A fresh instance keeps the POS split from leaking into the invoice split.
            lTotal = New CapaUtil.zClsDinero(CapaUtil.zDecimales.TipoRedondeo.VentasParaTotal)

            ' Same recalculation for invoices, using TotalTotalGes and the paid receipts in
            ' TotalCobradoGes.
            If TotalTotalGes <> TotalCobradoGes Then
                lTotal.Asignar(TotalCobradoGes, 21, True, 0)
                TotalBaseFactCob = lTotal.ValorBase
                TotalIvaFactCob = lTotal.ValorIva
                BaseActualFP = TotalTotalGes - TotalCobradoGes
                lTotal = New CapaUtil.zClsDinero(CapaUtil.zDecimales.TipoRedondeo.VentasParaTotal)
                lTotal.Asignar(BaseActualFP, 21, True, 0)
                TotalBaseFact = lTotal.ValorBase
                TotalIvaFact = lTotal.ValorIva
            End If

            ' TaTotal gets exactly one row holding the four counts and the collected and pending
            ' base and IVA for both sources.
            TaTotal.AddDtEspecial136TotalesRow(NumDocsCobrados, NumeroDeRecibosFP, NumDocsFacturCobrados, NumDocsFactur, TotalBaseDocCob, TotalBaseDoc, TotalBaseFactCob, TotalBaseFact, TotalIvaDocCob, TotalIvaDoc, TotalIvaFactCob, TotalIvaFact)


            'TOTALS PER FORMA DE PAGO
            Dim mDescMedioCobro() As String
            Dim mImporte() As Decimal
            Dim mNumRecibos() As Decimal
            Dim FilaLin As DsEspecialDos.DtSubEspecial136Row

            NumMediosCobro = -1
            Comprob = ""
            ' Sub-lines sorted by description form consecutive groups, and blank descriptions are
            ' skipped. Unpaid receipts are included: two lines named X for 10 and 15 give one row
            ' with 2 receipts and 25.
            For Each FilaLin In TaSubLin.Select("", "DescMedioCobro")
                If FilaLin.DescMedioCobro.Trim <> "" Then
                    If FilaLin.DescMedioCobro <> Comprob Then
                        NumMediosCobro += 1
                        If NumMediosCobro = 0 Then
                            ReDim mDescMedioCobro(0)
                            ReDim mImporte(0)
                            ReDim mNumRecibos(0)
                        Else
                            ReDim Preserve mDescMedioCobro(NumMediosCobro)
                            ReDim Preserve mImporte(NumMediosCobro)
                            ReDim Preserve mNumRecibos(NumMediosCobro)
                        End If
                    End If
                    mDescMedioCobro(NumMediosCobro) = FilaLin.DescMedioCobro
                    mImporte(NumMediosCobro) += FilaLin.ImporteCobro
                    mNumRecibos(NumMediosCobro) += 1
                    Comprob = FilaLin.DescMedioCobro
                End If
            Next
            ' When no sub-line has a description, NumMediosCobro stays -1 and no method row is
            ' added.
            For i As Integer = 0 To NumMediosCobro
                TaFinal.AddDtEspecial136TotalFPRow(mNumRecibos(i), mDescMedioCobro(i), mImporte(i))
            Next
            TaFinal.AcceptChanges()
            'fi_________________
            'si no coincideix el total de documents pendents amb el de recibos es nota el descuadre
            Dim Pendent As Decimal = TotalBaseFact + TotalBaseDoc + TotalIvaDoc + TotalIvaFact
            Dim Recibos As Decimal = NumeroDeRecibosFP + NumDocsFactur
            ' The PENDENT row is added only when a pending amount remains; its count is pending
            ' POS documents plus pending invoices.
            If Pendent <> 0 Then
                TaFinal.AddDtEspecial136TotalFPRow(Recibos, "PENDENT", Pendent)
            End If

            AsignarParametro("xTitulo", TituloListado, True)
            ' TaDocEsp now holds both POS lines and invoice lines, so the main listing shows both
            ' sources together.
            EnlazarListado(TaDocEsp)
            EnlazarSublistado("nCobros", TaSubLin)
            EnlazarSublistado("nTotales", TaTotal)
            EnlazarSublistado("nTotalesFP", TaFinal)

            ' Pendent is reused for the overall base: collected plus pending, for POS documents
            ' and invoices alike.
            Pendent = TotalBaseFact + TotalBaseFactCob + TotalBaseDocCob + TotalBaseDoc
            AsignarParametro("nTotalBase", Pendent, True)
            ' Same sum for IVA across both sources and both states.
            Pendent = TotalIvaFactCob + TotalIvaFact + TotalIvaDocCob + TotalIvaDoc
            AsignarParametro("nTotalIva", Pendent, True)
        End Sub
    End Class
End Class
