' Keeps one terminal's cash day, which is a Caja_Arqueo header plus up to four linked line tables
' chosen at construction, and works out its figures from the loaded lines. SumarRangoFormasPago is
' the core reader: the other sums, CalculoVentas and the report gates all go through it, filtering
' cash lines by concept range and shift. RegistrarDocumento is the writer: it loads or creates the
' cash day of a sale document, adds one cash line per shift and payment method plus a sub-line per
' payment, then saves. The archived-period properties and PrintCashClosing build on these, the
' latter gating its closing reports on the computed sales.
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class CashClosing
    Inherits CapaUtil.zMantenimiento

#Region "Declaraciones"
    ''' <summary>
    ''' Concept codes of the cash lines (Caja_Lineas.Num_Concepto). 0 to 99 are the sales by
    ''' payment method, 101 to 112 the cash-count concepts and 201 to 205 the cash movements. The
    ''' named members are the same codes under the names the reports use.
    ''' </summary>
    Public Enum CashConcept
        Fp000 = 0
        Fp099 = 99
        Fp101 = 101
        Fp102 = 102
        Fp103 = 103
        Fp104 = 104
        Fp105 = 105
        Fp106 = 106
        Fp107 = 107
        Fp108 = 108
        Fp109 = 109
        Fp110 = 110
        Fp111 = 111
        Fp112 = 112
        Fp201 = 201
        Fp202 = 202
        Fp203 = 203
        Fp204 = 204
        Fp205 = 205

        ''' <summary>
        ''' Several names share one code (EFC and Contado are both 101), so a stored Num_Concepto
        ''' cannot say which alias was meant. The filters below compare plain numbers, so any alias
        ''' of a code selects the same lines.
        ''' </summary>
        FormaPagoInicial = Fp000
        FormaPagoFinal = Fp099
        PrimerMovimiento = Fp000
        UltimoMovimiento = Fp099
        Contado = Fp101
        EFC = Fp101
        RemesaA_cuenta = Fp102
        CHE = Fp102
        Credito = Fp103
        DEP = Fp103
        Cheque = Fp104
        PRE = Fp104
        Descuadre = Fp105
        DEU = Fp105
        Tarjeta = Fp106
        TEF = Fp106
        ContadoVoucher = Fp107
        EFD = Fp107
        Tesoreria = Fp108
        ComandaBar = Fp109
        CambioMoneda = Fp109
        ComandaRestaurante = Fp110
        Recuento = Fp111
        Vale = Fp111
        Bono = Fp112
        EntradaCaja = Fp201
        IngDepeRedondeo1 = Fp201
        DepRed2 = Fp201
        EntradaBanco = Fp202
        IngDepeRedondeo2 = Fp202
        SalidaCaja = Fp203
        RetDepeRedondeo1 = Fp203
        DepRed1 = Fp203
        SalidaBanco = Fp204
        RetDepeRedondeo2 = Fp204
        EntradaVarios = Fp205
        ImpresoraTickets = Fp205
        DepRedMixto = Fp205
    End Enum

    ''' <summary>
    ''' Typed view of the header row, set by EnlaceTipadoCabecera each time the base class links a
    ''' header row. It is what Nuevo's callers fill, as RegistrarDocumento does after creating a
    ''' cash day.
    ''' </summary>
    Public Cabecera As CapaDatos.DsCaja.Caja_ArqueoRow

    ''' <summary>
    ''' Each flag links one line table: 1 cash lines, 2 their sub-lines, 3 the coin breakdown,
    ''' 4 the cash-count lines. Every line table is keyed by Terminal and Fecha first, as the
    ''' header is.
    ''' </summary>
    Public Sub New(ByVal ConLineas As Boolean, ByVal ConSubLineas As Boolean, ByVal ConDesgloseMoneda As Boolean, ByVal ConLineasArqueo As Boolean)
        MyBase.New(0)

        ' Every linked table comes from this one dataset, so the header and the lines of an
        ' instance share it. A table whose flag is False is never linked, and its Lin slot stays
        ' empty; the readers below test for that and return nothing.
        Dim Ds As New CapaDatos.DsCaja
        EnlaceCabecera(Ds.Caja_Arqueo)
        If ConLineas Then
            ' Setting the key before linking makes the DataTable reject a second line with the
            ' same Terminal, Fecha and Linea. RegistrarDocumento relies on this by numbering new
            ' lines as the current maximum plus one.
            Ds.Caja_Lineas.PrimaryKey = {Ds.Caja_Lineas.TerminalColumn, Ds.Caja_Lineas.FechaColumn, Ds.Caja_Lineas.LineaColumn}
            EnlaceLineas(1, Ds.Caja_Lineas)
        End If
        If ConSubLineas Then
            Ds.Caja_SubLineas.PrimaryKey = {Ds.Caja_SubLineas.TerminalColumn, Ds.Caja_SubLineas.FechaColumn, Ds.Caja_SubLineas.LineaColumn, Ds.Caja_SubLineas.SubLineaColumn}
            EnlaceLineas(2, Ds.Caja_SubLineas)
        End If
        ' The coin-breakdown and cash-count tables are linked without a key set here, so duplicate
        ' rows are not rejected at this level.
        If ConDesgloseMoneda Then EnlaceLineas(3, Ds.Caja_DesgloseMoneda)
        If ConLineasArqueo Then EnlaceLineas(4, Ds.Caja_LineasArqueo)
    End Sub

    ''' <summary>
    ''' Called back by the base class with the header row it created or read, so Cabecera always
    ''' points at the row the base class is holding.
    ''' </summary>
    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = DirectCast(dr, CapaDatos.DsCaja.Caja_ArqueoRow)
    End Sub

    ''' <summary>
    ''' Adds to Importe the cash lines of the given concepts, of shift Turno only when SoloTurno.
    ''' Tipo 1 sums the inflows, 2 the outflows, any other value inflows minus outflows.
    ''' </summary>
    Public Sub SumarFormasPago(ByVal Turno As Integer, ByVal Conceptos() As CashConcept, ByVal SoloTurno As Boolean, ByVal Tipo As Decimal, ByRef Importe As Decimal)
        ' Each concept is summed as a one-code range, so a concept listed twice in Conceptos is
        ' added twice. Importe is only added to, never reset, so the caller must start it at zero.
        For Each Concepto As CashConcept In Conceptos
            SumarRangoFormasPago(Turno, Concepto, Concepto, SoloTurno, Tipo, Importe)
        Next
    End Sub

    ''' <summary>
    ''' As SumarFormasPago, for the concepts from Desde to Hasta, both included.
    ''' </summary>
    Public Sub SumarRangoFormasPago(ByVal Turno As Integer, ByVal Desde As CashConcept, ByVal Hasta As CashConcept, ByVal SoloTurno As Boolean, ByVal Tipo As Decimal, ByRef Importe As Decimal)
        ' An instance built without ConLineas has no cash-line table. In that case Importe is left
        ' as it came in, with no error.
        If Lin(1) Is Nothing Then Return

        For Each R As CapaDatos.DsCaja.Caja_LineasRow In Lin(1).Select()
            ' Range test on the numeric code, both ends included. Desde 0 and Hasta 99 take every
            ' sales line. Desde 101 and Hasta 101 take only the cash line. Lines with no concept
            ' are never counted.
            If R.IsNull("Num_Concepto") OrElse R.Num_Concepto < Desde OrElse R.Num_Concepto > Hasta Then Continue For
            ' With SoloTurno False the shift is ignored and lines of every shift are counted. With
            ' it True, lines with no shift are left out even when Turno is 0.
            If SoloTurno AndAlso (R.IsNull("Turno") OrElse R.Turno <> Turno) Then Continue For

            ' Missing amounts count as zero, so a line with only an inflow still takes part in the
            ' net sum.
            Dim Entrada As Decimal = If(R.IsNull("Importe_Entrada"), 0D, R.Importe_Entrada)
            Dim Salida As Decimal = If(R.IsNull("Importe_Salida"), 0D, R.Importe_Salida)
            ' Worked case for a line with Entrada 50 and Salida 20: Tipo 1 adds 50, Tipo 2 adds
            ' 20, and any other Tipo (0, 3, 1.5) adds 30. Tipo is compared as a Decimal, so 1.0
            ' counts as 1.
            Select Case Tipo
                Case 1D
                    Importe += Entrada
                Case 2D
                    Importe += Salida
                Case Else
                    Importe += Entrada - Salida
            End Select
        Next
    End Sub

    ''' <summary>
    ''' As SumarRangoFormasPago for the single concept of a deposit or rounding movement.
    ''' </summary>
    Public Sub LeerLineaDepeRedon(ByVal Turno As Integer, ByVal Concepto As CashConcept, ByVal SoloTurno As Boolean, ByVal Tipo As Decimal, ByRef Importe As Decimal)
        ' Same result as calling SumarRangoFormasPago with Desde equal to Hasta. Importe
        ' accumulates in the same way.
        SumarRangoFormasPago(Turno, Concepto, Concepto, SoloTurno, Tipo, Importe)
    End Sub

    ''' <summary>
    ''' Reads the last cash day of the terminal: its date and active shift. False when the terminal
    ''' has no cash day.
    ''' </summary>
    Public Shared Function LeerUltimaCaja(ByVal Terminal As Integer, ByRef Fecha As Date, ByRef Turno As Integer) As Boolean
        Dim Tabla As New CapaDatos.DsCaja.Caja_ArqueoDataTable
        Dim Ta As New zTableAdapter
        ' The query orders by Fecha descending and keeps the first row, so the newest cash day of
        ' the terminal wins whatever its shift.
        Ta.FillConParametros(Tabla, "TOP 1 *", "Caja_Arqueo", "Terminal = @Terminal",
                             New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Terminal", Terminal)}, "Fecha DESC")
        ' On False, Fecha and Turno are left untouched. The period setter depends on this when it
        ' presets FechaMinima.
        If Tabla.Rows.Count = 0 Then Return False

        Fecha = Tabla(0).Fecha
        ' A cash day whose active shift is null reports shift 0.
        Turno = If(Tabla(0).IsNull("Turno_Activo"), 0, CInt(Tabla(0).Turno_Activo))
        Return True
    End Function

    ''' <summary>
    ''' Set when only the ticket part of the closing is printed: no question is asked before the
    ''' automatic reports.
    ''' </summary>
    Public bSoloTrozoTicket As Boolean

    ''' <summary>
    ''' The sales of the loaded cash day: the net amount of its sales lines (concepts 0 to 99).
    ''' </summary>
    Private Function CalculoVentas() As Decimal
        Dim Importe As Decimal = 0
        ' Shift 0 with SoloTurno False means every shift. Tipo 0 gives the net amount, inflows
        ' minus outflows, over concepts 0 to 99. The movements from 101 upward are therefore not
        ' in the sales figure, so a day with only cash-count lines has sales 0.
        SumarRangoFormasPago(0, CashConcept.FormaPagoInicial, CashConcept.FormaPagoFinal, False, 0D, Importe)
        Return Importe
    End Function

    ''' <summary>
    ''' The counted cash of shift Turno (every shift when it is 0 or less) by payment method, from
    ''' the cash-count lines: Tipos(n) is the payment method n when it was counted (1 is cash, the
    ''' slot the deposit goes to), Descripciones(n) its name and Importes(n) the amount. The arrays
    ''' hold 100 slots; slot 0 is not used.
    ''' </summary>
    Public Sub LeerDesgloseCaja(ByVal Turno As Integer, ByRef Tipos() As Decimal, ByRef Descripciones() As String, ByRef Importes() As Decimal)
        ' ReDim gives fresh arrays of 100 slots (0 to 99) on every call, so values from a previous
        ' call never carry over into the caller's variables.
        ReDim Tipos(99)
        ReDim Descripciones(99)
        ReDim Importes(99)
        ' Slots start as "" rather than Nothing, so callers can test for an unused payment method
        ' by comparing with "".
        For i As Integer = 0 To 99
            Descripciones(i) = ""
        Next
        ' Without the cash-count table the arrays come back empty and zeroed.
        If Lin(4) Is Nothing Then Return

        For Each R As CapaDatos.DsCaja.Caja_LineasArqueoRow In Lin(4).Select()
            If R.IsNull("FormaPago") Then Continue For
            ' Turno 0 or negative takes every shift. Otherwise rows with no shift are skipped as
            ' well as those of other shifts.
            If Turno > 0 AndAlso (R.IsNull("Turno") OrElse R.Turno <> Turno) Then Continue For
            Dim Indice As Integer = CInt(R.FormaPago)
            ' Payment methods outside 1 to 99 have no slot and are dropped, as is 0. A fractional
            ' code is rounded by CInt, and the rounded value is what must fall within 1 to 99.
            If Indice < 1 OrElse Indice > 99 Then Continue For
            Tipos(Indice) = R.FormaPago
            ' A database lookup runs for each counted row, not once per payment method, so a
            ' method counted in many rows is looked up many times.
            Descripciones(Indice) = NombreFormaPago(R.FormaPago)
            ' Rows of the same method add up. Two counts of method 1, for 40 and 60, leave
            ' Importes(1) at 100.
            Importes(Indice) += If(R.IsNull("Importe"), 0D, R.Importe)
        Next
    End Sub

    ''' <summary>
    ''' The sales of the loaded cash day by payment method, every shift: FormasPago(n) is the
    ''' payment method n when it has sales (1 is cash), Descripciones(n) its name and Importes(n) the
    ''' net amount. The arrays hold 100 slots; slot 0 is not used.
    ''' </summary>
    Public Sub LeerVentasFormasPago(ByRef FormasPago() As Decimal, ByRef Descripciones() As String, ByRef Importes() As Decimal)
        ReDim FormasPago(99)
        ReDim Descripciones(99)
        ReDim Importes(99)
        For i As Integer = 0 To 99
            Descripciones(i) = ""
        Next
        If Lin(1) Is Nothing Then Return

        For Each R As CapaDatos.DsCaja.Caja_LineasRow In Lin(1).Select()
            ' Only sales lines, concepts up to 99, with a payment method are read. The cash-count
            ' and movement concepts from 101 upward are skipped even when they carry a payment
            ' method.
            If R.IsNull("Num_Concepto") OrElse R.Num_Concepto > CashConcept.FormaPagoFinal OrElse R.IsNull("FormaPago") Then Continue For
            Dim Indice As Integer = CInt(R.FormaPago)
            If Indice < 1 OrElse Indice > 99 Then Continue For
            FormasPago(Indice) = R.FormaPago
            ' The first row of a method sets its name. The line's own description is preferred,
            ' and the database lookup is used only when that field is null.
            If Descripciones(Indice) = "" Then
                Descripciones(Indice) = If(R.IsNull("Desc_FormaPago"), NombreFormaPago(R.FormaPago), R.Desc_FormaPago)
            End If
            ' Net per method across every shift. Inflows of 80 and an outflow of 5 on method 2
            ' leave Importes(2) at 75.
            Importes(Indice) += If(R.IsNull("Importe_Entrada"), 0D, R.Importe_Entrada) - If(R.IsNull("Importe_Salida"), 0D, R.Importe_Salida)
        Next
    End Sub

    ''' <summary>
    ''' The concepts of the orders opened and closed before the sale (bar and restaurant orders),
    ''' which the sales sum leaves out.
    ''' </summary>
    Public Shared Function TicketsSumarPreventas() As Integer()
        ' The enum values are returned as plain Integers. They are 109 and 110, which lie outside
        ' the sales range 0 to 99.
        Return New Integer() {CashConcept.ComandaBar, CashConcept.ComandaRestaurante}
    End Function

    ''' <summary>
    ''' Records the closing amounts of a credit note: what was handed over and the change given.
    ''' The amount paid back is already in its payments.
    ''' </summary>
    Public Shared Sub RegistrarAbono(ByVal Documento As DocumentoVenta, ByVal ImportePagado As Decimal, ByVal ImporteEntregado As Decimal, ByVal ImporteCambio As Decimal)
        ' Only the two header fields are set here. Nothing is saved, so the document must be
        ' recorded afterwards for them to persist.
        Documento.Cabecera.Importe_Entregado = ImporteEntregado
        Documento.Cabecera.Cambio = ImporteCambio
    End Sub

    ''' <summary>
    ''' Writes the payments of a saved document into the cash of its terminal and day: one cash
    ''' line a shift and payment method (concept = the payment method), with the amount in or out,
    ''' and one sub-line per payment with the document it belongs to. The cash day is created when
    ''' it does not exist yet.
    ''' </summary>
    Public Shared Sub RegistrarDocumento(ByVal Documento As DocumentoVenta)
        ' Lin(8) of the document holds its payments. A document without that table or without
        ' payment rows leaves the cash untouched and is not even read.
        If Documento Is Nothing OrElse Documento.Lin(8) Is Nothing Then Return
        Dim Pagos() As DataRow = Documento.Lin(8).Select()
        If Pagos.Length = 0 Then Return

        Dim Cab As CapaDatos.DsDocumentos.Documentos_CabeceraRow = Documento.Cabecera
        ' Cash lines and sub-lines are linked, but no coin breakdown or cash-count lines, so those
        ' tables are not read or written here.
        Dim Caja As New CashClosing(True, True, False, False)
        ' The cash day is keyed by the document's date part, so every document of one calendar day
        ' lands in the same cash day whatever its time. A missing day is created with the
        ' document's shift as its active shift.
        If Not Caja.Leer(Cab.Terminal, Cab.Fecha.Date) Then
            Caja.Nuevo(Cab.Terminal, Cab.Fecha.Date)
            Caja.Cabecera.Terminal = Cab.Terminal
            Caja.Cabecera.Fecha = Cab.Fecha.Date
            Caja.Cabecera.Turno_Activo = Cab.Turno
        End If

        For Each Pago As CapaDatos.DsDocumentos.Documentos_PagosRow In Pagos
            ' Deferred payments and zero amounts leave no trace in the cash, neither a line nor a
            ' sub-line.
            If Pago.Pago_Aplazado OrElse Pago.Importe_Pago = 0 Then Continue For

            Dim Linea As CapaDatos.DsCaja.Caja_LineasRow = Nothing
            ' Looks for a line with the same shift whose payment method and concept both equal the
            ' payment's method. Payments of one method in one shift share a line, while the same
            ' method in another shift gets a line of its own. zSQL.Numero formats the values for
            ' the filter expression.
            For Each R As CapaDatos.DsCaja.Caja_LineasRow In Caja.Lin(1).Select(String.Format("Turno = {0} AND FormaPago = {1} AND Num_Concepto = {1}", zSQL.Numero(Cab.Turno), zSQL.Numero(Pago.Forma_Pago)))
                Linea = R
                Exit For
            Next
            If Linea Is Nothing Then
                Linea = DirectCast(Caja.Lin(1).NewRow, CapaDatos.DsCaja.Caja_LineasRow)
                Linea.Terminal = Cab.Terminal
                Linea.Fecha = Cab.Fecha.Date
                ' New line numbers follow the highest existing one. The new row is added before
                ' the next payment is read, so two new methods in one document get consecutive
                ' numbers.
                Linea.Linea = Caja.Lineas_MaximoValorEntero(1) + 1
                Linea.Turno = Cab.Turno
                Linea.FormaPago = Pago.Forma_Pago
                Linea.Desc_FormaPago = NombreFormaPago(Pago.Forma_Pago)
                Linea.Num_Concepto = Pago.Forma_Pago
                Linea.Concepto = Linea.Desc_FormaPago
                Linea.Importe_Entrada = 0
                Linea.Importe_Salida = 0
                Linea.Desglose = True
                Linea.Num_Impresiones = 0
                Linea.Empleado = Cab.Empleado_Cierre
                Caja.Lin(1).Rows.Add(Linea)
            End If
            ' Positive amounts go into the inflow and negative ones into the outflow as a positive
            ' value. Payments of 30 and -10 on one line leave Entrada 30 and Salida 10.
            If Pago.Importe_Pago > 0 Then
                Linea.Importe_Entrada += Pago.Importe_Pago
            Else
                Linea.Importe_Salida -= Pago.Importe_Pago
            End If
            ' Direction follows the running totals: 1 while inflows are at least the outflows (30
            ' against 10 gives 1), 2 otherwise. It is recomputed after every payment, so it
            ' reflects the whole line rather than the last payment.
            Linea.Entrada_Salida = If(Linea.Importe_Entrada >= Linea.Importe_Salida, 1, 2)

            Dim SubLinea As CapaDatos.DsCaja.Caja_SubLineasRow = DirectCast(Caja.Lin(2).NewRow, CapaDatos.DsCaja.Caja_SubLineasRow)
            SubLinea.Terminal = Cab.Terminal
            SubLinea.Fecha = Cab.Fecha.Date
            SubLinea.Linea = Linea.Linea
            SubLinea.SubLinea = Caja.Lin(2).Select(String.Format("Linea = {0}", zSQL.Numero(Linea.Linea))).Length + 1
            SubLinea.Turno = Cab.Turno
            SubLinea.DescripcionFP = Linea.Desc_FormaPago
            SubLinea.Descripcion = Cab.Nombre_Cliente
            SubLinea.Importe = Pago.Importe_Pago
            SubLinea.Cod_Cliente = Cab.Codigo_Cliente
            SubLinea.Tipo_Documento = Cab.Tipo
            SubLinea.FechaDocumento_Igual_FechaApunte = True
            SubLinea.EnviadoXfusion = False
            SubLinea.Empleado = Pago.Empleado
            SubLinea.FormaPago = Pago.Forma_Pago
            SubLinea.SerieTpv = Cab.Serie
            SubLinea.NumeroDoc = Cab.Numero
            SubLinea.Num_Documento = Cab.Numero_Documento
            Caja.Lin(2).Rows.Add(SubLinea)
        Next

        ' A single save after every payment has been added, so the new lines and sub-lines of the
        ' document are written together.
        Caja.Grabar(False, True, True, True)
    End Sub

    ''' <summary>
    ''' The description of a payment method, "" when it does not exist.
    ''' </summary>
    Private Shared Function NombreFormaPago(ByVal Codigo As Decimal) As String
        Dim Tabla As New CapaDatos.DsFormasDePago.FormasDePagoDataTable
        Dim Ta As New zTableAdapter
        ' One query per call, filtered by code. The result is not cached between calls.
        Ta.FillConParametros(Tabla, "*", "FormasDePago", "Codigo = @Codigo", New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Codigo)}, "", True)
        ' An unknown code and a null description both give "". The surrounding spaces are trimmed
        ' otherwise.
        If Tabla.Count = 0 OrElse Tabla(0).IsNull("Descripcion") Then Return ""
        Return Tabla(0).Descripcion.Trim()
    End Function
#End Region

#Region "Periodos archivados"
    ''' <summary>
    ''' The archived cash of a terminal (a period): setting the terminal reads its last closed cash
    ''' day; bCopiaDePeriodosNecesarios tells whether it has one, dtFecha_Inicial_Periodo its date,
    ''' and RecopiarArchivos loads its lines into Lin.
    ''' </summary>
    Private PeriodoTerminal As Decimal
    ''' <summary>
    ''' Starts at FechaMinima so dtFecha_Inicial_Periodo has a defined value before any terminal is
    ''' set.
    ''' </summary>
    Private PeriodoFecha As Date = zSQL.FechaMinima
    Private PeriodoExiste As Boolean

    Public Property iPeriodoCopiaHastaSeguimiento As Decimal
        Get
            Return PeriodoTerminal
        End Get
        Set(value As Decimal)
            PeriodoTerminal = value
            Dim Turno As Integer
            ' Reset first because LeerUltimaCaja does not touch the date when the terminal has no
            ' cash day. Without this, the date of the previous terminal would survive.
            PeriodoFecha = zSQL.FechaMinima
            ' The shift is read but not kept. Each assignment runs a new query, even when the same
            ' terminal is set again.
            PeriodoExiste = LeerUltimaCaja(CInt(value), PeriodoFecha, Turno)
        End Set
    End Property

    Public ReadOnly Property bCopiaDePeriodosNecesarios As Boolean
        Get
            Return PeriodoExiste
        End Get
    End Property

    Public ReadOnly Property dtFecha_Inicial_Periodo As Date
        Get
            Return PeriodoFecha
        End Get
    End Property

    Public Sub RecopiarArchivos()
        ' Does nothing until a terminal with a cash day has been set. Otherwise it loads that
        ' day's header and lines into this instance, replacing what was loaded.
        If PeriodoExiste Then Leer(PeriodoTerminal, PeriodoFecha)
    End Sub
#End Region


    ''' <summary>
    ''' Impresiones automaticas de Arqueo
    ''' </summary>
    Public Function PrintCashClosing(
            UsuarioFamiliasAutorizadasLook As ReportRequest,
            Turno As TerminalMaintenanceValidator, ruTicket As Decimal, FechaArqueo As Date,
            NumDecimales As Decimal, Optional pSoloCaja As Boolean = False) As Boolean

        ' Settings record read below with code "1". It is then passed to every report printed
        ' here.
        Dim oArqueo As New SettingsHeaderValidator
        Dim pUnidades As String
        Dim pDevolver As String
        Dim oResp As DialogResult
        Dim aFichero() As Integer
        Dim i, j As Integer
        Dim a, e As Integer

        ' The printer is set up for the terminal before any message or report, so even an early
        ' return leaves this configuration in place.
        ParameterListing.ConfigurarImpresion(Turno.DatosTerminal.Codigo, False, 0, 0, 0, ParameterListing.PrintMode.Normal)

        ' Units text for the selected reports is the ticket value as text, or "T" when it is 0 or
        ' negative.
        If CDec(ruTicket) > 0 Then
            pUnidades = CStr(ruTicket)
        Else
            pUnidades = "T"
        End If

        ' Passed to the two cash-count reports. When NumDecimales is 0 or less it stays "", and
        ' the test at the cash-count reports then skips both of them.
        If NumDecimales > 0 Then
            pDevolver = CStr(NumDecimales)
        Else
            pDevolver = ""
        End If

        'Compruebo que exista el codigo en la tabla del arqueo
        If Not oArqueo.Leer("1") Then
            ' Without the settings record no report is printed and False is returned.
            zInterCU.MessageBoxOk(Traduc(6094), MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
            Return False
        End If

        ' Report codes are packed from slot 1 upward in the order of the tests below, slot 0
        ' unused. Only the first a slots are filled, and every filled slot holds a code greater
        ' than zero.
        Dim pArticulosImprimir(100) As Integer

        ' Holds the count of selected reports and, once a test has passed, the slot of the last
        ' one. e is set from it after the tests.
        a = 0
        e = 0
        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.ABC_Articulos Then
            a = a + 1
            pArticulosImprimir(a) = 18
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Abonos Then
            a = a + 1
            pArticulosImprimir(a) = 24
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Anulaciones Then
            a = a + 1
            pArticulosImprimir(a) = 25
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Anulaciones_Mesas Then
            a = a + 1
            pArticulosImprimir(a) = 26
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Apuntes_Caja Then
            a = a + 1
            pArticulosImprimir(a) = 1
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Arti_Depar_General Then
            a = a + 1
            pArticulosImprimir(a) = 15
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Arti_Depar_Personal Then
            a = a + 1
            pArticulosImprimir(a) = 14
        End If


        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Arti_Depar_Venta Then
            a = a + 1
            pArticulosImprimir(a) = 13
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Articulos_Empleados Then
            a = a + 1
            pArticulosImprimir(a) = 19
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Articulos_General Then
            a = a + 1
            pArticulosImprimir(a) = 12
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Articulos_Personal Then
            a = a + 1
            pArticulosImprimir(a) = 11
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Articulos_Venta Then
            a = a + 1
            pArticulosImprimir(a) = 10
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Cajon Then
            a = a + 1
            pArticulosImprimir(a) = 38
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Combinados Then
            a = a + 1
            pArticulosImprimir(a) = 21
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Comisiones Then
            a = a + 1
            pArticulosImprimir(a) = 16
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Comisiones_Articulos Then
            a = a + 1
            pArticulosImprimir(a) = 17
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Departamentos_General Then
            a = a + 1
            pArticulosImprimir(a) = 9
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Departamentos_Personal Then
            a = a + 1
            pArticulosImprimir(a) = 8
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Departamentos_Venta Then
            a = a + 1
            pArticulosImprimir(a) = 7
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Documentos_Empleados Then
            a = a + 1
            pArticulosImprimir(a) = 36
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Empleados Then
            a = a + 1
            pArticulosImprimir(a) = 20
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Facturas_Albaranes Then
            a = a + 1
            pArticulosImprimir(a) = 5
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.FastFood Then
            a = a + 1
            pArticulosImprimir(a) = 35
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Horas Then
            a = a + 1
            pArticulosImprimir(a) = 37
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Invitaciones Then
            a = a + 1
            pArticulosImprimir(a) = 30
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Invitaciones_Mesas Then
            a = a + 1
            pArticulosImprimir(a) = 29
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Menus Then
            a = a + 1
            pArticulosImprimir(a) = 34
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Mesas_Salones Then
            a = a + 1
            pArticulosImprimir(a) = 28
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Personal Then
            a = a + 1
            pArticulosImprimir(a) = 31
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Propinas Then
            a = a + 1
            pArticulosImprimir(a) = 32
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Suplementos Then
            a = a + 1
            pArticulosImprimir(a) = 27
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Tickets_Barra Then
            a = a + 1
            pArticulosImprimir(a) = 2
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Tickets_Mesas Then
            a = a + 1
            pArticulosImprimir(a) = 3
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Total_Ventas Then
            a = a + 1
            pArticulosImprimir(a) = 6
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Caja_Por_Conceptos Then
            a = a + 1
            pArticulosImprimir(a) = 39
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Facturas_Rectificativas Then
            a = a + 1
            pArticulosImprimir(a) = 40
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Resumen_Diario Then
            a = a + 1
            pArticulosImprimir(a) = 41
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Albaranes Then
            a = a + 1
            pArticulosImprimir(a) = 900
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Caja_Fra_Detallado Then
            a = a + 1
            pArticulosImprimir(a) = 902
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Abonos_Documentos Then
            a = a + 1
            pArticulosImprimir(a) = 903
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Detalle_Horas Then
            a = a + 1
            pArticulosImprimir(a) = 904
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Articulos_Horas Then
            a = a + 1
            pArticulosImprimir(a) = 905
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Agrupacion_Articulos Then
            a = a + 1
            pArticulosImprimir(a) = 906
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Descuentos Then
            a = a + 1
            pArticulosImprimir(a) = 907
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Descuentos_Articulos Then
            a = a + 1
            pArticulosImprimir(a) = 908
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Documentos_Pendientes Then
            a = a + 1
            pArticulosImprimir(a) = 901
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Documentos_Empleados_Resumido Then
            a = a + 1
            pArticulosImprimir(a) = 911
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Entradas Then
            a = a + 1
            pArticulosImprimir(a) = 912
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Consumiciones Then
            a = a + 1
            pArticulosImprimir(a) = 913
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Plus_Productos_Servicios Then
            a = a + 1
            pArticulosImprimir(a) = 914
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Detalle_PlusTyc Then
            a = a + 1
            pArticulosImprimir(a) = 915
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Desglose_Articulos Then
            a = a + 1
            pArticulosImprimir(a) = 916
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Seguimiento_Articulos Then
            a = a + 1
            pArticulosImprimir(a) = 917
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Aperturas_Cajon_Detallado Then
            a = a + 1
            pArticulosImprimir(a) = 919
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.TotalVentas Then
            a = a + 1
            pArticulosImprimir(a) = 921
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.CajaTerminales Then
            a = a + 1
            pArticulosImprimir(a) = 922
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.InvitacionesMotivos Then
            a = a + 1
            pArticulosImprimir(a) = 923
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.InvitacionesMotivosAgrupado Then
            a = a + 1
            pArticulosImprimir(a) = 924
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Proporciones Then
            a = a + 1
            pArticulosImprimir(a) = 909
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Margenes Then
            a = a + 1
            pArticulosImprimir(a) = 910
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Articulos_Salones Then
            a = a + 1
            pArticulosImprimir(a) = 918
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Liquidacion Then
            a = a + 1
            pArticulosImprimir(a) = 42
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Repartidores Then
            a = a + 1
            pArticulosImprimir(a) = 43
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.CallesZonas Then
            a = a + 1
            pArticulosImprimir(a) = 44
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Productos_Servicios Then
            a = a + 1
            pArticulosImprimir(a) = 925
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Departamentos_Empleados Then
            a = a + 1
            pArticulosImprimir(a) = 926
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Packs Then
            a = a + 1
            pArticulosImprimir(a) = 927
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.DiferenciaPrecio Then
            a = a + 1
            pArticulosImprimir(a) = 928
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Comisiones_Repartidor Then
            a = a + 1
            pArticulosImprimir(a) = 929
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Comisiones_Articulos_Repartidor Then
            a = a + 1
            pArticulosImprimir(a) = 930
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Traspasos Then
            a = a + 1
            pArticulosImprimir(a) = 932
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Traspasos_Mesas Then
            a = a + 1
            pArticulosImprimir(a) = 933
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.LineasDetalladas_CajonAut Then
            a = a + 1
            pArticulosImprimir(a) = 935
        End If

        If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.DocumentosConComprobante Then
            a = a + 1
            pArticulosImprimir(a) = 938
        End If

        ' These reports are chosen through InformeFamiliaAutorizado with a kind value, not through
        ' a flag of FamiliasAutorizadas. They are packed into the same array after the flag-based
        ' ones.
        If UsuarioFamiliasAutorizadasLook.InformeFamiliaAutorizado(SyncOptionsD.SyncOptionsDKind.SalonAgrupado) Then
            a = a + 1
            pArticulosImprimir(a) = 940
        End If

        If UsuarioFamiliasAutorizadasLook.InformeFamiliaAutorizado(SyncOptionsD.SyncOptionsDKind.SalonDesgloseVentaFamilia) Then
            a = a + 1
            pArticulosImprimir(a) = 941
        End If

        If UsuarioFamiliasAutorizadasLook.InformeFamiliaAutorizado(SyncOptionsD.SyncOptionsDKind.SalonDetallado) Then
            a = a + 1
            pArticulosImprimir(a) = 942
        End If

        If UsuarioFamiliasAutorizadasLook.InformeFamiliaAutorizado(SyncOptionsD.SyncOptionsDKind.SalonProporciones) Then
            a = a + 1
            pArticulosImprimir(a) = 943
        End If

        If UsuarioFamiliasAutorizadasLook.InformeFamiliaAutorizado(SyncOptionsD.SyncOptionsDKind.SalonProporcionesPersonal) Then
            a = a + 1
            pArticulosImprimir(a) = 944
        End If

        If UsuarioFamiliasAutorizadasLook.InformeFamiliaAutorizado(SyncOptionsD.SyncOptionsDKind.SalonTicketsPersonal) Then
            a = a + 1
            pArticulosImprimir(a) = 934
        End If

        If UsuarioFamiliasAutorizadasLook.InformeFamiliaAutorizado(SyncOptionsD.SyncOptionsDKind.SalonPersonalDetallado) Then
            a = a + 1
            pArticulosImprimir(a) = 945
        End If

        If UsuarioFamiliasAutorizadasLook.InformeFamiliaAutorizado(SyncOptionsD.SyncOptionsDKind.AnchoDesgloseVentaFamilia) Then
            a = a + 1
            pArticulosImprimir(a) = 946
        End If

        If UsuarioFamiliasAutorizadasLook.InformeFamiliaAutorizado(SyncOptionsD.SyncOptionsDKind.AnchoDetallado) Then
            a = a + 1
            pArticulosImprimir(a) = 947
        End If

        If UsuarioFamiliasAutorizadasLook.InformeFamiliaAutorizado(SyncOptionsD.SyncOptionsDKind.AnchoProporciones) Then
            a = a + 1
            pArticulosImprimir(a) = 948
        End If

        If UsuarioFamiliasAutorizadasLook.InformeFamiliaAutorizado(SyncOptionsD.SyncOptionsDKind.AnchoTicketsPersonal) Then
            a = a + 1
            pArticulosImprimir(a) = 950
        End If

        If UsuarioFamiliasAutorizadasLook.InformeFamiliaAutorizado(SyncOptionsD.SyncOptionsDKind.AnchoPersonalDetallado) Then
            a = a + 1
            pArticulosImprimir(a) = 951
        End If

        ' e keeps the number of selected reports and sets the upper bound of the printing loop.
        e = a




        ' The permission is only required when at least one report is selected. With none
        ' selected, only the cash-count reports can still print.
        If a > 0 AndAlso Not WaiterPermissions.HasPermission("InformesAutomaticos") Then
            zInterCU.MessageBoxOk(Traduc(6095), MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
            Return False
        End If

        'Lanzar licencias sin ancho
        Dim sLicenciasSinAncho As String
        ' Runs whether or not any report was selected. A non-empty text is shown as an error and
        ' stops the printing.
        sLicenciasSinAncho = WaiterPermissions.LicenciasImpresionesAutomaticas("T", Turno.DatosTerminal.Codigo, Turno.DatosTerminal.Codigo)
        If sLicenciasSinAncho <> "" Then
            zInterCU.MessageBoxOk(sLicenciasSinAncho, MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
            Return False
        End If


        ' Asks only when reports are selected and the call is not for the ticket part alone. The
        ' default button is the second one, so accepting the default cancels. Answering No returns
        ' False before anything is printed.
        If a > 0 AndAlso Not bSoloTrozoTicket Then
            zInterCU.MessageBoxQuestion(Traduc(6096), MessageBoxButtons.YesNo, MessageBoxIcon.Question,
                                        MessageBoxDefaultButton.Button2, oResp, zMsgBox.EstiloBasico.Medio, 0, False)

            If oResp = DialogResult.No Then
                Return False
            End If
        End If

        ' Set just before printing starts, after every check that can return False has passed.
        WaiterPermissions.IsLoaded = True
        ' The two cash-count reports print with paper cutting on.
        zClsImpresionGeneral.CortarPapel = True 'Marcamos previamente la variable que indica que se debe de cortar el papel


        ' The cash-count reports print only for a day with positive net sales (concepts 0 to 99).
        ' A day whose refunds outweigh its sales prints none of them.
        If CalculoVentas() > 0 Then
            ' Both need their own flag, a non-empty pDevolver and pSoloCaja False. pDevolver goes
            ' as the units argument here, while the loop below uses pUnidades.
            If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.Arqueo_Caja AndAlso pDevolver <> "" AndAlso Not pSoloCaja Then
                DataModels.ListadoNormal(23, oArqueo, Turno.DatosTerminal.Codigo, Turno.DatosTerminal.Codigo, FechaArqueo, FechaArqueo, pDevolver, "T", True, False, False, Nothing, 0, ReportUtilCRXI.EnumTipoFicheroExportacionCrystal.Ninguno)
            End If

            If UsuarioFamiliasAutorizadasLook.FamiliasAutorizadas.ArqueoCaja_ConCajon AndAlso pDevolver <> "" AndAlso Not pSoloCaja Then
                DataModels.ListadoNormal(936, oArqueo, Turno.DatosTerminal.Codigo, Turno.DatosTerminal.Codigo, FechaArqueo, FechaArqueo, pDevolver, "T", True, False, False, Nothing, 0, ReportUtilCRXI.EnumTipoFicheroExportacionCrystal.Ninguno)
            End If
        End If


        ' Both names refer to the same array, so aFichero reads the codes packed above.
        aFichero = pArticulosImprimir
        i = e
        ' Cutting is switched off for all but the last selected report, so the reports run on one
        ' strip.
        zClsImpresionGeneral.CortarPapel = False

        ' Walks slots 1 to e in packing order, so reports print in the order of the tests above,
        ' not in code order.
        For j = 1 To i
            If aFichero(j) > 0 Then
                ' The last selected report, slot a, turns cutting back on so the strip is cut
                ' after it.
                If j = a Then zClsImpresionGeneral.CortarPapel = True

                ' Every report gets the same terminal twice and FechaArqueo twice, which keeps it
                ' to this terminal and this one day.
                DataModels.ListadoNormal(aFichero(j), oArqueo, Turno.DatosTerminal.Codigo, Turno.DatosTerminal.Codigo, FechaArqueo, FechaArqueo, pUnidades, "T", True, True, False, Nothing, 0, ReportUtilCRXI.EnumTipoFicheroExportacionCrystal.Ninguno)

            End If
        Next

        ' Cutting is left on on return, which is also its state when no report was selected.
        zClsImpresionGeneral.CortarPapel = True
        Return True
    End Function

End Class
