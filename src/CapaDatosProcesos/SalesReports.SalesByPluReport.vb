' Builds a per-PLU sales listing from the sales view. Rows matching the terminal, date and hall
' ranges, and optionally one shift, are loaded once and then grouped in two passes. The first pass
' lists articles sold on their own with their units and amount. The second lists combined lines,
' keyed both by base PLU and by auxiliary code, using their split amounts. Each output row carries
' its department description, and the table is bound to the listing together with the terminal
' descriptions and title.
Imports CapaDatos
Imports CapaUtil

Partial Public Class SalesReports
    ' Listado de ventas por departamentos
    Public Class SalesByPluReport
        Inherits ParameterListing
        Protected Overrides Sub GenerarDatos()
            Dim t As New DsDocumentos.VistaInformesVentaDataTable
            Dim t_Depar_Plus As New DsInformes.DeparPlusDataTable
            ' Never changed below, so each amount choice depends only on IVA_Incluido:
            ' tax-included rows add the real line total, the others add the total with surcharge
            ' and discount.
            Dim hayImpSinIVA As Boolean = True
            ' PluCod and PluDes are parallel arrays grown one slot at a time with ReDim Preserve;
            ' ItPlu is the last filled index, and -1 means empty.
            Dim PluCod() As Decimal = Nothing
            Dim PluDes() As String = Nothing
            Dim PluYaExiste As Boolean

            Dim Q As String = ""

            'Searchs
            If Me.ParametroSQL("Turno") = "'T'" Then
                Q = "Tipo <> 4 " &
                "AND Terminal >= " & Me.ParametroSQL("TerminalInicial") & " " &
                "AND Terminal <= " & Me.ParametroSQL("TerminalFinal") & " " &
                "AND Fecha >= " & Me.ParametroSQL("FechaInicial") & " " &
                "AND Fecha <= " & Me.ParametroSQL("FechaFinal") & " " &
                "AND Salon >= " & Me.ParametroSQL("SalonInicial") & " " &
                "AND Salon <= " & Me.ParametroSQL("SalonFinal")
            Else
                Q = "Tipo <> 4 " &
                "AND Terminal >= " & Me.ParametroSQL("TerminalInicial") & " " &
                "AND Terminal <= " & Me.ParametroSQL("TerminalFinal") & " " &
                "AND Fecha >= " & Me.ParametroSQL("FechaInicial") & " " &
                "AND Fecha <= " & Me.ParametroSQL("FechaFinal") & " " &
                "AND Turno = " & Me.ParametroSQL("Turno") & " " &
                "AND Salon >= " & Me.ParametroSQL("SalonInicial") & " " &
                "AND Salon <= " & Me.ParametroSQL("SalonFinal")
            End If

            ' All matching rows are loaded once into t; every later grouping filters this
            ' in-memory table with Select instead of querying again.
            Me.Ta.FillMasivo(t, "*", "VistaInformesVenta", Q, "PLU", False, True, "")

            Dim tDepar As New DsDepartamentos.DepartamentosDataTable
            ' Department codes and descriptions are loaded once, to name the department of each
            ' output row.
            Me.Ta.Fill(tDepar, "Codigo,Descripcion", "Departamentos", "", "", True, True, "")

            Dim ItPlu As Integer = -1
            Dim PluAnt As Decimal = -1
            Dim TXtmp, Subtmp As Decimal
            Dim sKey As String
            Dim DesDeparQueda As String
            Dim Contador As Integer
            Dim IdDepar As Decimal

            'Añado las lineas que no tienen auxiliares
            For Each reg As DsDocumentos.VistaInformesVentaRow In t
                ' An entry opens only when the PLU differs from the previous row's, so only
                ' adjacent duplicates collapse. Combined rows (PLU_Aux_Combinado above zero)
                ' belong to the second pass and leave PluAnt untouched.
                If reg.PLU <> PluAnt Then
                    If reg.PLU_Aux_Combinado <= 0 Then
                        PluAnt = reg.PLU
                        ItPlu += 1
                        If ItPlu = 0 Then
                            ReDim PluCod(0)
                            ReDim PluDes(0)
                        Else
                            ReDim Preserve PluCod(ItPlu)
                            ReDim Preserve PluDes(ItPlu)
                        End If
                        PluCod(ItPlu) = PluAnt
                        PluDes(ItPlu) = ArticuloMantenimiento.ObtenerDescripcionPLU(PluAnt)
                    End If
                End If
            Next

            ' Sums units and amount over all non-combined rows of each PLU, wherever they sit in
            ' t. Example: 2 units tax-included with real total 4.00, plus 3 units without tax with
            ' 6.00 after surcharge and discount, gives 5 units and 10.00.
            For Xi As Integer = 0 To ItPlu
                sKey = "PLU = " & PluCod(Xi) & " AND PLU_Aux_Combinado <= 0"
                For Each reg As DsDocumentos.VistaInformesVentaRow In t.Select(sKey)
                    TXtmp += reg.Unidades 'Cantidades
                    If hayImpSinIVA And reg.IVA_Incluido Then
                        Subtmp += reg.Total_Real_Linea 'Importe
                    Else
                        Subtmp += reg.Total_Con_Rec_Dto 'Importe
                    End If
                Next
                IdDepar = ArticuloMantenimiento.ObtenerIdDepartamento(PluCod(Xi))
                DesDeparQueda = ""
                ' If several departments share the code, the last description wins; with no match
                ' it stays empty.
                For Each regdep As DsDepartamentos.DepartamentosRow In tDepar.Select("Codigo =" & IdDepar)
                    DesDeparQueda = regdep.Descripcion
                Next

                t_Depar_Plus.AddDeparPlusRow(Xi, zSQL.FechaMinima, TXtmp, Subtmp, PluCod(Xi), 0, 0, IdDepar, PluDes(Xi), "", DesDeparQueda, 0)
                ' Reset so the next PLU starts its sums from zero.
                TXtmp = 0
                Subtmp = 0
            Next

            'Añado lineas que solo son auxiliares, es decir que no tienen un PLU en si misma
            ItPlu = -1
            PluAnt = -1
            PluCod = Nothing
            PluDes = Nothing
            For Each reg As DsDocumentos.VistaInformesVentaRow In t
                If reg.PLU <> PluAnt Then
                    ' Records base PLUs of combined lines with a positive Tipo_De_Auxiliar. The
                    ' description is the base text plus a translated suffix for type 1 or 2; any
                    ' other type leaves it Nothing.
                    If reg.PLU_Aux_Combinado > 0 Then
                        If reg.Tipo_De_Auxiliar > 0 Then
                            PluAnt = reg.PLU
                            ItPlu = ItPlu + 1

                            If ItPlu = 0 Then
                                ReDim PluCod(0)
                                ReDim PluDes(0)
                            Else
                                ReDim Preserve PluCod(ItPlu)
                                ReDim Preserve PluDes(ItPlu)
                            End If
                            PluCod(ItPlu) = PluAnt

                            If reg.Tipo_De_Auxiliar = 1 Then PluDes(ItPlu) = reg.Descripcion_Base & " " & Traducs.Traducs.Traduc(6176)
                            If reg.Tipo_De_Auxiliar = 2 Then PluDes(ItPlu) = reg.Descripcion_Base & " " & Traducs.Traducs.Traduc(6177)

                        End If
                    End If
                End If
            Next

            PluYaExiste = False

            ' Adds each auxiliary code of a combined line as its own entry unless it is already in
            ' PluCod, either as a base PLU from the previous loop or as an earlier auxiliary code.
            For Each reg As DsDocumentos.VistaInformesVentaRow In t
                If reg.PLU_Aux_Combinado > 0 Then
                    If reg.Tipo_De_Auxiliar > 0 Then
                        For it As Integer = 0 To ItPlu
                            ' Reset on each candidate so only a match ends the search with True;
                            ' when the list is still empty the loop does not run and the flag is
                            ' False, so the first code found is always added.
                            PluYaExiste = False
                            If PluCod(it) = reg.PLU_Aux_Combinado Then
                                PluYaExiste = True
                                Exit For
                            End If
                        Next

                        If Not PluYaExiste Then

                            PluAnt = reg.PLU_Aux_Combinado
                            ItPlu = ItPlu + 1

                            If ItPlu = 0 Then
                                ReDim PluCod(0)
                                ReDim PluDes(0)
                            Else
                                ReDim Preserve PluCod(ItPlu)
                                ReDim Preserve PluDes(ItPlu)
                            End If
                            PluCod(ItPlu) = PluAnt

                            If reg.Tipo_De_Auxiliar = 1 Then PluDes(ItPlu) = reg.Descripcion_Auxiliar & " " & Traducs.Traducs.Traduc(6176)
                            If reg.Tipo_De_Auxiliar = 2 Then PluDes(ItPlu) = reg.Descripcion_Auxiliar & " " & Traducs.Traducs.Traduc(6177)

                        End If
                    End If
                End If
            Next

            TXtmp = 0
            Subtmp = 0
            Contador = 100
            For Xi As Integer = 0 To ItPlu
                ' Gathers every combined row where the code appears as base PLU or as auxiliary.
                ' Units count in both roles, but the amount takes the base share when the code is
                ' the row's PLU and the auxiliary share otherwise. Example: a base share of 3.00
                ' in one row plus an auxiliary share of 1.50 in another totals 4.50.
                sKey = "(PLU = " & PluCod(Xi) & " OR PLU_Aux_Combinado = " & PluCod(Xi) & ") AND (PLU_Aux_Combinado > 0)"
                For Each reg As DsDocumentos.VistaInformesVentaRow In t.Select(sKey)
                    TXtmp = TXtmp + reg.Unidades 'Cantidades
                    If reg.PLU = PluCod(Xi) Then
                        If hayImpSinIVA And reg.IVA_Incluido Then
                            Subtmp += reg.Total_Base_Comb_Real_Linea 'Importe
                        Else
                            Subtmp += reg.Total_Base_Comb_Con_Rec_Dto 'Importe
                        End If
                    Else
                        If hayImpSinIVA And reg.IVA_Incluido Then
                            Subtmp += reg.Total_Aux_Comb_Real_Linea 'Importe
                        Else
                            Subtmp += reg.Total_Aux_Comb_Con_Rec_Dto 'Importe
                        End If
                    End If
                Next
                IdDepar = ArticuloMantenimiento.ObtenerIdDepartamento(PluCod(Xi))
                DesDeparQueda = ""
                For Each regdep As DsDepartamentos.DepartamentosRow In tDepar.Select("Codigo =" & IdDepar)
                    DesDeparQueda = regdep.Descripcion
                Next

                ' Combined entries are numbered 101, 102 and so on, apart from the first pass's
                ' ids, which run from 0.
                Contador = Contador + 1
                t_Depar_Plus.AddDeparPlusRow(Contador, zSQL.FechaMinima, TXtmp, Subtmp, PluCod(Xi), 0, 0, IdDepar, PluDes(Xi), "", DesDeparQueda, 0)
                TXtmp = 0
                Subtmp = 0
            Next

            ' Descriptions of the terminal range limits are passed to the listing as parameters.
            Dim sDes As String = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(Me.ParametroDec("TerminalInicial"))
            Me.AsignarParametro("DescTermIni", sDes, True)
            sDes = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(Me.ParametroDec("TerminalFinal"))
            Me.AsignarParametro("DescTermFin", sDes, True)

            Me.AsignarParametro("xTitulo", Me.TituloListado, True)

            Me.EnlazarListado(t_Depar_Plus)

        End Sub

    End Class
End Class
