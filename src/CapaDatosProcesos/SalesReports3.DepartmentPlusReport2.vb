' Prints a grouped listing of quantities and amounts as text lines through oPDE. ImprimirListado
' first writes a header: company data, title, dates, shift, terminal range, an optional sales
' filter, the print time and a listing number. It then walks ReportDataTable sorted by Numerico5
' and prints one line per row, with group headings described through DepartmentLookup. A change of
' Numerico5 prints the previous group's subtotal and a new heading. Group sums reset at each
' change, while grand totals run over all rows and are printed at the end, before fixed centered
' footer lines.
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class SalesReports3


    Partial Public Class DepartmentPlusReport2

        Inherits ParameterListing
        ''' <summary>
        ''' Source rows for the printout: Numerico5 is the group key, Numerico1 the quantity,
        ''' Numerico2 the amount, and Numerico3 or Cadena1 the item column.
        ''' </summary>
        Private ReportDataTable As New DsInformes.GeneralDataTable

        Protected Overrides Sub ImprimirListado(ByVal VT As zClsListado.VarTrabajo, ByVal oConfImpresion As PrintSettings, ByVal oPDE As zClsImpresionGeneral)

            ' Imprimimos la cabecera del listado:
            Dim sCadena As String
            Dim vNumAFactura As Integer = 0
            Dim bNumerado As Boolean = False

            ' bNumerado decides whether a listing number is fetched and printed after the header.
            If CBool(ParametroSQL("HayQueNumerar")) Then bNumerado = True

            VT.Ancho = CInt(oConfImpresion.Impresora.Ancho_Caracteres)
            ' Widths below 56 are raised to 56, so the item column n = Ancho - 18 is never
            ' narrower than 38 characters.
            If VT.Ancho < 56 Then VT.Ancho = 56
            VT.Ralla = New String("-"c, VT.Ancho)

            ' The four centered company lines and a blank line are printed only when a company
            ' name is set; address, town or tax id alone do not trigger them.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                sCadena = zFormatStr.sString(CStr(Parametro("ParamNombreEmp")), VT.Ancho, zFormatStr.TipoAlineado.Centro)
                oPDE.EscribirTexto(sCadena)

                sCadena = zFormatStr.sString(CStr(Parametro("ParamDireccionEmp")), VT.Ancho, zFormatStr.TipoAlineado.Centro)
                oPDE.EscribirTexto(sCadena)

                sCadena = zFormatStr.sString(CStr(Parametro("ParamPoblacionEmp")), VT.Ancho, zFormatStr.TipoAlineado.Centro)
                oPDE.EscribirTexto(sCadena)

                sCadena = zFormatStr.sString(CStr(Parametro("ParamNifEmp")), VT.Ancho, zFormatStr.TipoAlineado.Centro)
                oPDE.EscribirTexto(sCadena)
                oPDE.EscribirTexto(" ")
            End If

            oPDE.EscribirTexto(Me.TituloListado)

            oPDE.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            oPDE.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            oPDE.EscribirTexto(Traduc(5891) & (Parametro("Turno")).ToString)

            ' The 'T', 'L' and 'G' options print the same initial and final terminal parameters
            ' under different translated labels; 'G' is tested on the unquoted Parametro value.
            If ParametroSQL("OpcionListar") = "'T'" Then
                oPDE.EscribirTexto(Traduc(5892) & CStr((Parametro("TerminalInicial"))))
                oPDE.EscribirTexto(CStr(Parametro("DescTermIni")))
                oPDE.EscribirTexto(Traduc(5893) & CStr(Parametro("TerminalFinal")))
                oPDE.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                oPDE.EscribirTexto(Traduc(5894) & CStr(Parametro("TerminalInicial")))
                oPDE.EscribirTexto(CStr(Parametro("DescTermIni")))
                oPDE.EscribirTexto(Traduc(5895) & CStr(Parametro("TerminalFinal")))
                oPDE.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If
            If CStr(Parametro("OpcionListar")) = "G" Then
                oPDE.EscribirTexto(Traduc(13613) & CStr(Parametro("TerminalInicial")))
                oPDE.EscribirTexto(CStr((Parametro("DescTermIni"))))
                oPDE.EscribirTexto(Traduc(13614) & CStr((Parametro("TerminalFinal"))))
                oPDE.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If

            Dim sFiltroVentas As String = ""
            ' When ConFiltro is set, TipoSeleccion 1, 2 or 3 chooses the description; any other
            ' value prints an empty line.
            If CBool(ParametroSQL("ConFiltro")) Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    sFiltroVentas = "Filtrado por : BARRA"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    sFiltroVentas = "Filtrado por:Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
                End If
                If ParametroInt("TipoSeleccion") = 3 Then
                    sFiltroVentas = "Filtrado por : SERVICIO A DOMICILIO"
                End If
                oPDE.EscribirTexto(sFiltroVentas)
            End If

            If MostrarHoraImpresion Then oPDE.EscribirTexto(Traduc(5896) & DateTime.Now.ToLongTimeString)

            ' hay que imprimir los rangos de albaranes
            If bNumerado Then
                ' The listing number is looked up for the initial terminal only.
                vNumAFactura = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                oPDE.EscribirTexto(Traduc(5897) & CStr(vNumAFactura))

            End If

            ' Each detail line is n item characters, a space, 8 quantity characters, a space and 8
            ' amount characters; with Ancho 56, n is 38 and 38+1+8+1+8 = 56.
            Dim n As Integer = VT.Ancho - 18

            Dim sDesPlu As String
            If CodigoODescripcion = (3) Then
                sDesPlu = Traduc(3428)
            Else
                sDesPlu = Traduc(5985)
            End If

            ' Padding and then cutting make the column heading exactly n wide, whatever the length
            ' of the translated text.
            sDesPlu = sDesPlu.PadRight(n, " "c)
            sDesPlu = sDesPlu.Substring(0, n)

            ' nGrupo holds the previous row's group key; it has no meaning before the first row,
            ' which is why the break test also checks bPrimero.
            Dim nGrupo As Decimal
            Dim bPrimero As Boolean = True
            Dim nImporte As Decimal = 0
            Dim nUnidades As Decimal = 0
            Dim nTotUnidadesX As Decimal = 0
            Dim nTotImporteX As Decimal = 0

            sCadena = ""
            Dim oDr As DsInformes.GeneralRow


            ' ordenamos por Grupo
            For Each oDr In ReportDataTable.Select("", "Numerico5")

                ' The first row opens a group header.
                If bPrimero Then
                    oPDE.EscribirTexto(VT.Ralla)
                    sCadena = CapaUtil.zFormatStr.sDecimal(CDec(oDr.Numerico5), zFormatStr.TipoDecimales.Basico, 0, True, False, 3, zFormatStr.TipoAlineado.Izquierda)
                    Dim sDes As String = DepartmentLookup.ObtenerDescripcion(oDr.Numerico5, True)
                    Dim sDesc As String = CapaUtil.zFormatStr.sString(sDes, 30, zFormatStr.TipoAlineado.Izquierda)
                    oPDE.EscribirTexto(sCadena & " " & sDes)
                    oPDE.EscribirTexto(sDesPlu & "    " & Traduc(3529) & "  " & Traduc(3370))
                    oPDE.EscribirTexto(VT.Ralla)
                End If

                ' Control break: rows with groups 1, 1, 2 print heading 1 and two lines, then at
                ' the third row the group-1 subtotal, a reset, heading 2 and its line; group 2's
                ' subtotal follows the loop.
                If Not bPrimero And nGrupo <> oDr.Numerico5 Then
                    oPDE.EscribirTexto(" ")
                    sCadena = CapaUtil.zFormatStr.sString(Traduc(5986), 20, zFormatStr.TipoAlineado.Izquierda)
                    Dim sTotUnid As String = CapaUtil.zFormatStr.sDecimal(nUnidades, zFormatStr.TipoDecimales.Basico, 3, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                    oPDE.EscribirTexto(sCadena & " " & sTotUnid)

                    sCadena = CapaUtil.zFormatStr.sString(Traduc(5899), 20, zFormatStr.TipoAlineado.Izquierda)
                    Dim sTotImporte As String = CapaUtil.zFormatStr.sDecimal(nImporte, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                    oPDE.EscribirTexto(sCadena & " " & sTotImporte)


                    ' The sums are cleared after the subtotal is printed and before the new
                    ' group's first row is added below.
                    nUnidades = 0
                    nImporte = 0

                    oPDE.EscribirTexto(VT.Ralla)

                    sCadena = CapaUtil.zFormatStr.sDecimal(CDec(oDr.Numerico5), zFormatStr.TipoDecimales.Basico, 0, True, False, 3, zFormatStr.TipoAlineado.Izquierda)
                    Dim sDes As String = DepartmentLookup.ObtenerDescripcion(oDr.Numerico5, True)
                    Dim sDesc As String = CapaUtil.zFormatStr.sString(sDes, 30, zFormatStr.TipoAlineado.Izquierda)
                    oPDE.EscribirTexto(sCadena & " " & sDes)

                    oPDE.EscribirTexto(sDesPlu & "    " & Traduc(3529) & "  " & Traduc(3370))
                    oPDE.EscribirTexto(VT.Ralla)
                End If

                ' CodigoODescripcion 3 prints Numerico3 as a whole number and 2 prints the Cadena1
                ' text, each fitted to the n-character column.
                If CodigoODescripcion = (3) Then
                    sCadena = CapaUtil.zFormatStr.sDecimal(CDec(oDr.Numerico3), zFormatStr.TipoDecimales.Basico, 0, True, False, n, zFormatStr.TipoAlineado.Izquierda)
                End If
                If CodigoODescripcion = 2 Then
                    sCadena = CapaUtil.zFormatStr.sString(CStr(oDr.Cadena1), n, zFormatStr.TipoAlineado.Izquierda)
                End If
                'visualizamos acumuladores
                Dim sCantidad As String = CapaUtil.zFormatStr.sDecimal(CDec(oDr.Numerico1), zFormatStr.TipoDecimales.Basico, 3, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                Dim sImporte As String = CapaUtil.zFormatStr.sDecimal(CDec(oDr.Numerico2), zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                oPDE.EscribirTexto(sCadena & " " & sCantidad & " " & sImporte)

                nUnidades = nUnidades + CDec(oDr.Numerico1)
                nImporte = nImporte + CDec(oDr.Numerico2)

                ' Grand totals are never reset, so they equal the sum of all printed group
                ' subtotals.
                nTotUnidadesX = nTotUnidadesX + CDec(oDr.Numerico1)
                nTotImporteX = nTotImporteX + CDec(oDr.Numerico2)


                ' The key is saved after printing so the next row is compared with this row's
                ' group.
                nGrupo = CDec(oDr.Numerico5)
                bPrimero = False

            Next

            ' The last group has no later change to trigger its subtotal, so it is printed here.
            ' It is skipped when there were no rows.
            If Not bPrimero Then
                oPDE.EscribirTexto(" ")
                sCadena = CapaUtil.zFormatStr.sString(Traduc(5986), 20, zFormatStr.TipoAlineado.Izquierda)
                Dim sTotUnid As String = CapaUtil.zFormatStr.sDecimal(nUnidades, zFormatStr.TipoDecimales.Basico, 3, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                oPDE.EscribirTexto(sCadena & " " & sTotUnid)

                sCadena = CapaUtil.zFormatStr.sString(Traduc(5899), 20, zFormatStr.TipoAlineado.Izquierda)
                Dim sTotImporte As String = CapaUtil.zFormatStr.sDecimal(nImporte, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                oPDE.EscribirTexto(sCadena & " " & sTotImporte)

                oPDE.EscribirTexto(VT.Ralla)
            End If

            ' Sacamos los totales
            sCadena = CapaUtil.zFormatStr.sString(Traduc(6051), 25, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            ' The grand totals print even when the table has no rows, showing zero.
            Dim sUnidades As String = CapaUtil.zFormatStr.sDecimal(nTotUnidadesX, CapaUtil.zFormatStr.TipoDecimales.Basico, 3, True, False, 11, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            oPDE.EscribirTexto(sCadena & " " & sUnidades)

            sCadena = CapaUtil.zFormatStr.sString(Traduc(6188), 25, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            Dim sImporteTotal As String = CapaUtil.zFormatStr.sDecimal(nTotImporteX, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 11, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            oPDE.EscribirTexto(sCadena & " " & sImporteTotal)

            oPDE.EscribirTexto(VT.Ralla)
            oPDE.EscribirTexto(" ")
            sCadena = CapaUtil.zFormatStr.sString(Traduc(5987), VT.Ancho, zFormatStr.TipoAlineado.Centro)
            oPDE.EscribirTexto(sCadena)

            sCadena = CapaUtil.zFormatStr.sString(Traduc(5988), VT.Ancho, zFormatStr.TipoAlineado.Centro)
            oPDE.EscribirTexto(sCadena)

            ' The tax name from NombreImpuesto is appended to the translated text before centering
            ' over the full width.
            sCadena = CapaUtil.zFormatStr.sString(Traduc(5989) & Me.NombreImpuesto, VT.Ancho, zFormatStr.TipoAlineado.Centro)
            oPDE.EscribirTexto(sCadena)
            oPDE.EscribirTexto(" ")
            sCadena = CapaUtil.zFormatStr.sString(Traduc(5900), VT.Ancho, zFormatStr.TipoAlineado.Centro)
            oPDE.EscribirTexto(sCadena)

        End Sub

    End Class


End Class
