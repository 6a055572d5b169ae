' Builds and prints a sales-by-department report through two nested classes of the partial
' SalesReports3 class, both derived from ParameterListing. DepartmentDataLoader turns the listing
' parameters into a SQL filter and fetches grouped line totals. It splits combined lines between
' their base and auxiliary departments, works out each department's share of the grand total, and
' binds the resulting DeparPlus table to the listing. DepartmentDataSource prints the rows of
' ReportRowSource, sorted by NumericoInt1, as a fixed-width text report with a parameter header,
' grand totals and footer lines. Both read the same parameter names, such as OpcionListar, Turno,
' ConFiltro and TipoSeleccion.
Option Explicit On

Imports CapaUtil

Partial Public Class SalesReports3


    Public Class DepartmentDataLoader

        Inherits ParameterListing
        ''' <summary>
        ''' Collects one row per department during GenerarDatos; at the end it is replaced by a copy
        ''' sorted on NumericoInt1, and that sorted table is what gets bound.
        ''' </summary>
        Private DeparPlusTable As New DsInformes.DeparPlusDataTable


        ''' <summary>
        ''' Works in three passes over the fetched rows: collect the distinct base departments, add
        ''' any auxiliary departments not yet seen, then total the amounts for each department into
        ''' DeparPlusTable.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            ' ConFiltro controls two things together: whether header conditions on Salon and
            ' Servicio_Domicilio are appended, and whether Documentos_Cabecera is joined so those
            ' columns exist.
            Dim ConFiltro As Boolean = CBool(ParametroSQL("ConFiltro"))


            Dim IvaIncluido As Boolean
            If CBool(ParametroSQL("IvaIncluido")) Then
                IvaIncluido = True
            Else
                IvaIncluido = False
            End If

            Dim TaDepar As New DsInformes.DtDepartamentosDataTable
            Dim Dr As DsInformes.DtDepartamentosRow
            Dim ArrDepar() As Decimal = Nothing
            Dim ArrNomDepar() As String = Nothing

            Dim Filtro As String = ""
            ' ParametroSQL values are compared with quoted text such as 'T' and concatenated into
            ' the filter without added quotes, so they arrive as ready SQL literals. Option T
            ' filters a plain terminal range; a Turno of 'T' adds no shift condition, and any
            ' other value restricts to that shift.
            If (ParametroSQL("OpcionListar") = "'T'") Then
                If ParametroSQL("Turno") = "'T'" Then
                    Filtro = "Documentos_Lineas.Tipo <> 4 AND Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & " AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Filtro = "Documentos_Lineas.Tipo <> 4 AND Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & " AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND Documentos_Lineas.Turno = " & ParametroSQL("Turno")
                End If
            End If

            If (ParametroSQL("OpcionListar") = "'L'") Then
                ' Option L builds the terminal condition from FiltroLocalesTerminales instead of a
                ' plain range.
                Dim FiltroTerminal As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")

                ' An empty list comes back as "()", which is not valid SQL. It is replaced by a
                ' condition on terminal 0. The replacement keeps its leading and trailing spaces
                ' because it is glued directly between "AND" words that carry no spaces of their
                ' own.
                If FiltroTerminal.Trim = "()" Then
                    FiltroTerminal = " (Documentos_Lineas.Terminal = 0) "
                End If

                If ParametroSQL("Turno") = "'T'" Then
                    Filtro = "Documentos_Lineas.Tipo <> 4 AND" & FiltroTerminal & "AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Filtro = "Documentos_Lineas.Tipo <> 4 AND" & FiltroTerminal & "AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND Documentos_Lineas.Turno = " & ParametroSQL("Turno")
                End If
            End If

            If (ParametroSQL("OpcionListar") = "'G'") Then
                ' Option G works like option L but takes the terminal condition from the group
                ' filter builder, with the same "()" fallback.
                Dim FiltroGrupo As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")

                If FiltroGrupo.Trim = "()" Then
                    FiltroGrupo = " (Documentos_Lineas.Terminal = 0) "
                End If

                If ParametroSQL("Turno") = "'T'" Then
                    Filtro = "Documentos_Lineas.Tipo <> 4 AND" & FiltroGrupo & "AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Filtro = "Documentos_Lineas.Tipo <> 4 AND" & FiltroGrupo & "AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND Documentos_Lineas.Turno = " & ParametroSQL("Turno")
                End If
            End If

            ' TipoSeleccion 1 keeps lines with Salon 0 that are not home delivery, 2 keeps a salon
            ' range that is not home delivery, and 3 keeps Salon 0 home delivery. Any other value
            ' adds nothing.
            If ConFiltro Then

                If ParametroInt("TipoSeleccion") = 1 Then
                    Filtro = Filtro & " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If

                If ParametroInt("TipoSeleccion") = 2 Then
                    Filtro = Filtro & " AND (Documentos_Cabecera.Salon >= " & ParametroSQL("FiltroSalonInicial") & " AND Documentos_Cabecera.Salon <=" & ParametroSQL("FiltroSalonFinal") & ") AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If

                If ParametroInt("TipoSeleccion") = 3 Then
                    Filtro = Filtro & " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'True')"
                End If

            End If

            Dim Campos As String = ""
            Dim Tablas As String = ""

            ' Every non-aggregated column here also appears in Group, as a GROUP BY query
            ' requires. Base and auxiliary totals are fetched separately so that combined lines
            ' can be split later.
            Campos = "Documentos_Lineas.Departamento, Documentos_Lineas.Departamento_Aux_Combinado, SUM(Documentos_Lineas.Unidades)AS Unidades, SUM(Documentos_Lineas.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto, SUM(Documentos_Lineas.Total_Real_Linea) AS Total_Real_Linea, Documentos_Lineas.IVA_Incluido, SUM(Documentos_Lineas.Total_Base_Comb_Con_Rec_Dto) AS Total_Base_Comb_Con_Rec_Dto, SUM(Documentos_Lineas.Total_Base_Comb_Real_Linea) AS Total_Base_Comb_Real_Linea, SUM(Documentos_Lineas.Total_Aux_Comb_Con_Rec_Dto) AS Total_Aux_Comb_Con_Rec_Dto, SUM(Documentos_Lineas.Total_Aux_Comb_Real_Linea) AS Total_Aux_Comb_Real_Linea, Departamentos_1.Descripcion AS Nom_Depar, Departamentos.Descripcion AS Nom_Depar_Aux"

            ' Only this join brings in Documentos_Cabecera, which the header conditions above
            ' refer to. The unfiltered join starts from Documentos_Lineas with outer joins, so
            ' lines whose department has no Departamentos row are still returned with a null name.
            If ConFiltro Then
                Tablas = "dbo.Documentos_Cabecera INNER JOIN dbo.Documentos_Lineas ON 
                                                    dbo.Documentos_Cabecera.Serie = dbo.Documentos_Lineas.Serie AND dbo.Documentos_Cabecera.Numero = dbo.Documentos_Lineas.Numero 
                                                 LEFT OUTER JOIN dbo.Departamentos ON 
                                                    dbo.Documentos_Lineas.Departamento_Aux_Combinado = dbo.Departamentos.Codigo
                                                 LEFT OUTER JOIN dbo.Departamentos AS Departamentos_1 ON 
                                                    dbo.Documentos_Lineas.Departamento = Departamentos_1.Codigo"
            Else
                Tablas = "Departamentos RIGHT OUTER JOIN Documentos_Lineas ON Departamentos.Codigo = Documentos_Lineas.Departamento_Aux_Combinado LEFT OUTER JOIN Departamentos AS Departamentos_1 ON Documentos_Lineas.Departamento = Departamentos_1.Codigo"
            End If

            Dim Group As String
            Group = "Documentos_Lineas.Departamento, Documentos_Lineas.IVA_Incluido,Departamentos_1.Descripcion, Departamentos.Descripcion, Documentos_Lineas.Departamento_Aux_Combinado"

            ' Grouping on IVA_Incluido and the auxiliary department can yield several rows for the
            ' same Departamento.
            Ta.FillMasivo(TaDepar, Campos, Tablas, Filtro, "Departamento", False, True, Group)

            ' iRegistros is the index of the last array entry, so -1 means empty. A new entry is
            ' added only when Departamento differs from the previous row's. The deduplication
            ' therefore depends on rows with the same Departamento being adjacent, and a starting
            ' Depar of -1 makes the first row always count as new.
            Dim iRegistros As Integer = -1
            Dim Depar As Decimal = -1
            For Each Dr In TaDepar
                If Dr.Departamento <> Depar Then
                    Depar = Dr.Departamento
                    iRegistros = iRegistros + 1
                    If iRegistros = 0 Then
                        ReDim ArrDepar(0)
                        ReDim ArrNomDepar(0)
                    Else
                        ReDim Preserve ArrDepar(iRegistros)
                        ReDim Preserve ArrNomDepar(iRegistros)
                    End If
                    ArrDepar(iRegistros) = Depar
                    If Not Dr.IsNom_DeparNull Then
                        ArrNomDepar(iRegistros) = Dr.Nom_Depar
                    Else
                        ArrNomDepar(iRegistros) = ""
                    End If
                End If
            Next

            ' Adds auxiliary departments that never appear as a base department, so that their
            ' share of combined lines gets its own report row.
            Depar = -1
            Dim Enc As Boolean = False
            For Each Dr In TaDepar
                If Dr.Departamento_Aux_Combinado > 0 Then
                    ' Enc ends up True only if the inner loop exited on a match. Because
                    ' iRegistros grows as entries are added, a later row with the same auxiliary
                    ' department finds the new entry and is not added twice.
                    For i As Integer = 0 To iRegistros
                        Enc = False
                        If ArrDepar(i) = Dr.Departamento_Aux_Combinado Then
                            Enc = True
                            Exit For
                        End If
                    Next
                    If Enc = False Then
                        Depar = Dr.Departamento_Aux_Combinado
                        iRegistros = iRegistros + 1
                        If iRegistros = 0 Then
                            ReDim ArrDepar(0)
                            ReDim ArrNomDepar(0)
                        Else
                            ReDim Preserve ArrDepar(iRegistros)
                            ReDim Preserve ArrNomDepar(iRegistros)
                        End If
                        ArrDepar(iRegistros) = Depar
                        If Not Dr.IsNom_Depar_AuxNull Then
                            ArrNomDepar(iRegistros) = Dr.Nom_Depar_Aux
                        Else
                            ArrNomDepar(iRegistros) = ""
                        End If
                    End If
                End If
            Next

            ' For each collected department, every row that names it as base or auxiliary
            ' department contributes to its totals.
            Dim TUni As Decimal = 0
            Dim TCRD As Decimal = 0
            Dim Orden As Integer = 100
            Dim Suma As Decimal = 0
            Dim Rows() As DataRow
            For i As Integer = 0 To iRegistros
                Rows = TaDepar.Select("Departamento = " & ArrDepar(i) & " OR Departamento_Aux_Combinado = " & ArrDepar(i))
                For j As Integer = 0 To Rows.Length - 1
                    Dr = Rows(j)
                    TUni = TUni + Dr.Unidades
                    ' A value of 0 or less in Departamento_Aux_Combinado marks a plain line that
                    ' adds its whole amount. The real line total is used only when the IvaIncluido
                    ' parameter and the row's own IVA_Incluido flag are both true; otherwise the
                    ' amount with surcharge and discount is used.
                    If Dr.Departamento_Aux_Combinado <= 0 Then
                        If (IvaIncluido = True And Dr.IVA_Incluido = True) Then
                            TCRD = TCRD + Dr.Total_Real_Linea
                        Else
                            TCRD = TCRD + Dr.Total_Con_Rec_Dto
                        End If
                    Else
                        ' A combined row is split between its two departments. For example, a row
                        ' with base department 5, auxiliary department 8, a base total of 6 and an
                        ' auxiliary total of 4 adds 6 to department 5 and 4 to department 8. Its
                        ' units are added in full to both departments.
                        If Dr.Departamento = ArrDepar(i) Then
                            If (IvaIncluido = True And Dr.IVA_Incluido = True) Then
                                TCRD = TCRD + Dr.Total_Base_Comb_Real_Linea
                            Else
                                TCRD = TCRD + Dr.Total_Base_Comb_Con_Rec_Dto
                            End If
                        End If
                        If Dr.Departamento_Aux_Combinado = ArrDepar(i) Then
                            If (IvaIncluido = True And Dr.IVA_Incluido = True) Then
                                TCRD = TCRD + Dr.Total_Aux_Comb_Real_Linea
                            Else
                                TCRD = TCRD + Dr.Total_Aux_Comb_Con_Rec_Dto
                            End If
                        End If
                    End If
                Next
                ' Orden starts at 100 and is incremented first, so the rows are numbered 101, 102
                ' and so on in array order.
                Orden = Orden + 1
#Disable Warning BC42016
                DeparPlusTable.AddDeparPlusRow(Orden, zSQL.FechaMinima, TUni, TCRD, 0, CInt(ArrDepar(i)), 0, 0, ArrNomDepar(i), "", "", 0)
#Enable Warning BC42016
                ' Suma is the grand total over all departments and is used below for the
                ' percentages. TUni and TCRD are reset so that each department starts from zero.
                Suma = Suma + TCRD
                TUni = 0
                TCRD = 0
            Next

            ' Each department's percentage is its total times 100 divided by Suma. For example,
            ' totals of 30 and 70 give 30 and 70. When Suma is zero or negative there is no
            ' division and Numerico3 keeps the 0 it was added with.
            If Suma > 0 Then
                Dim POR As Decimal = 0
                For Each Drd As DsInformes.DeparPlusRow In DeparPlusTable
                    POR = CDec(Drd.Numerico2 * 100) / Suma
                    Drd.Numerico3 = POR
                Next
            End If

            ' The same filter description is rebuilt as text and stored in the DescParam
            ' parameter.
            Dim Des As String = ""
            If ConFiltro Then

                If ParametroInt("TipoSeleccion") = 1 Then
                    Des = "Filtrado por : BARRA"
                End If

                If ParametroInt("TipoSeleccion") = 2 Then
                    Des = "Filtrado por : Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
                End If

                If ParametroInt("TipoSeleccion") = 3 Then
                    Des = "Filtrado por : SERVICIO A DOMICILIO"
                End If

            End If

#Disable Warning BC42016
            AsignarParametro("DescParam", Des, True)
#Enable Warning BC42016
            ' Clone copies only the schema, and ImportRow then copies the rows in NumericoInt1
            ' order, so the bound table is physically sorted.
            Dim DeparPlusTableOrdenada As DsInformes.DeparPlusDataTable = CType(DeparPlusTable.Clone(), DsInformes.DeparPlusDataTable)
            For Each FilaOrd As System.Data.DataRow In DeparPlusTable.Select("", "NumericoInt1")
                DeparPlusTableOrdenada.ImportRow(FilaOrd)
            Next
            DeparPlusTable = DeparPlusTableOrdenada
            EnlazarListado(DeparPlusTable)

        End Sub

    End Class

    Partial Public Class DepartmentDataSource

        Inherits ParameterListing

#Disable Warning BC42105 ' Devolver un valor no tiene sentido en una subrutina
        ''' <summary>
        ''' Writes the report line by line through ImpresionGeneral. Its width comes from the
        ''' printer's character width, raised to at least 56.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(VarT As zClsListado.VarTrabajo, decimalConfig As PrintSettings, ImpresionGeneral As zClsImpresionGeneral)

            Dim Dr As DsInformes.DeparPlusRow

            Dim Desc As String
            Dim Total As String
            Dim Cantidad As String
            Dim Porcentaje As String
            Dim ClienteEmp As String
            Dim Contador As Integer = 0
            Dim HayQueNumerar As Boolean = False

            If CBool(ParametroSQL("HayQueNumerar")) Then
                HayQueNumerar = True
            End If

            VarT.Ancho = Convert.ToInt32(decimalConfig.Impresora.Ancho_Caracteres)

            'Es por si viene en las preferencias una longitud inferior a 56 para que no falle
            If VarT.Ancho < 56 Then
                VarT.Ancho = 56
            End If

            ' Ralla is a dashed line as wide as the report, used as a separator throughout.
            VarT.Ralla = StrDup(VarT.Ancho, "-")


            ' The company block is printed only when a company name is set. Each line is formatted
            ' to the full report width.
            If Not Parametro("ParamNombreEmp") = "" Then
                ClienteEmp = zFormatStr.sString(Parametro("ParamNombreEmp"), VarT.Ancho, 2)
                ImpresionGeneral.EscribirTexto(ClienteEmp)
                ClienteEmp = zFormatStr.sString(Parametro("ParamDireccionEmp"), VarT.Ancho, 2)
                ImpresionGeneral.EscribirTexto(ClienteEmp)
                ClienteEmp = zFormatStr.sString(Parametro("ParamPoblacionEmp"), VarT.Ancho, 2)
                ImpresionGeneral.EscribirTexto(ClienteEmp)
                ClienteEmp = zFormatStr.sString(Parametro("ParamNifEmp"), VarT.Ancho, 2)
                ImpresionGeneral.EscribirTexto(ClienteEmp)
                ImpresionGeneral.EscribirTexto(" ")
            End If

            ImpresionGeneral.EscribirTexto(TituloListado)

            ImpresionGeneral.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))

            ImpresionGeneral.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))

            ImpresionGeneral.EscribirTexto(Traducs.Traducs.Traduc(5891) & CType(Parametro("Turno"), Object).ToString)

            ' The terminal range labels depend on the listing option; option G is tested through
            ' Parametro with the unquoted letter instead of ParametroSQL.
            If ParametroSQL("OpcionListar") = "'T'" Then
                ImpresionGeneral.EscribirTexto(Traducs.Traducs.Traduc(5892) & Parametro("TerminalInicial"))
                ImpresionGeneral.EscribirTexto(Parametro("DescTermIni"))
                ImpresionGeneral.EscribirTexto(Traducs.Traducs.Traduc(5893) & Parametro("TerminalFinal"))
                ImpresionGeneral.EscribirTexto(Parametro("DescTermFin"))
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                ImpresionGeneral.EscribirTexto(Traducs.Traducs.Traduc(5894) & Parametro("TerminalInicial"))
                ImpresionGeneral.EscribirTexto(Parametro("DescTermIni"))
                ImpresionGeneral.EscribirTexto(Traducs.Traducs.Traduc(5895) & Parametro("TerminalFinal"))
                ImpresionGeneral.EscribirTexto(Parametro("DescTermFin"))
            End If

            If Parametro("OpcionListar") = "G" Then
                ImpresionGeneral.EscribirTexto(Traducs.Traducs.Traduc(13613) & Parametro("TerminalInicial"))
                ImpresionGeneral.EscribirTexto(Parametro("DescTermIni"))
                ImpresionGeneral.EscribirTexto(Traducs.Traducs.Traduc(13614) & Parametro("TerminalFinal"))
                ImpresionGeneral.EscribirTexto(Parametro("DescTermFin"))
            End If

            Dim FiltroParamTexto As String = ""
            ' The filter text is written only when ConFiltro is set. An unknown TipoSeleccion
            ' writes an empty line.
            If (ParametroSQL("ConFiltro")) = True Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    FiltroParamTexto = "Filtrado por : BARRA"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    FiltroParamTexto = "Filtrado por:Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
                End If
                If ParametroInt("TipoSeleccion") = 3 Then
                    FiltroParamTexto = "Filtrado por : SERVICIO A DOMICILIO"
                End If
                ImpresionGeneral.EscribirTexto(FiltroParamTexto)
            End If

            If MostrarHoraImpresion Then
                ImpresionGeneral.EscribirTexto(Traducs.Traducs.Traduc(5896) + Date.Now.ToLongTimeString)
            End If


            ' The listing number is looked up from the starting terminal and printed only when
            ' numbering is requested.
            If HayQueNumerar Then
                Contador = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                ImpresionGeneral.EscribirTexto(Traducs.Traducs.Traduc(5897) & CStr(Contador))
            End If

            ImpresionGeneral.EscribirTexto(VarT.Ralla)

            ' The 27 columns reserved here match three separating spaces plus the widths 9, 10 and
            ' 5 passed to sDecimal for the units, total and percent columns. At the minimum width
            ' of 56, the description column is 29 characters.
            Dim Largo As Integer = (VarT.Ancho - 27)
            Dim Cadena As String = "DESCRIP."
            ' Padding and then cutting to Largo makes the header label exactly as wide as the
            ' description column, so the column titles line up with the data.
            Cadena = Cadena.PadRight(Largo, " ")
            Cadena = Cadena.Substring(0, Largo)
            ImpresionGeneral.EscribirTexto(Cadena & "     " & Traducs.Traducs.Traduc(3529).ToUpper & "    " & Traducs.Traducs.Traduc(3370).ToUpper & "     %")
            ImpresionGeneral.EscribirTexto(VarT.Ralla)

            Dim TUni As Decimal
            Dim TCRD As Decimal
            ' Rows are printed in NumericoInt1 order, and the units and amounts are summed while
            ' printing to give the grand totals below.
            For Each Dr In ReportRowSource.Select("", "NumericoInt1")
                Desc = zFormatStr.sString(Dr.Cadena1, Largo, 0)
                Cantidad = zFormatStr.sDecimal(Dr.Numerico1, 3, 3, True, False, 9, 1)
                Total = zFormatStr.sDecimal(Dr.Numerico2, 6, 2, True, False, 10, 1)
                Porcentaje = zFormatStr.sDecimal(Dr.Numerico3, 5, 2, False, False, 5, 1)
                ImpresionGeneral.EscribirTexto(Desc & " " & Cantidad & " " & Total & " " & Porcentaje)
                TUni = TUni + Dr.Numerico1
                TCRD = TCRD + Dr.Numerico2
            Next

            ImpresionGeneral.EscribirTexto(VarT.Ralla)

            ' The grand total labels are fixed at 20 characters, and the numbers use a width of 11
            ' rather than the row widths.
            Desc = zFormatStr.sString(Traducs.Traducs.Traduc(5986), 20, 0)
            Cantidad = zFormatStr.sDecimal(TUni, 3, 3, True, False, 11, 1)
            ImpresionGeneral.EscribirTexto(Desc & " " & Cantidad)


            Desc = zFormatStr.sString(Traducs.Traducs.Traduc(5899), 20, 0)
            Total = zFormatStr.sDecimal(TCRD, 6, 2, True, False, 11, 1)
            ImpresionGeneral.EscribirTexto(Desc & " " & Total)

            ImpresionGeneral.EscribirTexto(VarT.Ralla)
            ImpresionGeneral.EscribirTexto(" ")


            ' Footer lines are formatted to the full report width; the third one appends the tax
            ' name.
            Desc = zFormatStr.sString(Traducs.Traducs.Traduc(5987), VarT.Ancho, 2)
            ImpresionGeneral.EscribirTexto(Desc)

            Desc = zFormatStr.sString(Traducs.Traducs.Traduc(5988), VarT.Ancho, 2)
            ImpresionGeneral.EscribirTexto(Desc)

            Desc = zFormatStr.sString(Traducs.Traducs.Traduc(5989) & NombreImpuesto, VarT.Ancho, 2)
            ImpresionGeneral.EscribirTexto(Desc)


            ImpresionGeneral.EscribirTexto(" ")
            Desc = zFormatStr.sString(Traducs.Traducs.Traduc(5900), VarT.Ancho, 2)
            ImpresionGeneral.EscribirTexto(Desc)

        End Sub
#Enable Warning BC42105 ' Devolver un valor no tiene sentido en una subrutina

    End Class


End Class
