' Prints a department sales listing as plain text lines: a header with company data, date range,
' shift, terminal range and optional filter, then the rows of TablaGeneral grouped by Numerico5
' with a subtotal per group, and finally grand totals and centred footer lines. The one override,
' ImprimirListado, reads its settings through Parametro, ParametroSQL and ParametroInt, formats
' values with sString and sDecimal, and sends each line to impresion. Group breaks depend on the
' row sort order: iGrupoProd holds the previous row's group, so a change in Numerico5 closes the
' running subtotals before the next group's header is printed.
Imports CapaUtil
Imports CapaUtil.zClsListado
Imports CapaUtil.zFormatStr
Imports CapaUtil.zFormatCur

Imports CapaDatos
Imports CapaDatosProcesos.DsInformes
Imports Traducs.Traducs

Partial Public Class SalesReports3
    Public Class DepartmentPlusReport4
        Inherits ParameterListing
        ''' <summary>
        ''' ImprimirListado only reads this table. With no rows, the listing holds just the header,
        ''' zero grand totals and the footer.
        ''' </summary>
        Private TablaGeneral As New DsInformes.GeneralDataTable

        Protected Overrides Sub ImprimirListado(ByVal vt As VarTrabajo, ByVal config As PrintSettings, ByVal impresion As zClsImpresionGeneral)

            Dim moRow As DsInformes.GeneralRow
            Dim sString1, sString2, sString3 As String

            Dim iNumeraTickets As Integer = 0

            Dim bNumerarTickets As Boolean = False
            If ParametroSQL("HayQueNumerar") = True Then bNumerarTickets = True

            ' vt.Ancho is set at no less than 56 characters. For example, a 40-column printer
            ' still gets 56, so the dashed rule is 56 dashes and the product column is 38 wide.
            vt.Ancho = config.Impresora.Ancho_Caracteres
            If vt.Ancho < 56 Then vt.Ancho = 56
            vt.Ralla = New String("-"c, vt.Ancho)
            ' The company block appears only when the company name is non-empty. Once it does, the
            ' address, town and tax-id lines are printed even if they are blank.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                sString1 = sString(CStr(Parametro("ParamNombreEmp")), vt.Ancho, TipoAlineado.Centro)
                impresion.EscribirTexto(sString1)
                sString1 = sString(CStr(Parametro("ParamDireccionEmp")), vt.Ancho, TipoAlineado.Centro)
                impresion.EscribirTexto(sString1)
                sString1 = sString(CStr(Parametro("ParamPoblacionEmp")), vt.Ancho, TipoAlineado.Centro)
                impresion.EscribirTexto(sString1)
                sString1 = sString(CStr(Parametro("ParamNifEmp")), vt.Ancho, TipoAlineado.Centro)
                impresion.EscribirTexto(sString1)
                impresion.EscribirTexto(" ")
            End If

            impresion.EscribirTexto(DirectCast(Me, zClsListado).TituloListado)
            impresion.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            impresion.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            impresion.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)

            ' ParametroSQL returns the value in quoted SQL form, so it is compared with "'T'" and
            ' "'L'". The "G" case below reads the raw Parametro value instead.
            If ParametroSQL("OpcionListar") = "'T'" Then
                impresion.EscribirTexto(Traduc(5892) & CStr(Parametro("TerminalInicial")))
                impresion.EscribirTexto(CStr(Parametro("DescTermIni")))
                impresion.EscribirTexto(Traduc(5893) & CStr(Parametro("TerminalFinal")))
                impresion.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                impresion.EscribirTexto(Traduc(5894) & CStr(Parametro("TerminalInicial")))
                impresion.EscribirTexto(CStr(Parametro("DescTermIni")))
                impresion.EscribirTexto(Traduc(5895) & CStr(Parametro("TerminalFinal")))
                impresion.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If

            If CStr(Parametro("OpcionListar")) = "G" Then
                impresion.EscribirTexto(Traduc(13613) & CStr(Parametro("TerminalInicial")))
                impresion.EscribirTexto(CStr(Parametro("DescTermIni")))
                impresion.EscribirTexto(Traduc(13614) & CStr(Parametro("TerminalFinal")))
                impresion.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If

            Dim sFiltrado As String = ""
            ' When the filter flag is on but TipoSeleccion is not 1, 2 or 3, sFiltrado stays ""
            ' and a blank line is printed.
            If ParametroSQL("ConFiltro") = True Then
                If ParametroInt("TipoSeleccion") = 1 Then sFiltrado = "Filtrado por : BARRA"

                If ParametroInt("TipoSeleccion") = 2 Then
                    sFiltrado = "Filtrado por:" &
                                "Salón Inicial " & ParametroSQL("FiltroSalonInicial") &
                                " Salón Final " & ParametroSQL("FiltroSalonFinal")
                End If

                If ParametroInt("TipoSeleccion") = 3 Then sFiltrado = "Filtrado por : SERVICIO A DOMICILIO"
                impresion.EscribirTexto(sFiltrado)

            End If

            If Me.MostrarHoraImpresion Then
                impresion.EscribirTexto(Traduc(5896) & System.DateTime.Now.ToLongTimeString)
            End If

            If bNumerarTickets Then
                ' The listing number is taken for the starting terminal only.
                iNumeraTickets = TerminalMaintenanceValidator.ObtenerNumeroListado(Parametro("TerminalInicial"))
                impresion.EscribirTexto(Traduc(5897) & CStr(iNumeraTickets))
            End If

            ' The width left after two 8-character numeric columns and their two separating spaces
            ' is 18 less than the page. With Ancho 56 this is 38, and each detail line is
            ' 38+1+8+1+8 = 56 characters.
            Dim iAnchoCantidad As Integer = vt.Ancho - 18

            Dim sTextoProducto As String
            If Me.CodigoODescripcion = 1 Then
                sTextoProducto = Traduc(3428)
            Else
                sTextoProducto = Traduc(5985)
            End If
            ' Padding and then cutting gives a caption of exactly iAnchoCantidad characters, so a
            ' longer translated caption is truncated rather than pushing the column headings
            ' right.
            sTextoProducto = sTextoProducto.PadRight(iAnchoCantidad, " "c)
            sTextoProducto = sTextoProducto.Substring(0, iAnchoCantidad)

            Dim dTotalCantidadGrupoProd As Decimal = 0
            Dim dTotalImporteGrupoProd As Decimal = 0
            ' -1 means no row has been printed yet. It is Decimal so it compares directly with
            ' Numerico5.
            Dim iGrupoProd As Decimal = -1

            Dim iTotalCantidad As Decimal = 0
            Dim iTotalImporte As Decimal = 0

            Dim sStringA As String
            sString1 = ""

            ' An empty filter selects every row. Sorting by Numerico5 first keeps each group's
            ' rows together, which the break test relies on. Within a group, rows run from the
            ' largest Numerico1 down.
            For Each moRow In TablaGeneral.Select("", "Numerico5,Numerico1 DESC")

                ' Only the first row reaches this branch, since iGrupoProd is set from the row at
                ' the end of each pass. It opens the first group without printing any subtotal.
                If iGrupoProd = -1 Then
                    impresion.EscribirTexto(vt.Ralla)
                    sString1 = sDecimal(moRow.Numerico5, TipoDecimales.Basico, 0, True, False, 3, TipoAlineado.Izquierda)
                    sString2 = DepartmentLookup.ObtenerDescripcion(moRow.Numerico5, True)
                    sString3 = sString(sString2, 30, TipoAlineado.Izquierda)
                    impresion.EscribirTexto(sString1 & " " & sString2)
                    impresion.EscribirTexto(sTextoProducto & "    " & Traduc(3529) & "  " &
                                     Traduc(3370))
                    impresion.EscribirTexto(vt.Ralla)
                End If

                ' A group break prints the finished group's subtotals, resets them, and then
                ' prints the new group's header. For groups 2, 2, 5, the third row finds 2 ≠ 5, so
                ' group 2's sums are printed before the header for 5.
                If iGrupoProd <> -1 And iGrupoProd <> moRow.Numerico5 Then

                    impresion.EscribirTexto(" ")

                    sStringA = sString(Traduc(5986), 20, TipoAlineado.Izquierda)
                    sString2 = sDecimal(dTotalCantidadGrupoProd, TipoDecimales.Basico, 3, True, False, 11, TipoAlineado.Derecha)
                    impresion.EscribirTexto(sStringA & " " & sString2)
                    sStringA = sString(Traduc(5899), 20, TipoAlineado.Izquierda)
                    sString2 = sDecimal(dTotalImporteGrupoProd, TipoDecimales.Basico, 2, True, False, 11, TipoAlineado.Derecha)
                    impresion.EscribirTexto(sStringA & " " & sString2)
                    dTotalCantidadGrupoProd = 0
                    dTotalImporteGrupoProd = 0

                    impresion.EscribirTexto(vt.Ralla)
                    sString1 = sDecimal(moRow.Numerico5, TipoDecimales.Basico, 0, True, False, 3, TipoAlineado.Izquierda)
                    sString2 = DepartmentLookup.ObtenerDescripcion(moRow.Numerico5, True)
                    impresion.EscribirTexto(sString1 & " " & sString2)
                    impresion.EscribirTexto(sTextoProducto & "    " & Traduc(3529) & "  " &
                                     Traduc(3370))
                    impresion.EscribirTexto(vt.Ralla)

                End If

                ' Mode 1 prints the numeric code from Numerico3. Mode 2 prints the text in
                ' Cadena1, cut or padded to the column width.
                If Me.CodigoODescripcion = 1 Then sString1 = sDecimal(moRow.Numerico3, TipoDecimales.Basico, 0, True, False, iAnchoCantidad, TipoAlineado.Izquierda)
                If Me.CodigoODescripcion = 2 Then sString1 = sString(moRow.Cadena1, iAnchoCantidad, TipoAlineado.Izquierda)

                ' Quantity is shown with 3 decimals and amount with 2, each right-aligned in 8
                ' characters to match the width reserved above.
                sString2 = sDecimal(moRow.Numerico1, TipoDecimales.Basico, 3, True, False, 8, TipoAlineado.Derecha)
                sString3 = sDecimal(moRow.Numerico2, TipoDecimales.Basico, 2, True, False, 8, TipoAlineado.Derecha)

                impresion.EscribirTexto(sString1 & " " & sString2 & " " & sString3)

                ' Grand totals build up across all groups and are never reset. The group totals
                ' below are reset at each break.
                iTotalCantidad += moRow.Numerico1
                iTotalImporte += moRow.Numerico2

                dTotalCantidadGrupoProd += moRow.Numerico1
                dTotalImporteGrupoProd += moRow.Numerico2

                ' The group is recorded only after the row has been printed and added, so the next
                ' row compares against it.
                iGrupoProd = moRow.Numerico5

            Next

            ' The loop prints a group's subtotal only when the next group starts, so the last
            ' group is closed here. This is skipped when the table had no rows.
            If iGrupoProd <> -1 Then

                impresion.EscribirTexto(" ")

                sStringA = sString(Traduc(5986), 20, TipoAlineado.Izquierda)
                sString2 = sDecimal(dTotalCantidadGrupoProd, TipoDecimales.Basico, 3, True, False, 11, TipoAlineado.Derecha)
                impresion.EscribirTexto(sStringA & " " & sString2)
                sStringA = sString(Traduc(5899), 20, TipoAlineado.Izquierda)
                sString2 = sDecimal(dTotalImporteGrupoProd, TipoDecimales.Basico, 2, True, False, 11, TipoAlineado.Derecha)
                impresion.EscribirTexto(sStringA & " " & sString2)

                impresion.EscribirTexto(vt.Ralla)

            End If

            ' Grand-total labels are padded to 25 characters, while group labels use 20, so the
            ' two kinds of total do not line up in the same column.
            sStringA = sString(Traduc(6051), 25, TipoAlineado.Izquierda)
            sString2 = sDecimal(iTotalCantidad, TipoDecimales.Basico, 3, True, False, 11, TipoAlineado.Derecha)
            impresion.EscribirTexto(sStringA & " " & sString2)
            sStringA = sString(Traduc(6188), 25, TipoAlineado.Izquierda)
            sString2 = sDecimal(iTotalImporte, TipoDecimales.Basico, 2, True, False, 11, TipoAlineado.Derecha)
            impresion.EscribirTexto(sStringA & " " & sString2)
            impresion.EscribirTexto(vt.Ralla)

            impresion.EscribirTexto(" ")
            ' The closing lines are centred over the full page width. The third one ends with the
            ' name of the tax in use.
            sString1 = sString(Traduc(5987), vt.Ancho, TipoAlineado.Centro)
            impresion.EscribirTexto(sString1)
            sString1 = sString(Traduc(5988), vt.Ancho, TipoAlineado.Centro)
            impresion.EscribirTexto(sString1)
            sString1 = sString(Traduc(5989) & Me.NombreImpuesto, vt.Ancho, TipoAlineado.Centro)
            impresion.EscribirTexto(sString1)

            impresion.EscribirTexto(" ")
            sString1 = sString(Traduc(5900), vt.Ancho, TipoAlineado.Centro)
            impresion.EscribirTexto(sString1)

        End Sub

    End Class

End Class
