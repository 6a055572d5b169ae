' Builds the department and product sales listing from sales lines filtered by terminal, date,
' shift, salon and department ranges and grouped per product and salon. It turns them into report
' rows in two passes. The first pass emits rows for plain products. The second emits rows for
' combined products, crediting both the base product and its auxiliary with their own share of the
' combined amounts. Rows are re-sorted on Numerico3, header texts and company data become report
' parameters, and a header-level query of diners per salon feeds the TotalComensales sub-report.
Imports CapaUtil
Imports Traducs.Traducs

Partial Class SalesReports
    Public Class DepartmentSalesPlusReport : Inherits ParameterListing

        Protected Overrides Sub GenerarDatos()
            Dim Tabla As New DsInformes.GeneralDataTable
            Dim dtPlu As New DsInformes.DtDepartamentosPlus1DataTable
            Dim Fila As DsInformes.DtDepartamentosPlus1Row
            Dim Plus() As Decimal = Nothing
            Dim Nombres() As String = Nothing
            ' When this global switch is set, lines flagged IVA_Incluido are valued with their
            ' real line total; otherwise, and for lines without the flag, the total with
            ' surcharges and discounts is used.
            Dim IVAIncluido As Boolean = AppState.GeneralParams.Plus_Depar_Venta
            Dim sWhereBase_1 As String = ""
            ' The shift parameter 'T' means all shifts, so the Turno condition is appended only
            ' for a specific shift; both branches share the same type, terminal, date and Personal
            ' filters.
            If ParametroSQL("Turno") = "'T'" Then
                sWhereBase_1 = "Documentos_Lineas.Tipo <> 4 AND Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & " AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND Documentos_Lineas.Personal = 'False'"
            Else
                sWhereBase_1 = "Documentos_Lineas.Tipo <> 4 AND Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & " AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND Documentos_Lineas.Personal = 'False' AND Documentos_Lineas.Turno = " & ParametroSQL("Turno")
            End If
            ' Salon lives on the document header, which is why the query joins Documentos_Cabecera
            ' by Serie and Numero.
            sWhereBase_1 = sWhereBase_1 & " AND dbo.Documentos_Cabecera.Salon >= " & ParametroSQL("SalonInicial") & " AND dbo.Documentos_Cabecera.Salon <= " & ParametroSQL("SalonFinal")
            sWhereBase_1 = sWhereBase_1 & " AND dbo.Documentos_Lineas.Departamento >= " & ParametroSQL("DeparInicial") & " AND dbo.Documentos_Lineas.Departamento <= " & ParametroSQL("DeparFinal")

            Dim sSelectMasivo_1 As String = ""
            Dim sFromMasivo_1 As String = ""
            ' Salon, Comensales, descriptions and IVA_Incluido are all part of the grouping, so
            ' one product can yield several rows in dtPlu; amounts and units are summed within
            ' each group.
            sSelectMasivo_1 = " dbo.Documentos_Lineas.PLU, dbo.Documentos_Lineas.PLU_Aux_Combinado, dbo.Documentos_Lineas.Tipo_De_Auxiliar, dbo.Documentos_Lineas.IVA_Incluido, dbo.Documentos_Lineas.Departamento, dbo.Documentos_Lineas.Descripcion_Base, dbo.Documentos_Lineas.Descripcion_Auxiliar, dbo.Documentos_Lineas.Departamento_Aux_Combinado, dbo.Articulos.Descripcion, SUM(dbo.Documentos_Lineas.Unidades) AS Unidades, SUM(dbo.Documentos_Lineas.PMC) AS PMC, SUM(dbo.Documentos_Lineas.Total_Real_Linea) AS Total_Real_Linea, SUM(dbo.Documentos_Lineas.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto, SUM(dbo.Documentos_Lineas.PMC_Base_Combinado) AS PMC_Base_Combinado, SUM(dbo.Documentos_Lineas.Total_Base_Comb_Real_Linea) AS Total_Base_Comb_Real_Linea, SUM(dbo.Documentos_Lineas.Total_Base_Comb_Con_Rec_Dto) AS Total_Base_Comb_Con_Rec_Dto, SUM(dbo.Documentos_Lineas.PMC_Aux_Combinado) AS PMC_Aux_Combinado, SUM(dbo.Documentos_Lineas.Total_Aux_Comb_Real_Linea) AS Total_Aux_Comb_Real_Linea, SUM(dbo.Documentos_Lineas.Total_Aux_Comb_Con_Rec_Dto) AS Total_Aux_Comb_Con_Rec_Dto, Departamentos_1.Descripcion AS NomDepar, dbo.Departamentos.Descripcion AS NomDeparAux,Documentos_Cabecera.Salon,Documentos_Cabecera.Comensales"
            ' Departments are joined twice: Departamentos_1 names the line's own department
            ' (NomDepar) and Departamentos names the auxiliary department of a combination
            ' (NomDeparAux). Both are outer joins, so lines without a match still appear, with
            ' null names.
            sFromMasivo_1 = "dbo.Documentos_Lineas INNER JOIN dbo.Documentos_Cabecera ON 
                                                dbo.Documentos_Lineas.Serie = dbo.Documentos_Cabecera.Serie AND 
                                                dbo.Documentos_Lineas.Numero = dbo.Documentos_Cabecera.Numero
                                            LEFT OUTER JOIN dbo.Departamentos ON 
                                                dbo.Documentos_Lineas.Departamento_Aux_Combinado = dbo.Departamentos.Codigo 
                                            LEFT OUTER JOIN dbo.Departamentos AS Departamentos_1 ON 
                                                dbo.Documentos_Lineas.Departamento = Departamentos_1.Codigo 
                                            LEFT OUTER JOIN  dbo.Articulos ON 
                                                dbo.Documentos_Lineas.PLU = dbo.Articulos.Codigo"

            ' The GROUP BY list must stay in step with the non-aggregated columns of the select
            ' above, or the query will fail.
            Dim vGroupMAsivoDos_1 As String = "dbo.Documentos_Lineas.PLU, dbo.Documentos_Lineas.PLU_Aux_Combinado, dbo.Documentos_Lineas.Tipo_De_Auxiliar, dbo.Documentos_Lineas.IVA_Incluido, dbo.Documentos_Lineas.Departamento, dbo.Documentos_Lineas.Descripcion_Base, dbo.Documentos_Lineas.Descripcion_Auxiliar, dbo.Documentos_Lineas.Departamento_Aux_Combinado, dbo.Articulos.Descripcion, Departamentos_1.Descripcion, dbo.Departamentos.Descripcion,Documentos_Cabecera.Salon,Documentos_Cabecera.Comensales"
            Ta.FillMasivo(dtPlu, sSelectMasivo_1, sFromMasivo_1, sWhereBase_1, "PLU", False, True, vGroupMAsivoDos_1)

            Dim Ind As Integer = -1
            Dim tmpPlu As Decimal = -1
            Dim tmpDeparPlu As Decimal
            Dim tmpNomDeparPlu As String
            Dim tmpSalon As String
            Dim tmpTotalUnidades As Decimal
            Dim tmpTotalImporte As Decimal
            Dim tmpClave As Decimal
            Dim tmp2 As Integer

            ' Collects the distinct plain products (PLU_Aux_Combinado <= 0) into the parallel
            ' arrays Plus and Nombres. A PLU counts as new only when it differs from the last one
            ' kept, so repeats are merged only when they come one after another.
            For Each Fila In dtPlu
                If Fila.PLU <> tmpPlu AndAlso Fila.PLU_Aux_Combinado <= 0 Then
                    tmpPlu = Fila.PLU
                    Ind = Ind + 1
                    If Ind = 0 Then
                        ReDim Plus(0)
                        ReDim Nombres(0)
                    Else
                        ReDim Preserve Plus(Ind)
                        ReDim Preserve Nombres(Ind)
                    End If
                    Plus(Ind) = tmpPlu
                    If Not Fila.IsDescripcionNull Then
                        Nombres(Ind) = Fila.Descripcion
                    Else
                        ' Products with no article record get a translated placeholder framed by
                        ' asterisks.
                        Nombres(Ind) = "**" & Traduc(13192) & "**"
                    End If

                End If
            Next

            tmpDeparPlu = 0
            tmpNomDeparPlu = ""
            'Primero los PLUs sin Combinado
            For tmp As Integer = 0 To Ind
                ' Each selected row becomes its own report row. The totals are reset after every
                ' AddGeneralRow, so nothing is summed across salons or groups here.
                Dim Donde As String = "PLU = " & Plus(tmp) & " AND PLU_Aux_Combinado <= 0"
                Dim FilasSel() As System.Data.DataRow = dtPlu.Select(Donde)
                For tmp2 = 0 To FilasSel.Length - 1
                    Fila = FilasSel(tmp2)
                    tmpTotalUnidades = tmpTotalUnidades + Fila.Unidades
                    If IVAIncluido And Fila.IVA_Incluido Then
                        tmpTotalImporte = tmpTotalImporte + Fila.Total_Real_Linea
                    Else
                        tmpTotalImporte = tmpTotalImporte + Fila.Total_Con_Rec_Dto
                    End If
                    tmpDeparPlu = Fila.Departamento
                    If Not Fila.IsNomDeparNull Then
                        tmpNomDeparPlu = Fila.NomDepar
                    Else
                        tmpNomDeparPlu = ""
                    End If
                    tmpSalon = SalonLookup.GetSalonName(Fila.Salon)
                    ' The sort key is the PLU padded to 13 digits with a 9 appended. For example,
                    ' PLU 125 gives 00000000001259, which CDec reads as 1259; combined entries
                    ' below append 99 instead, giving 12599.
                    tmpClave = CDec(CStr(Plus(tmp)).PadLeft(13, "0"c) & "9")
                    ' The first column takes the array index for plain products, while combined
                    ' products use a counter that starts at 101.
                    Tabla.AddGeneralRow(tmp, zSQL.FechaMinima, tmpTotalUnidades, tmpTotalImporte, Plus(tmp), 0, tmpDeparPlu, Fila.Salon, Fila.Comensales, 0, 0, tmpClave, 0, 0, 0, 0, 0, Nombres(tmp), tmpNomDeparPlu, tmpSalon, "", "", "", "", "", "", "")
                    tmpTotalUnidades = 0
                    tmpTotalImporte = 0
                Next
            Next

            ' The second pass starts from empty arrays, reusing Ind and tmpPlu the same way as the
            ' first pass.
            Ind = -1
            tmpPlu = -1
            Plus = Nothing
            Nombres = Nothing
            '*** RECOGEMOS LOS AUXILIARES
            For Each Fila In dtPlu
                ' Base side of combinations: each distinct PLU on a combined line with a positive
                ' auxiliary type. Its name is the base description plus a translated suffix chosen
                ' by type 1 or 2; any other type leaves the name as Nothing.
                If Fila.PLU <> tmpPlu AndAlso Fila.PLU_Aux_Combinado > 0 AndAlso Fila.Tipo_De_Auxiliar > 0 Then
                    tmpPlu = Fila.PLU
                    Ind = Ind + 1
                    If Ind = 0 Then
                        ReDim Plus(0)
                        ReDim Nombres(0)
                    Else
                        ReDim Preserve Plus(Ind)
                        ReDim Preserve Nombres(Ind)
                    End If
                    Plus(Ind) = tmpPlu
                    If Fila.Tipo_De_Auxiliar = 1 Then
                        Nombres(Ind) = Fila.Descripcion_Base & " " & Traduc(6178)
                    End If
                    If Fila.Tipo_De_Auxiliar = 2 Then
                        Nombres(Ind) = Fila.Descripcion_Base & " " & Traduc(6177)
                    End If
                End If
            Next

            ' Adds auxiliary products of combinations not yet in the list, using a linear search
            ' over Plus. encontrado is reset on each probe, so it ends True only on a match.
            ' Auxiliary names come from Descripcion_Auxiliar with their own type-based suffix.
            Dim encontrado As Boolean = False
            For Each Fila In dtPlu
                If Fila.PLU_Aux_Combinado > 0 AndAlso Fila.Tipo_De_Auxiliar > 0 Then
                    For I As Integer = 0 To Ind
                        encontrado = False
                        If Plus(I) = Fila.PLU_Aux_Combinado Then
                            encontrado = True
                            Exit For
                        End If
                    Next
                    If Not encontrado Then
                        tmpPlu = Fila.PLU_Aux_Combinado
                        Ind = Ind + 1
                        If Ind = 0 Then
                            ReDim Plus(0)
                            ReDim Nombres(0)
                        Else
                            ReDim Preserve Plus(Ind)
                            ReDim Preserve Nombres(Ind)
                        End If
                        Plus(Ind) = tmpPlu
                        If Fila.Tipo_De_Auxiliar = 1 Then
                            Nombres(Ind) = Fila.Descripcion_Auxiliar & " " & Traduc(6176)
                        End If
                        If Fila.Tipo_De_Auxiliar = 2 Then
                            Nombres(Ind) = Fila.Descripcion_Auxiliar & " " & Traduc(6177)
                        End If
                    End If
                End If
            Next

            tmpTotalUnidades = 0
            tmpTotalImporte = 0
            ' ii starts at 100 and is incremented before use, so combined rows are numbered from
            ' 101 onward and stay apart from the plain rows numbered from 0.
            Dim ii As Integer = 100
            For tmp As Integer = 0 To Ind
                ' Selects combined lines where this code is either the base or the auxiliary
                ' product. A combined line therefore contributes once to its base entry and once
                ' to its auxiliary entry, each time with its full Unidades.
                Dim FilasSel() As System.Data.DataRow = dtPlu.Select("(PLU = " & Plus(tmp) & " OR PLU_Aux_Combinado = " & Plus(tmp) & ") AND (PLU_Aux_Combinado > 0)")
                For tmp2 = 0 To FilasSel.Length - 1
                    Fila = FilasSel(tmp2)
                    tmpTotalUnidades = tmpTotalUnidades + Fila.Unidades
                    ' On the base side, the row is valued with the base share of the combination
                    ' and assigned to the line's department. In the else branch it is valued with
                    ' the auxiliary share and assigned to Departamento_Aux_Combinado with
                    ' NomDeparAux.
                    If Fila.PLU = Plus(tmp) Then
                        If IVAIncluido And Fila.IVA_Incluido Then
                            tmpTotalImporte = tmpTotalImporte + Fila.Total_Base_Comb_Real_Linea
                        Else
                            tmpTotalImporte = tmpTotalImporte + Fila.Total_Base_Comb_Con_Rec_Dto
                        End If
                        tmpDeparPlu = Fila.Departamento
                        If Not Fila.IsNomDeparNull Then
                            tmpNomDeparPlu = Fila.NomDepar
                        Else
                            tmpNomDeparPlu = ""
                        End If
                    Else
                        If IVAIncluido And Fila.IVA_Incluido Then
                            tmpTotalImporte = tmpTotalImporte + Fila.Total_Aux_Comb_Real_Linea
                        Else
                            tmpTotalImporte = tmpTotalImporte + Fila.Total_Aux_Comb_Con_Rec_Dto
                        End If
                        tmpDeparPlu = Fila.Departamento_Aux_Combinado
                        If Not Fila.IsNomDeparAuxNull Then
                            tmpNomDeparPlu = Fila.NomDeparAux
                        Else
                            tmpNomDeparPlu = ""
                        End If
                    End If

                    tmpSalon = SalonLookup.GetSalonName(Fila.Salon)
                    tmpClave = CDec(CStr(Plus(tmp)).PadLeft(13, "0"c) & "99")
                    ii = ii + 1
                    Tabla.AddGeneralRow(ii, zSQL.FechaMinima, tmpTotalUnidades, tmpTotalImporte, Plus(tmp), 0, tmpDeparPlu, Fila.Salon, Fila.Comensales, 0, 0, tmpClave, 0, 0, 0, 0, 0, Nombres(tmp), tmpNomDeparPlu, tmpSalon, "", "", "", "", "", "", "")
                    tmpTotalUnidades = 0
                    tmpTotalImporte = 0
                Next
            Next


            ' Clone copies only the schema; rows are then imported in ascending Numerico3 order,
            ' and the sorted copy replaces Tabla before binding.
            Dim TablaOrdenada As DsInformes.GeneralDataTable = CType(Tabla.Clone(), DsInformes.GeneralDataTable)
            For Each FilaOrd As System.Data.DataRow In Tabla.Select("", "Numerico3")
                TablaOrdenada.ImportRow(FilaOrd)
            Next
            Tabla = TablaOrdenada

            ' Company header data is read from the starting terminal of the range, or from
            ' terminal 1 when that value is 0 or negative. If Leer fails, the four fields are left
            ' blank.
            Dim ClaseEmpresa As New TerminalMaintenanceValidator(False, False, False, False, False)
            Dim NumEmpresa As Decimal
            If ParametroDec("TerminalInicial") > 0 Then
                NumEmpresa = ParametroDec("TerminalInicial")
            Else
                NumEmpresa = 1
            End If
            Dim ParamNombreEmpresa As String
            Dim ParamDireccion As String
            Dim ParamPoblacion As String
            Dim ParamNif As String
            If ClaseEmpresa.Leer(NumEmpresa) Then
                ParamNombreEmpresa = ClaseEmpresa.DatosTerminal.Informes_Nombre_Empresa
                ParamDireccion = ClaseEmpresa.DatosTerminal.Informes_Direccion
                ParamPoblacion = ClaseEmpresa.DatosTerminal.Informes_Poblacion
                ParamNif = ClaseEmpresa.DatosTerminal.Informes_Nif
            Else
                ParamNombreEmpresa = ""
                ParamDireccion = ""
                ParamPoblacion = ""
                ParamNif = ""
            End If

            ' Readable descriptions of each range bound, passed to the report header.
            Dim tmpTermIni As String = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalInicial"))
            Dim tmpTermFin As String = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalFinal"))
            Dim tmpSalonIni As String = SalonLookup.GetSalonName(ParametroDec("SalonInicial"))
            Dim tmpSalonFin As String = SalonLookup.GetSalonName(ParametroDec("SalonFinal"))
            Dim tmpDeparIni As String = DepartmentLookup.ObtenerDescripcion(ParametroDec("DeparInicial"), True)
            Dim tmpDeparFin As String = DepartmentLookup.ObtenerDescripcion(ParametroDec("DeparFinal"), True)

            AsignarParametro("DescTermIni", tmpTermIni, True)
            AsignarParametro("DescTermFin", tmpTermFin, True)
            AsignarParametro("DescSalonIni", tmpSalonIni, True)
            AsignarParametro("DescSalonFin", tmpSalonFin, True)
            AsignarParametro("DescDeparIni", tmpDeparIni, True)
            AsignarParametro("DescDeparFin", tmpDeparFin, True)
            AsignarParametro("ParamEmpresa1", ParamNombreEmpresa, True)
            AsignarParametro("ParamEmpresa2", ParamDireccion, True)
            AsignarParametro("ParamEmpresa3", ParamPoblacion, True)
            AsignarParametro("ParamEmpresa4", ParamNif, True)

            ' Diners per salon are summed from document headers using the same type, terminal,
            ' date, shift, Personal and salon filters, but no department filter, since departments
            ' exist only on lines. This counts each document once, whereas the line rows repeat
            ' Comensales for every group.
            Dim dt64 As New DsInformesDos.Especial64DataTable
            If ParametroSQL("Turno") = "'T'" Then
                sWhereBase_1 = "Documentos_Cabecera.Tipo <> 4 AND Documentos_Cabecera.Terminal >= " & ParametroSQL("TerminalInicial") & " AND Documentos_Cabecera.Terminal <= " & ParametroSQL("TerminalFinal") & " AND Documentos_Cabecera.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Cabecera.Fecha <= " & ParametroSQL("FechaFinal") & " AND Documentos_Cabecera.Personal = 'False'"
            Else
                sWhereBase_1 = "Documentos_Cabecera.Tipo <> 4 AND Documentos_Cabecera.Terminal >= " & ParametroSQL("TerminalInicial") & " AND Documentos_Cabecera.Terminal <= " & ParametroSQL("TerminalFinal") & " AND Documentos_Cabecera.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Cabecera.Fecha <= " & ParametroSQL("FechaFinal") & " AND Documentos_Cabecera.Personal = 'False' AND Documentos_Cabecera.Turno = " & ParametroSQL("Turno")
            End If

            sWhereBase_1 = sWhereBase_1 & " AND dbo.Documentos_Cabecera.Salon >= " & ParametroSQL("SalonInicial") & " AND dbo.Documentos_Cabecera.Salon <= " & ParametroSQL("SalonFinal")

            sSelectMasivo_1 = "Salon, SUM(Comensales) AS TotComensales"
            sFromMasivo_1 = "dbo.Documentos_Cabecera"
            vGroupMAsivoDos_1 = "Salon"
            Ta.FillMasivo(dt64, sSelectMasivo_1, sFromMasivo_1, sWhereBase_1, "", False, True, vGroupMAsivoDos_1)

            AsignarParametro("xTitulo", TituloListado, True)

            ' The main listing receives the sorted rows, and the diner totals go to the
            ' TotalComensales sub-report.
            EnlazarListado(Tabla)
            EnlazarSublistado("TotalComensales", dt64)

        End Sub
    End Class

End Class
