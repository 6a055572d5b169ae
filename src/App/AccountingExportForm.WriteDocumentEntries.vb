' Turns the point-of-sale documents of one series, terminal and date range into accounting journal
' output. WriteDocumentEntries loads the matching document headers and their payments, then walks
' the headers in date and number order. For each document it adds VAT rates, bases and amounts
' into VatRates, VatBases and VatAmounts, and payments into _paymentTotals. It then hands the
' document to a posting routine chosen by document type, marks the day as exported, calls
' ClearEntryTotals and flushes the pending records to both writers. WriteVatEntries posts one
' rectifying invoice from those shared totals: a customer debit, sales credits and VAT credits
' that carry the rectified invoice's data.
Imports System.Data
Imports System.IO
Imports System.Text
Imports CapaDatos.DsSeriesTpv
Imports CapaDatos.DsDocumentos
Imports CapaUtil
Imports CapaDatos
Imports CapaDatosProcesos
Imports CapaRecursos.RecursosProgramas

Partial Public Class AccountingExportForm
    Inherits FormBaseVisualConPie

    '******************************************************
    'Los Documentos
    'Conceptos: Facturas Simplificadas/Facturas
    '           Facturas Rectificativas
    '           Facturas de Anticipos
    '           Facturas C.A.
    'Los Tiquet
    '******************************************************
    Private Sub WriteDocumentEntries(ByVal x As SeriesTpvRow,
                 ByVal iTerminal As Decimal, ByVal Fecha_Desde As Date, ByVal Fecha_Hasta As Date,
                  ByVal oExport As JournalEntryMaintenance, ByVal iTipoDocu As Integer)
        ' Document type iTipoDocu picks the posting routine. Types 1 and 6 go to PostSalesEntries,
        ' 2 and 4 to WriteInvoiceEntry, and 5 to WriteVatEntries. Any other value still loads,
        ' accumulates, numbers and flushes each document, but posts nothing and marks nothing as
        ' exported.
        Dim sFiltro As String
        Dim dtDocus As Documentos_CabeceraDataTable
        Dim FechaApunte As Date
        Dim FechaFactura As Date
        Dim oDoc As Documentos_CabeceraRow
        Dim oTabla As zTableAdapter
        Dim dtPagos As DsInformesPuente.DtFPContabilidadDataTable
        ' Holds the tips of the current document only. It is reset to zero after each document is
        ' posted.
        Dim dImporteTotalPropinas As Decimal
        ' Running entry number, passed ByVal to the posting routines so their own increments never
        ' come back here. For type 5 it starts at 99000. WriteVatEntries adds 1 to its copy and
        ' writes "99001". This loop then adds 1, so the next document gets "99002".
        Dim dNumeroApunte As Decimal

        Dim sTextoInicio As String
        Dim sDesde As String
        Dim sHasta As String
        Dim oRow As DsInformesPuente.DtFPContabilidadRow
        Dim sFiltroSerie As String

        dImporteTotalPropinas = 0D
        dNumeroApunte = 0D
        'Variables para las cabeceras d elas facturas
        oTabla = New zTableAdapter
        dtPagos = New DsInformesPuente.DtFPContabilidadDataTable
        dtDocus = New Documentos_CabeceraDataTable
        ' These strings only feed the boundary-note text. Day and month are not zero-padded, so a
        ' single-digit day or month prints as one digit.
        sDesde = Fecha_Desde.Day & "/" & Fecha_Desde.Month & "/" & Fecha_Desde.Year
        sHasta = Fecha_Hasta.Day & "/" & Fecha_Hasta.Month & "/" & Fecha_Hasta.Year
        ' Each document type starts numbering from its own base so that types do not share
        ' numbers. A type not listed here starts from 0.
        If iTipoDocu = 1 Then dNumeroApunte = 50000D
        If iTipoDocu = 2 Then dNumeroApunte = 90000D
        If iTipoDocu = 4 Then dNumeroApunte = 80000D
        If iTipoDocu = 5 Then dNumeroApunte = 99000D
        If iTipoDocu = 6 Then dNumeroApunte = 60000D
        ' Single quotes in the series are doubled so the value stays a SQL literal. Rows are
        ' ordered by Fecha_Sistema, then Numero, so entry numbers follow the document order.
        sFiltro = "Tipo = " & iTipoDocu.ToString & " AND Serie = '" & x.Serie.Replace("'", "''") & "'"
        sFiltro = sFiltro & " AND Terminal = " & iTerminal.ToString & " AND " & _
                         CapaUtil.zSQL.FechaEntre("Fecha_Sistema", Fecha_Desde, Fecha_Hasta)
        oTabla.Fill(dtDocus, "*", "Documentos_Cabecera", sFiltro, "Fecha_Sistema,Numero", False, True, "")
        'Cargo todos los pagos
        sFiltroSerie = "Documentos_Cabecera.Tipo = " & iTipoDocu.ToString & " AND Documentos_Cabecera.Serie = '" & x.Serie.Replace("'", "''") & "'"
        sFiltroSerie = sFiltroSerie & " AND Documentos_Cabecera.Terminal = " & iTerminal.ToString & " AND " & _
                         CapaUtil.zSQL.FechaEntre("Documentos_Cabecera.Fecha_Sistema", Fecha_Desde, Fecha_Hasta)

        ' Payments for the whole range are loaded once here and filtered per document in memory
        ' below. The table created earlier is replaced by this result.
        dtPagos = EstablecerFopaPdif(sFiltroSerie)
        'areaSerieContabilidad
        If SuppressBoundaryNotes = False Then
            If dtDocus.Rows.Count > 0 Then
                sTextoInicio = "**INICIO APUNTES DOCUMENTOS DE LA SERIE " & x.Serie & " DEL " _
                & sDesde & " AL " & sHasta & "**"
                WriteBoundaryNote(sTextoInicio)
            End If
        End If
        'Recorro la cabecera de las Facturas
        FechaApunte = CapaUtil.zSQL.FechaMinima()
        FechaFactura = CapaUtil.zSQL.FechaMinima()

        For Each oDoc In dtDocus.Rows
            ' DocumentNumber and _firstNumber are form-level state. WriteVatEntries reads them for
            ' entry descriptions and for the invoice number of its VAT entries, so they must be
            ' set before the posting call.
            DocumentNumber = oDoc.Numero_Documento
            _firstNumber = oDoc.Numero.ToString
            'Compruebo los Tipos de IVA de la Cabecera
            If oDoc.Base1 <> 0D Or oDoc.IVA1 <> 0D Then
                VatRates(CType(oDoc.IVA1, Integer)) = oDoc.IVA1
                VatBases(CType(oDoc.IVA1, Integer)) += oDoc.Base1
                VatAmounts(CType(oDoc.IVA1, Integer)) += oDoc.Importe_IVA1
            End If
            If oDoc.Base2 <> 0D Or oDoc.IVA2 <> 0D Then
                VatRates(CType(oDoc.IVA2, Integer)) = oDoc.IVA2
                VatBases(CType(oDoc.IVA2, Integer)) += oDoc.Base2
                VatAmounts(CType(oDoc.IVA2, Integer)) += oDoc.Importe_IVA2
            End If
            If oDoc.Base3 <> 0D Or oDoc.IVA3 <> 0D Then
                VatRates(CType(oDoc.IVA3, Integer)) = oDoc.IVA3
                VatBases(CType(oDoc.IVA3, Integer)) += oDoc.Base3
                VatAmounts(CType(oDoc.IVA3, Integer)) += oDoc.Importe_IVA3
            End If
            If oDoc.Base4 <> 0D Or oDoc.IVA4 <> 0D Then
                VatRates(CType(oDoc.IVA4, Integer)) = oDoc.IVA4
                VatBases(CType(oDoc.IVA4, Integer)) += oDoc.Base4
                VatAmounts(CType(oDoc.IVA4, Integer)) += oDoc.Importe_IVA4
            End If
            If oDoc.Base5 <> 0D Or oDoc.IVA5 <> 0D Then
                VatRates(CType(oDoc.IVA5, Integer)) = oDoc.IVA5
                VatBases(CType(oDoc.IVA5, Integer)) += oDoc.Base5
                VatAmounts(CType(oDoc.IVA5, Integer)) += oDoc.Importe_IVA5
            End If
            'Cargo los Formas de Pago
            Dim rs() As DataRow = dtPagos.Select("Serie = " & CapaUtil.zSQL.Cadena(oDoc.Serie) & " AND Numero = " & oDoc.Numero)
            Dim oIteR As Integer
            For oIteR = 0 To rs.Length - 1
                oRow = rs(oIteR)
                ' For types 1 and 6, deferred payments (Pago_Aplazado) are left out of the totals.
                ' Other types add every payment. _paymentTotals is indexed by the payment form
                ' converted to Integer.
                If iTipoDocu = 1 Or iTipoDocu = 6 Then
                    If oRow.Pago_Aplazado = False Then
                        _paymentTotals(CType(oRow.Forma_Pago, Integer)) += oRow.Importe_Pago
                    End If
                Else
                    'Utilizo el Importe_Pago, el importe_entregado es el importe entregado por el
                    'cliente en metálico, no le descuento la parte de devolucion.

                    _paymentTotals(CType(oRow.Forma_Pago, Integer)) += oRow.Importe_Pago

                End If
            Next
            'Las propinas
            dImporteTotalPropinas += oDoc.Propina
            ' FechaApunte takes the document's Fecha and FechaFactura its Fecha_Sistema. The
            ' export mark and the invoice dates use FechaFactura.
            FechaApunte = oDoc.Fecha
            FechaFactura = oDoc.Fecha_Sistema
            '******************************************************
            Dim bAplicarCtaArticulo As Boolean = False
            If x.AplicarCtaPorArticulo Then bAplicarCtaArticulo = True

            If bAplicarCtaArticulo = True Then
                'Paso los importes de las líneas de la factura.
                GroupLinesByAccountAndVat(x, oDoc.Terminal, oDoc.Fecha_Sistema, oDoc.Numero, oDoc.Serie,
                                          oExport, iTipoDocu)
            End If

            If iTipoDocu = 1 Then
                ' For types 1 and 6, a series with CtaClienteGeneral_Propia = 2 and a document
                ' with a customer code above 0 passes True and that code. Otherwise it passes
                ' False and 0.
                If x.CtaClienteGeneral_Propia = 2 And oDoc.Codigo_Cliente > 0 Then
                    PostSalesEntries(FechaFactura, x, bAplicarCtaArticulo, iTipoDocu,
                                    dNumeroApunte, iTerminal, FechaApunte, dImporteTotalPropinas, oExport, 1, False, True, oDoc.Codigo_Cliente)
                Else
                    PostSalesEntries(FechaFactura, x, bAplicarCtaArticulo, iTipoDocu,
                                    dNumeroApunte, iTerminal, FechaApunte, dImporteTotalPropinas, oExport, 1, False, False, 0D)
                End If
            End If
            ' Types 2 and 4 share WriteInvoiceEntry with the customer and document total. Type 5
            ' also passes the rectified invoice's number, type and date.
            If iTipoDocu = 2 Then WriteInvoiceEntry(FechaFactura, x, bAplicarCtaArticulo, iTipoDocu,
                                    dNumeroApunte, iTerminal, FechaApunte, dImporteTotalPropinas, oExport, oDoc.Codigo_Cliente, oDoc.Total_Documento)
            If iTipoDocu = 4 Then WriteInvoiceEntry(FechaFactura, x, bAplicarCtaArticulo, iTipoDocu,
                                    dNumeroApunte, iTerminal, FechaApunte, dImporteTotalPropinas, oExport, oDoc.Codigo_Cliente, oDoc.Total_Documento)
            If iTipoDocu = 5 Then WriteVatEntries(FechaFactura, x, bAplicarCtaArticulo, iTipoDocu,
                                    dNumeroApunte, iTerminal, FechaApunte, dImporteTotalPropinas, oExport, oDoc.Codigo_Cliente, oDoc.Total_Documento, oDoc.Numero_Fra_Rectificada, oDoc.Tipo_Fra_Rectificada, oDoc.Fecha_Fra_Rectificada)
            'Valido para TarjetaRegalo
            If iTipoDocu = 6 Then
                If x.CtaClienteGeneral_Propia = 2 And oDoc.Codigo_Cliente > 0 Then
                    PostSalesEntries(FechaFactura, x, bAplicarCtaArticulo, iTipoDocu,
                                    dNumeroApunte, iTerminal, FechaApunte, dImporteTotalPropinas, oExport, 1, False, True, oDoc.Codigo_Cliente)
                Else
                    PostSalesEntries(FechaFactura, x, bAplicarCtaArticulo, iTipoDocu,
                                    dNumeroApunte, iTerminal, FechaApunte, dImporteTotalPropinas, oExport, 1, False, False, 0D)
                End If
            End If
            ' Each document type marks the day as exported under its own code.
            If iTipoDocu = 1 Then JournalEntryMaintenance.MarcarExportado(iTerminal, FechaFactura, "TB")
            If iTipoDocu = 2 Then JournalEntryMaintenance.MarcarExportado(iTerminal, FechaFactura, "FM")
            If iTipoDocu = 4 Then JournalEntryMaintenance.MarcarExportado(iTerminal, FechaFactura, "FA")
            If iTipoDocu = 5 Then JournalEntryMaintenance.MarcarExportado(iTerminal, FechaFactura, "FR")
            If iTipoDocu = 6 Then JournalEntryMaintenance.MarcarExportado(iTerminal, FechaFactura, "TM")

            ' Clearing must follow the posting call, which has already read the shared totals. The
            ' counter then moves on so the next document gets the next number.
            ClearEntryTotals()
            'Limpio el Total de Propinas
            dImporteTotalPropinas = 0D
            'Sumo 1 al contador de la factura
            dNumeroApunte = Decimal.Add(dNumeroApunte, 1D)
            ' This document's pending records are written as bytes in _textEncoding to both
            ' writers, then emptied so they are not written again with the next document.
            MainWriter.Write(_textEncoding.GetBytes(PendingMainRecord))
            Me.SecondaryWriter.Write(_textEncoding.GetBytes(PendingSecondaryRecord))
            PendingMainRecord = ""
            PendingSecondaryRecord = ""
        Next

        ' The closing note mirrors the opening one, under the same two conditions.
        If SuppressBoundaryNotes = False Then
            If dtDocus.Rows.Count > 0 Then
                sTextoInicio = "**FINAL APUNTES DOCUMENTOS DE LA SERIE " & x.Serie & " DEL " _
                & sDesde & " AL " & sHasta & "**"
                WriteBoundaryNote(sTextoInicio)
            End If
        End If

        ' A last flush after the loop writes whatever is still pending after the closing note.
        MainWriter.Write(_textEncoding.GetBytes(PendingMainRecord))
        Me.SecondaryWriter.Write(_textEncoding.GetBytes(PendingSecondaryRecord))
        PendingMainRecord = ""
        PendingSecondaryRecord = ""

    End Sub

    'Facturas Rectificativas: apuntes del cliente, de las ventas y de los IVAs,
    'con los datos de la factura rectificada.
    Private Sub WriteVatEntries(ByVal FechaFactura As Date, ByVal oSerie As SeriesTpvRow,
                                ByVal bAplicarCtaArticulo As Boolean, ByVal iTipoDocu As Integer,
                                ByVal dNumeroApunte As Decimal, ByVal iTerminal As Decimal,
                                ByVal FechaApunte As Date, ByVal dTotalPropinas As Decimal,
                                ByVal oExport As JournalEntryMaintenance, ByVal dCodigoCliente As Decimal,
                                ByVal dTotalDocumento As Decimal, ByVal dNumeroRectificada As Decimal,
                                ByVal dTipoRectificada As Decimal, ByVal FechaRectificada As Date)
        ' Posts one rectifying invoice. It writes a debit to the customer for the document total,
        ' sales credits, and one VAT credit per occupied VAT slot carrying the rectified invoice's
        ' series, number, base and date. It reads the shared totals and DocumentNumber and
        ' _firstNumber set by WriteDocumentEntries, so it must run before ClearEntryTotals.
        Dim sImporte As String
        Dim sDescApunte As String
        Dim sCuentaVentas As String
        Dim sNumeroApunte As String
        Dim sCuentaCliente As String = ""
        Dim sSerie As String = ""
        Dim oCliente As New CustomerMaintenance(False, False, False, False, False)
        Dim sNombreCliente As String
        ' Index 0 is unused. Indexes 1 to 5 hold NIF, fiscal address, town, province and postal
        ' code.
        Dim VarCliente(5) As String
        Dim sNifCliente As String = ""
        Dim sNombreFiscal As String = ""
        Dim sDepartamento As String = ""
        Dim sProyecto As String = ""
        Dim sSerieContaplus As String
        Dim oDocRectificado As Documentos_CabeceraRow
        Dim oSerieRectificada As SeriesTpvRow
        Dim sConcepto As String
        Dim sPorcentaje As String
        Dim sCuentaIva As String
        Dim sDescripcionIva As String
        Dim sBase As String
        Dim sSerieIva As String
        Dim sPrimerNumero As String
        Dim sSerieContaplusIva As String
        Dim sTipoIva As String
        Dim oCtaIva As SeriesTpv_IvasPGCRow
        Dim iCli As Integer
        Dim iIva As Integer
        Dim iLinea As Integer
        Dim iNumCta As Integer
        Dim iCampo As Integer
        Dim oApunte As EntryLine
        Dim oCuenta As EntrySummary

        ' The increment acts on the local copy only, and the result is zero-padded to five digits.
        ' For example, 12 becomes "00013" after the increment. Every entry of this invoice shares
        ' this number.
        dNumeroApunte = Decimal.Add(dNumeroApunte, 1D)
        sNumeroApunte = dNumeroApunte.ToString().Trim.PadLeft(5, "0"c)
        sSerie = oSerie.Serie
        sSerieContaplus = oSerie.SerieContaplus
        ' Department and project come from the export header and are the same on every line of
        ' this invoice.
        sDepartamento = oExport.Cabecera.Cod_Departamento.Trim()
        sProyecto = oExport.Cabecera.Proyecto.Trim()
        'La factura rectificada y su serie
        oDocRectificado = GetRectifiedDocument(dTipoRectificada, FechaRectificada, dNumeroRectificada)
        oSerieRectificada = FiscalRegistry.LeerSerieFiltrada(oDocRectificado.Serie)

        ' If the customer is found, its PGC account and fiscal data are used. Otherwise the
        ' series' general customer account is used with the name "Clientes Varios" and empty
        ' fiscal fields.
        If oCliente.Leer(New Object() {dCodigoCliente}) Then
            sCuentaCliente = oCliente.CustomerRow.Cuenta_PGC
            sNombreCliente = oCliente.CustomerRow.Nombre_Fiscal
            VarCliente(1) = oCliente.CustomerRow.Nif.Trim() 'CIF/NIF
            VarCliente(2) = CustomerMaintenance.DireccionAComponer(oCliente.CustomerRow.Direccion, oCliente.CustomerRow.Numero_SDO) 'Dirección Fiscal
            VarCliente(3) = oCliente.CustomerRow.Poblacion.Trim() 'Población
            VarCliente(4) = oCliente.CustomerRow.Provincia.Trim() 'Provincia
            VarCliente(5) = oCliente.CustomerRow.Codigo_Postal.Trim() 'Código Postal
        Else
            sCuentaCliente = oSerie.Cta_Clientes
            sNombreCliente = "Clientes Varios"
            For iCli = 1 To 5
                VarCliente(iCli) = ""
            Next
        End If
        ' Accounts are right-aligned to 12 characters with spaces, so "4300001" gets five leading
        ' spaces. Amounts are right-aligned to 11 characters.
        sCuentaCliente = sCuentaCliente.Trim.PadLeft(12, " "c)
        sNifCliente = VarCliente(1)
        sNombreFiscal = sNombreCliente

        'Apunte del Cliente
        sImporte = zDecimales.bDecPrecioParaTotal(dTotalDocumento).ToString()
        sImporte = sImporte.Trim.PadLeft(11, " "c)
        sDescApunte = "FRA. " & DocumentNumber
        sConcepto = "FRA. [" & DocumentNumber & "]"

        ' With SuppressBoundaryNotes True, output goes to text lines when WriteLinesEnabled and to
        ' EntryLine and EntrySummary objects when WriteRecordsEnabled; both can be on. Otherwise a
        ' single WriteJournalEntry call is made, plus WriteCustomerAccount for the customer line.
        If SuppressBoundaryNotes Then
            If WriteLinesEnabled Then
                AddAccountingLine(FechaFactura.ToString(), "0", sDepartamento, sProyecto, sNumeroApunte, FechaApunte.ToString(),
                            sCuentaCliente, sDescApunte, sImporte, "0", "", "", "", "", "", sSerie, " ",
                            False, False, " ", "1", " ", " ", "", "")
                WriteAccountRecord(sCuentaCliente, sNombreCliente, VarCliente(1), VarCliente(2), VarCliente(3),
                                   VarCliente(4), VarCliente(5), "", "", "", False, True, False)
            End If
            If WriteRecordsEnabled Then
                oApunte = New EntryLine()
                oApunte.NumeroAsiento = "0"
                oApunte.Departamento = sDepartamento
                oApunte.Proyecto = sProyecto
                oApunte.NumeroDocumento = sNumeroApunte
                ' With UseRangeDates, entry date and operation date are the document's Fecha.
                ' Without it, the entry date is Fecha_Sistema and the operation date is
                ' FechaMinima. The same choice repeats for every line below.
                If UseRangeDates Then
                    oApunte.Fecha = FechaApunte
                Else
                    oApunte.Fecha = FechaFactura
                End If
                If UseRangeDates Then
                    oApunte.FechaOperacion = FechaApunte
                Else
                    oApunte.FechaOperacion = CapaUtil.zSQL.FechaMinima()
                End If
                oApunte.FechaFactura = FechaFactura
                oApunte.Cuenta = sCuentaCliente
                oApunte.Concepto = sConcepto
                oApunte.ImporteDebe = dTotalDocumento
                oApunte.SerieContaplus = sSerieContaplus
                AddEntryLine(oApunte)
                oCuenta = New EntrySummary()
                oCuenta.Cuenta = sCuentaCliente
                oCuenta.Nombre = sNombreCliente
                oCuenta.CodigoPostal = VarCliente(5)
                oCuenta.Direccion = VarCliente(2)
                oCuenta.Nif = VarCliente(1)
                oCuenta.Poblacion = VarCliente(3)
                oCuenta.Provincia = VarCliente(4)
                oCuenta.EsCliente = True
                AddEntrySummary(oCuenta)
            End If
        Else
            WriteJournalEntry(FechaFactura.ToString(), FechaApunte.ToString(), sCuentaCliente, sDescApunte, "D", sImporte)
            WriteCustomerAccount(sCuentaCliente, sNombreCliente, VarCliente(2), VarCliente(5), VarCliente(3), VarCliente(4), VarCliente(1))
        End If

        'Apuntes de Ventas
        If Not bAplicarCtaArticulo Then
            For iIva = 0 To 99
                If VatBases(iIva) <> 0D OrElse VatRates(iIva) <> 0D Then
                    sImporte = zDecimales.bDecPrecioParaTotal(VatBases(iIva)).ToString()
                    sImporte = sImporte.Trim.PadLeft(11, " "c)
                    sTipoIva = VatRates(iIva).ToString().Trim.PadLeft(5, "0"c)
                    sDescApunte = "FRA. " & DocumentNumber
                    sConcepto = "FRA. [" & DocumentNumber & "]"
                    sCuentaVentas = ""
                    sCuentaVentas = oSerie.Cta_Ventas.PadLeft(12, " "c)
                    If SuppressBoundaryNotes Then
                        If WriteLinesEnabled Then
                            AddAccountingLine(FechaFactura.ToString(), "0", sDepartamento, sProyecto, sNumeroApunte, FechaApunte.ToString(),
                                        sCuentaVentas, sDescApunte, "0", sImporte, "", "", "", "", "", sSerie, "",
                                        False, False, " ", "1", " ", " ", "", "")
                            WriteAccountRecord(sCuentaVentas, "Ventas", "", "", "", "", "", "", "", "", False, False, False)
                        End If
                        If WriteRecordsEnabled Then
                            oApunte = New EntryLine()
                            oApunte.NumeroAsiento = "0"
                            oApunte.Departamento = sDepartamento
                            oApunte.Proyecto = sProyecto
                            oApunte.NumeroDocumento = sNumeroApunte
                            If UseRangeDates Then
                                oApunte.Fecha = FechaApunte
                            Else
                                oApunte.Fecha = FechaFactura
                            End If
                            If UseRangeDates Then
                                oApunte.FechaOperacion = FechaApunte
                            Else
                                oApunte.FechaOperacion = CapaUtil.zSQL.FechaMinima()
                            End If
                            oApunte.FechaFactura = FechaFactura
                            oApunte.Cuenta = sCuentaVentas
                            oApunte.Concepto = sConcepto
                            oApunte.ImporteHaber = VatBases(iIva)
                            oApunte.SerieContaplus = sSerieContaplus
                            AddEntryLine(oApunte)
                            oCuenta = New EntrySummary()
                            oCuenta.Cuenta = sCuentaVentas
                            oCuenta.Nombre = "Ventas"
                            AddEntrySummary(oCuenta)
                        End If
                    Else
                        WriteJournalEntry(FechaFactura.ToString(), FechaApunte.ToString(), sCuentaVentas, sDescApunte, "H", sImporte)
                    End If
                End If
            Next
        Else
            ' With article accounts, each index from 0 to _lastLineIndex with a nonzero base or
            ' tax gives one credit of its base to that index's own sales account.
            For iLinea = 0 To _lastLineIndex
                If SalesAccountBases(iLinea) <> 0D OrElse SalesAccountTaxes(iLinea) <> 0D Then
                    sImporte = zDecimales.bDecPrecioParaTotal(SalesAccountBases(iLinea)).ToString()
                    sImporte = sImporte.Trim.PadLeft(11, " "c)
                    sTipoIva = SalesAccountTaxes(iLinea).ToString().Trim.PadLeft(5, "0"c)
                    sDescApunte = "FRA. " & DocumentNumber
                    sConcepto = "FRA. [" & DocumentNumber & "]"
                    sCuentaVentas = ""
                    sCuentaVentas = SalesAccountCodes(iLinea).PadLeft(12, " "c)
                    If SuppressBoundaryNotes Then
                        If WriteLinesEnabled Then
                            AddAccountingLine(FechaFactura.ToString(), "0", sDepartamento, sProyecto, sNumeroApunte, FechaApunte.ToString(),
                                        sCuentaVentas, sDescApunte, "0", sImporte, "", "", "", "", "", sSerie, "",
                                        False, False, " ", "1", " ", " ", "", "")
                            WriteAccountRecord(sCuentaVentas, "Ventas", "", "", "", "", "", "", "", "", False, False, False)
                        End If
                        If WriteRecordsEnabled Then
                            oApunte = New EntryLine()
                            oApunte.NumeroAsiento = "0"
                            oApunte.Departamento = sDepartamento
                            oApunte.Proyecto = sProyecto
                            oApunte.NumeroDocumento = sNumeroApunte
                            If UseRangeDates Then
                                oApunte.Fecha = FechaApunte
                            Else
                                oApunte.Fecha = FechaFactura
                            End If
                            If UseRangeDates Then
                                oApunte.FechaOperacion = FechaApunte
                            Else
                                oApunte.FechaOperacion = CapaUtil.zSQL.FechaMinima()
                            End If
                            oApunte.FechaFactura = FechaFactura
                            oApunte.Cuenta = sCuentaVentas
                            oApunte.Concepto = sConcepto
                            oApunte.ImporteHaber = SalesAccountBases(iLinea)
                            oApunte.SerieContaplus = sSerieContaplus
                            AddEntryLine(oApunte)
                            oCuenta = New EntrySummary()
                            oCuenta.Cuenta = sCuentaVentas
                            oCuenta.Nombre = "Ventas"
                            AddEntrySummary(oCuenta)
                        End If
                    Else
                        WriteJournalEntry(FechaFactura.ToString(), FechaApunte.ToString(), sCuentaVentas, sDescApunte, "H", sImporte)
                    End If
                End If
            Next
        End If

        'Apuntes de los IVAs
        sSerieIva = ""
        For iNumCta = 0 To 99
            If VatBases(iNumCta) <> 0D OrElse VatRates(iNumCta) <> 0D Then
                sPorcentaje = "0.00"
                oCtaIva = FindSeriesVatAccounts(oSerie.Serie, VatRates(iNumCta))
                If oCtaIva Is Nothing Then
                    sCuentaIva = " "
                    sDescripcionIva = "IVA AL 0.00 %"
                Else
                    sCuentaIva = oCtaIva.Cuenta_PGC_Ventas
                    If sCuentaIva.Trim() = "" Then
                        sDescripcionIva = "IVA AL 0.00 %"
                    Else
                        sDescripcionIva = "IVA AL " & VatRates(iNumCta).ToString() & "%"
                    End If
                End If
                sImporte = zDecimales.bDecPrecioParaTotal(VatAmounts(iNumCta)).ToString()
                sImporte = sImporte.Trim.PadLeft(11, " "c)
                sTipoIva = VatRates(iNumCta).ToString().Trim.PadLeft(5, "0"c)
                sSerieContaplusIva = oSerie.SerieContaplus.Trim.PadLeft(1, " "c)
                sSerieIva = oSerie.Serie.Trim.PadLeft(1, " "c)
                sPrimerNumero = _firstNumber
                sDescApunte = "FRA. " & DocumentNumber
                sConcepto = "FRA. [" & DocumentNumber & "]"
                sCuentaIva = sCuentaIva.Trim.PadLeft(12, " "c)
                sBase = zDecimales.bDecPrecioParaTotal(VatBases(iNumCta)).ToString()
                sBase = sBase.Trim.PadLeft(11, " "c)
                ' LineFields is form-level state, so all six fields are cleared for each VAT line.
                ' Field 1 is the rectified series' SerieContaplus, set only when the rectified
                ' document has type 2 or 4. The other fields are the rectified number, the
                ' rectified base, this base, "T" and the rectified date as yyyyMMdd.
                For iCampo = 1 To 6
                    LineFields(iCampo) = ""
                Next
                If oDocRectificado.Tipo = 4D Then
                    LineFields(1) = oSerieRectificada.SerieContaplus
                End If
                If oDocRectificado.Tipo = 2D Then
                    LineFields(1) = oSerieRectificada.SerieContaplus
                End If
                LineFields(2) = dNumeroRectificada.ToString().Trim()
                ' The rectified base is found by comparing this slot's exact rate with each of the
                ' rectified document's five rates. If several groups match, the last one wins. If
                ' none matches, the empty field fails IsNumeric and becomes "0.00".
                If VatRates(iNumCta) = oDocRectificado.IVA1 Then
                    LineFields(3) = oDocRectificado.Base1.ToString().Trim()
                End If
                If VatRates(iNumCta) = oDocRectificado.IVA2 Then
                    LineFields(3) = oDocRectificado.Base2.ToString().Trim()
                End If
                If VatRates(iNumCta) = oDocRectificado.IVA3 Then
                    LineFields(3) = oDocRectificado.Base3.ToString().Trim()
                End If
                If VatRates(iNumCta) = oDocRectificado.IVA4 Then
                    LineFields(3) = oDocRectificado.Base4.ToString().Trim()
                End If
                If VatRates(iNumCta) = oDocRectificado.IVA5 Then
                    LineFields(3) = oDocRectificado.Base5.ToString().Trim()
                End If
                If Not IsNumeric(LineFields(3)) Then
                    LineFields(3) = "0.00"
                End If
                LineFields(4) = sBase
                LineFields(5) = "T"
                LineFields(6) = FechaRectificada.ToString("yyyyMMdd")
                ' The flag is True while the text VAT line and its account record are written, and
                ' goes back to False only on the WriteLinesEnabled path.
                IsFirstVatLine = True
                If SuppressBoundaryNotes Then
                    If WriteLinesEnabled Then
                        ' VAT text lines pass "8" in the second argument, where customer and sales
                        ' lines pass "0". They also add the customer account as counterpart, the
                        ' base, the rate, the invoice number and book "D".
                        AddAccountingLine(FechaFactura.ToString(), "8", sDepartamento, sProyecto, sNumeroApunte, FechaApunte.ToString(),
                                    sCuentaIva, sDescApunte, "0", sImporte, sCuentaCliente, sBase, VatRates(iNumCta).ToString(),
                                    sPorcentaje, sPrimerNumero, sSerie, sSerieIva,
                                    True, False, "D", "1", " ", " ", sNifCliente, sNombreFiscal)
                        WriteAccountRecord(sCuentaIva, sDescripcionIva, "", "", "", "", "", VatRates(iNumCta).ToString(),
                                           sPorcentaje, "", True, False, False)
                        IsFirstVatLine = False
                    End If
                    If WriteRecordsEnabled Then
                        oApunte = New EntryLine()
                        oApunte.NumeroAsiento = "0"
                        oApunte.Departamento = sDepartamento
                        oApunte.Proyecto = sProyecto
                        oApunte.NumeroDocumento = sNumeroApunte
                        If UseRangeDates Then
                            oApunte.Fecha = FechaApunte
                        Else
                            oApunte.Fecha = FechaFactura
                        End If
                        If UseRangeDates Then
                            oApunte.FechaOperacion = FechaApunte
                        Else
                            oApunte.FechaOperacion = CapaUtil.zSQL.FechaMinima()
                        End If
                        oApunte.FechaFactura = FechaFactura
                        oApunte.Cuenta = sCuentaIva
                        oApunte.Concepto = sConcepto
                        oApunte.ImporteHaber = VatAmounts(iNumCta)
                        oApunte.Contrapartida = sCuentaCliente
                        oApunte.BaseImponible = VatBases(iNumCta)
                        oApunte.PorcentajeIva = VatRates(iNumCta)
                        oApunte.NumeroFactura = sPrimerNumero
                        oApunte.SerieContaplus = sSerieContaplus
                        oApunte.EsApunteIva = True
                        oApunte.TipoLibro = "D"
                        oApunte.Nif = sNifCliente
                        oApunte.NombreFactura = sNombreFiscal
                        oApunte.SerieIva = sSerieContaplusIva
                        ' Record mode alone carries the rectification data. The number is
                        ' converted with CInt, and the rectified base is parsed back from
                        ' LineFields(3), so a non-numeric value has already been replaced by
                        ' "0.00".
                        oApunte.SerieRectificada = oSerieRectificada.SerieContaplus
                        oApunte.NumeroRectificada = CInt(dNumeroRectificada)
                        oApunte.BaseRectificada = CDec(LineFields(3))
                        oApunte.BaseRectificativa = VatBases(iNumCta)
                        oApunte.EsRectificativa = True
                        oApunte.FechaRectificada = FechaRectificada
                        AddEntryLine(oApunte)
                        oCuenta = New EntrySummary()
                        oCuenta.Cuenta = sCuentaIva
                        oCuenta.Nombre = sDescripcionIva
                        oCuenta.PorcentajeIva = VatRates(iNumCta)
                        oCuenta.EsIva = True
                        AddEntrySummary(oCuenta)
                    End If
                Else
                    ' Journal mode writes only the VAT amount as a credit "H" to the VAT account,
                    ' without base, counterpart or rectification data.
                    WriteJournalEntry(FechaFactura.ToString(), FechaApunte.ToString(), sCuentaIva, sDescApunte, "H", sImporte)
                End If
            End If
        Next

    End Sub
End Class
