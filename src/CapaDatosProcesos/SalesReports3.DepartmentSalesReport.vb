' Builds and prints a per-department sales listing. GenerarDatos runs a grouped query over
' document lines filtered by date, shift, terminals and optionally hall or home delivery. It then
' splits combined-product lines between their base and auxiliary departments and fills one output
' row per department. ImprimirListado prints those rows as a fixed-width text report with
' per-department lines and grand totals. The two methods share the dtListado field, so printing
' only has rows after GenerarDatos has run, and both read the same named report parameters.
Imports CapaUtil

Partial Public Class SalesReports3

    Public Class DepartmentSalesReport
        Inherits ParameterListing
        ''' <summary>
        ''' Receives one row per department from GenerarDatos in insertion order; ImprimirListado
        ''' reads this field directly and sorts it itself, while EnlazarListado gets a separately
        ''' sorted copy.
        ''' </summary>
        Private dtListado As New DsInformes.DeparPlusDataTable


        ''' <summary>
        ''' Builds the WHERE, SELECT and FROM texts from the parameters, fills Tabla, collects the
        ''' distinct department codes in three passes, then sums units and amounts per code into
        ''' dtListado.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            Dim IvaIncluido As Boolean
            ' IvaIncluido only switches to the Real_Linea totals for lines whose own IVA_Incluido
            ' flag is also set; otherwise the Con_Rec_Dto totals are summed.
            If CBool(ParametroSQL("IvaIncluido")) Then
                IvaIncluido = True
            Else
                IvaIncluido = False
            End If

            Dim ConFiltro As Boolean
            ConFiltro = CBool(ParametroSQL("ConFiltro"))
            'Creamos objetos DataTables y rellenamos con datos
            Dim Tabla As New DsInformesDos.DtAgrupacionesDataTable
            Dim tLin As DsInformesDos.DtAgrupacionesRow

            'para la segunda vuelta, para guardar los departamentos auxiliares
            Dim aDepartamentosAux() As Decimal = Nothing
            Dim aDescripcionesAux() As String = Nothing

            ' ParametroSQL values are compared against quoted literals such as "'T'", so they come
            ' back as SQL-ready text; Where stays empty when OpcionListar is none of T, L or G.
            Dim Where As String = ""
            ' Option T filters by a plain terminal range; a Turno of 'T' leaves out the shift
            ' condition, any other value adds an equality on Turno.
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    Where = "Documentos_Lineas.Tipo <> 4 AND " _
                    & "Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND " _
                    & "Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & " AND " _
                    & "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " _
                    & "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Where = "Documentos_Lineas.Tipo <> 4 AND " _
                    & "Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND " _
                    & "Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & " AND " _
                    & "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " _
                    & "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND " _
                    & "Documentos_Lineas.Turno = " & ParametroSQL("Turno")
                End If
            End If
            ' Option L takes the terminal condition from FiltroLocalesTerminales; the text is
            ' spliced between "AND" keywords with no spaces of its own, so it must carry its own
            ' surrounding spaces, as the fallback does.
            If ParametroSQL("OpcionListar") = "'L'" Then
                Dim mTerminales As String
                mTerminales = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")
                ' An empty "()" would make invalid SQL, so it is replaced with a Terminal = 0
                ' condition instead.
                If mTerminales.Trim = "()" Then
                    mTerminales = " (Documentos_Lineas.Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    Where = "Documentos_Lineas.Tipo <> 4 AND" & mTerminales & "AND " & _
                    "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " _
                    & "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Where = "Documentos_Lineas.Tipo <> 4 AND" & mTerminales & "AND " _
                    & "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " _
                    & "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND " _
                    & "Documentos_Lineas.Turno = " & ParametroSQL("Turno")
                End If
            End If
            ' Option G builds the terminal condition the same way as L, but from
            ' GroupFilterBuilder.ObtenerFiltroGrupoTerminales.
            If ParametroSQL("OpcionListar") = "'G'" Then
                Dim mTerminales As String
                mTerminales = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")
                If mTerminales.Trim = "()" Then
                    mTerminales = " (Documentos_Lineas.Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    Where = "Documentos_Lineas.Tipo <> 4 AND" & mTerminales & "AND " & _
                    "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " _
                    & "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Where = "Documentos_Lineas.Tipo <> 4 AND" & mTerminales & "AND " _
                    & "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " _
                    & "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND " _
                    & "Documentos_Lineas.Turno = " & ParametroSQL("Turno")
                End If
            End If

            Dim Campos As String = ""
            Dim FromSQL As String = ""

            ' These conditions use Documentos_Cabecera columns, which only exist in the FROM text
            ' built for ConFiltro below. TipoSeleccion 1 keeps hall 0 without home delivery, 2
            ' keeps a hall range without home delivery, and 3 keeps hall 0 with home delivery; any
            ' other value adds nothing.
            If ConFiltro Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    Where = Where + " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    Where = Where + " AND (Documentos_Cabecera.Salon >= " & ParametroSQL("FiltroSalonInicial") & " AND " &
                "Documentos_Cabecera.Salon <=" & ParametroSQL("FiltroSalonFinal") & ")" & " AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"

                End If


                If ParametroInt("TipoSeleccion") = 3 Then
                    Where = Where + " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'True')"
                End If
            End If


            Dim OrderBy As String = ""
            Dim GroupBy As String = ""


            ' Three amount pairs are summed: whole-line totals, the base part and the auxiliary
            ' part of combined products, each in a Con_Rec_Dto and a Real_Linea variant.
            ' Departamentos_1 supplies the line department's description and grouping type;
            ' Departamentos supplies the auxiliary department's.
            Campos = "Documentos_Lineas.Departamento, Documentos_Lineas.PLU_Aux_Combinado, Documentos_Lineas.Departamento_Aux_Combinado, " &
                "SUM(Documentos_Lineas.Unidades) AS Unidades, " &
                "SUM(Documentos_Lineas.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto, SUM(Documentos_Lineas.Total_Base_Comb_Con_Rec_Dto) AS Total_Base_Comb_Con_Rec_Dto, " &
                "SUM(Documentos_Lineas.Total_Aux_Comb_Con_Rec_Dto) AS Total_Aux_Comb_Con_Rec_Dto, " &
                "Departamentos_1.Descripcion, Departamentos_1.Tipo_Agrupacion_General, Departamentos.Descripcion AS Descripcion_Aux, " &
                "Departamentos.Tipo_Agrupacion_General AS Tipo_Agrupacion_Aux," &
                "Documentos_Lineas.IVA_Incluido," &
                "SUM(Documentos_Lineas.Total_Real_Linea) AS Total_Real_Linea," &
                "SUM(Documentos_Lineas.Total_Base_Comb_Real_Linea) AS Total_Base_Comb_Real_Linea," &
                "SUM(Documentos_Lineas.Total_Aux_Comb_Real_Linea) AS Total_Aux_Comb_Real_Linea"

            ' The header join on Serie and Numero is only added when ConFiltro is set, which is
            ' the only case where the WHERE text refers to Documentos_Cabecera.
            If ConFiltro Then
                FromSQL = "dbo.Documentos_Lineas INNER JOIN dbo.Documentos_Cabecera ON 
                                                    dbo.Documentos_Lineas.Serie = dbo.Documentos_Cabecera.Serie AND 
                                                    dbo.Documentos_Lineas.Numero = dbo.Documentos_Cabecera.Numero
                                               LEFT OUTER JOIN dbo.Departamentos ON 
                                                    dbo.Documentos_Lineas.Departamento_Aux_Combinado = dbo.Departamentos.Codigo
                                                LEFT OUTER JOIN  dbo.Departamentos AS Departamentos_1 ON 
                                                    dbo.Documentos_Lineas.Departamento = Departamentos_1.Codigo"
            Else
                ' LEFT OUTER joins keep lines whose department or auxiliary department has no
                ' match in Departamentos.
                FromSQL = "Documentos_Lineas LEFT OUTER JOIN " _
                & "Departamentos ON Documentos_Lineas.Departamento_Aux_Combinado = Departamentos.Codigo " _
                & "LEFT OUTER JOIN Departamentos AS Departamentos_1 ON Documentos_Lineas.Departamento = Departamentos_1.Codigo"
            End If

            ' Lists every non-aggregated column of Campos, so the grouped query can return them.
            ' The FillMasivo call below receives it along with Campos, FromSQL and Where.
            Dim CampoAgrupacion As String = "Documentos_Lineas.Departamento, Documentos_Lineas.PLU_Aux_Combinado, Documentos_Lineas.Departamento_Aux_Combinado, " _
            & "Departamentos_1.Descripcion, Departamentos_1.Tipo_Agrupacion_General, " _
            & "Departamentos.Descripcion, Departamentos.Tipo_Agrupacion_General,Documentos_Lineas.IVA_Incluido"

            'Rellenamos todos los datos para el SELECT o los DataSet
            ta.FillMasivo(Tabla, Campos, FromSQL, Where, "Departamento", False, True, CampoAgrupacion)

            'Preparamos listado, obtenemos Departamentos para los cuales generaremos un registro y sus descripciones:
            Dim cd() As Decimal = Nothing
            Dim cdescr() As String = Nothing
            ' cd and cdescr are parallel arrays of department codes and descriptions; MaxActual is
            ' their last index and -1 while they are still Nothing.
            Dim MaxActual As Integer = -1
            'control de duplicados
            Dim ultimo As Decimal = -1
            ' First pass, non-combined rows only. A code is skipped only when it repeats the last
            ' one added, so this relies on rows of one department arriving together. For example,
            ' rows for departments 3, 3 and 5 give cd = {3, 5}.
            For Each tLin In Tabla
                'si PLU_Aux_Combinado es mayor que cero quiere decir que es un producto combinado
                'así que la en este bucle sólo metemos a los productos que no son combinados
                'los combinados se meten en la siguiente pasada si es que no se metió con un producto no combinado
                If tLin.Departamento <> ultimo Then
                    If tLin.PLU_Aux_Combinado <= 0 Then
                        ultimo = tLin.Departamento
                        'comprobamos si existe en el array 
                        MaxActual += 1
                        ' Both branches grow the arrays to MaxActual + 1 elements, keeping the
                        ' earlier entries.
                        If MaxActual = 0 Then
                            ReDim Preserve cd(0)
                            ReDim Preserve cdescr(0)
                        Else
                            ReDim Preserve cd(MaxActual)
                            ReDim Preserve cdescr(MaxActual)
                        End If
                        cd(MaxActual) = ultimo
                        ' The description is left blank when the row's Es_Plu_Combinado_SinDesComb
                        ' flag is set.
                        If tLin.Es_Plu_Combinado_SinDesComb = False Then
                            cdescr(MaxActual) = tLin.Descripcion
                        Else
                            cdescr(MaxActual) = ""
                        End If
                    End If
                End If
            Next

            ' Resets the consecutive-repeat marker so the second pass starts fresh.
            ultimo = -1
            Dim EsDuplicado As Boolean = False
            ' Second pass, combined rows only: their base Departamento is added unless a scan of
            ' cd finds it, for example from a non-combined sale in the first pass.
            For Each tLin In Tabla
                'si PLU_Aux_Combinado es mayor que cero quiere decir que es un producto combinado
                'así que la en este bucle metemos lel idepartamento del producto auxiliar del combinado
                'los productos no combinados ya se prepararon en el bucle anterior
                If tLin.Departamento <> ultimo Then
                    If tLin.PLU_Aux_Combinado > 0 Then
                        'bucle para la comprobación de duplicados
                        For compruebodup As Integer = 0 To MaxActual
                            'eliminamos los duplicados (return false para quitar esta comporbación)
                            EsDuplicado = False
                            ' When no code has been added yet, MaxActual is -1, so this loop runs
                            ' zero times and cd, still Nothing, is never indexed.
                            If cd(compruebodup) = tLin.Departamento Then
                                EsDuplicado = True
                                Exit For
                            End If
                        Next
                        If Not EsDuplicado Then
                            ultimo = tLin.Departamento
                            'comprobamos si existe en el array 
                            MaxActual += 1
                            If MaxActual = 0 Then
                                ReDim Preserve cd(0)
                                ReDim Preserve cdescr(0)
                            Else
                                ReDim Preserve cd(MaxActual)
                                ReDim Preserve cdescr(MaxActual)
                            End If
                            cd(MaxActual) = ultimo
                            If tLin.Es_Plu_Combinado_SinDesComb = False Then
                                cdescr(MaxActual) = tLin.Descripcion
                            Else
                                cdescr(MaxActual) = ""
                            End If
                        End If
                    End If
                End If
            Next

            ' Third pass adds each combined row's auxiliary department when it is not already in
            ' cd. It uses only the full scan, with no consecutive check, and takes the description
            ' from Descripcion_Aux.
            For Each tLin In Tabla
                'si PLU_Aux_Combinado es mayor que cero quiere decir que es un producto combinado
                'así que la en este bucle metemos lel idepartamento del producto auxiliar del combinado
                'los productos no combinados ya se prepararon en el bucle anterior
                If tLin.PLU_Aux_Combinado > 0 Then
                    'bucle para la comprobación de duplicados
                    For compruebodup As Integer = 0 To MaxActual
                        'eliminamos los duplicados (return false para quitar esta comporbación)
                        EsDuplicado = False
                        If cd(compruebodup) = tLin.Departamento_Aux_Combinado Then
                            EsDuplicado = True
                            Exit For
                        End If
                    Next
                    If Not EsDuplicado Then
                        ultimo = tLin.Departamento_Aux_Combinado
                        'comprobamos si existe en el array 
                        MaxActual += 1
                        If MaxActual = 0 Then
                            ReDim Preserve cd(0)
                            ReDim Preserve cdescr(0)
                        Else
                            ReDim Preserve cd(MaxActual)
                            ReDim Preserve cdescr(MaxActual)
                        End If
                        cd(MaxActual) = ultimo
                        ' The auxiliary description is blanked when
                        ' Es_Plu_Aux_Combinado_SinDesComb is set.
                        If tLin.Es_Plu_Aux_Combinado_SinDesComb = False Then
                            cdescr(MaxActual) = tLin.Descripcion_Aux
                        Else
                            cdescr(MaxActual) = ""
                        End If
                    End If
                End If
            Next

            'Calculamos importes totales y ponemos datos en el Dataset de salida
            Dim Unidades As Decimal = 0
            Dim Total_Con_Rec_Dto As Decimal = 0
            ' Row numbers start after 100, so the first department row gets 101.
            Dim linea As Integer = 100
            Dim tipo As Decimal = 0
            Dim cadtipo As String = ""
            Dim TotalGeneral As Decimal = 0

            Dim cPLU As Integer
            Dim cDepart As Integer

            'Metemos los datos en la tabla de salida
            For cPLU = 0 To MaxActual
                ' A combined row matches both its base and its auxiliary department, so it is
                ' visited once for each of those codes in cd.
                For Each tLin In Tabla.Select("Departamento = " & cd(cPLU) & " OR Departamento_Aux_Combinado = " & cd(cPLU))
                    ' Units are added in full for each department the row matches. A combined row
                    ' of 2 units with base 3 and auxiliary 7 adds 2 to both department 3 and
                    ' department 7.
                    Unidades = Unidades + tLin.Unidades
                    tipo = 0
                    'Si el registro actual no es un PLU sino un departamento se tiene en cuenta la cantidad
                    If tLin.PLU_Aux_Combinado <= 0 Then
                        If IvaIncluido And tLin.IVA_Incluido Then
                            Total_Con_Rec_Dto = Total_Con_Rec_Dto + tLin.Total_Real_Linea
                        Else
                            Total_Con_Rec_Dto = Total_Con_Rec_Dto + tLin.Total_Con_Rec_Dto
                        End If
                        tipo = tLin.Tipo_Agrupacion_General
                    Else
                        'Si el registro es un PLU, se tiene en cuenta el total del PLU
                        'Comprobaciones para los PLU combinados
                        If tLin.Departamento = cd(cPLU) Then
                            If IvaIncluido And tLin.IVA_Incluido Then
                                Total_Con_Rec_Dto = Total_Con_Rec_Dto + tLin.Total_Base_Comb_Real_Linea
                            Else
                                Total_Con_Rec_Dto = Total_Con_Rec_Dto + tLin.Total_Base_Comb_Con_Rec_Dto
                            End If
                            tipo = tLin.Tipo_Agrupacion_General
                        End If
                        If tLin.Departamento_Aux_Combinado = cd(cPLU) Then
                            If IvaIncluido And tLin.IVA_Incluido Then
                                Total_Con_Rec_Dto = Total_Con_Rec_Dto + tLin.Total_Aux_Comb_Real_Linea
                            Else
                                Total_Con_Rec_Dto = Total_Con_Rec_Dto + tLin.Total_Aux_Comb_Con_Rec_Dto
                            End If
                            tipo = tLin.Tipo_Agrupacion_Aux
                        End If

                    End If
                Next
                linea = linea + 1
                ' tipo comes from the last row visited for this code and picks the grouping
                ' caption: 0 uses a translated text, and 1 to 3 use the matching Agrupacion
                ' setting.
                If tipo = 0 Then
                    cadtipo = Traducs.Traducs.Traduc(8425)
                End If
                If tipo = 1 Then
                    cadtipo = AppState.GeneralParams.Agrupacion1
                End If
                If tipo = 2 Then
                    cadtipo = AppState.GeneralParams.Agrupacion2
                End If
                If tipo = 3 Then
                    cadtipo = AppState.GeneralParams.Agrupacion3
                End If
                ' Adds the department row with the fixed minimum date, the summed units and
                ' amount, the code, the grouping type, the description and the caption.
                dtListado.AddDeparPlusRow(linea, CapaUtil.zSQL.FechaMinima, Unidades, Total_Con_Rec_Dto, 0, cd(cPLU), tipo, 0, cdescr(cPLU), cadtipo, "", 0)
                TotalGeneral = TotalGeneral + Total_Con_Rec_Dto
                ' Resets the accumulators so the next code starts from zero.
                Unidades = 0
                Total_Con_Rec_Dto = 0
            Next
            ' The copy sorted by NumericoInt2 goes to EnlazarListado; dtListado keeps its
            ' insertion order.
            Dim dtListadoOrdenado As New DsInformes.DeparPlusDataTable
            For Each filaOrdenada As DsInformes.DeparPlusRow In dtListado.Select("", "NumericoInt2")
                dtListadoOrdenado.ImportRow(filaOrdenada)
            Next

            'Fin de preparación de datos                       
            'Campo cadena con los datos del filtrado
            Dim cadFiltro As String = ""
            ' Builds the same filter text that ImprimirListado prints and stores it as the
            ' DescParam parameter.
            If ConFiltro Then

                If ParametroInt("TipoSeleccion") = 1 Then
                    cadFiltro = "Filtrado por : BARRA"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    cadFiltro = "Filtrado por : Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
                End If

                If ParametroInt("TipoSeleccion") = 3 Then
                    cadFiltro = "Filtrado por : SERVICIO A DOMICILIO"
                End If

            End If
            AsignarParametro("DescParam", cadFiltro, True)

            EnlazarListado(dtListadoOrdenado)
        End Sub


        ''' <summary>
        ''' Writes the header, column titles, one line per NumericoInt2 group of dtListado, grand
        ''' totals and footer text through kzPrinter, sized to the printer's character width.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal Var As zClsListado.VarTrabajo,
                                    ByVal Cfg As PrintSettings,
                                    ByVal kzPrinter As zClsImpresionGeneral)
            Dim cad As String
            Dim TotalTotal As String
            Dim TotalImporte As Decimal
            Dim TotalUnidades As Decimal
            Dim hLin As Integer = 0
            Dim tLin As DsInformes.DeparPlusRow = Nothing
            Dim TotImpDep As Decimal
            Dim TotImporte As Decimal
            Dim TotUnidades As Decimal
            Dim cadUnidades As String
            Dim cadImporte As String
            Dim cadNumerica As String
            Dim Numerar As Boolean
            Dim hayQueNumerar As Boolean = False

            ' When HayQueNumerar is set, a listing number is printed in the header.
            If (CBool(ParametroSQL("HayQueNumerar"))) Then
                hayQueNumerar = True
            End If

            Var.Ancho = Cfg.Impresora.Ancho_Caracteres
            ' Width is held to at least 56 characters so the 21 fixed characters of each data line
            ' still leave room for the label.
            If Var.Ancho < 56 Then Var.Ancho = 56

            Var.Ralla = New String("-"c, Var.Ancho)

            '-------------------------------------------------------------------------------
            If Not CStr(Parametro("ParamNombreEmp")) = "" Then
                ' The four company lines and a blank line are printed only when the company name
                ' is not empty.
                cad = zFormatStr.sString(CStr(Parametro("ParamNombreEmp")), Var.Ancho, zFormatStr.TipoAlineado.Centro)
                kzPrinter.EscribirTexto(cad)
                cad = zFormatStr.sString(CStr(Parametro("ParamDireccionEmp")), Var.Ancho, zFormatStr.TipoAlineado.Centro)
                kzPrinter.EscribirTexto(cad)
                cad = zFormatStr.sString(CStr(Parametro("ParamPoblacionEmp")), Var.Ancho, zFormatStr.TipoAlineado.Centro)
                kzPrinter.EscribirTexto(cad)
                cad = zFormatStr.sString(CStr(Parametro("ParamNifEmp")), Var.Ancho, zFormatStr.TipoAlineado.Centro)
                kzPrinter.EscribirTexto(cad)
                kzPrinter.EscribirTexto(" ")
            End If
            kzPrinter.EscribirTexto(TituloListado)

            ' Dates are printed from the raw Parametro values, not the SQL-quoted ones.
            kzPrinter.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            kzPrinter.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            kzPrinter.EscribirTexto(Traducs.Traducs.Traduc(5891) & Parametro("Turno").ToString)

            ' The terminal labels differ by option: T and L each use their own pair of
            ' translations and print the start and end descriptions.
            If ParametroSQL("OpcionListar") = "'T'" Then
                kzPrinter.EscribirTexto(Traducs.Traducs.Traduc(5892) & CStr(Parametro("TerminalInicial")))
                kzPrinter.EscribirTexto(CStr(Parametro("DescTermIni")))
                kzPrinter.EscribirTexto(Traducs.Traducs.Traduc(5893) & CStr(Parametro("TerminalFinal")))
                kzPrinter.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                kzPrinter.EscribirTexto(Traducs.Traducs.Traduc(5894) & CStr(Parametro("TerminalInicial")))
                kzPrinter.EscribirTexto(CStr(Parametro("DescTermIni")))
                kzPrinter.EscribirTexto(Traducs.Traducs.Traduc(5895) & CStr(Parametro("TerminalFinal")))
                kzPrinter.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If

            ' Option G is compared through Parametro, which gives the unquoted value, so it is
            ' tested against "G" rather than "'G'".
            If CStr(Parametro("OpcionListar")) = "G" Then
                kzPrinter.EscribirTexto(Traducs.Traducs.Traduc(13613) & CStr(Parametro("TerminalInicial")))
                kzPrinter.EscribirTexto(CStr(Parametro("DescTermIni")))
                kzPrinter.EscribirTexto(Traducs.Traducs.Traduc(13614) & CStr(Parametro("TerminalFinal")))
                kzPrinter.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If

            Dim cadFiltro As String = ""
            ' Repeats GenerarDatos' filter text per TipoSeleccion; with ConFiltro set, a line is
            ' printed even if TipoSeleccion matches none of the three cases.
            If CBool(ParametroSQL("ConFiltro")) Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    cadFiltro = "Filtrado por : BARRA"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    cadFiltro = "Filtrado por:Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
                End If

                If ParametroInt("TipoSeleccion") = 3 Then
                    cadFiltro = "Filtrado por : SERVICIO A DOMICILIO"
                End If
                kzPrinter.EscribirTexto(cadFiltro)
            End If

            If MostrarHoraImpresion Then
                kzPrinter.EscribirTexto(Traducs.Traducs.Traduc(5896) & Date.Now.ToLongTimeString)
            End If
            If hayQueNumerar Then
                ' The listing number is obtained from ObtenerNumeroListado using the initial
                ' terminal code.
                hLin = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                kzPrinter.EscribirTexto(Traducs.Traducs.Traduc(5897) & hLin)
            End If

            kzPrinter.EscribirTexto(Var.Ralla)

            ' Each data line is the label plus " " plus a 9-wide figure plus " " plus a 10-wide
            ' figure, so the label gets Ancho - 21. At width 56 that leaves 35.
            Dim mAnch2 As Integer = Var.Ancho - 21

            Dim CabPLUDepart As String
            CabPLUDepart = Traducs.Traducs.Traduc(5985)

            ' Padding then cutting makes the column title exactly mAnch2 characters, whether the
            ' translation is shorter or longer.
            CabPLUDepart = CabPLUDepart.PadRight(mAnch2, " "c)
            CabPLUDepart = CabPLUDepart.Substring(0, mAnch2)

            kzPrinter.EscribirTexto(CabPLUDepart & "     " & Traducs.Traducs.Traduc(3529).ToUpper & "    " & Traducs.Traducs.Traduc(3370).ToUpper)
            kzPrinter.EscribirTexto(Var.Ralla)


            'Inicialización de valores
            TotImpDep = 0
            TotImporte = 0
            TotUnidades = 0
            Dim CodDepTemp As Decimal
            CodDepTemp = -1

            Dim cadCodigoDepartamento As String = ""

            ' Sorting by NumericoInt2 brings rows with the same value together, so each group
            ' prints as one line with its summed figures.
            For Each tLin In dtListado.Select("", "NumericoInt2")
                ' Control break on NumericoInt2: a department line is printed when the code
                ' changes. A negative code never triggers a print, so the amounts of such rows
                ' are carried into the next department's line.
                If CodDepTemp >= 0 AndAlso CodDepTemp <> CInt(tLin.NumericoInt2) Then
                    cadNumerica = zFormatStr.sString(cadCodigoDepartamento, mAnch2, zFormatStr.TipoAlineado.Izquierda)
                    ' The first figure column shows the Numerico1 sum with 3 decimals in 9
                    ' characters; the second shows the Numerico2 sum with 2 decimals in 10
                    ' characters.
                    cadUnidades = zFormatStr.sDecimal(TotImpDep, zFormatStr.TipoDecimales.Basico, 3, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                    cadImporte = zFormatStr.sDecimal(TotalUnidades, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                    kzPrinter.EscribirTexto(cadNumerica & " " & cadUnidades & " " & cadImporte)
                    TotImpDep = 0
                    TotalUnidades = 0
                End If

                TotImpDep = TotImpDep + tLin.Numerico1
                TotalUnidades = TotalUnidades + tLin.Numerico2

                ' Grand totals take every row, including those whose code never prints its own
                ' line.
                TotImporte = TotImporte + tLin.Numerico1
                TotUnidades = TotUnidades + tLin.Numerico2
                CodDepTemp = CInt(tLin.NumericoInt2)

                ' The printed label is the Cadena2 of the last row in the group.
                cadCodigoDepartamento = tLin.Cadena2

            Next

            'Imprimir último departamento
            If CodDepTemp >= 0 Then
                ' The final group is flushed here; with an empty table CodDepTemp stays -1 and no
                ' department line is printed.
                cadNumerica = zFormatStr.sString(cadCodigoDepartamento, mAnch2, zFormatStr.TipoAlineado.Izquierda)
                cadUnidades = zFormatStr.sDecimal(TotImpDep, zFormatStr.TipoDecimales.Basico, 3, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                cadImporte = zFormatStr.sDecimal(TotalUnidades, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                kzPrinter.EscribirTexto(cadNumerica & " " & cadUnidades & " " & cadImporte)
            End If

            kzPrinter.EscribirTexto(Var.Ralla)

            ' Totals use a 20-wide label followed by an 11-wide figure: Numerico1 with 3 decimals
            ' first, then Numerico2 with 2 decimals.
            cadNumerica = zFormatStr.sString(Traducs.Traducs.Traduc(7084), 20, zFormatStr.TipoAlineado.Izquierda)
            cadImporte = zFormatStr.sDecimal(TotImporte, zFormatStr.TipoDecimales.Basico, 3, True, False, 11, zFormatStr.TipoAlineado.Derecha)
            kzPrinter.EscribirTexto(cadNumerica & " " & cadImporte)

            cadNumerica = zFormatStr.sString(Traducs.Traducs.Traduc(5888), 20, zFormatStr.TipoAlineado.Izquierda)
            cadImporte = zFormatStr.sDecimal(TotUnidades, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
            kzPrinter.EscribirTexto(cadNumerica & " " & cadImporte)

            kzPrinter.EscribirTexto(Var.Ralla)

            kzPrinter.EscribirTexto(" ")
            cad = zFormatStr.sString(Traducs.Traducs.Traduc(5987), Var.Ancho, zFormatStr.TipoAlineado.Centro)
            kzPrinter.EscribirTexto(cad)
            cad = zFormatStr.sString(Traducs.Traducs.Traduc(5988), Var.Ancho, zFormatStr.TipoAlineado.Centro)
            kzPrinter.EscribirTexto(cad)
            ' The third footer line appends NombreImpuesto to its translated text.
            cad = zFormatStr.sString(Traducs.Traducs.Traduc(5989) & NombreImpuesto, Var.Ancho, zFormatStr.TipoAlineado.Centro)
            kzPrinter.EscribirTexto(cad)

            Numerar = False
            kzPrinter.EscribirTexto(" ")
            cad = zFormatStr.sString(Traducs.Traducs.Traduc(5900), Var.Ancho, zFormatStr.TipoAlineado.Centro)
            kzPrinter.EscribirTexto(cad)

        End Sub

    End Class

End Class
