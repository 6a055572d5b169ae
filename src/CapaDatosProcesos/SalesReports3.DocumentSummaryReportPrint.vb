Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class SalesReports3

    Partial Public Class DocumentSummaryReport
        Inherits ParameterListing

        ''' <summary>
        ''' Prints the company header, the listing title and filters, then one block per terminal,
        ''' venue or group and per day, and finally the grand totals. Every line is written to zImp
        ''' in the order it must appear on the receipt.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(
            ByVal UnVariablesTrabajo As CapaUtil.zClsListado.VarTrabajo,
            ByVal ConfiguracionImpresora As PrintSettings,
            ByVal zImp As CapaUtil.zClsImpresionGeneral)
            '
            '-----------------------------------------------------------
            'Descripcion: Imprime textos Informativos de Empresa y Calle
            '-----------------------------------------------------------
            '
            Dim Terminal As DsInformes.GeneralRow
            Dim i, k, l As String
            Dim NumeracionAnterior As Integer = 0
            Dim HayQueNumerar As Boolean = False
            '
            If CBool(ParametroSQL("HayQueNumerar")) = True Then
                HayQueNumerar = True
            End If
            '
            UnVariablesTrabajo.Ancho = CInt(ConfiguracionImpresora.Impresora.Ancho_Caracteres)
            ' Column widths below are fixed, so narrower printers are treated as 56 characters
            ' wide. The separator line is built from this width.
            If UnVariablesTrabajo.Ancho < 56 Then UnVariablesTrabajo.Ancho = 56
            ' For example, a 42-character printer is raised to 56 and gets 56 dashes, while an
            ' 80-character printer keeps 80. Every separator in the listing reuses this one
            ' string.
            UnVariablesTrabajo.Ralla = New String("-"c, UnVariablesTrabajo.Ancho)

            ' The whole company block depends only on the name. When a name is given, the address,
            ' town and NIF lines are printed even if they are empty.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                '
                i = zFormatStr.sString(CStr(Parametro("ParamNombreEmp")), UnVariablesTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                ' Each company line is centred over the adjusted width. On a 56-column printer, a
                ' 20-character name gets about 18 spaces on each side.
                zImp.EscribirTexto(i)
                '
                i = zFormatStr.sString(CStr(Parametro("ParamDireccionEmp")), UnVariablesTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                zImp.EscribirTexto(i)
                '
                i = zFormatStr.sString(CStr(Parametro("ParamPoblacionEmp")), UnVariablesTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                zImp.EscribirTexto(i)
                '
                i = zFormatStr.sString(CStr(Parametro("ParamNifEmp")), UnVariablesTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                zImp.EscribirTexto(i)
                '
                zImp.EscribirTexto(" ")
            End If
            '
            '---------------------------------------------------
            'Descripcion: Imprime Cabecera con Titulos Columnas
            '---------------------------------------------------
            '
            zImp.EscribirTexto(DirectCast(Me, CapaUtil.zClsListado).TituloListado)
            '
            zImp.EscribirTexto(Traduc(6511) & " : " & CStr(CDate(Parametro("FechaInicial"))))
            zImp.EscribirTexto(Traduc(5890) & "   : " & CStr(CDate(Parametro("FechaFinal"))))
            ' The shift label and its value are joined with no separator, so any spacing has to
            ' come from the translated label itself.
            zImp.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString())
            '
            If CStr(ParametroSQL("OpcionListar")) = "'T'" Then
                ' In terminal mode the range takes four lines. Each bound number follows its
                ' label, and that bound's description stands alone on the next line.
                zImp.EscribirTexto(Traduc(5892) & CStr(Parametro("TerminalInicial")))
                zImp.EscribirTexto(CStr(Parametro("DescTermIni")))
                zImp.EscribirTexto(Traduc(5893) & CStr(Parametro("TerminalFinal")))
                zImp.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If
            '
            If CStr(ParametroSQL("OpcionListar")) = "'L'" Then
                ' The store option uses the same four-line layout with its own labels. The
                ' descriptions come from the DescTermIni and DescTermFin parameters, not from a
                ' lookup done here.
                zImp.EscribirTexto(Traduc(5894) & CStr(Parametro("TerminalInicial")))
                zImp.EscribirTexto(CStr(Parametro("DescTermIni")))
                zImp.EscribirTexto(Traduc(5895) & CStr(Parametro("TerminalFinal")))
                zImp.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If
            '
            If CStr(Parametro("OpcionListar")) = "G" Then
                ' Unlike the terminal and store tests, this one reads Parametro rather than
                ' ParametroSQL and compares it with the bare letter G.
                zImp.EscribirTexto(Traduc(13613) & CStr(Parametro("TerminalInicial")))
                zImp.EscribirTexto(CStr(Parametro("DescTermIni")))
                zImp.EscribirTexto(Traduc(13614) & CStr(Parametro("TerminalFinal")))
                zImp.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If
            '
            If MostrarHoraImpresion Then
                ' The time is read from the clock when printing starts, not when GenerarDatos
                ' queried the documents.
                zImp.EscribirTexto(Traduc(5896) & Date.Now.ToLongTimeString)
            End If
            '
            If HayQueNumerar Then
                ' The previous numbering is read for the initial terminal only, even when a range
                ' is listed.
                NumeracionAnterior = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                ' Only the number fetched for TerminalInicial is printed. Nothing in this method
                ' stores or advances it.
                zImp.EscribirTexto(Traduc(5897) & CStr(NumeracionAnterior))
            End If
            '
            zImp.EscribirTexto(UnVariablesTrabajo.Ralla)
            '
            '-----------------------------------------
            Dim Convertir As Integer = UnVariablesTrabajo.Ancho - 39
            ' The column titles differ by mode. The leading spaces line them up over the value
            ' columns printed further down.
            If AppConfiguration.EsModoDetallado() = True Then
                ' In detailed mode the headings are indented 13 spaces, because each value line
                ' below begins with a category label rather than a date.
                zImp.EscribirTexto("             " & Traduc(3370).ToUpper & "  " & Traduc(6418) & "   " & Traduc(6419))
            Else
                ' Summary mode indents the headings by 21 spaces, so they clear the date and
                ' weekday that begin each summary line.
                zImp.EscribirTexto("                     " & Traduc(3370).ToUpper & "  " & Traduc(6420) & "  " & Traduc(6419))
            End If
            '-----------------------------------------
            '
            '-----------------------------------------------------------------------
            'Propósito: Imprimir detalle de Facturas cargadas en. Dataset de trabajo
            '-----------------------------------------------------------------------
            '
            Dim V_Tot_Base_FV As Decimal = 0
            ' The grand totals pair amounts and counts the way GenerarDatos stored them. Numerico1
            ' and NumericoInt1 hold sales, and Numerico2 and NumericoInt2 hold returns. Numerico4
            ' and NumericoInt3 hold type 5 documents, and Numerico3 and NumericoInt4 hold type 3
            ' documents.
            Dim V_Tot_NumHost_FV As Decimal = 0
            Dim V_Tot_Base_FSC_Mesas As Decimal = 0
            Dim V_Tot_NumHost_FSC_Mesas As Decimal = 0
            Dim V_Tot_Base_Fac_Rect As Decimal = 0
            Dim V_Tot_Num_Fac_Rect As Decimal = 0
            Dim V_Tot_Base_NCC_Rect As Decimal = 0
            Dim V_Tot_Num_NCC_Rect As Decimal = 0
            '
            Dim FechaHasta As Date
            '
            Dim Termactual As Decimal = 0
            ' Terminal_Anterior holds the description of the group now being printed. It is
            ' refreshed only when the sort key changes.
            Dim Terminal_Anterior As String = ""
            '
            Dim Media_Fac As Decimal = 0
            '
            Dim Tot_Base_Mesas As Decimal = 0
            ' Tot_Base_Mesas and Tot_Num_Mesas make up a per-row subtotal across the categories
            ' printed for that row. The loop clears them after every row.
            Dim Tot_Num_Mesas As Decimal = 0
            '
            Dim FechaCabeceraF_Dia_Semana As String = ""

            ' FechaF and Dia_Semana_F keep the last formatted date and weekday between rows. The
            ' summary line always prints whatever they currently hold.
            Dim FechaF As String = ""
            Dim Dia_Semana_F As String = ""
            '
            Dim Media As Decimal = 0
            '
            FechaHasta = CDate("01/01/1500")
            ' Rows are sorted by terminal or group key, then by date. The group break below
            ' depends on rows with the same key being contiguous.
            For Each Terminal In Me.GeneralDT.Select("", "NumericoInt5,Fecha")
                ' Termactual starts at 0, so the first row gets a group header unless its key is
                ' itself 0.
                If CDec(Terminal.NumericoInt5) <> Termactual Then
                    ' If no option matches, Terminal_Anterior keeps the previous group's
                    ' description.
                    If CStr(ParametroSQL("OpcionListar")) = "'T'" Then
                        ' In terminal mode the heading text comes from the terminal description
                        ' lookup, the same one GenerarDatos used to fill the description column.
                        Terminal_Anterior = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(CDec(Terminal.NumericoInt5))
                    End If
                    If CStr(ParametroSQL("OpcionListar")) = "'L'" Then
                        ' In store mode the key held in NumericoInt5 is a store code, so the store
                        ' name resolver supplies the heading text.
                        Terminal_Anterior = LocalNameResolver.ObtenerDescripcionLocal(CDec(Terminal.NumericoInt5))
                    End If
                    '
                    If CStr(ParametroSQL("OpcionListar")) = "'G'" Then
                        ' In group mode the key is a group code, and its description comes from
                        ' the group filter helper.
                        Terminal_Anterior = GroupFilterBuilder.DescripcionGrupo(CDec(Terminal.NumericoInt5))
                    End If
                    '
                    i = zFormatStr.sString(Terminal_Anterior, 40, zFormatStr.TipoAlineado.Izquierda)
                    '
                    zImp.EscribirTexto(UnVariablesTrabajo.Ralla)
                    ' The group header shows the numeric key, a space and the description cut or
                    ' padded to 40 columns, with a separator above and below.
                    zImp.EscribirTexto(CStr(Terminal.NumericoInt5) & " " & i)
                    zImp.EscribirTexto(UnVariablesTrabajo.Ralla)
                End If
                ' Detailed mode prints four category lines plus a subtotal for each row. Summary
                ' mode prints a single line with the date, weekday and invoice figures.
                If AppConfiguration.EsModoDetallado() = True Then
                    '===========================================================
                    '   formateo de fecha cabecera  de 1 en 1 
                    '===========================================================
                    If Terminal.Fecha <> FechaHasta Then
                        ' Nothing in the loop assigns FechaHasta, so it stays at its 1500
                        ' sentinel. Every row with a later date therefore gets its own date
                        ' header.
                        i = zFormatStr.sFecha(Terminal.Fecha, zFormatStr.TipoFecha.SoloFecha, Nothing, 10, zFormatStr.TipoAlineado.Izquierda)
                        ' Each DayOfWeek value has its own line, so the weekday text is replaced
                        ' for every new date and never shows the previous row's day.
                        If Terminal.Fecha.DayOfWeek = DayOfWeek.Monday Then FechaCabeceraF_Dia_Semana = Traduc(466)
                        If Terminal.Fecha.DayOfWeek = DayOfWeek.Tuesday Then FechaCabeceraF_Dia_Semana = Traduc(467)
                        If Terminal.Fecha.DayOfWeek = DayOfWeek.Wednesday Then FechaCabeceraF_Dia_Semana = Traduc(6424)
                        If Terminal.Fecha.DayOfWeek = DayOfWeek.Thursday Then FechaCabeceraF_Dia_Semana = Traduc(465)
                        If Terminal.Fecha.DayOfWeek = DayOfWeek.Friday Then FechaCabeceraF_Dia_Semana = Traduc(477)
                        If Terminal.Fecha.DayOfWeek = DayOfWeek.Saturday Then FechaCabeceraF_Dia_Semana = Traduc(6427)
                        If Terminal.Fecha.DayOfWeek = DayOfWeek.Sunday Then FechaCabeceraF_Dia_Semana = Traduc(464)
                        ' Each detailed block opens with the date and weekday wrapped in double
                        ' asterisks, so the day stands out from the category lines under it.
                        zImp.EscribirTexto("**" & i & " " & FechaCabeceraF_Dia_Semana & "**")
                    End If
                    '===========================================================
                    '   Fin formateo fecha
                    '===========================================================
                    If Terminal.NumericoInt1 <> 0 Then
                        ' The average is amount divided by count. For example, 500.00 over 10
                        ' tickets gives 50.00, and a zero count prints 0 instead of dividing by
                        ' zero.
                        Media = Terminal.Numerico1 / Terminal.NumericoInt1
                    Else
                        Media = 0
                    End If
                    i = zFormatStr.sDecimal(Terminal.Numerico1, zFormatStr.TipoDecimales.Basico, 2, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                    ' Counts pass -1 as the decimals argument where amounts pass 2. Both are
                    ' right-aligned in 9 columns so the figures stack under the headings.
                    k = zFormatStr.sDecimal(Terminal.NumericoInt1, zFormatStr.TipoDecimales.Basico, -1, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                    l = zFormatStr.sDecimal(Media, zFormatStr.TipoDecimales.Basico, 2, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                    ' The first category line is a translated label followed by the amount, the
                    ' count and the average, each separated by one space.
                    zImp.EscribirTexto(Traduc(6429) & i & " " & k & " " & l)
                    Tot_Base_Mesas = Tot_Base_Mesas + Terminal.Numerico1
                    Tot_Num_Mesas = Tot_Num_Mesas + Terminal.NumericoInt1
                    '
                    'Fras de mesas
                    '
                    If Terminal.NumericoInt2 <> 0 Then
                        ' When AddReturnsToSales was on during GenerarDatos, returns were folded
                        ' into sales, so this line shows zero amount, zero count and a zero
                        ' average.
                        Media = Terminal.Numerico2 / Terminal.NumericoInt2
                    Else
                        Media = 0
                    End If
                    i = zFormatStr.sDecimal(Terminal.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                    k = zFormatStr.sDecimal(Terminal.NumericoInt2, zFormatStr.TipoDecimales.Basico, -1, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                    l = zFormatStr.sDecimal(Media, zFormatStr.TipoDecimales.Basico, 2, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                    ' The figures are the same either way. HayFSME only adds a note that table
                    ' invoices are included.
                    If HayFM Then
                        ' HayFM is the class field that GenerarDatos sets when it reads any type 2
                        ' document. This note therefore depends on GenerarDatos having run before
                        ' printing.
                        zImp.EscribirTexto("F.S.MESAS " & i & " " & k & " " & l)
                        ' The note is printed under the F.S.MESAS line of every row while the flag
                        ' is set, not just once per listing.
                        zImp.EscribirTexto("(Se incluye Fra. de Mesas)")

                    Else
                        zImp.EscribirTexto("F.S.MESAS " & i & " " & k & " " & l)
                    End If
                    Tot_Base_Mesas = Tot_Base_Mesas + Terminal.Numerico2
                    Tot_Num_Mesas = Tot_Num_Mesas + Terminal.NumericoInt2
                    '
                    If Terminal.NumericoInt3 <> 0 Then
                        ' For corrected invoices the amount is Numerico4 and the count is
                        ' NumericoInt3. The indices are crossed relative to the first two
                        ' categories.
                        Media = Terminal.Numerico4 / Terminal.NumericoInt3
                    Else
                        Media = 0
                    End If
                    i = zFormatStr.sDecimal(Terminal.Numerico4, zFormatStr.TipoDecimales.Basico, 2, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                    k = zFormatStr.sDecimal(Terminal.NumericoInt3, zFormatStr.TipoDecimales.Basico, -1, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                    l = zFormatStr.sDecimal(Media, zFormatStr.TipoDecimales.Basico, 2, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                    ' The figures on this line are the type 5 document totals that GenerarDatos
                    ' accumulated for this key and day.
                    zImp.EscribirTexto("FRA.RECT. " & i & " " & k & " " & l)
                    Tot_Base_Mesas = Tot_Base_Mesas + Terminal.Numerico4
                    Tot_Num_Mesas = Tot_Num_Mesas + Terminal.NumericoInt3
                    '
                    If Terminal.NumericoInt4 <> 0 Then
                        ' For credit notes the amount is Numerico3 and the count is NumericoInt4.
                        ' This is the opposite pairing from corrected invoices.
                        Media = Terminal.Numerico3 / Terminal.NumericoInt4
                    Else
                        Media = 0
                    End If
                    i = zFormatStr.sDecimal(Terminal.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                    k = zFormatStr.sDecimal(Terminal.NumericoInt4, zFormatStr.TipoDecimales.Basico, -1, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                    l = zFormatStr.sDecimal(Media, zFormatStr.TipoDecimales.Basico, 2, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                    ' This line carries the type 3 document totals, read from the Numerico3 amount
                    ' and the NumericoInt4 count.
                    zImp.EscribirTexto(Traduc(6435) & i & " " & k & " " & l)
                    Tot_Base_Mesas = Tot_Base_Mesas + Terminal.Numerico3
                    Tot_Num_Mesas = Tot_Num_Mesas + Terminal.NumericoInt4
                    '
                    i = zFormatStr.sDecimal(Tot_Base_Mesas, zFormatStr.TipoDecimales.Basico, 2, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                    k = zFormatStr.sDecimal(Tot_Num_Mesas, zFormatStr.TipoDecimales.Basico, -1, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                    ' The subtotal adds the four categories for this row and prints only amount
                    ' and count, with no average. For example, 500 + 30 + 20 + 10 gives 560.
                    zImp.EscribirTexto(Traduc(3777) & i & " " & k)
                    ' A blank line closes each detailed row block, so the next date header starts
                    ' on its own.
                    zImp.EscribirTexto(" ")
                Else
                    '===========================================================
                    '   formateo de fecha cabecera  de 1 en 1 
                    '===========================================================
                    If Terminal.Fecha <> FechaHasta Then
                        i = zFormatStr.sFecha(Terminal.Fecha, zFormatStr.TipoFecha.SoloFecha, Nothing, 10, zFormatStr.TipoAlineado.Izquierda)
                        If Terminal.Fecha.DayOfWeek = DayOfWeek.Monday Then FechaCabeceraF_Dia_Semana = Traduc(466)
                        If Terminal.Fecha.DayOfWeek = DayOfWeek.Tuesday Then FechaCabeceraF_Dia_Semana = Traduc(467)
                        If Terminal.Fecha.DayOfWeek = DayOfWeek.Wednesday Then FechaCabeceraF_Dia_Semana = Traduc(6424)
                        If Terminal.Fecha.DayOfWeek = DayOfWeek.Thursday Then FechaCabeceraF_Dia_Semana = Traduc(465)
                        If Terminal.Fecha.DayOfWeek = DayOfWeek.Friday Then FechaCabeceraF_Dia_Semana = Traduc(477)
                        If Terminal.Fecha.DayOfWeek = DayOfWeek.Saturday Then FechaCabeceraF_Dia_Semana = Traduc(6427)
                        If Terminal.Fecha.DayOfWeek = DayOfWeek.Sunday Then FechaCabeceraF_Dia_Semana = Traduc(464)
                        ' FechaF keeps the 10-column date so the summary line can begin with it.
                        FechaF = i
                        ' The weekday name is cut or padded to 7 columns to fit the single summary
                        ' line.
                        Dia_Semana_F = zFormatStr.sString(FechaCabeceraF_Dia_Semana, 7, zFormatStr.TipoAlineado.Izquierda)
                    End If
                    '===========================================================
                    '   Fin formateo fecha
                    '===========================================================
                    If Terminal.NumericoInt1 <> 0 Then
                        Media = Terminal.Numerico1 / Terminal.NumericoInt1
                    Else
                        Media = 0
                    End If
                    i = zFormatStr.sDecimal(Terminal.Numerico1, zFormatStr.TipoDecimales.Basico, 2, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                    ' Summary mode uses narrower count (5) and average (8) fields. Date 10 +
                    ' weekday 7 + amount 9 + count 5 + average 8 + 4 spaces gives 43 columns.
                    k = zFormatStr.sDecimal(Terminal.NumericoInt1, zFormatStr.TipoDecimales.Basico, -1, True, False, 5, zFormatStr.TipoAlineado.Derecha)
                    l = zFormatStr.sDecimal(Media, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                    ' For a Monday with 500.00 over 10 tickets, the line holds the date, the
                    ' weekday padded to 7 columns, then 500.00, 10 and 50.00, each right-aligned
                    ' in its field.
                    zImp.EscribirTexto(FechaF & " " & Dia_Semana_F & " " & i & " " & k & " " & l)

                    ' In summary mode this subtotal is accumulated but never printed before the
                    ' loop clears it.
                    Tot_Base_Mesas = Tot_Base_Mesas + Terminal.Numerico1
                    Tot_Num_Mesas = Tot_Num_Mesas + Terminal.NumericoInt1
                End If
                ' Both subtotals are cleared after every row, so they never carry over to the next
                ' day or group.
                Tot_Base_Mesas = 0
                Tot_Num_Mesas = 0
                ' The grand totals are accumulated in both modes. Summary mode prints only the
                ' invoice totals.
                V_Tot_Base_FV = V_Tot_Base_FV + Terminal.Numerico1
                ' Each grand total is summed over every row of every group, so the figures at the
                ' end cover the whole filtered period.
                V_Tot_NumHost_FV = V_Tot_NumHost_FV + Terminal.NumericoInt1
                V_Tot_Base_FSC_Mesas = V_Tot_Base_FSC_Mesas + Terminal.Numerico2
                V_Tot_NumHost_FSC_Mesas = V_Tot_NumHost_FSC_Mesas + Terminal.NumericoInt2
                '
                V_Tot_Base_Fac_Rect = V_Tot_Base_Fac_Rect + Terminal.Numerico4
                V_Tot_Num_Fac_Rect = V_Tot_Num_Fac_Rect + Terminal.NumericoInt3

                V_Tot_Base_NCC_Rect = V_Tot_Base_NCC_Rect + Terminal.Numerico3
                V_Tot_Num_NCC_Rect = V_Tot_Num_NCC_Rect + Terminal.NumericoInt4

                ' This is updated after the row is printed, so the next row's key is compared
                ' against this one.
                Termactual = CDec(Terminal.NumericoInt5)

            Next
            ' One separator closes the detail section before the totals block, whatever the mode.
            zImp.EscribirTexto(UnVariablesTrabajo.Ralla)
            If AppConfiguration.EsModoDetallado() = True Then
                ' Total lines use a 22-column label, a space and an 11-column value, 34 columns in
                ' all.
                i = zFormatStr.sString(Traduc(6448), 22, zFormatStr.TipoAlineado.Izquierda)
                ' The sales total lines come first: the amount with two decimals, then the count.
                k = zFormatStr.sDecimal(V_Tot_Base_FV, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                zImp.EscribirTexto(i & " " & k)
                i = zFormatStr.sString(Traduc(6449), 22, zFormatStr.TipoAlineado.Izquierda)
                k = zFormatStr.sDecimal(V_Tot_NumHost_FV, zFormatStr.TipoDecimales.Basico, -1, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                zImp.EscribirTexto(i & " " & k)
                ' The grand averages use > 0 as the guard. For example, 1500.00 over 60 invoices
                ' prints 25.00.
                If V_Tot_NumHost_FV > 0 Then
                    Media_Fac = V_Tot_Base_FV / V_Tot_NumHost_FV
                Else
                    Media_Fac = 0
                End If
                i = zFormatStr.sString(Traduc(6451), 22, zFormatStr.TipoAlineado.Izquierda)
                k = zFormatStr.sDecimal(Media_Fac, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                zImp.EscribirTexto(i & " " & k)
                i = zFormatStr.sString(Traduc(6452), 22, zFormatStr.TipoAlineado.Izquierda)
                ' The return totals follow. Under AddReturnsToSales they are zero, because those
                ' amounts already sit in the sales totals above.
                k = zFormatStr.sDecimal(V_Tot_Base_FSC_Mesas, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                zImp.EscribirTexto(i & " " & k)
                i = zFormatStr.sString(Traduc(6453), 22, zFormatStr.TipoAlineado.Izquierda)
                k = zFormatStr.sDecimal(V_Tot_NumHost_FSC_Mesas, zFormatStr.TipoDecimales.Basico, -1, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                zImp.EscribirTexto(i & " " & k)
                ' This uses the same > 0 guard as the sales average, so a listing without returns
                ' prints 0.00 rather than failing.
                If V_Tot_NumHost_FSC_Mesas > 0 Then
                    Media_Fac = V_Tot_Base_FSC_Mesas / V_Tot_NumHost_FSC_Mesas
                Else
                    Media_Fac = 0
                End If
                i = zFormatStr.sString(Traduc(6454), 22, zFormatStr.TipoAlineado.Izquierda)
                k = zFormatStr.sDecimal(Media_Fac, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                zImp.EscribirTexto(i & " " & k)
                ' The literal labels are 21 characters with a trailing space, which the 22-column
                ' padding extends so the values line up with the translated rows.
                i = zFormatStr.sString("TOTAL FACTURAS RECT. ", 22, zFormatStr.TipoAlineado.Izquierda)
                k = zFormatStr.sDecimal(V_Tot_Base_Fac_Rect, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                zImp.EscribirTexto(i & " " & k)
                i = zFormatStr.sString("TOTAL DOC. F. RECT.  ", 22, zFormatStr.TipoAlineado.Izquierda)
                k = zFormatStr.sDecimal(V_Tot_Num_Fac_Rect, zFormatStr.TipoDecimales.Basico, -1, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                zImp.EscribirTexto(i & " " & k)
                ' The type 5 average is the Numerico4 sum divided by the NumericoInt3 sum,
                ' matching the pairing used on the per-row line.
                If V_Tot_Num_Fac_Rect > 0 Then
                    Media_Fac = V_Tot_Base_Fac_Rect / V_Tot_Num_Fac_Rect
                Else
                    Media_Fac = 0
                End If
                i = zFormatStr.sString("TOTAL PROMED. RECT.  ", 22, zFormatStr.TipoAlineado.Izquierda)
                k = zFormatStr.sDecimal(Media_Fac, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                zImp.EscribirTexto(i & " " & k)
                ' The type 3 totals come last and use the Numerico3 amount with the NumericoInt4
                ' count.
                i = zFormatStr.sString(Traduc(6463), 22, zFormatStr.TipoAlineado.Izquierda)
                k = zFormatStr.sDecimal(V_Tot_Base_NCC_Rect, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                zImp.EscribirTexto(i & " " & k)
                i = zFormatStr.sString(Traduc(6465), 22, zFormatStr.TipoAlineado.Izquierda)
                k = zFormatStr.sDecimal(V_Tot_Num_NCC_Rect, zFormatStr.TipoDecimales.Basico, -1, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                zImp.EscribirTexto(i & " " & k)
                ' If no type 3 documents were read, the count is 0 and the average prints as zero.
                If V_Tot_Num_NCC_Rect > 0 Then
                    Media_Fac = V_Tot_Base_NCC_Rect / V_Tot_Num_NCC_Rect
                Else
                    Media_Fac = 0
                End If
                i = zFormatStr.sString(Traduc(6468), 22, zFormatStr.TipoAlineado.Izquierda)
                k = zFormatStr.sDecimal(Media_Fac, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                zImp.EscribirTexto(i & " " & k)

            Else
                ' Summary mode prints only the sales amount, count and average. The other three
                ' categories are accumulated but not shown.
                i = zFormatStr.sString(Traduc(6469), 22, zFormatStr.TipoAlineado.Izquierda)
                k = zFormatStr.sDecimal(V_Tot_Base_FV, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                zImp.EscribirTexto(i & " " & k)
                i = zFormatStr.sString(Traduc(6470), 22, zFormatStr.TipoAlineado.Izquierda)
                k = zFormatStr.sDecimal(V_Tot_NumHost_FV, zFormatStr.TipoDecimales.Basico, -1, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                zImp.EscribirTexto(i & " " & k)
                ' For example, 1200.00 over 48 tickets prints an average of 25.00, and an empty
                ' listing prints 0.
                If V_Tot_NumHost_FV > 0 Then
                    Media_Fac = V_Tot_Base_FV / V_Tot_NumHost_FV
                Else
                    Media_Fac = 0
                End If
                i = zFormatStr.sString(Traduc(6471), 22, zFormatStr.TipoAlineado.Izquierda)
                k = zFormatStr.sDecimal(Media_Fac, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                zImp.EscribirTexto(i & " " & k)
            End If
            ' A final separator and a blank line set the closing text apart from the totals.
            zImp.EscribirTexto(UnVariablesTrabajo.Ralla)
            zImp.EscribirTexto(" ")

            ' The closing text is centred across the full printer width.
            i = zFormatStr.sString(Traduc(5900), UnVariablesTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
            ' The closing text is printed once, after all groups and totals.
            zImp.EscribirTexto(i)

        End Sub
    End Class
End Class
