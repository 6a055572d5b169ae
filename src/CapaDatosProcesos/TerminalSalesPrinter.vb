Imports CapaUtil

Partial Public Class SalesReports3

    Partial Public Class TerminalSalesPrinter
        Inherits ParameterListing
        ''' <summary>
        ''' Report table that every section of GenerarDatos writes into and that is bound to the
        ''' report at the end. Rows are keyed by PLU (Numerico3) and kind (NumericoInt1). Later
        ''' sections add to rows made by earlier ones instead of adding duplicates. GenerarDatos
        ''' does not empty it before starting, so it holds whatever rows it already had plus the new
        ''' ones.
        ''' </summary>
        Private vistaDeparPlus As New DsInformes.DeparPlusDataTable

#Region "Datos"

        ''' <summary>
        ''' Fills Tax with one row per product and kind (invitation, staff, sales) for the selected
        ''' terminals, dates and shift. Rows are built from plain lines, combined lines split into
        ''' base and auxiliary, menus, fast food, treatments, non-menu supplements and packs. The
        ''' result is then bound to the report.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            ' Holds the grouped document lines. Unlike the other five tables, it carries the
            ' combined-line columns (PLU_Aux_Combinado, Tipo_De_Auxiliar, the base and auxiliary
            ' shares, Tipo_Desglose) that drive the two line passes.
            Dim TLin As New DsInformesDos.DtSeguimientoLineasDataTable
            ' Menus, fast food, treatments, supplements and packs all load into the same table
            ' type. It has PLU, Descripcion, Unidades, Total_Con_Rec_Dto, Personal and Invitacion,
            ' which is why their five passes below have the same shape.
            Dim TMen As New DsInformesDos.DtSeguimientoVariosDataTable
            Dim TFast As New DsInformesDos.DtSeguimientoVariosDataTable
            Dim TTra As New DsInformesDos.DtSeguimientoVariosDataTable
            Dim TSup As New DsInformesDos.DtSeguimientoVariosDataTable
            Dim TPac As New DsInformesDos.DtSeguimientoVariosDataTable

            ' These typed row variables serve both as For Each loop variables and as the current
            ' row inside the per-PLU loops. Each pass reassigns them before reading them.
            Dim RLin As DsInformesDos.DtSeguimientoLineasRow
            Dim RMen As DsInformesDos.DtSeguimientoVariosRow
            Dim RFast As DsInformesDos.DtSeguimientoVariosRow
            Dim RTra As DsInformesDos.DtSeguimientoVariosRow
            Dim RSup As DsInformesDos.DtSeguimientoVariosRow
            Dim RPac As DsInformesDos.DtSeguimientoVariosRow

            ' If OpcionListar matches none of 'T', 'L' or 'G', StFiltro stays empty and is passed
            ' to every query as it is.
            Dim StFiltro As String = ""
            ' 'T' filters on a numeric range of terminals, 'L' on a terminal list built from the
            ' same two parameters, and 'G' on terminal groups. Tipo 4 documents are left out in
            ' every case.
            If ParametroSQL("OpcionListar") = "'T'" Then
                ' ParametroSQL values are compared with quoted literals, so each comes back
                ' already in the form that is pasted into the SQL text. The terminal, date and
                ' shift values are concatenated as returned, with nothing added around them.
                If ParametroSQL("Turno") = "'T'" Then
                    ' A shift value of 'T' means all shifts, so no Turno condition is added.
                    StFiltro = "Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    ' Identical to the all-shift condition, with one more equality on Turno
                    ' appended at the end.
                    StFiltro = "Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If
            ' The three tests are separate Ifs rather than ElseIf. They compare one value with
            ' three different literals, so at most one of them sets StFiltro.
            If ParametroSQL("OpcionListar") = "'L'" Then
                ' ParametroDec reads the same two parameters as numbers for the list-based filter.
                ' The returned text is placed between the "AND" tokens below, which is why its
                ' spacing matters.
                Dim StFiltroTerminales As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                ' An empty selection comes back as "()", which is not a valid condition; it is
                ' replaced with a test on terminal 0. The replacement keeps its leading and
                ' trailing spaces because the concatenation below adds none around it.
                If StFiltroTerminales.Trim = "()" Then
                    StFiltroTerminales = " (Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    ' "AND" is joined straight to the terminal condition on both sides, so the
                    ' terminal condition has to start and end with a space.
                    StFiltro = "Tipo <> 4 AND" & StFiltroTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    ' Same as the all-shift list condition, with the shift equality added at the
                    ' end.
                    StFiltro = "Tipo <> 4 AND" & StFiltroTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If
            If ParametroSQL("OpcionListar") = "'G'" Then
                ' For groups, the same two numeric parameters go to GroupFilterBuilder instead.
                ' The result is used exactly like the terminal-list filter, including the "()"
                ' fallback.
                Dim StFiltroTerminales As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                ' Same fallback as for the terminal list when no terminal group is selected.
                If StFiltroTerminales.Trim = "()" Then
                    StFiltroTerminales = " (Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    StFiltro = "Tipo <> 4 AND" & StFiltroTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    ' Same construction as the 'L' case; only the source of the terminal condition
                    ' differs.
                    StFiltro = "Tipo <> 4 AND" & StFiltroTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If

            Dim StCampos As String = ""
            Dim StTablas As String = ""
            Dim StCampos2 As String
            ' Four columns are summed. Units and the full amount are used for plain lines, and the
            ' base and auxiliary shares of the amount are used for combined lines. Descripcion
            ' comes from Articulos, while combined lines are described with their own
            ' Descripcion_Base and Descripcion_Auxiliar.
            StCampos = "Documentos_Lineas.PLU, Documentos_Lineas.PLU_Aux_Combinado, Documentos_Lineas.Tipo_De_Auxiliar, SUM(Documentos_Lineas.Unidades) AS Unidades, SUM(Documentos_Lineas.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto, SUM(Documentos_Lineas.Total_Base_Comb_Con_Rec_Dto) AS Total_Base_Comb_Con_Rec_Dto, SUM(Documentos_Lineas.Total_Aux_Comb_Con_Rec_Dto) AS Total_Aux_Comb_Con_Rec_Dto,  Articulos.Descripcion, Documentos_Lineas.Descripcion_Base, Documentos_Lineas.Descripcion_Auxiliar, Documentos_Lineas.Tipo_Desglose, Documentos_Lineas.Personal, Documentos_Lineas.Invitacion"
            ' The outer join keeps lines whose PLU has no Articulos row. Those rows reach the
            ' loops with a null Descripcion.
            StTablas = "Documentos_Lineas LEFT OUTER JOIN Articulos ON Documentos_Lineas.PLU = Articulos.Codigo"
            ' These are the non-summed columns of StCampos; keep both lists in step when a column
            ' is added or removed. Because Personal, Invitacion and the descriptions are among
            ' them, one PLU can return several rows, and the loops below add them up per PLU.
            StCampos2 = "Documentos_Lineas.PLU, Documentos_Lineas.PLU_Aux_Combinado, Documentos_Lineas.Tipo_De_Auxiliar, Articulos.Descripcion, Documentos_Lineas.Descripcion_Base, Documentos_Lineas.Descripcion_Auxiliar, Documentos_Lineas.Tipo_Desglose, Documentos_Lineas.Personal, Documentos_Lineas.Invitacion"
            ' All later passes over line data read only from TLin. Once the six tables are filled,
            ' nothing in this method goes back to the database.
            Ta.FillMasivo(TLin, StCampos, StTablas, StFiltro, "PLU", False, True, StCampos2)

            StCampos = "Documentos_Menus.PLU, Documentos_Menus.Descripcion, SUM(Documentos_Menus.Unidades) AS Unidades, SUM(Documentos_Menus.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto, Documentos_Menus.Personal, Documentos_Menus.Invitacion"
            StTablas = "Documentos_Menus"
            StCampos2 = "Documentos_Menus.PLU, Documentos_Menus.Descripcion, Documentos_Menus.Personal, Documentos_Menus.Invitacion"
            ' Each of the five remaining sections follows the same pattern. PLU, description and
            ' the two flags are grouped, and units and the full amount are summed, all under the
            ' shared StFiltro.
            Ta.FillMasivo(TMen, StCampos, StTablas, StFiltro, "PLU", False, True, StCampos2)

            StCampos = "Documentos_Fastfood.PLU, Documentos_Fastfood.Descripcion, SUM(Documentos_Fastfood.Unidades) AS Unidades, SUM(Documentos_Fastfood.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto, Documentos_Fastfood.Personal, Documentos_Fastfood.Invitacion"
            StTablas = "Documentos_Fastfood"
            StCampos2 = "Documentos_Fastfood.PLU, Documentos_Fastfood.Descripcion, Documentos_Fastfood.Personal, Documentos_Fastfood.Invitacion"
            Ta.FillMasivo(TFast, StCampos, StTablas, StFiltro, "PLU", False, True, StCampos2)

            StCampos = "Documentos_Tratamientos.PLU, Documentos_Tratamientos.Descripcion, SUM(Documentos_Tratamientos.Unidades) AS Unidades, SUM(Documentos_Tratamientos.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto, Documentos_Tratamientos.Personal, Documentos_Tratamientos.Invitacion"
            StTablas = "Documentos_Tratamientos"
            StCampos2 = "Documentos_Tratamientos.PLU, Documentos_Tratamientos.Descripcion, Documentos_Tratamientos.Personal, Documentos_Tratamientos.Invitacion"
            Ta.FillMasivo(TTra, StCampos, StTablas, StFiltro, "PLU", False, True, StCampos2)

            StCampos = "Documentos_Suplementos.PLU, Documentos_Suplementos.Descripcion, SUM(Documentos_Suplementos.Unidades) AS Unidades, SUM(Documentos_Suplementos.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto, Documentos_Suplementos.Personal, Documentos_Suplementos.Invitacion"
            StTablas = "Documentos_Suplementos"
            StCampos2 = "Documentos_Suplementos.PLU, Documentos_Suplementos.Descripcion, Documentos_Suplementos.Personal, Documentos_Suplementos.Invitacion"
            ' Only supplements not flagged as menu supplements are counted in this section.
            Ta.FillMasivo(TSup, StCampos, StTablas, StFiltro & " AND (Documentos_Suplementos.Suplemento_De_Menu = 'False')", "PLU", False, True, StCampos2)

            StCampos = "Documentos_Packs.PLU, Documentos_Packs.Descripcion, SUM(Documentos_Packs.Unidades) AS Unidades, SUM(Documentos_Packs.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto, Documentos_Packs.Personal, Documentos_Packs.Invitacion"
            StTablas = "Documentos_Packs"
            StCampos2 = "Documentos_Packs.PLU, Documentos_Packs.Descripcion, Documentos_Packs.Personal, Documentos_Packs.Invitacion"
            ' Packs are loaded last; all six tables are filled before any report row is built.
            Ta.FillMasivo(TPac, StCampos, StTablas, StFiltro, "PLU", False, True, StCampos2)

            Dim I As Integer = -1
            ' -1 stands for "no previous PLU", so every PLU is taken to differ from -1.
            Dim PLU As Decimal = -1
            ' VPlus and VDePlus are parallel arrays: slot n holds a PLU and its description. They
            ' are rebuilt from Nothing for each section and grow by one slot per new entry.
            Dim VPlus() As Decimal = Nothing
            Dim VDePlus() As String = Nothing
            ' Rows are read in PLU order, so comparing with the previous accepted PLU is enough to
            ' keep each PLU once. PLU changes only when a row qualifies, so a non-qualifying row
            ' never blocks a later qualifying row of the same PLU.
            For Each RLin In TLin.Select("", "PLU")
                ' RLin.PLU is compared with the last accepted PLU, not with the PLU of the last
                ' row read.
                If RLin.PLU <> PLU Then
                    ' A PLU_Aux_Combinado of zero or less marks a plain line; combined lines are
                    ' left for the second list.
                    If RLin.PLU_Aux_Combinado <= 0 Then
                        ' Only rows with Tipo_Desglose 0 can put a PLU on the list. If every plain
                        ' row of a PLU has another Tipo_Desglose, that PLU gets no report row from
                        ' this pass.
                        If RLin.Tipo_Desglose = 0 Then
                            PLU = RLin.PLU
                            I += 1
                            If I = 0 Then
                                ReDim VPlus(0)
                                ReDim VDePlus(0)
                            Else
                                ReDim Preserve VPlus(I)
                                ReDim Preserve VDePlus(I)
                            End If
                            VPlus(I) = PLU
                            ' The join to Articulos is outer, so a line whose PLU has no article
                            ' has a null Descripcion; an empty text is stored instead.
                            If RLin.IsDescripcionNull = False Then
                                VDePlus(I) = RLin.Descripcion
                            Else
                                VDePlus(I) = ""
                            End If
                        End If
                    End If
                End If
            Next
            ' Orden is shared by all six sections and is increased right before every
            ' AddDeparPlusRow call. Its final value therefore equals the number of report rows
            ' this method created.
            Dim Orden As Decimal = 0
            Dim Filtro As String
            ' The A variables hold unit totals and the Im variables hold amount totals, per kind:
            ' Inv for invitation, Per for staff, Ven for sales. They are reused by every section
            ' and zeroed after each PLU.
            Dim AInv As Decimal = 0
            Dim ImInv As Decimal = 0
            Dim APer As Decimal = 0
            Dim ImPer As Decimal = 0
            Dim AVen As Decimal = 0
            Dim ImVen As Decimal = 0
            Dim RowsLin() As DataRow
            ' One iteration per listed PLU, in ascending PLU order, because the list was built
            ' from rows sorted by PLU.
            For X As Integer = 0 To I
                ' The plain-line totals take every row of the PLU with PLU_Aux_Combinado <= 0,
                ' whatever its Tipo_Desglose; Tipo_Desglose = 0 only decided which PLUs enter the
                ' list.
                Filtro = "PLU = " & VPlus(X) & " AND PLU_Aux_Combinado <= 0"
                ' Several TLin rows can match one PLU, since the grouping keeps flags and
                ' descriptions apart. For example, a PLU sold normally and also as an invitation
                ' gives at least two rows.
                RowsLin = TLin.Select(Filtro)
                For J As Integer = 0 To RowsLin.Length - 1
                    RLin = RowsLin(J)
                    ' The two flags are tested independently: a row marked both Personal and
                    ' Invitacion is counted in both the staff and the invitation totals. Only rows
                    ' with neither flag count as sales.
                    If RLin.Personal = True Then
                        ' Example: a row of 2 units and 6.00 marked Personal only, plus a row of 1
                        ' unit and 3.00 with both flags, gives APer 3 and ImPer 9.00, AInv 1 and
                        ' ImInv 3.00, and nothing for sales.
                        APer += RLin.Unidades
                        ImPer += RLin.Total_Con_Rec_Dto
                    End If
                    If RLin.Invitacion = True Then
                        AInv += RLin.Unidades
                        ImInv += RLin.Total_Con_Rec_Dto
                    End If
                    If RLin.Personal = False AndAlso RLin.Invitacion = False Then
                        AVen += RLin.Unidades
                        ImVen += RLin.Total_Con_Rec_Dto
                    End If
                Next
                ' A row is written only when the unit total is non-zero. Example: +2 and -2 units
                ' with an amount of 1.00 give no row, and the 1.00 is not reported.
                If AInv <> 0 Then
                    ' Orden numbers report rows in the order they are created and runs on across
                    ' all sections, so it is never reset.
                    Orden += 1
                    ' This first section writes rows without looking for existing ones, since each
                    ' PLU is listed once and no earlier section has run in this call. Arguments in
                    ' order: Orden, the date from zSQL.FechaMinima(), units, amount, PLU, kind 3,
                    ' two zeros, description, the translated label for this kind, an empty text
                    ' and 0.
                    vistaDeparPlus.AddDeparPlusRow(Orden, zSQL.FechaMinima(), AInv, ImInv, VPlus(X), 3, 0, 0, VDePlus(X), Traducs.Traducs.Traduc(2894), "", 0)
                End If
                If APer <> 0 Then
                    Orden += 1
                    ' Kind 2 with its own translated label, in the same column layout as the
                    ' invitation row.
                    vistaDeparPlus.AddDeparPlusRow(Orden, zSQL.FechaMinima(), APer, ImPer, VPlus(X), 2, 0, 0, VDePlus(X), Traducs.Traducs.Traduc(1275), "", 0)
                End If
                If AVen <> 0 Then
                    Orden += 1
                    ' Kind 1 for sales. One PLU gets up to three rows, written in the order
                    ' invitation, staff, sales, so Orden numbers them in that order.
                    vistaDeparPlus.AddDeparPlusRow(Orden, zSQL.FechaMinima(), AVen, ImVen, VPlus(X), 1, 0, 0, VDePlus(X), Traducs.Traducs.Traduc(12150), "", 0)
                End If
                ' The six totals are shared by every PLU and every section. They must be cleared
                ' after each PLU, or one product's figures carry into the next.
                AInv = 0
                ImInv = 0
                APer = 0
                ImPer = 0
                AVen = 0
                ImVen = 0
            Next

            'VECTOR DE PLUS QUE SON AUXILIARES DESGLOSADOS
            ' ES NECESARIO PORQUE AL SUMAR POR APARECER UNA VEZ TIENEN VALOS INCOHERENTES
            I = -1
            ' The plain-line list has been fully written, so I, PLU and both arrays are reset and
            ' reused for the combined-line list.
            PLU = -1
            VPlus = Nothing
            VDePlus = Nothing
            ' Second list: base PLUs of combined lines with a positive auxiliary type and
            ' Tipo_Desglose = 0, described by the base text plus a suffix for the auxiliary type.
            For Each RLin In TLin.Select("", "PLU")
                ' Same previous-PLU check as the first pass, on rows sorted by PLU. Here PLU moves
                ' only for combined rows that pass all three tests.
                If RLin.PLU <> PLU Then
                    ' A positive PLU_Aux_Combinado marks a combined line whose own PLU is the base
                    ' product.
                    If RLin.PLU_Aux_Combinado > 0 Then
                        ' Lines with Tipo_De_Auxiliar of zero or less never put a PLU on this
                        ' list.
                        If RLin.Tipo_De_Auxiliar > 0 Then
                            If RLin.Tipo_Desglose = 0 Then
                                PLU = RLin.PLU
                                I += 1
                                If I = 0 Then
                                    ReDim VPlus(0)
                                    ReDim VDePlus(0)
                                Else
                                    ReDim Preserve VPlus(I)
                                    ReDim Preserve VDePlus(I)
                                End If
                                VPlus(I) = PLU
                                ' Only auxiliary types 1 and 2 get a description; for any other
                                ' positive type the entry stays Nothing.
                                If RLin.Tipo_De_Auxiliar = 1 Then
                                    ' The suffix is a translated text chosen by auxiliary type, so
                                    ' one base product reads differently for type 1 and type 2.
                                    ' The type used is that of the first qualifying row of that
                                    ' PLU in PLU order.
                                    VDePlus(I) = RLin.Descripcion_Base & " " & Traducs.Traducs.Traduc(6176)
                                End If
                                If RLin.Tipo_De_Auxiliar = 2 Then
                                    VDePlus(I) = RLin.Descripcion_Base & " " & Traducs.Traducs.Traduc(6177)
                                End If
                            End If
                        End If
                    End If
                End If
            Next

            ' Declared once and reused as a found flag, first for the duplicate search and then
            ' for each report-row lookup.
            Dim encontrado As Boolean = False
            ' This pass walks TLin unsorted, so the previous-PLU trick cannot be used and each
            ' auxiliary PLU is searched for in the whole list. An auxiliary PLU that is already
            ' listed as a base PLU keeps that single entry and its base description.
            For Each RLin In TLin
                ' Same three conditions as the base pass, so each combined line that listed its
                ' base also offers its auxiliary PLU.
                If RLin.PLU_Aux_Combinado > 0 Then
                    If RLin.Tipo_De_Auxiliar > 0 Then
                        If RLin.Tipo_Desglose = 0 Then
                            'COMPROBACION DE QUE EL ARTICULO NO HAYA SIDO INSERTADO EN EL VECTOR
                            For j As Integer = 0 To I
                                encontrado = False
                                If VPlus(j) = RLin.PLU_Aux_Combinado Then
                                    encontrado = True
                                    Exit For
                                End If
                            Next
                            If encontrado = False Then
                                ' Auxiliary entries are keyed by PLU_Aux_Combinado, not by the
                                ' line's own PLU, and are described with the auxiliary text.
                                PLU = RLin.PLU_Aux_Combinado
                                I += 1
                                If I = 0 Then
                                    ReDim VPlus(0)
                                    ReDim VDePlus(0)
                                Else
                                    ReDim Preserve VPlus(I)
                                    ReDim Preserve VDePlus(I)
                                End If
                                VPlus(I) = PLU
                                ' Same suffixes as for the base entries, but applied to the
                                ' auxiliary description. Any other auxiliary type leaves the slot
                                ' Nothing.
                                If RLin.Tipo_De_Auxiliar = 1 Then
                                    VDePlus(I) = RLin.Descripcion_Auxiliar & " " & Traducs.Traducs.Traduc(6176)
                                End If
                                If RLin.Tipo_De_Auxiliar = 2 Then
                                    VDePlus(I) = RLin.Descripcion_Auxiliar & " " & Traducs.Traducs.Traduc(6177)
                                End If
                            End If
                        End If
                    End If
                End If
            Next


            ' The combined pass starts with all six totals at zero.
            AInv = 0
            ImInv = 0
            APer = 0
            ImPer = 0
            AVen = 0
            ImVen = 0
            ' Holds the combined rows that touch the current PLU on either side.
            Dim datos() As DataRow
            'Creacion de PARAMETROS cruzando las lineas
            For x As Integer = 0 To I
                ' A combined line is picked up both when the listed PLU is its base (PLU) and when
                ' it is its auxiliary (PLU_Aux_Combinado), so each side of a combination is
                ' credited to its own product. Example: base 10 with auxiliary 20, 3 units, base
                ' share 4.50, auxiliary share 1.50; PLU 10 gets 3 units and 4.50, and PLU 20 gets
                ' 3 units and 1.50. Only Tipo_De_Auxiliar and Tipo_Desglose limited which PLUs
                ' were listed; every combined row with a matching PLU is totalled here whatever
                ' those fields hold.
                Filtro = "(PLU = " & VPlus(x) & " OR PLU_Aux_Combinado = " & VPlus(x) & ") AND (PLU_Aux_Combinado > 0)"
                ' The filter also requires PLU_Aux_Combinado > 0, so plain lines of the same PLU
                ' are excluded here. Their totals were already written by the first pass.
                datos = TLin.Select(Filtro)
                For cont As Integer = 0 To datos.Length - 1
                    RLin = datos(cont)

                    ' Invitation, staff and sales are tested as for plain lines, with the two
                    ' flags checked independently.
                    If RLin.Invitacion = True Then
                        AInv += RLin.Unidades
                        ' Units are added in full on both sides, but the amount is split: the base
                        ' share when the listed PLU is the line's own PLU, otherwise the auxiliary
                        ' share. A row whose PLU and PLU_Aux_Combinado are both the listed PLU
                        ' counts its units once and only the base share.
                        If RLin.PLU = VPlus(x) Then
                            ImInv += RLin.Total_Base_Comb_Con_Rec_Dto
                        Else
                            ImInv += RLin.Total_Aux_Comb_Con_Rec_Dto
                        End If
                    End If
                    ' Staff totals take the units in full and the amount share chosen by which
                    ' side of the line the listed PLU is on, as for invitations.
                    If RLin.Personal = True Then
                        APer += RLin.Unidades
                        If RLin.PLU = VPlus(x) Then
                            ImPer += RLin.Total_Base_Comb_Con_Rec_Dto
                        Else
                            ImPer += RLin.Total_Aux_Comb_Con_Rec_Dto
                        End If
                    End If
                    ' Only rows with neither flag are sales. The amount share follows the same
                    ' base-or-auxiliary rule.
                    If RLin.Personal = False AndAlso RLin.Invitacion = False Then
                        AVen += RLin.Unidades
                        If RLin.PLU = VPlus(x) Then
                            ImVen += RLin.Total_Base_Comb_Con_Rec_Dto
                        Else
                            ImVen += RLin.Total_Aux_Comb_Con_Rec_Dto
                        End If
                    End If
                Next

                ' Each kind below has its own lookup, so the flag is cleared before each one.
                encontrado = False
                ' INVITACIONES
                If AInv <> 0 Then
                    Dim RLista() As DataRow
                    Dim RDePlus As DsInformes.DeparPlusRow
                    ' Report rows are found only by PLU (Numerico3) and kind (NumericoInt1: 3
                    ' invitation, 2 staff, 1 sales), with units in Numerico1 and amount in
                    ' Numerico2. A combined total is therefore folded into the row already made
                    ' for the same PLU from plain lines. Equal PLU numbers from different sections
                    ' (lines, menus, fast food, treatments, supplements, packs) also share one row
                    ' and keep the description of the section that created it first.
                    RLista = vistaDeparPlus.Select("Numerico3 = " & VPlus(x) & " AND NumericoInt1 = 3")
                    ' Normally zero or one row matches, because rows are created only when none
                    ' exists for that PLU and kind. If several matched, each would receive the
                    ' full totals.
                    For i3 As Integer = 0 To RLista.Length - 1
                        RDePlus = RLista(i3)
                        RDePlus.Numerico1 += AInv
                        RDePlus.Numerico2 += ImInv
                        encontrado = True
                    Next
                    ' No row exists yet for this PLU and kind, for example for a PLU that appears
                    ' only in combined lines, so a new one is created with the next Orden.
                    If encontrado = False Then
                        Orden += 1
                        ' The description comes from the combined list. It is the base or
                        ' auxiliary text with its suffix, or Nothing for auxiliary types other
                        ' than 1 and 2.
                        vistaDeparPlus.AddDeparPlusRow(Orden, zSQL.FechaMinima(), AInv, ImInv, VPlus(x), 3, 0, 0, VDePlus(x), Traducs.Traducs.Traduc(2894), "", 0)
                    End If
                End If
                ' Cleared here so the staff lookup does not inherit a match from the invitation
                ' lookup.
                encontrado = False

                ' PERSONAL
                If APer <> 0 Then
                    Dim RLista() As DataRow
                    Dim RDePlus As DsInformes.DeparPlusRow
                    ' The staff lookup uses kind 2; merging works the same way as for invitations.
                    RLista = vistaDeparPlus.Select("Numerico3 = " & VPlus(x) & " AND NumericoInt1 = 2")
                    For i3 As Integer = 0 To RLista.Length - 1
                        RDePlus = RLista(i3)
                        RDePlus.Numerico1 += APer
                        RDePlus.Numerico2 += ImPer
                        encontrado = True
                    Next
                    If encontrado = False Then
                        Orden += 1
                        vistaDeparPlus.AddDeparPlusRow(Orden, zSQL.FechaMinima(), APer, ImPer, VPlus(x), 2, 0, 0, VDePlus(x), Traducs.Traducs.Traduc(1275), "", 0)
                    End If
                End If
                encontrado = False

                ' VENTAS
                If AVen <> 0 Then
                    Dim RLista() As DataRow
                    Dim RDePlus As DsInformes.DeparPlusRow
                    ' The sales lookup uses kind 1; merging works the same way as for the other
                    ' two kinds.
                    RLista = vistaDeparPlus.Select("Numerico3 = " & VPlus(x) & " AND NumericoInt1 = 1")
                    For i3 As Integer = 0 To RLista.Length - 1
                        RDePlus = RLista(i3)
                        RDePlus.Numerico1 += AVen
                        RDePlus.Numerico2 += ImVen
                        encontrado = True
                    Next
                    If encontrado = False Then
                        Orden += 1
                        vistaDeparPlus.AddDeparPlusRow(Orden, zSQL.FechaMinima(), AVen, ImVen, VPlus(x), 1, 0, 0, VDePlus(x), Traducs.Traducs.Traduc(12150), "", 0)
                    End If
                End If
                ' Zeroed for the next combined PLU, as in the plain-line loop.
                AInv = 0
                ImInv = 0
                APer = 0
                ImPer = 0
                AVen = 0
                ImVen = 0
            Next

            ' From here on, menus, fast food, treatments, supplements and packs each rebuild the
            ' list, total by PLU and merge into vistaDeparPlus, as the combined pass does.
            I = -1
            PLU = -1
            VPlus = Nothing
            VDePlus = Nothing
            ' Every distinct PLU is listed without regard to the flags. The description comes from
            ' whichever row of that PLU is read first.
            For Each RMen In TMen.Select("", "PLU")
                ' Unlike the line passes, no condition limits which PLU is listed, so every PLU
                ' returned for menus gets an entry.
                If RMen.PLU <> PLU Then
                    PLU = RMen.PLU
                    I += 1
                    If I = 0 Then
                        ReDim VPlus(0)
                        ReDim VDePlus(0)
                    Else
                        ReDim Preserve VPlus(I)
                        ReDim Preserve VDePlus(I)
                    End If
                    VPlus(I) = PLU
                    ' Takes the description of the first row read for this PLU. Rows with the same
                    ' PLU and a different description still add to this entry.
                    VDePlus(I) = RMen.Descripcion
                End If
            Next
            AInv = 0
            ImInv = 0
            APer = 0
            ImPer = 0
            AVen = 0
            ImVen = 0
            Dim RowsMen() As DataRow
            For X As Integer = 0 To I
                ' The filter is by PLU only, so every grouped row of the PLU is totalled, whatever
                ' its flags and description.
                Filtro = "PLU = " & VPlus(X)
                RowsMen = TMen.Select(Filtro)
                For J As Integer = 0 To RowsMen.Length - 1
                    RMen = RowsMen(J)
                    ' Flags are tested independently here too. A row with both flags counts as
                    ' invitation and as staff, not as sales.
                    If RMen.Invitacion = True Then
                        AInv += RMen.Unidades
                        ImInv += RMen.Total_Con_Rec_Dto
                    End If
                    If RMen.Personal = True Then
                        APer += RMen.Unidades
                        ImPer += RMen.Total_Con_Rec_Dto
                    End If
                    If RMen.Invitacion = False AndAlso RMen.Personal = False Then
                        AVen += RMen.Unidades
                        ImVen += RMen.Total_Con_Rec_Dto
                    End If
                Next

                ' Each kind is merged by PLU and kind, so a menu with the same PLU as a plain line
                ' adds to that line's row.
                encontrado = False
                ' INVITACIONES
                If AInv <> 0 Then
                    Dim RLista() As DataRow
                    Dim RDePlus As DsInformes.DeparPlusRow
                    ' Looks for an invitation row for this PLU created by any earlier section,
                    ' including earlier menu PLUs.
                    RLista = vistaDeparPlus.Select("Numerico3 = " & VPlus(X) & " AND NumericoInt1 = 3")
                    For i3 As Integer = 0 To RLista.Length - 1
                        RDePlus = RLista(i3)
                        RDePlus.Numerico1 += AInv
                        RDePlus.Numerico2 += ImInv
                        encontrado = True
                    Next
                    ' Reached only when no earlier section produced an invitation row for this
                    ' PLU.
                    If encontrado = False Then
                        Orden += 1
                        vistaDeparPlus.AddDeparPlusRow(Orden, zSQL.FechaMinima(), AInv, ImInv, VPlus(X), 3, 0, 0, VDePlus(X), Traducs.Traducs.Traduc(2894), "", 0)
                    End If
                End If
                encontrado = False

                ' PERSONAL
                If APer <> 0 Then
                    Dim RLista() As DataRow
                    Dim RDePlus As DsInformes.DeparPlusRow
                    ' Staff rows merge the same way, keyed by kind 2.
                    RLista = vistaDeparPlus.Select("Numerico3 = " & VPlus(X) & " AND NumericoInt1 = 2")
                    For i3 As Integer = 0 To RLista.Length - 1
                        RDePlus = RLista(i3)
                        RDePlus.Numerico1 += APer
                        RDePlus.Numerico2 += ImPer
                        encontrado = True
                    Next
                    If encontrado = False Then
                        Orden += 1
                        vistaDeparPlus.AddDeparPlusRow(Orden, zSQL.FechaMinima(), APer, ImPer, VPlus(X), 2, 0, 0, VDePlus(X), Traducs.Traducs.Traduc(1275), "", 0)
                    End If
                End If
                encontrado = False

                ' VENTAS
                If AVen <> 0 Then
                    Dim RLista() As DataRow
                    Dim RDePlus As DsInformes.DeparPlusRow
                    ' Sales rows merge the same way, keyed by kind 1.
                    RLista = vistaDeparPlus.Select("Numerico3 = " & VPlus(X) & " AND NumericoInt1 = 1")
                    For i3 As Integer = 0 To RLista.Length - 1
                        RDePlus = RLista(i3)
                        RDePlus.Numerico1 += AVen
                        RDePlus.Numerico2 += ImVen
                        encontrado = True
                    Next
                    If encontrado = False Then
                        Orden += 1
                        vistaDeparPlus.AddDeparPlusRow(Orden, zSQL.FechaMinima(), AVen, ImVen, VPlus(X), 1, 0, 0, VDePlus(X), Traducs.Traducs.Traduc(12150), "", 0)
                    End If
                End If
                ' Zeroed before the next menu PLU.
                AInv = 0
                ImInv = 0
                APer = 0
                ImPer = 0
                AVen = 0
                ImVen = 0
            Next


            ' Fast food starts a new list; the menu list is discarded.
            I = -1
            PLU = -1
            VPlus = Nothing
            VDePlus = Nothing
            ' TFast was grouped and filtered like the menus, so the same previous-PLU rule drops
            ' repeated PLUs.
            For Each RFast In TFast.Select("", "PLU")
                If RFast.PLU <> PLU Then
                    PLU = RFast.PLU
                    I += 1
                    If I = 0 Then
                        ReDim VPlus(0)
                        ReDim VDePlus(0)
                    Else
                        ReDim Preserve VPlus(I)
                        ReDim Preserve VDePlus(I)
                    End If
                    VPlus(I) = PLU
                    ' Description of the first row read for this PLU.
                    VDePlus(I) = RFast.Descripcion
                End If
            Next
            AInv = 0
            ImInv = 0
            APer = 0
            ImPer = 0
            AVen = 0
            ImVen = 0
            Dim RowsFast() As DataRow
            For X As Integer = 0 To I
                ' All grouped fast-food rows of the PLU are taken, whatever their flags.
                Filtro = "PLU = " & VPlus(X)
                RowsFast = TFast.Select(Filtro)
                For J As Integer = 0 To RowsFast.Length - 1
                    RFast = RowsFast(J)
                    If RFast.Invitacion = True Then
                        AInv += RFast.Unidades
                        ImInv += RFast.Total_Con_Rec_Dto
                    End If
                    If RFast.Personal = True Then
                        APer += RFast.Unidades
                        ImPer += RFast.Total_Con_Rec_Dto
                    End If
                    ' Sales require both flags to be False; the order of the two tests does not
                    ' change the result.
                    If RFast.Personal = False AndAlso RFast.Invitacion = False Then
                        AVen += RFast.Unidades
                        ImVen += RFast.Total_Con_Rec_Dto
                    End If
                Next

                encontrado = False
                ' INVITACIONES
                If AInv <> 0 Then
                    Dim RLista() As DataRow
                    Dim RDePlus As DsInformes.DeparPlusRow
                    ' A fast-food PLU that matches a PLU already reported by lines, combined lines
                    ' or menus adds to that existing invitation row.
                    RLista = vistaDeparPlus.Select("Numerico3 = " & VPlus(X) & " AND NumericoInt1 = 3")
                    For i3 As Integer = 0 To RLista.Length - 1
                        RDePlus = RLista(i3)
                        RDePlus.Numerico1 += AInv
                        RDePlus.Numerico2 += ImInv
                        encontrado = True
                    Next
                    If encontrado = False Then
                        Orden += 1
                        ' Orden keeps counting from where the earlier sections left it.
                        vistaDeparPlus.AddDeparPlusRow(Orden, zSQL.FechaMinima(), AInv, ImInv, VPlus(X), 3, 0, 0, VDePlus(X), Traducs.Traducs.Traduc(2894), "", 0)
                    End If
                End If
                encontrado = False

                ' PERSONAL
                If APer <> 0 Then
                    Dim RLista() As DataRow
                    Dim RDePlus As DsInformes.DeparPlusRow
                    ' Staff merge for fast food, keyed by kind 2.
                    RLista = vistaDeparPlus.Select("Numerico3 = " & VPlus(X) & " AND NumericoInt1 = 2")
                    For i3 As Integer = 0 To RLista.Length - 1
                        RDePlus = RLista(i3)
                        RDePlus.Numerico1 += APer
                        RDePlus.Numerico2 += ImPer
                        encontrado = True
                    Next
                    If encontrado = False Then
                        Orden += 1
                        vistaDeparPlus.AddDeparPlusRow(Orden, zSQL.FechaMinima(), APer, ImPer, VPlus(X), 2, 0, 0, VDePlus(X), Traducs.Traducs.Traduc(1275), "", 0)
                    End If
                End If
                encontrado = False

                ' VENTAS
                If AVen <> 0 Then
                    Dim RLista() As DataRow
                    Dim RDePlus As DsInformes.DeparPlusRow
                    ' Sales merge for fast food, keyed by kind 1.
                    RLista = vistaDeparPlus.Select("Numerico3 = " & VPlus(X) & " AND NumericoInt1 = 1")
                    For i3 As Integer = 0 To RLista.Length - 1
                        RDePlus = RLista(i3)
                        RDePlus.Numerico1 += AVen
                        RDePlus.Numerico2 += ImVen
                        encontrado = True
                    Next
                    If encontrado = False Then
                        Orden += 1
                        vistaDeparPlus.AddDeparPlusRow(Orden, zSQL.FechaMinima(), AVen, ImVen, VPlus(X), 1, 0, 0, VDePlus(X), Traducs.Traducs.Traduc(12150), "", 0)
                    End If
                End If
                ' Zeroed before the next fast-food PLU.
                AInv = 0
                ImInv = 0
                APer = 0
                ImPer = 0
                AVen = 0
                ImVen = 0
            Next

            ' Treatments start a new list in the same way.
            I = -1
            PLU = -1
            VPlus = Nothing
            VDePlus = Nothing
            ' PLUs from TTra in ascending order, one entry per distinct PLU.
            For Each RTra In TTra.Select("", "PLU")
                If RTra.PLU <> PLU Then
                    PLU = RTra.PLU
                    I += 1
                    If I = 0 Then
                        ReDim VPlus(0)
                        ReDim VDePlus(0)
                    Else
                        ReDim Preserve VPlus(I)
                        ReDim Preserve VDePlus(I)
                    End If
                    VPlus(I) = PLU
                    VDePlus(I) = RTra.Descripcion
                End If
            Next
            AInv = 0
            ImInv = 0
            APer = 0
            ImPer = 0
            AVen = 0
            ImVen = 0
            Dim RowsTra() As DataRow
            For X As Integer = 0 To I
                ' Every grouped treatment row of this PLU is taken.
                Filtro = "PLU = " & VPlus(X)
                RowsTra = TTra.Select(Filtro)
                For J As Integer = 0 To RowsTra.Length - 1
                    RTra = RowsTra(J)
                    ' Only units and full amounts are summed. The base and auxiliary split applies
                    ' solely to combined lines.
                    If RTra.Invitacion = True Then
                        AInv += RTra.Unidades
                        ImInv += RTra.Total_Con_Rec_Dto
                    End If
                    If RTra.Personal = True Then
                        APer += RTra.Unidades
                        ImPer += RTra.Total_Con_Rec_Dto
                    End If
                    If RTra.Personal = False AndAlso RTra.Invitacion = False Then
                        AVen += RTra.Unidades
                        ImVen += RTra.Total_Con_Rec_Dto
                    End If
                Next

                ' Treatment totals merge into rows left by lines, combined lines, menus and fast
                ' food.
                encontrado = False
                ' INVITACIONES
                If AInv <> 0 Then
                    Dim RLista() As DataRow
                    Dim RDePlus As DsInformes.DeparPlusRow
                    RLista = vistaDeparPlus.Select("Numerico3 = " & VPlus(X) & " AND NumericoInt1 = 3")
                    For i3 As Integer = 0 To RLista.Length - 1
                        RDePlus = RLista(i3)
                        RDePlus.Numerico1 += AInv
                        RDePlus.Numerico2 += ImInv
                        encontrado = True
                    Next
                    If encontrado = False Then
                        Orden += 1
                        ' A new invitation row takes the next Orden in the shared sequence.
                        vistaDeparPlus.AddDeparPlusRow(Orden, zSQL.FechaMinima(), AInv, ImInv, VPlus(X), 3, 0, 0, VDePlus(X), Traducs.Traducs.Traduc(2894), "", 0)
                    End If
                End If
                encontrado = False

                ' PERSONAL
                If APer <> 0 Then
                    Dim RLista() As DataRow
                    Dim RDePlus As DsInformes.DeparPlusRow
                    ' Staff merge for treatments, keyed by kind 2.
                    RLista = vistaDeparPlus.Select("Numerico3 = " & VPlus(X) & " AND NumericoInt1 = 2")
                    For i3 As Integer = 0 To RLista.Length - 1
                        RDePlus = RLista(i3)
                        RDePlus.Numerico1 += APer
                        RDePlus.Numerico2 += ImPer
                        encontrado = True
                    Next
                    If encontrado = False Then
                        Orden += 1
                        vistaDeparPlus.AddDeparPlusRow(Orden, zSQL.FechaMinima(), APer, ImPer, VPlus(X), 2, 0, 0, VDePlus(X), Traducs.Traducs.Traduc(1275), "", 0)
                    End If
                End If
                encontrado = False

                ' VENTAS
                If AVen <> 0 Then
                    Dim RLista() As DataRow
                    Dim RDePlus As DsInformes.DeparPlusRow
                    ' Sales merge for treatments, keyed by kind 1.
                    RLista = vistaDeparPlus.Select("Numerico3 = " & VPlus(X) & " AND NumericoInt1 = 1")
                    For i3 As Integer = 0 To RLista.Length - 1
                        RDePlus = RLista(i3)
                        RDePlus.Numerico1 += AVen
                        RDePlus.Numerico2 += ImVen
                        encontrado = True
                    Next
                    If encontrado = False Then
                        Orden += 1
                        vistaDeparPlus.AddDeparPlusRow(Orden, zSQL.FechaMinima(), AVen, ImVen, VPlus(X), 1, 0, 0, VDePlus(X), Traducs.Traducs.Traduc(12150), "", 0)
                    End If
                End If
                ' Zeroed before the next treatment PLU.
                AInv = 0
                ImInv = 0
                APer = 0
                ImPer = 0
                AVen = 0
                ImVen = 0
            Next

            ' Supplements start a new list in the same way.
            I = -1
            PLU = -1
            VPlus = Nothing
            VDePlus = Nothing
            ' Sorted by PLU so the previous-PLU check keeps one entry per supplement PLU. Only
            ' rows that passed the extra load condition are here.
            For Each RSup In TSup.Select("", "PLU")
                If RSup.PLU <> PLU Then
                    PLU = RSup.PLU
                    I += 1
                    If I = 0 Then
                        ReDim VPlus(0)
                        ReDim VDePlus(0)
                    Else
                        ReDim Preserve VPlus(I)
                        ReDim Preserve VDePlus(I)
                    End If
                    VPlus(I) = PLU
                    VDePlus(I) = RSup.Descripcion
                End If
            Next
            AInv = 0
            ImInv = 0
            APer = 0
            ImPer = 0
            AVen = 0
            ImVen = 0
            Dim RowsSup() As DataRow
            For X As Integer = 0 To I
                ' All grouped supplement rows of this PLU, whatever their flags.
                Filtro = "PLU = " & VPlus(X)
                RowsSup = TSup.Select(Filtro)
                For J As Integer = 0 To RowsSup.Length - 1
                    RSup = RowsSup(J)
                    If RSup.Invitacion = True Then
                        AInv += RSup.Unidades
                        ImInv += RSup.Total_Con_Rec_Dto
                    End If
                    If RSup.Personal = True Then
                        APer += RSup.Unidades
                        ImPer += RSup.Total_Con_Rec_Dto
                    End If
                    If RSup.Personal = False AndAlso RSup.Invitacion = False Then
                        AVen += RSup.Unidades
                        ImVen += RSup.Total_Con_Rec_Dto
                    End If
                Next

                encontrado = False
                ' INVITACIONES
                If AInv <> 0 Then
                    Dim RLista() As DataRow
                    Dim RDePlus As DsInformes.DeparPlusRow
                    ' Supplement invitations merge into any row for the same PLU from the five
                    ' earlier passes.
                    RLista = vistaDeparPlus.Select("Numerico3 = " & VPlus(X) & " AND NumericoInt1 = 3")
                    For i3 As Integer = 0 To RLista.Length - 1
                        RDePlus = RLista(i3)
                        RDePlus.Numerico1 += AInv
                        RDePlus.Numerico2 += ImInv
                        encontrado = True
                    Next
                    If encontrado = False Then
                        Orden += 1
                        vistaDeparPlus.AddDeparPlusRow(Orden, zSQL.FechaMinima(), AInv, ImInv, VPlus(X), 3, 0, 0, VDePlus(X), Traducs.Traducs.Traduc(2894), "", 0)
                    End If
                End If
                encontrado = False

                ' PERSONAL
                If APer <> 0 Then
                    Dim RLista() As DataRow
                    Dim RDePlus As DsInformes.DeparPlusRow
                    ' Staff merge for supplements, keyed by kind 2.
                    RLista = vistaDeparPlus.Select("Numerico3 = " & VPlus(X) & " AND NumericoInt1 = 2")
                    For i3 As Integer = 0 To RLista.Length - 1
                        RDePlus = RLista(i3)
                        RDePlus.Numerico1 += APer
                        RDePlus.Numerico2 += ImPer
                        encontrado = True
                    Next
                    If encontrado = False Then
                        Orden += 1
                        vistaDeparPlus.AddDeparPlusRow(Orden, zSQL.FechaMinima(), APer, ImPer, VPlus(X), 2, 0, 0, VDePlus(X), Traducs.Traducs.Traduc(1275), "", 0)
                    End If
                End If
                encontrado = False

                ' VENTAS
                If AVen <> 0 Then
                    Dim RLista() As DataRow
                    Dim RDePlus As DsInformes.DeparPlusRow
                    ' Sales merge for supplements, keyed by kind 1.
                    RLista = vistaDeparPlus.Select("Numerico3 = " & VPlus(X) & " AND NumericoInt1 = 1")
                    For i3 As Integer = 0 To RLista.Length - 1
                        RDePlus = RLista(i3)
                        RDePlus.Numerico1 += AVen
                        RDePlus.Numerico2 += ImVen
                        encontrado = True
                    Next
                    If encontrado = False Then
                        Orden += 1
                        vistaDeparPlus.AddDeparPlusRow(Orden, zSQL.FechaMinima(), AVen, ImVen, VPlus(X), 1, 0, 0, VDePlus(X), Traducs.Traducs.Traduc(12150), "", 0)
                    End If
                End If
                ' Zeroed before the next supplement PLU.
                AInv = 0
                ImInv = 0
                APer = 0
                ImPer = 0
                AVen = 0
                ImVen = 0
            Next

            ' Packs are the last section and start a new list in the same way.
            I = -1
            PLU = -1
            VPlus = Nothing
            VDePlus = Nothing
            ' Sorted by PLU so each pack PLU is listed once.
            For Each RPac In TPac.Select("", "PLU")
                If RPac.PLU <> PLU Then
                    PLU = RPac.PLU
                    I += 1
                    If I = 0 Then
                        ReDim VPlus(0)
                        ReDim VDePlus(0)
                    Else
                        ReDim Preserve VPlus(I)
                        ReDim Preserve VDePlus(I)
                    End If
                    VPlus(I) = PLU
                    VDePlus(I) = RPac.Descripcion
                End If
            Next
            AInv = 0
            ImInv = 0
            APer = 0
            ImPer = 0
            AVen = 0
            ImVen = 0
            Dim RowsPac() As DataRow
            For X As Integer = 0 To I
                ' All grouped pack rows of this PLU are taken.
                Filtro = "PLU = " & VPlus(X)
                RowsPac = TPac.Select(Filtro)
                For J As Integer = 0 To RowsPac.Length - 1
                    RPac = RowsPac(J)
                    If RPac.Invitacion = True Then
                        AInv += RPac.Unidades
                        ImInv += RPac.Total_Con_Rec_Dto
                    End If
                    If RPac.Personal = True Then
                        APer += RPac.Unidades
                        ImPer += RPac.Total_Con_Rec_Dto
                    End If
                    ' Same sales test as the other sections, with the two flags written in the
                    ' other order.
                    If RPac.Invitacion = False AndAlso RPac.Personal = False Then
                        AVen += RPac.Unidades
                        ImVen += RPac.Total_Con_Rec_Dto
                    End If
                Next

                encontrado = False
                ' INVITACIONES
                If AInv <> 0 Then
                    Dim RLista() As DataRow
                    Dim RDePlus As DsInformes.DeparPlusRow
                    ' Pack invitations merge into any row for the same PLU from every earlier
                    ' section.
                    RLista = vistaDeparPlus.Select("Numerico3 = " & VPlus(X) & " AND NumericoInt1 = 3")
                    For i3 As Integer = 0 To RLista.Length - 1
                        RDePlus = RLista(i3)
                        RDePlus.Numerico1 += AInv
                        RDePlus.Numerico2 += ImInv
                        encontrado = True
                    Next
                    If encontrado = False Then
                        Orden += 1
                        vistaDeparPlus.AddDeparPlusRow(Orden, zSQL.FechaMinima(), AInv, ImInv, VPlus(X), 3, 0, 0, VDePlus(X), Traducs.Traducs.Traduc(2894), "", 0)
                    End If
                End If
                encontrado = False

                ' PERSONAL
                If APer <> 0 Then
                    Dim RLista() As DataRow
                    Dim RDePlus As DsInformes.DeparPlusRow
                    ' Staff merge for packs, keyed by kind 2.
                    RLista = vistaDeparPlus.Select("Numerico3 = " & VPlus(X) & " AND NumericoInt1 = 2")
                    For i3 As Integer = 0 To RLista.Length - 1
                        RDePlus = RLista(i3)
                        RDePlus.Numerico1 += APer
                        RDePlus.Numerico2 += ImPer
                        encontrado = True
                    Next
                    If encontrado = False Then
                        Orden += 1
                        vistaDeparPlus.AddDeparPlusRow(Orden, zSQL.FechaMinima(), APer, ImPer, VPlus(X), 2, 0, 0, VDePlus(X), Traducs.Traducs.Traduc(1275), "", 0)
                    End If
                End If
                encontrado = False

                ' VENTAS
                If AVen <> 0 Then
                    Dim RLista() As DataRow
                    Dim RDePlus As DsInformes.DeparPlusRow
                    ' Sales merge for packs, keyed by kind 1.
                    RLista = vistaDeparPlus.Select("Numerico3 = " & VPlus(X) & " AND NumericoInt1 = 1")
                    For i3 As Integer = 0 To RLista.Length - 1
                        RDePlus = RLista(i3)
                        RDePlus.Numerico1 += AVen
                        RDePlus.Numerico2 += ImVen
                        encontrado = True
                    Next
                    If encontrado = False Then
                        Orden += 1
                        ' A new pack sales row still takes the next Orden, after all rows from
                        ' earlier sections.
                        vistaDeparPlus.AddDeparPlusRow(Orden, zSQL.FechaMinima(), AVen, ImVen, VPlus(X), 1, 0, 0, VDePlus(X), Traducs.Traducs.Traduc(12150), "", 0)
                    End If
                End If
                AInv = 0
                ImInv = 0
                APer = 0
                ImPer = 0
                AVen = 0
                ImVen = 0
            Next

            ' Bound only after all sections, because the later sections add to rows created
            ' earlier.
            EnlazarListado(vistaDeparPlus)

        End Sub

#End Region

    End Class

End Class
