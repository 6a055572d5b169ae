' Two report classes for cash summaries, both driven by the inherited parameter set.
' CashReportPrinter writes a fixed-width text report: an optional company header, the date, shift
' and terminal filters, one column-aligned line per row of its GeneralDataTable, and the two
' column totals. CashRegisterListing queries cash lines and closing records with a WHERE clause
' built from the same parameters. It sums them per terminal and payment method, and per terminal
' for electronic money, then binds the main table and five named subreport tables. The report
' engine receives those bound tables.
Option Strict Off

Imports CapaUtil

Partial Public Class SalesReports3

    ''' <summary>
    ''' Prints the cash summary: optional company block, filter header, one line per row of TablaGeneral,
    ''' then the totals.
    ''' </summary>
    Public Class CashReportPrinter
        Inherits ParameterListing
        ''' <summary>
        ''' The rows are printed sorted by Cadena2. Only Numerico1 and Numerico2 are added into the
        ''' totals.
        ''' </summary>
        Private TablaGeneral As New DsInformes.GeneralDataTable

        Protected Overrides Sub ImprimirListado(ByVal VarTrabajo As CapaUtil.zClsListado.VarTrabajo, ByVal pKls As PrintSettings, impresion As CapaUtil.zClsImpresionGeneral)

            Dim iY As CapaDatosProcesos.DsInformes.GeneralRow
            Dim iCad1 As String
            Dim iCad2 As String
            Dim iCad3 As String
            Dim iCad4 As String
            Dim iCad5 As String


            Dim NTerminal As Integer = 0


            Dim heynumera As Boolean = False

            ' The numbering line further down is printed only when this parameter converts to
            ' True.
            If CBool(Me.ParametroSQL("HayQueNumerar")) Then
                heynumera = True
            End If

            With VarTrabajo

                ' The line width comes from the printer's character count, with a minimum of 56.
                ' The column layout below needs that minimum so the concept column still has 12
                ' characters.
                .Ancho = pKls.Impresora.Ancho_Caracteres
                If .Ancho < 56 Then .Ancho = 56
                .Ralla = New String("-"c, .Ancho)


                ' The four company lines are printed only when a company name is set, and each is
                ' centred across the full width. A blank address or tax-id line still prints as an
                ' empty centred line.
                If CStr(Me.Parametro("ParamNombreEmp")) <> "" Then

                    iCad1 = zFormatStr.sString(Me.Parametro("ParamNombreEmp"), .Ancho, zFormatStr.TipoAlineado.Centro)
                    impresion.EscribirTexto(iCad1)

                    iCad1 = zFormatStr.sString(Me.Parametro("ParamDireccionEmp"), .Ancho, zFormatStr.TipoAlineado.Centro)
                    impresion.EscribirTexto(iCad1)

                    iCad1 = zFormatStr.sString(Me.Parametro("ParamPoblacionEmp"), .Ancho, zFormatStr.TipoAlineado.Centro)
                    impresion.EscribirTexto(iCad1)

                    iCad1 = zFormatStr.sString(Me.Parametro("ParamNifEmp"), .Ancho, zFormatStr.TipoAlineado.Centro)
                    impresion.EscribirTexto(iCad1)


                    impresion.EscribirTexto(" ")


                End If

                impresion.EscribirTexto(Me.TituloListado)

                impresion.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CStr(CDate(Me.Parametro("FechaInicial"))))
                impresion.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CStr(CDate(Me.Parametro("FechaFinal"))))
                impresion.EscribirTexto(Traducs.Traducs.Traduc(5891) & Me.Parametro("Turno").ToString)
                ' ParametroSQL returns the value in its quoted SQL form, so it is compared against
                ' "'T'". The 'T', 'L' and 'G' modes print the same terminal start and end lines,
                ' each mode with its own captions.
                If Me.ParametroSQL("OpcionListar") = "'T'" Then
                    impresion.EscribirTexto(Traducs.Traducs.Traduc(5892) & CStr(Me.Parametro("TerminalInicial")))
                    impresion.EscribirTexto(Me.Parametro("DescTermIni"))
                    impresion.EscribirTexto(Traducs.Traducs.Traduc(5893) & CStr(Me.Parametro("TerminalFinal")))
                    impresion.EscribirTexto(Me.Parametro("DescTermFin"))

                End If


                If Me.ParametroSQL("OpcionListar") = "'L'" Then

                    impresion.EscribirTexto(Traducs.Traducs.Traduc(5894) & CStr(Me.Parametro("TerminalInicial")))
                    impresion.EscribirTexto(Me.Parametro("DescTermIni"))
                    impresion.EscribirTexto(Traducs.Traducs.Traduc(5895) & CStr(Me.Parametro("TerminalFinal")))
                    impresion.EscribirTexto(Me.Parametro("DescTermFin"))

                End If


                ' This branch reads the raw parameter, not the quoted form, so it compares against
                ' "G" without quotes.
                If CStr(Me.Parametro("OpcionListar")) = "G" Then

                    impresion.EscribirTexto(Traducs.Traducs.Traduc(13613) & CStr(Me.Parametro("TerminalInicial")))
                    impresion.EscribirTexto(Me.Parametro("DescTermIni"))
                    impresion.EscribirTexto(Traducs.Traducs.Traduc(13614) & CStr(Me.Parametro("TerminalFinal")))
                    impresion.EscribirTexto(Me.Parametro("DescTermFin"))

                End If

                If MostrarHoraImpresion Then

                    impresion.EscribirTexto(Traducs.Traducs.Traduc(5896) & Date.Now.ToLongTimeString)

                End If

                If heynumera = True Then
                    ' The number printed is looked up from the starting terminal only, even when a
                    ' range of terminals is being reported.
                    NTerminal = TerminalMaintenanceValidator.ObtenerNumeroListado(Parametro("TerminalInicial"))
                    impresion.EscribirTexto(Traducs.Traducs.Traduc(5897) & CStr(NTerminal))
                End If


                impresion.EscribirTexto(.Ralla)

                Dim lcadena As Integer

                ' The concept column gets whatever the fixed columns leave. There are four
                ' separators plus the widths 8, 8, 18 and 6, which add up to 44. For example, a
                ' width of 80 gives a 36-character concept column, so every detail line is exactly
                ' 80 characters.
                lcadena = .Ancho - 44

                Dim ccad As String = Traducs.Traducs.Traduc(5985) '"CONCEPTO"

                ' Padding and then cutting forces the heading to exactly lcadena characters, so
                ' the column captions that follow line up with the data columns.
                ccad = ccad.PadRight(lcadena, " ")
                ccad = ccad.Substring(0, lcadena)
                impresion.EscribirTexto(ccad & "    " & Traducs.Traducs.Traduc(3529).ToUpper & "   " & Traducs.Traducs.Traduc(6353) & " " & Traducs.Traducs.Traduc(4265) & "             " & Traducs.Traducs.Traduc(4500).ToUpper)

                impresion.EscribirTexto(.Ralla)

                Dim iTot1, iTot2 As Decimal

                iTot1 = 0
                iTot2 = 0

                ' An empty filter selects every row, and the rows are ordered by Cadena2, the same
                ' field shown in the 18-character column.
                For Each iY In TablaGeneral.Select("", "Cadena2")

                    iCad1 = zFormatStr.sString(iY.Cadena1, lcadena, zFormatStr.TipoAlineado.Izquierda)
                    ' Numerico1 is shown with 3 decimals and Numerico2 with 2, each right-aligned
                    ' in 8 characters. Numerico4 is shown as a whole number in 6 characters.
                    iCad2 = zFormatStr.sDecimal(iY.Numerico1, zFormatStr.TipoDecimales.Basico, 3, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                    iCad3 = zFormatStr.sDecimal(iY.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                    iCad4 = zFormatStr.sString(iY.Cadena2, 18, zFormatStr.TipoAlineado.Izquierda)
                    iCad5 = zFormatStr.sDecimal(iY.Numerico4, zFormatStr.TipoDecimales.Basico, 0, True, False, 6, zFormatStr.TipoAlineado.Derecha)

                    impresion.EscribirTexto(iCad1 & " " & iCad2 & " " & iCad3 & " " & iCad4 & " " & iCad5)

                    iTot1 = iTot1 + iY.Numerico1
                    iTot2 = iTot2 + iY.Numerico2


                Next

                impresion.EscribirTexto(.Ralla)

                iCad1 = zFormatStr.sString(Traducs.Traducs.Traduc(5986), 20, zFormatStr.TipoAlineado.Izquierda)
                ' The totals use an 11-character field instead of 8, so larger sums still fit.
                ' They keep the same decimals as their columns, 3 and 2.
                iCad2 = zFormatStr.sDecimal(iTot1, zFormatStr.TipoDecimales.Basico, 3, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                impresion.EscribirTexto(iCad1 & " " & iCad2)
                iCad1 = zFormatStr.sString(Traducs.Traducs.Traduc(5899), 20, zFormatStr.TipoAlineado.Izquierda)
                iCad2 = zFormatStr.sDecimal(iTot2, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                impresion.EscribirTexto(iCad1 & " " & iCad2)
                impresion.EscribirTexto(.Ralla)

                impresion.EscribirTexto(" ")

                iCad1 = zFormatStr.sString(Traducs.Traducs.Traduc(5900), .Ancho, zFormatStr.TipoAlineado.Centro)
                impresion.EscribirTexto(iCad1)

            End With

        End Sub

    End Class

    ''' <summary>
    ''' Collects the data for the cash register report. It must run before the report is rendered,
    ''' because it fills and binds every table the report reads.
    ''' </summary>
    Public Class CashRegisterListing
        Inherits ParameterListing
        ''' <summary>
        ''' Holds the cash lines. It is first loaded with only electronic-money lines, then cleared
        ''' and reloaded without them, and that second load becomes the main report data.
        ''' </summary>
        Private CajaLineas As New CapaDatos.DsCaja.Caja_LineasDataTable
        Private FormasPagoArqueo As New DsInformes.FpDataTable
        ''' <summary>
        ''' One row per terminal with a non-zero electronic-money outflow, bound as the "xEspecial"
        ''' subreport.
        ''' </summary>
        Private IngresosBancarios As New DsInformes.DeparPlusDataTable
        Private HayIngresosBancarios As Boolean
        ''' <summary>
        ''' Five rows per cash-closing record, one per shift slot, bound as the "xCabecera"
        ''' subreport.
        ''' </summary>
        Private TotalesGeneral1 As New DsInformes.General1DataTable

        Protected Overrides Sub GenerarDatos()

            Dim s_Caja_Lineas As CapaDatos.DsCaja.Caja_LineasRow

            Dim s_Terminales As New CapaDatos.DsTerminales.TerminalesDataTable

            HayIngresosBancarios = False
            Dim mWhere As String = ""
            Dim mWhereSubTer As String = ""


            ' In 'T' mode the filter is a terminal range plus a date range. A Turno value of 'T'
            ' means every shift, so the shift condition is added only for a specific shift.
            ' mWhereSubTer never carries the shift condition, and it is used for the closing
            ' records.
            If Me.ParametroSQL("OpcionListar") = "'T'" Then
                If Me.ParametroSQL("Turno") = "'T'" Then
                    mWhere = "Terminal >= " & Me.ParametroSQL("TerminalInicial") & " AND Terminal <= " & Me.ParametroSQL("TerminalFinal") & " AND Fecha >= " & Me.ParametroSQL("FechaInicial") & " AND Fecha <= " & Me.ParametroSQL("FechaFinal")
                Else
                    mWhere = "Terminal >= " & Me.ParametroSQL("TerminalInicial") & " AND Terminal <= " & Me.ParametroSQL("TerminalFinal") & " AND Fecha >= " & Me.ParametroSQL("FechaInicial") & " AND Fecha <= " & Me.ParametroSQL("FechaFinal") & " AND Turno = " & Me.ParametroSQL("Turno")
                End If
                mWhereSubTer = "Terminal >= " & Me.ParametroSQL("TerminalInicial") & " AND Terminal <= " & Me.ParametroSQL("TerminalFinal") & " AND Fecha >= " & Me.ParametroSQL("FechaInicial") & " AND Fecha <= " & Me.ParametroSQL("FechaFinal")
            End If

            If Me.ParametroSQL("OpcionListar") = "'L'" Then

                Dim For_Where As String
                ' In 'L' mode the terminal part of the filter comes from the local filter builder
                ' for the terminal range.
                For_Where = TerminalMaintenanceValidator.FiltroLocalesTerminales(CDec(Me.ParametroDec("TerminalInicial")), CDec(Me.ParametroDec("TerminalFinal")), "")

                ' An empty terminal list would leave "()" and make invalid SQL. It is replaced
                ' with a condition on terminal 0 so the query still runs.
                If For_Where.Trim = "()" Then For_Where = " (Terminal = 0) "

                If CStr(Me.ParametroSQL("Turno")) = "'T'" Then
                    mWhere = For_Where & "AND Fecha >= " & Me.ParametroSQL("FechaInicial") & " AND Fecha <= " & Me.ParametroSQL("FechaFinal")
                Else
                    mWhere = For_Where & "AND Fecha >= " & Me.ParametroSQL("FechaInicial") & " AND Fecha <= " & Me.ParametroSQL("FechaFinal") & " AND Turno = " & Me.ParametroSQL("Turno")
                End If
                mWhereSubTer = For_Where & "AND Fecha >= " & Me.ParametroSQL("FechaInicial") & " AND Fecha <= " & Me.ParametroSQL("FechaFinal")

            End If

            Dim strWhereTerminal As String

            If ParametroSQL("OpcionListar") = "'G'" Then
                ' In 'G' mode the terminal part comes from the terminal-group filter, using the
                ' same "()" replacement as in 'L' mode.
                strWhereTerminal = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(CDec(Me.ParametroDec("TerminalInicial")), CDec(Me.ParametroDec("TerminalFinal")), "")

                If strWhereTerminal.Trim = "()" Then strWhereTerminal = " (Terminal = 0) "

                If CStr(Me.ParametroSQL("Turno")) = "'T'" Then
                    mWhere = strWhereTerminal & "AND Fecha >= " & Me.ParametroSQL("FechaInicial") & " AND Fecha <= " & Me.ParametroSQL("FechaFinal")
                Else
                    mWhere = strWhereTerminal & "AND Fecha >= " & Me.ParametroSQL("FechaInicial") & " AND Fecha <= " & Me.ParametroSQL("FechaFinal") & " AND Turno = " & Me.ParametroSQL("Turno")
                End If
                mWhereSubTer = strWhereTerminal & "AND Fecha >= " & Me.ParametroSQL("FechaInicial") & " AND Fecha <= " & Me.ParametroSQL("FechaFinal")

            End If

            Dim CalculoE As Decimal

            CalculoE = 0


            'entradas y salidas por dinero electrónico

            Dim i_Terminal As Decimal 'suma de salidas de cada terminal
            Dim iTerminales_String As String = ""
            Dim iTerminales_Double() As Decimal = Nothing
            Dim iTerminales_Int As Integer = -1

            ' Concept 999 marks electronic-money lines. They are loaded separately here and
            ' excluded from the payment-method totals later.
            Const NumeroDineroElectronico As Integer = 999

            i_Terminal = 0

            iTerminales_String = mWhere & " AND Num_Concepto = " & NumeroDineroElectronico

            Ta.FillMasivo(CajaLineas, "*", "Caja_Lineas", iTerminales_String, "FormaPago", False, True, "")

            Dim CadenaTermianl As String

            ' Because the rows are sorted by terminal, comparing each terminal with the previous
            ' one collects the distinct terminals in order. For example, terminals 3, 3, 5 give an
            ' array of {3, 5} and iTerminales_Int = 1.
            For Each s_Caja_Lineas In CajaLineas.Select("", "Terminal")

                If s_Caja_Lineas.Terminal <> CalculoE Then
                    CalculoE = s_Caja_Lineas.Terminal

                    iTerminales_Int = iTerminales_Int + 1

                    If iTerminales_Int = 0 Then

                        ReDim iTerminales_Double(0)
                    Else
                        ReDim Preserve iTerminales_Double(iTerminales_Int)

                    End If

                    iTerminales_Double(iTerminales_Int) = CalculoE

                End If

            Next

            Dim liTer As Int32

            Dim laux() As System.Data.DataRow


            ' When no electronic-money lines exist, iTerminales_Int stays at -1 and this loop does
            ' not run.
            For liTer = 0 To iTerminales_Int

                i_Terminal = 0

                ' The outflows of each terminal are added together. For example, outflows of 20
                ' and 15 give i_Terminal = 35.
                laux = CajaLineas.Select("Terminal = " & iTerminales_Double(liTer))

                For Each s_Caja_Lineas In laux

                    i_Terminal = i_Terminal + s_Caja_Lineas.Importe_Salida

                Next

                ' A terminal is written to IngresosBancarios only when its electronic-money outflow is
                ' non-zero; HayIngresosBancarios then turns True.
                If i_Terminal <> 0 Then

                    CadenaTermianl = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(iTerminales_Double(liTer))

                    'ahora pongo la linea del total
                    IngresosBancarios.AddDeparPlusRow(liTer, zSQL.FechaMinima, _
                    iTerminales_Double(liTer), i_Terminal, 0, _
                    0, 0, 0, CadenaTermianl, "", "", 0)

                    HayIngresosBancarios = True

                End If

            Next

            ' The table is emptied so the non-electronic-money lines loaded next do not mix with
            ' the 999 lines already summed.
            CajaLineas.Clear()


            mWhere = mWhere & " AND Num_Concepto <> " & NumeroDineroElectronico


            Ta.FillMasivo(CajaLineas, "*", "Caja_Lineas", mWhere, "FormaPago", False, True, "")

            Dim rd_Numeraedr As Decimal

            ' With centralized closing, each terminal's accumulated closing data is copied in and
            ' merged into CajaLineas. This happens only when its period start falls within the
            ' report dates.
            If CierreCentralizado Then

                'el dinero electrónico se busca como un método más de pago

                Dim dsC As New CapaDatos.DsCaja.Caja_LineasDataTable
                Dim xxlTA As New CapaUtil.zTableAdapter

                Dim aCajDEAcumulada As New CashClosing(True, True, True, False)


                For Each LosMovimientoscdE As Decimal In TerminalMaintenanceValidator.ObtenerTerminales(Me.ParametroSQL("OpcionListar"), Me.ParametroDec("TerminalInicial"), Me.ParametroDec("TerminalFinal"))

                    ' dsC is cleared for each terminal, so rows already merged for one terminal
                    ' are not merged again with the next.
                    dsC.Clear()

                    If rd_Numeraedr < LosMovimientoscdE Then
                        rd_Numeraedr = LosMovimientoscdE
                    End If

                    aCajDEAcumulada.iPeriodoCopiaHastaSeguimiento = LosMovimientoscdE

                    If aCajDEAcumulada.bCopiaDePeriodosNecesarios Then
                        If aCajDEAcumulada.dtFecha_Inicial_Periodo >= Me.ParametroDate("FechaInicial") AndAlso aCajDEAcumulada.dtFecha_Inicial_Periodo <= Me.ParametroDate("FechaFinal") Then

                            aCajDEAcumulada.RecopiarArchivos()

                            If Me.ParametroSQL("Turno") = "'T'" Then

                                CajaLineas.Merge(aCajDEAcumulada.Lin(1), False)

                            Else

                                ' For a specific shift, only that shift's rows are copied into dsC
                                ' before the merge. Otherwise the whole line table is merged.
                                For Each laDE As CapaDatos.DsCaja.Caja_LineasRow In aCajDEAcumulada.Lin(1).Select("Turno = " & Me.ParametroSQL("Turno"))

                                    dsC.ImportRow(laDE)

                                Next
                                CajaLineas.Merge(dsC, False)

                            End If
                        End If
                    End If

                Next

            End If

            ' These 100-slot arrays are indexed by payment-method code, so codes must be between 0
            ' and 99. Slot 0 is never written out. The first three arrays are per terminal and are
            ' reset when the terminal changes. The second three keep adding up across all
            ' terminals for the grand totals.
            Dim aArMatImp1(99) As Decimal
            Dim aArMatImp1D(99) As String
            Dim aArMatImp2(99) As Decimal

            Dim aAr_mat_Imp1(99) As Decimal
            Dim aArMatImp2D(99) As String
            Dim aAr_mat_Imp2(99) As Decimal


            ' Nothing converts to 0 for a Decimal, so the first row does not trigger a flush of
            ' the per-terminal data.
            Dim iTerminal_Ant As Decimal = Nothing


            'busca las ventas por forma de pago
            For Each s_Caja_Lineas In CajaLineas.Select("", "Terminal,FormaPago")

                ' When the terminal changes, each used slot of the previous terminal becomes one
                ' Fp row, and then the per-terminal arrays are reset. A slot counts as used when
                ' it holds its own positive code.
                If iTerminal_Ant <> 0 And s_Caja_Lineas.Terminal <> iTerminal_Ant Then


                    For i As Int32 = 1 To 99
                        If aArMatImp1(i) > 0 Then
                            FormasPagoArqueo.AddFpRow(i, zSQL.FechaMinima, aArMatImp1(i), aArMatImp2(i), 0, _
                                       0, 0, 0, aArMatImp1D(i), " ", " ", iTerminal_Ant)
                        End If
                    Next

                    For i As Int32 = 1 To 99
                        aArMatImp1(i) = Nothing
                        aArMatImp1D(i) = ""
                        aArMatImp2(i) = Nothing
                    Next

                End If

                aArMatImp1(CInt(s_Caja_Lineas.FormaPago)) = s_Caja_Lineas.FormaPago
                aArMatImp1D(CInt(s_Caja_Lineas.FormaPago)) = s_Caja_Lineas.Desc_FormaPago
                ' Each slot keeps a net amount, entries minus outflows. For example, for method 2,
                ' an entry of 50 and an outflow of 10 give 40.
                aArMatImp2(CInt(s_Caja_Lineas.FormaPago)) += s_Caja_Lineas.Importe_Entrada
                aArMatImp2(CInt(s_Caja_Lineas.FormaPago)) -= s_Caja_Lineas.Importe_Salida

                aAr_mat_Imp1(CInt(s_Caja_Lineas.FormaPago)) = s_Caja_Lineas.FormaPago
                aArMatImp2D(CInt(s_Caja_Lineas.FormaPago)) = s_Caja_Lineas.Desc_FormaPago
                aAr_mat_Imp2(CInt(s_Caja_Lineas.FormaPago)) += s_Caja_Lineas.Importe_Entrada
                aAr_mat_Imp2(CInt(s_Caja_Lineas.FormaPago)) -= s_Caja_Lineas.Importe_Salida

                iTerminal_Ant = s_Caja_Lineas.Terminal

            Next

            ' The last terminal never sees a terminal change inside the loop, so its totals are
            ' written out here.
            For i As Int32 = 1 To 99
                If aArMatImp1(i) > 0 Then
                    FormasPagoArqueo.AddFpRow(i, zSQL.FechaMinima, aArMatImp1(i), aArMatImp2(i), 0, _
                               0, 0, 0, aArMatImp1D(i), " ", " ", iTerminal_Ant)
                End If
            Next

            'busco la descripcion de las terminales
            Ta.FillMasivo(s_Terminales, "*", "Terminales", "", "", False, True, "")


            'para subtotales por forma de pago
            Dim s_Iva As New CapaDatosProcesos.DsInformes.IvaDataTable

            ' Grand totals per payment method are added only when the report covers more than one
            ' terminal or uses 'L' or 'G' mode. A single terminal in 'T' mode would just repeat
            ' its own subtotal.
            If Me.ParametroDec("TerminalFinal") > Me.ParametroDec("TerminalInicial") Or Me.ParametroSQL("OpcionListar") <> "'T'" Then


                For i As Int32 = 1 To 99
                    If aAr_mat_Imp1(i) > 0 Then

                        s_Iva.AddIvaRow(i, zSQL.FechaMinima, aAr_mat_Imp1(i), aAr_mat_Imp2(i), 0, _
                                    0, 0, 0, aArMatImp2D(i), " ", " ", 0)

                    End If
                Next

            End If

            Dim fICVSN As Decimal

            ' When the second numbering option is on, a summary number is taken for the starting
            ' terminal, date and shift. The two report parameters are set only when that number is
            ' positive.
            If CBool(Me.ParametroSQL("HayQueNumerarDos")) Then
                fICVSN = ShiftCalculator.ObtenerNumeracion(ShiftCalculator.NumberingKind.ResumenCaja, Me.ParametroDec("TerminalInicial"), Me.ParametroDate("FechaInicial"), Me.ParametroDec("Turno"))

                If fICVSN > 0 Then
                    Me.AsignarParametro("Numeracion", fICVSN, True)
                    Me.AsignarParametro("DescNumeracion", Traducs.Traducs.Traduc(10797), False)
                End If

            End If

            Dim listCaja_Arqueo As New CapaDatos.DsCaja.Caja_ArqueoDataTable
            Dim secuenciaWT As Decimal = 0

            ' Closing records use the filter without the shift condition, because each record
            ' lists the closing employee for all five shift slots.
            Ta.FillMasivo(listCaja_Arqueo, "*", "Caja_Arqueo", mWhereSubTer, "", False, True, "")

            For Each s_Caja_Arqueo As CapaDatos.DsCaja.Caja_ArqueoRow In listCaja_Arqueo.Select()

                'los distintos empleados de cierre
                secuenciaWT = secuenciaWT + 1

                Dim iFindEmpl As String
                iFindEmpl = EmployeeMaintenance.ObtenerNombreEmpleado(s_Caja_Arqueo.Empleado_Cierre_T1)

                TotalesGeneral1.AddGeneral1Row(secuenciaWT, _
                          s_Caja_Arqueo.Fecha, _
                          s_Caja_Arqueo.Terminal, 1, s_Caja_Arqueo.Empleado_Cierre_T1, _
                          0, 0, 0, 0, 0, 0, 0, _
                          0, 0, 0, 0, 0, 0, _
                          0, 0, 0, 0, 0, _
                          iFindEmpl, "", "", "", "", "", "", "", "", _
                          0, 0, 0, 0, 0)

                secuenciaWT = secuenciaWT + 1
                iFindEmpl = EmployeeMaintenance.ObtenerNombreEmpleado(s_Caja_Arqueo.Empleado_Cierre_T2)
                TotalesGeneral1.AddGeneral1Row(secuenciaWT, _
                          s_Caja_Arqueo.Fecha, _
                          s_Caja_Arqueo.Terminal, 2, s_Caja_Arqueo.Empleado_Cierre_T2, _
                          0, 0, 0, 0, 0, 0, 0, _
                          0, 0, 0, 0, 0, 0, _
                          0, 0, 0, 0, 0, _
                          iFindEmpl, "", "", "", "", "", "", "", "", _
                          0, 0, 0, 0, 0)


                secuenciaWT = secuenciaWT + 1
                iFindEmpl = EmployeeMaintenance.ObtenerNombreEmpleado(s_Caja_Arqueo.Empleado_Cierre_T3)
                TotalesGeneral1.AddGeneral1Row(secuenciaWT, _
                          s_Caja_Arqueo.Fecha, _
                          s_Caja_Arqueo.Terminal, 3, s_Caja_Arqueo.Empleado_Cierre_T3, _
                          0, 0, 0, 0, 0, 0, 0, _
                          0, 0, 0, 0, 0, 0, _
                          0, 0, 0, 0, 0, _
                          iFindEmpl, "", "", "", "", "", "", "", "", _
                          0, 0, 0, 0, 0)


                secuenciaWT = secuenciaWT + 1
                iFindEmpl = EmployeeMaintenance.ObtenerNombreEmpleado(s_Caja_Arqueo.Empleado_Cierre_T4)
                TotalesGeneral1.AddGeneral1Row(secuenciaWT, _
                          s_Caja_Arqueo.Fecha, _
                          s_Caja_Arqueo.Terminal, 4, s_Caja_Arqueo.Empleado_Cierre_T4, _
                          0, 0, 0, 0, 0, 0, 0, _
                          0, 0, 0, 0, 0, 0, _
                          0, 0, 0, 0, 0, _
                          iFindEmpl, "", "", "", "", "", "", "", "", _
                          0, 0, 0, 0, 0)


                secuenciaWT = secuenciaWT + 1
                iFindEmpl = EmployeeMaintenance.ObtenerNombreEmpleado(s_Caja_Arqueo.Empleado_Cierre_T5)
                TotalesGeneral1.AddGeneral1Row(secuenciaWT, _
                          s_Caja_Arqueo.Fecha, _
                          s_Caja_Arqueo.Terminal, 5, s_Caja_Arqueo.Empleado_Cierre_T5, _
                          0, 0, 0, 0, 0, 0, 0, _
                          0, 0, 0, 0, 0, 0, _
                          0, 0, 0, 0, 0, _
                          iFindEmpl, "", "", "", "", "", "", "", "", _
                          0, 0, 0, 0, 0)


            Next

            ' The remaining tables are bound as subreports under the names the report layout looks
            ' up.
            EnlazarListado(CajaLineas)
            EnlazarSublistado("ResumenFp", FormasPagoArqueo)

            EnlazarSublistado("sTerminal", s_Terminales)
            EnlazarSublistado("xResumenTotal", s_Iva)
            EnlazarSublistado("xEspecial", IngresosBancarios)
            EnlazarSublistado("xCabecera", TotalesGeneral1)

        End Sub

    End Class

End Class
