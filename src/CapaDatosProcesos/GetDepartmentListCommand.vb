Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' Socket command whose id is read from StringTable at run time.
''' </summary>
Public Class GetDepartmentListCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputGetDepartmentList, wsOutputGetDepartmentList)

    Public Overrides ReadOnly Property sID As String
        Get
            Return StringTable.GetValue(Of String)(1683070713)
        End Get
    End Property

    ''' <summary>
    ''' One page of the departments Dept1 to Dept2 whose description starts with, holds or ends with
    ''' Description (DescriptionQueryType), sorted by nField and nOrder; NumberItems counts every
    ''' department the filter keeps. Without a page (ActualPage or ItemsPerPage 0) all are sent.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As wsInputGetDepartmentList, pOutputParam As wsOutputGetDepartmentList, pSession As CapaUtil.IBdpSocketSessionInfo)
        ' Dept1 and Dept2 go in as SQL parameters and BETWEEN keeps both ends, so Dept1 5 and
        ' Dept2 9 keep codes 5 to 9; when Dept1 is above Dept2 no row matches.
        Dim Parametros As New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@DeptIni", pInputParam.Dept1), New SqlClient.SqlParameter("@DeptFin", pInputParam.Dept2)}
        Dim Filtro As String = "Codigo BETWEEN @DeptIni AND @DeptFin"
        ' The description clause is added only when Description has text and the search type is
        ' not None; otherwise every department in the code range is kept.
        If Not String.IsNullOrEmpty(pInputParam.Description) AndAlso pInputParam.DescriptionQueryType <> BrabeRo.WebLink_Enums.StringSearchType.None Then
            Select Case pInputParam.DescriptionQueryType
                ' The column is lowered here and the parameter at the Add below, so the match
                ' ignores case: "Caj" finds "CAJAS". A search type outside these three adds no
                ' clause, although @Desc is still added.
                Case BrabeRo.WebLink_Enums.StringSearchType.Starts : Filtro &= " AND LOWER(Descripcion) LIKE @Desc+'%'"
                Case BrabeRo.WebLink_Enums.StringSearchType.Contains : Filtro &= " AND LOWER(Descripcion) LIKE '%'+@Desc+'%'"
                Case BrabeRo.WebLink_Enums.StringSearchType.Ends : Filtro &= " AND LOWER(Descripcion) LIKE '%'+@Desc"
            End Select
            Parametros.Add(New SqlClient.SqlParameter("@Desc", pInputParam.Description.ToLower()))
        End If
        ' Only DeptDescription sorts by description; any other nField sorts by code, so Orden
        ' always names a column, which the OFFSET clause needs.
        Dim Orden As String = If(pInputParam.nField = BrabeRo.WebLink_Enums.GetDepartmentField.DeptDescription, "Descripcion", "Codigo")
        Dim TipoOrden As String = SortClauseBuilder.SelecTipoOrden(pInputParam.nOrder)
        ' An empty result from SelecTipoOrden leaves the column without a direction.
        If TipoOrden <> "" Then Orden &= " " & TipoOrden

        Dim Departamentos As New CapaDatos.DsDepartamentos.DepartamentosDataTable
        Dim Total As Integer = -1
        Using Adaptador As New CapaUtil.zTableAdapter
            Adaptador.MostrarMensajesError = False
            If pInputParam.ActualPage > 0 AndAlso pInputParam.ItemsPerPage > 0 Then
                Dim Cuenta As New DataTable
                ' The count gets new SqlParameter copies, so the original list stays free for the
                ' page query below; ADO.NET lets a SqlParameter belong to only one parameter
                ' collection at a time.
                Adaptador.FillConParametros(Cuenta, "COUNT(*)", "Departamentos", Filtro, Parametros.Select(Function(p) New SqlClient.SqlParameter(p.ParameterName, p.Value)).ToList())
                ' A failed count or a count with no row ends the request with the adapter's error
                ' text and sends no departments.
                If Adaptador.ErrorCodigo <> 0 OrElse Cuenta.Rows.Count = 0 Then
                    pOutputParam.ErrorMessage = Adaptador.ErrorDescripcion
                    Exit Sub
                End If
                Total = CInt(Cuenta.Rows(0)(0))
                ' Page numbers start at 1: ActualPage 3 with ItemsPerPage 20 gives OFFSET 40 ROWS
                ' FETCH NEXT 20 ROWS ONLY, so rows 41 to 60.
                Orden &= String.Format(" OFFSET {0} ROWS FETCH NEXT {1} ROWS ONLY", (pInputParam.ActualPage - 1) * pInputParam.ItemsPerPage, pInputParam.ItemsPerPage)
            End If
            Adaptador.FillConParametros(Departamentos, "Codigo, Descripcion", "Departamentos", Filtro, Parametros, Orden, True)
            If Adaptador.ErrorCodigo <> 0 Then
                pOutputParam.ErrorMessage = Adaptador.ErrorDescripcion
                Exit Sub
            End If
        End Using
        For Each Fila As CapaDatos.DsDepartamentos.DepartamentosRow In Departamentos.Rows
            ' A null description is sent as an empty string.
            pOutputParam.DepartmentListData.Add(New DepartmentListDataType With {.DeptCode = CLng(Fila.Codigo), .DeptDescription = If(Fila.IsNull("Descripcion"), "", Fila.Descripcion)})
        Next
        ' Total stays -1 without paging, so NumberItems is the number of rows sent; with paging it
        ' is the filtered count, not the page size.
        pOutputParam.NumberItems = If(Total < 0, pOutputParam.DepartmentListData.Count, Total)
    End Sub

    Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputGetDepartmentList
        Return New wsOutputGetDepartmentList With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub
End Class
