' Prints a commission listing on a character printer: a header built from the report parameters,
' then one line per listing row with its date, base amount and commission amount. Rows are read
' sorted by Numerico2, Numerico1 and Fecha and grouped on two levels. The outer group is keyed on
' Numerico2 and headed by Cadena1, and the inner group is keyed on Numerico1. Running base and
' commission totals are printed and reset whenever either key changes, and a final total closes
' the last group.
Imports CapaUtil
Imports CapaUtil.zClsListado

Partial Public Class SalesReports3
    Public Class CommissionReport
        Inherits ParameterListing
        ''' <summary>
        ''' Every line goes out through printer.EscribirTexto in the order written; work.Ancho and
        ''' work.Ralla are set first and reused by every separator and centred line below.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal work As VarTrabajo, ByVal settings As PrintSettings, ByVal printer As zClsImpresionGeneral)
            Dim row As DsInformes.GeneralRow
            Dim line As String
            Dim value As String
            Dim value2 As String
            Dim number As Integer = 0
            Dim numbering As Boolean = False
            ' When the HayQueNumerar SQL parameter is true, a listing number is fetched and
            ' printed in the header.
            If CBool(ParametroSQL("HayQueNumerar")) Then
                numbering = True
            End If
            work.Ancho = Convert.ToInt32(settings.Impresora.Ancho_Caracteres)
            ' The width comes from the printer's character count but never drops below 56, so a
            ' 40-column printer still gets 56-character lines and separators.
            If work.Ancho < 56 Then
                work.Ancho = 56
            End If
            work.Ralla = New String("-"c, work.Ancho)
            ' The company block of four lines and a blank line is printed only when the company
            ' name is non-empty; the other three fields are then printed even if blank.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                line = zFormatStr.sString(CStr(Parametro("ParamNombreEmp")), work.Ancho, zFormatStr.TipoAlineado.Centro)
                printer.EscribirTexto(line)
                line = zFormatStr.sString(CStr(Parametro("ParamDireccionEmp")), work.Ancho, zFormatStr.TipoAlineado.Centro)
                printer.EscribirTexto(line)
                line = zFormatStr.sString(CStr(Parametro("ParamPoblacionEmp")), work.Ancho, zFormatStr.TipoAlineado.Centro)
                printer.EscribirTexto(line)
                line = zFormatStr.sString(CStr(Parametro("ParamNifEmp")), work.Ancho, zFormatStr.TipoAlineado.Centro)
                printer.EscribirTexto(line)
                printer.EscribirTexto(" ")
            End If
            printer.EscribirTexto(TituloListado)
            printer.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CStr(CDate(Parametro("FechaInicial"))))
            printer.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CStr(CDate(Parametro("FechaFinal"))))
            printer.EscribirTexto(Traducs.Traducs.Traduc(5891) & Parametro("Turno").ToString)
            ' OpcionListar chooses the labels that introduce the terminal range; T, L and G read
            ' the same parameters with different labels, and any other value prints no range.
            If CStr(Parametro("OpcionListar")) = "T" Then
                printer.EscribirTexto(Traducs.Traducs.Traduc(5892) & CStr(Parametro("TerminalInicial")))
                printer.EscribirTexto(CStr(Parametro("DescTermIni")))
                printer.EscribirTexto(Traducs.Traducs.Traduc(5893) & CStr(Parametro("TerminalFinal")))
                printer.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If
            If CStr(Parametro("OpcionListar")) = "L" Then
                printer.EscribirTexto(Traducs.Traducs.Traduc(5894) & CStr(Parametro("TerminalInicial")))
                printer.EscribirTexto(CStr(Parametro("DescTermIni")))
                printer.EscribirTexto(Traducs.Traducs.Traduc(5895) & CStr(Parametro("TerminalFinal")))
                printer.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If
            If CStr(Parametro("OpcionListar")) = "G" Then
                printer.EscribirTexto(Traducs.Traducs.Traduc(13613) & CStr(Parametro("TerminalInicial")))
                printer.EscribirTexto(CStr(Parametro("DescTermIni")))
                printer.EscribirTexto(Traducs.Traducs.Traduc(13614) & CStr(Parametro("TerminalFinal")))
                printer.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If
            If MostrarHoraImpresion Then
                printer.EscribirTexto(Traducs.Traducs.Traduc(5896) & Date.Now.ToLongTimeString)
            End If
            If numbering Then
                ' CDec needs TerminalInicial to be numeric whenever numbering is on.
                number = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                printer.EscribirTexto(Traducs.Traducs.Traduc(5897) & CStr(number))
            End If
            ' The base total adds up Numerico3 and the commission total adds up Numerico4;
            ' lastGroup and lastCode hold the previous row's keys, and zero means no row has been
            ' read yet.
            Dim commissionTotal As Decimal = 0D
            Dim baseTotal As Decimal = 0D
            Dim lastGroup As Decimal = 0D
            Dim lastCode As Decimal = 0D
            ' The sort order is required, because the break checks below only compare each row
            ' with the one before; unsorted rows would split a group into several blocks.
            For Each row In ClsListado.Select("", "Numerico2,Numerico1,Fecha")
                ' On the first row lastGroup is still zero, so the outer heading with Cadena1 and
                ' the inner heading with Numerico1 and the column titles are printed.
                If lastGroup = 0D Then
                    printer.EscribirTexto(work.Ralla)
                    value = zFormatStr.sString(row.Cadena1, 30, zFormatStr.TipoAlineado.Izquierda)
                    printer.EscribirTexto(value)
                    printer.EscribirTexto(work.Ralla)
                    value = zFormatStr.sDecimal(row.Numerico1, zFormatStr.TipoDecimales.Basico, 0, True, False, 6, zFormatStr.TipoAlineado.Derecha)
                    printer.EscribirTexto(Traducs.Traducs.Traduc(4270) & value)
                    printer.EscribirTexto(Traducs.Traducs.Traduc(3369).ToUpper & "           " & Traducs.Traducs.Traduc(3370).ToUpper & "     " & Traducs.Traducs.Traduc(6592))
                    printer.EscribirTexto(work.Ralla)
                End If
                ' This is the inner break, where the code changed but the group did not. The
                ' totals printed cover only the previous code, because the current row is added
                ' after this check. For example, rows (group 1, code 5, base 10), (1, 5, 20), (1,
                ' 7, 5) print a base total of 30 before the heading for code 7.
                If (lastCode > 0D And lastCode <> row.Numerico1) AndAlso (lastGroup <> 0D And lastGroup = row.Numerico2) Then
                    printer.EscribirTexto(work.Ralla)
                    line = zFormatStr.sString(Traducs.Traducs.Traduc(5899), 20, zFormatStr.TipoAlineado.Izquierda)
                    value = zFormatStr.sDecimal(baseTotal, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                    printer.EscribirTexto(line & " " & value)
                    line = zFormatStr.sString(Traducs.Traducs.Traduc(6593), 20, zFormatStr.TipoAlineado.Izquierda)
                    value = zFormatStr.sDecimal(commissionTotal, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                    printer.EscribirTexto(line & " " & value)
                    printer.EscribirTexto(work.Ralla)
                    commissionTotal = 0D
                    baseTotal = 0D
                    value = zFormatStr.sDecimal(row.Numerico1, zFormatStr.TipoDecimales.Basico, 0, True, False, 6, zFormatStr.TipoAlineado.Derecha)
                    printer.EscribirTexto(Traducs.Traducs.Traduc(4270) & value)
                    printer.EscribirTexto(Traducs.Traducs.Traduc(3369).ToUpper & "           " & Traducs.Traducs.Traduc(3370).ToUpper & "     " & Traducs.Traducs.Traduc(6592))
                    printer.EscribirTexto(work.Ralla)
                    baseTotal = 0D
                    commissionTotal = 0D
                End If
                ' This is the outer break, where the group changed; it cannot fire together with
                ' the inner break, which needs an equal group. It prints the previous totals and
                ' two blank lines, then both headings for the new row.
                If lastGroup <> 0D And lastGroup <> row.Numerico2 Then
                    printer.EscribirTexto(work.Ralla)
                    line = zFormatStr.sString(Traducs.Traducs.Traduc(5899), 20, zFormatStr.TipoAlineado.Izquierda)
                    value = zFormatStr.sDecimal(baseTotal, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                    printer.EscribirTexto(line & " " & value)
                    line = zFormatStr.sString(Traducs.Traducs.Traduc(6593), 20, zFormatStr.TipoAlineado.Izquierda)
                    value = zFormatStr.sDecimal(commissionTotal, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                    printer.EscribirTexto(line & " " & value)
                    printer.EscribirTexto(work.Ralla)
                    commissionTotal = 0D
                    baseTotal = 0D
                    printer.EscribirTexto(" ")
                    printer.EscribirTexto(" ")
                    printer.EscribirTexto(work.Ralla)
                    value = zFormatStr.sString(row.Cadena1, 30, zFormatStr.TipoAlineado.Izquierda)
                    printer.EscribirTexto(value)
                    printer.EscribirTexto(work.Ralla)
                    value = zFormatStr.sDecimal(row.Numerico1, zFormatStr.TipoDecimales.Basico, 0, True, False, 6, zFormatStr.TipoAlineado.Derecha)
                    printer.EscribirTexto(Traducs.Traducs.Traduc(4270) & value)
                    printer.EscribirTexto(Traducs.Traducs.Traduc(3369).ToUpper & "           " & Traducs.Traducs.Traduc(3370).ToUpper & "     " & Traducs.Traducs.Traduc(6592))
                    printer.EscribirTexto(work.Ralla)
                    baseTotal = 0D
                    commissionTotal = 0D
                End If
                ' The detail line is 10 + 1 + 12 + 1 + 12 = 36 characters: the date, then base and
                ' commission right-aligned with two decimals.
                line = zFormatStr.sFecha(row.Fecha, zFormatStr.TipoFecha.SoloFecha, Nothing, 10, zFormatStr.TipoAlineado.Izquierda)
                value = zFormatStr.sDecimal(row.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                value2 = zFormatStr.sDecimal(row.Numerico4, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                printer.EscribirTexto(line & " " & value & " " & value2)
                ' Keys and totals are updated after the break checks, so any subtotal printed for
                ' this row covers only earlier rows.
                lastGroup = row.Numerico2
                lastCode = row.Numerico1
                baseTotal = baseTotal + row.Numerico3
                commissionTotal = commissionTotal + row.Numerico4
            Next
            ' This closes the last group. It is skipped when no row was read, leaving only the
            ' separator and the closing text.
            If lastGroup > 0D Then
                printer.EscribirTexto(work.Ralla)
                line = zFormatStr.sString(Traducs.Traducs.Traduc(5899), 20, zFormatStr.TipoAlineado.Izquierda)
                value = zFormatStr.sDecimal(baseTotal, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                printer.EscribirTexto(line & " " & value)
                line = zFormatStr.sString(Traducs.Traducs.Traduc(6587), 20, zFormatStr.TipoAlineado.Izquierda)
                value = zFormatStr.sDecimal(commissionTotal, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                printer.EscribirTexto(line & " " & value)
                commissionTotal = 0D
                baseTotal = 0D
            End If
            printer.EscribirTexto(work.Ralla)
            printer.EscribirTexto(" ")
            ' The closing text is centred across the full work width.
            line = zFormatStr.sString(Traducs.Traducs.Traduc(5900), work.Ancho, zFormatStr.TipoAlineado.Centro)
            printer.EscribirTexto(line)
        End Sub
    End Class
End Class
