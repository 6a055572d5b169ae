' Two listing classes nested in SalesReports3 each write a plain-text sales summary, one line at a
' time, through the zClsImpresionGeneral writer they receive. Each overrides ImprimirListado and
' follows the same order. It sets the line width from the printer, then writes an optional company
' header, the title, the date, shift and terminal range, any filter, a column heading, one line
' per summary row sorted by Numerico3, the totals and a fixed footer. They share the inherited
' Parametro, ParametroSQL and ParametroInt values and the CodigoODescripcion, TituloListado,
' MostrarHoraImpresion and NombreImpuesto members. GeneralListing prints three value columns,
' while DeparPlusListing prints two.
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class SalesReports3

    Public Class GeneralListing
        Inherits ParameterListing
        ''' <summary>
        ''' Row source for the print loop, created with each listing instance and read sorted by
        ''' Numerico3.
        ''' </summary>
        Private ReportSummaryTable As New DsInformes.GeneralDataTable


        ''' <summary>
        ''' Builds the whole listing from parameters and ReportSummaryTable and writes it through
        ''' ET; Datos.Ancho and Datos.Ralla are set here and reused for every separator and centred
        ''' line.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal Datos As CapaUtil.zClsListado.VarTrabajo, ByVal Printer As PrintSettings, ByVal ET As zClsImpresionGeneral)
            Dim dr As DsInformes.GeneralRow
            Dim D1 As String
            Dim D2 As String
            Dim D3 As String
            Dim D4 As String
            Dim Numero As Integer = 0
            Dim HayQueNumerar As Boolean = False
            ' The parameter is used directly as a truth value, so the listing number is fetched
            ' and printed only when it evaluates to True.
            If ParametroSQL("HayQueNumerar") Then HayQueNumerar = True

            Datos.Ancho = Convert.ToInt32(Printer.Impresora.Ancho_Caracteres)
            ' The 56-character floor keeps the code column positive, since 27 characters are
            ' reserved for the value columns. For example, a printer reporting 40 characters is
            ' raised to 56, which leaves Anchod = 29.
            If Datos.Ancho < 56 Then Datos.Ancho = 56
            Datos.Ralla = New String("-"c, Datos.Ancho)

            ' The four company lines and the blank line after them are written only when a company
            ' name is given; the address, town and tax-id lines are centred even if they are
            ' empty.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                D1 = CapaUtil.zFormatStr.sString(Parametro("ParamNombreEmp"), Datos.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ET.EscribirTexto(D1)
                D1 = CapaUtil.zFormatStr.sString(Parametro("ParamDireccionEmp"), Datos.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ET.EscribirTexto(D1)
                D1 = CapaUtil.zFormatStr.sString(Parametro("ParamPoblacionEmp"), Datos.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ET.EscribirTexto(D1)
                D1 = CapaUtil.zFormatStr.sString(Parametro("ParamNifEmp"), Datos.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ET.EscribirTexto(D1)
                ET.EscribirTexto(" ")
            End If

            ET.EscribirTexto(TituloListado)

            ET.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            ET.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            ET.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString())

            ' Terminal options T and L are tested in their SQL-quoted form, while option G further
            ' down is tested on the plain parameter value; each block writes its own pair of range
            ' labels.
            If ParametroSQL("OpcionListar") = "'T'" Then
                ET.EscribirTexto(Traduc(5892) & Parametro("TerminalInicial"))
                ET.EscribirTexto(Parametro("DescTermIni"))
                ET.EscribirTexto(Traduc(5893) & Parametro("TerminalFinal"))
                ET.EscribirTexto(Parametro("DescTermFin"))
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                ET.EscribirTexto(Traduc(5894) & Parametro("TerminalInicial"))
                ET.EscribirTexto(Parametro("DescTermIni"))
                ET.EscribirTexto(Traduc(5895) & Parametro("TerminalFinal"))
                ET.EscribirTexto(Parametro("DescTermFin"))
            End If

            If CStr(Parametro("OpcionListar")) = "G" Then
                ET.EscribirTexto(Traduc(13613) & Parametro("TerminalInicial"))
                ET.EscribirTexto(Parametro("DescTermIni"))
                ET.EscribirTexto(Traduc(13614) & Parametro("TerminalFinal"))
                ET.EscribirTexto(Parametro("DescTermFin"))
            End If

            Dim Filtrado As String = ""
            ' Once filtering is on, the filter line is always written, so a TipoSeleccion other
            ' than 1, 2 or 3 produces an empty line.
            If ParametroSQL("ConFiltro") Then
                If ParametroInt("TipoSeleccion") = 1 Then _
                    Filtrado = "Filtrado por : BARRA"
                If ParametroInt("TipoSeleccion") = 2 Then _
                    Filtrado = "Filtrado por:Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
                If ParametroInt("TipoSeleccion") = 3 Then _
                    Filtrado = "Filtrado por : SERVICIO A DOMICILIO"
                ET.EscribirTexto(Filtrado)
            End If

            If MostrarHoraImpresion Then ET.EscribirTexto(Traduc(5896) & DateTime.Now.ToLongTimeString)
            If HayQueNumerar Then
                ' The listing number is requested only for the initial terminal, converted to
                ' Decimal.
                Numero = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                ET.EscribirTexto(Traduc(5897) & CType(Numero, String))
            End If
            ET.EscribirTexto(Datos.Ralla)
            ' A data line is Anchod + three separating spaces + three 8-wide values, so Anchod +
            ' 27 equals the full width; a width of 80 gives Anchod = 53.
            Dim Anchod As Integer = Datos.Ancho - 27
            Dim Cabecera1 As String
            If CodigoODescripcion = 1 Then
                Cabecera1 = Traduc(3428).ToUpper
            Else
                Cabecera1 = Traduc(5985).ToUpper
            End If
            Cabecera1 = Cabecera1.PadRight(Anchod, " "c)
            ' Padding first and then cutting makes the heading exactly Anchod long, whether the
            ' translated text is shorter or longer.
            Cabecera1 = Cabecera1.Substring(0, Anchod)
            ET.EscribirTexto(Cabecera1 _
                 & "    " & Traduc(3529).ToUpper _
                 & "    " & Traduc(5857).ToUpper _
                 & "    " & Traduc(5993))
            ET.EscribirTexto(Datos.Ralla)

            D1 = ""
            Dim ud As Decimal
            Dim imp As Decimal
            Dim par As Decimal
            ' The empty filter selects every row, and the sort string orders them ascending by
            ' Numerico3; each DataRow is cast to GeneralRow by the For Each.
            For Each dr In ReportSummaryTable.Select("", "Numerico3")
                ' D1 is cleared only once, before the loop, so a CodigoODescripcion other than 1
                ' or 2 leaves D1 holding the previous row's text.
                If CodigoODescripcion = 1 Then
                    D1 = zFormatStr.sDecimal(dr.Numerico3, zFormatStr.TipoDecimales.Basico, 0, True, False, Anchod, zFormatStr.TipoAlineado.Derecha)
                End If
                If CodigoODescripcion = 2 Then
                    D1 = zFormatStr.sString(dr.Cadena1, Anchod, zFormatStr.TipoAlineado.Derecha)
                End If
                ' Numerico1 is shown with 3 decimals, while Numerico2 and Numerico4 are shown with
                ' 2.
                D2 = zFormatStr.sDecimal(dr.Numerico1, zFormatStr.TipoDecimales.Basico, 3, True, False, 8, zFormatStr.TipoAlineado.Izquierda)
                D3 = zFormatStr.sDecimal(dr.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Izquierda)
                D4 = zFormatStr.sDecimal(dr.Numerico4, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Izquierda)
                ET.EscribirTexto(D1 & " " & D2 & " " & D3 & " " & D4)
                ' The running totals start at the Decimal default of zero, so an empty table still
                ' prints three totals of 0.
                ud += dr.Numerico1
                imp += dr.Numerico2
                par += dr.Numerico4
            Next
            ET.EscribirTexto(Datos.Ralla)
            ' Total labels are right-aligned in 20 characters and their values take 11,
            ' independent of the column layout above.
            D1 = zFormatStr.sString(Traduc(5986), 20, zFormatStr.TipoAlineado.Derecha)
            D2 = zFormatStr.sDecimal(ud, zFormatStr.TipoDecimales.Basico, 3, True, False, 11, zFormatStr.TipoAlineado.Izquierda)
            ET.EscribirTexto(D1 & " " & D2)
            D1 = zFormatStr.sString(Traduc(5994), 20, zFormatStr.TipoAlineado.Derecha)
            D2 = zFormatStr.sDecimal(imp, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Izquierda)
            ET.EscribirTexto(D1 & " " & D2)
            D1 = zFormatStr.sString(Traduc(5995), 20, zFormatStr.TipoAlineado.Derecha)
            D2 = zFormatStr.sDecimal(par, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Izquierda)
            ET.EscribirTexto(D1 & " " & D2)
            ET.EscribirTexto(Datos.Ralla)

            ET.EscribirTexto(" ")

            D1 = zFormatStr.sString(Traduc(5987), Datos.Ancho, zFormatStr.TipoAlineado.Centro)
            ET.EscribirTexto(D1)
            D1 = zFormatStr.sString(Traduc(5988), Datos.Ancho, zFormatStr.TipoAlineado.Centro)
            ET.EscribirTexto(D1)
            ' The third footer line appends NombreImpuesto to its translated text.
            D1 = zFormatStr.sString(Traduc(5989) & NombreImpuesto, Datos.Ancho, zFormatStr.TipoAlineado.Centro)
            ET.EscribirTexto(D1)
            ET.EscribirTexto(" ")
            D1 = zFormatStr.sString(Traduc(5900), Datos.Ancho, zFormatStr.TipoAlineado.Centro)
            ET.EscribirTexto(D1)

        End Sub

    End Class

    ''' <summary>
    ''' Same report layout as GeneralListing, but it reads SummaryRows and prints a quantity column
    ''' and an amount column with two totals.
    ''' </summary>
    Public Class DeparPlusListing
        Inherits ListingReportBase

        ''' <summary>
        ''' Writes the header, the row lines and the totals for SummaryRows, fixing Datos.Ancho and
        ''' Datos.Ralla first, just as GeneralListing does.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal Datos As CapaUtil.zClsListado.VarTrabajo, ByVal Printer As PrintSettings, ByVal ET As zClsImpresionGeneral)
            Dim dr As DsInformes.DeparPlusRow
            Dim D1 As String
            Dim D2 As String
            Dim D3 As String
            Dim Numero As Integer = 0
            Dim HayQueNumerar As Boolean = False
            If ParametroSQL("HayQueNumerar") Then HayQueNumerar = True

            Datos.Ancho = Convert.ToInt32(Printer.Impresora.Ancho_Caracteres)
            ' The same 56-character floor applies here; 23 characters are reserved, so the
            ' narrowest code column is 33.
            If Datos.Ancho < 56 Then Datos.Ancho = 56
            Datos.Ralla = New String("-"c, Datos.Ancho)

            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                D1 = CapaUtil.zFormatStr.sString(Parametro("ParamNombreEmp"), Datos.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ET.EscribirTexto(D1)
                D1 = CapaUtil.zFormatStr.sString(Parametro("ParamDireccionEmp"), Datos.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ET.EscribirTexto(D1)
                D1 = CapaUtil.zFormatStr.sString(Parametro("ParamPoblacionEmp"), Datos.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ET.EscribirTexto(D1)
                D1 = CapaUtil.zFormatStr.sString(Parametro("ParamNifEmp"), Datos.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ET.EscribirTexto(D1)
                ET.EscribirTexto(" ")
            End If

            ET.EscribirTexto(TituloListado)

            ET.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            ET.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            ET.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString())

            If ParametroSQL("OpcionListar") = "'T'" Then
                ET.EscribirTexto(Traduc(5892) & Parametro("TerminalInicial"))
                ET.EscribirTexto(Parametro("DescTermIni"))
                ET.EscribirTexto(Traduc(5893) & Parametro("TerminalFinal"))
                ET.EscribirTexto(Parametro("DescTermFin"))
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                ET.EscribirTexto(Traduc(5894) & Parametro("TerminalInicial"))
                ET.EscribirTexto(Parametro("DescTermIni"))
                ET.EscribirTexto(Traduc(5895) & Parametro("TerminalFinal"))
                ET.EscribirTexto(Parametro("DescTermFin"))
            End If

            ' Only the G option compares the unquoted parameter; T and L above use the SQL-quoted
            ' form.
            If CStr(Parametro("OpcionListar")) = "G" Then
                ET.EscribirTexto(Traduc(13613) & Parametro("TerminalInicial"))
                ET.EscribirTexto(Parametro("DescTermIni"))
                ET.EscribirTexto(Traduc(13614) & Parametro("TerminalFinal"))
                ET.EscribirTexto(Parametro("DescTermFin"))
            End If

            Dim Filtrado As String = ""
            ' When filtering is on, a TipoSeleccion outside 1 to 3 still writes an empty filter
            ' line.
            If ParametroSQL("ConFiltro") Then
                If ParametroInt("TipoSeleccion") = 1 Then _
                    Filtrado = "Filtrado por : BARRA"
                If ParametroInt("TipoSeleccion") = 2 Then _
                    Filtrado = "Filtrado por:Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
                If ParametroInt("TipoSeleccion") = 3 Then _
                    Filtrado = "Filtrado por : SERVICIO A DOMICILIO"
                ET.EscribirTexto(Filtrado)
            End If

            If MostrarHoraImpresion Then ET.EscribirTexto(Traduc(5896) & DateTime.Now.ToLongTimeString)

            If HayQueNumerar Then
                Numero = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                ET.EscribirTexto(Traduc(5897) & CType(Numero, String))
            End If
            ET.EscribirTexto(Datos.Ralla)


            ' A data line is Anchod + space + a 10-wide quantity + space + an 11-wide amount, so
            ' Anchod + 23 equals the full width; a width of 80 gives Anchod = 57.
            Dim Anchod As Integer = Datos.Ancho - 23
            Dim Cabecera1 As String
            If CodigoODescripcion = 1 Then
                ' Unlike GeneralListing, the heading texts here are not converted to upper case.
                Cabecera1 = Traduc(3428)
            Else
                Cabecera1 = Traduc(5985)
            End If
            Cabecera1 = Cabecera1.PadRight(Anchod, " "c)
            ' Padding and then cutting fixes the heading at exactly Anchod characters before the
            ' two value labels are appended.
            Cabecera1 = Cabecera1.Substring(0, Anchod)
            ET.EscribirTexto(Cabecera1 _
                & "      " & Traduc(3529) _
                 & "     " & Traduc(3370))


            ET.EscribirTexto(Datos.Ralla)
            Dim ud As Decimal
            Dim imp As Decimal
            ' Every row of SummaryRows is printed, ascending by Numerico3, and each is cast to
            ' DeparPlusRow.
            For Each dr In SummaryRows.Select("", "Numerico3")
                ' Cleared on every row, so a CodigoODescripcion other than 1 or 2 leaves the code
                ' column empty instead of repeating the previous row.
                D1 = ""
                If CodigoODescripcion = 1 Then
                    D1 = zFormatStr.sDecimal(dr.Numerico3, zFormatStr.TipoDecimales.Basico, 0, True, False, Anchod, zFormatStr.TipoAlineado.Derecha)
                End If
                If CodigoODescripcion = 2 Then
                    D1 = zFormatStr.sString(dr.Cadena1, Anchod, zFormatStr.TipoAlineado.Derecha)
                End If
                ' The quantity keeps 3 decimals in 10 characters, and the amount keeps 2 decimals
                ' in 11.
                D2 = zFormatStr.sDecimal(dr.Numerico1, zFormatStr.TipoDecimales.Basico, 3, True, False, 10, zFormatStr.TipoAlineado.Izquierda)
                D3 = zFormatStr.sDecimal(dr.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Izquierda)
                ET.EscribirTexto(D1 & " " & D2 & " " & D3)
                ' Both totals start at zero and only grow inside the loop, so an empty row set
                ' prints zeros.
                ud += dr.Numerico1
                imp += dr.Numerico2
            Next
            ET.EscribirTexto(Datos.Ralla)
            ' The quantity total reuses GeneralListing's label, while the amount total uses its
            ' own label text.
            D1 = zFormatStr.sString(Traduc(5986), 20, zFormatStr.TipoAlineado.Derecha)
            D2 = zFormatStr.sDecimal(ud, zFormatStr.TipoDecimales.Basico, 3, True, False, 11, zFormatStr.TipoAlineado.Izquierda)
            ET.EscribirTexto(D1 & " " & D2)
            D1 = zFormatStr.sString(Traduc(5899), 20, zFormatStr.TipoAlineado.Derecha)
            D2 = zFormatStr.sDecimal(imp, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Izquierda)
            ET.EscribirTexto(D1 & " " & D2)
            ET.EscribirTexto(Datos.Ralla)

            ET.EscribirTexto(" ")

            D1 = zFormatStr.sString(Traduc(5987), Datos.Ancho, zFormatStr.TipoAlineado.Centro)
            ET.EscribirTexto(D1)
            D1 = zFormatStr.sString(Traduc(5988), Datos.Ancho, zFormatStr.TipoAlineado.Centro)
            ET.EscribirTexto(D1)
            ' The third footer line ends with NombreImpuesto, followed by a blank line and a
            ' closing centred line.
            D1 = zFormatStr.sString(Traduc(5989) & NombreImpuesto, Datos.Ancho, zFormatStr.TipoAlineado.Centro)
            ET.EscribirTexto(D1)

            ET.EscribirTexto(" ")

            D1 = zFormatStr.sString(Traduc(5900), Datos.Ancho, zFormatStr.TipoAlineado.Centro)
            ET.EscribirTexto(D1)

        End Sub

    End Class

End Class
