Imports CapaDatos

Partial Public Class ReportBuilder

    Private Shared instanciaCompartida As ReportBuilder

    Public Shared ReadOnly Property Instance() As ReportBuilder
        Get
            ' Created on first access and reused by every later caller.
            If instanciaCompartida Is Nothing Then instanciaCompartida = New ReportBuilder
            Return instanciaCompartida
        End Get
    End Property

    Public Enum ReportMode As Short
        [Default] = 0
        Personalized = 1
    End Enum

    ''' <summary>
    ''' These values are passed to the production, complimentary and cancellation queries below.
    ''' </summary>
    Public Enum SalesChannel As Integer
        Bar = 1
        Table = 2
        Delivery = 3
        Total = 9
    End Enum


    ''' <summary>
    ''' Only Personalized mode builds and sends a mail. Default returns "" without querying
    ''' anything. An empty result means either sent or skipped; a non-empty one is a message for the
    ''' user.
    ''' </summary>
    Public Function BuildEmailBody(ByVal modo As ReportMode, ByVal terminal As Decimal, ByVal turnoInicial As Decimal, ByVal turnoFinal As Decimal, ByVal fechaDesde As Date, ByVal fechaHasta As Date) As String

        Dim asunto As String

        ' Hay que pasar siempre el asunto
        asunto = $"{Traducs.Traducs.Traduc(20324)} | "

        ' Equal shifts print one shift label; otherwise both the start and end shifts are printed.
        If turnoInicial = turnoFinal Then ' Rango de turnos

            asunto &= $"{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(5421)).Trim()}: {turnoInicial} - {TerminalMaintenanceValidator.ObtenerDescripcionTerminal(turnoInicial)}, "

        Else
            asunto &= $"{Traducs.Traducs.Traduc(20325)}: {turnoInicial} - {TerminalMaintenanceValidator.ObtenerDescripcionTerminal(turnoInicial)}, {Traducs.Traducs.Traduc(20326)}: {turnoFinal} - {TerminalMaintenanceValidator.ObtenerDescripcionTerminal(turnoFinal)}, "
        End If

        ' Rango de fechas
        If fechaDesde = fechaHasta Then
            asunto &= $"{Traducs.Traducs.Traduc(15508)}: {fechaDesde.ToString("dd/MM/yyyy")}"
        Else
            asunto &= $"{Traducs.Traducs.Traduc(20327)}: {fechaDesde.ToString("dd/MM/yyyy")}, {Traducs.Traducs.Traduc(20328)}: {fechaHasta.ToString("dd/MM/yyyy")}"
        End If

        ' Éste enfoque es diferente: Se manda o no un Email de acuerdo al destinatario

        ' Obtener información del Cierre 
        Dim cantidad As Decimal
        Dim importe As Decimal

        ' These two are shared by the six complimentary and cancellation calls below. Each
        ' section's text must be built right after its own call, before the next call reuses them.
        cantidad = 0
        importe = 0


        Select Case modo


            Case ReportMode.Personalized


                Dim adaptador As New CapaUtil.zTableAdapter
                Dim config As New DsConfig_InformeEmailPersonalizadoCierre.Config_InformeEmailPersonalizadoCierreDataTable

                ' The configuration is looked up for the application's default terminal, not for
                ' the terminal argument. That argument is only passed on to the final send call.
                adaptador.Fill(config, "*", config.TableName, "Terminal = " & CapaUtil.zClsAplicacion.TerminalPorDefecto, "", False, True, "")

                ' A missing configuration returns a translated text rather than "", so the caller
                ' treats it like an error message.
                If config.Count = 0 Then
                    Return Traducs.Traducs.Traduc(20332)
                End If

                If zgo(config(0)) = False Then Return ""

                Dim importeCaja As String
                Dim efectivoCajon As String

                ' VB's If operator evaluates only the chosen branch, so a section's query runs
                ' only when its flag is on. The tables below and the complimentary and
                ' cancellation calls run regardless of the flags.
                importeCaja = If(config(0).ImporteTotalCaja, $"<p><b>{Traducs.Traducs.Traduc(20273)}: </b>{zgo(turnoInicial, turnoFinal, fechaDesde, fechaHasta):0.00}</p>", "")              ' Importe Caja
                efectivoCajon = If(config(0).EfectivoCajonAutomatico, $"<p><b>Efectivo Cajón Automático: </b>{bkks(turnoInicial, turnoFinal, fechaDesde, fechaHasta, "T"):0.00}</p>", "")

                ' Importe Caja por Formas de Pago
                Dim formasPago As DataTable = zgo(turnoInicial, turnoFinal, fechaDesde, fechaHasta, "T")
                ' An empty result still yields one row spanning all three columns with a
                ' translated text, so the table is never headerless and empty.
                Dim filasFormasPago As String = If(formasPago.Select().Length = 0, $"<tr><td colspan='3'>{Traducs.Traducs.Traduc(20329)}</td></tr>", "")

                For Each fila As DataRow In formasPago.Select()
                    filasFormasPago &= $"<tr><td>{fila("FormaPago")}</td><td>{fila("Descripcion")}</td><td>{fila("Importe"):0.00}</td></tr>"
                Next

                Dim tablaFormasPago As String = $"<table border='1' cellpadding='5'><thead><th>Forma de Pago</th><th>Descripción</th><th>Importe</th></thead><tbody>{filasFormasPago}</tbody></table>"
                ' The payment-method table has no flag of its own; it appears whenever the total
                ' cash amount is enabled.
                Dim importeFormasPago As String = If(config(0).ImporteTotalCaja, $"<p><b>Importe Caja por Formas de Pago: </b>{tablaFormasPago}</p>", "")

                ' Producción
                Dim produccionBarra As String = If(config(0).ProduccionBarra, $"<p><b>{Traducs.Traducs.Traduc(20276)}: </b>{zgo(turnoInicial, turnoFinal, fechaDesde, fechaHasta, "T", SalesChannel.Bar):0.00}</p>", "")
                Dim produccionMesa As String = If(config(0).ProduccionMesa, $"<p><b>{Traducs.Traducs.Traduc(20277)}: </b>{zgo(turnoInicial, turnoFinal, fechaDesde, fechaHasta, "T", SalesChannel.Table):0.00}</p>", "")
                Dim produccionAlbaranes As String = If(config(0).ProduccionAlbaranes, $"<p><b>{Traducs.Traducs.Traduc(20278)}: </b>{zgo(turnoInicial, turnoFinal, fechaDesde, fechaHasta, "T", SalesChannel.Delivery):0.00}</p>", "")
                Dim produccionTotal As String = If(config(0).ProduccionTotal, $"<p><b>{Traducs.Traducs.Traduc(20279)}: </b>{zgo(turnoInicial, turnoFinal, fechaDesde, fechaHasta, "T", SalesChannel.Total):0.00}</p>", "")

                ' Invitaciones
                zgo(turnoInicial, turnoFinal, fechaDesde, fechaHasta, SalesChannel.Bar, "T", cantidad, importe)
                Dim invitacionesBarra As String = If(config(0).InvitacionesBarra, $"<p><b>{Traducs.Traducs.Traduc(20283)}: </b></p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(15291))}: {cantidad:0}</p><p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(13218))}: {importe:0.00}</p>", "")
                zgo(turnoInicial, turnoFinal, fechaDesde, fechaHasta, SalesChannel.Table, "T", cantidad, importe)
                Dim invitacionesMesa As String = If(config(0).InvitacionesMesa, $"<p><b>{Traducs.Traducs.Traduc(20284)}: </b></p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(15291))}: {cantidad:0}</p><p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(13218))}: {importe:0.00}</p>", "")
                zgo(turnoInicial, turnoFinal, fechaDesde, fechaHasta, SalesChannel.Total, "T", cantidad, importe)
                Dim invitacionesTotal As String = If(config(0).InvitacionesTotal, $"<p><b>{Traducs.Traducs.Traduc(20285)}: </b></p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(15291))}: {cantidad:0}</p><p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(13218))}: {importe:0.00}</p>", "")

                ' Anulaciones
                zgp(turnoInicial, turnoFinal, fechaDesde, fechaHasta, SalesChannel.Bar, "T", cantidad, importe)
                Dim anulacionesBarra As String = If(config(0).AnulacionesBarra, $"<p><b>{Traducs.Traducs.Traduc(20289)}: </b></p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(15291))}: {cantidad:0}</p><p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(13218))}: {importe:0.00}</p>", "")
                zgp(turnoInicial, turnoFinal, fechaDesde, fechaHasta, SalesChannel.Table, "T", cantidad, importe)
                Dim anulacionesMesa As String = If(config(0).AnulacionesMesa, $"<p><b>{Traducs.Traducs.Traduc(20290)}: </b></p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(15291))}: {cantidad:0}</p><p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(13218))}: {importe:0.00}</p>", "")
                zgp(turnoInicial, turnoFinal, fechaDesde, fechaHasta, SalesChannel.Total, "T", cantidad, importe)
                Dim anulacionesTotal As String = If(config(0).AnulacionesTotal, $"<p><b>{Traducs.Traducs.Traduc(20291)}: </b></p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(15291))}: {cantidad:0}</p><p><p style='padding-left:20px'>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(13218))}: {importe:0.00}</p>", "")

                ' Ventas por empleado
                Dim ventasEmpleados As DataTable = zgp(turnoInicial, turnoFinal, fechaDesde, fechaHasta, "T")
                Dim filasEmpleados As String = If(ventasEmpleados.Select().Length = 0, $"<tr><td colspan='3'>{Traducs.Traducs.Traduc(20329)}</td></tr>", "")

                For Each fila As DataRow In ventasEmpleados.Select()
                    filasEmpleados &= $"<tr><td>{fila("Empleado")}</td><td>{fila("Nombre")}</td><td>{fila("Importe"):0.00}</td></tr>"
                Next

                Dim tablaEmpleados As String = $"<table border='1' cellpadding='5'><thead><th>{Traducs.Traducs.Traduc(20116)}</th><th>{Traducs.Traducs.Traduc(14166)}</th><th>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(13218))}</th></thead><tbody>{filasEmpleados}</tbody></table>"
                Dim ventasPorEmpleado As String = If(config(0).VentasPorEmpleado, $"<p><b>{Traducs.Traducs.Traduc(20274)}: </b>{tablaEmpleados}</p>", "")

                ' Resumen por salones
                Dim salones As DataTable = zgq(turnoInicial, turnoFinal, fechaDesde, fechaHasta, "T")
                ' The colspan of 5 matches the five hall columns; keep them in step if columns
                ' change.
                Dim filasSalones As String = If(salones.Select().Length = 0, $"<tr><td colspan='5'>{Traducs.Traducs.Traduc(20329)}</td></tr>", "")

                For Each fila As DataRow In salones.Select()
                    filasSalones &= $"<tr><td>{fila("Salon")}</td><td>{fila("Nombre")}</td><td>{fila("Operaciones")}</td><td>{fila("Importe"):0.00}</td><td>{fila("Comensales")}</td></tr>"
                Next

                Dim tablaSalones As String = $"<table border='1' cellpadding='5'><thead><th>{Traducs.Traducs.Traduc(7196)}</th><th>{Traducs.Traducs.Traduc(14166)}</th><th>{Traducs.Traducs.Traduc(20330)}</th><th>{Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(13218))}</th><th>{Traducs.Traducs.Traduc(20331)}</th></thead><tbody>{filasSalones}</tbody></table>"
                Dim resumenSalones As String = If(config(0).ResumenPorSalones, $"<p><b>{Traducs.Traducs.Traduc(20275)}: </b>{tablaSalones}</p>", "")


                Dim cuerpo As String

                ' Disabled sections are "", so this fixed order is the order of the enabled
                ' sections in the mail.
                cuerpo = $"{importeCaja}{efectivoCajon}{importeFormasPago}{produccionBarra}{produccionMesa}{produccionAlbaranes}{produccionTotal}{invitacionesBarra}{invitacionesMesa}{invitacionesTotal}{anulacionesBarra}{anulacionesMesa}{anulacionesTotal}{ventasPorEmpleado}{resumenSalones}"

                Dim mensajeError As String = ""

                ' On failure the send call's message is returned. On success execution falls
                ' through to the final "".
                If zgo(asunto, cuerpo, config(0).Email_Destinatario, terminal, mensajeError) = False Then Return mensajeError

        End Select


        Return ""

    End Function


    ''' <summary>
    ''' Sums cash-register lines for the selected terminal rows. Returns a one-row table with the
    ''' documents, income, expenses and cash totals. The per-payment-method breakdown goes out
    ''' through resumenFormasPago.
    ''' </summary>
    Public Function BuildPaymentSummary(ByVal agrupacion As String, ByVal seleccion As DataTable, ByRef resumenFormasPago As DataTable) As DataTable

        ' Vienen varios registros de terminales y turnos

        Dim filtro As String = ""
        Dim condiciones() As String = Nothing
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
                ' Grows by one slot per row marked Accion. If no row is marked, condiciones stays
                ' Nothing, indice stays -1, the loop below never runs and filtro stays "".
                If indice = 0 Then ReDim condiciones(0) Else ReDim Preserve condiciones(indice)

                ' Terminal y turno
                If agrupacion = "T" Then
                    ' Grouping "T" ignores the shift, so every shift of that terminal on that date
                    ' is included. Lines with concept 999 are left out in both branches.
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


        For n = 0 To indice
            If condiciones(n).Trim <> "" Then
                If filtro <> "" Then filtro += " OR "
                filtro &= condiciones(n)
            End If
        Next

        Dim adaptador As New CapaUtil.zTableAdapter
        Dim tablaFp As New CapaDatosProcesos.DsInformes.FpDataTable
        Dim lineasCaja As New DsCaja.Caja_LineasDataTable

        adaptador.FillMasivo(lineasCaja, "*", "Caja_Lineas", filtro, "Terminal,FormaPago", False, True, "")

        ' Indexed directly by payment-method code, so codes must be 0 to 99. Anything else raises
        ' IndexOutOfRangeException. Example: on method 3, lines of +50/-10 and +20/-0 give
        ' importes(3) = 60.
        Dim formasPago As Decimal() = New Decimal(99) {}
        Dim descripciones As String() = New String(99) {}
        Dim importes As Decimal() = New Decimal(99) {}
        Dim ajuste As Decimal = 0

        For Each linea As DsCaja.Caja_LineasRow In lineasCaja.Rows
            formasPago(CInt(linea.FormaPago)) = linea.FormaPago
            descripciones(CInt(linea.FormaPago)) = linea.Desc_FormaPago
            importes(CInt(linea.FormaPago)) += linea.Importe_Entrada
            importes(CInt(linea.FormaPago)) -= linea.Importe_Salida
        Next

        ' Starts at 1 and requires a positive code, so code 0 never produces a row.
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

            ' These concepts add only their Importe_Entrada to totDocumentos. Their Importe_Salida
            ' is not counted in any total.
            If linea.Num_Concepto = 101 OrElse linea.Num_Concepto = 102 OrElse linea.Num_Concepto = 104 OrElse
                linea.Num_Concepto = 105 OrElse linea.Num_Concepto = 106 OrElse linea.Num_Concepto = 111 Then

                totDocumentos += linea.Importe_Entrada
            Else
                totEntradas += linea.Importe_Entrada
                totSalidas += linea.Importe_Salida
            End If

        Next

        ' Example: documents 300, income 50, expenses 20 give cash 330.
        totCaja = totEntradas + totDocumentos - totSalidas


        Dim estadisticasFP As Decimal() = New Decimal(99) {}
        Dim nombresFP As String() = New String(99) {}
        Dim inForm As Decimal() = New Decimal(99) {}
        Dim fpsTotal As Decimal = 0

        ' Rebuilds the per-method arrays keyed by Numerico1, the code written by axfs above.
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

        ' Columns are added on every call. The caller must pass a non-null table without these
        ' columns, or Columns.Add throws.
        resumenFormasPago.Columns.Add(New DataColumn("FormaPago", GetType(Decimal)))
        resumenFormasPago.Columns.Add(New DataColumn("Descripcion", GetType(String)))
        resumenFormasPago.Columns.Add(New DataColumn("Importe", GetType(Decimal)))

        ' Rows come out in ascending payment-method code; codes holding 0 are skipped.
        For n = 0 To 99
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

End Class
