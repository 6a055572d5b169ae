' Prints a tax-by-terminal listing as plain text lines through the print helper that is passed in.
' It reads report parameters, the dtDocIva document rows, and the dtResumenIva and
' dtResumenIvaClienteTotal summary tables. For each distinct terminal it prints a header and a
' detail section, then a terminal total and that terminal's summary by rate. The detail section
' adds each document's five base/rate/tax triples into per-rate buckets and prints them whenever
' the date changes. A combined summary follows when there is more than one terminal, and a closing
' line ends the report.
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class SalesReports3
    Public Class IvaByTerminalListing
        Inherits ParameterListing

        ''' <summary>
        ''' Output is written strictly top to bottom, so the order of the EscribirTexto calls is the
        ''' layout of the printed report.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal Recor As CapaUtil.zClsListado.VarTrabajo, ByVal Config As PrintSettings, ByVal m_clsImpresionGeneral As CapaUtil.zClsImpresionGeneral)
            ' dato holds the date of the last detail row processed, and the year-1500 value means
            ' no row has been seen yet, so the first row never triggers a flush. It is not reset
            ' between terminals. The buckets are cleared after each terminal's final flush, so a
            ' date left over from the previous terminal only causes a flush that prints nothing.
            Dim dato As DateTime = "01/01/1500"
            Dim R As DsInformesPuente.DtDocIvaRow

            Dim Base As String
            Dim Iva As String
            Dim Cuota As String
            Dim Total As String
            Dim FechaT As String
            Dim TotaltBase As Decimal
            Dim TotaltCuota As Decimal
            Dim TotalGeneral As Decimal
            Dim NumTerm As Integer
            Dim Numerando As Boolean

            Numerando = False

            ' Numerando is only ever switched on here; when it is on, each terminal header also
            ' prints a listing number fetched for that terminal.
            If Me.ParametroSQL("HayQueNumerar") Then Numerando = True

            ' The line width comes from the printer configuration and is never below 56
            ' characters. Recor carries that width and the dash separator built from it for every
            ' separator and centred line that follows.
            Recor.Ancho = Convert.ToInt32(Config.Impresora.Ancho_Caracteres)
            If Recor.Ancho < 56 Then Recor.Ancho = 56

            Recor.Ralla = New String("-"c, Recor.Ancho)

            '''' Imprimimos los datos de la empresa
            If CStr(Me.Parametro("ParamNombreEmp")) <> "" Then
                ' The company block prints only when the company name parameter is non-empty; the
                ' other three lines then print even if their parameters are empty.
                Dim LineaEmp As String
                LineaEmp = CapaUtil.zFormatStr.sString(CStr(Me.Parametro("ParamNombreEmp")), Recor.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                m_clsImpresionGeneral.EscribirTexto(LineaEmp)

                LineaEmp = CapaUtil.zFormatStr.sString(CStr(Me.Parametro("ParamDireccionEmp")), Recor.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                m_clsImpresionGeneral.EscribirTexto(LineaEmp)

                LineaEmp = CapaUtil.zFormatStr.sString(CStr(Me.Parametro("ParamPoblacionEmp")), Recor.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                m_clsImpresionGeneral.EscribirTexto(LineaEmp)

                LineaEmp = CapaUtil.zFormatStr.sString(CStr(Me.Parametro("ParamNifEmp")), Recor.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                m_clsImpresionGeneral.EscribirTexto(LineaEmp)

                m_clsImpresionGeneral.EscribirTexto(" ")
            End If



            ' n ends as the index of the last distinct terminal, so -1 means there were no
            ' document rows. In that case the terminal loop runs zero times, the combined summary
            ' is skipped and only the closing line prints.
            Dim n As Integer = -1
            Dim t As Decimal = -1

            Dim term() As Decimal = Nothing

            Dim R2 As DsInformesPuente.DtDocIvaRow
            ' Sorting by Terminal puts equal values next to each other, so comparing each row with
            ' the previous terminal is enough to collect distinct terminals in ascending order.
            ' term grows by one slot for each new value. Example: terminals 3, 1, 3, 2 sort to 1,
            ' 2, 3, 3 and give term = {1, 2, 3} with n = 2.
            For Each R2 In dtDocIva.Select("", "Terminal")
                If R2.Terminal <> t Then
                    t = R2.Terminal
                    n += 1
                    If n = 0 Then
                        ReDim term(0)
                    Else
                        ReDim Preserve term(n)
                    End If
                    term(n) = t
                End If
            Next

            ' These parallel arrays are the rate buckets for the current date. cuotaiva holds the
            ' rate, bases the summed base, prcbase the summed tax amount and totales base plus
            ' tax, while prciva "X" marks a bucket in use. Printing and clearing scan all 1000
            ' slots, but slot searches look only at the first 100.
            Dim bases(999) As Decimal
            Dim cuotaiva(999) As Decimal
            Dim totales(999) As Decimal
            Dim prcbase(999) As Decimal
            Dim prciva(999) As String

            For y As Integer = 0 To n

                ' The totals are reset for each terminal, so TotalGeneral ends up as that
                ' terminal's base plus tax, not a running total across terminals.
                TotaltBase = 0
                TotaltCuota = 0
                TotalGeneral = 0

                m_clsImpresionGeneral.EscribirTexto(Me.TituloListado)

                m_clsImpresionGeneral.EscribirTexto(Traduc(4272) & CDate(Me.Parametro("FechaInicial")))
                m_clsImpresionGeneral.EscribirTexto(Traduc(7996) & CDate(Me.Parametro("FechaFinal")))
                '''' Imprimimos los datos del turno en el caso de cierre por turnos
                m_clsImpresionGeneral.EscribirTexto(Traduc(5891) & Me.Parametro("Turno").ToString)

                m_clsImpresionGeneral.EscribirTexto(Traduc(4270) & term(y))
                ' FechaT is reused here to hold the terminal's description text.
                FechaT = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(term(y))
                m_clsImpresionGeneral.EscribirTexto(FechaT)

                If MostrarHoraImpresion Then
                    '''' Se Imprime la hora
                    m_clsImpresionGeneral.EscribirTexto(Traduc(5896) & Date.Now.ToLongTimeString)

                End If

                ' Se Imprime el terminal actual que se va a cerrar
                If Numerando Then
                    NumTerm = TerminalMaintenanceValidator.ObtenerNumeroListado(term(y))
                    m_clsImpresionGeneral.EscribirTexto(Traduc(5897) & NumTerm)
                End If

                m_clsImpresionGeneral.EscribirTexto(Recor.Ralla)
                ' The headings line up with the detail rows below: date (10), base (7), rate (4),
                ' tax amount (7) and total (8), separated by single spaces.
                m_clsImpresionGeneral.EscribirTexto(Traduc(3369) & "         " & Traduc(4068) & "    %    " & NombreImpuesto & "    " & Traduc(3777))
                m_clsImpresionGeneral.EscribirTexto(Recor.Ralla)
                Dim I As Integer
                Dim ImprimirFecha As Boolean = False

                ' Rows are taken in the order Select returns them, with no sort, so a date that
                ' reappears after a different date is printed as a separate group.
                For Each R In dtDocIva.Select("Terminal = " & term(y))
                    ' When a row's date differs from the previous row's date, the buckets filled
                    ' so far belong to that previous date and are printed before this row is
                    ' added.
                    If dato > CDate("01/01/1500") And R.Fecha <> dato Then
                        For I = 0 To 999
                            If prciva(I) = "X" Then
                                FechaT = zFormatStr.sFecha(dato, zFormatStr.TipoFecha.SoloFecha, Nothing, _
                                10, zFormatStr.TipoAlineado.Izquierda)
                                Base = zFormatStr.sDecimal(bases(I), zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                                Iva = zFormatStr.sDecimal(cuotaiva(I), zFormatStr.TipoDecimales.Basico, 2, True, False, 4, zFormatStr.TipoAlineado.Derecha)
                                Cuota = zFormatStr.sDecimal(prcbase(I), zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                                Total = zFormatStr.sDecimal(totales(I), zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)

                                ' Only the first bucket line of a date shows the date; later lines
                                ' are padded with 11 spaces, the width of the 10-character date
                                ' plus its separator.
                                If ImprimirFecha = False Then
                                    m_clsImpresionGeneral.EscribirTexto(FechaT & " " & Base & " " & Iva & " " & Cuota & " " & Total)
                                    ImprimirFecha = True
                                Else
                                    m_clsImpresionGeneral.EscribirTexto("           " & Base & " " & Iva & " " & Cuota & " " & Total)
                                End If
                            End If
                        Next I
                        ' After printing, every bucket is cleared so the new date starts empty.
                        ImprimirFecha = False
                        For I = 0 To 999
                            bases(I) = 0
                            prcbase(I) = 0
                            totales(I) = 0
                            prciva(I) = ""
                            cuotaiva(I) = 0
                        Next I
                    End If

                    ' The bucket search picks the slot that already holds this rate, or else the
                    ' slot after the last one with a non-zero base. Example: with rates 21 and 10
                    ' in slots 0 and 1, rate 10 stops at slot 1. Rate 4 passes both slots, so
                    ' Posicion becomes 2 and stays 2 because the later slots have zero bases.
                    ' Empty slots hold rate 0, so a rate of 0 matches the first empty slot
                    ' reached.
                    Dim Posicion As Integer = 0

                    If R.Base1 <> 0 Then
                        Posicion = 0
                        For I = 0 To 99
                            If cuotaiva(I) = R.IVA1 Then
                                Posicion = I
                                Exit For
                            ElseIf bases(I) <> 0 Then
                                Posicion = I + 1
                            End If
                        Next
                        cuotaiva(Posicion) = R.IVA1
                        bases(Posicion) += R.Base1
                        prcbase(Posicion) += R.Importe_IVA1
                        totales(Posicion) += R.Importe_IVA1 + R.Base1
                        prciva(Posicion) = "X"
                    End If

                    ' The same search and accumulation repeat for triples 2 to 5, and a triple
                    ' whose base is zero adds nothing to the buckets.
                    If R.Base2 <> 0 Then
                        Posicion = 0
                        For I = 0 To 99
                            If cuotaiva(I) = R.IVA2 Then
                                Posicion = I
                                Exit For
                            ElseIf bases(I) <> 0 Then
                                Posicion = I + 1
                            End If
                        Next
                        cuotaiva(Posicion) = R.IVA2
                        bases(Posicion) += R.Base2
                        prcbase(Posicion) += R.Importe_IVA2
                        totales(Posicion) += R.Importe_IVA2 + R.Base2
                        prciva(Posicion) = "X"
                    End If
                    If R.Base3 <> 0 Then
                        Posicion = 0
                        For I = 0 To 99
                            If cuotaiva(I) = R.IVA3 Then
                                Posicion = I
                                Exit For
                            ElseIf bases(I) <> 0 Then
                                Posicion = I + 1
                            End If
                        Next
                        cuotaiva(Posicion) = R.IVA3
                        bases(Posicion) += R.Base3
                        prcbase(Posicion) += R.Importe_IVA3
                        totales(Posicion) += R.Importe_IVA3 + R.Base3
                        prciva(Posicion) = "X"
                    End If
                    If R.Base4 <> 0 Then
                        Posicion = 0
                        For I = 0 To 99
                            If cuotaiva(I) = R.IVA4 Then
                                Posicion = I
                                Exit For
                            ElseIf bases(I) <> 0 Then
                                Posicion = I + 1
                            End If
                        Next
                        cuotaiva(Posicion) = R.IVA4
                        bases(Posicion) += R.Base4
                        prcbase(Posicion) += R.Importe_IVA4
                        totales(Posicion) += R.Importe_IVA4 + R.Base4
                        prciva(Posicion) = "X"
                    End If
                    If R.Base5 <> 0 Then
                        Posicion = 0
                        For I = 0 To 99
                            If cuotaiva(I) = R.IVA5 Then
                                Posicion = I
                                Exit For
                            ElseIf bases(I) <> 0 Then
                                Posicion = I + 1
                            End If
                        Next
                        cuotaiva(Posicion) = R.IVA5
                        bases(Posicion) += R.Base5
                        prcbase(Posicion) += R.Importe_IVA5
                        totales(Posicion) += R.Importe_IVA5 + R.Base5
                        prciva(Posicion) = "X"
                    End If

                    ' The terminal totals add all five bases and tax amounts of every row
                    ' directly, not from the buckets.
                    TotaltBase += R.Base1 + R.Base2 + R.Base3 + R.Base4 + R.Base5
                    TotaltCuota += R.Importe_IVA1 + R.Importe_IVA2 + R.Importe_IVA3 + R.Importe_IVA4 + R.Importe_IVA5


                    ' Recording the date only after the buckets are updated is what lets the next
                    ' row detect a date change.
                    dato = R.Fecha
                Next

                ImprimirFecha = False

                ' The in-loop check never prints the last date's buckets, so they are flushed here
                ' with the same layout and cleared for the next terminal.
                If dato > CDate("01/01/1500") Then
                    For I = 0 To 999
                        If prciva(I) = "X" Then
                            FechaT = zFormatStr.sFecha(dato, zFormatStr.TipoFecha.SoloFecha, Nothing, _
                            10, zFormatStr.TipoAlineado.Izquierda)
                            Base = zFormatStr.sDecimal(bases(I), zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                            Iva = zFormatStr.sDecimal(cuotaiva(I), zFormatStr.TipoDecimales.Basico, 2, True, False, 4, zFormatStr.TipoAlineado.Derecha)
                            Cuota = zFormatStr.sDecimal(prcbase(I), zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                            Total = zFormatStr.sDecimal(totales(I), zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)

                            If ImprimirFecha = False Then
                                m_clsImpresionGeneral.EscribirTexto(FechaT & " " & Base & " " & Iva & " " & Cuota & " " & Total)
                                ImprimirFecha = True
                            Else
                                m_clsImpresionGeneral.EscribirTexto("           " & Base & " " & Iva & " " & Cuota & " " & Total)
                            End If
                        End If
                    Next I
                    ImprimirFecha = False
                    For I = 0 To 999
                        bases(I) = 0
                        prcbase(I) = 0
                        totales(I) = 0
                        prciva(I) = ""
                        cuotaiva(I) = 0
                    Next I
                End If

                m_clsImpresionGeneral.EscribirTexto(Recor.Ralla)

                ' Example: a base total of 100.00 and a tax total of 21.00 give a printed total of
                ' 121.00.
                TotalGeneral += TotaltBase + TotaltCuota
                Base = zFormatStr.sDecimal(TotaltBase, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                Iva = zFormatStr.sDecimal(TotaltCuota, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                Total = zFormatStr.sDecimal(TotalGeneral, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                m_clsImpresionGeneral.EscribirTexto(Traduc(3777).ToUpper & "   " & Base & "     " & Iva & " " & Total)
                m_clsImpresionGeneral.EscribirTexto(Recor.Ralla)

                m_clsImpresionGeneral.EscribirTexto(CapaUtil.zFormatStr.sString(Traduc(6118) & NombreImpuesto, Recor.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro))
                m_clsImpresionGeneral.EscribirTexto(" ")
                m_clsImpresionGeneral.EscribirTexto("% " & AbreviaturaImpuesto & "       " & Traduc(4068) & "      " & Traduc(6122) & " " & NombreImpuesto & "     " & "TOTAL")

                Dim R3 As DsInformes.IvaRow
                ' This terminal's summary comes from dtResumenIva, filtered on the same terminal
                ' and sorted by Numerico1, which prints in the rate column. Numerico2 and
                ' Numerico3 print as base and tax, and their sum prints as the total.
                For Each R3 In dtResumenIva.Select("Terminal = " & term(y), "Numerico1")
                    Cuota = CapaUtil.zFormatStr.sDecimal(R3.Numerico1, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 5, _
                    CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                    Base = zFormatStr.sDecimal(R3.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                    Iva = zFormatStr.sDecimal(R3.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                    Total = zFormatStr.sDecimal(R3.Numerico2 + R3.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                    m_clsImpresionGeneral.EscribirTexto(Cuota & "    " & Base & "     " & Iva & " " & Total)
                Next
                m_clsImpresionGeneral.EscribirTexto(Recor.Ralla)
                m_clsImpresionGeneral.EscribirTexto(" ")
                m_clsImpresionGeneral.EscribirTexto(" ")
            Next

            ' The overall summary prints only when there are at least two terminals (n > 0). dtResumenIvaClienteTotal
            ' is read unfiltered.
            If n > 0 Then
                m_clsImpresionGeneral.EscribirTexto(CapaUtil.zFormatStr.sString("TOTAL GENERAL", Recor.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro))
                m_clsImpresionGeneral.EscribirTexto(CapaUtil.zFormatStr.sString(Traduc(6118) & NombreImpuesto, Recor.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro))
                m_clsImpresionGeneral.EscribirTexto(" ")
                m_clsImpresionGeneral.EscribirTexto("% " & AbreviaturaImpuesto & "       " & Traduc(4068) & "      " & Traduc(6122) & " " & NombreImpuesto & "     " & "TOTAL")

                ' The combined summary uses the same columns and widths as the per-terminal
                ' summary, with rows in the order Select returns them.
                For Each R3 As DsInformes.IvaRow In dtResumenIvaClienteTotal.Select()
                    Cuota = CapaUtil.zFormatStr.sDecimal(R3.Numerico1, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 5, _
                    CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                    Base = zFormatStr.sDecimal(R3.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                    Iva = zFormatStr.sDecimal(R3.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                    Total = zFormatStr.sDecimal(R3.Numerico2 + R3.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                    m_clsImpresionGeneral.EscribirTexto(Cuota & "    " & Base & "     " & Iva & " " & Total)
                Next
                m_clsImpresionGeneral.EscribirTexto(Recor.Ralla)
                m_clsImpresionGeneral.EscribirTexto(" ")
                m_clsImpresionGeneral.EscribirTexto(" ")
            End If

            ' The closing line is centred on the report width and always prints, even when there
            ' were no terminals.
            FechaT = CapaUtil.zFormatStr.sString(Traduc(5900), Recor.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
            m_clsImpresionGeneral.EscribirTexto(FechaT)
        End Sub
    End Class
End Class
