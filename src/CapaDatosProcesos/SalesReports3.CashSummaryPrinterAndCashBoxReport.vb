' Builds two cash reports on the listing base ParameterListing. CashSummaryPrinter prints straight
' to a text printer: a centred company header, the filter values, optional listing numbers, then,
' for each row of Dt in date order, the non-zero amounts of each type with a row subtotal, and
' finally per-type totals and a grand total. CashBoxReport prints nothing itself. Its GenerarDatos
' builds one SQL condition from the terminal mode, dates and shift, and reuses it for three
' queries on Caja_Lineas and Caja_SubLineas. It labels the grouped concept rows, folds
' payment-method amounts and counts into TablaFpCaja, then binds both tables to the listing.
Imports CapaDatos
Imports CapaUtil
Imports CapaUtil.zFormatStr
Imports Traducs.Traducs

Partial Public Class SalesReports3

    ''' <summary>
    ''' Its data rows come from the base class's Dt, and its filters come from the Parametro and
    ''' ParametroSQL values; only the optional numbering lines call other helpers.
    ''' </summary>
    Public Class CashSummaryPrinter
        Inherits ParameterListing

        ''' <summary>
        ''' Writes the company header, filters and numbering, then one block per row of Dt with
        ''' per-type amounts, and finally overall totals per type and a grand total.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(trabajo As zClsListado.VarTrabajo, config As PrintSettings, impresora As zClsImpresionGeneral)
            Dim fila As DsInformes.GeneralRow
            Dim datosEscribir As String
            Dim sDato As String

            ' Both numbering branches below write to hTkIni, so when both flags are set two number
            ' lines are printed one after the other, each with its own value.
            Dim hTkIni As Integer = 0

            Dim HayNum As Boolean = False
            Dim HayNumDos As Boolean = False
            Dim HayAlbaranes As Boolean = False


            ' Each flag switches on an optional part of the printout: a numbering line, a second
            ' numbering line, or the Numerico3 amounts and their total.
            If ParametroSQL("HayQueNumerar") Then HayNum = True
            If ParametroSQL("HayQueNumerarDos") Then HayNumDos = True
            If ParametroSQL("ConAlbaranes") Then HayAlbaranes = True

            trabajo.Ancho = config.Impresora.Ancho_Caracteres
            ' Widths below 56 characters are raised to 56, so the rule line and the centred header
            ' lines are never narrower than that.
            If trabajo.Ancho < 56 Then trabajo.Ancho = 56
            trabajo.Ralla = New String("-"c, trabajo.Ancho)

            ' When the company name is empty, the whole four-line company block and its blank
            ' spacer are skipped, even if the address or NIF are filled.
            If Parametro("ParamNombreEmp") <> "" Then
                datosEscribir = sString(Parametro("ParamNombreEmp"), trabajo.Ancho, TipoAlineado.Centro)
                impresora.EscribirTexto(datosEscribir)
                datosEscribir = sString(Parametro("ParamDireccionEmp"), trabajo.Ancho, TipoAlineado.Centro)
                impresora.EscribirTexto(datosEscribir)
                datosEscribir = sString(Parametro("ParamPoblacionEmp"), trabajo.Ancho, TipoAlineado.Centro)
                impresora.EscribirTexto(datosEscribir)
                datosEscribir = sString(Parametro("ParamNifEmp"), trabajo.Ancho, TipoAlineado.Centro)
                impresora.EscribirTexto(datosEscribir)
                impresora.EscribirTexto(" ")
            End If
            impresora.EscribirTexto(TituloListado)

            impresora.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            impresora.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            impresora.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)

            ' ParametroSQL returns the value already quoted for SQL, so the mode is compared with
            ' quotes; each mode prints the same terminal range and descriptions under different
            ' labels.
            If ParametroSQL("OpcionListar") = "'T'" Then
                impresora.EscribirTexto(Traduc(5892) & Parametro("TerminalInicial"))
                impresora.EscribirTexto(Parametro("DescTermIni"))
                impresora.EscribirTexto(Traduc(5893) & Parametro("TerminalFinal"))
                impresora.EscribirTexto(Parametro("DescTermFin"))
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                impresora.EscribirTexto(Traduc(5894) & Parametro("TerminalInicial"))
                impresora.EscribirTexto(Parametro("DescTermIni"))
                impresora.EscribirTexto(Traduc(5895) & Parametro("TerminalFinal"))
                impresora.EscribirTexto(Parametro("DescTermFin"))
            End If

            If Parametro("OpcionListar") = "G" Then
                impresora.EscribirTexto(Traduc(13613) & Parametro("TerminalInicial"))
                impresora.EscribirTexto(Parametro("DescTermIni"))
                impresora.EscribirTexto(Traduc(13614) & Parametro("TerminalFinal"))
                impresora.EscribirTexto(Parametro("DescTermFin"))
            End If


            ' The printed time is the current clock time at printing, not a report parameter.
            If MostrarHoraImpresion Then impresora.EscribirTexto(Traduc(5896) & DateTime.Now.ToLongTimeString())


            If HayNum Then
                ' The first numbering is looked up by the initial terminal only.
                hTkIni = TerminalMaintenanceValidator.ObtenerNumeroListado(Parametro("TerminalInicial"))
                impresora.EscribirTexto(Traduc(5897) & hTkIni)
            End If

            If HayNumDos Then
                ' The second numbering is looked up by kind, initial terminal, start date and
                ' shift.
                hTkIni = ShiftCalculator.ObtenerNumeracion(ShiftCalculator.NumberingKind.TotalVentas, Parametro("TerminalInicial"), ParametroDate("FechaInicial"), Parametro("Turno"))
                impresora.EscribirTexto(Traduc(5897) & hTkIni)
            End If

            impresora.EscribirTexto(trabajo.Ralla)
            impresora.EscribirTexto(Traduc(3369).ToUpper() & "                      " & Traduc(3370).ToUpper())
            impresora.EscribirTexto(trabajo.Ralla)

            Dim sBase1, sBase2, sBase4, sIva3, sRe6, sCuota5 As Decimal
            sBase1 = 0
            sBase2 = 0
            sBase4 = 0
            sIva3 = 0
            sRe6 = 0
            sCuota5 = 0
            Dim sTotal As Decimal

            ' The year-1500 sentinel differs from any real row date, so the first row always
            ' prints a date heading; because rows are sorted by Fecha, later headings appear only
            ' when the date changes.
            Dim fechaAnt As Date = CDate("01/01/1500")
            ' hayDosTipos counts how many amounts of the current row were non-zero, and sTotalDos
            ' sums them; both are reset to zero after each row.
            Dim hayDosTipos As Integer = 0
            Dim sTotalDos As Decimal
            For Each fila In Dt.Select("", "Fecha")
                If fila.Fecha <> fechaAnt Then
                    datosEscribir = sFecha(fila.Fecha, TipoFecha.SoloFecha)
                    impresora.EscribirTexto("**" & datosEscribir & "**")
                    fechaAnt = fila.Fecha
                End If
                ' Each amount type is printed only when non-zero, as its label padded to 22
                ' characters followed directly by the amount with two decimals, and it is added to
                ' the grand total sTotal.
                If fila.Numerico1 <> 0 Then
                    datosEscribir = sDecimal(fila.Numerico1, TipoDecimales.Basico, 2)
                    sDato = sString(Traduc(6768), 22, TipoAlineado.Izquierda)
                    impresora.EscribirTexto(sDato & datosEscribir)
                    sTotal = sTotal + fila.Numerico1
                    hayDosTipos += 1
                    sTotalDos += fila.Numerico1
                End If

                If fila.Numerico2 <> 0 Then
                    datosEscribir = sDecimal(fila.Numerico2, TipoDecimales.Basico, 2)
                    ' When _FacturasEnListado is set, the label is fixed text and is not translated.
                    If _FacturasEnListado Then
                        sDato = sString("TICKETS MESAS (Incluye FM)", 22, TipoAlineado.Izquierda)
                    Else
                        sDato = sString(Traduc(6769), 22, TipoAlineado.Izquierda)
                    End If
                    impresora.EscribirTexto(sDato & datosEscribir)
                    sTotal = sTotal + fila.Numerico2
                    hayDosTipos += 1
                    sTotalDos += fila.Numerico2
                End If
                If fila.Numerico4 <> 0 Then
                    datosEscribir = sDecimal(fila.Numerico4, TipoDecimales.Basico, 2)
                    sDato = sString(Traduc(6838), 22, TipoAlineado.Izquierda)
                    impresora.EscribirTexto(sDato & datosEscribir)
                    sTotal = sTotal + fila.Numerico4
                    hayDosTipos += 1
                    sTotalDos += fila.Numerico4
                End If

                If fila.Numerico5 <> 0 Then
                    datosEscribir = sDecimal(fila.Numerico5, TipoDecimales.Basico, 2)
                    sDato = sString(Traduc(6839), 22, TipoAlineado.Izquierda)
                    impresora.EscribirTexto(sDato & datosEscribir)
                    sTotal = sTotal + fila.Numerico5
                    hayDosTipos += 1
                    sTotalDos += fila.Numerico5
                End If

                If fila.Numerico6 <> 0 Then
                    datosEscribir = sDecimal(fila.Numerico6, TipoDecimales.Basico, 2)
                    sDato = sString(Traduc(13050), 22, TipoAlineado.Izquierda)
                    impresora.EscribirTexto(sDato & datosEscribir)
                    sTotal = sTotal + fila.Numerico6
                    hayDosTipos += 1
                    sTotalDos += fila.Numerico6
                End If

                ' Numerico3 is printed and added to sTotal and to the row subtotal only when
                ' ConAlbaranes is set.
                If HayAlbaranes AndAlso fila.Numerico3 <> 0 Then
                    datosEscribir = sDecimal(fila.Numerico3, TipoDecimales.Basico, 2)
                    sDato = sString(Traduc(6435), 22, TipoAlineado.Izquierda)
                    impresora.EscribirTexto(sDato & datosEscribir)
                    sTotal = sTotal + fila.Numerico3
                    hayDosTipos += 1
                    sTotalDos += fila.Numerico3
                End If

                ' A subtotal line is printed only when at least two types were non-zero. For
                ' example, Numerico1 = 10 and Numerico2 = 5 print a subtotal of 15, while a row
                ' with only Numerico1 = 10 prints none.
                If hayDosTipos > 1 Then
                    datosEscribir = sDecimal(sTotalDos, TipoDecimales.Basico, 2)
                    sDato = sString(Traduc(3777).ToUpper(), 22, TipoAlineado.Izquierda)
                    impresora.EscribirTexto(sDato & datosEscribir)
                End If

                impresora.EscribirTexto(" ")
                hayDosTipos = 0
                sTotalDos = 0

                ' sIva3 gathers Numerico3 even when ConAlbaranes is off; it is then just not
                ' printed, and sTotal still leaves it out.
                sBase1 = sBase1 + fila.Numerico1
                sBase2 = sBase2 + fila.Numerico2
                sBase4 = sBase4 + fila.Numerico4
                sIva3 = sIva3 + fila.Numerico3
                sRe6 += fila.Numerico6
                sCuota5 += fila.Numerico5
            Next
            impresora.EscribirTexto(trabajo.Ralla)

            '                           12345678901234567890
            '                           Base Imponible........1,441.234.567,56
            '                           Total I.V.A...........  12,34
            If sBase1 <> 0 Then
                ' The totals use the same 22-character labels but put a space before the amount,
                ' and any type whose total is zero is left out.
                datosEscribir = sString(Traduc(6448), 22, TipoAlineado.Izquierda)
                sDato = sDecimal(sBase1, TipoDecimales.Basico, 2)
                impresora.EscribirTexto(datosEscribir & " " & sDato)
            End If

            If sBase2 <> 0 Then
                datosEscribir = sString(Traduc(6452), 22, TipoAlineado.Izquierda)
                sDato = sDecimal(sBase2, TipoDecimales.Basico, 2)
                impresora.EscribirTexto(datosEscribir & " " & sDato)
            End If

            If sBase4 <> 0 Then
                datosEscribir = sString(Traduc(6458), 22, TipoAlineado.Izquierda)
                sDato = sDecimal(sBase4, TipoDecimales.Basico, 2)
                impresora.EscribirTexto(datosEscribir & " " & sDato)
            End If

            If sCuota5 <> 0 Then
                datosEscribir = sString(Traduc(13051), 22, TipoAlineado.Izquierda)
                sDato = sDecimal(sCuota5, TipoDecimales.Basico, 2)
                impresora.EscribirTexto(datosEscribir & " " & sDato)
            End If

            If sRe6 <> 0 Then
                datosEscribir = sString(Traduc(13052), 22, TipoAlineado.Izquierda)
                sDato = sDecimal(sRe6, TipoDecimales.Basico, 2)
                impresora.EscribirTexto(datosEscribir & " " & sDato)
            End If

            If HayAlbaranes AndAlso sIva3 <> 0 Then
                datosEscribir = sString(Traduc(6463), 22, TipoAlineado.Izquierda)
                sDato = sDecimal(sIva3, TipoDecimales.Basico, 2)
                impresora.EscribirTexto(datosEscribir & " " & sDato)
            End If
            impresora.EscribirTexto(" ")
            ' The grand total is printed even when it is zero, and it equals the sum of all
            ' amounts printed in the row blocks.
            datosEscribir = sString(Traduc(13053), 22, TipoAlineado.Izquierda)
            sDato = sDecimal(sTotal, TipoDecimales.Basico, 2)
            impresora.EscribirTexto(datosEscribir & " " & sDato)

            impresora.EscribirTexto(trabajo.Ralla)

            impresora.EscribirTexto(" ")
            ' The closing line is centred on the full width set above.
            datosEscribir = sString(Traduc(5900), trabajo.Ancho, TipoAlineado.Centro)
            impresora.EscribirTexto(datosEscribir)

        End Sub

    End Class

    Partial Public Class CashBoxReport
        Inherits ParameterListing
        ''' <summary>
        ''' Filled with the grouped concept rows by GenerarDatos and bound as the main listing data
        ''' at its end.
        ''' </summary>
        Private TablaCajaLin As New DsInformesTres.DtCajaLinDataTable
        ''' <summary>
        ''' Receives one row per payment method from GenerarDatos and is bound as the xResumenFP
        ''' sublisting.
        ''' </summary>
        Private TablaFpCaja As New DsInformesTres.FpCajaDataTable

        Protected Overrides Sub GenerarDatos()

            ' sCondicion is built first because all three queries below reuse it, so the concept
            ' summary and the payment breakdown share one terminal, date and shift filter.
            Dim f As Integer

            Dim DtCCaja As New DsCaja.Caja_LineasDataTable
            Dim FilaCaja As DsCaja.Caja_LineasRow

            Dim DtSubF As New DsInformesTres.DtCajaSubFPDataTable
            Dim FilaDSubF As DsInformesTres.DtCajaLinRow

            Dim sCampos As String
            Dim sCondicion As String = ""
            Dim s As String
            Dim tabla As String = ""
            Dim Agr As String = ""
            Dim Agr2 As String = ""
            Dim FiltroTerm As String = ""


            ' In mode 'T', terminals are filtered as a numeric range. A Turno of 'T' leaves out
            ' the shift filter, and any other value adds Turno = that value.
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    sCondicion = "Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    sCondicion = "Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND " & "Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If


            If ParametroSQL("OpcionListar") = "'L'" Then
                ' Modes 'L' and 'G' get their terminal filter expression from a helper. An empty
                ' '()' result is replaced by Terminal = 0, so the condition stays a complete
                ' expression.
                FiltroTerm = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If FiltroTerm.Trim = "()" Then
                    FiltroTerm = " (Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    sCondicion = FiltroTerm & " And Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    sCondicion = FiltroTerm & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If

            If ParametroSQL("OpcionListar") = "'G'" Then
                FiltroTerm = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If FiltroTerm.Trim = "()" Then
                    FiltroTerm = " (Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    sCondicion = FiltroTerm & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    sCondicion = FiltroTerm & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If

            ' ImpEnt and ImpSal are the summed entry and exit amounts, and lines with concept 999
            ' are excluded through the condition.
            Agr = "Num_Concepto, " & " Entrada_Salida" & ", sum(Importe_Entrada) as ImpEnt" & ", " & "sum(Importe_Salida) as ImpSal"
            tabla = "Caja_Lineas"
            Agr2 = "Num_Concepto, " & " Entrada_Salida"   'el agrupamiento , s campos distintos q tienen agregacion
            s = sCondicion & " AND Num_Concepto <> " & 999
            ' Entry and exit amounts are summed per concept and direction into TablaCajaLin.
            Ta.fillMasivo(TablaCajaLin, Agr, tabla, s, "Num_Concepto", False, True, Agr2)

            ' Each grouped row gets a translated description chosen by its concept number;
            ' concepts of 100 or more that are not listed here are left unchanged.
            For Each FilaDSubF In TablaCajaLin.Select

                If FilaDSubF.Num_Concepto = 103 Then
                    FilaDSubF.Descripcion = Traduc(14388)
                End If
                If FilaDSubF.Num_Concepto = 109 Then
                    FilaDSubF.Descripcion = Traduc(14389)
                End If
                If FilaDSubF.Num_Concepto = 110 Then
                    FilaDSubF.Descripcion = Traduc(14390)
                End If
                If FilaDSubF.Num_Concepto = 108 Then
                    FilaDSubF.Descripcion = Traduc(14391)
                End If
                If FilaDSubF.Num_Concepto = 201 Then
                    FilaDSubF.Descripcion = Traduc(14392)
                End If
                If FilaDSubF.Num_Concepto = 202 Then
                    FilaDSubF.Descripcion = Traduc(14393)
                End If
                If FilaDSubF.Num_Concepto = 111 Then
                    FilaDSubF.Descripcion = Traduc(13264)
                End If
                If FilaDSubF.Num_Concepto = 203 Then
                    FilaDSubF.Descripcion = Traduc(13265)
                End If
                If FilaDSubF.Num_Concepto = 204 Then
                    FilaDSubF.Descripcion = Traduc(13266)
                End If

                If FilaDSubF.Num_Concepto = 104 Then
                    FilaDSubF.Descripcion = Traduc(14394)
                End If
                If FilaDSubF.Num_Concepto = 102 Then
                    FilaDSubF.Descripcion = Traduc(14395)
                End If
                If FilaDSubF.Num_Concepto = 105 Then
                    FilaDSubF.Descripcion = Traduc(14396)
                End If
                If FilaDSubF.Num_Concepto = 107 Then
                    FilaDSubF.Descripcion = Traduc(14397)
                End If
                If FilaDSubF.Num_Concepto = 106 Then
                    FilaDSubF.Descripcion = Traduc(14398)
                End If
                If FilaDSubF.Num_Concepto = 205 Then
                    FilaDSubF.Descripcion = Traduc(13267)
                End If
                If FilaDSubF.Num_Concepto = 112 Then
                    ' Concept 112 uses fixed text that is not translated.
                    FilaDSubF.Descripcion = "PROPINAS"
                End If


                If FilaDSubF.Num_Concepto = 101 Then
                    ' Concept 101 chooses between two labels depending on the
                    ' AppConfiguration.abnz and AppConfiguration.abod checks.
                    If AppConfiguration.abnz() OrElse AppConfiguration.abod() Then
                        FilaDSubF.Descripcion = Traduc(14401)
                    Else
                        FilaDSubF.Descripcion = Traduc(14402)
                    End If
                End If

                ' Concepts below 100 share two labels chosen by direction, Entrada_Salida 1 or 2;
                ' any other direction leaves the description unchanged.
                If FilaDSubF.Num_Concepto < 100 Then
                    If FilaDSubF.Entrada_Salida = 1 Then FilaDSubF.Descripcion = Traduc(6842)
                    If FilaDSubF.Entrada_Salida = 2 Then FilaDSubF.Descripcion = Traduc(6843)
                End If
                ' Control is set to 0 on every row, whatever its concept.
                FilaDSubF.Control = 0
            Next

            '******** Desglose de formas de pago
            Dim ArrayFp(99) As Decimal
            ' The four arrays are indexed by payment method number, so FormaPago must lie between
            ' 0 and 99. ArrayFp marks which methods were seen, ArrayNomFp keeps the last
            ' description read, ArrayImpFp the net amount and ArrayContFp the count.
            Dim ArrayNomFp(99) As String

            Dim ArrayImpFp(99) As Decimal
            Dim ArrayContFp(99) As Decimal

            sCampos = "FormaPago, Desc_FormaPago, Num_Concepto, Entrada_Salida, " &
                "Concepto," &
                "Importe_Entrada , " &
                "Importe_Salida"

            tabla = "Caja_Lineas"
            ' Only concepts up to 101 and concept 106 feed the payment breakdown from Caja_Lineas,
            ' and all columns are read.
            s = sCondicion & " AND (Num_Concepto <= 101 OR Num_Concepto = 106)"
            Ta.fillMasivo(DtCCaja, "*", tabla, s, "FormaPago", False, True, "")

            Dim NumTic As Decimal
            For Each FilaCaja In DtCCaja.Select
                If FilaCaja.Num_Concepto <> 999 Then
                    ' For concepts above 100 the count is the number before the first space in
                    ' Concepto; for example, "12 ..." gives 12. With no space, or a space in the
                    ' first position, the count is 0, and a non-numeric prefix makes CInt fail.
                    ' Other lines count as one each.
                    If FilaCaja.Num_Concepto > 100 Then

                        Dim gPosEspacio As Integer
                        Dim Valor As String
                        gPosEspacio = FilaCaja.Concepto.IndexOf(" "c)
                        If gPosEspacio > 0 Then
                            Valor = FilaCaja.Concepto.Substring(0, gPosEspacio)
                        Else
                            Valor = "0"
                        End If
                        NumTic = CInt(Valor)
                    Else
                        NumTic = 1
                    End If

                    ArrayFp(FilaCaja.FormaPago) = FilaCaja.FormaPago
                    ArrayNomFp(FilaCaja.FormaPago) = FilaCaja.Desc_FormaPago
                    ' Entries add and exits subtract, so each method's amount is net.
                    ArrayImpFp(FilaCaja.FormaPago) += FilaCaja.Importe_Entrada
                    ArrayImpFp(FilaCaja.FormaPago) -= FilaCaja.Importe_Salida
                    ArrayContFp(FilaCaja.FormaPago) += NumTic
                End If
            Next


            ' Sublines use the same condition. Terminal, Fecha and Linea identify the parent cash
            ' line whose concept decides the sign of the amount.
            sCampos = "FormaPago, DescripcionFP, Importe, Terminal, Fecha, Linea"
            tabla = "Caja_SubLineas"
            '0               1               2           3       4       5
            Ta.fillMasivo(DtSubF, sCampos, tabla, sCondicion, "FormaPago", False, True, "")

            Dim rF As DsInformesTres.DtCajaSubFPRow
            Dim ImpF As Decimal
            For Each rF In DtSubF.Select

                ImpF = rF.Importe
                ' Los anulados se descuentan
                If ObtenerNumConcepto(rF.Terminal, rF.Fecha, rF.Linea) = 108 Then
                    ImpF = -ImpF
                End If


                ' Each subline counts as one, and its description overwrites any earlier one for
                ' the same method.
                ArrayFp(rF.FormaPago) = rF.FormaPago
                ArrayNomFp(rF.FormaPago) = rF.DescripcionFP
                ArrayImpFp(rF.FormaPago) += ImpF
                ArrayContFp(rF.FormaPago) += 1
            Next


            ' Index 0 is never output. ArrayFp(f) equals f once a method is seen, so every seen
            ' method from 1 to 99 gets a row, even when its net amount is zero.
            For f = 1 To 99
                If ArrayFp(f) > 0 Then
                    ' The row receives the method number, zSQL.FechaMinima, the count, the net
                    ' amount and the description; the other arguments are fixed values.
                    TablaFpCaja.AddFpCajaRow(CDec(f), zSQL.FechaMinima, ArrayContFp(f), ArrayImpFp(f), 0D, 0, 0, 9, ArrayNomFp(f), " ", " ", 0D)
                End If
            Next
            ' Binding happens only after both tables are complete, so the main listing and the
            ' xResumenFP sublisting reflect the same condition.
            EnlazarListado(TablaCajaLin)
            EnlazarSublistado("xResumenFP", TablaFpCaja)

        End Sub
    End Class


End Class
