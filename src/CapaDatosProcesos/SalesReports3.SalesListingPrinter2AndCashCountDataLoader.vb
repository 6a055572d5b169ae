' Produces two sales reports. SalesListingPrinter2 writes a fixed-width text listing to a printer
' object. It prints an optional company header, then one block per terminal found in the document
' headers, and then a closing line. Each block lists that terminal's documents grouped by date,
' followed by totals, a tax breakdown and a payment-method breakdown. CashCountDataLoader prints
' nothing itself. It fills four in-memory tables with till totals, the expected till breakdown,
' the counted amounts and the difference between the last two, and binds them as the main listing
' and three sublistings. Both classes read their inputs through the inherited parameter accessors.
Imports CapaUtil
Imports CapaUtil.zFormatStr
Imports CapaUtil.zClsListado

Partial Public Class SalesReports3

    ''' <summary>
    ''' Prints by overriding ImprimirListado and reads three inherited tables (_TablaCabeceras,
    ''' _NewTablaGlobalIva, _NewTablaGlobalFp), whose rows all carry a Terminal value that splits
    ''' the output into per-terminal blocks.
    ''' </summary>
    Public Class SalesListingPrinter2
        Inherits ParameterListing

#Region "PrintReport"
        Protected Overrides Sub ImprimirListado(ByVal Variables As VarTrabajo,
                                            ByVal infProc As PrintSettings,
                                            ByVal imp As zClsImpresionGeneral)

            Dim cadena As String
            Dim cadena1 As String
            Dim cadena2 As String
            Dim cadena3 As String
            Dim cadena4 As String
            Dim cadena5 As String
            Dim Base As Decimal
            Dim Cuota As Decimal
            Dim total As Decimal

            Dim sumaBase As Decimal
            Dim sumaCuota As Decimal
            Dim sumaTotal As Decimal
            Dim fila As DsInformesPuente.DtDocCabe1Row
            Dim filaIva As DsInformes.IvaRow
            Dim filaFp As DsInformes.FpRow

            Dim FechaAnt As Date

            Dim row As Integer = 0
            Dim NumeraTerm As Integer = 0

            Dim HayQueNumerar As Boolean = False
            Dim cadSerie As String = ""


            ' Listing numbers are printed only when the HayQueNumerar SQL parameter converts to
            ' True; the flag is read once and applies to every terminal block.
            If CBool(ParametroSQL("HayQueNumerar")) Then
                HayQueNumerar = True
            End If

            ' tamaño de la línea
            Variables.Ancho = CInt(infProc.Impresora.Ancho_Caracteres)
            ' The line width comes from the printer but never drops below 56, because the detail
            ' rows below need 48 characters; a printer reporting 40 characters still gets
            ' 56-character rules.
            If Variables.Ancho < 56 Then
                Variables.Ancho = 56
            End If
            Variables.Ralla = New String("-"c, Variables.Ancho)


            ' The four centred company lines and the blank line are written only when a company
            ' name is set; otherwise the listing starts directly with the first terminal's titles.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                'linea 1
                cadena = sString(CStr(Parametro("ParamNombreEmp")), Variables.Ancho, TipoAlineado.Centro)
                imp.EscribirTexto(cadena)


                'linea2
                cadena = sString(CStr(Parametro("ParamDireccionEmp")), Variables.Ancho, TipoAlineado.Centro)
                imp.EscribirTexto(cadena)

                'linea3
                cadena = sString(CStr(Parametro("ParamPoblacionEmp")), Variables.Ancho, TipoAlineado.Centro)
                imp.EscribirTexto(cadena)

                'linea4
                cadena = sString(CStr(Parametro("ParamNifEmp")), Variables.Ancho, TipoAlineado.Centro)
                imp.EscribirTexto(cadena)

                imp.EscribirTexto(" ")
            End If


            'Si pongo mas de un Terminal se rompe el listado, pero lo soluciono 
            'con este código
            Dim cont_terminales As Integer = -1
            Dim Terminal_Ant As Decimal = -1
            Dim term() As Decimal = Nothing

            ' Builds the list of terminals by adding an entry each time a row's terminal differs
            ' from the previous row's. With rows for terminals 1,1,2,2 this gives term = {1, 2}
            ' and cont_terminales = 1, so each terminal gets one block only when rows arrive
            ' grouped by terminal.
            For Each fila In _TablaCabeceras


                If fila.Terminal <> Terminal_Ant Then

                    Terminal_Ant = fila.Terminal
                    cont_terminales = cont_terminales + 1
                    If cont_terminales = 0 Then
                        ReDim term(0)
                    Else
                        ReDim Preserve term(cont_terminales)
                    End If

                    term(cont_terminales) = Terminal_Ant



                End If

            Next


            ' With an empty header table cont_terminales stays at -1, so this loop runs zero times
            ' and only the closing line is printed.
            For row = 0 To cont_terminales
                sumaBase = 0
                sumaCuota = 0
                sumaTotal = 0
                ' Resetting the previous date to the default Date means the first document of each
                ' terminal always prints its date heading, even when it shares the date of the
                ' last document in the previous block.
                FechaAnt = Nothing

                ' Títulos
                imp.EscribirTexto(DirectCast(Me, zClsListado).TituloListado)

                imp.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
                imp.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
                imp.EscribirTexto(Traducs.Traducs.Traduc(5891) & Parametro("Turno").ToString)
                imp.EscribirTexto("SERIE : " & m_Serie)

                ' The raw series code is printed first, then its alias from the fiscal registry on
                ' a separate line.
                cadSerie = FiscalRegistry.GetAliasSerie(m_Serie)

                imp.EscribirTexto(cadSerie)

                If MostrarHoraImpresion Then

                    imp.EscribirTexto(Traducs.Traducs.Traduc(5896) & DateTime.Now.ToLongTimeString)

                End If

                If HayQueNumerar Then


                    ' Each terminal block prints the next listing number of term(row).
                    NumeraTerm = TerminalMaintenanceValidator.ObtenerNumeroListado(term(row))

                    imp.EscribirTexto(Traducs.Traducs.Traduc(5897) & CStr(NumeraTerm))


                End If

                imp.EscribirTexto(Variables.Ralla)

                'Titulo 2
                imp.EscribirTexto(Traducs.Traducs.Traduc(5032) & "                " & Traducs.Traducs.Traduc(4068) &
                                  "   " & NombreImpuesto & "     " & Traducs.Traducs.Traduc(3777) & " R " & Traducs.Traducs.Traduc(4189))

                imp.EscribirTexto(Variables.Ralla)

                For Each fila In _TablaCabeceras

                    ' The whole header table is scanned once per terminal, and rows belonging to
                    ' other terminals are skipped.
                    If fila.Terminal = term(row) Then

                        ' A date heading is printed only when the date changes between consecutive
                        ' rows of this terminal, so documents of the same date sit under a single
                        ' heading.
                        If fila.Fecha <> FechaAnt Then
                            imp.EscribirTexto(Traducs.Traducs.Traduc(6068) & CStr(fila.Fecha))
                            FechaAnt = fila.Fecha

                        End If


                        ' A document's base and tax are the sums of its five slots; Base1 = 10 and
                        ' Base2 = 5 with taxes 2.10 and 0.50 give Base 15, Cuota 2.60 and total
                        ' 17.60.
                        Base = fila.Base1 + fila.Base2 + fila.Base3 + fila.Base4 + fila.Base5
                        Cuota = fila.Importe_IVA1 + fila.Importe_IVA2 + fila.Importe_IVA3 + fila.Importe_IVA4 + fila.Importe_IVA5
                        total = Base + Cuota


                        ' The fixed widths 18, 7, 6, 9, 1 and 2 plus five separating spaces make a
                        ' 48-character row, which fits inside the 56-character minimum width.
                        cadena = sString(fila.Numero_Documento, 18, TipoAlineado.Izquierda)
                        cadena1 = sDecimal(Base, TipoDecimales.Basico, 2, True, False, 7, TipoAlineado.Derecha)
                        cadena2 = sDecimal(Cuota, TipoDecimales.Basico, 2, True, False, 6, TipoAlineado.Derecha)
                        cadena3 = sDecimal(total, TipoDecimales.Basico, 2, True, False, 9, TipoAlineado.Derecha)
                        cadena4 = sDecimal(fila.Num_Impresiones, TipoDecimales.Basico, 0, True, False, 1, TipoAlineado.Derecha)
                        cadena5 = sDecimal(fila.Primera_FormaPago, TipoDecimales.Basico, 0, True, False, 2, TipoAlineado.Derecha)

                        imp.EscribirTexto(cadena & " " & cadena1 & " " & cadena2 & " " & cadena3 & " " & cadena4 & " " & cadena5)

                        ' The running sums are reset at the start of each terminal block, so the
                        ' totals line covers only that terminal's documents.
                        sumaBase = sumaBase + Base
                        sumaCuota = sumaCuota + Cuota
                        sumaTotal = sumaTotal + total

                    End If


                Next

                imp.EscribirTexto(Variables.Ralla)
                ' The totals use wider fields (10, 8 and 10) than the detail rows, to make room
                ' for larger accumulated amounts after the translated label.
                cadena = sDecimal(sumaBase, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)
                cadena1 = sDecimal(sumaCuota, TipoDecimales.Basico, 2, True, False, 8, TipoAlineado.Derecha)
                cadena2 = sDecimal(sumaTotal, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)
                imp.EscribirTexto(Traducs.Traducs.Traduc(3777) & cadena & " " & cadena1 & " " & cadena2)
                imp.EscribirTexto(Variables.Ralla)

                'Desglose IVA
                imp.EscribirTexto(sString(Traducs.Traducs.Traduc(6121) & NombreImpuesto, Variables.Ancho, TipoAlineado.Centro))
                imp.EscribirTexto(" ")

                imp.EscribirTexto("% " & AbreviaturaImpuesto & "       " & Traducs.Traducs.Traduc(4068) &
                                  "      " & Traducs.Traducs.Traduc(6122) & " " & NombreImpuesto)

                ' Prints the tax breakdown rows of this terminal in table order, with Numerico1
                ' under the percentage label and Numerico2 and Numerico3 in the two columns after
                ' it; nothing is summed here.
                For Each filaIva In _NewTablaGlobalIva

                    If filaIva.Terminal = term(row) Then
                        cadena = sDecimal(filaIva.Numerico1, TipoDecimales.Basico, 2, True, False, 5, TipoAlineado.Izquierda)
                        cadena1 = sDecimal(filaIva.Numerico2, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)
                        cadena2 = sDecimal(filaIva.Numerico3, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)

                        imp.EscribirTexto(cadena & "    " & cadena1 & "     " & cadena2)


                    End If

                Next

                imp.EscribirTexto(Variables.Ralla)

                imp.EscribirTexto(sString(Traducs.Traducs.Traduc(6125), Variables.Ancho, TipoAlineado.Centro))
                imp.EscribirTexto(" ")

                imp.EscribirTexto(Traducs.Traducs.Traduc(5251) & "           " & Traducs.Traducs.Traduc(6126) & "    " & Traducs.Traducs.Traduc(3370))


                ' Nume1 accumulates the NumericoInt1 counts and Numero2 the Numerico2 amounts of
                ' this terminal's payment rows; both are declared inside the loop, so each block
                ' starts from zero.
                Dim Nume1 As Decimal = 0
                Dim Numero2 As Decimal = 0

                For Each filaFp In _NewTablaGlobalFp

                    If filaFp.Terminal = term(row) Then
                        cadena = sDecimal(filaFp.Numerico1, TipoDecimales.Basico, 0, True, False, 2, TipoAlineado.Izquierda)
                        cadena1 = sString(filaFp.Cadena1, 20, TipoAlineado.Izquierda)
                        cadena2 = sDecimal(filaFp.NumericoInt1, TipoDecimales.Basico, 0, True, False, 4, TipoAlineado.Derecha)
                        cadena3 = sDecimal(filaFp.Numerico2, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)

                        imp.EscribirTexto(cadena & " " & cadena1 & " " & cadena2 & " " & cadena3)
                        Nume1 = Nume1 + filaFp.NumericoInt1
                        Numero2 = Numero2 + filaFp.Numerico2

                    End If
                Next

                imp.EscribirTexto(" ")

                cadena = sDecimal(Nume1, TipoDecimales.Basico, 0, True, False, 4, TipoAlineado.Derecha)
                cadena1 = sDecimal(Numero2, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)
                ' "TOTAL " plus 17 spaces plus one space makes 24 characters, the same as the
                ' 2-wide code, space, 20-wide name and space that precede the count in each
                ' payment row, so the totals line up under the count and amount columns.
                imp.EscribirTexto("TOTAL " & Space(17) & " " & cadena & " " & cadena1)

                imp.EscribirTexto(Variables.Ralla)

                imp.EscribirTexto(" ")

            Next



            ' The closing line is written once, after all terminal blocks.
            cadena = sString(Traducs.Traducs.Traduc(5900), Variables.Ancho, TipoAlineado.Centro)
            imp.EscribirTexto(cadena)

        End Sub

#End Region

    End Class

    ''' <summary>
    ''' Computes the figures of a cash count for one terminal, date and shift and exposes them as
    ''' one main table and three sublistings. GenerarDatos must run to completion before anything is
    ''' bound.
    ''' </summary>
    Public Class CashCountDataLoader
        Inherits ParameterListing
        ''' <summary>
        ''' The general table receives a single row of totals, while the other three receive the
        ''' expected breakdown, the counted lines and the discrepancies; all four are bound even
        ''' when no count is found.
        ''' </summary>
        Private dtCaja As New DsInformes.General1DataTable
        Private dtDesgloseCaja As New DsInformes.FpDataTable
        Private dtArqueo As New DsInformes.IvaDataTable
        Private dtDescuadre As New DsInformes.DeparPlusDataTable


        Protected Overrides Sub GenerarDatos()

            Dim blArq As New CashClosing(True, True, False, True)
            Dim Turno As Integer
            Dim Fecha As Date

            ' The 21 slots are indexed by meaning rather than by position; only slots 1, 4, 7 and
            ' 10 to 20 are filled, and the rest stay zero.
            Dim Entradas(20) As Decimal
            Dim Salidas As Decimal

            ' Holds first and last document numbers in pairs: slots 1-2 for document type 1, 3-4
            ' for type 6, 5-6 for type 2 and 7-8 for type 5.
            Dim aNumeracion(8) As Integer


            Fecha = ParametroDate("FechaInicial")
            Dim Terminal As Decimal = ParametroDec("TerminalInicial")
            Turno = ParametroInt("Turno")

            ' The parameters are stored under new names so that the numbering lookup at the end
            ' can read them back; that lookup depends on these assignments happening first.
            AsignarParametro("FECHA", Fecha, True)
            AsignarParametro("TERMINAL", Terminal, True)
            AsignarParametro("TURNO", Turno, True)

            Salidas = 0

            ' When no cash count can be read for the terminal and date, the four empty tables are
            ' still bound before returning, so the report gets its data sources either way.
            If Not blArq.Leer(Terminal, Fecha) Then
                EnlazarListado(dtCaja)
                EnlazarSublistado("DesgloseCaja", dtDesgloseCaja)
                EnlazarSublistado("Arqueo", dtArqueo)
                EnlazarSublistado("Descuadre", dtDescuadre)
                Return
            End If

            'Arq.Arqueo_Pagos_Cliente
            ' las recogemos todas y luego las filtramos por las que nos interesan 
            Entradas(1) = DocumentoVenta.ImportePorTipo(1, Fecha, Terminal, Turno)
            ' Each document type contributes its amount for the shift plus its first and last
            ' document numbers, all read with the same date, terminal and shift.
            aNumeracion(1) = DocumentoVenta.NumeroInicial(1, Fecha, Terminal, Turno)
            aNumeracion(2) = DocumentoVenta.NumeroFinal(1, Fecha, Terminal, Turno)

            'Arq.Arqueo_Ctol_Deudas
            Entradas(4) = DocumentoVenta.ImportePorTipo(6, Fecha, Terminal, Turno)
            aNumeracion(3) = DocumentoVenta.NumeroInicial(6, Fecha, Terminal, Turno)
            aNumeracion(4) = DocumentoVenta.NumeroFinal(6, Fecha, Terminal, Turno)

            'Arq.Arqueo_Pagos_Prov
            Entradas(7) = DocumentoVenta.ImportePorTipo(2, Fecha, Terminal, Turno)
            aNumeracion(5) = DocumentoVenta.NumeroInicial(2, Fecha, Terminal, Turno)
            aNumeracion(6) = DocumentoVenta.NumeroFinal(2, Fecha, Terminal, Turno)

            ''Arq.Arqueo_Ctol_Cartera
            Entradas(19) = DocumentoVenta.ImportePorTipo(5, Fecha, Terminal, Turno)
            aNumeracion(7) = DocumentoVenta.NumeroInicial(5, Fecha, Terminal, Turno)
            aNumeracion(8) = DocumentoVenta.NumeroFinal(5, Fecha, Terminal, Turno)


            Dim CodFP As CashClosing.CashConcept()


            'el saldo de cada caja debe exceptuar las que se traten con las otras cajas externas
            'para ello se han quitado los codfp siguientes 
            If AppConfiguration.CajasExternas() Then
                'Arq.Arqueo_Caja_Tarjetas
                CodFP = {CashClosing.CashConcept.Fp101, CashClosing.CashConcept.Fp107}
                ' With external tills, each concept is summed into its own slot, including
                ' transfers (slot 13) and slot 20, which the other branch leaves at zero.
                blArq.SumarFormasPago(Turno, CodFP, True, Decimal.Zero, Entradas(10))

                'Arq.Arqueo_Otro_Formato
                CodFP = {CashClosing.CashConcept.Fp106}
                blArq.SumarFormasPago(Turno, CodFP, True, Decimal.Zero, Entradas(11))

                'Arq.Arqueo_Pagare_Retirada
                CodFP = {CashClosing.CashConcept.Fp105}
                blArq.SumarFormasPago(Turno, CodFP, True, Decimal.Zero, Entradas(18))
                'Arq.Arqueo_Vales_Ticket
                CodFP = {CashClosing.CashConcept.Fp104}
                blArq.SumarFormasPago(Turno, CodFP, True, Decimal.Zero, Entradas(12))
                'Arq.Arqueo_Transferencia
                CodFP = {CashClosing.CashConcept.Fp102}
                blArq.SumarFormasPago(Turno, CodFP, True, Decimal.Zero, Entradas(13))

                'Arq.Arqueo_Pagos_Internet
                CodFP = {CashClosing.CashConcept.Fp103}
                blArq.SumarFormasPago(Turno, CodFP, True, Decimal.Zero, Entradas(20))
            Else

                'Arq.Arqueo_Caja_Tarjetas
                CodFP = {CashClosing.CashConcept.Fp101, CashClosing.CashConcept.Fp107}
                ' Without external tills, slot 11 is filled only when the extra payment format is
                ' enabled, and slot 12 is taken from Fp111 rather than Fp104.
                blArq.SumarFormasPago(Turno, CodFP, True, Decimal.Zero, Entradas(10))

                If AppConfiguration.OtroFormatoPago() Then
                    'Arq.Arqueo_Otro_Formato
                    CodFP = {CashClosing.CashConcept.Fp106}
                    blArq.SumarFormasPago(Turno, CodFP, True, Decimal.Zero, Entradas(11))
                End If


                'Arq.Arqueo_Vales_Ticket
                CodFP = {CashClosing.CashConcept.Fp111}
                blArq.SumarFormasPago(Turno, CodFP, True, Decimal.Zero, Entradas(12))


                'Arq.Arqueo_Pagare_Retirada
                CodFP = {CashClosing.CashConcept.Fp105}
                blArq.SumarFormasPago(Turno, CodFP, True, Decimal.Zero, Entradas(18))

            End If

            'Sumamos los pagos al total de caja teniendo en cuenta solo los pagos< 99
            CodFP = {CashClosing.CashConcept.Fp101, CashClosing.CashConcept.Fp106, CashClosing.CashConcept.Fp102,
                     CashClosing.CashConcept.Fp105, CashClosing.CashConcept.Fp107, CashClosing.CashConcept.Fp104,
                     CashClosing.CashConcept.Fp103}
            ' Slot 14 sums the same seven concepts in one call, with the third argument False
            ' instead of True.
            blArq.SumarFormasPago(Turno, CodFP, False, Decimal.Zero, Entradas(14))

            ' Slot 15 sums the 0-99 range and then adds ranges 201-202, 205, 109, 110 and 112,
            ' each passing Decimal.One as the fourth argument.
            blArq.SumarRangoFormasPago(Turno, CashClosing.CashConcept.Fp000, CashClosing.CashConcept.Fp099, True, Decimal.One, Entradas(15))

            Dim Importe As Decimal
            blArq.SumarRangoFormasPago(Turno, CashClosing.CashConcept.Fp201, CashClosing.CashConcept.Fp202, True, Decimal.One, Importe)
            Entradas(15) += Importe
            ' Importe is zeroed after each addition so the next call starts from zero instead of
            ' from the amount already added to slot 15.
            Importe = Decimal.Zero

            blArq.SumarRangoFormasPago(Turno, CashClosing.CashConcept.Fp205, CashClosing.CashConcept.Fp205, True, Decimal.One, Importe)
            Entradas(15) += Importe
            Importe = Decimal.Zero

            blArq.SumarRangoFormasPago(Turno, CashClosing.CashConcept.Fp109, CashClosing.CashConcept.Fp109, True, Decimal.One, Importe)
            Entradas(15) += Importe
            Importe = Decimal.Zero

            blArq.SumarRangoFormasPago(Turno, CashClosing.CashConcept.Fp110, CashClosing.CashConcept.Fp110, True, Decimal.One, Importe)
            Entradas(15) += Importe
            Importe = Decimal.Zero

            blArq.SumarRangoFormasPago(Turno, CashClosing.CashConcept.Fp112, CashClosing.CashConcept.Fp112, True, Decimal.One, Importe)
            Entradas(15) += Importe
            Importe = Decimal.Zero

            'Devoluciones en efectivo                   203,204,,
            blArq.SumarRangoFormasPago(Turno, CashClosing.CashConcept.Fp000, CashClosing.CashConcept.Fp099, True, 2, Entradas(16))
            ' Slot 16 collects the same 0-99 range plus 203-204 and 108, but passes 2 as the
            ' fourth argument instead of 1.
            blArq.SumarRangoFormasPago(Turno, CashClosing.CashConcept.Fp203, CashClosing.CashConcept.Fp204, True, 2, Importe)
            Entradas(16) += Importe
            Importe = Decimal.Zero

            blArq.SumarRangoFormasPago(Turno, CashClosing.CashConcept.Fp108, CashClosing.CashConcept.Fp108, True, 2, Importe)
            Entradas(16) += Importe

            ' The refund total is stored negated, so refunds of 30 appear as -30 in the report
            ' row.
            Entradas(16) = -1 * Entradas(16)
            Entradas(16) = Entradas(16) 'Cuando las devoluciones son con crédito ??

            'Salidas 
            Entradas(17) = ParametroDec("DEPOSITO")

            ' All figures go into a single general row keyed 1 with the minimum date; the
            ' positional order of the arguments must match the table's column order.
            dtCaja.AddGeneral1Row(1, zSQL.FechaMinima, Entradas(1), Entradas(4), Entradas(7), Entradas(10), Entradas(11),
                       Entradas(12), Entradas(13), Entradas(14), Entradas(15), Entradas(16),
                       aNumeracion(1), aNumeracion(2), aNumeracion(3), aNumeracion(4), aNumeracion(5), aNumeracion(6),
                       Entradas(17), aNumeracion(7), aNumeracion(8), Entradas(19), Entradas(18), "", "", "", "", "", "", "", "", "", Entradas(20),
                       0, 0, 0, 0)

            Dim aTipo() As Decimal = Nothing
            Dim aDescripcion() As String = Nothing
            Dim aImportes As Decimal() = Nothing

            Dim i As Integer = 0

            ' Fills three parallel arrays indexed by position; the loop below reads positions 1 to
            ' 99 and ignores position 0.
            blArq.LeerDesgloseCaja(Turno, aTipo, aDescripcion, aImportes)

            Salidas = 0
            Dim HayTalon As Boolean = False
            ' Indices 1 to 99 are read, so LeerDesgloseCaja must return arrays of at least 100
            ' elements; index 0 is ignored.
            For i = 1 To 99

                ' Only positions with a positive type produce a breakdown row, and each such
                ' amount is added to the expected outflow total in Salidas.
                If aTipo(i) > 0 Then
                    If aTipo(i) = 1 Then
                        'esta es la q lanza el deposito al arqueo
                        HayTalon = True
                        ' Type 1 is the line that carries the deposit, so the deposit parameter is
                        ' added to it; an amount of 50 with a deposit of 20 becomes 70.
                        aImportes(i) += Entradas(17)
                    End If

                    Salidas += aImportes(i)
                    dtDesgloseCaja.AddFpRow(i, zSQL.FechaMinima, aImportes(i), 0, 0, 0, 0, 0, aDescripcion(i), "", "", 0)
                End If
            Next

            ' When no type 1 line exists, position 1 is filled with a translated description and
            ' the deposit alone, so the deposit still appears in the breakdown and in the
            ' discrepancy loop below.
            If Not HayTalon Then
                aTipo(1) = 1
                aDescripcion(1) = Traducs.Traducs.Traduc(6762)
                aImportes(1) = Entradas(17)
                Salidas += aImportes(1)
                dtDesgloseCaja.AddFpRow(i, zSQL.FechaMinima, aImportes(1), 0, 0, 0, 0, 0, aDescripcion(1), "", "", 0)
            End If

            ' These arrays are indexed directly by payment-form code, so counted lines must use
            ' codes from 1 to 99.
            Dim aCantidad(99) As Decimal
            Dim aImportesCaja(99) As Decimal
            Dim aDescCaja(99) As String

            Dim Numero As Integer = 0
            'Arqueo Caja
            For Each drArq As CapaDatos.DsCaja.Caja_LineasArqueoRow In blArq.Lin(4).Select("", "Linea")
                ' Only lines of the requested shift with a non-zero payment form count. Lines are
                ' taken in Linea order; a later line with the same payment form overwrites that
                ' slot in the arrays but still adds its own Arqueo row.
                If drArq.Turno = Turno AndAlso Not drArq.FormaPago = 0 Then
                    aCantidad(CInt(drArq.FormaPago)) = drArq.FormaPago
                    aImportesCaja(CInt(drArq.FormaPago)) = drArq.Importe
                    'la que lee son solo los tipos <100
                    Dim Descripcion As String = PaymentFormNames.FindPaymentMethod(drArq.FormaPago)
                    aDescCaja(CInt(drArq.FormaPago)) = Descripcion
                    Numero += 1
                    dtArqueo.AddIvaRow(Numero, zSQL.FechaMinima, drArq.Importe, 0, 0, CInt(drArq.FormaPago), 0, 0, Descripcion, "", "", 0)
                End If
            Next

            'Descuadre
            Dim ok As Boolean = False
            Dim Desc As String = ""

            For i = 1 To 99

                ok = False
                ' A discrepancy row is written for each position that has either an expected type
                ' or a counted line, and the description comes from the expected line when one
                ' exists.
                If aTipo(i) > 0 Or aCantidad(i) > 0 Then
                    ok = True
                End If

                If ok Then
                    If aTipo(i) > 0 Then
                        'informamos del tipo definido en el parametro
                        Desc = aDescripcion(i)
                    Else
                        'informamos de la forma de pago
                        Desc = aDescCaja(i)
                    End If

                    ' Salidas is reused to hold the difference of counted minus expected, so
                    ' counted 100 against expected 70 gives 30, and expected 70 with nothing
                    ' counted gives -70.
                    Salidas = aImportesCaja(i) - aImportes(i)
                    dtDescuadre.AddDeparPlusRow(i, zSQL.FechaMinima, Salidas, 0, 0, 0, 0, 0, Desc, "", "", 0)
                End If
            Next

            'VEO SI VA CON 2 SERIES EL ARQUEO 
            'leemos la serie por si va con codigo de NUMERACIÓN
            If CBool(ParametroSQL("HayQueNumerarDos")) Then
                Dim SerieArq As Decimal

                ' Uses the FECHA, TERMINAL and TURNO values stored at the start to ask for this
                ' count's own number under the second numbering scheme.
                SerieArq = ShiftCalculator.ObtenerNumeracion(ShiftCalculator.NumberingKind.ArqueoCaja, ParametroDec("TERMINAL"), ParametroDate("FECHA"), ParametroDec("TURNO"))

                ' The number and its translated label are set only when a positive number is
                ' returned; otherwise neither parameter is assigned here.
                If SerieArq > 0 Then
                    AsignarParametro("Numeracion", SerieArq, True)
                    AsignarParametro("DescNumeracion", Traducs.Traducs.Traduc(10797), False)


                End If
            End If

            ' Binding happens last, after all four tables are complete, under the same sublisting
            ' names used on the early-exit path.
            EnlazarListado(dtCaja)
            EnlazarSublistado("DesgloseCaja", dtDesgloseCaja)
            EnlazarSublistado("Arqueo", dtArqueo)
            EnlazarSublistado("Descuadre", dtDescuadre)
        End Sub


    End Class

End Class
