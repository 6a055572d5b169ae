' Prints a tax listing on a character printer, one block per terminal found in DtDocIva, then a
' general block when at least two terminals appear. Each block writes a header and walks that
' terminal's rows. Bases and tax amounts are summed per tax rate in parallel slot arrays. Those
' slots are printed as lines whenever the row date changes, and once more after the last row.
' Block totals come from running sums of each row's five base and tax pairs, while the per-rate
' summaries are read straight from dtDocIvaI and dtDocIvaIT.
Imports CapaUtil
Imports CapaUtil.zFormatStr
Imports Traducs.Traducs

Partial Public Class SalesReports3
    Public Class IvaListing
        Inherits ParameterListing

        ''' <summary>
        ''' All output goes through aImpresion.EscribirTexto in call order. aIVar.Ancho and
        ''' aIVar.Ralla are set before any text is written, so every centred line and every rule
        ''' line share one width.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(aIVar As zClsListado.VarTrabajo, aParAplic As PrintSettings, aImpresion As CapaUtil.zClsImpresionGeneral)

            ' Sentinel meaning no row date seen yet; the tests use > so any real date counts as
            ' seen. It is never reset between terminals, so from the second terminal on it starts
            ' with the previous terminal's last date.
            Dim dFechaDatosMAYU As Date = CDate("01/01/1500")
            Dim DtDocIvaRow As DsInformesPuente.DtDocIvaRow

            Dim ValorCampo As String, ValorCampo2 As String, ValorCampo3 As String, ValorCampo4 As String, ValorCampo5 As String
            Dim NumTerm As Integer = 0
            Dim HayQueNumerar As Boolean = False

            ' CBool throws if the HayQueNumerar parameter cannot convert to Boolean.
            If CBool(ParametroSQL("HayQueNumerar")) Then
                HayQueNumerar = True
            End If

            ' The width is the printer's character count, raised to 56 at least. A detail line
            ' needs 10+1+7+1+4+1+7+1+8 = 40 characters, so the fixed columns always fit.
            aIVar.Ancho = Convert.ToInt32(aParAplic.Impresora.Ancho_Caracteres)
            If aIVar.Ancho < 56 Then
                aIVar.Ancho = 56
            End If
            aIVar.Ralla = New String("-"c, aIVar.Ancho)

            ' Company lines print only when the name parameter is non-empty. The address, town and
            ' tax number then follow without their own checks, each centred, and a blank line ends
            ' the header.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                ValorCampo = sString(CStr(Parametro("ParamNombreEmp")), aIVar.Ancho, TipoAlineado.Centro)
                Call aImpresion.EscribirTexto(ValorCampo)
                ValorCampo = sString(CStr(Parametro("ParamDireccionEmp")), aIVar.Ancho, TipoAlineado.Centro)
                Call aImpresion.EscribirTexto(ValorCampo)
                ValorCampo = sString(CStr(Parametro("ParamPoblacionEmp")), aIVar.Ancho, TipoAlineado.Centro)
                Call aImpresion.EscribirTexto(ValorCampo)
                ValorCampo = sString(CStr(Parametro("ParamNifEmp")), aIVar.Ancho, TipoAlineado.Centro)
                Call aImpresion.EscribirTexto(ValorCampo)
                Call aImpresion.EscribirTexto(" ")
            End If

            ' iPosTerm is the last used index of Terminales, with -1 meaning none. Terminal starts
            ' at -1, so any first terminal value other than -1 opens the first entry.
            Dim iPosTerm As Integer = -1
            Dim Terminal As Decimal = -1
            Dim Terminales() As Decimal = Nothing
            ' Parallel arrays share one slot index per tax rate. LineasIva holds the rate;
            ' LineasBase, LineasCuota and LineasTotal hold the summed base, tax and base plus tax
            ' for the current date; LineasMarca "X" marks a slot to print.
            Dim LineasBase() As Decimal, LineasCuota() As Decimal, LineasTotal() As Decimal
            Dim LineasMarca() As String
            Dim LineasIva() As Decimal
            Dim Ind_Recorrido As Integer

            ' Sorting by Terminal makes equal values adjacent, so comparing each row with the
            ' previous value collects every distinct terminal once, in ascending order. With an
            ' empty DtDocIva, iPosTerm stays -1: no terminal block or general block prints, only
            ' the closing line.
            For Each DtDocIvaRow In DtDocIva.Select("", "Terminal")

                If DtDocIvaRow.Terminal <> Terminal Then
                    Terminal = DtDocIvaRow.Terminal
                    iPosTerm += 1
                    If iPosTerm = 0 Then
                        ReDim Terminales(0)
                    Else
                        ReDim Preserve Terminales(iPosTerm)
                    End If
                    Terminales(iPosTerm) = Terminal
                End If
            Next
            ' All 1000 slots are printed and cleared, but the rate lookup below only scans the
            ' first 100.
            ReDim LineasBase(999)
            ReDim LineasCuota(999)
            ReDim LineasTotal(999)
            ReDim LineasMarca(999)
            ReDim LineasIva(999)

            Dim DtIvaContraRow As DsInformes.IvaRow
            Dim Ind_Todos As Integer
            Dim Irow As Integer
            Dim Ind_Iva As Integer

            ' Totals restart for each terminal. The slots are empty here, because each block ends
            ' with a flush that clears them.
            For Ind_Todos = 0 To iPosTerm

                Dim TOTBASIMP As Decimal = 0
                Dim TOTIVA As Decimal = 0
                Dim Importe As Decimal = 0

                Call aImpresion.EscribirTexto(TituloListado)

                ' FechaInicial and FechaFinal go through CDate, so each must convert to a date or
                ' the call throws.
                Call aImpresion.EscribirTexto(Traduc(6511) & " : " & CStr(CDate(Parametro("FechaInicial"))))

                Call aImpresion.EscribirTexto(Traduc(5890) & "   : " & CStr(CDate(Parametro("FechaFinal"))))

                Call aImpresion.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)

                Call aImpresion.EscribirTexto(Traduc(4270) & CStr(Terminales(Ind_Todos)))

                Call ParameterListing.ConfigurarImpresion(Terminales(Ind_Todos), False, 0, False, 0, PrintMode.Normal)
                ' This check is tested right after ConfigurarImpresion for the same terminal, so
                ' keep the two together and in this order.
                If MostrarHoraImpresion Then
                    Call aImpresion.EscribirTexto(Traduc(5896) & DateTime.Now.ToLongTimeString)
                End If
                If HayQueNumerar Then
                    ' Each terminal on the listing gets the next listing number of its own terminal.
                    NumTerm = TerminalMaintenanceValidator.ObtenerNumeroListado(Terminales(Ind_Todos))
                    Call aImpresion.EscribirTexto(Traduc(5897) & CStr(NumTerm))
                End If

                Call aImpresion.EscribirTexto(aIVar.Ralla)

                Call aImpresion.EscribirTexto(Traduc(3369) & "         " & Traduc(4068) & "    %     " & NombreImpuesto & "    " & Traduc(3777))

                Call aImpresion.EscribirTexto(aIVar.Ralla)
                Dim hayepigrafeya As Boolean = False
                ' Rows of this terminal come back in table order, since no sort key is given. A
                ' date group stays together only while its rows are adjacent; a date seen again
                ' later starts a new printed group.
                For Each DtDocIvaRow In DtDocIva.Select("Terminal = " & CStr(Terminales(Ind_Todos)))

                    ' When the date changes, the previous date's lines are printed and the slots
                    ' are reset before this row is added. On a terminal's first row after another
                    ' terminal, the slots are already clear, so this prints nothing and just
                    ' clears again.
                    If dFechaDatosMAYU > CDate("01/01/1500") And DtDocIvaRow.Fecha <> dFechaDatosMAYU Then
                        For Irow = 0 To 999
                            If LineasMarca(Irow) = "X" Then
                                ValorCampo = sFecha(dFechaDatosMAYU, TipoFecha.SoloFecha, Nothing, 10, TipoAlineado.Izquierda)
                                ValorCampo2 = sDecimal(LineasBase(Irow), TipoDecimales.Basico, 2, True, False, 7, TipoAlineado.Derecha)
                                ValorCampo3 = sDecimal(LineasIva(Irow), TipoDecimales.Basico, 2, True, False, 4, TipoAlineado.Derecha)
                                ValorCampo4 = sDecimal(LineasCuota(Irow), TipoDecimales.Basico, 2, True, False, 7, TipoAlineado.Derecha)
                                ValorCampo5 = sDecimal(LineasTotal(Irow), TipoDecimales.Basico, 2, True, False, 8, TipoAlineado.Derecha)
                                ' Only the first line of a date group shows the date. Later lines
                                ' are indented 11 spaces: the 10-character date plus its
                                ' separator.
                                If hayepigrafeya = False Then
                                    Call aImpresion.EscribirTexto(ValorCampo & " " & ValorCampo2 & " " & ValorCampo3 & " " & ValorCampo4 & " " & ValorCampo5)
                                    hayepigrafeya = True
                                Else
                                    Call aImpresion.EscribirTexto("           " & ValorCampo2 & " " & ValorCampo3 & " " & ValorCampo4 & " " & ValorCampo5)
                                End If

                            End If
                        Next
                        hayepigrafeya = False
                        For Irow = 0 To 999
                            ' Assigning Nothing to a Decimal sets it to 0, which the lookup's
                            ' LineasBase <> 0 test treats as a free slot.
                            LineasBase(Irow) = Nothing
                            LineasCuota(Irow) = Nothing
                            LineasTotal(Irow) = Nothing
                            LineasMarca(Irow) = ""
                            LineasIva(Irow) = Nothing
                        Next
                    End If

                    ' Picks a slot for the first rate. The scan stops at the first slot already
                    ' holding that rate; otherwise the candidate is one past the last slot with a
                    ' nonzero base. Example: slot 0 holds rate 10 with base 100 and slot 1 holds
                    ' 21 with base 50. A row at rate 4 passes both, leaving the candidate at 2,
                    ' and opens slot 2. A zero base skips the pair entirely.
                    If DtDocIvaRow.Base1 <> 0 Then

                        Ind_Recorrido = 0
                        For Ind_Iva = 0 To 99
                            If LineasIva(Ind_Iva) = DtDocIvaRow.IVA1 Then
                                Ind_Recorrido = Ind_Iva
                                Exit For
                            Else
                                If LineasBase(Ind_Iva) <> 0 Then Ind_Recorrido = Ind_Iva + 1
                            End If
                        Next
                        ' Example: base 100 at rate 21 with tax 21 adds 100 to the base, 21 to the
                        ' tax and 121 to the total of that slot.
                        LineasIva(Ind_Recorrido) = DtDocIvaRow.IVA1
                        LineasBase(Ind_Recorrido) += DtDocIvaRow.Base1
                        LineasCuota(Ind_Recorrido) += DtDocIvaRow.Importe_IVA1
                        LineasTotal(Ind_Recorrido) += (DtDocIvaRow.Importe_IVA1 + DtDocIvaRow.Base1)
                        LineasMarca(Ind_Recorrido) = "X"
                    End If

                    ' Same slot search and accumulation for the second pair. The next three blocks
                    ' repeat it for pairs three to five, so a change to the matching rule must be
                    ' made in all five.
                    If DtDocIvaRow.Base2 <> 0 Then

                        Ind_Recorrido = 0
                        For Ind_Iva = 0 To 99
                            If LineasIva(Ind_Iva) = DtDocIvaRow.IVA2 Then
                                Ind_Recorrido = Ind_Iva
                                Exit For
                            Else
                                If LineasBase(Ind_Iva) <> 0 Then Ind_Recorrido = Ind_Iva + 1
                            End If

                        Next

                        LineasIva(Ind_Recorrido) = DtDocIvaRow.IVA2
                        LineasBase(Ind_Recorrido) += DtDocIvaRow.Base2
                        LineasCuota(Ind_Recorrido) += DtDocIvaRow.Importe_IVA2
                        LineasTotal(Ind_Recorrido) += (DtDocIvaRow.Importe_IVA2 + DtDocIvaRow.Base2)
                        LineasMarca(Ind_Recorrido) = "X"
                    End If

                    If DtDocIvaRow.Base3 <> 0 Then
                        Ind_Recorrido = 0
                        For Ind_Iva = 0 To 99

                            If LineasIva(Ind_Iva) = DtDocIvaRow.IVA3 Then
                                Ind_Recorrido = Ind_Iva
                                Exit For
                            Else
                                If LineasBase(Ind_Iva) <> 0 Then Ind_Recorrido = Ind_Iva + 1
                            End If
                        Next
                        LineasIva(Ind_Recorrido) = DtDocIvaRow.IVA3
                        LineasBase(Ind_Recorrido) += DtDocIvaRow.Base3
                        LineasCuota(Ind_Recorrido) += DtDocIvaRow.Importe_IVA3
                        LineasTotal(Ind_Recorrido) += (DtDocIvaRow.Importe_IVA3 + DtDocIvaRow.Base3)
                        LineasMarca(Ind_Recorrido) = "X"
                    End If

                    If DtDocIvaRow.Base4 <> 0 Then

                        Ind_Recorrido = 0
                        For Ind_Iva = 0 To 99

                            If LineasIva(Ind_Iva) = DtDocIvaRow.IVA4 Then
                                Ind_Recorrido = Ind_Iva
                                Exit For
                            Else
                                If LineasBase(Ind_Iva) <> 0 Then Ind_Recorrido = Ind_Iva + 1
                            End If
                        Next
                        LineasIva(Ind_Recorrido) = DtDocIvaRow.IVA4
                        LineasBase(Ind_Recorrido) += DtDocIvaRow.Base4
                        LineasCuota(Ind_Recorrido) += DtDocIvaRow.Importe_IVA4
                        LineasTotal(Ind_Recorrido) += (DtDocIvaRow.Importe_IVA4 + DtDocIvaRow.Base4)
                        LineasMarca(Ind_Recorrido) = "X"
                    End If

                    If DtDocIvaRow.Base5 <> 0 Then
                        Ind_Recorrido = 0
                        For Ind_Iva = 0 To 99
                            If LineasIva(Ind_Iva) = DtDocIvaRow.IVA5 Then
                                Ind_Recorrido = Ind_Iva
                                Exit For
                            Else
                                If LineasBase(Ind_Iva) <> 0 Then Ind_Recorrido = Ind_Iva + 1
                            End If
                        Next
                        LineasIva(Ind_Recorrido) = DtDocIvaRow.IVA5
                        LineasBase(Ind_Recorrido) += DtDocIvaRow.Base5
                        LineasCuota(Ind_Recorrido) += DtDocIvaRow.Importe_IVA5
                        LineasTotal(Ind_Recorrido) += (DtDocIvaRow.Importe_IVA5 + DtDocIvaRow.Base5)
                        LineasMarca(Ind_Recorrido) = "X"
                    End If

                    ' Block totals add all five bases and tax amounts of every row, independently
                    ' of the slots. A tax amount whose base is zero counts here, but in no detail
                    ' line.
                    TOTBASIMP += (DtDocIvaRow.Base1 + DtDocIvaRow.Base2 + DtDocIvaRow.Base3 + DtDocIvaRow.Base4 + DtDocIvaRow.Base5)
                    TOTIVA += (DtDocIvaRow.Importe_IVA1 + DtDocIvaRow.Importe_IVA2 + DtDocIvaRow.Importe_IVA3 + DtDocIvaRow.Importe_IVA4 + DtDocIvaRow.Importe_IVA5)
                    ' Stored after the row is added, so the next row's date test and the final
                    ' flush know which date the open slots belong to.
                    dFechaDatosMAYU = DtDocIvaRow.Fecha

                Next
                hayepigrafeya = False

                ' Final flush for the terminal's last date, because the loop only prints a group
                ' when a later date arrives.
                If dFechaDatosMAYU > CDate("01/01/1500") Then
                    For Irow = 0 To 999
                        If LineasMarca(Irow) = "X" Then
                            ValorCampo = sFecha(dFechaDatosMAYU, TipoFecha.SoloFecha, Nothing, 10, TipoAlineado.Izquierda)
                            ValorCampo2 = sDecimal(LineasBase(Irow), TipoDecimales.Basico, 2, True, False, 7, TipoAlineado.Derecha)
                            ValorCampo3 = sDecimal(LineasIva(Irow), TipoDecimales.Basico, 2, True, False, 4, TipoAlineado.Derecha)
                            ValorCampo4 = sDecimal(LineasCuota(Irow), TipoDecimales.Basico, 2, True, False, 7, TipoAlineado.Derecha)
                            ValorCampo5 = sDecimal(LineasTotal(Irow), TipoDecimales.Basico, 2, True, False, 8, TipoAlineado.Derecha)
                            If hayepigrafeya = False Then
                                Call aImpresion.EscribirTexto(ValorCampo & " " & ValorCampo2 & " " & ValorCampo3 & " " & ValorCampo4 & " " & ValorCampo5)
                                hayepigrafeya = True
                            Else
                                Call aImpresion.EscribirTexto("           " & ValorCampo2 & " " & ValorCampo3 & " " & ValorCampo4 & " " & ValorCampo5)
                            End If

                        End If
                    Next
                    hayepigrafeya = False
                    For Irow = 0 To 999
                        LineasBase(Irow) = Nothing
                        LineasCuota(Irow) = Nothing
                        LineasTotal(Irow) = Nothing
                        LineasMarca(Irow) = ""
                        LineasIva(Irow) = Nothing
                    Next
                End If

                Call aImpresion.EscribirTexto(aIVar.Ralla)

                ' Importe is declared inside the terminal loop, so it holds just this terminal's
                ' base plus tax.
                Importe += (TOTBASIMP + TOTIVA)
                ValorCampo = sDecimal(TOTBASIMP, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)
                ValorCampo2 = sDecimal(TOTIVA, TipoDecimales.Basico, 2, True, False, 8, TipoAlineado.Derecha)
                ValorCampo3 = sDecimal(Importe, TipoDecimales.Basico, 2, True, False, 8, TipoAlineado.Derecha)

                Call aImpresion.EscribirTexto(Traduc(3777) & "   " & ValorCampo & "     " & ValorCampo2 & " " & ValorCampo3)
                Call aImpresion.EscribirTexto(aIVar.Ralla)

                Call aImpresion.EscribirTexto(sString(Traduc(6118) & NombreImpuesto, aIVar.Ancho, TipoAlineado.Centro))
                Call aImpresion.EscribirTexto(" ")
                Call aImpresion.EscribirTexto("% " & AbreviaturaImpuesto & "       " & Traduc(4068) & "      " & Traduc(6122) & " " & NombreImpuesto & "     TOTAL")

                ' The per-rate summary is not built from the slots. It prints dtDocIvaI rows for
                ' this terminal, ordered by Numerico1, with Numerico2 and Numerico3 as the two
                ' amounts and their sum as the last column.
                For Each DtIvaContraRow In dtDocIvaI.Select("Terminal = " & CStr(Terminales(Ind_Todos)), "Numerico1")

                    ValorCampo = sDecimal(DtIvaContraRow.Numerico1, TipoDecimales.Basico, 2, True, False, 5, TipoAlineado.Izquierda)
                    ValorCampo2 = sDecimal(DtIvaContraRow.Numerico2, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)
                    ValorCampo3 = sDecimal(DtIvaContraRow.Numerico3, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)
                    ValorCampo4 = sDecimal(DtIvaContraRow.Numerico2 + DtIvaContraRow.Numerico3, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)

                    Call aImpresion.EscribirTexto(ValorCampo & "    " & ValorCampo2 & "     " & ValorCampo3 & " " & ValorCampo4)

                Next
                Call aImpresion.EscribirTexto(aIVar.Ralla)
                Call aImpresion.EscribirTexto(" ")
                Call aImpresion.EscribirTexto(" ")

            Next

            ' iPosTerm > 0 means at least two terminals were listed. With a single terminal, only
            ' its own block prints.
            If iPosTerm > 0 Then

                Call aImpresion.EscribirTexto(sString("TOTAL GENERAL", aIVar.Ancho, TipoAlineado.Centro))

                Call aImpresion.EscribirTexto(sString(Traduc(6118) & NombreImpuesto, aIVar.Ancho, TipoAlineado.Centro))
                Call aImpresion.EscribirTexto(" ")
                Call aImpresion.EscribirTexto("% " & AbreviaturaImpuesto & "       " & Traduc(4068) & "      " & Traduc(6122) & " " & NombreImpuesto & "     TOTAL")

                ' Prints every dtDocIvaIT row in table order, using the same column widths as the
                ' per-terminal summary.
                For Each DtIvaContraRow In dtDocIvaIT.Select

                    ValorCampo = sDecimal(DtIvaContraRow.Numerico1, TipoDecimales.Basico, 2, True, False, 5, TipoAlineado.Izquierda)
                    ValorCampo2 = sDecimal(DtIvaContraRow.Numerico2, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)
                    ValorCampo3 = sDecimal(DtIvaContraRow.Numerico3, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)
                    ValorCampo4 = sDecimal(DtIvaContraRow.Numerico2 + DtIvaContraRow.Numerico3, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)
                    Call aImpresion.EscribirTexto(ValorCampo & "    " & ValorCampo2 & "     " & ValorCampo3 & " " & ValorCampo4)

                Next
                Call aImpresion.EscribirTexto(aIVar.Ralla)
                Call aImpresion.EscribirTexto(" ")
                Call aImpresion.EscribirTexto(" ")

            End If

            ' The centred closing line prints once, after all blocks, even when no terminal was
            ' listed.
            ValorCampo = sString(Traduc(5900), aIVar.Ancho, TipoAlineado.Centro)
            Call aImpresion.EscribirTexto(ValorCampo)

        End Sub
    End Class

End Class
