' Builds a per-PLU sales summary limited to a department range. A grouped query sums sale lines by
' PLU, auxiliary PLU, tax flag, departments and descriptions, and accepts a line when either its
' own department or its auxiliary combined department falls in the range. A first pass records, in
' PLU order, each PLU that has a non-combined row whose own department is in range, together with
' that row's description. A second pass sums units and totals over that PLU's non-combined rows
' into one general row. The rows are then re-sorted by PLU, and terminal and department range
' descriptions are passed as report parameters.
Partial Class SalesReports
    Public Class DepartmentPlusReport
        Inherits ParameterListing
        Protected Overrides Sub GenerarDatos()
            Dim GeneralTA As New CapaDatosProcesos.DsInformes.GeneralDataTable
            Dim DepartamentosPlusTA As New CapaDatosProcesos.DsInformes.DtDepartamentosPlusDataTable
            Dim DepartamentosPlusRow As CapaDatosProcesos.DsInformes.DtDepartamentosPlusRow
            Dim PlusSoloDepartamentoVentaEsUn As Boolean = False

            ' When Plus_Depar_Venta is set, rows whose IVA_Incluido is true add Total_Real_Linea
            ' instead of Total_Con_Rec_Dto in the second pass.
            PlusSoloDepartamentoVentaEsUn = AppState.GeneralParams.Plus_Depar_Venta

            Dim Condicion As String

            ' The condition is two bracketed groups joined by OR that differ only in the
            ' department column. A line qualifies if Departamento or Departamento_Aux_Combinado
            ' lies in [DeparIni, DeparFin]. Both groups exclude Tipo 4 and require Personal =
            ' 'False', and when the shift is not 'T' both also require a matching Turno.
            If ParametroSQL("Turno") = "'T'" Then
                Condicion = "(Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") _
                & " AND Personal = 'False' AND dbo.Documentos_Lineas.Departamento >= " & ParametroSQL("DeparIni") & " AND dbo.Documentos_Lineas.Departamento <= " & ParametroSQL("DeparFin") & ") OR (Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") _
                & " AND Personal = 'False' AND dbo.Documentos_Lineas.Departamento_Aux_Combinado >= " & ParametroSQL("DeparIni") & " AND dbo.Documentos_Lineas.Departamento_Aux_Combinado <= " & ParametroSQL("DeparFin") & ")"
            Else
                Condicion = "(Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Personal = 'False'" _
                & " AND Turno = " & ParametroSQL("Turno") & " AND dbo.Documentos_Lineas.Departamento >= " & ParametroSQL("DeparIni") & " AND dbo.Documentos_Lineas.Departamento <= " & ParametroSQL("DeparFin") & ") OR (Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Personal = 'False'" _
                & " AND Turno = " & ParametroSQL("Turno") & " AND dbo.Documentos_Lineas.Departamento_Aux_Combinado >= " & ParametroSQL("DeparIni") & " AND dbo.Documentos_Lineas.Departamento_Aux_Combinado <= " & ParametroSQL("DeparFin") & ")"
            End If

            Dim ListaCampos As String
            Dim ListaTablas As String
            Dim GroupBy As String

            ' Every column that is not summed is repeated in GroupBy, so each result row is one
            ' distinct combination of PLU, auxiliary PLU, auxiliary type, tax flag, departments
            ' and descriptions, with units and all totals summed.
            ListaCampos = "Documentos_Lineas.PLU, Documentos_Lineas.PLU_Aux_Combinado, Documentos_Lineas.Tipo_De_Auxiliar, Documentos_Lineas.IVA_Incluido, Documentos_Lineas.Departamento, Documentos_Lineas.Descripcion_Base, Documentos_Lineas.Descripcion_Auxiliar, Documentos_Lineas.Departamento_Aux_Combinado, Articulos.Descripcion, SUM(Documentos_Lineas.Unidades) AS Unidades, " _
                        & "SUM(Documentos_Lineas.PMC) AS PMC, SUM(Documentos_Lineas.Total_Real_Linea) AS Total_Real_Linea, SUM(Documentos_Lineas.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto, " _
                        & "SUM(Documentos_Lineas.PMC_Base_Combinado) AS PMC_Base_Combinado, SUM(Documentos_Lineas.Total_Base_Comb_Real_Linea) AS Total_Base_Comb_Real_Linea, " _
                        & "SUM(Documentos_Lineas.Total_Base_Comb_Con_Rec_Dto) AS Total_Base_Comb_Con_Rec_Dto, SUM(Documentos_Lineas.PMC_Aux_Combinado) AS PMC_Aux_Combinado, SUM(Documentos_Lineas.Total_Aux_Comb_Real_Linea) AS Total_Aux_Comb_Real_Linea, SUM(Documentos_Lineas.Total_Aux_Comb_Con_Rec_Dto) AS Total_Aux_Comb_Con_Rec_Dto, " _
                        & "Departamentos_1.Descripcion AS NomDepar, Departamentos.Descripcion AS NomDeparAux"

            ' Departamentos is joined twice. The alias Departamentos_1 resolves the line's own
            ' department into NomDepar, and the unaliased join resolves the auxiliary department
            ' into NomDeparAux. Unmatched codes give null names.
            ListaTablas = "Documentos_Lineas LEFT OUTER JOIN Departamentos ON Documentos_Lineas.Departamento_Aux_Combinado = Departamentos.Codigo " _
                            & "LEFT OUTER JOIN Departamentos AS Departamentos_1 ON Documentos_Lineas.Departamento = Departamentos_1.Codigo LEFT OUTER JOIN " _
                            & "Articulos ON Documentos_Lineas.PLU = Articulos.Codigo"


            GroupBy = "Documentos_Lineas.PLU, Documentos_Lineas.PLU_Aux_Combinado, Documentos_Lineas.Tipo_De_Auxiliar, Documentos_Lineas.IVA_Incluido, Documentos_Lineas.Departamento, Documentos_Lineas.Descripcion_Base, Documentos_Lineas.Descripcion_Auxiliar, Documentos_Lineas.Departamento_Aux_Combinado, Articulos.Descripcion, " _
                        & "Departamentos_1.Descripcion, Departamentos.Descripcion"

            ' The results are ordered by PLU, and the first pass relies on this: rows of one PLU
            ' are consecutive, so comparing against PLUAnterior records each PLU at most once.
            Ta.FillMasivo(DepartamentosPlusTA, ListaCampos, ListaTablas, Condicion, "PLU", False, True, GroupBy)


            ' The two arrays grow together, one slot per recorded PLU. IndiceDetalleEspecial holds
            ' the last used index, so it stays -1 when nothing qualifies, and the second loop then
            ' runs zero times.
            Dim PLUAnterior As Decimal = -1
            Dim IndiceDetalleEspecial As Integer = -1
            Dim LineasDetallePorPlu() As Decimal = Nothing
            Dim DescripcionDetallePorPlu() As String = Nothing
            For Each DepartamentosPlusRow In DepartamentosPlusTA.Select()
                ' PLUAnterior only changes when a row passes every test. If a PLU's first row is
                ' combined or out of range, its later rows are still examined, and the first row
                ' that qualifies supplies the description.
                If DepartamentosPlusRow.PLU <> PLUAnterior Then
                    ' Only non-combined rows whose own Departamento lies in the range, checked
                    ' again here with ParametroDec, can record a PLU. Rows that the SQL admitted
                    ' only through Departamento_Aux_Combinado never do.
                    If DepartamentosPlusRow.PLU_Aux_Combinado <= 0 Then
                        If DepartamentosPlusRow.Departamento >= ParametroDec("DeparIni") Then
                            If DepartamentosPlusRow.Departamento <= ParametroDec("DeparFin") Then
                                PLUAnterior = DepartamentosPlusRow.PLU
                                ' The first PLU creates the arrays with ReDim; later PLUs use
                                ' ReDim Preserve to grow them by one element while keeping earlier
                                ' entries.
                                IndiceDetalleEspecial = IndiceDetalleEspecial + 1
                                If IndiceDetalleEspecial = 0 Then
                                    ReDim LineasDetallePorPlu(0)
                                    ReDim DescripcionDetallePorPlu(0)
                                Else
                                    ReDim Preserve LineasDetallePorPlu(IndiceDetalleEspecial)
                                    ReDim Preserve DescripcionDetallePorPlu(IndiceDetalleEspecial)
                                End If
                                LineasDetallePorPlu(IndiceDetalleEspecial) = PLUAnterior
                                If DepartamentosPlusRow.IsDescripcionNull = False Then
                                    DescripcionDetallePorPlu(IndiceDetalleEspecial) = DepartamentosPlusRow.Descripcion
                                Else
                                    DescripcionDetallePorPlu(IndiceDetalleEspecial) = "**SIN DESCRIPCIÓN**"
                                End If
                            End If
                        End If
                    End If
                End If
            Next

            Dim UdsLineasTempo As Decimal
            Dim TotalRealLineaTempo As Decimal
            Dim DepartamentoTempo As Decimal
            Dim DescripcionDepartamentoTempo As String
            DepartamentoTempo = 0
            DescripcionDepartamentoTempo = ""
            For i As Integer = 0 To IndiceDetalleEspecial
                ' All non-combined rows of the PLU are summed without checking the department
                ' again. The department code and name kept are those of the last row summed.
                For Each DepartamentosPlusRow In DepartamentosPlusTA.Select("PLU = " & LineasDetallePorPlu(i) & " AND PLU_Aux_Combinado <= 0")
                    UdsLineasTempo = UdsLineasTempo + DepartamentosPlusRow.Unidades
                    ' Example with the flag on: a row with IVA_Incluido true and Total_Real_Linea
                    ' 10, plus a row with IVA_Incluido false and Total_Con_Rec_Dto 8, give 18.
                    ' With the flag off, both rows use Total_Con_Rec_Dto.
                    If (PlusSoloDepartamentoVentaEsUn = True And DepartamentosPlusRow.IVA_Incluido = True) Then
                        TotalRealLineaTempo = TotalRealLineaTempo + DepartamentosPlusRow.Total_Real_Linea
                    Else
                        TotalRealLineaTempo = TotalRealLineaTempo + DepartamentosPlusRow.Total_Con_Rec_Dto
                    End If
                    DepartamentoTempo = DepartamentosPlusRow.Departamento
                    If DepartamentosPlusRow.IsNomDeparNull = False Then
                        DescripcionDepartamentoTempo = DepartamentosPlusRow.NomDepar
                    Else
                        DescripcionDepartamentoTempo = ""
                    End If
                Next
                'Numerico1, Numerico2, Numerico3 -> Udes,Total,Codigo
                GeneralTA.AddGeneralRow(CDec(i), CapaUtil.zSQL.FechaMinima, UdsLineasTempo, TotalRealLineaTempo, LineasDetallePorPlu(i), Nothing, DepartamentoTempo, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, DescripcionDetallePorPlu(i), DescripcionDepartamentoTempo, "", "", "", "", "", "", "", "")
                ' The accumulators live outside the loop, so they must be reset after each PLU.
                ' The department values need no reset because each recorded PLU has at least one
                ' matching row that overwrites them.
                UdsLineasTempo = 0
                TotalRealLineaTempo = 0
            Next

            ' Clone copies only the schema. Importing the rows from a Select sorted on Numerico3,
            ' the PLU column, rebuilds the table in ascending PLU order before it replaces
            ' GeneralTA.
            Dim GeneralTAOrdenada As CapaDatosProcesos.DsInformes.GeneralDataTable = CType(GeneralTA.Clone(), CapaDatosProcesos.DsInformes.GeneralDataTable)
            For Each FilaOrd As System.Data.DataRow In GeneralTA.Select("", "Numerico3")
                GeneralTAOrdenada.ImportRow(FilaOrd)
            Next
            GeneralTA = GeneralTAOrdenada

            Dim TerminalInicial As String
            Dim TerminalFinal As String
            Dim DeparInicialT As String
            Dim DeparFinalT As String

            ' The terminal and department bounds are converted to descriptions and passed, with
            ' the title, as the DescTermIni, DescTermFin, DescDeparIni and DescDeparFin
            ' parameters.
            TerminalInicial = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalInicial"))
            TerminalFinal = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalFinal"))
            DeparInicialT = DepartmentLookup.ObtenerDescripcion(ParametroDec("DeparIni"), True)
            DeparFinalT = DepartmentLookup.ObtenerDescripcion(ParametroDec("DeparFin"), True)

            AsignarParametro("DescTermIni", TerminalInicial, True)
            AsignarParametro("DescTermFin", TerminalFinal, True)
            AsignarParametro("DescDeparIni", DeparInicialT, True)
            AsignarParametro("DescDeparFin", DeparFinalT, True)
            AsignarParametro("xTitulo", TituloListado, True)
            ' Only the sorted summary table is bound; this report has no subreport.
            EnlazarListado(GeneralTA)
        End Sub
    End Class
End Class
