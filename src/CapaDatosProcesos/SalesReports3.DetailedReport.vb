' Prints the per-family billing listing as text lines on the supplied printer object. It writes a
' centred company header, the filter values and a two-line column heading. Each row of
' TablaFamilias then becomes a pair of lines followed by a blank line. The rows are sorted by
' Numerico7 and then Cadena1 before printing, and the layout relies on DatosImpresion.Ancho being
' clamped to at least 56 characters. There is no totals section; the listing ends with a separator
' and a centred closing text.
Imports CapaUtil

Partial Public Class SalesReports3

#Region "Funciones - Facturacion por familia"

    Public Class DetailedReport
        Inherits ParameterListing
        ''' <summary>
        ''' Holds the family rows that are printed. It is read only through Select in
        ''' ImprimirListado, which needs the Numerico1 to Numerico8 and Cadena1 to Cadena3 columns
        ''' used there.
        ''' </summary>
        Private TablaFamilias As New DsInformes.GeneralDataTable

        ''' <summary>
        ''' The header part matches the cash-control listing step for step. Only the column heading
        ''' and the row loop differ, so a change to the shared header has to be repeated in each
        ''' report.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(DatosImpresion As VarTrabajo, Configuracion As PrintSettings, Impresora As zClsImpresionGeneral)

            Dim HayQueNumerar As Boolean = False
            ' The value is read at the start but only used after the filter lines, to decide
            ' whether the listing-number line is printed.
            If CBool(ParametroSQL("HayQueNumerar")) = True Then
                HayQueNumerar = True
            End If


            Dim TextoDatoEnImpresora As String

            Dim NombreFamiliaFormateado As String
            Dim UnidadesVendidasFormateado As String

            ' Imprime los datos de la empresa en la cabecera
            DatosImpresion.Ancho = Convert.ToInt32(Configuracion.Impresora.Ancho_Caracteres)
            ' The minimum of 56 characters keeps the separator and the centred lines at least that
            ' long.
            If DatosImpresion.Ancho < 56 Then
                DatosImpresion.Ancho = 56
            End If

            DatosImpresion.Ralla = New String("-"c, DatosImpresion.Ancho)

            ' The company header block prints only when a company name is present.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then

                TextoDatoEnImpresora = zFormatStr.sString(Parametro("ParamNombreEmp"), DatosImpresion.Ancho, zFormatStr.TipoAlineado.Centro)
                Impresora.EscribirTexto(TextoDatoEnImpresora)

                TextoDatoEnImpresora = zFormatStr.sString(Parametro("ParamDireccionEmp"), DatosImpresion.Ancho, zFormatStr.TipoAlineado.Centro)
                Impresora.EscribirTexto(TextoDatoEnImpresora)

                TextoDatoEnImpresora = zFormatStr.sString(Parametro("ParamPoblacionEmp"), DatosImpresion.Ancho, zFormatStr.TipoAlineado.Centro)
                Impresora.EscribirTexto(TextoDatoEnImpresora)

                TextoDatoEnImpresora = zFormatStr.sString(Parametro("ParamNifEmp"), DatosImpresion.Ancho, zFormatStr.TipoAlineado.Centro)
                Impresora.EscribirTexto(TextoDatoEnImpresora)

                Impresora.EscribirTexto(" ")

            End If

            Impresora.EscribirTexto(TituloListado)

            Impresora.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            Impresora.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))

            Impresora.EscribirTexto(Traducs.Traducs.Traduc(5891) & Parametro("Turno").ToString)

            ' The terminal-range lines depend on which option value matches. The SQL-form
            ' parameter is compared with its surrounding quotes, while "G" is compared against the
            ' plain parameter.
            If ParametroSQL("OpcionListar") = "'T'" Then
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(5892) & CStr(Parametro("TerminalInicial")))
                Impresora.EscribirTexto(Parametro("DescTermIni"))
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(5893) & CStr(Parametro("TerminalFinal")))
                Impresora.EscribirTexto(Parametro("DescTermFin"))
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(5894) & CStr(Parametro("TerminalInicial")))
                Impresora.EscribirTexto(Parametro("DescTermIni"))
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(5895) & CStr(Parametro("TerminalFinal")))
                Impresora.EscribirTexto(Parametro("DescTermFin"))
            End If

            If CStr(Parametro("OpcionListar")) = "G" Then
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(13613) & CStr(Parametro("TerminalInicial")))
                Impresora.EscribirTexto(Parametro("DescTermIni"))
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(13614) & CStr(Parametro("TerminalFinal")))
                Impresora.EscribirTexto(Parametro("DescTermFin"))
            End If

            If MostrarHoraImpresion Then
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(5896) & Date.Now.ToLongTimeString)
            End If

            Dim NumeroTerminal As Integer = 0

            ' The listing number is looked up from the initial terminal, converted to Decimal, and
            ' is only requested when numbering is enabled.
            If HayQueNumerar = True Then
                NumeroTerminal = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(5897) & NumeroTerminal)
            End If

            Impresora.EscribirTexto(DatosImpresion.Ralla)


            ' The first heading label is padded to 18 characters so that the following labels
            ' start after the 18-character family-name column of the data rows. A longer
            ' translation is not cut, and pushes the rest of the heading to the right.
            Dim Lin As String = Traducs.Traducs.Traduc(407)
            Lin = Lin.PadRight(18, " "c)

            Impresora.EscribirTexto(Lin & " " & Traducs.Traducs.Traduc(3529) & " " & Traducs.Traducs.Traduc(14616) & " " & Traducs.Traducs.Traduc(13643) & " " & Traducs.Traducs.Traduc(4500) & " " & Traducs.Traducs.Traduc(3980) & " " & Traducs.Traducs.Traduc(14617))
            Impresora.EscribirTexto(Traducs.Traducs.Traduc(14618) & "      " & Traducs.Traducs.Traduc(14619) & " " & Traducs.Traducs.Traduc(14620))
            Impresora.EscribirTexto(DatosImpresion.Ralla)

            ' An empty filter keeps every row; the sort string orders them by Numerico7 first and
            ' then Cadena1 as a tie-breaker.
            Dim drs As DataRow() = TablaFamilias.Select("", "Numerico7,Cadena1")

            Dim Encabezado As DsInformes.GeneralRow

            ' Each DataRow is assigned to a GeneralRow variable, which relies on Select returning
            ' typed rows of GeneralDataTable. A row of another type would fail the cast here.
            For Each Encabezado In drs

                ' The first line of each pair is 18 + 5 + 6 + 5 + 3 + 4 + 3 = 44 characters of
                ' fields plus 6 separating spaces, 50 in all, which fits inside the 56-character
                ' minimum.
                NombreFamiliaFormateado = zFormatStr.sString(Encabezado.Cadena2,
                                                                  18,
                                                                  zFormatStr.TipoAlineado.Izquierda)

                ' The variable is reused here for Numerico8 and again below for Numerico4, so its
                ' name does not describe both uses.
                UnidadesVendidasFormateado = zFormatStr.sDecimal(Encabezado.Numerico8,
                                                            zFormatStr.TipoDecimales.Basico,
                                                            2,
                                                            True,
                                                            False,
                                                            5,
                                                            zFormatStr.TipoAlineado.Derecha)

                Dim ImporteFamiliaFormateado = zFormatStr.sDecimal(Encabezado.Numerico5,
                                                                   zFormatStr.TipoDecimales.Basico,
                                                                   2,
                                                                   True,
                                                                   False,
                                                                   6,
                                                                   zFormatStr.TipoAlineado.Derecha)

                Dim ImportePorcentFormateado = zFormatStr.sDecimal(Encabezado.Numerico6,
                                                                   zFormatStr.TipoDecimales.Basico,
                                                                   2,
                                                                   True,
                                                                   False,
                                                                   5,
                                                                   zFormatStr.TipoAlineado.Derecha)

                ' VAT, adjustments and Numerico3 print with no decimals, unlike
                ' the rounded two-decimal columns.
                Dim TipoIvaFormateado = zFormatStr.sDecimal(Encabezado.Numerico2,
                                                            zFormatStr.TipoDecimales.Basico,
                                                            0,
                                                            True,
                                                            False,
                                                            3,
                                                            zFormatStr.TipoAlineado.Derecha)
                Dim AjustesFormateado = zFormatStr.sDecimal(Encabezado.Numerico1,
                                                            zFormatStr.TipoDecimales.Basico,
                                                            0,
                                                            True,
                                                            False,
                                                            4,
                                                            zFormatStr.TipoAlineado.Derecha)
                Dim ManoFormateado = zFormatStr.sDecimal(Encabezado.Numerico3,
                                                            zFormatStr.TipoDecimales.Basico,
                                                            0,
                                                            True,
                                                            False,
                                                            3,
                                                            zFormatStr.TipoAlineado.Derecha)

                Impresora.EscribirTexto(NombreFamiliaFormateado & " " & UnidadesVendidasFormateado & " " & ImporteFamiliaFormateado & " " & ImportePorcentFormateado & " " & TipoIvaFormateado & " " & AjustesFormateado & " " & ManoFormateado)

                ' The second line of each pair reuses the two name variables for Cadena1 and
                ' Numerico4. It is 18 + 1 + 7 + 1 + 28 = 55 characters wide.
                NombreFamiliaFormateado = zFormatStr.sString(Encabezado.Cadena1,
                                                                  18,
                                                                  zFormatStr.TipoAlineado.Izquierda)

                UnidadesVendidasFormateado = zFormatStr.sDecimal(Encabezado.Numerico4,
                                                            zFormatStr.TipoDecimales.Basico,
                                                            2,
                                                            True,
                                                            False,
                                                            7,
                                                            zFormatStr.TipoAlineado.Derecha)

                Dim EncabezadoTexto = zFormatStr.sString(Encabezado.Cadena3,
                                                                  28,
                                                                  zFormatStr.TipoAlineado.Izquierda)

                Impresora.EscribirTexto(NombreFamiliaFormateado & " " & UnidadesVendidasFormateado & " " & EncabezadoTexto)
                ' The empty line separates one family's pair of lines from the next.
                Impresora.EscribirTexto("")
            Next

            Impresora.EscribirTexto(DatosImpresion.Ralla)

            ' The closing text is centred over the full clamped width, after the final separator.
            NombreFamiliaFormateado = zFormatStr.sString(Traducs.Traducs.Traduc(5900),
                                                             DatosImpresion.Ancho,
                                                             zFormatStr.TipoAlineado.Centro)

            Impresora.EscribirTexto(NombreFamiliaFormateado)
        End Sub
    End Class

#End Region

End Class
