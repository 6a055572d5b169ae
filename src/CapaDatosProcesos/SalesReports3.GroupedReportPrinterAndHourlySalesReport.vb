' Prints two fixed-width sales listings to a character printer. GroupedReportPrinter walks the
' rows already in General_dt, sorted by Numerico3 and then Numerico4. It prints one line per row,
' shows the group caption only at the start of each group, and ends with two totals.
' HourlySalesReport first runs GenerarDatos, which queries Documentos_Cabecera for sums and counts
' per half hour of closing time, merges them into its DeparPlus_dt field and binds that table; its
' ImprimirListado then reads the same field. Both printers write the same header: company block,
' dates, turn, terminal range, filter note, print time and an optional listing number.
Imports CapaUtil
Imports CapaUtil.zClsListado
Imports CapaUtil.zFormatStr
Imports Traducs.Traducs

Partial Public Class SalesReports3
    Partial Public Class GroupedReportPrinter
        Inherits ParameterListing

        ''' <summary>
        ''' Writes the grouped listing line by line through ListadoImpresion; column widths are
        ''' derived from the printer's character width so that each data row fills exactly one line.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal vt As VarTrabajo, ByVal ImpresoraP As PrintSettings, ByVal ListadoImpresion As zClsImpresionGeneral)
            Dim xLiGeneral As DsInformes.GeneralRow
            Dim linea As String
            Dim Nombre As String
            Dim NifCif As String
            Dim cajeros As String
            Dim Operaciones As Integer = 0
            Dim blnNumerar As Boolean = False
            ' HayQueNumerar decides whether a listing number is fetched and printed after the
            ' header.
            If ParametroSQL("HayQueNumerar") = True Then blnNumerar = True

            ' ----- Para el formato de impresion según tipo de papel elegido
            vt.Ancho = Convert.ToInt32(ImpresoraP.Impresora.Ancho_Caracteres)
            ' Widths below 56 are raised to 56, so the 27 characters of fixed columns still leave
            ' a 29-character caption column.
            If vt.Ancho < 56 Then vt.Ancho = 56
            ' Ralla is a dash rule exactly as wide as the line and is reused for every separator
            ' in the listing.
            vt.Ralla = New String("-", vt.Ancho)

            ' The company block, with name, address, town and tax ID centred and followed by a
            ' blank line, is printed only when a company name is set.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                Nombre = sString(Parametro("ParamNombreEmp"), vt.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ListadoImpresion.EscribirTexto(Nombre)
                Nombre = sString(Parametro("ParamDireccionEmp"), vt.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ListadoImpresion.EscribirTexto(Nombre)
                Nombre = sString(Parametro("ParamPoblacionEmp"), vt.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ListadoImpresion.EscribirTexto(Nombre)
                NifCif = sString(Parametro("ParamNifEmp"), vt.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ListadoImpresion.EscribirTexto(NifCif)
                ListadoImpresion.EscribirTexto(" ")
            End If
            ListadoImpresion.EscribirTexto(TituloListado)
            ListadoImpresion.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            ListadoImpresion.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            ListadoImpresion.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)
            ' The terminal-range labels depend on OpcionListar: 'T' and 'L' are compared in their
            ' SQL-quoted form from ParametroSQL, while the group option is compared as the raw
            ' value "G" from Parametro.
            If ParametroSQL("OpcionListar") = "'T'" Then
                ListadoImpresion.EscribirTexto(Traduc(5892) & CStr(Parametro("TerminalInicial")))
                ListadoImpresion.EscribirTexto(Parametro("DescTermIni"))
                ListadoImpresion.EscribirTexto(Traduc(5893) & CStr(Parametro("TerminalFinal")))
                ListadoImpresion.EscribirTexto(Parametro("DescTermFin"))
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                ListadoImpresion.EscribirTexto(Traduc(5894) & CStr(Parametro("TerminalInicial")))
                ListadoImpresion.EscribirTexto(Parametro("DescTermIni"))
                ListadoImpresion.EscribirTexto(Traduc(5895) & CStr(Parametro("TerminalFinal")))
                ListadoImpresion.EscribirTexto(Parametro("DescTermFin"))
            End If
            If CStr(Parametro("OpcionListar")) = "G" Then
                ListadoImpresion.EscribirTexto(Traduc(13613) & CStr(Parametro("TerminalInicial")))
                ListadoImpresion.EscribirTexto(Parametro("DescTermIni"))
                ListadoImpresion.EscribirTexto(Traduc(13614) & CStr(Parametro("TerminalFinal")))
                ListadoImpresion.EscribirTexto(Parametro("DescTermFin"))
            End If

            Dim strMensaje As String = ""
            ' With a filter active, TipoSeleccion picks the note: 1 for the bar, 2 for a salon
            ' range and 3 for home delivery; any other value prints an empty line.
            If ParametroSQL("ConFiltro") Then
                If ParametroInt("TipoSeleccion") = 1 Then strMensaje = "Filtrado por : BARRA"
                If ParametroInt("TipoSeleccion") = 2 Then strMensaje = "Filtrado por:Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
                If ParametroInt("TipoSeleccion") = 3 Then strMensaje = "Filtrado por : SERVICIO A DOMICILIO"
                ListadoImpresion.EscribirTexto(strMensaje)
            End If

            If MostrarHoraImpresion Then ListadoImpresion.EscribirTexto(Traduc(5896) & DateTime.Now.ToLongTimeString)

            If blnNumerar Then
                ' The listing number is looked up from the first terminal of the range only.
                Operaciones = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                ListadoImpresion.EscribirTexto(Traduc(5897) & Operaciones)
            End If
            ListadoImpresion.EscribirTexto(vt.Ralla)
            ' numD is the caption column width. The rest of a row takes 27 characters (space, 5
            ' for turn, space, 9, space, 10), so with Ancho 56 the caption gets 29 and a row is
            ' exactly 56 wide.
            Dim numD As Integer = vt.Ancho - 27
            Dim StrC As String = Traduc(5985)
            ' Padding and then cutting to numD makes the header caption exactly numD wide whatever
            ' the translation's length, which keeps it over the data column.
            StrC = StrC.PadRight(numD, " ")
            StrC = StrC.Substring(0, numD)
            ListadoImpresion.EscribirTexto(StrC & " " & Traduc(4389).ToUpper & "  " & Traduc(3759).ToUpper & "    " & Traduc(3370).ToUpper)
            ListadoImpresion.EscribirTexto(vt.Ralla)
            Dim decImporteTotal As Decimal = 0
            Dim decComenTotal As Decimal = 0
            Dim ImporteCom As String = ""
            Dim strGrupAct As String = ""
            Dim strGrupOld As String = ""
            ' Rows come sorted by Numerico3 then Numerico4, so the rows of one group are adjacent.
            ' strGrupOld holds the current row's key and strGrupAct the previous one's; strGrupAct
            ' starts empty, so the first row always prints its caption.
            For Each xLiGeneral In General_dt.Select("", "Numerico3,Numerico4")
                strGrupOld = xLiGeneral.Numerico3 & "|" & xLiGeneral.Numerico4
                ' Only the first row of each group shows Cadena1, and later rows get numD blanks.
                ' For example, keys 1|2, 1|2, 1|3 print the caption on rows one and three.
                If strGrupAct <> strGrupOld Then
                    strMensaje = xLiGeneral.Cadena1
                Else
                    strMensaje = ""
                    strMensaje = strMensaje.PadRight(numD, " ")
                End If
                ' The turn column joins Numerico5 and Numerico6 as integers, e.g. 1 and 3 give
                ' "1-3", right-aligned in 5 characters.
                Dim strTurno As String = Convert.ToInt32(xLiGeneral.Numerico5) & "-" & Convert.ToInt32(xLiGeneral.Numerico6)
                linea = sString(strMensaje, numD, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                NifCif = sString(strTurno, 5, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                ' Numerico2 is shown with three decimals in 9 characters and Numerico1 with two
                ' decimals in 10; the totals below keep the same decimal counts.
                cajeros = sDecimal(xLiGeneral.Numerico2, CapaUtil.zFormatStr.TipoDecimales.Basico, 3, True, False, 9, CapaUtil.zFormatStr.TipoAlineado.Derecha)

                ImporteCom = sDecimal(xLiGeneral.Numerico1, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)

                ListadoImpresion.EscribirTexto(linea & " " & NifCif & " " & cajeros & " " & ImporteCom)
                ' Totals accumulate the raw decimals rather than the formatted strings, so
                ' rounding of each printed row is not carried into them.
                decImporteTotal = decImporteTotal + xLiGeneral.Numerico2
                decComenTotal = decComenTotal + xLiGeneral.Numerico1
                ' This row's key is kept so the next row can tell whether it starts a new group.
                strGrupAct = strGrupOld
            Next
            ListadoImpresion.EscribirTexto(vt.Ralla)
            ' Total lines use a 20-character label and an 11-character figure, independent of
            ' numD, so they are narrower than the data rows.
            linea = sString(Traduc(5986), 20, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            NifCif = sDecimal(decImporteTotal, TipoDecimales.Basico, 3, True, False, 11, TipoAlineado.Derecha)
            ListadoImpresion.EscribirTexto(linea & " " & NifCif)

            linea = sString(Traduc(5899), 20, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            NifCif = sDecimal(decComenTotal, TipoDecimales.Basico, 2, True, False, 11, TipoAlineado.Derecha)
            ListadoImpresion.EscribirTexto(linea & " " & NifCif)

            ListadoImpresion.EscribirTexto(vt.Ralla)
            ListadoImpresion.EscribirTexto(" ")
            ' The closing text is centred over the full line width.
            linea = sString(Traduc(5900), vt.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
            ListadoImpresion.EscribirTexto(linea)
        End Sub
    End Class

    ''' <summary>
    ''' Half-hourly sales listing: GenerarDatos fills DeparPlus_dt and ImprimirListado prints from
    ''' it, so GenerarDatos must run first.
    ''' </summary>
    Public Class HourlySalesReport
        Inherits ParameterListing
        ''' <summary>
        ''' Holds one row per half-hour slot, keyed by Cadena1. GenerarDatos does not clear it, and
        ''' a row whose key already exists is added onto rather than duplicated.
        ''' </summary>
        Private DeparPlus_dt As New DsInformes.DeparPlusDataTable

        ''' <summary>
        ''' Builds a filter over Documentos_Cabecera and queries sums and counts per half hour. It
        ''' merges them into DeparPlus_dt, then publishes the filter note as DescParam and binds the
        ''' table.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            Dim dt As New DsInformes.DtHorasDataTable
            Dim dr As DsInformes.DtHorasRow
            Dim arrLineasInsert() As DsInformes.DeparPlusRow
            ' ConFiltro is read once and reused both for the SQL condition and for the printed
            ' note.
            Dim blnFiltro As Boolean = ParametroSQL("ConFiltro")
            Dim StrFiltro As String = ""
            ' Every branch excludes Tipo 4 and bounds Fecha. Turno 'T' stands for all turns, so
            ' the Turno condition is added only for a specific turn. The values come from
            ' ParametroSQL already in SQL literal form and are pasted directly into the text.
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    StrFiltro = "Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    StrFiltro = "Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If

            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                ' For 'L' the terminal condition is a list built from the range by
                ' FiltroLocalesTerminales rather than a simple between.
                Dim StrLista As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                ' An empty list "()" would not be valid SQL, so it is replaced by a condition on
                ' terminal 0. The concatenation adds no spaces around StrLista, so the replacement
                ' carries its own leading and trailing spaces.
                If StrLista.Trim = "()" Then StrLista = " (Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    StrFiltro = "Tipo <> 4 AND" & StrLista & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    StrFiltro = "Tipo <> 4 AND" & StrLista & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If

            End If
            ' Para grupos
            If ParametroSQL("OpcionListar") = "'G'" Then
                ' For groups the list comes from ObtenerFiltroGrupoTerminales over the same range
                ' parameters, with the same empty-list substitution below.
                Dim StrLista As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If StrLista.Trim = "()" Then StrLista = " (Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    StrFiltro = "Tipo <> 4 AND" & StrLista & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    StrFiltro = "Tipo <> 4 AND" & StrLista & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If

            End If

            ' The selection type narrows by salon and home-delivery flag: 1 is salon 0 without
            ' delivery, 2 is a salon range without delivery, and 3 is salon 0 with delivery.
            If blnFiltro Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    StrFiltro = StrFiltro & " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    StrFiltro = StrFiltro & " AND (Documentos_Cabecera.Salon >= " & ParametroSQL("FiltroSalonInicial") & " AND Documentos_Cabecera.Salon <=" & ParametroSQL("FiltroSalonFinal") & ") AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If
                If ParametroInt("TipoSeleccion") = 3 Then
                    StrFiltro = StrFiltro & " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'True')"
                End If
            End If
            'Cargamos datos
            Dim selCampos As String = "datepart(hour,Documentos_Cabecera.Hora_Cierre) as Hora, (datepart(Minute,Documentos_Cabecera.Hora_Cierre)/30)*30 as Minutos, SUM(Documentos_Cabecera.Total_Documento) AS Total_Documento, count(Documentos_Cabecera.Numero_Documento) as Operaciones"
            ' selCampos buckets Hora_Cierre into half hours: the hour comes from datepart and the
            ' minutes from integer division. For example, 14:47 gives Hora 14 and 47/30*30 = 30,
            ' while 14:12 gives 14 and 0. Totals and document counts are grouped by that pair.
            Dim selTabla As String = "Documentos_Cabecera"
            Dim grupos As String = "datepart(hour,Documentos_Cabecera.Hora_Cierre), (datepart(Minute,Documentos_Cabecera.Hora_Cierre)/30)*30"
            ' FillMasivo fills dt with one row per half-hour bucket found among the filtered
            ' documents.
            Ta.FillMasivo(dt, selCampos, selTabla, StrFiltro, "Hora", False, True, grupos)
            Dim numFila As Integer = 0
            Dim numHora As String = ""
            Dim numOperaActual As Integer = 0
            Dim decImporteActu As Decimal = 0
            Dim nombGrupo As String = ""
            Dim zRowH, zRowM As Integer
            For Each dr In dt
                zRowH = dr.Hora
                zRowM = dr.Minutos
                ' numHora is the slot key, the hour followed by 00 or 30 (9:30 gives "930" and
                ' 13:00 gives "1300"); keys never collide because the suffix always has two
                ' digits.
                If zRowM < 30 Then
                    numHora = zRowH & "00"
                Else
                    numHora = zRowH & "30"
                End If
                ' nombGrupo is the printed label, such as "9:30" or "13:00".
                If zRowM < 30 Then
                    nombGrupo = zRowH & ":00"
                Else
                    nombGrupo = zRowH & ":30"
                End If

                ' Looks up an existing slot by key. The query already returns one row per bucket,
                ' so a match occurs only when DeparPlus_dt held that slot before this call.
                arrLineasInsert = DeparPlus_dt.Select("Cadena1 = '" & numHora & "'")
                If arrLineasInsert.GetUpperBound(0) >= 0 Then
                    ' A matching slot is merged by adding the operation count and the amount onto
                    ' the existing row.
                    numOperaActual = arrLineasInsert(0).NumericoInt1 + dr.Operaciones
                    decImporteActu = arrLineasInsert(0).Numerico1 + dr.Total_Documento
                    arrLineasInsert(0).Numerico1 = decImporteActu
                    arrLineasInsert(0).NumericoInt1 = numOperaActual
                Else
                    ' numFila restarts from 0 on every call. A new row stores the key, the label,
                    ' the amount and the count, with zeros elsewhere and the library's minimum
                    ' date in its date column.
                    numFila += 1
                    DeparPlus_dt.AddDeparPlusRow(numFila, CapaUtil.zSQL.FechaMinima(), dr.Total_Documento, numHora, 0, dr.Operaciones, 0, 0, numHora, nombGrupo, "", 0)
                End If
            Next
            ' The note text mirrors the one ImprimirListado writes in its header.
            Dim strMensaje As String = ""
            If blnFiltro Then
                If ParametroInt("TipoSeleccion") = 1 Then strMensaje = "Filtrado por : BARRA"
                If ParametroInt("TipoSeleccion") = 2 Then strMensaje = "Filtrado por : Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
                If ParametroInt("TipoSeleccion") = 3 Then strMensaje = "Filtrado por : SERVICIO A DOMICILIO"
            End If

            ' The filter note is passed as DescParam for the bound listing and is empty when no
            ' filter is active.
            AsignarParametro("DescParam", strMensaje, True)
            EnlazarListado(DeparPlus_dt)


        End Sub

        ''' <summary>
        ''' Prints the half-hour rows of DeparPlus_dt with the count, amount and average per slot,
        ''' then the total operations and the total amount.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal vt As VarTrabajo, ByVal ImpresoraP As PrintSettings, ByVal ListadoImpresion As zClsImpresionGeneral)
            Dim xLiDepPlus As DsInformes.DeparPlusRow
            Dim linea As String
            Dim Nombre As String
            Dim NifCif As String
            Dim cajeros As String
            Dim Operaciones As Integer = 0
            Dim blnNumerar As Boolean = False
            If ParametroSQL("HayQueNumerar") = True Then blnNumerar = True

            ' ----- Para el formato de impresion según tipo de papel elegido
            vt.Ancho = Convert.ToInt32(ImpresoraP.Impresora.Ancho_Caracteres)
            ' The same 56-character minimum as in the grouped listing keeps the header and rules
            ' consistent.
            If vt.Ancho < 56 Then vt.Ancho = 56
            vt.Ralla = New String("-", vt.Ancho)

            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                Nombre = sString(Parametro("ParamNombreEmp"), vt.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ListadoImpresion.EscribirTexto(Nombre)
                Nombre = sString(Parametro("ParamDireccionEmp"), vt.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ListadoImpresion.EscribirTexto(Nombre)
                Nombre = sString(Parametro("ParamPoblacionEmp"), vt.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ListadoImpresion.EscribirTexto(Nombre)
                NifCif = sString(Parametro("ParamNifEmp"), vt.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ListadoImpresion.EscribirTexto(NifCif)
                ListadoImpresion.EscribirTexto(" ")
            End If
            ListadoImpresion.EscribirTexto(TituloListado)
            ListadoImpresion.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            ListadoImpresion.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            ListadoImpresion.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)
            If ParametroSQL("OpcionListar") = "'T'" Then
                ListadoImpresion.EscribirTexto(Traduc(5892) & CStr(Parametro("TerminalInicial")))
                ListadoImpresion.EscribirTexto(Parametro("DescTermIni"))
                ListadoImpresion.EscribirTexto(Traduc(5893) & CStr(Parametro("TerminalFinal")))
                ListadoImpresion.EscribirTexto(Parametro("DescTermFin"))
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                ListadoImpresion.EscribirTexto(Traduc(5894) & CStr(Parametro("TerminalInicial")))
                ListadoImpresion.EscribirTexto(Parametro("DescTermIni"))
                ListadoImpresion.EscribirTexto(Traduc(5895) & CStr(Parametro("TerminalFinal")))
                ListadoImpresion.EscribirTexto(Parametro("DescTermFin"))
            End If
            If CStr(Parametro("OpcionListar")) = "G" Then
                ListadoImpresion.EscribirTexto(Traduc(13613) & CStr(Parametro("TerminalInicial")))
                ListadoImpresion.EscribirTexto(Parametro("DescTermIni"))
                ListadoImpresion.EscribirTexto(Traduc(13614) & CStr(Parametro("TerminalFinal")))
                ListadoImpresion.EscribirTexto(Parametro("DescTermFin"))
            End If

            Dim strMensaje As String = ""
            If ParametroSQL("ConFiltro") Then
                If ParametroInt("TipoSeleccion") = 1 Then strMensaje = "Filtrado por : BARRA"
                If ParametroInt("TipoSeleccion") = 2 Then strMensaje = "Filtrado por:Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
                If ParametroInt("TipoSeleccion") = 3 Then strMensaje = "Filtrado por : SERVICIO A DOMICILIO"
                ListadoImpresion.EscribirTexto(strMensaje)
            End If

            If MostrarHoraImpresion Then ListadoImpresion.EscribirTexto(Traduc(5896) & DateTime.Now.ToLongTimeString)

            If blnNumerar Then
                Operaciones = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                ListadoImpresion.EscribirTexto(Traduc(5897) & Operaciones)
            End If
            ListadoImpresion.EscribirTexto(vt.Ralla)

            ' Data rows below are a fixed 35 characters (5 label, 5 count, 11 amount, 11 average,
            ' plus three spaces), so they do not widen with Ancho.
            ListadoImpresion.EscribirTexto(Traduc(4389).ToUpper() & "   " & Traduc(6810) & "     " & Traduc(3370).ToUpper() & "    " & Traduc(6811))
            ListadoImpresion.EscribirTexto(vt.Ralla)
            Dim decImporteTotal As Decimal = 0
            Dim decComenTotal As Decimal = 0
            Dim decMedia As Decimal = 0
            ' Rows are printed sorted by Numerico2, not in the order GenerarDatos inserted them.
            For Each xLiDepPlus In DeparPlus_dt.Select("", "Numerico2")
                linea = sString(xLiDepPlus.Cadena2, 5, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                cajeros = sInteger(xLiDepPlus.NumericoInt1, True, 5, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                Dim ImporteCom As String = sDecimal(xLiDepPlus.Numerico1, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 11, CapaUtil.zFormatStr.TipoAlineado.Derecha)

                ' The average ticket is the amount divided by the operations, guarded against a
                ' zero count; e.g. 150.00 over 4 operations prints 37.50.
                If xLiDepPlus.NumericoInt1 > 0 Then
                    decMedia = xLiDepPlus.Numerico1 / xLiDepPlus.NumericoInt1
                Else
                    decMedia = 0
                End If

                Dim decMediaCom As String = sDecimal(decMedia, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 11, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                ListadoImpresion.EscribirTexto(linea & " " & cajeros & " " & ImporteCom & " " & decMediaCom)
                ' decImporteTotal accumulates operation counts (NumericoInt1), and decComenTotal
                ' accumulates the amounts.
                decImporteTotal = decImporteTotal + xLiDepPlus.NumericoInt1
                decComenTotal = decComenTotal + xLiDepPlus.Numerico1
            Next
            ListadoImpresion.EscribirTexto(vt.Ralla)
            linea = sString(Traduc(6241), 20, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            ' The operation total goes through the decimal formatter, so it prints with three
            ' decimals under label 6241.
            NifCif = sDecimal(decImporteTotal, TipoDecimales.Basico, 3, True, False, 11, TipoAlineado.Derecha)
            ListadoImpresion.EscribirTexto(linea & " " & NifCif)

            linea = sString(Traduc(5899), 20, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            NifCif = sDecimal(decComenTotal, TipoDecimales.Basico, 2, True, False, 11, TipoAlineado.Derecha)
            ListadoImpresion.EscribirTexto(linea & " " & NifCif)

            ListadoImpresion.EscribirTexto(vt.Ralla)
            ListadoImpresion.EscribirTexto(" ")
            ' The closing text is centred over the full line width, as in the grouped listing.
            linea = sString(Traduc(5900), vt.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
            ListadoImpresion.EscribirTexto(linea)
        End Sub
    End Class

End Class
