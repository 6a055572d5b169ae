' Prints a plain-text commission listing: a header built from the report parameters, then the rows
' of GeneralRows grouped on two levels with unit and amount totals for each inner group, and a
' closing footer. ImprimirListado does all the work in one pass. The rows are sorted by Numerico2,
' Numerico1 and Fecha so that each outer group (Numerico2, named by Cadena1) and each inner group
' (Numerico1) arrives in one block, and the control-break logic depends on that order. Local
' running totals and the previous row's group keys carry state from one row to the next.
#Region " Imports "

Imports CapaUtil
Imports CapaUtil.zClsListado
Imports Traducs.Traducs
#End Region

Partial Public Class SalesReports3
    Public Class CommissionDataReport
        Inherits ParameterListing
        ''' <summary>
        ''' Source rows for the listing. Numerico2 and Numerico1 are the outer and inner group keys
        ''' and Cadena1 is the outer group name. Fecha is the line date, and Numerico3 and Numerico4
        ''' are summed into the units and euros totals.
        ''' </summary>
        Private GeneralRows As New DsInformes.GeneralDataTable

        ''' <summary>
        ''' Writes the listing line by line through Report.EscribirTexto. VarTrabajo.Ancho and Ralla
        ''' are set first because every centred header and separator below uses them.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal VarTrabajo As zClsListado.VarTrabajo, ByVal infImp As PrintSettings, ByVal Report As zClsImpresionGeneral)

            Dim sCadAux1 As String, sCadAux2 As String, sCadAux3 As String

            Dim oFila As DsInformes.GeneralRow

            Dim DialAct As Integer = 0

            Dim HayQueNumerar As Boolean = False

            ' When this SQL parameter is true, a listing number is looked up and printed at the
            ' end of the header.
            If CBool(ParametroSQL("HayQueNumerar")) = True Then
                HayQueNumerar = True
            End If


            VarTrabajo.Ancho = Convert.ToInt32(infImp.Impresora.Ancho_Caracteres)
            ' The width is never below 56 characters. For example, a printer reporting 40
            ' characters still gets 56-character centring and a 56-dash separator.
            If VarTrabajo.Ancho < 56 Then
                VarTrabajo.Ancho = 56
            End If
            VarTrabajo.Ralla = New String("-"c, VarTrabajo.Ancho)

            ' The company block prints only when a company name was passed. The address, town and
            ' tax-id lines are skipped along with it.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                sCadAux1 = zFormatStr.sString(Parametro("ParamNombreEmp"), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                Report.EscribirTexto(sCadAux1)
                sCadAux1 = zFormatStr.sString(Parametro("ParamDireccionEmp"), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                Report.EscribirTexto(sCadAux1)
                sCadAux1 = zFormatStr.sString(Parametro("ParamPoblacionEmp"), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                Report.EscribirTexto(sCadAux1)
                sCadAux1 = zFormatStr.sString(Parametro("ParamNifEmp"), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                Report.EscribirTexto(sCadAux1)
                Report.EscribirTexto(" ")
            End If

            Report.EscribirTexto(TituloListado)
            Report.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            Report.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))

            Report.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString())

            ' OpcionListar picks which pair of labels introduces the initial and final terminal
            ' range: "T", "L" or "G". Any other value prints no range.
            If CStr(Parametro("OpcionListar")) = "T" Then
                Report.EscribirTexto(Traduc(5892) & CType(Parametro("TerminalInicial"), String))
                Report.EscribirTexto(Parametro("DescTermIni"))
                Report.EscribirTexto(Traduc(5893) & CType(Parametro("TerminalFinal"), String))
                Report.EscribirTexto(Parametro("DescTermFin"))
            End If
            If CStr(Parametro("OpcionListar")) = "L" Then
                Report.EscribirTexto(Traduc(5894) & CType(Parametro("TerminalInicial"), String))
                Report.EscribirTexto(Parametro("DescTermIni"))
                Report.EscribirTexto(Traduc(5895) & CType(Parametro("TerminalFinal"), String))
                Report.EscribirTexto(Parametro("DescTermFin"))
            End If

            If CStr(Parametro("OpcionListar")) = "G" Then
                Report.EscribirTexto(Traduc(13613) & CType(Parametro("TerminalInicial"), String))
                Report.EscribirTexto(Parametro("DescTermIni"))
                Report.EscribirTexto(Traduc(13614) & CType(Parametro("TerminalFinal"), String))
                Report.EscribirTexto(Parametro("DescTermFin"))
            End If

            Dim Filtrado As String = ""

            ' The filter line prints only when ConFiltro is set. TipoSeleccion 1, 2 or 3 picks its
            ' text, and any other value still writes Filtrado as an empty string.
            If ParametroSQL("ConFiltro") Then

                If ParametroInt("TipoSeleccion") = 1 Then
                    Filtrado = "Filtrado por : BARRA"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    Filtrado = "Filtrado por:Salón Inicial " & CStr(ParametroSQL("FiltroSalonInicial")) & " Salón Final " & CStr(ParametroSQL("FiltroSalonFinal"))
                End If
                If ParametroInt("TipoSeleccion") = 3 Then
                    Filtrado = "Filtrado por : SERVICIO A DOMICILIO"
                End If

                Report.EscribirTexto(Filtrado)

            End If
            If MostrarHoraImpresion Then
                Report.EscribirTexto(Traduc(5896) & DateTime.Now.ToLongTimeString)
            End If

            If HayQueNumerar Then

                ' The listing number is looked up from the initial terminal only.
                DialAct = TerminalMaintenanceValidator.ObtenerNumeroListado(Parametro("TerminalInicial"))

                Report.EscribirTexto(Traduc(5897) & CStr(DialAct))

            End If

            ' Running totals for the current inner group. They are reset each time they are
            ' printed.
            Dim LineaTotalEuros As Decimal
            Dim LineaTotalUnidades As Decimal

            ' These hold the previous row's Numerico2 and Numerico1. Zero means no row has been
            ' processed yet, which is what triggers the first header.
            Dim FilaAnteriorEncab As Decimal
            Dim FilaActualEncab As Decimal

            LineaTotalEuros = 0 : LineaTotalUnidades = 0

            FilaAnteriorEncab = 0 : FilaActualEncab = 0

            ' Example: with rows (N2=1,N1=10), (1,10), (1,11), (2,20), row 1 prints both headers
            ' and row 2 prints nothing extra. Row 3 closes inner group 10 with the totals of rows
            ' 1–2. Row 4 closes group 11, prints a new outer and inner header, and the final block
            ' totals row 4.
            For Each oFila In GeneralRows.Select("", "Numerico2,Numerico1,Fecha")

                ' On the first row only, this prints the outer header with the group name, then
                ' the inner header with its number and column titles.
                If FilaAnteriorEncab = 0 Then
                    'Ponemos una cabecera con el Grupo
                    Report.EscribirTexto(VarTrabajo.Ralla)
                    sCadAux2 = zFormatStr.sString(oFila.Cadena1, 30, zFormatStr.TipoAlineado.Izquierda)
                    Report.EscribirTexto(sCadAux2)
                    Report.EscribirTexto(VarTrabajo.Ralla)

                    sCadAux2 = zFormatStr.sDecimal(oFila.Numerico1, zFormatStr.TipoDecimales.Basico, 0, True, False, 6, zFormatStr.TipoAlineado.Derecha)
                    Report.EscribirTexto(Traduc(4270) & sCadAux2)
                    Report.EscribirTexto(Traduc(3369).ToUpper & "           " & Traduc(3370).ToUpper & "     " & Traduc(6592))
                    Report.EscribirTexto(VarTrabajo.Ralla)
                End If

                'Cambio de Familia, Ponemos encabezado y lo PRIMERO Imprimimos totales del grupo anterior
                If FilaActualEncab > 0 And FilaActualEncab <> oFila.Numerico1 Then
                    ' This handles an inner-group break within the same outer group. When the
                    ' outer group also changed, this block is skipped and the next block prints
                    ' the totals and both headers, so one break never prints totals twice.
                    If (FilaAnteriorEncab <> 0) And (FilaAnteriorEncab = oFila.Numerico2) Then

                        Report.EscribirTexto(VarTrabajo.Ralla)
                        sCadAux1 = zFormatStr.sString(Traduc(5899), 20, zFormatStr.TipoAlineado.Izquierda)
                        sCadAux2 = zFormatStr.sDecimal(LineaTotalUnidades, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                        Report.EscribirTexto(sCadAux1 & " " & sCadAux2)

                        sCadAux1 = zFormatStr.sString(Traduc(6593), 20, zFormatStr.TipoAlineado.Izquierda)
                        sCadAux2 = zFormatStr.sDecimal(LineaTotalEuros, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                        Report.EscribirTexto(sCadAux1 & " " & sCadAux2)
                        Report.EscribirTexto(VarTrabajo.Ralla)

                        LineaTotalEuros = 0 : LineaTotalUnidades = 0

                        'Ponemos una cabecera con el Grupo
                        sCadAux2 = zFormatStr.sDecimal(oFila.Numerico1, zFormatStr.TipoDecimales.Basico, 0, True, False, 6, zFormatStr.TipoAlineado.Derecha)
                        Report.EscribirTexto(Traduc(4270) & sCadAux2)
                        Report.EscribirTexto(Traduc(3369).ToUpper & "           " & Traduc(3370).ToUpper & "     " & Traduc(6592))
                        Report.EscribirTexto(VarTrabajo.Ralla)

                        LineaTotalUnidades = 0
                        LineaTotalEuros = 0

                    End If
                End If

                ' On an outer-group break, this closes the previous inner group's totals, leaves
                ' two blank lines, and then prints the new outer header followed by its inner
                ' header.
                If (FilaAnteriorEncab <> 0) And (FilaAnteriorEncab <> oFila.Numerico2) Then

                    Report.EscribirTexto(VarTrabajo.Ralla)

                    sCadAux1 = zFormatStr.sString(Traduc(5899), 20, zFormatStr.TipoAlineado.Izquierda)
                    sCadAux2 = zFormatStr.sDecimal(LineaTotalUnidades, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                    Report.EscribirTexto(sCadAux1 & " " & sCadAux2)

                    sCadAux1 = zFormatStr.sString(Traduc(6593), 20, zFormatStr.TipoAlineado.Izquierda)
                    sCadAux2 = zFormatStr.sDecimal(LineaTotalEuros, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                    Report.EscribirTexto(sCadAux1 & " " & sCadAux2)
                    Report.EscribirTexto(VarTrabajo.Ralla)

                    LineaTotalEuros = 0
                    LineaTotalUnidades = 0

                    'Ponemos una cabecera con el Grupo
                    Report.EscribirTexto(" ")
                    Report.EscribirTexto(" ")
                    Report.EscribirTexto(VarTrabajo.Ralla)
                    sCadAux2 = zFormatStr.sString(oFila.Cadena1, 30, zFormatStr.TipoAlineado.Izquierda)
                    Report.EscribirTexto(sCadAux2)
                    Report.EscribirTexto(VarTrabajo.Ralla)

                    sCadAux2 = zFormatStr.sDecimal(oFila.Numerico1, zFormatStr.TipoDecimales.Basico, 0, True, False, 6, zFormatStr.TipoAlineado.Derecha)
                    Report.EscribirTexto(Traduc(4270) & sCadAux2)
                    Report.EscribirTexto(Traduc(3369).ToUpper & "           " & Traduc(3370).ToUpper & "     " & Traduc(6592))
                    Report.EscribirTexto(VarTrabajo.Ralla)

                    LineaTotalUnidades = 0
                    LineaTotalEuros = 0
                End If

                ' Each detail line holds the date, units and amount. The row's keys are remembered
                ' and its values added only after printing, so totals printed at a break never
                ' include the row that caused it.
                sCadAux1 = zFormatStr.sFecha(oFila.Fecha, zFormatStr.TipoFecha.SoloFecha, Nothing, 10, zFormatStr.TipoAlineado.Izquierda)
                sCadAux2 = zFormatStr.sDecimal(oFila.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                sCadAux3 = zFormatStr.sDecimal(oFila.Numerico4, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)

                Report.EscribirTexto(sCadAux1 & " " & sCadAux2 & " " & sCadAux3)

                FilaAnteriorEncab = oFila.Numerico2
                FilaActualEncab = oFila.Numerico1

                LineaTotalUnidades = LineaTotalUnidades + oFila.Numerico3
                LineaTotalEuros = LineaTotalEuros + oFila.Numerico4

            Next

            ' Final totals print only if a row with a non-zero Numerico2 was processed. With no
            ' rows, only the closing separator and footer appear. The amount label here uses a
            ' different text key from the in-loop subtotals.
            If FilaAnteriorEncab > 0 Then
                Report.EscribirTexto(VarTrabajo.Ralla)

                sCadAux1 = zFormatStr.sString(Traduc(5899), 20, zFormatStr.TipoAlineado.Izquierda)
                sCadAux2 = zFormatStr.sDecimal(LineaTotalUnidades, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                Report.EscribirTexto(sCadAux1 & " " & sCadAux2)

                sCadAux1 = zFormatStr.sString(Traduc(6587), 20, zFormatStr.TipoAlineado.Izquierda)
                sCadAux2 = zFormatStr.sDecimal(LineaTotalEuros, zFormatStr.TipoDecimales.Basico, 2, True, False, 12, zFormatStr.TipoAlineado.Derecha)
                Report.EscribirTexto(sCadAux1 & " " & sCadAux2)

                LineaTotalEuros = 0 : LineaTotalUnidades = 0
            End If

            Report.EscribirTexto(VarTrabajo.Ralla)
            Report.EscribirTexto(" ")
            ' The closing footer text is centred over the full listing width.
            sCadAux1 = zFormatStr.sString(Traduc(5900), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
            Report.EscribirTexto(sCadAux1)

        End Sub

    End Class
End Class
