' Builds two sales listings from document lines, one by department and one by PLU, each grouped
' per terminal. Each GenerarDatos builds a filter from the listing parameters and loads the
' matching Documentos_Lineas rows once with FillMasivo. It then selects from that in-memory table
' several times: first the distinct terminals, then the distinct departments or PLUs of each
' terminal, then the sums for each. Lines with a PLU_Aux_Combinado above zero are combined sales
' split into a base part and an auxiliary part, and each part is credited to its own department or
' PLU. The sums are gathered in an Fp table, which is bound to the listing after the title and
' terminal option are passed as parameters.
Imports CapaDatos
Imports CapaUtil

Public Class SalesReports


    ''' <summary>
    ''' Lists, per terminal and department, the line totals, the units times PMC and the units of
    ''' the lines in the chosen terminal, date and department ranges.
    ''' </summary>
    Public Class DepartmentSalesReport
        Inherits ParameterListing
        ''' <summary>The terminal option of the listing: T a range of terminals, L a list.</summary>
        Private ReadOnly Property OpcionListar As String
            Get
                Return CStr(Parametro("OpcionListar"))
            End Get
        End Property

        ''' <summary>
        ''' Works in stages on one loaded table: distinct terminals, then the department list of
        ''' each terminal built in three passes, then the sums per department merged into TEFP. The
        ''' department list must be complete before summing, because the sum loop walks it by index
        ''' up to TCantDep.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            Dim tDW1 As New DsDocumentos.Documentos_LineasDataTable
            Dim TDWquery1 As DsDocumentos.Documentos_LineasRow
            ' Result rows: Codigo holds the department code and Numerico1 to Numerico3 hold the
            ' three running sums.
            Dim TEFP As New DsInformes.FpDataTable
            Dim TEFPQ() As DsInformes.FpRow
            Dim TZT As New CapaUtil.zTableAdapter

            ' Parallel arrays rebuilt for every terminal: TDep(i) is a department code and
            ' TDep_Desc(i) its description; TCantDep is their last index, -1 when empty.
            Dim TDep() As Decimal = Nothing
            Dim TDep_Desc() As String = Nothing
            ' Distinct terminals of the loaded lines in ascending order; NTer is the last index,
            ' so with no lines the terminal loop never runs and TEFP stays empty.
            Dim TTer() As Decimal = Nothing


            Dim TCBID As Decimal
            TCBID = 0

            Dim TUANT As String = ""

            ' Starts at -1 so the first line opens a new entry unless its terminal is -1.
            Dim TTerminalAnt As Decimal = -1
            Dim NTer As Integer = -1
            Dim QueryBase As String = ""
            Dim TTiempo2 As Integer = 0
            Dim TTiempoDesc As String = ""

            'Filtra las lineas de tipo 1 => Venta o devolución
            If OpcionListar = "T" Then
                QueryBase = "(Tipo = 1 OR Tipo = 6) AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Departamento > = " & ParametroSQL("DeparInicial") & " AND Departamento <= " & ParametroSQL("DeparFinal")
            End If

            Dim QueryTerm As String
            If OpcionListar = "L" Then
                QueryTerm = ""
                ' List mode: the terminal condition is built from the TerminalInicial and
                ' TerminalFinal parameters by FiltroLocalesTerminales instead of a plain range.
                QueryTerm = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                ' An empty selection comes back as "()", which is no valid condition. It is
                ' replaced by a condition on terminal 0, padded with spaces because it is joined
                ' directly between two AND keywords.
                If QueryTerm.Trim = "()" Then
                    QueryTerm = " (Terminal = 0) "
                End If
                ' Same filter as range mode except for the terminal part; if OpcionListar is
                ' neither T nor L, QueryBase stays empty.
                QueryBase = "(Tipo = 1 OR Tipo = 6) AND" & QueryTerm & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Departamento > = " & ParametroSQL("DeparInicial") & " AND Departamento <= " & ParametroSQL("DeparFinal")
            End If

            ' All matching lines are loaded once; every later step filters this table in memory
            ' with Select instead of querying again.
            TZT.FillMasivo(tDW1, "*", "Documentos_Lineas", QueryBase, "Departamento", False, True, "")

            ' Running sums for one department of one terminal: TUPLUt line totals, TUImp_Ant units
            ' times PMC, TUNd units. They are reset after each department is written.
            Dim TCantDep As Integer = -1
            Dim TLastDep As Decimal = -1
            Dim TUPLUt As Decimal = 0
            Dim TUImp_Ant As Decimal = 0
            Dim TUNd As Decimal = 0

            'Terminales Main
            For Each TDWquery1 In tDW1.Select("", "Terminal")
                ' Lines come sorted by terminal, so comparing with the previous terminal yields
                ' each one once: terminals 3, 3, 5 give TTer = {3, 5} and NTer = 1.
                If TDWquery1.Terminal <> TTerminalAnt Then
                    TTerminalAnt = TDWquery1.Terminal
                    NTer = NTer + 1
                    ' The first entry creates the array; later ones grow it by one and keep the
                    ' earlier entries.
                    If NTer = 0 Then
                        ReDim TTer(0)
                    Else
                        ReDim Preserve TTer(NTer)
                    End If
                    TTer(NTer) = TTerminalAnt
                End If
            Next
            'Depar Main
            For PLUr1 As Integer = 0 To NTer
                ' The department list is rebuilt per terminal, so departments seen on one terminal
                ' are not summed for another.
                TDep = Nothing
                TDep_Desc = Nothing
                TCantDep = -1
                TLastDep = -1
                ' Pass 1: departments of plain lines. Sorting by Departamento makes equal codes
                ' adjacent, so the last-value check keeps each one once.
                For Each TDWquery1 In tDW1.Select("Terminal = " & TTer(PLUr1), "Departamento")

                    If TDWquery1.Departamento <> TLastDep AndAlso TDWquery1.PLU_Aux_Combinado <= 0 Then
                        TLastDep = TDWquery1.Departamento
                        'Sweden
                        TCantDep = TCantDep + 1
                        If TCantDep = 0 Then
                            ReDim TDep(0)
                            ReDim TDep_Desc(0)
                        Else
                            ReDim Preserve TDep(TCantDep)
                            ReDim Preserve TDep_Desc(TCantDep)
                        End If
                        TDep(TCantDep) = TLastDep
                        TDep_Desc(TCantDep) = DepartmentLookup.ObtenerDescripcion(TLastDep, True)
                    End If
                Next
                TLastDep = -1
                Dim TBlockArt As Boolean = False
                ' Pass 2: base departments of combined lines. Plain and combined lines interleave
                ' in this sort, so a linear search of TDep decides whether the department is new;
                ' TLastDep only skips repeats of the department just added.
                For Each TDWquery1 In tDW1.Select("Terminal = " & TTer(PLUr1), "Departamento")
                    If TDWquery1.Departamento <> TLastDep AndAlso TDWquery1.PLU_Aux_Combinado > 0 Then
                        For PLUr2 As Integer = 0 To TCantDep
                            TBlockArt = False
                            If TDep(PLUr2) = TDWquery1.Departamento Then
                                TBlockArt = True
                                Exit For
                            End If
                        Next
                        If TBlockArt = False Then
                            TLastDep = TDWquery1.Departamento
                            'Sweden
                            TCantDep = TCantDep + 1
                            If TCantDep = 0 Then
                                ReDim TDep(0)
                                ReDim TDep_Desc(0)
                            Else
                                ReDim Preserve TDep(TCantDep)
                                ReDim Preserve TDep_Desc(TCantDep)
                            End If
                            TDep(TCantDep) = TLastDep
                            TDep_Desc(TCantDep) = DepartmentLookup.ObtenerDescripcion(TLastDep, True)
                        End If
                    End If
                Next

                ' Pass 3: auxiliary departments of combined lines. The select is sorted by
                ' Departamento, not by Departamento_Aux_Combinado, so only the linear search over
                ' TDep prevents duplicates.
                For Each TDWquery1 In tDW1.Select("Terminal = " & TTer(PLUr1), "Departamento")

                    If TDWquery1.PLU_Aux_Combinado > 0 Then
                        For PLUr2 As Integer = 0 To TCantDep
                            TBlockArt = False
                            If TDep(PLUr2) = TDWquery1.Departamento_Aux_Combinado Then
                                TBlockArt = True
                                Exit For
                            End If
                        Next
                        If TBlockArt = False Then
                            TLastDep = TDWquery1.Departamento_Aux_Combinado
                            'Sweden
                            TCantDep = TCantDep + 1
                            If TCantDep = 0 Then
                                ReDim TDep(0)
                                ReDim TDep_Desc(0)
                            Else
                                ReDim Preserve TDep(TCantDep)
                                ReDim Preserve TDep_Desc(TCantDep)
                            End If
                            TDep(TCantDep) = TLastDep
                            TDep_Desc(TCantDep) = DepartmentLookup.ObtenerDescripcion(TLastDep, True)
                        End If
                    End If
                Next

                Dim TIM As Decimal = 0

                ' Each selected line matches either through its own department or through its
                ' auxiliary department, so both parts of a combined sale are reached, each from
                ' its own department.
                For PLUr2 As Integer = 0 To TCantDep
                    'Sweden

                    For Each TDWquery1 In tDW1.Select("Terminal = " & TTer(PLUr1) & " AND (Departamento = " & TDep(PLUr2) & " OR Departamento_Aux_Combinado = " & TDep(PLUr2) & ")")
                        ' Plain line: full line total and PMC. Combined line: the base part when
                        ' this is its base department, otherwise the auxiliary part. Example: a
                        ' combined line of 2 units with Departamento 10,
                        ' Departamento_Aux_Combinado 20, base total 5 and auxiliary total 3 adds 2
                        ' units and 5 to department 10, and 2 units and 3 to department 20, each
                        ' with 2 times its own PMC, so its units count in both departments.
                        If TDWquery1.PLU_Aux_Combinado <= 0 Then
                            TUNd = TUNd + TDWquery1.Unidades
                            TUPLUt = TUPLUt + TDWquery1.Total_Con_Rec_Dto
                            TIM = TDWquery1.Unidades * TDWquery1.PMC
                            TUImp_Ant = TUImp_Ant + TIM

                        ElseIf TDWquery1.Departamento = TDep(PLUr2) Then
                            TUNd = TUNd + TDWquery1.Unidades
                            TUPLUt = TUPLUt + TDWquery1.Total_Base_Comb_Con_Rec_Dto
                            TIM = TDWquery1.Unidades * TDWquery1.PMC_Base_Combinado
                            TUImp_Ant = TUImp_Ant + TIM
                        Else
                            TUNd = TUNd + TDWquery1.Unidades
                            TUPLUt = TUPLUt + TDWquery1.Total_Aux_Comb_Con_Rec_Dto
                            TIM = TDWquery1.Unidades * TDWquery1.PMC_Aux_Combinado
                            TUImp_Ant = TUImp_Ant + TIM
                        End If
                    Next
                    ' The row key depends on the mode. In list mode TCBID is the local code of the
                    ' terminal and TTiempo2 the terminal itself. In range mode TCBID is the
                    ' terminal and TTiempo2 is 0. The descriptions follow the same split.
                    If OpcionListar = "L" Then
                        TCBID = TerminalMaintenanceValidator.ObtenerCodigoLocal(TTer(PLUr1))
                        TUANT = LocalNameResolver.ObtenerDescripcionLocal(TCBID)
                        TTiempo2 = TTer(PLUr1)
                        TTiempoDesc = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(TTiempo2)
                    Else
                        TCBID = TTer(PLUr1)
                        TUANT = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(TCBID)
                        TTiempo2 = 0
                        TTiempoDesc = ""
                    End If
                    'Terminales
                    If OpcionListar = "T" Then
                        ' Looks for a row already holding this department for the same key:
                        ' NumericoInt3 against TCBID in range mode, NumericoInt1 against the
                        ' terminal in list mode. A match gets the sums added; otherwise a new row
                        ' is written.
                        TEFPQ = TEFP.Select("Codigo = " & TDep(PLUr2) & " AND NumericoInt3 = " & TCBID)
                    Else
                        TEFPQ = TEFP.Select("Codigo = " & TDep(PLUr2) & " AND NumericoInt1 = " & TTiempo2)
                    End If
                    If TEFPQ.GetUpperBound(0) >= 0 Then
                        TEFPQ(0).Numerico1 = TEFPQ(0).Numerico1 + TUPLUt
                        TEFPQ(0).Numerico2 = TEFPQ(0).Numerico2 + TUImp_Ant
                        TEFPQ(0).Numerico3 = TEFPQ(0).Numerico3 + TUNd
                    Else
                        ' The new row carries FechaMinima as its date, the three sums, the
                        ' terminal in list mode or 0, TCBID and the department, terminal and local
                        ' or terminal descriptions.
                        TEFP.AddFpRow(TDep(PLUr2), zSQL.FechaMinima(), TUPLUt, TUImp_Ant, TUNd, TTiempo2, 0, TCBID, TDep_Desc(PLUr2), TTiempoDesc, TUANT, 0)
                    End If
                    ' Cleared here so the next department starts from zero.
                    TUPLUt = 0
                    TUImp_Ant = 0
                    TUNd = 0
                Next

            Next

            AsignarParametro("Titulo", TituloListado, True)
            AsignarParametro("Tipo", OpcionListar, True)
            EnlazarListado(TEFP)

        End Sub

    End Class

    ''' <summary>
    ''' Lists, per terminal and PLU, the line totals and units of the lines in the chosen terminal,
    ''' date and PLU ranges, with combined sales split between their base and auxiliary PLUs.
    ''' </summary>
    Public Class ProductSalesReport
        Inherits ParameterListing
        ''' <summary>The terminal option of the listing: T a range of terminals, L a list.</summary>
        Private ReadOnly Property OpcionListar As String
            Get
                Return CStr(Parametro("OpcionListar"))
            End Get
        End Property

        ''' <summary>
        ''' The PLU range of the listing as a condition for the lines, led by a space.
        ''' </summary>
        Private Function FiltroPlu() As String
            Return " PLU >= " & ParametroSQL("PluInicial") & " AND PLU <= " & ParametroSQL("PluFinal")
        End Function

        ''' <summary>
        ''' True when a PLU lies inside the listing's range.
        ''' </summary>
        Private Function FiltroPlu(ByVal PLU As Decimal) As Boolean
            ' Needed in memory as well as in SQL: the SQL filter only restricts PLU, while the
            ' PLU_Aux_Combinado of a loaded line may lie outside the range.
            Return PLU >= ParametroDec("PluInicial") AndAlso PLU <= ParametroDec("PluFinal")
        End Function

        ''' <summary>
        ''' Per terminal it builds two groups, plain PLUs and then PLUs of combined sales, and both
        ''' write into the same TEFP. A PLU found in both groups on the same terminal matches the
        ''' row written by the first group, so its combined figures are added to that row.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            Dim tDW1 As New DsDocumentos.Documentos_LineasDataTable
            Dim TDWquery1 As DsDocumentos.Documentos_LineasRow
            Dim TEFP As New DsInformes.FpDataTable
            Dim TZT As New CapaUtil.zTableAdapter

            ' Parallel arrays rebuilt for each group of each terminal: TPLU(i) is a PLU and
            ' TArt(i) its description, with TCantPLU as the last index.
            Dim TPLU() As Decimal = Nothing
            Dim TArt() As String = Nothing
            Dim TQGF As String = ""

            Dim TTer() As Decimal = Nothing
            Dim QueryBase As String = ""

            Dim TTiempo2 As Decimal
            TTiempo2 = 0
            Dim TTiempoDesc As String = ""

            ' TQGF is appended straight after "AND", so the text returned by FiltroPlu must begin with
            ' a space.
            TQGF = FiltroPlu()

            If OpcionListar = "T" Then
                ' Range mode: same terminal and date filter as the department listing, with the
                ' PLU range instead of departments.
                QueryBase = "(Tipo = 1 OR Tipo = 6) AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND" & TQGF
            End If

            Dim TEFPQ() As DsInformes.FpRow
            Dim QueryTerm As String
            If OpcionListar = "L" Then
                QueryTerm = ""
                QueryTerm = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                ' An empty terminal list falls back to terminal 0, padded with spaces for the
                ' concatenation below.
                If QueryTerm.Trim = "()" Then
                    QueryTerm = " (Terminal = 0) "
                End If
                QueryBase = "(Tipo = 1 OR Tipo = 6) AND" & QueryTerm & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND" & TQGF
            End If

            ' Loaded once, ordered by PLU; all later steps select from this table.
            TZT.FillMasivo(tDW1, "*", "Documentos_Lineas", QueryBase, "PLU", False, True, "")

            ' TUCantPLU holds the previous PLU (-1 before the first) and TCantPLU the last index
            ' of TPLU.
            Dim TCantPLU As Integer = -1
            Dim TUCantPLU As Decimal = -1
            Dim TUPLUt As Decimal = 0
            Dim TUNd As Decimal = 0

            Dim TCantTerm As Integer = -1
            Dim TCBID As Decimal = 0
            Dim TUANT As String = ""
            Dim TUTerminal As Decimal = -1
            ' Sorted by terminal, so the previous-value check yields each terminal once.
            For Each TDWquery1 In tDW1.Select("", "Terminal")
                If TDWquery1.Terminal <> TUTerminal Then
                    TUTerminal = TDWquery1.Terminal
                    TCantTerm = TCantTerm + 1
                    If TCantTerm = 0 Then
                        ReDim TTer(0)
                    Else
                        ReDim Preserve TTer(TCantTerm)
                    End If
                    TTer(TCantTerm) = TUTerminal
                End If
            Next

            For PLUr1 As Integer = 0 To TCantTerm
                TPLU = Nothing
                TArt = Nothing
                TCantPLU = -1
                TUCantPLU = -1
                For Each TDWquery1 In tDW1.Select("Terminal = " & TTer(PLUr1), "PLU") 'Recorre todos los PLU
                    ' Combined lines are skipped here and only PLUs accepted by FiltroPlu are listed.
                    ' Sorting by PLU lets the last-value check keep each PLU once.
                    If TDWquery1.PLU <> TUCantPLU AndAlso TDWquery1.PLU_Aux_Combinado <= 0 AndAlso FiltroPlu(TDWquery1.PLU) Then 'Verifica que el numero del PLU no este ya asignado
                        TUCantPLU = TDWquery1.PLU 'Asigna el numero del PLU si no este ya asignado
                        TCantPLU = TCantPLU + 1 'Enumera cada uno de los PLU
                        If TCantPLU = 0 Then 'Verifica si el primer numero de orden 
                            ReDim TPLU(0) 'Redimensiona la tablas
                            ReDim TArt(0)
                        Else
                            ReDim Preserve TPLU(TCantPLU)
                            ReDim Preserve TArt(TCantPLU)
                        End If
                        TPLU(TCantPLU) = TUCantPLU 'Asigna el numero del PLU
                        TArt(TCantPLU) = ArticuloMantenimiento.ObtenerDescripcionPLU(TUCantPLU)
                    End If
                Next
                ' Plain group: only plain lines of this PLU and terminal are summed, using
                ' Total_Real_Linea and Unidades.
                For PLUr2 As Integer = 0 To TCantPLU
                    For Each TDWquery1 In tDW1.Select("PLU = " & TPLU(PLUr2) & " AND Terminal = " & TTer(PLUr1))
                        If TDWquery1.PLU_Aux_Combinado <= 0 Then
                            TUPLUt = TUPLUt + TDWquery1.Total_Real_Linea
                            TUNd = TUNd + TDWquery1.Unidades
                        End If
                    Next
                    ' Same key split as the department listing: local code plus terminal in list
                    ' mode, terminal alone in range mode.
                    If OpcionListar = "L" Then
                        TCBID = TerminalMaintenanceValidator.ObtenerCodigoLocal(TTer(PLUr1))
                        TUANT = LocalNameResolver.ObtenerDescripcionLocal(TCBID)
                        TTiempo2 = TTer(PLUr1)
                        TTiempoDesc = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(TTiempo2)
                    Else
                        TCBID = TTer(PLUr1)
                        TUANT = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(TCBID)
                        TTiempo2 = 0
                        TTiempoDesc = ""
                    End If
                    If OpcionListar = "T" Then
                        TEFPQ = TEFP.Select("Codigo = " & TPLU(PLUr2) & " AND NumericoInt3 = " & TCBID)
                    Else
                        ' Here only Numerico1 and Numerico2 hold sums, and in list mode the
                        ' terminal is matched on Numerico3.
                        TEFPQ = TEFP.Select("Codigo = " & TPLU(PLUr2) & " AND Numerico3 = " & TTiempo2)
                    End If

                    If TEFPQ.GetUpperBound(0) >= 0 Then
                        TEFPQ(0).Numerico1 = TEFPQ(0).Numerico1 + TUPLUt
                        TEFPQ(0).Numerico2 = TEFPQ(0).Numerico2 + TUNd
                    Else
                        ' New row: PLU, FechaMinima, total, units, the terminal in list mode or 0,
                        ' TCBID and the descriptions.
                        TEFP.AddFpRow(TPLU(PLUr2), zSQL.FechaMinima(), TUPLUt, TUNd, TTiempo2, 0, 0, TCBID, TArt(PLUr2), TTiempoDesc, TUANT, 0)
                    End If
                    TUPLUt = 0
                    TUNd = 0
                Next


                'Combinados
                TCantPLU = -1
                ' The combined group starts a fresh list, so a PLU found in both groups is summed
                ' separately in each.
                TUCantPLU = -1
                TPLU = Nothing
                TArt = Nothing
                ' Base PLUs of combined lines, taken once each thanks to the sort by PLU; the
                ' description comes from the line itself, tagged " (Combinado)".
                For Each TDWquery1 In tDW1.Select("Terminal = " & TTer(PLUr1), "PLU") 'Recorre todos los PLU
                    If TDWquery1.PLU <> TUCantPLU AndAlso TDWquery1.PLU_Aux_Combinado > 0 AndAlso FiltroPlu(TDWquery1.PLU) Then 'Verifica que el numero del PLU no este ya asignado
                        TUCantPLU = TDWquery1.PLU 'Asigna el numero del PLU si no este ya asignado
                        TCantPLU = TCantPLU + 1 'Enumera cada uno de los PLU
                        If TCantPLU = 0 Then 'Verifica si el primer numero de orden 
                            ReDim TPLU(0) 'Redimensiona la tablas
                            ReDim TArt(0)
                        Else
                            ReDim Preserve TPLU(TCantPLU)
                            ReDim Preserve TArt(TCantPLU)
                        End If
                        TPLU(TCantPLU) = TUCantPLU 'Asigna el numero del PLU
                        TArt(TCantPLU) = TDWquery1.Descripcion_Base & " (Combinado)"
                    End If
                Next
                Dim TBlockArt As Boolean = False
                ' Auxiliary PLUs of combined lines that are within the range and not yet listed;
                ' the linear search over TPLU avoids a PLU that is both a base and an auxiliary
                ' one being listed twice.
                For Each TDWquery1 In tDW1.Select("Terminal = " & TTer(PLUr1), "PLU_Aux_Combinado")
                    If TDWquery1.PLU_Aux_Combinado > 0 AndAlso FiltroPlu(TDWquery1.PLU_Aux_Combinado) Then 'Verifica que el numero del PLU no este ya asignado
                        For PLUr2 As Integer = 0 To TCantPLU
                            TBlockArt = False
                            If TPLU(PLUr2) = TDWquery1.PLU_Aux_Combinado Then
                                TBlockArt = True
                                Exit For
                            End If
                        Next
                        If TBlockArt = False Then
                            TUCantPLU = TDWquery1.PLU_Aux_Combinado 'Asigna el numero del PLU si no este ya asignado
                            TCantPLU = TCantPLU + 1 'Enumera cada uno de los PLU
                            If TCantPLU = 0 Then 'Verifica si el primer numero de orden 
                                ReDim TPLU(0) 'Redimensiona la tablas
                                ReDim TArt(0)
                            Else
                                ReDim Preserve TPLU(TCantPLU)
                                ReDim Preserve TArt(TCantPLU)
                            End If
                            TPLU(TCantPLU) = TUCantPLU 'Asigna el numero del PLU
                            TArt(TCantPLU) = TDWquery1.Descripcion_Auxiliar & " (Combinado)"
                        End If
                    End If

                Next

                ' Reset before the combined sums, since the plain group left them at zero only
                ' after its last PLU.
                TUNd = 0
                TUPLUt = 0
                For PLUr2 As Integer = 0 To TCantPLU
                    ' Each combined line counts under its base PLU and its auxiliary PLU. Example:
                    ' PLU 100, PLU_Aux_Combinado 200, 1 unit, base real total 4 and auxiliary 2
                    ' adds 1 unit and 4 to PLU 100, and 1 unit and 2 to PLU 200.
                    For Each TDWquery1 In tDW1.Select("(Terminal = " & TTer(PLUr1) & ") AND (PLU = " & TPLU(PLUr2) & " OR PLU_Aux_Combinado = " & TPLU(PLUr2) & ") AND (PLU_Aux_Combinado > 0)")
                        TUNd = TUNd + TDWquery1.Unidades
                        If TDWquery1.PLU = TPLU(PLUr2) Then
                            TUPLUt = TUPLUt + TDWquery1.Total_Base_Comb_Real_Linea
                        Else
                            TUPLUt = TUPLUt + TDWquery1.Total_Aux_Comb_Real_Linea
                        End If
                    Next
                    'Sweden
                    If OpcionListar = "L" Then
                        TCBID = TerminalMaintenanceValidator.ObtenerCodigoLocal(TTer(PLUr1))
                        TUANT = LocalNameResolver.ObtenerDescripcionLocal(TCBID)
                        TTiempo2 = TTer(PLUr1)
                        TTiempoDesc = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(TTiempo2)
                    Else
                        TCBID = TTer(PLUr1)
                        TUANT = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(TCBID)
                        TTiempo2 = 0
                        TTiempoDesc = ""
                    End If
                    'Terminales
                    If OpcionListar = "T" Then
                        TEFPQ = TEFP.Select("Codigo = " & TPLU(PLUr2) & " AND NumericoInt3 = " & TCBID)
                    Else
                        TEFPQ = TEFP.Select("Codigo = " & TPLU(PLUr2) & " AND Numerico3 = " & TTiempo2)
                    End If

                    ' A match here is often the row the plain group wrote for the same PLU and
                    ' terminal; the combined sums are added to it and its description is kept.
                    If TEFPQ.GetUpperBound(0) >= 0 Then
                        TEFPQ(0).Numerico1 = TEFPQ(0).Numerico1 + TUPLUt
                        TEFPQ(0).Numerico2 = TEFPQ(0).Numerico2 + TUNd
                    Else
                        TEFP.AddFpRow(TPLU(PLUr2), zSQL.FechaMinima(), TUPLUt, TUNd, TTiempo2, 0, 0, TCBID, TArt(PLUr2), TTiempoDesc, TUANT, 0)
                    End If
                    TUNd = 0
                    TUPLUt = 0
                Next
            Next


            ' Passes the title and the terminal option as listing parameters, then binds TEFP as
            ' the listing data.
            AsignarParametro("Titulo", TituloListado, True)
            AsignarParametro("Tipo", OpcionListar, True)
            EnlazarListado(TEFP)

        End Sub

    End Class

End Class
