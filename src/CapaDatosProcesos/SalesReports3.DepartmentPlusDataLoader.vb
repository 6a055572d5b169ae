' Prints a per-department sales listing as plain text lines through the impresion writer, with
' column widths fitted to the printer's character count. The one override first writes the company
' block, the title, the date range, the Turno value, the terminal range, the filter and an
' optional listing number, all read from the report parameters. It then walks the rows of
' ReportResultTable sorted by Numerico5, opening a section with a heading at each new department,
' writing one detail line per row and closing each section with three subtotals. Department
' subtotals are reset at each break, while grand totals run over every row and are printed once at
' the end, followed by fixed statistics lines and an end marker.
Imports CapaUtil

Partial Public Class SalesReports3
    Public Class DepartmentPlusDataLoader
        Inherits ParameterListing
        ''' <summary>
        ''' Rows are read from this table only in ImprimirListado, sorted by Numerico5, which holds
        ''' the department that groups them.
        ''' </summary>
        Private ReportResultTable As New DsInformes.GeneralDataTable

        ''' <summary>
        ''' Writes the whole report line by line; trabajo carries the computed width and the dashed
        ''' rule line that every section boundary reuses.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal trabajo As zClsListado.VarTrabajo, ByVal config As PrintSettings, ByVal impresion As zClsImpresionGeneral)

            Dim fila As CapaDatosProcesos.DsInformes.GeneralRow
            Dim numero As Integer = 0
            Dim hayQueNumerar As Boolean = False
            Dim nToT1 As Decimal, nToT2 As Decimal, nToT3 As Decimal
            Dim nToG1 As Decimal, nToG2 As Decimal, nToG3 As Decimal

            If Me.ParametroSQL("HayQueNumerar") = True Then hayQueNumerar = True

            ' The width floor keeps anchoTo (Ancho - 27) positive. At 56, anchoTo is 29 and a
            ' detail line is 29+1+8+1+8+1+8 = 56 characters. At 20, anchoTo would be -7, and
            ' PadRight with a negative width throws ArgumentOutOfRangeException.
            trabajo.Ancho = Convert.ToInt32(config.Impresora.Ancho_Caracteres)
            If trabajo.Ancho < 56 Then trabajo.Ancho = 56

            ' Rule line of exactly Ancho dashes, used above and below every heading and after the
            ' totals.
            trabajo.Ralla = "".PadLeft(trabajo.Ancho, "-"c)

            '--> Nombre de la empresa
            If Me.Parametro("ParamNombreEmp") <> "" Then
                Dim s As String
                s = zFormatStr.sString(Me.Parametro("ParamNombreEmp"), trabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                impresion.EscribirTexto(s)
                s = zFormatStr.sString(Me.Parametro("ParamDireccionEmp"), trabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                impresion.EscribirTexto(s)
                s = zFormatStr.sString(Me.Parametro("ParamPoblacionEmp"), trabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                impresion.EscribirTexto(s)
                s = zFormatStr.sString(Me.Parametro("ParamNifEmp"), trabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                impresion.EscribirTexto(s)
                impresion.EscribirTexto(" ")
            End If

            '--> Titulo del listado
            impresion.EscribirTexto(Me.TituloListado)
            ' CDate then CStr formats the dates with the current culture's short date pattern.
            impresion.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CStr(CDate(Me.Parametro("FechaInicial"))))
            impresion.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CStr(CDate(Me.Parametro("FechaFinal"))))
            impresion.EscribirTexto(Traducs.Traducs.Traduc(5891) & Me.Parametro("Turno").ToString)
            '--> Mostramos los parámetros referentes a terminales

            If Me.ParametroSQL("OpcionListar") = "'T'" Then
                impresion.EscribirTexto(Traducs.Traducs.Traduc(5892) & Me.Parametro("TerminalInicial"))
                impresion.EscribirTexto(Me.Parametro("DescTermIni"))
                impresion.EscribirTexto(Traducs.Traducs.Traduc(5893) & Me.Parametro("TerminalFinal"))
                impresion.EscribirTexto(Me.Parametro("DescTermFin"))
            End If

            If Me.ParametroSQL("OpcionListar") = "'L'" Then
                impresion.EscribirTexto(Traducs.Traducs.Traduc(5894) & Me.Parametro("TerminalInicial"))
                impresion.EscribirTexto(Me.Parametro("DescTermIni"))
                impresion.EscribirTexto(Traducs.Traducs.Traduc(5895) & Me.Parametro("TerminalFinal"))
                impresion.EscribirTexto(Me.Parametro("DescTermFin"))
            End If

            If Me.Parametro("OpcionListar") = "G" Then
                impresion.EscribirTexto(Traducs.Traducs.Traduc(13613) & Me.Parametro("TerminalInicial"))
                impresion.EscribirTexto(Me.Parametro("DescTermIni"))
                impresion.EscribirTexto(Traducs.Traducs.Traduc(13614) & Me.Parametro("TerminalFinal"))
                impresion.EscribirTexto(Me.Parametro("DescTermFin"))
            End If

            Dim Sfiltro As String = ""
            ' TipoSeleccion 1 to 3 picks the filter text; any other value leaves Sfiltro empty,
            ' and that empty string is still written.
            If Me.ParametroSQL("ConFiltro") Then
                If Me.ParametroInt("TipoSeleccion") = 1 Then Sfiltro = "Filtrado por : BARRA"
                If Me.ParametroInt("TipoSeleccion") = 2 Then Sfiltro = "Filtrado por:Salón Inicial " & Me.ParametroSQL("FiltroSalonInicial") & " Salón Final " & Me.ParametroSQL("FiltroSalonFinal")
                If Me.ParametroInt("TipoSeleccion") = 3 Then Sfiltro = "Filtrado por : SERVICIO A DOMICILIO"
                impresion.EscribirTexto(Sfiltro)
            End If


            If MostrarHoraImpresion Then impresion.EscribirTexto(Traducs.Traducs.Traduc(5896) & DateTime.Now.ToLongTimeString)

            If hayQueNumerar = True Then
                ' The listing number is obtained for the starting terminal only, converted with
                ' CDec.
                numero = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Me.Parametro("TerminalInicial")))
                impresion.EscribirTexto(Traducs.Traducs.Traduc(5897) & numero)
            End If

            ' 27 is the space taken by the three 8-wide numeric columns and their three separating
            ' spaces, so each detail line fills the full width.
            Dim anchoTo As Integer = trabajo.Ancho - 27
            Dim cabecera As String
            If CodigoODescripcion = 1 Then
                cabecera = Traducs.Traducs.Traduc(3428).ToUpper
            Else
                cabecera = Traducs.Traducs.Traduc(5985).ToUpper
            End If
            ' Padding and then cutting makes the heading exactly anchoTo characters. A
            ' 35-character label at width 56 is cut to 29, so the column titles after it line up
            ' with the numbers below.
            cabecera = cabecera.PadRight(anchoTo, " "c)
            cabecera = cabecera.Substring(0, anchoTo)

            ' Holds the Numerico5 of the previous row; -1 marks that no row has been printed yet,
            ' which relies on no department being numbered -1.
            Dim nVprima As Decimal = -1


            Dim s1 As String = ""
            Dim s2 As String
            Dim s3 As String
            Dim s4 As String

            ' The T totals belong to the current department and are cleared at each break. The G
            ' totals are never cleared and cover all rows.
            nToT1 = 0 : nToT2 = 0 : nToT3 = 0
            nToG1 = 0 : nToG2 = 0 : nToG3 = 0

            ' Sorting by Numerico5 makes each department's rows contiguous, which the break test
            ' below depends on. Unsorted rows would split a department into several sections, each
            ' with its own subtotals.
            For Each fila In ReportResultTable.Select("", "Numerico5")

                ' nVprima is still -1 only before the first row has been printed, so this prints
                ' the heading of the first department.
                If nVprima = -1 Then
                    impresion.EscribirTexto(trabajo.Ralla)
                    ' Department code with no decimals, three wide, followed by the description
                    ' that DepartmentLookup returns for it.
                    s1 = zFormatStr.sDecimal(fila.Numerico5, zFormatStr.TipoDecimales.Basico, 0, True, False, 3, zFormatStr.TipoAlineado.Izquierda)
                    s2 = DepartmentLookup.ObtenerDescripcion(fila.Numerico5, True)
                    impresion.EscribirTexto(s1 & " " & s2)
                    impresion.EscribirTexto(cabecera & "    " & Traducs.Traducs.Traduc(3529).ToUpper & "    " & Traducs.Traducs.Traduc(5857).ToUpper & "    " & Traducs.Traducs.Traduc(5993))
                    impresion.EscribirTexto(trabajo.Ralla)
                End If

                ' A change of department closes the previous section and opens the next. For rows
                ' with Numerico5 of 1, 1 and 2, the third row prints the subtotals of the first
                ' two rows, clears them and then prints the heading for department 2.
                If nVprima <> -1 And nVprima <> fila.Numerico5 Then
                    impresion.EscribirTexto(" ")
                    s1 = zFormatStr.sString(Traducs.Traducs.Traduc(5986), 20, zFormatStr.TipoAlineado.Izquierda)
                    ' The first total keeps three decimals like the Numerico1 column; the other
                    ' two use two.
                    s2 = zFormatStr.sDecimal(nToT1, zFormatStr.TipoDecimales.Basico, 3, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                    impresion.EscribirTexto(s1 & " " & s2)
                    s1 = zFormatStr.sString(Traducs.Traducs.Traduc(5994), 20, zFormatStr.TipoAlineado.Izquierda)
                    s2 = zFormatStr.sDecimal(nToT2, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                    impresion.EscribirTexto(s1 & " " & s2)
                    s1 = zFormatStr.sString(Traducs.Traducs.Traduc(5995), 20, zFormatStr.TipoAlineado.Izquierda)
                    s2 = zFormatStr.sDecimal(nToT3, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                    impresion.EscribirTexto(s1 & " " & s2)
                    nToT1 = 0 : nToT2 = 0 : nToT3 = 0
                    impresion.EscribirTexto(trabajo.Ralla)

                    s1 = zFormatStr.sDecimal(fila.Numerico5, zFormatStr.TipoDecimales.Basico, 0, True, False, 3, zFormatStr.TipoAlineado.Izquierda)
                    s2 = DepartmentLookup.ObtenerDescripcion(fila.Numerico5, True)
                    impresion.EscribirTexto(s1 & " " & s2)
                    ' The new section's heading repeats the one printed for the first department,
                    ' so both must be changed together.
                    impresion.EscribirTexto(cabecera & "    " & Traducs.Traducs.Traduc(3529).ToUpper & "    " & Traducs.Traducs.Traduc(5857).ToUpper & "    " & Traducs.Traducs.Traduc(5993))
                    impresion.EscribirTexto(trabajo.Ralla)
                End If

                ' The first column follows the same CodigoODescripcion choice as the heading, a numeric code
                ' when 1 and the Cadena1 text when 2.
                If CodigoODescripcion = 1 Then s1 = zFormatStr.sDecimal(fila.Numerico3, zFormatStr.TipoDecimales.Basico, 0, True, False, anchoTo, zFormatStr.TipoAlineado.Izquierda)
                If CodigoODescripcion = 2 Then s1 = zFormatStr.sString(fila.Cadena1, anchoTo, zFormatStr.TipoAlineado.Izquierda)
                ' Numerico1, Numerico2 and Numerico4 fill the three numeric columns, each 8 wide
                ' and right-aligned.
                s2 = zFormatStr.sDecimal(fila.Numerico1, zFormatStr.TipoDecimales.Basico, 3, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                s3 = zFormatStr.sDecimal(fila.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                s4 = zFormatStr.sDecimal(fila.Numerico4, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                impresion.EscribirTexto(s1 & " " & s2 & " " & s3 & " " & s4)

                ' Each row adds to both its department's totals and the grand totals. The third
                ' total sums Numerico4, not Numerico3.
                nToT1 = nToT1 + fila.Numerico1
                nToT2 = nToT2 + fila.Numerico2
                nToT3 = nToT3 + fila.Numerico4
                nToG1 = nToG1 + fila.Numerico1
                nToG2 = nToG2 + fila.Numerico2
                nToG3 = nToG3 + fila.Numerico4

                ' Recorded after the row is printed, so the next iteration compares against this
                ' row's department.
                nVprima = fila.Numerico5
            Next fila

            ' The last department has no later row to trigger its break, so its subtotals are
            ' printed here. With no rows nVprima is still -1 and only the grand totals follow.
            If nVprima <> -1 Then
                impresion.EscribirTexto(" ")
                s1 = zFormatStr.sString(Traducs.Traducs.Traduc(5986), 20, zFormatStr.TipoAlineado.Izquierda)
                s2 = zFormatStr.sDecimal(nToT1, zFormatStr.TipoDecimales.Basico, 3, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                impresion.EscribirTexto(s1 & " " & s2)
                s1 = zFormatStr.sString(Traducs.Traducs.Traduc(5994), 20, zFormatStr.TipoAlineado.Izquierda)
                s2 = zFormatStr.sDecimal(nToT2, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                impresion.EscribirTexto(s1 & " " & s2)
                s1 = zFormatStr.sString(Traducs.Traducs.Traduc(5995), 20, zFormatStr.TipoAlineado.Izquierda)
                s2 = zFormatStr.sDecimal(nToT3, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                impresion.EscribirTexto(s1 & " " & s2)

                impresion.EscribirTexto(trabajo.Ralla)
            End If

            ' Grand totals are printed even when there were no rows, showing zeros. Their labels
            ' are 25 wide against 20 for the department subtotals.
            s1 = zFormatStr.sString(Traducs.Traducs.Traduc(6051), 25, zFormatStr.TipoAlineado.Izquierda)
            s2 = zFormatStr.sDecimal(nToG1, zFormatStr.TipoDecimales.Basico, 3, True, False, 11, zFormatStr.TipoAlineado.Derecha)
            impresion.EscribirTexto(s1 & " " & s2)
            s1 = zFormatStr.sString(Traducs.Traducs.Traduc(6180), 25, zFormatStr.TipoAlineado.Izquierda)
            s2 = zFormatStr.sDecimal(nToG2, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
            impresion.EscribirTexto(s1 & " " & s2)
            s1 = zFormatStr.sString(Traducs.Traducs.Traduc(6181), 25, zFormatStr.TipoAlineado.Izquierda)
            s2 = zFormatStr.sDecimal(nToG3, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
            impresion.EscribirTexto(s1 & " " & s2)

            impresion.EscribirTexto(trabajo.Ralla)

            '--> Linea en blanco
            impresion.EscribirTexto(" ")

            '--> Deben imprimirse las siguientes estadísticas
            s1 = zFormatStr.sString(Traducs.Traducs.Traduc(5987), trabajo.Ancho, zFormatStr.TipoAlineado.Centro)
            impresion.EscribirTexto(s1)
            s1 = zFormatStr.sString(Traducs.Traducs.Traduc(5988), trabajo.Ancho, zFormatStr.TipoAlineado.Centro)
            impresion.EscribirTexto(s1)
            s1 = zFormatStr.sString(Traducs.Traducs.Traduc(5989) & NombreImpuesto, trabajo.Ancho, zFormatStr.TipoAlineado.Centro)
            impresion.EscribirTexto(s1)

            impresion.EscribirTexto(" ")

            '--> Fin Listado
            s1 = zFormatStr.sString(Traducs.Traducs.Traduc(5900), trabajo.Ancho, zFormatStr.TipoAlineado.Centro)
            impresion.EscribirTexto(s1)

        End Sub

    End Class

End Class
