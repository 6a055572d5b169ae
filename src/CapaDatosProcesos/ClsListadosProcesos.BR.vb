' Prints a tax summary listing as fixed-width text lines through ClsImp, one block per terminal
' found in DtDocIvaFacRec. Each block has a header, then detail lines grouped by date and tax
' rate, a totals footer, and a rate summary read from DtResumenIva. The detail is built by adding
' each row's five base/rate/tax triples into parallel slot arrays, one slot per rate; the arrays
' are printed and cleared whenever the date changes and again after the last row of the terminal.
' The slot arrays and FechaAnterior are declared once and carry over from one terminal to the
' next. When there is more than one terminal, a grand summary from DtResumenIvaTotal follows, and
' a closing line always ends the listing.
Imports CapaUtil

Partial Public Class SalesReports3
    Partial Public Class IvaSummaryListing
        Inherits ParameterListing

#Region "FUNCIONES INFORMES RESUMIDAS BR"

        ''' <summary>
        ''' VarTrabajo holds the width and rule line used by every later line. DeviceInfo supplies
        ''' only the printer's character width here, and every output line goes through
        ''' ClsImp.EscribirTexto.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(VarTrabajo As CapaUtil.zClsListado.VarTrabajo, DeviceInfo As PrintSettings, ClsImp As CapaUtil.zClsImpresionGeneral)
            ' A date far earlier than any document date means "no row read yet"; the date-break
            ' test and the final flush both compare against this same value, so all of them must
            ' change together.
            Dim FechaAnterior As Date = CDate("01/01/1500")
            Dim fila As CapaDatosProcesos.DsInformesDos.DtDocIvaFacRecRow
            Dim Cadena As String
            Dim Cadena1 As String
            Dim Cadena2 As String
            Dim Cadena3 As String
            Dim CadenaFecha As String
            Dim BaseTotal As Decimal
            Dim TotalIva As Decimal
            Dim TotalGeneral As Decimal
            Dim identerminal As Integer = 0
            Dim HayQueNumerar As Boolean = False

            ' Read from the SQL parameters rather than from the Parametro collection used for the
            ' header; when true, each terminal block prints a listing number.
            If CBool(MyBase.ParametroSQL("HayQueNumerar")) Then
                HayQueNumerar = True
            End If

            ' Definición Impresión
            VarTrabajo.Ancho = Convert.ToInt32(DeviceInfo.Impresora.Ancho_Caracteres)

            ' Narrow printers are raised to a floor of 56 characters, while wider ones keep their
            ' own width: 40 becomes 56 and 80 stays 80. The width sizes the rule line and all
            ' centered text.
            If VarTrabajo.Ancho < 56 Then
                VarTrabajo.Ancho = 56
            End If

            VarTrabajo.Ralla = New String("-"c, VarTrabajo.Ancho)

            ' Imprime cabecera datos empresa
            If CStr(MyBase.Parametro("ParamNombreEmp")) <> "" Then
                ' The company block prints only when the name is non-empty; address, town and tax
                ' id are then written without their own checks.
                Cadena = zFormatStr.sString(CStr(MyBase.Parametro("ParamNombreEmp")), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                ClsImp.EscribirTexto(Cadena)

                Cadena = zFormatStr.sString(CStr(MyBase.Parametro("ParamDireccionEmp")), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                ClsImp.EscribirTexto(Cadena)

                Cadena = zFormatStr.sString(CStr(MyBase.Parametro("ParamPoblacionEmp")), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                ClsImp.EscribirTexto(Cadena)

                Cadena = zFormatStr.sString(CStr(MyBase.Parametro("ParamNifEmp")), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                ClsImp.EscribirTexto(Cadena)

                ClsImp.EscribirTexto(" ")
            End If

            ' Lista de terminales
            Dim NumTerminales As Integer = -1
            ' Sorting by Terminal puts equal values next to each other, so comparing each row with
            ' the previous one yields the distinct terminals in ascending order. For example, rows
            ' with terminals 3,1,3,2 give Terminales = {1,2,3} and NumTerminales = 2.
            Dim TerminalAnterior As Decimal = -1D
            Dim Terminales() As Decimal = Nothing

            For Each fila2 As CapaDatosProcesos.DsInformesDos.DtDocIvaFacRecRow In DtDocIvaFacRec.Select("", "Terminal")
                If fila2.Terminal <> TerminalAnterior Then
                    TerminalAnterior = fila2.Terminal
                    NumTerminales = NumTerminales + 1
                    ' NumTerminales is the last filled index. With no rows it stays -1, so the
                    ' terminal loop runs zero times and Terminales stays Nothing.
                    If NumTerminales = 0 Then
                        ReDim Terminales(0)
                    Else
                        ReDim Preserve Terminales(NumTerminales)
                    End If
                    Terminales(NumTerminales) = TerminalAnterior
                End If
            Next

            ' Parallel slot arrays: slot k holds one rate for the current date, with its summed
            ' base, tax and base+tax, plus an "X" that decides whether the slot is printed.
            ' Flushing and clearing walk all 1000 slots, but the slot search below only looks at
            ' the first 100.
            Dim BasesIva() As Decimal = New Decimal(999) {}
            Dim ImportesIva() As Decimal = New Decimal(999) {}
            Dim TotalesIva() As Decimal = New Decimal(999) {}
            Dim Marcas() As String = New String(999) {}
            Dim PorcentajesIva() As Decimal = New Decimal(999) {}
            Dim Indice As Integer = 0
            Dim DescTerminal As String
            Dim j As Integer
            Dim n As Integer

            ' Lazo de impresión por terminal
            For rb As Integer = 0 To NumTerminales
                ' Zeroed for each terminal, so the footer amounts belong to this terminal alone.
                BaseTotal = 0
                TotalIva = 0
                TotalGeneral = 0

                ClsImp.EscribirTexto(TituloListado)
                ' The period dates pass through CDate and then CStr, so they print in the current
                ' culture's date format.
                ClsImp.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CStr(CDate(MyBase.Parametro("FechaInicial"))))
                ClsImp.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CStr(CDate(MyBase.Parametro("FechaFinal"))))
                ClsImp.EscribirTexto(Traducs.Traducs.Traduc(5891) & MyBase.Parametro("Turno").ToString())
                ClsImp.EscribirTexto(Traducs.Traducs.Traduc(4270) & CStr(Terminales(rb)))

                DescTerminal = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(Terminales(rb))
                ClsImp.EscribirTexto(DescTerminal)

                If MostrarHoraImpresion Then
                    ClsImp.EscribirTexto(Traducs.Traducs.Traduc(5896) & DateTime.Now.ToLongTimeString())
                End If

                If HayQueNumerar Then
                    ' Each terminal block takes the next listing number of its own terminal.
                    identerminal = TerminalMaintenanceValidator.ObtenerNumeroListado(Terminales(rb))
                    ClsImp.EscribirTexto(Traducs.Traducs.Traduc(5897) & CStr(identerminal))
                End If

                ClsImp.EscribirTexto(VarTrabajo.Ralla)
                ' Column order of this heading matches the detail lines: date, base, rate, tax,
                ' total.
                ClsImp.EscribirTexto(Traducs.Traducs.Traduc(3369) & "         " & Traducs.Traducs.Traduc(4068) & "    %    " & NombreImpuesto & "    " & Traducs.Traducs.Traduc(3777))
                ClsImp.EscribirTexto(VarTrabajo.Ralla)

                Dim ImpresaFecha As Boolean = False

                ' Only this terminal's rows, in the table's own order because no sort is given.
                ' The per-date grouping below relies on rows of one date arriving one after
                ' another.
                For Each fila In DtDocIvaFacRec.Select("Terminal = " & CStr(Terminales(rb)))
                    ' Cambio de fecha: imprime lo acumulado
                    If FechaAnterior > CDate("01/01/1500") And fila.Fecha <> FechaAnterior Then
                        For j = 0 To 999
                            If Marcas(j) = "X" Then
                                CadenaFecha = zFormatStr.sFecha(FechaAnterior, zFormatStr.TipoFecha.SoloFecha, Nothing, 10, zFormatStr.TipoAlineado.Izquierda)
                                Cadena = zFormatStr.sDecimal(BasesIva(j), zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                                Cadena1 = zFormatStr.sDecimal(PorcentajesIva(j), zFormatStr.TipoDecimales.Basico, 2, True, False, 4, zFormatStr.TipoAlineado.Derecha)
                                Cadena2 = zFormatStr.sDecimal(ImportesIva(j), zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                                Cadena3 = zFormatStr.sDecimal(TotalesIva(j), zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                                ' Only the first rate printed for a date shows the date. Later
                                ' rates are indented 11 spaces, which is the 10-character date
                                ' plus its separator.
                                If Not ImpresaFecha Then
                                    ClsImp.EscribirTexto(CadenaFecha & " " & Cadena & " " & Cadena1 & " " & Cadena2 & " " & Cadena3)
                                    ImpresaFecha = True
                                Else
                                    ClsImp.EscribirTexto("           " & Cadena & " " & Cadena1 & " " & Cadena2 & " " & Cadena3)
                                End If
                            End If
                        Next
                        ' Resetting the flag and clearing every slot lets the new date start with
                        ' no rates.
                        ImpresaFecha = False
                        For j = 0 To 999
                            BasesIva(j) = 0
                            ImportesIva(j) = 0
                            TotalesIva(j) = 0
                            Marcas(j) = ""
                            PorcentajesIva(j) = 0
                        Next
                    End If

                    ' Triples with a zero base are skipped. The search returns the slot that
                    ' already holds this rate, or else one past the last slot with a non-zero
                    ' base. Example: slot 0 = 21% with base 100 and slot 1 = 10% with base 50. A
                    ' 4% triple sets Indice to 1 at n=0 and to 2 at n=1, and n=2 neither matches
                    ' nor has a base, so it lands in slot 2. A 10% triple stops at n=1.
                    If fila.Base1 <> 0 Then
                        Indice = 0
                        For n = 0 To 99
                            If PorcentajesIva(n) = fila.IVA1 Then
                                Indice = n
                                Exit For
                            End If
                            If BasesIva(n) <> 0 Then
                                Indice = n + 1
                            End If
                        Next
                        PorcentajesIva(Indice) = fila.IVA1
                        BasesIva(Indice) += fila.Base1
                        ImportesIva(Indice) += fila.Importe_IVA1
                        TotalesIva(Indice) += fila.Importe_IVA1 + fila.Base1
                        Marcas(Indice) = "X"
                    End If

                    ' Same search and accumulation as the first triple, using the second column
                    ' set. The five blocks differ only in the column suffix, so any change must be
                    ' repeated in all of them.
                    If fila.Base2 <> 0 Then
                        Indice = 0
                        For n = 0 To 99
                            If PorcentajesIva(n) = fila.IVA2 Then
                                Indice = n
                                Exit For
                            End If
                            If BasesIva(n) <> 0 Then
                                Indice = n + 1
                            End If
                        Next
                        PorcentajesIva(Indice) = fila.IVA2
                        BasesIva(Indice) += fila.Base2
                        ImportesIva(Indice) += fila.Importe_IVA2
                        TotalesIva(Indice) += fila.Importe_IVA2 + fila.Base2
                        Marcas(Indice) = "X"
                    End If

                    If fila.Base3 <> 0 Then
                        Indice = 0
                        For n = 0 To 99
                            If PorcentajesIva(n) = fila.IVA3 Then
                                Indice = n
                                Exit For
                            End If
                            If BasesIva(n) <> 0 Then
                                Indice = n + 1
                            End If
                        Next
                        PorcentajesIva(Indice) = fila.IVA3
                        BasesIva(Indice) += fila.Base3
                        ImportesIva(Indice) += fila.Importe_IVA3
                        TotalesIva(Indice) += fila.Importe_IVA3 + fila.Base3
                        Marcas(Indice) = "X"
                    End If

                    If fila.Base4 <> 0 Then
                        Indice = 0
                        For n = 0 To 99
                            If PorcentajesIva(n) = fila.IVA4 Then
                                Indice = n
                                Exit For
                            End If
                            If BasesIva(n) <> 0 Then
                                Indice = n + 1
                            End If
                        Next
                        PorcentajesIva(Indice) = fila.IVA4
                        BasesIva(Indice) += fila.Base4
                        ImportesIva(Indice) += fila.Importe_IVA4
                        TotalesIva(Indice) += fila.Importe_IVA4 + fila.Base4
                        Marcas(Indice) = "X"
                    End If

                    If fila.Base5 <> 0 Then
                        Indice = 0
                        For n = 0 To 99
                            If PorcentajesIva(n) = fila.IVA5 Then
                                Indice = n
                                Exit For
                            End If
                            If BasesIva(n) <> 0 Then
                                Indice = n + 1
                            End If
                        Next
                        PorcentajesIva(Indice) = fila.IVA5
                        BasesIva(Indice) += fila.Base5
                        ImportesIva(Indice) += fila.Importe_IVA5
                        TotalesIva(Indice) += fila.Importe_IVA5 + fila.Base5
                        Marcas(Indice) = "X"
                    End If

                    ' Terminal totals add all five bases and taxes of every row straight from the
                    ' row, apart from the slot arrays.
                    BaseTotal += fila.Base1 + fila.Base2 + fila.Base3 + fila.Base4 + fila.Base5
                    TotalIva += fila.Importe_IVA1 + fila.Importe_IVA2 + fila.Importe_IVA3 + fila.Importe_IVA4 + fila.Importe_IVA5
                    ' Stored after the row has been accumulated, so the next row's date test
                    ' compares against this row's date.
                    FechaAnterior = fila.Fecha
                Next

                ImpresaFecha = False

                ' Imprime lo acumulado de la última fecha
                If FechaAnterior > CDate("01/01/1500") Then
                    For j = 0 To 999
                        If Marcas(j) = "X" Then
                            CadenaFecha = zFormatStr.sFecha(FechaAnterior, zFormatStr.TipoFecha.SoloFecha, Nothing, 10, zFormatStr.TipoAlineado.Izquierda)
                            Cadena = zFormatStr.sDecimal(BasesIva(j), zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                            Cadena1 = zFormatStr.sDecimal(PorcentajesIva(j), zFormatStr.TipoDecimales.Basico, 2, True, False, 4, zFormatStr.TipoAlineado.Derecha)
                            Cadena2 = zFormatStr.sDecimal(ImportesIva(j), zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                            Cadena3 = zFormatStr.sDecimal(TotalesIva(j), zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                            If Not ImpresaFecha Then
                                ClsImp.EscribirTexto(CadenaFecha & " " & Cadena & " " & Cadena1 & " " & Cadena2 & " " & Cadena3)
                                ImpresaFecha = True
                            Else
                                ClsImp.EscribirTexto("           " & Cadena & " " & Cadena1 & " " & Cadena2 & " " & Cadena3)
                            End If
                        End If
                    Next
                    ImpresaFecha = False
                    For j = 0 To 999
                        BasesIva(j) = 0
                        ImportesIva(j) = 0
                        TotalesIva(j) = 0
                        Marcas(j) = ""
                        PorcentajesIva(j) = 0
                    Next
                End If

                ' Pié del terminal
                ClsImp.EscribirTexto(VarTrabajo.Ralla)
                ' TotalGeneral was zeroed at the start of this terminal, so it equals base plus
                ' tax: base 150.00 and tax 25.50 print 175.50.
                TotalGeneral += BaseTotal + TotalIva
                Cadena = zFormatStr.sDecimal(BaseTotal, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                Cadena1 = zFormatStr.sDecimal(TotalIva, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                Cadena2 = zFormatStr.sDecimal(TotalGeneral, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                ClsImp.EscribirTexto(Traducs.Traducs.Traduc(3777) & "     " & Cadena & " " & Cadena1 & " " & Cadena2)
                ClsImp.EscribirTexto(VarTrabajo.Ralla)

                ClsImp.EscribirTexto(zFormatStr.sString(Traducs.Traducs.Traduc(6118) & NombreImpuesto, VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro))
                ClsImp.EscribirTexto(" ")
                ClsImp.EscribirTexto("% " & AbreviaturaImpuesto & "       " & Traducs.Traducs.Traduc(4068) & "      " & Traducs.Traducs.Traduc(12974) & " " & NombreImpuesto & "     TOTAL")

                ' The per-rate summary comes from a separate table, filtered to this terminal and
                ' sorted by Numerico1, which prints as a percentage. The last column is Numerico2
                ' + Numerico3, calculated here rather than read from the table.
                For Each filaIva As CapaDatosProcesos.DsInformes.IvaRow In DtResumenIva.Select("Terminal = " & CStr(Terminales(rb)), "Numerico1")
                    Cadena = zFormatStr.sDecimal(filaIva.Numerico1, zFormatStr.TipoDecimales.Porcentaje, 2, True, False, 5, zFormatStr.TipoAlineado.Izquierda)
                    Cadena1 = zFormatStr.sDecimal(filaIva.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                    Cadena2 = zFormatStr.sDecimal(filaIva.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                    Cadena3 = zFormatStr.sDecimal(filaIva.Numerico2 + filaIva.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                    ClsImp.EscribirTexto(Cadena & "    " & Cadena1 & "     " & Cadena2 & " " & Cadena3)
                Next

                ClsImp.EscribirTexto(VarTrabajo.Ralla)
                ClsImp.EscribirTexto(" ")
                ClsImp.EscribirTexto(" ")
            Next

            ' Pié del informe: total general de todos los terminales
            If NumTerminales > 0 Then
                ' Reached only when NumTerminales > 0, meaning at least two terminals. With one
                ' terminal this block is skipped; with no rows, only the closing line prints.
                ClsImp.EscribirTexto(zFormatStr.sString("TOTAL GENERAL", VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro))
                ClsImp.EscribirTexto(zFormatStr.sString(Traducs.Traducs.Traduc(6118) & NombreImpuesto, VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro))
                ClsImp.EscribirTexto(" ")
                ClsImp.EscribirTexto("% " & AbreviaturaImpuesto & "       " & Traducs.Traducs.Traduc(4068) & "      " & Traducs.Traducs.Traduc(6122) & " " & NombreImpuesto & "     TOTAL")

                ' Select() with no arguments returns every row, unfiltered and in table order.
                For Each totIva As CapaDatosProcesos.DsInformes.IvaRow In DtResumenIvaTotal.Select()
                    Cadena = zFormatStr.sDecimal(totIva.Numerico1, zFormatStr.TipoDecimales.Porcentaje, 2, True, False, 5, zFormatStr.TipoAlineado.Izquierda)
                    Cadena1 = zFormatStr.sDecimal(totIva.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                    Cadena2 = zFormatStr.sDecimal(totIva.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                    Cadena3 = zFormatStr.sDecimal(totIva.Numerico2 + totIva.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                    ClsImp.EscribirTexto(Cadena & "    " & Cadena1 & "     " & Cadena2 & " " & Cadena3)
                Next

                ClsImp.EscribirTexto(VarTrabajo.Ralla)
                ClsImp.EscribirTexto(" ")
                ClsImp.EscribirTexto(" ")
            End If

            ' This closing line prints in every case, including a listing with no rows.
            Cadena = zFormatStr.sString(Traducs.Traducs.Traduc(5900), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
            ClsImp.EscribirTexto(Cadena)
        End Sub

#End Region

    End Class
End Class
