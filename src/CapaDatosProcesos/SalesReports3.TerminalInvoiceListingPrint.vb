' Prints a per-terminal invoice listing as fixed-width text lines, intended for a character
' printer. The print routine first fixes the line width and prints an optional company header. It
' then scans Dt to collect the terminal numbers. For each terminal it prints a heading, one line
' per document, the terminal's totals and a tax summary taken from Dt_ResumenIVA. A single footer
' line closes the listing.
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class SalesReports3

    Public Class TerminalInvoiceListing
        Inherits ParameterListing

        ''' <summary>
        ''' Overrides the base listing's print step; pVar carries the working width and separator
        ''' line that every later write relies on.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(pVar As zClsListado.VarTrabajo,
                                                    pGlobal As PrintSettings,
                                                    pImp As zClsImpresionGeneral)
            Dim sLinea As String
            Dim dFecha As Date

            Dim rData As DsInformesPuente.DtDocCabe1Row
            Dim rEmp As DsInformes.IvaRow

            Dim sCol1 As String
            Dim sCol2 As String
            Dim sCol3 As String
            Dim sCol4 As String
            Dim sCol5 As String
            Dim sCol6 As String

            Dim dSubTotal As Decimal
            Dim dImporteIva As Decimal
            Dim dTotal As Decimal
            Dim Terminales() As Decimal
            Dim I As Integer
            Dim dNumTerminales As Integer
            Dim dTerminalImprimir As Decimal
            Dim dTot1 As Decimal
            Dim dTot2 As Decimal
            Dim dTot3 As Decimal
            Dim iNumFactAnuladas As Integer = 0
            Dim bNumerarAnuladas = False
            Dim ListadoPorTerminal As String = ""

            ' When this SQL parameter is set, each terminal heading also prints the number
            ' returned by ObtenerNumeroListado for that terminal.
            If ParametroSQL("HayQueNumerar") Then
                bNumerarAnuladas = True
            End If

            ' The printer's character width is raised to at least 56, so the document line (50
            ' characters) always fits.
            pVar.Ancho = Convert.ToInt32(pGlobal.Impresora.Ancho_Caracteres)
            If pVar.Ancho < 56 Then
                pVar.Ancho = 56
            End If
            ' The separator is built once from the final width and reused between every block.
            pVar.Ralla = New String("-"c, pVar.Ancho)
            ' The four company lines are printed only when a company name is configured; the
            ' address, town and tax id are centred even if empty.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                sLinea = zFormatStr.sString(Parametro("ParamNombreEmp"), pVar.Ancho, zFormatStr.TipoAlineado.Centro)
                pImp.EscribirTexto(sLinea)
                sLinea = zFormatStr.sString(Parametro("ParamDireccionEmp"), pVar.Ancho, zFormatStr.TipoAlineado.Centro)
                pImp.EscribirTexto(sLinea)
                sLinea = zFormatStr.sString(Parametro("ParamPoblacionEmp"), pVar.Ancho, zFormatStr.TipoAlineado.Centro)
                pImp.EscribirTexto(sLinea)
                sLinea = zFormatStr.sString(Parametro("ParamNifEmp"), pVar.Ancho, zFormatStr.TipoAlineado.Centro)
                pImp.EscribirTexto(sLinea)
                pImp.EscribirTexto(" ")

            End If
            ' Both start at -1: the count so that an empty Dt leaves the terminal loop with no
            ' iterations, and the current terminal so that the first row starts a new entry unless
            ' its terminal is -1.
            dNumTerminales = -1
            dTerminalImprimir = -1
            ' A new entry is added only when the terminal differs from the previous row, so rows
            ' must be grouped by terminal. For example, terminals 1,1,2 give Terminales = {1,2}
            ' and dNumTerminales = 1.
            For Each rData In Me.Dt
                If rData.Terminal <> dTerminalImprimir Then
                    dTerminalImprimir = rData.Terminal
                    dNumTerminales = dNumTerminales + 1
                    If dNumTerminales = 0 Then
                        ReDim Terminales(0)
                    Else
                        ReDim Preserve Terminales(dNumTerminales)
                    End If
                    Terminales(dNumTerminales) = dTerminalImprimir
                End If
            Next

            ' Each pass prints one complete section for Terminales(I); the totals and last printed
            ' date are reset so nothing carries over from the previous terminal.
            For I = 0 To dNumTerminales
                dTot1 = 0
                dTot2 = 0
                dTot3 = 0
                dFecha = Nothing
                pImp.EscribirTexto(TituloListado)
                pImp.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
                pImp.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))

                pImp.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)
                pImp.EscribirTexto(Traduc(4270) & CStr(Terminales(I)))
                ListadoPorTerminal = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(Terminales(I))
                pImp.EscribirTexto(ListadoPorTerminal)
                If MostrarHoraImpresion Then
                    pImp.EscribirTexto(Traduc(5896) & DateTime.Now.ToLongTimeString)
                End If

                If bNumerarAnuladas Then
                    iNumFactAnuladas = TerminalMaintenanceValidator.ObtenerNumeroListado(Terminales(I))

                    pImp.EscribirTexto(Traduc(5897) & CStr(iNumFactAnuladas))

                End If
                pImp.EscribirTexto(pVar.Ralla)

                pImp.EscribirTexto(Traduc(5032) & "                " & Traduc(4068) & "   " & NombreImpuesto & "     " & Traduc(3777) & " R HAB.")
                pImp.EscribirTexto(pVar.Ralla)
                ' The whole of Dt is scanned again for each terminal, and only rows of the current
                ' terminal are printed.
                For Each rData In Me.Dt
                    If rData.Terminal = Terminales(I) Then

                        ' dFecha is reset per terminal, so a date line appears only when the
                        ' date differs from the previously printed row of this terminal.
                        If rData.Fecha <> dFecha Then
                            pImp.EscribirTexto(Traduc(6068) & CStr(rData.Fecha))
                            dFecha = rData.Fecha
                        End If
                        ' Base and tax each add up the five rate slots. For example, bases 100 +
                        ' 50 and taxes 21 + 5 give subtotal 150, tax 26 and total 176.
                        dSubTotal = rData.Base1 + rData.Base2 + rData.Base3 + rData.Base4 + rData.Base5

                        dImporteIva = rData.Importe_IVA1 + rData.Importe_IVA2 + rData.Importe_IVA3 + rData.Importe_IVA4 + rData.Importe_IVA5

                        dTotal = dSubTotal + dImporteIva
                        ' Column widths are 18, 7, 6, 9, 1 and 4, joined by five single spaces
                        ' into a 50-character line.
                        sCol1 = zFormatStr.sString(rData.Numero_Documento, 18, zFormatStr.TipoAlineado.Izquierda)
                        sCol2 = zFormatStr.sDecimal(dSubTotal, 6, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                        sCol3 = zFormatStr.sDecimal(dImporteIva, 6, 2, True, False, 6, zFormatStr.TipoAlineado.Derecha)
                        sCol4 = zFormatStr.sDecimal(dTotal, 6, 2, True, False, 9, zFormatStr.TipoAlineado.Derecha)

                        sCol5 = zFormatStr.sDecimal(rData.Num_Impresiones, 0, 0, True, False, 1, zFormatStr.TipoAlineado.Derecha)

                        sCol6 = zFormatStr.sString(rData.Serie, 4, zFormatStr.TipoAlineado.Izquierda)
                        pImp.EscribirTexto(sCol1 & " " & sCol2 & " " & sCol3 & " " & sCol4 & " " & sCol5 & " " & sCol6)
                        ' Running totals for the terminal, printed under the separator after its
                        ' last document.
                        dTot1 = dTot1 + dSubTotal
                        dTot2 = dTot2 + dImporteIva
                        dTot3 = dTot3 + dTotal
                    End If


                Next

                pImp.EscribirTexto(pVar.Ralla)

                ' The totals use the wider fields 10, 8 and 10 and follow the translated label
                ' directly, so they line up differently from the document columns.
                sCol1 = zFormatStr.sDecimal(dTot1, 6, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                sCol2 = zFormatStr.sDecimal(dTot2, 6, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                sCol3 = zFormatStr.sDecimal(dTot3, 6, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)

                pImp.EscribirTexto(Traduc(3777) & sCol1 & " " & sCol2 & " " & sCol3)

                pImp.EscribirTexto(pVar.Ralla)


                pImp.EscribirTexto(zFormatStr.sString(Traduc(6121) & NombreImpuesto, pVar.Ancho, zFormatStr.TipoAlineado.Centro))
                pImp.EscribirTexto(" ")
                pImp.EscribirTexto("% " & AbreviaturaImpuesto & "       " & Traduc(4068) & "      " & Traduc(6122) & " " & NombreImpuesto)
                ' The tax summary uses precomputed rows from Dt_ResumenIVA filtered by terminal,
                ' not values accumulated here. Numerico1 is printed left-aligned in the rate
                ' column, followed by Numerico2 and Numerico3.
                For Each rEmp In Me.Dt_ResumenIVA
                    If rEmp.Terminal = Terminales(I) Then
                        sCol1 = zFormatStr.sDecimal(rEmp.Numerico1, 5, 2, True, False, 5, zFormatStr.TipoAlineado.Izquierda)
                        sCol2 = zFormatStr.sDecimal(rEmp.Numerico2, 6, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                        sCol3 = zFormatStr.sDecimal(rEmp.Numerico3, 6, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                        pImp.EscribirTexto(sCol1 & "    " & sCol2 & "     " & sCol3)
                    End If
                Next
            Next I

            ' The closing line is printed once after all terminal sections; it is the only body
            ' output when Dt is empty.
            sLinea = zFormatStr.sString(Traduc(5900), pVar.Ancho, zFormatStr.TipoAlineado.Centro)
            pImp.EscribirTexto(sLinea)

        End Sub

    End Class

End Class
