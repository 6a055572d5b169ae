' Builds and prints a sales report grouped by family, using the table vistaDeparPlus that both
' classes refer to. GenerarDatos builds a WHERE clause from the terminal, shift, date and room
' parameters and loads the sales view. It totals units and amounts for each non-combined PLU, and
' then for each base or auxiliary PLU of a combination, adding one row per PLU to vistaDeparPlus
' before binding it with EnlazarListado. ImprimirListado expects that table already filled. It
' prints the company and filter header, then walks the rows sorted by Numerico3 and NumericoInt1
' as a control break, with a heading and a total line for each group.
Imports CapaDatos
Imports CapaUtil
Imports Traducs

Partial Public Class SalesReports3


#Region "Informe ParameterListing: Informe de Venta por Familia "

    Public Class TerminalSalesPrinter
        Inherits ParameterListing

        ''' <summary>
        ''' Writes the whole listing line by line through iRep, with width and dash rule kept in
        ''' varP for reuse by every section.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal varP As zClsListado.VarTrabajo, ByVal cursor As PrintSettings, ByVal iRep As zClsImpresionGeneral)
            Dim rwd As DsInformes.DeparPlusRow

            Dim linea, a_imprimir, sCantidad, sImpte As String

            Dim sTerm As Integer = 0
            Dim Num As Boolean = False

            ' HayQueNumerar is used directly as a Boolean condition, so its SQL form must convert
            ' to True or False.
            If ParametroSQL("HayQueNumerar") Then Num = True

            'Definimos el ancho de la impresion 
            varP.Ancho = cursor.Impresora.Ancho_Caracteres

            ' A floor of 56 characters keeps the centred header and the dash rule readable on
            ' narrow printers; a 40-character printer still gets 56.
            If varP.Ancho < 56 Then varP.Ancho = 56

            varP.Ralla = New String("-"c, varP.Ancho)


            ' The company name, address, town and tax id block is printed only when a company name
            ' is set; otherwise the report starts at the title.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then

                a_imprimir = zFormatStr.sString(CStr(Parametro("ParamNombreEmp")), varP.Ancho, zFormatStr.TipoAlineado.Centro)
                iRep.EscribirTexto(a_imprimir)

                a_imprimir = zFormatStr.sString(CStr(Parametro("ParamDireccionEmp")), varP.Ancho, zFormatStr.TipoAlineado.Centro)
                iRep.EscribirTexto(a_imprimir)

                a_imprimir = zFormatStr.sString(CStr(Parametro("ParamPoblacionEmp")), varP.Ancho, zFormatStr.TipoAlineado.Centro)
                iRep.EscribirTexto(a_imprimir)

                a_imprimir = zFormatStr.sString(CStr(Parametro("ParamNifEmp")), varP.Ancho, zFormatStr.TipoAlineado.Centro)
                iRep.EscribirTexto(a_imprimir)

                iRep.EscribirTexto(" ")

            End If

            iRep.EscribirTexto(TituloListado)

            iRep.EscribirTexto(Traducs.Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            iRep.EscribirTexto(Traducs.Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            iRep.EscribirTexto(Traducs.Traduc(5891) & Parametro("Turno").ToString)

            ' ParametroSQL returns the value already quoted for SQL, hence the comparison with
            ' "'T'"; the G branch below reads the raw Parametro value instead.
            If ParametroSQL("OpcionListar") = "'T'" Then

                iRep.EscribirTexto(Traducs.Traduc(5892) & CStr(Parametro("TerminalInicial")))
                iRep.EscribirTexto(CStr(Parametro("DescTermIni")))
                iRep.EscribirTexto(Traducs.Traduc(5893) & CStr(Parametro("TerminalFinal")))
                iRep.EscribirTexto(CStr(Parametro("DescTermFin")))

            End If

            If ParametroSQL("OpcionListar") = "'L'" Then

                iRep.EscribirTexto(Traducs.Traduc(5894) & CStr(Parametro("TerminalInicial")))
                iRep.EscribirTexto(CStr(Parametro("DescTermIni")))
                iRep.EscribirTexto(Traducs.Traduc(5895) & CStr(Parametro("TerminalFinal")))
                iRep.EscribirTexto(CStr(Parametro("DescTermFin")))

            End If

            If CStr(Parametro("OpcionListar")) = "G" Then

                iRep.EscribirTexto(Traducs.Traduc(13613) & CStr(Parametro("TerminalInicial")))
                iRep.EscribirTexto(CStr(Parametro("DescTermIni")))
                iRep.EscribirTexto(Traducs.Traduc(13614) & CStr(Parametro("TerminalFinal")))
                iRep.EscribirTexto(CStr(Parametro("DescTermFin")))

            End If

            If MostrarHoraImpresion Then
                iRep.EscribirTexto(Traducs.Traduc(5896) & Date.Now.ToLongTimeString)
            End If

            If Num Then
                ' The listing number is obtained from the initial terminal of the range and
                ' printed after the header lines.
                sTerm = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                iRep.EscribirTexto(Traducs.Traduc(5897) & CStr(sTerm))
            End If


            Dim tamano As Integer = varP.Ancho
            linea = Traducs.Traduc(5985).PadRight(tamano, " "c).Substring(0, tamano)

            iRep.EscribirTexto(varP.Ralla)
            ' Column header for the detail lines: label, then units, then amount.
            iRep.EscribirTexto(Traducs.Traduc(7147) + "              " & Traducs.Traduc(3529).ToUpper & " " & Traducs.Traduc(3370).ToUpper)
            iRep.EscribirTexto(varP.Ralla)

            ' Acumuladores para cada Grupo
            Dim UnidadesTotal As Decimal
            Dim ImporteTotal As Decimal
            ' Zero means no group has been seen yet, so the first row opens a heading without
            ' printing a total.
            Dim GrupoRecAnt As Decimal = 0


            ' An empty filter selects all rows, and sorting by Numerico3 first keeps each group's
            ' rows contiguous, which the control break below relies on.
            For Each rwd In vistaDeparPlus.Select("", "Numerico3,NumericoInt1")


                ' With groups 5, 5, 7 the first row prints heading 5, the second only adds to the
                ' totals, and the third prints the total of the two group-5 rows, resets, and
                ' prints heading 7. Rows whose Numerico3 is 0 keep GrupoRecAnt at 0, so each one
                ' reprints a heading and restarts the totals without a total line.
                If GrupoRecAnt = 0 Or rwd.Numerico3 <> GrupoRecAnt Then


                    If GrupoRecAnt <> 0 Then

                        iRep.EscribirTexto(varP.Ralla)

                        ' The total line matches the detail layout: an 18-character label, a
                        ' space, units 7 wide with 3 decimals, a space, and the amount 7 wide with
                        ' 2 decimals, 34 characters in all.
                        a_imprimir = zFormatStr.sString("   TOTAL", 18, zFormatStr.TipoAlineado.Izquierda)
                        sCantidad = zFormatStr.sDecimal(UnidadesTotal, zFormatStr.TipoDecimales.Basico, 3, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                        sImpte = zFormatStr.sDecimal(ImporteTotal, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)

                        iRep.EscribirTexto(a_imprimir + " " + sCantidad + " " + sImpte)


                        UnidadesTotal = 0
                        ImporteTotal = 0

                        iRep.EscribirTexto(varP.Ralla)

                    Else
                        ' The first group only needs the accumulators cleared before its rows are
                        ' added.
                        UnidadesTotal = 0
                        ImporteTotal = 0
                    End If
                    a_imprimir = zFormatStr.sString(rwd.Cadena1, tamano, zFormatStr.TipoAlineado.Izquierda)

                    iRep.EscribirTexto(a_imprimir)


                End If

                ' Detail lines are indented three spaces under the group heading and use the same
                ' widths as the total line so the columns align.
                a_imprimir = zFormatStr.sString("   " & rwd.Cadena2, 18, zFormatStr.TipoAlineado.Izquierda)
                sCantidad = zFormatStr.sDecimal(rwd.Numerico1, zFormatStr.TipoDecimales.Basico, 3, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                sImpte = zFormatStr.sDecimal(rwd.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)

                iRep.EscribirTexto(a_imprimir + " " + sCantidad + " " + sImpte)


                ' Totals are added after the line is printed, so the break total above covers
                ' every row of the previous group.
                UnidadesTotal += rwd.Numerico1
                ImporteTotal += rwd.Numerico2


                GrupoRecAnt = rwd.Numerico3

            Next


            ' Closes the last group, whose total the loop never reaches; an empty table skips it
            ' and prints only the final rule and footer.
            If GrupoRecAnt <> 0 Then

                iRep.EscribirTexto(varP.Ralla)
                a_imprimir = zFormatStr.sString("   TOTAL", 18, zFormatStr.TipoAlineado.Izquierda)
                sCantidad = zFormatStr.sDecimal(UnidadesTotal, zFormatStr.TipoDecimales.Basico, 3, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                sImpte = zFormatStr.sDecimal(ImporteTotal, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)

                iRep.EscribirTexto(a_imprimir + " " + sCantidad + " " + sImpte)


                UnidadesTotal = 0
                ImporteTotal = 0

            End If


            iRep.EscribirTexto(varP.Ralla)

            ' Closing text is centred across the full report width.
            a_imprimir = zFormatStr.sString(Traducs.Traduc(5900), varP.Ancho, zFormatStr.TipoAlineado.Centro)
            iRep.EscribirTexto(a_imprimir)

        End Sub


    End Class

#End Region

#Region "Informe ParameterListing: Informe Detallado de Venta por Familia "

    Partial Public Class SalesReportDataLoader
        Inherits ParameterListing
        ''' <summary>
        ''' Output table of this report: GenerarDatos adds one row per PLU and binds it at the end,
        ''' and ImprimirListado reads the same name.
        ''' </summary>
        Private vistaDeparPlus As New DsInformes.DeparPlusDataTable

        ''' <summary>
        ''' Runs in four passes over the loaded rows: collect non-combined PLUs, total them, collect
        ''' combined PLUs and their auxiliaries, then total those.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            Dim vistaInfV As New DsDocumentos.VistaInformesVentaDataTable
            Dim rwDocumento As DsDocumentos.VistaInformesVentaRow

            Dim TotalComb As Boolean

            Dim sfPLU() As Decimal = Nothing
            Dim sfDes() As String = Nothing
            ' When IvaIncluido is set, lines flagged IVA_Incluido take their real line total
            ' instead of the total with surcharge and discount.
            If ParametroSQL("IvaIncluido") Then TotalComb = True Else TotalComb = False

            ' If OpcionListar is none of T, L or G, the clause stays empty.
            Dim CadenaWhere As String = ""

            '  los turnos (T)
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    ' Turno 'T' means all shifts, so no Turno condition is added; Tipo 4 rows are
                    ' excluded in every branch.
                    CadenaWhere = "Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Salon >= " & ParametroSQL("SalonInicial") & " AND Salon <= " & ParametroSQL("SalonFinal")
                Else
                    CadenaWhere = "Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno") & " AND Salon >= " & ParametroSQL("SalonInicial") & " AND Salon <= " & ParametroSQL("SalonFinal")
                End If
            End If


            '  cuando son lotes  (L)
            If ParametroSQL("OpcionListar") = "'L'" Then

                Dim RgoTerm As String = ""
                RgoTerm = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")

                ' An empty filter "()" is replaced by Terminal = 0. The fallback carries its own
                ' spaces because the concatenation below adds none around RgoTerm.
                If RgoTerm.Trim = "()" Then RgoTerm = " (Terminal = 0) "

                If ParametroSQL("Turno") = "'T'" Then
                    CadenaWhere = "Tipo <> 4 AND" & RgoTerm & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Salon >= " & ParametroSQL("SalonInicial") & " AND Salon <= " & ParametroSQL("SalonFinal")

                Else
                    CadenaWhere = "Tipo <> 4 AND" & RgoTerm & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno") & " AND Salon >= " & ParametroSQL("SalonInicial") & " AND Salon <= " & ParametroSQL("SalonFinal")

                End If

            End If


            '  cuando son terminales  (G)
            If ParametroSQL("OpcionListar") = "'G'" Then

                Dim RgoTerm As String = ""
                ' Same structure as the L branch, but the terminal set comes from the group filter
                ' builder.
                RgoTerm = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If RgoTerm.Trim = "()" Then RgoTerm = " (Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    CadenaWhere = "Tipo <> 4 AND" & RgoTerm & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Salon >= " & ParametroSQL("SalonInicial") & " AND Salon <= " & ParametroSQL("SalonFinal")
                Else
                    CadenaWhere = "Tipo <> 4 AND" & RgoTerm & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno") & " AND Salon >= " & ParametroSQL("SalonInicial") & " AND Salon <= " & ParametroSQL("SalonFinal")
                End If
            End If


            ' The loops below detect a new PLU only by comparing it with the previous row, so a
            ' PLU gets a single entry only when its rows arrive together.
            Ta.FillMasivo(vistaInfV, "*", "VistaInformesVenta", CadenaWhere, "PLU", False, True, "")


            ' Se recorre por Plu para los no combinados cargando los sf
            Dim _loop1 As Integer = -1
            ' -1 acts as a sentinel so the first qualifying row always counts as a new PLU.
            Dim sAux As Decimal = -1
            For Each rwDocumento In vistaInfV

                ' Rows with PLU_Aux_Combinado of zero or less are plain sales, not parts of a
                ' combination.
                If rwDocumento.PLU <> sAux AndAlso rwDocumento.PLU_Aux_Combinado <= 0 Then

                    sAux = rwDocumento.PLU

                    _loop1 += 1

                    ' The first entry allocates the arrays and later ones grow them keeping
                    ' contents; three distinct PLUs end with _loop1 = 2 and arrays of length 3.
                    If _loop1 = 0 Then
                        ReDim sfPLU(_loop1)
                        ReDim sfDes(_loop1)
                    Else
                        ReDim Preserve sfPLU(_loop1)
                        ReDim Preserve sfDes(_loop1)
                    End If
                    sfPLU(_loop1) = sAux
                    sfDes(_loop1) = ArticuloMantenimiento.ObtenerDescripcionPLU(sAux)

                End If

            Next

            ' se recorre por el array principal para cada plu recorriendo el datatable 
            ' hasta ver un cambio sO y sT
            Dim sQ As Decimal = Nothing
            ' Assigning Nothing to a Decimal sets it to 0, so these start as zero accumulators.
            Dim sT As Decimal = Nothing

            ' When no non-combined rows exist, _loop1 is still -1 and this loop does not run.
            For _loop As Integer = 0 To _loop1

                Dim dr As DataRow() = vistaInfV.Select("PLU = " & sfPLU(_loop) & " AND PLU_Aux_Combinado <= 0")

                For _loop2 As Integer = 0 To dr.Length - 1

                    rwDocumento = CType(dr(_loop2), DsDocumentos.VistaInformesVentaRow)

                    sQ += rwDocumento.Unidades

                    ' Example: a line of 2 units with Total_Real_Linea 12.10 and Total_Con_Rec_Dto
                    ' 10.00 adds 12.10 only when both TotalComb and IVA_Incluido are true,
                    ' otherwise 10.00.
                    If TotalComb And rwDocumento.IVA_Incluido Then
                        sT += rwDocumento.Total_Real_Linea
                    Else
                        sT += rwDocumento.Total_Con_Rec_Dto
                    End If

                Next

                ' Non-combined rows take their array index, 0, 1, 2 and so on, as their sequence
                ' value, with the minimum date as a placeholder.
                vistaDeparPlus.AddDeparPlusRow(_loop, zSQL.FechaMinima, sQ, sT, sfPLU(_loop), 0, 0, 0, sfDes(_loop), "", "", 0D)
                ' Accumulators are cleared per PLU so totals do not carry over to the next row
                ' added.
                sQ = Nothing
                sT = Nothing

            Next

            ' Se recorre por Plu para los combinados cargando los sf
            _loop1 = -1
            ' State is reset so the combined pass rebuilds the PLU and description arrays from
            ' scratch.
            sAux = -1
            sfPLU = Nothing
            sfDes = Nothing

            For Each rwDocumento In vistaInfV

                ' Selects the base PLU of each combination; Tipo_De_Auxiliar must be positive for
                ' the row to count.
                If rwDocumento.PLU <> sAux AndAlso rwDocumento.PLU_Aux_Combinado > 0 AndAlso rwDocumento.Tipo_De_Auxiliar > 0 Then

                    sAux = rwDocumento.PLU

                    _loop1 += 1

                    If _loop1 = 0 Then
                        ReDim sfPLU(_loop1)
                        ReDim sfDes(_loop1)
                    Else
                        ReDim Preserve sfPLU(_loop1)
                        ReDim Preserve sfDes(_loop1)
                    End If
                    sfPLU(_loop1) = sAux
                    ' Types 1 and 2 append different translated suffixes to the base description;
                    ' any other positive type leaves the description Nothing.
                    If rwDocumento.Tipo_De_Auxiliar = 1 Then sfDes(_loop1) = rwDocumento.Descripcion_Base & " " & Traduc(6176)
                    If rwDocumento.Tipo_De_Auxiliar = 2 Then sfDes(_loop1) = rwDocumento.Descripcion_Base & " " & Traduc(6177)

                End If

            Next

            ' se cargan los auxiliares combinados que falten
            Dim sies As Boolean = False
            ' Auxiliary PLUs that never appear as a base PLU are appended here, so each side of a
            ' combination gets its own entry.
            For Each rwDocumento In vistaInfV

                If rwDocumento.PLU_Aux_Combinado > 0 AndAlso rwDocumento.Tipo_De_Auxiliar > 0 Then
                    ' Linear search of the list built so far; sies is reset on each step and stays
                    ' True only on an exact match. With an empty list the loop is skipped and the
                    ' auxiliary is added.
                    For i1 As Integer = 0 To _loop1
                        sies = False
                        If sfPLU(i1) = rwDocumento.PLU_Aux_Combinado Then
                            sies = True
                            Exit For
                        End If
                    Next
                    If Not sies Then

                        sAux = rwDocumento.PLU_Aux_Combinado
                        _loop1 += 1

                        If _loop1 = 0 Then
                            ReDim sfPLU(_loop1)
                            ReDim sfDes(_loop1)
                        Else
                            ReDim Preserve sfPLU(_loop1)
                            ReDim Preserve sfDes(_loop1)
                        End If
                        sfPLU(_loop1) = sAux
                        ' Auxiliary entries use the auxiliary description rather than the base
                        ' one, with the same type suffixes.
                        If rwDocumento.Tipo_De_Auxiliar = 1 Then sfDes(_loop1) = rwDocumento.Descripcion_Auxiliar & " " & Traduc(6176)
                        If rwDocumento.Tipo_De_Auxiliar = 2 Then sfDes(_loop1) = rwDocumento.Descripcion_Auxiliar & " " & Traduc(6177)
                    End If

                End If

            Next

            ' se añaden los que no estan 
            sQ = Nothing
            sT = Nothing
            ' Combined rows are numbered from 101 upward, so with two non-combined rows (0, 1) the
            ' combined ones follow as 101, 102.
            Dim sC As Integer = 100
            For _loop As Integer = 0 To _loop1

                ' Collects every combination line where this PLU is either the base or the
                ' auxiliary part.
                Dim dr As DataRow() = vistaInfV.Select("(PLU = " & sfPLU(_loop) & " OR PLU_Aux_Combinado = " & sfPLU(_loop) & ") AND (PLU_Aux_Combinado > 0)")

                For _loop2 As Integer = 0 To dr.Length - 1

                    rwDocumento = CType(dr(_loop2), DsDocumentos.VistaInformesVentaRow)

                    sQ += rwDocumento.Unidades

                    ' Units count in full for both sides. Example: a line with PLU 10 and
                    ' auxiliary 20 adds its units to both entries, while entry 10 takes the base
                    ' amount and entry 20 the auxiliary amount.
                    If rwDocumento.PLU = sfPLU(_loop) Then
                        If TotalComb And rwDocumento.IVA_Incluido Then
                            sT += rwDocumento.Total_Base_Comb_Real_Linea
                        Else
                            sT += rwDocumento.Total_Base_Comb_Con_Rec_Dto
                        End If
                    Else
                        If TotalComb And rwDocumento.IVA_Incluido Then
                            sT += rwDocumento.Total_Aux_Comb_Real_Linea
                        Else
                            sT += rwDocumento.Total_Aux_Comb_Con_Rec_Dto
                        End If
                    End If
                Next

                sC += 1
                vistaDeparPlus.AddDeparPlusRow(sC, zSQL.FechaMinima, sQ, sT, sfPLU(_loop), 0, 0, 0, sfDes(_loop), "", "", 0D)
                sQ = Nothing
                sT = Nothing

            Next

            ' Hands the finished table to the listing machinery for printing.
            EnlazarListado(vistaDeparPlus)

        End Sub

    End Class

#End Region


End Class
