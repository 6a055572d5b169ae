' Prints a department sales report as plain text, one line per ini.EscribirTexto call. The single
' override, ImprimirListado, first writes a header built from report parameters read through
' Parametro, ParametroSQL and ParametroInt. It then walks the rows of TablaGeneral in department
' order, printing a heading, a line per row and a subtotal for each department. It finishes with
' grand totals and fixed closing lines. The method only reads TablaGeneral, so the rows must
' already be in it when the report is printed.
Imports Traducs.Traducs

Partial Public Class SalesReports3


    Public Class DepartmentPlusReport
        Inherits ParameterListing
        ''' <summary>
        ''' Source rows for the report, as the loop reads them: Numerico5 is the department code
        ''' used for grouping, Numerico1 is the quantity, Numerico2 is the amount, and Numerico3 or
        ''' Cadena1 is the item column.
        ''' </summary>
        Private TablaGeneral As New DsInformes.GeneralDataTable

        Protected Overrides Sub ImprimirListado(v As CapaUtil.zClsListado.VarTrabajo, cntr As PrintSettings, ini As CapaUtil.zClsImpresionGeneral)
            Dim ventasRow As CapaDatosProcesos.DsInformes.GeneralRow

            Dim imp As String
            Dim unidades As String
            Dim importe As String

            ' Tcantidad and Ttotal add up every row of the report and are never reset.
            Dim Tcantidad As Decimal
            Dim Ttotal As Decimal

            ' TotalInter and ImpInter hold the current department's quantity and amount, and are
            ' zeroed each time a new department begins.
            Dim TotalInter As Decimal
            Dim ImpInter As Decimal

            Dim NumTerminal As Integer = 0
            Dim Numera As Boolean = False

            ' When HayQueNumerar is set, the header later gets a listing number that
            ' TerminalMaintenanceValidator returns for TerminalInicial.
            If ParametroSQL("HayQueNumerar") Then
                Numera = True
            End If

            ' The width comes from the printer's character width but is raised to at least 56, so
            ' the fixed-width columns below still fit; for example, a 40-character printer is
            ' treated as 56.
            v.Ancho = Convert.ToInt32(cntr.Impresora.Ancho_Caracteres)
            If v.Ancho < 56 Then v.Ancho = 56

            ' The separator line is exactly v.Ancho dashes wide.
            v.Ralla = New String("-"c, v.Ancho)

            'imprimir nombre de la emrpesa y direccion
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                ' The company name, address, town and tax id lines are written only when the
                ' company name parameter is not empty.
                imp = CapaUtil.zFormatStr.sString(CStr(Parametro("ParamNombreEmp")), v.Ancho, 2)
                ini.EscribirTexto(imp)
                imp = CapaUtil.zFormatStr.sString(CStr(Parametro("ParamDireccionEmp")), v.Ancho, 2)
                ini.EscribirTexto(imp)
                imp = CapaUtil.zFormatStr.sString(CStr(Parametro("ParamPoblacionEmp")), v.Ancho, 2)
                ini.EscribirTexto(imp)
                imp = CapaUtil.zFormatStr.sString(CStr(Parametro("ParamNifEmp")), v.Ancho, 2)
                ini.EscribirTexto(imp)
                ini.EscribirTexto(" ")
            End If

            ini.EscribirTexto(TituloListado)
            ini.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            ini.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            ini.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString())

            ' ParametroSQL is compared with quoted values 'T' and 'L', while Parametro is compared
            ' with bare G. Each match prints the initial and final terminal with their
            ' descriptions under its own pair of labels.
            If ParametroSQL("OpcionListar") = "'T'" Then
                ini.EscribirTexto(Traduc(5892) & CStr(Parametro("TerminalInicial")))
                ini.EscribirTexto(CStr(Parametro("DescTermIni")))
                ini.EscribirTexto(Traduc(5893) & CStr(Parametro("TerminalFinal")))
                ini.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                ini.EscribirTexto(Traduc(5894) & CStr(Parametro("TerminalInicial")))
                ini.EscribirTexto(CStr(Parametro("DescTermIni")))
                ini.EscribirTexto(Traduc(5895) & CStr(Parametro("TerminalFinal")))
                ini.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If
            If CStr(Parametro("OpcionListar")) = "G" Then
                ini.EscribirTexto(Traduc(13613) & CStr(Parametro("TerminalInicial")))
                ini.EscribirTexto(CStr(Parametro("DescTermIni")))
                ini.EscribirTexto(Traduc(13614) & CStr(Parametro("TerminalFinal")))
                ini.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If

            Dim auxFiltro As String = ""
            ' TipoSeleccion 1, 2 and 3 choose the filter text; any other value leaves auxFiltro
            ' empty, so a blank line is written.
            If ParametroSQL("ConFiltro") Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    auxFiltro = "Filtrado por : BARRA"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    auxFiltro = "Filtrado por:Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
                End If
                If ParametroInt("TipoSeleccion") = 3 Then
                    auxFiltro = "Filtrado por : SERVICIO A DOMICILIO"
                End If
                ini.EscribirTexto(auxFiltro)
            End If

            If MostrarHoraImpresion Then
                ini.EscribirTexto(Traduc(5896) & DateTime.Now.ToLongTimeString)
            End If
            'Fin cabecera impresión
            If Numera Then
                NumTerminal = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                ini.EscribirTexto(Traduc(5897) & NumTerminal)
            End If

            ' Each row line is ancho2 + 1 + 8 + 1 + 8 characters, so subtracting 18 makes it fill
            ' v.Ancho exactly; at width 56, ancho2 is 38.
            Dim ancho2 As Integer = v.Ancho - 18
            Dim sw As String
            Dim grupoImpreso As Decimal
            If CodigoODescripcion = 1 Then
                sw = Traduc(3428)
            Else
                sw = Traduc(5985)
            End If
            'Sacamos un subtitulo para esta impresion
            sw = sw.PadRight(ancho2, " "c)
            sw = sw.Substring(0, ancho2)

            ' All accumulators start at zero, and -1 marks that no department has been seen yet.
            grupoImpreso = -1
            TotalInter = 0
            ImpInter = 0
            Ttotal = 0
            Tcantidad = 0


            imp = ""
            ' The empty filter selects every row, and sorting by Numerico5 keeps each department's
            ' rows together. The change test below depends on this: unsorted rows would print the
            ' same department more than once.
            For Each ventasRow In TablaGeneral.Select("", "Numerico5")
                ' A grupoImpreso of -1 means no department header has been printed yet, so the
                ' first row prints one.
                If grupoImpreso = -1 Then
                    'imprime nombre de grupo 
                    ini.EscribirTexto(v.Ralla)
                    imp = CapaUtil.zFormatStr.sDecimal(ventasRow.Numerico5, 0, 0, True, False, 3, 0)

                    unidades = DepartmentLookup.ObtenerDescripcion(ventasRow.Numerico5, True)
                    importe = CapaUtil.zFormatStr.sString(unidades, 30, 0)
                    ini.EscribirTexto(imp & " " & unidades)
                    ini.EscribirTexto(sw & "    " & Traduc(3529) & "  " & Traduc(3370))
                    ini.EscribirTexto(v.Ralla)
                End If

                ' A new department closes the previous one by printing its subtotal, zeroing the
                ' department totals and printing the new heading. For rows in departments 1, 1, 2,
                ' the third row prints the subtotal of the first two, then heading 2.
                If grupoImpreso <> -1 And grupoImpreso <> ventasRow.Numerico5 Then
                    'imprime el total anterior 
                    ini.EscribirTexto(" ")
                    imp = CapaUtil.zFormatStr.sString(Traduc(5986), 20, 0)
                    unidades = CapaUtil.zFormatStr.sDecimal(TotalInter, 3, 3, True, False, 11, 1)
                    ini.EscribirTexto(imp & " " & unidades)

                    imp = CapaUtil.zFormatStr.sString(Traduc(5899), 20, 0)
                    importe = CapaUtil.zFormatStr.sDecimal(ImpInter, 6, 2, True, False, 11, 1)
                    ini.EscribirTexto(imp & " " & importe)
                    TotalInter = 0
                    ImpInter = 0
                    ini.EscribirTexto(v.Ralla)
                    imp = CapaUtil.zFormatStr.sDecimal(ventasRow.Numerico5, 0, 0, True, False, 3, 0)
                    unidades = DepartmentLookup.ObtenerDescripcion(ventasRow.Numerico5, True)
                    ini.EscribirTexto(imp & " " & unidades)
                    ini.EscribirTexto(sw & "    " & Traduc(3529) & "  " & Traduc(3370))
                    ini.EscribirTexto(v.Ralla)
                End If
                ' CodigoODescripcion 1 prints the numeric field Numerico3 and CodigoODescripcion 2 prints the text field
                ' Cadena1, each ancho2 wide.
                If CodigoODescripcion = 1 Then imp = CapaUtil.zFormatStr.sDecimal(ventasRow.Numerico3, 0, 0, True, False, ancho2, 0)
                If CodigoODescripcion = 2 Then imp = CapaUtil.zFormatStr.sString(ventasRow.Cadena1, ancho2, 0)
                ' Quantity and amount are each formatted to 8 characters, the same position where
                ' ancho2 sets the width of the item column.
                unidades = CapaUtil.zFormatStr.sDecimal(ventasRow.Numerico1, 3, 3, True, False, 8, 1)
                importe = CapaUtil.zFormatStr.sDecimal(ventasRow.Numerico2, 6, 2, True, False, 8, 1)
                ini.EscribirTexto(imp & " " & unidades & " " & importe)
                ' Each row is added to both the department totals and the grand totals.
                TotalInter = TotalInter + ventasRow.Numerico1
                ImpInter = ImpInter + ventasRow.Numerico2

                Tcantidad = Tcantidad + ventasRow.Numerico1
                Ttotal = Ttotal + ventasRow.Numerico2
                ' Remembering the department lets the next row detect a change.
                grupoImpreso = ventasRow.Numerico5
            Next
            ' The loop prints a subtotal only when the next department starts, so the last
            ' department's subtotal is printed here. With no rows, grupoImpreso stays -1 and this
            ' block is skipped.
            If grupoImpreso <> -1 Then
                'imprime el total anterior 
                ini.EscribirTexto(" ")

                imp = CapaUtil.zFormatStr.sString(Traduc(5986), 20, 0)
                unidades = CapaUtil.zFormatStr.sDecimal(TotalInter, 3, 3, True, False, 11, 1)
                ini.EscribirTexto(imp & " " & unidades)

                imp = CapaUtil.zFormatStr.sString(Traduc(5899), 20, 0)
                importe = CapaUtil.zFormatStr.sDecimal(ImpInter, 6, 2, True, False, 11, 1)
                ini.EscribirTexto(imp & " " & importe)

                ini.EscribirTexto(v.Ralla)
            End If

            ' Grand totals are printed even when there are no rows, in which case both are zero.
            imp = CapaUtil.zFormatStr.sString(Traduc(6051), 25, 0)
            unidades = CapaUtil.zFormatStr.sDecimal(Tcantidad, 3, 3, True, False, 11, 1)
            ini.EscribirTexto(imp & " " & unidades)
            imp = CapaUtil.zFormatStr.sString(Traduc(6188), 25, 0)
            importe = CapaUtil.zFormatStr.sDecimal(Ttotal, 6, 2, True, False, 11, 1)
            ini.EscribirTexto(imp & " " & importe)

            ini.EscribirTexto(v.Ralla)


            ini.EscribirTexto(" ")
            ' The closing lines are fixed translated texts; the third one has NombreImpuesto
            ' appended.
            imp = CapaUtil.zFormatStr.sString(Traduc(5987), v.Ancho, 2)
            ini.EscribirTexto(imp)
            imp = CapaUtil.zFormatStr.sString(Traduc(5988), v.Ancho, 2)
            ini.EscribirTexto(imp)

            imp = CapaUtil.zFormatStr.sString(Traduc(5989) & NombreImpuesto, v.Ancho, 2)
            ini.EscribirTexto(imp)

            ini.EscribirTexto(" ")
            imp = CapaUtil.zFormatStr.sString(Traduc(5900), v.Ancho, 2)
            ini.EscribirTexto(imp)

        End Sub

    End Class

End Class
