' Prints a text listing of delivery notes grouped by customer, followed by a summary of amounts
' per payment form. The header states the date, shift and terminal range. ImprimirListado
' overrides the base listing's print step and writes every line through InforImp.EscribirTexto,
' padding columns with zFormatStr to the printer's character width. Rows of dtAlbaranesNuevo are
' walked in customer, date and document order with two control breaks: a new document number
' prints the finished note, and a new customer prints the finished customer's subtotals and opens
' the next block. Report values come from Parametro and ParametroSQL, and payment-form rows from
' dtAlbaranesNuevoDos.
Imports CapaUtil
Imports Traducs

Partial Public Class SalesReports3
    Public Class DeliveryNoteListing
        Inherits ParameterListing

        ''' <summary>
        ''' Writes the listing in a fixed order: an optional company block, the title and parameter
        ''' header, note lines with customer subtotals, the payment-form summary and a closing text.
        ''' Var.Ancho and Var.Ralla are set here and reused for all centring and separator lines.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal Var As zClsListado.VarTrabajo, ByVal iParamImp As PrintSettings, ByVal InforImp As zClsImpresionGeneral)
            Dim Linea As String
            Dim LineaL As String
            Dim LineaC As String
            Dim LineaB As String
            Dim wNum_Factura As String
            Dim Nombre_Cliente As String
            Dim Codigo_Cliente As Decimal
            Dim I As Integer
            Dim Fecha_Factura As DateTime
            Dim Dl As Decimal
            Dim Dc As Decimal
            Dim Total_l As Decimal
            Dim Total_b As Decimal
            Dim Total_c As Decimal
            Dim Total_Fac As Decimal
            Dim Total_Pagos As Decimal
            Dim Total_Imp_Fac As Decimal
            Dim Total_Fac_l As Decimal
            Dim Total_Fac_b As Decimal
            Dim Total_Fac_c As Decimal
            Dim T As Decimal
            Dim Tit_L As String
            Dim Tit_B As String
            Dim Tit_C As String
            Dim wnalbara As Integer = 0
            Dim strnumerovisible As String = ""
            Dim hay_que_numerar As Boolean = False
            Dim DtSerieVenta As DsInformesDos.DtAlbaranesNuevoRow
            ' When the HayQueNumerar parameter is truthy, the header gains a listing-number line.
            If ParametroSQL("HayQueNumerar") Then
                hay_que_numerar = True
            End If

            Var.Ancho = Convert.ToInt32(iParamImp.Impresora.Ancho_Caracteres)
            ' The note line built below is 53 characters wide (18 + 10 + 7 + 7 + 7 plus four
            ' separating spaces), so this 56-character floor keeps it on one line on narrow
            ' printers.
            If Var.Ancho < 56 Then Var.Ancho = 56

            Var.Ralla = New String("-"c, Var.Ancho)

            ' Dl holds the customer whose block is open. A value of 0 means no customer is open
            ' yet, which stops the first row from printing an empty subtotal.
            Dl = 0
            ' Address, town and tax id print under the same check as the company name. They still
            ' print when the name is present but they are empty.
            If CType(Parametro("ParamNombreEmp"), String) <> "" Then
                Linea = zFormatStr.sString(CType(Parametro("ParamNombreEmp"), String), Var.Ancho, zFormatStr.TipoAlineado.Centro)
                InforImp.EscribirTexto(Linea)

                Linea = zFormatStr.sString(CType(Parametro("ParamDireccionEmp"), String), Var.Ancho, zFormatStr.TipoAlineado.Centro)
                InforImp.EscribirTexto(Linea)

                Linea = zFormatStr.sString(CType(Parametro("ParamPoblacionEmp"), String), Var.Ancho, zFormatStr.TipoAlineado.Centro)
                InforImp.EscribirTexto(Linea)

                Linea = zFormatStr.sString(CType(Parametro("ParamNifEmp"), String), Var.Ancho, zFormatStr.TipoAlineado.Centro)
                InforImp.EscribirTexto(Linea)

                InforImp.EscribirTexto(" ")
            End If

            Total_Fac_l = 0
            Total_Fac_b = 0
            Total_Fac_c = 0

            InforImp.EscribirTexto(TituloListado.ToUpper)

            InforImp.EscribirTexto(Traduc(6511) & " : " & CStr(CDate(Parametro("FechaInicial"))))
            InforImp.EscribirTexto(Traduc(5890) & "   : " & CStr(CDate(Parametro("FechaFinal"))))
            InforImp.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)
            InforImp.EscribirTexto(Traduc(4270) & CStr(CDec(Parametro("TerminalInicial"))))
            ' Each terminal bound prints as its number and then, on its own line, the description
            ' returned for it.
            strnumerovisible = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(CDec(Parametro("TerminalInicial")))
            InforImp.EscribirTexto(strnumerovisible)
            InforImp.EscribirTexto(Traduc(4270) & CStr(CDec(Parametro("TerminalFinal"))))
            strnumerovisible = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(CDec(Parametro("TerminalFinal")))
            InforImp.EscribirTexto(strnumerovisible)

            If MostrarHoraImpresion Then
                InforImp.EscribirTexto(Traduc(5896) & DateTime.Now.ToLongTimeString) 'Hora de la impresión
            End If
            If hay_que_numerar Then
                ' The listing number is fetched for the initial terminal only, even when the range
                ' covers several terminals.
                wnalbara = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                InforImp.EscribirTexto(Traduc(5897) & CStr(wnalbara))
            End If

            InforImp.EscribirTexto(Var.Ralla)
            InforImp.EscribirTexto("N. ALBARÁN         " & Traduc(3369).ToUpper & "        " & Traduc(3777).ToUpper & " " & Traduc(6947) & " " & Traduc(6948))
            InforImp.EscribirTexto(Var.Ralla)


            Dim DtFilas As DataRow()
            ' The control breaks below depend on this sort order. Rows of one note must be
            ' adjacent, and all notes of a customer must be contiguous; otherwise a note or
            ' customer would print more than once.
            DtFilas = dtAlbaranesNuevo.Select("", "Codigo_Cliente,Fecha,Numero_Documento")
            Codigo_Cliente = 0
            wNum_Factura = ""
            For I = 0 To DtFilas.Length - 1
                DtSerieVenta = CType(DtFilas(I), DsInformesDos.DtAlbaranesNuevoRow)

                'Linea =====================================================
                If wNum_Factura <> "" And wNum_Factura <> DtSerieVenta.Numero_Documento Then
                    ' Reached on the first row of a new note. The previous note prints before the
                    ' customer check below, so its amounts land in the previous customer's
                    ' subtotals. The columns are document total, amount paid and the pending
                    ' difference. For example, a total of 100.00 with payments of 30.00 and 50.00
                    ' prints 100.00, 80.00 and 20.00.
                    Total_Imp_Fac = Total_Pagos
                    T = Total_Fac
                    Dc = Total_Imp_Fac - T

                    LineaL = zFormatStr.sString(wNum_Factura, 18, zFormatStr.TipoAlineado.Izquierda)
                    LineaC = zFormatStr.sFecha(Fecha_Factura, zFormatStr.TipoFecha.SoloFecha, Nothing, 10, zFormatStr.TipoAlineado.Izquierda)
                    LineaB = zFormatStr.sDecimal(Total_Imp_Fac, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                    Tit_L = zFormatStr.sDecimal(T, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                    Tit_C = zFormatStr.sDecimal(Dc, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                    InforImp.EscribirTexto(LineaL & " " & LineaC & " " & LineaB & " " & Tit_L & " " & Tit_C)

                    Total_Fac_l = Total_Fac_l + Total_Imp_Fac
                    Total_Fac_b = Total_Fac_b + T
                    Total_Fac_c = Total_Fac_c + Dc
                    ' The current row opens the new note, so its own payment starts the running
                    ' paid amount instead of being added to the old note.
                    If Not DtSerieVenta.IsImporte_PagoNull() Then Total_Fac = DtSerieVenta.Importe_Pago Else Total_Fac = 0
                Else
                    ' Rows of one note accumulate their payment amounts here. Rows with no Importe_Pago
                    ' add nothing to the paid amount.
                    If Not DtSerieVenta.IsImporte_PagoNull() Then Total_Fac = Total_Fac + DtSerieVenta.Importe_Pago
                End If

                ' Customer break. The finished customer's subtotals print and are folded into
                ' Total_l, Total_b and Total_c. The column header is then repeated for the next
                ' customer.
                If DtSerieVenta.Codigo_Cliente <> Dl Then
                    If Dl <> 0 Then
                        InforImp.EscribirTexto(" ")
                        LineaL = zFormatStr.sDecimal(Total_Fac_l, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                        LineaC = zFormatStr.sDecimal(Total_Fac_b, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                        LineaB = zFormatStr.sDecimal(Total_Fac_c, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                        Total_l = Total_l + Total_Fac_l
                        Total_b = Total_b + Total_Fac_b
                        Total_c = Total_c + Total_Fac_c
                        ' Each label is padded to 20 characters and followed by its 7-character
                        ' amount.
                        Tit_L = zFormatStr.sString(Traduc(4576).ToUpper, 20, zFormatStr.TipoAlineado.Izquierda)
                        Tit_C = zFormatStr.sString(Traduc(404).ToUpper, 20, zFormatStr.TipoAlineado.Izquierda)
                        Tit_B = zFormatStr.sString(Traduc(405).ToUpper, 20, zFormatStr.TipoAlineado.Izquierda)
                        InforImp.EscribirTexto(Tit_L & LineaL)
                        InforImp.EscribirTexto(Tit_C & LineaC)
                        InforImp.EscribirTexto(Tit_B & LineaB)
                        InforImp.EscribirTexto(Var.Ralla)
                        InforImp.EscribirTexto("N. ALBARÁN         " & Traduc(3369).ToUpper & "        " & Traduc(3777).ToUpper & " " & Traduc(6947) & " " & Traduc(6948))
                        InforImp.EscribirTexto(Var.Ralla)
                    End If

                    ' The header line is the customer code and name, cut or padded to 47
                    ' characters. Subtotals then restart at zero for the new customer.
                    Nombre_Cliente = DtSerieVenta.Nombre_Cliente
                    LineaL = zFormatStr.sString(DtSerieVenta.Codigo_Cliente.ToString & " " & Nombre_Cliente, 47, zFormatStr.TipoAlineado.Izquierda)
                    InforImp.EscribirTexto(LineaL)
                    InforImp.EscribirTexto(" ")
                    Dl = DtSerieVenta.Codigo_Cliente
                    Total_Fac_l = 0
                    Total_Fac_b = 0
                    Total_Fac_c = 0
                End If

                ' These remember the current row, so the next break knows which note number and
                ' date to print.
                Codigo_Cliente = DtSerieVenta.Codigo_Cliente
                wNum_Factura = DtSerieVenta.Numero_Documento
                Fecha_Factura = DtSerieVenta.Fecha
                ' Only non-zero document totals replace Total_Pagos. A row carrying 0 leaves the
                ' last non-zero total in place for the note being built.
                If DtSerieVenta.Total_Documento <> 0 Then
                    Total_Pagos = DtSerieVenta.Total_Documento
                End If

            Next
            ' Breaks only fire on a change, so the last note and last customer are never printed
            ' inside the loop; this block and the next flush them. With an empty table,
            ' wNum_Factura stays empty and Dl stays 0, so both are skipped and only the header and
            ' summary print.
            If wNum_Factura <> "" Then
                Total_Imp_Fac = Total_Pagos
                T = Total_Fac
                Dc = Total_Imp_Fac - T

                LineaL = zFormatStr.sString(wNum_Factura, 18, zFormatStr.TipoAlineado.Izquierda)
                LineaC = zFormatStr.sFecha(Fecha_Factura, zFormatStr.TipoFecha.SoloFecha, Nothing, 10, zFormatStr.TipoAlineado.Izquierda)
                LineaB = zFormatStr.sDecimal(Total_Imp_Fac, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                Tit_L = zFormatStr.sDecimal(T, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                Tit_C = zFormatStr.sDecimal(Dc, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                InforImp.EscribirTexto(LineaL & " " & LineaC & " " & LineaB & " " & Tit_L & " " & Tit_C)

                Total_Fac_l = Total_Fac_l + Total_Imp_Fac
                Total_Fac_b = Total_Fac_b + T
                Total_Fac_c = Total_Fac_c + Dc

            End If

            ' Unlike the in-loop break, the final subtotal is followed only by a separator, with
            ' no repeated column header.
            If Dl <> 0 Then
                InforImp.EscribirTexto(" ")
                LineaL = zFormatStr.sDecimal(Total_Fac_l, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                LineaC = zFormatStr.sDecimal(Total_Fac_b, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                LineaB = zFormatStr.sDecimal(Total_Fac_c, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                Total_l = Total_l + Total_Fac_l
                Total_b = Total_b + Total_Fac_b
                Total_c = Total_c + Total_Fac_c
                Tit_L = zFormatStr.sString(Traduc(4576).ToUpper, 20, zFormatStr.TipoAlineado.Izquierda)
                Tit_C = zFormatStr.sString(Traduc(404).ToUpper, 20, zFormatStr.TipoAlineado.Izquierda)
                Tit_B = zFormatStr.sString(Traduc(405).ToUpper, 20, zFormatStr.TipoAlineado.Izquierda)
                InforImp.EscribirTexto(Tit_L & LineaL)
                InforImp.EscribirTexto(Tit_C & LineaC)
                InforImp.EscribirTexto(Tit_B & LineaB)
                InforImp.EscribirTexto(Var.Ralla)


            End If
            InforImp.EscribirTexto(Var.Ralla)
            ' The summary is built from the second table and does not depend on the note totals
            ' computed above.
            InforImp.EscribirTexto(zFormatStr.sString("RESUMEN POR FORMAS DE PAGO", Var.Ancho, zFormatStr.TipoAlineado.Centro))
            InforImp.EscribirTexto(" ")
            InforImp.EscribirTexto("FP DESCRIPCIÓN" & Space(13) & "IMPORTE")
            InforImp.EscribirTexto(Var.Ralla)
            ' T still holds the last note's paid amount, so it is cleared before being reused to
            ' sum the payment-form amounts.
            T = 0
            Dim wfp As DsInformes.FpRow
            ' Each row is read as an FpRow, in Numerico1 order. Numerico1 prints as a
            ' two-character whole number, Cadena1 as a 20-character description, and Numerico2 as
            ' a 10-character amount with two decimals.
            For Each wfp In dtAlbaranesNuevoDos.Select("", "Numerico1")
                LineaL = zFormatStr.sDecimal(wfp.Numerico1, zFormatStr.TipoDecimales.Basico, 0, True, False, 2, zFormatStr.TipoAlineado.Izquierda)
                LineaC = zFormatStr.sString(wfp.Cadena1, 20, zFormatStr.TipoAlineado.Izquierda)
                LineaB = zFormatStr.sDecimal(wfp.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                InforImp.EscribirTexto(LineaL & " " & LineaC & " " & LineaB)
                T = T + wfp.Numerico2
            Next
            InforImp.EscribirTexto(" ")
            Tit_C = zFormatStr.sDecimal(T, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
            ' "TOTAL" plus 19 spaces fills 24 columns, matching the 2 + 1 + 20 + 1 of code, space,
            ' description and space, so the total lines up under the amount column.
            InforImp.EscribirTexto("TOTAL" & Space(19) & Tit_C)
            InforImp.EscribirTexto(Var.Ralla)

            InforImp.EscribirTexto(" ")
            ' The closing text is centred on the same width as the rest of the listing.
            Linea = zFormatStr.sString(Traduc(5900), Var.Ancho, zFormatStr.TipoAlineado.Centro)
            InforImp.EscribirTexto(Linea)

        End Sub
    End Class
End Class
