' Builds a closing report for a range of shifts and dates and mails it as HTML. It also totals
' cash lines by payment method for selected terminal rows. BuildEmailBody composes a translated
' subject. In Personalized mode it then reads the default terminal's configuration row, lets
' ShouldSend decide whether to go on, and calls one query helper per section; each helper builds a
' parametrised WHERE with PeriodFilter, and optionally ChannelFilter, and runs it through Query.
' The enabled sections are joined and handed to SendEmail, which looks up the terminal's mail
' account. BuildPaymentSummary is a separate path: it ORs one condition per selected row, loads
' those cash lines, returns global totals and fills the caller's per-method table.
Imports CapaDatos

Partial Public Class ReportBuilder

    ''' <summary>
    ''' Created on the first read of Instance and returned by every later read; nothing in the class
    ''' resets it.
    ''' </summary>
    Private Shared instanciaCompartida As ReportBuilder

    Public Shared ReadOnly Property Instance() As ReportBuilder
        Get
            If instanciaCompartida Is Nothing Then instanciaCompartida = New ReportBuilder
            Return instanciaCompartida
        End Get
    End Property

    ''' <summary>
    ''' Only Personalized produces a mail in BuildEmailBody; Default falls through the Select Case
    ''' and returns an empty string.
    ''' </summary>
    Public Enum ReportMode As Short
        [Default] = 0
        Personalized = 1
    End Enum

    ''' <summary>
    ''' ChannelFilter compares these values with the Tipo or Tipo_Comanda column; Total is never
    ''' compared and stands for every channel.
    ''' </summary>
    Public Enum SalesChannel As Integer
        Bar = 1
        Table = 2
        Delivery = 3
        Total = 9
    End Enum


    ''' <summary>
    ''' Returns an empty string when the mail was sent, when the mode is not Personalized or when
    ''' ShouldSend declines. Otherwise it returns a text to show: translated message 20332 when no
    ''' configuration row exists, or SendEmail's error. The configuration row is read for
    ''' CapaUtil.zClsAplicacion.TerminalPorDefecto, while terminal only chooses the mail account.
    ''' </summary>
    Public Function BuildEmailBody(ByVal modo As ReportMode, ByVal terminal As Decimal, ByVal turnoInicial As Decimal, ByVal turnoFinal As Decimal, ByVal fechaDesde As Date, ByVal fechaHasta As Date) As String

        Dim asunto As String

        ' Hay que pasar siempre el asunto
        asunto = $"{Traducs.Traducs.Traduc(20324)} | "

        ' Equal bounds print one shift with its description, and different bounds print a from
        ' part and a to part; both end with ", " so the date part follows directly.
        If turnoInicial = turnoFinal Then ' Rango de turnos

            asunto &= $"{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(5421)).Trim()}: {turnoInicial} - {TerminalMaintenanceValidator.ObtenerDescripcionTerminal(turnoInicial)}, "

        Else
            asunto &= $"{Traducs.Traducs.Traduc(20325)}: {turnoInicial} - {TerminalMaintenanceValidator.ObtenerDescripcionTerminal(turnoInicial)}, {Traducs.Traducs.Traduc(20326)}: {turnoFinal} - {TerminalMaintenanceValidator.ObtenerDescripcionTerminal(turnoFinal)}, "
        End If

        ' Rango de fechas
        If fechaDesde = fechaHasta Then
            ' Equal dates print a single date, otherwise a from/to pair, each through the pattern
            ' dd/MM/yyyy.
            asunto &= $"{Traducs.Traducs.Traduc(15508)}: {fechaDesde.ToString("dd/MM/yyyy")}"
        Else
            asunto &= $"{Traducs.Traducs.Traduc(20327)}: {fechaDesde.ToString("dd/MM/yyyy")}, {Traducs.Traducs.Traduc(20328)}: {fechaHasta.ToString("dd/MM/yyyy")}"
        End If

        ' Éste enfoque es diferente: Se manda o no un Email de acuerdo al destinatario

        ' Obtener información del Cierre 
        Dim cantidad As Decimal
        ' cantidad and importe are the ByRef outputs shared by every Complimentary and
        ' Cancellations call below, and each call overwrites both.
        Dim importe As Decimal

        cantidad = 0
        importe = 0


        Select Case modo


            Case ReportMode.Personalized


                Dim adaptador As New CapaUtil.zTableAdapter
                Dim config As New DsConfig_InformeEmailPersonalizadoCierre.Config_InformeEmailPersonalizadoCierreDataTable

                ' Only rows whose Terminal equals the default terminal are loaded, and config(0)
                ' is the only row used afterwards.
                adaptador.Fill(config, "*", config.TableName, "Terminal = " & CapaUtil.zClsAplicacion.TerminalPorDefecto, "", False, True, "")

                If config.Count = 0 Then
                    Return Traducs.Traducs.Traduc(20332)
                End If

                ' A blank recipient or no enabled section returns the same empty string as a
                ' successful send, so callers cannot tell the two apart.
                If ShouldSend(config(0)) = False Then Return ""

                Dim importeCaja As String
                Dim efectivoCajon As String

                ' If() evaluates only the chosen branch, so CashTotal is queried only when the
                ' flag is on. CashTotal passes no grouping, so unlike the other sections it
                ' restricts the shift range as well as the dates.
                importeCaja = If(config(0).ImporteTotalCaja, $"<p><b>{Traducs.Traducs.Traduc(20273)}: </b>{CashTotal(turnoInicial, turnoFinal, fechaDesde, fechaHasta):0.00}</p>", "")              ' Importe Caja
                ' Like every section below, the grouping "T" makes PeriodFilter ignore the shift
                ' bounds and cover whole days.
                efectivoCajon = If(config(0).EfectivoCajonAutomatico, $"<p><b>Efectivo Cajón Automático: </b>{AutomaticDrawerCash(turnoInicial, turnoFinal, fechaDesde, fechaHasta, "T"):0.00}</p>", "")

                ' Importe Caja por Formas de Pago
                Dim formasPago As DataTable = CashByPaymentMethod(turnoInicial, turnoFinal, fechaDesde, fechaHasta, "T")
                ' The payment-method query above runs even when ImporteTotalCaja is off. An empty
                ' result yields one placeholder row spanning the three columns instead of data
                ' rows.
                Dim filasFormasPago As String = If(formasPago.Select().Length = 0, $"<tr><td colspan='3'>{Traducs.Traducs.Traduc(20329)}</td></tr>", "")

                For Each fila As DataRow In formasPago.Select()
                    filasFormasPago &= $"<tr><td>{fila("FormaPago")}</td><td>{fila("Descripcion")}</td><td>{fila("Importe"):0.00}</td></tr>"
                Next

                Dim tablaFormasPago As String = $"<table border='1' cellpadding='5'><thead><th>Forma de Pago</th><th>Descripción</th><th>Importe</th></thead><tbody>{filasFormasPago}</tbody></table>"
                ' Shares the ImporteTotalCaja flag with the cash total, so both sections appear or
                ' neither does.
                Dim importeFormasPago As String = If(config(0).ImporteTotalCaja, $"<p><b>Importe Caja por Formas de Pago: </b>{tablaFormasPago}</p>", "")

                ' Producción
                Dim produccionBarra As String = If(config(0).ProduccionBarra, $"<p><b>{Traducs.Traducs.Traduc(20276)}: </b>{Production(turnoInicial, turnoFinal, fechaDesde, fechaHasta, "T", SalesChannel.Bar):0.00}</p>", "")
                Dim produccionMesa As String = If(config(0).ProduccionMesa, $"<p><b>{Traducs.Traducs.Traduc(20277)}: </b>{Production(turnoInicial, turnoFinal, fechaDesde, fechaHasta, "T", SalesChannel.Table):0.00}</p>", "")
                Dim produccionAlbaranes As String = If(config(0).ProduccionAlbaranes, $"<p><b>{Traducs.Traducs.Traduc(20278)}: </b>{Production(turnoInicial, turnoFinal, fechaDesde, fechaHasta, "T", SalesChannel.Delivery):0.00}</p>", "")
                Dim produccionTotal As String = If(config(0).ProduccionTotal, $"<p><b>{Traducs.Traducs.Traduc(20279)}: </b>{Production(turnoInicial, turnoFinal, fechaDesde, fechaHasta, "T", SalesChannel.Total):0.00}</p>", "")

                ' Invitaciones
                Complimentary(turnoInicial, turnoFinal, fechaDesde, fechaHasta, SalesChannel.Bar, "T", cantidad, importe)
                ' Must be built right after the Complimentary call above it, because the next call
                ' overwrites cantidad and importe. The quantity prints with no decimals and the
                ' amount with two.
                Dim invitacionesBarra As String = If(config(0).InvitacionesBarra, $"<p><b>{Traducs.Traducs.Traduc(20283)}: </b></p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(15291))}: {cantidad:0}</p><p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(13218))}: {importe:0.00}</p>", "")
                Complimentary(turnoInicial, turnoFinal, fechaDesde, fechaHasta, SalesChannel.Table, "T", cantidad, importe)
                Dim invitacionesMesa As String = If(config(0).InvitacionesMesa, $"<p><b>{Traducs.Traducs.Traduc(20284)}: </b></p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(15291))}: {cantidad:0}</p><p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(13218))}: {importe:0.00}</p>", "")
                Complimentary(turnoInicial, turnoFinal, fechaDesde, fechaHasta, SalesChannel.Total, "T", cantidad, importe)
                Dim invitacionesTotal As String = If(config(0).InvitacionesTotal, $"<p><b>{Traducs.Traducs.Traduc(20285)}: </b></p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(15291))}: {cantidad:0}</p><p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(13218))}: {importe:0.00}</p>", "")

                ' Anulaciones
                Cancellations(turnoInicial, turnoFinal, fechaDesde, fechaHasta, SalesChannel.Bar, "T", cantidad, importe)
                ' Same order rule as the complimentary sections: each Cancellations call must be
                ' followed by its own string before the next call.
                Dim anulacionesBarra As String = If(config(0).AnulacionesBarra, $"<p><b>{Traducs.Traducs.Traduc(20289)}: </b></p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(15291))}: {cantidad:0}</p><p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(13218))}: {importe:0.00}</p>", "")
                Cancellations(turnoInicial, turnoFinal, fechaDesde, fechaHasta, SalesChannel.Table, "T", cantidad, importe)
                Dim anulacionesMesa As String = If(config(0).AnulacionesMesa, $"<p><b>{Traducs.Traducs.Traduc(20290)}: </b></p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(15291))}: {cantidad:0}</p><p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(13218))}: {importe:0.00}</p>", "")
                Cancellations(turnoInicial, turnoFinal, fechaDesde, fechaHasta, SalesChannel.Total, "T", cantidad, importe)
                Dim anulacionesTotal As String = If(config(0).AnulacionesTotal, $"<p><b>{Traducs.Traducs.Traduc(20291)}: </b></p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(15291))}: {cantidad:0}</p><p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(13218))}: {importe:0.00}</p>", "")

                ' Ventas por empleado
                Dim ventasEmpleados As DataTable = SalesByEmployee(turnoInicial, turnoFinal, fechaDesde, fechaHasta, "T")
                ' SalesByEmployee runs even when VentasPorEmpleado is off, and no rows give one
                ' placeholder row across the three columns.
                Dim filasEmpleados As String = If(ventasEmpleados.Select().Length = 0, $"<tr><td colspan='3'>{Traducs.Traducs.Traduc(20329)}</td></tr>", "")

                For Each fila As DataRow In ventasEmpleados.Select()
                    filasEmpleados &= $"<tr><td>{fila("Empleado")}</td><td>{fila("Nombre")}</td><td>{fila("Importe"):0.00}</td></tr>"
                Next

                Dim tablaEmpleados As String = $"<table border='1' cellpadding='5'><thead><th>{Traducs.Traducs.Traduc(20116)}</th><th>{Traducs.Traducs.Traduc(14166)}</th><th>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(13218))}</th></thead><tbody>{filasEmpleados}</tbody></table>"
                Dim ventasPorEmpleado As String = If(config(0).VentasPorEmpleado, $"<p><b>{Traducs.Traducs.Traduc(20274)}: </b>{tablaEmpleados}</p>", "")

                ' Resumen por salones
                Dim salones As DataTable = SalesByRoom(turnoInicial, turnoFinal, fechaDesde, fechaHasta, "T")
                ' This table has five columns (Salon, Nombre, Operaciones, Importe and
                ' Comensales), so the placeholder spans five.
                Dim filasSalones As String = If(salones.Select().Length = 0, $"<tr><td colspan='5'>{Traducs.Traducs.Traduc(20329)}</td></tr>", "")

                For Each fila As DataRow In salones.Select()
                    filasSalones &= $"<tr><td>{fila("Salon")}</td><td>{fila("Nombre")}</td><td>{fila("Operaciones")}</td><td>{fila("Importe"):0.00}</td><td>{fila("Comensales")}</td></tr>"
                Next

                Dim tablaSalones As String = $"<table border='1' cellpadding='5'><thead><th>{Traducs.Traducs.Traduc(7196)}</th><th>{Traducs.Traducs.Traduc(14166)}</th><th>{Traducs.Traducs.Traduc(20330)}</th><th>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(13218))}</th><th>{Traducs.Traducs.Traduc(20331)}</th></thead><tbody>{filasSalones}</tbody></table>"
                Dim resumenSalones As String = If(config(0).ResumenPorSalones, $"<p><b>{Traducs.Traducs.Traduc(20275)}: </b>{tablaSalones}</p>", "")


                Dim cuerpo As String

                ' Sections appear in this fixed order, and disabled ones are empty strings that
                ' add nothing. ShouldSend has required at least one flag to be on, so the body
                ' always holds at least one section.
                cuerpo = $"{importeCaja}{efectivoCajon}{importeFormasPago}{produccionBarra}{produccionMesa}{produccionAlbaranes}{produccionTotal}{invitacionesBarra}{invitacionesMesa}{invitacionesTotal}{anulacionesBarra}{anulacionesMesa}{anulacionesTotal}{ventasPorEmpleado}{resumenSalones}"

                Dim mensajeError As String = ""

                ' The recipient comes from the configuration row and the mail account from the
                ' terminal argument; on failure the error text becomes the return value.
                If SendEmail(asunto, cuerpo, config(0).Email_Destinatario, terminal, mensajeError) = False Then Return mensajeError

        End Select


        Return ""

    End Function


    ''' <summary>
    ''' Each row of seleccion with Accion true adds one condition; the conditions are joined with OR
    ''' and the matching Caja_Lineas rows are totalled. Returns a one-row GlobalImportes table. It
    ''' also adds the FormaPago, Descripcion and Importe columns, plus one row per payment method,
    ''' to resumenFormasPago, which must be an existing table without those columns or Columns.Add
    ''' throws.
    ''' </summary>
    Public Function BuildPaymentSummary(ByVal agrupacion As String, ByVal seleccion As DataTable, ByRef resumenFormasPago As DataTable) As DataTable

        ' Vienen varios registros de terminales y turnos

        Dim filtro As String = ""
        Dim condiciones() As String = Nothing
        ' Index of the last condition. It stays -1 when no row is selected, so condiciones stays
        ' Nothing and the joining loop does not run.
        Dim indice As Integer = -1
        Dim fechaAnterior As Date
        Dim variasFechas As Boolean = False
        Dim turnoAnterior As Decimal
        Dim variosTurnos As Boolean = False
        Dim textoFecha As String = ""
        Dim textoTurno As String = ""

        For Each fila As DataRow In seleccion.Select()

            If CBool(fila("Accion")) Then

                indice += 1
                ' Grows the array by one slot per selected row while keeping the earlier
                ' conditions.
                If indice = 0 Then ReDim condiciones(0) Else ReDim Preserve condiciones(indice)

                ' Terminal y turno
                If agrupacion = "T" Then
                    ' Grouping "T" matches every shift of the terminal on that date, while any
                    ' other grouping also pins the row's Turno_Activo. For terminal 3 the clause
                    ' reads (Terminal = 3 AND <date test> AND Num_Concepto <> 999), so concept 999
                    ' lines are left out either way.
                    condiciones(indice) = "(Terminal = " & CDec(fila("Terminal")) & " AND " &
                        CapaUtil.zSQL.IntervaloFechasIncluye("Fecha", "Fecha", CDate(fila("Fecha"))) & " AND Num_Concepto <> 999)"
                Else
                    condiciones(indice) = "(Terminal = " & CDec(fila("Terminal")) & " AND Turno = " & CDec(fila("Turno_Activo")) & " AND " &
                        CapaUtil.zSQL.IntervaloFechasIncluye("Fecha", "Fecha", CDate(fila("Fecha"))) & " AND Num_Concepto <> 999)"
                End If

                ' Fechas diferentes
                If CDate(fila("Fecha")) <> fechaAnterior AndAlso textoFecha <> "" Then variasFechas = True
                fechaAnterior = CDate(fila("Fecha"))
                textoFecha = CStr(fechaAnterior)

                If agrupacion = "T" Then
                    textoTurno = "T"
                Else
                    ' Turnos diferentes
                    If CDec(fila("Turno_Activo")) <> turnoAnterior AndAlso textoTurno <> "" Then variosTurnos = True
                    turnoAnterior = CDec(fila("Turno_Activo"))
                    textoTurno = CStr(turnoAnterior)
                End If
            End If
        Next

        If variasFechas Then textoFecha += " /Varias Fechas"

        If variosTurnos Then textoTurno = "Varios Turnos"


        ' Joins the conditions as A OR B OR C. With nothing selected, filtro stays empty and is
        ' passed to FillMasivo as it is.
        For n = 0 To indice
            If condiciones(n).Trim <> "" Then
                If filtro <> "" Then filtro += " OR "
                filtro &= condiciones(n)
            End If
        Next

        Dim adaptador As New CapaUtil.zTableAdapter
        Dim tablaFp As New CapaDatosProcesos.DsInformes.FpDataTable
        Dim lineasCaja As New DsCaja.Caja_LineasDataTable

        ' Loads every column of the matching lines, sorted by terminal and then payment method.
        adaptador.FillMasivo(lineasCaja, "*", "Caja_Lineas", filtro, "Terminal,FormaPago", False, True, "")

        ' Three parallel arrays indexed by payment-method code, so codes must lie between 0 and 99
        ' or the indexing throws. CInt rounds a fractional code to an integer slot.
        Dim formasPago As Decimal() = New Decimal(99) {}
        Dim descripciones As String() = New String(99) {}
        Dim importes As Decimal() = New Decimal(99) {}
        Dim ajuste As Decimal = 0

        For Each linea As DsCaja.Caja_LineasRow In lineasCaja.Rows
            formasPago(CInt(linea.FormaPago)) = linea.FormaPago
            descripciones(CInt(linea.FormaPago)) = linea.Desc_FormaPago
            ' The net per method is income added and outgoings subtracted. For example, two lines
            ' of method 2, one with 50 in and one with 10 out, leave importes(2) = 40.
            importes(CInt(linea.FormaPago)) += linea.Importe_Entrada
            importes(CInt(linea.FormaPago)) -= linea.Importe_Salida
        Next

        ' Starts at 1 and needs a positive code, so method 0 never gets a row. A method whose
        ' lines net to zero still gets one, because the test is on the code, not the amount.
        For n = 1 To 99
            If formasPago(n) > 0 Then
                tablaFp.AddFpRow(n, CapaUtil.zSQL.FechaMinima, formasPago(n), importes(n), 0, 0, 0, 0, descripciones(n), " ", " ", ajuste)
            End If
        Next


        Dim totDocumentos As Decimal
        Dim totEntradas As Decimal
        Dim totSalidas As Decimal
        Dim totCaja As Decimal

        For Each linea As DsCaja.Caja_LineasRow In lineasCaja.Select

            ' Lines of concepts 101, 102, 104, 105, 106 and 111 count only their income, into
            ' totDocumentos, and their outgoings are ignored; every other line feeds totEntradas
            ' and totSalidas.
            If linea.Num_Concepto = 101 OrElse linea.Num_Concepto = 102 OrElse linea.Num_Concepto = 104 OrElse
                linea.Num_Concepto = 105 OrElse linea.Num_Concepto = 106 OrElse linea.Num_Concepto = 111 Then

                totDocumentos += linea.Importe_Entrada
            Else
                totEntradas += linea.Importe_Entrada
                totSalidas += linea.Importe_Salida
            End If

        Next

        ' Example: a concept 101 line with 100 in, plus another line with 20 in and 5 out, gives
        ' 20 + 100 - 5 = 115.
        totCaja = totEntradas + totDocumentos - totSalidas


        Dim estadisticasFP As Decimal() = New Decimal(99) {}
        Dim nombresFP As String() = New String(99) {}
        Dim inForm As Decimal() = New Decimal(99) {}
        Dim fpsTotal As Decimal = 0

        ' Reads the rows just added back, using Numerico1 as the slot index, Cadena1 as the name
        ' and Numerico2 as the amount.
        For Each filaFp As CapaDatosProcesos.DsInformes.FpRow In tablaFp.Select
            estadisticasFP(CInt(filaFp.Numerico1)) = filaFp.Numerico1
            nombresFP(CInt(filaFp.Numerico1)) = filaFp.Cadena1
            inForm(CInt(filaFp.Numerico1)) = filaFp.Numerico2
            fpsTotal += filaFp.Numerico2
        Next

        ' Nueva tabla con los importes generales: Doc General + Entradas - Salidas = Caja
        Dim DT1 As New Data.DataTable("GlobalImportes")
        DT1.Columns.Add(New DataColumn("TotDocumentos", GetType(Decimal)))
        DT1.Columns.Add(New DataColumn("TotEntradas", GetType(Decimal)))
        DT1.Columns.Add(New DataColumn("TotSalidas", GetType(Decimal)))
        DT1.Columns.Add(New DataColumn("TotCaja", GetType(Decimal)))

        Dim rw As DataRow = DT1.NewRow

        rw(0) = totDocumentos
        rw(1) = totEntradas
        rw(2) = totSalidas
        rw(3) = totCaja

        DT1.Rows.Add(rw)

        ' These columns are added to the caller's table on each call, so passing a table that
        ' already has them throws on the duplicate names.
        resumenFormasPago.Columns.Add(New DataColumn("FormaPago", GetType(Decimal)))
        resumenFormasPago.Columns.Add(New DataColumn("Descripcion", GetType(String)))
        resumenFormasPago.Columns.Add(New DataColumn("Importe", GetType(Decimal)))

        For n = 0 To 99
            ' estadisticasFP holds the method code, so a zero slot means no lines for that code;
            ' rows come out in ascending code order.
            If estadisticasFP(n) <> 0 Then
                Dim rw1 As DataRow = resumenFormasPago.NewRow
                rw1(0) = estadisticasFP(n)
                rw1(1) = nombresFP(n)
                rw1(2) = inForm(n)
                resumenFormasPago.Rows.Add(rw1)
            End If
        Next

        Return DT1


    End Function

    ''' <summary>
    ''' A close is mailed only to a recipient and only when at least one of its sections is on.
    ''' </summary>
    Private Function ShouldSend(ByVal config As DsConfig_InformeEmailPersonalizadoCierre.Config_InformeEmailPersonalizadoCierreRow) As Boolean
        ' IsNull is tested first, and OrElse skips the property read, because reading a typed-row
        ' column that holds DBNull throws.
        If config.IsNull("Email_Destinatario") OrElse config.Email_Destinatario.Trim = "" Then Return False
        Return config.ImporteTotalCaja OrElse config.EfectivoCajonAutomatico OrElse config.ProduccionBarra OrElse config.ProduccionMesa OrElse
            config.ProduccionAlbaranes OrElse config.ProduccionTotal OrElse config.InvitacionesBarra OrElse config.InvitacionesMesa OrElse
            config.InvitacionesTotal OrElse config.AnulacionesBarra OrElse config.AnulacionesMesa OrElse config.AnulacionesTotal OrElse
            config.VentasPorEmpleado OrElse config.ResumenPorSalones
    End Function

    ''' <summary>
    ''' The WHERE of the dates fechaDesde..fechaHasta and, unless the grouping is "T" (every shift of
    ''' each day), the shifts turnoInicial..turnoFinal, with its parameters.
    ''' </summary>
    Private Function PeriodFilter(ByVal prefix As String, ByVal turnoInicial As Decimal, ByVal turnoFinal As Decimal, ByVal fechaDesde As Date, ByVal fechaHasta As Date, ByVal agrupacion As String,
                                  ByRef parametros As List(Of SqlClient.SqlParameter)) As String
        ' Replaces whatever list the caller passed. The upper bound is the day after fechaHasta
        ' and is exclusive, so the whole last day is included at any time of day: 1 to 3 March
        ' gives Fecha >= 1 March 00:00 and Fecha < 4 March 00:00.
        parametros = New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@FechaDesde", fechaDesde.Date), New SqlClient.SqlParameter("@FechaHasta", fechaHasta.Date.AddDays(1))}
        ' prefix qualifies the columns when the source joins several tables, as with
        ' "Documentos_Cabecera.".
        Dim filtro As String = prefix & "Fecha >= @FechaDesde AND " & prefix & "Fecha < @FechaHasta"
        If agrupacion <> "T" Then
            ' Both shift bounds are inclusive; grouping "T" leaves out this clause and its two
            ' parameters.
            filtro &= " AND " & prefix & "Turno >= @TurnoInicial AND " & prefix & "Turno <= @TurnoFinal"
            parametros.Add(New SqlClient.SqlParameter("@TurnoInicial", turnoInicial))
            parametros.Add(New SqlClient.SqlParameter("@TurnoFinal", turnoFinal))
        End If
        Return filtro
    End Function

    ''' <summary>
    ''' The documents of one sales channel (their Tipo), or of all for Total.
    ''' </summary>
    Private Function ChannelFilter(ByVal prefix As String, ByVal columna As String, ByVal canal As SalesChannel, ByVal parametros As List(Of SqlClient.SqlParameter)) As String
        ' Must run after PeriodFilter, which creates the list it appends to; Total adds neither a
        ' clause nor @Canal.
        If canal = SalesChannel.Total Then Return ""
        parametros.Add(New SqlClient.SqlParameter("@Canal", CInt(canal)))
        Return " AND " & prefix & columna & " = @Canal"
    End Function

    ''' <summary>
    ''' Every helper's query passes through here and gets a new table per call; helpers that use SUM
    ''' or COUNT pass their plain columns as agrupar.
    ''' </summary>
    Private Function Query(ByVal campos As String, ByVal origen As String, ByVal filtro As String, ByVal parametros As List(Of SqlClient.SqlParameter), Optional ByVal agrupar As String = "", Optional ByVal orden As String = "") As DataTable
        Dim tabla As New DataTable
        Dim adaptador As New CapaUtil.zTableAdapter
        adaptador.FillConParametros(tabla, campos, origen, filtro, parametros, orden, True, True, agrupar)
        Return tabla
    End Function

    Private Shared Function ToAmount(ByVal valor As Object) As Decimal
        ' A SUM over no matching rows gives NULL, which becomes 0 here, so an empty period reports
        ' 0.00 instead of throwing on the conversion.
        Return If(IsDBNull(valor) OrElse valor Is Nothing, 0D, CDec(valor))
    End Function

    ''' <summary>
    ''' The cash amount of the shifts and days: every cash line's income less its outgoings,
    ''' without the concept 999 lines.
    ''' </summary>
    Private Function CashTotal(ByVal turnoInicial As Decimal, ByVal turnoFinal As Decimal, ByVal fechaDesde As Date, ByVal fechaHasta As Date) As Decimal
        Dim parametros As List(Of SqlClient.SqlParameter) = Nothing
        Dim filtro As String = PeriodFilter("", turnoInicial, turnoFinal, fechaDesde, fechaHasta, "", parametros) & " AND Num_Concepto <> 999"
        ' An aggregate without grouping returns one row, so Rows(0) exists even for an empty
        ' period. The empty grouping keeps the shift bounds in the filter.
        Return ToAmount(Query("SUM(Importe_Entrada - Importe_Salida) AS Importe", "Caja_Lineas", filtro, parametros).Rows(0)("Importe"))
    End Function

    ''' <summary>
    ''' The same cash amount by payment method: FormaPago, Descripcion, Importe.
    ''' </summary>
    Private Function CashByPaymentMethod(ByVal turnoInicial As Decimal, ByVal turnoFinal As Decimal, ByVal fechaDesde As Date, ByVal fechaHasta As Date, ByVal agrupacion As String) As DataTable
        Dim parametros As List(Of SqlClient.SqlParameter) = Nothing
        Dim filtro As String = PeriodFilter("", turnoInicial, turnoFinal, fechaDesde, fechaHasta, agrupacion, parametros) & " AND Num_Concepto <> 999"
        ' Grouped by code and description and ordered by code, so a code stored with two
        ' descriptions gives two rows.
        Return Query("FormaPago, Desc_FormaPago AS Descripcion, SUM(Importe_Entrada - Importe_Salida) AS Importe", "Caja_Lineas", filtro, parametros, "FormaPago, Desc_FormaPago", "FormaPago")
    End Function

    ''' <summary>
    ''' The cash of the payment methods that open the automatic cash drawer.
    ''' </summary>
    Private Function AutomaticDrawerCash(ByVal turnoInicial As Decimal, ByVal turnoFinal As Decimal, ByVal fechaDesde As Date, ByVal fechaHasta As Date, ByVal agrupacion As String) As Decimal
        Dim parametros As List(Of SqlClient.SqlParameter) = Nothing
        ' Only lines whose payment method has Activar_Cajon_Portamonedas = 1 in FormasDePago are
        ' summed.
        Dim filtro As String = PeriodFilter("", turnoInicial, turnoFinal, fechaDesde, fechaHasta, agrupacion, parametros) &
            " AND Num_Concepto <> 999 AND FormaPago IN (SELECT Codigo FROM FormasDePago WHERE Activar_Cajon_Portamonedas = 1)"
        Return ToAmount(Query("SUM(Importe_Entrada - Importe_Salida) AS Importe", "Caja_Lineas", filtro, parametros).Rows(0)("Importe"))
    End Function

    ''' <summary>
    ''' The total of the documents of a sales channel.
    ''' </summary>
    Private Function Production(ByVal turnoInicial As Decimal, ByVal turnoFinal As Decimal, ByVal fechaDesde As Date, ByVal fechaHasta As Date, ByVal agrupacion As String, ByVal canal As SalesChannel) As Decimal
        Dim parametros As List(Of SqlClient.SqlParameter) = Nothing
        Dim filtro As String = PeriodFilter("", turnoInicial, turnoFinal, fechaDesde, fechaHasta, agrupacion, parametros)
        filtro &= ChannelFilter("", "Tipo", canal, parametros)
        ' Sums Total_Documento over the document headers that pass the period and channel filters.
        Return ToAmount(Query("SUM(Total_Documento) AS Importe", "Documentos_Cabecera", filtro, parametros).Rows(0)("Importe"))
    End Function

    ''' <summary>
    ''' The units given away on the documents of a sales channel and their value at the line
    ''' price.
    ''' </summary>
    Private Sub Complimentary(ByVal turnoInicial As Decimal, ByVal turnoFinal As Decimal, ByVal fechaDesde As Date, ByVal fechaHasta As Date, ByVal canal As SalesChannel, ByVal agrupacion As String,
                              ByRef cantidad As Decimal, ByRef importe As Decimal)
        Dim parametros As List(Of SqlClient.SqlParameter) = Nothing
        ' Only lines with Invitacion = 1 are counted, and their value is the sum of units times
        ' line price.
        Dim filtro As String = PeriodFilter("", turnoInicial, turnoFinal, fechaDesde, fechaHasta, agrupacion, parametros) & " AND Invitacion = 1"
        filtro &= ChannelFilter("", "Tipo", canal, parametros)
        Dim fila As DataRow = Query("SUM(Unidades) AS Cantidad, SUM(Unidades * Precio) AS Importe", "Documentos_Lineas", filtro, parametros).Rows(0)
        cantidad = ToAmount(fila("Cantidad"))
        importe = ToAmount(fila("Importe"))
    End Sub

    ''' <summary>
    ''' The units and amount cancelled on orders of a sales channel.
    ''' </summary>
    Private Sub Cancellations(ByVal turnoInicial As Decimal, ByVal turnoFinal As Decimal, ByVal fechaDesde As Date, ByVal fechaHasta As Date, ByVal canal As SalesChannel, ByVal agrupacion As String,
                              ByRef cantidad As Decimal, ByRef importe As Decimal)
        Dim parametros As List(Of SqlClient.SqlParameter) = Nothing
        Dim filtro As String = PeriodFilter("", turnoInicial, turnoFinal, fechaDesde, fechaHasta, agrupacion, parametros)
        ' Cancellations filter on Tipo_Comanda rather than Tipo and take their amount from
        ' Total_Linea.
        filtro &= ChannelFilter("", "Tipo_Comanda", canal, parametros)
        Dim fila As DataRow = Query("SUM(Unidades) AS Cantidad, SUM(Total_Linea) AS Importe", "Anulaciones", filtro, parametros).Rows(0)
        cantidad = ToAmount(fila("Cantidad"))
        importe = ToAmount(fila("Importe"))
    End Sub

    ''' <summary>
    ''' The documents' total by the employee who closed them: Empleado, Nombre, Importe.
    ''' </summary>
    Private Function SalesByEmployee(ByVal turnoInicial As Decimal, ByVal turnoFinal As Decimal, ByVal fechaDesde As Date, ByVal fechaHasta As Date, ByVal agrupacion As String) As DataTable
        Dim parametros As List(Of SqlClient.SqlParameter) = Nothing
        ' Prefixed because the query joins Camareros. The LEFT OUTER JOIN keeps documents whose
        ' closing employee has no Camareros row, and those rows get a null Nombre.
        Dim filtro As String = PeriodFilter("Documentos_Cabecera.", turnoInicial, turnoFinal, fechaDesde, fechaHasta, agrupacion, parametros)
        Return Query("Documentos_Cabecera.Empleado_Cierre AS Empleado, Camareros.Nombre, SUM(Documentos_Cabecera.Total_Documento) AS Importe",
                     "Documentos_Cabecera LEFT OUTER JOIN Camareros ON Camareros.Codigo = Documentos_Cabecera.Empleado_Cierre", filtro, parametros,
                     "Documentos_Cabecera.Empleado_Cierre, Camareros.Nombre", "Documentos_Cabecera.Empleado_Cierre")
    End Function

    ''' <summary>
    ''' The documents by room: Salon, Nombre, Operaciones (documents), Importe and Comensales.
    ''' </summary>
    Private Function SalesByRoom(ByVal turnoInicial As Decimal, ByVal turnoFinal As Decimal, ByVal fechaDesde As Date, ByVal fechaHasta As Date, ByVal agrupacion As String) As DataTable
        Dim parametros As List(Of SqlClient.SqlParameter) = Nothing
        Dim filtro As String = PeriodFilter("Documentos_Cabecera.", turnoInicial, turnoFinal, fechaDesde, fechaHasta, agrupacion, parametros)
        ' COUNT(*) counts document headers per room; rooms missing from Salones still appear, with
        ' a null Nombre.
        Return Query("Documentos_Cabecera.Salon, Salones.Descripcion AS Nombre, COUNT(*) AS Operaciones, SUM(Documentos_Cabecera.Total_Documento) AS Importe, SUM(Documentos_Cabecera.Comensales) AS Comensales",
                     "Documentos_Cabecera LEFT OUTER JOIN Salones ON Salones.Codigo = Documentos_Cabecera.Salon", filtro, parametros,
                     "Documentos_Cabecera.Salon, Salones.Descripcion", "Documentos_Cabecera.Salon")
    End Function

    ''' <summary>
    ''' Mails the body as HTML to the recipients (separated by ';' or ',') through the mail account
    ''' the terminal is configured with (Terminales.Codigo_Config_Email, a Config_ComuPDF row).
    ''' False with the reason in mensajeError when there is no such account or the server refuses.
    ''' </summary>
    Private Function SendEmail(ByVal asunto As String, ByVal cuerpo As String, ByVal destinatario As String, ByVal terminal As Decimal, ByRef mensajeError As String) As Boolean
        ' The terminal's Codigo_Config_Email links it to a Config_ComuPDF row, and no match means
        ' no mail account.
        Dim cuenta As DataTable = Query("Config_ComuPDF.*", "Config_ComuPDF INNER JOIN Terminales ON Terminales.Codigo_Config_Email = Config_ComuPDF.Codigo", "Terminales.Codigo = @Terminal",
                                        New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Terminal", terminal)})
        If cuenta.Rows.Count = 0 Then
            mensajeError = Traducs.Traducs.Traduc(20332)
            Return False
        End If
        Dim fila As DataRow = cuenta.Rows(0)
        Try
            ' A null port becomes 0 through ToAmount. A null server or sender address makes CStr
            ' throw, and that is caught below like any send failure.
            Using cliente As New Net.Mail.SmtpClient(CStr(fila("ServidorSMTP")), CInt(ToAmount(fila("PuertoSMTP"))))
                ' Any non-zero TipoSeguridadSalida turns SSL on, and credentials are set only when
                ' SmtpAut is non-zero.
                cliente.EnableSsl = ToAmount(fila("TipoSeguridadSalida")) <> 0
                If ToAmount(fila("SmtpAut")) <> 0 Then cliente.Credentials = New Net.NetworkCredential(CStr(fila("UsuarioAut")), CStr(fila("PasswordAut")))
                Using mensaje As New Net.Mail.MailMessage()
                    mensaje.From = New Net.Mail.MailAddress(CStr(fila("Email")))
                    ' Splits on both separators and drops empty pieces, so "a;b," yields two
                    ' entries, each trimmed before it is added.
                    For Each direccion As String In destinatario.Split({";"c, ","c}, StringSplitOptions.RemoveEmptyEntries)
                        mensaje.To.Add(direccion.Trim)
                    Next
                    mensaje.Subject = asunto
                    mensaje.Body = cuerpo
                    mensaje.IsBodyHtml = True
                    cliente.Send(mensaje)
                End Using
            End Using
        Catch ex As Exception
            ' Any exception, whether from the account data, the addresses or the server, becomes
            ' the message text and a False result.
            mensajeError = ex.Message
            Return False
        End Try
        Return True
    End Function

End Class
