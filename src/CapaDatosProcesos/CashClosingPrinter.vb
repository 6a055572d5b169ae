' Prints a cash-closing report as fixed-width text lines, each sent through IMP.EscribirTexto, in
' this order: company header, date, terminal and shift, optional listing numbers, then cash
' movements, sales, payment methods, VAT and staff sections, each closed by a total and a dashed
' rule. ImprimirListado overrides the base listing routine and reads report parameters (Parametro,
' ParametroSQL, ParametroDate) and the tables TablaGeneral, TablaFormasPago, TablaIvas and
' TablaDependientes, which must already be filled when it runs. Most amount lines join a
' left-aligned label of width Ancho-12 with a right-aligned 12-character number, so they come out
' Ancho characters wide. Which cash and sales rows appear depends on the hospitality and
' hair-salon sector flags from AppConfiguration.
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class SalesReports3

    Partial Public Class CashClosingPrinter
        Inherits ParameterListing

        ''' <summary>
        ''' Writes the whole report top to bottom; V carries the working width and separator line,
        ''' ConfGeneral supplies the printer's character width, and IMP receives every line in print
        ''' order.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal V As zClsListado.VarTrabajo, _
                                                   ByVal ConfGeneral As PrintSettings, _
                                                   ByVal IMP As zClsImpresionGeneral)


            ' Holds the listing number; when both numbering flags are on, two numbers are printed
            ' and the second call overwrites this value.
            Dim SW_Numeracion As Integer = 0
            Dim HayQueNumerar As Boolean = False
            Dim HayQueNumerarDos As Boolean = False

            ' The parameter value must convert with CBool; a value that cannot be converted throws
            ' before anything is printed.
            If CBool(ParametroSQL("HayQueNumerar")) Then
                HayQueNumerar = True
            End If

            If CBool(ParametroSQL("HayQueNumerarDos")) Then
                HayQueNumerarDos = True
            End If

            ' Single quotes are stripped so the value prints bare, e.g. a parameter of '3' prints
            ' as 3.
            Dim TURNO As String = ParametroSQL("TURNO").Replace("'", "")
            Dim TERMINAL As String = ParametroSQL("TERMINAL").Replace("'", "")

            V.Ancho = Convert.ToInt32(ConfGeneral.Impresora.Ancho_Caracteres)

            ' Widths under 56 are raised to 56, so the label column (Ancho-12) is at least 44
            ' characters and the amount column keeps its 12.
            If V.Ancho < 56 Then V.Ancho = 56

            ' Separator rule printed between sections, exactly Ancho dashes long.
            V.Ralla = New String("-"c, V.Ancho)

            Dim Txt As String
            Dim Txt2 As String

            'Nombre_Empresa
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                '--------------------------------
                Txt = zFormatStr.sString(CStr(Parametro("ParamNombreEmp")), V.Ancho, zFormatStr.TipoAlineado.Centro)
                ' The header block runs only when the company name is not empty; address, town and
                ' tax id lines are then printed even if they are empty.
                IMP.EscribirTexto(Txt)
                '--------------------------------
                Txt = zFormatStr.sString(CStr(Parametro("ParamDireccionEmp")), V.Ancho, zFormatStr.TipoAlineado.Centro)
                IMP.EscribirTexto(Txt)
                '--------------------------------
                Txt = zFormatStr.sString(CStr(Parametro("ParamPoblacionEmp")), V.Ancho, zFormatStr.TipoAlineado.Centro)
                IMP.EscribirTexto(Txt)
                '--------------------------------
                Txt = zFormatStr.sString(CStr(Parametro("ParamNifEmp")), V.Ancho, zFormatStr.TipoAlineado.Centro)
                IMP.EscribirTexto(Txt)
                ' Blank line separating the company header from the report data.
                IMP.EscribirTexto(" ")
            End If

            IMP.EscribirTexto(Traduc(6763))
            ' The date parameter is converted with CDate and concatenated, so it prints in the
            ' default date-to-string format.
            IMP.EscribirTexto(Traduc(6068) & CDate(Parametro("FECHA")))

            IMP.EscribirTexto(Traduc(4270) & TERMINAL)
            IMP.EscribirTexto(CStr(Parametro("DescTermIni")))
            IMP.EscribirTexto(Traduc(5891) & TURNO)

            If MostrarHoraImpresion Then
                ' Prints the current clock time at printing, not a time taken from the report
                ' data.
                IMP.EscribirTexto("HORA : " & Date.Now.ToLongTimeString)
            End If

            If HayQueNumerar Then
                ' First numbering scheme: the number is looked up from the initial terminal
                ' parameter only.
                SW_Numeracion = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))

                IMP.EscribirTexto(Traduc(5897) & CStr(SW_Numeracion))
            End If

            If HayQueNumerarDos Then
                ' Second numbering scheme: the number is keyed by terminal, date and shift under
                ' the ArqueoCaja kind, and is printed with the same label as the first.
                SW_Numeracion = ShiftCalculator.ObtenerNumeracion(ShiftCalculator.NumberingKind.ArqueoCaja, CDec(Parametro("TERMINAL")), ParametroDate("FECHA"), CDec(Parametro("TURNO")))

                IMP.EscribirTexto(Traduc(5897) & CStr(SW_Numeracion))
            End If

            IMP.EscribirTexto(V.Ralla)

            ' The column heading depends on the sector; every other sector gets the second text.
            If AppConfiguration.SectorHosteleria() Then
                IMP.EscribirTexto(zFormatStr.sString(Traduc(6766), V.Ancho, zFormatStr.TipoAlineado.Izquierda))
            Else
                IMP.EscribirTexto(zFormatStr.sString(Traduc(6767), V.Ancho, zFormatStr.TipoAlineado.Izquierda))
            End If


            IMP.EscribirTexto("")

            '   Añadidos tipos de cobro

            Dim FL() As DsInformes.General1Row = CType(TablaGeneral.Select("Codigo = 1"), DsInformes.General1Row())

            ' Only the first row with Codigo = 1 is used; when there is none, the cash and sales
            ' sections are skipped entirely, while payment methods, VAT and staff still print.
            If FL.GetUpperBound(0) >= 0 Then

                Dim Digito1 As String
                Dim Digito2 As String

                Dim Nombre As String

                ' Running sum of the amounts printed in the cash section, shown as its total
                ' below.
                Dim Importe As Decimal = 0


                ' PROPINAS DE LOS TICKETS
                Digito1 = zFormatStr.sDecimal(FL(0).NumericoInt1, zFormatStr.TipoDecimales.Basico, 0, True, False, 6, zFormatStr.TipoAlineado.Derecha)
                ' Two counters are formatted with no decimals in 6-character fields and shown as a
                ' pair in parentheses after the label, e.g. "(     1-    25)".
                Digito2 = zFormatStr.sDecimal(FL(0).NumericoInt2, zFormatStr.TipoDecimales.Basico, 0, True, False, 6, zFormatStr.TipoAlineado.Derecha)
                Nombre = Traduc(212).ToUpper & "(" & Digito1 & "-" & Digito2 & ")"
                Txt = zFormatStr.sDecimal(FL(0).Numerico1, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                ' The label is padded or cut to Ancho-12 and the 2-decimal amount fills the last
                ' 12 columns, e.g. 44 + 12 = 56 characters at the minimum width.
                Txt2 = zFormatStr.sString(Nombre, V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
                IMP.EscribirTexto(Txt2 & Txt)
                Importe += FL(0).Numerico1


                ' ANULACIONES (SÓLO HOSTELERÍA)
                If AppConfiguration.SectorHosteleria() Then
                    ' In hospitality, the rows for counters 3/4 with Numerico2 and counters 5/6
                    ' with Numerico3 are added to the cash total.
                    Digito1 = zFormatStr.sDecimal(FL(0).NumericoInt3, zFormatStr.TipoDecimales.Basico, 0, True, False, 6, zFormatStr.TipoAlineado.Derecha)
                    Digito2 = zFormatStr.sDecimal(FL(0).NumericoInt4, zFormatStr.TipoDecimales.Basico, 0, True, False, 6, zFormatStr.TipoAlineado.Derecha)
                    Nombre = Traduc(6769) & "(" & Digito1 & "-" & Digito2 & ")"
                    Txt = zFormatStr.sDecimal(FL(0).Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                    Txt2 = zFormatStr.sString(Nombre, V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
                    IMP.EscribirTexto(Txt2 & Txt)
                    Importe += FL(0).Numerico2

                    ' DEVOLUCIONES EFECTO
                    Digito1 = zFormatStr.sDecimal(FL(0).NumericoInt5, zFormatStr.TipoDecimales.Basico, 0, True, False, 6, zFormatStr.TipoAlineado.Derecha)
                    Digito2 = zFormatStr.sDecimal(FL(0).NumericoInt6, zFormatStr.TipoDecimales.Basico, 0, True, False, 6, zFormatStr.TipoAlineado.Derecha)
                    Nombre = Traduc(6770) & "     (" & Digito1 & "-" & Digito2 & ")"
                    Txt = zFormatStr.sDecimal(FL(0).Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                    Txt2 = zFormatStr.sString(Nombre, V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
                    IMP.EscribirTexto(Txt2 & Txt)
                    Importe += FL(0).Numerico3
                End If

                If AppConfiguration.SectorPeluqueria() = True Then
                    ' In hair salon, only the row for counters 3/4 with Numerico2 is added,
                    ' reusing the label of the hospitality row.
                    Digito1 = zFormatStr.sDecimal(FL(0).NumericoInt3, zFormatStr.TipoDecimales.Basico, 0, True, False, 6, zFormatStr.TipoAlineado.Derecha)
                    Digito2 = zFormatStr.sDecimal(FL(0).NumericoInt4, zFormatStr.TipoDecimales.Basico, 0, True, False, 6, zFormatStr.TipoAlineado.Derecha)
                    Nombre = Traduc(6769) & "(" & Digito1 & "-" & Digito2 & ")"
                    Txt = zFormatStr.sDecimal(FL(0).Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                    Txt2 = zFormatStr.sString(Nombre, V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
                    IMP.EscribirTexto(Txt2 & Txt)
                    Importe += FL(0).Numerico2
                End If

                ' TOTAL EFECTIVO
                IMP.EscribirTexto("")

                ' Cash total: the sum of the rows printed above, e.g. in hospitality 12.50 + 3.00
                ' + 1.50 prints 17.00.
                Txt = zFormatStr.sString(Traduc(3777), V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
                Txt2 = zFormatStr.sDecimal(Importe, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                IMP.EscribirTexto(Txt & Txt2)

                IMP.EscribirTexto(V.Ralla)

                '   VENTAS
                Importe = 0

                IMP.EscribirTexto(Traduc(6771))
                IMP.EscribirTexto("")

                ' The first sales row uses one label for hospitality or hair salon and another for
                ' every other sector; the amount is Numerico4 in every case.
                If AppConfiguration.SectorHosteleria() OrElse AppConfiguration.SectorPeluqueria() Then
                    Txt = zFormatStr.sString(Traduc(6772), V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
                Else
                    Txt = zFormatStr.sString(Traduc(6773), V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
                End If

                Txt2 = zFormatStr.sDecimal(FL(0).Numerico4, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                IMP.EscribirTexto(Txt & Txt2)
                Importe += FL(0).Numerico4


                ' Hospitality prints Numerico5, Numerico6 and Numerico7 under translated labels.
                If AppConfiguration.SectorHosteleria() Then

                    Txt = zFormatStr.sString(Traduc(6774), V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
                    Txt2 = zFormatStr.sDecimal(FL(0).Numerico5, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                    IMP.EscribirTexto(Txt & Txt2)
                    Importe += FL(0).Numerico5

                    Txt = zFormatStr.sString(Traduc(6776), V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
                    Txt2 = zFormatStr.sDecimal(FL(0).Numerico6, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                    IMP.EscribirTexto(Txt & Txt2)
                    Importe += FL(0).Numerico6

                    Txt = zFormatStr.sString(Traduc(6777), V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
                    Txt2 = zFormatStr.sDecimal(FL(0).Numerico7, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                    IMP.EscribirTexto(Txt & Txt2)
                    Importe += FL(0).Numerico7

                Else

                    ' Other sectors print Numerico5 only in hair salon, then Numerico15 and
                    ' Numerico6 under fixed labels that do not go through Traduc.
                    If AppConfiguration.SectorPeluqueria() Then
                        Txt = zFormatStr.sString(Traduc(6774), V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
                        Txt2 = zFormatStr.sDecimal(FL(0).Numerico5, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                        IMP.EscribirTexto(Txt & Txt2)
                        Importe += FL(0).Numerico5
                    End If

                    Txt = zFormatStr.sString("FACTURAS RECTIFICATIVAS", V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
                    Txt2 = zFormatStr.sDecimal(FL(0).Numerico15, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                    IMP.EscribirTexto(Txt & Txt2)
                    Importe += FL(0).Numerico15

                    Txt = zFormatStr.sString("FACTURAS COBRADAS", V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
                    Txt2 = zFormatStr.sDecimal(FL(0).Numerico6, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                    IMP.EscribirTexto(Txt & Txt2)
                    Importe += FL(0).Numerico6
                End If

                ' Numerico8, Numerico9 and Numerico10 are printed and summed for every sector.
                Txt = zFormatStr.sString(Traduc(6778), V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
                Txt2 = zFormatStr.sDecimal(FL(0).Numerico8, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                IMP.EscribirTexto(Txt & Txt2)
                Importe += FL(0).Numerico8


                Txt = zFormatStr.sString(Traduc(6779), V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
                Txt2 = zFormatStr.sDecimal(FL(0).Numerico9, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                IMP.EscribirTexto(Txt & Txt2)
                Importe += FL(0).Numerico9


                Txt = zFormatStr.sString(Traduc(6780), V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
                Txt2 = zFormatStr.sDecimal(FL(0).Numerico10, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                IMP.EscribirTexto(Txt & Txt2)
                Importe += FL(0).Numerico10

                IMP.EscribirTexto("")

                ' This subtotal is printed before Numerico11 is added.
                Txt = zFormatStr.sString(Traduc(3777), V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
                Txt2 = zFormatStr.sDecimal(Importe, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                IMP.EscribirTexto(Txt & Txt2)

                Txt = zFormatStr.sString(Traduc(6781), V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
                Txt2 = zFormatStr.sDecimal(FL(0).Numerico11, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                IMP.EscribirTexto(Txt & Txt2)
                ' Numerico11 is added after the subtotal line, so the next line shows subtotal
                ' plus this row, e.g. 100.00 + 20.00 prints 120.00.
                Importe += FL(0).Numerico11

                Txt = zFormatStr.sString(Traduc(6782), V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
                Txt2 = zFormatStr.sDecimal(Importe, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                IMP.EscribirTexto(Txt & Txt2)

                IMP.EscribirTexto(V.Ralla)

            End If

            '   FORMAS DE PAGO  
            '   -----------------

            IMP.EscribirTexto(Traduc(6784))
            IMP.EscribirTexto("")

            '---------------------
            Dim Total As Decimal = 0

            ' One line per payment-method row, with Cadena1 as label and Numerico1 as amount; an
            ' empty table prints only the heading and a 0.00 total.
            For Each FP As DsInformes.FpRow In TablaFormasPago

                Txt = zFormatStr.sString(FP.Cadena1, V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
                Txt2 = zFormatStr.sDecimal(FP.Numerico1, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                IMP.EscribirTexto(Txt & Txt2)
                Total = Total + FP.Numerico1

            Next

            IMP.EscribirTexto("")

            ' Payment-method total is the plain sum of the amounts just printed.
            Txt = zFormatStr.sString(Traduc(3777), V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
            Txt2 = zFormatStr.sDecimal(Total, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
            IMP.EscribirTexto(Txt & Txt2)

            IMP.EscribirTexto(V.Ralla)

            '   TOTAL POR IVAS  
            '   --------------

            IMP.EscribirTexto(Traduc(6785))
            IMP.EscribirTexto("")

            '---------------------
            Total = 0

            ' Same layout for VAT rows; Total was reset to 0 above so this sum covers only VAT
            ' amounts.
            For Each IV As DsInformes.IvaRow In TablaIvas

                Txt = zFormatStr.sString(IV.Cadena1, V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
                Txt2 = zFormatStr.sDecimal(IV.Numerico1, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                IMP.EscribirTexto(Txt & Txt2)
                Total = Total + IV.Numerico1

            Next

            IMP.EscribirTexto("")

            ' VAT total, printed under the same translated label as the other totals.
            Txt = zFormatStr.sString(Traduc(3777), V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
            Txt2 = zFormatStr.sDecimal(Total, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
            IMP.EscribirTexto(Txt & Txt2)

            IMP.EscribirTexto(V.Ralla)

            '   DEPENDIENTES 
            '   -----------

            Dim ImporteDependiente As Decimal = 0

            IMP.EscribirTexto(Traduc(6786))
            IMP.EscribirTexto("")

            '---------------------

            For Each FD As DsInformes.DeparPlusRow In TablaDependientes

                ' Staff rows, summed into their own accumulator rather than Total.
                Txt = zFormatStr.sString(FD.Cadena1, V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
                Txt2 = zFormatStr.sDecimal(FD.Numerico1, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                IMP.EscribirTexto(Txt & Txt2)
                ImporteDependiente += FD.Numerico1

            Next

            IMP.EscribirTexto("")

            ' The staff total uses its own label, unlike the other sections.
            Txt = zFormatStr.sString(Traduc(6788), V.Ancho - 12, zFormatStr.TipoAlineado.Izquierda)
            Txt2 = zFormatStr.sDecimal(ImporteDependiente, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
            IMP.EscribirTexto(Txt & Txt2)

            IMP.EscribirTexto(V.Ralla)
            ' Two blank lines before the centred closing text that ends the report.
            IMP.EscribirTexto("")
            IMP.EscribirTexto("")
            IMP.EscribirTexto(zFormatStr.sString(Traduc(5900), V.Ancho, zFormatStr.TipoAlineado.Centro))

        End Sub

    End Class

End Class
