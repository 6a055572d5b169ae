' Prints a summary of the loaded document headers on the form's printer, after the user confirms.
' It writes a centred customer block and then one line per document with its number, date and
' total including tip. Each total is compared with the sum of that document's payment rows. The
' mode depends on the close button's colour: when it is red, each line shows the pending amount
' and a grand total of totals and pending follows. Otherwise each line shows a paid flag, and tax
' bases and tax amounts are grouped by rate and listed at the end. Output is opened with
' IniciarDocumento, written line by line with EscribirTexto and closed with FinalizarDocumento.
Imports CapaUtil
Imports CapaUtil.zFormatStr
Imports CapaDatos

Partial Public Class DocumentPrintForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private Sub PrintDocumentSummary()

        'utilizado para imprimir el resumen del pedido
        If DocumentData.Documentos_Cabecera.Count = 0 Then Exit Sub
        ' The confirmation defaults to the second button, so pressing Enter answers No and nothing
        ' is printed.
        If zInterCU.MessageBoxRENVEREL(Traducs.Traducs.Traduc(4137), zClsTraducConfig.KdiAtencion, MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False) = Windows.Forms.DialogResult.No Then Exit Sub

        Dim oImp As New zClsImpresionGeneral(_printerRow)

        Dim cDataRowsPagos() As DataRow

        Dim iFila As Integer
        Dim cFra As DsDocumentos.Documentos_CabeceraRow
        Dim cPag As DsDocumentos.Documentos_PagosRow

        Dim Cadena As String

        ' Line width in characters; it sets the centring of header lines and the length of the
        ' dashed separator.
        Dim nItems As Integer = 56
        Dim iLinea As String = New String("-", nItems)

        ' These arrays are indexed by the tax rate itself, so a rate of 21 accumulates into slot
        ' 21. Any rate used here must fall between 0 and 99, or indexing throws.
        Dim Bases(99) As Decimal
        Dim Impor(99) As Decimal


        Dim __esTick As Boolean

        ' A red close button selects the pending-amount layout; any other colour selects the
        ' tax-breakdown layout.
        If ButtonClose.ForeColor = Color.Red Then
            __esTick = True
        Else
            __esTick = False
        End If

        'Cabecera
        oImp.IniciarDocumento()

        oImp.EscribirTexto(sString(ogcClien.Text.Trim, nItems, TipoAlineado.Centro))
        oImp.EscribirTexto(sString(ogdCP.Text.Trim, nItems, TipoAlineado.Centro))
        oImp.EscribirTexto(sString(ogdLoc.Text.Trim, nItems, TipoAlineado.Centro))
        oImp.EscribirTexto(sString(ogdProv.Text.Trim, nItems, TipoAlineado.Centro))
        oImp.EscribirTexto(" ")

        If __esTick Then
            oImp.EscribirTexto(Traducs.Traducs.Traduc(4269))
            ' The count label is padded to nItems - 10, which is 46 columns, after its caption.
            oImp.EscribirTexto(Traducs.Traducs.Traduc(3800) & sString(LabelCount.Text.Trim, nItems - 10, TipoAlineado.Izquierda))
            oImp.EscribirTexto(Traducs.Traducs.Traduc(4270) & LabelTitle.Text.Trim)
        End If

        If Not __esTick Then
            oImp.EscribirTexto(Traducs.Traducs.Traduc(4271))
            oImp.EscribirTexto(Traducs.Traducs.Traduc(3800) & sString(LabelCount.Text.Trim, nItems - 10, TipoAlineado.Izquierda))
            oImp.EscribirTexto(Traducs.Traducs.Traduc(4272) & sFecha(ChartFormat.ValueDateTime, TipoFecha.SoloFecha, Nothing, 10, TipoAlineado.Izquierda))
            oImp.EscribirTexto(Traducs.Traducs.Traduc(4273) & sFecha(PercentFormat.ValueDateTime, TipoFecha.SoloFecha, Nothing, 10, TipoAlineado.Izquierda))
            oImp.EscribirTexto(Traducs.Traducs.Traduc(4270) & LabelTitle.Text.Trim)
        End If
        oImp.EscribirTexto(iLinea)

        'Bases
        Cadena = sString(Traducs.Traducs.Traduc(3369), 10, TipoAlineado.Izquierda) & " "

        Cadena &= sString(Traducs.Traducs.Traduc(3370), 7, TipoAlineado.Derecha) & " "

        Dim Estado As String = ""

        If __esTick Then
            Estado = sString(Traducs.Traducs.Traduc(4274), 7, TipoAlineado.Derecha)
        End If

        If Not __esTick Then
            Estado = sString(Traducs.Traducs.Traduc(4275), 7, TipoAlineado.Derecha)
        End If

        oImp.EscribirTexto(Traducs.Traducs.Traduc(4265) & "          " & Cadena & Estado)
        oImp.EscribirTexto(iLinea)

        Dim Num_Documento As String = ""
        Dim Fecha As String = ""
        Dim TFactura As String = ""
        Dim PteC As String = ""
        Dim Pag As String = ""
        Dim Condicion(99) As Decimal
        Dim ImporteV As String = ""
        Dim ImporteP As Decimal = 0.0

        ' Running totals across all documents, used by the closing total lines.
        Dim TFacturaTot, TfraPotC As Decimal

        For Each cFra In DocumentData.Documentos_Cabecera.Select

            ' Only non-zero bases are recorded. A rate that only ever has zero bases stays empty
            ' and is skipped by the rate loop below.
            If cFra.Base1 <> 0 Then
                Condicion(cFra.IVA1) = cFra.IVA1
                Bases(cFra.IVA1) += cFra.Base1
                Impor(cFra.IVA1) += cFra.Importe_IVA1
            End If

            If cFra.Base2 <> 0 Then
                Condicion(cFra.IVA2) = cFra.IVA2
                Bases(cFra.IVA2) += cFra.Base2
                Impor(cFra.IVA2) += cFra.Importe_IVA2
            End If

            If cFra.Base3 <> 0 Then
                Condicion(cFra.IVA3) = cFra.IVA3
                Bases(cFra.IVA3) += cFra.Base3
                Impor(cFra.IVA3) += cFra.Importe_IVA3
            End If

            If cFra.Base4 <> 0 Then
                Condicion(cFra.IVA4) = cFra.IVA4
                Bases(cFra.IVA4) += cFra.Base4
                Impor(cFra.IVA4) += cFra.Importe_IVA4
            End If

            If cFra.Base5 <> 0 Then
                Condicion(cFra.IVA5) = cFra.IVA5
                Bases(cFra.IVA5) += cFra.Base5
                Impor(cFra.IVA5) += cFra.Importe_IVA5
            End If

            Num_Documento = sString(cFra.Numero_Documento, 18, TipoAlineado.Izquierda)

            Fecha = sFecha(cFra.Fecha, TipoFecha.SoloFecha, Nothing, 10, TipoAlineado.Izquierda)

            TFactura = sDecimal(cFra.Total_Con_Propina, TipoDecimales.Basico, 2, True, False, 7, TipoAlineado.Derecha)

            ' Reset for each document, because it collects only the payments matched to the
            ' current header.
            ImporteP = 0

            ' Serie is quoted through zSQL and Numero is compared as a number, to match the
            ' payments of this document only.
            cDataRowsPagos = DocumentData.Documentos_Pagos.Select("Serie = " & CapaUtil.zSQL.Cadena(cFra.Serie) & " AND Numero = " & cFra.Numero)

            For iFila = 0 To cDataRowsPagos.Count - 1

                cPag = cDataRowsPagos(iFila)

                ImporteP += cPag.Importe_Pago

            Next

            ' The three tests cover every case, so Pag is always set for the current document. An
            ' example: with a total of 50, payments of 20 give P, payments of 0 give N and
            ' payments of 50 give S. Payments above the total also give P.
            If cFra.Total_Con_Propina <> ImporteP And ImporteP <> 0 Then

                Pag = "P"

            End If

            If ImporteP = 0.0 Then

                Pag = "N"

            End If

            If cFra.Total_Con_Propina = ImporteP And ImporteP <> 0 Then

                Pag = "S"

            End If

            Pag = sString(Pag, 7, TipoAlineado.Derecha)

            ' ImporteP now becomes the pending amount: a total of 50 with 20 paid leaves 30. This
            ' amount is added to TfraPotC. Overpayment yields a negative value.
            ImporteP = cFra.Total_Con_Propina - ImporteP

            PteC = sDecimal(ImporteP, TipoDecimales.Basico, 2, True, False, 7, TipoAlineado.Derecha)

            TFacturaTot += cFra.Total_Con_Propina

            TfraPotC += ImporteP

            ' Both layouts share number, date and total. The red layout appends the pending
            ' amount, and the other appends the padded paid flag.
            If __esTick Then oImp.EscribirTexto(Num_Documento & " " & Fecha & " " & TFactura & " " & PteC)

            If Not __esTick Then oImp.EscribirTexto(Num_Documento & " " & Fecha & " " & TFactura & " " & Pag)

        Next

        oImp.EscribirTexto(iLinea)

        If __esTick Then

            Cadena = sString(Traducs.Traducs.Traduc(3777), 19, TipoAlineado.Izquierda)

            ' Grand totals: the sum of document totals and the sum of pending amounts, in columns
            ' of 10 and 11 characters.
            ImporteV = sDecimal(TFacturaTot, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)

            Estado = sDecimal(TfraPotC, TipoDecimales.Basico, 2, True, False, 11, TipoAlineado.Derecha)

            oImp.EscribirTexto(Cadena & ImporteV & Estado)

        End If

        If Not __esTick Then

            Cadena = sString(Traducs.Traducs.Traduc(4068), 11, TipoAlineado.Izquierda)

            ' Column headings use the short tax name from the general parameters, for the rate
            ' column and the tax amount column.
            ImporteV = sString("%" & AppState.GeneralParams.Nombre_Impuesto_Corto, 8, TipoAlineado.Derecha)

            Estado = sString(Traducs.Traducs.Traduc(1072) & " " & AppState.GeneralParams.Nombre_Impuesto_Corto, 11, TipoAlineado.Derecha)

            oImp.EscribirTexto(Cadena & ImporteV & "          " & Estado)

            ' Walks every slot from 0 to 99 in ascending order, so tax lines come out sorted by
            ' rate. Empty slots are skipped.
            iFila = 0

            Do

                If Bases(iFila) <> 0 Then

                    Cadena = sDecimal(Bases(iFila), TipoDecimales.Basico, 2, True, False, 11, TipoAlineado.Izquierda)

                    ' Condicion holds the same value as its index, so this prints the rate itself
                    ' followed by a percent sign.
                    ImporteV = sDecimal(Condicion(iFila), TipoDecimales.Basico, 2, True, False, 6, TipoAlineado.Derecha) & "%"

                    Estado = sDecimal(Impor(iFila), TipoDecimales.Basico, 2, True, False, 11, TipoAlineado.Derecha)

                    oImp.EscribirTexto(Cadena & " " & ImporteV & "          " & Estado)

                End If

                iFila = iFila + 1

            Loop Until iFila > 99

            oImp.EscribirTexto(iLinea)

            ' In the tax layout only the sum of document totals is printed, with no pending
            ' column.
            Cadena = sString(Traducs.Traducs.Traduc(3777), 22, TipoAlineado.Izquierda)

            ImporteV = sDecimal(TFacturaTot, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)

            oImp.EscribirTexto(Cadena & ImporteV)

        End If

        oImp.EscribirTexto(iLinea)

        ' A centred closing text from the translation table ends the summary before the document
        ' is finished.
        oImp.EscribirTexto(sString(Traducs.Traducs.Traduc(5900), nItems, TipoAlineado.Centro))

        oImp.FinalizarDocumento(10)

    End Sub

End Class
