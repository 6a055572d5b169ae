' Two nested report classes, both derived from ParameterListing. SalesReportDataLoader writes a
' fixed-width text listing to ImpGral: a company header, a summary of the parameters, a column
' heading, one line per row of vistaDeparPlus sorted by Numerico3, the totals of Numerico1 and
' Numerico2, and closing text. DailyTicketsReport builds a filter from the parameters: a terminal
' range, a local list or a group list, an optional shift, and an optional salon or home-delivery
' condition. It runs one grouped query that sums Total_Documento and counts tickets per terminal
' and date, then merges those rows into TablaGeneral keyed by date and by terminal, local or group
' code. The mode is chosen by the OpcionListar parameter, which is read through ParametroSQL and
' compared with quoted literals such as 'T'.
Option Strict Off
Option Explicit On
Imports CapaUtil.zFormatStr
Imports System.Windows.Forms.Form
Imports CapaDatos.DsDocumentos
Imports CapaUtil.zClsImpresionGeneral
Imports CapaUtil.zClsListado.TTipoSalida
Imports Traducs.Traducs

Public Class SalesReports3
    Partial Public Class SalesReportDataLoader
        Inherits ParameterListing

        ''' <summary>
        ''' Builds the page top to bottom through ImpGral.EscribirTexto, so the order of the calls
        ''' below is the printed order; every line is laid out against Trabajo.Ancho.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal Trabajo As CapaUtil.zClsListado.VarTrabajo, ByVal Config As PrintSettings, ByVal ImpGral As CapaUtil.zClsImpresionGeneral)
            Dim seg As CapaDatosProcesos.DsInformes.DeparPlusRow

            Dim Linea As String
            Dim a_Numerico1 As String
            Dim b_Numerico2 As String

            Dim NumTerminal As Integer = 0
            Dim HayQueNumerar As Boolean = False


            ' When HayQueNumerar is set, a listing number for the initial terminal is fetched and
            ' printed in the header.
            If CBool(ParametroSQL("HayQueNumerar")) = True Then
                HayQueNumerar = True
            End If

            Trabajo.Ancho = Convert.ToInt32(Config.Impresora.Ancho_Caracteres)
            ' The floor of 56 keeps au (Ancho - 23) at 33 or more, so the Substring below always
            ' has enough characters. For example, a printer width of 40 becomes 56, giving au =
            ' 33.
            If Trabajo.Ancho < 56 Then
                Trabajo.Ancho = 56
            End If


            ' A full-width dash line, reused as the separator between every section.
            Trabajo.Ralla = New String("-"c, Trabajo.Ancho)

            ' The company block is printed only when the company name is non-empty. Once it is,
            ' the address, town and tax-id lines are printed centred even if they are empty.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                Linea = sString(CStr(Parametro("ParamNombreEmp")), Trabajo.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ImpGral.EscribirTexto(Linea)

                Linea = sString(CStr(Parametro("ParamDireccionEmp")), Trabajo.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ImpGral.EscribirTexto(Linea)

                Linea = sString(CStr(Parametro("ParamPoblacionEmp")), Trabajo.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ImpGral.EscribirTexto(Linea)

                Linea = sString(CStr(Parametro("ParamNifEmp")), Trabajo.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ImpGral.EscribirTexto(Linea)

                ImpGral.EscribirTexto(" ")
            End If

            ImpGral.EscribirTexto(TituloListado)

            ImpGral.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            ImpGral.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            ImpGral.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)

            ' ParametroSQL values are compared with quoted literals ('T', 'L'). The G branch
            ' further down instead compares the plain Parametro value with an unquoted "G". Each
            ' branch prints the start and end labels and descriptions for its mode.
            If ParametroSQL("OpcionListar") = "'T'" Then
                ImpGral.EscribirTexto(Traduc(5892) & CStr(Parametro("TerminalInicial")))
                ImpGral.EscribirTexto(CStr(Parametro("DescTermIni")))
                ImpGral.EscribirTexto(Traduc(5893) & CStr(Parametro("TerminalFinal")))
                ImpGral.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                ImpGral.EscribirTexto(Traduc(5894) & CStr(Parametro("TerminalInicial")))
                ImpGral.EscribirTexto(CStr(Parametro("DescTermIni")))
                ImpGral.EscribirTexto(Traduc(5895) & CStr(Parametro("TerminalFinal")))
                ImpGral.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If

            If CStr(Parametro("OpcionListar")) = "G" Then
                ImpGral.EscribirTexto(Traduc(13613) & CStr(Parametro("TerminalInicial")))
                ImpGral.EscribirTexto(CStr(Parametro("DescTermIni")))
                ImpGral.EscribirTexto(Traduc(13614) & CStr(Parametro("TerminalFinal")))
                ImpGral.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If

            If MostrarHoraImpresion = True Then
                ImpGral.EscribirTexto(Traduc(5896) & System.DateTime.Now.ToLongTimeString())
            End If

            ' ObtenerNumeroListado receives the initial terminal converted with CDec, and its
            ' result is printed as the listing number.
            If HayQueNumerar = True Then
                NumTerminal = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                ImpGral.EscribirTexto(Traduc(5897) & CStr(NumTerminal))
            End If

            ImpGral.EscribirTexto(Trabajo.Ralla)

            Dim au As Integer

            ' au is the width of the first column. The 23 reserved characters are one space, the
            ' 10-wide Numerico1 field, one space and the 11-wide Numerico2 field. With Ancho 56,
            ' each row is 33 + 1 + 10 + 1 + 11 = 56 characters.
            au = Trabajo.Ancho - 23

            Dim d As String
            ' CodigoODescripcion 1 labels rows by code (Numerico3), and 2 labels them by
            ' description (Cadena1). The heading text is chosen to match.
            If CodigoODescripcion = 1 Then
                d = Traduc(3428)
            Else
                d = Traduc(5985)
            End If

            ' PadRight followed by Substring forces the heading to exactly au characters, padding
            ' short text and cutting long text. This keeps the two numeric headings in fixed
            ' positions.
            d = d.PadRight(au)
            d = d.Substring(0, au)


            ImpGral.EscribirTexto(d & "      " & Traduc(3529) & "     " & Traduc(3370))


            ImpGral.EscribirTexto(Trabajo.Ralla)

            Dim Nom As String

            Linea = ""
            Dim e_Numerico1 As Decimal
            Dim f_Numerico2 As Decimal
            ' Select with an empty filter returns every row, sorted ascending by Numerico3.
            For Each seg In vistaDeparPlus.Select("", "Numerico3")

                ' When CodigoODescripcion is neither 1 nor 2, neither branch assigns Linea.
                If CodigoODescripcion = 1 Then
                    Linea = sDecimal(seg.Numerico3, 0, 0, True, False, au, TipoAlineado.Izquierda)
                End If
                If CodigoODescripcion = 2 Then
                    Linea = sString(seg.Cadena1, au, TipoAlineado.Izquierda)
                End If

                ' The width arguments 10 and 11 match the 23 characters reserved in au. Together
                ' with the two separating spaces, each row fills Trabajo.Ancho.
                a_Numerico1 = sDecimal(seg.Numerico1, 3, 3, True, False, 10, TipoAlineado.Derecha)
                b_Numerico2 = sDecimal(seg.Numerico2, 6, 2, True, False, 11, TipoAlineado.Derecha)

                ImpGral.EscribirTexto((Linea & " " & a_Numerico1 & " " & b_Numerico2))

                ' The running totals start at the Decimal default of zero and collect every
                ' printed row for the totals block.
                e_Numerico1 = e_Numerico1 + seg.Numerico1
                f_Numerico2 = f_Numerico2 + seg.Numerico2

            Next

            ImpGral.EscribirTexto(Trabajo.Ralla)

            ' Each total label is padded to 20 characters and followed by an 11-wide value, so
            ' these lines do not depend on Trabajo.Ancho.
            Nom = sString(Traduc(5986), 20, TipoAlineado.Izquierda)
            Linea = sDecimal(e_Numerico1, 3, 3, True, False, 11, TipoAlineado.Derecha)
            ImpGral.EscribirTexto(Nom & " " & Linea)

            Nom = sString(Traduc(5899), 20, TipoAlineado.Izquierda)
            Linea = sDecimal(f_Numerico2, 6, 2, True, False, 11, TipoAlineado.Derecha)
            ImpGral.EscribirTexto(Nom & " " & Linea)

            ImpGral.EscribirTexto(Trabajo.Ralla)
            ImpGral.EscribirTexto(" ")

            Linea = sString(Traduc(5987), Trabajo.Ancho, TipoAlineado.Centro)
            ImpGral.EscribirTexto(Linea)

            Linea = sString(Traduc(5988), Trabajo.Ancho, TipoAlineado.Centro)
            ImpGral.EscribirTexto(Linea)

            ' The tax name is appended to the translated text before centring.
            Linea = sString(Traduc(5989) & NombreImpuesto, Trabajo.Ancho, TipoAlineado.Centro)
            ImpGral.EscribirTexto(Linea)
            ImpGral.EscribirTexto(" ")

            Linea = sString(Traduc(5900), Trabajo.Ancho, TipoAlineado.Centro)
            ImpGral.EscribirTexto(Linea)

        End Sub

    End Class

    ''' <summary>
    ''' Produces one row per date and per terminal, local or group, holding the summed ticket total
    ''' and the ticket count. The rows feed the main listing and the xResumen2 sublisting.
    ''' </summary>
    Public Class DailyTicketsReport
        Inherits ParameterListing
        ''' <summary>
        ''' The accumulated result table. It is never cleared in this class, so rows left from an
        ''' earlier GenerarDatos call on the same instance remain and can be matched by the merge
        ''' below.
        ''' </summary>
        Private TablaGeneral As New DsInformes.GeneralDataTable

        ''' <summary>
        ''' The filter is built first, then one query groups the rows, and then a control break
        ''' merges them into TablaGeneral.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            Dim TablaDocs As New CapaDatosProcesos.DsInformes.DtDocCabe4DataTable()

            Dim Tabla_Documentos_Cabecera_1 As New CapaDatos.DsDocumentos.Documentos_CabeceraDataTable()

            Dim Linea As CapaDatosProcesos.DsInformes.DtDocCabe4Row

            Dim ConFiltro As Boolean

            Dim Seleccion As String = ""

            Dim Agrupar1 As String
            Dim Campos1 As String
            Dim TablaU1 As String

            Dim aa_LinIni As Integer
            Dim aa_DiaAnt As Date
            Dim aa_TotAnt As Decimal
            Dim aa_TerAnt As String
            Dim aa_Terminal As Decimal

            Dim Gen_Row As CapaDatosProcesos.DsInformes.GeneralRow
            Dim Ok As Boolean

            Dim i As Integer
            Dim f As Decimal
            Dim aa_DiaSemana As Integer

            ' ConFiltro decides whether the TipoSeleccion salon or home-delivery condition is
            ' appended after the mode-specific filter.
            ConFiltro = CBool(ParametroSQL("ConFiltro"))

            ' Exactly one of the 'T', 'L' and 'G' blocks assigns Seleccion. A Turno value of 'T'
            ' adds no shift condition; any other value adds Turno = value. Tipo 4 documents are
            ' excluded in every case.
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    ' The ParametroSQL values are concatenated without further quoting, so they
                    ' must already be valid SQL literals.
                    Seleccion = "Tipo <> 4 AND " &
                        "Terminal >= " & ParametroSQL("TerminalInicial") & " AND " &
                        "Terminal <= " & ParametroSQL("TerminalFinal") & " AND " &
                        "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Seleccion = "Tipo <> 4 AND " &
                        "Terminal >= " & ParametroSQL("TerminalInicial") & " AND " &
                        "Terminal <= " & ParametroSQL("TerminalFinal") & " AND " &
                        "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Fecha <= " & ParametroSQL("FechaFinal") & " AND " &
                        "Turno = " & ParametroSQL("Turno")
                End If
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                Dim Listado_Terminales As String

                ' This returns a parenthesised terminal condition for the local range. An empty
                ' "()" is replaced with (Terminal = 0), so the query stays valid and matches only
                ' terminal 0.
                Listado_Terminales = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If Listado_Terminales.Trim = "()" Then
                    Listado_Terminales = " (Terminal = 0) "
                End If

                If ParametroSQL("Turno") = "'T'" Then
                    ' "AND" is joined directly to the terminal list with no space, so the query
                    ' depends on the list having its own leading and trailing spaces, as the
                    ' fallback does. For example: Tipo <> 4 AND (Terminal = 0) AND Fecha >= ...
                    Seleccion = "Tipo <> 4 AND" & Listado_Terminales & "AND " &
                        "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Seleccion = "Tipo <> 4 AND" & Listado_Terminales & "AND " &
                        "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Fecha <= " & ParametroSQL("FechaFinal") & " AND " &
                        "Turno = " & ParametroSQL("Turno")
                End If
            End If

            If ParametroSQL("OpcionListar") = "'G'" Then
                Dim Listado_Terminales As String

                ' This is the same pattern as the local mode, but the terminal condition comes
                ' from the group range.
                Listado_Terminales = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If Listado_Terminales.Trim = "()" Then
                    Listado_Terminales = " (Terminal = 0) "
                End If

                If ParametroSQL("Turno") = "'T'" Then
                    Seleccion = "Tipo <> 4 AND" & Listado_Terminales & "AND " &
                        "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Seleccion = "Tipo <> 4 AND" & Listado_Terminales & "AND " &
                        "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Fecha <= " & ParametroSQL("FechaFinal") & " AND " &
                        "Turno = " & ParametroSQL("Turno")
                End If
            End If

            ' TipoSeleccion 1 selects salon 0 without home delivery, 2 selects the salon range
            ' without home delivery, and 3 selects salon 0 with home delivery. Any other value
            ' adds no condition.
            If ConFiltro Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    Seleccion = Seleccion & " AND (Documentos_Cabecera.Salon = 0)" &
                                            " AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    Seleccion = Seleccion & " AND (Documentos_Cabecera.Salon >= " &
                                             ParametroSQL("FiltroSalonInicial") &
                                             " AND Documentos_Cabecera.Salon <=" &
                                             ParametroSQL("FiltroSalonFinal") & ")" &
                                             " AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If

                If ParametroInt("TipoSeleccion") = 3 Then
                    Seleccion = Seleccion & " AND (Documentos_Cabecera.Salon = 0)" &
                                            " AND (Documentos_Cabecera.Servicio_Domicilio = 'True')"
                End If
            End If

            ' Grouping by terminal and date yields one row per terminal per day, carrying the
            ' summed Total_Documento and the ticket count NumTic.
            Agrupar1 = "Documentos_Cabecera.Terminal, Documentos_Cabecera.Fecha"

            Campos1 = "Documentos_Cabecera.Terminal, Documentos_Cabecera.Fecha, SUM(Documentos_Cabecera.Total_Documento) AS Total_Documento, COUNT(*) as NumTic"
            TablaU1 = "Documentos_Cabecera"
            Me.Ta.FillMasivo(TablaDocs, Campos1, TablaU1, Seleccion, "Fecha", False, True, Agrupar1)

            ' These hold the state of the control break. aa_DiaAnt at the year-1500 sentinel means
            ' no row has been read yet. aa_TotAnt holds the key of the pending group, while f and
            ' i hold that group's total and ticket count.
            aa_LinIni = 0
            aa_TotAnt = 0
            aa_TerAnt = ""
            aa_Terminal = 0
            aa_DiaAnt = CDate("01/01/1500")
            ' Rows are visited by date and then terminal, so a change of date always closes the
            ' pending group.
            For Each Linea In TablaDocs.Select("", "Fecha,Terminal")

                ' The key depends on the mode: the terminal itself, its local code, or its group
                ' code. For example, in 'L' mode terminals 1 and 3 of local 10 share key 10.
                If ParametroSQL("OpcionListar") = "'T'" Then
                    aa_Terminal = Linea.Terminal
                End If
                If ParametroSQL("OpcionListar") = "'L'" Then
                    aa_Terminal = TerminalMaintenanceValidator.ObtenerCodigoLocal(Linea.Terminal)
                End If
                If ParametroSQL("OpcionListar") = "'G'" Then
                    aa_Terminal = TerminalMaintenanceValidator.ObtenerGrupoTerminal(Linea.Terminal)
                End If

                ' And binds tighter than Or. A break therefore fires when the date changes after
                ' the first row, or when the key changes while the previous key is positive. A
                ' previous key of 0 never triggers a key break by itself.
                If aa_DiaAnt > CDate("01/01/1500") And Linea.Fecha <> aa_DiaAnt Or aa_TotAnt > 0 And aa_TotAnt <> aa_Terminal Then
                    Ok = False
                    ' The pending totals are merged into any existing row with the same key and
                    ' date. This matters in 'L' and 'G' modes: if terminals 1 and 3 belong to
                    ' local 10 and terminal 2 to local 20, local 10 is flushed twice on one date,
                    ' and the second flush adds to the first row.
                    For Each Gen_Row In TablaGeneral
                        If Gen_Row.NumericoInt5 = CInt(aa_TotAnt) AndAlso Gen_Row.Fecha = aa_DiaAnt Then
                            f = f + Gen_Row.Numerico1
                            i = i + Gen_Row.NumericoInt1
                            Gen_Row.Numerico1 = f
                            Gen_Row.NumericoInt1 = i
                            Ok = True
                        End If
                    Next
                    ' A new row gets the next line number and the description for the key's mode.
                    ' The weekday is numbered 1 for Monday through 7 for Sunday, unlike DayOfWeek,
                    ' where Sunday is 0.
                    If Not Ok Then
                        aa_LinIni = aa_LinIni + 1
                        If ParametroSQL("OpcionListar") = "'T'" Then
                            aa_TerAnt = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(aa_TotAnt)
                        End If
                        If ParametroSQL("OpcionListar") = "'L'" Then
                            aa_TerAnt = LocalNameResolver.ObtenerDescripcionLocal(aa_TotAnt)
                        End If
                        If ParametroSQL("OpcionListar") = "'G'" Then
                            aa_TerAnt = GroupFilterBuilder.DescripcionGrupo(aa_TotAnt)
                        End If
                        If aa_DiaAnt.DayOfWeek = DayOfWeek.Monday Then
                            aa_DiaSemana = 1
                        End If
                        If aa_DiaAnt.DayOfWeek = DayOfWeek.Tuesday Then
                            aa_DiaSemana = 2
                        End If
                        If aa_DiaAnt.DayOfWeek = DayOfWeek.Wednesday Then
                            aa_DiaSemana = 3
                        End If
                        If aa_DiaAnt.DayOfWeek = DayOfWeek.Thursday Then
                            aa_DiaSemana = 4
                        End If
                        If aa_DiaAnt.DayOfWeek = DayOfWeek.Friday Then
                            aa_DiaSemana = 5
                        End If
                        If aa_DiaAnt.DayOfWeek = DayOfWeek.Saturday Then
                            aa_DiaSemana = 6
                        End If
                        If aa_DiaAnt.DayOfWeek = DayOfWeek.Sunday Then
                            aa_DiaSemana = 7
                        End If
                        ' The merge loop reads the total as Numerico1, the ticket count as
                        ' NumericoInt1 and the key as NumericoInt5. Those values come from f, i
                        ' and CInt(aa_TotAnt) in this call.
                        TablaGeneral.AddGeneralRow(aa_LinIni, aa_DiaAnt, f, 0, 0, 0, 0, 0, 0, 0, 0, 0, i, aa_DiaSemana, 0, 0, CInt(aa_TotAnt), aa_TerAnt, "", "", "", "", "", "", "", "", "")
                    End If
                    ' The accumulators are reset only after a flush, so consecutive rows with the
                    ' same key and date keep summing.
                    f = 0
                    i = 0
                End If
                ' The current row is added to the pending group after any flush, and its date and
                ' key become the new previous values.
                f = f + Linea.Total_Documento
                i = i + CInt(Linea.NumTic)
                aa_DiaAnt = Linea.Fecha
                If ParametroSQL("OpcionListar") = "'T'" Then
                    aa_TotAnt = Linea.Terminal
                End If
                If ParametroSQL("OpcionListar") = "'L'" Then
                    aa_TotAnt = TerminalMaintenanceValidator.ObtenerCodigoLocal(Linea.Terminal)
                End If
                If ParametroSQL("OpcionListar") = "'G'" Then
                    aa_TotAnt = TerminalMaintenanceValidator.ObtenerGrupoTerminal(Linea.Terminal)
                End If
            Next
            ' This flushes the last pending group with the same merge-or-add logic. If no rows
            ' were read, the sentinel date is unchanged and nothing is added.
            If aa_DiaAnt > CDate("01/01/1500") Then
                Ok = False
                For Each Gen_Row In TablaGeneral
                    If Gen_Row.NumericoInt5 = CInt(aa_TotAnt) AndAlso Gen_Row.Fecha = aa_DiaAnt Then
                        f = f + Gen_Row.Numerico1
                        i = i + Gen_Row.NumericoInt1
                        Gen_Row.Numerico1 = f
                        Gen_Row.NumericoInt1 = i
                        Ok = True
                    End If
                Next
                If Not Ok Then
                    aa_LinIni = aa_LinIni + 1
                    If ParametroSQL("OpcionListar") = "'T'" Then
                        aa_TerAnt = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(aa_TotAnt)
                    End If
                    If ParametroSQL("OpcionListar") = "'L'" Then
                        aa_TerAnt = LocalNameResolver.ObtenerDescripcionLocal(aa_TotAnt)
                    End If
                    If ParametroSQL("OpcionListar") = "'G'" Then
                        aa_TerAnt = GroupFilterBuilder.DescripcionGrupo(aa_TotAnt)
                    End If
                    If aa_DiaAnt.DayOfWeek = DayOfWeek.Monday Then
                        aa_DiaSemana = 1
                    End If
                    If aa_DiaAnt.DayOfWeek = DayOfWeek.Tuesday Then
                        aa_DiaSemana = 2
                    End If
                    If aa_DiaAnt.DayOfWeek = DayOfWeek.Wednesday Then
                        aa_DiaSemana = 3
                    End If
                    If aa_DiaAnt.DayOfWeek = DayOfWeek.Thursday Then
                        aa_DiaSemana = 4
                    End If
                    If aa_DiaAnt.DayOfWeek = DayOfWeek.Friday Then
                        aa_DiaSemana = 5
                    End If
                    If aa_DiaAnt.DayOfWeek = DayOfWeek.Saturday Then
                        aa_DiaSemana = 6
                    End If
                    If aa_DiaAnt.DayOfWeek = DayOfWeek.Sunday Then
                        aa_DiaSemana = 7
                    End If
                    TablaGeneral.AddGeneralRow(aa_LinIni, aa_DiaAnt, f, 0, 0, 0, 0, 0, 0, 0, 0, 0, i, aa_DiaSemana, 0, 0, CInt(aa_TotAnt), aa_TerAnt, "", "", "", "", "", "", "", "", "")
                End If
            End If


            ' A readable description of the salon filter, passed to the report as DescParam. It
            ' stays empty when ConFiltro is false or TipoSeleccion matches none of the three
            ' cases.
            Dim DescFiltros As String = ""

            If ConFiltro Then

                If ParametroInt("TipoSeleccion") = 1 Then
                    DescFiltros = "Filtrado por : BARRA"
                End If

                If ParametroInt("TipoSeleccion") = 2 Then
                    DescFiltros = "Filtrado por : Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
                End If

                If ParametroInt("TipoSeleccion") = 3 Then
                    DescFiltros = "Filtrado por : SERVICIO A DOMICILIO"
                End If
            End If

            ' Fin de los filtros.
            AsignarParametro("DescParam", DescFiltros, True)
            ' The same TablaGeneral table feeds both the main listing and the xResumen2 sublisting.
            EnlazarListado(TablaGeneral)
            EnlazarSublistado("xResumen2", TablaGeneral)

        End Sub

    End Class

End Class
