' Prints a tax listing with one section per terminal found in DtDocIvaFac, after an optional
' centred block of company data. Distinct terminals are first collected from the rows sorted by
' terminal. Each section then prints its header, sums each day's rows into per-rate lines, prints
' the section totals, and prints a rate summary taken from DtResumenIva for that terminal. The
' per-day slot arrays and xFechaAnterior are shared across all sections, and the slots are cleared
' after each section. With two or more terminals, a general total from DtResumenIva_Total follows,
' and a centred closing text always ends the listing.
Imports CapaUtil
Imports CapaUtil.zClsListado
Imports Traducs.Traducs

Partial Public Class SalesReports3
    Public Class IvaTerminalListing
        Inherits ParameterListing

        ''' <summary>
        ''' Writes the whole listing through xImpresoraGeneral, with one section per distinct
        ''' terminal found in DtDocIvaFac.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(xVartrabajo As VarTrabajo, xImpresora As PrintSettings, xImpresoraGeneral As zClsImpresionGeneral)
            Dim xRs As DsInformesPuente.DtDocIvaFacRow
            ' The date 01/01/1500 marks that no row has been read yet, so the day flush and the
            ' final flush are both skipped until a real date is stored here.
            Dim xFechaAnterior As Date = CDate("01/01/1500")

            Dim Numero As Integer = 0
            Dim HayQueNumerar As Boolean = False
            Dim cad1 As String
            Dim Cad2 As String
            Dim Cad3 As String
            Dim Cad4 As String
            Dim Cad5 As String
            Dim sTotalGeneralIva As Decimal
            Dim sTotalIva As Decimal
            Dim sTotalBase As Decimal

            ' Numbering is turned on once for the whole listing, so either every terminal section
            ' prints a listing number or none does.
            If ParametroSQL("HayQueNumerar") Then HayQueNumerar = True
            ' The line width comes from the printer's character width but is never less than 56. A
            ' 40-column printer still gets 56-character separators and centring.
            xVartrabajo.Ancho = Convert.ToInt32(xImpresora.Impresora.Ancho_Caracteres)
            If xVartrabajo.Ancho < 56 Then xVartrabajo.Ancho = 56

            xVartrabajo.Ralla = New String("-"c, xVartrabajo.Ancho)

            ' The whole company block, address and tax ID included, is printed only when the
            ' company name is non-empty.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                cad1 = zFormatStr.sString(CStr(Parametro("ParamNombreEmp")), xVartrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                xImpresoraGeneral.EscribirTexto(cad1)

                cad1 = zFormatStr.sString(CStr(Parametro("ParamDireccionEmp")), xVartrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                xImpresoraGeneral.EscribirTexto(cad1)

                cad1 = zFormatStr.sString(CStr(Parametro("ParamPoblacionEmp")), xVartrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                xImpresoraGeneral.EscribirTexto(cad1)

                cad1 = zFormatStr.sString(CStr(Parametro("ParamNifEmp")), xVartrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                xImpresoraGeneral.EscribirTexto(cad1)

                xImpresoraGeneral.EscribirTexto(" ")
            End If

            ' The rows are sorted by Terminal, so equal terminals are adjacent and each change of
            ' value adds one entry. Example: terminals 3, 3, 5 give Terminales = {3, 5} and Items
            ' = 1. TerminalActual starts at -1 so that the first row always adds an entry. With an
            ' empty table, Items stays -1, Terminales stays Nothing, the section loop never runs,
            ' and only the header block and the closing text are printed.
            Dim Terminales() As Decimal = Nothing
            Dim TerminalActual As Decimal = -1
            Dim Items As Integer = -1

            For Each xRs In DtDocIvaFac.Select("", "Terminal")
                If xRs.Terminal <> TerminalActual Then
                    TerminalActual = xRs.Terminal
                    Items = Items + 1
                    If Items = 0 Then
                        ReDim Terminales(0)
                    Else
                        ReDim Preserve Terminales(Items)
                    End If

                    Terminales(Items) = TerminalActual
                End If
            Next

            ' These arrays are parallel slots for the current day, one slot per tax rate. Iva
            ' holds the rate, BaseRe the summed base, TotalIva the summed tax, Tipo the summed
            ' base plus tax, and Letra = "X" marks a slot as used.
            Dim BaseRe(999) As Decimal
            Dim Iva(999) As Decimal
            Dim TotalIva(999) As Decimal
            Dim Letra(999) As String
            Dim Tipo(999) As Decimal
            Dim PosActual As Integer
            Dim InterL As String
            Dim Linea As Integer
            For Idx As Integer = 0 To Items
                ' Section totals restart for each terminal. sTotalGeneralIva is reset as well, so
                ' it only ever receives one section's base plus tax.
                sTotalBase = 0
                sTotalIva = 0
                sTotalGeneralIva = 0
                xImpresoraGeneral.EscribirTexto(DirectCast(Me, zClsListado).TituloListado)
                xImpresoraGeneral.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
                xImpresoraGeneral.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
                xImpresoraGeneral.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString())
                xImpresoraGeneral.EscribirTexto(Traduc(4270) & Terminales(Idx))

                ' Prints the terminal's description under its number.
                InterL = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(Terminales(Idx))
                xImpresoraGeneral.EscribirTexto(InterL)

                If MostrarHoraImpresion Then
                    xImpresoraGeneral.EscribirTexto(Traduc(5896) & DateTime.Now.ToLongTimeString)
                End If

                If HayQueNumerar Then
                    ' Every section gets the next listing number of the terminal being printed.
                    Numero = TerminalMaintenanceValidator.ObtenerNumeroListado(Terminales(Idx))

                    xImpresoraGeneral.EscribirTexto(Traduc(5897) & Numero)
                End If

                xImpresoraGeneral.EscribirTexto(xVartrabajo.Ralla)
                xImpresoraGeneral.EscribirTexto(Traduc(3369) & "         " & Traduc(4068) & "    %     " & NombreImpuesto & "    " & Traduc(3777))
                xImpresoraGeneral.EscribirTexto(xVartrabajo.Ralla)
                ' v is False until the first line of a day is printed. That first line carries the
                ' date, and the day's later lines start with 11 spaces instead, the date width of
                ' 10 plus its separator.
                Dim v As Boolean = False

                ' This select has no sort order. A day is flushed whenever Fecha differs from the
                ' previous row's, so rows of one date are summed together only when they arrive
                ' next to each other.
                For Each xRs In DtDocIvaFac.Select("Terminal = " & Terminales(Idx))
                    ' This flushes the finished day before the current row is added. It runs only
                    ' once a previous date exists and the date has changed.
                    If xFechaAnterior > CDate("01/01/1500") And xRs.Fecha <> xFechaAnterior Then
                        For i As Integer = 0 To 999
                            If Letra(i) = "X" Then
                                ' The widths are 10 for the date, 7 for the base, 4 for the rate,
                                ' 7 for the tax and 8 for base plus tax. Slots are printed in
                                ' index order, which is the order in which each rate first
                                ' appeared that day.
                                Cad3 = zFormatStr.sFecha(xFechaAnterior, zFormatStr.TipoFecha.SoloFecha, Longitud:=10)
                                Cad4 = zFormatStr.sDecimal(BaseRe(i), zFormatStr.TipoDecimales.Basico, 2, True, Longitud:=7)
                                Cad5 = zFormatStr.sDecimal(Iva(i), zFormatStr.TipoDecimales.Basico, 2, True, Longitud:=4)
                                cad1 = zFormatStr.sDecimal(TotalIva(i), zFormatStr.TipoDecimales.Basico, 2, True, Longitud:=7)
                                Cad2 = zFormatStr.sDecimal(Tipo(i), zFormatStr.TipoDecimales.Basico, 2, True, Longitud:=8)

                                If v = False Then
                                    xImpresoraGeneral.EscribirTexto(Cad3 & " " & Cad4 & " " & Cad5 & " " & cad1 & " " & Cad2)
                                    v = True
                                Else
                                    xImpresoraGeneral.EscribirTexto("           " & Cad4 & " " & Cad5 & " " & cad1 & " " & Cad2)
                                End If
                            End If
                        Next i
                        v = False

                        ' Clearing every slot lets the next day start with no rates, so the slot
                        ' search begins again at index 0.
                        For i As Integer = 0 To 999
                            BaseRe(i) = 0
                            TotalIva(i) = 0
                            Tipo(i) = 0
                            Letra(i) = ""
                            Iva(i) = 0
                        Next i

                    End If

                    ' A Decimal used as a condition is True when non-zero, so a pair whose base is
                    ' zero adds no slot even if its tax is not zero.
                    If xRs.Base1 Then
                        PosActual = 0
                        Linea = 0
                        Do
                            ' Find the slot already holding this rate. Otherwise PosActual ends
                            ' just after the last slot marked as used. Example: with slots 0
                            ' = 21 and 1 = 10, a row at 4 finds no match and goes to slot 2. Empty
                            ' slots hold rate 0, so a 0% rate matches the first empty slot. The
                            ' scan stops after index 99, so only 100 slots per day are ever
                            ' filled, though the arrays hold 1000.
                            If Iva(Linea) = xRs.IVA1 Then
                                PosActual = Linea
                                Exit Do
                            Else
                                If Letra(Linea) = "X" Then PosActual = Linea + 1
                            End If
                            Linea = Linea + 1
                            If Linea > 99 Then Exit Do
                        Loop
                        ' The rate is written and the amounts are added to the chosen slot.
                        ' Example: Base1 100 at IVA1 21 with Importe_IVA1 21 adds 100 to BaseRe,
                        ' 21 to TotalIva and 121 to Tipo, and marks the slot "X".
                        Iva(PosActual) = xRs.IVA1
                        BaseRe(PosActual) += xRs.Base1
                        TotalIva(PosActual) += xRs.Importe_IVA1
                        Tipo(PosActual) += xRs.Importe_IVA1 + xRs.Base1
                        Letra(PosActual) = "X"
                    End If

                    ' The second to fifth pairs use the same slot search as the first. When two
                    ' pairs of one row share a rate, both are added to the same slot.
                    If xRs.Base2 Then
                        PosActual = 0
                        Linea = 0
                        Do
                            If Iva(Linea) = xRs.IVA2 Then
                                PosActual = Linea
                                Exit Do
                            Else
                                If Letra(Linea) = "X" Then PosActual = Linea + 1
                            End If
                            Linea = Linea + 1
                            If Linea > 99 Then Exit Do
                        Loop
                        Iva(PosActual) = xRs.IVA2
                        BaseRe(PosActual) += xRs.Base2
                        TotalIva(PosActual) += xRs.Importe_IVA2
                        Tipo(PosActual) += xRs.Importe_IVA2 + xRs.Base2
                        Letra(PosActual) = "X"
                    End If

                    If xRs.Base3 Then
                        PosActual = 0
                        Linea = 0
                        Do
                            If Iva(Linea) = xRs.IVA3 Then
                                PosActual = Linea
                                Exit Do
                            Else
                                If Letra(Linea) = "X" Then PosActual = Linea + 1
                            End If
                            Linea = Linea + 1
                            If Linea > 99 Then Exit Do
                        Loop
                        Iva(PosActual) = xRs.IVA3
                        BaseRe(PosActual) += xRs.Base3
                        TotalIva(PosActual) += xRs.Importe_IVA3
                        Tipo(PosActual) += xRs.Importe_IVA3 + xRs.Base3
                        Letra(PosActual) = "X"
                    End If

                    If xRs.Base4 Then
                        PosActual = 0
                        Linea = 0
                        Do
                            If Iva(Linea) = xRs.IVA4 Then
                                PosActual = Linea
                                Exit Do
                            Else
                                If Letra(Linea) = "X" Then PosActual = Linea + 1
                            End If
                            Linea = Linea + 1
                            If Linea > 99 Then Exit Do
                        Loop
                        Iva(PosActual) = xRs.IVA4
                        BaseRe(PosActual) += xRs.Base4
                        TotalIva(PosActual) += xRs.Importe_IVA4
                        Tipo(PosActual) += xRs.Importe_IVA4 + xRs.Base4
                        Letra(PosActual) = "X"
                    End If

                    If xRs.Base5 Then
                        PosActual = 0
                        Linea = 0
                        Do
                            If Iva(Linea) = xRs.IVA5 Then
                                PosActual = Linea
                                Exit Do
                            Else
                                If Letra(Linea) = "X" Then PosActual = Linea + 1
                            End If
                            Linea = Linea + 1
                            If Linea > 99 Then Exit Do
                        Loop
                        Iva(PosActual) = xRs.IVA5
                        BaseRe(PosActual) += xRs.Base5
                        TotalIva(PosActual) += xRs.Importe_IVA5
                        Tipo(PosActual) += xRs.Importe_IVA5 + xRs.Base5
                        Letra(PosActual) = "X"
                    End If

                    ' Section totals add all five pairs with no non-zero check. Zero pairs add
                    ' nothing, so these totals match the sum of every printed day line.
                    sTotalBase += xRs.Base1 + xRs.Base2 + xRs.Base3 + xRs.Base4 + xRs.Base5
                    sTotalIva += xRs.Importe_IVA1 + xRs.Importe_IVA2 + xRs.Importe_IVA3 + xRs.Importe_IVA4 + xRs.Importe_IVA5

                    ' Storing the date of each row here is what lets the next row detect a change
                    ' of day.
                    xFechaAnterior = xRs.Fecha
                Next

                v = False

                ' After the last row of a terminal, its final day is still held in the slots and
                ' is printed here. xFechaAnterior is not reset between sections. At the next
                ' terminal's first change of date, the flush finds every slot empty and prints
                ' nothing.
                If xFechaAnterior > CDate("01/01/1500") Then
                    For i As Integer = 0 To 999
                        If Letra(i) = "X" Then
                            Cad3 = zFormatStr.sFecha(xFechaAnterior, zFormatStr.TipoFecha.SoloFecha, Longitud:=10)
                            Cad4 = zFormatStr.sDecimal(BaseRe(i), zFormatStr.TipoDecimales.Basico, 2, True, Longitud:=7)
                            Cad5 = zFormatStr.sDecimal(Iva(i), zFormatStr.TipoDecimales.Basico, 2, True, Longitud:=4)
                            cad1 = zFormatStr.sDecimal(TotalIva(i), zFormatStr.TipoDecimales.Basico, 2, True, Longitud:=7)
                            Cad2 = zFormatStr.sDecimal(Tipo(i), zFormatStr.TipoDecimales.Basico, 2, True, Longitud:=8)

                            If v = False Then
                                xImpresoraGeneral.EscribirTexto(Cad3 & " " & Cad4 & " " & Cad5 & " " & cad1 & " " & Cad2)
                                v = True
                            Else
                                xImpresoraGeneral.EscribirTexto("           " & Cad4 & " " & Cad5 & " " & cad1 & " " & Cad2)
                            End If
                        End If
                    Next i
                    v = False
                    ' Clearing the slots here keeps one terminal's last day from being added into
                    ' the next terminal's first day.
                    For i As Integer = 0 To 999
                        BaseRe(i) = 0
                        TotalIva(i) = 0
                        Tipo(i) = 0
                        Letra(i) = ""
                        Iva(i) = 0
                    Next i
                End If

                xImpresoraGeneral.EscribirTexto(xVartrabajo.Ralla)
                ' sTotalGeneralIva was zero at the start of the section, so this equals base plus
                ' tax. Example: base 1000 and tax 210 give 1210.
                sTotalGeneralIva = sTotalGeneralIva + (sTotalBase + sTotalIva)

                ' The totals line uses widths of 10 for the base, 8 for the tax and 10 for base
                ' plus tax.
                Cad3 = zFormatStr.sDecimal(sTotalBase, zFormatStr.TipoDecimales.Basico, 2, True, Longitud:=10)
                Cad4 = zFormatStr.sDecimal(sTotalIva, zFormatStr.TipoDecimales.Basico, 2, True, Longitud:=8)
                Cad5 = zFormatStr.sDecimal(sTotalGeneralIva, zFormatStr.TipoDecimales.Basico, 2, True, Longitud:=10)

                xImpresoraGeneral.EscribirTexto(Traduc(3777) & "     " & Cad3 & " " & Cad4 & " " & Cad5)
                xImpresoraGeneral.EscribirTexto(xVartrabajo.Ralla)

                xImpresoraGeneral.EscribirTexto(sString(Traduc(6118) & NombreImpuesto, xVartrabajo.Ancho, zFormatStr.TipoAlineado.Centro))
                xImpresoraGeneral.EscribirTexto(" ")
                xImpresoraGeneral.EscribirTexto("% " & AbreviaturaImpuesto & "       " & Traduc(4068).ToUpper() & "      " & Traduc(6122) & " " & NombreImpuesto)

                ' DtResumenIva rows for this terminal are listed in ascending Numerico1.
                ' Numerico1, Numerico2 and Numerico3 are printed under the rate, base and tax
                ' headings in that order, with the rate left-aligned in 5 characters.
                For Each rTotFam As DsInformes.IvaRow In DtResumenIva.Select("Terminal = " & Terminales(Idx), "Numerico1")
                    Cad3 = zFormatStr.sDecimal(rTotFam.Numerico1, zFormatStr.TipoDecimales.Basico, 2, True, False, 5, zFormatStr.TipoAlineado.Izquierda)
                    Cad4 = zFormatStr.sDecimal(rTotFam.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, Longitud:=10)
                    Cad5 = zFormatStr.sDecimal(rTotFam.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, Longitud:=10)
                    xImpresoraGeneral.EscribirTexto(Cad3 & "    " & Cad4 & "     " & Cad5)
                Next rTotFam

                xImpresoraGeneral.EscribirTexto(xVartrabajo.Ralla)
                xImpresoraGeneral.EscribirTexto(" ")
                xImpresoraGeneral.EscribirTexto(" ")
            Next


            ' Items > 0 means at least two terminals. DtResumenIva_Total is read unfiltered, and its TOTAL
            ' column is Numerico2 plus Numerico3.
            If Items > 0 Then
                ' The title is fixed text, unlike the translated headings around it.
                xImpresoraGeneral.EscribirTexto(sString("TOTAL GENERAL", xVartrabajo.Ancho, zFormatStr.TipoAlineado.Centro))
                xImpresoraGeneral.EscribirTexto(sString(Traduc(6118) & NombreImpuesto, xVartrabajo.Ancho, zFormatStr.TipoAlineado.Centro))
                xImpresoraGeneral.EscribirTexto(" ")
                xImpresoraGeneral.EscribirTexto("% " & AbreviaturaImpuesto & "       " & Traduc(4068) & "      " & Traduc(6122) & " " & NombreImpuesto & "     TOTAL")
                ' Every row of DtResumenIva_Total is printed in the table's own order, with no
                ' filter by terminal and no sort.
                For Each rTotal As DsInformes.IvaRow In DtResumenIva_Total.Select
                    Cad3 = zFormatStr.sDecimal(rTotal.Numerico1, zFormatStr.TipoDecimales.Basico, 2, True, False, 5, zFormatStr.TipoAlineado.Izquierda)
                    Cad4 = zFormatStr.sDecimal(rTotal.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, Longitud:=10)
                    Cad5 = zFormatStr.sDecimal(rTotal.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, Longitud:=10)
                    cad1 = zFormatStr.sDecimal(rTotal.Numerico2 + rTotal.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, Longitud:=10)
                    xImpresoraGeneral.EscribirTexto(Cad3 & "    " & Cad4 & "     " & Cad5 & " " & cad1)
                Next
                xImpresoraGeneral.EscribirTexto(xVartrabajo.Ralla)
                xImpresoraGeneral.EscribirTexto(" ")
                xImpresoraGeneral.EscribirTexto(" ")
            End If

            ' The closing text is printed once, after all sections, even when no terminal was
            ' found.
            cad1 = zFormatStr.sString(Traduc(5900), xVartrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
            xImpresoraGeneral.EscribirTexto(cad1)
        End Sub

    End Class

End Class
