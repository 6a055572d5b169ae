' Prints a fixed-width text report from the rows held in DtGeneral. It overrides
' ParameterListing's ImprimirListado and writes every line through ImpresionGeneral.EscribirTexto
' in a fixed order. The order is an optional company block, the title, the date range and shift,
' and the terminal range for the chosen OpcionListar. An optional print time and listing number
' follow, then a column header and one line per row. It ends with three totals and centred footer
' lines. All widths derive from VarTrabajo.Ancho, which the method sets before printing anything.
Imports CapaUtil
Imports CapaUtil.zFormatStr
Imports CapaUtil.zClsListado
Imports CapaDatosProcesos.DsInformes
Imports Traducs.Traducs

Partial Public Class SalesReports3

    Public Class ConsumptionsReport : Inherits ParameterListing
        ''' <summary>
        ''' Source rows for the printed lines. Each row supplies Numerico2 to Numerico5 and Cadena2;
        ''' an empty table still prints headers, zero totals and footers.
        ''' </summary>
        Private DtGeneral As New DsInformes.GeneralDataTable

        ''' <summary>
        ''' Every layout value below depends on VarTrabajo.Ancho, so it is set first, before any
        ''' text is written.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal VarTrabajo As VarTrabajo, ByVal InformesConfig As PrintSettings, ByVal ImpresionGeneral As zClsImpresionGeneral)

            Dim DrGeneral As GeneralRow
            Dim Carac, Cadena, Cadena2, Cadena3 As String
            Dim Ctd As Integer = 0
            Dim HayQueNumerar As Boolean = False

            ' The flag turns on only when ParametroSQL("HayQueNumerar") converts to True;
            ' otherwise no listing number is fetched or printed.
            If ParametroSQL("HayQueNumerar") Then HayQueNumerar = True

            VarTrabajo.Ancho = InformesConfig.Impresora.Ancho_Caracteres
            ' Width is clamped to at least 56 columns so RaLin (Ancho − 27) is never below 29 and
            ' the fixed numeric columns fit; Ralla is then a dash rule of exactly that width.
            If VarTrabajo.Ancho < 56 Then VarTrabajo.Ancho = 56
            VarTrabajo.Ralla = New String("-"c, VarTrabajo.Ancho)

            ' The four centred company lines and a blank line are printed only when a company name
            ' is given.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                Carac = sString(Parametro("ParamNombreEmp"), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                ImpresionGeneral.EscribirTexto(Carac)
                Carac = sString(Parametro("ParamDireccionEmp"), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                ImpresionGeneral.EscribirTexto(Carac)
                Carac = sString(Parametro("ParamPoblacionEmp"), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                ImpresionGeneral.EscribirTexto(Carac)
                Carac = sString(Parametro("ParamNifEmp"), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                ImpresionGeneral.EscribirTexto(Carac)
                ImpresionGeneral.EscribirTexto(" ")
            End If

            ImpresionGeneral.EscribirTexto(TituloListado)
            ImpresionGeneral.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            ImpresionGeneral.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            ImpresionGeneral.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)

            ' The 'T' and 'L' checks compare ParametroSQL in its quoted literal form, while the
            ' 'G' check reads the raw Parametro value unquoted; each branch prints start and end
            ' terminal with their descriptions under its own labels.
            If ParametroSQL("OpcionListar") = "'T'" Then
                ImpresionGeneral.EscribirTexto(Traduc(5892) & CStr(Parametro("TerminalInicial")))
                ImpresionGeneral.EscribirTexto(Parametro("DescTermIni"))
                ImpresionGeneral.EscribirTexto(Traduc(5893) & CStr(Parametro("TerminalFinal")))
                ImpresionGeneral.EscribirTexto(Parametro("DescTermFin"))
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                ImpresionGeneral.EscribirTexto(Traduc(5894) & CStr(Parametro("TerminalInicial")))
                ImpresionGeneral.EscribirTexto(Parametro("DescTermIni"))
                ImpresionGeneral.EscribirTexto(Traduc(5895) & CStr(Parametro("TerminalFinal")))
                ImpresionGeneral.EscribirTexto(Parametro("DescTermFin"))
            End If
            If CStr(Parametro("OpcionListar")) = "G" Then
                ImpresionGeneral.EscribirTexto(Traduc(13613) & CStr(Parametro("TerminalInicial")))
                ImpresionGeneral.EscribirTexto(Parametro("DescTermIni"))
                ImpresionGeneral.EscribirTexto(Traduc(13614) & CStr(Parametro("TerminalFinal")))
                ImpresionGeneral.EscribirTexto(Parametro("DescTermFin"))
            End If

            If MostrarHoraImpresion Then
                ImpresionGeneral.EscribirTexto(Traduc(5896) & Date.Now.ToLongTimeString)
            End If

            If HayQueNumerar Then
                ' The listing number is taken from the start terminal alone.
                Ctd = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                ImpresionGeneral.EscribirTexto(Traduc(5897) & CStr(Ctd))
            End If

            ' Líneas
            Dim RaLin As Integer
            RaLin = VarTrabajo.Ancho - 27

            If CodigoODescripcion = 1 Then
                Cadena = Traduc(3428).ToUpper
            Else
                Cadena = Traduc(5985).ToUpper
            End If
            ' PadRight before Substring guarantees the title is at least RaLin long so Substring
            ' cannot throw, and the cut makes it exactly RaLin wide, e.g. 29 characters at 56
            ' columns.
            Cadena = Cadena.PadRight(RaLin, " "c)
            Cadena = Cadena.Substring(0, RaLin)
            ImpresionGeneral.EscribirTexto(Cadena & "  " & Traduc(7118) & " " & Traduc(7112) & "  " & Traduc(7119))
            ImpresionGeneral.EscribirTexto(VarTrabajo.Ralla)
            ' Líneas
            Dim TotalUds As Decimal = 0
            Dim TotalBase As Decimal = 0
            Dim TotalBeneficio As Decimal = 0
            Cadena = ""
            ' An empty filter selects every row, sorted by Numerico1; since Cadena was reset to
            ' "", a CodigoODescripcion other than 1 or 2 prints an empty first column.
            For Each DrGeneral In DtGeneral.Select("", "Numerico1")
                ' Cadenas
                If CodigoODescripcion = 1 Then
                    Cadena = sDecimal(DrGeneral.Numerico5, zFormatStr.TipoDecimales.Basico, 0, True, False, RaLin, zFormatStr.TipoAlineado.Izquierda)
                End If
                If CodigoODescripcion = 2 Then
                    Cadena = sString(DrGeneral.Cadena2, RaLin, zFormatStr.TipoAlineado.Izquierda)
                End If
                ' Each line is RaLin + 1 + 7 + 1 + 9 + 1 + 8 = Ancho characters, e.g. 29 + 27 = 56
                ' at the minimum width, so the columns end exactly at the rule's edge.
                Cadena2 = sDecimal(DrGeneral.Numerico2, zFormatStr.TipoDecimales.Basico, 3, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                Cadena3 = sDecimal(DrGeneral.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                Dim Cadena4 = sDecimal(DrGeneral.Numerico4, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                ImpresionGeneral.EscribirTexto(Cadena & " " & Cadena2 & " " & Cadena3 & " " & Cadena4)
                ' Totals add the unrounded row values, so the last printed decimal can differ from
                ' the sum of the printed lines.
                TotalUds += DrGeneral.Numerico2
                TotalBase += DrGeneral.Numerico3
                TotalBeneficio += DrGeneral.Numerico4
            Next
            ImpresionGeneral.EscribirTexto(VarTrabajo.Ralla)
            ' Each total line is a 20-character label, a space and an 11-character figure, 32
            ' characters, which fits the minimum width of 56.
            Cadena = sString(Traduc(5986), 20, zFormatStr.TipoAlineado.Izquierda)
            Cadena2 = sDecimal(TotalUds, zFormatStr.TipoDecimales.Basico, 3, True, False, 11, zFormatStr.TipoAlineado.Derecha)
            ImpresionGeneral.EscribirTexto(Cadena & " " & Cadena2)
            Cadena = sString(Traduc(5994), 20, zFormatStr.TipoAlineado.Izquierda)
            Cadena2 = sDecimal(TotalBase, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
            ImpresionGeneral.EscribirTexto(Cadena & " " & Cadena2)
            Cadena = sString(Traduc(7120), 20, zFormatStr.TipoAlineado.Izquierda)
            Cadena2 = sDecimal(TotalBeneficio, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
            ImpresionGeneral.EscribirTexto(Cadena & " " & Cadena2)
            ImpresionGeneral.EscribirTexto(VarTrabajo.Ralla)
            ImpresionGeneral.EscribirTexto(" ")
            Cadena = sString(Traduc(5987), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
            ImpresionGeneral.EscribirTexto(Cadena)
            Cadena = sString(Traduc(5988), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
            ImpresionGeneral.EscribirTexto(Cadena)
            ' NombreImpuesto is appended to this footer text before centring.
            Cadena = sString(Traduc(5989) & NombreImpuesto, VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
            ImpresionGeneral.EscribirTexto(Cadena)

            ImpresionGeneral.EscribirTexto(" ")
            Cadena = sString(Traduc(5900), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
            ImpresionGeneral.EscribirTexto(Cadena)

        End Sub


    End Class
End Class
