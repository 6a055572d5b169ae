' Turns stored sales documents into Ticket objects and sends them either to the TaxBack web
' service or to XML files, as the configuration row in _config chooses. ExportTickets loads the
' matching headers, then the printable lines of those documents, and builds one ticket per header.
' Each ticket gets its lines, a tax summary and a supplier block shared by all tickets, and the
' tickets are collected in header order. Tickets accepted by the service or written to disk mark
' their header as emitted, and the header table is saved at the end. The count of exported tickets
' is returned and problems are appended to errors.
Imports CapaDatos
Imports CapaDatos.DsConfigBAVEL
Imports CapaUtil
Imports TaxBack.WebService.Client
Imports System.Xml
Imports System.Xml.Serialization
Imports System.IO
Imports System.Windows.Forms.Cursors
Imports AppState.AppSettings
Imports Traducs.Traducs
Imports CapaDatos.DsDocumentos

Partial Public Class TicketExporter
    ''' <summary>
    ''' Must hold a row before ExportTickets runs, because every export step reads service type,
    ''' destination, issuer data, send mode and credentials from it.
    ''' </summary>
    Private _config As Config_BavelRow

    ''' <summary>
    ''' Returns how many tickets were sent or written; errors is only appended to, never cleared, so
    ''' the caller sees any text it passed in followed by new messages.
    ''' </summary>
    Private Function ExportTickets(ByVal filter As String, ByRef errors As String) As Integer

        Dim documents As New DsDocumentos
        Dim headerAdapter As New zTableAdapter
        headerAdapter.Fill(documents.Documentos_Cabecera, "*", "Documentos_Cabecera", filter, "Numero", False, True, "")

        ' With no matching header nothing is loaded, sent or saved, and errors is left untouched.
        If documents.Documentos_Cabecera.Count < 1 Then
            Return 0
        End If

        Dim linesAdapter As New zTableAdapter
        Dim whereClause As String
        ' The header filter is reused on the joined tables, so only lines of the selected
        ' documents are loaded, and only those flagged for printing.
        If filter.Length > 0 Then
            whereClause = filter & " AND Imprimir_Linea = 'TRUE'"
        Else
            whereClause = " Imprimir_Linea = 'TRUE'"
        End If
        Dim fromClause As String = "Documentos_Cabecera INNER JOIN  Documentos_Lineas ON 
                                                Documentos_Cabecera.Serie = Documentos_Lineas.serie AND 
                                                Documentos_Cabecera.Numero = Documentos_Lineas.Numero"

        linesAdapter.Fill(documents.Documentos_Lineas, "*", fromClause, whereClause, "", False, True, "")

        ' The numeric Tipo_Servicio is converted to Int32 and then implicitly to EServiceType.
        Dim serviceType As EServiceType = Convert.ToInt32(_config.Tipo_Servicio)
        Dim targetDir As String = _config.Directorio_Destino


        Dim supplier As New TicketSupplier()
        supplier.Id = _config.Emisor_ID
        If Not String.IsNullOrEmpty(_config.Emisor_Nombre_Comercial) Then supplier.Name = _config.Emisor_Nombre_Comercial
        If Not String.IsNullOrEmpty(_config.Emisor_Nombre_Fiscal) Then supplier.CompanyName = _config.Emisor_Nombre_Fiscal
        supplier.TaxId = _config.Emisor_CIF
        If Not String.IsNullOrEmpty(_config.Emisor_Direccion) Then supplier.Address = _config.Emisor_Direccion
        If Not String.IsNullOrEmpty(_config.Emisor_Poblacion) Then supplier.City = _config.Emisor_Poblacion
        If Not String.IsNullOrEmpty(_config.Emisor_Provincia) Then supplier.Province = _config.Emisor_Provincia
        If Not String.IsNullOrEmpty(_config.Emisor_CP) Then supplier.ZipCode = _config.Emisor_CP
        If Not String.IsNullOrEmpty(_config.Emisor_Pais) Then supplier.Country = _config.Emisor_Pais

        Dim taxName As String = Nombre_Impuesto_Corto
        Dim tickets As New List(Of Ticket)


        ' Select with no criteria returns all loaded headers as an array; later code indexes it by
        ' position to find the header behind each ticket.
        Dim headers() As DsDocumentos.Documentos_CabeceraRow = documents.Documentos_Cabecera.Select
        Dim exported As Integer
        For Each header As Documentos_CabeceraRow In headers
            Dim ticket As New Ticket()
            ticket.CustomerId = header.DevoluIVA_Id
            ticket.Date = header.Fecha
            ticket.Time = header.Hora_Cierre
            ticket.TicketNumber = header.Numero_Documento
            ticket.PosId = header.Terminal.ToString
            ticket.ServiceType = serviceType
            If header.IVA_Incluido Then
                ticket.TaxIncluded = "true"
            Else
                ticket.TaxIncluded = "false"
            End If
            ticket.Supplier = supplier
            ' Any surcharge or discount on the document makes the line totals come from
            ' Total_Real_Linea instead of Total_Linea.
            Dim hasAdjustments As Boolean = header.Recargo_Importe <> 0 Or header.Dto_Importe <> 0
            ' Picks this header's lines from the lines already loaded. Serie goes through
            ' zSQL.Cadena and Numero is wrapped in quotes.
            Dim lineFilter As String = String.Format("Serie = {0} AND Numero = '{1}'", zSQL.Cadena(header.Serie), header.Numero)
            Dim taxIncluded As Boolean = header.IVA_Incluido
            Dim ticketLines As New List(Of TicketLine)
            For Each line As Documentos_LineasRow In documents.Documentos_Lineas.Select(lineFilter)
                Dim ticketLine As New TicketLine()
                ticketLine.Description = line.Descripcion
                ticketLine.UnitType = "unidades"
                ticketLine.TaxType = taxName
                ticketLine.TaxRate = zDecimales.FPorcentaje(line.IVA)
                ' Example: a line with Total_Linea 10 and Importe_IVA 2.10 on a document with no
                ' adjustments and tax not included gets 10 + 2.10 = 12.10, passed through
                ' FPrecioParaTotal; with tax included it gets 10.
                If hasAdjustments Then
                    If taxIncluded Then
                        ticketLine.LineTotal = zDecimales.FPrecioParaTotal(line.Total_Real_Linea)
                    Else
                        ticketLine.LineTotal = zDecimales.FPrecioParaTotal(line.Total_Real_Linea + line.Importe_IVA)
                    End If
                Else
                    If taxIncluded Then
                        ticketLine.LineTotal = zDecimales.FPrecioParaTotal(line.Total_Linea)
                    Else
                        ticketLine.LineTotal = zDecimales.FPrecioParaTotal(line.Total_Linea + line.Importe_IVA)
                    End If
                End If
                ticketLine.Quantity = zDecimales.FUds(line.Unidades)
                ticketLines.Add(ticketLine)
            Next
            ticket.Lines = ticketLines.ToArray

            Dim taxes As New List(Of Tax)

            ' The first tax bucket is always listed, even when its amount is zero.
            Dim tax1 As New Tax()
            tax1.Amount = zDecimales.FPrecioParaTotal(header.Importe_IVA1)
            tax1.Rate = zDecimales.FPorcentaje(header.IVA1)
            tax1.TaxableAmount = zDecimales.FPrecioParaTotal(header.Base1)
            tax1.Type = taxName
            taxes.Add(tax1)

            Dim tax2 As New Tax()
            tax2.Amount = zDecimales.FPrecioParaTotal(header.Importe_IVA2)
            tax2.Rate = zDecimales.FPorcentaje(header.IVA2)
            tax2.TaxableAmount = zDecimales.FPrecioParaTotal(header.Base2)
            tax2.Type = taxName
            ' Buckets 2 to 5 appear in the summary only when their amount is positive.
            If tax2.Amount > 0 Then
                taxes.Add(tax2)
            End If

            Dim tax3 As New Tax()
            tax3.Amount = zDecimales.FPrecioParaTotal(header.Importe_IVA3)
            tax3.Rate = zDecimales.FPorcentaje(header.IVA3)
            tax3.TaxableAmount = zDecimales.FPrecioParaTotal(header.Base3)
            tax3.Type = taxName
            If tax3.Amount > 0 Then
                taxes.Add(tax3)
            End If

            Dim tax4 As New Tax()
            tax4.Amount = zDecimales.FPrecioParaTotal(header.Importe_IVA4)
            tax4.Rate = zDecimales.FPorcentaje(header.IVA4)
            tax4.TaxableAmount = zDecimales.FPrecioParaTotal(header.Base4)
            tax4.Type = taxName
            If tax4.Amount > 0 Then
                taxes.Add(tax4)
            End If
            Dim tax5 As New Tax()
            tax5.Amount = zDecimales.FPrecioParaTotal(header.Importe_IVA5)
            tax5.Rate = zDecimales.FPorcentaje(header.IVA5)
            tax5.TaxableAmount = zDecimales.FPrecioParaTotal(header.Base5)
            tax5.Type = taxName
            If tax5.Amount > 0 Then
                taxes.Add(tax5)
            End If

            ticket.TaxSummary = taxes.ToArray
            ' Subtotal and Tax add all five buckets whether listed or not. Example: Base1 100 and
            ' IVA amount 21 with the other buckets zero give a one-entry summary, Subtotal 100 and
            ' Tax 21.
            ticket.Subtotal = tax1.TaxableAmount + tax2.TaxableAmount + tax3.TaxableAmount + tax4.TaxableAmount + tax5.TaxableAmount
            ticket.Tax = tax1.Amount + tax2.Amount + tax3.Amount + tax4.Amount + tax5.Amount
            ticket.Total = zDecimales.FPrecioParaTotal(header.Total_Documento)

            ' Each built ticket is passed to the one-argument ExportTickets overload before it is
            ' collected.
            ExportTickets(ticket)
            Try
                tickets.Add(ticket)
                ' In send mode 1 the ticket is only queued for the web service push after the
                ' loop; otherwise it is serialized to a file here.
                If _config.Tipo_Envio = 1 Then Continue For
                Dim fileName As String = targetDir & "\Ticket_" & header.Numero_Documento & ".xml"
                ' The old file is deleted first because FileMode.OpenOrCreate does not truncate,
                ' so a shorter new XML could leave trailing bytes from the previous one.
                If IO.File.Exists(fileName) Then IO.File.Delete(fileName)
                Using stream As New FileStream(targetDir & "\Ticket_" & header.Numero_Documento & ".xml", FileMode.OpenOrCreate, FileAccess.Write, FileShare.None)
                Dim serializer As New XmlSerializer(GetType(Ticket))
                serializer.Serialize(stream, ticket)
                stream.Close()
                stream.Dispose()
                End Using
            Catch ex As DirectoryNotFoundException
                Dim logger As New EventLogger
                Dim message As String = String.Format(Traduc(6004), targetDir)
                logger.WriteLog(zClsAplicacion.Rutas.Logs, message, 2, 5, 0, "")
                errors &= message
                Exit For
            Catch ex As Exception
                Dim logger As New EventLogger
                Dim message As String = String.Format(Traduc(6005), header.Numero_Documento, ex.Message)
                logger.WriteLog(zClsAplicacion.Rutas.Logs, message, 2, 5, 0, "")
                errors &= message & vbCrLf
            End Try
        Next
        ' Only the sends and writes below decide the returned count.
        exported = 0

        If _config.Tipo_Envio = 1 Then
            ' All collected tickets go to the service in one request, using the configured login
            ' and password.
            Dim service As New TicketPush
            Dim request As New MultiTicketPushRequest
            service.Url = "https://www.devoluiva.com/TaxBack.WebService/TicketPush.asmx"
            request.Login = _config.Login_Usuario
            request.Password = _config.Login_Password
            request.Tickets = tickets.ToArray
            Dim response As MultiTicketPushResponse = Nothing
            Try
                response = service.PushTickets(request)
            Catch ex As Exception
                errors &= "Error: " & ex.Message
            End Try
            If response Is Nothing Then
                Return 0
            End If

            ' Response entry i is paired with request ticket i and headers(i). Tickets past the
            ' end of the response vector are neither counted nor flagged.
            For index As Integer = 0 To request.Tickets.Length - 1
                If index >= response.ResponseVector.Length Then Exit For
                ' A ticket whose entry carries errors is not counted; only its first error message
                ' is appended.
                If response.ResponseVector(index).Errors IsNot Nothing AndAlso
                        response.ResponseVector(index).Errors.Length <> 0 Then
                    errors &= "Error: " & response.ResponseVector(index).Errors(0).Message & vbCrLf
                Else
                    exported += 1
                    ' The emitted flag is changed only in the loaded table; the Update at the end
                    ' writes it to the database.
                    If Not headers(index).DevoluIVA_Emitido Then headers(index).DevoluIVA_Emitido = True
                End If
            Next
        Else
            ' Each queued ticket is written as Ticket_<number>.xml in the destination folder. Its
            ' header is flagged and counted only after the write succeeds.
            For index As Integer = 0 To tickets.Count - 1
                Dim pending As Ticket = tickets.Item(index)
                Try
                    Dim fileName As String = targetDir & "\Ticket_" & pending.TicketNumber & ".xml"
                    If IO.File.Exists(fileName) Then IO.File.Delete(fileName)
                    Using stream As New FileStream(targetDir & "\Ticket_" & pending.TicketNumber & ".xml", FileMode.OpenOrCreate, FileAccess.Write, FileShare.None)
                    Dim serializer As New XmlSerializer(GetType(Ticket))
                    serializer.Serialize(stream, pending)
                    stream.Close()
                    stream.Dispose()
                    End Using
                    If Not headers(index).DevoluIVA_Emitido Then headers(index).DevoluIVA_Emitido = True
                    exported += 1
                Catch ex As DirectoryNotFoundException
                    Dim logger As New EventLogger
                    Dim message As String = String.Format(Traduc(6004), targetDir)
                    logger.WriteLog(zClsAplicacion.Rutas.Logs, message, 2, 5, 0, "")
                    errors &= message
                    Exit For
                Catch ex As Exception
                    Dim logger As New EventLogger
                    Dim message As String = String.Format(Traduc(6005), pending.TicketNumber, ex.Message)
                    logger.WriteLog(zClsAplicacion.Rutas.Logs, message, 2, 5, 0, "")
                    errors &= message & vbCrLf
                End Try
            Next
        End If

        ' Saves the emitted flags set above; reached in file mode and in push mode once the
        ' service has answered.
        Dim updateAdapter As New zTableAdapter
        updateAdapter.Update(documents.Documentos_Cabecera)

        Return exported
    End Function
End Class
