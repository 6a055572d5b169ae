' Builds a two-level article sales report. One query loads sale lines, with article, family and
' department descriptions, into the main table, filtered by terminal, date, department and family
' ranges and, optionally, by shift. A breakdown table is then built from it in two passes. In the
' first pass, each combined line becomes a base row and an auxiliary row, and a summed row of
' simple lines is flushed each time the PLU changes. In the second pass, lines from a separate
' menu query are attached to the PLU named as their PLU_Principal. The main table becomes the
' listing and the breakdown table the "xDesglose" subreport.
Partial Class SalesReports
    Public Class ArticleSalesReport
        Inherits ParameterListing
        Protected Overrides Sub GenerarDatos()
            Dim PluTA As New CapaDatosProcesos.DsEspecialDos.DtArticulosVentaDataTable
            Dim Condicion As String
            ' Parameters are compared in their SQL literal form, quotes included. The literal 'T'
            ' leaves out the Turno clause, so every shift is included; any other value adds an
            ' equality test on Documentos_Lineas.Turno.
            If ParametroSQL("Turno") = "'T'" Then
                Condicion = "dbo.Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND dbo.Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & " AND dbo.Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND dbo.Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND dbo.Documentos_Lineas.Departamento >= " & ParametroSQL("DeparInicial") & " AND dbo.Documentos_Lineas.Departamento <= " & ParametroSQL("DeparFinal") & " AND dbo.Articulos.CodFamilia >= " & ParametroSQL("FamiliaInicial") & " AND dbo.Articulos.CodFamilia <= " & ParametroSQL("FamiliaFinal")
            Else
                Condicion = "dbo.Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND dbo.Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & " AND dbo.Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND dbo.Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND dbo.Documentos_Lineas.Departamento >= " & ParametroSQL("DeparInicial") & " AND dbo.Documentos_Lineas.Departamento <= " & ParametroSQL("DeparFinal") & " AND dbo.Articulos.CodFamilia >= " & ParametroSQL("FamiliaInicial") & " AND dbo.Articulos.CodFamilia <= " & ParametroSQL("FamiliaFinal") & " AND dbo.Documentos_Lineas.Turno = " & ParametroSQL("Turno")
            End If
            Dim CampoBase As String
            Dim CampoDel As String

            ' The selected columns include three per-line totals. Total_Real_Linea is used for
            ' simple lines, and Total_Base_Comb_Real_Linea and Total_Aux_Comb_Real_Linea are used
            ' for the two parts of combined lines. Family and department names are aliased as
            ' DescCodFamilia and DescDepartamento.
            CampoBase = "dbo.Documentos_Lineas.Terminal, dbo.Documentos_Lineas.Fecha, dbo.Documentos_Lineas.Turno, " _
                              & "dbo.Documentos_Lineas.Departamento, dbo.Articulos.CodFamilia, dbo.Documentos_Lineas.PLU, dbo.Articulos.Descripcion, dbo.Documentos_Lineas.Unidades, dbo.Documentos_Lineas.Total_Real_Linea, " _
                              & "dbo.Familias.Descripcion AS DescCodFamilia, dbo.Departamentos.Descripcion AS DescDepartamento, dbo.Documentos_Lineas.PLU_Aux_Combinado, dbo.Documentos_Lineas.Descripcion_Auxiliar, " _
                              & "dbo.Documentos_Lineas.Total_Base_Comb_Real_Linea, dbo.Documentos_Lineas.Total_Aux_Comb_Real_Linea"
            ' Outer joins to Familias and Departamentos let a line come back even when its family
            ' or department code has no match; those descriptions are then null, which the IsNull
            ' checks below turn into empty strings.
            CampoDel = "dbo.Familias RIGHT OUTER JOIN dbo.Articulos ON dbo.Familias.Codigo = dbo.Articulos.CodFamilia RIGHT OUTER JOIN dbo.Documentos_Lineas LEFT OUTER JOIN" _
                            & " dbo.Departamentos ON dbo.Documentos_Lineas.Departamento = dbo.Departamentos.Codigo ON dbo.Articulos.Codigo = dbo.Documentos_Lineas.PLU"


            ' No ORDER BY or GROUP BY is passed, so each row is a single sale line; all ordering
            ' is done afterwards with DataTable.Select sort expressions.
            Ta.FillMasivo(PluTA, CampoBase, CampoDel, Condicion, "", False, True, "")
            'Aqui empieza el 2º nivel
            Dim DetalleTA As New CapaDatosProcesos.DsEspecialDos.DtDetalleVentaDataTable
            Dim DetalleRow As CapaDatosProcesos.DsEspecialDos.DtDetalleVentaRow
            Dim DescCodFamilia As String = ""
            Dim DescDepartamento As String = ""
            Dim Descripcion As String = ""
            Dim DescripcionAuxiliar As String
            Dim MiFamiliaTT As Decimal
            Dim MiDepartamentoTT As Decimal
            Dim MiFechaTT As DateTime
            Dim MiTerminalTT As Decimal
            Dim MiTotalRealLineaTT As Decimal
            Dim MiTurnoTT As Decimal


            ' The value -1 means no combined line has been processed yet, so the first row
            ' triggers no flush; this assumes -1 is never a real PLU.
            Dim sPLUActual As Decimal = -1
            Dim PluRow As CapaDatosProcesos.DsEspecialDos.DtArticulosVentaRow
            Dim SumaHijos As Decimal
            Dim SumaTotalHijos As Decimal


            ' Only combined lines (PLU_Aux_Combinado > 0) drive this pass. They are sorted by PLU
            ' so that all lines of one article are consecutive and a change of PLU can be detected
            ' against sPLUActual.
            For Each PluRow In PluTA.Select("PLU_Aux_Combinado>0", "PLU")
                ' On a PLU change, the previous PLU's simple lines are summed and emitted before
                ' the descriptions and the Mi...TT variables are overwritten below. That row
                ' therefore carries the previous article's data, taken from its last combined
                ' line. Example: rows sorted as PLU 15, 15, 20 flush PLU 15 on reaching 20, and
                ' PLU 20 is flushed after the loop.
                If PluRow.PLU <> sPLUActual And sPLUActual <> -1 Then
                    SumaHijos = 0
                    SumaTotalHijos = 0
                    ' Simple lines are the lines of the same PLU with PLU_Aux_Combinado = 0.
                    ' Because only combined lines trigger a flush, a PLU that has no combined line
                    ' never gets a simple row.
                    For Each PluRowSon As CapaDatosProcesos.DsEspecialDos.DtArticulosVentaRow In PluTA.Select("PLU= " & sPLUActual & " AND PLU_Aux_Combinado=0")
                        SumaHijos = SumaHijos + PluRowSon.Unidades
                        SumaTotalHijos = SumaTotalHijos + PluRowSon.Total_Real_Linea
                    Next
                    ' If the summed units are zero, no simple row is added, even when the summed
                    ' total is not zero.
                    If SumaHijos <> 0 Then
                        DetalleRow = DetalleTA.NewDtDetalleVentaRow
                        DetalleRow.CodFamilia = MiFamiliaTT
                        DetalleRow.Departamento = MiDepartamentoTT
                        DetalleRow.DescCodFamilia = DescCodFamilia
                        DetalleRow.DescDepartamento = DescDepartamento
                        DetalleRow.Descripcion = Descripcion & "(Simple)"
                        DetalleRow.Fecha = MiFechaTT
                        DetalleRow.PLU = sPLUActual
                        DetalleRow.PLUEnlace = sPLUActual
                        DetalleRow.Terminal = MiTerminalTT
                        ' This is the sum of Total_Real_Linea over the simple lines.
                        DetalleRow.Total_Real_Linea = SumaTotalHijos
                        DetalleRow.Turno = MiTurnoTT
                        DetalleRow.Unidades = SumaHijos
                        DetalleRow.PLUCompuesto = sPLUActual
                        DetalleTA.AddDtDetalleVentaRow(DetalleRow)
                    End If
                End If
                If PluRow.IsDescCodFamiliaNull = True Then
                    DescCodFamilia = ""
                Else
                    DescCodFamilia = PluRow.DescCodFamilia
                End If
                If PluRow.IsDescDepartamentoNull = True Then
                    DescDepartamento = ""
                Else
                    DescDepartamento = PluRow.DescDepartamento
                End If
                If PluRow.IsDescripcionNull = True Then
                    Descripcion = ""
                Else
                    Descripcion = PluRow.Descripcion
                End If
                If PluRow.IsDescripcion_AuxiliarNull = True Then
                    DescripcionAuxiliar = ""
                Else
                    DescripcionAuxiliar = PluRow.Descripcion_Auxiliar
                End If
                ' Each combined line yields two breakdown rows: this one for the base article with
                ' the base share of the total, and the next for the auxiliary article with its
                ' share. Both rows copy the line's units.
                DetalleRow = DetalleTA.NewDtDetalleVentaRow
                DetalleRow.CodFamilia = PluRow.CodFamilia
                DetalleRow.Departamento = PluRow.Departamento
                DetalleRow.DescCodFamilia = DescCodFamilia
                DetalleRow.DescDepartamento = DescDepartamento
                DetalleRow.Descripcion = Descripcion & "(Combinado)"
                DetalleRow.Fecha = PluRow.Fecha
                DetalleRow.PLU = PluRow.PLU
                DetalleRow.PLUEnlace = PluRow.PLU
                DetalleRow.Terminal = PluRow.Terminal
                DetalleRow.Total_Real_Linea = PluRow.Total_Base_Comb_Real_Linea
                DetalleRow.Turno = PluRow.Turno
                DetalleRow.Unidades = PluRow.Unidades
                ' PLUCompuesto for the base part is the text 9999 followed by the PLU, converted
                ' back to a number; for example, PLU 15 gives 999915. This differs from the plain
                ' PLU that the simple row uses as its PLUCompuesto.
                DetalleRow.PLUCompuesto = CDec("9999" + PluRow.PLU.ToString)
                DetalleTA.AddDtDetalleVentaRow(DetalleRow)
                DetalleRow = DetalleTA.NewDtDetalleVentaRow
                DetalleRow.CodFamilia = PluRow.CodFamilia
                DetalleRow.Departamento = PluRow.Departamento
                DetalleRow.DescCodFamilia = DescCodFamilia
                DetalleRow.DescDepartamento = DescDepartamento
                DetalleRow.Descripcion = DescripcionAuxiliar
                DetalleRow.Fecha = PluRow.Fecha
                ' The auxiliary row uses PLU_Aux_Combinado as its PLU and PLUCompuesto but keeps
                ' PLUEnlace on the main PLU. As a result, every breakdown row has PLUEnlace equal
                ' to the PLU of the main-table line it came from.
                DetalleRow.PLU = PluRow.PLU_Aux_Combinado
                DetalleRow.PLUEnlace = PluRow.PLU
                DetalleRow.Terminal = PluRow.Terminal
                DetalleRow.Total_Real_Linea = PluRow.Total_Aux_Comb_Real_Linea
                DetalleRow.Turno = PluRow.Turno
                DetalleRow.Unidades = PluRow.Unidades
                DetalleRow.PLUCompuesto = PluRow.PLU_Aux_Combinado
                DetalleTA.AddDtDetalleVentaRow(DetalleRow)

                ' These values are saved so that the next PLU change, or the block after the loop,
                ' can build the simple row for this PLU.
                sPLUActual = PluRow.PLU
                MiFamiliaTT = PluRow.CodFamilia
                MiDepartamentoTT = PluRow.Departamento
                MiFechaTT = PluRow.Fecha
                MiTerminalTT = PluRow.Terminal
                MiTotalRealLineaTT = PluRow.Total_Real_Linea
                MiTurnoTT = PluRow.Turno
            Next

            ' This flushes the last PLU, which the change test inside the loop cannot reach. It is
            ' skipped when no combined line was found.
            If sPLUActual <> -1 Then
                SumaHijos = 0
                SumaTotalHijos = 0
                For Each PluRowSon As CapaDatosProcesos.DsEspecialDos.DtArticulosVentaRow In PluTA.Select("PLU= " & sPLUActual & " AND PLU_Aux_Combinado=0")
                    SumaHijos = SumaHijos + PluRowSon.Unidades
                    SumaTotalHijos = SumaTotalHijos + PluRowSon.Total_Real_Linea
                Next
                If SumaHijos <> 0 Then
                    DetalleRow = DetalleTA.NewDtDetalleVentaRow
                    DetalleRow.CodFamilia = MiFamiliaTT
                    DetalleRow.Departamento = MiDepartamentoTT
                    DetalleRow.DescCodFamilia = DescCodFamilia
                    DetalleRow.DescDepartamento = DescDepartamento
                    DetalleRow.Descripcion = Descripcion & "(Simple)"
                    DetalleRow.Fecha = MiFechaTT
                    DetalleRow.PLU = sPLUActual
                    DetalleRow.PLUEnlace = sPLUActual
                    DetalleRow.Terminal = MiTerminalTT
                    DetalleRow.Total_Real_Linea = SumaTotalHijos
                    DetalleRow.Turno = MiTurnoTT
                    DetalleRow.Unidades = SumaHijos
                    DetalleRow.PLUCompuesto = sPLUActual
                    DetalleTA.AddDtDetalleVentaRow(DetalleRow)
                End If
            End If

            Dim MenusTA As New CapaDatos.DsDocumentos.Documentos_MenusDataTable
            Dim MenusRow As CapaDatos.DsDocumentos.Documentos_MenusRow
            Dim CodMenuActual As Decimal

            ' Menu lines are filtered only by terminal, date and shift, without the department and
            ' family ranges. A menu line still reaches the breakdown only if its PLU_Principal
            ' matches a PLU present in PluTA.
            If ParametroSQL("Turno") = "'T'" Then
                Condicion = "dbo.Documentos_Menus.Terminal >= " & ParametroSQL("TerminalInicial") & " AND dbo.Documentos_Menus.Terminal <= " & ParametroSQL("TerminalFinal") & " AND dbo.Documentos_Menus.Fecha >= " & ParametroSQL("FechaInicial") & " AND dbo.Documentos_Menus.Fecha <= " & ParametroSQL("FechaFinal")
            Else
                Condicion = "dbo.Documentos_Menus.Terminal >= " & ParametroSQL("TerminalInicial") & " AND dbo.Documentos_Menus.Terminal <= " & ParametroSQL("TerminalFinal") & " AND dbo.Documentos_Menus.Fecha >= " & ParametroSQL("FechaInicial") & " AND dbo.Documentos_Menus.Fecha <= " & ParametroSQL("FechaFinal") & " AND dbo.Documentos_Menus.Turno = " & ParametroSQL("Turno")
            End If

            Ta.FillMasivo(MenusTA, "*", "Documentos_Menus", Condicion, "", False, True, "")

            ' This pass walks every row of PluTA sorted by PLU, and CodMenuActual makes it handle
            ' each PLU once. Each matching menu line is therefore added once per PLU, not once per
            ' sale line of that PLU.
            CodMenuActual = -1
            For Each PluRow In PluTA.Select("", "PLU")
                If PluRow.PLU <> CodMenuActual Then
                    CodMenuActual = PluRow.PLU
                    ' Family, department, their descriptions, date, terminal and shift come from
                    ' the first sale line of the PLU in sort order. PLU, description, units and
                    ' total come from the menu line.
                    For Each MenusRow In MenusTA.Select("PLU_Principal= " & PluRow.PLU)
                        If PluRow.IsDescCodFamiliaNull = True Then
                            DescCodFamilia = ""
                        Else
                            DescCodFamilia = PluRow.DescCodFamilia
                        End If
                        If PluRow.IsDescDepartamentoNull = True Then
                            DescDepartamento = ""
                        Else
                            DescDepartamento = PluRow.DescDepartamento
                        End If
                        If PluRow.IsDescripcionNull = True Then
                            Descripcion = ""
                        Else
                            Descripcion = PluRow.Descripcion
                        End If
                        DetalleRow = DetalleTA.NewDtDetalleVentaRow
                        DetalleRow.CodFamilia = PluRow.CodFamilia
                        DetalleRow.Departamento = PluRow.Departamento
                        DetalleRow.DescCodFamilia = DescCodFamilia
                        DetalleRow.DescDepartamento = DescDepartamento
                        DetalleRow.Descripcion = MenusRow.Descripcion
                        DetalleRow.Fecha = PluRow.Fecha
                        DetalleRow.PLU = MenusRow.PLU
                        DetalleRow.PLUEnlace = PluRow.PLU
                        DetalleRow.Terminal = PluRow.Terminal
                        ' Menu rows take Total_Con_Rec_Dto, whereas the combined and simple rows
                        ' above take the Real_Linea totals.
                        DetalleRow.Total_Real_Linea = MenusRow.Total_Con_Rec_Dto
                        DetalleRow.Turno = PluRow.Turno
                        DetalleRow.Unidades = MenusRow.Unidades
                        DetalleRow.PLUCompuesto = MenusRow.PLU
                        DetalleTA.AddDtDetalleVentaRow(DetalleRow)
                    Next
                End If
            Next
            ' The title is set, then the raw sale lines are bound as the main listing and the
            ' breakdown rows as the subreport named xDesglose.
            AsignarParametro("xTitulo", TituloListado, True)
            EnlazarListado(PluTA)
            EnlazarSublistado("xDesglose", DetalleTA)
        End Sub
    End Class
End Class
