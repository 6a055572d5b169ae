' Builds a sales report of units and amounts per department and per employee, then prints it as
' fixed-width text. GenerarDatos turns the report parameters into a SQL filter and fetches grouped
' sale lines into a temporary table. It then lists the departments, including auxiliary combined
' ones, and adds one summary row per department and employee to TablaDeparPlus. ImprimirListado
' reads that same table back, sorted by department and employee, and writes a heading, one line
' per employee and subtotals for each department. GenerarDatos has to run before ImprimirListado
' on the same instance, because the table field is the only data they share.
Imports CapaUtil

Partial Public Class SalesReports3



    Public Class DepartmentSalesReport2
        Inherits ParameterListing
        ''' <summary>
        ''' Holds the report rows, one per department and employee pair. Nothing in this class
        ''' clears it, so each GenerarDatos call adds to what earlier calls on the same instance
        ''' left.
        ''' </summary>
        Private TablaDeparPlus As New DsInformes.DeparPlusDataTable

        '//1.Se introducen los datos en la tabla Temporal de informes. 
        '  Con ello ya tienen que estar filtrados por : Fechas,Subgrupos, etc...
        '  Es mejor cargar las ventas en una tabla temporal ya agrupadas por departamento y empleados.
        '  Para así quedar las operaciones realizadas. 


        Protected Overrides Sub GenerarDatos()


            ' When IvaIncluido is on, a line whose own IVA_Incluido flag is also true is summed
            ' from its real-line totals instead of its totals with surcharges and discounts (see
            ' the accumulation loop below).
            Dim NeedConTotalReal As Boolean
            If Me.ParametroSQL("IvaIncluido") = True Then

                NeedConTotalReal = True
            Else

                NeedConTotalReal = False
            End If

            ' ConFiltro decides two things that must stay in step: whether Documentos_Cabecera is
            ' joined in, and whether the salon and home-delivery conditions are added to the WHERE
            ' clause, since those conditions name header columns.
            Dim HayQueFiltrar As Boolean = Me.ParametroSQL("ConFiltro")


            Dim Dtdep As New CapaDatosProcesos.DsInformes.DtDepartamentos1DataTable
            Dim Rowdep As CapaDatosProcesos.DsInformes.DtDepartamentos1Row
            Dim arrDepartamentos() As Decimal = Nothing
            Dim arrDenDep() As String = Nothing

            ' If OpcionListar is none of 'T', 'L' or 'G', Where stays empty.
            Dim Where As String = ""

            ' Option 'T' restricts lines to a terminal range and a date range, both bounds
            ' inclusive. Every option excludes lines of Tipo 4.
            If Me.ParametroSQL("OpcionListar") = "'T'" Then
                ' A Turno of 'T' leaves shifts unrestricted. Any other value adds an equality on
                ' Documentos_Lineas.Turno.
                If Me.ParametroSQL("Turno") = "'T'" Then
                    Where = "Documentos_Lineas.Tipo <> 4 AND Documentos_Lineas.Terminal >= " & Me.ParametroSQL("TerminalInicial") & " AND Documentos_Lineas.Terminal <= " & Me.ParametroSQL("TerminalFinal") & " AND Documentos_Lineas.Fecha >= " & Me.ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & Me.ParametroSQL("FechaFinal")

                Else
                    Where = "Documentos_Lineas.Tipo <> 4 AND Documentos_Lineas.Terminal >= " & Me.ParametroSQL("TerminalInicial") & " AND Documentos_Lineas.Terminal <= " & Me.ParametroSQL("TerminalFinal") & " AND Documentos_Lineas.Fecha >= " & Me.ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & Me.ParametroSQL("FechaFinal") & " AND Documentos_Lineas.Turno = " & Me.ParametroSQL("Turno")
                End If
            End If

            If Me.ParametroSQL("OpcionListar") = "'L'" Then
                Dim Where1 As String = ""
                ' The fragment from FiltroLocalesTerminales is pasted between the "AND" keywords
                ' with no added spaces, so it has to carry its own leading and trailing blanks, as
                ' the fallback below does.
                Where1 = TerminalMaintenanceValidator.FiltroLocalesTerminales(Me.ParametroDec("TerminalInicial"), Me.ParametroDec("TerminalFinal"), "Documentos_Lineas.")
                ' Empty parentheses would leave "AND()AND" in the SQL, so the fragment is replaced
                ' by a condition on terminal 0.
                If Where1.Trim = "()" Then
                    Where1 = " (Documentos_Lineas.Terminal = 0) "
                End If

                If Me.ParametroSQL("Turno") = "'T'" Then
                    Where = "Documentos_Lineas.Tipo <> 4 AND" & Where1 & "AND Documentos_Lineas.Fecha >= " & Me.ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & Me.ParametroSQL("FechaFinal")

                Else
                    Where = "Documentos_Lineas.Tipo <> 4 AND" & Where1 & "AND Documentos_Lineas.Fecha >= " & Me.ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & Me.ParametroSQL("FechaFinal") & " AND Documentos_Lineas.Turno = " & Me.ParametroSQL("Turno")
                End If
            End If


            If Me.ParametroSQL("OpcionListar") = "'G'" Then
                Dim Where1 As String = ""
                ' Built the same way as option 'L', except that the terminal fragment comes from
                ' GroupFilterBuilder.ObtenerFiltroGrupoTerminales. The same "()" fallback and
                ' spacing rule apply.
                Where1 = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(Me.ParametroDec("TerminalInicial"), Me.ParametroDec("TerminalFinal"), "Documentos_Lineas.")
                If Where1.Trim = "()" Then
                    Where1 = " (Documentos_Lineas.Terminal = 0) "
                End If

                If Me.ParametroSQL("Turno") = "'T'" Then
                    Where = "Documentos_Lineas.Tipo <> 4 AND" & Where1 & "AND Documentos_Lineas.Fecha >= " & Me.ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & Me.ParametroSQL("FechaFinal")

                Else
                    Where = "Documentos_Lineas.Tipo <> 4 AND" & Where1 & "AND Documentos_Lineas.Fecha >= " & Me.ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & Me.ParametroSQL("FechaFinal") & " AND Documentos_Lineas.Turno = " & Me.ParametroSQL("Turno")
                End If
            End If

            ' TipoSeleccion 1 keeps documents with Salon 0 that are not home delivery. 2 keeps an
            ' inclusive salon range, excluding home delivery. 3 keeps home-delivery documents with
            ' Salon 0. Any other value adds nothing.
            If HayQueFiltrar = True Then
                If Me.ParametroInt("TipoSeleccion") = 1 Then
                    Where = Where & " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If

                If Me.ParametroInt("TipoSeleccion") = 2 Then
                    Where = Where & " AND (Documentos_Cabecera.Salon >= " & Me.ParametroSQL("FiltroSalonInicial") & " AND Documentos_Cabecera.Salon <=" & Me.ParametroSQL("FiltroSalonFinal") & ") AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If
                If Me.ParametroInt("TipoSeleccion") = 3 Then
                    Where = Where & " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'True')"
                End If
            End If

            Dim Columnas As String
            Dim tablas As String


            Columnas = ""
            tablas = ""


            ' The query groups by department, auxiliary combined department, IVA flag, both
            ' descriptions and employee. One employee can therefore give several rows per
            ' department, for example one with IVA_Incluido true and one with it false, and the
            ' accumulation loop below merges them.
            Columnas = "dbo.Documentos_Lineas.Departamento, dbo.Documentos_Lineas.Departamento_Aux_Combinado, SUM(dbo.Documentos_Lineas.Unidades) AS Unidades, SUM(dbo.Documentos_Lineas.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto, SUM(dbo.Documentos_Lineas.Total_Real_Linea) AS Total_Real_Linea, dbo.Documentos_Lineas.IVA_Incluido, SUM(dbo.Documentos_Lineas.Total_Base_Comb_Con_Rec_Dto) AS Total_Base_Comb_Con_Rec_Dto, SUM(dbo.Documentos_Lineas.Total_Base_Comb_Real_Linea) AS Total_Base_Comb_Real_Linea, SUM(dbo.Documentos_Lineas.Total_Aux_Comb_Con_Rec_Dto) AS Total_Aux_Comb_Con_Rec_Dto, SUM(dbo.Documentos_Lineas.Total_Aux_Comb_Real_Linea) AS Total_Aux_Comb_Real_Linea, Departamentos_1.Descripcion AS Nom_Depar, dbo.Departamentos.Descripcion AS Nom_Depar_Aux, dbo.Documentos_Lineas.Empleado, dbo.Camareros.Nombre"

            ' Documentos_Cabecera is inner-joined on Serie and Numero only when filtering, because
            ' the filter conditions refer to its columns. Lines with no matching header then drop
            ' out of the result.
            If HayQueFiltrar = True Then
                'Si incluye la tabla de cabecera para filtrar :
                tablas = "dbo.Documentos_Cabecera INNER JOIN dbo.Documentos_Lineas ON 
                                                    dbo.Documentos_Cabecera.Serie = dbo.Documentos_Lineas.Serie AND dbo.Documentos_Cabecera.Numero = dbo.Documentos_Lineas.Numero
                                                LEFT OUTER JOIN dbo.Camareros ON 
                                                    dbo.Documentos_Lineas.Empleado = dbo.Camareros.Codigo 
                                                LEFT OUTER JOIN dbo.Departamentos ON 
                                                    dbo.Documentos_Lineas.Departamento_Aux_Combinado = dbo.Departamentos.Codigo
                                                LEFT OUTER JOIN dbo.Departamentos AS Departamentos_1 ON 
                                                    dbo.Documentos_Lineas.Departamento = Departamentos_1.Codigo"
            Else

                ' Without the filter, the RIGHT OUTER JOIN from Camareros keeps every sale line.
                ' The waiter name is null when no Camareros row matches.
                tablas = "dbo.Camareros RIGHT OUTER JOIN dbo.Documentos_Lineas ON dbo.Camareros.Codigo = dbo.Documentos_Lineas.Empleado LEFT OUTER JOIN dbo.Departamentos ON dbo.Documentos_Lineas.Departamento_Aux_Combinado = dbo.Departamentos.Codigo LEFT OUTER JOIN dbo.Departamentos AS Departamentos_1 ON dbo.Documentos_Lineas.Departamento = Departamentos_1.Codigo"
            End If

            Dim TablasGroup As String

            ' This has to list every non-aggregated column of Columnas, or SQL will reject the
            ' grouped query.
            TablasGroup = "dbo.Documentos_Lineas.Departamento, dbo.Documentos_Lineas.IVA_Incluido, Departamentos_1.Descripcion, dbo.Departamentos.Descripcion, dbo.Documentos_Lineas.Departamento_Aux_Combinado, dbo.Documentos_Lineas.Empleado, dbo.Camareros.Nombre"

            ' The loop below relies on rows with the same Departamento being adjacent in Dtdep.
            ' "Departamento" is the column name passed to FillMasivo here.
            Me.Ta.FillMasivo(Dtdep, Columnas, tablas, Where, "Departamento", False, True, TablasGroup)

            'Paso 1º sacar los Departamentos

            Dim I As Integer = -1
            Dim MiDepartamento As Decimal = -1
            ' Collects the distinct base departments by adding a slot each time Departamento
            ' differs from the previous row's. Example: rows with departments 3, 3, 5 give
            ' arrDepartamentos = {3, 5} and I = 1. If one department came back in two separate
            ' runs, it would be listed twice.
            For Each Rowdep In Dtdep
                If Rowdep.Departamento <> MiDepartamento Then
                    MiDepartamento = Rowdep.Departamento
                    I = I + 1
                    ' The arrays start as Nothing, so the first slot is created with a plain
                    ' ReDim. Each later slot extends both arrays by one and keeps their contents.
                    If I = 0 Then
                        ReDim arrDepartamentos(0)
                        ReDim arrDenDep(0)

                    Else
                        ReDim Preserve arrDepartamentos(I)
                        ReDim Preserve arrDenDep(I)

                    End If
                    arrDepartamentos(I) = MiDepartamento

                    ' A department code with no Departamentos row has a null description, which is
                    ' stored as an empty string.
                    If Rowdep.IsNom_DeparNull = False Then

                        arrDenDep(I) = Rowdep.Nom_Depar
                    Else
                        arrDenDep(I) = ""

                    End If
                End If
            Next

            MiDepartamento = -1
            Dim Encontrado As Boolean = False

            ' This second pass appends auxiliary combined departments (codes above 0) that are not
            ' listed yet, and takes their names from Nom_Depar_Aux. Example: continuing {3, 5}, a
            ' row with Departamento 3 and Departamento_Aux_Combinado 7 appends 7, giving {3, 5, 7}
            ' and I = 2. Department 7 then gets its own section even if no line has it as its base
            ' department.
            For Each Rowdep In Dtdep
                If Rowdep.Departamento_Aux_Combinado > 0 Then
                    ' A linear search over the slots filled so far. Encontrado is reset at every
                    ' step and the loop exits on the first match, so it ends true only when the
                    ' code is already present.
                    For I2 = 0 To I
                        Encontrado = False
                        If arrDepartamentos(I2) = Rowdep.Departamento_Aux_Combinado Then
                            Encontrado = True
                            Exit For
                        End If
                    Next
                    If Encontrado = False Then
                        MiDepartamento = Rowdep.Departamento_Aux_Combinado
                        I = I + 1
                        If I = 0 Then
                            ReDim arrDepartamentos(0)
                            ReDim arrDenDep(0)

                        Else
                            ReDim Preserve arrDepartamentos(I)
                            ReDim Preserve arrDenDep(I)

                        End If
                        arrDepartamentos(I) = MiDepartamento

                        If Rowdep.IsNom_Depar_AuxNull = False Then

                            arrDenDep(I) = Rowdep.Nom_Depar_Aux
                        Else
                            arrDenDep(I) = ""

                        End If
                    End If
                End If
            Next
            Dim Total_General As Decimal = 0

            Dim MiCamarero As Decimal = 0

            Dim MiNomCam As String = ""
            Dim TotUnidades As Decimal = 0
            Dim TotImporte As Decimal = 0
            ' Idg is incremented before each insert, so row identifiers start at 101.
            Dim Idg As Integer = 100

            ' One pass per listed department. Each pass selects the rows where that department is
            ' either the base or the auxiliary combined one, ordered by employee. It emits a
            ' summary row whenever the employee changes and one more at the end.
            For I1 = 0 To I


                ' -1 means no row of this department has been read yet. This stops the change test
                ' from emitting an empty summary before the first row.
                MiCamarero = -1
                For Each Rowdep In Dtdep.Select("Departamento = " & arrDepartamentos(I1) & " OR Departamento_Aux_Combinado = " & arrDepartamentos(I1), "Empleado")

                    'Recorremos todos los departamentos
                    If MiCamarero >= 0 And MiCamarero <> Rowdep.Empleado Then

                        'Ponemos las cantidades del sumatorio del camarero:
                        Idg = Idg + 1
                        ' Emits the previous employee's totals, tagged with the department code
                        ' and name of the current pass. Numerico3, NumericoInt1, Cadena1, Cadena2,
                        ' Numerico1 and Numerico2 are the columns the print routine reads back.
                        TablaDeparPlus.AddDeparPlusRow(Idg, zSQL.FechaMinima, TotUnidades, TotImporte, MiCamarero, CInt(arrDepartamentos(I1)), 0, 0, arrDenDep(I1), MiNomCam, "", 0)
                        Total_General = Total_General + TotImporte
                        'Lo inicializamos
                        TotUnidades = 0
                        TotImporte = 0
                        MiCamarero = 0
                    End If
                    ' Units are added in full for every matching row. A combined line therefore
                    ' counts its units under both its base and its auxiliary department, while its
                    ' amount is split below.
                    TotUnidades = TotUnidades + Rowdep.Unidades
                    ' Lines with no auxiliary department (code 0 or less) add their whole total.
                    If Rowdep.Departamento_Aux_Combinado <= 0 Then
                        ' Example: with IvaIncluido on, a line whose IVA_Incluido is true adds
                        ' Total_Real_Linea. If either flag is false, the line adds
                        ' Total_Con_Rec_Dto.
                        If NeedConTotalReal And Rowdep.IVA_Incluido Then


                            TotImporte = TotImporte + Rowdep.Total_Real_Linea
                        Else


                            TotImporte = TotImporte + Rowdep.Total_Con_Rec_Dto
                        End If

                    Else
                        ' A combined line adds only the share that belongs to this pass's
                        ' department: the base share under its base department and the auxiliary
                        ' share under its auxiliary one. If both codes equal this department, both
                        ' shares are added.
                        If Rowdep.Departamento = arrDepartamentos(I1) Then
                            If NeedConTotalReal And Rowdep.IVA_Incluido Then

                                TotImporte = TotImporte + Rowdep.Total_Base_Comb_Real_Linea
                            Else

                                TotImporte = TotImporte + Rowdep.Total_Base_Comb_Con_Rec_Dto
                            End If
                        End If

                        If Rowdep.Departamento_Aux_Combinado = arrDepartamentos(I1) Then
                            If NeedConTotalReal And Rowdep.IVA_Incluido Then

                                TotImporte = TotImporte + Rowdep.Total_Aux_Comb_Real_Linea
                            Else

                                TotImporte = TotImporte + Rowdep.Total_Aux_Comb_Con_Rec_Dto
                            End If
                        End If


                    End If
                    ' The last row's employee and name feed the next change test and the summary
                    ' row.
                    MiCamarero = Rowdep.Empleado
                    If Rowdep.IsNombreNull = False Then
                        MiNomCam = Rowdep.Nombre
                    Else
                        MiNomCam = ""
                    End If
                Next
                ' Flushes the department's last employee and resets the totals so the next
                ' department starts from zero. MiCamarero is set back to -1 at the top of the next
                ' pass.
                If MiCamarero >= 0 Then
                    Idg = Idg + 1
                    TablaDeparPlus.AddDeparPlusRow(Idg, zSQL.FechaMinima, TotUnidades, TotImporte, MiCamarero, CInt(arrDepartamentos(I1)), 0, 0, arrDenDep(I1), MiNomCam, "", 0)
                    Total_General = Total_General + TotImporte

                    'Inicializamos
                    TotUnidades = 0
                    TotImporte = 0

                End If
                'Pasamos a la siguente tanda


            Next

            ' Builds a readable description of the salon filter matching the TipoSeleccion cases
            ' above and stores it as DescParam. It stays empty when ConFiltro is off.
            Dim FiltrosEnBBDD As String = ""

            If HayQueFiltrar = True Then
                If Me.ParametroInt("TipoSeleccion") = 1 Then
                    FiltrosEnBBDD = "Filtrado por : BARRA"
                End If

                If Me.ParametroInt("TipoSeleccion") = 2 Then
                    FiltrosEnBBDD = "Filtrado por : Salón Inicial " & Me.ParametroSQL("FiltroSalonInicial") & " Salón Final " & Me.ParametroSQL("FiltroSalonFinal")
                End If
                If Me.ParametroInt("TipoSeleccion") = 3 Then
                    FiltrosEnBBDD = "Filtrado por : SERVICIO A DOMICILIO"
                End If

            End If
            Me.AsignarParametro("DescParam", FiltrosEnBBDD, True)

            ' Called last, once every summary row has been added.
            Me.EnlazarListado(TablaDeparPlus)

        End Sub

        ''' <summary>
        ''' Writes the report as text lines through Print, at a width taken from the printer's
        ''' character count. It reads only TablaDeparPlus and the parameters. With an empty table it
        ''' still prints the headers, column titles and footer, but no department sections.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(vt As zClsListado.VarTrabajo, Impresora As PrintSettings, Print As zClsImpresionGeneral)

            Dim Texto As String
            Dim Texto1 As String
            Dim Texto2 As String
            Dim Texto3 As String

            Dim Rowdep As CapaDatosProcesos.DsInformes.DeparPlusRow


            Dim Numerar As Integer = 0
            Dim HayQueNumerar As Boolean = False


            ' When HayQueNumerar is on, a listing number taken from TerminalMaintenanceValidator
            ' for the initial terminal is printed further down.
            If Me.ParametroSQL("HayQueNumerar") = True Then
                HayQueNumerar = True
            End If

            ' Widths below 56 are raised to 56, so the description column (width minus 26) is
            ' never narrower than 30 characters.
            vt.Ancho = Impresora.Impresora.Ancho_Caracteres

            If vt.Ancho < 56 Then
                vt.Ancho = 56
            End If
            vt.Ralla = New String("-"c, vt.Ancho)

            ' The company name, address, town and tax ID are printed centred only when a company
            ' name is given. Otherwise the whole block, including its blank line, is skipped.
            If Not CType(Me.Parametro("ParamNombreEmp"), String) = "" Then

                Texto = zFormatStr.sString(CType(Me.Parametro("ParamNombreEmp"), String), vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Print.EscribirTexto(Texto)


                Texto = zFormatStr.sString(CType(Me.Parametro("ParamDireccionEmp"), String), vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Print.EscribirTexto(Texto)


                Texto = zFormatStr.sString(CType(Me.Parametro("ParamPoblacionEmp"), String), vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Print.EscribirTexto(Texto)


                Texto = zFormatStr.sString(CType(Me.Parametro("ParamNifEmp"), String), vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Print.EscribirTexto(Texto)

                Print.EscribirTexto(" ")
            End If

            Print.EscribirTexto(Me.TituloListado)


            Print.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CType(Me.Parametro("FechaInicial"), Date))
            Print.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CType(Me.Parametro("FechaFinal"), Date))
            Print.EscribirTexto(Traducs.Traducs.Traduc(5891) & CType(Me.Parametro("Turno"), Object).ToString)

            ' Each listing option prints its own pair of translated captions, each followed by the
            ' stored description of the initial or final terminal.
            If Me.ParametroSQL("OpcionListar") = "'T'" Then
                Print.EscribirTexto(Traducs.Traducs.Traduc(5892) & CType(Me.Parametro("TerminalInicial"), String))
                Print.EscribirTexto(CType(Me.Parametro("DescTermIni"), String))
                Print.EscribirTexto(Traducs.Traducs.Traduc(5893) & CType(Me.Parametro("TerminalFinal"), String))
                Print.EscribirTexto(CType(Me.Parametro("DescTermFin"), String))
            End If

            If Me.ParametroSQL("OpcionListar") = "'L'" Then

                Print.EscribirTexto(Traducs.Traducs.Traduc(5894) & CType(Me.Parametro("TerminalInicial"), String))
                Print.EscribirTexto(CType(Me.Parametro("DescTermIni"), String))
                Print.EscribirTexto(Traducs.Traducs.Traduc(5895) & CType(Me.Parametro("TerminalFinal"), String))
                Print.EscribirTexto(CType(Me.Parametro("DescTermFin"), String))
            End If

            If CType(Me.Parametro("OpcionListar"), String) = "G" Then
                Print.EscribirTexto(Traducs.Traducs.Traduc(13613) & CType(Me.Parametro("TerminalInicial"), String))
                Print.EscribirTexto(CType(Me.Parametro("DescTermIni"), String))
                Print.EscribirTexto(Traducs.Traducs.Traduc(13614) & CType(Me.Parametro("TerminalFinal"), String))
                Print.EscribirTexto(CType(Me.Parametro("DescTermFin"), String))
            End If
            Dim FiltrosEnBBDD As String = ""

            ' Repeats the filter description from GenerarDatos, with slightly different spacing
            ' for option 2, and prints it only when ConFiltro is on.
            If Me.ParametroSQL("ConFiltro") = True Then
                If Me.ParametroInt("TipoSeleccion") = 1 Then
                    FiltrosEnBBDD = "Filtrado por : BARRA"
                End If

                If Me.ParametroInt("TipoSeleccion") = 2 Then
                    FiltrosEnBBDD = "Filtrado por:Salón Inicial " & Me.ParametroSQL("FiltroSalonInicial") & " Salón Final " & Me.ParametroSQL("FiltroSalonFinal")
                End If
                If Me.ParametroInt("TipoSeleccion") = 3 Then
                    FiltrosEnBBDD = "Filtrado por : SERVICIO A DOMICILIO"
                End If
                Print.EscribirTexto(FiltrosEnBBDD)

            End If

            If Me.MostrarHoraImpresion Then

                Print.EscribirTexto(Traducs.Traducs.Traduc(5896) & Date.Now.ToLongTimeString)
            End If
            If HayQueNumerar Then
                Numerar = TerminalMaintenanceValidator.ObtenerNumeroListado(CType(Me.Parametro("TerminalInicial"), Decimal))
                Print.EscribirTexto(Traducs.Traducs.Traduc(5897) & CStr(Numerar))
            End If

            Print.EscribirTexto(vt.Ralla)

            Dim ancTexto As Integer
            ' Example: at width 56, ancTexto is 30, and a detail line is 3 + 1 + 30 + 1 + 9 + 1 +
            ' 10 = 55 characters.
            ancTexto = vt.Ancho - 26

            Dim Den_Dep As String
            Den_Dep = "DESCRIP."

            ' Padding and then cutting makes the DESCRIP. caption exactly ancTexto characters
            ' wide, so the column titles line up with the detail lines.
            Den_Dep = Den_Dep.PadRight(ancTexto, CChar(" "))
            Den_Dep = Den_Dep.Substring(0, ancTexto)

            Print.EscribirTexto("COD. " & Den_Dep & "     " & Traducs.Traducs.Traduc(3529).ToUpper & "    " & Traducs.Traducs.Traduc(3370).ToUpper)


            Dim TotUnidades As Decimal
            Dim TotImportes As Decimal


            ' MiLetra holds the department of the last printed row. -1 means nothing has been
            ' printed yet, which triggers the first department heading.
            Dim MiLetra As Decimal = -1

            TotImportes = 0


            ' Sorting by department (Numerico3) and then NumericoInt1 keeps each department's rows
            ' together. The department break logic below depends on that order.
            For Each Rowdep In TablaDeparPlus.Select("", "Numerico3,NumericoInt1")
                ' Heading of the first department, printed with a 6-wide code field. Later
                ' headings use a 3-wide one.
                If MiLetra = -1 Then
                    Print.EscribirTexto(vt.Ralla)
                    Texto = zFormatStr.sDecimal(Rowdep.Numerico3, zFormatStr.TipoDecimales.Basico, 0, True, False, 6, zFormatStr.TipoAlineado.Izquierda)
                    Texto1 = zFormatStr.sString(Rowdep.Cadena2, 23, zFormatStr.TipoAlineado.Izquierda)
                    Print.EscribirTexto(Texto & " " & Texto1)
                    Print.EscribirTexto(vt.Ralla)

                End If

                ' On a department change, prints the previous department's unit subtotal (3
                ' decimals) and amount subtotal (2 decimals), resets them, then prints the new
                ' department's heading.
                If MiLetra <> -1 And MiLetra <> Rowdep.Numerico3 Then

                    Print.EscribirTexto(" ")
                    Texto2 = zFormatStr.sString(Traducs.Traducs.Traduc(5986), 20, zFormatStr.TipoAlineado.Izquierda)

                    Texto3 = zFormatStr.sDecimal(TotUnidades, zFormatStr.TipoDecimales.Basico, 3, True, False, 11, zFormatStr.TipoAlineado.Derecha)

                    Print.EscribirTexto(Texto2 & " " & Texto3)

                    Texto2 = zFormatStr.sString(Traducs.Traducs.Traduc(5899), 20, zFormatStr.TipoAlineado.Izquierda)

                    Texto3 = zFormatStr.sDecimal(TotImportes, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                    Print.EscribirTexto(Texto2 & " " & Texto3)

                    TotUnidades = 0
                    TotImportes = 0
                    Print.EscribirTexto(vt.Ralla)
                    Texto = zFormatStr.sDecimal(Rowdep.Numerico3, zFormatStr.TipoDecimales.Basico, 0, True, False, 3, zFormatStr.TipoAlineado.Izquierda)
                    Texto1 = zFormatStr.sString(Rowdep.Cadena2, 23, zFormatStr.TipoAlineado.Izquierda)
                    Print.EscribirTexto(Texto & " " & Texto1)
                    Print.EscribirTexto(vt.Ralla)
                End If


                'Empezamos con el detalle:

                Texto = zFormatStr.sString(Rowdep.Cadena1, ancTexto, zFormatStr.TipoAlineado.Izquierda)
                Texto1 = zFormatStr.sDecimal(Rowdep.Numerico1, zFormatStr.TipoDecimales.Basico, 3, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                Texto2 = zFormatStr.sDecimal(Rowdep.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)

                Texto3 = zFormatStr.sDecimal(Rowdep.NumericoInt1, zFormatStr.TipoDecimales.Basico, 0, False, False, 3, zFormatStr.TipoAlineado.Derecha)
                ' Each detail line holds the code from NumericoInt1, the name from Cadena1, the
                ' units from Numerico1 and the amount from Numerico2, in that order.
                Print.EscribirTexto(Texto3 & " " & Texto & " " & Texto1 & " " & Texto2)

                ' The subtotals build up per department and are printed at the next break or after
                ' the loop.
                TotUnidades = TotUnidades + Rowdep.Numerico1
                TotImportes = TotImportes + Rowdep.Numerico2
                MiLetra = Rowdep.Numerico3

            Next

            Print.EscribirTexto(vt.Ralla)

            ' The last department has no following break, so its subtotals are printed here. If
            ' MiLetra is still -1 the table was empty, and nothing is printed.
            If MiLetra <> -1 Then


                Print.EscribirTexto(" ")
                Texto2 = zFormatStr.sString(Traducs.Traducs.Traduc(5986), 20, zFormatStr.TipoAlineado.Izquierda)

                Texto3 = zFormatStr.sDecimal(TotUnidades, zFormatStr.TipoDecimales.Basico, 3, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                Print.EscribirTexto(Texto2 & " " & Texto3)
                Texto2 = zFormatStr.sString(Traducs.Traducs.Traduc(5899), 20, zFormatStr.TipoAlineado.Izquierda)

                Texto3 = zFormatStr.sDecimal(TotImportes, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                Print.EscribirTexto(Texto2 & " " & Texto3)

            End If

            Print.EscribirTexto(vt.Ralla)
            Print.EscribirTexto(" ")
            ' The closing lines are centred translated texts. The third one appends the tax name
            ' from NombreImpuesto.
            Texto = zFormatStr.sString(Traducs.Traducs.Traduc(5987), vt.Ancho, zFormatStr.TipoAlineado.Centro)
            Print.EscribirTexto(Texto)
            Texto = zFormatStr.sString(Traducs.Traducs.Traduc(5988), vt.Ancho, zFormatStr.TipoAlineado.Centro)
            Print.EscribirTexto(Texto)

            Texto = zFormatStr.sString(Traducs.Traducs.Traduc(5989) & Me.NombreImpuesto, vt.Ancho, zFormatStr.TipoAlineado.Centro)
            Print.EscribirTexto(Texto)

            Print.EscribirTexto(" ")
            Texto = zFormatStr.sString(Traducs.Traducs.Traduc(5900), vt.Ancho, zFormatStr.TipoAlineado.Centro)
            Print.EscribirTexto(Texto)

        End Sub
    End Class
End Class
