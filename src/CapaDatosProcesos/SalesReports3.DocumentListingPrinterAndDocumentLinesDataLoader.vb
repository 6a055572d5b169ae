' Prints a per-document listing of surcharges, discounts and totals, and builds a per-article
' summary of discounted sale lines. DocumentListingPrinter writes the rows of its TablaDocumentos
' table as fixed-width text through the printing object it receives, and adds the amounts into a
' final totals line. DocumentLinesDataLoader builds a WHERE clause from the report parameters and
' loads the matching lines. It folds those lines into TablaGeneral, one row per PLU and combined
' auxiliary PLU pair, then publishes a filter description and binds that table. Both classes read
' the same parameter names; ParametroSQL gives the value in SQL literal form, so option codes are
' compared as quoted strings such as 'T'.
Imports CapaDatos
Imports CapaUtil
Imports CapaUtil.zClsModifInternaCU
Imports Traducs.Traducs

Partial Public Class SalesReports3

    Public Class DocumentListingPrinter
        Inherits ParameterListing
        ''' <summary>
        ''' Document header rows that ImprimirListado lists, read in ascending Dto_Pct order.
        ''' </summary>
        Private TablaDocumentos As New DsDocumentos.Documentos_CabeceraDataTable

        ''' <summary>
        ''' Writes the report from top to bottom: company block, title, parameter lines, column
        ''' heading, one line per document, totals and a trailer. InformeDtogeneral.Activo is
        ''' checked first and the AppConfiguration flags second. The heading, the rows and the
        ''' totals must all make the same choice, or the columns stop lining up.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal VariablesTrabajo As CapaUtil.zClsListado.VarTrabajo, ByVal Impresora As PrintSettings, ByVal Impresion As CapaUtil.zClsImpresionGeneral)
            Dim dr As DsDocumentos.Documentos_CabeceraRow

            Dim Linea As String
            Dim LineaRecargo As String
            Dim LineaDto As String
            Dim LineaTotal As String
            Dim LineaTotalDoc As String

            ' The sums start at zero. They always add up amounts, never percentages, even when the
            ' rows show percentages.
            Dim SumRecargos As Decimal
            Dim SumDtos As Decimal
            Dim SumTotales As Decimal
            Dim SumTotalesdoc As Decimal

            Dim NumeroNotas As Integer = 0
            Dim HayQueNumerar As Boolean = False


            If CBool(ParametroSQL("HayQueNumerar")) = True Then
                HayQueNumerar = True
            End If

            ' The printer's character width is raised to at least 56, so fixed columns still fit.
            ' For example, a 42-character printer gets 56-wide dash rules and centred lines.
            VariablesTrabajo.Ancho = Convert.ToInt32(Impresora.Impresora.Ancho_Caracteres)
            If VariablesTrabajo.Ancho < 56 Then VariablesTrabajo.Ancho = 56

            VariablesTrabajo.Ralla = New String("-"c, VariablesTrabajo.Ancho)

            ' The company block prints only when a company name is set. Once it prints, the
            ' address, town and tax-id lines are written even if they are empty.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                Linea = zFormatStr.sString(CStr(Parametro("ParamNombreEmp")), VariablesTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                Impresion.EscribirTexto(Linea)
                Linea = zFormatStr.sString(CStr(Parametro("ParamDireccionEmp")), VariablesTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                Impresion.EscribirTexto(Linea)
                Linea = zFormatStr.sString(CStr(Parametro("ParamPoblacionEmp")), VariablesTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                Impresion.EscribirTexto(Linea)
                Linea = zFormatStr.sString(CStr(Parametro("ParamNifEmp")), VariablesTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                Impresion.EscribirTexto(Linea)
                Impresion.EscribirTexto(" ")


            End If

            Impresion.EscribirTexto(TituloListado)



            ' The start date, end date and shift are printed whatever the listing mode.
            Impresion.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            Impresion.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            Impresion.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)

            ' ParametroSQL returns the quoted literal, so the terminal and local modes test
            ' against 'T' and 'L'. The group mode below reads the raw Parametro value and tests
            ' against plain G. Each mode prints the same terminal parameters under different
            ' translated labels.
            If ParametroSQL("OpcionListar") = "'T'" Then
                Impresion.EscribirTexto(Traduc(5892) & CStr(Parametro("TerminalInicial")))
                Impresion.EscribirTexto(CStr(Parametro("DescTermIni")))
                Impresion.EscribirTexto(Traduc(5893) & CStr(Parametro("TerminalFinal")))
                Impresion.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                Impresion.EscribirTexto(Traduc(5894) & CStr(Parametro("TerminalInicial")))
                Impresion.EscribirTexto(CStr(Parametro("DescTermIni")))
                Impresion.EscribirTexto(Traduc(5895) & CStr(Parametro("TerminalFinal")))
                Impresion.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If
            If CStr(Parametro("OpcionListar")) = "G" Then
                Impresion.EscribirTexto(Traduc(13613) & CStr(Parametro("TerminalInicial")))
                Impresion.EscribirTexto(CStr(Parametro("DescTermIni")))
                Impresion.EscribirTexto(Traduc(13614) & CStr(Parametro("TerminalFinal")))
                Impresion.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If
            If MostrarHoraImpresion = True Then Impresion.EscribirTexto(Traduc(5896) & Date.Now.ToLongTimeString)

            ' Fetches the listing number for the starting terminal only when HayQueNumerar is set.
            ' The number is printed but not stored here.
            If HayQueNumerar = True Then
                NumeroNotas = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                Impresion.EscribirTexto(Traduc(5897) & NumeroNotas)
            End If
            Impresion.EscribirTexto(VariablesTrabajo.Ralla)
            ' There are three heading layouts: percentage mode, a layout without the surcharge
            ' column when any AppConfiguration flag is on, and the full layout.
            If InformeDtogeneral.Activo = True Then
                Impresion.EscribirTexto(Traduc(5032).ToUpper & "             " & Traduc(7090) & "  % REC.  % DTO.   " & Traduc(3777).ToUpper)
            Else
                If AppConfiguration.aboa() Or AppConfiguration.aboe() Or AppConfiguration.abod() Or AppConfiguration.IsPackageFeatureEnabled() Then
                    Impresion.EscribirTexto(Traduc(5032).ToUpper & "             " & Traduc(7090) & "         " & Traduc(7092) & "   " & Traduc(3777).ToUpper)
                Else
                    Impresion.EscribirTexto(Traduc(5032).ToUpper & "             " & Traduc(7090) & " " & Traduc(7091) & " " & Traduc(7092) & "   " & Traduc(3777).ToUpper)
                End If
            End If
            Impresion.EscribirTexto(VariablesTrabajo.Ralla)

            ' An empty filter returns every row, and the sort string orders them by ascending
            ' Dto_Pct.
            For Each dr In TablaDocumentos.Select("", "Dto_Pct")
                Linea = zFormatStr.sString(dr.Numero_Documento, 18, zFormatStr.TipoAlineado.Izquierda)
                LineaTotal = zFormatStr.sDecimal(dr.Total_Lineas, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                ' Percentage mode shows Recargo_Pct and Dto_Pct in the row. Otherwise the row
                ' shows the surcharge and discount amounts.
                If InformeDtogeneral.Activo = True Then
                    LineaRecargo = zFormatStr.sDecimal(dr.Recargo_Pct, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                    LineaDto = zFormatStr.sDecimal(dr.Dto_Pct, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                Else
                    LineaRecargo = zFormatStr.sDecimal(dr.Recargo_Importe, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                    LineaDto = zFormatStr.sDecimal(dr.Dto_Importe, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)

                End If
                LineaTotalDoc = zFormatStr.sDecimal(dr.Total_Documento, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                ' The totals use the amount columns in every mode.
                SumRecargos = SumRecargos + dr.Recargo_Importe
                SumDtos = SumDtos + dr.Dto_Importe
                SumTotales = SumTotales + dr.Total_Lineas
                SumTotalesdoc = SumTotalesdoc + dr.Total_Documento
                ' Under the flags the surcharge column is replaced by nine spaces, so the discount
                ' and document total stay under their headings.
                If AppConfiguration.aboa() Or AppConfiguration.aboe() Or AppConfiguration.abod() Or AppConfiguration.IsPackageFeatureEnabled() Then
                    Impresion.EscribirTexto(Linea & " " & LineaTotal & "         " & LineaDto & " " & LineaTotalDoc)
                Else
                    Impresion.EscribirTexto(Linea & " " & LineaTotal & " " & LineaRecargo & " " & LineaDto & " " & LineaTotalDoc)
                End If
            Next

            Impresion.EscribirTexto(VariablesTrabajo.Ralla)
            ' The line variables are reused here with new meanings. Linea holds summed surcharges,
            ' LineaTotal summed discounts, LineaRecargo summed line totals and LineaDto summed
            ' document totals. The print statements below rely on this mapping.
            Linea = zFormatStr.sDecimal(SumRecargos, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
            LineaTotal = zFormatStr.sDecimal(SumDtos, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
            LineaRecargo = zFormatStr.sDecimal(SumTotales, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
            LineaDto = zFormatStr.sDecimal(SumTotalesdoc, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
            If InformeDtogeneral.Activo = True Then
                ' Percentage mode prints only the line total and document total sums, since the
                ' printed percentage columns have no sum.
                Impresion.EscribirTexto("TOTAL         " & LineaRecargo & "                 " & LineaDto)
            Else
                If AppConfiguration.aboa() Or AppConfiguration.aboe() Or AppConfiguration.abod() Or AppConfiguration.IsPackageFeatureEnabled() Then
                    Impresion.EscribirTexto("TOTAL         " & LineaRecargo & "         " & LineaTotal & " " & LineaDto)

                Else
                    Impresion.EscribirTexto("TOTAL         " & LineaRecargo & " " & Linea & " " & LineaTotal & " " & LineaDto)
                End If
            End If

            Impresion.EscribirTexto(VariablesTrabajo.Ralla)
            Impresion.EscribirTexto(" ")

            ' Centred translated trailer closing the report.
            Linea = zFormatStr.sString(Traduc(5900), VariablesTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
            Impresion.EscribirTexto(Linea)

        End Sub
    End Class

    Partial Public Class DocumentLinesDataLoader
        Inherits ParameterListing
        ''' <summary>
        ''' Loads the lines that match the parameters and adds them into TablaGeneral, one row per
        ''' PLU and combined PLU. It then sets the DescParam text and binds TablaGeneral to the
        ''' listing. A new row is added only when no existing row has the same key pair. The running
        ''' sums therefore build on rows already in TablaGeneral.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            Dim DTLineas = New DsDocumentos.Documentos_LineasDataTable


            Dim abcMatrizNotas As zMantenimiento
            abcMatrizNotas = New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)

            Dim abcMatrizCestas As New EmployeeMaintenance(False, False)
            Dim drLinea As DsDocumentos.Documentos_LineasRow

            ' ConFiltro controls both the extra Documentos_Cabecera conditions and the join that
            ' makes those columns available. The two must stay together.
            Dim ConFiltro As Boolean = CBool(ParametroSQL("ConFiltro"))
            Dim StrSQL As String = ""

            ' Terminal-range mode. Every mode keeps Tipo <> 4 and Dto1_Pct > 0, so only lines with
            ' a percentage discount are loaded. A Turno of 'T' leaves out the shift condition,
            ' which covers all shifts.
            If ParametroSQL("OpcionListar") = "'T'" Then
                If CStr(ParametroSQL("Turno")) = "'T'" Then
                    StrSQL = "Documentos_Lineas.Tipo <> 4" &
                    " AND Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") &
                             " AND Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") &
                             " AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") &
                             " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") &
                             " AND Documentos_Lineas.Dto1_Pct > 0"
                Else
                    StrSQL = "Documentos_Lineas.Tipo <> 4" &
                    " AND Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") &
                             " AND Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") &
                             " AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") &
                             " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") &
                             " AND Documentos_Lineas.Turno = " & ParametroSQL("Turno") &
                             " AND Documentos_Lineas.Dto1_Pct > 0"
                End If

            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                ' Local mode gets its terminal condition from TerminalMaintenanceValidator. An
                ' empty "()" result is replaced with Terminal = 0, which keeps the WHERE clause
                ' valid and matches only terminal 0. The replacement has its own leading and
                ' trailing spaces because it is joined directly between "AND" and "AND".
                Dim mStrterm As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")
                If mStrterm.Trim = "()" Then mStrterm = " (Documentos_Lineas.Terminal = 0) "
                If CStr(ParametroSQL("Turno")) = "'T'" Then

                    StrSQL = "Documentos_Lineas.Tipo <> 4 AND" &
                    mStrterm &
                             "AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") &
                              " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND Documentos_Lineas.Dto1_Pct > 0"
                Else

                    StrSQL = "Documentos_Lineas.Tipo <> 4 AND" &
                    mStrterm &
                             "AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") &
                              " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") &
                               " AND Documentos_Lineas.Turno = " & ParametroSQL("Turno") & " AND Documentos_Lineas.Dto1_Pct > 0"
                End If
            End If
            If ParametroSQL("OpcionListar") = "'G'" Then

                ' Group mode follows the same pattern, with the terminal-group condition from
                ' GroupFilterBuilder and the same empty-result replacement.
                Dim mstrGrupo As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")
                If mstrGrupo.Trim = "()" Then mstrGrupo = " (Documentos_Lineas.Terminal = 0) "
                If CStr(ParametroSQL("Turno")) = "'T'" Then
                    StrSQL = "Documentos_Lineas.Tipo <> 4 AND" &
                    mstrGrupo &
                             "AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") &
                              " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND Documentos_Lineas.Dto1_Pct > 0"
                Else
                    StrSQL = "Documentos_Lineas.Tipo <> 4 AND" &
                        mstrGrupo &
                            "AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") &
                            " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") &
                            " AND Documentos_Lineas.Turno = " & ParametroSQL("Turno") & " AND Documentos_Lineas.Dto1_Pct > 0"
                End If
            End If


            If ConFiltro Then
                ' TipoSeleccion 1 keeps salon 0 without home delivery, 2 keeps a salon range
                ' without home delivery, and 3 keeps salon 0 with home delivery. These match the
                ' description texts built below; any other value adds no condition.
                If ParametroInt("TipoSeleccion") = 1 Then
                    StrSQL = StrSQL & " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    StrSQL = StrSQL & " AND (Documentos_Cabecera.Salon >= " & ParametroSQL("FiltroSalonInicial") &
                                      " AND Documentos_Cabecera.Salon <=" & ParametroSQL("FiltroSalonFinal") & ") AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If
                If ParametroInt("TipoSeleccion") = 3 Then
                    StrSQL = StrSQL & " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'True')"
                End If
            End If


            Dim StrTablas As String
            If ConFiltro Then
                ' The join on Serie and Numero brings the header columns into scope for the
                ' conditions above. Without the filter, only the lines table is queried.
                StrTablas = "dbo.Documentos_Lineas INNER JOIN dbo.Documentos_Cabecera ON " & vbCrLf &
                            "                                                dbo.Documentos_Lineas.Serie = dbo.Documentos_Cabecera.Serie AND " & vbCrLf &
                            "                                                dbo.Documentos_Lineas.Numero = dbo.Documentos_Cabecera.Numero "
            Else
                StrTablas = "Documentos_Lineas"
            End If

            Ta.FillMasivo(DTLineas, "*", StrTablas, StrSQL, "PLU", False, True, "")

            Dim PLUAnt As Decimal = 0
            Dim PLU_Aux_CombinadoAnt As Decimal = 0
            Dim Descripcion As String = ""


            Dim rpt_pf As DsInformes.GeneralRow()


            Dim PVPTotales As Decimal = 0
            Dim DtoTotales As Decimal = 0
            Dim TotalTotales As Decimal = 0
            Dim PVPUni As Decimal
            Dim Unidades As Decimal = 0
            Dim NumeroNotas As Integer = 0

            ' Each line either adds into the TablaGeneral row for its PLU and PLU_Aux_Combinado or
            ' starts a new row.
            For Each drLinea In DTLineas
                PLUAnt = drLinea.PLU
                PLU_Aux_CombinadoAnt = drLinea.PLU_Aux_Combinado
                ' Plain articles take their description from the article master by PLU. Combined
                ' lines keep the description stored on the line.
                If drLinea.PLU_Aux_Combinado = 0 Then
                    Descripcion = ArticuloMantenimiento.ObtenerDescripcionPLU(PLUAnt)
                Else
                    Descripcion = drLinea.Descripcion
                End If

                ' The key pair is Numerico1 = PLU and Numerico6 = combined PLU, so the same PLU in
                ' different combinations stays on separate rows.
                rpt_pf = CType(TablaGeneral.Select("Numerico1 = " & PLUAnt & " AND Numerico6 = " & PLU_Aux_CombinadoAnt), DsInformes.GeneralRow())

                ' When a row exists, units go into Numerico5, discount into Numerico3, line total
                ' into Numerico4 and gross amount into Numerico2. For example, a row holding 7.50
                ' gross that meets 1 unit at 3.50 ends at 11.00.
                If rpt_pf.GetUpperBound(0) >= 0 Then
                    Unidades = rpt_pf(0).Numerico5 + drLinea.Unidades
                    DtoTotales = rpt_pf(0).Numerico3 + drLinea.Dto1_Importe
                    TotalTotales = rpt_pf(0).Numerico4 + drLinea.Total_Linea
                    ' The supplement is added once per line, not per unit. For example, 2 units at
                    ' 3.50 with a 0.50 supplement give 7.50.
                    PVPUni = drLinea.Unidades * drLinea.Precio
                    PVPUni = PVPUni + drLinea.Suplemento
                    PVPTotales = rpt_pf(0).Numerico2 + PVPUni
                    rpt_pf(0).Numerico2 = PVPTotales
                    rpt_pf(0).Numerico5 = Unidades
                    rpt_pf(0).Numerico3 = DtoTotales
                    rpt_pf(0).Numerico4 = TotalTotales

                Else
                    ' NumeroNotas numbers new rows 1, 2, 3 in the order their keys first appear,
                    ' and the date is fixed at zSQL.FechaMinima. Numerico1 to Numerico6 hold PLU,
                    ' gross, discount, total, units and combined PLU, the same columns the branch
                    ' above updates.
                    NumeroNotas = NumeroNotas + 1
                    PVPUni = drLinea.Unidades * drLinea.Precio
                    PVPUni = PVPUni + drLinea.Suplemento

                    TablaGeneral.AddGeneralRow(NumeroNotas, zSQL.FechaMinima, PLUAnt, PVPUni, drLinea.Dto1_Importe, drLinea.Total_Linea, drLinea.Unidades, PLU_Aux_CombinadoAnt, 0, 0, 0, 0, 0, 0, 0, 0, 0, Descripcion, "", "", "", "", "", "", "", "", "")
                End If
            Next

            ' Human-readable filter text. It stays empty when ConFiltro is off or TipoSeleccion is
            ' not 1, 2 or 3.
            Dim StrFiltro As String = ""
            If ConFiltro Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    StrFiltro = "Filtrado por : BARRA"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    StrFiltro = "Filtrado por : Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
                End If
                If ParametroInt("TipoSeleccion") = 3 Then
                    StrFiltro = "Filtrado por : SERVICIO A DOMICILIO"
                End If
            End If

            ' Publishes the filter text as DescParam before TablaGeneral is bound below.
            AsignarParametro("DescParam", StrFiltro, True)

            EnlazarListado(TablaGeneral)
        End Sub
    End Class
End Class
