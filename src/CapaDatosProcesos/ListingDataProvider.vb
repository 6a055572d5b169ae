' Builds the data behind the per-terminal document listing. A filter on document type, terminal
' selection, date range and, optionally, shift is assembled from the parameters. Document headers
' (ordered by terminal, date and number), the payment-method catalogue and the payment rows are
' then loaded with it. Each header is given its first payment method, and one pass over the
' headers in terminal order accumulates tax per rate and payments per method, writing summary rows
' whenever the terminal changes and once more at the end. The headers are bound as the main
' listing, and the tax summary, payment summary and terminal table are bound as sublistings.
Imports CapaUtil

Partial Public Class SalesReports3
    Partial Public Class ListingDataProvider
        Inherits ParameterListing
        ''' <summary>
        ''' Receives the filtered headers. Primera_FormaPago is filled in below before the table is
        ''' bound.
        ''' </summary>
        Private TablaCabeceras As New DsInformesPuente.DtDocCabe1DataTable
        ''' <summary>
        ''' Holds summary rows per terminal and tax rate, added each time a terminal's totals are
        ''' flushed.
        ''' </summary>
        Private TablaResumenIva As New DsInformes.IvaDataTable
        ''' <summary>
        ''' Holds summary rows per terminal and payment-method code, added at the same flush points.
        ''' </summary>
        Private TablaResumenFp As New DsInformes.FpDataTable

        Protected Overrides Sub GenerarDatos()
            Dim cabecera As DsInformesPuente.DtDocCabe1Row
            Dim tablaFormasPago As New CapaDatos.DsFormasDePago.FormasDePagoDataTable
            Dim tablaTerminales As New CapaDatos.DsTerminales.TerminalesDataTable
            Dim pagos As New DsInformesPuente.DtFormasPagoNuevoDataTable
            Dim pago As DsInformesPuente.DtFormasPagoNuevoRow
            Dim filtro As String = ""

            ' Option 'T' selects terminals by a plain numeric range. A shift value of 'T' leaves
            ' out the Turno condition, so all shifts are included, while any other value adds an
            ' equality test on Turno. ParametroSQL returns quoted literals, which is why the
            ' comparisons include the quotes.
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    filtro = "Tipo = 6 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    filtro = "Tipo = 6 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                ' Option 'L' takes its terminal condition from TerminalMaintenanceValidator for
                ' the given range. An empty "()" is replaced by a condition on terminal 0 so the
                ' filter stays well formed. Its padding spaces matter because the surrounding text
                ' adds none between AND and the condition.
                Dim filtroTerminales As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If filtroTerminales.Trim = "()" Then
                    filtroTerminales = " (Terminal = 0) "
                End If

                If ParametroSQL("Turno") = "'T'" Then
                    filtro = "Tipo = 6 AND" & filtroTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    filtro = "Tipo = 6 AND" & filtroTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If

            If ParametroSQL("OpcionListar") = "'G'" Then
                ' Option 'G' builds the terminal condition the same way from GroupFilterBuilder,
                ' with the same fallback. If OpcionListar matches none of the three options,
                ' filtro stays empty.
                Dim filtroTerminales As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If filtroTerminales.Trim = "()" Then
                    filtroTerminales = " (Terminal = 0) "
                End If

                If ParametroSQL("Turno") = "'T'" Then
                    filtro = "Tipo = 6 AND" & filtroTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    filtro = "Tipo = 6 AND" & filtroTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If


            ' Sorting by Terminal, then Fecha, then Numero is required. The grouping pass below
            ' flushes totals whenever the terminal changes, so unsorted rows would split one
            ' terminal into several summaries.
            Ta.FillMasivo(TablaCabeceras, "Serie,Numero,Numero_Documento,Mesa,Terminal,Num_Impresiones,Propina,Base1,Base2,Base3,Base4,Base5,IVA1,IVA2,IVA3,IVA4,IVA5,Importe_IVA1,Importe_IVA2,Importe_IVA3,Importe_IVA4,Importe_IVA5,Total_Documento,Fecha,Comensales", "Documentos_Cabecera", filtro, "Terminal,Fecha,Numero", False, True, "")
            Ta.FillMasivo(tablaFormasPago, "*", "FormasDePago", "", "", False, True, "")
            ' Payment rows are fetched with the same filter. They are used both to find each
            ' document's first method and to total payments per terminal.
            pagos = DocumentoVenta.Obtener_Filas_FormasPago_Nuevo(filtro)

            ' These are fixed 100-slot working arrays. The first three hold rate, base and tax
            ' amount per slot found for the current terminal. The payment arrays are indexed
            ' directly by payment-method code, so codes must stay between 0 and 99.
            Dim tiposIva(99) As Decimal
            Dim bases(99) As Decimal
            Dim cuotas(99) As Decimal
            Dim codigosFp(99) As Decimal
            Dim descripcionesFp(99) As String
            Dim numPagos(99) As Integer
            Dim importesFp(99) As Decimal
            Dim posicion As Integer = 0
            Dim descripcion As String = ""
            Dim condicion As String
            Dim encontrado As Boolean
            'recorrer todos los docum_cabe1 buscando sus FPs
            For Each cabecera In TablaCabeceras.Select()
                encontrado = False
                condicion = String.Format("(Serie = {0}) AND (Numero = {1} AND (Linea=1))", zSQL.Cadena(cabecera.Serie), cabecera.Numero)

                ' If several rows match, the last one seen wins. With no match, the method is set
                ' to 0 below.
                For Each pago In pagos.Select(condicion)
                    cabecera.Primera_FormaPago = pago.Forma_Pago
                    encontrado = True
                Next

                If Not encontrado Then
                    cabecera.Primera_FormaPago = 0
                End If
            Next
            ' Commits the Primera_FormaPago edits so the table carries no pending changes when it
            ' is bound.
            TablaCabeceras.AcceptChanges()

            'agrupa datos por terminal
            Dim terminalAnterior As Decimal = 0
            Dim indice As Integer
            For Each cabecera In TablaCabeceras.Rows
                ' This flushes the finished terminal: one tax row for each slot with a nonzero
                ' base, after which the rate slots are cleared for the next terminal.
                If terminalAnterior <> 0 And cabecera.Terminal <> terminalAnterior Then
                    For indice = 0 To 99
                        If bases(indice) <> 0 Then TablaResumenIva.AddIvaRow(indice, zSQL.FechaMinima(), tiposIva(indice), bases(indice), cuotas(indice), 0, 0, 0, NombreImpuesto, " ", " ", terminalAnterior)
                    Next indice

                    For indice = 0 To 99
                        tiposIva(indice) = New Decimal
                        bases(indice) = New Decimal
                        cuotas(indice) = New Decimal
                    Next

                    ' Payments are totalled from all payment rows of the finished terminal, not
                    ' from the headers. Each row adds one to the count and its amount to the slot
                    ' of its method code. The description comes from the catalogue and stays empty
                    ' when the code is not found.
                    For Each pago In pagos.Select("Terminal = " & CStr(terminalAnterior))
                        codigosFp(pago.Forma_Pago) = pago.Forma_Pago
                        descripcion = ""
                        For Each filaFp As CapaDatos.DsFormasDePago.FormasDePagoRow In tablaFormasPago.Select("Codigo = '" & CStr(pago.Forma_Pago) & "'")
                            descripcion = filaFp.Descripcion
                        Next
                        descripcionesFp(pago.Forma_Pago) = descripcion
                        numPagos(pago.Forma_Pago) += 1
                        importesFp(pago.Forma_Pago) += pago.Importe_Pago
                    Next pago

                    ' Only codes 1 to 99 are written out and reset. Slot 0 can only ever hold code
                    ' 0, so it would never pass the > 0 test anyway.
                    For indice = 1 To 99
                        If codigosFp(indice) > 0 Then
                            TablaResumenFp.AddFpRow(indice, zSQL.FechaMinima(), codigosFp(indice), importesFp(indice), 0, numPagos(indice), 0, 0, descripcionesFp(indice), " ", " ", terminalAnterior)
                        End If
                    Next indice

                    For indice = 1 To 99
                        codigosFp(indice) = New Decimal
                        descripcionesFp(indice) = ""
                        numPagos(indice) = New Integer
                        importesFp(indice) = New Decimal
                    Next
                End If

                ' A nonzero base is merged into the rate slots by a search. A slot whose rate
                ' equals the document's rate is reused; otherwise posicion ends one past the last
                ' slot with a nonzero base. For example, with slot 0 at rate 21 and slot 1 at rate
                ' 10, rate 21 lands in slot 0 and rate 4 goes to slot 2. Zero bases are skipped
                ' and never occupy a slot.
                If cabecera.Base1 <> 0 Then
                    posicion = 0
                    For indice = 0 To 99
                        If tiposIva(indice) = cabecera.IVA1 Then
                            posicion = indice
                            Exit For
                        Else
                            If bases(indice) <> 0 Then posicion = indice + 1
                        End If
                    Next indice
                    tiposIva(posicion) = cabecera.IVA1
                    bases(posicion) += cabecera.Base1
                    cuotas(posicion) += cabecera.Importe_IVA1
                End If

                ' The same search is repeated for slots 2 to 5, each using its own rate, base and
                ' tax fields.
                If cabecera.Base2 <> 0 Then
                    posicion = 0
                    For indice = 0 To 99
                        If tiposIva(indice) = cabecera.IVA2 Then
                            posicion = indice
                            Exit For
                        Else
                            If bases(indice) <> 0 Then posicion = indice + 1
                        End If
                    Next indice
                    tiposIva(posicion) = cabecera.IVA2
                    bases(posicion) += cabecera.Base2
                    cuotas(posicion) += cabecera.Importe_IVA2
                End If

                If cabecera.Base3 <> 0 Then
                    posicion = 0
                    For indice = 0 To 99
                        If tiposIva(indice) = cabecera.IVA3 Then
                            posicion = indice
                            Exit For
                        Else
                            If bases(indice) <> 0 Then posicion = indice + 1
                        End If
                    Next indice
                    tiposIva(posicion) = cabecera.IVA3
                    bases(posicion) += cabecera.Base3
                    cuotas(posicion) += cabecera.Importe_IVA3
                End If

                If cabecera.Base4 <> 0 Then
                    posicion = 0
                    For indice = 0 To 99
                        If tiposIva(indice) = cabecera.IVA4 Then
                            posicion = indice
                            Exit For
                        Else
                            If bases(indice) <> 0 Then posicion = indice + 1
                        End If
                    Next indice
                    tiposIva(posicion) = cabecera.IVA4
                    bases(posicion) += cabecera.Base4
                    cuotas(posicion) += cabecera.Importe_IVA4
                End If

                If cabecera.Base5 <> 0 Then
                    posicion = 0
                    For indice = 0 To 99
                        If tiposIva(indice) = cabecera.IVA5 Then
                            posicion = indice
                            Exit For
                        Else
                            If bases(indice) <> 0 Then posicion = indice + 1
                        End If
                    Next indice
                    tiposIva(posicion) = cabecera.IVA5
                    bases(posicion) += cabecera.Base5
                    cuotas(posicion) += cabecera.Importe_IVA5
                End If

                ' This is set after the merge, so the change check at the top of the loop compares
                ' the next header with this one.
                terminalAnterior = cabecera.Terminal
            Next

            'insertar registros finales
            For indice = 0 To 99
                ' This final flush handles the last terminal, which no terminal change ever
                ' triggers. With no headers, terminalAnterior is still 0, the rate slots are
                ' empty, and only payment rows of terminal 0 could be totalled.
                If bases(indice) <> 0 Then
                    TablaResumenIva.AddIvaRow(indice, zSQL.FechaMinima(), tiposIva(indice), bases(indice), cuotas(indice), 0, 0, 0, NombreImpuesto, " ", " ", terminalAnterior)
                End If
            Next
            For Each pago In pagos.Select("Terminal = " & CStr(terminalAnterior))
                codigosFp(pago.Forma_Pago) = pago.Forma_Pago
                descripcion = ""
                For Each filaFp As CapaDatos.DsFormasDePago.FormasDePagoRow In tablaFormasPago.Select("Codigo = '" & CStr(pago.Forma_Pago) & "'")
                    descripcion = filaFp.Descripcion
                Next
                descripcionesFp(pago.Forma_Pago) = descripcion
                numPagos(pago.Forma_Pago) += 1
                importesFp(pago.Forma_Pago) += pago.Importe_Pago
            Next pago
            For indice = 1 To 99
                If codigosFp(indice) > 0 Then
                    TablaResumenFp.AddFpRow(indice, zSQL.FechaMinima(), codigosFp(indice), importesFp(indice), 0, numPagos(indice), 0, 0, descripcionesFp(indice), " ", " ", terminalAnterior)
                End If
            Next indice

            ' The full terminal table is loaded with no filter and bound as the sTerminal
            ' sublisting.
            Ta.FillMasivo(tablaTerminales, "*", "Terminales", "", "", False, True, "")

            ' Binding happens only after every summary row has been built.
            EnlazarListado(TablaCabeceras)

            EnlazarSublistado("ResumenIva", TablaResumenIva)
            EnlazarSublistado("ResumenFp", TablaResumenFp)
            EnlazarSublistado("sTerminal", tablaTerminales)
        End Sub
    End Class
End Class
