' Produces two plain-text listings for a character printer, writing each line through
' cli_imp.EscribirTexto: a cash summary in CashLinesReport and a table transfer history in
' TableTransferReport. Both override ImprimirListado from ParameterListing and follow the same
' order. They set the line width and dash rule in vartra, print an optional company block and the
' listing parameters, and add a listing number when numbering is requested. They then print a body
' built from DataTables that must already hold the data. Every column is formatted to a fixed
' width and alignment with zFormatStr, so the widths chosen here decide where each column lands.
Imports CapaDatos
Imports ControlFiscal
Imports CapaUtil.zClsListado
Imports CapaDatos_Gestion
Imports Traducs.Traducs

''' <summary>
''' Serves only as a container for the nested report classes and declares no members of its own in
''' this code.
''' </summary>
Public Class SalesReports3
    Partial Public Class CashLinesReport
        Inherits ParameterListing

        ''' <summary>
        ''' Writes the whole cash summary in one pass, reading DsInf1, DsIVA, DsCajaLineas and
        ''' DsInf3, which must already hold the data for the chosen parameters. Every later section
        ''' depends on vartra.Ancho and vartra.Ralla being set first.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(vartra As VarTrabajo, cabinfo As PrintSettings, cli_imp As CapaUtil.zClsImpresionGeneral)
            Dim DL As DsCaja.Caja_LineasRow
            Dim DF As DsInformes.FpRow
            Dim texto, texto2, texto3 As String
            Dim idx As Integer
            Dim numpri As Integer = 0
            Dim EsNum1, EsNum2 As Boolean
            EsNum1 = False : EsNum2 = False
            ' The two numbering flags are independent. When both are set, two number lines are
            ' printed: the first from ObtenerNumeroListado and the second from ObtenerNumeracion,
            ' which overwrites numpri.
            If ParametroSQL("HayQueNumerar") Then
                EsNum1 = True
            End If
            If ParametroSQL("HayQueNumerarDos") Then
                EsNum2 = True
            End If
            ' Width comes from the printer's character count but never drops below 56. A printer
            ' reporting 32 columns still gets 56-character dash rules.
            vartra.Ancho = Convert.ToInt32(cabinfo.Impresora.Ancho_Caracteres)
            If vartra.Ancho < 56 Then vartra.Ancho = 56
            vartra.Ralla = New String("-"c, vartra.Ancho)
            ' The narrow-ticket flag overrides that minimum and sets the width to 40 even on a
            ' wider printer, and the rule is rebuilt to match. The 40-column body lines below then
            ' fit exactly.
            If AppConfig.AppFlags.TicketEstrecho Then
                vartra.Ancho = 40
                vartra.Ralla = New String("-"c, vartra.Ancho)
            End If

            'Cabecera.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                ' The company block is printed only when a name is configured. Address, town and
                ' tax id are then printed centred even if empty, followed by a blank line.
                texto = CapaUtil.zFormatStr.sString(CStr(Parametro("ParamNombreEmp")), vartra.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                cli_imp.EscribirTexto(texto)
                texto = CapaUtil.zFormatStr.sString(CStr(Parametro("ParamDireccionEmp")), vartra.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                cli_imp.EscribirTexto(texto)
                texto = CapaUtil.zFormatStr.sString(CStr(Parametro("ParamPoblacionEmp")), vartra.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                cli_imp.EscribirTexto(texto)
                texto = CapaUtil.zFormatStr.sString(CStr(Parametro("ParamNifEmp")), vartra.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                cli_imp.EscribirTexto(texto)
                cli_imp.EscribirTexto(" ")
            End If

            Dim tipoBase As Integer = 0
            Dim totentra, totbaseix, totsal, diftot As Decimal
            totentra = 0 : totsal = 0 : diftot = 0

            cli_imp.EscribirTexto(TituloListado)

            ' Terminal range, date range and shift come straight from the listing parameters. CDec
            ' and CDate throw if a parameter cannot be converted.
            cli_imp.EscribirTexto(Traduc(272) & " : " & CDec(Parametro("TerminalInicial")))
            cli_imp.EscribirTexto(Traduc(271) & "   : " & CDec(Parametro("TerminalFinal")))
            cli_imp.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            cli_imp.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            cli_imp.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString())

            If MostrarHoraImpresion Then
                cli_imp.EscribirTexto(Traduc(5896) & DateTime.Now.ToLongTimeString())
            End If

            'Numero libro
            If EsNum1 = True Then
                numpri = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                cli_imp.EscribirTexto(Traduc(5897) & CStr(numpri))
            End If

            If EsNum2 = True Then
                ' The second numbering scheme is keyed by the initial terminal, the initial date
                ' and the shift.
                numpri = ShiftCalculator.ObtenerNumeracion(ShiftCalculator.NumberingKind.ResumenCaja, CDec(Parametro("TerminalInicial")), ParametroDate("FechaInicial"), CDec(Parametro("Turno")))
                cli_imp.EscribirTexto(Traduc(5897) & CStr(numpri))
            End If

            cli_imp.EscribirTexto(vartra.Ralla)

            Dim DRV() As DataRow
            Dim DRV3() As DataRow
            Dim DRD As DsInformes.GeneralRow
            Dim bx As Integer
            Dim bxa As Integer

            ' Each DsInf1 row becomes one block, ordered by base type (NumericoInt1) and then by
            ' Numerico3. Several rows with the same type produce several blocks, and each block
            ' repeats that type's tax lines.
            DRV = DsInf1.Select("", "NumericoInt1,Numerico3")
            For bx = 0 To DRV.Length - 1
                DRD = DRV(bx)
                tipoBase = DRD.NumericoInt1

                texto = ""
                ' Type 1's heading depends on bonus mode, while types 2 to 6 use the same headings
                ' in both modes. Any other type prints an empty heading line.
                If AppConfiguration.EsModoBonos() OrElse AppConfiguration.EsModoBonosMixto() Then
                    If tipoBase = 1 Then texto = Traduc(6768)
                Else
                    If tipoBase = 1 Then texto = Traduc(6837)
                End If
                If tipoBase = 2 Then texto = Traduc(6838)
                If tipoBase = 3 Then texto = Traduc(6435)
                If tipoBase = 4 Then texto = Traduc(6839)
                If tipoBase = 5 Then texto = Traduc(6840)
                If tipoBase = 6 Then texto = Traduc(6769)

                cli_imp.EscribirTexto(texto)
                cli_imp.EscribirTexto(vartra.Ralla)
                texto = Traduc(6841)
                texto2 = CapaUtil.zFormatStr.sString(texto, 30, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                ' Numerico2 is printed with no decimals and Numerico1 with two. Each is
                ' right-aligned in 8 characters after a 30-character label and two spaces, giving
                ' 40-character lines.
                texto3 = CapaUtil.zFormatStr.sDecimal(DRD.Numerico2, CapaUtil.zFormatStr.TipoDecimales.Basico, 0, True, False, 8, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                cli_imp.EscribirTexto(texto2 & "  " & texto3)
                texto = CapaUtil.zFormatStr.sString(Traduc(5899), 30, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                texto2 = CapaUtil.zFormatStr.sDecimal(DRD.Numerico1, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 8, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                cli_imp.EscribirTexto(texto & "  " & texto2)

                cli_imp.EscribirTexto(vartra.Ralla)
                ' The tax heading and column titles are centred in a fixed 40 columns, whatever
                ' vartra.Ancho is.
                texto = CapaUtil.zFormatStr.sString(Traduc(6118) & NombreImpuesto, 40, CapaUtil.zFormatStr.TipoAlineado.Centro)
                cli_imp.EscribirTexto(texto)
                cli_imp.EscribirTexto(" ")
                texto2 = CapaUtil.zFormatStr.sString("    % " & AbreviaturaImpuesto & "         " & Traduc(4068) & "     " & Traduc(6122) & " " & NombreImpuesto, 40, CapaUtil.zFormatStr.TipoAlineado.Centro)
                cli_imp.EscribirTexto(texto2)

                ' The filter is built by concatenating the integer type, for example "NumericoInt1
                ' = 3". No sort expression is passed, so tax lines keep the table's own order.
                DRV3 = DsIVA.Select("NumericoInt1 = " & tipoBase)
                For bxa = 0 To DRV3.Length - 1
                    Dim DRK As DsInformes.IvaRow
                    DRK = DRV3(bxa)

                    ' Each tax line prints three two-decimal values, each 12 wide, separated by
                    ' two spaces: 12+2+12+2+12 = 40 characters.
                    texto = CapaUtil.zFormatStr.sDecimal(DRK.Numerico1, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                    texto2 = CapaUtil.zFormatStr.sDecimal(DRK.Numerico2, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                    texto3 = CapaUtil.zFormatStr.sDecimal(DRK.Numerico3, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                    cli_imp.EscribirTexto(texto & "  " & texto2 & "  " & texto3)
                Next

                cli_imp.EscribirTexto(vartra.Ralla)
                cli_imp.EscribirTexto(" ")
                cli_imp.EscribirTexto(" ")
            Next

            'Recorremos las entradas y salidas
            cli_imp.EscribirTexto(Traduc(6364))
            cli_imp.EscribirTexto(vartra.Ralla)
            ' Sums the entry and exit amounts of every cash line with no filter. An empty table
            ' leaves both totals at zero.
            For Each DL In DsCajaLineas.Select()
                totentra = totentra + DL.Importe_Entrada
                totsal = totsal + DL.Importe_Salida
            Next
            ' The difference is entries minus exits, so 150.00 in and 40.00 out prints 110.00. A
            ' negative result means more money went out than came in.
            diftot = totentra - totsal

            ' Each total line is a 29-character label, one space and a 10-wide amount, 40
            ' characters in all.
            texto = CapaUtil.zFormatStr.sString(Traduc(6842), 29, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            texto2 = CapaUtil.zFormatStr.sDecimal(totentra, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            cli_imp.EscribirTexto(texto & " " & texto2)
            texto = CapaUtil.zFormatStr.sString(Traduc(6843), 29, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            texto2 = CapaUtil.zFormatStr.sDecimal(totsal, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            cli_imp.EscribirTexto(texto & " " & texto2)
            texto = CapaUtil.zFormatStr.sString(Traduc(1484), 29, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            texto2 = CapaUtil.zFormatStr.sDecimal(diftot, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            cli_imp.EscribirTexto(texto & " " & texto2)

            cli_imp.EscribirTexto(vartra.Ralla)
            cli_imp.EscribirTexto(Traduc(6372))
            cli_imp.EscribirTexto(vartra.Ralla)
            cli_imp.EscribirTexto(Traduc(6232) & " " & Traduc(3794) & "                " & Traduc(3370))
            cli_imp.EscribirTexto(vartra.Ralla)
            totbaseix = 0
            ' These 100-slot arrays act as a table keyed by Numerico3, so that value must convert
            ' to a whole number from 0 to 99 or the index is out of range. Convert.ToInt32 rounds
            ' a fractional decimal to the nearest integer, with ties going to the even one.
            Dim vas(99) As Decimal
            Dim vas1(99) As Decimal
            Dim vas2(99) As String
            Dim vas3(99) As Decimal
            Dim DRW() As DataRow
            DRW = DsInf3.Select("", "Numerico3")
            For bx = 0 To DRW.Length - 1
                DF = DRW(bx)
                ' Rows sharing a key are merged into one slot. vas stores the key itself as an
                ' in-use marker, vas1 and vas3 accumulate Numerico1 and Numerico2, and vas2 keeps
                ' the Cadena1 of the last row read. Two rows with key 2, Numerico1 of 3 and 1 and
                ' Numerico2 of 10.00 and 5.00, become one line showing 4 and 15.00.
                vas(Convert.ToInt32(DF.Numerico3)) = DF.Numerico3
                vas1(Convert.ToInt32(DF.Numerico3)) += DF.Numerico1
                vas2(Convert.ToInt32(DF.Numerico3)) = DF.Cadena1
                vas3(Convert.ToInt32(DF.Numerico3)) += DF.Numerico2
            Next

            ' Printing walks keys 1 to 99 in ascending order, so lines come out sorted by key
            ' whatever the source order. A slot whose vas is still zero received no rows and is
            ' skipped. totbaseix adds up only the printed amounts.
            For idx = 1 To 99
                If vas(idx) > 0 Then
                    ' The count is left-aligned in 5 characters and the text padded or cut to 23,
                    ' so each line is 5+1+23+1+10 = 40 characters.
                    texto = CapaUtil.zFormatStr.sDecimal(vas1(idx), CapaUtil.zFormatStr.TipoDecimales.Basico, 0, True, False, 5, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                    texto2 = CapaUtil.zFormatStr.sString(vas2(idx), 23, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                    texto3 = CapaUtil.zFormatStr.sDecimal(vas3(idx), CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                    cli_imp.EscribirTexto(texto & " " & texto2 & " " & texto3)
                    totbaseix = totbaseix + vas3(idx)
                End If
            Next
            cli_imp.EscribirTexto(" ")
            ' The grand total line is a 27-character label, a space and a 12-wide amount, again 40
            ' characters.
            texto = CapaUtil.zFormatStr.sString(Traduc(1384), 27, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            texto2 = CapaUtil.zFormatStr.sDecimal(totbaseix, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 12, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            cli_imp.EscribirTexto(texto & " " & texto2)
            cli_imp.EscribirTexto(vartra.Ralla)
            cli_imp.EscribirTexto(" ")
            cli_imp.EscribirTexto(" ")
            cli_imp.EscribirTexto(" ")
            cli_imp.EscribirTexto(" ")
            ' The closing text is centred over the full vartra.Ancho rather than the 40-column
            ' body, after four blank lines.
            texto = CapaUtil.zFormatStr.sString(Traduc(5900), vartra.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
            cli_imp.EscribirTexto(texto)


        End Sub
    End Class
    ''' <summary>
    ''' Lists table transfer history rows from its own DataTable in blocks, one per date, each with
    ''' a subtotal of line totals. A legend for the type codes follows the blocks.
    ''' </summary>
    Public Class TableTransferReport
        Inherits ParameterListing
        ''' <summary>
        ''' Holds the transfer rows this report prints. ImprimirListado only reads it, sorted by
        ''' Fecha and Hora_Traspaso. If it is empty, no rows or subtotals are printed.
        ''' </summary>
        Private DsTraspasosMesas As New DsHistoricoTraspasosMesas.HistoricoTraspasosMesasDataTable

        ''' <summary>
        ''' Builds the header, then streams the sorted rows with a control break on Fecha. The
        ''' running subtotal and the current date are the only state carried between rows.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(vartra As VarTrabajo, cabinfo As PrintSettings, cli_imp As CapaUtil.zClsImpresionGeneral)
            Dim DL As DsHistoricoTraspasosMesas.HistoricoTraspasosMesasRow
            Dim texto, texto2, sEmpleado, sDescrip, sImporte, sTipo, sEnviada, sComprobante, sMesa, sMesaDestino As String
            Dim numpri As Integer = 0
            Dim EsNum1 As Boolean
            EsNum1 = False
            If ParametroSQL("HayQueNumerar") Then
                EsNum1 = True
            End If
            ' Uses the same minimum width of 56 as the cash report, with no narrow-ticket
            ' override. At that minimum the description column is at least 19 characters wide.
            vartra.Ancho = Convert.ToInt32(cabinfo.Impresora.Ancho_Caracteres)
            If vartra.Ancho < 56 Then vartra.Ancho = 56
            vartra.Ralla = New String("-"c, vartra.Ancho)
            'Cabecera.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                texto = CapaUtil.zFormatStr.sString(CStr(Parametro("ParamNombreEmp")), vartra.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                cli_imp.EscribirTexto(texto)
                texto = CapaUtil.zFormatStr.sString(CStr(Parametro("ParamDireccionEmp")), vartra.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                cli_imp.EscribirTexto(texto)
                texto = CapaUtil.zFormatStr.sString(CStr(Parametro("ParamPoblacionEmp")), vartra.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                cli_imp.EscribirTexto(texto)
                texto = CapaUtil.zFormatStr.sString(CStr(Parametro("ParamNifEmp")), vartra.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                cli_imp.EscribirTexto(texto)
                cli_imp.EscribirTexto(" ")
            End If
            cli_imp.EscribirTexto(TituloListado)
            cli_imp.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            cli_imp.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            cli_imp.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString())

            ' OpcionListar decides which labels frame the terminal range. 'T' and 'L' are matched
            ' on the quoted form returned by ParametroSQL, and G on the raw value from Parametro.
            ' Each branch prints the terminal limits together with their descriptions.
            If CStr(ParametroSQL("OpcionListar")) = "'T'" Then
                cli_imp.EscribirTexto(Traduc(5892) & CStr(Parametro("TerminalInicial")))
                cli_imp.EscribirTexto(CStr(Parametro("DescTermIni")))
                cli_imp.EscribirTexto(Traduc(5893) & CStr(Parametro("TerminalFinal")))
                cli_imp.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If

            If CStr(ParametroSQL("OpcionListar")) = "'L'" Then
                cli_imp.EscribirTexto(Traduc(5894) & CStr(Parametro("TerminalInicial")))
                cli_imp.EscribirTexto(CStr(Parametro("DescTermIni")))
                cli_imp.EscribirTexto(Traduc(5895) & CStr(Parametro("TerminalFinal")))
                cli_imp.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If

            If CStr(Parametro("OpcionListar")) = "G" Then
                cli_imp.EscribirTexto(Traduc(13613) & CStr(Parametro("TerminalInicial")))
                cli_imp.EscribirTexto(CStr(Parametro("DescTermIni")))
                cli_imp.EscribirTexto(Traduc(13614) & CStr(Parametro("TerminalFinal")))
                cli_imp.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If

            If MostrarHoraImpresion Then
                cli_imp.EscribirTexto(Traduc(5896) & DateTime.Now.ToLongTimeString())
            End If

            'Numero libro
            If EsNum1 = True Then
                numpri = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                cli_imp.EscribirTexto(Traduc(5897) & CStr(numpri))
            End If

            'Titulo columnas
            cli_imp.EscribirTexto(vartra.Ralla)

            ' The description gets whatever width the fixed columns leave. Those are time 5, shift
            ' 1, employee 4, amount 8, type 2, sent flag 1, receipt flag 1 and two tables of 3
            ' each, plus 9 separating spaces, 37 in all. At the minimum width of 56 the
            ' description gets 19 characters.
            Dim longdescrip As Integer
            longdescrip = vartra.Ancho - 37

            Dim rH As String
            ' The column title is padded and then cut to exactly longdescrip, so the header keeps
            ' the same column positions as the rows.
            rH = Traduc(5985)
            rH = rH.PadRight(longdescrip, " "c)
            rH = rH.Substring(0, longdescrip)
            'Recorremos el datasource.
            Dim subtotal As Decimal
            Dim feaux As DateTime
            Dim tipotras As String = ""
            Dim HayDatos As Boolean = False
            ' feaux starts as DateTime.MinValue, so the first row always opens a date group.
            ' HayDatos prevents a subtotal from being printed before any row has been read.
            subtotal = 0 : feaux = Nothing
            For Each DL In DsTraspasosMesas.Select("", "Fecha,Hora_Traspaso")
                ' On each date change, the previous group's subtotal is printed first. Then the
                ' new date heading and column titles are written and the subtotal restarts at
                ' zero. Rows on two different dates therefore give two groups, each with its own
                ' subtotal.
                If feaux <> DL.Fecha Then
                    If HayDatos Then
                        cli_imp.EscribirTexto(vartra.Ralla)
                        texto = CapaUtil.zFormatStr.sString(Traduc(5899), 20, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                        texto2 = CapaUtil.zFormatStr.sDecimal(subtotal, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 11, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                        cli_imp.EscribirTexto(texto & " " & texto2)
                        cli_imp.EscribirTexto(vartra.Ralla)
                    End If
                    texto = CapaUtil.zFormatStr.sFecha(DL.Fecha, CapaUtil.zFormatStr.TipoFecha.SoloFecha, Nothing, 10, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                    cli_imp.EscribirTexto(Traduc(3369) & texto)
                    cli_imp.EscribirTexto(Traduc(1375) & "  T " & Traduc(3531).ToUpper & " " & rH & "  " & Traduc(3370).ToUpper & " TL C D M.I M.D")
                    cli_imp.EscribirTexto(vartra.Ralla)
                    feaux = DL.Fecha
                    subtotal = 0
                End If
                texto = CapaUtil.zFormatStr.sFecha(DL.Hora_Traspaso, CapaUtil.zFormatStr.TipoFecha.SoloHoraMin, Nothing, 5, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                texto2 = CapaUtil.zFormatStr.sDecimal(DL.Turno, CapaUtil.zFormatStr.TipoDecimales.Basico, 0, True, False, 1, CapaUtil.zFormatStr.TipoAlineado.Centro)
                sEmpleado = CapaUtil.zFormatStr.sDecimal(DL.Empleado_Traspaso, CapaUtil.zFormatStr.TipoDecimales.Basico, 0, True, False, 4, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                sDescrip = CapaUtil.zFormatStr.sString(DL.Descripcion, longdescrip, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                sImporte = CapaUtil.zFormatStr.sDecimal(DL.Total_Linea, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 8, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                sMesa = CapaUtil.zFormatStr.sDecimal(DL.Mesa, CapaUtil.zFormatStr.TipoDecimales.Basico, 0, True, False, 3, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                sMesaDestino = CapaUtil.zFormatStr.sDecimal(DL.Mesa_Destino, CapaUtil.zFormatStr.TipoDecimales.Basico, 0, True, False, 3, CapaUtil.zFormatStr.TipoAlineado.Derecha)

                ' In bonus modes the two-letter code combines the transfer type (L for 0, T for 1)
                ' with the order type (B for 0, M for 1). Otherwise only order type 0 gets L or T,
                ' and order type 1 prints a blank code.
                If AppConfiguration.EsModoBonos() OrElse AppConfiguration.EsModoBonosMixto() Then
                    If DL.Tipo_Traspaso = 0 And DL.Tipo_Comanda = 0 Then tipotras = "LB"
                    If DL.Tipo_Traspaso = 0 And DL.Tipo_Comanda = 1 Then tipotras = "LM"
                    If DL.Tipo_Traspaso = 1 And DL.Tipo_Comanda = 0 Then tipotras = "TB"
                    If DL.Tipo_Traspaso = 1 And DL.Tipo_Comanda = 1 Then tipotras = "TM"
                Else
                    If DL.Tipo_Traspaso = 0 And DL.Tipo_Comanda = 0 Then tipotras = "L "
                    If DL.Tipo_Traspaso = 0 And DL.Tipo_Comanda = 1 Then tipotras = "  "
                    If DL.Tipo_Traspaso = 1 And DL.Tipo_Comanda = 0 Then tipotras = "T "
                    If DL.Tipo_Traspaso = 1 And DL.Tipo_Comanda = 1 Then tipotras = "  "
                End If
                sTipo = CapaUtil.zFormatStr.sString(tipotras, 2, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ' tipotras is reused as scratch for the S/N flags once the type code has been
                ' formatted into sTipo. That is why sTipo has to be built before these lines.
                If DL.Enviada_Imp_Aux = True Then tipotras = "S" Else tipotras = "N"
                sEnviada = CapaUtil.zFormatStr.sString(tipotras, 1, CapaUtil.zFormatStr.TipoAlineado.Centro)
                If DL.Comprobante_Emitido = True Then tipotras = "S" Else tipotras = "N"
                sComprobante = CapaUtil.zFormatStr.sString(tipotras, 1, CapaUtil.zFormatStr.TipoAlineado.Centro)
                cli_imp.EscribirTexto(texto & " " & texto2 & " " & sEmpleado & " " & sDescrip & " " & sImporte & " " & sTipo & " " & sEnviada & " " & sComprobante & " " & sMesa & " " & sMesaDestino)
                ' Each row's Total_Linea is added only to the subtotal of the current date group.
                subtotal = subtotal + DL.Total_Linea
                HayDatos = True
            Next
            ' The last group has no following date change, so its subtotal is written here after
            ' the loop.
            If HayDatos Then
                cli_imp.EscribirTexto(vartra.Ralla)
                texto = CapaUtil.zFormatStr.sString(Traduc(5899), 20, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                texto2 = CapaUtil.zFormatStr.sDecimal(subtotal, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 11, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                cli_imp.EscribirTexto(texto & " " & texto2)
                cli_imp.EscribirTexto(vartra.Ralla)
            End If
            cli_imp.EscribirTexto(" ")
            ' The legend lists the codes used above for the current mode. The blank code that
            ' order type 1 gets outside bonus mode has no entry.
            If AppConfiguration.EsModoBonos() OrElse AppConfiguration.EsModoBonosMixto() Then
                cli_imp.EscribirTexto("TB = " & Traduc(16048))
                cli_imp.EscribirTexto("LB = " & Traduc(16049))
                cli_imp.EscribirTexto("TM = " & Traduc(16050))
                cli_imp.EscribirTexto("LM = " & Traduc(16051))
            Else
                cli_imp.EscribirTexto("T = " & Traduc(16054))
                cli_imp.EscribirTexto("L = " & Traduc(16053))
            End If
            cli_imp.EscribirTexto(" ")
            texto = CapaUtil.zFormatStr.sString(Traduc(5900), vartra.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
            cli_imp.EscribirTexto(texto)
        End Sub
    End Class


End Class
