' Two report classes, both derived from ParameterListing, that read their options through
' Parametro, ParametroSQL and ParametroInt. MarginReport prints a text listing from its own
' GeneralDataTable: a header block with company, period, terminal range and filter, then rows
' grouped by department with department subtotals and grand totals of units, amount and cost, then
' fixed footer lines. CommissionsListReport builds a filter string and runs one grouped query over
' document lines joined to articles and public-relations records. For each public-relations code
' and each PLU it then derives the summed sale, the units and the commission percentage chosen by
' the code's commission scheme. It appends these as rows to TablaComisiones and binds that table
' with EnlazarListado.
Imports CapaUtil
Imports CapaDatosProcesos.DsInformes
Imports CapaDatosProcesos.DsInformesDos

Partial Public Class SalesReports3
    Public Class MarginReport
        Inherits ParameterListing
        ''' <summary>
        ''' Rows are read in Numerico5 order and Numerico5 is passed to DepartmentLookup. Numerico1,
        ''' Numerico2 and Numerico4 feed the units, total and cost sums, and Numerico3 or Cadena1
        ''' fills the first column.
        ''' </summary>
        Private TablaGeneral As New DsInformes.GeneralDataTable

        ''' <summary>
        ''' Output goes line by line through impresion.EscribirTexto in a fixed order, and every
        ''' section reuses the width and rule line kept in vt.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(vt As CapaUtil.zClsListado.VarTrabajo, config As PrintSettings, impresion As CapaUtil.zClsImpresionGeneral)
            Dim linea As String
            Dim rowD As GeneralRow
            Dim TipoArqueo As Integer = 0
            Dim NumeraArqueos As Boolean = False
            ' ParametroSQL("HayQueNumerar") is used directly as a Boolean; when it is true, a
            ' listing number is fetched and printed further down.
            If ParametroSQL("HayQueNumerar") Then
                NumeraArqueos = True
            End If

            ' The width comes from the printer's character count but never drops below 56. That
            ' minimum is 27 characters of numeric columns plus a 29-character description column.
            vt.Ancho = config.Impresora.Ancho_Caracteres
            If vt.Ancho < 56 Then vt.Ancho = 56
            vt.Ralla = New String("-"c, vt.Ancho)

            ' The company block is printed only when a company name is set; the address, town and
            ' tax-id lines that follow are printed even when they are empty.
            If Parametro("ParamNombreEmp") <> "" Then
                linea = CapaUtil.zFormatStr.sString(Parametro("ParamNombreEmp"), vt.Ancho, 2)
                impresion.EscribirTexto(linea)

                linea = CapaUtil.zFormatStr.sString(Parametro("ParamDireccionEmp"), vt.Ancho, 2)
                impresion.EscribirTexto(linea)

                linea = CapaUtil.zFormatStr.sString(Parametro("ParamPoblacionEmp"), vt.Ancho, 2)
                impresion.EscribirTexto(linea)

                linea = CapaUtil.zFormatStr.sString(Parametro("ParamNifEmp"), vt.Ancho, 2)
                impresion.EscribirTexto(linea)

                impresion.EscribirTexto(" ")
            End If


            impresion.EscribirTexto(TituloListado)

            impresion.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            impresion.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            impresion.EscribirTexto(Traducs.Traducs.Traduc(5891) & Parametro("Turno").ToString())

            ' The ParametroSQL values carry single quotes, so the comparison includes them, while
            ' the 'G' branch below tests the unquoted Parametro value. Each branch prints its own
            ' translated labels for the initial and final range.
            If ParametroSQL("OpcionListar") = "'T'" Then
                impresion.EscribirTexto(Traducs.Traducs.Traduc(5892) & Parametro("TerminalInicial"))
                impresion.EscribirTexto(Parametro("DescTermIni"))
                impresion.EscribirTexto(Traducs.Traducs.Traduc(5893) & Parametro("TerminalFinal"))
                impresion.EscribirTexto(Parametro("DescTermFin"))
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                impresion.EscribirTexto(Traducs.Traducs.Traduc(5894) & Parametro("TerminalInicial"))
                impresion.EscribirTexto(Parametro("DescTermIni"))
                impresion.EscribirTexto(Traducs.Traducs.Traduc(5895) & Parametro("TerminalFinal"))
                impresion.EscribirTexto(Parametro("DescTermFin"))
            End If

            If Parametro("OpcionListar") = "G" Then
                impresion.EscribirTexto(Traducs.Traducs.Traduc(13613) & Parametro("TerminalInicial"))
                impresion.EscribirTexto(Parametro("DescTermIni"))
                impresion.EscribirTexto(Traducs.Traducs.Traduc(13614) & Parametro("TerminalFinal"))
                impresion.EscribirTexto(Parametro("DescTermFin"))
            End If

            Dim _Filtrado As String = ""

            ' TipoSeleccion 1 and 3 print fixed text and 2 adds the room range; any other value
            ' prints an empty line.
            If ParametroSQL("ConFiltro") Then

                If ParametroInt("TipoSeleccion") = 1 Then
                    _Filtrado = "Filtrado por : BARRA"
                End If

                If ParametroInt("TipoSeleccion") = 2 Then
                    _Filtrado = "Filtrado por:Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
                End If

                If ParametroInt("TipoSeleccion") = 3 Then
                    _Filtrado = "Filtrado por : SERVICIO A DOMICILIO"
                End If

                impresion.EscribirTexto(_Filtrado)

            End If

            If MostrarHoraImpresion Then
                impresion.EscribirTexto(Traducs.Traducs.Traduc(5896) & DateTime.Now.ToLongTimeString())
            End If

            If NumeraArqueos Then
                ' Only the initial terminal, converted to Decimal, is used to obtain the listing
                ' number.
                TipoArqueo = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                impresion.EscribirTexto(Traducs.Traducs.Traduc(5897) & TipoArqueo)
            End If

            Dim longdescripcion As Integer
            Dim lineadescip As String

            ' The description column gets the total width minus 27, which is three 8-wide numeric
            ' fields each preceded by a space. At width 56 it is 29; at width 80 it is 53.
            longdescripcion = vt.Ancho - 27
            If CodigoODescripcion = 1 Then
                lineadescip = Traducs.Traducs.Traduc(3428)
            Else
                lineadescip = Traducs.Traducs.Traduc(5985)
            End If

            ' Padding and then cutting makes the heading exactly longdescripcion characters, so
            ' the numeric headings stay aligned even when the translated label is longer.
            lineadescip = lineadescip.PadRight(longdescripcion, " "c)
            lineadescip = lineadescip.Substring(0, longdescripcion)

            ' tunid5Tmp holds the previous row's department, and unidades, total and coste are
            ' department subtotals reset at each break. The *5102 variables accumulate the grand
            ' totals and are never reset.
            Dim tunid5Tmp As Decimal
            Dim primero As Boolean = True
            Dim unidades As Decimal
            Dim total As Decimal
            Dim coste As Decimal

            Dim totunid5102 As Decimal = 0
            Dim tottotal5102 As Decimal = 0
            Dim totcoste5102 As Decimal = 0

            linea = ""
            ' Sorting by Numerico5 keeps each department's rows together, and the single
            ' comparison with the previous row relies on that. Without the sort, a department
            ' would be split into several blocks, each with its own subtotals.
            For Each rowD In TablaGeneral.Select("", "Numerico5")
                ' primero means no department has been printed yet, so the first row prints the
                ' header.
                If primero Then
                    impresion.EscribirTexto(vt.Ralla)
                    linea = zFormatStr.sDecimal(rowD.Numerico5, 0, 0, True, False, 3, zFormatStr.TipoAlineado.Izquierda)
                    linea &= " " & DepartmentLookup.ObtenerDescripcion(rowD.Numerico5, True)
                    impresion.EscribirTexto(linea)
                    impresion.EscribirTexto(lineadescip & "    " & Traducs.Traducs.Traduc(3529).ToUpper & "  " & Traducs.Traducs.Traduc(3370).ToUpper & "    " & Traducs.Traducs.Traduc(5991))
                    impresion.EscribirTexto(vt.Ralla)
                End If

                ' At a department break this prints the finished department's subtotals, clears
                ' them, then prints the new department's header. Example: for departments 1, 1, 2,
                ' the first two rows print under one header, and the third prints department 1's
                ' subtotals followed by department 2's header.
                If Not primero And tunid5Tmp <> rowD.Numerico5 Then
                    impresion.EscribirTexto(" ")
                    linea = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(7084), 20, 0)
                    linea &= " " & CapaUtil.zFormatStr.sDecimal(unidades, 3, 3, True, False, 11)
                    impresion.EscribirTexto(linea)
                    linea = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(5888), 20, 0)
                    linea &= " " & CapaUtil.zFormatStr.sDecimal(total, 6, 2, True, False, 11)
                    impresion.EscribirTexto(linea)
                    linea = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(13864), 20, 0)
                    linea &= " " & CapaUtil.zFormatStr.sDecimal(coste, 6, 2, True, False, 11)
                    impresion.EscribirTexto(linea)
                    unidades = 0
                    total = 0
                    coste = 0
                    impresion.EscribirTexto(vt.Ralla)

                    linea = zFormatStr.sDecimal(rowD.Numerico5, 0, 0, True, False, 3, zFormatStr.TipoAlineado.Izquierda)
                    linea &= " " & DepartmentLookup.ObtenerDescripcion(rowD.Numerico5, True)
                    impresion.EscribirTexto(linea)
                    impresion.EscribirTexto(lineadescip & "    " & Traducs.Traducs.Traduc(3529).ToUpper & "  " & Traducs.Traducs.Traduc(3370).ToUpper & "    " & Traducs.Traducs.Traduc(5991))
                    impresion.EscribirTexto(vt.Ralla)
                End If

                ' CodigoODescripcion 1 fills the first column with the article code and 2 with the
                ' description, both left aligned to longdescripcion.
                If CodigoODescripcion = 1 Then
                    linea = zFormatStr.sDecimal(rowD.Numerico3, 0, 0, True, False, longdescripcion, zFormatStr.TipoAlineado.Izquierda)
                End If
                If CodigoODescripcion = 2 Then
                    linea = zFormatStr.sString(rowD.Cadena1, longdescripcion, zFormatStr.TipoAlineado.Izquierda)
                End If

                ' Each figure takes 8 characters: units with 3 decimals, amount and cost with 2.
                linea &= " " & CapaUtil.zFormatStr.sDecimal(rowD.Numerico1, 3, 3, True, False, 8)
                linea &= " " & CapaUtil.zFormatStr.sDecimal(rowD.Numerico2, 6, 2, True, False, 8)
                linea &= " " & CapaUtil.zFormatStr.sDecimal(rowD.Numerico4, 6, 2, True, False, 8)
                impresion.EscribirTexto(linea)
                unidades += rowD.Numerico1
                total += rowD.Numerico2
                coste += rowD.Numerico4

                totunid5102 += rowD.Numerico1
                tottotal5102 += rowD.Numerico2
                totcoste5102 += rowD.Numerico4
                tunid5Tmp = rowD.Numerico5
                primero = False
            Next

            ' No break follows the last department, so its subtotals are printed here; this is
            ' skipped when the table had no rows.
            If Not primero Then
                impresion.EscribirTexto(" ")
                linea = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(7084), 20, 0)
                linea &= " " & CapaUtil.zFormatStr.sDecimal(unidades, 3, 3, True, False, 11)
                impresion.EscribirTexto(linea)
                linea = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(5888), 20, 0)
                linea &= " " & CapaUtil.zFormatStr.sDecimal(total, 6, 2, True, False, 11)
                impresion.EscribirTexto(linea)

                linea = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(13864), 20, 0)
                linea &= " " & CapaUtil.zFormatStr.sDecimal(coste, 6, 2, True, False, 11)
                impresion.EscribirTexto(linea)
                impresion.EscribirTexto(vt.Ralla)
            End If

            ' The grand totals are printed even when there were no rows, and then show zeros.
            linea = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(7108), 25, 0)
            linea &= " " & CapaUtil.zFormatStr.sDecimal(totunid5102, 3, 3, True, False, 11)
            impresion.EscribirTexto(linea)
            linea = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(7109), 25, 0)
            linea &= " " & CapaUtil.zFormatStr.sDecimal(tottotal5102, 6, 2, True, False, 11)
            impresion.EscribirTexto(linea)
            linea = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(13865), 25, 0)
            linea &= " " & CapaUtil.zFormatStr.sDecimal(totcoste5102, 6, 2, True, False, 11)
            impresion.EscribirTexto(linea)
            impresion.EscribirTexto(vt.Ralla)
            impresion.EscribirTexto(" ")

            linea = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(5987), vt.Ancho, 2)
            impresion.EscribirTexto(linea)
            linea = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(5988), vt.Ancho, 2)
            impresion.EscribirTexto(linea)
            ' The third footer line appends NombreImpuesto to its translated text.
            linea = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(5989) & CStr(NombreImpuesto), vt.Ancho, 2)
            impresion.EscribirTexto(linea)
            impresion.EscribirTexto(" ")
            linea = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(5900), vt.Ancho, 2)
            impresion.EscribirTexto(linea)


        End Sub

    End Class
End Class


Partial Public Class SalesReports3
    Public Class CommissionsListReport
        Inherits ParameterListing
        Private TablaComisiones As New DsInformes.ComisionesDataTable

        ''' <summary>
        ''' The rows built here are added to the TablaComisiones field, which is bound only after
        ''' the loops finish.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            Dim dtRelpubli As CapaDatosProcesos.DsInformesDos.DtRelacionesPublicasDataTable = New CapaDatosProcesos.DsInformesDos.DtRelacionesPublicasDataTable
            Dim rowA, rowC, rowD As CapaDatosProcesos.DsInformesDos.DtRelacionesPublicasRow

            Dim filtro As String = ""

            ' The filter always excludes Tipo 4 and keeps only rows whose Entrada is true; a Turno
            ' of 'T' leaves out the shift condition. If OpcionListar matches none of the three
            ' options, filtro stays empty.
            If ParametroSQL("OpcionListar") = "'T'" Then

                If ParametroSQL("Turno") = "'T'" Then
                    filtro = "Tipo <> 4 AND " & "Terminal >= " & ParametroSQL("TerminalInicial") & " AND " & "Terminal <= " & ParametroSQL("TerminalFinal") & " AND " & "Fecha >= " & ParametroSQL("FechaInicial") & " AND " & "Fecha <= " & ParametroSQL("FechaFinal") & " AND " & "Entrada = 'True'"
                Else
                    filtro = "Tipo <> 4 AND " & "Terminal >= " & ParametroSQL("TerminalInicial") & " AND " & "Terminal <= " & ParametroSQL("TerminalFinal") & " AND " & "Fecha >= " & ParametroSQL("FechaInicial") & " AND " & "Fecha <= " & ParametroSQL("FechaFinal") & " AND " & "Turno = " & ParametroSQL("Turno") & " AND " & "Entrada = 'True'"
                End If
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then

                ' The helper returns a parenthesised condition for locals, and an empty "()" is
                ' replaced by Terminal = 0. The replacement carries its own surrounding spaces
                ' because the concatenation adds none around param.
                Dim param As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If param.Trim = "()" Then
                    param = " (Terminal = 0) "
                End If

                If ParametroSQL("Turno") = "'T'" Then
                    filtro = "Tipo <> 4 AND" & param & "AND " & "Fecha >= " & ParametroSQL("FechaInicial") & " AND " & "Fecha <= " & ParametroSQL("FechaFinal") & " AND " & "Entrada = 'True'"
                Else
                    filtro = "Tipo <> 4 AND" & param & "AND " & "Fecha >= " & ParametroSQL("FechaInicial") & " AND " & "Fecha <= " & ParametroSQL("FechaFinal") & " AND " & "Turno = " & ParametroSQL("Turno") & " AND " & "Entrada = 'True'"
                End If
            End If

            If ParametroSQL("OpcionListar") = "'G'" Then

                ' Terminal groups follow the same pattern as locals, with the condition built by
                ' GroupFilterBuilder.
                Dim paramG As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If paramG.Trim = "()" Then
                    paramG = " (Terminal = 0) "
                End If

                If ParametroSQL("Turno") = "'T'" Then
                    filtro = "Tipo <> 4 AND" & paramG & "AND " & "Fecha >= " & ParametroSQL("FechaInicial") & " AND " & "Fecha <= " & ParametroSQL("FechaFinal") & " AND " & "Entrada = 'True'"
                Else
                    filtro = "Tipo <> 4 AND" & paramG & "AND " & "Fecha >= " & ParametroSQL("FechaInicial") & " AND " & "Fecha <= " & ParametroSQL("FechaFinal") & " AND " & "Turno = " & ParametroSQL("Turno") & " AND " & "Entrada = 'True'"
                End If
            End If

            Dim camposagrupadosG As String = ""
            Dim tablasG As String = ""
            Dim camposOrderG As String

            ' Units and line totals are summed, and every other selected column, including
            ' Comision and the five Por_Comision percentages, is listed again in camposOrderG.
            camposagrupadosG = "Documentos_Lineas.RelacionesPublicas, " & "Documentos_Lineas.PLU, " & "SUM(Documentos_Lineas.Total_Real_Linea) AS Total_Real_Linea, " & "Relaciones_Publicas.Comision, " & "SUM(Documentos_Lineas.Unidades) AS Unidades, " & "Articulos.Descripcion, " & "Relaciones_Publicas.Nombre, " & "Articulos.Por_Comision1, " & "Articulos.Por_Comision2, " & "Articulos.Por_Comision3, " & "Articulos.Por_Comision4, " & "Articulos.Por_Comision5"

            ' The LEFT OUTER JOINs keep document lines whose PLU or public-relations code has no
            ' match; such rows have a null description, name, commission or percentages, which the
            ' IsXxxNull checks below handle.
            tablasG = "Documentos_Lineas " & "LEFT OUTER JOIN Articulos ON Documentos_Lineas.PLU = Articulos.Codigo " & "LEFT OUTER JOIN Relaciones_Publicas ON " & "Documentos_Lineas.RelacionesPublicas = Relaciones_Publicas.Codigo"

            camposOrderG = "Documentos_Lineas.RelacionesPublicas, " & "Documentos_Lineas.PLU, " & "Relaciones_Publicas.Comision, " & "Articulos.Descripcion, " & "Relaciones_Publicas.Nombre, " & "Articulos.Por_Comision1, " & "Articulos.Por_Comision2, " & "Articulos.Por_Comision3, " & "Articulos.Por_Comision4, " & "Articulos.Por_Comision5"

            MyBase.Ta.FillMasivo(dtRelpubli, camposagrupadosG, tablasG, filtro, "RelacionesPublicas", False, True, camposOrderG)

            ' Porcomisiones holds the five per-article percentages of the current PLU at indexes 0
            ' to 4.
            Dim Porcomisiones(4) As Decimal
            ' comisionamostrarI is the last used index of the three per-code parallel arrays, with
            ' -1 meaning none. comisionamostrarD is the last code seen, and its starting value of
            ' -1 makes the first row register.
            Dim comisionamostrarI As Integer = -1
            Dim comisionamostrarD As Decimal = -1
            Dim vComisionamostrar() As Decimal = Nothing
            Dim vNombrecomercial() As String = Nothing
            Dim vPorcentajecomision() As Decimal = Nothing

            ' These are the article arrays for the current code: jDescripcionarticulo is their
            ' last index and jPLUhostelero the last PLU. Both are reset after each code.
            Dim jDescripcionarticulo As Integer = -1
            Dim jPLUhostelero As Decimal = -1
            Dim vDescripcionarticulo() As Decimal = Nothing
            Dim vDescriRecortada() As String = Nothing
            Dim vPorcentajecomisionDescri() As Decimal = Nothing

            Dim TotalVenta As Decimal = 0
            Dim TotalUnidades As Decimal = 0
            Dim NumVeces As Decimal = 0
            ' Sorted by code, each change of RelacionesPublicas marks a new code, so every code is
            ' stored once, and the arrays grow by one slot with ReDim Preserve.
            For Each rowA In dtRelpubli.Select("", "RelacionesPublicas")
                If rowA.RelacionesPublicas <> comisionamostrarD Then
                    comisionamostrarD = rowA.RelacionesPublicas
                    comisionamostrarI += 1
                    If comisionamostrarI = 0 Then
                        ReDim vComisionamostrar(0)
                        ReDim vNombrecomercial(0)
                        ReDim vPorcentajecomision(0)
                    Else
                        ReDim Preserve vComisionamostrar(comisionamostrarI)
                        ReDim Preserve vNombrecomercial(comisionamostrarI)
                        ReDim Preserve vPorcentajecomision(comisionamostrarI)
                    End If
                    vComisionamostrar(comisionamostrarI) = comisionamostrarD
                    ' A missing name is replaced by translated text 7111, and a missing Comision
                    ' becomes scheme 0.
                    If Not rowA.IsNombreNull() Then vNombrecomercial(comisionamostrarI) = rowA.Nombre Else vNombrecomercial(comisionamostrarI) = Traducs.Traducs.Traduc(7111)
                    If Not rowA.IsComisionNull() Then vPorcentajecomision(comisionamostrarI) = rowA.Comision Else vPorcentajecomision(comisionamostrarI) = 0
                End If
            Next


            ' When the query returned no rows the index is -1 and this loop does not run, leaving
            ' TablaComisiones empty.
            For i As Integer = 0 To comisionamostrarI
                Dim Resultado As DataRow() = dtRelpubli.Select("RelacionesPublicas = " & vComisionamostrar(i), "PLU")

                For Each rowC In Resultado
                    ' The rows are sorted by PLU, so each distinct PLU of this code gets one array
                    ' entry.
                    If rowC.PLU <> jPLUhostelero Then
                        jPLUhostelero = rowC.PLU
                        jDescripcionarticulo += 1

                        If jDescripcionarticulo = 0 Then
                            ReDim vDescripcionarticulo(0)
                            ReDim vDescriRecortada(0)
                            ReDim vPorcentajecomisionDescri(0)
                        Else
                            ReDim Preserve vDescripcionarticulo(jDescripcionarticulo)
                            ReDim Preserve vDescriRecortada(jDescripcionarticulo)
                            ReDim Preserve vPorcentajecomisionDescri(jDescripcionarticulo)
                        End If
                        vDescripcionarticulo(jDescripcionarticulo) = jPLUhostelero

                        If Not rowC.IsDescripcionNull() Then vDescriRecortada(jDescripcionarticulo) = rowC.Descripcion Else vDescriRecortada(jDescripcionarticulo) = ""
                        If vPorcentajecomision(i) = 0 Then vPorcentajecomisionDescri(jDescripcionarticulo) = 0

                        ' A null article percentage counts as 0.
                        If Not rowC.IsPor_Comision1Null() Then Porcomisiones(0) = rowC.Por_Comision1 Else Porcomisiones(0) = 0
                        If Not rowC.IsPor_Comision2Null() Then Porcomisiones(1) = rowC.Por_Comision2 Else Porcomisiones(1) = 0
                        If Not rowC.IsPor_Comision3Null() Then Porcomisiones(2) = rowC.Por_Comision3 Else Porcomisiones(2) = 0
                        If Not rowC.IsPor_Comision4Null() Then Porcomisiones(3) = rowC.Por_Comision4 Else Porcomisiones(3) = 0
                        If Not rowC.IsPor_Comision5Null() Then Porcomisiones(4) = rowC.Por_Comision5 Else Porcomisiones(4) = 0

                        ' The code's scheme number chooses the percentage: 1 to 5 select
                        ' Por_Comision1 to Por_Comision5 of the article. With 0 or any other value
                        ' the slot stays 0, since slots added by ReDim start at 0. Example:
                        ' Comision 3 with Por_Comision3 at 7.5 gives 7.5.
                        If vPorcentajecomision(i) = 0 Then vPorcentajecomisionDescri(jDescripcionarticulo) = 0
                        If vPorcentajecomision(i) = 1 Then vPorcentajecomisionDescri(jDescripcionarticulo) = Porcomisiones(0)
                        If vPorcentajecomision(i) = 2 Then vPorcentajecomisionDescri(jDescripcionarticulo) = Porcomisiones(1)
                        If vPorcentajecomision(i) = 3 Then vPorcentajecomisionDescri(jDescripcionarticulo) = Porcomisiones(2)
                        If vPorcentajecomision(i) = 4 Then vPorcentajecomisionDescri(jDescripcionarticulo) = Porcomisiones(3)
                        If vPorcentajecomision(i) = 5 Then vPorcentajecomisionDescri(jDescripcionarticulo) = Porcomisiones(4)
                    End If
                Next

                ' For each distinct PLU this sums Total_Real_Linea and Unidades over all matching
                ' rows of the code, then appends one row. NumVeces is a running row number across
                ' all codes, starting at 1. Example: code 10 with PLUs 5 and 7, then code 12 with
                ' PLU 5, gives rows numbered 1, 2 and 3.
                For j As Integer = 0 To jDescripcionarticulo
                    Dim Resultado1 As DataRow() = dtRelpubli.Select("RelacionesPublicas = " & vComisionamostrar(i) & " AND " & "PLU = " & vDescripcionarticulo(j))
                    For Each rowD In Resultado1
                        TotalVenta = TotalVenta + rowD.Total_Real_Linea
                        TotalUnidades = TotalUnidades + rowD.Unidades
                    Next
                    NumVeces = NumVeces + 1
                    ' The fields not derived here are filled with an empty string and zeros.
                    TablaComisiones.AddComisionesRow(NumVeces, vComisionamostrar(i), vNombrecomercial(i), "", 0, vDescripcionarticulo(j), vDescriRecortada(j), TotalVenta, vPorcentajecomisionDescri(j), TotalUnidades, 0, 0)
                    ' The sums are cleared so that each PLU's row carries only its own sale and
                    ' units.
                    TotalVenta = 0
                    TotalUnidades = 0
                Next
                ' Clearing the article arrays and both markers starts the next code's article list
                ' at index 0. If jPLUhostelero were not reset, a code whose first PLU equalled the
                ' previous code's last PLU would lose that article.
                vDescripcionarticulo = Nothing
                vDescriRecortada = Nothing
                vPorcentajecomisionDescri = Nothing
                jPLUhostelero = -1
                jDescripcionarticulo = -1
            Next

            ' TablaComisiones is bound only after every code and article row has been added.
            MyBase.EnlazarListado(TablaComisiones)

        End Sub
    End Class
End Class
