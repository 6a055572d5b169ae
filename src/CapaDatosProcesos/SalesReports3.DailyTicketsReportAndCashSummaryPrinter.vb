' Two daily sales listings by date. DailyTicketsReport prints a text report line by line: a header
' built from parameters, then rows grouped by terminal, local or group key, each with its dated
' lines and a subtotal, and finally totals per weekday across all keys. CashSummaryPrinter builds
' data instead: it turns the list mode, shift and date range into a filter on Documentos_Cabecera,
' sums document totals, folds them into one row per date split by document type, and binds that
' table to the listing. Both read inherited parameter accessors. The ParametroSQL values are
' compared against quoted literals such as "'T'", while one header check reads the unquoted
' Parametro value "G".
Imports CapaUtil
Imports Traducs.Traducs

Partial Class SalesReports3


    Partial Class DailyTicketsReport
        Inherits ParameterListing

        Protected Overrides Sub ImprimirListado(ByVal Vt As zClsListado.VarTrabajo, ByVal Impresion As PrintSettings, ByVal I As zClsImpresionGeneral)


            Dim R As DsInformes.GeneralRow
            Dim Texto As String
            Dim StTerminal As String
            Dim StOperador As String
            Dim StNumEst As String

            Dim Numero As Integer = 0

            Dim Numerar As Boolean = False

            ' The ParametroSQL value is used directly as the condition, so it has to convert to
            ' Boolean.
            If ParametroSQL("HayQueNumerar") Then
                Numerar = True
            End If

            Vt.Ancho = Impresion.Impresora.Ancho_Caracteres
            ' Width follows the printer's character width but never goes below 56. For example, a
            ' 42-column printer still gets 56-character centred lines and a 56-dash rule.
            If Vt.Ancho < 56 Then Vt.Ancho = 56
            Vt.Ralla = New String("-"c, Vt.Ancho)

            ' The company block prints only when a company name is set. Address, town and tax id
            ' then print even if empty, each centred to the full width, followed by a blank line.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                ' If Se Da El Caso Que Solo Ponga Una Linea De Emp, Ponemos Todo...
                Texto = zFormatStr.sString(CStr(Parametro("ParamNombreEmp")), Vt.Ancho, zFormatStr.TipoAlineado.Centro)
                I.EscribirTexto(Texto)

                Texto = zFormatStr.sString(CStr(Parametro("ParamDireccionEmp")), Vt.Ancho, zFormatStr.TipoAlineado.Centro)
                I.EscribirTexto(Texto)

                Texto = zFormatStr.sString(CStr(Parametro("ParamPoblacionEmp")), Vt.Ancho, zFormatStr.TipoAlineado.Centro)
                I.EscribirTexto(Texto)

                Texto = zFormatStr.sString(CStr(Parametro("ParamNifEmp")), Vt.Ancho, zFormatStr.TipoAlineado.Centro)
                I.EscribirTexto(Texto)
                I.EscribirTexto(" ")
            End If

            ' Titulo Listado
            I.EscribirTexto(TituloListado)

            '  ***********    FECHAS
            I.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            I.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            I.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)

            ' ********** TERMINAL INICIAL Y FINAL
            If ParametroSQL("OpcionListar") = "'T'" Then
                I.EscribirTexto(Traduc(5892) & CStr(Parametro("TerminalInicial")))
                I.EscribirTexto(CStr(Parametro("DescTermIni")))
                I.EscribirTexto(Traduc(5893) & CStr(Parametro("TerminalFinal")))
                I.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                I.EscribirTexto(Traduc(5894) & CStr(Parametro("TerminalInicial")))
                I.EscribirTexto(CStr(Parametro("DescTermIni")))
                I.EscribirTexto(Traduc(5895) & CStr(Parametro("TerminalFinal")))
                I.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If

            ' Unlike the two checks above, this reads the raw parameter, so it compares with G
            ' without quotes.
            If CStr(Parametro("OpcionListar")) = "G" Then
                I.EscribirTexto(Traduc(13613) & CStr(Parametro("TerminalInicial")))
                I.EscribirTexto(CStr(Parametro("DescTermIni")))
                I.EscribirTexto(Traduc(13614) & CStr(Parametro("TerminalFinal")))
                I.EscribirTexto(CStr(Parametro("DescTermFin")))

            End If

            Dim St As String
            St = ""
            ' With a filter active, TipoSeleccion 1, 2 or 3 picks the description text. Any other
            ' value leaves St empty, and an empty line is printed.
            If ParametroSQL("ConFiltro") Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    St = "Filtrado por : BARRA"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    St = "Filtrado por:Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
                End If
                If ParametroInt("TipoSeleccion") = 3 Then
                    St = "Filtrado por : SERVICIO A DOMICILIO"
                End If
                I.EscribirTexto(St)
            End If

            If MostrarHoraImpresion Then
                I.EscribirTexto(Traduc(5896) & Date.Now.ToLongTimeString)
            End If

            If Numerar Then
                ' The listing number is fetched for the initial terminal only and printed after
                ' its label.
                Numero = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                I.EscribirTexto(Traduc(5897) & Numero)
            End If

            ' barra de trazos
            I.EscribirTexto(Vt.Ralla)

            I.EscribirTexto(Traduc(3369).ToUpper & "            " & Traduc(7174) & "   " & Traduc(3370).ToUpper)
            Dim TerminalAnterior As Decimal = 0
            Dim StDescripcion As String = ""

            Dim Operador As String = ""

            ' These are weekday accumulators indexed 1 (Monday) to 7 (Sunday), and slot 0 is never
            ' used. Unlike TotalTicket and TotalTotal, they are never reset, so they sum over
            ' every key.
            Dim oTotal(7) As Decimal
            Dim oTicket(7) As Decimal
            Dim oOperador(7) As String
            Dim TotalTotal As Decimal = 0
            Dim TotalTicket As Decimal = 0

            Dim FechaAnterior As Date = CDate("01/01/1500")

            ' Sorting by key and then date keeps each key's rows together, which the change-of-key
            ' test below depends on to print one block per key.
            Dim Rs() As DataRow = TablaGeneral.Select("", "NumericoInt5,Fecha")
            Dim Ind As Integer

            For Ind = 0 To Rs.Length - 1
                R = DirectCast(Rs(Ind), DsInformes.GeneralRow)

                ' On a new key, the previous block's subtotal is closed first, then the new key's
                ' heading prints between rules and the subtotals restart at zero. While
                ' TerminalAnterior is 0 no subtotal is printed, so leading rows with key 0 get
                ' neither a heading nor a total line.
                If R.NumericoInt5 <> TerminalAnterior Then
                    ' TOTALES DEL ANTERIOR
                    If TerminalAnterior > 0 Then
                        I.EscribirTexto(Vt.Ralla)
                        StTerminal = zFormatStr.sString("TOTAL", 20, zFormatStr.TipoAlineado.Izquierda)
                        StOperador = zFormatStr.sDecimal(TotalTicket, zFormatStr.TipoDecimales.Basico, , , , , zFormatStr.TipoAlineado.Derecha)
                        StNumEst = zFormatStr.sDecimal(TotalTotal, zFormatStr.TipoDecimales.Basico, 2, , , , zFormatStr.TipoAlineado.Derecha)
                        I.EscribirTexto(StTerminal & " " & StOperador & " " & StNumEst)
                    End If
                    ' The description source follows the list mode. Any other mode keeps the
                    ' previous description, which is empty at first.
                    If ParametroSQL("OpcionListar") = "'T'" Then
                        StDescripcion = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(R.NumericoInt5)
                    End If
                    If ParametroSQL("OpcionListar") = "'L'" Then
                        StDescripcion = LocalNameResolver.ObtenerDescripcionLocal(R.NumericoInt5)
                    End If

                    If ParametroSQL("OpcionListar") = "'G'" Then
                        StDescripcion = GroupFilterBuilder.DescripcionGrupo(R.NumericoInt5)
                    End If
                    StTerminal = zFormatStr.sString(StDescripcion, 40, zFormatStr.TipoAlineado.Izquierda)
                    I.EscribirTexto(Vt.Ralla)
                    I.EscribirTexto(R.NumericoInt5 & " " & StTerminal)
                    I.EscribirTexto(Vt.Ralla)
                    TotalTicket = 0
                    TotalTotal = 0
                End If
                If R.Fecha <> FechaAnterior Then
                    StTerminal = zFormatStr.sFecha(R.Fecha, zFormatStr.TipoFecha.SoloFecha)

                    ' The row's weekday picks both its printed name and its accumulator slot. For
                    ' example, a Wednesday row with 12 tickets and 340.50 adds 12 to oTicket(3)
                    ' and 340.50 to oTotal(3).
                    If R.Fecha.DayOfWeek = DayOfWeek.Monday Then
                        Operador = Traduc(7176)
                        oOperador(1) = Traduc(7176)
                        oTotal(1) += R.Numerico1
                        oTicket(1) += R.NumericoInt1
                    End If
                    If R.Fecha.DayOfWeek = DayOfWeek.Tuesday Then
                        Operador = Traduc(7178)
                        oOperador(2) = Traduc(7178)
                        oTotal(2) += R.Numerico1
                        oTicket(2) += R.NumericoInt1
                    End If
                    If R.Fecha.DayOfWeek = DayOfWeek.Wednesday Then
                        Operador = Traduc(7179)
                        oOperador(3) = Traduc(7179)
                        oTotal(3) += R.Numerico1
                        oTicket(3) += R.NumericoInt1
                    End If
                    If R.Fecha.DayOfWeek = DayOfWeek.Thursday Then
                        Operador = Traduc(7180)
                        oOperador(4) = Traduc(7180)
                        oTotal(4) += R.Numerico1
                        oTicket(4) += R.NumericoInt1
                    End If
                    If R.Fecha.DayOfWeek = DayOfWeek.Friday Then
                        Operador = Traduc(7181)
                        oOperador(5) = Traduc(7181)
                        oTotal(5) += R.Numerico1
                        oTicket(5) += R.NumericoInt1
                    End If
                    If R.Fecha.DayOfWeek = DayOfWeek.Saturday Then
                        Operador = Traduc(7182)
                        oOperador(6) = Traduc(7182)
                        oTotal(6) += R.Numerico1
                        oTicket(6) += R.NumericoInt1
                    End If
                    If R.Fecha.DayOfWeek = DayOfWeek.Sunday Then
                        Operador = Traduc(7184)
                        oOperador(7) = Traduc(7184)
                        oTotal(7) += R.Numerico1
                        oTicket(7) += R.NumericoInt1
                    End If


                    ' The detail line is the date, the day name padded to 9, the ticket count, and
                    ' the amount with 2 decimals. The same two values then feed the current key's
                    ' subtotal.
                    StOperador = zFormatStr.sString(Operador, 9, zFormatStr.TipoAlineado.Izquierda)
                    StNumEst = zFormatStr.sDecimal(R.NumericoInt1, zFormatStr.TipoDecimales.Basico, , , , , zFormatStr.TipoAlineado.Derecha)
                    Dim StMoney As String = zFormatStr.sDecimal(R.Numerico1, zFormatStr.TipoDecimales.Basico, 2, , , , zFormatStr.TipoAlineado.Derecha)
                    I.EscribirTexto(StTerminal & " " & StOperador & " " & StNumEst & " " & StMoney)
                    TotalTicket += R.NumericoInt1
                    TotalTotal += R.Numerico1
                End If

                TerminalAnterior = R.NumericoInt5
            Next

            ' No later key change closes the last block, so its subtotal is printed here. It is
            ' labelled with Traduc(3777) rather than the literal TOTAL used for earlier blocks.
            If TerminalAnterior > 0 Then
                I.EscribirTexto(Vt.Ralla)
                StTerminal = zFormatStr.sString(Traduc(3777), 20, zFormatStr.TipoAlineado.Izquierda)
                StOperador = zFormatStr.sDecimal(TotalTicket, zFormatStr.TipoDecimales.Basico, , , , , zFormatStr.TipoAlineado.Derecha)
                StNumEst = zFormatStr.sDecimal(TotalTotal, zFormatStr.TipoDecimales.Basico, 2, , , , zFormatStr.TipoAlineado.Derecha)
                I.EscribirTexto(StTerminal & " " & StOperador & " " & StNumEst)

            End If
            I.EscribirTexto(Vt.Ralla)


            ' The weekday summary runs Monday to Sunday. A day appears only if at least one row
            ' fell on it, because oOperador is filled only then; a blank translation also hides
            ' the day.
            For Ind = 1 To 7
                If oOperador(Ind) IsNot Nothing AndAlso oOperador(Ind).Trim <> "" Then
                    StTerminal = zFormatStr.sString(oOperador(Ind), 14, zFormatStr.TipoAlineado.Izquierda)
                    StOperador = zFormatStr.sDecimal(oTicket(Ind), zFormatStr.TipoDecimales.Basico, , , , , zFormatStr.TipoAlineado.Derecha)

                    StNumEst = zFormatStr.sDecimal(oTotal(Ind), zFormatStr.TipoDecimales.Basico, 2, , , , zFormatStr.TipoAlineado.Derecha)
                    I.EscribirTexto(Traduc(3777) & " " & StTerminal & " " & StOperador & " " & StNumEst)
                End If

            Next Ind

            I.EscribirTexto(Vt.Ralla)

            I.EscribirTexto(" ")
            ' The closing text is centred across the full line width after a blank line.
            StTerminal = zFormatStr.sString(Traduc(5900), Vt.Ancho, zFormatStr.TipoAlineado.Centro)
            I.EscribirTexto(StTerminal)

        End Sub


    End Class
    Partial Class CashSummaryPrinter
        Inherits ParameterListing
        ''' <summary>
        ''' Holds the per-date result rows. GenerarDatos adds rows to this table and hands it to
        ''' EnlazarListado.
        ''' </summary>
        Private Dt As New DsInformes.GeneralDataTable
        ''' <summary>
        ''' Set to True once any type 2 document is read, and passed on as the HayFM parameter.
        ''' GenerarDatos only ever sets it to True.
        ''' </summary>
        Private _FacturasEnListado As Boolean

        ''' <summary>
        ''' Builds the WHERE clause and loads sums per terminal, date, type and invoiced flag. It
        ''' then collapses them to one numbered row per date, sets the numbering and HayFM
        ''' parameters, and binds Dt.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            Dim Tabla As New DsInformesDos.DtTotalVentasDataTable

            Dim CabRow As DsInformesDos.DtTotalVentasRow

            Dim Wh As String = ""

            ' Mode 'T' filters the terminal range directly. Turno 'T' means every shift; any other
            ' shift value also keeps rows with Turno = 0.
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    Wh = "Terminal >= " & ParametroSQL("TerminalInicial") &
                        " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Wh = "Terminal >= " & ParametroSQL("TerminalInicial") &
                         " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND (Turno = " & ParametroSQL("Turno") & " OR Turno = 0)"
                End If
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                ' Modes 'L' and 'G' take a ready-made terminal condition for the range from a
                ' helper, and the date and shift conditions are appended to it.
                Dim StWh As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                ' An empty "()" from the helper is swapped for a Terminal = 0 condition, so the
                ' clause still has a real condition in that position.
                If StWh.Trim = "()" Then StWh = " (Terminal = 0) "

                If ParametroSQL("Turno") = "'T'" Then

                    Wh = StWh & "AND Fecha >= " & ParametroSQL("FechaInicial") &
                        " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Wh = StWh & "AND Fecha >= " & ParametroSQL("FechaInicial") &
                          " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND (Turno = " & ParametroSQL("Turno") & " OR Turno = 0)"
                End If
            End If
            If ParametroSQL("OpcionListar") = "'G'" Then
                Dim StWh As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If StWh.Trim = "()" Then StWh = " (Terminal = 0) "

                If ParametroSQL("Turno") = "'T'" Then
                    Wh = StWh & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Wh = StWh & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND (Turno = " & ParametroSQL("Turno") & " OR Turno = 0)"
                End If
            End If
            ' For any OpcionListar value other than 'T', 'L' or 'G', Wh stays empty.
            Dim S1 As String = ""
            Dim S2 As String = ""
            Dim S3 As String

            ' Total_Documento is summed per S3 grouping, so each terminal, date, type and invoiced
            ' flag yields one row. The terminal is then lost when rows are folded by date below.
            S1 = "Documentos_Cabecera.Terminal, Documentos_Cabecera.Fecha, Documentos_Cabecera.Tipo, SUM(Documentos_Cabecera.Total_Documento) AS Total_Documento, Documentos_Cabecera.Facturado"

            S2 = "Documentos_Cabecera"
            S3 = "Documentos_Cabecera.Terminal, Documentos_Cabecera.Fecha, Documentos_Cabecera.Tipo,  Documentos_Cabecera.Facturado"
            Ta.FillMasivo(Tabla, S1, S2, Wh, "Fecha", False, True, S3)

            Dim Total As Decimal = 0
            Dim Tickets As Decimal = 0
            Dim TotalAlbaran As Decimal = 0
            Dim TotalFacturadoAlbaran As Decimal = 0

            Dim TotalRectificativa As Decimal = 0
            Dim TotalTaras As Decimal = 0

            Dim NumeroFila As Integer = 0

            Dim FechaAnterior As Date = CDate("01/01/1500")


            ' Sorting by date and then type keeps every row of one day consecutive, which the
            ' date-change flush below relies on.
            Dim Rs() As DataRow = Tabla.Select("", "Fecha,Tipo")
            Dim i As Integer

            For i = 0 To Rs.Length - 1
                CabRow = DirectCast(Rs(i), DsInformesDos.DtTotalVentasRow)

                ' The date 1500-01-01 marks "no previous date", so the first row never flushes.
                ' After that, a date change writes the finished day as the next numbered row and
                ' zeroes the day accumulators. For example, (D1, type 1, 100), (D1, type 2, 20),
                ' (D2, type 1, 50) gives row 1 for D1 with Total 100 and Tickets 20, then row 2
                ' for D2 with Total 50.
                If FechaAnterior <> CDate("01/01/1500") Then
                    If CabRow.Fecha <> FechaAnterior Then

                        NumeroFila += 1
                        Dt.AddGeneralRow(NumeroFila, FechaAnterior, Total, Tickets, TotalFacturadoAlbaran, TotalAlbaran, TotalTaras, TotalRectificativa, 0, 0, 0, 0, 0, 0, 0, 0, 0, "", "", "", "", "", "", "", "", "", "")
                        Total = 0
                        Tickets = 0
                        TotalFacturadoAlbaran = 0
                        TotalAlbaran = 0
                        TotalTaras = 0
                        TotalRectificativa = 0
                    End If
                End If

                ' Type 1 feeds Total, type 3 counts only when not invoiced, and types 4 and 5 go
                ' to their own totals. Any other type is ignored unless matched below.
                If CabRow.Tipo = 1 Then
                    Total += CabRow.Total_Documento
                End If
                If CabRow.Tipo = 3 AndAlso CabRow.Facturado = False Then
                    TotalFacturadoAlbaran += CabRow.Total_Documento
                End If
                If CabRow.Tipo = 4 Then
                    TotalTaras += CabRow.Total_Documento
                End If
                If CabRow.Tipo = 5 Then
                    TotalRectificativa += CabRow.Total_Documento
                End If

                ' Types 2 and 6 both add into Tickets, and type 2 additionally raises the invoice
                ' flag.
                If CabRow.Tipo = 6 OrElse CabRow.Tipo = 2 Then
                    Tickets += CabRow.Total_Documento
                End If
                If CabRow.Tipo = 2 Then
                    _FacturasEnListado = True
                End If

                FechaAnterior = CabRow.Fecha
            Next i
            ' This flushes the last day, which no later date change closes. With no rows,
            ' FechaAnterior keeps the sentinel and Dt gets nothing.
            If FechaAnterior > CDate("01/01/1500") Then
                NumeroFila += 1
                Dt.AddGeneralRow(NumeroFila, FechaAnterior, Total, Tickets, TotalFacturadoAlbaran, TotalAlbaran, TotalTaras, TotalRectificativa, 0, 0, 0, 0, 0, 0, 0, 0, 0, "", "", "", "", "", "", "", "", "", "")
            End If

            If ParametroSQL("HayQueNumerarDos") Then
                ' Numbering is requested for the initial terminal, start date and shift. A result
                ' of 0 or less leaves both numbering parameters unset.
                Dim Numero As Decimal = ShiftCalculator.ObtenerNumeracion(ShiftCalculator.NumberingKind.TotalVentas, ParametroDec("TerminalInicial"), ParametroDate("FechaInicial"), ParametroDec("Turno"))
                If Numero > 0 Then
                    AsignarParametro("Numeracion", Numero, True)
                    AsignarParametro("DescNumeracion", Traduc(10797), False)
                End If

            End If
            ' The invoice flag is published before binding, so the listing sees it together with
            ' Dt.
            AsignarParametro("HayFM", _FacturasEnListado, True)
            EnlazarListado(Dt)

        End Sub

    End Class
End Class
