''' <summary>
''' Builds the data for two sales listings by overriding GenerarDatos from ParameterListing.
''' DocumentLinesReport loads document lines and delivery-note lines, then writes one summed row per
''' article from each source into a GeneralDataTable. SpecialDepartmentsReport runs three grouped
''' queries: sales lines with their department and article descriptions, shrinkage regularisations,
''' and article coefficients with agreed prices. It emits rows per department, with lines that carry
''' an auxiliary combined department split between both departments, and then stamps regularisation
''' totals onto the first row of each article. Each report sets its title parameter before calling
''' EnlazarListado, which is its last step.
''' </summary>
Public Class SalesReports

    Public Class DocumentLinesReport : Inherits ParameterListing

        Protected Overrides Sub GenerarDatos()


            Dim dtDoc As New CapaDatos.DsDocumentos.Documentos_LineasDataTable
            Dim dtAlb As New CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_LineasDataTable
            Dim dsListado As New DsInformes.GeneralDataTable
            Dim rwMov As CapaDatos.DsDocumentos.Documentos_LineasRow
            Dim rwAlb As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_LineasRow
            Dim Filtro As String

            ' Both bounds are inclusive. The values are spliced into the filter exactly as
            ' ParametroSQL returns them.
            Filtro = "Terminal >= " + ParametroSQL("TerminalInicial") + " AND " +
                      "Terminal <= " + ParametroSQL("TerminalFinal") + " AND " +
                      "Fecha >= " + ParametroSQL("FechaInicial") + " AND " +
                      "Fecha <= " + ParametroSQL("FechaFinal")
            Ta.FillMasivo(dtDoc, "*", "Documentos_Lineas", Filtro, "PLU", False, True, "")

            ' The delivery-note lines are restricted by a Serie range instead of a terminal range,
            ' but they share the same date window.
            Filtro = "Serie >= " + ParametroSQL("SerieInicial") + " AND " +
                      "Serie <= " + ParametroSQL("SerieFinal") + " AND " +
                      "Fecha >= " + ParametroSQL("FechaInicial") + " AND " +
                      "Fecha <= " + ParametroSQL("FechaFinal")
            Ta.FillMasivo(dtAlb, "*", "AlbaranesVenta_Lineas", Filtro, "Articulo", False, True, "")

            ' ArticulosSelecionados holds the distinct article codes in ascending order, and cont
            ' is its upper bound. With no lines, cont stays -1, the array stays Nothing, and the
            ' summing loop below runs zero times.
            Dim ArticulosSelecionados() As Decimal = Nothing
            Dim cont As Integer = -1
            ' It starts at -1 so that the first code read always counts as a change. A code equal
            ' to -1 would never be recorded.
            Dim bfArt As Decimal = -1
            Dim bfUni As Decimal = 0
            Dim bfBas As Decimal = 0
            Dim bfUPC As Decimal = 0
            Dim bfPMC As Decimal = 0
            Dim bfDes As String = ""
            ' bfCont is the row number written to the listing. It is never reset, so the
            ' delivery-note rows continue the numbering after the document rows.
            Dim bfCont As Decimal = 0
            Dim bfTa As Decimal = 0
            Dim bfEspe As Decimal = 0
            Dim rwDo As CapaUtil.zClsDinero

            ' Sorting by PLU makes equal codes adjacent, so any change of value marks a new
            ' article. Example: PLUs 5, 5, 7 give {5, 7} and cont = 1.
            For Each rwMov In dtDoc.Select("", "PLU")
                If rwMov.PLU <> bfArt Then
                    bfArt = rwMov.PLU
                    cont += 1

                    ' The first element needs a plain ReDim because the array is Nothing. Later
                    ' codes grow it by one with ReDim Preserve.
                    If cont = 0 Then
                        ReDim ArticulosSelecionados(0)
                    Else
                        ReDim Preserve ArticulosSelecionados(cont)
                    End If

                    ArticulosSelecionados(cont) = bfArt
                End If
            Next

            For I As Integer = 0 To cont
                ' The filter is built by concatenating the decimal code, so its string form must
                ' be readable by the DataTable expression parser.
                For Each rwMov In dtDoc.Select("PLU = " & ArticulosSelecionados(I))
                    bfUni += rwMov.Unidades
                    bfBas += rwMov.Base
                    ' UPC and PMC are treated as per-unit costs and scaled by Unidades, while Base
                    ' is added as a line amount. Example: 3 units at UPC 2 add 6.
                    bfUPC += rwMov.UPC * rwMov.Unidades
                    bfPMC += rwMov.PMC * rwMov.Unidades
                    ' The description kept is the one from the last matching row.
                    bfDes = rwMov.Descripcion
                Next
                ' Both margins come from the same base. Example: base 10, UPC cost 6 and PMC cost
                ' 7 give bfTa 4 and bfEspe 3.
                bfTa = bfBas - bfUPC
                bfEspe = bfBas - bfPMC
                bfCont += 1
                ' The date column gets zSQL.FechaMinima rather than a line date. Only the article,
                ' units, base, costs, margins and description are filled; every other column is
                ' zero or empty.
                dsListado.AddGeneralRow(bfCont, CapaUtil.zSQL.FechaMinima, ArticulosSelecionados(I),
                               bfUni, bfBas, bfUPC, bfPMC, bfTa, bfEspe, 0, 0, 0,
                               0, 0, 0, 0, 0, bfDes, "", "", "", "", "", "", "", "", "")
                ' bfDes is not cleared, but each listed article has at least one row, so it is
                ' always overwritten.
                bfUni = 0 : bfBas = 0 : bfPMC = 0 : bfUPC = 0 : bfTa = 0 : bfEspe = 0
            Next

            'RECORREMOS LAS LINEAS DE ALBARANES

            cont = -1 : bfArt = -1
            ' Only the article list and its index restart for the delivery-note pass. bfCont keeps
            ' counting.
            ArticulosSelecionados = Nothing

            ' A single money object with VentasParaTotal rounding is created here and reused for
            ' every line through Asignar.
            rwDo = New CapaUtil.zClsDinero(CapaUtil.zDecimales.TipoRedondeo.VentasParaTotal)
            ' Same distinct-code collection as above, keyed on Articulo.
            For Each rwAlb In dtAlb.Select("", "Articulo")
                If rwAlb.Articulo <> bfArt Then
                    bfArt = rwAlb.Articulo
                    cont += 1

                    If cont = 0 Then
                        ReDim ArticulosSelecionados(0)
                    Else
                        ReDim Preserve ArticulosSelecionados(cont)
                    End If

                    ArticulosSelecionados(cont) = bfArt
                End If
            Next

            For I As Integer = 0 To cont
                For Each rwAlb In dtAlb.Select("Articulo = " & ArticulosSelecionados(I))

                    bfUni += rwAlb.Unidades

                    'Este cálculo es debido a un problema en el JP1, que no multiplica bien la linea, cuando se pone una invitación
                    'en alguna linea, error que solo se da en los albaranes y no en los documentos, y por ello se ha hecho esta
                    'comprobación, por si los datos del albarán están sin redondear.

                    If Not SeriesChecker.EsSerieConIvaIncluido(rwAlb.Serie) Then
                        ' For series without IVA included, Total is taken directly as the base.
                        bfBas += rwAlb.Total
                    Else
                        ' For series with IVA included, Total is decomposed using the line's IVA
                        ' and surcharge percentages, and only ValorBase is added, so both kinds of
                        ' series contribute net amounts.
                        rwDo.Asignar(rwAlb.Total, rwAlb.Porcen_Iva, True, rwAlb.Porcen_Recargo)
                        bfBas += rwDo.ValorBase
                    End If

                    ' Unlike the document lines, these cost fields are added as stored, without
                    ' multiplying by Unidades.
                    bfUPC += rwAlb.Precio_Coste_UPC
                    bfPMC += rwAlb.Precio_Coste_PMC
                    bfDes = rwAlb.Descripcion

                Next
                bfTa = bfBas - bfUPC
                bfEspe = bfBas - bfPMC
                bfCont += 1
                dsListado.AddGeneralRow(bfCont, CapaUtil.zSQL.FechaMinima, ArticulosSelecionados(I),
                              bfUni, bfBas, bfUPC, bfPMC, bfTa, bfEspe, 0, 0, 0,
                              0, 0, 0, 0, 0, bfDes, "", "", "", "", "", "", "", "", "")
                bfUni = 0 : bfBas = 0 : bfPMC = 0 : bfUPC = 0 : bfTa = 0 : bfEspe = 0
            Next

            ' The title parameter is set before the data is bound.
            AsignarParametro("xTitulo", TituloListado, True)

            EnlazarListado(dsListado)

        End Sub


    End Class

    Public Class SpecialDepartmentsReport : Inherits ParameterListing

        Protected Overrides Sub GenerarDatos()


            ' These four strings are reused for each of the three queries and overwritten before
            ' each FillMasivo call.
            Dim Campos, Tablas, Donde, GrupBy As String

            Dim dtAux As New DsListadosEspeciales.DtEspecialDataTable
            Dim dsRwAux As DsListadosEspeciales.DtEspecialRow

            'Información de las regularizaciones para restarlas del mermado
            Dim dtAux2 As New DsListadosEspeciales.DtEspecialPuenteDataTable
            Dim dsRwAux2 As DsListadosEspeciales.DtEspecialPuenteRow

            Dim dtAux3 As New DsListadosEspeciales.DtEspecialPuente1DataTable
            Dim dsRwAux3 As DsListadosEspeciales.DtEspecialPuente1Row

            Dim dsListado As New DsInformes.General1DataTable

            ' Lines of Tipo 4 are excluded. The terminal is a single value, not a range.
            Donde = "Documentos_Lineas.Tipo <> 4 AND " +
                    "Documentos_Lineas.Terminal = " + ParametroSQL("Terminal") + " AND " +
                    "Documentos_Lineas.Fecha >= " + ParametroSQL("FechaInicial") + " AND " +
                    "Documentos_Lineas.Fecha <= " + ParametroSQL("FechaFinal")

            ' Unit costs are multiplied by Unidades inside each SUM, so the cost columns are line
            ' totals. The combined columns carry the base and auxiliary parts of a line
            ' separately.
            Campos = "Documentos_Lineas.PLU, Documentos_Lineas.PLU_Aux_Combinado, " +
                    "Documentos_Lineas.Departamento, " +
                    "Documentos_Lineas.Invitacion, " +
                    "Documentos_Lineas.Personal, " +
                    "Documentos_Lineas.Tipo_De_Auxiliar," +
                    "Documentos_Lineas.Departamento_Aux_Combinado, " +
                    "Articulos_1.Descripcion AS DescPLU, " +
                    "Articulos.Descripcion AS DescAux, " +
                    "SUM(Documentos_Lineas.Unidades) as Unidades, " +
                    "SUM(Documentos_Lineas.Total_Con_Rec_Dto) as Total_Con_Rec_Dto, " +
                    "SUM(Documentos_Lineas.PMC*Documentos_Lineas.Unidades) as PMC, " +
                    "SUM(Documentos_Lineas.UPC*Documentos_Lineas.Unidades) as UPC, " +
                    "SUM(Documentos_Lineas.PMC_Base_Combinado*Documentos_Lineas.Unidades) as PMC_Base_Combinado, " +
                    "SUM(Documentos_Lineas.UPC_Aux_Combinado*Documentos_Lineas.Unidades) as UPC_Aux_Combinado, " +
                    "SUM(Documentos_Lineas.Total_Base_Comb_Con_Rec_Dto) as Total_Base_Comb_Con_Rec_Dto, " +
                    "SUM(Documentos_Lineas.Total_Aux_Comb_Con_Rec_Dto) as Total_Aux_Comb_Con_Rec_Dto," +
                    "SUM(Documentos_Lineas.UPC_Base_Combinado*Documentos_Lineas.Unidades) as UPC_Base_Combinado, " +
                    "SUM(Documentos_Lineas.PMC_Aux_Combinado*Documentos_Lineas.Unidades) as PMC_Aux_Combinado, " +
                    "Departamentos_1.Descripcion AS DescDepar, " +
                    "Departamentos.Descripcion AS DescDeparAux"

            ' Articulos and Departamentos are each joined twice. The _1 aliases describe the
            ' line's own PLU and department; the unaliased joins describe the auxiliary combined
            ' ones. Outer joins keep lines with no match, leaving their descriptions null, which
            ' is why the Is...Null checks below exist.
            Tablas = "Documentos_Lineas LEFT OUTER JOIN " +
                     "Departamentos ON Documentos_Lineas.Departamento_Aux_Combinado = Departamentos.Codigo LEFT OUTER JOIN " +
                     "Departamentos AS Departamentos_1 ON Documentos_Lineas.Departamento = Departamentos_1." +
                    "Codigo LEFT OUTER JOIN " +
                "Articulos ON Documentos_Lineas.PLU_Aux_Combinado = Articulos." +
                    "Codigo LEFT OUTER JOIN " +
                    "Articulos AS Articulos_1 ON Documentos_Lineas.PLU = Articulos_1." +
                    "Codigo"

            ' Grouping by the flags as well as the codes means one PLU can yield several rows, for
            ' example one invited row and one paid row.
            GrupBy = "Documentos_Lineas.PLU,  " +
                         "Documentos_Lineas.Departamento, " +
                     "Articulos_1.Descripcion , " +
                     "Articulos.Descripcion, " +
                     "Documentos_Lineas.Invitacion, " +
                     "Documentos_Lineas.Personal, " +
                     "Documentos_Lineas.Tipo_De_Auxiliar, " +
                     "Documentos_Lineas.PLU_Aux_Combinado, " +
                     "Documentos_Lineas.Departamento_Aux_Combinado, " +
                     "Articulos.Descripcion, " +
                     "Departamentos_1.Descripcion, " +
                     "Departamentos.Descripcion"

            Ta.FillMasivo(dtAux, Campos, Tablas, Donde, "", False, True, GrupBy)

            'Obtengo la informacion de las regularizaciones de mermas para restarlas a las unidades vendidas
            Donde = "Regularizaciones_Lineas.Motivo = 2 AND " +
                    "Regularizaciones_Lineas.Almacen = " + ParametroSQL("Terminal") + " AND " +
                    "Regularizaciones_Lineas.Fecha >= " + ParametroSQL("FechaInicial") + " AND " +
                    "Regularizaciones_Lineas.Fecha <= " + ParametroSQL("FechaFinal")

            ' Gives one row per article, with summed units and summed UPC times units.
            Campos = "Regularizaciones_Lineas.Cod_Articulo, " +
                     "SUM(Regularizaciones_Lineas.Uds) as Unidades, " +
                     "SUM(Regularizaciones_Lineas.UPC*Regularizaciones_Lineas.Uds) as UPC_Regul"
            Tablas = "Regularizaciones_Lineas"
            GrupBy = "Regularizaciones_Lineas.Cod_Articulo"
            Ta.FillMasivo(dtAux2, Campos, Tablas, Donde, "", False, True, GrupBy)

            ' Only coefficients with Numero above 1 are loaded.
            Donde = "Articulos_Coeficientes.Numero > 1"

            Campos = "Articulos_Coeficientes.Codigo,  " +
                    "Articulos_Coeficientes.Numero, " +
                    "Articulos_Coeficientes.Coeficiente, " +
                    "Articulos_PreciosPactados.Precio"

            ' The outer join keeps coefficients that have no agreed price, leaving their Precio
            ' null.
            Tablas = "Articulos_Coeficientes LEFT OUTER JOIN " &
                     "Articulos_PreciosPactados ON " &
                                "Articulos_Coeficientes.Codigo = " &
                                "Articulos_PreciosPactados.Codigo AND " &
                                "Articulos_Coeficientes.Numero = " &
                                "Articulos_PreciosPactados.Numero"

            Ta.FillMasivo(dtAux3, Campos, Tablas, Donde, "", False, True, "")

            ' Dep and DepAux are parallel arrays holding department codes and descriptions, and
            ' Contador is their shared upper bound.
            Dim Dep() As Decimal = Nothing
            Dim DepAux() As String = Nothing
            Dim Contador As Integer = -1
            Dim bfDep As Decimal = -1
            Dim IndLinea As Decimal = 0
            Dim Descripcion As String = ""
            Dim UntPlusLiq, UntPlusPer, UntPlusInv, Precio, Coeficiente As Decimal
            Dim rw As DsInformes.General1Row()
            Dim rws As DsInformes.General1Row
            Dim Ind1 As Integer
            Dim bfAux As Decimal
            Dim IAux As Integer
            Dim AuxSel() As Decimal
            Dim lAux As Boolean


            ' The first pass collects each distinct main department in ascending order, together
            ' with its description.
            For Each dsRwAux In dtAux.Select("", "Departamento")
                If dsRwAux.Departamento <> bfDep Then
                    bfDep = dsRwAux.Departamento
                    Contador += 1
                    If Contador = 0 Then
                        ReDim Dep(0)
                        ReDim DepAux(0)
                    Else
                        ReDim Preserve Dep(Contador)
                        ReDim Preserve DepAux(Contador)
                    End If

                    Dep(Contador) = bfDep
                    If Not dsRwAux.IsDescDeparNull Then
                        DepAux(Contador) = dsRwAux.DescDepar
                    Else
                        DepAux(Contador) = ""
                    End If

                End If
            Next

            'BUSCO LOS DEPARTAMENTOS AUXILIARES
            bfDep = -1
            lAux = False
            ' The second pass appends each auxiliary department above 0 that is not yet in Dep.
            ' Because appended codes are also searched, an auxiliary department repeated on many
            ' lines is added once. Auxiliary-only departments end up after all the main ones.
            For Each dsRwAux In dtAux.Select("", "Departamento_Aux_Combinado")
                If dsRwAux.Departamento_Aux_Combinado > 0 Then

                    'COMPRUEBO SI YA ESTA EN EL ARRAY
                    For Ind1 = 0 To Contador
                        lAux = False
                        If Dep(Ind1) = dsRwAux.Departamento_Aux_Combinado Then
                            lAux = True
                            Exit For
                        End If
                    Next

                    If Not lAux Then

                        bfDep = dsRwAux.Departamento_Aux_Combinado
                        Contador += 1
                        If Contador = 0 Then
                            ReDim Dep(0)
                            ReDim DepAux(0)
                        Else
                            ReDim Preserve Dep(Contador)
                            ReDim Preserve DepAux(Contador)
                        End If

                        Dep(Contador) = bfDep
                        If Not dsRwAux.IsDescDeparAuxNull Then
                            DepAux(Contador) = dsRwAux.DescDeparAux
                        Else
                            DepAux(Contador) = ""
                        End If
                    End If
                End If
            Next

            'RECORRES TODOS LOS DEPARTAMENTOS TANTO DE PLU COMO EL DE AUXILIAR PARA LLENAR EL LISTADO
            For Ind1 = 0 To Contador

                'CARGO TODAS LAS LINEAS DE LOS DEPARTAMENTOS, PRIMERO NORMAL DESPUES EL AUXILIAR
                For Each dsRwAux In dtAux.Select("Departamento = " & Dep(Ind1) & " OR " &
                                                 "Departamento_Aux_Combinado = " & Dep(Ind1))

                    'LO HAGO PRIMERO PARA LOS DEPARTAMENTOS NORMALES
                    If dsRwAux.Departamento_Aux_Combinado <= 0 Then

                        UntPlusPer = 0 : UntPlusInv = 0 : UntPlusLiq = 0
                        ' Units are classed as personal, invited or paid. A line flagged both
                        ' personal and invited fills both columns, and its paid column stays 0.
                        If dsRwAux.Personal = True Then UntPlusPer = dsRwAux.Unidades
                        If dsRwAux.Invitacion = True Then UntPlusInv = dsRwAux.Unidades
                        If dsRwAux.Invitacion = False AndAlso dsRwAux.Personal = False Then UntPlusLiq = dsRwAux.Unidades

                        If Not dsRwAux.IsDescPLUNull Then
                            Descripcion = dsRwAux.DescPLU
                        Else
                            Descripcion = ""
                        End If
                        Precio = 0 : Coeficiente = 0
                        ' The row with the lowest Numero (above 1) supplies Precio and
                        ' Coeficiente. Nulls become 0, and if no coefficient row exists both stay
                        ' 0.
                        For Each dsRwAux3 In dtAux3.Select("Codigo = " & dsRwAux.PLU, "Numero")
                            If Not dsRwAux3.IsPrecioNull Then
                                Precio = dsRwAux3.Precio
                            Else
                                Precio = 0
                            End If

                            If Not dsRwAux3.IsCoeficienteNull Then
                                Coeficiente = dsRwAux3.Coeficiente
                            Else
                                Coeficiente = 0
                            End If

                            Exit For
                        Next

                        ' IndLinea numbers rows continuously across all departments.
                        IndLinea += 1

                        dsListado.AddGeneral1Row(IndLinea, CapaUtil.zSQL.FechaMinima, Dep(Ind1),
                                  dsRwAux.PLU, UntPlusLiq, 0,
                                  UntPlusPer, UntPlusInv, dsRwAux.Total_Con_Rec_Dto,
                                  dsRwAux.UPC, dsRwAux.PMC, 0,
                                  0, 0, 0, 0,
                                  0, 0, Precio, Coeficiente, 0, 0,
                                  0, DepAux(Ind1), Descripcion, "", "", "", "", "", "", "",
                                  0, 0, 0, 0, 0)

                    Else
                        ' For a combined line under its main department, only the base part of the
                        ' combination is reported, against the line's own PLU.
                        If dsRwAux.Departamento = Dep(Ind1) Then

                            UntPlusPer = 0 : UntPlusInv = 0 : UntPlusLiq = 0
                            If dsRwAux.Personal = True Then UntPlusPer = dsRwAux.Unidades

                            If dsRwAux.Invitacion = True Then UntPlusInv = dsRwAux.Unidades

                            If dsRwAux.Invitacion = False AndAlso dsRwAux.Personal = False Then UntPlusLiq = dsRwAux.Unidades

                            If Not dsRwAux.IsDescPLUNull Then
                                Descripcion = dsRwAux.DescPLU
                            Else
                                Descripcion = ""
                            End If

                            Precio = 0 : Coeficiente = 0
                            For Each dsRwAux3 In dtAux3.Select("Codigo = " & dsRwAux.PLU, "Numero")
                                If Not dsRwAux3.IsPrecioNull Then
                                    Precio = dsRwAux3.Precio
                                Else
                                    Precio = 0
                                End If

                                If Not dsRwAux3.IsCoeficienteNull Then
                                    Coeficiente = dsRwAux3.Coeficiente
                                Else
                                    Coeficiente = 0
                                End If

                                Exit For
                            Next

                            IndLinea += 1

                            dsListado.AddGeneral1Row(IndLinea, CapaUtil.zSQL.FechaMinima, Dep(Ind1),
                                      dsRwAux.PLU, UntPlusLiq, 0,
                                      UntPlusPer, UntPlusInv, dsRwAux.Total_Base_Comb_Con_Rec_Dto,
                                      dsRwAux.UPC_Base_Combinado, dsRwAux.PMC_Base_Combinado, 0,
                                      0, 0, 0, 0,
                                      0, 0, Precio, Coeficiente, 0, 0,
                                      0, DepAux(Ind1), Descripcion, "", "", "", "", "", "", "",
                                      0, 0, 0, 0, 0)
                        End If

                        'LO HAGO AHORA PARA LOS DEPARTAMENTOS AUXILIARES
                        If dsRwAux.Departamento_Aux_Combinado = Dep(Ind1) Then

                            UntPlusPer = 0 : UntPlusInv = 0 : UntPlusLiq = 0
                            If dsRwAux.Personal = True Then UntPlusPer = dsRwAux.Unidades
                            If dsRwAux.Invitacion = True Then UntPlusInv = dsRwAux.Unidades
                            If dsRwAux.Invitacion = False AndAlso dsRwAux.Personal = False Then UntPlusLiq = dsRwAux.Unidades

                            If Not dsRwAux.IsDescAuxNull Then
                                Descripcion = dsRwAux.DescAux
                            Else
                                Descripcion = ""
                            End If

                            Precio = 0 : Coeficiente = 0
                            For Each dsRwAux3 In dtAux3.Select("Codigo = " & dsRwAux.PLU_Aux_Combinado, "Numero")
                                If Not dsRwAux3.IsPrecioNull Then
                                    Precio = dsRwAux3.Precio
                                Else
                                    Precio = 0
                                End If

                                If Not dsRwAux3.IsCoeficienteNull Then
                                    Coeficiente = dsRwAux3.Coeficiente
                                Else
                                    Coeficiente = 0
                                End If

                                Exit For
                            Next

                            IndLinea += 1

                            dsListado.AddGeneral1Row(IndLinea, CapaUtil.zSQL.FechaMinima, Dep(Ind1),
                                 dsRwAux.PLU_Aux_Combinado, UntPlusLiq, 0,
                                 UntPlusPer, UntPlusInv,
                                          dsRwAux.Total_Aux_Comb_Con_Rec_Dto, dsRwAux.UPC_Aux_Combinado, dsRwAux.PMC_Aux_Combinado, 0,
                                      0, 0, 0, 0,
                                      0, 0, Precio, Coeficiente, 0, 0,
                                      0, DepAux(Ind1), Descripcion, "", "", "", "", "", "", "",
                                      0, 0, 0, 0, 0)


                        End If
                    End If

                Next

            Next

            'REGULARIZAMOS LAS MERMAS
            Dim BfUdsReg, SubReg As Decimal
            Dim J As Integer
            bfAux = -1 : IAux = -1
            AuxSel = Nothing

            ' Collects the distinct Numerico2 values already written to the listing. The
            ' regularisation lookup below matches them against Cod_Articulo.
            For Each rws In dsListado.Select("", "Numerico2")
                If rws.Numerico2 <> bfAux Then
                    bfAux = rws.Numerico2
                    IAux += 1

                    If IAux = 0 Then
                        ReDim AuxSel(0)
                    Else
                        ReDim Preserve AuxSel(IAux)
                    End If
                    AuxSel(IAux) = bfAux
                End If
            Next

            For J = 0 To IAux
                ' The totals restart for each code, so a code with no regularisations writes 0 to
                ' both columns.
                BfUdsReg = 0 : SubReg = 0

                ' Units and cost are summed across every regularisation row for the code.
                For Each dsRwAux2 In dtAux2.Select("Cod_Articulo = " & AuxSel(J))
                    BfUdsReg += dsRwAux2.Unidades
                    SubReg += dsRwAux2.UPC_Regul
                Next

                ' A code appears on several rows when it sold in several departments or under
                ' several flags.
                rw = dsListado.Select("Numerico2 = " & AuxSel(J))

                ' Only the first matching row receives the totals, so they are not repeated across
                ' that code's rows. Articles with regularisations but no sales rows are never
                ' reported.
                If rw.GetUpperBound(0) >= 0 Then
                    rw(0).Numerico4 = BfUdsReg 'Dtuds
                    rw(0).Numerico10 = SubReg 'SubTotReg
                End If

            Next

            ' This listing names its title parameter v1, whereas the document-lines listing uses
            ' xTitulo.
            AsignarParametro("v1", TituloListado, True)
            EnlazarListado(dsListado)

        End Sub
    End Class
End Class
