' Turns a set of delivery-note headers into invoices, one per customer or one per sub-customer,
' and also declares the data shapes of a sales summary. Facturar drops deleted rows and notes
' whose IVA_Incluido differs, then InvoiceDeliveryNotes reads the terminal's invoice series and
' walks the customers one at a time. For each customer it checks the notes, gathers their
' collected payments and tips, builds and saves the invoice, writes the notes back, updates the
' series' last number and records loyalty points. The series and number of each invoice go into an
' InvoiceContext, and ImprimirYEnviarFacturas reads them back for printing once every customer is
' done. Errors are appended to one text instead of stopping the run, so a failing customer does
' not block the others.
Imports CapaDatos
Imports CapaUtil
Imports System.Windows.Forms
Imports CapaDatos.DsDocumentos
Imports CapaDatos.DsReservas

''' <summary>
''' Holds the working state of a table and stool view, plus three read-only totals and nested
''' structures for summary rows and tax breakdowns; it declares fields and types only and runs no
''' logic of its own.
''' </summary>
Public Class SalesSummary

#Region "MODULO tvMesas"

    Private _mesas As List(Of Taula)
    Private _taburetes As List(Of Taburete)

    ''' <summary>
    ''' ReadOnly fixes only the reference: the list's contents can still be added to or removed.
    ''' </summary>
    Private ReadOnly _mesasSeleccionadas As List(Of Taula)

    Private _importeTaburetesAbonadas As Decimal                       'Es el importe de cobro por taburetes de las mesas abonadas
    Private _importeTotal As Decimal
    Private _primeraVez As Boolean        ' la primera vez que pulsen en una mesa, si están las 2 condiciones del if se marcará la mesa con el Comensal_Extra.
    Private _importeComensales As Decimal
    Private _precioAcumuladores As Decimal         'precio de los aculadores de playa seleccionados

    Private _reservas As ReservaXmesaDataTable
    Private _fecha As Date
    Private _cargando As Boolean
    Private _deseleccionarConComanda As Boolean            'si una mesa tiene Comanda, se deseleccionará el chekbox.

    Private _fechaHora As DateTime
    Private _importeTaburetesNoAbonadas As Decimal                      'contiene el importe de cobro por taburetes de las mesas NO abonadas

#End Region

    ''' <summary>
    ''' ReadOnly auto-properties can be assigned only inside this class, so callers read these
    ''' totals but cannot set them.
    ''' </summary>
    Public ReadOnly Property CashTotal As Decimal
    Public ReadOnly Property CardTotal As Decimal
    Public ReadOnly Property VoucherTotal As Decimal

    ''' <summary>
    ''' A plain value record: it is copied on assignment, so changing a copy leaves the original
    ''' unchanged; Lines is a DataTable reference, so copies share the same table.
    ''' </summary>
    Public Structure SummaryRow
        Public Number As Decimal
        Public Terminal As Decimal
        Public IsPaid As Boolean
        Public IssueDate As DateTime
        Public Amount As Decimal
        Public IsVoided As Boolean
        Public IsCredit As Boolean
        Public CustomerCode As Decimal
        Public Kind As RowKind
        Public LineCount As Integer
        Public Lines As DataTable
    End Structure

    ''' <summary>
    ''' The nested TaxLine kept in _line is private, so outside code reaches only FirstIndex,
    ''' PageCount and Total.
    ''' </summary>
    Public Structure TaxBreakdown
        Public FirstIndex As Integer
        Public PageCount As Integer
        Public Total As Decimal
        Private _line As TaxLine

        Public Structure TaxLine
            Public UnitPrice As Decimal
            Public [Date] As DateTime
            Public Amount As Decimal
            Public Description As String
        End Structure
    End Structure

    ''' <summary>
    ''' Stored as Short; SummaryRow.Kind takes one of these three values, 0 to 2.
    ''' </summary>
    Public Enum RowKind As Short
        Standard = 0
        Reduced = 1
        Zero = 2
    End Enum

End Class

Partial Public Class DeliveryNoteInvoicer

    ''' <summary>
    ''' Replaced at the start of every invoicing run by the table passed to InvoiceDeliveryNotes;
    ''' the empty table created in New is only a placeholder until then.
    ''' </summary>
    Private _cabeceras As Documentos_CabeceraDataTable
    Private _bloqueos As Dictionary(Of Decimal, LockHolder)
    ''' <summary>
    ''' One buffer shared by CargarCobrosAlbaranes and every invoice of a run: it is cleared before
    ''' each customer or sub-customer group, so an invoice takes over only the payments of its own
    ''' notes.
    ''' </summary>
    Private _cobrosAlbaranes As DtCobrosAlbaranesDataTable

    ''' <summary>
    ''' Invoices the notes in cabeceras and always returns ""; every result travels through the
    ''' ByRef parameters: errores collects messages, numeroFactura holds the number of the last
    ''' charged invoice, and grabado turns True once any invoice is saved. The steps for each
    ''' customer must run in this order: check the notes, load payments and tips, build, validate,
    ''' save, write the notes back, update the last number, then handle payments and points.
    ''' </summary>
    Private Function InvoiceDeliveryNotes(ByVal conCobro As Boolean, ByVal pagos As DocumentoVenta.PaymentSet, ByVal terminal As Decimal, ByVal fechaDesde As System.DateTime, ByVal fechaHasta As System.DateTime, ByVal agrupar As Boolean, ByRef errores As String, ByVal incluirTodos As Boolean, ByVal cabeceras As Documentos_CabeceraDataTable, ByRef numeroFactura As Decimal, ByRef grabado As Boolean, ByVal importeEntregado As Decimal, ByVal cambio As Decimal, ByVal enviarEmail As Boolean) As String

        Dim TADAlbaranes As New zTableAdapter, rDoc As Documentos_CabeceraRow
        Dim cliente As New CustomerMaintenance(True, False, False, False, False)
        Dim tipos() As Decimal = Nothing, terminales() As Decimal = Nothing, fechas() As DateTime = Nothing
        ' The terminal passed here is overwritten on the next lines; the constructor is still
        ' needed because it sets _lastIndex to -1 and creates the e-mail dictionary.
        Dim estruct As New InvoiceContext(0)

        estruct._printAfterSave = conCobro
        estruct._terminalId = terminal
        estruct._lastIndex = -1
        estruct._includeAll = incluirTodos
        estruct._sendEmail = enviarEmail

        Dim porId_error As String = ""
        ' Without a series no invoice can be numbered, so the run ends before any customer is
        ' touched.
        estruct._series = LeerSerieFacturasAlbaran(estruct._terminalId, porId_error)
        If estruct._series Is Nothing Then
            errores = String.Format("NO EXISTE NINGUNA SERIE DE FACTURAS DE ALBARÁN PARA EL TERMINAL {0}", estruct._terminalId) & vbNewLine
            Return ""
        End If

        _cabeceras = cabeceras

        'aqui comprobamos si debemos agrupar por cliente y subcliente
        Dim CodCliActual As Decimal = -1, LisSubclientes() As Decimal = Nothing, iIndiceSubCliAct As Integer = -1
        ' Records a code only when it differs from the previous row's code. Rows ordered A,A,B,B
        ' give the list A,B, but rows ordered A,B,A give A,B,A. Each code therefore appears once
        ' only if the rows arrive grouped by customer.
        For Each rDoc In _cabeceras
            If rDoc.Codigo_Cliente <> CodCliActual Then
                CodCliActual = rDoc.Codigo_Cliente
                iIndiceSubCliAct = iIndiceSubCliAct + 1
                If iIndiceSubCliAct = 0 Then
                    ReDim LisSubclientes(0)
                Else
                    ReDim Preserve LisSubclientes(iIndiceSubCliAct)
                End If
                LisSubclientes(iIndiceSubCliAct) = CodCliActual
            End If
        Next rDoc

        'cargamos los datos del cliente en un datatable para luego mandar el recalcular
        Dim dtClientFinal As New CapaDatos.DsDocumentos.Documentos_CabeceraDataTable
        Dim dtCabSubCli As New Documentos_CabeceraDataTable

        Dim imp_prop As Decimal
        Dim docActu As DocumentoVenta
        Dim bInsert As Boolean = False

        docActu = New DocumentoVenta(True, False, False, False, False, False, False, True)

        ' Runs once for each code collected above; if cabeceras is empty, iIndiceSubCliAct stays
        ' -1 and the loop body never runs.
        For i As Integer = 0 To iIndiceSubCliAct

            bInsert = False
            porId_error = ""

            ' A customer that cannot be read is skipped, and its error is added to the run's
            ' messages.
            cliente = LeerClienteFacturar(LisSubclientes(i), _cabeceras, porId_error)

            If cliente Is Nothing Then
                errores = errores & porId_error
                Continue For
            End If

            ' When the customer's Emitir_Fra_Por_Empleado flag is set, the Else branch makes one
            ' invoice per sub-customer; otherwise one invoice covers all of the customer's notes.
            If cliente.CustomerRow.Emitir_Fra_Por_Empleado Then bInsert = True

            'Añadimos los emails en una colección para mandar facturas a los que se les 
            'indique en el cliente
            If estruct._sendEmail Then
                ' Addresses are stored only when NoEnviar_Documentacion_Email is set and E_Mail is
                ' not empty. Each customer code is stored once, and only when parsing yields at
                ' least one address. ImprimirYEnviarFacturas later looks invoices up in this
                ' dictionary by Codigo_Cliente.
                If cliente.CustomerRow.NoEnviar_Documentacion_Email AndAlso Not String.IsNullOrEmpty(cliente.CustomerRow.E_Mail) Then
                    If Not estruct._mailsByCustomer.ContainsKey(cliente.CustomerRow.Codigo) Then
                        Dim mailAdds As New System.Net.Mail.MailAddressCollection
                        mailAdds = MailAddressParser.Parse(cliente.CustomerRow.E_Mail)
                        If mailAdds.Count > 0 Then estruct._mailsByCustomer.Add(cliente.CustomerRow.Codigo, mailAdds)
                    End If
                End If
            End If

            'Cargamos los documentos que pertenecen al cliente
            dtClientFinal.Clear()

            ' Keeps only this customer's notes, ordered by SubCliente first. That order lets the
            ' sub-customer scan in the Else branch find each sub-customer once by comparing
            ' consecutive rows.
            dtClientFinal = CType(CapaUtil.zDatos.CrearTablaEdicion(_cabeceras, "Codigo_Cliente = " & LisSubclientes(i), "SubCliente,Fecha,Terminal"), CapaDatos.DsDocumentos.Documentos_CabeceraDataTable)

            porId_error = ""
            ' All of the customer's notes must pass this check; if any note fails, none of them is
            ' invoiced.
            If Not ComprobarAlbaranes(LisSubclientes(i), _cabeceras, dtClientFinal, porId_error) Then
                errores = errores & porId_error
                Continue For
            End If

            'cargamos en el datatable _cobrosAlbaranes los cobros de esos albaranes sin liquidar
            _cobrosAlbaranes.Clear()
            ' Must run after the Clear above: CargarCobrosAlbaranes appends rows and numbers each
            ' new Linea from the table's current count.
            CargarCobrosAlbaranes(dtClientFinal)

            ' The value from SumarPropinas becomes the Propina of this customer's invoice.
            imp_prop = SumarPropinas(dtClientFinal)

            ' The same DocumentoVenta instance is reused for every invoice, so it is reset here
            ' before FacturarAlbaranes fills it.
            docActu.Nuevo()

            If Not bInsert Then

                'Flujo para añadir un albarán
                docActu.FacturarAlbaranes(dtClientFinal, LisSubclientes(i), fechaDesde, fechaHasta, estruct._series.Serie, agrupar, 0, "", estruct._terminalId)
                ' Runs after FacturarAlbaranes so the collected payments attach to the invoice
                ' just built, not to the previous one.
                docActu.AgregarCobrosAlbaranes(_cobrosAlbaranes)

                ' Zero leaves the totals untouched. Otherwise the amount is added on top of what
                ' FacturarAlbaranes set: a Total_Con_Propina of 50.00 with 3.50 becomes 53.50.
                If imp_prop <> 0 Then
                    docActu.Cabecera.Propina = imp_prop
                    docActu.Cabecera.Total_Con_Propina += imp_prop
                End If

                ' tipos, the invoice numbers, terminales, the series names and fechas are parallel
                ' arrays sharing one index. _lastIndex starts at -1, so the first invoice
                ' allocates index 0 and each later one grows the arrays by one with ReDim
                ' Preserve. ImprimirYEnviarFacturas reads back only the series names and numbers.
                estruct._lastIndex += 1
                If estruct._lastIndex = 0 Then
                    ReDim tipos(0), estruct._invoiceNumbers(0), terminales(0), estruct._seriesNames(0), fechas(0)
                Else
                    ReDim Preserve tipos(estruct._lastIndex), estruct._invoiceNumbers(estruct._lastIndex), terminales(estruct._lastIndex), estruct._seriesNames(estruct._lastIndex), fechas(estruct._lastIndex)
                End If
                tipos(estruct._lastIndex) = docActu.Cabecera.Tipo
                estruct._invoiceNumbers(estruct._lastIndex) = docActu.Cabecera.Numero
                terminales(estruct._lastIndex) = docActu.Cabecera.Terminal
                estruct._seriesNames(estruct._lastIndex) = docActu.Cabecera.Serie
                fechas(estruct._lastIndex) = docActu.Cabecera.Fecha

                ' When the invoice is charged now, the delivered amount and change given for the
                ' whole call are set on it. With several invoices in one run, every charged
                ' invoice receives these same two values.
                If estruct._printAfterSave Then

                    docActu.Cabecera.Importe_Entregado = importeEntregado
                    docActu.Cabecera.Cambio = cambio

                    ' Only the first note of the customer is used: the loop exits after one pass,
                    ' so the invoice takes the shift, table, employees, times and channel fields
                    ' of that note.
                    For Each rBit As Documentos_CabeceraRow In dtClientFinal
                        docActu.Cabecera.Turno = rBit.Turno
                        docActu.Cabecera.Mesa = rBit.Mesa
                        docActu.Cabecera.Salon = rBit.Salon
                        docActu.Cabecera.Empleado_Apertura = rBit.Empleado_Apertura
                        docActu.Cabecera.Empleado_Cierre = rBit.Empleado_Cierre
                        docActu.Cabecera.Origen_Comanda = rBit.Origen_Comanda
                        docActu.Cabecera.Hora_Apertura = rBit.Hora_Apertura
                        docActu.Cabecera.Hora_Cierre = rBit.Hora_Cierre
                        docActu.Cabecera.Comensales = rBit.Comensales
                        docActu.Cabecera.Num_Comanda_Cocina = rBit.Num_Comanda_Cocina
                        docActu.Cabecera.Numero_Articulos = rBit.Numero_Articulos
                        docActu.Cabecera.SuTurno = rBit.SuTurno
                        docActu.Cabecera.NumImpresiones_Comprobante = rBit.NumImpresiones_Comprobante
                        docActu.Cabecera.CodigoRecever = rBit.CodigoRecever
                        docActu.Cabecera.IdWeblink = rBit.IdWeblink

                        docActu.Cabecera.IdMarketplace = rBit.IdMarketplace
                        docActu.Cabecera.Market = rBit.Market
                        docActu.Cabecera.MarketName = rBit.MarketName

                        docActu.Cabecera.Comanda_Weblink = rBit.Comanda_Weblink
                        docActu.Cabecera.QrRecever = rBit.QrRecever
                        docActu.Cabecera.CodigoInformativo = rBit.CodigoInformativo

                        docActu.Cabecera.LoyaltyClientId = rBit.LoyaltyClientId
                        docActu.Cabecera.LoyaltyDiscountsIds = rBit.LoyaltyDiscountsIds

                        docActu.Cabecera.VendedorNIF = rBit.VendedorNIF

                        Exit For
                    Next
                End If

                ' If the fiscal check fails, the invoice is not saved. Its slot in the arrays
                ' above stays filled, and ImprimirYEnviarFacturas skips any invoice it cannot read
                ' back.
                Dim Error_Recalculo As String = AppSettings.ComprobarControlFiscal(docActu, Nothing)

                If Error_Recalculo <> "" Then
                    errores = errores & Error_Recalculo & vbNewLine
                    Continue For
                End If

                ' The invoice is saved first. The Update then writes back to the database whatever
                ' changes FacturarAlbaranes made to the note rows in dtClientFinal.
                docActu.Grabar(False, True, True, True) : grabado = True
                TADAlbaranes.Update(dtClientFinal)

                cliente.Grabar(False, True, True, True)
                docActu.ConfirmNumber()

                Dim mensError As String = ""
                ' A failure here shows a message box and adds to the errors, but invoicing goes on
                ' with the next customer.
                If Not FiscalRegistry.ActualizarUltimoNumero(docActu.Cabecera.Serie, docActu.Cabecera.Numero, mensError, True) Then
                    CapaUtil.zInterCU.MessageBoxOk(mensError, MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
                    errores = errores & mensError
                End If

                If estruct._printAfterSave Then
                    ' With several customers charged in one run, each charged invoice overwrites
                    ' this value, so the caller receives the number of the last one.
                    numeroFactura = estruct._invoiceNumbers(estruct._lastIndex)
                    If pagos.Entries.Count > 0 Then
                        docActu.AgregarPagosCobro(pagos)
                        grabado = True
                        'hay que grabar el documento para que grabenp los pagos
                        Dim ErrorUp As String = GrabarPagosFactura(estruct._printAfterSave, docActu.Cabecera.Serie, docActu.Cabecera.Numero_Documento, pagos, docActu.Cabecera.Codigo_Cliente, docActu.Cabecera.Numero, docActu.Cabecera.Empleado_Cierre)
                        If ErrorUp <> "" Then
                            docActu.QuitarPagosAgregados()
                            CapaUtil.zInterCU.MessageBoxOk(ErrorUp, MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
                            errores = ErrorUp
                        End If
                    End If
                End If

                Dim Error_Puntos As String = ""
                ' Net points are Total_Puntos minus Total_Puntos_Regalo. For example, 120 minus 20
                ' adds 100 points. The returned figure is the customer's running total.
                docActu.Cabecera.Puntos_Acumulados = AnotarPuntosFactura(cliente.CustomerRow.Codigo, docActu.Cabecera.Total_Puntos, docActu.Cabecera.Total_Puntos_Regalo, docActu.Cabecera.Terminal, docActu.Cabecera.Fecha, Error_Puntos)
                If Error_Puntos <> "" Then errores = errores & Error_Puntos

                CustomerMaintenance.PuntosAcumulados(docActu.Cabecera.Codigo_Cliente, "")

            Else
                'lo recorremos para obtener los subclientes que contiene el mismo cliente

                Dim codSubAct As Decimal = -1, iIndiceSubAct As Integer = -1
                ' Same consecutive-change scan as for customers, applied to sub-customers. It
                ' relies on dtClientFinal being ordered by SubCliente, and it keeps each
                ' sub-customer's name alongside its code.
                Dim regSub As Documentos_CabeceraRow
                Dim aSubClientes() As Decimal = Nothing
                Dim AsNomSubClientes() As String = Nothing
                For Each regSub In dtClientFinal
                    If regSub.SubCliente <> codSubAct Then
                        codSubAct = regSub.SubCliente
                        iIndiceSubAct = iIndiceSubAct + 1
                        If iIndiceSubAct = 0 Then
                            ReDim aSubClientes(0), AsNomSubClientes(0)
                        Else
                            ReDim Preserve aSubClientes(iIndiceSubAct), AsNomSubClientes(iIndiceSubAct)
                        End If
                        aSubClientes(iIndiceSubAct) = codSubAct
                        AsNomSubClientes(iIndiceSubAct) = regSub.Nombre_SubCliente
                    End If
                Next

                ' Each sub-customer gets its own invoice built from its own notes, payments and
                ' tips. All of these invoices still carry the parent customer code
                ' LisSubclientes(i).
                For xcont As Integer = 0 To iIndiceSubAct
                    'cargamos la cabecera de un subcliente
                    dtCabSubCli.Clear()
                    docActu.Nuevo()
                    ' The notes of this sub-customer reach FacturarAlbaranes in Fecha,Terminal order.
                    dtCabSubCli = CType(CapaUtil.zDatos.CrearTablaEdicion(dtClientFinal, "SubCliente = " & aSubClientes(xcont), "Fecha,Terminal"), Documentos_CabeceraDataTable)

                    'cargamos en el datatable _cobrosAlbaranes los cobros de esos albaranes sin liquidar
                    _cobrosAlbaranes.Clear()
                    CargarCobrosAlbaranes(dtCabSubCli)

                    imp_prop = SumarPropinas(dtCabSubCli)

                    docActu.FacturarAlbaranes(dtCabSubCli, LisSubclientes(i), fechaDesde, fechaHasta, estruct._series.Serie, agrupar, aSubClientes(xcont), AsNomSubClientes(xcont), estruct._terminalId)
                    docActu.AgregarCobrosAlbaranes(_cobrosAlbaranes)

                    If imp_prop <> 0 Then
                        docActu.Cabecera.Propina = imp_prop
                        docActu.Cabecera.Total_Con_Propina += imp_prop
                    End If

                    'cada ticket que se genera, lo preparamos tambien para grabar la factura si fuera el caso
                    estruct._lastIndex += 1
                    If estruct._lastIndex = 0 Then
                        ReDim tipos(0), estruct._invoiceNumbers(0), terminales(0), estruct._seriesNames(0), fechas(0)
                    Else
                        ReDim Preserve tipos(estruct._lastIndex), estruct._invoiceNumbers(estruct._lastIndex), terminales(estruct._lastIndex), estruct._seriesNames(estruct._lastIndex), fechas(estruct._lastIndex)
                    End If

                    tipos(estruct._lastIndex) = docActu.Cabecera.Tipo
                    estruct._invoiceNumbers(estruct._lastIndex) = docActu.Cabecera.Numero
                    terminales(estruct._lastIndex) = docActu.Cabecera.Terminal
                    estruct._seriesNames(estruct._lastIndex) = docActu.Cabecera.Serie
                    fechas(estruct._lastIndex) = docActu.Cabecera.Fecha

                    If estruct._printAfterSave Then

                        docActu.Cabecera.Importe_Entregado = importeEntregado
                        docActu.Cabecera.Cambio = cambio

                        ' This loop runs over dtClientFinal, not dtCabSubCli, so every
                        ' sub-customer invoice copies these fields from the customer's first note.
                        For Each rBit As Documentos_CabeceraRow In dtClientFinal
                            docActu.Cabecera.Turno = rBit.Turno
                            docActu.Cabecera.Mesa = rBit.Mesa
                            docActu.Cabecera.Salon = rBit.Salon
                            docActu.Cabecera.Empleado_Apertura = rBit.Empleado_Apertura
                            docActu.Cabecera.Empleado_Cierre = rBit.Empleado_Cierre
                            docActu.Cabecera.Origen_Comanda = rBit.Origen_Comanda
                            docActu.Cabecera.Hora_Apertura = rBit.Hora_Apertura
                            docActu.Cabecera.Hora_Cierre = rBit.Hora_Cierre
                            docActu.Cabecera.Comensales = rBit.Comensales
                            docActu.Cabecera.Num_Comanda_Cocina = rBit.Num_Comanda_Cocina
                            docActu.Cabecera.Numero_Articulos = rBit.Numero_Articulos
                            docActu.Cabecera.SuTurno = rBit.SuTurno
                            docActu.Cabecera.NumImpresiones_Comprobante = rBit.NumImpresiones_Comprobante
                            docActu.Cabecera.CodigoRecever = rBit.CodigoRecever
                            docActu.Cabecera.IdWeblink = rBit.IdWeblink

                            docActu.Cabecera.IdMarketplace = rBit.IdMarketplace
                            docActu.Cabecera.Market = rBit.Market
                            docActu.Cabecera.MarketName = rBit.MarketName

                            docActu.Cabecera.Comanda_Weblink = rBit.Comanda_Weblink
                            docActu.Cabecera.QrRecever = rBit.QrRecever
                            docActu.Cabecera.CodigoInformativo = rBit.CodigoInformativo

                            docActu.Cabecera.LoyaltyClientId = rBit.LoyaltyClientId
                            docActu.Cabecera.LoyaltyDiscountsIds = rBit.LoyaltyDiscountsIds

                            docActu.Cabecera.VendedorNIF = rBit.VendedorNIF

                            Exit For
                        Next
                    End If

                    Dim error_calculo As String = AppSettings.ComprobarControlFiscal(docActu, Nothing)
                    If error_calculo <> "" Then
                        ' This Continue For belongs to the inner loop: only this sub-customer's
                        ' invoice is skipped, and the next sub-customer is still invoiced.
                        errores = errores & error_calculo & vbNewLine : Continue For
                    End If

                    docActu.Grabar(False, True, True, True) : grabado = True
                    ' Writes back only this sub-customer's note rows, after its invoice is saved.
                    TADAlbaranes.Update(dtCabSubCli)

                    Dim MensError As String = ""

                    If Not FiscalRegistry.ActualizarUltimoNumero(docActu.Cabecera.Serie, docActu.Cabecera.Numero, MensError, True) Then
                        CapaUtil.zInterCU.MessageBoxOk(MensError, MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
                        errores = errores & MensError
                    End If

                    Dim errorPtos As String = ""
                    docActu.Cabecera.Puntos_Acumulados = AnotarPuntosFactura(cliente.CustomerRow.Codigo, docActu.Cabecera.Total_Puntos, docActu.Cabecera.Total_Puntos_Regalo, docActu.Cabecera.Terminal, docActu.Cabecera.Fecha, errorPtos)
                    If errorPtos <> "" Then errores = errores & errorPtos

                    If estruct._printAfterSave Then
                        numeroFactura = estruct._invoiceNumbers(estruct._lastIndex)
                        If pagos.Entries.Count > 0 Then
                            docActu.AgregarPagosCobro(pagos)
                            grabado = True
                            'hay que grabar el documento para que grabe los pagos

                            Dim ErrorUp As String = GrabarPagosFactura(estruct._printAfterSave, docActu.Cabecera.Serie, docActu.Cabecera.Numero_Documento, pagos, docActu.Cabecera.Codigo_Cliente, docActu.Cabecera.Numero, docActu.Cabecera.Empleado_Cierre)
                            If ErrorUp <> "" Then
                                docActu.QuitarPagosAgregados()
                                CapaUtil.zInterCU.MessageBoxOk(ErrorUp, MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
                                errores = ErrorUp
                            End If
                        End If
                    End If
                Next

                ' The customer is saved, and the number confirmed, once after all of its
                ' sub-customer invoices, not once per invoice as in the single-invoice branch.
                cliente.Grabar(False, True, True, True)
                docActu.ConfirmNumber()

                CustomerMaintenance.PuntosAcumulados(docActu.Cabecera.Codigo_Cliente, "")

            End If
        Next 'Next de lista de clientes

        'ahora recorremos los albaranes a facturar
        Dim errorFac As String = ImprimirYEnviarFacturas(estruct)
        If errorFac <> "" Then errores = errores & errorFac

        Return ""

    End Function


    Partial Private Structure InvoiceContext

        ''' <summary>
        ''' The fields hold the settings of one run plus the lists of invoices made. Because this is
        ''' a Structure, passing it ByVal copies the fields, but the arrays and the dictionary are
        ''' references shared with the copy.
        ''' </summary>
        Public _includeAll As Boolean
        Public _sendEmail As Boolean

        Public _terminalId As Decimal
        Public _series As DsSeriesTpv.SeriesTpvRow

        Public _printAfterSave As Boolean
        ''' <summary>
        ''' Index of the last invoice recorded, -1 when none; the final loop runs from 0 to this
        ''' value.
        ''' </summary>
        Public _lastIndex As Integer
        Public _seriesNames() As String
        Public _invoiceNumbers() As Decimal
        Public _mailsByCustomer As Dictionary(Of Decimal, System.Net.Mail.MailAddressCollection)

    End Structure



    ''' <summary>
    ''' Creates the three tables so that the first Clear of _cobrosAlbaranes, and later reads of the
    ''' other fields, never meet Nothing.
    ''' </summary>
    Public Sub New()
        _cabeceras = New Documentos_CabeceraDataTable
        _bloqueos = New Dictionary(Of Decimal, LockHolder)
        _cobrosAlbaranes = New DtCobrosAlbaranesDataTable
    End Sub

    ''' <summary>
    ''' Invoices the delivery notes of Cabeceras (one invoice per customer, or per sub-customer
    ''' when the customer asks for it) in the terminal's series for invoices of delivery notes.
    ''' ConCobro: the invoice is charged with Pagos (delivered amount and change as given) and
    ''' printed. Mensaje holds the errors; EsAviso is True when an invoice was saved anyway
    ''' (NumeroFactura is then its number), False when none was. IvaIncluido is the way the
    ''' notes' prices are stated: a note stated otherwise is not invoiced with them.
    ''' </summary>
    Public Function Facturar(ByVal Pagos As DocumentoVenta.PaymentSet, ByVal Terminal As Decimal, ByVal FechaDesde As Date, ByVal FechaHasta As Date,
                             ByRef Mensaje As String, ByVal ConCobro As Boolean, ByVal Cabeceras As Documentos_CabeceraDataTable, ByRef NumeroFactura As Decimal,
                             ByRef EsAviso As Boolean, ByVal IvaIncluido As Boolean, ByVal ImporteEntregado As Decimal, ByVal Cambio As Decimal,
                             ByVal EnviarEmail As Boolean) As Boolean
        ' Grabado starts False and is turned True by InvoiceDeliveryNotes once any invoice is
        ' saved; it becomes both EsAviso and the return value.
        Dim Errores As String = ""
        Dim Grabado As Boolean = False
        Dim Albaranes As New Documentos_CabeceraDataTable
        For Each Cabecera As Documentos_CabeceraRow In Cabeceras
            ' Deleted rows are skipped first, because reading the fields of a deleted DataRow
            ' throws.
            If Cabecera.RowState = DataRowState.Deleted Then Continue For
            ' A note whose IVA_Incluido differs is not copied into Albaranes. It adds a line such
            ' as "A-15: IVA" to the errors while the remaining notes are still invoiced.
            If Cabecera.IVA_Incluido <> IvaIncluido Then
                Errores &= String.Format("{0}: IVA", Cabecera.Numero_Documento) & vbNewLine
                Continue For
            End If
            Albaranes.ImportRow(Cabecera)
        Next
        ' InvoiceDeliveryNotes reads pagos.Entries.Count, so a missing payment set is replaced by
        ' an empty one.
        If Pagos Is Nothing Then Pagos = New DocumentoVenta.PaymentSet
        ' Grouping is always off and incluirTodos is always True in this call. Errores is passed
        ' by reference, so the IVA lines gathered above are kept and later errors are appended to
        ' them.
        InvoiceDeliveryNotes(ConCobro, Pagos, Terminal, FechaDesde, FechaHasta, False, Errores, True, Albaranes, NumeroFactura, Grabado, ImporteEntregado, Cambio, EnviarEmail)
        Mensaje = Errores.Trim()
        EsAviso = Grabado
        Return Grabado
    End Function

    ''' <summary>
    ''' The terminal's series for invoices of delivery notes (its TerminalesSeries row of
    ''' movement 2); Nothing, with the error, when it has none.
    ''' </summary>
    Private Function LeerSerieFacturasAlbaran(ByVal Terminal As Decimal, ByRef MensajeError As String) As DsSeriesTpv.SeriesTpvRow
        Dim Ta As New zTableAdapter
        ' The terminal is sent as an SQL parameter, not concatenated into the query text.
        Dim Serie As Object = Ta.EjecutarEscalarConParametros("SELECT Serie FROM TerminalesSeries WHERE Terminal = @Terminal AND TipoMovimiento = 2",
                                                             New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Terminal", Terminal)})
        Dim Fila As DsSeriesTpv.SeriesTpvRow = Nothing
        ' A missing, DBNull or blank series leaves Fila as Nothing. A series name that
        ' LeerSerieFiltrada cannot find also gives Nothing, and both cases get the same message.
        If Serie IsNot Nothing AndAlso Not IsDBNull(Serie) AndAlso CStr(Serie).Trim() <> "" Then Fila = FiscalRegistry.LeerSerieFiltrada(CStr(Serie).Trim())
        If Fila Is Nothing Then MensajeError = String.Format("NO EXISTE NINGUNA SERIE DE FACTURAS DE ALBARÁN PARA EL TERMINAL {0}", Terminal) & vbNewLine
        Return Fila
    End Function

    ''' <summary>
    ''' The customer whose notes are invoiced; Nothing, with the error, when it cannot be read.
    ''' </summary>
    Private Function LeerClienteFacturar(ByVal Cliente As Decimal, ByVal Cabeceras As Documentos_CabeceraDataTable, ByRef MensajeError As String) As CustomerMaintenance
        Dim Mto As New CustomerMaintenance(True, False, False, False, False)
        If Not Mto.Leer(Cliente) Then
            MensajeError = String.Format("NO EXISTE EL CLIENTE {0}", Cliente) & vbNewLine
            Return Nothing
        End If
        Return Mto
    End Function

    ''' <summary>
    ''' Checks the notes of a customer before invoicing them: each is a delivery note of that
    ''' customer not invoiced yet. False, with the notes that fail, otherwise.
    ''' </summary>
    Private Function ComprobarAlbaranes(ByVal Cliente As Decimal, ByVal Cabeceras As Documentos_CabeceraDataTable, ByVal Albaranes As Documentos_CabeceraDataTable, ByRef MensajeError As String) As Boolean
        ' An empty or missing table fails at once, with a message naming the customer.
        If Albaranes Is Nothing OrElse Albaranes.Count = 0 Then
            MensajeError = String.Format("EL CLIENTE {0} NO TIENE ALBARANES PARA FACTURAR", Cliente) & vbNewLine
            Return False
        End If
        Dim Errores As New System.Text.StringBuilder
        ' Every note is checked instead of stopping at the first failure, so the message lists all
        ' failing notes. For example, three notes with one already invoiced give one line and
        ' False.
        For Each Albaran As Documentos_CabeceraRow In Albaranes
            If Albaran.Codigo_Cliente <> Cliente OrElse Albaran.Facturado OrElse
                    Albaran.Tipo <> CapaUtil.ModTiposTpv.TiposDocumento.Albaran Then
                Errores.AppendLine(String.Format("ALBARÁN {0} NO FACTURABLE", Albaran.Numero_Documento))
            End If
        Next
        MensajeError = Errores.ToString()
        ' True only when no line was added.
        Return MensajeError = ""
    End Function

    ''' <summary>
    ''' Saves the payments of Pagos on the invoice Serie/Numero just saved (ConCobro: it is
    ''' charged now). "" when saved, the error otherwise.
    ''' </summary>
    Private Function GrabarPagosFactura(ByVal ConCobro As Boolean, ByVal Serie As String, ByVal NumeroDocumento As String, ByVal Pagos As DocumentoVenta.PaymentSet,
                          ByVal Cliente As Decimal, ByVal Numero As Decimal, ByVal Empleado As Decimal) As String
        ' There is nothing to save unless the invoice is charged now and at least one payment is
        ' present.
        If Not ConCobro OrElse Pagos Is Nothing OrElse Pagos.Entries.Count = 0 Then Return ""
        Dim Factura As New DocumentoVenta(False, False, False, False, False, False, False, True)
        If Not Factura.Leer(Serie, Numero) Then Return String.Format("NO EXISTE LA FACTURA {0}", NumeroDocumento)
        ' Sets the closing employee on the re-read invoice before the payments are added and the
        ' invoice is saved again.
        Factura.Cabecera.Empleado_Cierre = Empleado
        Factura.AgregarPagosCobro(Pagos)
        ' On a failed save, the maintenance error report is returned as the message.
        If Not Factura.Grabar(False, True, True, True) Then Return Factura.RapportErroresMantenimiento()
        Return ""
    End Function

    ''' <summary>
    ''' Adds the points of the invoice (less the gift points spent) to the customer and gives back
    ''' the points the customer has; the error, if any, in MensajeError.
    ''' </summary>
    Private Function AnotarPuntosFactura(ByVal Cliente As Decimal, ByVal Puntos As Decimal, ByVal PuntosRegalo As Decimal, ByVal Terminal As Decimal,
                          ByVal Fecha As Date, ByRef MensajeError As String) As Decimal
        ' A net of zero skips the update, but the running total is still read and returned.
        Dim Neto As Decimal = Puntos - PuntosRegalo
        If Neto <> 0 Then CustomerMaintenance.AnotarPuntos(Cliente, Neto, Fecha, Terminal, MensajeError)
        Return CustomerMaintenance.PuntosAcumulados(Cliente, "")
    End Function

    ''' <summary>
    ''' The last pass over the invoices made: each is printed with its series' invoice design when
    ''' it was charged, and e-mailed to the customers that take their documents by e-mail. The
    ''' errors, "" when there is none.
    ''' </summary>
    Private Function ImprimirYEnviarFacturas(ByVal Contexto As InvoiceContext) As String
        Dim Errores As New System.Text.StringBuilder
        ' With _lastIndex at -1, no invoice was recorded and the loop does not run.
        For i As Integer = 0 To Contexto._lastIndex
            Dim Factura As New DocumentoVenta(True, False, False, False, False, False, False, True)
            ' An invoice that cannot be read back, such as one not saved after a failed fiscal
            ' check, is skipped without an error.
            If Not Factura.Leer(Contexto._seriesNames(i), Contexto._invoiceNumbers(i)) Then Continue For
            ' True only when e-mail was requested for the run and the invoice's customer code has
            ' addresses in the dictionary.
            Dim PorEmail As Boolean = Contexto._sendEmail AndAlso Contexto._mailsByCustomer IsNot Nothing AndAlso
                                      Contexto._mailsByCustomer.ContainsKey(Factura.Cabecera.Codigo_Cliente)
            If Not Contexto._printAfterSave AndAlso Not PorEmail Then Continue For
            Dim Serie As DsSeriesTpv.SeriesTpvRow = FiscalRegistry.LeerSerieFiltrada(Factura.Cabecera.Serie)
            ' IsNull is tested before Diseno_Facturas is read, because reading a DBNull typed
            ' column throws. A series without a design is skipped silently.
            If Serie Is Nothing OrElse Serie.IsNull("Diseno_Facturas") OrElse Serie.Diseno_Facturas.Trim() = "" Then Continue For
            Dim Impresion As zClsImpresion = zClsImpresion.CargarDisenyoDesdeXML(Serie.Diseno_Facturas.Trim())
            If Impresion Is Nothing Then Continue For
            Dim Resultado As String = Impresion.ImprimirDisenyo(False, Factura.Cabecera.Table.DataSet, Factura.Cabecera.Table)
            ' Each failure line is prefixed with the invoice's Numero_Documento, so several
            ' failures stay distinguishable.
            If Resultado <> "" Then Errores.AppendLine(Factura.Cabecera.Numero_Documento & ": " & Resultado)
        Next
        Return Errores.ToString()
    End Function

    ''' <summary>
    ''' Loads into _cobrosAlbaranes the payments collected on the notes (not deferred), which the
    ''' invoice takes over.
    ''' </summary>
    Private Sub CargarCobrosAlbaranes(ByVal Albaranes As Documentos_CabeceraDataTable)
        Dim Ta As New zTableAdapter
        For Each Albaran As Documentos_CabeceraRow In Albaranes
            Dim Pagos As New Documentos_PagosDataTable
            ' Payments are filtered by the note's series and number. ISNULL counts a NULL
            ' Pago_Aplazado as not deferred, so such payments are included.
            Ta.FillConParametros(Pagos, "*", "Documentos_Pagos", "Serie = @Serie AND Numero = @Numero AND ISNULL(Pago_Aplazado, 0) = 0",
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", Albaran.Serie), New SqlClient.SqlParameter("@Numero", Albaran.Numero)}, "Linea", True)
            For Each Pago As Documentos_PagosRow In Pagos
                Dim Cobro As DtCobrosAlbaranesRow = _cobrosAlbaranes.NewDtCobrosAlbaranesRow()
                Cobro.Serie = Pago.Serie
                Cobro.Numero = Pago.Numero
                ' Line numbers run on across notes. For example, two payments of the first note
                ' become 1 and 2, and one payment of the second note becomes 3. They restart at 1
                ' only because the caller clears the table first.
                Cobro.Linea = _cobrosAlbaranes.Count + 1
                Cobro.Forma_Pago = Pago.Forma_Pago
                Cobro.Importe_Pago = Pago.Importe_Pago
                Cobro.Fecha_Pago = Pago.Fecha_Pago
                Cobro.TPV_Pago = Pago.TPV_Pago
                _cobrosAlbaranes.AddDtCobrosAlbaranesRow(Cobro)
            Next
        Next
    End Sub

    ''' <summary>
    ''' The tips of a group of notes, which become the invoice's tip.
    ''' </summary>
    Private Function SumarPropinas(ByVal Albaranes As Documentos_CabeceraDataTable) As Decimal
        Dim Total As Decimal = 0
        For Each Albaran As Documentos_CabeceraRow In Albaranes
            ' Notes without a tip are skipped. For example, tips of 2.00, none and 1.50 sum to
            ' 3.50; all empty gives 0, and the caller then leaves the invoice totals as they are.
            If Not Albaran.IsNull("Propina") Then Total += Albaran.Propina
        Next
        Return Total
    End Function

    Partial Private Structure InvoiceContext
        ''' <summary>
        ''' A Structure constructor must take a parameter. This one sets _lastIndex to -1, meaning
        ''' no invoice yet, and creates the dictionary that the e-mail step adds to.
        ''' </summary>
        Public Sub New(ByVal terminal As Decimal)
            _terminalId = terminal
            _lastIndex = -1
            _mailsByCustomer = New Dictionary(Of Decimal, System.Net.Mail.MailAddressCollection)
        End Sub
    End Structure

End Class
