' Prints a per-terminal detail listing of documents to a character printer. It first scans the
' document headers in TablaDocumentos once to build the list of terminals. For each terminal it
' then prints a heading block, one line per document with its summed bases, tax and total, the
' block totals, a tax summary from that terminal's TablaIva rows and a payment-method summary from
' that terminal's TablaFormasPago rows. Every line goes through ig.EscribirTexto in the order it
' appears on paper, and the totals are reset at the start of each terminal block, so no amount
' carries over between terminals.
Imports CapaUtil

Partial Public Class SalesReports3
    Partial Public Class DetailListingReport
        Inherits ParameterListing

        Protected Overrides Sub ImprimirListado(ByVal vt As CapaUtil.zClsListado.VarTrabajo, ByVal Impresora As PrintSettings, ByVal ig As CapaUtil.zClsImpresionGeneral)
            Dim fechaAnterior As Date
            Dim cabecera As DsInformesPuente.DtDocCabe1Row
            Dim campo1 As String
            Dim campo2 As String
            Dim campo3 As String
            Dim campo4 As String
            Dim campo5 As String
            Dim campo6 As String
            Dim totalBase As Decimal
            Dim totalIva As Decimal
            Dim totalGeneral As Decimal
            Dim baseDoc As Decimal
            Dim ivaDoc As Decimal
            Dim totalDoc As Decimal
            Dim totalCantidadFp As Decimal
            Dim totalImporteFp As Decimal
            Dim numeroListado As Integer = 0
            Dim hayQueNumerar As Boolean = False
            Dim nombreTerminal As String = ""
            ' The numbering parameter is read once. When it is true, each terminal block asks
            ' TerminalMaintenanceValidator for a listing number for that terminal and prints it
            ' under the heading.
            If CBool(ParametroSQL("HayQueNumerar")) Then
                hayQueNumerar = True
            End If

            ' The line width comes from the printer's character width but is held to at least 56
            ' characters, so a narrow printer still fits the fixed-width document columns. The
            ' dash rule is built at that same width.
            vt.Ancho = Convert.ToInt32(Impresora.Impresora.Ancho_Caracteres)
            If vt.Ancho < 56 Then vt.Ancho = 56
            vt.Ralla = New String("-"c, vt.Ancho)

            ' The company block prints only when a company name is set. Address, town and tax id
            ' are then printed centred even if they are empty, followed by a blank line.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                campo1 = zFormatStr.sString(CStr(Parametro("ParamNombreEmp")), vt.Ancho, zFormatStr.TipoAlineado.Centro)
                ig.EscribirTexto(campo1)
                campo1 = zFormatStr.sString(CStr(Parametro("ParamDireccionEmp")), vt.Ancho, zFormatStr.TipoAlineado.Centro)
                ig.EscribirTexto(campo1)
                campo1 = zFormatStr.sString(CStr(Parametro("ParamPoblacionEmp")), vt.Ancho, zFormatStr.TipoAlineado.Centro)
                ig.EscribirTexto(campo1)
                campo1 = zFormatStr.sString(CStr(Parametro("ParamNifEmp")), vt.Ancho, zFormatStr.TipoAlineado.Centro)
                ig.EscribirTexto(campo1)
                ig.EscribirTexto(" ")
            End If
            ' Distinct terminals are gathered by noting each change of terminal between
            ' consecutive rows, so the rows are expected to be grouped by terminal; rows of one
            ' terminal split by another would give it two blocks. terminalActual starts at -1, so
            ' the first row always opens entry 0 through ReDim, and each later change grows the
            ' array by one with ReDim Preserve. With no rows, ultimoTerminal stays -1, the block
            ' loop runs zero times and only the closing line prints.
            Dim ultimoTerminal As Integer = -1
            Dim terminalActual As Decimal = -1
            Dim terminales() As Decimal = Nothing
            For Each cabecera In TablaDocumentos
                If cabecera.Terminal <> terminalActual Then
                    terminalActual = cabecera.Terminal
                    ultimoTerminal += 1
                    If ultimoTerminal = 0 Then ReDim terminales(0) Else ReDim Preserve terminales(ultimoTerminal)
                    terminales(ultimoTerminal) = terminalActual
                End If
            Next
            ' Each pass prints the whole report section for one terminal and filters all three
            ' tables by terminales(indice).
            For indice As Integer = 0 To ultimoTerminal
                totalBase = 0
                totalIva = 0
                totalGeneral = 0
                fechaAnterior = Nothing
                ig.EscribirTexto(TituloListado)
                ig.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CStr(CDate(Parametro("FechaInicial"))))
                ig.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CStr(CDate(Parametro("FechaFinal"))))
                ig.EscribirTexto(Traducs.Traducs.Traduc(5891) & Parametro("Turno").ToString)
                ig.EscribirTexto(Traducs.Traducs.Traduc(4270) & CStr(terminales(indice)))
                nombreTerminal = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(terminales(indice))
                ig.EscribirTexto(nombreTerminal)

                ' The print time is the clock time when the section is printed, not a value taken
                ' from the data.
                If MostrarHoraImpresion Then ig.EscribirTexto(Traducs.Traducs.Traduc(5896) & Date.Now.ToLongTimeString)

                If hayQueNumerar Then
                    numeroListado = TerminalMaintenanceValidator.ObtenerNumeroListado(terminales(indice))
                    ig.EscribirTexto(Traducs.Traducs.Traduc(5897) & CStr(numeroListado))
                End If

                ig.EscribirTexto(vt.Ralla)
                ' The header uses fixed spacing meant to sit over the document lines below, whose
                ' fields are 18, 7, 6, 9, 1 and 2 characters wide, joined by single spaces.
                ig.EscribirTexto(Traducs.Traducs.Traduc(5032) & "                " & Traducs.Traducs.Traduc(4068) & "   " & NombreImpuesto & "     " & Traducs.Traducs.Traduc(3777) & " R " & Traducs.Traducs.Traduc(4189))
                ig.EscribirTexto(vt.Ralla)
                For Each cabecera In TablaDocumentos
                    If cabecera.Terminal = terminales(indice) Then
                        ' fechaAnterior is reset for each terminal block, so its first invoice
                        ' always prints a date heading. After that a heading prints only when the
                        ' date changes.
                        If cabecera.Fecha <> fechaAnterior Then
                            ig.EscribirTexto(Traducs.Traducs.Traduc(6068) & CStr(cabecera.Fecha))
                            fechaAnterior = cabecera.Fecha
                        End If
                        ' A document's figures are the sums of its five base slots and five tax
                        ' slots. For example, Base1 10 and Base2 5 with taxes 2.10 and 0.50 give
                        ' base 15.00, tax 2.60 and total 17.60, and these are also added to the
                        ' terminal totals.
                        baseDoc = cabecera.Base1 + cabecera.Base2 + cabecera.Base3 + cabecera.Base4 + cabecera.Base5
                        ivaDoc = cabecera.Importe_IVA1 + cabecera.Importe_IVA2 + cabecera.Importe_IVA3 + cabecera.Importe_IVA4 + cabecera.Importe_IVA5
                        totalDoc = baseDoc + ivaDoc
                        campo1 = zFormatStr.sString(cabecera.Numero_Documento, 18, zFormatStr.TipoAlineado.Izquierda)
                        campo2 = zFormatStr.sDecimal(baseDoc, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                        campo3 = zFormatStr.sDecimal(ivaDoc, zFormatStr.TipoDecimales.Basico, 2, True, False, 6, zFormatStr.TipoAlineado.Derecha)
                        campo4 = zFormatStr.sDecimal(totalDoc, zFormatStr.TipoDecimales.Basico, 2, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                        ' The print count and the first payment-method code are shown as whole
                        ' numbers in fields only 1 and 2 characters wide.
                        campo5 = zFormatStr.sDecimal(cabecera.Num_Impresiones, zFormatStr.TipoDecimales.Basico, 0, True, False, 1, zFormatStr.TipoAlineado.Derecha)
                        campo6 = zFormatStr.sDecimal(cabecera.Primera_FormaPago, zFormatStr.TipoDecimales.Basico, 0, True, False, 2, zFormatStr.TipoAlineado.Derecha)
                        ig.EscribirTexto(campo1 & " " & campo2 & " " & campo3 & " " & campo4 & " " & campo5 & " " & campo6)
                        totalBase += baseDoc
                        totalIva += ivaDoc
                        totalGeneral += totalDoc
                    End If
                Next
                ig.EscribirTexto(vt.Ralla)
                ' The totals line shows the three sums accumulated over this terminal's documents,
                ' in widths 10, 8 and 10 after the translated label.
                campo1 = zFormatStr.sDecimal(totalBase, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                campo2 = zFormatStr.sDecimal(totalIva, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                campo3 = zFormatStr.sDecimal(totalGeneral, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                ig.EscribirTexto(Traducs.Traducs.Traduc(3777) & campo1 & " " & campo2 & " " & campo3)
                ig.EscribirTexto(vt.Ralla)
                campo1 = zFormatStr.sString(Traducs.Traducs.Traduc(6121) & NombreImpuesto, vt.Ancho, zFormatStr.TipoAlineado.Centro)
                ig.EscribirTexto(campo1)
                ig.EscribirTexto(" ")
                ig.EscribirTexto("% " & NombreImpuesto & "       " & Traducs.Traducs.Traduc(4068) & "      " & Traducs.Traducs.Traduc(6122) & " " & NombreImpuesto)
                ' Only TablaIva rows whose Terminal matches this block are printed, each as rate,
                ' base and tax amount.
                For Each filaIva As DsInformes.IvaRow In TablaIva
                    If filaIva.Terminal = terminales(indice) Then
                        campo1 = zFormatStr.sDecimal(filaIva.Numerico1, zFormatStr.TipoDecimales.Basico, 2, True, False, 5, zFormatStr.TipoAlineado.Izquierda)
                        campo2 = zFormatStr.sDecimal(filaIva.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                        campo3 = zFormatStr.sDecimal(filaIva.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                        ig.EscribirTexto(campo1 & "    " & campo2 & "     " & campo3)
                    End If
                Next
                ig.EscribirTexto(vt.Ralla)

                ig.EscribirTexto(zFormatStr.sString(Traducs.Traducs.Traduc(6125), vt.Ancho, zFormatStr.TipoAlineado.Centro))
                ig.EscribirTexto(" ")
                ig.EscribirTexto(Traducs.Traducs.Traduc(5251) & "           " & Traducs.Traducs.Traduc(6126) & "    " & Traducs.Traducs.Traduc(3370))
                ' The payment counters are reset for each terminal before the summary loop. They
                ' add up the count and amount of every listed method for the TOTAL line.
                totalCantidadFp = 0
                totalImporteFp = 0
                For Each filaFp As DsInformes.FpRow In TablaFormasPago
                    If filaFp.Terminal = terminales(indice) Then
                        campo1 = zFormatStr.sDecimal(filaFp.Numerico1, zFormatStr.TipoDecimales.Basico, 0, True, False, 2, zFormatStr.TipoAlineado.Izquierda)
                        campo2 = zFormatStr.sString(filaFp.Cadena1, 20, zFormatStr.TipoAlineado.Izquierda)
                        campo3 = zFormatStr.sDecimal(filaFp.NumericoInt1, zFormatStr.TipoDecimales.Basico, 0, True, False, 4, zFormatStr.TipoAlineado.Derecha)
                        campo4 = zFormatStr.sDecimal(filaFp.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                        ig.EscribirTexto(campo1 & " " & campo2 & " " & campo3 & " " & campo4)
                        totalCantidadFp += filaFp.NumericoInt1
                        totalImporteFp += filaFp.Numerico2
                    End If
                Next
                ig.EscribirTexto(" ")
                campo1 = zFormatStr.sDecimal(totalCantidadFp, zFormatStr.TipoDecimales.Basico, 0, True, False, 4, zFormatStr.TipoAlineado.Derecha)
                campo2 = zFormatStr.sDecimal(totalImporteFp, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                ' "TOTAL " (6 characters) plus Space(17) plus one space makes 24 characters. That
                ' matches the 2-character code, space, 20-character description and space on the
                ' lines above, so the count and amount fall under their columns.
                ig.EscribirTexto("TOTAL " & Space(17) & " " & campo1 & " " & campo2)
                ig.EscribirTexto(vt.Ralla)
                ig.EscribirTexto(" ")
            Next indice
            ' The closing line is printed once after all terminal blocks, even when there were no
            ' terminals.
            campo1 = zFormatStr.sString(Traducs.Traducs.Traduc(5900), vt.Ancho, zFormatStr.TipoAlineado.Centro)
            ig.EscribirTexto(campo1)
        End Sub
    End Class
End Class
