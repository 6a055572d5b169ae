' Builds and prints a department sales report from document lines.
' DepartmentDataSource.GenerarDatos turns the report parameters into a WHERE clause: terminal
' range, local or group terminal filter, shift, and an optional salon or home-delivery filter. It
' loads grouped line totals through Ta.FillMasivo, collects every main and auxiliary department
' code, and sums units and amounts per code. It adds each department's percentage of the grand
' total and binds the rows with EnlazarListado. DepartmentListingWriter.ImprimirListado prints a
' fixed-width text listing from DeparPlus rows: a parameter header, one line per row, totals and a
' footer.
Imports CapaDatos
Imports CapaUtil.zClsListado
Imports System.Data.SqlClient
Imports CapaUtil.zSQL
Imports CapaUtil.zFormatStr
Imports CapaDatosProcesos.DsInformes

Partial Public Class SalesReports3

    ''' <summary>
    ''' Renders the department listing as plain text lines through clsImpresionGeneral, sized to the
    ''' printer's character width.
    ''' </summary>
    Class DepartmentListingWriter
        Inherits ParameterListing

        Protected Overrides Sub ImprimirListado(ByVal VTrabajo As CapaUtil.zClsListado.VarTrabajo,
                                            ByVal JuegoCaracteres As PrintSettings,
                                            ByVal clsImpresionGeneral As CapaUtil.zClsImpresionGeneral)
            Dim StrLineaTexto As String
            Dim StrNum1 As String, StrNum2 As String, StrNum3 As String

            Dim HayQueNumerar As Boolean
            Dim TerminalActual As Integer = 0

            HayQueNumerar = False
            ' The numbering flag arrives as a parameter value converted with CBool, so it must
            ' hold something CBool accepts.
            If CBool(ParametroSQL("HayQueNumerar")) = True Then
                HayQueNumerar = True
            End If


            ' Uses the printer width with a floor of 56 characters, so the description column
            ' below is never narrower than 29 (56 - 27).
            VTrabajo.Ancho = CInt(JuegoCaracteres.Impresora.Ancho_Caracteres)
            If VTrabajo.Ancho < 56 Then
                VTrabajo.Ancho = 56
            End If

            ' One dash line of the full width, reused as every separator in the listing.
            VTrabajo.Ralla = New String("-", VTrabajo.Ancho)

            'TITULO EMPRESA (OPCIONAL)
            If Parametro("ParamNombreEmp") <> "" Then
                ' The company block prints only when a company name is set; once it prints, the
                ' address, town and tax-id lines are always written, even if empty.
                StrLineaTexto = sString(Parametro("ParamNombreEmp"), VTrabajo.Ancho, TipoAlineado.Centro)
                clsImpresionGeneral.EscribirTexto(StrLineaTexto)

                StrLineaTexto = sString(Parametro("ParamDireccionEmp"), VTrabajo.Ancho, TipoAlineado.Centro)
                clsImpresionGeneral.EscribirTexto(StrLineaTexto)

                StrLineaTexto = sString(Parametro("ParamPoblacionEmp"), VTrabajo.Ancho, TipoAlineado.Centro)
                clsImpresionGeneral.EscribirTexto(StrLineaTexto)

                StrLineaTexto = sString(Parametro("ParamNifEmp"), VTrabajo.Ancho, TipoAlineado.Centro)
                clsImpresionGeneral.EscribirTexto(StrLineaTexto)

                clsImpresionGeneral.EscribirTexto(" ")
            End If

            'TITULO LISTADO
            clsImpresionGeneral.EscribirTexto(Me.TituloListado)

            ' CDate converts the stored parameter text, so the printed date format follows the
            ' current culture.
            clsImpresionGeneral.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            clsImpresionGeneral.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            clsImpresionGeneral.EscribirTexto(Traducs.Traducs.Traduc(5891) & Parametro("Turno").ToString)

            'DESCRIPCION LISTADOS POR TERMINAL
            If ParametroSQL("OpcionListar") = "'T'" Then
                ' Terminal options 'T' and 'L' are compared with their quoted SQL form from
                ' ParametroSQL, while the group option below is compared with the raw Parametro
                ' value "G".
                clsImpresionGeneral.EscribirTexto(Traducs.Traducs.Traduc(5892) & Parametro("TerminalInicial"))
                clsImpresionGeneral.EscribirTexto(Parametro("DescTermIni"))
                clsImpresionGeneral.EscribirTexto(Traducs.Traducs.Traduc(5893) & Parametro("TerminalFinal"))
                clsImpresionGeneral.EscribirTexto(Parametro("DescTermFin"))
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                clsImpresionGeneral.EscribirTexto(Traducs.Traducs.Traduc(5894) & Parametro("TerminalInicial"))
                clsImpresionGeneral.EscribirTexto(Parametro("DescTermIni"))
                clsImpresionGeneral.EscribirTexto(Traducs.Traducs.Traduc(5895) & Parametro("TerminalFinal"))
                clsImpresionGeneral.EscribirTexto(Parametro("DescTermFin"))
            End If
            If Parametro("OpcionListar") = "G" Then
                clsImpresionGeneral.EscribirTexto(Traducs.Traducs.Traduc(13613) & Parametro("TerminalInicial"))
                clsImpresionGeneral.EscribirTexto(Parametro("DescTermIni"))
                clsImpresionGeneral.EscribirTexto(Traducs.Traducs.Traduc(13614) & Parametro("TerminalFinal"))
                clsImpresionGeneral.EscribirTexto(Parametro("DescTermFin"))
            End If

            ' TipoSeleccion 1, 2 and 3 pick a filter description; any other value with ConFiltro
            ' set prints an empty line.
            Dim TextoFiltrado As String = ""
            If CBool(ParametroSQL("ConFiltro")) = True Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    TextoFiltrado = "Filtrado por : BARRA"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    TextoFiltrado = "Filtrado por:Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
                End If
                If ParametroInt("TipoSeleccion") = 3 Then
                    TextoFiltrado = "Filtrado por : SERVICIO A DOMICILIO"
                End If
                clsImpresionGeneral.EscribirTexto(TextoFiltrado)
            End If

            If MostrarHoraImpresion Then
                clsImpresionGeneral.EscribirTexto(Traducs.Traducs.Traduc(5896) & Date.Now.ToLongTimeString)
            End If

            If HayQueNumerar Then

                ' The listing number comes from TerminalMaintenanceValidator for the initial
                ' terminal only.
                TerminalActual = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                clsImpresionGeneral.EscribirTexto(Traducs.Traducs.Traduc(5897) & TerminalActual)
            End If
            clsImpresionGeneral.EscribirTexto(VTrabajo.Ralla)

            ' 27 columns are reserved for the number fields: units 9, amount 10 and percent 5
            ' wide, plus the three separating spaces. With width 56 the description gets 29
            ' characters.
            Dim alcance As Integer = VTrabajo.Ancho - 27
            ' Pads and then cuts the label to exactly alcance characters, so the header lines up
            ' with the description column of the data rows.
            Dim cad As String = "DESCRIP.".PadRight(alcance, " "c)
            cad = cad.Substring(0, alcance)
            clsImpresionGeneral.EscribirTexto(cad & "     " & Traducs.Traducs.Traduc(3529).ToUpper & "    " & Traducs.Traducs.Traduc(3370).ToUpper & "     %")
            clsImpresionGeneral.EscribirTexto(VTrabajo.Ralla)

            Dim Unidades As Decimal = 0
            Dim Total As Decimal = 0
            ' An empty filter selects every row, sorted ascending by NumericoInt1.
            For Each dr2 As DeparPlusRow In DeparPlus.Select("", "NumericoInt1")
                StrNum1 = sString(dr2.Cadena1, alcance)
                ' Field widths 9, 10 and 5 match the header spacing, so each data line totals
                ' alcance + 27 = VTrabajo.Ancho characters.
                StrNum2 = sDecimal(dr2.Numerico1, 3, 3, True, False, 9, TipoAlineado.Derecha)
                StrNum3 = sDecimal(dr2.Numerico2, 6, 2, True, False, 10, TipoAlineado.Derecha)

                StrLineaTexto = sDecimal(dr2.Numerico3, 5, 2, False, False, 5, TipoAlineado.Derecha)

                clsImpresionGeneral.EscribirTexto(StrNum1 & " " & StrNum2 & " " & StrNum3 & " " & StrLineaTexto)
                ' Grand totals are summed here from the printed rows, units from Numerico1 and
                ' amount from Numerico2.
                Unidades += dr2.Numerico1
                Total += dr2.Numerico2

            Next

            clsImpresionGeneral.EscribirTexto(VTrabajo.Ralla)

            ' Total lines use a 20-character label plus an 11-wide value (32 characters), which
            ' always fits within the 56-character minimum width.
            StrNum1 = sString(Traducs.Traducs.Traduc(5986), 20)
            StrNum2 = sDecimal(Unidades, 3, 3, True, False, 11, TipoAlineado.Derecha)
            clsImpresionGeneral.EscribirTexto(StrNum1 & " " & StrNum2)
            StrNum1 = sString(Traducs.Traducs.Traduc(5899), 20)
            StrNum2 = sDecimal(Total, 6, 2, True, False, 11, TipoAlineado.Derecha)
            clsImpresionGeneral.EscribirTexto(StrNum1 & " " & StrNum2)
            clsImpresionGeneral.EscribirTexto(VTrabajo.Ralla)
            clsImpresionGeneral.EscribirTexto(" ")


            StrLineaTexto = sString(Traducs.Traducs.Traduc(5987), VTrabajo.Ancho, TipoAlineado.Centro)
            clsImpresionGeneral.EscribirTexto(StrLineaTexto)
            StrLineaTexto = sString(Traducs.Traducs.Traduc(5988), VTrabajo.Ancho, TipoAlineado.Centro)
            clsImpresionGeneral.EscribirTexto(StrLineaTexto)
            ' The third footer line appends NombreImpuesto to its translated text.
            StrLineaTexto = sString(Traducs.Traducs.Traduc(5989) & NombreImpuesto, VTrabajo.Ancho, TipoAlineado.Centro)
            clsImpresionGeneral.EscribirTexto(StrLineaTexto)
            clsImpresionGeneral.EscribirTexto(" ")
            StrLineaTexto = sString(Traducs.Traducs.Traduc(5900), VTrabajo.Ancho, TipoAlineado.Centro)
            clsImpresionGeneral.EscribirTexto(StrLineaTexto)
        End Sub
    End Class

    Partial Class DepartmentDataSource

        Inherits ParameterListing
        ''' <summary>
        ''' Output rows built by GenerarDatos and bound to the listing at its end.
        ''' </summary>
        Private ReportRowSource As New DsInformes.DeparPlusDataTable

        ''' <summary>
        ''' Builds the department rows in three stages. It queries grouped line totals, collects the
        ''' department codes to report, then sums each code's units and amounts and computes
        ''' percentages.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            Dim IvaIncluido As Boolean
            ' When set, lines flagged IVA_Incluido contribute their Real_Linea totals; otherwise
            ' the Con_Rec_Dto totals are used.
            If CBool(ParametroSQL("IvaIncluido")) = True Then
                IvaIncluido = True
            Else
                IvaIncluido = False
            End If

            Dim DtTemp As New DtDepartamentosDataTable
            Dim Dr As DtDepartamentosRow
            Dim MaTotal() As Decimal = Nothing
            Dim MaCaption() As String = Nothing
            ' ConFiltro controls two things: the extra WHERE conditions and the join that brings
            ' in Documentos_Cabecera, which those conditions reference.
            Dim ConFiltro As Boolean = CBool(ParametroSQL("ConFiltro"))

            'PREPARACION DATATABLE
            Dim StrWhere As String = ""
            ' Every WHERE variant excludes Tipo 4 and keeps only Personal = 'True'. A Turno of 'T'
            ' means no shift condition. If OpcionListar is none of 'T', 'L' or 'G', StrWhere stays
            ' empty.
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    StrWhere = "Documentos_Lineas.Tipo <> 4 AND" & _
                        " Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND" & _
                                " Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & " AND" & _
                                " Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND" & _
                                " Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND" & _
                                " Documentos_Lineas.Personal = 'True'"
                Else
                    StrWhere = "Documentos_Lineas.Tipo <> 4 AND" & _
                       " Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND" & _
                               " Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & " AND" & _
                               " Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND" & _
                               " Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND" & _
                               " Documentos_Lineas.Personal = 'True' AND Documentos_Lineas.Turno = " & ParametroSQL("Turno")
                End If
            End If

            Dim strTerminales As String

            If ParametroSQL("OpcionListar") = "'L'" Then

                ' The terminal predicate is concatenated directly between two "AND" words, so it
                ' must carry its own surrounding spaces. The fallback string below does.
                strTerminales = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")
                ' An empty list "()" is replaced by Terminal = 0, keeping the SQL valid while
                ' matching only terminal 0.
                If strTerminales.Trim() = "()" Then
                    strTerminales = " (Documentos_Lineas.Terminal = 0) "
                End If

                If ParametroSQL("Turno") = "'T'" Then
                    StrWhere = "Documentos_Lineas.Tipo <> 4 AND" & strTerminales & "AND" & _
                               " Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND" & _
                               " Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND" & _
                               " Documentos_Lineas.Personal = 'True'"
                Else
                    StrWhere = "Documentos_Lineas.Tipo <> 4 AND" & strTerminales & "AND" & _
                       " Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND" & _
                       " Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND" & _
                       " Documentos_Lineas.Personal = 'True' AND Documentos_Lineas.Turno = " & ParametroSQL("Turno")
                End If
            End If
            Dim strTerminalesArray As String

            If ParametroSQL("OpcionListar") = "'G'" Then

                ' The group filter follows the same contract as the local filter above, with the
                ' same "()" fallback.
                strTerminalesArray = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")
                If strTerminalesArray.Trim() = "()" Then
                    strTerminalesArray = " (Documentos_Lineas.Terminal = 0) "
                End If

                If ParametroSQL("Turno") = "'T'" Then
                    StrWhere = "Documentos_Lineas.Tipo <> 4 AND" & strTerminalesArray & "AND" & _
                               " Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND" & _
                               " Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND" & _
                               " Documentos_Lineas.Personal = 'True'"
                Else
                    StrWhere = "Documentos_Lineas.Tipo <> 4 AND" & strTerminalesArray & "AND" & _
                       " Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND" & _
                       " Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND" & _
                       " Documentos_Lineas.Personal = 'True' AND Documentos_Lineas.Turno = " & ParametroSQL("Turno")
                End If
            End If
            ' These conditions are appended with a leading AND, so they assume StrWhere was
            ' already filled by one of the terminal options.
            If ConFiltro Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    StrWhere = StrWhere & " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If

                If ParametroInt("TipoSeleccion") = 2 Then
                    StrWhere = StrWhere & " AND (Documentos_Cabecera.Salon >= " & ParametroSQL("FiltroSalonInicial") & " AND Documentos_Cabecera.Salon <=" & ParametroSQL("FiltroSalonFinal") & ") AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If

                If ParametroInt("TipoSeleccion") = 3 Then
                    StrWhere = StrWhere & " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'True')"
                End If
            End If

            Dim StrSelect As String = ""
            Dim StrJoin As String = ""
            Dim StrGroup As String = ""


            ' Sums are taken per department and IVA flag, so one department can come back as
            ' several rows. Combined lines also carry separate base and auxiliary amounts.
            StrSelect = "Documentos_Lineas.Departamento, Documentos_Lineas.Departamento_Aux_Combinado, " & _
                "SUM(Documentos_Lineas.Unidades)AS Unidades, " & _
                "SUM(Documentos_Lineas.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto, " & _
                "SUM(Documentos_Lineas.Total_Real_Linea) AS Total_Real_Linea, " & _
                "Documentos_Lineas.IVA_Incluido, " & _
                "SUM(Documentos_Lineas.Total_Base_Comb_Con_Rec_Dto) AS Total_Base_Comb_Con_Rec_Dto, " & _
                "SUM(Documentos_Lineas.Total_Base_Comb_Real_Linea) AS Total_Base_Comb_Real_Linea, " & _
                "SUM(Documentos_Lineas.Total_Aux_Comb_Con_Rec_Dto) AS Total_Aux_Comb_Con_Rec_Dto, " & _
                "SUM(Documentos_Lineas.Total_Aux_Comb_Real_Linea) AS Total_Aux_Comb_Real_Linea, " & _
                "Departamentos_1.Descripcion AS Nom_Depar, Departamentos.Descripcion AS Nom_Depar_Aux"

            If ConFiltro Then

                ' The filtered query joins the header by Serie and Numero. Departamentos is joined
                ' twice: Departamentos_1 gives the main department name and Departamentos the
                ' auxiliary one.
                StrJoin = "dbo.Documentos_Cabecera INNER JOIN dbo.Documentos_Lineas ON 
                                                    dbo.Documentos_Cabecera.Serie = dbo.Documentos_Lineas.Serie AND dbo.Documentos_Cabecera.Numero = dbo.Documentos_Lineas.Numero 
                                                LEFT OUTER JOIN dbo.Departamentos ON 
                                                    dbo.Documentos_Lineas.Departamento_Aux_Combinado = dbo.Departamentos.Codigo
                                                LEFT OUTER JOIN dbo.Departamentos AS Departamentos_1 ON 
                                                    dbo.Documentos_Lineas.Departamento = Departamentos_1.Codigo"

            Else
                ' Without a filter no header join is needed. The right outer join keeps every line
                ' even when its auxiliary code has no department.
                StrJoin = "Departamentos RIGHT OUTER JOIN Documentos_Lineas ON " & _
                "Departamentos.Codigo = Documentos_Lineas.Departamento_Aux_Combinado " & _
                "LEFT OUTER JOIN Departamentos AS Departamentos_1 ON " & _
                "Documentos_Lineas.Departamento = Departamentos_1.Codigo"
            End If

            ' The GROUP BY must list every non-aggregated column of StrSelect, or the query fails.
            StrGroup = "Documentos_Lineas.Departamento, " & _
                       "Documentos_Lineas.IVA_Incluido," & _
                       "Departamentos_1.Descripcion, " & _
                       "Departamentos.Descripcion, " & _
                       "Documentos_Lineas.Departamento_Aux_Combinado"

            Ta.FillMasivo(DtTemp, StrSelect, _
                          StrJoin, _
                          StrWhere, "Departamento", False, True, StrGroup)

            ' NumDepartamentos holds the highest used index. It starts at -1, so with no rows the
            ' later loops over 0 To NumDepartamentos never run.
            Dim NumDepartamentos As Integer = -1
            Dim DepartamentoOld As Decimal = -1

            ' A new code is detected only when Departamento differs from the previous row, so each
            ' code is counted once when its rows are adjacent. For example, rows 3, 3, 5 give
            ' MaTotal {3, 5} and NumDepartamentos 1.
            For Each Dr In DtTemp
                If Dr.Departamento <> DepartamentoOld Then
                    DepartamentoOld = Dr.Departamento
                    NumDepartamentos += 1
                    If NumDepartamentos = 0 Then
                        ReDim MaTotal(0)
                        ReDim MaCaption(0)
                    Else
                        ReDim Preserve MaTotal(NumDepartamentos)
                        ReDim Preserve MaCaption(NumDepartamentos)
                    End If
                    ' MaTotal stores department codes, not amounts; MaCaption holds the matching
                    ' names at the same index.
                    MaTotal(NumDepartamentos) = DepartamentoOld
                    If Not Dr.IsNom_DeparNull Then
                        MaCaption(NumDepartamentos) = Dr.Nom_Depar
                    Else
                        MaCaption(NumDepartamentos) = ""
                    End If
                End If
            Next

            DepartamentoOld = -1

            Dim Encontrado As Boolean = False

            ' Adds auxiliary or combined codes that never appear as a main department, named from
            ' Nom_Depar_Aux. For example, a row with Departamento 3 and auxiliary 7 extends {3, 5}
            ' to {3, 5, 7}.
            For Each Dr In DtTemp

                'TRATAMIENTO LINEAS COMBINADAS Y AUXILIARES

                If Dr.Departamento_Aux_Combinado > 0 Then
                    ' Linear search of the codes collected so far.
                    For i As Integer = 0 To NumDepartamentos
                        Encontrado = False
                        If MaTotal(i) = Dr.Departamento_Aux_Combinado Then
                            Encontrado = True
                            Exit For
                        End If
                    Next
                    If Not Encontrado Then
                        DepartamentoOld = Dr.Departamento_Aux_Combinado
                        NumDepartamentos = NumDepartamentos + 1
                        If NumDepartamentos = 0 Then
                            ReDim MaTotal(0)
                            ReDim MaCaption(0)
                        Else
                            ReDim Preserve MaTotal(NumDepartamentos)
                            ReDim Preserve MaCaption(NumDepartamentos)
                        End If
                        MaTotal(NumDepartamentos) = DepartamentoOld
                        If Not Dr.IsNom_Depar_AuxNull Then
                            MaCaption(NumDepartamentos) = Dr.Nom_Depar_Aux
                        Else
                            MaCaption(NumDepartamentos) = ""
                        End If
                    End If
                End If
            Next

            ' Orden starts at 100 and is incremented before each row is added, so the first
            ' department row gets 101.
            Dim Total As Decimal = 0, Cantidad As Decimal = 0
            Dim TotalListado As Decimal = 0
            Dim Orden As Integer = 100
            Dim MisDatos() As DataRow

            For i As Integer = 0 To NumDepartamentos
                ' Takes every row where the code is either the main or the auxiliary department.
                ' Cantidad adds each such row's full units, so a combined row's units count under
                ' both of its departments.
                MisDatos = DtTemp.Select("Departamento = " & MaTotal(i) & " OR Departamento_Aux_Combinado = " & MaTotal(i))
                For j As Integer = 0 To MisDatos.Length - 1
                    Dr = DirectCast(MisDatos(j), DtDepartamentosRow)
                    Cantidad += Dr.Unidades
                    ' Plain rows contribute their whole-line total. Combined rows split: the base
                    ' amount goes to the main department and the auxiliary amount to the auxiliary
                    ' one, and both go in if the two codes are equal.
                    If Dr.Departamento_Aux_Combinado <= 0 Then
                        If IvaIncluido And Dr.IVA_Incluido Then
                            Total += Dr.Total_Real_Linea
                        Else
                            Total += Dr.Total_Con_Rec_Dto
                        End If
                    Else
                        If Dr.Departamento = MaTotal(i) Then
                            If IvaIncluido And Dr.IVA_Incluido Then
                                Total += Dr.Total_Base_Comb_Real_Linea
                            Else
                                Total += Dr.Total_Base_Comb_Con_Rec_Dto
                            End If
                        End If
                        If Dr.Departamento_Aux_Combinado = MaTotal(i) Then
                            If IvaIncluido And Dr.IVA_Incluido Then
                                Total += Dr.Total_Aux_Comb_Real_Linea
                            Else
                                Total += Dr.Total_Aux_Comb_Con_Rec_Dto
                            End If
                        End If
                    End If
                Next
                Orden += 1
                ' The percentage column is passed as 0 here and filled in once the grand total is
                ' known.
                ReportRowSource.AddDeparPlusRow(New Decimal(Orden), FechaMinima, Cantidad, Total, 0, MaTotal(i), 0, 0, MaCaption(i), "", "", 0)
                TotalListado += Total
                ' Resets the per-department accumulators before the next code.
                Cantidad = 0 : Total = 0
            Next

            ' Percentages are computed only for a positive grand total, which avoids dividing by
            ' zero; otherwise they stay 0. For example, departments totalling 30 and 70 get 30 and
            ' 70.
            If TotalListado > 0 Then
                Dim Porcentaje As Decimal = 0
                For Each DrPerson As DeparPlusRow In ReportRowSource
                    ' Numerico2 holds each department's amount, matching the Total passed to
                    ' AddDeparPlusRow.
                    Porcentaje = (DrPerson.Numerico2 * 100) / TotalListado
                    DrPerson.Numerico3 = Porcentaje
                Next
            End If


            'TEXTO FILTRADO
            Dim TextoFiltrado As String = ""
            If ConFiltro Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    TextoFiltrado = "Filtrado por : BARRA"
                End If

                If ParametroInt("TipoSeleccion") = 2 Then
                    TextoFiltrado = "Filtrado por : Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
                End If

                If ParametroInt("TipoSeleccion") = 3 Then
                    TextoFiltrado = "Filtrado por : SERVICIO A DOMICILIO"
                End If
            End If
            ' Stores the filter description as the DescParam parameter for the bound listing.
            AsignarParametro("DescParam", TextoFiltrado)

            Dim MDatos() As DataRow = ReportRowSource.Select("", "NumericoInt1")
            EnlazarListado(ReportRowSource)


        End Sub

    End Class

End Class
