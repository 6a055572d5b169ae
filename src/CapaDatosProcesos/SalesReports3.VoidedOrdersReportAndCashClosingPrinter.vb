' Two ParameterListing reports driven by the same parameter store (Parametro, ParametroSQL,
' ParametroDec). VoidedOrdersReport writes plain text line by line through Imp: a header, then the
' voided lines from TablaAnulaciones grouped by salon and table with a total after each group,
' then a legend and a footer. CashClosingPrinter prints nothing itself. Its GenerarDatos reads a
' CashClosing for one terminal and date, fills four DataTables for one shift, and binds them as
' the main listing plus the sublistings DesgloseCaja, Arqueo and Descuadre. If the closing cannot
' be read, nothing is bound.
#Region " Imports "

Imports CapaDatos
Imports CapaUtil

#End Region

Partial Public Class SalesReports3

    ''' <remarks>LISTADO DE LINEAS ANULADAS - AP.09.8</remarks>
    Public Class VoidedOrdersReport
        Inherits ParameterListing
        ''' <summary>
        ''' Source rows for the voided-lines listing; ImprimirListado only reads this table and
        ''' re-sorts it with Select.
        ''' </summary>
        Private TablaAnulaciones As New DsAnulaciones.AnulacionesDataTable


        ''' <summary>
        ''' Writes the whole listing in one pass. Detail rows must arrive ordered by Salon and Mesa,
        ''' because a group break is detected only by comparing each row with the previous one.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal Ur As CapaUtil.zClsListado.VarTrabajo, ByVal Et As PrintSettings, ByVal Imp As zClsImpresionGeneral)
            Dim drAnulaciones As DsAnulaciones.AnulacionesRow

            Dim sSalon As String
            Dim sMesa As String
            Dim sTurno As String
            Dim sHora As String
            Dim sCamarero As String
            Dim sDescripcion As String
            Dim sImporte As String
            Dim sTipoAnulacion As String
            Dim sEnviadoAUX As String
            Dim sComprobanteEmitido As String
            Dim iNumeracionDos As Integer = 0

            Dim bHayQueNumerar As Boolean = False
            'Numera
            If ParametroSQL("HayQueNumerar") Then bHayQueNumerar = True

            'Seteamos el ancho del listado
            Ur.Ancho = Convert.ToInt32(Et.Impresora.Ancho_Caracteres)
            ' Narrow printers are raised to 56 columns, which keeps the description column (Ancho
            ' - 31) at 25 characters or more.
            If Ur.Ancho < 56 Then Ur.Ancho = 56

            ' Separator line as wide as the listing; it is reused for every rule and group frame
            ' below.
            Ur.Ralla = New String("-"c, Ur.Ancho)

            'CABECERA DE PÁGINA
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                sSalon = zFormatStr.sString(CStr(Parametro("ParamNombreEmp")), Ur.Ancho, zFormatStr.TipoAlineado.Centro)
                Imp.EscribirTexto(sSalon)

                sSalon = zFormatStr.sString(CStr(Parametro("ParamDireccionEmp")), Ur.Ancho, zFormatStr.TipoAlineado.Centro)
                Imp.EscribirTexto(sSalon)

                sSalon = zFormatStr.sString(CStr(Parametro("ParamPoblacionEmp")), Ur.Ancho, zFormatStr.TipoAlineado.Centro)
                Imp.EscribirTexto(sSalon)

                sSalon = zFormatStr.sString(CStr(Parametro("ParamNifEmp")), Ur.Ancho, zFormatStr.TipoAlineado.Centro)
                Imp.EscribirTexto(sSalon)

                Imp.EscribirTexto(" ")
            End If

            Imp.EscribirTexto(TituloListado)
            Imp.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            Imp.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            ' Turno is appended right after the translated label, with no separator.
            Imp.EscribirTexto(Traducs.Traducs.Traduc(5891) & Parametro("Turno").ToString())

            ' ParametroSQL returns values already quoted as SQL literals, so the options are
            ' compared as 'T' and 'L' including the quotes. The 'G' case below reads the unquoted
            ' Parametro value instead.
            If ParametroSQL("OpcionListar") = "'T'" Then
                Imp.EscribirTexto(Traducs.Traducs.Traduc(5892) & CStr(Parametro("TerminalInicial")))
                Imp.EscribirTexto(Parametro("DescTermIni"))
                Imp.EscribirTexto(Traducs.Traducs.Traduc(5893) & CStr(Parametro("TerminalFinal")))
                Imp.EscribirTexto(Parametro("DescTermFin"))
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                Imp.EscribirTexto(Traducs.Traducs.Traduc(5894) & CStr(Parametro("TerminalInicial")))
                Imp.EscribirTexto(Parametro("DescTermIni"))
                Imp.EscribirTexto(Traducs.Traducs.Traduc(5895) & CStr(Parametro("TerminalFinal")))
                Imp.EscribirTexto(Parametro("DescTermFin"))
            End If

            If CStr(Parametro("OpcionListar")) = "G" Then
                Imp.EscribirTexto(Traducs.Traducs.Traduc(13613) & CStr(Parametro("TerminalInicial")))
                Imp.EscribirTexto(Parametro("DescTermIni"))
                Imp.EscribirTexto(Traducs.Traducs.Traduc(13614) & CStr(Parametro("TerminalFinal")))
                Imp.EscribirTexto(Parametro("DescTermFin"))
            End If

            ' Print time is the machine clock at print time, not a value from the data.
            If MostrarHoraImpresion Then
                Imp.EscribirTexto(Traducs.Traducs.Traduc(5896) & DateTime.Now.ToLongTimeString)
            End If

            'Numeracion
            If bHayQueNumerar Then
                ' The listing number is taken for the initial terminal of the range only.
                iNumeracionDos = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                Imp.EscribirTexto(Traducs.Traducs.Traduc(5897) & CStr(iNumeracionDos))
            End If

            Imp.EscribirTexto(Ur.Ralla)

            ' The fixed-width columns of a detail line use 31 characters: time 5, shift 1, waiter
            ' 6, amount 8, type 2, two flags of 1 each, plus 7 separating spaces. The description
            ' gets what is left. Example: Ancho 56 gives 25, and 31 + 25 = 56.
            Dim lInicioDes As Integer = Ur.Ancho - 31
            Dim sCTotal As String = Traducs.Traducs.Traduc(5985)

            ' Padding and then cutting makes the amount heading exactly lInicioDes wide, so the
            ' column headings line up with the detail columns.
            sCTotal = sCTotal.PadRight(lInicioDes)
            sCTotal = sCTotal.Substring(0, lInicioDes)

            Dim dTotal As Decimal

            ' The previous-group keys start at 0. A first group with Salon 0 and Mesa 0 therefore
            ' does not trigger the group-break block.
            Dim dSalonAnt As Decimal = 0D
            Dim dMesaAnt As Decimal = 0D
            Dim sTipoAnt As String = ""
            Dim bEsta As Boolean = False

            Dim drLinea As DataRow

            ' Sorting by Salon, Mesa and then Hora_Anulacion keeps each salon/table group
            ' contiguous and lists its lines by void time.
            For Each drLinea In TablaAnulaciones.Select("", "Salon,Mesa,Hora_Anulacion")

                drAnulaciones = DirectCast(drLinea, DsAnulaciones.AnulacionesRow)

                ' Handles the case noted at the key initialisation. When no row has been printed
                ' yet and the row has Salon 0 and Mesa 0, this prints the heading that the
                ' group-break block would otherwise have printed.
                If drAnulaciones.Salon = 0D And drAnulaciones.Mesa = 0D And Not bEsta Then
                    Imp.EscribirTexto(Traducs.Traducs.Traduc(6671))
                    Imp.EscribirTexto(Traducs.Traducs.Traduc(1375) & "  T   " & Traducs.Traducs.Traduc(3531).ToUpper() & " " & sCTotal & "  " & Traducs.Traducs.Traduc(3370).ToUpper() & " TL C D")
                    Imp.EscribirTexto(Ur.Ralla)
                End If

                ' A change in either salon or table starts a new group. Example: rows (1,5),
                ' (1,5), (1,6) print one heading for table 5 and a second for table 6, with a
                ' total between them.
                If dSalonAnt <> drAnulaciones.Salon Or dMesaAnt <> drAnulaciones.Mesa Then

                    ' bEsta is true only after at least one detail line, so the first group does
                    ' not get an empty total before it.
                    If bEsta Then
                        'Linea de Total
                        Imp.EscribirTexto(Ur.Ralla)
                        sSalon = zFormatStr.sString(Traducs.Traducs.Traduc(5899), 20, zFormatStr.TipoAlineado.Izquierda)
                        sMesa = zFormatStr.sDecimal(dTotal, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                        Imp.EscribirTexto(sSalon & " " & sMesa)
                        Imp.EscribirTexto(Ur.Ralla)
                    End If

                    ' Salon 0 and table 0 together get the label 6671 instead of numbers.
                    If drAnulaciones.Salon = 0D And drAnulaciones.Mesa = 0D Then
                        Imp.EscribirTexto(Traducs.Traducs.Traduc(6671))
                    Else
                        sSalon = zFormatStr.sDecimal(drAnulaciones.Salon, zFormatStr.TipoDecimales.Basico, 0, True, False, 5, zFormatStr.TipoAlineado.Izquierda)
                        sMesa = zFormatStr.sDecimal(drAnulaciones.Mesa, zFormatStr.TipoDecimales.Basico, 0, True, False, 3, zFormatStr.TipoAlineado.Izquierda)
                        Imp.EscribirTexto(Traducs.Traducs.Traduc(3979) & " " & sSalon & "   " & Traducs.Traducs.Traduc(3980) & " " & sMesa)
                    End If
                    Imp.EscribirTexto(Traducs.Traducs.Traduc(1375) & "  T   " & Traducs.Traducs.Traduc(3531).ToUpper() & " " & sCTotal & "  " & Traducs.Traducs.Traduc(3370).ToUpper() & " TL C D")
                    Imp.EscribirTexto(Ur.Ralla)
                    dSalonAnt = drAnulaciones.Salon
                    dMesaAnt = drAnulaciones.Mesa
                    ' The running total restarts for each group; the total printed above belonged
                    ' to the previous group.
                    dTotal = 0D
                End If

                sHora = zFormatStr.sFecha(drAnulaciones.Hora_Anulacion, zFormatStr.TipoFecha.SoloHoraMin, Nothing, 5, zFormatStr.TipoAlineado.Izquierda)
                sTurno = zFormatStr.sDecimal(drAnulaciones.Turno, zFormatStr.TipoDecimales.Basico, 0, True, False, 1, zFormatStr.TipoAlineado.Centro)
                sCamarero = zFormatStr.sDecimal(drAnulaciones.Empleado_Anulacion, zFormatStr.TipoDecimales.Basico, 0, True, False, 6, zFormatStr.TipoAlineado.Derecha)
                sDescripcion = zFormatStr.sString(drAnulaciones.Descripcion, lInicioDes, zFormatStr.TipoAlineado.Izquierda)
                sImporte = zFormatStr.sDecimal(drAnulaciones.Total_Linea, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)

                ' The two 0/1 flags combine into a two-letter code: void type 0 gives L and 1
                ' gives T, order type 0 gives B and 1 gives M. Example: Tipo_Anulacion 1 with
                ' Tipo_Comanda 0 gives TB. The legend at the end explains the codes.
                If drAnulaciones.Tipo_Anulacion = 0 And drAnulaciones.Tipo_Comanda = 0 Then sTipoAnt = "LB"
                If drAnulaciones.Tipo_Anulacion = 0 And drAnulaciones.Tipo_Comanda = 1 Then sTipoAnt = "LM"
                If drAnulaciones.Tipo_Anulacion = 1 And drAnulaciones.Tipo_Comanda = 0 Then sTipoAnt = "TB"
                If drAnulaciones.Tipo_Anulacion = 1 And drAnulaciones.Tipo_Comanda = 1 Then sTipoAnt = "TM"
                sTipoAnulacion = zFormatStr.sString(sTipoAnt, 2, zFormatStr.TipoAlineado.Centro)

                ' sTipoAnt is reused as scratch space for the auxiliary-printer flag and the
                ' receipt flag, each rendered as S or N.
                If drAnulaciones.Enviada_Imp_Aux Then
                    sTipoAnt = "S"
                Else
                    sTipoAnt = "N"
                End If
                sEnviadoAUX = zFormatStr.sString(sTipoAnt, 1, zFormatStr.TipoAlineado.Centro)

                If drAnulaciones.Comprobante_Emitido Then
                    sTipoAnt = "S"
                Else
                    sTipoAnt = "N"
                End If
                sComprobanteEmitido = zFormatStr.sString(sTipoAnt, 1, zFormatStr.TipoAlineado.Centro)

                Imp.EscribirTexto(sHora & " " & sTurno & " " & sCamarero & " " & sDescripcion & " " & sImporte & " " & sTipoAnulacion & " " & sEnviadoAUX & " " & sComprobanteEmitido)
                ' Accumulated after the line is printed; the group total is written at the next
                ' group break or after the loop.
                dTotal = dTotal + drAnulaciones.Total_Linea

                bEsta = True

                ' A non-blank void reason is printed on its own line under the detail line,
                ' untrimmed and unpadded.
                If drAnulaciones.Motivo.Trim <> "" Then
                    Imp.EscribirTexto(drAnulaciones.Motivo)
                End If

            Next

            ' Closes the last group, which no following row could close; the listing is skipped
            ' when there were no rows.
            If bEsta Then
                Imp.EscribirTexto(Ur.Ralla)
                sSalon = zFormatStr.sString(Traducs.Traducs.Traduc(5899), 20, zFormatStr.TipoAlineado.Izquierda)
                sMesa = zFormatStr.sDecimal(dTotal, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                Imp.EscribirTexto(sSalon & " " & sMesa)
                Imp.EscribirTexto(Ur.Ralla)
            End If

            Imp.EscribirTexto(" ")
            Imp.EscribirTexto("TB = " & Traducs.Traducs.Traduc(6644))
            Imp.EscribirTexto("LB = " & Traducs.Traducs.Traduc(6645))
            Imp.EscribirTexto("TM = " & Traducs.Traducs.Traduc(6648))
            Imp.EscribirTexto("LM = " & Traducs.Traducs.Traduc(6650))

            Imp.EscribirTexto(" ")
            ' Footer text centred across the full listing width.
            sSalon = zFormatStr.sString(Traducs.Traducs.Traduc(5900), Ur.Ancho, zFormatStr.TipoAlineado.Centro)
            Imp.EscribirTexto(sSalon)

        End Sub

    End Class

    ''' <summary>Listado de Totales FP por Turno.</summary>
    Public Class CashClosingPrinter
        Inherits ParameterListing
        ''' <summary>
        ''' Single summary row for the main listing, filled once per GenerarDatos.
        ''' </summary>
        Private TablaGeneral As New DsInformes.General1DataTable
        ''' <summary>
        ''' Cash breakdown rows, bound as the DesgloseCaja sublisting.
        ''' </summary>
        Private TablaFormasPago As New DsInformes.FpDataTable
        ''' <summary>
        ''' Rows of the counted cash (arqueo) for the shift, bound as the Arqueo sublisting.
        ''' </summary>
        Private TablaIvas As New DsInformes.IvaDataTable
        ''' <summary>
        ''' Per-index difference between counted and broken-down amounts, bound as the Descuadre
        ''' sublisting.
        ''' </summary>
        Private TablaDependientes As New DsInformes.DeparPlusDataTable


        ''' <summary>
        ''' Everything depends on oCierre.Leer succeeding for the terminal and date. Shift filtering
        ''' is done through iTurno, which is passed to each sum and applied to the arqueo lines.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            'Generamos la cuadratura de la caja
            Dim oCierre As New CashClosing(True, True, False, True)

            'Declaramos las variables con el contenido de los Parametros
            Dim iTurno As Integer
            Dim dFecha As Date
            Dim dTerminal As Decimal
            ' Used as slots rather than a sequence: 1, 4, 7 and 19 hold sales by document type, 10
            ' to 16, 18 and 20 hold payment sums, and 17 holds the deposit. Unused slots stay 0 in
            ' the summary row.
            Dim dNumAperturas(20) As Decimal
            Dim dSubtotal As Decimal = 0D
            ' Pairs of first and last document numbers: 1-2 cash sales, 3-4 credit, 5-6 on
            ' account, 7-8 vouchers.
            Dim iPersonas(8) As Integer
            'Recupera datos de la cabecera del listado
            dFecha = CDate(Parametro("FECHA"))
            ' Quotes are stripped because ParametroSQL returns the value as a quoted SQL literal.
            dTerminal = CDec(ParametroSQL("TERMINAL").Replace("'", ""))
            iTurno = CInt(ParametroSQL("TURNO").Replace("'", ""))
            Dim dParcial As Decimal = 0D

            If oCierre.Leer(dTerminal, dFecha) Then

                'Ventas Contado
                dNumAperturas(1) = DocumentoVenta.ImportePorTipo(1D, dFecha, dTerminal, iTurno)
                iPersonas(1) = Convert.ToInt32(DocumentoVenta.NumeroInicial(1D, dFecha, dTerminal, iTurno))
                iPersonas(2) = Convert.ToInt32(DocumentoVenta.NumeroFinal(1D, dFecha, dTerminal, iTurno))
                'Crédito
                dNumAperturas(4) = DocumentoVenta.ImportePorTipo(6D, dFecha, dTerminal, iTurno)
                iPersonas(3) = Convert.ToInt32(DocumentoVenta.NumeroInicial(6D, dFecha, dTerminal, iTurno))
                iPersonas(4) = Convert.ToInt32(DocumentoVenta.NumeroFinal(6D, dFecha, dTerminal, iTurno))
                'A Cuenta
                dNumAperturas(7) = DocumentoVenta.ImportePorTipo(2D, dFecha, dTerminal, iTurno)
                iPersonas(5) = Convert.ToInt32(DocumentoVenta.NumeroInicial(2D, dFecha, dTerminal, iTurno))
                iPersonas(6) = Convert.ToInt32(DocumentoVenta.NumeroFinal(2D, dFecha, dTerminal, iTurno))
                'Bonos
                dNumAperturas(19) = DocumentoVenta.ImportePorTipo(5D, dFecha, dTerminal, iTurno)
                iPersonas(7) = Convert.ToInt32(DocumentoVenta.NumeroInicial(5D, dFecha, dTerminal, iTurno))
                iPersonas(8) = Convert.ToInt32(DocumentoVenta.NumeroFinal(5D, dFecha, dTerminal, iTurno))

                ' The abnz branch fills slots 12 (cheque), 13 (on-account remittance) and 20
                ' (credit). The other branch fills slot 12 with the count (Recuento), fills card
                ' only when abod is set, and leaves 13 and 20 at 0.
                If AppConfiguration.abnz() Then
                    oCierre.SumarFormasPago(iTurno, New CashClosing.CashConcept() {CashClosing.CashConcept.Contado, CashClosing.CashConcept.ContadoVoucher}, True, 0D, dNumAperturas(10))
                    oCierre.SumarFormasPago(iTurno, New CashClosing.CashConcept() {CashClosing.CashConcept.Tarjeta}, True, 0D, dNumAperturas(11))
                    oCierre.SumarFormasPago(iTurno, New CashClosing.CashConcept() {CashClosing.CashConcept.Descuadre}, True, 0D, dNumAperturas(18))
                    oCierre.SumarFormasPago(iTurno, New CashClosing.CashConcept() {CashClosing.CashConcept.Cheque}, True, 0D, dNumAperturas(12))
                    oCierre.SumarFormasPago(iTurno, New CashClosing.CashConcept() {CashClosing.CashConcept.RemesaA_cuenta}, True, 0D, dNumAperturas(13))
                    oCierre.SumarFormasPago(iTurno, New CashClosing.CashConcept() {CashClosing.CashConcept.Credito}, True, 0D, dNumAperturas(20))
                Else
                    oCierre.SumarFormasPago(iTurno, New CashClosing.CashConcept() {CashClosing.CashConcept.Contado, CashClosing.CashConcept.ContadoVoucher}, True, 0D, dNumAperturas(10))
                    If AppConfiguration.abod() Then
                        oCierre.SumarFormasPago(iTurno, New CashClosing.CashConcept() {CashClosing.CashConcept.Tarjeta}, True, 0D, dNumAperturas(11))
                    End If
                    'RECUENTO
                    oCierre.SumarFormasPago(iTurno, New CashClosing.CashConcept() {CashClosing.CashConcept.Recuento}, True, 0D, dNumAperturas(12))
                    oCierre.SumarFormasPago(iTurno, New CashClosing.CashConcept() {CashClosing.CashConcept.Descuadre}, True, 0D, dNumAperturas(18))
                End If

                ' Slot 14 sums the seven listed concepts together, with the boolean argument False
                ' where the single-concept sums above pass True.
                oCierre.SumarFormasPago(iTurno, New CashClosing.CashConcept() {CashClosing.CashConcept.Contado, CashClosing.CashConcept.Tarjeta, CashClosing.CashConcept.RemesaA_cuenta, CashClosing.CashConcept.Descuadre, CashClosing.CashConcept.ContadoVoucher, CashClosing.CashConcept.Cheque, CashClosing.CashConcept.Credito}, False, 0D, dNumAperturas(14))

                ' Slot 15 totals the payment-form range with argument 1D and then adds several
                ' more concept ranges. Each partial result goes through dParcial, which is reset
                ' to 0 after every addition so each range call starts from zero.
                oCierre.SumarRangoFormasPago(iTurno, CashClosing.CashConcept.FormaPagoInicial, CashClosing.CashConcept.FormaPagoFinal, True, 1D, dNumAperturas(15))
                oCierre.SumarRangoFormasPago(iTurno, CashClosing.CashConcept.EntradaCaja, CashClosing.CashConcept.EntradaBanco, True, 1D, dParcial)
                dNumAperturas(15) += dParcial
                dParcial = 0D
                oCierre.SumarRangoFormasPago(iTurno, CashClosing.CashConcept.EntradaVarios, CashClosing.CashConcept.EntradaVarios, True, 1D, dParcial)
                dNumAperturas(15) += dParcial
                dParcial = 0D
                oCierre.SumarRangoFormasPago(iTurno, CashClosing.CashConcept.ComandaBar, CashClosing.CashConcept.ComandaBar, True, 1D, dParcial)
                dNumAperturas(15) += dParcial
                dParcial = 0D
                oCierre.SumarRangoFormasPago(iTurno, CashClosing.CashConcept.ComandaRestaurante, CashClosing.CashConcept.ComandaRestaurante, True, 1D, dParcial)
                dNumAperturas(15) += dParcial
                dParcial = 0D
                oCierre.SumarRangoFormasPago(iTurno, CashClosing.CashConcept.Bono, CashClosing.CashConcept.Bono, True, 1D, dParcial)
                dNumAperturas(15) += dParcial
                dParcial = 0D

                ' Slot 16 follows the same pattern with argument 2D for outgoing concepts, then
                ' has its sign flipped. Example: partial sums 50 and 20 give -70.
                oCierre.SumarRangoFormasPago(iTurno, CashClosing.CashConcept.FormaPagoInicial, CashClosing.CashConcept.FormaPagoFinal, True, 2D, dNumAperturas(16))
                oCierre.SumarRangoFormasPago(iTurno, CashClosing.CashConcept.SalidaCaja, CashClosing.CashConcept.SalidaBanco, True, 2D, dParcial)
                dNumAperturas(16) += dParcial
                dParcial = 0D
                oCierre.SumarRangoFormasPago(iTurno, CashClosing.CashConcept.Tesoreria, CashClosing.CashConcept.Tesoreria, True, 2D, dParcial)
                dNumAperturas(16) += dParcial
                dNumAperturas(16) = dNumAperturas(16) * -1D
                dNumAperturas(16) = dNumAperturas(16)

                'Deposito
                dNumAperturas(17) = ParametroDec("DEPOSITO")

                '<<Insertamos los resultados Totales por FP
                TablaGeneral.AddGeneral1Row(1D, zSQL.FechaMinima(), dNumAperturas(1), dNumAperturas(4), dNumAperturas(7), _
                          dNumAperturas(10), dNumAperturas(11), dNumAperturas(12), dNumAperturas(13), dNumAperturas(14), dNumAperturas(15), dNumAperturas(16), _
                          iPersonas(1), iPersonas(2), iPersonas(3), iPersonas(4), iPersonas(5), iPersonas(6), dNumAperturas(17), _
                          iPersonas(7), iPersonas(8), dNumAperturas(19), dNumAperturas(18), "", "", "", "", "", "", "", "", "", dNumAperturas(20), 0D, 0D, 0D, 0D)

                'Calculamos el Desglose de la Caja
                Dim dCantidad() As Decimal = Nothing
                Dim sConcepto2() As String = Nothing
                Dim dImporte2() As Decimal = Nothing
                Dim i As Integer = 0
                'Valores
                oCierre.LeerDesgloseCaja(iTurno, dCantidad, sConcepto2, dImporte2)
                Dim dTotalCaja As Decimal = 0D
                Dim bHayImporte As Boolean = False
                ' This loop reads indices 1 to 99, so LeerDesgloseCaja must return arrays of at least 100
                ' elements. Index 0 is never read.
                For i = 1 To 99
                    ' Only entries with a positive quantity become DesgloseCaja rows. The entry
                    ' whose quantity is exactly 1 also absorbs the deposit. Example: amount 200
                    ' with deposit 50 is listed as 250.
                    If dCantidad(i) > 0 Then
                        If dCantidad(i) = 1 Then
                            bHayImporte = True
                            dImporte2(i) += dNumAperturas(17) 'Deposito
                        End If
                        dTotalCaja = dTotalCaja + dImporte2(i)
                        TablaFormasPago.AddFpRow(i, zSQL.FechaMinima(), dImporte2(i), 0D, 0D, 0, 0, 0, sConcepto2(i), "", "", 0D)
                    End If
                Next

                ' When no entry had quantity 1, a separate deposit row (label 6762) is added.
                ' Setting dCantidad(1) to 1 also makes index 1 appear in the Descuadre loop below.
                If Not bHayImporte Then
                    dCantidad(1) = 1D
                    sConcepto2(1) = Traducs.Traducs.Traduc(6762)
                    dImporte2(1) = dNumAperturas(17) 'Deposito
                    dTotalCaja = dTotalCaja + dImporte2(1)
                    TablaFormasPago.AddFpRow(i, zSQL.FechaMinima(), dImporte2(1), 0D, 0D, 0, 0, 0, sConcepto2(1), "", "", 0D)
                End If

                'Calculamos el Desglose de la Cuadratura FP (Arqueo)
                Dim dTotales(0 To 99) As Decimal
                Dim sFormas(0 To 99) As String
                Dim dImportes(0 To 99) As Decimal
                Dim drFila As DsCaja.Caja_LineasArqueoRow
                Dim r As Integer = 0
                Dim sFormaPago As String

                ' FormaPago is used as an array index, so it must be between 1 and 99. Lines with
                ' FormaPago 0 and lines of other shifts are skipped. A repeated FormaPago
                ' overwrites the arrays but still adds its own row to TablaIvas.
                For Each drFila In oCierre.Lin(4).Select("", "Linea")
                    If drFila.Turno = iTurno AndAlso drFila.FormaPago <> 0 Then
                        dTotales(drFila.FormaPago) = drFila.FormaPago
                        dImportes(drFila.FormaPago) = drFila.Importe
                        sFormaPago = PaymentFormNames.FindPaymentMethod(drFila.FormaPago)
                        sFormas(drFila.FormaPago) = sFormaPago
                        ' r numbers the Arqueo rows consecutively from 1, independent of the
                        ' FormaPago index.
                        r += 1
                        TablaIvas.AddIvaRow(r, zSQL.FechaMinima(), drFila.Importe, 0D, 0D, drFila.FormaPago, 0, 0, sFormaPago, "", "", 0D)
                    End If
                Next

                'Imprimimos el Descuadre
                Dim bExiste As Boolean = False
                Dim sFormaC As String = ""

                For c As Integer = 1 To 99

                    bExiste = False

                    ' dTotales stores the FormaPago number itself, so it is positive exactly when
                    ' an arqueo line filled that index. An index is reported if it appears in the
                    ' breakdown, the arqueo or both.
                    If dCantidad(c) > 0D Or dTotales(c) > 0D Then bExiste = True

                    If bExiste Then
                        ' The breakdown concept name wins over the payment-method name when both
                        ' exist.
                        If dCantidad(c) > 0D Then sFormaC = sConcepto2(c) Else sFormaC = sFormas(c)
                        ' Difference is counted minus broken-down. Example: arqueo 150 against
                        ' breakdown 120 gives 30; an index present on only one side shows the
                        ' other side as 0.
                        dSubtotal = dImportes(c) - dImporte2(c)
                        TablaDependientes.AddDeparPlusRow(c, zSQL.FechaMinima(), dSubtotal, 0D, 0D, 0, 0, 0, sFormaC, "", "", 0D)
                    End If

                Next

                ' The cash-count number is requested per terminal, date and shift, and both
                ' parameters are set only when the number is positive.
                If CBool(ParametroSQL("HayQueNumerarDos")) Then
                    'Numeracion
                    Dim iNumeracionDos As Decimal = ShiftCalculator.ObtenerNumeracion(ShiftCalculator.NumberingKind.ArqueoCaja, ParametroDec("TERMINAL"), ParametroDate("FECHA"), ParametroDec("TURNO"))
                    If iNumeracionDos > 0 Then
                        AsignarParametro("Numeracion", iNumeracionDos, True)
                        AsignarParametro("DescNumeracion", Traducs.Traducs.Traduc(10797), False)
                    End If
                End If

                'Asignamos los datasources para el listado
                EnlazarListado(TablaGeneral)
                EnlazarSublistado("DesgloseCaja", TablaFormasPago)
                EnlazarSublistado("Arqueo", TablaIvas)
                EnlazarSublistado("Descuadre", TablaDependientes)

            End If

        End Sub

    End Class

End Class
