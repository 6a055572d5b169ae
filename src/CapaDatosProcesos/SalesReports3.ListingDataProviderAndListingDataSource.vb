' Builds a closed-document sales listing grouped by terminal: one class fills the data and another
' prints it as fixed-width text. ListingDataSource reads type-4 document headers filtered by
' terminal range, locals or groups and by date. It records each document's first payment method,
' then collects per-terminal tax-rate and payment-method summaries into TablaResumenIva and
' TablaResumenFp. ListingDataProvider walks tables of those same names terminal by terminal,
' printing detail lines, totals, the tax breakdown and the payment breakdown. The printer depends
' on header rows arriving ordered by terminal, date and number, and on summary rows carrying their
' terminal code.
Imports CapaUtil
Imports CapaDatos
Imports Traducs.Traducs

Partial Public Class SalesReports3

#Region "DocumentosCerrados"
    ''' <summary>
    ''' Text renderer for the listing: prints one section per terminal from the header table and the
    ''' two summary tables.
    ''' </summary>
    Public Class ListingDataProvider
        Inherits ParameterListing

        ''' <summary>
        ''' Everything goes out line by line through Img.EscribirTexto. Column positions come from
        ''' fixed widths and padding in the literals, so changing any width shifts the whole layout.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal Vt As zClsListado.VarTrabajo, ByVal Lst As PrintSettings, ByVal Img As zClsImpresionGeneral)

            Dim Dt As DsInformesPuente.DtDocCabe1Row
            Dim Margen As String
            Dim Salida_Detalle As String
            Dim Fecha As DateTime
            Dim Array_Terminal() As Decimal
            Dim iterminal As Integer

            Dim Nombre_Terminal As String
            Dim Num_Documento As String
            Dim Base As String
            Dim Iva As String
            Dim Total_IVA As String
            Dim Num_Impresiones As String
            Dim Forma_Pago As String
            Dim Contador_Pagina As Integer = 0
            Dim Imprimir_Numero_Documento As Boolean = False
            Dim Numerador As String = ""
            Dim Texto_Numerador As String

            ' When numbering is requested, each terminal section later asks
            ' TerminalMaintenanceValidator for its own listing number.
            If ParametroSQL("HayQueNumerar") Then
                Imprimir_Numero_Documento = True
            End If


            ' Genero el Trabajo
            Vt.Ancho = Lst.Impresora.Ancho_Caracteres
            ' Enforces a minimum line width of 56 characters so the fixed-width columns below
            ' always fit; the separator line is built at that final width.
            If Vt.Ancho < 56 Then Vt.Ancho = 56
            Vt.Ralla = New String("-"c, Vt.Ancho)

            ' The centred company block (name, address, town, tax id) is printed once at the top,
            ' and only when a company name parameter is present.
            If Me.Parametro("ParamNombreEmp") <> "" Then
                Margen = zFormatStr.sString(Me.Parametro("ParamNombreEmp"), Vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Img.EscribirTexto(Margen)
                Margen = zFormatStr.sString(Me.Parametro("ParamDireccionEmp"), Vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Img.EscribirTexto(Margen)
                Margen = zFormatStr.sString(Me.Parametro("ParamPoblacionEmp"), Vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Img.EscribirTexto(Margen)
                Margen = zFormatStr.sString(Me.Parametro("ParamNifEmp"), Vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Img.EscribirTexto(Margen)
                Img.EscribirTexto(" ")
            End If

            ' ===========================================================================
            ' BUSCAMOS TODAS LAS TERMINALES AFECTADAS
            ' METEMOS TODAS EN UN ARRAY
            ' ===========================================================================

            Dim Contador_Terminales As Integer = -1
            ' Collects each distinct terminal once. This works because the header rows are sorted
            ' by Terminal, so a change from the previous value marks a new terminal. If the table
            ' is empty the counter stays at -1 and the per-terminal loop below never runs.
            Dim Terminal_Anterior As Decimal = -1

            ' The array grows by one slot per new terminal; the first one uses a plain ReDim
            ' because the array is still unallocated.
            For Each Dt In Me.TablaCabeceras
                If Dt.Terminal <> Terminal_Anterior Then
                    Terminal_Anterior = Dt.Terminal
                    Contador_Terminales = Contador_Terminales + 1

                    If Contador_Terminales = 0 Then
                        ReDim Array_Terminal(0)
                    Else
                        ReDim Preserve Array_Terminal(Contador_Terminales)
                    End If

                    Array_Terminal(Contador_Terminales) = Terminal_Anterior
                End If
            Next Dt

            ' Each iteration prints a complete self-contained section for one terminal: header,
            ' detail lines, totals, tax summary and payment summary.
            For iterminal = 0 To Contador_Terminales

                ' Registros totales
                Dim BaseTotal, IvaTotal, Total As Decimal
                BaseTotal = 0
                IvaTotal = 0
                Total = 0
                ' Resetting the date per terminal makes the first document of every section print
                ' its date line, even when it shares the date of the previous terminal's last
                ' document.
                Fecha = Nothing

                ' CADA HOJA TIENE UNA TERMINAL
                ' SACAMOS EL DETALLE
                Img.EscribirTexto(Me.TituloListado)
                Img.EscribirTexto(Traduc(6511) & " : " & CDate(Me.Parametro("FechaInicial")))
                Img.EscribirTexto(Traduc(5890) & "   : " & CDate(Me.Parametro("FechaFinal")))
                Img.EscribirTexto(Traduc(5891) & Me.Parametro("Turno").ToString)
                Img.EscribirTexto(Traduc(4270) & Array_Terminal(iterminal))
                ' The terminal's description is printed under its code, and the same variable is
                ' later reused as a buffer for section headings.
                Nombre_Terminal = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(Array_Terminal(iterminal))
                Img.EscribirTexto(Nombre_Terminal)
                If MostrarHoraImpresion Then
                    Img.EscribirTexto(Traduc(5896) & DateTime.Now.ToLongTimeString)
                End If


                ' NUMERACION
                If Imprimir_Numero_Documento = True Then
                    ' The number comes from a per-terminal lookup, so every terminal section shows
                    ' its own number rather than a running page count.
                    Contador_Pagina = TerminalMaintenanceValidator.ObtenerNumeroListado(Array_Terminal(iterminal))
                    Img.EscribirTexto(Traduc(5897) & Contador_Pagina)
                End If

                '==========================================================================================

                Img.EscribirTexto(Vt.Ralla)
                Img.EscribirTexto(Traduc(5032) & "                " & Traduc(4068) & "   " & NombreImpuesto & "     " & Traduc(3777) & " R " & Traduc(4189))
                Img.EscribirTexto(Vt.Ralla)
                ' Las Cabe1 ya nos vienen ordenadas por terminal, fecha y numero
                For Each Dt In Me.TablaCabeceras
                    ' Each pass scans the whole header table and keeps only rows of the current
                    ' terminal, so the cost grows with terminals times documents.
                    If Dt.Terminal = Array_Terminal(iterminal) Then

                        ' Escribimos la fecha
                        If Dt.Fecha <> Fecha Then
                            ' A date line appears only when the date changes. This relies on rows
                            ' within a terminal being ordered by date.
                            Img.EscribirTexto(Traduc(6068) & Dt.Fecha)
                            Fecha = Dt.Fecha
                        End If

                        ' Sumamos base + iva
                        Dim BaseCalculo As Decimal = Dt.Base1 + Dt.Base2 + Dt.Base3 + Dt.Base4 + Dt.Base5
                        Dim IvaCalculo As Decimal = Dt.Importe_IVA1 + Dt.Importe_IVA2 + Dt.Importe_IVA3 + Dt.Importe_IVA4 + Dt.Importe_IVA5
                        ' The total is rebuilt from the five base and five tax slots rather than
                        ' read from Total_Documento. For example, bases 10 and 5 with taxes 2.10
                        ' and 0.50 give 15.00 base, 2.60 tax and 17.60 total.
                        Dim TotalCalculo As Decimal = BaseCalculo + IvaCalculo

                        ' Widths are 18 for the document number, 7 for base, 6 for tax, 9 for
                        ' total, 1 for print count and 2 for the first payment method code,
                        ' matching the column heading printed above.
                        Num_Documento = zFormatStr.sString(Dt.Numero_Documento, 18, zFormatStr.TipoAlineado.Izquierda)
                        Base = zFormatStr.sDecimal(BaseCalculo, 6, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                        Iva = zFormatStr.sDecimal(IvaCalculo, 6, 2, True, False, 6, zFormatStr.TipoAlineado.Derecha)
                        Total_IVA = zFormatStr.sDecimal(TotalCalculo, 6, 2, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                        Num_Impresiones = zFormatStr.sDecimal(Dt.Num_Impresiones, 0, 0, True, False, 1, zFormatStr.TipoAlineado.Derecha)
                        Forma_Pago = zFormatStr.sDecimal(Dt.Primera_FormaPago, 0, 0, True, False, 2, zFormatStr.TipoAlineado.Derecha)

                        Salida_Detalle = Num_Documento & " " & Base & " " & Iva & " " & Total_IVA & " " & Num_Impresiones & " " & Forma_Pago
                        Img.EscribirTexto(Salida_Detalle)

                        ' Parciales
                        BaseTotal = BaseTotal + BaseCalculo
                        ' These running sums cover only the current terminal, because they are
                        ' zeroed at the top of the loop.
                        IvaTotal = IvaTotal + IvaCalculo
                        Total = Total + TotalCalculo

                    End If
                Next Dt

                Img.EscribirTexto(Vt.Ralla)

                ' Total
                Num_Documento = zFormatStr.sDecimal(BaseTotal, 6, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                Base = zFormatStr.sDecimal(IvaTotal, 6, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                Iva = zFormatStr.sDecimal(Total, 6, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)

                Salida_Detalle = Traduc(3777) & Num_Documento & " " & Base & " " & Iva

                Img.EscribirTexto(Salida_Detalle)
                Img.EscribirTexto(Vt.Ralla)

                ' CABECERA IVA
                Nombre_Terminal = zFormatStr.sString(Traduc(6121) & NombreImpuesto, Vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Img.EscribirTexto(Nombre_Terminal)
                Img.EscribirTexto(" ")
                Nombre_Terminal = "% " & AbreviaturaImpuesto & "       " & Traduc(4068) & "      " & Traduc(6122) & " " & NombreImpuesto
                Img.EscribirTexto(Nombre_Terminal)

                ' Prints one line per tax-summary row of this terminal: Numerico1 as the rate,
                ' Numerico2 as the base and Numerico3 as the tax amount.
                For Each DtIva In Me.TablaResumenIva
                    If DtIva.Terminal = Array_Terminal(iterminal) Then
                        Num_Documento = zFormatStr.sDecimal(DtIva.Numerico1, 5, 2, True, False, 5, zFormatStr.TipoAlineado.Izquierda)
                        Base = zFormatStr.sDecimal(DtIva.Numerico2, 6, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                        Iva = zFormatStr.sDecimal(DtIva.Numerico3, 6, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                        Salida_Detalle = Num_Documento & "    " & Base & "     " & Iva
                        Img.EscribirTexto(Salida_Detalle)
                    End If
                Next DtIva

                Img.EscribirTexto(Vt.Ralla)

                ' CABECERA FORMAS DE PAGO
                Nombre_Terminal = zFormatStr.sString(Traduc(6125), Vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Img.EscribirTexto(Nombre_Terminal)
                Img.EscribirTexto(" ")
                Nombre_Terminal = Traduc(5251) & "           " & Traduc(6126) & "    " & Traduc(3370)
                Img.EscribirTexto(Nombre_Terminal)

                Dim NFp As Decimal
                Dim ImpFp As Decimal
                NFp = 0
                ImpFp = 0
                ' Prints one line per payment-summary row of this terminal, showing code,
                ' description (Cadena1), count (NumericoInt1) and amount (Numerico2), and sums
                ' count and amount for the TOTAL line.
                For Each DtFp In Me.TablaResumenFp
                    If DtFp.Terminal = Array_Terminal(iterminal) Then
                        Numerador = zFormatStr.sDecimal(DtFp.Numerico1, 0, 0, True, False, 2, zFormatStr.TipoAlineado.Izquierda)
                        Num_Documento = zFormatStr.sString(DtFp.Cadena1, 20, zFormatStr.TipoAlineado.Izquierda)
                        Total_IVA = zFormatStr.sDecimal(DtFp.NumericoInt1, 0, 0, True, False, 4, zFormatStr.TipoAlineado.Derecha)
                        Forma_Pago = zFormatStr.sDecimal(DtFp.Numerico2, 6, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)

                        Salida_Detalle = Numerador & " " & Num_Documento & " " & Total_IVA & " " & Forma_Pago
                        Img.EscribirTexto(Salida_Detalle)
                        NFp = NFp + DtFp.NumericoInt1
                        ImpFp = ImpFp + DtFp.Numerico2
                    End If
                Next DtFp

                ' TOTAL FORMA DE PAGO
                Img.EscribirTexto(" ")
                ' The total line pads with 17 spaces so the count and amount fall under the
                ' per-method columns above.
                Numerador = zFormatStr.sDecimal(NFp, 0, 0, True, False, 4, zFormatStr.TipoAlineado.Derecha)
                Texto_Numerador = zFormatStr.sDecimal(ImpFp, 6, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                Img.EscribirTexto("TOTAL " & Space(17) & " " & Numerador & " " & Texto_Numerador)


                Img.EscribirTexto(Vt.Ralla)

                Img.EscribirTexto(" ")
            Next iterminal


            ' A centred closing text is written once, after all terminal sections.
            Nombre_Terminal = zFormatStr.sString(Traduc(5900), Vt.Ancho, zFormatStr.TipoAlineado.Centro)
            Img.EscribirTexto(Nombre_Terminal)
        End Sub
    End Class

    ''' <summary>
    ''' Data builder for the listing: loads headers and payment lines, then fills the tax and
    ''' payment summary tables per terminal and binds everything for printing.
    ''' </summary>
    Public Class ListingDataSource
        Inherits ParameterListing


        ''' <summary>
        ''' The filter string depends on OpcionListar. ParametroSQL returns values already quoted
        ''' for SQL, which is why the comparisons include the single quotes. If none of the three
        ''' options matches, the filter stays empty.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            Dim Dt As DsInformesPuente.DtDocCabe1Row
            Dim DtTabla As DsFormasDePago.FormasDePagoDataTable = New DsFormasDePago.FormasDePagoDataTable
            Dim DtTerminal As DsTerminales.TerminalesDataTable = New DsTerminales.TerminalesDataTable
            Dim dtFpNuevo As DsInformesPuente.DtFormasPagoNuevoDataTable = New DsInformesPuente.DtFormasPagoNuevoDataTable

            Dim fRowFP As DsInformesPuente.DtFormasPagoNuevoRow

            Dim Linea_Iva As Integer

            Dim Filtro As String = ""
            ' 'T' selects a plain terminal range; 'L' and 'G' ask helpers for a terminal condition
            ' built from locals or groups.
            If ParametroSQL("OpcionListar") = "'T'" Then
                Filtro = "Tipo = 4 AND Terminal >= " & Me.ParametroSQL("TerminalInicial") & " AND Terminal <= " & Me.ParametroSQL("TerminalFinal") & " AND Fecha >= " & Me.ParametroSQL("FechaInicial") & " AND Fecha <= " & Me.ParametroSQL("FechaFinal")
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                Dim FiltroLocales As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(Me.ParametroDec("TerminalInicial"), Me.ParametroDec("TerminalFinal"), "")

                ' A helper that finds no terminals returns empty parentheses. Replacing them with
                ' a real condition keeps the concatenated WHERE text valid instead of producing
                ' "AND()AND".
                If FiltroLocales.Trim = "()" Then
                    FiltroLocales = " (Terminal = 0) "
                End If
                Filtro = "Tipo = 4 AND" & FiltroLocales & "AND Fecha >= " & Me.ParametroSQL("FechaInicial") & " AND Fecha <= " & Me.ParametroSQL("FechaFinal")
            End If

            If ParametroSQL("OpcionListar") = "'G'" Then
                Dim FiltroGrupo As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(Me.ParametroDec("TerminalInicial"), Me.ParametroDec("TerminalFinal"), "")

                If FiltroGrupo.Trim = "()" Then
                    FiltroGrupo = " (Terminal = 0) "
                End If
                Filtro = "Tipo = 4 AND" & FiltroGrupo & "AND Fecha >= " & Me.ParametroSQL("FechaInicial") & " AND Fecha <= " & Me.ParametroSQL("FechaFinal")
            End If

            ' Headers are loaded ordered by Terminal, Fecha, Numero. Both the terminal-break logic
            ' below and the print routine depend on this order. Primera_FormaPago is not among the
            ' loaded columns; it is filled in afterwards.
            Me.Ta.FillMasivo(Me.TablaCabeceras, "Serie,Numero,Numero_Documento,Mesa,Terminal,Num_Impresiones,Propina,Base1,Base2,Base3,Base4,Base5,IVA1,IVA2,IVA3,IVA4,IVA5,Importe_IVA1,Importe_IVA2,Importe_IVA3,Importe_IVA4,Importe_IVA5,Total_Documento,Fecha,Comensales", "Documentos_Cabecera", Filtro, "Terminal,Fecha,Numero", False, True, "")

            ' Formas de pago
            Me.Ta.FillMasivo(DtTabla, "*", "FormasDePago", "", "", False, True, "")
            ' Payment lines are fetched with the same filter string, so they cover the same set of
            ' documents as the headers.
            dtFpNuevo = DocumentoVenta.Obtener_Filas_FormasPago_Nuevo(Filtro)


            ' Per-terminal tax accumulators with 100 slots. Each used slot holds one distinct tax
            ' rate together with its summed base and summed tax amount.
            Dim GrupoIvaFp(99) As Decimal
            Dim GrupoBaseFp(99) As Decimal
            Dim GrupoImporteIvaFp(99) As Decimal
            Linea_Iva = 0

            ' Per-terminal payment accumulators indexed directly by payment method code. Codes
            ' must therefore lie between 0 and 99, or the assignment fails with an index error.
            Dim FpPrimraFp(99) As Decimal
            Dim FpDescipcion(99) As String
            Dim FpNumero(99) As Integer

            Dim BaseResumen128(99) As Decimal

            ' IvaGrande sums Total_Documento and Fp sums payment amounts for the current terminal;
            ' any difference becomes the remainder row.
            Dim IvaGrande As Decimal = 0
            Dim Fp As Decimal = 0
            Dim TotaBaseIvaFp As Decimal = 0
            Dim DescripcionFp As String = ""


            Dim rowComp As DsInformesPuente.DtDocCabe1Row

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ' PASAMOS A CADA DOCUMENTO SU PRIMERA FORMA DE PAGO
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            For Each rowComp In Me.TablaCabeceras.Select
                Dim Encontrada As Boolean = False

                ' Serie is quoted through zSQL.Cadena because it is compared as text in the
                ' DataTable filter, while Numero is inserted as a number.
                Dim filter As String = String.Format("(Serie = {0}) AND (Numero = {1} AND (Linea=1))", zSQL.Cadena(rowComp.Serie), rowComp.Numero)
                Dim FilaFp = dtFpNuevo.Select(filter)
                For Each fRowFP In FilaFp
                    rowComp.Primera_FormaPago = fRowFP.Forma_Pago
                    Encontrada = True
                Next

                If Encontrada = False Then
                    rowComp.Primera_FormaPago = 0
                End If
            Next

            ' Commits the in-memory Primera_FormaPago assignments, so the table carries no pending
            ' modifications when it is bound to the listing.
            Me.TablaCabeceras.AcceptChanges()


            ' Recorremos los documentos - cabecera
            Dim iTerminal As Decimal = 0

            ' iTerminal holds the previous row's terminal. Starting at 0 means the first row never
            ' triggers a flush, and a change of terminal flushes the totals gathered for the
            ' previous one.
            For Each Dt In Me.TablaCabeceras.Rows

                ' AL CAMBIAR DE TERMINAL PASAMOS LOS TOTALES DE LA TERMINAL ANTERIOR
                If iTerminal <> 0 And Dt.Terminal <> iTerminal Then

                    ' Only slots with a nonzero base become tax-summary rows, each tagged with the
                    ' terminal that just ended.
                    For ibase = 0 To 99
                        If GrupoBaseFp(ibase) <> 0 Then
                            Me.TablaResumenIva.AddIvaRow(ibase, zSQL.FechaMinima(), GrupoIvaFp(ibase), GrupoBaseFp(ibase), GrupoImporteIvaFp(ibase), 0, 0, 0, NombreImpuesto, " ", " ", iTerminal)
                        End If
                    Next

                    ' Clearing all 100 slots keeps one terminal's rates and amounts from leaking
                    ' into the next terminal.
                    For iLimpia = 0 To 99
                        GrupoIvaFp(iLimpia) = 0
                        GrupoBaseFp(iLimpia) = 0
                        GrupoImporteIvaFp(iLimpia) = 0
                    Next

                    '----------------------------------------
                    ' Pasamos el TOTAL de las formas de pagos
                    '----------------------------------------
                    Dim DtBuscaFp As DsInformesPuente.DtFormasPagoNuevoRow

                    ' Primer bucle es para registrar las formasdepago

                    For Each DtBuscaFp In dtFpNuevo.Select("Terminal =" & iTerminal)
                        ' Every payment line of the ended terminal adds to its method's slot: the
                        ' code itself (used later as the "present" flag), the description, a count
                        ' and the summed amount.
                        FpPrimraFp(DtBuscaFp.Forma_Pago) = DtBuscaFp.Forma_Pago


                        DescripcionFp = ""
                        ' Cargamos la descripción de la forma de pago

                        For Each fpPosicion As DsFormasDePago.FormasDePagoRow In DtTabla.Select("Codigo = '" & DtBuscaFp.Forma_Pago & "'")
                            DescripcionFp = fpPosicion.Descripcion
                        Next

                        FpDescipcion(DtBuscaFp.Forma_Pago) = DescripcionFp
                        ' For example, two cash lines of 20 and 30 leave count 2 and amount 50 in
                        ' that code's slot, and add 50 to Fp.
                        FpNumero(DtBuscaFp.Forma_Pago) += 1
                        BaseResumen128(DtBuscaFp.Forma_Pago) += DtBuscaFp.Importe_Pago
                        Fp += DtBuscaFp.Importe_Pago

                    Next


                    ' Emits one row per payment method code found, from 1 to 99. Code 0 is counted
                    ' in Fp but never gets its own row.
                    For iFp = 1 To 99

                        If FpPrimraFp(iFp) <= 0 Then Continue For

                        Me.TablaResumenFp.AddFpRow(iFp, zSQL.FechaMinima(), FpPrimraFp(iFp), BaseResumen128(iFp), 0, FpNumero(iFp), 0, 0, FpDescipcion(iFp), " ", " ", iTerminal)
                    Next iFp

                    ' Pasamos Resto
                    If Fp <> IvaGrande Then
                        ' Whatever document total was not covered by payment lines goes into a row
                        ' with code 100. For example, documents totalling 150 with 140 of payments
                        ' give a row of 10; overpayment gives a negative amount.
                        TotaBaseIvaFp = IvaGrande - Fp
                        Me.TablaResumenFp.AddFpRow(100, zSQL.FechaMinima(), 0, TotaBaseIvaFp, 0, 0, 0, 0, Traduc(5889), " ", " ", iTerminal)
                    End If

                    ' Totals and slots are cleared here because the payment accumulators are
                    ' shared across terminals.
                    IvaGrande = 0
                    Fp = 0

                    For IFp As Integer = 1 To 99
                        FpPrimraFp(IFp) = 0
                        FpDescipcion(IFp) = ""
                        FpNumero(IFp) = 0
                        BaseResumen128(IFp) = 0
                    Next IFp

                End If


                ' Finds the slot for this rate. It stops at the first slot whose rate equals IVA1;
                ' otherwise it ends one past the last slot with a nonzero base. For example, with
                ' slots holding 21 and 10, rate 4 lands in slot 2. An unused slot has rate 0, so a
                ' 0% rate matches the first unused slot.
                If Dt.Base1 <> 0 Then
                    Linea_Iva = 0
                    For iIva As Integer = 0 To 99
                        If GrupoIvaFp(iIva) = Dt.IVA1 Then
                            Linea_Iva = iIva
                            Exit For
                        Else
                            If GrupoBaseFp(iIva) <> 0 Then
                                Linea_Iva = iIva + 1
                            End If
                        End If
                    Next

                    ' The rate is written on every hit, and base and tax are added, so repeated
                    ' rates accumulate in one slot.
                    GrupoIvaFp(Linea_Iva) = Dt.IVA1
                    GrupoBaseFp(Linea_Iva) += Dt.Base1
                    GrupoImporteIvaFp(Linea_Iva) += Dt.Importe_IVA1

                End If

                ' The same slot search repeats for each of the remaining four base/rate pairs; a
                ' pair with zero base is skipped entirely.
                If Dt.Base2 <> 0 Then
                    Linea_Iva = 0
                    For iIva As Integer = 0 To 99
                        If GrupoIvaFp(iIva) = Dt.IVA2 Then
                            Linea_Iva = iIva
                            Exit For
                        Else
                            If GrupoBaseFp(iIva) <> 0 Then
                                Linea_Iva = iIva + 1

                            End If
                        End If
                    Next

                    GrupoIvaFp(Linea_Iva) = Dt.IVA2
                    GrupoBaseFp(Linea_Iva) += Dt.Base2
                    GrupoImporteIvaFp(Linea_Iva) += Dt.Importe_IVA2
                End If

                If Dt.Base3 <> 0 Then
                    Linea_Iva = 0
                    For iIva As Integer = 0 To 99
                        If GrupoIvaFp(iIva) = Dt.IVA3 Then
                            Linea_Iva = iIva
                            Exit For
                        Else
                            If GrupoBaseFp(iIva) <> 0 Then
                                Linea_Iva = iIva + 1
                            End If

                        End If
                    Next

                    GrupoIvaFp(Linea_Iva) = Dt.IVA3
                    GrupoBaseFp(Linea_Iva) += Dt.Base3
                    GrupoImporteIvaFp(Linea_Iva) += Dt.Importe_IVA3
                End If

                If Dt.Base4 <> 0 Then
                    Linea_Iva = 0
                    For iIva As Integer = 0 To 99
                        If GrupoIvaFp(iIva) = Dt.IVA4 Then
                            Linea_Iva = iIva
                            Exit For
                        Else
                            If GrupoBaseFp(iIva) <> 0 Then
                                Linea_Iva = iIva + 1
                            End If

                        End If
                    Next

                    GrupoIvaFp(Linea_Iva) = Dt.IVA4
                    GrupoBaseFp(Linea_Iva) += Dt.Base4
                    GrupoImporteIvaFp(Linea_Iva) += Dt.Importe_IVA4
                End If

                If Dt.Base5 <> 0 Then
                    Linea_Iva = 0
                    For iIva As Integer = 0 To 99
                        If GrupoIvaFp(iIva) = Dt.IVA5 Then
                            Linea_Iva = iIva
                            Exit For
                        Else
                            If GrupoBaseFp(iIva) <> 0 Then
                                Linea_Iva = iIva + 1
                            End If

                        End If
                    Next

                    GrupoIvaFp(Linea_Iva) = Dt.IVA5
                    GrupoBaseFp(Linea_Iva) += Dt.Base5
                    GrupoImporteIvaFp(Linea_Iva) += Dt.Importe_IVA5
                End If

                ' Cargamos Total Iva Grande
                IvaGrande += Dt.Total_Documento

                ' Terminal del documento actual
                iTerminal = Dt.Terminal

            Next Dt

            ' After the loop, the last terminal has not been flushed by a terminal change, so its
            ' tax slots are written here with the final iTerminal.
            For IBase = 0 To 99
                If GrupoBaseFp(IBase) <> 0 Then
                    Me.TablaResumenIva.AddIvaRow(IBase, zSQL.FechaMinima(), GrupoIvaFp(IBase), GrupoBaseFp(IBase), GrupoImporteIvaFp(IBase), 0, 0, 0, NombreImpuesto, " ", " ", iTerminal)
                End If
            Next


            '----------------------------------------
            ' Pasamos el TOTAL de las formas de pagos
            '----------------------------------------
            Dim DtBuscaFpNuevo As DsInformesPuente.DtFormasPagoNuevoRow

            ' Primer bucle es para registrar las formasdepago
            For Each DtBuscaFpNuevo In dtFpNuevo.Select("Terminal =" & iTerminal)
                ' Repeats the payment aggregation for the last terminal. This relies on the arrays
                ' and Fp having been cleared at the previous flush.
                FpPrimraFp(DtBuscaFpNuevo.Forma_Pago) = DtBuscaFpNuevo.Forma_Pago

                DescripcionFp = ""
                ' Cargamos la descripción de la forma de pago

                For Each fpPosicion As DsFormasDePago.FormasDePagoRow In DtTabla.Select("Codigo = '" & DtBuscaFpNuevo.Forma_Pago & "'")
                    DescripcionFp = fpPosicion.Descripcion
                Next

                FpDescipcion(DtBuscaFpNuevo.Forma_Pago) = DescripcionFp
                FpNumero(DtBuscaFpNuevo.Forma_Pago) += 1
                BaseResumen128(DtBuscaFpNuevo.Forma_Pago) += DtBuscaFpNuevo.Importe_Pago
                Fp += DtBuscaFpNuevo.Importe_Pago
            Next

            ' As in the flush above, only codes 1 to 99 that received payments produce rows.
            For iFp = 1 To 99
                If FpPrimraFp(iFp) <= 0 Then Continue For
                Me.TablaResumenFp.AddFpRow(iFp, zSQL.FechaMinima(), FpPrimraFp(iFp), BaseResumen128(iFp), 0, FpNumero(iFp), 0, 0, FpDescipcion(iFp), " ", " ", iTerminal)
            Next iFp

            ' Pasamos Resto
            If Fp <> IvaGrande Then
                ' The remainder row for the last terminal uses the same code 100 and description
                ' as in the per-terminal flush.
                TotaBaseIvaFp = IvaGrande - Fp
                Me.TablaResumenFp.AddFpRow(100, zSQL.FechaMinima(), 0, TotaBaseIvaFp, 0, 0, 0, 0, Traduc(5889), " ", " ", iTerminal)
            End If


            ' The terminals table is loaded without a filter and bound as a sublisting alongside
            ' the two summaries.
            Me.Ta.FillMasivo(DtTerminal, "*", "Terminales", "", "", False, True, "")

            ' Binds the headers as the main data and attaches the summaries under the names
            ' ResumenIva, ResumenFp and sTerminal, which the report layout refers to.
            Me.EnlazarListado(Me.TablaCabeceras)
            Me.EnlazarSublistado("ResumenIva", Me.TablaResumenIva)
            Me.EnlazarSublistado("ResumenFp", Me.TablaResumenFp)
            Me.EnlazarSublistado("sTerminal", DtTerminal)
        End Sub
    End Class


#End Region

End Class
