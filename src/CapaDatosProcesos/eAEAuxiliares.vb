' Builds a yearly sales summary per client, grouped by a normalised tax ID (NIF), with a total for
' the year and one for each calendar quarter. The data can come from three sources: sales invoices
' (only when billing is active), tickets and, if requested, substitutive invoices. Each source is
' read, its NIF values are cleaned, and it is merged into one set of parallel arrays indexed by
' client slot. Clients whose yearly total reaches the amount threshold become rows of a General1
' table, which is bound to the listing. The report also gets a description of the date basis used.
Option Strict On
Imports CapaUtil

Partial Public Class SalesReports2
Public Class ClientFollowupListing
    Inherits ParameterListing
#Region "Datos de configuracion"
#End Region 'Datos de configuracion
#Region "Declaraciones"
#End Region 'Declaraciones
    ''' <summary>
    ''' Invoices must be processed first: they are the only pass that groups by consecutive sorted
    ''' NIFs without searching. Tickets and substitutive invoices look up the slots the invoices
    ''' created and add new slots only for unseen NIFs. Every pass reads and grows the same arrays
    ''' and the shared counter j.
    ''' </summary>
    Protected Overrides Sub GenerarDatos()
        Dim DtCabecera As DsInformes.General1DataTable = New DsInformes.General1DataTable
        ' This is the minimum yearly total a client needs to appear in the output; it is compared
        ' with TotalPeriodo at the end.
        Dim Cant As Decimal = 0
        Dim DtFacturas As DsListados.DtSeguimiento1DataTable = New DsListados.DtSeguimiento1DataTable
        Dim RcFacturas As DsListados.DtSeguimiento1Row
        Dim DtTickets As DsListados.DtSeguimiento1DataTable = New DsListados.DtSeguimiento1DataTable
        Dim RcTickets As DsListados.DtSeguimiento1Row
        Dim Where As String = ""
        Dim Columnas As String = ""
        Dim Tablas As String = ""
        Dim Fecha1 As String
        Dim Fecha2 As String
        Dim dateMinX As Date
        Dim dateMaxX As Date
        Dim dateMinT1 As Date
        Dim dateMaxT1 As Date
        Dim dateMinT2 As Date
        Dim dateMaxT2 As Date
        Dim dateMinT3 As Date
        Dim dateMaxT3 As Date
        Dim dateMinT4 As Date
        Dim dateMaxT4 As Date
        Dim TempNif As String
        Dim Nif2 As String
        Dim i As Integer
        Dim Dummy As String = ""
        ' This starting value acts as a sentinel so the first invoice always opens a new group.
        ' Normalised NIFs hold only uppercase letters and digits, so they can never equal this
        ' lowercase value.
        Dim PrefijoClientes As String = "bdp"
        ' j is the index of the last client slot in use, and -1 means there are none yet. Every
        ' array declared below is sized 0..j and shares that index.
        Dim j As Integer = -1
        Dim imp() As Decimal = Nothing
        Dim DescCliente() As String = Nothing
        Dim TotalPeriodo() As Decimal = Nothing
        Dim Total1() As Decimal = Nothing
        Dim Total2() As Decimal = Nothing
        Dim Total3() As Decimal = Nothing
        Dim Total4() As Decimal = Nothing
        Dim Cp() As String = Nothing
        Dim Pobl() As String = Nothing
        Dim Clientes() As String = Nothing
        Dim indice As Integer
        Dim Encontrado As Boolean
        ' Substitutive invoices are added only when the IncluirSustitutivas parameter is "S" in
        ' either case.
        Dim ProcesandoFacturasSustitutivas As Boolean
        Dim DtFacturasSustitutivas As DsListados.DtFraSustitutivasDataTable
        Dim RcFacturasSustitutivas As DsListados.DtFraSustitutivasRow
        Dim SerieIni As String
        Dim SerieFin As String
        Dim NumeroIni As Decimal
        Dim NumeroFin As Decimal

        If ParametroStr("IncluirSustitutivas").ToUpper = "S" Then
            ProcesandoFacturasSustitutivas = True
        Else
            ProcesandoFacturasSustitutivas = False
        End If

        Dim CampoFechaTickets As String
        Dim CampoFechaFacturas As String
        Dim TextoFechaFacturas As String
        ' TipoFecha 1 filters and splits by the system and invoice dates. Any other value uses the
        ' ticket date and the invoice operation date. The matching caption is passed to the report
        ' at the end.
        If ParametroInt("TipoFecha") = 1 Then
            CampoFechaTickets = "Fecha_Sistema"
            CampoFechaFacturas = "Fecha_Factura"
            TextoFechaFacturas = "Documentos por fecha factura"
        Else
            CampoFechaTickets = "Fecha"
            CampoFechaFacturas = "Fecha_Operacion"
            TextoFechaFacturas = "Documentos por fecha operación"
        End If
        Dim Indice2 As Integer = 0
        Cant = CDec(ParametroSQL("Cantidad"))

        '''''''''''''''''  Procesamos las facturas    ''''''''''''''''''''
        ' Creamos los intervalos del filtro de informe
        Dim UnEjercicio As String = ParametroSQL("Ejercicio")
        ' Any year outside 1900–2200 is replaced by 1900, so the date strings built below always
        ' carry a four-digit year.
        If CDec(UnEjercicio) < 1900 Or CDec(UnEjercicio) > 2200 Then UnEjercicio = "1900"
        ' These strings are day/month/year. CDate parses them with the current culture, so the
        ' conversion relies on a day-first culture.
        Fecha1 = "01/01/" & UnEjercicio
        Fecha2 = "31/12/" & UnEjercicio
        dateMinX = CDate(Fecha1)
        dateMaxX = CDate(Fecha2)
        ' The same variables are reused as quoted yyyyMMdd literals for the SQL filters, for
        ' example '20240101' and '20241231'.
        Fecha1 = "'" & UnEjercicio & "0101'"
        Fecha2 = "'" & UnEjercicio & "1231'"

        ' The quarter bounds are whole dates. A row counts in a quarter when its date lies between
        ' the first and last day inclusive, for example 15/05 falls only in T2.
        dateMinT1 = CDate("01/01/" & UnEjercicio)
        dateMaxT1 = CDate("31/03/" & UnEjercicio)
        dateMinT2 = CDate("01/04/" & UnEjercicio)
        dateMaxT2 = CDate("30/06/" & UnEjercicio)
        dateMinT3 = CDate("01/07/" & UnEjercicio)
        dateMaxT3 = CDate("30/09/" & UnEjercicio)
        dateMinT4 = CDate("01/10/" & UnEjercicio)
        dateMaxT4 = CDate("31/12/" & UnEjercicio)

        ' When billing is inactive, no invoice slots are created, so j is still -1 when the ticket
        ' pass starts.
        If AppConfiguration.FacturacionActiva() = True Then
            ' Creamos los parámetros del select de Facturas
            Where = "Serie >= " & ParametroSQL("SerieInicial") _
                  & " AND Serie <= " & ParametroSQL("SerieFinal") _
                  & " AND " & CampoFechaFacturas & " >= " & Fecha1 _
                  & " AND " & CampoFechaFacturas & " <= " & Fecha2
            ' The chosen date column is aliased as Fecha_Factura so the quarter checks read the
            ' same field whatever TipoFecha selected.
            Columnas = "FacturasVenta_Cabecera.Codigo_Cliente, FacturasVenta_Cabecera.Total_Factura, Clientes.Nombre_Fiscal, Clientes.Nif, FacturasVenta_Cabecera." & CampoFechaFacturas & " as Fecha_Factura, Clientes.Codigo_Postal as CP, Clientes.Poblacion"
            Tablas = "FacturasVenta_Cabecera INNER JOIN Clientes ON FacturasVenta_Cabecera.Codigo_Cliente = Clientes.Codigo"
            Ta.FillMasivo(DtFacturas, Columnas, Tablas, Where, "Nif", False, True, "")
            ' Each NIF is reduced to digits and letters (including Ñ) and then uppercased, for
            ' example " b-12.345 " becomes "B12345". Spaces, dots, dashes and accented letters are
            ' dropped.
            For Each RcFacturas In DtFacturas
                Dim longitud As Integer = RcFacturas.Nif.Trim.Length
                TempNif = Trim(RcFacturas.Nif)
                Nif2 = ""
                For i = 0 To longitud - 1
                    Dummy = TempNif.Trim.Substring(i, 1)
                    ' InStr returns 0 only when the single character is not in the allowed set, so
                    ' only listed characters are appended.
                    If InStr("1234567890ABCDEFGHIJKLMNÑOPQRSTUVWXYZabcdefghijklmnñopqrstuvwxyz", Dummy) <> 0 Then
                        Nif2 = Nif2 & Dummy.ToUpper
                    End If
                Next
                RcFacturas.Nif = Nif2
            Next
            ' The table is sorted again by the cleaned NIF, because cleaning can change the order
            ' that the database sort gave. Grouping depends on equal NIFs being adjacent; without
            ' this sort, one NIF could split into several slots.
            For Each RcFacturas In DtFacturas.Select("", "Nif")
                ' A new slot opens only when the NIF differs from the previous row's NIF.
                If RcFacturas.Nif.Trim <> PrefijoClientes Then
                    PrefijoClientes = RcFacturas.Nif.Trim
                    j += 1
                    ' ReDim Preserve keeps earlier slots. The new Decimal elements start at 0, so
                    ' the totals for the new slot begin empty.
                    If j = 0 Then
                        ReDim Clientes(0)
                        ReDim imp(0)
                        ReDim DescCliente(0)
                        ReDim TotalPeriodo(0)
                        ReDim Total1(0)
                        ReDim Total2(0)
                        ReDim Total3(0)
                        ReDim Total4(0)
                        ReDim Cp(0)
                        ReDim Pobl(0)
                    Else
                        ReDim Preserve Clientes(j)
                        ReDim Preserve imp(j)
                        ReDim Preserve DescCliente(j)
                        ReDim Preserve TotalPeriodo(j)
                        ReDim Preserve Total1(j)
                        ReDim Preserve Total2(j)
                        ReDim Preserve Total3(j)
                        ReDim Preserve Total4(j)
                        ReDim Preserve Cp(j)
                        ReDim Preserve Pobl(j)
                    End If
                End If
                ' All invoices with an empty cleaned NIF share one slot with client code 0 and a
                ' fixed label.
                If RcFacturas.Nif.Trim = "" Then
                    Clientes(j) = ""
                    imp(j) = 0
                    DescCliente(j) = "CLIENTES SIN NIF ASIGNADO"
                    Cp(j) = ""
                    Pobl(j) = ""
                Else
                    ' These fields are rewritten for every row of the group, not only the first.
                    ' The client code, name, postcode and town shown therefore come from the last
                    ' row with that NIF in sort order.
                    Clientes(j) = PrefijoClientes
                    imp(j) = CDec(RcFacturas.Codigo_Cliente)
                    If RcFacturas.IsNombre_FiscalNull = False Then
                        DescCliente(j) = RcFacturas.Nombre_Fiscal
                    Else
                        DescCliente(j) = ""
                    End If
                    If RcFacturas.IsCPNull = False Then
                        Cp(j) = RcFacturas.CP
                    Else
                        Cp(j) = ""
                    End If
                    If RcFacturas.IsPoblacionNull = False Then
                        Pobl(j) = RcFacturas.Poblacion
                    Else
                        Pobl(j) = ""
                    End If

                End If
                ' The yearly total takes every row, while each quarter only takes rows whose
                ' date on the chosen basis falls inside it.
                TotalPeriodo(j) = TotalPeriodo(j) + RcFacturas.Total_Factura
                ' 1er Trimestre
                If RcFacturas.Fecha_Factura >= dateMinT1 AndAlso RcFacturas.Fecha_Factura <= dateMaxT1 Then
                    Total1(j) = Total1(j) + RcFacturas.Total_Factura
                End If
                ' 2do Trimestre
                If RcFacturas.Fecha_Factura >= dateMinT2 AndAlso RcFacturas.Fecha_Factura <= dateMaxT2 Then
                    Total2(j) = Total2(j) + RcFacturas.Total_Factura
                End If
                ' 3er Trimestre
                If RcFacturas.Fecha_Factura >= dateMinT3 AndAlso RcFacturas.Fecha_Factura <= dateMaxT3 Then
                    Total3(j) = Total3(j) + RcFacturas.Total_Factura
                End If
                ' 4to Trimestre
                If RcFacturas.Fecha_Factura >= dateMinT4 AndAlso RcFacturas.Fecha_Factura <= dateMaxT4 Then
                    Total4(j) = Total4(j) + RcFacturas.Total_Factura
                End If
            Next
        End If
        '''''''''''''''''  Procesamos los tickets    ''''''''''''''''''''
        ' Creamos los parámetros del select de Tickets
        Where = "Tipo <> 3" _
              & " AND Terminal >= " & ParametroSQL("TermInicial") _
              & " AND Terminal <= " & ParametroSQL("TermFinal") _
              & " AND " & CampoFechaTickets & " >= " & Fecha1 _
              & " AND " & CampoFechaTickets & " <= " & Fecha2 _
              & " AND Codigo_Cliente > 0"
        ' Tickets are limited to the chosen terminal range and the year on the chosen date basis.
        ' Tickets of type 3 and tickets without a positive client code are excluded. The columns
        ' are aliased to the invoice names so the same row type and field names apply.
        Columnas = "Documentos_Cabecera.Codigo_Cliente, Documentos_Cabecera." & CampoFechaTickets & " as Fecha_Factura, Documentos_Cabecera.Total_Documento AS Total_Factura, Documentos_Cabecera.Nombre_Cliente as Nombre_Fiscal, Documentos_Cabecera.CIF_Cliente as Nif, Documentos_Cabecera.CP_Cliente as CP, Documentos_Cabecera.Poblacion_Cliente as Poblacion"
        Tablas = "Documentos_Cabecera"
        ' The result is ordered by the raw CIF. The cleaned NIF is sorted again below before
        ' merging.
        Ta.FillMasivo(DtTickets, Columnas, Tablas, Where, "CIF_Cliente", False, True, "")
        TempNif = ""
        Nif2 = ""

        i = 0
        Dummy = ""
        ' This uses the same cleaning as the invoice pass, so ticket NIFs compare equal to invoice
        ' NIFs, for example "b 12345" matches "B12345".
        For Each RcTickets In DtTickets
            Dim longitud As Integer = RcTickets.Nif.Trim.Length
            TempNif = Trim(RcTickets.Nif)
            Nif2 = ""
            For i = 0 To longitud - 1
                Dummy = TempNif.Trim.Substring(i, 1)
                If InStr("1234567890ABCDEFGHIJKLMNÑOPQRSTUVWXYZabcdefghijklmnñopqrstuvwxyz", Dummy) <> 0 Then
                    Nif2 = Nif2 & Dummy.ToUpper
                End If
            Next
            RcTickets.Nif = Nif2
        Next

        ' Here PrefijoClientes only carries the NIF of a new slot; matching is done by searching
        ' Clientes.
        PrefijoClientes = ""
        Encontrado = False
        For Each RcTickets In DtTickets.Select("", "Nif")
            ' This is a linear search over every existing slot for each ticket. When j is -1, the
            ' loop does not run and Encontrado stays False, so the first ticket creates slot 0.
            For indice = 0 To j
                Encontrado = False

                If Clientes(indice) = RcTickets.Nif Then
                    Encontrado = True
                    Indice2 = indice
                    Exit For
                End If
            Next
            ' A slot is created only for a NIF that no source has produced yet. Its name, postcode
            ' and town come from this first ticket, and later tickets with the same NIF only add
            ' to the totals.
            If Encontrado = False Then
                PrefijoClientes = RcTickets.Nif
                j += 1
                If j = 0 Then
                    ReDim Clientes(0)
                    ReDim imp(0)
                    ReDim DescCliente(0)
                    ReDim TotalPeriodo(0)
                    ReDim Total1(0)
                    ReDim Total2(0)
                    ReDim Total3(0)
                    ReDim Total4(0)
                    ReDim Cp(9)
                    ReDim Pobl(0)
                Else
                    ReDim Preserve Clientes(j)
                    ReDim Preserve imp(j)
                    ReDim Preserve DescCliente(j)
                    ReDim Preserve TotalPeriodo(j)
                    ReDim Preserve Total1(j)
                    ReDim Preserve Total2(j)
                    ReDim Preserve Total3(j)
                    ReDim Preserve Total4(j)
                    ReDim Preserve Cp(j)
                    ReDim Preserve Pobl(j)
                End If
                ' Tickets with an empty NIF join the invoice slot for an empty NIF if one exists;
                ' otherwise they create their own slot here.
                If RcTickets.Nif.Trim = "" Then
                    Clientes(j) = ""
                    imp(j) = 0
                    DescCliente(j) = "CLINETES SIN NIF ASIGNADO"
                    Cp(j) = ""
                    Pobl(j) = ""
                Else
                    Clientes(j) = PrefijoClientes
                    imp(j) = CDec(RcTickets.Codigo_Cliente)
                    If RcTickets.IsNombre_FiscalNull = False Then
                        DescCliente(j) = RcTickets.Nombre_Fiscal
                    Else
                        DescCliente(j) = ""
                    End If
                    If RcTickets.IsCPNull = False Then
                        Cp(j) = RcTickets.CP
                    Else
                        Cp(j) = ""
                    End If
                    If RcTickets.IsPoblacionNull = False Then
                        Pobl(j) = RcTickets.Poblacion
                    Else
                        Pobl(j) = ""
                    End If
                End If
                ' Indice2 points at the slot that receives this ticket's amounts, either the one
                ' found or the one just created.
                Indice2 = j
            End If

            ' This works like the invoice pass, but the sums go to the slot found by search rather
            ' than to the current group.
            TotalPeriodo(Indice2) = TotalPeriodo(Indice2) + RcTickets.Total_Factura
            ' 1er Trimestre
            If RcTickets.Fecha_Factura >= dateMinT1 AndAlso RcTickets.Fecha_Factura <= dateMaxT1 Then
                Total1(Indice2) = Total1(Indice2) + RcTickets.Total_Factura
            End If
            ' 2do Trimestre
            If RcTickets.Fecha_Factura >= dateMinT2 AndAlso RcTickets.Fecha_Factura <= dateMaxT2 Then
                Total2(Indice2) = Total2(Indice2) + RcTickets.Total_Factura
            End If
            ' 3er Trimestre
            If RcTickets.Fecha_Factura >= dateMinT3 AndAlso RcTickets.Fecha_Factura <= dateMaxT3 Then
                Total3(Indice2) = Total3(Indice2) + RcTickets.Total_Factura
            End If
            ' 4to Trimestre
            If RcTickets.Fecha_Factura >= dateMinT4 AndAlso RcTickets.Fecha_Factura <= dateMaxT4 Then
                Total4(Indice2) = Total4(Indice2) + RcTickets.Total_Factura
            End If

        Next
        '''''''''''''''''  Procesamos las facturas sustitutivas    ''''''''''''''''''''

        If ProcesandoFacturasSustitutivas = True Then
            ' Substitutive invoices are fetched for the whole year by date, within their own
            ' series range and numbers 0–999999. Their Fecha field is used for the quarters
            ' whatever TipoFecha is set to.
            DtFacturasSustitutivas = New DsListados.DtFraSustitutivasDataTable
            SerieIni = ParametroStr("SerieInicialSus")
            SerieFin = ParametroStr("SerieFinalSus")
            NumeroIni = 0
            NumeroFin = 999999
            DtFacturasSustitutivas = DocumentLookup.FacturasSustitutivas(dateMinX, dateMaxX, SerieIni, SerieFin, NumeroIni, NumeroFin)
            TempNif = ""
            Nif2 = ""
            i = 0
            Dummy = ""
            ' This applies the same NIF cleaning as the other passes, so these documents merge
            ' into the existing slots by NIF.
            For Each RcFacturasSustitutivas In DtFacturasSustitutivas
                Dim longitud As Integer = RcFacturasSustitutivas.Nif_Cliente.Trim.Length
                TempNif = Trim(RcFacturasSustitutivas.Nif_Cliente)
                Nif2 = ""
                For i = 0 To longitud - 1
                    Dummy = TempNif.Trim.Substring(i, 1)
                    If InStr("1234567890ABCDEFGHIJKLMNÑOPQRSTUVWXYZabcdefghijklmnñopqrstuvwxyz", Dummy) <> 0 Then
                        Nif2 = Nif2 & Dummy.ToUpper
                    End If
                Next
                RcFacturasSustitutivas.Nif_Cliente = Nif2
            Next

            PrefijoClientes = ""
            Encontrado = False
            ' This merges exactly like the ticket pass. A matching slot receives the amounts;
            ' otherwise a new slot takes its name and address from this document.
            For Each RcFacturasSustitutivas In DtFacturasSustitutivas.Select("", "Nif_Cliente")
                For indice = 0 To j
                    Encontrado = False

                    If Clientes(indice) = RcFacturasSustitutivas.Nif_Cliente Then
                        Encontrado = True
                        Indice2 = indice
                        Exit For
                    End If
                Next
                If Encontrado = False Then
                    PrefijoClientes = RcFacturasSustitutivas.Nif_Cliente
                    j += 1
                    If j = 0 Then
                        ReDim Clientes(0)
                        ReDim imp(0)
                        ReDim DescCliente(0)
                        ReDim TotalPeriodo(0)
                        ReDim Total1(0)
                        ReDim Total2(0)
                        ReDim Total3(0)
                        ReDim Total4(0)
                        ReDim Cp(9)
                        ReDim Pobl(0)
                    Else
                        ReDim Preserve Clientes(j)
                        ReDim Preserve imp(j)
                        ReDim Preserve DescCliente(j)
                        ReDim Preserve TotalPeriodo(j)
                        ReDim Preserve Total1(j)
                        ReDim Preserve Total2(j)
                        ReDim Preserve Total3(j)
                        ReDim Preserve Total4(j)
                        ReDim Preserve Cp(j)
                        ReDim Preserve Pobl(j)
                    End If
                    If RcFacturasSustitutivas.Nif_Cliente.Trim = "" Then
                        Clientes(j) = ""
                        imp(j) = 0
                        DescCliente(j) = "CLINETES SIN NIF ASIGNADO"
                        Cp(j) = ""
                        Pobl(j) = ""
                    Else
                        Clientes(j) = PrefijoClientes
                        imp(j) = CDec(RcFacturasSustitutivas.Codigo_Cliente)
                        If RcFacturasSustitutivas.IsNombre_ClienteNull = False Then
                            DescCliente(j) = RcFacturasSustitutivas.Nombre_Cliente
                        Else
                            DescCliente(j) = ""
                        End If
                        If RcFacturasSustitutivas.IsCP_ClienteNull = False Then
                            Cp(j) = RcFacturasSustitutivas.CP_Cliente
                        Else
                            Cp(j) = ""
                        End If
                        If RcFacturasSustitutivas.IsPoblacion_ClienteNull = False Then
                            Pobl(j) = RcFacturasSustitutivas.Poblacion_Cliente
                        Else
                            Pobl(j) = ""
                        End If
                    End If
                    Indice2 = j
                End If

                ' Total is added as it comes, so a negative substitutive amount lowers the
                ' client's yearly and quarterly sums.
                TotalPeriodo(Indice2) = TotalPeriodo(Indice2) + RcFacturasSustitutivas.Total
                ' 1er Trimestre
                If RcFacturasSustitutivas.Fecha >= dateMinT1 AndAlso RcFacturasSustitutivas.Fecha <= dateMaxT1 Then
                    Total1(Indice2) = Total1(Indice2) + RcFacturasSustitutivas.Total
                End If
                ' 2do Trimestre
                If RcFacturasSustitutivas.Fecha >= dateMinT2 AndAlso RcFacturasSustitutivas.Fecha <= dateMaxT2 Then
                    Total2(Indice2) = Total2(Indice2) + RcFacturasSustitutivas.Total
                End If
                ' 3er Trimestre
                If RcFacturasSustitutivas.Fecha >= dateMinT3 AndAlso RcFacturasSustitutivas.Fecha <= dateMaxT3 Then
                    Total3(Indice2) = Total3(Indice2) + RcFacturasSustitutivas.Total
                End If
                ' 4to Trimestre
                If RcFacturasSustitutivas.Fecha >= dateMinT4 AndAlso RcFacturasSustitutivas.Fecha <= dateMaxT4 Then
                    Total4(Indice2) = Total4(Indice2) + RcFacturasSustitutivas.Total
                End If

            Next
        End If
        ' When no source produced any slot, j is -1 and no rows are added. Otherwise a client
        ' appears only if its yearly sum reaches Cant. For example, with Cant 3000, a client at
        ' 2999.99 is left out and one at 3000 is included.
        For i = 0 To j
            If TotalPeriodo(i) >= Cant Then
                ' The slot index is the first field, the minimum date fills the date field, and
                ' the client code is followed by the year and the four quarter totals. The
                ' description, cleaned NIF, postcode and town go into the text fields, and the
                ' remaining fields are zero or empty.
                DtCabecera.AddGeneral1Row(CDec(i), _
                                            zSQL.FechaMinima, _
                                            imp(i), _
                                            TotalPeriodo(i), _
                                            Total1(i), _
                                            Total2(i), _
                                            Total3(i), _
                                            Total4(i), _
                                            0, _
                                            0, _
                                            0, _
                                            0, _
                                            0, _
                                            0, _
                                            0, _
                                            0, _
                                            0, _
                                            0, _
                                            0, _
                                            0, _
                                            0, _
                                            0, _
                                            0, _
                                            DescCliente(i), _
                                            Clientes(i), _
                                            Cp(i), _
                                            Pobl(i), _
                                            "", _
                                            "", _
                                            "", _
                                            "", _
                                            "", _
                                            0, _
                                            0, _
                                            0, _
                                            0, _
                                            0)
            End If
        Next
        ' This tells the report which date basis was used.
        AsignarParametro("DescFec", TextoFechaFacturas, True)
        ' This binds the table to the listing.
        EnlazarListado(DtCabecera)
    End Sub
#Region "Procedimientos de acceso a datos"
#End Region 'Procedimientos de acceso a datos
End Class
End Class
