' Builds a per-day tax summary for one document series and prints it as plain text. GenerarDatos
' loads the matching document headers and lists their distinct dates. For each date it adds each
' document's five base/rate/quota pairs into per-rate buckets and writes one GeneralTable row per
' rate used. It also builds a whole-period per-rate summary in IvaTable. Both tables and
' SelectedSerie are fields filled only by GenerarDatos, so ImprimirListado prints nothing from
' them unless GenerarDatos has run first.
Imports CapaDatos

Partial Public Class SalesReports3
    Partial Public Class DailyVatSummaryReport
        Inherits ParameterListing
        ''' <summary>
        ''' Series code taken from the "Serie" parameter in GenerarDatos and printed again in the
        ''' header by ImprimirListado.
        ''' </summary>
        Private SelectedSerie As String = ""
        ''' <summary>
        ''' Headers loaded by GenerarDatos, ordered by Fecha then Numero. Both the date grouping and
        ''' the whole-period summary read from this table.
        ''' </summary>
        Private DocumentHeaders As New CapaDatos.DsDocumentos.Documentos_CabeceraDataTable
        ''' <summary>
        ''' Detail rows, one per rate used on each date. GenerarDatos only appends to this table and
        ''' never clears it. ImprimirListado reads it back in insertion order.
        ''' </summary>
        Private GeneralTable As New DsInformes.GeneralDataTable
        ''' <summary>
        ''' Whole-period rows, one per rate bucket used. Filled after the per-date pass and bound as
        ''' the "ResumenIva" sublisting.
        ''' </summary>
        Private IvaTable As New DsInformes.IvaDataTable

        ''' <summary>
        ''' Loads the documents, builds both tables, sets the DescSerie parameter and binds the
        ''' tables to the listing. If no documents match, no rows are added and DescSerie is looked
        ''' up for an empty series.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            Dim vDS_Documentos As New DsDocumentos.Documentos_CabeceraDataTable
            Dim aDoc As DsDocumentos.Documentos_CabeceraRow

            Dim bSQL As String = ""

            Me.SelectedSerie = Me.ParametroStr("Serie")
            ' When the SQL form of Turno is the quoted literal 'T', no shift condition is added,
            ' so every shift in the date range is included. Any other value adds a Turno equality
            ' test. Single quotes in the series are doubled so the value stays inside its SQL
            ' literal.
            If Me.ParametroSQL("Turno") = "'T'" Then
                bSQL = "Serie = '" & Replace(Me.SelectedSerie, "'", "''") & "' AND " &
                    "Fecha >= " & Me.ParametroSQL("FechaInicial") & " AND " &
                    "Fecha <= " & Me.ParametroSQL("FechaFinal")
            Else
                bSQL = "Serie = '" & Replace(Me.SelectedSerie, "'", "''") & "' AND " &
                    "Fecha >= " & Me.ParametroSQL("FechaInicial") & " AND " &
                    "Fecha <= " & Me.ParametroSQL("FechaFinal") & " AND " &
                    "Turno = " & Me.ParametroSQL("Turno")
            End If
            ' The "Fecha,Numero" ordering matters. The date scan below only compares each row with
            ' the previous one, so equal dates must be adjacent.
            Me.Ta.FillMasivo(Me.DocumentHeaders, "*", "Documentos_Cabecera", bSQL, "Fecha,Numero", False, True, "")

            ' cIndice ends as the index of the last distinct date, or -1 when nothing was loaded;
            ' in that case the per-date loop below never runs. Example: rows dated D1, D1, D2 give
            ' vFechas = {D1, D2} and cIndice = 1.
            Dim cIndice As Integer = -1
            Dim vFecha As Date = CDate("01/01/1500")
            Dim vFechas() As Date = Nothing
            Dim vTerminal As Decimal = 0

            ' A new array element is created only when the date differs from the previous row's
            ' date. The 1500 sentinel ensures the first row always starts a new entry.
            For Each aDoc In Me.DocumentHeaders
                If aDoc.Fecha <> vFecha Then
                    vFecha = aDoc.Fecha
                    cIndice = cIndice + 1
                    If cIndice = 0 Then
                        Dim otro(0) As Date
                        vFechas = otro
                    Else
                        ReDim Preserve vFechas(cIndice)
                    End If
                    vFechas(cIndice) = vFecha
                End If
            Next
            '****************************

            Dim cNumero As String = ""
            Dim cDesde As String = ""
            Dim cIndiceLin As Integer = 0
            Dim cForm_Pago As String = ""
            ' Parallel bucket arrays indexed 0 to 99: the rate, the summed base, the summed quota,
            ' and whether the slot was used. A slot is shown only when zVisible is set, so a rate
            ' of 0 with a real base still gets printed.
            Dim cIva(99) As Decimal
            Dim cBase(99) As Decimal
            Dim cCuota(99) As Decimal
            Dim zVisible(99) As Boolean
            ' cNumLinea is a running row number across all dates. Unlike the bucket arrays, it is
            ' never reset between dates.
            Dim cNumLinea As Integer = 0
            Dim dTotalFecha As Decimal = 0
            Dim pAsign_Iva As Integer = 0
            Dim vSerieAnt As String = ""
            Dim QueRacha As Integer = 0
            Dim L As Integer

            ' One pass per distinct date. The group's range text, first number, document count and
            ' previous series are reset here, so each date starts a new group.
            For L = 0 To cIndice
                cForm_Pago = ""
                cIndiceLin = 0
                cDesde = ""
                vSerieAnt = ""

                ' Gets this date's documents sorted by series, so that documents of the same
                ' series are adjacent and the series-change test below sees each series as one
                ' run.
                Dim vAux() As DataRow = Me.DocumentHeaders.Select("Fecha = " & CapaUtil.zSQL.FechaMem(vFechas(L)), "Serie")

                For QueRacha = 0 To vAux.Length - 1
                    aDoc = vAux(QueRacha)
                    dTotalFecha = dTotalFecha + aDoc.Total_Documento

                    ' When the series changes within a date, the buckets of the finished series
                    ' are flushed before the current document is added. Unlike the end-of-date
                    ' flush, these rows carry the series in two columns.
                    If vSerieAnt <> "" And vSerieAnt <> aDoc.Serie Then
                        cForm_Pago = cForm_Pago & "-" & cNumero
                        For I = 0 To 99
                            If zVisible(I) Then
                                cNumLinea = cNumLinea + 1
                                ' The group's document count goes only on the first row written.
                                ' Resetting cIndiceLin after that row leaves 0 on the later rate
                                ' rows of the same group, so a summed count column is not
                                ' multiplied by the number of rates.
                                GeneralTable.AddGeneralRow(CDec(cNumLinea), vFechas(L), cBase(I), cIva(I),
                                         cCuota(I), vTerminal, 0, 0, 0, 0, 0, 0, cIndiceLin, 0, 0, 0, 0, cForm_Pago, cDesde, cNumero,
                                          vSerieAnt, vSerieAnt, "", "", "", "", "")
                                cIndiceLin = 0
                            End If
                        Next
                        'Inicializamos elementos del vector de Resumen
                        For I = 0 To 99
                            cIva(I) = 0
                            cBase(I) = 0
                            cCuota(I) = 0
                            zVisible(I) = False
                        Next I
                        cForm_Pago = ""
                        cIndiceLin = 0
                        cDesde = ""
                        dTotalFecha = aDoc.Total_Documento
                    End If

                    '--------------------
                    'Resumen de Totales de Ivas
                    '--------------------
                    If aDoc.Base1 <> 0 Then
                        ' Finds the bucket for this rate. It takes the first slot whose rate
                        ' matches. Otherwise it takes the slot after the last slot with a non-zero
                        ' base seen before a match. Example: with slot 0 = 21% holding a base of
                        ' 100, a 10% line sets p to 1 at I=0. Slots 1 to 99 hold 0 ≠ 10 and a zero
                        ' base, so p stays 1 and the line opens slot 1. The groups handled here
                        ' need at most 100 distinct rates, since p can reach 100.
                        pAsign_Iva = 0
                        For I = 0 To 99
                            If cIva(I) = aDoc.IVA1 Then
                                pAsign_Iva = I
                                Exit For
                            ElseIf cBase(I) <> 0 Then
                                pAsign_Iva = I + 1
                            End If
                        Next
                        cIva(pAsign_Iva) = aDoc.IVA1
                        cBase(pAsign_Iva) += aDoc.Base1
                        cCuota(pAsign_Iva) += aDoc.Importe_IVA1
                        zVisible(pAsign_Iva) = True
                    End If
                    ' Same bucket search and accumulation for the second base/rate/quota pair.
                    ' Pairs with a zero base are skipped entirely.
                    If aDoc.Base2 <> 0 Then
                        pAsign_Iva = 0
                        For I = 0 To 99
                            If cIva(I) = aDoc.IVA2 Then
                                pAsign_Iva = I
                                Exit For
                            ElseIf cBase(I) <> 0 Then
                                pAsign_Iva = I + 1
                            End If
                        Next
                        cIva(pAsign_Iva) = aDoc.IVA2
                        cBase(pAsign_Iva) += aDoc.Base2
                        cCuota(pAsign_Iva) += aDoc.Importe_IVA2
                        zVisible(pAsign_Iva) = True
                    End If
                    If aDoc.Base3 <> 0 Then
                        pAsign_Iva = 0
                        For I = 0 To 99
                            If cIva(I) = aDoc.IVA3 Then
                                pAsign_Iva = I
                                Exit For
                            ElseIf cBase(I) <> 0 Then
                                pAsign_Iva = I + 1
                            End If
                        Next
                        cIva(pAsign_Iva) = aDoc.IVA3
                        cBase(pAsign_Iva) += aDoc.Base3
                        cCuota(pAsign_Iva) += aDoc.Importe_IVA3
                        zVisible(pAsign_Iva) = True
                    End If
                    If aDoc.Base4 <> 0 Then
                        pAsign_Iva = 0
                        For I = 0 To 99
                            If cIva(I) = aDoc.IVA4 Then
                                pAsign_Iva = I
                                Exit For
                            ElseIf cBase(I) <> 0 Then
                                pAsign_Iva = I + 1
                            End If
                        Next
                        cIva(pAsign_Iva) = aDoc.IVA4
                        cBase(pAsign_Iva) += aDoc.Base4
                        cCuota(pAsign_Iva) += aDoc.Importe_IVA4
                        zVisible(pAsign_Iva) = True
                    End If
                    If aDoc.Base5 <> 0 Then
                        pAsign_Iva = 0
                        For I = 0 To 99
                            If cIva(I) = aDoc.IVA5 Then
                                pAsign_Iva = I
                                Exit For
                            ElseIf cBase(I) <> 0 Then
                                pAsign_Iva = I + 1
                            End If
                        Next
                        cIva(pAsign_Iva) = aDoc.IVA5
                        cBase(pAsign_Iva) += aDoc.Base5
                        cCuota(pAsign_Iva) += aDoc.Importe_IVA5
                        zVisible(pAsign_Iva) = True
                    End If

                    ' cForm_Pago and cDesde keep the group's first document number. cNumero is
                    ' overwritten on every document, so after the loop it holds the last number.
                    If cForm_Pago = "" Then cForm_Pago = aDoc.Numero_Documento
                    If cDesde = "" Then cDesde = aDoc.Numero_Documento
                    cIndiceLin = cIndiceLin + 1
                    cNumero = aDoc.Numero_Documento
                    vTerminal = aDoc.Terminal
                    vSerieAnt = aDoc.Serie
                Next
                ' Turns the first number into a "first-last" range. Example: documents 105, 106
                ' and 109 give "105-109", with cDesde "105" and a count of 3.
                cForm_Pago = cForm_Pago & "-" & cNumero
                For I = 0 To 99
                    If zVisible(I) Then
                        cNumLinea = cNumLinea + 1
                        ' End-of-date flush for the last (or only) series of this date. vTerminal
                        ' is the terminal of the last document processed, not one per rate.
                        GeneralTable.AddGeneralRow(CDec(cNumLinea), vFechas(L), cBase(I), cIva(I),
                                 cCuota(I), vTerminal, 0, 0, 0, 0, 0, 0, cIndiceLin, 0, 0, 0, 0, cForm_Pago, cDesde, cNumero,
                                  vSerieAnt, "", "", "", "", "", "")
                        cIndiceLin = 0
                    End If
                Next


                'Inicializamos elementos del vector de Resumen
                For I = 0 To 99
                    cIva(I) = 0
                    cBase(I) = 0
                    cCuota(I) = 0
                    zVisible(I) = False
                Next I
                ' Bucket arrays are cleared above so the next date starts with empty slots.
                ' dTotalFecha is zeroed as well.
                dTotalFecha = 0
            Next L

            'Volcamos los datos en el Datset del Resumen de Iva
            '-------------------------------------------------------
            For I = 0 To 99
                ' Clears the buckets again before the whole-period pass. Without this, the last
                ' date's totals would be counted twice.
                cIva(I) = 0
                cBase(I) = 0
                cCuota(I) = 0
                zVisible(I) = False
            Next I
            Dim dTerminalFicticio As Decimal = 0

            ' Second pass over every loaded header, regardless of date or series. It uses the same
            ' bucket search, so the rates end up in the order they were first seen across the
            ' period.
            For Each aDoc In Me.DocumentHeaders.Rows
                If aDoc.Base1 <> 0 Then
                    pAsign_Iva = 0
                    For I = 0 To 99
                        If cIva(I) = aDoc.IVA1 Then
                            pAsign_Iva = I
                            Exit For
                        ElseIf cBase(I) <> 0 Then
                            pAsign_Iva = I + 1
                        End If
                    Next
                    cIva(pAsign_Iva) = aDoc.IVA1
                    cBase(pAsign_Iva) += aDoc.Base1
                    cCuota(pAsign_Iva) += aDoc.Importe_IVA1
                    zVisible(pAsign_Iva) = True
                End If
                If aDoc.Base2 <> 0 Then
                    pAsign_Iva = 0
                    For I = 0 To 99
                        If cIva(I) = aDoc.IVA2 Then
                            pAsign_Iva = I
                            Exit For
                        ElseIf cBase(I) <> 0 Then
                            pAsign_Iva = I + 1
                        End If
                    Next
                    cIva(pAsign_Iva) = aDoc.IVA2
                    cBase(pAsign_Iva) += aDoc.Base2
                    cCuota(pAsign_Iva) += aDoc.Importe_IVA2
                    zVisible(pAsign_Iva) = True
                End If
                If aDoc.Base3 <> 0 Then
                    pAsign_Iva = 0
                    For I = 0 To 99
                        If cIva(I) = aDoc.IVA3 Then
                            pAsign_Iva = I
                            Exit For
                        ElseIf cBase(I) <> 0 Then
                            pAsign_Iva = I + 1
                        End If
                    Next
                    cIva(pAsign_Iva) = aDoc.IVA3
                    cBase(pAsign_Iva) += aDoc.Base3
                    cCuota(pAsign_Iva) += aDoc.Importe_IVA3
                    zVisible(pAsign_Iva) = True
                End If
                If aDoc.Base4 <> 0 Then
                    pAsign_Iva = 0
                    For I = 0 To 99
                        If cIva(I) = aDoc.IVA4 Then
                            pAsign_Iva = I
                            Exit For
                        ElseIf cBase(I) <> 0 Then
                            pAsign_Iva = I + 1
                        End If
                    Next
                    cIva(pAsign_Iva) = aDoc.IVA4
                    cBase(pAsign_Iva) += aDoc.Base4
                    cCuota(pAsign_Iva) += aDoc.Importe_IVA4
                    zVisible(pAsign_Iva) = True
                End If
                If aDoc.Base5 <> 0 Then
                    pAsign_Iva = 0
                    For I = 0 To 99
                        If cIva(I) = aDoc.IVA5 Then
                            pAsign_Iva = I
                            Exit For
                        ElseIf cBase(I) <> 0 Then
                            pAsign_Iva = I + 1
                        End If
                    Next
                    cIva(pAsign_Iva) = aDoc.IVA5
                    cBase(pAsign_Iva) += aDoc.Base5
                    cCuota(pAsign_Iva) += aDoc.Importe_IVA5
                    zVisible(pAsign_Iva) = True
                End If
                ' Only the last document's terminal survives. It is written on every summary row.
                dTerminalFicticio = aDoc.Terminal
            Next

            For aux As Integer = 0 To 99
                If zVisible(aux) Then
                    ' The bucket index is passed as the row's first value and the minimum date
                    ' from CapaUtil as its date. Only the slots that were used produce rows.
                    IvaTable.AddIvaRow(CDec(aux), CapaUtil.zSQL.FechaMinima(), cIva(aux), cBase(aux), cCuota(aux), 0, 0, 0, " ", " ", " ", dTerminalFicticio)
                End If
            Next

            ' vSerieAnt is the series of the last document in the last date group, or empty when
            ' nothing was loaded.
            Dim aSerie As String = FiscalRegistry.DescripcionSerie(vSerieAnt)
            Me.AsignarParametro("DescSerie", aSerie, True)
            Me.EnlazarListado(GeneralTable)
            Me.EnlazarSublistado("ResumenIva", IvaTable)
        End Sub

        ''' <summary>
        ''' Writes the plain-text version line by line through impresion. The order is header,
        ''' per-date detail lines, grand totals, the per-rate summary from IvaTable, then a closing
        ''' text.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal Tv As CapaUtil.zClsListado.VarTrabajo, ByVal aImpresora As PrintSettings,
                                             ByVal impresion As CapaUtil.zClsImpresionGeneral)
            'Aqui Preparamos el listado de impresion general

            Dim vFecha_Ant As Date = CDate("01/01/1500")
            Dim av As DsInformes.GeneralRow
            Dim aa As String
            Dim bCad1, bCad2, bCad3, bCad4, bCad5 As String

            Dim breq As Boolean = False
            ' The listing number is fetched and printed only when HayQueNumerar converts to True.
            If CBool(Me.ParametroSQL("HayQueNumerar")) Then breq = True

            ' The line width comes from the printer's character width, with a minimum of 40.
            ' Tv.Ralla is a rule of dashes that spans the full width.
            Tv.Ancho = Convert.ToInt32(aImpresora.Impresora.Ancho_Caracteres)
            If Tv.Ancho < 40 Then Tv.Ancho = 40
            Tv.Ralla = New String("-"c, Tv.Ancho)

            ' The four company lines are printed only when the company name is not empty. Address,
            ' town and NIF are not checked on their own.
            If Not (CStr(Me.Parametro("ParamNombreEmp")) = "") Then
                aa = CapaUtil.zFormatStr.sString(CStr(Me.Parametro("ParamNombreEmp")), Tv.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                impresion.EscribirTexto(aa)
                aa = CapaUtil.zFormatStr.sString(CStr(Me.Parametro("ParamDireccionEmp")), Tv.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                impresion.EscribirTexto(aa)
                aa = CapaUtil.zFormatStr.sString(CStr(Me.Parametro("ParamPoblacionEmp")), Tv.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                impresion.EscribirTexto(aa)
                aa = CapaUtil.zFormatStr.sString(CStr(Me.Parametro("ParamNifEmp")), Tv.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                impresion.EscribirTexto(aa)
                impresion.EscribirTexto(" ")
            End If

            Dim base_imp As Decimal = 0
            Dim cuot_imp As Decimal = 0
            Dim ccImporte(999) As Decimal
            Dim ccExento(999) As Decimal
            Dim ccCuota(999) As Decimal
            Dim ccClave(999) As String
            impresion.EscribirTexto(Me.TituloListado)
            ' The header shows both dates, the shift parameter as given, the series code and its
            ' description.
            impresion.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CDate(Me.Parametro("FechaInicial")))
            impresion.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CDate(Me.Parametro("FechaFinal")))
            impresion.EscribirTexto(Traducs.Traducs.Traduc(5891) & Me.Parametro("Turno").ToString)
            impresion.EscribirTexto("SERIE : " & Me.SelectedSerie)

            Dim aSerie As String = FiscalRegistry.DescripcionSerie(Me.SelectedSerie)
            impresion.EscribirTexto(aSerie)

            If Me.MostrarHoraImpresion Then impresion.EscribirTexto(Traducs.Traducs.Traduc(5896) & Date.Now.ToLongTimeString)
            Dim numTerm As Integer = 0
            If breq Then
                ' The number is requested for the TerminalInicial parameter and printed after the
                ' caption text.
                numTerm = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Me.Parametro("TerminalInicial")))
                impresion.EscribirTexto(Traducs.Traducs.Traduc(5897) & numTerm)
            End If

            impresion.EscribirTexto(Tv.Ralla)
            impresion.EscribirTexto(Traducs.Traducs.Traduc(3369).ToUpper & "      " & Traducs.Traducs.Traduc(6543))
            impresion.EscribirTexto(Traducs.Traducs.Traduc(4068) & "           %       " & NombreImpuesto & "      " & Traducs.Traducs.Traduc(3777) & " N.D.")
            impresion.EscribirTexto(Tv.Ralla)
            ' Rows are printed in the order GenerarDatos added them. A date heading with Cadena1,
            ' cut or padded to 40 characters, is written each time the date differs from the
            ' previous row's date.
            For Each av In Me.GeneralTable
                If av.Fecha <> vFecha_Ant Then
                    bCad1 = CapaUtil.zFormatStr.sFecha(av.Fecha, CapaUtil.zFormatStr.TipoFecha.SoloFecha,
                                                        Nothing, 10, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                    bCad2 = CapaUtil.zFormatStr.sString(av.Cadena1, 40, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                    impresion.EscribirTexto(bCad1 & " " & bCad2)
                End If

                ' Detail columns in fixed widths: base 10, rate 5, quota 9, base plus quota 10,
                ' count 4. Joined by single spaces, they make a 42-character line.
                bCad1 = CapaUtil.zFormatStr.sDecimal(av.Numerico1, CapaUtil.zFormatStr.TipoDecimales.Basico,
                                                         2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.derecha)
                bCad2 = CapaUtil.zFormatStr.sDecimal(av.Numerico2, CapaUtil.zFormatStr.TipoDecimales.Basico,
                                                         2, True, False, 5, CapaUtil.zFormatStr.TipoAlineado.derecha)
                bCad3 = CapaUtil.zFormatStr.sDecimal(av.Numerico3, CapaUtil.zFormatStr.TipoDecimales.Basico,
                                                         2, True, False, 9, CapaUtil.zFormatStr.TipoAlineado.derecha)
                ' The total column is worked out here as Numerico1 + Numerico3 and is not read
                ' from the table.
                bCad4 = CapaUtil.zFormatStr.sDecimal(av.Numerico1 + av.Numerico3,
                                                     CapaUtil.zFormatStr.TipoDecimales.Basico,
                                                     2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.derecha)
                ' NumericoInt1 is printed with no decimals. Per group it holds the document count
                ' on the first row and 0 on the others.
                bCad5 = CapaUtil.zFormatStr.sDecimal(av.NumericoInt1,
                                                     CapaUtil.zFormatStr.TipoDecimales.Basico,
                                                     0, True, False, 4, CapaUtil.zFormatStr.TipoAlineado.derecha)
                impresion.EscribirTexto(bCad1 & " " & bCad2 & " " & bCad3 & " " & bCad4 & " " & bCad5)

                ' Running totals over every detail row, used for the grand-total line after the
                ' loop.
                base_imp = base_imp + av.Numerico1
                cuot_imp = cuot_imp + av.Numerico3
                vFecha_Ant = av.Fecha
            Next
            impresion.EscribirTexto(Tv.Ralla)
            Dim total_a_imp As Decimal = base_imp + cuot_imp
            bCad1 = CapaUtil.zFormatStr.sDecimal(base_imp, CapaUtil.zFormatStr.TipoDecimales.Basico,
                                                 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.derecha)
            bCad2 = CapaUtil.zFormatStr.sDecimal(cuot_imp, CapaUtil.zFormatStr.TipoDecimales.Basico,
                                                 2, True, False, 9, CapaUtil.zFormatStr.TipoAlineado.derecha)
            bCad3 = CapaUtil.zFormatStr.sDecimal(total_a_imp, CapaUtil.zFormatStr.TipoDecimales.Basico,
                                                 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.derecha)


            ' Seven spaces after the 10-character base put the quota at character 17, the same
            ' position as the quota column in detail lines (10 + 1 + 5 + 1).
            impresion.EscribirTexto(bCad1 & "       " & bCad2 & " " & bCad3)
            impresion.EscribirTexto(Tv.Ralla)
            impresion.EscribirTexto(CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(6121) & NombreImpuesto, Tv.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro))
            impresion.EscribirTexto(" ")
            impresion.EscribirTexto("% " & AbreviaturaImpuesto & "       " & Traducs.Traducs.Traduc(4068) & "      " & Traducs.Traducs.Traduc(6122) & " " & NombreImpuesto)
            ' Per-rate summary from IvaTable: Numerico1 is printed as a percentage in 5
            ' characters, followed by Numerico2 and Numerico3 in 10 characters each.
            For Each at As DsInformes.IvaRow In Me.IvaTable
                bCad1 = CapaUtil.zFormatStr.sDecimal(at.Numerico1, CapaUtil.zFormatStr.TipoDecimales.porcentaje,
                                                             2, True, False, 5, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                bCad2 = CapaUtil.zFormatStr.sDecimal(at.Numerico2, CapaUtil.zFormatStr.TipoDecimales.Basico,
                                                         2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.derecha)
                bCad3 = CapaUtil.zFormatStr.sDecimal(at.Numerico3, CapaUtil.zFormatStr.TipoDecimales.Basico,
                                                         2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.derecha)


                impresion.EscribirTexto(bCad1 & "    " & bCad2 & "     " & bCad3)
            Next
            impresion.EscribirTexto(Tv.Ralla)
            impresion.EscribirTexto(" ")
            impresion.EscribirTexto(" ")

            ' The closing text is centred on the line width and printed after two blank lines.
            bCad1 = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(5900), Tv.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
            impresion.EscribirTexto(bCad1)
        End Sub

    End Class

End Class
