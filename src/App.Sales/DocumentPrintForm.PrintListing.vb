' Prints a supplier receipt on a 56-column text printer and, on request, a listing of the
' documents held in DocumentData with their payment state. ImprimirListado asks for confirmation,
' reads the supplier and writes the address block and one summary line built from its parameters.
' It then asks a second question. On Yes it calls Generar_Pendiente_Conveni to drop fully paid
' documents from DocumentData before listing the rest. The colour of ButtonClose picks either a
' pending-amount listing or a paid-state listing with a VAT breakdown, and every line goes through
' one zClsImpresionGeneral opened by IniciarDocumento and closed by FinalizarDocumento.
Imports CapaUtil
Imports CapaDatos
Imports CapaUtil.zFuncGenerales
Imports CapaUtil.zFormatStr
Imports CapaUtil.zClsTraducConfig

Partial Public Class DocumentPrintForm
    Inherits CapaUtil.FormBaseVisualConPie



    ''' <summary>
    ''' Both questions default to No (Button2). A No to the first one, or a supplier code that
    ''' cannot be read, ends the method before the print object is created, so nothing is printed
    ''' and no message explains why.
    ''' </summary>
    Private Sub ImprimirListado(ByVal cod_proveedor As String, ByVal Total_Compra As Decimal, ByVal total_importe As Decimal, ByVal fecha_envio As Date, ByVal Total_Nuevo_IVA As Decimal)

        Dim nAnchoDoc As Integer
        Dim sSeparador As String
        Dim ii As Integer

        If zInterCU.MessageBoxRENVEREL(Traducs.Traducs.Traduc(4258), zClsTraducConfig.KdiAtencion,
                                   MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation,
                                   MessageBoxDefaultButton.Button2, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        ' The supplier's address heads the receipt.
        Dim oPROVEED As New CapaDatosProcesos.SupplierReader
        ' A failed read leaves the method silently, since the Cabecera row below is only valid
        ' after Leer succeeds.
        If Not oPROVEED.Leer(cod_proveedor) Then Exit Sub
        Dim fprov As CapaDatos_Stocks.DsProveedores.ProveedoresRow = oPROVEED.Cabecera

        Dim Impresion As New zClsImpresionGeneral(_printerRow)
        '-----------------------------------------
        ' IMPRESIÓN DEL DOCUMENTO
        '
        nAnchoDoc = 56
        ' A rule of dashes as wide as the document (56 columns), reused between every section of
        ' both parts of the printout.
        sSeparador = New String("-", nAnchoDoc)

        Impresion.IniciarDocumento()

        Impresion.EscribirTexto(sString(fprov.Direccion.Trim, nAnchoDoc, TipoAlineado.Centro))
        Impresion.EscribirTexto(sString(fprov.Poblacion.Trim, nAnchoDoc, TipoAlineado.Centro))
        Impresion.EscribirTexto(sString(fprov.codigo_postal.Trim, nAnchoDoc, TipoAlineado.Centro))
        Impresion.EscribirTexto(sString(fprov.provincia.Trim, nAnchoDoc, TipoAlineado.Centro))
        Impresion.EscribirTexto(" ")
        ' The count text is padded to 40 columns (56 - 16), so caption and value fill the
        ' 56-column line when the translated caption is 16 characters long.
        Impresion.EscribirTexto(Traducs.Traducs.Traduc(4261) & sString(LabelCount.Text.Trim, nAnchoDoc - 16, TipoAlineado.Izquierda))
        Impresion.EscribirTexto(Traducs.Traducs.Traduc(4262) & sFecha(_documentDate, TipoFecha.SoloFecha, Nothing, 10, TipoAlineado.Izquierda))
        Impresion.EscribirTexto(Traducs.Traducs.Traduc(4263) & sDecimal(Total_Compra, TipoDecimales.Basico, 2, True, False, 15, TipoAlineado.Izquierda))

        Impresion.EscribirTexto(Traducs.Traducs.Traduc(4264))
        Impresion.EscribirTexto(sSeparador)

        Dim texto_producto As String
        Dim cantidad As String
        Dim kilos_conveni As String
        Dim Fecha_Conveni As String

        ii = 0
        Dim suma_importe As Decimal = 0
        Dim suma_iva As Decimal = 0

        texto_producto = Traducs.Traducs.Traduc(4265)
        cantidad = Traducs.Traducs.Traduc(3369)
        kilos_conveni = Traducs.Traducs.Traduc(3370)
        Fecha_Conveni = Traducs.Traducs.Traduc(4266)

        ' Caption widths 18, 10, 7 and 7, plus three single spaces, make a 45-column row. The data
        ' row below uses the same widths, so each value sits under its caption.
        texto_producto = sString(texto_producto, 18, TipoAlineado.Izquierda)
        cantidad = sString(cantidad, 10, TipoAlineado.Izquierda)
        kilos_conveni = sString(kilos_conveni, 7, TipoAlineado.Derecha)
        Fecha_Conveni = sString(Fecha_Conveni, 7, TipoAlineado.Derecha)

        Impresion.EscribirTexto(texto_producto & " " & cantidad & " " & kilos_conveni & " " & Fecha_Conveni)
        Impresion.EscribirTexto(sSeparador)

        texto_producto = sString(cod_proveedor, 18, TipoAlineado.Izquierda)
        cantidad = sFecha(fecha_envio, TipoFecha.SoloFecha, Nothing, 10, TipoAlineado.Izquierda)
        kilos_conveni = sDecimal(total_importe, TipoDecimales.Basico, 2, True, False, 7, TipoAlineado.Derecha)
        Fecha_Conveni = sDecimal(Total_Nuevo_IVA, TipoDecimales.Basico, 2, True, False, 7, TipoAlineado.Derecha)

        Impresion.EscribirTexto(texto_producto & " " & cantidad & " " & kilos_conveni & " " & Fecha_Conveni)

        ' Only one data row is written, so suma_importe and suma_iva end equal to total_importe
        ' and Total_Nuevo_IVA.
        suma_importe += total_importe
        suma_iva += Total_Nuevo_IVA

        Impresion.EscribirTexto(sSeparador)

        ' The totals line is 19 + 10 + 1 + 10 = 40 columns. The label takes one column more than
        ' the data rows because no separating space follows it.
        texto_producto = sString(Traducs.Traducs.Traduc(4267), 19, TipoAlineado.Izquierda)
        kilos_conveni = sDecimal(suma_importe, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)
        Fecha_Conveni = sDecimal(suma_iva, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)

        Impresion.EscribirTexto(texto_producto & kilos_conveni & " " & Fecha_Conveni)
        Impresion.EscribirTexto(sSeparador)


        If zInterCU.MessageBoxRENVEREL(Traducs.Traducs.Traduc(4268), zClsTraducConfig.KdiAtencion,
                                   MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation,
                                   MessageBoxDefaultButton.Button2, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False) = Windows.Forms.DialogResult.Yes Then


            ' Runs before the listing reads anything. Fully paid documents and their payments are
            ' deleted and committed, so DocumentData stays reduced after printing and the loop
            ' below sees only the documents that remain.
            Generar_Pendiente_Conveni("P")


            Impresion.EscribirTexto(" ")
            Impresion.EscribirTexto(" ")
            Impresion.EscribirTexto(" ")
            Impresion.EscribirTexto(" ")

            Dim pendiente_si As Boolean
            ' The listing mode comes from ButtonClose's text colour. Red selects the
            ' pending-amount listing, and any other colour selects the paid-state listing with its
            ' two dates and VAT breakdown.
            If ButtonClose.ForeColor = Color.Red Then
                pendiente_si = True
            Else
                pendiente_si = False
            End If


            If pendiente_si = True Then
                Impresion.EscribirTexto(Traducs.Traducs.Traduc(4269))
                Impresion.EscribirTexto(Traducs.Traducs.Traduc(3800) &
                    sString(LabelCount.Text.Trim, nAnchoDoc - 10, TipoAlineado.Izquierda))
                Impresion.EscribirTexto(Traducs.Traducs.Traduc(4270) & LabelTitle.Text.Trim)

            End If

            If pendiente_si <> True Then

                Impresion.EscribirTexto(Traducs.Traducs.Traduc(4271))
                Impresion.EscribirTexto(Traducs.Traducs.Traduc(3800) &
                  sString(LabelCount.Text.Trim, nAnchoDoc - 10, TipoAlineado.Izquierda))
                Impresion.EscribirTexto(Traducs.Traducs.Traduc(4272) &
                    sFecha(ChartFormat.ValueDateTime(), TipoFecha.SoloFecha, Nothing, 10, TipoAlineado.Izquierda))
                Impresion.EscribirTexto(Traducs.Traducs.Traduc(4273) &
                    sFecha(PercentFormat.ValueDateTime(), TipoFecha.SoloFecha, Nothing, 10, TipoAlineado.Izquierda))
                Impresion.EscribirTexto(Traducs.Traducs.Traduc(4270) & LabelTitle.Text.Trim)


            End If

            Impresion.EscribirTexto(sSeparador)

            ' These caption widths match the body rows below: document number 18, date 10, total
            ' 7, and a last column of 7 whose caption depends on the mode.
            texto_producto = sString(Traducs.Traducs.Traduc(3369), 10, TipoAlineado.Izquierda)
            cantidad = sString(Traducs.Traducs.Traduc(3370), 7, TipoAlineado.Derecha)

            Dim Pendiente_Cabecera As String = ""
            If pendiente_si = True Then
                Pendiente_Cabecera = sString(Traducs.Traducs.Traduc(4274), 7, TipoAlineado.Derecha)
            End If

            If pendiente_si <> True Then
                Pendiente_Cabecera = sString(Traducs.Traducs.Traduc(4275), 7, TipoAlineado.Derecha)
            End If

            Dim clase As String
            clase = sString(Traducs.Traducs.Traduc(4265).Trim, 18, TipoAlineado.Izquierda)

            Impresion.EscribirTexto(clase & " " & texto_producto & " " & cantidad & " " & Pendiente_Cabecera)
            Impresion.EscribirTexto(sSeparador)

            Dim texto_importe As String
            Dim Total_Documento As String
            Dim Documento_Importe_Pago As String
            Dim DOcumento_Importe_Pendiente As String

            texto_importe = ""
            DOcumento_Importe_Pendiente = ""
            Documento_Importe_Pago = ""
            Total_Documento = ""

            Dim importe_pago As Decimal = 0

            Dim total As Decimal = 0
            Dim Total_Pendiente As Decimal = 0

            Dim PAG As String = ""


            ' Buckets indexed by VAT rate, with the rate itself used as the index, so only rates
            ' that convert to 0..99 fit. Equal rates from any of the five slots of any document
            ' add into one bucket. Example: IVA1 = 21 with Base1 100 in one document and IVA3 = 21
            ' with Base3 50 in another give array_importe(21) = 150.
            Dim array_iva(99) As Decimal
            Dim array_importe(99) As Decimal
            Dim array_impuesto(99) As Decimal

            Dim drPagos As DsDocumentos.Documentos_PagosRow

            For Each oRow As DsDocumentos.Documentos_CabeceraRow In DocumentData.Documentos_Cabecera.Select

                ' A slot with a zero base is skipped, so an unused slot's rate never opens a
                ' bucket and never prints in the breakdown.
                If oRow.Base1 <> 0 Then
                    array_iva(oRow.IVA1) = oRow.IVA1
                    array_importe(oRow.IVA1) += oRow.Base1
                    array_impuesto(oRow.IVA1) += oRow.Importe_IVA1

                End If

                If oRow.Base2 <> 0 Then
                    array_iva(oRow.IVA2) = oRow.IVA2
                    array_importe(oRow.IVA2) += oRow.Base2
                    array_impuesto(oRow.IVA2) += oRow.Importe_IVA2

                End If

                If oRow.Base3 <> 0 Then
                    array_iva(oRow.IVA3) = oRow.IVA3
                    array_importe(oRow.IVA3) += oRow.Base3
                    array_impuesto(oRow.IVA3) += oRow.Importe_IVA3

                End If

                If oRow.Base4 <> 0 Then
                    array_iva(oRow.IVA4) = oRow.IVA4
                    array_importe(oRow.IVA4) += oRow.Base4
                    array_impuesto(oRow.IVA4) += oRow.Importe_IVA4

                End If

                If oRow.Base5 <> 0 Then
                    array_iva(oRow.IVA5) = oRow.IVA5
                    array_importe(oRow.IVA5) += oRow.Base5
                    array_impuesto(oRow.IVA5) += oRow.Importe_IVA5

                End If



                texto_importe = sString(oRow.Numero_Documento, 18, TipoAlineado.Izquierda)
                Documento_Importe_Pago = sFecha(oRow.Fecha, TipoFecha.SoloFecha, Nothing, 10, TipoAlineado.Izquierda)
                Total_Documento = sDecimal(oRow.Total_Con_Propina, TipoDecimales.Basico, 2, True, False, 7, TipoAlineado.Derecha)

                ' Reset for each document so that only this document's payments are summed,
                ' matched by the Serie and Numero filter below.
                importe_pago = 0

                ' Serie is quoted through CapaUtil.zSQL.Cadena and Numero is appended as a bare
                ' number to build the DataTable filter.
                Dim drPagos_Array As DataRow() =
                                     DocumentData.Documentos_Pagos.Select("Serie = " & CapaUtil.zSQL.Cadena(oRow.Serie) & " AND Numero = " & oRow.Numero)


                For nlineaPagos As Integer = 0 To drPagos_Array.Length - 1
                    drPagos = drPagos_Array(nlineaPagos)

                    importe_pago += drPagos.Importe_Pago

                Next


                ' Payment state: "N" when nothing is paid, "P" when payments are non-zero but
                ' differ from the total, and "S" when they equal it. The three tests cover every
                ' case, so PAG never carries a value over from the previous document.
                If oRow.Total_Con_Propina <> importe_pago And importe_pago <> 0 Then
                    PAG = "P"
                End If

                If importe_pago = 0 Then
                    PAG = "N"
                End If

                If oRow.Total_Con_Propina = importe_pago And importe_pago <> 0 Then
                    PAG = "S"
                End If

                PAG = sString(PAG, 7, TipoAlineado.Derecha)


                ' importe_pago now becomes the amount still owed. For example, a total of 100 with
                ' payments of 40 gives 60, which is printed in pending mode and added to
                ' Total_Pendiente.
                importe_pago = oRow.Total_Con_Propina - importe_pago

                DOcumento_Importe_Pendiente = sDecimal(importe_pago, TipoDecimales.Basico, 2, True, False, 7, TipoAlineado.Derecha)

                total += oRow.Total_Con_Propina
                Total_Pendiente += importe_pago

                ' Pending mode prints the owed amount in the last column, and the other mode
                ' prints the state letter. Both modes accumulate total and Total_Pendiente.
                If pendiente_si = True Then
                    Impresion.EscribirTexto(texto_importe & " " & Documento_Importe_Pago & " " & Total_Documento & " " & DOcumento_Importe_Pendiente)

                End If

                If pendiente_si <> True Then
                    Impresion.EscribirTexto(texto_importe & " " & Documento_Importe_Pago & " " & Total_Documento & " " & PAG)
                End If


            Next

            Impresion.EscribirTexto(sSeparador)


            If pendiente_si = True Then

                ' The grand total of the listed documents and the sum still owed, across all rows
                ' that survived the purge.
                texto_producto = sString(Traducs.Traducs.Traduc(3777), 19, TipoAlineado.Izquierda)
                texto_importe = sDecimal(total, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)
                Documento_Importe_Pago = sDecimal(Total_Pendiente, TipoDecimales.Basico, 2, True, False, 11, TipoAlineado.Derecha)

                Impresion.EscribirTexto(texto_producto & texto_importe & Documento_Importe_Pago)

            End If

            ' TOTALES....'
            If pendiente_si <> True Then

                ' Caption row for the VAT breakdown, with base, rate and tax columns that use the
                ' short tax name from the general parameters.
                texto_producto = sString(Traducs.Traducs.Traduc(4068), 11, TipoAlineado.Izquierda)
                texto_importe = sString("%" & AppState.GeneralParams.Nombre_Impuesto_Corto, 8, TipoAlineado.Derecha)
                Total_Documento = sString(Traducs.Traducs.Traduc(1072) & " " & AppState.GeneralParams.Nombre_Impuesto_Corto, 11, TipoAlineado.Derecha)

                Impresion.EscribirTexto(texto_producto & texto_importe & "          " & Total_Documento)

                ' Walking the indexes upward prints one line per used rate in ascending order.
                ' Buckets whose base adds to zero are skipped.
                For ii = 0 To 99
                    If array_importe(ii) <> 0 Then
                        texto_producto = sDecimal(array_importe(ii), TipoDecimales.Basico, 2, True, False, 11, TipoAlineado.Izquierda)
                        texto_importe = sDecimal(array_iva(ii), TipoDecimales.Basico, 2, True, False, 6, TipoAlineado.Derecha)
                        Total_Documento = sDecimal(array_impuesto(ii), TipoDecimales.Basico, 2, True, False, 11, TipoAlineado.Derecha)

                        Impresion.EscribirTexto(texto_producto & " " & texto_importe & "%          " & Total_Documento)

                    End If

                Next

                Impresion.EscribirTexto(sSeparador)


                ' In the paid-state mode only the grand total follows the breakdown. No owed
                ' amount is printed here.
                texto_producto = sString(Traducs.Traducs.Traduc(3777), 22, TipoAlineado.Izquierda)
                texto_importe = sDecimal(total, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)
                Impresion.EscribirTexto(texto_producto & texto_importe)

            End If

            Impresion.EscribirTexto(sSeparador)

            Impresion.EscribirTexto(sString(Traducs.Traducs.Traduc(5900), nAnchoDoc, TipoAlineado.Centro))

        End If


        ' This call sits outside the second question's If, so the document is closed whether or
        ' not the listing was added.
        Impresion.FinalizarDocumento(10)


    End Sub

    ''' <summary>
    ''' "P" keeps in DocumentData only the documents with an amount still pending: a document whose
    ''' payments cover its total leaves the list, with its payments.
    ''' </summary>
    Private Sub Generar_Pendiente_Conveni(ByVal Tipo As String)
        ' Any type other than "P" leaves DocumentData untouched.
        If Tipo <> "P" Then Exit Sub
        ' Select returns an array of rows, so deleting rows inside this loop does not disturb the
        ' iteration.
        For Each oRow As DsDocumentos.Documentos_CabeceraRow In DocumentData.Documentos_Cabecera.Select
            Dim Pagos As DataRow() = DocumentData.Documentos_Pagos.Select("Serie = " & CapaUtil.zSQL.Cadena(oRow.Serie) & " AND Numero = " & oRow.Numero)
            Dim Pagado As Decimal = 0
            For Each drPago As DsDocumentos.Documentos_PagosRow In Pagos
                Pagado += drPago.Importe_Pago
            Next
            ' A document with a total of 0 and no payments also matches (0 = 0) and is removed. A
            ' document paid more than its total stays.
            If Pagado = oRow.Total_Con_Propina Then
                For Each drPago As DataRow In Pagos
                    drPago.Delete()
                Next
                oRow.Delete()
            End If
        Next
        ' Commits the deletions, so the deleted rows leave the tables instead of remaining marked
        ' Deleted for the caller's later Select calls.
        DocumentData.AcceptChanges()
    End Sub


End Class
