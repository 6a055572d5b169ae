' Prints a per-terminal tip listing and builds per-table totals for each dining room.
' CashListingPrinter.ImprimirListado writes a header and then two terminal-grouped sections, the
' rows of dtInformePropinas and then the manual cash lines of dtCajaLineas, both of which must
' already hold rows for anything to print. Each section prints a subtotal whenever the terminal
' changes. Both sections feed one running Total, which ends in a grand total line.
' SalonTotalsReport.GenerarDatos builds a row filter from the report parameters and loads matching
' documents into TablaDocumentos, collects the distinct dining rooms in parallel arrays, adds one
' FpRow per table to TablaSalones, and binds that table to the listing.
Option Explicit On
Option Strict On

Imports Traducs.Traducs

Partial Public Class SalesReports3

    Partial Public Class CashListingPrinter
        Inherits ParameterListing

        ''' <summary>
        ''' Output is written line by line through obje.EscribirTexto, so the order of calls below
        ''' is the printed order. Vt.Ancho and Vt.Ralla are set first because every separator and
        ''' centred line depends on them.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal Vt As CapaUtil.zClsListado.VarTrabajo, ByVal r As PrintSettings, ByVal obje As CapaUtil.zClsImpresionGeneral)

            Dim Total As Decimal
            Dim dw2 As CapaDatosProcesos.DsInformes.FpRow
            Dim Cadena As String
            Dim cadena1 As String
            Dim cadena2 As String
            Dim cadena3 As String
            Dim Terminal As Integer = 0
            Dim Numerar As Boolean = False

            ' When HayQueNumerar is set, a listing number for the initial terminal is printed in
            ' the header.
            If CBool(ParametroSQL("HayQueNumerar")) Then
                Numerar = True
            End If

            Vt.Ancho = CType(r.Impresora.Ancho_Caracteres, Integer)
            ' Enforces a minimum of 56 characters so the fixed-width columns fit. For example, a
            ' 40-character printer still lays out as 56 columns, and the dash separator is built
            ' to the same width.
            If Vt.Ancho < 56 Then Vt.Ancho = 56
            Vt.Ralla = New String("-"c, Vt.Ancho)
            ' The company block (name, address, town, tax id, blank line) prints only when a
            ' company name is configured.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                Cadena = CapaUtil.zFormatStr.sString(CStr(Parametro("ParamNombreEmp")), Vt.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                obje.EscribirTexto(Cadena)
                Cadena = CapaUtil.zFormatStr.sString(CStr(Parametro("ParamDireccionEmp")), Vt.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                obje.EscribirTexto(Cadena)
                Cadena = CapaUtil.zFormatStr.sString(CStr(Parametro("ParamPoblacionEmp")), Vt.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                obje.EscribirTexto(Cadena)
                Cadena = CapaUtil.zFormatStr.sString(CStr(Parametro("ParamNifEmp")), Vt.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                obje.EscribirTexto(Cadena)
                obje.EscribirTexto(" ")

            End If
            obje.EscribirTexto(TituloListado)


            obje.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            obje.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            obje.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)

            ' The range labels depend on OpcionListar. The 'T' and 'L' checks compare against the
            ' quoted SQL form, while the "G" check reads the plain parameter value.
            If CStr(ParametroSQL("OpcionListar")) = "'T'" Then
                obje.EscribirTexto(Traduc(5892) & CStr(Parametro("TerminalInicial")))
                obje.EscribirTexto(CStr(Parametro("DescTermIni")))
                obje.EscribirTexto(Traduc(5893) & CStr(Parametro("TerminalFinal")))
                obje.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If

            If CStr(ParametroSQL("OpcionListar")) = "'L'" Then

                obje.EscribirTexto(Traduc(5894) & CStr(Parametro("TerminalInicial")))
                obje.EscribirTexto(CStr(Parametro("DescTermIni")))
                obje.EscribirTexto(Traduc(5895) & CStr(Parametro("TerminalFinal")))
                obje.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If

            If CStr(Parametro("OpcionListar")) = "G" Then

                obje.EscribirTexto(Traduc(13613) & CStr(Parametro("TerminalInicial")))
                obje.EscribirTexto(CStr(Parametro("DescTermIni")))
                obje.EscribirTexto(Traduc(13614) & CStr(Parametro("TerminalFinal")))
                obje.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If
            If MostrarHoraImpresion Then
                obje.EscribirTexto("HORA : " & DateTime.Now.ToLongTimeString)
            End If

            If Numerar Then
                ' The listing number is looked up from the initial terminal only, whatever the end
                ' of the range.
                Terminal = CInt(TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial"))))
                obje.EscribirTexto(Traduc(5897) & CStr(Terminal))
            End If

            Dim ImporteLinea As Decimal = 0.0D
            Dim TerminalAnt As Decimal = 0.0D

            ' Sorting by Terminal and then Cadena1 keeps each terminal's rows together. The
            ' change-of-terminal logic below relies on this, because it only compares each row
            ' with the previous one.
            For Each dw2 In dtInformePropinas.Select("", "Terminal,Cadena1")


                ' TerminalAnt is 0 only before the first row, so the terminal heading and column
                ' titles print once here. A row whose Terminal is 0 would leave TerminalAnt at 0,
                ' and the heading would print again.
                If TerminalAnt = 0 Then
                    obje.EscribirTexto(Vt.Ralla)
                    Cadena = CapaUtil.zFormatStr.sDecimal(dw2.Terminal, CapaUtil.zFormatStr.TipoDecimales.Basico, 0, True, False, 6, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                    cadena1 = CapaUtil.zFormatStr.sString(TerminalMaintenanceValidator.ObtenerDescripcionTerminal(dw2.Terminal), 30, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                    obje.EscribirTexto(Cadena & " " & cadena1)
                    obje.EscribirTexto(Vt.Ralla)
                    obje.EscribirTexto(Traduc(4265) & "              " & Traduc(6204) & " " & Traduc(6207) & "  " & Traduc(3777).ToUpper & " " & Traduc(6217))
                    obje.EscribirTexto(Vt.Ralla)
                End If

                ' On a change of terminal, the previous terminal's subtotal is closed and the new
                ' heading is printed. For terminals 1, 1, 2, the third row prints terminal 1's
                ' subtotal, adds it to Total, resets ImporteLinea and opens terminal 2.
                If TerminalAnt <> 0 And TerminalAnt <> dw2.Terminal Then
                    Total = Total + ImporteLinea
                    obje.EscribirTexto(Vt.Ralla)
                    Cadena = CapaUtil.zFormatStr.sString(Traduc(6218), 20, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                    cadena1 = CapaUtil.zFormatStr.sDecimal(ImporteLinea, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                    obje.EscribirTexto(Cadena & " " & cadena1)
                    obje.EscribirTexto(Vt.Ralla)
                    ImporteLinea = 0
                    obje.EscribirTexto(" ")
                    obje.EscribirTexto(" ")
                    obje.EscribirTexto(Vt.Ralla)
                    Cadena = CapaUtil.zFormatStr.sDecimal(dw2.Terminal, CapaUtil.zFormatStr.TipoDecimales.Basico, 0, True, False, 6, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                    cadena1 = CapaUtil.zFormatStr.sString(TerminalMaintenanceValidator.ObtenerDescripcionTerminal(dw2.Terminal), 30, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                    obje.EscribirTexto(Cadena & " " & cadena1)
                    obje.EscribirTexto(Vt.Ralla)
                    obje.EscribirTexto(Traduc(4265) & "              " & Traduc(6204) & " " & Traduc(6207) & "  " & Traduc(6220))
                    obje.EscribirTexto(Vt.Ralla)
                End If

                ' Each detail line has Cadena1 in 18 characters, then Numerico2 in 10, Numerico1
                ' in 5 and Numerico3 in 10.
                Cadena = CapaUtil.zFormatStr.sString(dw2.Cadena1, 18, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                cadena1 = CapaUtil.zFormatStr.sDecimal(dw2.Numerico2, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                cadena2 = CapaUtil.zFormatStr.sDecimal(dw2.Numerico1, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 5, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                cadena3 = CapaUtil.zFormatStr.sDecimal(dw2.Numerico3, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                obje.EscribirTexto(Cadena & " " & cadena1 & " " & cadena2 & " " & cadena3)

                ' The terminal subtotal sums Numerico1, the narrow middle column, not the wider
                ' amount columns on either side.
                ImporteLinea = ImporteLinea + dw2.Numerico1

                TerminalAnt = dw2.Terminal

            Next

            ' Closes the last terminal's group, which the loop never reaches. With no rows,
            ' TerminalAnt stays 0, nothing prints and Total is unchanged.
            If TerminalAnt > 0 Then
                Total = Total + ImporteLinea
                obje.EscribirTexto(Vt.Ralla)
                Cadena = CapaUtil.zFormatStr.sString(Traduc(6218), 20, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                cadena1 = CapaUtil.zFormatStr.sDecimal(ImporteLinea, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                obje.EscribirTexto(Cadena & " " & cadena1)
                obje.EscribirTexto(Vt.Ralla)
            End If

            'Impresion de propinas manuales solo para caja.
            obje.EscribirTexto(" ")
            obje.EscribirTexto(" ")
            ' Resets the grouping state for the manual-tip section. Total is deliberately left as
            ' it is, so these amounts join the same grand total.
            TerminalAnt = 0
            ImporteLinea = 0
            obje.EscribirTexto("PROPINAS MANUALES EN CAJA")

            Dim dw4 As CapaDatos.DsCaja.Caja_LineasRow
            ' Sorting by Terminal and then Fecha keeps each terminal's manual entries together and
            ' in date order, as the break logic requires.
            For Each dw4 In dtCajaLineas.Select("", "Terminal,Fecha")

                If TerminalAnt = 0 Then
                    obje.EscribirTexto(Vt.Ralla)
                    Cadena = CapaUtil.zFormatStr.sDecimal(dw4.Terminal, CapaUtil.zFormatStr.TipoDecimales.Basico, 0, True, False, 6, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                    cadena1 = CapaUtil.zFormatStr.sString(TerminalMaintenanceValidator.ObtenerDescripcionTerminal(dw4.Terminal), 30, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                    obje.EscribirTexto(Cadena & " " & cadena1)
                    obje.EscribirTexto(Vt.Ralla)
                    obje.EscribirTexto("FECHA         IMPORTE")
                    obje.EscribirTexto(Vt.Ralla)
                End If

                ' Uses the same change-of-terminal break as the first section, with subtotals
                ' added to Total before ImporteLinea is reset.
                If TerminalAnt <> 0 And TerminalAnt <> dw4.Terminal Then
                    Total = Total + ImporteLinea
                    obje.EscribirTexto(Vt.Ralla)
                    Cadena = CapaUtil.zFormatStr.sString(Traduc(6218), 20, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                    cadena1 = CapaUtil.zFormatStr.sDecimal(ImporteLinea, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                    obje.EscribirTexto(Cadena & " " & cadena1)
                    obje.EscribirTexto(Vt.Ralla)
                    ImporteLinea = 0
                    obje.EscribirTexto(" ")
                    obje.EscribirTexto(" ")
                    obje.EscribirTexto(Vt.Ralla)
                    Cadena = CapaUtil.zFormatStr.sDecimal(dw4.Terminal, CapaUtil.zFormatStr.TipoDecimales.Basico, 0, True, False, 6, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                    cadena1 = CapaUtil.zFormatStr.sString(TerminalMaintenanceValidator.ObtenerDescripcionTerminal(dw4.Terminal), 30, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                    obje.EscribirTexto(Cadena & " " & cadena1)
                    obje.EscribirTexto(Vt.Ralla)
                    obje.EscribirTexto("FECHA      IMPORTE")
                    obje.EscribirTexto(Vt.Ralla)

                End If

                ' Each manual entry prints its date only and its Importe_Entrada amount.
                Cadena = CapaUtil.zFormatStr.sFecha(dw4.Fecha, CapaUtil.zFormatStr.TipoFecha.SoloFecha)
                cadena1 = CapaUtil.zFormatStr.sDecimal(dw4.Importe_Entrada, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                obje.EscribirTexto(Cadena & " " & cadena1)
                ImporteLinea = ImporteLinea + dw4.Importe_Entrada

                TerminalAnt = dw4.Terminal

            Next

            ' Flushes the last manual-tip terminal. ImporteLinea is zeroed here even though
            ' nothing reads it afterwards.
            If TerminalAnt > 0 Then
                Total = Total + ImporteLinea
                obje.EscribirTexto(Vt.Ralla)
                Cadena = CapaUtil.zFormatStr.sString(Traduc(6218), 20, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                cadena1 = CapaUtil.zFormatStr.sDecimal(ImporteLinea, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                obje.EscribirTexto(Cadena & " " & cadena1)
                obje.EscribirTexto(Vt.Ralla)
                ImporteLinea = 0
                obje.EscribirTexto(" ")
            End If
            'Fin Impresion de propinas manuales

            obje.EscribirTexto(Vt.Ralla)
            ' The grand total is the sum of every terminal subtotal from both sections. For
            ' example, tip subtotals of 10.00 and 5.00 plus a manual subtotal of 2.50 print 17.50.
            Cadena = CapaUtil.zFormatStr.sString("TOTAL GENERAL ", 20, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            cadena1 = CapaUtil.zFormatStr.sDecimal(Total, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            obje.EscribirTexto(Cadena & " " & cadena1)
            obje.EscribirTexto(Vt.Ralla)

            obje.EscribirTexto(" ")
            ' A translated closing line is centred across the full listing width.
            Cadena = CapaUtil.zFormatStr.sString(Traduc(5900), Vt.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
            obje.EscribirTexto(Cadena)

        End Sub

    End Class

    Partial Public Class SalonTotalsReport
        Inherits ParameterListing
        ''' <summary>
        ''' TablaDocumentos holds the raw documents loaded by GenerarDatos. TablaSalones receives
        ''' one summary row per table and is what the listing is bound to.
        ''' </summary>
        Private TablaDocumentos As New CapaDatosProcesos.DsInformesPuente.DtDocCabe3DataTable
        Private TablaSalones As New CapaDatosProcesos.DsInformes.FpDataTable

        ''' <summary>
        ''' Builds the document filter, loads table documents, and writes one row per table per
        ''' dining room into TablaSalones with tickets, takings and average diners.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            ' Contar numbers the output rows consecutively across all dining rooms. It is not
            ' restarted for each room.
            Dim Dw1 As CapaDatosProcesos.DsInformesPuente.DtDocCabe3Row
            Dim Cadena As String = ""
            Dim Contar As Integer = 0

            ' Every branch excludes Tipo 4 and 5 and keeps only documents with a positive Salon
            ' and Mesa. ParametroSQL values arrive already formatted as SQL literals, so they are
            ' concatenated directly. If OpcionListar matches none of the three options, Cadena
            ' stays empty.
            If CStr(ParametroSQL("OpcionListar")) = "'T'" Then

                ' A Turno of 'T' adds no shift condition. Any other value restricts the filter to
                ' that shift.
                If ParametroSQL("Turno") = "'T'" Then
                    'Ninguno Seleccionado
                    Cadena = "Tipo <> 4 AND Tipo <> 5 AND Terminal >= " & CStr(ParametroSQL("TerminalInicial")) & " AND Terminal <= " & CStr(ParametroSQL("TerminalFinal")) & " AND Fecha >= " & CStr(ParametroSQL("FechaInicial")) & " AND Fecha <= " & CStr(ParametroSQL("FechaFinal")) & " AND Salon > 0 AND Mesa > 0"
                Else
                    Cadena = "Tipo <> 4 AND Tipo <> 5 AND Terminal >= " & CStr(ParametroSQL("TerminalInicial")) & " AND Terminal <= " & CStr(ParametroSQL("TerminalFinal")) & " AND Fecha >= " & CStr(ParametroSQL("FechaInicial")) & " AND Fecha <= " & CStr(ParametroSQL("FechaFinal")) & " AND Turno = " & CStr(ParametroSQL("Turno")) & " AND Salon > 0 AND Mesa > 0"
                End If

            End If

            If CStr(ParametroSQL("OpcionListar")) = "'L'" Then

                ' The local filter is spliced between two literal "AND"s with no padding, so it
                ' must carry its own leading and trailing spaces.
                Dim Cadena1 As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(Me.ParametroDec("TerminalInicial"), Me.ParametroDec("TerminalFinal"), "")

                ' An empty "()" group would make the expression invalid. It is replaced by a
                ' Terminal = 0 condition, padded with spaces so the concatenation stays well
                ' formed.
                If Cadena1.Trim = "()" Then Cadena1 = " (Terminal = 0) "
                If CStr(ParametroSQL("Turno")) = "'T'" Then
                    Cadena = "Tipo <> 4 AND Tipo <> 5 AND" & Cadena1 & "AND Fecha >= " & CStr(ParametroSQL("FechaInicial")) & " AND Fecha <= " & CStr(ParametroSQL("FechaFinal")) & " AND Salon > 0 AND Mesa > 0"
                Else
                    Cadena = "Tipo <> 4 AND Tipo <> 5 AND" & Cadena1 & "AND Fecha >= " & CStr(ParametroSQL("FechaInicial")) & " AND Fecha <= " & CStr(ParametroSQL("FechaFinal")) & " AND Turno = " & CStr(ParametroSQL("Turno")) & " AND Salon > 0 AND Mesa > 0"

                End If

            End If

            If CStr(ParametroSQL("OpcionListar")) = "'G'" Then

                ' Same construction as the 'L' branch, but the terminal condition comes from the
                ' terminal-group filter builder.
                Dim Cadena1 As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(Me.ParametroDec("TerminalInicial"), Me.ParametroDec("TerminalFinal"), "")

                If Cadena1.Trim = "()" Then Cadena1 = " (Terminal = 0) "
                If CStr(ParametroSQL("Turno")) = "'T'" Then
                    Cadena = "Tipo <> 4 AND Tipo <> 5 AND" & Cadena1 & "AND Fecha >= " & CStr(ParametroSQL("FechaInicial")) & " AND Fecha <= " & CStr(ParametroSQL("FechaFinal")) & " AND Salon > 0 AND Mesa > 0"
                Else
                    Cadena = "Tipo <> 4 AND Tipo <> 5 AND" & Cadena1 & "AND Fecha >= " & CStr(ParametroSQL("FechaInicial")) & " AND Fecha <= " & CStr(ParametroSQL("FechaFinal")) & " AND Turno = " & CStr(ParametroSQL("Turno")) & " AND Salon > 0 AND Mesa > 0"

                End If

            End If

            ' Loads only the Salon, Mesa, Total_Con_Propina and Comensales columns of
            ' Documentos_Cabecera that match Cadena into TablaDocumentos.
            Ta.FillMasivo(TablaDocumentos, "Salon,Mesa,Total_Con_Propina,Comensales", "Documentos_Cabecera", Cadena, "Numero_Documento")

            'Creamos un array para crear los diferentes salones.
            Dim CuantosSalones As Integer
            Dim SalonAnterior As Integer
            Dim Salones() As Integer = Nothing
            Dim DtoSalones() As String = Nothing
            Dim CuantasMesas As Integer
            Dim Mesa As Decimal
            Dim TotalMesa As Decimal
            Dim TotalMesaDesc As Decimal
            Dim MediaComensales As Decimal

            ' CuantosSalones holds the last valid index, so -1 means no rooms and the later For 0
            ' To -1 loop does not run. SalonAnterior starts at -1, which never equals a Salon
            ' because the filter requires Salon > 0.
            CuantosSalones = -1
            SalonAnterior = -1

            'Cargamos el array.
            For Each Dw1 In TablaDocumentos.Select("", "Salon")

                ' The rows are sorted by Salon, so each distinct room is appended once. For rooms
                ' 3, 3, 5 the result is Salones = {3, 5} and CuantosSalones = 1.
                If Dw1.Salon <> SalonAnterior Then
                    SalonAnterior = CInt(Dw1.Salon)
                    CuantosSalones = CuantosSalones + 1
                    ' The first room creates the arrays. Later rooms grow them with Preserve so
                    ' that earlier entries survive.
                    If CuantosSalones = 0 Then
                        ReDim Salones(0)
                        ReDim DtoSalones(0)
                    Else
                        ReDim Preserve Salones(CuantosSalones)
                        ReDim Preserve DtoSalones(CuantosSalones)
                    End If
                    Salones(CuantosSalones) = SalonAnterior
                    DtoSalones(CuantosSalones) = SalonLookup.GetSalonName(CDec(SalonAnterior))
                End If

            Next

            'Recorremos el ARRAY y vamos formando los diferentes documentos.
            CuantasMesas = 0
            TotalMesa = 0.0D
            TotalMesaDesc = 0.0D


            For I As Integer = 0 To CuantosSalones
                ' Each room's documents are read in Mesa order, so all documents for one table are
                ' contiguous.
                For Each Dw1 In TablaDocumentos.Select("Salon = " & Salones(I), "Mesa")

                    ' Mesa holds the previous table and is 0 at the start of each room. A
                    ' different table number flushes the accumulated figures as one row.
                    ' CuantasMesas is at least 1 whenever Mesa is non-zero, so the division cannot
                    ' be by zero.
                    If Mesa <> 0 And Mesa <> Dw1.Mesa Then
                        Contar = Contar + 1
                        ' CuantasMesas counts documents for the table, and the average is diners
                        ' per document. For table 7 with documents of 30 and 20 and diners 4 and
                        ' 2, the row gets 50, 6 and an average of 3.
                        MediaComensales = TotalMesaDesc / CDec(CuantasMesas)
                        ' The FpRow receives the row number, FechaMinima in the date column,
                        ' takings, diners, the average, the room, the table, the document count
                        ' and the room name.
                        Call TablaSalones.AddFpRow(CDec(Contar), CapaUtil.zSQL.FechaMinima, TotalMesa, TotalMesaDesc, MediaComensales, Salones(I), CInt(Mesa), CuantasMesas, "", DtoSalones(I), "", 0.0D)
                        CuantasMesas = 0
                        TotalMesaDesc = 0.0D
                        TotalMesa = 0.0D
                    End If
                    CuantasMesas = CuantasMesas + 1
                    TotalMesa = TotalMesa + Dw1.Total_Con_Propina
                    TotalMesaDesc = TotalMesaDesc + Dw1.Comensales
                    Mesa = Dw1.Mesa

                Next

                ' Flushes the last table of the room, which the loop leaves pending. Mesa > 0
                ' holds whenever the room had any documents, because the filter requires Mesa > 0.
                If Mesa > 0 Then
                    Contar = Contar + 1
                    MediaComensales = TotalMesaDesc / CDec(CuantasMesas)
                    Call TablaSalones.AddFpRow(CDec(Contar), CapaUtil.zSQL.FechaMinima, TotalMesa, TotalMesaDesc, MediaComensales, Salones(I), CInt(Mesa), CuantasMesas, "", DtoSalones(I), "", 0.0D)
                End If
                ' Resets the table state before the next room. Without this, that room's first
                ' document would flush the previous table's figures a second time under the new
                ' room.
                Mesa = 0
                CuantasMesas = 0
                TotalMesaDesc = 0.0D
                TotalMesa = 0.0D

            Next

            'Enlazamos los datos
            Me.EnlazarListado(TablaSalones)

        End Sub

    End Class

End Class
